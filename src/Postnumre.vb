Public Class Postnumre

    Private Sub Postnumre_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NyLinjeUnderMono(PostNrDataGridView, PostNrBindingSource)
        Me.PostNrTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.PostNrTableAdapter.Fill(Me.DsPostNummer.PostNr)
        ' Under Mono the grid has begun an AddNew on the still empty list before Fill: drop it and rebind, so the rows show and Gem saves no blank row.
        Me.PostNrBindingSource.CancelEdit()
        Me.PostNrDataGridView.DataSource = Nothing
        Me.PostNrDataGridView.DataSource = Me.PostNrBindingSource

    End Sub

    ''' <summary>
    ''' Closes without Update, so grid edits never reach the database.
    ''' </summary>
    Private Sub btnFortryd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFortryd.Click
        Me.Close()
    End Sub

    Private Sub btnGem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGem.Click
        ' Commit the pending cell edit first, or Update misses it.
        Me.Validate()
        Me.PostNrBindingSource.EndEdit()
        Me.PostNrTableAdapter.Update(Me.DsPostNummer)
        Me.Close()
    End Sub
End Class
