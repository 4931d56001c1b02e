''' <summary>
''' Chauffør (FormChauffor with its report dialogs), Bilag (FormDagensPriser, FormPrisSaetTur),
''' Lønberegner (FormChaufforAfregning) and Overenskomst, through the forms against the SQL stand-in,
''' behind the login (the fixture sets the connection strings; the seed holds driver 1 on master shift 1).
''' </summary>
<Collection("calvaNex")>
Public Class DriverTests
    Private ReadOnly db As SqlStandIn

    Public Sub New(db As SqlStandIn)
        Me.db = db
        ' Each test gets a new instance, and settings persist between tests, so every test starts
        ' with no driver lock (0, where test at 277 shows 1 locks the form to driver 1), work
        ' dates not synced and an empty voucher path.
        My.Settings.ChaufforID = 0
        My.Settings.Item("syncWorkDate") = False
        My.Settings.BilagPath = ""
    End Sub

    Private Function Scalar(sql As String, ParamArray args() As Object) As Object
        Return db.Scalar("calvaNexPlan", sql, args)
    End Function

    ''' <summary>A week-plan trip on master shift 1 for today's weekday, with one passenger; returns its KoreTurID.</summary>
    Private Function NyTur(fra As String) As Long
        ' With Sunday as first day, Weekday gives 1 to 7, and that number is stored as AutoType so
        ' the plan row falls on today's weekday.
        Dim dag = Weekday(Today, FirstDayOfWeek.Sunday)
        ' AfgangSted takes @p1 (fra) and AutoType takes @p0 (dag); SCOPE_IDENTITY returns a
        ' numeric, hence the CLng.
        Dim id = CLng(Scalar("INSERT INTO KorePlan(AutoType, KoreUger, Vagt, AfgangTid, AnkomstTid, AfgangSted, AnkomstSted, Status, ManualChanged, RekvirentIdent, PrisKode, FakturaSats) " &
                             "VALUES(@p0, 1, 1, '09:00', '09:30', @p1, 'Sygehuset', 0, 0, 1, 4, 1); SELECT SCOPE_IDENTITY()", dag, fra))
        ' The passenger hangs on the new trip through KoreTurIdent and repeats its weekday, place
        ' and times, so the driver form lists it under that trip.
        Scalar("INSERT INTO KorePlanPassager(KoreTurIdent, KoreUger, AutoType, Afgangsted, AnkomstSted, AfgangTid, AnkomstTid, KundeNavn, Status, RekvirentIdent) " &
               "VALUES(@p0, 1, @p1, @p2, 'Sygehuset', '09:00', '09:30', 'Else Hansen', 0, 1)", id, dag, fra)
        Return id
    End Function

    ''' <summary>A driven, dated trip (price code, km, cash) on master shift 1 and car 1; returns its KoreTurID.</summary>
    Private Function KortTur(dato As Date, prisKode As Object, km As Decimal, kontant As Decimal, status As Integer) As Long
        ' @p2 fills both Distance and chDistance, so the planned and the reported km agree;
        ' prisKode is an Object so a caller can pass DBNull.Value for a trip with no price code.
        Return CLng(Scalar("INSERT INTO KorePlan(Dato, KoreUger, Vagt, Vogn, Chauffor, AfgangTid, AnkomstTid, AfgangSted, AnkomstSted, Status, ManualChanged, RekvirentIdent, PrisKode, FakturaSats, Distance, chDistance, chPris, Pris) " &
                           "VALUES(@p0, 1, 1, 1, 1, '10:00', '10:40', 'Bilag', 'Sygehuset', @p4, 0, 1, @p1, 1, @p2, @p2, @p3, 0); SELECT SCOPE_IDENTITY()", dato, prisKode, km, kontant, status))
    End Function

    ''' <summary>
    ''' The New constraint lets the helper build any form; Show then DoEvents lets its Load and
    ''' first paint run before Activated is raised.
    ''' </summary>
    Private Shared Function Vis(Of T As {Form, New})() As T
        Dim f As New T
        f.Show()
        Application.DoEvents()
        Aktiver(f)
        Return f
    End Function

    ''' <summary>Raises Activated as a click on the window does (Xvfb has no window manager to do it).</summary>
    Private Shared Sub Aktiver(f As Form)
        ' OnActivated is protected, so it is reached by reflection on Form and invoked with empty
        ' event args.
        GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Picks a combo value as a user does: the selection, then the form's own reaction to it.</summary>
    Private Shared Sub Vaelg(c As ComboBox, value As Object)
        ' Setting SelectedValue from code does not raise SelectionChangeCommitted, which WinForms
        ' raises only on a user's pick, so the commit handler is invoked by reflection after it.
        c.SelectedValue = value
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Every row whose cell equals id becomes selected and current; with no match the grid's
    ''' current row is left unchanged.
    ''' </summary>
    Private Shared Sub VaelgRaekke(g As DataGridView, kolonne As String, id As Long)
        For Each r As DataGridViewRow In g.Rows
            ' DBNull cells are skipped first so CLng never sees them, as a Total row or a row
            ' without an ID can hold one.
            If Not IsDBNull(r.Cells(kolonne).Value) AndAlso CLng(r.Cells(kolonne).Value) = id Then
                g.CurrentCell = r.Cells(0) : r.Selected = True
            End If
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>Answers a save dialog as a user does: types the file name and presses its OK button.</summary>
    Private Shared Function GemSom(fil As String) As Action(Of Form)
        ' First throws when no combo ends in .pdf or .xls, which fails the test at the dialog
        ' rather than writing a file somewhere else.
        Return Sub(d)
                   ' the file name box holds the name the form proposes
                   d.Controls.OfType(Of ComboBox)().First(Function(c) c.Text.EndsWith(".pdf") OrElse c.Text.EndsWith(".xls")).Text = fil
                   ' AcceptButton is the dialog's OK button, and clicking it ends the modal loop
                   ' with the typed name.
                   d.AcceptButton.PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub A_driven_trip_is_reported_edited_and_its_report_deleted()
        Dim id = NyTur("Solbakken")
        Dim f = Vis(Of FormChauffor)()
        VaelgRaekke(f.GetTureDataGridView, "KoreTurIDDataGridViewTextBoxColumn", id)
        Assert.Equal("Else Hansen", f.DsChauffor.ChaufforTurPassagerer(0).KundeNavn)
        ' The answerer must exist before the click, since the click blocks in the modal dialog and
        ' only the answerer's timer runs there.
        Using New DialogAnswerer(New Action(Of Form)(Sub(d)
                                                         Dim r = CType(d, FormChaufforIndberet)
                                                         r.TextBoxKm.Text = "12,5"
                                                         r.TextBoxKontant.Text = "100"
                                                         r.TextBoxTimer.Text = "0,5"
                                                         ' The passenger row's status is set to 2 in the
                                                         ' report grid; it is checked on the locked copy
                                                         ' below.
                                                         r.PassagerDataGridView.Rows(0).Cells("DataGridViewTextBoxColumn5").Value = 2
                                                         r.ButtonGem.PerformClick()
                                                     End Sub))
            f.ButtonIndberet.PerformClick()
        End Using
        ' the week-plan trip is reported on its locked copy for the day
        Dim laast = CLng(Scalar("SELECT KoreTurID FROM KorePlan WHERE MasterKoreTurIdent = @p0", id))
        ' The report assigns driver 1, which is the seeded driver the form shows with no login
        ' lock.
        Assert.Equal(1, CInt(Scalar("SELECT Chauffor FROM KorePlan WHERE KoreTurID = @p0", laast)))
        Assert.Equal(12.5D, CDec(Scalar("SELECT chDistance FROM KorePlan WHERE KoreTurID = @p0", laast)))
        Assert.Equal(2, CInt(Scalar("SELECT Status FROM KorePlanPassager WHERE KoreTurIdent = @p0", laast)))
        ' Neither the plan trip nor its dated copy may stay in the unreported list once reported.
        Assert.Empty(f.DsChaufforEjIndberettetTure.Ture.Select("KoreTurID IN (" & id & "," & laast & ")"))
        Dim rapport = CType(f.DsChauffor.chPeriodeTure.Select("KoreTurID = " & laast)(0), dsChauffor.chPeriodeTureRow)
        ' The trip's price code 4 is the km rate 12,50, so 12,5 km gives 12,5 × 12,5 = 156,25 in
        ' Korsel.
        Assert.Equal(12.5D * 12.5D, rapport.Korsel)

        VaelgRaekke(f.ChIndberettedeTureDataGridView, "DataGridViewTextBoxColumn15", laast)
        Assert.Equal("Else Hansen", f.DsChauffor.IndbTurePass(0).KundeNavn)
        Using New DialogAnswerer(New Action(Of Form)(Sub(d)
                                                         Dim r = CType(d, FormChaufforIndberet)
                                                         ' Reopening shows the stored km as text with two
                                                         ' decimals, 12,5 becoming "12,50".
                                                         Assert.Equal("12,50", r.TextBoxKm.Text)
                                                         r.TextBoxKm.Text = "14"
                                                         r.CheckBoxAflyst.Checked = True
                                                         r.ButtonGem.PerformClick()
                                                     End Sub))
            f.ButtonRedigerIndberetning.PerformClick()
        End Using
        Assert.Equal(14D, CDec(Scalar("SELECT chDistance FROM KorePlan WHERE KoreTurID = @p0", laast)))
        ' Checking the cancelled box stores trip Status 1.
        Assert.Equal(1, CInt(Scalar("SELECT Status FROM KorePlan WHERE KoreTurID = @p0", laast)))

        VaelgRaekke(f.ChIndberettedeTureDataGridView, "DataGridViewTextBoxColumn15", laast)
        Using New DialogAnswerer(DialogResult.Yes)
            f.ButtonSletIndberetning.PerformClick()
        End Using
        ' Deleting a trip's report clears its driver but keeps the trip, while a shift's deletion
        ' removes the row, as at 210.
        Assert.True(IsDBNull(Scalar("SELECT Chauffor FROM KorePlan WHERE KoreTurID = @p0", laast)))
        Assert.Empty(f.DsChauffor.chPeriodeTure.Select("KoreTurID = " & laast))
        f.Close()
    End Sub

    <Fact>
    Public Sub A_shift_with_hours_is_reported_edited_shown_alone_and_deleted_and_priced_by_hourly_rate()
        ' An hourly-paid driver (Aflonning 1); the expected totals below use 300 per hour for this
        ' driver.
        Dim chauffor = CInt(Scalar("INSERT INTO Chauffor(ChaufforNavn, Aktiv, Aflonning, FastTimeSats, HideOmsatning) VALUES('Vagt Prøve', 1, 1, 2, 0); SELECT SCOPE_IDENTITY()"))
        Dim f = Vis(Of FormChauffor)()
        Vaelg(f.ComboBoxChauffor, chauffor)
        Using New DialogAnswerer(New Action(Of Form)(Sub(d)
                                                         Dim v = CType(d, FormChaufforIndberetVagt)
                                                         ' Find gives the list index of shift type -100; the
                                                         ' DoEvents lets the selection reach the dialog's
                                                         ' bound controls before saving.
                                                         v.VagtTyperBindingSource.Position = v.VagtTyperBindingSource.Find("VagtTypeID", -100)
                                                         Application.DoEvents()
                                                         v.ButtonGem.PerformClick()
                                                     End Sub))
            f.ButtonIndberetVagt.PerformClick()
        End Using
        Dim vagt = CLng(Scalar("SELECT KoreTurID FROM KorePlan WHERE Vagt = -100 AND Chauffor = @p0", chauffor))
        Assert.Equal(Today, CDate(Scalar("SELECT Dato FROM KorePlan WHERE KoreTurID = @p0", vagt)))
        ' A shift of type -100 is stored dated today with 7,4 computed hours when no time is
        ' typed.
        Assert.Equal(7.4D, CDec(Scalar("SELECT BeregnetTid FROM KorePlan WHERE KoreTurID = @p0", vagt)))
        Assert.StartsWith("1 ", f.LabelVagter.Text)
        Assert.Equal("Timeløn", f.Label7.Text)
        ' 7,4 hours × 300 = 2.220, formatted with two decimals.
        Assert.Equal((7.4D * 300D).ToString("#,##0.00"), f.LabelAfregningTotal.Text)

        VaelgRaekke(f.ChIndberettedeTureDataGridView, "DataGridViewTextBoxColumn15", vagt)
        Using New DialogAnswerer(New Action(Of Form)(Sub(d)
                                                         Dim v = CType(d, FormChaufforIndberetVagt)
                                                         ' The picker's time of day is read as the shift's
                                                         ' hours: 05:00 stores 5.
                                                         v.DateTimePickerTimer.Value = Today.AddHours(5)
                                                         v.ButtonGem.PerformClick()
                                                     End Sub))
            f.ButtonRedigerIndberetning.PerformClick()
        End Using
        Assert.Equal(5D, CDec(Scalar("SELECT BeregnetTid FROM KorePlan WHERE KoreTurID = @p0", vagt)))

        Dim tur = KortTur(Today, 4, 10, 0, 0)
        Scalar("UPDATE KorePlan SET Chauffor = @p0 WHERE KoreTurID = @p1", chauffor, tur)
        f.RadioButtonDennePeriode.Checked = True
        Application.DoEvents()
        ' The driver's new trip joins the shift, so the period grid holds shift, trip and Total;
        ' shifts only leaves the single shift and no Total row.
        Assert.Equal(3, f.ChIndberettedeTureBindingSource.Count)   ' shift, trip and the Total row
        f.CheckBoxVisKunVagter.Checked = True
        Assert.Equal(1, f.ChIndberettedeTureBindingSource.Count)
        f.CheckBoxVisKunVagter.Checked = False

        VaelgRaekke(f.ChIndberettedeTureDataGridView, "DataGridViewTextBoxColumn15", vagt)
        Using New DialogAnswerer(DialogResult.Yes)
            f.ButtonSletIndberetning.PerformClick()
        End Using
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM KorePlan WHERE KoreTurID = @p0", vagt)))

        ' Paid by commission: a day before any agreement shows the settlement's error, and the
        ' day's own agreement is back in place when the date returns.
        Scalar("UPDATE Chauffor SET Aflonning = 2 WHERE ChaufforID = @p0", chauffor)
        ' Activated is raised again after the direct database change, and the driver is picked
        ' anew before the date changes.
        Aktiver(f)
        Vaelg(f.ComboBoxChauffor, chauffor)
        Using answer As New DialogAnswerer(DialogResult.OK)
            ' The date change opens one error message, answered OK, because the 2019 date lies
            ' before any agreement.
            f.KoreDato.Value = #1/6/2019#
            Assert.Single(answer.Seen)
        End Using
        f.KoreDato.Value = Today
        Assert.Equal("Provision - 40%", f.Label7.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub A_day_off_is_edited_as_a_day_off_and_deleted()
        Dim f = Vis(Of FormChauffor)()
        Vaelg(f.ComboBoxChauffor, 1)
        Using New DialogAnswerer(New Action(Of Form)(Sub(d)
                                                         Dim v = CType(d, FormChaufforIndberetVagt)
                                                         v.VagtTyperBindingSource.Position = v.VagtTyperBindingSource.Find("VagtTypeID", -200)
                                                         Application.DoEvents()
                                                         v.ButtonGem.PerformClick()
                                                     End Sub))
            f.ButtonIndberetVagt.PerformClick()
        End Using
        Dim fri = CLng(Scalar("SELECT KoreTurID FROM KorePlan WHERE Vagt = -200 AND Chauffor = 1"))
        VaelgRaekke(f.ChIndberettedeTureDataGridView, "DataGridViewTextBoxColumn15", fri)
        Dim aabnetSom As Object = Nothing
        Using New DialogAnswerer(New Action(Of Form)(Sub(d)
                                                         Dim v = CType(d, FormChaufforIndberetVagt)
                                                         ' The captured value is the shift type the dialog
                                                         ' marks as selected on opening for edit, which must
                                                         ' be the day off's -200.
                                                         aabnetSom = v.VagtTyperDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn1").Value
                                                         v.ButtonGem.PerformClick()
                                                     End Sub))
            f.ButtonRedigerIndberetning.PerformClick()
        End Using
        Assert.Equal(-200, CInt(aabnetSom))
        Assert.Equal(-200, CInt(Scalar("SELECT Vagt FROM KorePlan WHERE KoreTurID = @p0", fri)))
        VaelgRaekke(f.ChIndberettedeTureDataGridView, "DataGridViewTextBoxColumn15", fri)
        Using New DialogAnswerer(DialogResult.Yes)
            f.ButtonSletIndberetning.PerformClick()
        End Using
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM KorePlan WHERE KoreTurID = @p0", fri)))
        f.Close()
    End Sub

    <Fact>
    Public Sub The_period_statement_is_exported_to_PDF()
        Dim f = Vis(Of FormChauffor)()
        f.RadioButtonDennePeriode.Checked = True
        Application.DoEvents()
        Dim fil = Path.Combine(db.DataDir, "opgorelse.pdf")
        Using New DialogAnswerer(GemSom(fil))
            f.ButtonOpgorelseTilPDF.PerformClick()
        End Using
        f.Close()
        ' The file is read as text, enough to see the PDF header and strings stored in the report.
        Dim pdf = File.ReadAllText(fil)
        Assert.StartsWith("%PDF", pdf)
        Assert.Contains("parmChauffor", pdf)
        Assert.Contains("Total", pdf)
    End Sub

    <Fact>
    Public Sub A_driver_login_is_locked_to_its_driver_and_may_hide_the_turnover()
        ' Driver 1 hides turnover and the login is locked to driver 1; Finally restores both so
        ' later tests see the seed unchanged.
        Scalar("UPDATE Chauffor SET HideOmsatning = 1 WHERE ChaufforID = 1")
        My.Settings.ChaufforID = 1
        Try
            Dim f = Vis(Of FormChauffor)()
            Assert.False(f.ComboBoxChauffor.Enabled)
            Assert.Equal(1, CInt(f.ComboBoxChauffor.SelectedValue))
            For Each kolonne In {"Korsel", "Pris", "Flex", "RekvirentSats"}
                Assert.False(f.ChIndberettedeTureDataGridView.Columns(kolonne).Visible)
            Next
            f.Close()
        Finally
            My.Settings.ChaufforID = 0
            Scalar("UPDATE Chauffor SET HideOmsatning = 0 WHERE ChaufforID = 1")
        End Try
    End Sub

    <Fact>
    Public Sub Vouchers_are_priced_by_price_code_filtered_edited_and_exported_to_Excel()
        ' The 10th of last month is the date given to all four voucher trips.
        Dim dato = New Date(Today.AddMonths(-1).Year, Today.AddMonths(-1).Month, 10)
        Dim km = KortTur(dato, 4, 8, 0, 0)               ' km rate 12,50 x 8
        Dim pass = KortTur(dato, 0, 0, 0, 0)             ' sum of the passengers' prices
        Scalar("INSERT INTO KorePlanPassager(KoreTurIdent, Dato, Pris, KoreUger) VALUES(@p0, @p1, 30, 1)", pass, dato)
        Scalar("INSERT INTO KorePlanPassager(KoreTurIdent, Dato, Pris, KoreUger) VALUES(@p0, @p1, 45, 1)", pass, dato)
        Dim aflyst = KortTur(dato, 1, 0, 50, 1)          ' fixed price: the cash amount
        Dim rekv = KortTur(dato, DBNull.Value, 0, 60, 0) ' no code: the account's code (1)
        ' KortTur always writes a status, so NULL is set afterwards to test a trip with no status.
        Scalar("UPDATE KorePlan SET Status = NULL WHERE KoreTurID = @p0", rekv)
        Dim f = Vis(Of FormDagensPriser)()
        ' Prices per case: 8 km × 12,50 = 100; 30 + 45 = 75 from the passengers; 50 and 60 from
        ' the cash amounts.
        Assert.Equal(100D, f.DsDagensPriser.dagensTure.FindByKoreTurID(km).Pris)
        Assert.Equal(75D, f.DsDagensPriser.dagensTure.FindByKoreTurID(pass).Pris)
        Assert.Equal(50D, f.DsDagensPriser.dagensTure.FindByKoreTurID(aflyst).Pris)
        Assert.Equal(60D, f.DsDagensPriser.dagensTure.FindByKoreTurID(rekv).Pris)

        ' vist lists the IDs the binding source shows after its current filter, re-read on each
        ' call.
        Dim vist = Function() f.DagensTureBindingSource.Cast(Of DataRowView)().Select(Function(r) CLng(r("KoreTurID"))).ToList()
        f.CheckBoxHideAflyste.Checked = True
        Assert.DoesNotContain(aflyst, vist())
        Assert.Contains(rekv, vist())   ' a trip with no status is not cancelled
        VaelgRaekke(f.DataGridView1, "KoreTurIDDataGridViewTextBoxColumn", pass)
        Assert.Equal(2, f.DagensPassagererDataGridView.Rows.Count)
        ' Price code 4 on top of the hidden cancelled trips leaves only the km trip.
        Vaelg(f.ComboBoxPrisKode, 4)
        Assert.Equal({km}, vist())

        ' With Pris NULL the edit dialog opens with an empty box, and only the km typed is
        ' checked.
        Scalar("UPDATE KorePlan SET Pris = NULL WHERE KoreTurID = @p0", km)   ' no stored price: the box is empty
        VaelgRaekke(f.DataGridView1, "KoreTurIDDataGridViewTextBoxColumn", km)
        Using New DialogAnswerer(New Action(Of Form)(Sub(d)
                                                         Dim p = CType(d, FormPrisSaetTur)
                                                         p.TextBoxKm.Text = "20"
                                                         p.ButtonGem.PerformClick()
                                                     End Sub))
            f.ButtonRedigerTur.PerformClick()
        End Using
        Assert.Equal(20D, CDec(Scalar("SELECT chDistance FROM KorePlan WHERE KoreTurID = @p0", km)))

        Dim fil = Path.Combine(db.DataDir, "bilag.xls")
        Using New DialogAnswerer(GemSom(fil))
            ' The export also runs through the save dialog, with an .xls name proposed by the
            ' form.
            f.ButtonXportExcel.PerformClick()
        End Using
        f.Close()
        Dim linjer = File.ReadAllLines(fil)
        ' The km trip's line carries its ID and the km-rate label, and no line mentions Akkumuler.
        Assert.Contains(linjer, Function(l) l.Contains(CStr(km)) AndAlso l.Contains("Km-sats"))
        Assert.DoesNotContain(linjer, Function(l) l.Contains("Akkumuler"))
    End Sub

    <Fact>
    Public Sub Payroll_fetches_the_agreement_loads_shifts_and_turnover_and_calculates()
        ' From Monday, a 27-day span (AddDays(26)) is not whole weeks and must give the "helt
        ' antal uger" message; AddDays(27) spans exactly 28 days.
        Dim start = #3/3/2025#   ' a Monday; four whole weeks
        Scalar("INSERT INTO KorePlan(Dato, KoreUger, Vagt, Chauffor, AfgangSted, BeregnetTid, ManualChanged) VALUES(@p0, 4, -100, 1, 'Vagt', 7.4, 0)", start)
        Scalar("INSERT INTO KorePlan(Dato, KoreUger, Vagt, Chauffor, AfgangSted, BeregnetTid, ManualChanged) VALUES(@p0, 4, -100, 1, 'Vagt', 7.4, 0)", start.AddDays(1))
        Scalar("INSERT INTO KorePlan(Dato, KoreUger, Vagt, Chauffor, AfgangSted, BeregnetTid, ManualChanged) VALUES(@p0, 4, -300, 1, 'Ferie', 0, 0)", start.AddDays(2))
        ' Turnover 10 × 12,50 + 100 = 225; the two 7,4-hour shifts give 14,8 hours × 300 = 4.440.
        KortTur(start.AddDays(3), 4, 10, 100, 0)          ' 10 km x 12,50 + 100 cash
        Dim f = Vis(Of FormChaufforAfregning)()
        f.dtpPeriodeStart.Value = start
        f.dtpPeriodeSlut.Value = start.AddDays(26)
        Using answer As New DialogAnswerer(DialogResult.OK)
            f.ButtonGetOverenskomst.PerformClick()
            Assert.Contains("helt antal uger", String.Join("|", answer.Seen))
        End Using
        ' The failed fetch leaves loading disabled until an agreement is fetched for a valid
        ' period.
        Assert.False(f.ButtonGetIndberetninger.Enabled)
        f.dtpPeriodeSlut.Value = start.AddDays(27)
        f.ButtonGetOverenskomst.PerformClick()
        Assert.Equal((23077.4D).ToString("#,##0.00"), f.Label12.Text)
        ' Pickers moved after the fetch: shifts and turnover both stay on the fetched period.
        f.dtpPeriodeStart.Value = start.AddDays(7)
        f.ButtonGetIndberetninger.PerformClick()
        f.ButtonCalculate.PerformClick()
        Dim jens = f.DsChaufforAfregning.Chauffor.FindByChaufforID(1)
        Assert.Equal(2, jens.Vagter)
        Assert.Equal(1, jens.FerieDage)
        Assert.Equal(14.8D * 300D, jens.Timelon)
        Assert.Equal(225D, jens.Omsatning)
        Assert.Equal(4440D, jens.BerAfregning)
        ' Guarantee 23.077,40 − 18 × 500 = 14.077,40, above the computed 4.440, and the actual
        ' settlement is that guarantee.
        Assert.Equal(23077.4D - 18 * 500D, jens.Garantilon)
        Assert.Equal(jens.Garantilon, jens.AktAfregning)
        f.Close()
    End Sub

    <Fact>
    Public Sub The_agreements_are_shown()
        Dim f = Vis(Of FormOverenskomst)()
        Assert.True(f.DsOverenskomst.Overenskomst.Count >= 1)
        ' The first agreement's guarantee label must contain 25.
        Assert.Contains("25", f.GarantiLonLabel1.Text)
        f.Close()
    End Sub
End Class
