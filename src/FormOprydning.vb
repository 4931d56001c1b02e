''' <summary>
''' Loads trip rows and requester rows into one dataset, copies each requester's price code and rate
''' type onto its trips, and writes the changed trips back to the database. The load handler points
''' both adapters at the configured connection, so the copy step works only on rows filled
''' beforehand. Selecting a trip in the grid moves the requester binding to that trip's requester.
''' </summary>
Public Class FormOprydning

    ''' <summary>
    ''' The selection handler and the copy loop both assign these shared row fields, so each
    ''' overwrites the other's value.
    ''' </summary>
    Dim Rekv As dsOprydning.RekvirentRow
    Dim Tur As dsOprydning._PrisKode_1Row

    Private Sub FormOprydning_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PrisKode_1TableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        RekvirentTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
    End Sub

    Private Sub ButtonIndlaes_Click(sender As Object, e As EventArgs) Handles ButtonIndlaes.Click
        PrisKode_1TableAdapter.Fill(DsOprydning._PrisKode_1)
        RekvirentTableAdapter.Fill(DsOprydning.Rekvirent)
    End Sub

    Private Sub ButtonTilret_Click(sender As Object, e As EventArgs) Handles ButtonTilret.Click
        Cursor = Cursors.WaitCursor
        For Each Tur In DsOprydning._PrisKode_1.Rows
            Rekv = DsOprydning.Rekvirent.FindByRekvirentID(Tur.RekvirentIdent)
            If Rekv IsNot Nothing Then
                Tur.PrisKode = CShort(Rekv.Priskode)
                Tur.FakturaSats = Rekv.SatsType
            Else
                Tur.PrisKode = -1
                Tur.FakturaSats = 0
            End If
        Next
        Cursor = Cursors.Default
    End Sub

    Private Sub ButtonGem_Click(sender As Object, e As EventArgs) Handles ButtonGem.Click
        ' Committing pending grid edits first ensures that Update also sends them.
        Validate()
        PrisKode_1BindingSource.EndEdit()
        PrisKode_1TableAdapter.Update(DsOprydning._PrisKode_1)
    End Sub

    Private Sub PrisKode_1DataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles PrisKode_1DataGridView.SelectionChanged
        If PrisKode_1DataGridView.SelectedRows.Count = 0 Then Exit Sub
        ' The key is read from the selected row's first column, and the guard below covers a key
        ' not found in the loaded trips.
        Tur = DsOprydning._PrisKode_1.FindByKoreTurID(CLng(PrisKode_1DataGridView.SelectedRows.Item(0).Cells("DataGridViewTextBoxColumn1").Value))
        If Tur Is Nothing Then Exit Sub
        RekvirentBindingSource.Position = RekvirentBindingSource.Find("RekvirentID", Tur.RekvirentIdent)
    End Sub
End Class
