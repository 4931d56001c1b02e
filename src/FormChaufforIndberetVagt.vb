' Dialog for entering or editing one shift record for a driver on a given date. Callers set Dato,
' Chauffor and VagtID before showing it; VagtID 0 makes Load build a new row, and any other value
' loads that shift from the database. The user picks a shift type in the grid and a duration in
' the time picker, and Save writes both into the row and pushes it through the table adapter. The
' form returns OK after a save and Cancel when the user cancels.
Option Explicit On
Option Strict On

Public Class FormChaufforIndberetVagt
    Public Dato As Date
    Public Chauffor As dsChauffor.ChaufforRow
    Public VagtID As Long
    Private tblVagt As New dsChaufforIndberetVagt.VagtDataTable
    Private taVagt As New dsChaufforIndberetVagtTableAdapters.VagtTableAdapter
    Private Vagt As dsChaufforIndberetVagt.VagtRow
    Private time As Integer
    Private minut As Integer


    Private Sub ButtonFortryd_Click(sender As System.Object, e As System.EventArgs) Handles ButtonFortryd.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub FormChaufforIndberetVagt_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        taVagt.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        VagtTyperTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        VagtTyperTableAdapter.Fill(DsVagtTyper.VagtTyper)

        ' A VagtID of zero means a new shift, so a fresh row is filled with neutral defaults and
        ' nulls to satisfy the table's columns.
        If Me.VagtID = 0 Then
            Label1.Text = Dato.ToString("dd.MM.yyyy")
            Vagt = tblVagt.NewVagtRow
            Vagt.Dato = Dato.Date
            Vagt.SetNUNull()
            Vagt.SetKorselIdentNull()
            Vagt.SetMasterKoreTurIdentNull()
            Vagt.SetAutoTypeNull()
            Vagt.SetAutoDatoNull()
            Vagt.SetAfgangTidNull()
            Vagt.SetAnkomstTidNull()
            Vagt.AfgangSted = ""
            Vagt.SetAnkomstStedNull()
            Vagt.SetBemarkningNull()
            Vagt.Status = 0
            Vagt.Pris = 0
            Vagt.PrisKode = -1
            Vagt.FakturaSats = 0
            Vagt.Distance = 0
            Vagt.RekvirentIdent = 0
            Vagt.ManualChanged = False
            Vagt.SetVognNummerNull()
            Vagt.KoreUger = 4

            Vagt.SetVognNull()
            Vagt.Chauffor = Chauffor.ChaufforID
            ' Defaults the shift type to -100, one of the special codes the grid's selection
            ' handler reacts to.
            Vagt.Vagt = -100
            Vagt.ChaufforPrisKode = 0
            Vagt.ChaufforSats = 0
            Vagt.ChaufforFastPris = 0
            Vagt.chDistance = 0
            Vagt.chPris = 0
            Vagt.chPrisType = 0
            Vagt.chFlex = 0
            Vagt.chFlexBrugerBetaling = 0
            Vagt.SetchStartTidNull()
            Vagt.SetchSlutTidNull()
            Vagt.chTidType = 0
            Vagt.BeregnetTid = 0
            Vagt.SetchAndetStartTidNull()
            Vagt.SetchAndetSlutTidNull()
            Vagt.chAfregning = 0

            ' The row must be in the table so that taVagt.Update inserts it on save.
            tblVagt.AddVagtRow(Vagt)
        Else
            taVagt.Fill(tblVagt, Me.VagtID)
            ' Expects the fill to return the shift; with no rows, Rows(0) throws.
            Vagt = CType(Me.tblVagt.Rows(0), dsChaufforIndberetVagt.VagtRow)
            Label1.Text = Vagt.Dato.ToString("dd.MM.yyyy")

            VagtTyperBindingSource.Position = VagtTyperBindingSource.Find("VagtTypeID", Vagt.Vagt)

            ' BeregnetTid holds decimal hours; the whole part becomes the hour shown in the
            ' picker.
            Me.time = CInt(Decimal.Truncate(Vagt.BeregnetTid))
            ' The fraction is turned into minutes, so 7.40 gives 0.40/100*60 = 0.24, rounded and
            ' times 100 = 24, which displays as 07:24.
            Me.minut = CInt(Math.Round((((Vagt.BeregnetTid - CDec(time)) / 100) * 60), 2) * 100)
            Me.DateTimePickerTimer.Text = Me.time.ToString("00") & ":" & minut.ToString("00")
        End If
    End Sub

    Private Sub ButtonGem_Click(sender As System.Object, e As System.EventArgs) Handles ButtonGem.Click
        If VagtTyperDataGridView.SelectedRows.Count > 0 Then
            Vagt.Vagt = CInt(VagtTyperDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn1").Value)
            Vagt.AfgangSted = VagtTyperDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn2").Value.ToString
            ' Converts the picker back to decimal hours, the inverse of Load: 7:24 gives 7 + 24/60
            ' = 7.40 after rounding to two places.
            Vagt.BeregnetTid = CDec(Math.Round(Me.DateTimePickerTimer.Value.Hour + (Me.DateTimePickerTimer.Value.Minute / 60), 2))
            Vagt.chAfregning = 0
            ' Inserts the row if it is new, otherwise updates the existing shift.
            taVagt.Update(tblVagt)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            MessageBox.Show("Du har ikke valgt vagttype.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub VagtTyperDataGridView_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles VagtTyperDataGridView.SelectionChanged
        If VagtTyperDataGridView.SelectedRows.Count > 0 Then
            ' The negative codes are special shift types that force the duration; any other type
            ' leaves the picker unchanged.
            Select Case CInt(VagtTyperDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn1").Value)
                Case -300 'Ferie
                    DateTimePickerTimer.Text = "00:00"
                    DateTimePickerTimer.Enabled = False
                Case -200 'Fridag
                    DateTimePickerTimer.Text = "00:00"
                    DateTimePickerTimer.Enabled = False
                Case -100 'Til rådighdsvagt
                    ' Only drivers with Aflonning 1 get a default of 07:24 (7.40 hours) that they
                    ' can edit; other drivers get zero, locked.
                    If Me.Chauffor.Aflonning = 1 Then
                        DateTimePickerTimer.Text = "07:24"
                        DateTimePickerTimer.Enabled = True
                    Else
                        DateTimePickerTimer.Text = "00:00"
                        DateTimePickerTimer.Enabled = False
                    End If

            End Select
        End If
    End Sub
End Class
