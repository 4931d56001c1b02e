Public Class Kommuner

    Private Sub Kommuner_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NyLinjeUnderMono(KommunerDataGridView1, KommunerBindingSource)
        ' Set before Fill so the configured database is queried.
        Me.KommunerTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.KommunerTableAdapter.Fill(Me.DsKommuner.Kommuner)
        ' Under Mono the grid has begun an AddNew on the still empty list before Fill: drop it and rebind, so the rows show and Gem saves no blank row.
        Me.KommunerBindingSource.CancelEdit()
        Me.KommunerDataGridView1.DataSource = Nothing
        Me.KommunerDataGridView1.DataSource = Me.KommunerBindingSource

    End Sub

    Private Sub btnFortryd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFortryd.Click
        Me.Close()
    End Sub

    Private Sub btnGem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGem.Click
        ' Commit the cell still being edited into the table first, or Update would not save it.
        Me.Validate()
        Me.KommunerBindingSource.EndEdit()
        Me.KommunerTableAdapter.Update(Me.DsKommuner.Kommuner)
        Me.Close()
    End Sub
End Class
