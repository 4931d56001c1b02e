' Stand-in for SQL Server: rewrites the T-SQL that the program sends (and the schema files) into SQLite's dialect,
' only as far as the program's SQL needs it.

''' <summary>A declared column type, e.g. nvarchar(50), decimal(10,2), bigint.</summary>
Public Class SqlType
    Public Name As String, Size As Integer, Prec As Integer, Scale As Integer

    Public Shared Function Parse(text As String) As SqlType
        Dim m = Regex.Match(text.Replace("[", "").Replace("]", ""), "^\s*([A-Za-z0-9_]+)\s*(?:\(\s*(max|\d+)\s*(?:,\s*(\d+)\s*)?\))?", RegexOptions.IgnoreCase)
        Dim t As New SqlType With {.Name = m.Groups(1).Value.ToLowerInvariant()}
        If t.Name = "rowversion" Then t.Name = "timestamp"
        If t.Name = "numeric" Then t.Name = "decimal"
        Dim a = m.Groups(2).Value, b = m.Groups(3).Value
        ' A text type without a length gets 1 here even when it comes from CONVERT, where SQL
        ' Server takes 30.
        If t.IsText OrElse t.IsBinary Then t.Size = If(a = "", If(t.Name.EndsWith("text") OrElse t.Name = "image", -1, 1), If(a.ToLowerInvariant() = "max", -1, CInt(a)))
        If t.Name = "decimal" Then t.Prec = If(a = "", 18, CInt(a)) : t.Scale = If(b = "", 0, CInt(b))
        If t.Name = "money" Then t.Name = "decimal" : t.Prec = 19 : t.Scale = 4
        If t.Name = "smallmoney" Then t.Name = "decimal" : t.Prec = 10 : t.Scale = 4
        If t.Name = "timestamp" Then t.Size = 8
        Return t
    End Function

    Public Function IsText() As Boolean
        ' time and uniqueidentifier count as text here, where SQL Server has distinct time and
        ' uniqueidentifier types.
        Return {"char", "varchar", "nchar", "nvarchar", "text", "ntext", "uniqueidentifier", "sysname", "xml", "time"}.Contains(Name)
    End Function
    Public Function IsDate() As Boolean
        Return {"datetime", "smalldatetime", "date", "datetime2", "datetimeoffset"}.Contains(Name)
    End Function
    Public Function IsBinary() As Boolean
        Return {"binary", "varbinary", "image", "timestamp"}.Contains(Name)
    End Function
End Class

''' <summary>The declared column types of one catalog, read from its CREATE TABLE statements.</summary>
Public Class Schema
    Public ReadOnly Tables As New Dictionary(Of String, Dictionary(Of String, SqlType))(StringComparer.OrdinalIgnoreCase)

    Public Function Find(table As String, column As String) As SqlType
        Dim cols As Dictionary(Of String, SqlType) = Nothing, t As SqlType = Nothing
        If table IsNot Nothing AndAlso column IsNot Nothing AndAlso Tables.TryGetValue(table, cols) AndAlso cols.TryGetValue(column, t) Then Return t
        Return Nothing
    End Function

    ''' <summary>The declared types of the columns of that name in any table.</summary>
    Public Function ByName(column As String) As List(Of SqlType)
        Return Tables.Values.Where(Function(c) c.ContainsKey(column)).Select(Function(c) c(column)).ToList()
    End Function

    Public Function IsTextColumn(column As String) As Boolean
        Return Tables.Values.Any(Function(c) c.ContainsKey(column) AndAlso c(column).IsText())
    End Function
End Class

Public Class Tok
    Public Kind As Char   ' i identifier, q [quoted] identifier, s string, n number, p @parameter, o operator
    Public Text As String
    Public Function IsWord(ParamArray words As String()) As Boolean
        Return Kind = "i"c AndAlso words.Any(Function(w) String.Equals(w, Text, StringComparison.OrdinalIgnoreCase))
    End Function
    Public ReadOnly Property Name As String
        Get
            Return If(Kind = "q"c, Text.Substring(1, Text.Length - 2), Text)
        End Get
    End Property
End Class

Public Class Stmt
    Public Verb As String, Sql As String
End Class

Public Module SqlTranslate
    ReadOnly Keywords As String() = {"SELECT", "FROM", "WHERE", "AND", "OR", "NOT", "ON", "AS", "WHEN", "THEN", "ELSE", "END", "CASE",
        "SET", "BY", "HAVING", "IN", "IS", "BETWEEN", "LIKE", "VALUES", "JOIN", "INNER", "LEFT", "RIGHT", "OUTER", "FULL", "CROSS",
        "GROUP", "ORDER", "UNION", "DISTINCT", "INTO", "EXISTS", "ASC", "DESC", "LIMIT"}
    ReadOnly ClauseEnd As String() = {"WHERE", "GROUP", "ORDER", "HAVING", "UNION", "EXCEPT", "INTERSECT", "LIMIT", "SET"}

    ''' <summary>Splits T-SQL text into SQLite statements (schema scripts may use GO lines).</summary>
    Public Function Translate(sql As String, schema As Schema) As List(Of Stmt)
        sql = Regex.Replace(sql, "^\s*GO\s*$", ";", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
        Dim result As New List(Of Stmt)
        For Each st In SplitStatements(Tokenize(sql))
            Dim verb = st(0).Text.ToUpperInvariant()
            If verb = "CREATE" AndAlso st.Count > 1 AndAlso st(1).IsWord("TABLE") Then
                For Each s In CreateTable(st, schema)
                    result.Add(New Stmt With {.Verb = "CREATE", .Sql = s})
                Next
                Continue For
            End If
            Rewrite(st, schema)
            result.Add(New Stmt With {.Verb = If(verb = "WITH", "SELECT", verb), .Sql = Emit(st)})
        Next
        Return result
    End Function

    Function Tokenize(sql As String) As List(Of Tok)
        Dim toks As New List(Of Tok), i = 0
        While i < sql.Length
            Dim c = sql(i), start = i, kind = "o"c
            If Char.IsWhiteSpace(c) Then i += 1 : Continue While
            If c = "-"c AndAlso At(sql, i + 1) = "-"c Then
                While i < sql.Length AndAlso sql(i) <> vbLf : i += 1 : End While
                Continue While
            End If
            If c = "/"c AndAlso At(sql, i + 1) = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2)
                i = If(e < 0, sql.Length, e + 2)
                Continue While
            End If
            ' The N prefix is dropped, so N'x' and 'x' give the same token here, where SQL Server
            ' types them nvarchar and varchar.
            If (c = "N"c OrElse c = "n"c) AndAlso At(sql, i + 1) = "'"c Then i += 1 : start = i : c = "'"c
            If c = "'"c Then
                kind = "s"c : i += 1
                While i < sql.Length
                    If sql(i) = "'"c Then
                        If At(sql, i + 1) = "'"c Then i += 1 Else Exit While
                    End If
                    i += 1
                End While
                i += 1
            ElseIf c = "["c Then
                kind = "q"c : i = sql.IndexOf("]"c, i) + 1
                If i = 0 Then i = sql.Length
            ElseIf c = """"c Then
                kind = "q"c : i = sql.IndexOf(""""c, i + 1) + 1
                toks.Add(New Tok With {.Kind = kind, .Text = "[" & sql.Substring(start + 1, i - start - 2) & "]"})
                Continue While
            ElseIf c = "0"c AndAlso (At(sql, i + 1) = "x"c OrElse At(sql, i + 1) = "X"c) Then
                i += 2
                While i < sql.Length AndAlso Uri.IsHexDigit(sql(i)) : i += 1 : End While
                toks.Add(New Tok With {.Kind = "s"c, .Text = "X'" & sql.Substring(start + 2, i - start - 2) & "'"})
                Continue While
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso Char.IsDigit(At(sql, i + 1))) Then
                kind = "n"c
                While i < sql.Length AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c) : i += 1 : End While
                If i < sql.Length AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) Then
                    i += 1
                    If At(sql, i) = "+"c OrElse At(sql, i) = "-"c Then i += 1
                    While i < sql.Length AndAlso Char.IsDigit(sql(i)) : i += 1 : End While
                End If
            ElseIf IsWordChar(c) OrElse c = "@"c OrElse c = "#"c Then
                kind = If(c = "@"c, "p"c, "i"c)
                i += 1
                While i < sql.Length AndAlso (IsWordChar(sql(i)) OrElse Char.IsDigit(sql(i)) OrElse sql(i) = "@"c OrElse sql(i) = "$"c OrElse sql(i) = "#"c) : i += 1 : End While
            Else
                i += 1
                Dim two = c & At(sql, i)
                If {"<=", ">=", "<>", "!=", "!<", "!>", "||"}.Contains(two) Then i += 1
            End If
            toks.Add(New Tok With {.Kind = kind, .Text = sql.Substring(start, i - start)})
        End While
        Return toks
    End Function

    Private Function At(s As String, i As Integer) As Char
        Return If(i < s.Length, s(i), ChrW(0))
    End Function
    Private Function IsWordChar(c As Char) As Boolean
        Return Char.IsLetter(c) OrElse c = "_"c
    End Function

    ''' <summary>
    ''' Statements are split only at a top-level ';' (or a GO line); SQL Server also runs 'SELECT 1
    ''' SELECT 2' as two statements, which here stay one.
    ''' </summary>
    Function SplitStatements(toks As List(Of Tok)) As List(Of List(Of Tok))
        Dim all As New List(Of List(Of Tok)), cur As New List(Of Tok), depth = 0
        For Each tk In toks
            If tk.Text = "(" Then depth += 1
            If tk.Text = ")" Then depth -= 1
            If tk.Text = ";" AndAlso depth = 0 Then
                If cur.Count > 0 Then all.Add(cur)
                cur = New List(Of Tok)
            Else
                cur.Add(tk)
            End If
        Next
        If cur.Count > 0 Then all.Add(cur)
        Return all
    End Function

    Function Emit(toks As IEnumerable(Of Tok)) As String
        Dim sb As New StringBuilder, prev As Tok = Nothing
        For Each tk In toks
            If prev IsNot Nothing AndAlso tk.Text <> "." AndAlso prev.Text <> "." Then sb.Append(" "c)
            sb.Append(tk.Text)
            prev = tk
        Next
        Return sb.ToString()
    End Function

    Private Function T(text As String, Optional kind As Char = "i"c) As Tok
        Return New Tok With {.Kind = kind, .Text = text}
    End Function

    Private Function Close(toks As List(Of Tok), open As Integer) As Integer
        Dim d = 0
        For i = open To toks.Count - 1
            If toks(i).Text = "(" Then d += 1
            If toks(i).Text = ")" Then d -= 1 : If d = 0 Then Return i
        Next
        Return toks.Count - 1
    End Function

    ''' <summary>Index of the first ',' at the top level of the group that opens at open, else of its ')'.</summary>
    Private Function NextArg(toks As List(Of Tok), from As Integer, close As Integer) As Integer
        Dim d = 0
        For i = from To close - 1
            If toks(i).Text = "(" Then d += 1
            If toks(i).Text = ")" Then d -= 1
            If d = 0 AndAlso toks(i).Text = "," Then Return i
        Next
        Return close
    End Function

    Private Function Nxt(toks As List(Of Tok), i As Integer) As String
        Return If(i + 1 < toks.Count, toks(i + 1).Text, "")
    End Function

    Sub Rewrite(toks As List(Of Tok), schema As Schema)
        Dim i = 0
        While i < toks.Count
            Dim tk = toks(i)
            If (tk.Kind = "i"c OrElse tk.Kind = "q"c) AndAlso tk.Name.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso Nxt(toks, i) = "." Then
                toks.RemoveRange(i, 2) : Continue While
            End If
            If tk.Kind = "i"c AndAlso Nxt(toks, i) = "(" Then
                Select Case tk.Text.ToUpperInvariant()
                    ' last_insert_rowid gives 0 when the connection has inserted nothing, where
                    ' SQL Server's SCOPE_IDENTITY gives NULL.
                    Case "SCOPE_IDENTITY" : tk.Text = "last_insert_rowid"
                    ' SQLite's IFNULL keeps the replacement value's own type, whereas SQL Server's
                    ' ISNULL converts it to the type of the first argument.
                    Case "ISNULL" : tk.Text = "IFNULL"
                    Case "DATEADD", "DATEDIFF"
                        If toks(i + 2).Kind = "i"c Then toks(i + 2) = T("'" & toks(i + 2).Text & "'", "s"c)
                    Case "CONVERT"
                        Dim c = Close(toks, i + 1), a = NextArg(toks, i + 2, c)
                        Dim typ = String.Concat(toks.Skip(i + 2).Take(a - i - 2).Select(Function(x) x.Name))
                        toks.RemoveRange(i + 2, a - i - 2)
                        toks.Insert(i + 2, T("'" & typ & "'", "s"c))
                End Select
            End If
            ' GETDATE() - 1: datetime arithmetic in days
            If tk.IsWord("GETDATE") AndAlso Nxt(toks, i) = "(" AndAlso i + 4 < toks.Count AndAlso toks(i + 2).Text = ")" AndAlso
               (toks(i + 3).Text = "+" OrElse toks(i + 3).Text = "-") AndAlso toks(i + 4).Kind = "n"c Then
                Dim n = If(toks(i + 3).Text = "-", "-", "") & toks(i + 4).Text
                toks.RemoveRange(i, 5)
                toks.InsertRange(i, {T("DATEADD"), T("("), T("'dd'", "s"c), T(","), T(n, "n"c), T(","), T("GETDATE"), T("("), T(")"), T(")")})
            End If
            i += 1
        End While
        Concat(toks, 0, toks.Count, schema)
        i = 0
        While i < toks.Count
            If toks(i).IsWord("FROM") Then NestedJoins(toks, i + 1)
            i += 1
        End While
    End Sub

    ' ---- '+' between strings -> '||' ----

    ''' <summary>Top-level items of toks(from..till): a single token, or a (group) as one item.</summary>
    Private Function Items(toks As List(Of Tok), from As Integer, till As Integer) As List(Of (a As Integer, b As Integer))
        Dim r As New List(Of (Integer, Integer)), i = from
        While i < till
            Dim e = If(toks(i).Text = "(", Close(toks, i), i)
            r.Add((i, e))
            i = e + 1
        End While
        Return r
    End Function

    Private Sub Concat(toks As List(Of Tok), from As Integer, till As Integer, schema As Schema)
        Dim seg As New List(Of (a As Integer, b As Integer))
        For Each it In Items(toks, from, till).Concat({(till, till)})
            Dim tk = If(it.a < till, toks(it.a), Nothing)
            If tk IsNot Nothing AndAlso tk.Text = "(" Then Concat(toks, it.a + 1, it.b, schema)
            Dim delim = tk Is Nothing OrElse tk.Text = "," OrElse {"=", "<", ">", "<=", ">=", "<>", "!="}.Contains(tk.Text) OrElse
                        (tk.Kind = "i"c AndAlso Keywords.Contains(tk.Text.ToUpperInvariant()))
            If Not delim Then seg.Add(it) : Continue For
            Dim pluses = seg.Where(Function(x) toks(x.a).Text = "+" AndAlso toks(x.a).Kind = "o"c).ToList()
            If pluses.Count > 0 Then
                Dim stringy = False, start = 0
                For k = 0 To seg.Count
                    If k = seg.Count OrElse pluses.Contains(seg(k)) Then
                        stringy = stringy OrElse IsStringy(toks, seg.Skip(start).Take(k - start).ToList(), schema)
                        start = k + 1
                    End If
                Next
                If stringy Then pluses.ForEach(Sub(x) toks(x.a).Text = "||")
            End If
            seg.Clear()
        Next
    End Sub

    Private Function IsStringy(toks As List(Of Tok), operand As List(Of (a As Integer, b As Integer)), schema As Schema) As Boolean
        If operand.Count = 0 Then Return False
        Dim first = toks(operand(0).a)
        If operand.Count = 1 AndAlso first.Kind = "s"c AndAlso Not first.Text.StartsWith("X'") Then Return True
        If operand.Count = 1 AndAlso first.Text = "(" Then
            Return Items(toks, operand(0).a + 1, operand(0).b).Any(Function(x) IsStringy(toks, {x}.ToList(), schema))
        End If
        If operand.Count = 2 AndAlso first.Kind = "i"c AndAlso toks(operand(1).a).Text = "(" Then
            Dim fn = first.Text.ToUpperInvariant(), arg = toks(operand(1).a + 1)
            If fn = "CONVERT" Then Return arg.Kind = "s"c AndAlso SqlType.Parse(arg.Text.Trim("'"c)).IsText()
            If {"COALESCE", "IFNULL", "LTRIM", "RTRIM", "UPPER", "LOWER", "SUBSTRING", "SUBSTR", "REPLACE", "TRIM"}.Contains(fn) Then
                Return Items(toks, operand(1).a + 1, operand(1).b).Any(Function(x) IsStringy(toks, {x}.ToList(), schema))
            End If
            Return False
        End If
        Dim last = toks(operand(operand.Count - 1).a)
        ' Parameters, numbers and other expressions never count as text, so '@a + @b' on two
        ' strings stays '+', which SQLite treats as numeric addition where SQL Server
        ' concatenates; a name counts as text when a column of that name is text in any table,
        ' whatever table it refers to.
        If operand.All(Function(x) toks(x.a).Kind = "i"c OrElse toks(x.a).Kind = "q"c OrElse toks(x.a).Text = ".") Then
            Return schema IsNot Nothing AndAlso schema.IsTextColumn(last.Name)
        End If
        Return False
    End Function

    ' ---- A JOIN B JOIN C ON c1 ON c2  ->  A JOIN (B JOIN C ON c1) ON c2 ----

    Private Class Src
        Public Toks As New List(Of Tok)
        Public Left As Src, JoinWords As List(Of Tok), Right As Src, Cond As List(Of Tok)
        Function Nested() As Boolean
            Return Left IsNot Nothing AndAlso (Left.Nested() OrElse Right.Left IsNot Nothing OrElse Right.Nested())
        End Function
        Sub Write(out As List(Of Tok))
            If Left Is Nothing Then out.AddRange(Toks) : Return
            Left.Write(out)
            out.AddRange(JoinWords)
            If Right.Left IsNot Nothing Then out.Add(T("(")) : Right.Write(out) : out.Add(T(")")) Else Right.Write(out)
            If Cond IsNot Nothing Then out.Add(T("ON")) : out.AddRange(Cond)
        End Sub
    End Class

    Private Function IsJoinWord(toks As List(Of Tok), i As Integer) As Boolean
        Return toks(i).IsWord("JOIN", "INNER", "LEFT", "RIGHT", "FULL", "CROSS", "OUTER") AndAlso Nxt(toks, i) <> "("
    End Function

    Private Sub NestedJoins(toks As List(Of Tok), start As Integer)
        Dim till = start
        While till < toks.Count AndAlso toks(till).Text <> ")" AndAlso Not (toks(till).Kind = "i"c AndAlso ClauseEnd.Contains(toks(till).Text.ToUpperInvariant()))
            till = If(toks(till).Text = "(", Close(toks, till), till) + 1
        End While
        Dim pos = start, sources As New List(Of Src)
        Do
            sources.Add(ParseSource(toks, pos, till))
            If pos < till AndAlso toks(pos).Text = "," Then pos += 1 Else Exit Do
        Loop
        If Not sources.Any(Function(s) s.Nested()) Then Return
        Dim out As New List(Of Tok)
        For Each s In sources
            If out.Count > 0 Then out.Add(T(","))
            s.Write(out)
        Next
        toks.RemoveRange(start, till - start)
        toks.InsertRange(start, out)
    End Sub

    Private Function ParseSource(toks As List(Of Tok), ByRef pos As Integer, till As Integer) As Src
        Dim left As New Src
        While pos < till AndAlso toks(pos).Text <> "," AndAlso Not toks(pos).IsWord("ON") AndAlso Not IsJoinWord(toks, pos)
            Dim e = If(toks(pos).Text = "(", Close(toks, pos), pos)
            left.Toks.AddRange(toks.Skip(pos).Take(e - pos + 1))
            pos = e + 1
        End While
        While pos < till AndAlso IsJoinWord(toks, pos)
            Dim j As New Src With {.Left = left, .JoinWords = New List(Of Tok)}
            While pos < till AndAlso Not toks(pos).IsWord("JOIN") : j.JoinWords.Add(toks(pos)) : pos += 1 : End While
            j.JoinWords.Add(toks(pos)) : pos += 1
            j.Right = ParseSource(toks, pos, till)
            If pos < till AndAlso toks(pos).IsWord("ON") Then
                pos += 1
                j.Cond = New List(Of Tok)
                While pos < till AndAlso toks(pos).Text <> "," AndAlso Not toks(pos).IsWord("ON") AndAlso Not IsJoinWord(toks, pos)
                    Dim e = If(toks(pos).Text = "(", Close(toks, pos), pos)
                    j.Cond.AddRange(toks.Skip(pos).Take(e - pos + 1))
                    pos = e + 1
                End While
            End If
            left = j
        End While
        Return left
    End Function

    ' ---- CREATE TABLE ----

    ''' <summary>CREATE TABLE as SQL Server takes it -> SQLite DDL, plus triggers that keep a timestamp column changing on
    ''' every write and date columns in one sortable text form. Records the declared types in schema.</summary>
    Private Function CreateTable(st As List(Of Tok), schema As Schema) As List(Of String)
        Dim open = st.FindIndex(Function(x) x.Text = "(")
        Dim nameToks = st.Skip(2).Take(open - 2).ToList()
        Rewrite(nameToks, Nothing)
        Dim table = nameToks.Last().Name
        Dim closeAt = Close(st, open)
        Dim cols As New Dictionary(Of String, SqlType)(StringComparer.OrdinalIgnoreCase)
        Dim parts As New List(Of List(Of Tok)), identity As String = Nothing, p = open + 1
        While p < closeAt
            Dim e = NextArg(st, p, closeAt)
            parts.Add(st.Skip(p).Take(e - p).ToList())
            p = e + 1
        End While
        Dim defs As New List(Of String)
        For Each part In parts
            part.RemoveAll(Function(x) x.IsWord("CLUSTERED", "NONCLUSTERED"))
            If part(0).IsWord("CONSTRAINT", "PRIMARY", "FOREIGN", "UNIQUE", "CHECK") Then
                Rewrite(part, Nothing)
                defs.Add(Emit(part))
                Continue For
            End If
            Dim col = part(0).Name, tEnd = If(Nxt(part, 1) = "(", Close(part, 2), 1)
            Dim typ = SqlType.Parse(String.Concat(part.Skip(1).Take(tEnd).Select(Function(x) x.Name)))
            cols(col) = typ
            Dim rest = part.Skip(tEnd + 1).ToList()
            Dim ident = rest.FindIndex(Function(x) x.IsWord("IDENTITY"))
            If ident >= 0 Then
                identity = col
                ' The IDENTITY seed and increment are ignored: SQLite numbers from the highest
                ' rowid used plus one, so IDENTITY(100,5) starts at 1 and steps by 1.
                defs.Add($"[{col}] INTEGER PRIMARY KEY AUTOINCREMENT")
                Continue For
            End If
            Dim coll = rest.FindIndex(Function(x) x.IsWord("COLLATE"))
            ' Any named collation is dropped and text columns get NOCASE below, so a
            ' case-sensitive SQL Server collation turns case-insensitive here.
            If coll >= 0 Then rest.RemoveRange(coll, 2)
            Dim dflt = rest.FindIndex(Function(x) x.IsWord("DEFAULT"))
            If dflt >= 0 AndAlso dflt + 1 < rest.Count AndAlso rest(dflt + 1).Kind = "i"c AndAlso Nxt(rest, dflt + 1) = "(" Then
                rest.Insert(Close(rest, dflt + 2) + 1, T(")")) : rest.Insert(dflt + 1, T("("))
            End If
            Rewrite(rest, Nothing)
            Dim sqliteType = String.Concat(part.Skip(1).Take(tEnd).Select(Function(x) x.Name))
            ' SQL Server's rowversion rises with each write in the database; here it is a random
            ' 8-byte value, renewed on each write by the triggers, so values do not sort by time.
            If typ.Name = "timestamp" AndAlso dflt < 0 Then rest.Add(T("DEFAULT (randomblob(8))"))
            defs.Add($"[{col}] {sqliteType}" & If(typ.IsText(), " COLLATE NOCASE", "") & If(rest.Count > 0, " " & Emit(rest), ""))
        Next
        If identity IsNot Nothing Then
            ' the identity column is SQLite's rowid; a table-level key on it goes, a key on other columns stays unique
            For k = defs.Count - 1 To 0 Step -1
                Dim m = Regex.Match(defs(k), "PRIMARY\s+KEY\s*\(([^)]*)\)", RegexOptions.IgnoreCase)
                If Not m.Success Then Continue For
                If Regex.Replace(m.Groups(1).Value, "[\[\]\s]|\b(ASC|DESC)\b", "", RegexOptions.IgnoreCase).Equals(identity, StringComparison.OrdinalIgnoreCase) Then
                    defs.RemoveAt(k)
                Else
                    defs(k) = defs(k).Substring(0, m.Index) & "UNIQUE (" & m.Groups(1).Value & ")"
                End If
            Next
        End If
        SyncLock schema
            schema.Tables(table) = cols
        End SyncLock
        Dim result As New List(Of String) From {$"CREATE TABLE [{table}] ({String.Join(", ", defs)})"}
        Dim sets = cols.Where(Function(c) c.Value.Name = "timestamp").Select(Function(c) $"[{c.Key}] = randomblob(8)").
            Concat(cols.Where(Function(c) c.Value.IsDate()).Select(Function(c) $"[{c.Key}] = TODATE([{c.Key}])")).ToList()
        If sets.Count > 0 Then
            For Each ev In {"INSERT", "UPDATE"}
                result.Add($"CREATE TRIGGER [{table}_{ev.ToLower()}_stamp] AFTER {ev} ON [{table}] BEGIN UPDATE [{table}] SET {String.Join(", ", sets)} WHERE rowid = NEW.rowid; END")
            Next
        End If
        Return result
    End Function

End Module
