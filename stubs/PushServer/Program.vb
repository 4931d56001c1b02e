' Stand-in for the push notification service that PushExpoNotes posts to: an HTTP listener on 127.0.0.1
' that answers each POST with 200 and a small JSON ticket, as a push service would, and appends each
' request body as one line to the file named by --out, so a run can read what was sent.
' Usage: PushServer --port 5080 --out pushes.jsonl
Module Program
    Sub Main(ByVal args As String())
        Dim port As Integer = 5080
        Dim outFile As String = "pushes.jsonl"
        For i As Integer = 0 To args.Length - 2
            If args(i) = "--port" Then port = CInt(args(i + 1))
            If args(i) = "--out" Then outFile = args(i + 1)
        Next
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port)
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Dim body As String
            Using reader As New StreamReader(ctx.Request.InputStream, Encoding.UTF8)
                body = reader.ReadToEnd()
            End Using
            File.AppendAllText(outFile, body.Replace(vbCr, "").Replace(vbLf, "") & vbLf)
            Dim answer As String = "{""data"":{""status"":""ok"",""id"":""" & Guid.NewGuid().ToString() & """}}"
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(answer)
            ctx.Response.ContentType = "application/json; charset=utf-8"
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
            ctx.Response.Close()
        Loop
    End Sub
End Module
