' Lets the user add a new driver row or reactivate one picked from a grid of deactivated drivers,
' and both paths store the chosen driver's ID in FormChaufforSetup.huskChauffor. Load must run
' first, since it points both table adapters at rdSettings.Settings.rdConnStr before any database
' call.
Option Compare Text
Public Class FormNyChauffor
    Dim C As New dsNyChauffor.ChaufforDataTable
    Dim taC As New dsNyChaufforTableAdapters.ChaufforTableAdapter
    Dim nyC As dsNyChauffor.ChaufforRow

    Private Sub FormNyChauffor_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        DeaktChaufforTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taC.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        DeaktChaufforTableAdapter.Fill(DsNyChauffor.DeaktChauffor)
    End Sub

    Private Sub ButtoFortryd_Click(sender As Object, e As EventArgs) Handles ButtoFortryd.Click
        Me.Close()
    End Sub
    Private Sub ButtonOpret_Click(sender As Object, e As EventArgs) Handles ButtonOpret.Click
        ' Option Compare Text makes this test case-insensitive, but a name of only spaces still
        ' passes.
        If TextBox1.Text = String.Empty Then
            MessageBox.Show("Du skal angive navn", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            TextBox1.Focus()
            Exit Sub
        End If

        ' The row comes from the form's own table C, not the grid's dataset; every rate and flag
        ' starts at zero or False, with Aflonning set to 1.
        nyC = C.NewChaufforRow()
        nyC.Aktiv = True
        nyC.ChaufforNavn = TextBox1.Text
        nyC.Priskode = 0
        nyC.KorselTimeSatsType = 0
        nyC.VarkstedTimeSatsType = 0
        nyC.AndetTimeSatsType = 0
        nyC.KmSatsType = 0
        nyC.Provision = 0
        nyC.KmProvision = False
        nyC.FastKilometerAfregning = False
        nyC.FastKilometerSats = 0
        nyC.FastTimeAfregning = False
        nyC.FastTimeSats = 0
        nyC.RekvirentAfregning = False
        nyC.Aflonning = 1

        C.AddChaufforRow(nyC)
        taC.Update(C)

        TextBox1.Text = String.Empty
        ' ChaufforID is read after Update has inserted the row.
        FormChaufforSetup.huskChauffor = nyC.ChaufforID
    End Sub

    Private Sub ButtonAktiver_Click(sender As Object, e As EventArgs) Handles ButtonAktiver.Click
        If DeaktChaufforDataGridView.SelectedRows.Count > 0 Then
            ' Only the first selected row is used, and its DataGridViewTextBoxColumn1 cell is
            ' taken as the driver ID.
            FormChaufforSetup.huskChauffor = CInt(DeaktChaufforDataGridView.SelectedRows.Item(0).Cells("DataGridViewTextBoxColumn1").Value)
            DeaktChaufforTableAdapter.aktiverChauffor(CInt(DeaktChaufforDataGridView.SelectedRows.Item(0).Cells("DataGridViewTextBoxColumn1").Value))
            ' Refilling reloads the grid from the database after activation.
            DeaktChaufforTableAdapter.Fill(DsNyChauffor.DeaktChauffor)

        End If
    End Sub
End Class
