' Runs a driver's screen for reporting trips and viewing a period statement. For a chosen work
' date and vehicle it lists trips not yet reported. Reporting or editing a trip opens a dialog
' form, and afterwards both lists are reloaded. hentIndberettedeTure is the central refresh: it
' loads the reported trips for the selected driver over one day or a period, appends a computed
' Total row and shows a provisional settlement based on the driver's pay type. Load sets
' connection strings and the default period before calling Activated, which restores the driver
' and vehicle saved by Deactivate. Option Compare Text makes string comparisons here, such as the
' "Total" check in cell formatting, case-insensitive.
Option Compare Text
Imports Microsoft.Reporting.WinForms

Public Class FormChauffor
    ''' <summary>
    ''' Week parity code passed to the trip queries: 2 for an even week number, 3 for an odd one. It
    ''' starts at 0 and is set in the date, vehicle and trip-selection handlers; Activated and the
    ''' report handlers use whatever value it last held.
    ''' </summary>
    Private Uge As Integer = 0
    Dim DagensSatser As New dsSatser.DagsSatserDataTable
    Dim taDagensSatser As New dsSatserTableAdapters.DagsSatserTableAdapter
    Dim DagsSats As dsSatser.DagsSatserRow
    Dim DagsProvision As dsSatser.DagsSatserRow
    Private chKorselTimePris As Decimal
    Private chVarkstedTimePris As Decimal
    Private chAndetTimePris As Decimal
    Private chKmPris As Decimal
    Private chProvision As Decimal
    Private PeriodeStart As Date
    Private PeriodeSlut As Date
    Private ForrigePeriodeStart As Date
    Private ForrigePeriodeSlut As Date
    ''' <summary>
    ''' Bounds of the range last loaded by hentIndberettedeTure. The PDF export reuses them for its
    ''' period text and file name, so they reflect the last refresh rather than the current
    ''' controls.
    ''' </summary>
    Private SelDato1 As Date
    Private selDato2 As Date
    Private BeregnDato As Date
    Private objAfregning As Object
    Private objOmsaetning As Object
    ''' <summary>
    ''' Shared by every hentDagensSats call, so a result must be read before the next call refills
    ''' it.
    ''' </summary>
    Dim DagensSats As New dsChauffor.RekvirentDagensSatsDataTable
    Dim taDagensSats As New dsChaufforTableAdapters.RekvirentDagensSatsTableAdapter
    Dim Sats As dsChauffor.RekvirentDagensSatsRow
    ''' <summary>
    ''' Agreement row for the work date, holding the Provision percentage used for pay types 2 and
    ''' 3. It stays Nothing when no row matches the date.
    ''' </summary>
    Dim tblOverenskomst As New dsChauffor.OverenskomstDataTable
    Dim taOverenskomst As New dsChaufforTableAdapters.OverenskomstTableAdapter
    Dim Overenskomst As dsChauffor.OverenskomstRow
    Dim tblVagter As New dsChauffor.AntalVagterDataTable
    Dim taVagter As New dsChaufforTableAdapters.AntalVagterTableAdapter
    Dim Vagter As dsChauffor.AntalVagterRow
    ''' <summary>
    ''' Driver row set in Activated and on driver selection. The shift dialogs take the driver and
    ''' its name from here instead of looking up the combo box again.
    ''' </summary>
    Dim Chauff As dsChauffor.ChaufforRow
    ''' <summary>
    ''' Driver and vehicle last selected, saved on Deactivate so Activated can restore them. 0 means
    ''' nothing has been saved yet, and then the first table row is chosen.
    ''' </summary>
    Private currChauffor As Integer = 0
    Private currVogn As Integer = 0

    ''' <summary>
    ''' Returns the rate for a date and rate type from the first row the adapter returns, or 0 when
    ''' there is none.
    ''' </summary>
    Private Function hentDagensSats(ByVal Dato As Date, ByVal SatsType As Integer) As Decimal
        taDagensSats.Fill(DagensSats, Dato, SatsType)
        If DagensSats.Rows.Count > 0 Then
            hentDagensSats = CType(DagensSats.Rows(0), dsChauffor.RekvirentDagensSatsRow).Sats
        Else
            hentDagensSats = 0
        End If

    End Function

    ''' <summary>
    ''' Reloads the reported trips for the selected driver, adds a Total row and fills the shift and
    ''' settlement labels. The radio buttons choose between the single work date and the period
    ''' pickers; if neither is checked, the previous range is reused. The Finally resets the cursor
    ''' even on the early exit.
    ''' </summary>
    Private Sub hentIndberettedeTure()
        Me.Cursor = Cursors.WaitCursor
        Try
            If RadioButtonIndberetdato.Checked Then
                ' Only the day part survives the text round trip. In this mode both ends of the
                ' range are the work date.
                SelDato1 = KoreDato.Value.ToString("dd-MM-yyyy")
                selDato2 = KoreDato.Value.ToString("dd-MM-yyyy")
            ElseIf RadioButtonDennePeriode.Checked Then
                SelDato1 = dtpPeriodeStart.Value.ToString("dd-MM-yyyy")
                selDato2 = dtpPeriodeSlut.Value.ToString("dd-MM-yyyy")
            End If
            Dim CurrChauff As dsChauffor.ChaufforRow
            ' The method exits without loading anything when the combo value matches no driver,
            ' for example before the driver table is filled.
            CurrChauff = DsChauffor.Chauffor.FindByChaufforID(ComboBoxChauffor.SelectedValue)
            If CurrChauff Is Nothing Then Exit Sub
            ChPeriodeTureTableAdapter.Fill(DsChauffor.chPeriodeTure, SelDato1, selDato2, ComboBoxChauffor.SelectedValue)
            BeregnDato = Date.MinValue
            ' Korsel is computed here as distance times the customer rate. For example, 12.5 at a
            ' rate of 8.00 gives 100.00. These values feed the Korsel sum of the Total row.
            For Each Tur As dsChauffor.chPeriodeTureRow In DsChauffor.chPeriodeTure.Rows
                Tur.Korsel = Tur.Distance * Tur.RekvirentSats
            Next
            taVagter.Fill(tblVagter, CurrChauff.ChaufforID, SelDato1, selDato2)
            ' Only the first row is read; the shift count and hours come from it.
            Vagter = tblVagter.Rows(0)

            If Not Vagter Is Nothing Then
                ' For example, 5 shifts and 37.5 hours display as "5    (37.50 timer)", with the
                ' decimal separator of the current culture.
                LabelVagter.Text = Vagter.Antal.ToString() & "    (" & Vagter.Timer.ToString("#0.00") & " timer)"
            Else
                LabelVagter.Text = "Kan ikke beregnes."
            End If

            ' Errors while building the total or the settlement are shown in a message box, and
            ' the loaded rows stay in the grid.
            Try
                Dim TotalRow As dsChauffor.chPeriodeTureRow
                ' The Total row is a new row of the same table, so it appears as the last grid
                ' line. Columns that are not summed are set to null so they show blank. AfgangSted
                ' holds "Total", which the CellFormatting handler uses to shade the row.
                TotalRow = DsChauffor.chPeriodeTure.NewchPeriodeTureRow
                TotalRow.SetDatoNull()
                TotalRow.SetAfgangTidNull()
                TotalRow.SetAnkomstTidNull()
                TotalRow.AfgangSted = "Total"
                TotalRow.SetAnkomstStedNull()
                TotalRow.SetChaufforNull()

                ' Compute returns DBNull when there are no rows or every value is null, so each
                ' sum falls back to 0.
                If Not IsDBNull(DsChauffor.chPeriodeTure.Compute("SUM(Distance)", "")) Then
                    TotalRow.Distance = DsChauffor.chPeriodeTure.Compute("SUM(Distance)", "")
                Else
                    TotalRow.Distance = 0
                End If
                If Not IsDBNull(DsChauffor.chPeriodeTure.Compute("SUM(Pris)", "")) Then
                    TotalRow.Pris = DsChauffor.chPeriodeTure.Compute("SUM(Pris)", "")
                Else
                    TotalRow.Pris = 0
                End If
                If Not IsDBNull(DsChauffor.chPeriodeTure.Compute("SUM(Flex)", "")) Then
                    TotalRow.Flex = DsChauffor.chPeriodeTure.Compute("SUM(Flex)", "")
                Else
                    TotalRow.Flex = 0
                End If
                If Not IsDBNull(DsChauffor.chPeriodeTure.Compute("SUM(BeregnetTid)", "")) Then
                    TotalRow.BeregnetTid = DsChauffor.chPeriodeTure.Compute("SUM(BeregnetTid)", "")
                Else
                    TotalRow.BeregnetTid = 0
                End If
                If Not IsDBNull(DsChauffor.chPeriodeTure.Compute("SUM(Korsel)", "")) Then
                    TotalRow.Korsel = DsChauffor.chPeriodeTure.Compute("SUM(Korsel)", "")
                Else
                    TotalRow.Korsel = 0
                End If
                TotalRow.SetSatstypeNull()
                ' The row is added only after all sums are taken; adding it earlier would count
                ' the totals twice.
                DsChauffor.chPeriodeTure.AddchPeriodeTureRow(TotalRow)
                ' Aflonning picks the settlement. Type 1 multiplies the total BeregnetTid by the
                ' rate from hentDagensSats, using the driver's FastTimeSats as rate type and the
                ' range start as date. Types 2 and 3 both take the Provision percentage of Pris +
                ' Flex + Korsel; for example, 1000 + 200 + 300 at 40 percent gives 600.00.
                Select Case CurrChauff.Aflonning
                    Case 1          ' Timeløn
                        Label7.Text = "Timeløn"
                        If Not TotalRow.IsBeregnetTidNull Then
                            ' For example, a total BeregnetTid of 7.5 at a rate of 200 gives
                            ' 1,500.00, formatted by the current culture.
                            LabelAfregningTotal.Text = (TotalRow.BeregnetTid * hentDagensSats(SelDato1, CurrChauff.FastTimeSats)).ToString("#,##0.00")
                        Else
                            LabelAfregningTotal.Text = "0,00"
                        End If
                    Case 2
                        ' Overenskomst comes from the last KoreDato change, not from the range
                        ' being shown.
                        Label7.Text = "Provision - " & Overenskomst.Provision.ToString & "%"
                        LabelAfregningTotal.Text = ((TotalRow.Pris + TotalRow.Flex + TotalRow.Korsel) * Overenskomst.Provision / 100).ToString("#,##0.00")
                    Case 3
                        Label7.Text = "Basisløn"
                        LabelAfregningTotal.Text = ((TotalRow.Pris + TotalRow.Flex + TotalRow.Korsel) * Overenskomst.Provision / 100).ToString("#,##0.00")
                    Case Else
                        Label7.Text = "Ukendt"
                        LabelAfregningTotal.Text = String.Empty
                End Select
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Refreshes the form on each activation. It syncs the work date with the shared master date
    ''' when that is enabled, restores or defaults the vehicle and driver, reloads the unreported
    ''' trips and the driver list, and then reloads the reported trips. Load also calls it directly
    ''' once setup is done.
    ''' </summary>
    Private Sub FormChauffor_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Mono activates an MDI child before its Load has run; Load then activates it itself.
        If DsChauffor.Vagtvogne.Rows.Count = 0 Then Return
        If My.Settings.syncWorkDate Then
            ' Assigning a different date raises KoreDato.ValueChanged, which reloads the lists and
            ' sets Uge and Overenskomst before the code below runs.
            KoreDato.Value = TaxaPlan.masterDato
        End If
        If currVogn > 0 Then
            ComboBoxVagtVogne.SelectedValue = currVogn
        Else
            ComboBoxVagtVogne.SelectedValue = DsChauffor.Vagtvogne.Rows(0)("VagtID")
        End If
        ' This Fill uses the current Uge without recomputing it.
        TureTableAdapter.Fill(DsChaufforEjIndberettetTure.Ture, KoreDato.Value.ToString("dd-MM-yyyy"), Weekday(KoreDato.Value, FirstDayOfWeek.Sunday), Uge, CInt(ComboBoxVagtVogne.SelectedValue))
        ' The driver table is refilled on every activation, so the driver selection is set only
        ' after this fill.
        ChaufforTableAdapter.Fill(DsChauffor.Chauffor)

        ' A fixed ChaufforID in settings locks the form to that driver by disabling the combo box.
        If My.Settings.ChaufforID > 0 Then
            ComboBoxChauffor.SelectedValue = My.Settings.ChaufforID
            ComboBoxChauffor.Enabled = False
        Else
            If currChauffor > 0 Then
                ComboBoxChauffor.SelectedValue = currChauffor
            Else
                ComboBoxChauffor.SelectedValue = DsChauffor.Chauffor.Rows(0)("ChaufforID")
            End If
        End If
        Chauff = DsChauffor.Chauffor.FindByChaufforID(ComboBoxChauffor.SelectedValue)
        If My.Settings.ChaufforID > 0 Then
            ' For a locked driver with HideOmsatning set, the turnover columns of the
            ' reported-trips grid are hidden.
            If Chauff.HideOmsatning Then
                ChIndberettedeTureDataGridView.Columns("Korsel").Visible = False
                ChIndberettedeTureDataGridView.Columns("Pris").Visible = False
                ChIndberettedeTureDataGridView.Columns("Flex").Visible = False
                ChIndberettedeTureDataGridView.Columns("RekvirentSats").Visible = False
            End If
        End If

        hentIndberettedeTure()
        ' The test ID columns follow the ShowTestID setting again on each activation.
        ChaufforTurPassagererDataGridView.Columns("KoreTurIdent").Visible = My.Settings.ShowTestID
        ChaufforTurPassagererDataGridView.Columns("PassagerID").Visible = My.Settings.ShowTestID
        GetTureDataGridView.Columns("KoreTurIDDataGridViewTextBoxColumn").Visible = My.Settings.ShowTestID
        ChIndberettedeTureDataGridView.Columns("DataGridViewTextBoxColumn15").Visible = My.Settings.ShowTestID
    End Sub

    Private Sub FormChauffor_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        ' The saved values let Activated restore the selection after another form had focus.
        currChauffor = ComboBoxChauffor.SelectedValue
        currVogn = ComboBoxVagtVogne.SelectedValue
    End Sub

    ''' <summary>
    ''' Points every table adapter at the connection string from rdSettings before any fill. It then
    ''' loads statuses, drivers and vehicles, sets the work date to today and computes the default
    ''' billing period.
    ''' </summary>
    Private Sub FormChauffor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ChaufforTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taDagensSatser.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taDagensSats.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taOverenskomst.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taVagter.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        ChaufforTurPassagererTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        StatusTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        VagtvogneTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        VagtVognTureTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        TureTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        ChPeriodeTureTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        IndbTurePassTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        StatusTableAdapter.Fill(DsChauffor.Status)
        KoreDato.CustomFormat = "dddd d. MMMM yyyy"
        KoreDato.Value = Today
        ChaufforTableAdapter.Fill(DsChauffor.Chauffor)
        VagtvogneTableAdapter.Fill(DsChauffor.Vagtvogne)
        ' The period starts on day ChaufforPeriodeStart of this month once today has reached that
        ' day, otherwise on that day of last month. It ends the day before the same day one month
        ' later. With start day 20: on day 25 it runs from the 20th of this month to the 19th of
        ' next month; on day 10 it runs from the 20th of last month to the 19th of this month.
        ' Each picker change raises ValueChanged, which runs hentIndberettedeTure.
        If Today.Day >= My.Settings.ChaufforPeriodeStart Then
            dtpPeriodeStart.Value = New Date(Year(Today), Month(Today), My.Settings.ChaufforPeriodeStart)
            dtpPeriodeSlut.Value = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, dtpPeriodeStart.Value))
        Else
            Dim sidsteMaaned As Date = DateAdd(DateInterval.Month, -1, Today)
            ' Math.Min clamps the start day to last month's length; for example, start day 31
            ' after a 30-day month gives the 30th. The first branch needs no clamp, because
            ' today's day number is at least the start day, so that day exists this month.
            dtpPeriodeStart.Value = New Date(sidsteMaaned.Year, sidsteMaaned.Month, Math.Min(My.Settings.ChaufforPeriodeStart, Date.DaysInMonth(sidsteMaaned.Year, sidsteMaaned.Month)))
            dtpPeriodeSlut.Value = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, dtpPeriodeStart.Value))
        End If
        Try
            ' Only trips with status 0 or no status are listed as unreported.
            TureBindingSource.Filter = "StatusKode = 0 OR StatusKode is NULL"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        FormChauffor_Activated(Me, EventArgs.Empty)

    End Sub

    ''' <summary>
    ''' On a new work date it sets Uge from the week parity, reloads the unreported trips, loads the
    ''' agreement valid on that date and reloads the reported trips. It then stores the date in
    ''' TaxaPlan.masterDato, which Activated reads back when syncWorkDate is on.
    ''' </summary>
    Private Sub KoreDato_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles KoreDato.ValueChanged
        ' Week numbers come from the current calendar with the first-four-day rule and Sunday as
        ' first day. For example, week 14 gives Uge 2 and week 15 gives Uge 3.
        If System.Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetWeekOfYear(KoreDato.Value, System.Globalization.CalendarWeekRule.FirstFourDayWeek, System.DayOfWeek.Sunday) Mod 2 = 0 Then
            Uge = 2
        Else
            Uge = 3
        End If

        TureTableAdapter.Fill(DsChaufforEjIndberettetTure.Ture, KoreDato.Value.ToString("dd-MM-yyyy"), Weekday(KoreDato.Value, FirstDayOfWeek.Sunday), Uge, CInt(ComboBoxVagtVogne.SelectedValue))
        taOverenskomst.Fill(tblOverenskomst, CDate(KoreDato.Value.ToString("dd-MM-yyyy")))
        If tblOverenskomst.Rows.Count > 0 Then
            Overenskomst = tblOverenskomst.Rows(0)
        Else
            Overenskomst = Nothing
        End If
        hentIndberettedeTure()
        ' The single-date radio button shows the work date as its caption.
        RadioButtonIndberetdato.Text = KoreDato.Value.ToString("dd-MM-yyyy")
        TaxaPlan.masterDato = KoreDato.Value
    End Sub

    Private Sub ComboBoxChauffor_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxChauffor.SelectionChangeCommitted
        ' Chauff is updated before the refresh, so the shift dialogs work on the newly chosen
        ' driver.
        Chauff = DsChauffor.Chauffor.FindByChaufforID(ComboBoxChauffor.SelectedValue)

        hentIndberettedeTure()
    End Sub

    Private Sub ComboBoxVagtVogne_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxVagtVogne.SelectionChangeCommitted
        ' Same parity rule as in KoreDato_ValueChanged, written as one expression: week Mod 2 is 0
        ' or 1, and adding 2 gives 2 or 3.
        Uge = (System.Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetWeekOfYear(KoreDato.Value, System.Globalization.CalendarWeekRule.FirstFourDayWeek, System.DayOfWeek.Sunday) Mod 2) + 2
        TureTableAdapter.Fill(DsChaufforEjIndberettetTure.Ture, KoreDato.Value.ToString("dd-MM-yyyy"), Weekday(KoreDato.Value, FirstDayOfWeek.Sunday), Uge, CInt(ComboBoxVagtVogne.SelectedValue))
    End Sub

    Private Sub ButtonOpretTur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOpretTur.Click

    End Sub

    ''' <summary>
    ''' Opens the report dialog for the selected unreported trip, from the button or a double click.
    ''' The dialog receives the driver, vehicle, trip id and work date. On OK the unreported list is
    ''' refilled, the trip id is looked up in VagtVognTureBindingSource and the reported trips are
    ''' reloaded.
    ''' </summary>
    Private Sub ButtonIndberet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonIndberet.Click, GetTureDataGridView.DoubleClick
        Dim CurrChauff As dsChauffor.ChaufforRow
        CurrChauff = DsChauffor.Chauffor.FindByChaufforID(ComboBoxChauffor.SelectedValue)
        If GetTureDataGridView.SelectedRows.Count > 0 Then
            Dim IndberetTur As New FormChaufforIndberet
            IndberetTur.LabelChauffor.Text = ComboBoxChauffor.Text
            IndberetTur.LabelVogn.Text = ComboBoxVagtVogne.Text
            IndberetTur.VognType = DsChauffor.Vagtvogne.FindByVagtID(CInt(ComboBoxVagtVogne.SelectedValue)).VognType
            IndberetTur.LabelTur.Text = GetTureDataGridView.SelectedRows.Item(0).Cells.Item("AfgangStedDataGridViewTextBoxColumn").Value.ToString() & _
            "  -  " & GetTureDataGridView.SelectedRows.Item(0).Cells.Item("AnkomstStedDataGridViewTextBoxColumn").Value.ToString()
            IndberetTur.KoreturID = CLng(GetTureDataGridView.SelectedRows.Item(0).Cells.Item("KoreTurIDDataGridViewTextBoxColumn").Value)
            IndberetTur.currChauffor = CurrChauff
            ' VognID is read by the combo's SelectedIndex, which relies on the combo listing
            ' vehicles in the same order as the table rows.
            IndberetTur.Vogn = CInt(DsChauffor.Vagtvogne.Rows(ComboBoxVagtVogne.SelectedIndex).Item("VognID"))
            IndberetTur.Chauffor = CInt(ComboBoxChauffor.SelectedValue)
            IndberetTur.Dato = KoreDato.Value.ToString("dd-MM-yyyy")
            If IndberetTur.ShowDialog() = DialogResult.OK Then
                Dim i As Long
                ' The trip id is read before the refill, because the refill replaces the grid
                ' rows.
                i = GetTureDataGridView.SelectedRows.Item(0).Cells.Item("KoreTurIDDataGridViewTextBoxColumn").Value
                TureTableAdapter.Fill(DsChaufforEjIndberettetTure.Ture, KoreDato.Value.ToString("dd-MM-yyyy"), Weekday(KoreDato.Value, FirstDayOfWeek.Sunday), Uge, CInt(ComboBoxVagtVogne.SelectedValue))
                VagtVognTureBindingSource.Position = VagtVognTureBindingSource.Find("KoreTurID", i)
                hentIndberettedeTure()
            End If
            IndberetTur.Dispose()
        End If
        CurrChauff = Nothing
    End Sub

    ''' <summary>
    ''' Edits the selected reported entry. Rows with a negative Vagt open the shift dialog; other
    ''' non-null rows open the trip dialog with values taken from the grid row.
    ''' </summary>
    Private Sub ButtonRedigerIndberetning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRedigerIndberetning.Click, ChIndberettedeTureDataGridView.DoubleClick
        If ChIndberettedeTureDataGridView.SelectedRows.Count = 0 Then Return
        Dim IndberetVagt As FormChaufforIndberetVagt
        If Not IsDBNull(ChIndberettedeTureDataGridView.SelectedRows(0).Cells("Vagt").Value) Then
            Dim i As Integer = CInt(ChIndberettedeTureDataGridView.SelectedRows(0).Cells("Vagt").Value)
            ' A negative Vagt (-100 shift, -200 day off, -300 holiday) marks a shift entry, and those
            ' open the shift dialog instead of the trip dialog. Rows with a null Vagt are ignored.
            If i < 0 Then
                IndberetVagt = New FormChaufforIndberetVagt
                IndberetVagt.VagtID = ChIndberettedeTureDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn15").Value
                ' Dato is MinValue when an existing shift is opened, whereas ButtonIndberetVagt
                ' passes VagtID 0 and the work date for a new shift.
                IndberetVagt.Dato = Date.MinValue
                IndberetVagt.Chauffor = Chauff
                IndberetVagt.Label5.Text = Chauff.ChaufforNavn
                If IndberetVagt.ShowDialog = DialogResult.OK Then
                    hentIndberettedeTure()
                End If
                IndberetVagt.Dispose()
                Return
            End If
        Else
            Return
        End If
        Dim CurrChauff As dsChauffor.ChaufforRow
        CurrChauff = DsChauffor.Chauffor.FindByChaufforID(ComboBoxChauffor.SelectedValue)
        If ChIndberettedeTureDataGridView.SelectedRows.Count > 0 Then
            Dim IndberetTur As New FormChaufforIndberet
            IndberetTur.LabelChauffor.Text = ComboBoxChauffor.Text
            ' The vehicle label comes from the reported row, while VognType below comes from the
            ' vehicle selected in the combo box.
            IndberetTur.LabelVogn.Text = ChIndberettedeTureDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn21").Value.ToString
            IndberetTur.VognType = DsChauffor.Vagtvogne.FindByVagtID(CInt(ComboBoxVagtVogne.SelectedValue)).VognType

            IndberetTur.LabelTur.Text = ChIndberettedeTureDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn19").Value.ToString & _
                ("  -  ") & ChIndberettedeTureDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn20").Value.ToString
            IndberetTur.KoreturID = CLng(ChIndberettedeTureDataGridView.SelectedRows.Item(0).Cells("DataGridViewTextBoxColumn15").Value)
            IndberetTur.currChauffor = CurrChauff
            IndberetTur.Vogn = CInt(ChIndberettedeTureDataGridView.SelectedRows.Item(0).Cells("VognID").Value)
            IndberetTur.Chauffor = CInt(ComboBoxChauffor.SelectedValue)
            IndberetTur.Dato = KoreDato.Value.ToString("dd-MM-yyyy")

            If IndberetTur.ShowDialog() = DialogResult.OK Then
                TureTableAdapter.Fill(DsChaufforEjIndberettetTure.Ture, KoreDato.Value.ToString("dd-MM-yyyy"), Weekday(KoreDato.Value, FirstDayOfWeek.Sunday), Uge, CInt(ComboBoxVagtVogne.SelectedValue))
                ' The trip id is read before hentIndberettedeTure refills the table, and it is
                ' used afterwards to reselect that row.
                Dim TurID As Long = ChIndberettedeTureDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn15").Value
                hentIndberettedeTure()
                ChIndberettedeTureBindingSource.Position = ChIndberettedeTureBindingSource.Find("KoreTurID", CLng(TurID))
                TurID = Nothing
            End If
        End If
        CurrChauff = Nothing
    End Sub

    Private Sub ButtonSletIndberetning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSletIndberetning.Click
        ' The deletion is confirmed only for rows whose Vagt is not null; other rows are ignored.
        If ChIndberettedeTureDataGridView.SelectedRows.Count > 0 Then
            If Not IsDBNull(ChIndberettedeTureDataGridView.SelectedRows(0).Cells("Vagt").Value) Then
                If MessageBox.Show("Vil du slette indberetningen ?", My.Settings.ProgNavn, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    Dim i As Integer = CInt(ChIndberettedeTureDataGridView.SelectedRows(0).Cells("Vagt").Value)
                    ' Shift entries (Vagt < 0) are removed with sletTur, and trip reports with
                    ' sletIndberetning. Afterwards the unreported trips are reloaded, because a
                    ' deleted report can make its trip appear there again.
                    If i < 0 Then
                        ChPeriodeTureTableAdapter.sletTur(ChIndberettedeTureDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn15").Value)
                    Else
                        ChPeriodeTureTableAdapter.sletIndberetning(ChIndberettedeTureDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn15").Value)
                    End If
                    TureTableAdapter.Fill(DsChaufforEjIndberettetTure.Ture, KoreDato.Value.ToString("dd-MM-yyyy"), Weekday(KoreDato.Value, FirstDayOfWeek.Sunday), Uge, CInt(ComboBoxVagtVogne.SelectedValue))
                    hentIndberettedeTure()
                End If
            End If
        End If
    End Sub

    Private Sub GetTureDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GetTureDataGridView.SelectionChanged
        ' Uge is recomputed here because the passenger query takes it as a parameter.
        Uge = (System.Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetWeekOfYear(KoreDato.Value, System.Globalization.CalendarWeekRule.FirstFourDayWeek, System.DayOfWeek.Sunday) Mod 2) + 2
        If GetTureDataGridView.SelectedRows.Count > 0 Then

            ChaufforTurPassagererTableAdapter.Fill(DsChauffor.ChaufforTurPassagerer, GetTureDataGridView.SelectedRows.Item(0).Cells.Item("KoreTurIDDataGridViewTextBoxColumn").Value, Uge, KoreDato.Value.ToString("dd-MM-yyyy"))
        Else
            ' With no trip selected, the passenger list is emptied so it does not show the
            ' previous trip.
            DsChauffor.ChaufforTurPassagerer.Clear()
        End If
    End Sub

    Private Sub ChIndberettedeTureDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles ChIndberettedeTureDataGridView.CellFormatting
        ' The check looks at column index 2, so it depends on the grid's column order.
        If e.ColumnIndex = 2 Then

            If ChIndberettedeTureDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString = "Total" Then
                ChIndberettedeTureDataGridView.Rows.Item(e.RowIndex).DefaultCellStyle.BackColor = Color.LightGray

            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the passengers of the selected reported trip, keyed by the id column and column 16. A
    ''' row whose column 16 is null clears the list instead.
    ''' </summary>
    Private Sub ChIndberettedeTureDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChIndberettedeTureDataGridView.SelectionChanged
        If ChIndberettedeTureDataGridView.SelectedRows.Count > 0 Then
            If Not IsDBNull(ChIndberettedeTureDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn16").Value) Then
                IndbTurePassTableAdapter.Fill(DsChauffor.IndbTurePass, ChIndberettedeTureDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn15").Value, ChIndberettedeTureDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn16").Value)
            Else
                DsChauffor.IndbTurePass.Clear()
            End If
        Else
            DsChauffor.IndbTurePass.Clear()
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the button turned off and for the one turned on, so switching
    ''' modes runs the refresh twice.
    ''' </summary>
    Private Sub RadioButtonIndberetdato_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonIndberetdato.CheckedChanged, RadioButtonDennePeriode.CheckedChanged, dtpPeriodeSlut.ValueChanged, dtpPeriodeStart.ValueChanged
        hentIndberettedeTure()
    End Sub

    ''' <summary>
    ''' Renders the period statement to PDF with the embedded report. The current reported-trips
    ''' table, including its Total row, is the data, and the label texts are passed as parameters.
    ''' The user is then asked where to save the file.
    ''' </summary>
    Private Sub ButtonOpgorelseTilPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOpgorelseTilPDF.Click
        Me.Cursor = Cursors.WaitCursor
        Dim Rep As New LocalReport
        Rep.ReportEmbeddedResource = "calvaNex.PeriodeOpgorelse.rdlc"
        Rep.DataSources.Add(New ReportDataSource("Opgorelse", CType(DsChauffor.chPeriodeTure, DataTable)))
        Dim ParamChauffor As New ReportParameter("parmChauffor", ComboBoxChauffor.Text)
        Dim ParamPeriode As New ReportParameter("parmPeriode", SelDato1.ToString("dd-MM-yyyy") & " - " & selDato2.ToString("dd-MM-yyyy"))
        Dim ParamAflonningsform As New ReportParameter("parmAflonningsform", Label7.Text)
        Dim ParamVagter As New ReportParameter("parmVagter", LabelVagter.Text)
        Dim ParamForelobigafregning As New ReportParameter("parmForelobigafregning", LabelAfregningTotal.Text)
        Rep.SetParameters(New ReportParameter() {ParamChauffor, ParamPeriode, ParamAflonningsform, ParamVagter, ParamForelobigafregning})
        ' The PDF is rendered in memory before the save dialog opens, so cancelling the dialog
        ' discards it.
        Dim bytes As Byte() = Rep.Render("PDF")
        Me.Cursor = Cursors.Default

        SaveBilag.Filter = "PDF |*.pdf"
        SaveBilag.Title = "Gem opgørelse som"
        SaveBilag.FileName = "Periodeopgørelse " & ComboBoxChauffor.Text & " " & SelDato1.ToString("dd-MM-yyyy") & " - " & selDato2.ToString("dd-MM-yyyy") & ".pdf"
        If SaveBilag.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' write to file
            Using stream As System.IO.Stream = New System.IO.FileStream(SaveBilag.FileName, IO.FileMode.Create)
                stream.Write(bytes, 0, bytes.Length)
                stream.Close()
            End Using
        End If

        bytes = Nothing
        Rep.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the shift dialog for a new shift (VagtID 0) on the work date for the driver in Chauff.
    ''' On OK the reported trips are reloaded.
    ''' </summary>
    Private Sub ButtonIndberetVagt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonIndberetVagt.Click
        Dim IndberetVagt As New FormChaufforIndberetVagt
        IndberetVagt.VagtID = 0
        IndberetVagt.Dato = KoreDato.Value
        IndberetVagt.Chauffor = Chauff
        IndberetVagt.Label5.Text = Chauff.ChaufforNavn
        If IndberetVagt.ShowDialog = DialogResult.OK Then
            hentIndberettedeTure()
        End If
        IndberetVagt.Dispose()
    End Sub

    Private Sub CheckBoxVisKunVagter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxVisKunVagter.CheckedChanged
        ' Shows only shift entries. Rows with a null Vagt are hidden as well, since the comparison
        ' is not true for null; an empty filter shows every row again.
        If CheckBoxVisKunVagter.Checked Then
            ChIndberettedeTureBindingSource.Filter = "Vagt < 0"
        Else
            ChIndberettedeTureBindingSource.Filter = ""
        End If
    End Sub
End Class
