Imports System.Data.SqlClient

Public Class formOpslagGods

    Private Sub formOpslagGods_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set the connection string before Fill so loading and saving use the configured database.
        GodsTableAdapter.Connection.ConnectionString = calvaNex.rdSettings.Settings.rdConnStr
        GodsTableAdapter.Fill(DsOpslagGods.Gods)
        ' Under Mono the grid has begun an AddNew on the still empty list before Fill: drop it and rebind, so the rows show and Gem saves no blank row.
        Me.GodsBindingSource.CancelEdit()
        Me.GodsDataGridView.DataSource = Nothing
        Me.GodsDataGridView.DataSource = Me.GodsBindingSource
    End Sub

    Private Sub btnFortryd_Click(sender As Object, e As EventArgs) Handles btnFortryd.Click
        Me.Close()
    End Sub

    Private Sub btnGem_Click(sender As Object, e As EventArgs) Handles btnGem.Click
        Try
            ' Validate and EndEdit push the cell still being edited into the dataset, so Update
            ' also saves the last change.
            Me.Validate()
            Me.GodsBindingSource.EndEdit()
            Me.GodsTableAdapter.Update(Me.DsOpslagGods)
        Catch ex As SqlException
            If ex.Number = 547 Then
                MessageBox.Show("Godset kan ikke slettes - det anvendes fortsat af kunder.", calvaNex.rdSettings.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Else
                Me.DialogResult = DialogResult.None
                MessageBox.Show(ex.Message, calvaNex.rdSettings.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


End Class
