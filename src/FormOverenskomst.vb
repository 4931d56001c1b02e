''' <summary>
''' Loads the agreement table from the database into a grid when the form opens, then enables or
''' disables the period edit and delete buttons each time the grid selection changes.
''' </summary>
Public Class FormOverenskomst
    Private Sub FormOverenskomst_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before Fill runs, or the adapter would query its
        ' designer-time connection.
        OverenskomstTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.OverenskomstTableAdapter.Fill(DsOverenskomst.Overenskomst)
    End Sub

    Private Sub OverenskomstDataGridView_SelectionChanged(sender As Object, e As System.EventArgs) Handles OverenskomstDataGridView.SelectionChanged
        If OverenskomstDataGridView.SelectedRows.Count > 0 Then
            ' Only the first selected row is checked: the buttons are enabled when its third
            ' column is a database null, and disabled when it holds a value.
            If IsDBNull(OverenskomstDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn3").Value) Then
                ButtonEditPeriode.Enabled = True
                ButtonSletPeriode.Enabled = True
            Else
                ButtonEditPeriode.Enabled = False
                ButtonSletPeriode.Enabled = False
            End If
        Else
            ButtonEditPeriode.Enabled = False
            ButtonSletPeriode.Enabled = False
        End If
    End Sub

    Private Sub ButtonNyPeriode_Click(sender As Object, e As System.EventArgs) Handles ButtonNyPeriode.Click

    End Sub
End Class
