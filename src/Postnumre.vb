Public Class Postnumre

    Private Sub Postnumre_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PostNrTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.PostNrTableAdapter.Fill(Me.DsPostNummer.PostNr)
        ' Under Mono the grid has begun an AddNew on the still empty list before Fill: drop it and rebind, so the rows show and Gem saves no blank row.
        Me.PostNrBindingSource.CancelEdit()
        Me.PostNrDataGridView.DataSource = Nothing
        Me.PostNrDataGridView.DataSource = Me.PostNrBindingSource

    End Sub

    Private Sub PostNrBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles PostNrBindingSource.ListChanged
        NyLinjeTilbage(PostNrDataGridView, PostNrBindingSource, e)
    End Sub

    Private Sub PostNrDataGridView_RowLeave(sender As Object, e As EventArgs) Handles PostNrDataGridView.RowLeave, PostNrDataGridView.Leave
        NyRaekkeForladt(PostNrDataGridView, PostNrBindingSource)
    End Sub

    Private Sub PostNrDataGridView_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles PostNrDataGridView.RowEnter
        NyRaekkeFortrudt(PostNrDataGridView, PostNrBindingSource, e)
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
