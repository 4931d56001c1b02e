<Collection("calvaNex")>
Public Class ScratchTests
    Private ReadOnly db As SqlStandIn
    Public Sub New(db As SqlStandIn)
        Me.db = db
        My.Settings.Firma = "TAXA"
    End Sub
    <Fact>
    Public Sub Probe()
        Dim log As New List(Of String)
        Dim c As New FormChaufforSetup
        Using a As New DialogAnswerer(DialogResult.OK, DialogResult.OK, DialogResult.OK)
            c.Show()
            Application.DoEvents()
            log.Add("seen: " & String.Join("|", a.Seen))
        End Using
        log.Add("ch=" & c.DsChaufforSetup.Chauffor.Rows.Count & " list=" & c.DsChaufforSetup.ChaufforList.Rows.Count & " sel=" & c.ChaufforDataGridView.SelectedRows.Count)
        Using a As New DialogAnswerer(DialogResult.Cancel, DialogResult.OK, DialogResult.OK)
            c.ButtonNyChauffoer.PerformClick()
            log.Add("seen: " & String.Join("|", a.Seen))
        End Using
        Throw New Exception(String.Join(vbLf, log))
    End Sub
End Class
