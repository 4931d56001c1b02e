' Stand-in for SQL Server: one SQLite file per catalog, created on first use from <schema dir>/<catalog>.sql,
' and the T-SQL built-in functions that the program's SQL calls, registered on every SQLite connection.

Public Class Catalogs
    ReadOnly dataDir, schemaDir As String
    ReadOnly loaded As New Dictionary(Of String, Db)(StringComparer.OrdinalIgnoreCase)

    Sub New(dataDir As String, schemaDir As String)
        Me.dataDir = dataDir : Me.schemaDir = schemaDir
    End Sub

    ''' <summary>The catalog's database, created from its schema file the first time; Nothing when there is no such catalog.</summary>
    Function GetDb(name As String) As Db
        SyncLock loaded
            Dim db As Db = Nothing
            If loaded.TryGetValue(name, db) Then Return db
            Dim script = If(Directory.Exists(schemaDir), Directory.GetFiles(schemaDir, "*.sql").FirstOrDefault(
                Function(f) Path.GetFileNameWithoutExtension(f).Equals(name, StringComparison.OrdinalIgnoreCase)), Nothing)
            db = New Db With {.Name = name, .File = Path.Combine(dataDir, name & ".db")}
            If script Is Nothing AndAlso Not File.Exists(db.File) Then Return Nothing
            If script IsNot Nothing Then
                Dim text = File.ReadAllText(script)
                Dim stmts = SqlTranslate.Translate(text, db.Schema)
                Dim version = BitConverter.ToInt32(Security.Cryptography.SHA256.HashData(Encoding.UTF8.GetBytes(text)), 0) And &H7FFFFFFF
                If Not File.Exists(db.File) Then
                    db.Create(stmts, version)
                ElseIf db.Version() <> version Then
                    Console.Error.WriteLine($"{db.File} was made from an older {Path.GetFileName(script)}: delete it to make it anew")
                End If
            End If
            loaded(name) = db
            Return db
        End SyncLock
    End Function
End Class

Public Class Db
    Public Name As String, File As String
    Public ReadOnly Schema As New Schema

    Function Open() As SqliteConnection
        Dim c = Connect(File)
        Exec(c, "PRAGMA foreign_keys = ON; PRAGMA journal_mode = WAL")
        Return c
    End Function

    Sub Create(stmts As List(Of Stmt), version As Integer)
        Dim tmp = File & ".new"
        IO.File.Delete(tmp)
        Using c = Connect(tmp)
            Exec(c, "BEGIN")
            For Each s In stmts.Where(Function(x) Not IsNoOp(x.Verb))
                Try
                    Exec(c, s.Sql)
                Catch ex As SqliteException
                    Throw New InvalidDataException($"{Name}.sql: {ex.Message} in: {s.Sql}", ex)
                End Try
            Next
            Exec(c, $"PRAGMA user_version = {version}")
            Exec(c, "COMMIT")
        End Using
        IO.File.Move(tmp, File)
    End Sub

    ''' <summary>The version of the schema file that the SQLite file was made from.</summary>
    Function Version() As Integer
        Using c = Connect(File), cmd = c.CreateCommand()
            cmd.CommandText = "PRAGMA user_version"
            Return CInt(cmd.ExecuteScalar())
        End Using
    End Function

    Private Shared Function Connect(file As String) As SqliteConnection
        Dim c As New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = file, .Pooling = False}.ToString())
        c.Open()
        SqlFunctions.Register(c)
        Return c
    End Function

    Shared Sub Exec(c As SqliteConnection, sql As String)
        Using cmd = c.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Shared Function IsNoOp(verb As String) As Boolean
        Return {"SET", "USE", "PRINT"}.Contains(verb)
    End Function
End Class

''' <summary>Dates are stored as text 'yyyy-MM-dd HH:mm:ss.fff' (sortable), at SQL Server's datetime step of 1/300 s.</summary>
Public Module SqlFunctions
    ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    ReadOnly Ci As CompareInfo = CultureInfo.InvariantCulture.CompareInfo
    ReadOnly Formats As String() = {"yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd",
        "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss", "yyyyMMdd", "yyyyMMdd HH:mm:ss", "dd-MM-yyyy", "dd.MM.yyyy"}

    Sub Register(c As SqliteConnection)
        ' SQL Server's default collation: case-insensitive, trailing spaces ignored
        c.CreateCollation("NOCASE", Function(a As String, b As String) Ci.Compare(a.TrimEnd(), b.TrimEnd(), CompareOptions.IgnoreCase))
        ' LIKE ignores case beyond ASCII too, and knows [a-z] sets
        c.CreateFunction(Of String, Object, Boolean)("like", Function(pattern, v) Not IsNull(v) AndAlso pattern IsNot Nothing AndAlso LikeRegex(pattern).IsMatch(v.ToString()))
        c.CreateFunction("GETDATE", Function() Canon(DateTime.Now))
        c.CreateFunction(Of Object, Object)("TODATE", Function(v) If(AsDate(v).HasValue, Canon(AsDate(v).Value), v))
        c.CreateFunction(Of String, Object, Object, Object)("DATEADD", AddressOf DateAdd)
        c.CreateFunction(Of String, Object, Object, Object)("DATEDIFF", AddressOf DateDiff)
        c.CreateFunction(Of String, Object, Object)("CONVERT", Function(t, v) Convert(t, v, Nothing))
        c.CreateFunction(Of String, Object, Object, Object)("CONVERT", AddressOf Convert)
    End Sub

    ReadOnly LikeCache As New Concurrent.ConcurrentDictionary(Of String, Regex)

    Private Function LikeRegex(pattern As String) As Regex
        Return LikeCache.GetOrAdd(pattern, Function(p) New Regex("^" & Regex.Replace(p, "%|_|\[[^\]]*\]|[^%_\[]+",
            Function(m) If(m.Value = "%", ".*", If(m.Value = "_", ".", If(m.Value.StartsWith("["), m.Value, Regex.Escape(m.Value))))) & "$",
            RegexOptions.IgnoreCase Or RegexOptions.Singleline Or RegexOptions.CultureInvariant))
    End Function

    Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    Function Canon(d As DateTime) As String
        Dim step300 = Math.Round(d.TimeOfDay.Ticks * 3 / 100000.0)
        Return d.Date.AddTicks(CLng(step300 * 100000 / 3)).ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
    End Function

    Function AsDate(v As Object) As DateTime?
        Dim d As DateTime
        If TypeOf v Is DateTime Then Return CDate(v)
        If TypeOf v Is String AndAlso DateTime.TryParseExact(CStr(v).Trim(), Formats, Inv, DateTimeStyles.None, d) Then Return d
        Return Nothing
    End Function

    Private Function DateAdd(part As String, n As Object, d As Object) As Object
        ' Only the part m adds months; any other part, year or hour among them, adds days here,
        ' unlike SQL Server, where each datepart adds its own unit.
        Dim dt = AsDate(d)
        If IsNull(n) OrElse Not dt.HasValue Then Return Nothing
        Dim k = CInt(Math.Truncate(CDbl(n)))
        ' the program adds months (m) and days (dd)
        Return Canon(If(part.ToLowerInvariant() = "m", dt.Value.AddMonths(k), dt.Value.AddDays(k)))
    End Function

    ''' <summary>Number of day boundaries crossed from a to b (the program counts days only).</summary>
    Private Function DateDiff(part As String, a As Object, b As Object) As Object
        ' The part is ignored and whole calendar days are counted, unlike SQL Server, which counts
        ' boundaries of the named datepart, so DATEDIFF(month, ...) gives days here.
        Dim x = AsDate(a), y = AsDate(b)
        If Not x.HasValue OrElse Not y.HasValue Then Return Nothing
        Return CLng((y.Value.Date - x.Value.Date).Days)
    End Function

    ''' <summary>CONVERT(type, value [, style]).</summary>
    Private Function Convert(typ As String, v As Object, style As Object) As Object
        If IsNull(v) Then Return Nothing
        Dim t = SqlType.Parse(typ), d = AsDate(v)
        If t.IsDate() Then
            If Not d.HasValue AndAlso (TypeOf v Is Long OrElse TypeOf v Is Double) Then d = New DateTime(1900, 1, 1).AddDays(CDbl(v))
            Return If(Not d.HasValue, Nothing, If(t.Name = "date", Canon(d.Value.Date), Canon(d.Value)))
        End If
        ' A style applies only to a date held as text, and every style but 104 gives dd-MM-yyyy,
        ' where SQL Server has a format for each style number.
        If t.IsText() Then
            ' the program's date styles: 104 dd.MM.yyyy, 105 dd-MM-yyyy
            If d.HasValue AndAlso TypeOf v Is String AndAlso Not IsNull(style) Then Return d.Value.ToString(If(CInt(style) = 104, "dd.MM.yyyy", "dd-MM-yyyy"), Inv)
            ' The target length is not applied: SQL Server cuts CONVERT(varchar(3), 'abcdef') to
            ' 'abc', while this returns the whole text.
            Return If(TypeOf v Is Double, CDbl(v).ToString(Inv), v.ToString())
        End If
        Dim num As Double
        If TypeOf v Is String Then
            If Not Double.TryParse(CStr(v), NumberStyles.Float, Inv, num) Then Return Nothing
        ElseIf TypeOf v Is Byte() Then
            Return v
        Else
            num = CDbl(v)
        End If
        Select Case t.Name
            ' No range check: SQL Server raises an arithmetic overflow for, say, 300 into tinyint,
            ' while this returns 300.
            Case "bigint", "int", "smallint", "tinyint" : Return CLng(Math.Truncate(num))
            Case "bit" : Return If(num <> 0, 1L, 0L)
            Case "decimal" : Return Math.Round(num, t.Scale, MidpointRounding.AwayFromZero)
            Case Else : Return num
        End Select
    End Function
End Module
