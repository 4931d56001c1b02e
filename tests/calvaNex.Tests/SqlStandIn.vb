''' <summary>
''' Collection fixture: starts the SQL Server stand-in (stubs/SqlServer) on a free port of 127.0.0.1
''' with fresh catalogs in a temp folder, and points the program's connection settings at it, as a
''' login would (rdSettings.Settings and the application-scope My.Settings connection strings).
''' </summary>
Public Class SqlStandIn
    Implements IDisposable

    Public ReadOnly Root As String = FindRoot()
    Public ReadOnly DataDir As String = Path.Combine(Path.GetTempPath(), "calvaNexTests-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Port As Integer
    Private proc As Process

    Public Sub New()
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        Port = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
        Start()
        rdSettings.Settings.rdConnStr = ConnStr("calvaNexPlan")
        rdSettings.Settings.rdLoginConnStr = ConnStr("calvaNexLogin")
        My.Settings.Item("rdTPConnection") = rdSettings.Settings.rdConnStr
        My.Settings.Item("bradaLiaConnection") = rdSettings.Settings.rdConnStr
        My.Settings.Item("rdtpLoginConnection") = rdSettings.Settings.rdLoginConnStr
    End Sub

    Public Function ConnStr(catalog As String) As String
        Return "Data Source=127.0.0.1," & Port & ";Initial Catalog=" & catalog & ";User ID=calvaNex;Password=calvaNex"
    End Function

    ''' <summary>Runs SQL on a catalog of the stand-in with @p0, @p1 ... for the arguments; returns the first value.</summary>
    Public Function Scalar(catalog As String, sql As String, ParamArray args() As Object) As Object
        Using cn As New SqlClient.SqlConnection(ConnStr(catalog)), cmd As New SqlClient.SqlCommand(sql, cn)
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(args(i), DBNull.Value))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Starts the program's main window as the program does (My.Forms.TaxaPlan, Show) and answers its
    ''' login dialog behind the login: sets what a successful login sets and closes formLogin with OK.
    ''' Returns when TaxaPlan_Shown has run (the title shows the firm).
    ''' </summary>
    Public Function StartBehindLogin(userId As Integer, Optional chaufforId As Integer = 0, Optional rekvirentId As Integer = 0) As TaxaPlan
        Dim login As Action(Of Form) =
            Sub(f As Form)
                rdSettings.Settings.rdConnStr = ConnStr("calvaNexPlan")
                My.Settings.UserID = userId
                My.Settings.ChaufforID = chaufforId
                My.Settings.RekvirentID = rekvirentId
                My.Settings.FirmaNavn = "Taxa Test ApS"
                f.DialogResult = DialogResult.OK
            End Sub
        Dim main = My.Forms.TaxaPlan
        Using New DialogAnswerer(login)
            main.Show()
            Dim until = Now.AddSeconds(30)
            Do Until main.Text.Contains(" - ") OrElse Now > until
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            Loop
        End Using
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>The folder that holds src/calvaNex.vbproj, found upwards from the test assembly.</summary>
    Public Shared Function FindRoot() As String
        Dim d = New DirectoryInfo(Path.GetDirectoryName(New Uri(GetType(SqlStandIn).Assembly.CodeBase).LocalPath))
        Do Until d Is Nothing OrElse File.Exists(Path.Combine(d.FullName, "src", "calvaNex.vbproj"))
            d = d.Parent
        Loop
        If d Is Nothing Then Throw New InvalidOperationException("src/calvaNex.vbproj not found above the test assembly")
        Return d.FullName
    End Function

    Private Sub Start()
        Directory.CreateDirectory(DataDir)
        Dim dll = Path.Combine(Root, "stubs", "SqlServer", "bin", "Debug", "net10.0", "SqlServer.dll")
        Dim psi As New ProcessStartInfo("dotnet", String.Format("""{0}"" --port {1} --data ""{2}"" --schema ""{3}""",
            dll, Port, DataDir, Path.Combine(Root, "src", "Database"))) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Dim ready As New Threading.ManualResetEvent(False)
        Dim output As New Text.StringBuilder
        proc = New Process With {.StartInfo = psi}
        Dim onLine = Sub(s As Object, e As DataReceivedEventArgs)
                         If e.Data Is Nothing Then Return
                         SyncLock output : output.AppendLine(e.Data) : End SyncLock
                         If e.Data.Contains("listening") Then ready.Set()
                     End Sub
        AddHandler proc.OutputDataReceived, onLine
        AddHandler proc.ErrorDataReceived, onLine
        proc.Start()
        proc.BeginOutputReadLine()
        proc.BeginErrorReadLine()
        If Not ready.WaitOne(60000) Then
            Stop_()
            Throw New InvalidOperationException("SQL stand-in did not start: " & output.ToString())
        End If
    End Sub

    Private Sub Stop_()
        Data.SqlClient.SqlConnection.ClearAllPools()
        If proc IsNot Nothing AndAlso Not proc.HasExited Then proc.Kill() : proc.WaitForExit()
    End Sub

    ''' <summary>Fresh catalogs: stops the stand-in, deletes its SQLite files and starts it again on the same port.</summary>
    Public Sub ResetCatalogs()
        Stop_()
        Directory.Delete(DataDir, True)
        Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Stop_()
        If Directory.Exists(DataDir) Then Directory.Delete(DataDir, True)
    End Sub
End Class

<CollectionDefinition("calvaNex")>
Public Class CalvaNexCollection
    Implements ICollectionFixture(Of SqlStandIn)
End Class
