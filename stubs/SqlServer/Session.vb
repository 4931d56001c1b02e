' Stand-in for SQL Server: one client session on a catalog. Runs each statement of a request on SQLite and writes
' its result set or row count, or SQL Server's error for a failing statement.

Public Class Session
    Implements IDisposable
    ReadOnly db As Db, conn As SqliteConnection
    Dim inTran As Boolean

    Sub New(db As Db)
        Me.db = db : conn = db.Open()
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        conn.Dispose()
    End Sub

    ''' <summary>A pooled connection taken again: an open transaction is rolled back.</summary>
    Sub Reset(rollback As Boolean)
        If rollback Then Tran("ROLLBACK")
    End Sub

    Sub Tran(verb As String)
        If verb = "BEGIN" AndAlso Not inTran Then Db.Exec(conn, "BEGIN") : inTran = True
        If verb <> "BEGIN" AndAlso inTran Then Db.Exec(conn, verb) : inTran = False
    End Sub

    Sub Execute(sql As String, pars As List(Of KeyValuePair(Of String, Object)), w As TdsWriter, rpc As Boolean)
        Dim token = If(rpc, TdsWriter.TDONEINPROC, TdsWriter.TDONE)
        Dim pending As (cmd As Integer, count As Long)? = Nothing
        Try
            Dim flush = Sub()
                            If pending.HasValue Then w.Done(token, TdsWriter.SMORE, pending.Value.cmd, pending.Value.count)
                            pending = Nothing
                        End Sub
            For Each s In SqlTranslate.Translate(sql, db.Schema)
                Dim d = Run(s, pars, w, flush)
                If d.HasValue Then flush() : pending = d
            Next
        Catch ex As Exception
            If pending.HasValue Then w.Done(token, TdsWriter.SMORE, pending.Value.cmd, pending.Value.count)
            Dim e = SqlError(ex)
            w.Err(e.number, e.cls, e.msg)
            w.Done(token, TdsWriter.SERROR Or If(rpc, TdsWriter.SMORE, 0), 0, -1)
            Return
        End Try
        If pending.HasValue Then
            w.Done(token, If(rpc, TdsWriter.SMORE, 0), pending.Value.cmd, pending.Value.count)
        ElseIf Not rpc Then
            w.Done(token, 0, 0, -1)
        End If
    End Sub

    ''' <summary>Runs one statement; flush writes the previous DONE before a result set. Returns this statement's DONE.</summary>
    Private Function Run(s As Stmt, pars As List(Of KeyValuePair(Of String, Object)), w As TdsWriter, flush As Action) As (Integer, Long)?
        If Db.IsNoOp(s.Verb) Then Return Nothing
        If Regex.IsMatch(s.Sql, "^(BEGIN\s+TRAN|COMMIT|ROLLBACK)", RegexOptions.IgnoreCase) Then
            Tran(If(s.Verb = "BEGIN", "BEGIN", s.Verb))
            Return (0, -1L)
        End If
        Using cmd = conn.CreateCommand()
            cmd.CommandText = s.Sql
            For Each p In pars
                cmd.Parameters.AddWithValue(p.Key, p.Value)
            Next
            Using r = cmd.ExecuteReader()
                ' the row count of INSERT (0xC3), DELETE (0xC4), UPDATE (0xC5); SELECT is 0xC1
                Dim curCmd = If(s.Verb = "INSERT", &HC3, If(s.Verb = "DELETE", &HC4, If(s.Verb = "UPDATE", &HC5, 0)))
                If r.FieldCount = 0 Then Return (curCmd, If(curCmd > 0, CLng(r.RecordsAffected), -1L))
                Dim cols = Describe(r), rows As New List(Of Object())
                While r.Read()
                    Dim v(r.FieldCount - 1) As Object
                    r.GetValues(v)
                    rows.Add(v)
                End While
                For i = 0 To cols.Count - 1
                    Dim k = i
                    Dim values = rows.Select(Function(x) x(k)).Where(Function(x) Not SqlFunctions.IsNull(x)).ToList()
                    cols(i).Type = Fit(If(cols(i).Type, Named(cols(i).Name, values)), values)
                Next
                flush()
                w.ColMetadata(cols)
                rows.ForEach(Sub(row) w.Row(cols, row))
                Return (&HC1, rows.Count)
            End Using
        End Using
    End Function

    ''' <summary>Column names and the declared types of the base columns behind them (Nothing for expressions).</summary>
    Private Function Describe(r As SqliteDataReader) As List(Of Column)
        Dim st = r.GetSchemaTable(), cols As New List(Of Column)
        For i = 0 To r.FieldCount - 1
            Dim name = r.GetName(i)
            Dim t = db.Schema.Find(TryCast(st.Rows(i)("BaseTableName"), String), TryCast(st.Rows(i)("BaseColumnName"), String))
            cols.Add(New Column With {.Name = If(Regex.IsMatch(name, "^[\p{L}_#][^()+\-*/'|,=<>@]*$"), name, ""), .Type = t})   ' an expression without alias has no name
        Next
        Return cols
    End Function

    ''' <summary>For an expression column "... AS Pris": the declared type of a column of that name, when the values fit it.</summary>
    Private Function Named(name As String, values As List(Of Object)) As SqlType
        Dim known = db.Schema.ByName(name)
        If values.Count = 0 Then Return known.FirstOrDefault()
        If Not values.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Double) Then Return Nothing
        Dim dec = known.FirstOrDefault(Function(t) TdsWriter.Tds(t) = &H6A)
        If dec IsNot Nothing Then Return New SqlType With {.Name = "decimal", .Prec = dec.Prec, .Scale = Math.Max(dec.Scale, Scale(values))}
        Return known.FirstOrDefault(Function(t) TdsWriter.Tds(t) = &H26 OrElse TdsWriter.Tds(t) = &H68)
    End Function

    ''' <summary>The type to send: the declared one widened to the values, or for an expression one inferred from them.</summary>
    Private Shared Function Fit(t As SqlType, values As List(Of Object)) As SqlType
        If t Is Nothing Then
            If values.Any(Function(v) TypeOf v Is Byte()) Then Return SqlType.Parse("varbinary(max)")
            If values.Any(Function(v) TypeOf v Is String) Then
                Dim dates = values.All(Function(v) TypeOf v Is String AndAlso Regex.IsMatch(CStr(v), "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d\.\d{3}$"))
                t = SqlType.Parse(If(dates, "datetime", "nvarchar(1)"))
            ElseIf values.Any(Function(v) TypeOf v Is Double) Then
                t = New SqlType With {.Name = "decimal", .Prec = 1, .Scale = Scale(values)}
            Else
                Dim big = values.Any(Function(v) CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue)
                t = SqlType.Parse(If(big, "bigint", "int"))
            End If
        End If
        If t.IsText() AndAlso t.Size >= 0 AndAlso values.Count > 0 Then
            t = New SqlType With {.Name = t.Name, .Size = Math.Max(t.Size, values.Max(Function(v) v.ToString().Length))}
        End If
        If t.Name = "decimal" AndAlso values.Count > 0 Then
            Dim digits = values.Max(Function(v) If(TypeOf v Is Long OrElse TypeOf v Is Double, Math.Truncate(Math.Abs(CDbl(v))).ToString("0").Length, 1))
            t = New SqlType With {.Name = "decimal", .Scale = t.Scale, .Prec = Math.Min(38, Math.Max(t.Prec, digits + t.Scale))}
        End If
        Return t
    End Function

    ''' <summary>The decimals that the numbers need (at most 10).</summary>
    Private Shared Function Scale(values As List(Of Object)) As Integer
        Return values.Where(Function(v) TypeOf v Is Double).Select(Function(v) (Decimal.GetBits(CDec(Math.Round(CDbl(v), 10)) / 1.0000000000000000000000000000D)(3) >> 16) And &HFF).DefaultIfEmpty(0).Max()
    End Function

    ''' <summary>SQL Server's error number, class and message for a failing statement: 547 for a foreign-key conflict.</summary>
    Private Shared Function SqlError(ex As Exception) As (number As Integer, cls As Integer, msg As String)
        Dim se = TryCast(ex, SqliteException)
        If se IsNot Nothing AndAlso se.SqliteExtendedErrorCode = 787 Then Return (547, 16, "The statement conflicted with a FOREIGN KEY or REFERENCE constraint. " & se.Message)
        Return (50000, 16, ex.Message)
    End Function
End Class
