' Stand-in for SQL Server: a TDS 7.4 listener on 127.0.0.1 that hands every statement to SQLite, one SQLite file per
' catalog in --data, created on first use from <catalog>.sql in --schema.
' Usage: SqlServer [--port N (default 1433; 0 = any free port)] [--data DIR] [--schema DIR]

Module Program
    Sub Main(args As String())
        Dim opt As New Dictionary(Of String, String) From {{"--port", "1433"}, {"--data", "data"}, {"--schema", "."}}
        For i = 0 To args.Length - 2 Step 2
            opt(args(i)) = args(i + 1)
        Next
        CultureInfo.DefaultThreadCurrentCulture = CultureInfo.InvariantCulture
        CultureInfo.CurrentCulture = CultureInfo.InvariantCulture
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Directory.CreateDirectory(opt("--data"))
        Dim catalogs As New Catalogs(opt("--data"), opt("--schema"))
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(opt("--port")))
        listener.Start()
        Console.WriteLine($"listening on 127.0.0.1:{CType(listener.LocalEndpoint, IPEndPoint).Port}")
        Console.Out.Flush()
        Do
            Dim client = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim conn As New TdsConnection(client, catalogs)
            Dim t As New Thread(AddressOf conn.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub
End Module
