' Settles pay for every driver over a chosen period. The form works in three steps, each enabled
' by the step before it: validate the period and load the agreement, gather each driver's shifts
' and turnover, then compute the pay. The period fields and the agreement row are set in the first
' step and read by the other two, so the buttons must be used in that order. All results are
' written into the Chauffor rows of the form's dataset, which the grid displays.
Imports System.Data.SqlClient

Public Class FormChaufforAfregning
    Dim tblOmsatning As New dsChaufforAfregning.OmsatningDataTable
    Dim taOmsatning As New dsChaufforAfregningTableAdapters.OmsatningTableAdapter
    Dim tblVagter As New dsChaufforAfregning.VagterDataTable
    Dim taVagter As New dsChaufforAfregningTableAdapters.VagterTableAdapter
    ''' <summary>
    ''' First row of the current driver's shift query; its Vagter, Feriedage and Sygedage are copied
    ''' onto the driver row.
    ''' </summary>
    Dim vgt As dsChaufforAfregning.VagterRow
    Dim tblOverenskomst As New dsChaufforAfregning.OverenskomstDataTable
    Dim taOverenskomst As New dsChaufforAfregningTableAdapters.OverenskomstTableAdapter
    ''' <summary>
    ''' Agreement valid at PeriodeStart, loaded by getOverenskomst; Nothing until the first
    ''' successful load.
    ''' </summary>
    Dim Overenskomst As dsChaufforAfregning.OverenskomstRow
    ''' <summary>
    ''' Whole weeks in the period. The period check guarantees the day span is a multiple of 7.
    ''' </summary>
    Dim PeriodeAntalUger As Integer
    Dim PeriodeAntalTimer As Integer
    Dim PeriodeStart As Date
    Dim PeriodeSlut As Date
    ''' <summary>
    ''' Guarantee pay and bonus target for a full-time driver over the whole period. Each driver is
    ''' scaled by weekly hours in ButtonCalculate_Click.
    ''' </summary>
    Dim periodeGarantilon As Decimal
    Dim periodeBonusMal As Decimal

    Private Sub getOverenskomst()
        Cursor = Cursors.WaitCursor
        ' The agreement is looked up by the period start, passed as a dd-MM-yyyy string, and only
        ' the first returned row is used.
        taOverenskomst.Fill(tblOverenskomst, PeriodeStart.ToString("dd-MM-yyyy"))
        If tblOverenskomst.Rows.Count > 0 Then
            Overenskomst = tblOverenskomst.Rows(0)
        Else
            Overenskomst = Nothing
        End If
        ' Without an agreement nothing can be calculated, so the labels are cleared and both later
        ' steps are disabled.
        If Overenskomst Is Nothing Then
            MessageBox.Show("Der er ikke angivet overenskomst." & vbCrLf & _
            "Chaufførafregning kan ikke beregnes.", My.Settings.ProgNavn, MessageBoxButtons.OK, _
            MessageBoxIcon.Error)
            LabelGarantilon.Text = String.Empty
            LabelProvisionPct.Text = String.Empty
            LabelBonusgrense.Text = String.Empty
            LabelBonusPct.Text = String.Empty
            LabelVagter.Text = String.Empty
            LabelTimer.Text = String.Empty
            LabelBonusReduktion.Text = String.Empty
            LabelFerieDagLon.Text = String.Empty
            LabelGarantiReduktion.Text = String.Empty
            Label2.Text = String.Empty
            Label12.Text = String.Empty
            Label13.Text = String.Empty
            ButtonGetIndberetninger.Enabled = False
            ButtonCalculate.Enabled = False
            Cursor = Cursors.Default
            Exit Sub
        Else
            ' Counts days from start to the day after the end, so both ends are included, then
            ' divides by 7. For 1st to 28th that is 28 days, giving 4 weeks.
            PeriodeAntalUger = DateAndTime.DateDiff(DateInterval.Day, PeriodeStart, PeriodeSlut.AddDays(1), _
                            FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) / 7
            PeriodeAntalTimer = CInt(PeriodeAntalUger * Overenskomst.UgeTimer)
            ' Monthly amounts are divided by 160.33 and multiplied by the period hours. For
            ' example, GarantiLon 20000 with 4 weeks of 37 hours (148) gives 20000 / 160.33 * 148
            ' = 18461.92.
            periodeGarantilon = Math.Round(CDec(CDbl(Overenskomst.GarantiLon) / 160.33 * PeriodeAntalTimer), 2)
            periodeBonusMal = Math.Round(CDec(CDbl(Overenskomst.BonusGrense) / 160.33 * PeriodeAntalTimer), 2)

            Label2.Text = "Beregningsperiode: " & CStr(PeriodeAntalUger) & " uger"
            LabelGarantilon.Text = Overenskomst.GarantiLon.ToString("#,##0.00")
            LabelProvisionPct.Text = Overenskomst.Provision.ToString("#,##0.00")
            LabelBonusgrense.Text = Overenskomst.BonusGrense.ToString("#,##0.00")
            LabelBonusReduktion.Text = Overenskomst.BonusReduktion.ToString("#,##0.00")
            LabelGarantiReduktion.Text = Overenskomst.GarantiReduktion.ToString("#,##0.00")
            LabelBonusPct.Text = Overenskomst.BonusProvision.ToString("#,##0.00")
            LabelVagter.Text = (PeriodeAntalUger * Overenskomst.Ugevagter).ToString
            LabelTimer.Text = (PeriodeAntalUger * Overenskomst.UgeTimer).ToString
            LabelFerieDagLon.Text = Overenskomst.FerieDagLon.ToString("#,##0.00")
            Label12.Text = periodeGarantilon.ToString("#,##0.00")
            Label13.Text = periodeBonusMal.ToString("#,##0.00")
            ButtonGetIndberetninger.Enabled = True
            ' Calculate stays disabled until shifts and turnover have been gathered again for this
            ' agreement.
            ButtonCalculate.Enabled = False

            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub FormChaufforAfregning_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelGarantilon.Text = String.Empty
        LabelProvisionPct.Text = String.Empty
        LabelBonusgrense.Text = String.Empty
        LabelBonusPct.Text = String.Empty
        LabelVagter.Text = String.Empty
        LabelTimer.Text = String.Empty
        LabelBonusReduktion.Text = String.Empty
        LabelFerieDagLon.Text = String.Empty
        LabelGarantiReduktion.Text = String.Empty
        Label2.Text = String.Empty
        Label12.Text = String.Empty
        Label13.Text = String.Empty
        ' All adapters take their connection string from the shared settings before any query
        ' runs.
        ChaufforTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taOmsatning.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taVagter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taOverenskomst.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        ' Picks a default period that starts on the configured day. Before that day in the month,
        ' it starts in the previous month. With start day 15 and today 10 March, the period is 15
        ' Feb to 14 Mar. The day is capped at the month's length.
        If Today.Day < My.Settings.ChaufforPeriodeStart Then
            Dim sidsteMaaned As Date = DateAdd(DateInterval.Month, -1, Today)
            dtpPeriodeStart.Value = New Date(sidsteMaaned.Year, sidsteMaaned.Month, _
            Math.Min(My.Settings.ChaufforPeriodeStart, Date.DaysInMonth(sidsteMaaned.Year, sidsteMaaned.Month)))

            dtpPeriodeSlut.Value = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, _
            dtpPeriodeStart.Value))
        Else
            dtpPeriodeStart.Value = New Date(Year(Today), Month(Today), My.Settings.ChaufforPeriodeStart)

            dtpPeriodeSlut.Value = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, _
            dtpPeriodeStart.Value))
        End If
    End Sub
    ''' <summary>
    ''' Shifts and turnover are filtered by the period stored when the agreement was fetched.
    ''' </summary>
    Private Sub ButtonGetIndberetninger_Click(sender As Object, e As EventArgs) Handles ButtonGetIndberetninger.Click
        ' One pass per driver: shift and turnover rows are fetched for the stored period, and
        ' their totals are written onto the driver row.
        ChaufforTableAdapter.Fill(DsChaufforAfregning.Chauffor)
        ProgressBar1.Maximum = DsChaufforAfregning.Chauffor.Rows.Count
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0
        ProgressBar1.Visible = True

        For Each sjauffor As dsChaufforAfregning.ChaufforRow In DsChaufforAfregning.Chauffor.Rows
            ProgressBar1.Value += 1
            'Vagter
            taVagter.Fill(tblVagter, sjauffor.ChaufforID, PeriodeStart.ToString("dd-MM-yyyy"), PeriodeSlut.ToString("dd-MM-yyyy"))
            If tblVagter.Rows.Count > 0 Then
                For Each Vagt As dsChaufforAfregning.VagterRow In tblVagter.Rows
                    ' Each shift row's pay is its hours times its rate, and is summed below.
                    Vagt.Timelon = Vagt.Timer * Vagt.sats
                Next

                vgt = tblVagter.Rows(0)
                ' These three fields are only set when shifts exist. With no shifts they keep
                ' whatever value the driver row already had.
                sjauffor.Vagter = vgt.Vagter
                sjauffor.FerieDage = vgt.Feriedage
                sjauffor.Sygedage = vgt.Sygedage
            End If
            ' Employment degree is the driver's weekly hours over the agreement's, e.g. 30 / 37 =
            ' 0.81.
            sjauffor.BeskaftigGrad = Math.Round(sjauffor.UgeTimer / Overenskomst.UgeTimer, 2)
            ' SUM over an empty table returns DBNull, which is why each total falls back to zero.
            If Not IsDBNull(tblVagter.Compute("SUM(TimeLon)", String.Empty)) Then
                sjauffor.Timelon = Math.Round(CDec(tblVagter.Compute("SUM(TimeLon)", String.Empty)), 2)
            Else
                sjauffor.Timelon = 0.0
            End If
            If Not IsDBNull(tblVagter.Compute("SUM(Timer)", String.Empty)) Then
                sjauffor.Timer = Math.Round(CDec(tblVagter.Compute("SUM(Timer)", String.Empty)), 2)
            Else
                sjauffor.Timer = 0.0
            End If
            'Omsætning
            taOmsatning.Fill(tblOmsatning, PeriodeStart.ToString("dd-MM-yyyy"), _
            PeriodeSlut.ToString("dd-MM-yyyy"), sjauffor.ChaufforID)
            For Each Omsatning As dsChaufforAfregning.OmsatningRow In tblOmsatning.Rows
                ' Driving revenue is distance times rate. A trip's turnover adds the price and
                ' flex amounts to it.
                Omsatning.Korsel = Omsatning.chDistance * Omsatning.Sats
                Omsatning.Omsatning = Omsatning.Korsel + Omsatning.chPris + Omsatning.chFlex
            Next
            If Not IsDBNull(tblOmsatning.Compute("SUM(Omsatning)", String.Empty)) Then
                sjauffor.Omsatning = Math.Round(CDec(tblOmsatning.Compute("SUM(Omsatning)", String.Empty)), 2)
            Else
                sjauffor.Omsatning = 0.0
            End If
            If Not IsDBNull(tblOmsatning.Compute("SUM(chPris)", String.Empty)) Then
                ' Kontant is the sum of the trip prices (chPris) alone.
                sjauffor.Kontant = Math.Round(CDec(tblOmsatning.Compute("SUM(chPris)", String.Empty)), 2)
            Else
                sjauffor.Kontant = 0.0
            End If
            If Not IsDBNull(tblOmsatning.Compute("SUM(chFlex)", String.Empty)) Then
                sjauffor.Flex = Math.Round(CDec(tblOmsatning.Compute("SUM(chFlex)", String.Empty)), 2)
            Else
                sjauffor.Flex = 0.0
            End If
            If Not IsDBNull(tblOmsatning.Compute("SUM(Korsel)", String.Empty)) Then
                sjauffor.Korsel = Math.Round(CDec(tblOmsatning.Compute("SUM(Korsel)", String.Empty)), 2)
            Else
                sjauffor.Korsel = 0.0
            End If
        Next
        ButtonCalculate.Enabled = True
        ProgressBar1.Visible = False
        Cursor = Cursors.Default
    End Sub
    Private Sub ChaufforDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles ChaufforDataGridView.CellFormatting
        ' Greys out the columns that the driver's pay model ignores. Model 1 greys the turnover
        ' columns, model 2 greys the hours columns, and model 3 shows all. A ForeColor of Nothing
        ' resets the cell to the grid's inherited colour. Other values leave the styles unchanged.
        Select Case CInt(ChaufforDataGridView.Rows(e.RowIndex).Cells("Aflonning").Value)
            Case 1 'Garanti
                ChaufforDataGridView.Rows(e.RowIndex).Cells("Timer").Style.ForeColor = Nothing
                ChaufforDataGridView.Rows(e.RowIndex).Cells("DataGridViewTextBoxColumn5").Style.ForeColor = Nothing
                ChaufforDataGridView.Rows(e.RowIndex).Cells("Korsel").Style.ForeColor = Color.Gray
                ChaufforDataGridView.Rows(e.RowIndex).Cells("Kontant").Style.ForeColor = Color.Gray
                ChaufforDataGridView.Rows(e.RowIndex).Cells("Flex").Style.ForeColor = Color.Gray
                ChaufforDataGridView.Rows(e.RowIndex).Cells("DataGridViewTextBoxColumn6").Style.ForeColor = Color.Gray
            Case 2 'Provision
                ChaufforDataGridView.Rows(e.RowIndex).Cells("Timer").Style.ForeColor = Color.Gray
                ChaufforDataGridView.Rows(e.RowIndex).Cells("DataGridViewTextBoxColumn5").Style.ForeColor = Color.Gray
                ChaufforDataGridView.Rows(e.RowIndex).Cells("Korsel").Style.ForeColor = Nothing
                ChaufforDataGridView.Rows(e.RowIndex).Cells("Kontant").Style.ForeColor = Nothing
                ChaufforDataGridView.Rows(e.RowIndex).Cells("Flex").Style.ForeColor = Nothing
                ChaufforDataGridView.Rows(e.RowIndex).Cells("DataGridViewTextBoxColumn6").Style.ForeColor = Nothing
            Case 3 'Både garanti og provision
                ChaufforDataGridView.Rows(e.RowIndex).Cells("Timer").Style.ForeColor = Nothing
                ChaufforDataGridView.Rows(e.RowIndex).Cells("DataGridViewTextBoxColumn5").Style.ForeColor = Nothing
                ChaufforDataGridView.Rows(e.RowIndex).Cells("Korsel").Style.ForeColor = Nothing
                ChaufforDataGridView.Rows(e.RowIndex).Cells("Kontant").Style.ForeColor = Nothing
                ChaufforDataGridView.Rows(e.RowIndex).Cells("Flex").Style.ForeColor = Nothing
                ChaufforDataGridView.Rows(e.RowIndex).Cells("DataGridViewTextBoxColumn6").Style.ForeColor = Nothing
            Case Else
        End Select
    End Sub
    Private Sub ButtonGetOverenskomst_Click(sender As Object, e As EventArgs) Handles ButtonGetOverenskomst.Click
        ' Passing through a dd-MM-yyyy string drops the time of day before the value is stored as
        ' a Date.
        PeriodeStart = dtpPeriodeStart.Value.ToString("dd-MM-yyyy")
        PeriodeSlut = dtpPeriodeSlut.Value.ToString("dd-MM-yyyy")
        ' The period must run forward, end on the weekday just before the start's weekday, and
        ' span a multiple of 7 days. Monday 1st to Sunday 28th passes: Sunday (0) + 1 = Monday,
        ' and the span is 28 days.
        If (PeriodeStart >= PeriodeSlut) _
        OrElse (PeriodeStart.DayOfWeek <> (PeriodeSlut.DayOfWeek + 1) Mod 7) _
        OrElse (DateAndTime.DateDiff(DateInterval.Day, PeriodeStart, PeriodeSlut.AddDays(1), _
        FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) Mod 7 <> 0) Then
            MessageBox.Show("Perioden skal udgøre et helt antal uger.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        getOverenskomst()
    End Sub
    Private Sub ButtonCalculate_Click(sender As Object, e As EventArgs) Handles ButtonCalculate.Click
        ' Clears the yellow marker set in CellValueChanged, since the results are now recomputed.
        ButtonCalculate.BackColor = Nothing
        Cursor = Cursors.WaitCursor
        ProgressBar1.Maximum = DsChaufforAfregning.Chauffor.Rows.Count
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0
        ProgressBar1.Visible = True

        For Each chauffor As dsChaufforAfregning.ChaufforRow In DsChaufforAfregning.Chauffor.Rows
            ProgressBar1.Value += 1
            'Garantiløn
            Try
                ' Guarantee pay is scaled by weekly hours, then reduced for each missing shift
                ' below the expected count. For example, 18461.92 * 30 / 37 = 14969.12; with 20
                ' expected shifts, 18 worked and a reduction of 100, that becomes 14769.12. Any
                ' exception, such as a null column on the typed row, sets 0.
                chauffor.Garantilon = Math.Round(periodeGarantilon * chauffor.UgeTimer / Overenskomst.UgeTimer - _
                Math.Max(chauffor.UgeVagter * PeriodeAntalUger - chauffor.Vagter, 0) * Overenskomst.GarantiReduktion, 2)
            Catch ex As Exception
                chauffor.Garantilon = 0.0
            End Try

            'Bonusmål
            Try
                ' The bonus target uses the same scaling and shift-shortfall reduction, with
                ' BonusReduktion as the rate.
                chauffor.BonusGrense = Math.Round(periodeBonusMal * chauffor.UgeTimer / Overenskomst.UgeTimer - _
                Math.Max(chauffor.UgeVagter * PeriodeAntalUger - chauffor.Vagter, 0) * Overenskomst.BonusReduktion, 2)
            Catch ex As Exception
                chauffor.BonusGrense = 0.0
            End Try

            'Beregningsmodel
            Select Case chauffor.Aflonning
                Case 1
                    Try
                        ' Model 1 pays the summed hourly pay and clears both commission columns.
                        chauffor.BerAfregning = chauffor.Timelon
                        chauffor.SetBasisProvisionNull()
                        chauffor.SetBonusProvisionNull()
                    Catch ex As Exception
                        chauffor.BerAfregning = 0.0
                        chauffor.SetBasisProvisionNull()
                        chauffor.SetBonusProvisionNull()
                    End Try
                Case 2
                    Try
                        ' Model 2 pays the base percentage on turnover up to the bonus target, and
                        ' the bonus percentage above it. Example: target 30000, turnover 40000,
                        ' rates 40 and 50 give 12000 + 5000 = 17000.
                        chauffor.BasisProvision = Math.Round(Math.Min(chauffor.BonusGrense, chauffor.Omsatning) * _
                        Overenskomst.Provision / 100, 2)
                        chauffor.BonusProvision = Math.Round(Math.Max(chauffor.Omsatning - chauffor.BonusGrense, _
                        0) * Overenskomst.BonusProvision / 100, 2)
                        chauffor.BerAfregning = (chauffor.BasisProvision + chauffor.BonusProvision)
                    Catch ex As Exception
                        chauffor.BasisProvision = 0.0
                        chauffor.BonusProvision = 0.0
                        chauffor.BerAfregning = 0.0
                    End Try
                Case 3
                    Try
                        chauffor.BasisProvision = 0.0
                        ' Model 3 pays the guarantee plus the bonus commission on turnover above
                        ' the target, with no base commission.
                        chauffor.BonusProvision = Math.Round(Math.Max(chauffor.Omsatning - chauffor.BonusGrense, _
                        0) * Overenskomst.BonusProvision / 100, 2)
                        chauffor.BerAfregning = chauffor.Garantilon + chauffor.BonusProvision
                    Catch ex As Exception
                        chauffor.BerAfregning = 0.0
                    End Try
                Case Else
                    chauffor.BerAfregning = 0.0
            End Select

            ' The paid amount is never below the driver's guarantee pay.
            chauffor.AktAfregning = Math.Max(chauffor.BerAfregning, chauffor.Garantilon)
        Next
        ProgressBar1.Visible = False
        Cursor = Cursors.Default
    End Sub
    Private Sub ChaufforDataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles ChaufforDataGridView.CellValueChanged
        ' Marks Calculate in yellow when column 3 is edited after data has been gathered,
        ' signalling that the results are stale.
        If e.ColumnIndex = 3 Then
            If ButtonCalculate.Enabled Then ButtonCalculate.BackColor = Color.Yellow
        End If
    End Sub

    Private Sub CheckBoxOmsatningDetaljer_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxOmsatningDetaljer.CheckedChanged
        ' The checkbox shows or hides the three turnover breakdown columns together.
        ChaufforDataGridView.Columns("Korsel").Visible = CheckBoxOmsatningDetaljer.Checked
        ChaufforDataGridView.Columns("Kontant").Visible = CheckBoxOmsatningDetaljer.Checked
        ChaufforDataGridView.Columns("Flex").Visible = CheckBoxOmsatningDetaljer.Checked
    End Sub
End Class
