''' <summary>
''' Kundekort (formKundeKort and its dialogs), run through the forms against the SQL stand-in, behind
''' the login: an office user (RekvirentID 0) unless a test logs in as an account.
''' </summary>
<Collection("calvaNex")>
Public Class KundekortTests
    Private ReadOnly db As SqlStandIn
    ''' <summary>
    ''' Weekday with its default Sunday start numbers today from 1 to 7; NyKunde stores it as
    ''' AutoType and the calendar test compares Dato1 with it.
    ''' </summary>
    Private ReadOnly dag As Integer = Weekday(Today)

    Public Sub New(db As SqlStandIn)
        Me.db = db
        ' Each test starts as the office user, since settings persist between tests.
        My.Settings.RekvirentID = 0
    End Sub

    Private Function Sql(tekst As String, ParamArray args() As Object) As Object
        Return Plan.Sql(db, tekst, args)
    End Function

    ''' <summary>A customer of an account (the seeded one) with one weekly passenger on today's weekday; returns {KundeID, PassagerID}.</summary>
    Private Function NyKunde(navn As String, Optional konto As Long = 1) As Long()
        ' A start date a year back keeps the customer inside any calendar range a test loads from
        ' today.
        Dim kunde = CLng(Sql("INSERT INTO Kunder(KundeNavn, RekvirentIdent, StartDato) VALUES(@p0, @p1, @p2); SELECT SCOPE_IDENTITY()", navn, konto, Today.AddYears(-1)))
        ' The weekly row runs week pattern 1 on today's weekday, 08:00 to 09:00 from Hjemme to
        ' Skolen, priced 0, starting a year ago, like the customer.
        Dim pas = CLng(Sql("INSERT INTO KorePlanPassager(KoreTurIdent, AutoType, KoreUger, KundeIdent, RekvirentIdent, Status, AfgangTid, AnkomstTid, Afgangsted, AnkomstSted, Pris, MasterStartDato) " &
                           "VALUES(0, @p0, 1, @p1, @p2, 0, '08:00', '09:00', 'Hjemme', 'Skolen', 0, @p3); SELECT SCOPE_IDENTITY()", dag, kunde, konto, Today.AddYears(-1)))
        Return {kunde, pas}
    End Function

    ''' <summary>
    ''' Both the binding source's current record and the grid's selection are set, so code reading
    ''' either finds the same row; the row index is taken from the source position.
    ''' </summary>
    Private Shared Sub Vaelg(grid As DataGridView, bs As BindingSource, felt As String, id As Object)
        bs.Position = bs.Find(felt, id)
        grid.ClearSelection()
        grid.Rows(bs.Position).Selected = True
        Application.DoEvents()
    End Sub

    Private Function Aabn(kunde As Long) As formKundeKort
        ' The customer is selected right after opening, so the week plan and calendar load for it.
        Dim f = Plan.Vis(Of formKundeKort)()
        Vaelg(f.KunderDataGridView, f.BindingSource1, "KundeID", kunde)
        Return f
    End Function

    <Fact>
    Public Sub Customers_are_listed_filtered_and_show_their_week_plan()
        Dim k = NyKunde("Ingrid Iversen")
        Dim f = Aabn(k(0))
        ' The new customer has exactly the one weekly row from NyKunde.
        Assert.Equal(1, f.DsKundeKort.KundeUgePlan.Count)
        Assert.Equal("08:00", f.DsKundeKort.KundeUgePlan(0).AfgangTid.Trim())
        ' The lower-case filter still finds "Ingrid Iversen", so matching ignores case.
        f.TextBoxKundeFilter.Text = "ingrid"
        Assert.Equal(1, f.BindingSource1.Count)
        f.TextBoxKundeFilter.Text = "ingen sådan kunde"
        Assert.Equal(0, f.BindingSource1.Count)
        f.TextBoxKundeFilter.Text = "in*rid"   ' a star is looked for as itself
        Assert.Equal(0, f.BindingSource1.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub An_account_login_sees_only_its_own_customers()
        NyKunde("Jens Juhl")
        ' A second account with its own customer; logging in as it must hide Jens Juhl of account
        ' 1.
        Dim andenKonto = CLng(Sql("INSERT INTO Rekvirent(RekvirentNavn, Priskode) VALUES('Anden konto', 1); SELECT SCOPE_IDENTITY()"))
        Sql("INSERT INTO Kunder(KundeNavn, RekvirentIdent, StartDato) VALUES('Kaj Kofod', @p0, @p1)", andenKonto, Today.AddYears(-1))
        My.Settings.RekvirentID = CInt(andenKonto)
        Dim f = Plan.Vis(Of formKundeKort)()
        f.CheckBox1.Checked = True
        Assert.Equal({"Kaj Kofod"}, f.DsKundeKort.Kunder.Select(Function(r) r.KundeNavn).ToArray())
        f.Close()
    End Sub

    <Fact>
    Public Sub A_customer_card_is_created_edited_and_deleted_but_not_with_locked_trips()
        Dim f = Plan.Vis(Of formKundeKort)()
        f.CheckBox1.Checked = True
        Using New DialogAnswerer(New Action(Of Form)(Sub(d)
                                                         Dim e = CType(d, FormKundeKortEdit)
                                                         e.KundeNavnTextBox.Text = "Lone Lind"
                                                         ' The account ID is given as a Long, matching the
                                                         ' Long IDs read back elsewhere in these tests.
                                                         e.RekvirentIdentComboBox.SelectedValue = 1L
                                                         ' ValidateChildren pushes the typed text into the
                                                         ' bindings, which WinForms updates on validation,
                                                         ' before the save reads them.
                                                         e.ValidateChildren()
                                                         e.ButtonGem.PerformClick()
                                                     End Sub))
            f.btnNyKunde.PerformClick()
        End Using
        Dim id = CLng(Sql("SELECT KundeID FROM Kunder WHERE KundeNavn = 'Lone Lind'"))
        ' After saving, the form's shared current-customer ID points at the new card.
        Assert.Equal(id, formKundeKort.currKundeID)
        Vaelg(f.KunderDataGridView, f.BindingSource1, "KundeID", id)
        Using New DialogAnswerer(New Action(Of Form)(Sub(d)
                                                         Dim e = CType(d, FormKundeKortEdit)
                                                         e.KundeNavnTextBox.Text = "Lone Lind Madsen"
                                                         e.ValidateChildren()
                                                         e.ButtonGem.PerformClick()
                                                     End Sub))
            f.ButtonRedigerKunde.PerformClick()
        End Using
        Assert.Equal("Lone Lind Madsen", Sql("SELECT KundeNavn FROM Kunder WHERE KundeID = @p0", id))
        ' a dated (locked) trip refuses the deletion
        Sql("INSERT INTO KorePlanPassager(KoreTurIdent, KundeIdent, Dato, Status) VALUES(0, @p0, @p1, 0)", id, Today)
        Vaelg(f.KunderDataGridView, f.BindingSource1, "KundeID", id)
        Using answer As New DialogAnswerer(DialogResult.OK)
            f.btnSletKunde.PerformClick()
            Assert.Contains("planlagte ture", String.Join("|", answer.Seen))
        End Using
        ' With the dated row gone, the same button deletes after a Yes.
        Sql("DELETE FROM KorePlanPassager WHERE KundeIdent = @p0", id)
        Using New DialogAnswerer(DialogResult.Yes)
            f.btnSletKunde.PerformClick()
        End Using
        f.Close()
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM Kunder WHERE KundeID = @p0", id)))
    End Sub

    <Fact>
    Public Sub Recurring_transports_are_created_edited_priced_and_deleted()
        ' an account with price code 0: its prices are typed by hand
        Dim k = NyKunde("Mette Mos", CLng(Sql("INSERT INTO Rekvirent(RekvirentNavn, Priskode) VALUES('Privat', 0); SELECT SCOPE_IDENTITY()")))
        Dim f = Aabn(k(0))
        Using New DialogAnswerer(New Action(Of Form)(Sub(d)
                                                         Dim n = CType(d, FormPassagerNyUgeplan)
                                                         n.cbU2.Checked = True
                                                         n.cbU4.Checked = True
                                                         ' Two weekdays with return trips add four rows to
                                                         ' the original one, giving five; the two Wednesday
                                                         ' rows (AutoType 4) carry no date.
                                                         n.cbReturKorsel.Checked = True
                                                         n.ButtonGem.PerformClick()
                                                     End Sub))
            f.ButtonNyTransport.PerformClick()
        End Using
        Assert.Equal(5, f.DsKundeKort.KundeUgePlan.Count)
        ' the first new row (Monday) is selected
        Assert.Equal(2, CInt(CType(f.KundeUgePlanBindingSource.Current, DataRowView)("AutoType")))
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM KorePlanPassager WHERE KundeIdent = @p0 AND AutoType = 4 AND Dato IS NULL", k(0))))
        ' edit the first one
        Vaelg(f.KundeUgePlanDataGridView, f.KundeUgePlanBindingSource, "PassagerID", k(1))
        Using New DialogAnswerer(New Action(Of Form)(Sub(d)
                                                         Dim e = CType(d, FormUgeplanEditpassager)
                                                         e.AnkomstStedTextBox.Text = "Hospitalet"
                                                         e.ValidateChildren()
                                                         e.ButtonGem.PerformClick()
                                                     End Sub))
            f.ButtonRedigerTransport.PerformClick()
        End Using
        Assert.Equal("Hospitalet", Sql("SELECT AnkomstSted FROM KorePlanPassager WHERE PassagerID = @p0", k(1)))
        ' A dated copy for tomorrow, tied by MasterPassagerIdent, shows the price reaching copies
        ' of the weekly row.
        Dim kopi = CLng(Sql("INSERT INTO KorePlanPassager(KoreTurIdent, KundeIdent, MasterPassagerIdent, Dato, Status, Pris) VALUES(0, @p0, @p1, @p2, 0, 0); SELECT SCOPE_IDENTITY()", k(0), k(1), Today.AddDays(1)))
        Using New DialogAnswerer(New Action(Of Form)(Sub(d)
                                                         Dim p = CType(d, FormKundeKortPrisSatning)
                                                         ' The price is set in the dialog's own dataset row,
                                                         ' which its save writes back.
                                                         p.DsKundeKort.KundeUgePlan.FindByPassagerID(k(1)).Pris = 95D
                                                         p.ButtonGem.PerformClick()
                                                     End Sub))
            f.ButtonPrisSatning.PerformClick()
        End Using
        Assert.Equal(95D, CDec(Sql("SELECT Pris FROM KorePlanPassager WHERE PassagerID = @p0", k(1))))
        Assert.Equal(95D, CDec(Sql("SELECT Pris FROM KorePlanPassager WHERE PassagerID = @p0", kopi)))
        ' delete it with its dated copies
        Vaelg(f.KundeUgePlanDataGridView, f.KundeUgePlanBindingSource, "PassagerID", k(1))
        Using New DialogAnswerer(DialogResult.Yes)
            f.ButtonSletTransport.PerformClick()
        End Using
        f.Close()
        ' Deleting the weekly row also removes its dated copy.
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM KorePlanPassager WHERE PassagerID IN (@p0, @p1)", k(1), kopi)))
    End Sub

    <Fact>
    Public Sub The_calendar_lists_planned_days_and_a_day_is_cancelled()
        Dim k = NyKunde("Niels Nør")
        Dim f = Aabn(k(0))
        f.TabControl1.SelectedTab = f.TabPage5
        f.KalenderFra.Value = Today
        ' Fourteen days from today hold today's weekday twice, today and a week on, hence two
        ' planned rows.
        f.KalenderTil.Value = Today.AddDays(13)
        f.ButtonIndlaesKalender.PerformClick()
        Assert.Equal(2, f.DsKundeKort.PlanlagtTransport.Count)
        Assert.All(f.DsKundeKort.PlanlagtTransport, Sub(r) Assert.Equal(dag, Weekday(r.Dato1)))
        ' one day's trip gets another place (a dated copy), then that day is cancelled
        Vaelg(f.PlanlagtTransportDataGridView, f.PlanlagtTransportBindingSource, "Dato1", Today.AddDays(7))
        Using New DialogAnswerer(New Action(Of Form)(Sub(d)
                                                         CType(d, FormRedigerPassager).AfgangstedTextBox.Text = "Sommerhuset"
                                                         d.ValidateChildren()
                                                         CType(d, FormRedigerPassager).ButtonGem.PerformClick()
                                                     End Sub))
            f.ButtonRediger.PerformClick()
        End Using
        ' A shared FROM/WHERE clause finds the dated copy of the weekly row for a given day.
        Dim kopi = "FROM KorePlanPassager WHERE MasterPassagerIdent = @p0 AND Dato = @p1"
        Assert.Equal("Sommerhuset", Sql("SELECT Afgangsted " & kopi, k(1), Today.AddDays(7)))
        Vaelg(f.PlanlagtTransportDataGridView, f.PlanlagtTransportBindingSource, "Dato1", Today.AddDays(7))
        Using New DialogAnswerer(DialogResult.Yes)
            f.ButtonAflyst.PerformClick()
        End Using
        f.Close()
        ' Cancelling the day sets its copy's Status to 1.
        Assert.Equal(1, CInt(Sql("SELECT Status " & kopi, k(1), Today.AddDays(7))))
    End Sub

    <Fact>
    Public Sub A_planned_day_is_marked_no_show_then_driven_in_vain_then_driven_after_all()
        Dim k = NyKunde("Olga Ørn")
        Dim f = Aabn(k(0))
        f.TabControl1.SelectedTab = f.TabPage5
        f.KalenderFra.Value = Today
        f.KalenderTil.Value = Today.AddDays(6)
        f.ButtonIndlaesKalender.PerformClick()
        f.PlanlagtTransportDataGridView.ClearSelection()
        ' With nothing selected, each button is clicked with Yes ready, and no status change is
        ' expected.
        For Each knap In {f.ButtonKoert, f.ButtonAflyst}   ' with no day marked they do nothing
            Using New DialogAnswerer(DialogResult.Yes)
                knap.PerformClick()
            End Using
        Next
        ' Each step selects today, confirms, and expects the copy's status: no-show 2, driven in
        ' vain 3, driven 0.
        For Each trin In {(f.ButtonUdeblevet, 2), (f.ButtonForgaeves, 3), (f.ButtonKoert, 0)}
            Vaelg(f.PlanlagtTransportDataGridView, f.PlanlagtTransportBindingSource, "Dato1", Today)
            Using New DialogAnswerer(DialogResult.Yes)
                trin.Item1.PerformClick()
            End Using
            Assert.Equal(trin.Item2, CInt(Sql("SELECT Status FROM KorePlanPassager WHERE MasterPassagerIdent = @p0 AND Dato = @p1", k(1), Today)))
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub Closed_with_rows_selected_it_leaves_the_program_running_and_opens_again_with_the_card()
        Dim k = NyKunde("Poul Pil")
        Dim main = db.StartBehindLogin(1)
        Dim fejl As New List(Of Exception)
        ' Exceptions thrown in the UI thread's event handlers go to this list rather than being
        ' lost, so the test can assert none occurred on closing.
        Dim h As Threading.ThreadExceptionEventHandler = Sub(s, e) fejl.Add(e.Exception)
        AddHandler Application.ThreadException, h
        Try
            main.KundekortToolStripMenuItem.PerformClick()
            Dim f = CType(main.ActiveMdiChild, formKundeKort)
            f.CheckBox1.Checked = True
            Vaelg(f.KunderDataGridView, f.BindingSource1, "KundeID", k(0))
            Vaelg(f.KundeUgePlanDataGridView, f.KundeUgePlanBindingSource, "PassagerID", k(1))
            f.TabControl1.SelectedTab = f.TabPage5
            f.ButtonIndlaesKalender.PerformClick()
            Vaelg(f.PlanlagtTransportDataGridView, f.PlanlagtTransportBindingSource, "PassagerID", k(1))
            ' The card closes while customer, week plan and calendar rows are all selected;
            ' DoEvents lets its closing handlers run first.
            f.Close()
            Application.DoEvents()
            Assert.Empty(fejl)
            ' it opens again, and the selected card's fields show it
            main.KundekortToolStripMenuItem.PerformClick()
            ' Exactly one MDI child shows the closed card is gone and a new one was opened.
            Dim igen = Assert.IsType(Of formKundeKort)(Assert.Single(main.MdiChildren))
            Assert.NotSame(f, igen)
            igen.CheckBox1.Checked = True
            Vaelg(igen.KunderDataGridView, igen.BindingSource1, "KundeID", k(0))
            Assert.Equal("Poul Pil", igen.Label12.Text)
        Finally
            ' The handler is removed and the main window closed even on failure, so no later test
            ' sees them.
            RemoveHandler Application.ThreadException, h
            main.Close()
            Application.DoEvents()
        End Try
    End Sub
End Class
