' Stand-in for SQL Server: the TDS 7.4 side (MS-TDS): packets, PRELOGIN, LOGIN7, SQL batch, RPC sp_executesql,
' transaction manager requests, attention, and the reply tokens.

Public Class Column
    Public Name As String, Type As SqlType
End Class

''' <summary>Builds a reply's token stream.</summary>
Public Class TdsWriter
    Public Const TDONE As Byte = &HFD, TDONEPROC As Byte = &HFE, TDONEINPROC As Byte = &HFF
    Public Const SMORE = 1, SERROR = 2, SCOUNT = &H10, SATTN = &H20
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}   ' Latin1_General, case-insensitive
    Public ReadOnly Buf As New MemoryStream
    ReadOnly w As New BinaryWriter(Buf, Encoding.Unicode)

    Sub U8(v As Integer)
        w.Write(CByte(v And &HFF))
    End Sub
    Sub U16(v As Integer)
        w.Write(CUShort(v And &HFFFF))
    End Sub
    Sub I32(v As Integer)
        w.Write(v)
    End Sub
    Sub I64(v As Long)
        w.Write(v)
    End Sub
    Sub Bytes(b As Byte())
        w.Write(b)
    End Sub
    Sub BVarChar(s As String)
        U8(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Sub UsVarChar(s As String)
        U16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ''' <summary>Writes a token whose 2-byte length precedes its body.</summary>
    Sub Sized(token As Integer, body As Action(Of TdsWriter))
        Dim b As New TdsWriter
        body(b)
        U8(token) : U16(CInt(b.Buf.Length)) : Bytes(b.Buf.ToArray())
    End Sub

    Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
        U8(token) : U16(status Or If(count >= 0, SCOUNT, 0)) : U16(curCmd) : I64(Math.Max(count, 0))
    End Sub

    Sub Err(number As Integer, cls As Integer, msg As String)
        Sized(&HAA, Sub(b)
                        b.I32(number) : b.U8(1) : b.U8(cls) : b.UsVarChar(msg) : b.BVarChar("127.0.0.1") : b.BVarChar("") : b.I32(1)
                    End Sub)
    End Sub

    Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        Sized(&HE3, Sub(b)
                        b.U8(type) : b.BVarChar(newValue) : b.BVarChar(oldValue)
                    End Sub)
    End Sub

    Sub EnvChange(type As Integer, newValue As Byte(), oldValue As Byte())
        Sized(&HE3, Sub(b)
                        b.U8(type) : b.U8(newValue.Length) : b.Bytes(newValue) : b.U8(oldValue.Length) : b.Bytes(oldValue)
                    End Sub)
    End Sub

    Sub ColMetadata(cols As List(Of Column))
        U8(&H81) : U16(cols.Count)
        For Each c In cols
            I32(0) : U16(If(c.Type.Name = "timestamp", 0, 1) Or 8)   ' user type; flags: nullable, updatable
            Dim t = c.Type
            Select Case Tds(t)
                Case &H26 : U8(&H26) : U8(IntSize(t))
                Case &H68 : U8(&H68) : U8(1)
                Case &H6F : U8(&H6F) : U8(8)
                Case &H6D : U8(&H6D) : U8(8)
                Case &H6A : U8(&H6A) : U8(DecSize(t.Prec)) : U8(t.Prec) : U8(t.Scale)
                Case &HE7 : U8(&HE7) : U16(If(t.Size < 0 OrElse t.Size > 4000, &HFFFF, t.Size * 2)) : Bytes(Collation)
                Case Else : U8(&HA5) : U16(If(t.Size < 0 OrElse t.Size > 8000, &HFFFF, t.Size))
            End Select
            BVarChar(c.Name)
        Next
    End Sub

    Shared Function Tds(t As SqlType) As Integer
        Select Case t.Name
            Case "bigint", "int", "smallint", "tinyint" : Return &H26
            Case "bit" : Return &H68
            Case "float", "real" : Return &H6D
            Case "decimal" : Return &H6A
        End Select
        If t.IsDate() Then Return &H6F
        Return If(t.IsBinary(), &HA5, &HE7)
    End Function

    Shared Function IntSize(t As SqlType) As Integer
        Return If(t.Name = "bigint", 8, If(t.Name = "int", 4, If(t.Name = "smallint", 2, 1)))
    End Function

    Shared Function DecSize(prec As Integer) As Integer
        Return If(prec <= 9, 5, If(prec <= 19, 9, If(prec <= 28, 13, 17)))
    End Function

    Sub Row(cols As List(Of Column), values As Object())
        U8(&HD1)
        For i = 0 To cols.Count - 1
            Value(cols(i).Type, values(i))
        Next
    End Sub

    ''' <summary>One column value of a ROW, converted from what SQLite holds to the column's declared type
    ''' (a value that does not convert is sent as NULL).</summary>
    Sub Value(t As SqlType, v As Object)
        Dim kind = Tds(t)
        Try
            If SqlFunctions.IsNull(v) Then v = Nothing
            Select Case If(v Is Nothing, 0, kind)
                Case &H26 : v = If(TypeOf v Is Long, v, CLng(Math.Truncate(CDbl(v))))
                Case &H68 : v = CDbl(v) <> 0
                Case &H6D : v = CDbl(v)
                Case &H6A : v = Math.Round(CDec(v), t.Scale, MidpointRounding.AwayFromZero)
                Case &H6F : v = SqlFunctions.AsDate(v)
                Case &HE7 : v = If(TypeOf v Is Double, CDbl(v).ToString(Globalization.CultureInfo.InvariantCulture), v.ToString())
                Case 0
                Case Else : v = If(TypeOf v Is Byte(), v, Encoding.UTF8.GetBytes(v.ToString()))
            End Select
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
            v = Nothing
        End Try
        Dim isPlp = (kind = &HE7 AndAlso (t.Size < 0 OrElse t.Size > 4000)) OrElse (kind = &HA5 AndAlso (t.Size < 0 OrElse t.Size > 8000))
        If SqlFunctions.IsNull(v) Then
            If isPlp Then I64(-1) Else If kind = &HE7 OrElse kind = &HA5 Then U16(&HFFFF) Else U8(0)
            Return
        End If
        Select Case kind
            Case &H26
                U8(IntSize(t)) : Bytes(BitConverter.GetBytes(CLng(v)).Take(IntSize(t)).ToArray())
            Case &H68 : U8(1) : U8(If(CBool(v), 1, 0))
            Case &H6D : U8(8) : w.Write(CDbl(v))
            Case &H6F
                Dim d = CDate(v), step300 = CLng(Math.Round(d.TimeOfDay.Ticks * 3 / 100000.0)), days = (d.Date - New DateTime(1900, 1, 1)).Days
                If step300 >= 25920000 Then step300 = 0 : days += 1
                U8(8) : I32(days) : I32(CInt(step300))
            Case &H6A
                Dim m = BigInteger.Abs(New BigInteger(CDec(v) * CDec(Math.Pow(10, t.Scale))))
                U8(DecSize(t.Prec)) : U8(If(CDec(v) < 0, 0, 1))
                Bytes(m.ToByteArray().Concat(New Byte(16) {}).Take(DecSize(t.Prec) - 1).ToArray())
            Case &HE7
                Dim s = CStr(v)
                If t.Name.EndsWith("char") AndAlso Not t.Name.StartsWith("var") AndAlso Not t.Name.StartsWith("nvar") AndAlso t.Size > 0 Then s = s.PadRight(t.Size)
                Dim b = Encoding.Unicode.GetBytes(s)
                If isPlp Then Plp(b) Else U16(b.Length) : Bytes(b)
            Case Else
                Dim b = CType(v, Byte())
                If isPlp Then Plp(b) Else U16(b.Length) : Bytes(b)
        End Select
    End Sub

    Sub Plp(b As Byte())
        I64(b.Length)
        If b.Length > 0 Then I32(b.Length) : Bytes(b)
        I32(0)
    End Sub
End Class

''' <summary>One client connection: a thread reads requests and writes replies until the client goes.</summary>
Public Class TdsConnection
    Shared nextSpid As Integer = 50
    ReadOnly client As TcpClient, net As NetworkStream, catalogs As Catalogs, spid As Integer
    Dim session As Session, packetSize As Integer = 4096, tranId As Long

    Sub New(client As TcpClient, catalogs As Catalogs)
        Me.client = client : Me.catalogs = catalogs : net = client.GetStream()
        spid = Interlocked.Increment(nextSpid)
    End Sub

    Sub Run()
        Try
            Do
                Dim type = 0, status = 0
                Dim data = ReadMessage(type, status)
                If data Is Nothing Then Exit Do
                Dim w As New TdsWriter
                Try
                    If (status And &H18) <> 0 AndAlso session IsNot Nothing Then session.Reset((status And &H10) = 0)
                    Select Case type
                        Case &H12 : Prelogin(w)
                        ' LOGIN7 is only read for the database name and packet size, so the user
                        ' name and password are ignored and any login to an existing catalog
                        ' succeeds, unlike SQL Server, which checks the credentials and fails the
                        ' login with an error.
                        Case &H10 : If Not Login(data, w) Then Send(w) : Exit Do
                        Case 1 : session.Execute(Encoding.Unicode.GetString(data, Headers(data), data.Length - Headers(data)), New List(Of KeyValuePair(Of String, Object)), w, False)
                        Case 3 : Rpc(data, w)
                        Case &HE : Transaction(data, w)
                        ' This stub handles one message at a time, so an attention can only arrive
                        ' after the previous reply has been sent, and it just acknowledges with
                        ' DONE plus ATTN. SQL Server, by contrast, cancels the request that is
                        ' still running.
                        Case 6 : w.Done(TdsWriter.TDONE, TdsWriter.SATTN, 0, -1)
                        Case Else : Exit Do
                    End Select
                Catch ex As Exception When Not TypeOf ex Is IOException
                    Console.Error.WriteLine(ex.ToString())
                    w = New TdsWriter
                    w.Err(50000, 16, ex.Message)
                    w.Done(TdsWriter.TDONE, TdsWriter.SERROR, 0, -1)
                End Try
                Send(w)
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString())
        Finally
            session?.Dispose()
            client.Close()
        End Try
    End Sub

    ''' <summary>Reads one client message (all its packets); Nothing at the end of the stream.</summary>
    Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim msg As New MemoryStream, head(7) As Byte, first = True
        Do
            If Not ReadFull(head) Then Return Nothing
            If first Then type = head(0) : status = head(1) : first = False
            Dim body((head(2) * 256 + head(3)) - 9) As Byte
            If Not ReadFull(body) Then Return Nothing
            msg.Write(body, 0, body.Length)
            If (head(1) And 1) = 1 Then Return msg.ToArray()
        Loop
    End Function

    Function ReadFull(b As Byte()) As Boolean
        Dim got = 0
        While got < b.Length
            Dim n = net.Read(b, got, b.Length - got)
            If n = 0 Then Return False
            got += n
        End While
        Return True
    End Function

    Sub Send(w As TdsWriter)
        Dim data = w.Buf.ToArray(), pos = 0, id = 1
        Do
            Dim n = Math.Min(packetSize - 8, data.Length - pos)
            Dim last = pos + n >= data.Length
            net.Write(New Byte() {4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), CByte(spid >> 8), CByte(spid And &HFF), CByte(id And &HFF), 0}, 0, 8)
            net.Write(data, pos, n)
            pos += n : id += 1
            If last Then Exit Do
        Loop
    End Sub

    ''' <summary>Offset past the ALL_HEADERS block that starts a batch, RPC or transaction request.</summary>
    Shared Function Headers(data As Byte()) As Integer
        Return If(data.Length >= 4, BitConverter.ToInt32(data, 0), 0)
    End Function

    Sub Prelogin(w As TdsWriter)
        ' options: VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS (off)
        Dim opts = {(0, New Byte() {15, 0, 7, &HD0, 0, 0}), (1, New Byte() {2}), (2, New Byte() {0}), (3, New Byte() {}), (4, New Byte() {0})}
        Dim offset = opts.Length * 5 + 1
        For Each o In opts
            w.U8(o.Item1) : w.U8(offset >> 8) : w.U8(offset) : w.U8(0) : w.U8(o.Item2.Length)
            offset += o.Item2.Length
        Next
        w.U8(&HFF)
        For Each o In opts : w.Bytes(o.Item2) : Next
    End Sub

    Function Login(data As Byte(), w As TdsWriter) As Boolean
        Dim size = BitConverter.ToInt32(data, 8)
        Dim catalog = Encoding.Unicode.GetString(data, BitConverter.ToUInt16(data, 68), BitConverter.ToUInt16(data, 70) * 2)
        Dim db As Db = Nothing, why = ""
        Try
            db = catalogs.GetDb(catalog)
        Catch ex As Exception
            why = " " & ex.Message
            Console.Error.WriteLine(ex.Message)
        End Try
        If db Is Nothing Then
            w.Err(4060, 11, $"Cannot open database ""{catalog}"" requested by the login. The login failed.{why}")
            w.Done(TdsWriter.TDONE, TdsWriter.SERROR, 0, -1)
            Return False
        End If
        session = New Session(db)
        w.EnvChange(1, catalog, "master")
        w.EnvChange(7, TdsWriter.Collation, New Byte() {})
        w.Sized(&HAD, Sub(b)
                          ' LOGINACK always reports the same TDS and server version whatever the
                          ' client asked for in LOGIN7, unlike SQL Server, which may negotiate
                          ' down to the client's TDS version.
                          b.U8(1) : b.Bytes({&H74, 0, 0, 4}) : b.BVarChar("Microsoft SQL Server") : b.Bytes({15, 0, 7, &HD0})
                      End Sub)
        If size >= 512 AndAlso size <= 32767 Then packetSize = size
        w.EnvChange(4, packetSize.ToString(), "4096")
        w.Done(TdsWriter.TDONE, 0, 0, -1)
        Return True
    End Function

    Sub Rpc(data As Byte(), w As TdsWriter)
        Dim pos = Headers(data)
        While pos < data.Length
            Dim nameLen = BitConverter.ToUInt16(data, pos), proc As String
            pos += 2
            If nameLen = &HFFFF Then
                proc = If(BitConverter.ToUInt16(data, pos) = 10, "sp_executesql", "#" & BitConverter.ToUInt16(data, pos))
                pos += 2
            Else
                proc = Encoding.Unicode.GetString(data, pos, nameLen * 2) : pos += nameLen * 2
            End If
            pos += 2   ' option flags
            Dim pars As New List(Of KeyValuePair(Of String, Object))
            While pos < data.Length AndAlso data(pos) <> &HFF AndAlso data(pos) <> &H80
                pars.Add(TdsParams.Read(data, pos))
            End While
            If pos < data.Length Then pos += 1
            If proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) AndAlso pars.Count > 0 Then
                ' The second parameter, the parameter declaration list, is skipped and never
                ' parsed, so declared types and OUTPUT parameters play no part here. SQL Server
                ' checks each value against its declaration and returns output values.
                session.Execute(CStr(pars(0).Value), pars.Skip(2).ToList(), w, True)
            ElseIf Not proc.Equals("sp_reset_connection", StringComparison.OrdinalIgnoreCase) Then
                w.Err(2812, 16, $"Could not find stored procedure '{proc}'.")
            End If
            ' The RETURNSTATUS token always carries 0, unlike SQL Server, which sends the
            ' procedure's actual return value.
            w.U8(&H79) : w.I32(0)
            w.Done(TdsWriter.TDONEPROC, If(pos < data.Length, TdsWriter.SMORE, 0), &HE0, -1)
        End While
    End Sub

    Sub Transaction(data As Byte(), w As TdsWriter)
        Dim pos = Headers(data), request = BitConverter.ToUInt16(data, pos)
        Dim old = BitConverter.GetBytes(tranId)
        ' Only begin, commit and rollback act. Any other transaction manager request, such as a
        ' savepoint, just gets a plain DONE. The isolation level and transaction name sent with
        ' begin, commit or rollback are never read, unlike SQL Server, which applies them.
        Select Case request
            Case 5   ' begin
                session.Tran("BEGIN")
                tranId += 1
                w.EnvChange(8, BitConverter.GetBytes(tranId), New Byte() {})
            Case 7, 8   ' commit, rollback; a flag may ask to begin the next one at once
                session.Tran(If(request = 7, "COMMIT", "ROLLBACK"))
                w.EnvChange(If(request = 7, 9, 10), New Byte() {}, old)
                pos += 2
                pos += 1 + data(pos) * 2
                If pos < data.Length AndAlso (data(pos) And 1) = 1 Then
                    session.Tran("BEGIN")
                    tranId += 1
                    w.EnvChange(8, BitConverter.GetBytes(tranId), New Byte() {})
                End If
        End Select
        w.Done(TdsWriter.TDONE, 0, 0, -1)
    End Sub
End Class

''' <summary>Reads the parameters of an RPC request (name, status, TYPE_INFO, value) into values SQLite can bind.</summary>
Public Module TdsParams
    ReadOnly Base1900 As New DateTime(1900, 1, 1)

    Function Read(d As Byte(), ByRef p As Integer) As KeyValuePair(Of String, Object)
        Dim nameLen = d(p)
        Dim name = Encoding.Unicode.GetString(d, p + 1, nameLen * 2)
        p += 1 + nameLen * 2 + 1   ' name, status flags
        Dim type = d(p) : p += 1
        Dim v As Object = DBNull.Value, len As Integer, scale = 0
        Select Case type
            Case &H30, &H32, &H34, &H38, &H7F, &H3B, &H3E, &H3C, &H7A, &H3D, &H3A   ' fixed-length types
                len = If(type = &H30 OrElse type = &H32, 1, If(type = &H34, 2, If(type = &H38 OrElse type = &H3B OrElse type = &H7A OrElse type = &H3A, 4, 8)))
                v = Fixed(type, d, p, len) : p += len
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                p += 1 : len = d(p) : p += 1
                If len > 0 Then v = Fixed(type, d, p, len) : p += len
            Case &H6A, &H6C
                p += 2 : scale = d(p) : p += 1
                len = d(p) : p += 1
                If len > 0 Then
                    Dim m = New BigInteger(d.Skip(p + 1).Take(len - 1).Concat({CByte(0)}).ToArray())
                    v = CDbl(CDec(m) / CDec(Math.Pow(10, scale))) * If(d(p) = 0, -1, 1)
                    p += len
                End If
            Case &H28, &H29, &H2A, &H2B   ' date, time, datetime2, datetimeoffset
                If type <> &H28 Then scale = d(p) : p += 1
                len = d(p) : p += 1
                If len > 0 Then v = Time(type, scale, d, p, len) : p += len
            Case &HA5, &HAD, &HA7, &HAF, &HE7, &HEF
                Dim max = BitConverter.ToUInt16(d, p) : p += 2
                If type = &HA7 OrElse type = &HAF OrElse type = &HE7 OrElse type = &HEF Then p += 5
                Dim bytes As Byte() = Nothing
                If max = &HFFFF Then
                    bytes = ReadPlp(d, p)
                Else
                    len = BitConverter.ToUInt16(d, p) : p += 2
                    If len <> &HFFFF Then bytes = d.Skip(p).Take(len).ToArray() : p += len
                End If
                If bytes IsNot Nothing Then v = Text(type, bytes)
            Case &H23, &H63, &H22   ' text, ntext, image
                p += 4
                If type <> &H22 Then p += 5
                len = BitConverter.ToInt32(d, p) : p += 4
                If len >= 0 Then v = Text(If(type = &H23, &HA7, If(type = &H63, &HE7, &HA5)), d.Skip(p).Take(len).ToArray()) : p += len
            Case Else
                Throw New NotSupportedException($"parameter {name}: TDS type 0x{type:X2}")
        End Select
        If TypeOf v Is DateTime Then v = SqlFunctions.Canon(CDate(v))
        Return New KeyValuePair(Of String, Object)(name, v)
    End Function

    Private Function Fixed(type As Integer, d As Byte(), p As Integer, len As Integer) As Object
        Select Case type
            Case &H6D, &H3B, &H3E : Return If(len = 4, CDbl(BitConverter.ToSingle(d, p)), BitConverter.ToDouble(d, p))
            Case &H6E, &H3C, &H7A
                Dim units = If(len = 4, CLng(BitConverter.ToInt32(d, p)), (CLng(BitConverter.ToInt32(d, p)) << 32) Or BitConverter.ToUInt32(d, p + 4))
                Return CDbl(units / 10000D)
            Case &H6F, &H3D, &H3A
                If len = 4 Then Return Base1900.AddDays(BitConverter.ToUInt16(d, p)).AddMinutes(BitConverter.ToUInt16(d, p + 2))
                Return Base1900.AddDays(BitConverter.ToInt32(d, p)).AddTicks(CLng(BitConverter.ToUInt32(d, p + 4) * 100000.0 / 3))
            Case &H24 : Return New Guid(d.Skip(p).Take(16).ToArray()).ToString()
            Case Else   ' integers and bit
                Select Case len
                    Case 1 : Return CLng(d(p))
                    Case 2 : Return CLng(BitConverter.ToInt16(d, p))
                    Case 4 : Return CLng(BitConverter.ToInt32(d, p))
                    Case Else : Return BitConverter.ToInt64(d, p)
                End Select
        End Select
    End Function

    Private Function Time(type As Integer, scale As Integer, d As Byte(), p As Integer, len As Integer) As Object
        Dim tlen = If(type = &H28, 0, If(scale <= 2, 3, If(scale <= 4, 4, 5)))
        Dim ticks As Long = 0
        For i = tlen - 1 To 0 Step -1 : ticks = ticks * 256 + d(p + i) : Next
        ticks *= CLng(Math.Pow(10, 7 - scale))
        If type = &H29 Then Return New TimeSpan(ticks).ToString("hh\:mm\:ss\.fffffff")
        Dim days = d(p + tlen) Or (CInt(d(p + tlen + 1)) << 8) Or (CInt(d(p + tlen + 2)) << 16)
        Dim v = New DateTime(1, 1, 1).AddDays(days).AddTicks(If(type = &H28, 0, ticks))
        If type = &H2B Then v = v.AddMinutes(BitConverter.ToInt16(d, p + tlen + 3))
        Return v
    End Function

    Private Function ReadPlp(d As Byte(), ByRef p As Integer) As Byte()
        Dim total = BitConverter.ToInt64(d, p) : p += 8
        If total = -1 Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim chunk = BitConverter.ToInt32(d, p) : p += 4
            If chunk = 0 Then Exit Do
            ms.Write(d, p, chunk) : p += chunk
        Loop
        Return ms.ToArray()
    End Function

    Private Function Text(type As Integer, b As Byte()) As Object
        If type = &HE7 OrElse type = &HEF Then Return Encoding.Unicode.GetString(b)
        If type = &HA7 OrElse type = &HAF Then Return Encoding.GetEncoding(1252).GetString(b)
        Return b
    End Function
End Module
