''' <summary>
''' Dialog for editing VagtTyper rows: Load fills the dataset, Gem saves changes and returns OK,
''' Fortryd returns Cancel unsaved.
''' </summary>
Public Class FormVagtTyper

    Private Sub FormVagtTyper_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must precede Fill so the adapter reads the configured database.
        VagtTyperTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.VagtTyperTableAdapter.Fill(Me.DsVagtTyper.VagtTyper)
    End Sub

    Private Sub ButtonFortryd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFortryd.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ButtonGem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGem.Click
        Me.Validate()
        ' Commits the pending row edit so Update writes it.
        Me.VagtTyperBindingSource.EndEdit()
        Me.VagtTyperTableAdapter.Update(Me.DsVagtTyper.VagtTyper)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
