''' <summary>
''' Ugeplan (FormUgePlan and its dialogs), run through the forms against the SQL stand-in, behind the
''' login. Each test plans on today's weekday, which the form takes from TaxaPlan.masterDato.
''' </summary>
<Collection("calvaNex")>
Public Class UgeplanTests
    Private ReadOnly db As SqlStandIn
    ''' <summary>
    ''' VB Weekday counts from Sunday as 1, so a Wednesday gives 4. NyTur uses this value as
    ''' AutoType, and the test expects ComboBoxUgedag to select the same value.
    ''' </summary>
    Private ReadOnly dag As Integer = Weekday(Today)
    Private ReadOnly vagt As Integer

    Public Sub New(db As SqlStandIn)
        Me.db = db
        ' Reset on every construction, and xUnit constructs the class once per test, so only the
        ' test that sets MasterOverWritePlan to True runs with it.
        My.Settings.MasterOverWritePlan = False
        My.Settings.HideInaktive = False
        ' The form takes its weekday from masterDato (see the summary), so setting it to Today
        ' lines the form up with dag.
        My.MyProject.Forms.TaxaPlan.masterDato = Today
        ' The lowest shift with no VagtDato. At least one such row must exist, or CInt fails on
        ' the DBNull that MIN returns.
        vagt = CInt(Plan.Sql(db, "SELECT MIN(VagtID) FROM VagtPlan WHERE VagtDato IS NULL"))
    End Sub

    Private Function Sql(tekst As String, ParamArray args() As Object) As Object
        Return Plan.Sql(db, tekst, args)
    End Function

    ''' <summary>A master trip on today's weekday with one master passenger of a new customer.</summary>
    Private Function NyTur(navn As String, afgang As String, Optional slut As Object = Nothing) As Long()
        Dim kunde = CLng(Sql("INSERT INTO Kunder(KundeNavn, RekvirentIdent, StartDato) VALUES(@p0, 1, @p1); SELECT SCOPE_IDENTITY()", navn, Today.AddYears(-1)))
        Dim tur = CLng(Sql("INSERT INTO KorePlan(AutoType, AfgangTid, AnkomstTid, AfgangSted, AnkomstSted, Vagt, KoreUger, ManualChanged, RekvirentIdent, Pris) VALUES(@p0, @p1, '12:00', 'Hjemme', 'Centret', @p2, 1, 0, 1, 0); SELECT SCOPE_IDENTITY()", dag, afgang, vagt))
        ' If turns a missing end date into DBNull.Value, so MasterSlutDato is stored as NULL and
        ' the passenger stays open-ended.
        Dim pas = CLng(Sql("INSERT INTO KorePlanPassager(KoreTurIdent, AutoType, KoreUger, KundeIdent, RekvirentIdent, Status, AfgangTid, AnkomstTid, Afgangsted, AnkomstSted, MasterStartDato, MasterSlutDato) " &
                           "VALUES(@p0, @p1, 1, @p2, 1, 0, @p3, '12:00', 'Hjemme', 'Centret', @p4, @p5); SELECT SCOPE_IDENTITY()", tur, dag, kunde, afgang, Today.AddYears(-1), If(slut, DBNull.Value)))
        ' Callers index the result as t(0) for the customer, t(1) for the trip and t(2) for the
        ' passenger.
        Return {kunde, tur, pas}
    End Function

    Private Function Node(tree As TreeView, navn As String) As TreeNode
        ' Searches every level by node Name: "V" plus the shift id, "T" plus the trip id, "P" plus
        ' the passenger id, or the fixed "N".
        Dim n = tree.Nodes.Find(navn, True).FirstOrDefault()
        Assert.NotNull(n)
        ' Selecting the node matters because the form's buttons act on the selected node.
        tree.SelectedNode = n
        Return n
    End Function

    ''' <summary>Drops node fra on node til (or on empty space), after setting what ItemDrag would.</summary>
    Private Shared Sub Traek(f As FormUgePlan, fra As TreeNode, tree As TreeView, til As TreeNode, afgivendeTur As Long)
        Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        f.GetType().GetField("AfgivendeTur", flags).SetValue(f, afgivendeTur)
        ' For example, a node named "P42" gives 42, while a trip or shift node such as "T7" gives
        ' 0.
        f.GetType().GetField("CurrPassenger", flags).SetValue(f, If(fra.Name.StartsWith("P"), CLng(fra.Name.Substring(1)), 0L))
        ' DragEventArgs carries screen coordinates. A target node is hit 2 px inside its top-left
        ' corner; with no target, the point sits near the tree's bottom-left corner, in space
        ' below the nodes.
        Dim p = If(til Is Nothing, tree.PointToScreen(New Drawing.Point(2, tree.Height - 2)), tree.PointToScreen(New Drawing.Point(til.Bounds.X + 2, til.Bounds.Y + 2)))
        Dim args As New DragEventArgs(New DataObject("System.Windows.Forms.TreeNode", fra), 0, p.X, p.Y, DragDropEffects.Move, DragDropEffects.Move)
        ' Calls the form's private handler named after the tree directly, so no real mouse drag is
        ' needed.
        f.GetType().GetMethod(tree.Name & "_DragDrop", flags).Invoke(f, {tree, args})
    End Sub

    <Fact>
    Public Sub A_weekday_shows_shift_trip_and_passenger_and_search_marks_the_passenger()
        Dim t = NyTur("Else Sørensen", "08:00")
        Dim main = db.StartBehindLogin(1)
        main.UgeplanToolStripMenuItem.PerformClick()
        Dim f = CType(main.ActiveMdiChild, FormUgePlan)
        ' The weekday box opens on today's weekday, as set through masterDato.
        Assert.Equal(dag, CInt(f.ComboBoxUgedag.SelectedValue))
        Dim p = Node(f.TreeViewKorePlan, "P" & t(2))
        Assert.Equal("T" & t(1), p.Parent.Name)
        Assert.Equal("V" & vagt, p.Parent.Parent.Name)
        Assert.Contains("Else Sørensen", p.Text)
        ' A lower-case part of the name must still match, so the search ignores case and accepts a
        ' substring.
        f.TextBox1.Text = "else sør"
        f.ButtonSoeg.PerformClick()
        Assert.Equal(Drawing.Color.Yellow, p.BackColor)
        main.Close()
    End Sub

    <Fact>
    Public Sub Passengers_are_planned_by_drag_and_drop()
        Dim t = NyTur("Karl Krog", "09:00")
        ' Setting KoreTurIdent to 0 makes the passenger unplanned, so it shows in
        ' TreeViewIkkePlanlagte.
        Sql("UPDATE KorePlanPassager SET KoreTurIdent = 0 WHERE PassagerID = @p0", t(2))
        ' Opened on its own rather than through the TaxaPlan menu.
        Dim f = Plan.Vis(Of FormUgePlan)()
        ' unplanned passenger -> shift: a new trip of its own on that shift
        Traek(f, Node(f.TreeViewIkkePlanlagte, "P" & t(2)), f.TreeViewKorePlan, Node(f.TreeViewKorePlan, "V" & vagt), 0)
        Dim turNy = CLng(Sql("SELECT KoreTurIdent FROM KorePlanPassager WHERE PassagerID = @p0", t(2)))
        Assert.NotEqual(0L, turNy)
        Assert.Equal(CLng(vagt), CLng(Sql("SELECT Vagt FROM KorePlan WHERE KoreTurID = @p0", turNy)))
        Assert.Equal(dag, CInt(Sql("SELECT AutoType FROM KorePlan WHERE KoreTurID = @p0", turNy)))
        ' passenger -> another trip, then that trip -> the group area, then passenger -> unplanned
        Dim t2 = NyTur("Lis Lund", "09:30")
        ' Activated again so the form shows the trip inserted after it loaded; Node would fail
        ' without it.
        Plan.Aktiver(f)
        ' The source trip is turNy, the trip the first drop created.
        Traek(f, Node(f.TreeViewKorePlan, "P" & t(2)), f.TreeViewKorePlan, Node(f.TreeViewKorePlan, "T" & t2(1)), turNy)
        Assert.Equal(t2(1), CLng(Sql("SELECT KoreTurIdent FROM KorePlanPassager WHERE PassagerID = @p0", t(2))))
        ' Dropped on empty space in the group tree, so the trip loses its shift and Vagt becomes
        ' 0.
        Traek(f, Node(f.TreeViewKorePlan, "T" & t2(1)), f.TreeViewGrupper, Nothing, t2(1))
        Assert.Equal(0L, CLng(Sql("SELECT Vagt FROM KorePlan WHERE KoreTurID = @p0", t2(1))))
        ' The passenger is now found in TreeViewGrupper, because its trip moved there.
        Traek(f, Node(f.TreeViewGrupper, "P" & t(2)), f.TreeViewIkkePlanlagte, Nothing, t2(1))
        Assert.Equal(0L, CLng(Sql("SELECT KoreTurIdent FROM KorePlanPassager WHERE PassagerID = @p0", t(2))))
        ' passenger -> "Ny gruppe": a new trip without a shift; that trip -> a shift
        Traek(f, Node(f.TreeViewIkkePlanlagte, "P" & t(2)), f.TreeViewGrupper, Node(f.TreeViewGrupper, "N"), 0)
        Dim gruppe = CLng(Sql("SELECT KoreTurIdent FROM KorePlanPassager WHERE PassagerID = @p0", t(2)))
        Assert.Equal(0L, CLng(Sql("SELECT Vagt FROM KorePlan WHERE KoreTurID = @p0", gruppe)))
        Traek(f, Node(f.TreeViewGrupper, "T" & gruppe), f.TreeViewKorePlan, Node(f.TreeViewKorePlan, "V" & vagt), gruppe)
        Assert.Equal(CLng(vagt), CLng(Sql("SELECT Vagt FROM KorePlan WHERE KoreTurID = @p0", gruppe)))
        f.Close()
    End Sub

    <Fact>
    Public Sub A_trip_moved_to_another_shift_keeps_what_was_recalculated_since_the_window_loaded()
        Dim t = NyTur("Bent Berg", "07:40")
        Dim f = Plan.Vis(Of FormUgePlan)()
        ' Changes the trip in the database after the form has loaded, so the form still shows the
        ' old 07:40 and Hjemme.
        Sql("UPDATE KorePlan SET AfgangTid = '07:30', AfgangSted = 'Torvet' WHERE KoreTurID = @p0", t(1))
        ' The highest master shift. If only one such shift exists, this equals vagt.
        Dim vagt2 = CInt(Sql("SELECT MAX(VagtID) FROM VagtPlan WHERE VagtDato IS NULL"))
        Traek(f, Node(f.TreeViewKorePlan, "T" & t(1)), f.TreeViewKorePlan, Node(f.TreeViewKorePlan, "V" & vagt2), t(1))
        f.Close()
        ' Only Vagt may change: the row must keep 07:30 and Torvet rather than take back the
        ' values the form loaded.
        Assert.Equal(vagt2 & "|07:30|Torvet", Sql("SELECT Vagt || '|' || AfgangTid || '|' || AfgangSted FROM KorePlan WHERE KoreTurID = @p0", t(1)))
    End Sub

    <Fact>
    Public Sub With_MasterOverWritePlan_a_move_is_pushed_to_the_locked_days()
        Dim fra = NyTur("Åse Ask", "10:00"), til = NyTur("Bo Bøg", "10:30")
        Dim dato = Today.AddDays(7)
        ' A dated copy one week ahead whose MasterKoreTurIdent points at the master trip fra.
        Dim kopiTur = CLng(Sql("INSERT INTO KorePlan(Dato, MasterKoreTurIdent, AutoType, AfgangTid, Vagt, KoreUger, ManualChanged) VALUES(@p0, @p1, @p2, '10:00', @p3, 1, 0); SELECT SCOPE_IDENTITY()", dato, fra(1), dag, vagt))
        ' The copy's passenger points back to the master passenger through MasterPassagerIdent.
        Dim kopi = CLng(Sql("INSERT INTO KorePlanPassager(Dato, MasterPassagerIdent, KoreTurIdent, AutoType, KoreUger, KundeIdent, Status, AfgangTid, AnkomstTid) VALUES(@p0, @p1, @p2, @p3, 1, @p4, 0, '10:00', '12:00'); SELECT SCOPE_IDENTITY()", dato, fra(2), kopiTur, dag, fra(0)))
        My.Settings.MasterOverWritePlan = True
        Dim f = Plan.Vis(Of FormUgePlan)()
        Traek(f, Node(f.TreeViewKorePlan, "P" & fra(2)), f.TreeViewKorePlan, Node(f.TreeViewKorePlan, "T" & til(1)), fra(1))
        f.Close()
        Dim kopiNy = CLng(Sql("SELECT KoreTurIdent FROM KorePlanPassager WHERE PassagerID = @p0", kopi))
        ' The copy passenger must now sit on a dated trip whose master is til, so the move reached
        ' the dated plan.
        Assert.Equal(til(1), CLng(Sql("SELECT MasterKoreTurIdent FROM KorePlan WHERE KoreTurID = @p0", kopiNy)))
    End Sub

    <Fact>
    Public Sub A_weekly_passenger_is_created_and_an_edit_recalculates_its_trip()
        Dim t = NyTur("Dorte Dahl", "11:00")
        ' These customer fields are expected to reach the new passenger as Afgangsted and Bagage,
        ' as checked below.
        Sql("UPDATE Kunder SET AfhAdresse = 'Skolen', Bagage = 'Taske' WHERE KundeID = @p0", t(0))
        Dim f = Plan.Vis(Of FormUgePlan)()
        Using New DialogAnswerer(New Action(Of Form)(Sub(d As Form)
                                     Dim e = CType(d, FormUgeplanEditpassager)
                                     ' the customer picked, then the time typed; each box written as it is left
                                     e.ComboBoxKunde.SelectedValue = t(0)
                                     ' Setting SelectedValue in code does not raise
                                     ' SelectionChangeCommitted, so the protected method is
                                     ' invoked to run what a user's pick would.
                                     GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(e.ComboBoxKunde, {EventArgs.Empty})
                                     e.AfgangTidMaskedTextBox.Text = "0715"
                                     For Each c As Control In {e.ComboBoxKunde, e.AfgangTidMaskedTextBox}
                                         ' The boxes never lose focus here, so each binding's
                                         ' value is pushed to the data source by hand before
                                         ' saving.
                                         c.DataBindings(0).WriteValue()
                                     Next
                                     e.ButtonGem.PerformClick()
                                 End Sub))
            f.ButtonOpretPassager.PerformClick()
        End Using
        ' The new passenger has AutoType dag, account 1 and the customer's Bagage. KoreTurIdent 0
        ' and a NULL Dato mean it is an unplanned master passenger.
        Assert.Equal(dag & "|1|Taske", Sql("SELECT AutoType || '|' || RekvirentIdent || '|' || Bagage FROM KorePlanPassager WHERE Afgangsted = 'Skolen' AND KoreTurIdent = 0 AND Dato IS NULL"))
        ' Selects the existing passenger so the edit button opens that passenger.
        Node(f.TreeViewKorePlan, "P" & t(2))
        Using New DialogAnswerer(New Action(Of Form)(Sub(d As Form)
                                     Dim e = CType(d, FormUgeplanEditpassager)
                                     e.AfgangTidMaskedTextBox.Text = "0645"
                                     ' ValidateChildren validates the box, which writes a binding
                                     ' that updates on validation, in place of the WriteValue
                                     ' calls used above.
                                     e.ValidateChildren()
                                     e.ButtonGem.PerformClick()
                                 End Sub))
            f.ButtonEditPassager.PerformClick()
        End Using
        f.Close()
        ' The trip's departure must follow its only passenger's new time. Trim removes any
        ' fixed-width padding.
        Assert.Equal("06:45", Sql("SELECT AfgangTid FROM KorePlan WHERE KoreTurID = @p0", t(1)).ToString().Trim())
    End Sub

    <Fact>
    Public Sub An_unplanned_and_a_group_passenger_are_edited_and_the_group_trip_recalculated()
        Dim fri = NyTur("Ulla Ulv", "13:00"), grp = NyTur("Gert Gran", "14:00")
        Sql("UPDATE KorePlanPassager SET KoreTurIdent = 0 WHERE PassagerID = @p0", fri(2))
        Sql("UPDATE KorePlan SET Vagt = 0 WHERE KoreTurID = @p0", grp(1))
        Dim f = Plan.Vis(Of FormUgePlan)()
        ' Each tuple holds the tree, the passenger id and the edit button for one area: the
        ' unplanned list and the group tree.
        For Each trin In {(f.TreeViewIkkePlanlagte, fri(2), f.ButtonRedigerPassager), (f.TreeViewGrupper, grp(2), f.ButtonEditPass)}
            Node(trin.Item1, "P" & trin.Item2)
            Using New DialogAnswerer(New Action(Of Form)(Sub(d As Form)
                                         Dim e = CType(d, FormUgeplanEditpassager)
                                         e.AfgangTidMaskedTextBox.Text = "1230"
                                         e.AfgangTidMaskedTextBox.DataBindings(0).WriteValue()
                                         e.ButtonGem.PerformClick()
                                     End Sub))
                trin.Item3.PerformClick()
            End Using
        Next
        f.Close()
        Assert.Equal("12:30", Sql("SELECT AfgangTid FROM KorePlanPassager WHERE PassagerID = @p0", fri(2)).ToString().Trim())
        ' The unplanned passenger changes only its own row, while editing the group passenger also
        ' recalculates the shiftless trip's departure.
        Assert.Equal("12:30", Sql("SELECT AfgangTid FROM KorePlan WHERE KoreTurID = @p0", grp(1)).ToString().Trim())
    End Sub

    <Fact>
    Public Sub A_master_trip_gets_a_cash_price_and_its_account()
        Dim t = NyTur("Erik Eg", "13:00")
        ' The account's Priskode 4 and SatsType 7 are expected on the trip later, as PrisKode and
        ' FakturaSats.
        Dim konto = CLng(Sql("INSERT INTO Rekvirent(RekvirentNavn, Priskode, SatsType) VALUES('Kommunen', 4, 7); SELECT SCOPE_IDENTITY()"))
        Dim f = Plan.Vis(Of FormUgePlan)()
        Node(f.TreeViewKorePlan, "T" & t(1))
        ' the seeded account pays cash (price code 1)
        Using New DialogAnswerer(New Action(Of Form)(Sub(d As Form)
                                                         ' Typed with a comma as the decimal separator; the
                                                         ' assert below expects it stored as 150.
                                                         CType(d, FormPrisSaetKontantTur).PrisTextBox.Text = "150,00"
                                                         CType(d, FormPrisSaetKontantTur).ButtonGem.PerformClick()
                                                     End Sub))
            f.ButtonKontantPris.PerformClick()
        End Using
        Assert.Equal(150D, CDec(Sql("SELECT Pris FROM KorePlan WHERE KoreTurID = @p0", t(1))))
        Node(f.TreeViewKorePlan, "T" & t(1))
        Using New DialogAnswerer(New Action(Of Form)(Sub(d As Form)
                                     Dim r = CType(d, FormTurRekvirent)
                                     ' Find returns the index of the row with that RekvirentID,
                                     ' and setting Position makes that row current before saving.
                                     r.RekvirentBindingSource.Position = r.RekvirentBindingSource.Find("RekvirentID", konto)
                                     r.ButtonGem.PerformClick()
                                 End Sub))
            ' With a trip node selected, this button opens FormTurRekvirent rather than the
            ' passenger editor.
            f.ButtonEditPassager.PerformClick()
        End Using
        f.Close()
        Assert.Equal(konto, CLng(Sql("SELECT RekvirentIdent FROM KorePlan WHERE KoreTurID = @p0", t(1))))
        Assert.Equal(4, CInt(Sql("SELECT PrisKode FROM KorePlan WHERE KoreTurID = @p0", t(1))))
        Assert.Equal(7, CInt(Sql("SELECT FakturaSats FROM KorePlan WHERE KoreTurID = @p0", t(1))))
    End Sub

    <Fact>
    Public Sub An_unplanned_passenger_and_an_ended_trip_are_deleted_but_not_a_trip_with_passengers()
        ' gammel's passenger has a MasterSlutDato one year back, while aktiv's is open-ended.
        Dim aktiv = NyTur("Finn Fisk", "14:00"), gammel = NyTur("Gitte Gran", "15:00", Today.AddYears(-1))
        Sql("UPDATE KorePlanPassager SET KoreTurIdent = 0 WHERE PassagerID = @p0", aktiv(2))
        Dim f = Plan.Vis(Of FormUgePlan)()
        Node(f.TreeViewIkkePlanlagte, "P" & aktiv(2))
        ' Yes answers the delete confirmation.
        Using New DialogAnswerer(DialogResult.Yes)
            f.ButtonSletPassager.PerformClick()
        End Using
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM KorePlanPassager WHERE PassagerID = @p0", aktiv(2))))
        ' a trip whose only passenger ended a year ago counts as empty
        Node(f.TreeViewKorePlan, "T" & gammel(1))
        Using New DialogAnswerer(DialogResult.Yes)
            f.ButtonSletTur.PerformClick()
        End Using
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM KorePlan WHERE KoreTurID = @p0", gammel(1))))
        Dim fuld = NyTur("Hans Hat", "16:00")
        ' Activated so the trip inserted after loading appears in the tree.
        Plan.Aktiver(f)
        Node(f.TreeViewKorePlan, "T" & fuld(1))
        ' Yes answers the confirmation and OK answers the message that follows; Seen holds the
        ' dialog texts, joined so the refusal text can be found.
        Using answer As New DialogAnswerer(DialogResult.Yes, DialogResult.OK)
            f.ButtonSletTur.PerformClick()
            Assert.Contains("Der er passagerer på turen", String.Join("|", answer.Seen))
        End Using
        f.Close()
        ' The trip with a current passenger must survive the attempted delete.
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM KorePlan WHERE KoreTurID = @p0", fuld(1))))
    End Sub
End Class

''' <summary>What the Ugeplan and Kundekort tests share: SQL on a stand-in catalog and showing a form.</summary>
Friend Module Plan
    ''' <summary>
    ''' Every query from these tests runs on the calvaNexPlan catalog.
    ''' </summary>
    Public Function Sql(db As SqlStandIn, tekst As String, ParamArray args() As Object) As Object
        Return db.Scalar("calvaNexPlan", tekst, args)
    End Function

    ''' <summary>Shows the form and activates it, as a click on the window would (Xvfb has no window manager to do it).</summary>
    Public Function Vis(Of T As {Form, New})() As T
        Dim f As New T
        ' Show opens the form without an owner or MDI parent.
        f.Show()
        Aktiver(f)
        Return f
    End Function

    Public Sub Aktiver(f As Form)
        ' OnActivated is protected, so it is invoked by reflection; it raises the form's Activated
        ' event as a real activation would.
        f.GetType().GetMethod("OnActivated", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {EventArgs.Empty})
        ' Handles the messages that activation queued before the test goes on.
        Application.DoEvents()
    End Sub
End Module
