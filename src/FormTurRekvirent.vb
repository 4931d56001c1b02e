''' <summary>
''' A dialog that links one plan row to a requester chosen from a grid. Load fills the requester
''' table and the plan rows for KoreturIdent, keeps the first row in T, and moves the grid to
''' RekvirentIdent. Each grid selection change updates Rekv. Save copies the requester's ID, price
''' code and rate into T, writes it back and closes with OK, so callers must set both idents before
''' showing the form.
''' </summary>
Public Class FormTurRekvirent

    Public KoreturIdent As Int64
    Public RekvirentIdent As Int64
    Private Tur As New dsTurRekvirent.KorePlanDataTable
    Private taTur As New dsTurRekvirentTableAdapters.KorePlanTableAdapter
    ''' <summary>
    ''' Holds the first fetched plan row, or Nothing when the fill found none, which blocks saving.
    ''' </summary>
    Private T As dsTurRekvirent.KorePlanRow

    Private Rekv As dsTurRekvirent.RekvirentRow

    Private Sub ButtonFortryd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFortryd.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ButtonGem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGem.Click
        ' Both a plan row and a selected requester are needed; otherwise the dialog stays open.
        If Not Rekv Is Nothing AndAlso Not T Is Nothing Then
            T.RekvirentIdent = Rekv.RekvirentID
            If Rekv.IsPriskodeNull Then
                ' A null price code is stored as -1, while a null rate type becomes 0.
                T.PrisKode = -1
            Else
                T.PrisKode = CShort(Rekv.Priskode)
            End If


            If Rekv.IsSatsTypeNull Then
                T.FakturaSats = 0
            Else
                T.FakturaSats = Rekv.SatsType
            End If
            ' Update writes back every changed row in Tur, though only T is edited here.
            taTur.Update(Tur)
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()

        Else
            MessageBox.Show("Vælg rekvirent.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If
    End Sub

    Private Sub FormTurRekvirent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RekvirentTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taTur.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.RekvirentTableAdapter.Fill(Me.DsTurRekvirent.Rekvirent)

        taTur.Fill(Tur, KoreturIdent)
        If Tur.Rows.Count > 0 Then
            T = CType(Tur.Rows(0), dsTurRekvirent.KorePlanRow)
        Else
            T = Nothing

        End If

        ' Positions the grid on the requester already linked, so it starts out selected.
        Me.RekvirentBindingSource.Position = Me.RekvirentBindingSource.Find("RekvirentID", Me.RekvirentIdent)
    End Sub

    Private Sub RekvirentDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles RekvirentDataGridView.SelectionChanged
        If Me.RekvirentDataGridView.SelectedRows.Count > 0 Then
            ' Looks the row up by the selected cell's ID; a missing ID leaves Rekv as Nothing.
            Rekv = Me.DsTurRekvirent.Rekvirent.FindByRekvirentID(CLng(Me.RekvirentDataGridView.SelectedRows(0).Cells("rekvirentID").Value))
        Else
            Rekv = Nothing
        End If
    End Sub
End Class
