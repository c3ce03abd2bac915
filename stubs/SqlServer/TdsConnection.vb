' Stand-in for SQL Server: one client connection speaking TDS 7.x (pre-login without encryption,
' LOGIN7, SQL batches, RPC sp_executesql, attention), one thread per connection.

' A byte buffer for building tokens and packets (TDS numbers are little-endian).
Public Class Buf
    Public ReadOnly S As New MemoryStream
    Sub B(v As Integer)
        S.WriteByte(CByte(v And &HFF))
    End Sub
    Sub U16(v As Integer)
        B(v) : B(v >> 8)
    End Sub
    Sub I32(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Sub I64(v As Long)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Sub Bytes(a As Byte())
        S.Write(a, 0, a.Length)
    End Sub
    Sub BStr(t As String) ' B_VARCHAR
        B(t.Length) : Bytes(Encoding.Unicode.GetBytes(t))
    End Sub
    Sub UsStr(t As String) ' US_VARCHAR
        U16(t.Length) : Bytes(Encoding.Unicode.GetBytes(t))
    End Sub
    ' A token with a 2-byte length before its body.
    Sub Token(tok As Integer, body As Buf)
        B(tok) : U16(CInt(body.S.Length)) : Bytes(body.S.ToArray())
    End Sub
End Class

' Reads a request's bytes.
Public Class Rd
    Public P As Byte(), I As Integer
    Sub New(p As Byte(), start As Integer)
        Me.P = p : I = start
    End Sub
    Function B() As Integer
        I += 1 : Return P(I - 1)
    End Function
    Function U16() As Integer
        I += 2 : Return BitConverter.ToUInt16(P, I - 2)
    End Function
    Function I32() As Integer
        I += 4 : Return BitConverter.ToInt32(P, I - 4)
    End Function
    Function I64() As Long
        I += 8 : Return BitConverter.ToInt64(P, I - 8)
    End Function
    Function Bytes(n As Integer) As Byte()
        Dim a(n - 1) As Byte
        Array.Copy(P, I, a, 0, n) : I += n
        Return a
    End Function
    Function Str(chars As Integer) As String
        Return Encoding.Unicode.GetString(Bytes(chars * 2))
    End Function
End Class

Public Class TdsConnection
    Private ReadOnly client As Net.Sockets.TcpClient
    Private ReadOnly st As Stream
    Private packetSize As Integer = 4096
    Private packetId As Integer
    Private db As Microsoft.Data.Sqlite.SqliteConnection
    Private o As New Buf ' the response being built
    ' SQL_Latin1_General_CP1_CI_AS
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Sub New(c As Net.Sockets.TcpClient)
        client = c
        st = c.GetStream()
    End Sub

    Sub Run()
        Try
            Do
                Dim typ As Integer
                Dim msg = ReadMessage(typ)
                If msg Is Nothing Then Exit Do
                Select Case typ
                    Case &H12 : PreLogin()
                    Case &H10 : If Not Login(msg) Then Exit Do
                    Case &H1 : Execute(Encoding.Unicode.GetString(msg, HeadersLength(msg), msg.Length - HeadersLength(msg)), Nothing, False)
                    Case &H3 : Rpc(msg)
                    ' An attention is only acknowledged. Requests run to the end on this thread
                    ' before the next message is read, so nothing is cancelled, unlike SQL Server.
                    Case &H6 : Done(&HFD, &H20, 0, 0) ' attention: acknowledge
                    Case Else
                        SqlError(50000, 16, "Request type " & typ & " is not supported by this server.")
                        Done(&HFD, 2, 0, 0)
                End Select
                Send()
            Loop
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is ObjectDisposedException
        Catch ex As Exception
            Console.Error.WriteLine("connection error: " & ex.ToString())
        Finally
            If db IsNot Nothing Then db.Dispose()
            client.Close()
        End Try
    End Sub

    Private Function ReadFull(a As Byte(), n As Integer) As Boolean
        Dim got = 0
        While got < n
            Dim k = st.Read(a, got, n - got)
            If k <= 0 Then Return False
            got += k
        End While
        Return True
    End Function

    ' One request message: the packets' bodies up to end-of-message. The packet status bit 0x08
    ' (reset connection, from the client's pool) needs nothing here: a session holds no state.
    Private Function ReadMessage(ByRef typ As Integer) As Byte()
        Dim ms As New MemoryStream, hdr(7) As Byte
        Do
            If Not ReadFull(hdr, 8) Then Return Nothing
            typ = hdr(0)
            Dim body((hdr(2) * 256 + hdr(3)) - 9) As Byte
            If Not ReadFull(body, body.Length) Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (hdr(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    ' Sends the built response as packets of type 4 (tabular result).
    Private Sub Send()
        Dim data = o.S.ToArray()
        o = New Buf
        Dim pos = 0, max = packetSize - 8
        Do
            Dim n = Math.Min(max, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim pk(n + 7) As Byte
            pk(0) = 4 : pk(1) = CByte(If(last, 1, 0))
            pk(2) = CByte((n + 8) >> 8) : pk(3) = CByte((n + 8) And &HFF)
            pk(5) = &H33 : packetId = (packetId + 1) And &HFF : pk(6) = CByte(packetId)
            Array.Copy(data, pos, pk, 8, n)
            st.Write(pk, 0, pk.Length)
            pos += n
            If last Then Exit Do
        Loop
        st.Flush()
    End Sub

    Private Shared Function HeadersLength(msg As Byte()) As Integer
        Return BitConverter.ToInt32(msg, 0) ' ALL_HEADERS: total length comes first
    End Function

    Private Sub PreLogin()
        ' VERSION, ENCRYPTION (2 = not supported), INSTOPT, THREADID, MARS, terminator
        Dim opts = {New Byte() {11, 0, &HB, &HB8, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim offset = opts.Length * 5 + 1
        For k = 0 To opts.Length - 1
            o.B(k) : o.B(offset >> 8) : o.B(offset) : o.B(0) : o.B(opts(k).Length)
            offset += opts(k).Length
        Next
        o.B(&HFF)
        For Each a In opts
            o.Bytes(a)
        Next
    End Sub

    Private Sub EnvChange(kind As Integer, newValue As String, oldValue As String)
        Dim b As New Buf
        b.B(kind) : b.BStr(newValue) : b.BStr(oldValue)
        o.Token(&HE3, b)
    End Sub

    Private Function Login(p As Byte()) As Boolean
        Dim field = Function(at As Integer) New Rd(p, BitConverter.ToUInt16(p, at)).Bytes(BitConverter.ToUInt16(p, at + 2) * 2)
        Dim tdsVersion = BitConverter.ToUInt32(p, 4)
        Dim size = BitConverter.ToInt32(p, 8)
        Dim user = Encoding.Unicode.GetString(field(40))
        Dim pw = field(44)
        For k = 0 To pw.Length - 1
            Dim x = pw(k) Xor &HA5
            pw(k) = CByte(((x << 4) Or (x >> 4)) And &HFF)
        Next
        Dim database = Encoding.Unicode.GetString(field(68))
        If Not String.Equals(user, Program.UserId, StringComparison.OrdinalIgnoreCase) OrElse Encoding.Unicode.GetString(pw) <> Program.Password Then
            SqlError(18456, 14, "Login failed for user '" & user & "'.")
            Done(&HFD, 2, 0, 0)
            Send()
            Return False
        End If
        db = SqlRunner.Open()
        ' The login's database name is only echoed back. Every connection opens the same SQLite
        ' file, so an unknown database name gives no error as it would in SQL Server.
        If database = "" Then database = "master"
        EnvChange(1, database, "master")
        Dim b As New Buf
        ' The collation announced is case-insensitive, but SQLite's = and ORDER BY compare text
        ' case-sensitively by default. So 'abc' = 'ABC' is false here and true in SQL Server.
        b.B(7) : b.B(5) : b.Bytes(Collation) : b.B(0)
        o.Token(&HE3, b)
        EnvChange(2, "us_english", "")
        b = New Buf
        b.B(1)
        b.B(CInt(tdsVersion >> 24)) : b.B(CInt((tdsVersion >> 16) And &HFF)) : b.B(CInt((tdsVersion >> 8) And &HFF)) : b.B(CInt(tdsVersion And &HFF))
        b.BStr("Microsoft SQL Server")
        b.B(11) : b.B(0) : b.B(&HB) : b.B(&HB8)
        o.Token(&HAD, b)
        If size >= 512 AndAlso size <= 32767 Then packetSize = size
        EnvChange(4, packetSize.ToString(), "4096")
        Done(&HFD, 0, 0, 0)
        Return True
    End Function

    Private Sub Done(tok As Integer, status As Integer, curCmd As Integer, count As Long)
        o.B(tok) : o.U16(status) : o.U16(curCmd) : o.I64(count)
    End Sub

    Private Sub SqlError(number As Integer, cls As Integer, message As String)
        Dim b As New Buf
        b.I32(number) : b.B(1) : b.B(cls) : b.UsStr(message) : b.BStr("localhost") : b.BStr("") : b.I32(1)
        o.Token(&HAA, b)
    End Sub

    Private Sub Rpc(p As Byte())
        Dim r As New Rd(p, HeadersLength(p))
        Dim nameLen = r.U16()
        Dim proc = If(nameLen = &HFFFF, "#" & r.U16(), r.Str(nameLen))
        r.U16() ' option flags
        Dim pars As New List(Of KeyValuePair(Of String, Object))
        Try
            While r.I < p.Length AndAlso p(r.I) <> &H80 AndAlso p(r.I) <> &HFF
                Dim name = r.Str(r.B())
                r.B() ' status flags
                pars.Add(New KeyValuePair(Of String, Object)(name, ReadValue(r)))
            End While
        Catch ex As NotSupportedException
            SqlError(50000, 16, ex.Message)
            Done(&HFE, 2, 0, 0)
            Return
        End Try
        ' Only sp_executesql, by id 10 or by name, is run. Any other procedure gives error 2812,
        ' including system procedures that SQL Server has. The parameter definitions in the second
        ' argument are not checked.
        If (proc = "#10" OrElse proc.ToLowerInvariant().EndsWith("sp_executesql")) AndAlso pars.Count > 0 Then
            Execute(CStr(pars(0).Value), pars.GetRange(Math.Min(2, pars.Count), pars.Count - Math.Min(2, pars.Count)), True)
        Else
            SqlError(2812, 16, "Could not find stored procedure '" & proc & "'.")
            Done(&HFE, 2, 0, 0)
        End If
    End Sub

    ' A parameter's TYPE_INFO and value, as SqlClient writes them.
    Private Function ReadValue(r As Rd) As Object
        Dim t = r.B()
        Select Case t
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24 ' INTN BITN FLTN MONEYN DATETIMN GUID
                r.B()
                Dim n = r.B()
                If n = 0 Then Return DBNull.Value
                Select Case t
                    Case &H26
                        If n = 1 Then Return r.B()
                        If n = 2 Then Return BitConverter.ToInt16(r.Bytes(2), 0)
                        If n = 4 Then Return r.I32()
                        Return r.I64()
                    Case &H68 : Return r.B() <> 0
                    Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(r.Bytes(4), 0)), BitConverter.ToDouble(r.Bytes(8), 0))
                    Case &H6E
                        If n = 4 Then Return r.I32() / 10000D
                        Dim hi As Long = r.I32(), lo As Long = CUInt(r.I32() And &HFFFFFFFFL)
                        Return ((hi << 32) Or lo) / 10000D
                    Case &H6F
                        Dim origin As New DateTime(1900, 1, 1)
                        If n = 4 Then Return origin.AddDays(r.U16()).AddMinutes(r.U16())
                        Dim days = r.I32(), ticks = CUInt(r.I32() And &HFFFFFFFFL)
                        Return origin.AddDays(days).AddMilliseconds(Math.Round(ticks * 10 / 3.0))
                    Case Else : Return New Guid(r.Bytes(16)).ToString()
                End Select
            Case &H6A, &H6C ' DECIMALN NUMERICN
                r.B() : r.B()
                Dim scale = r.B(), n = r.B()
                If n = 0 Then Return DBNull.Value
                Dim sign = r.B()
                Dim m(15) As Byte
                Array.Copy(r.Bytes(n - 1), m, n - 1)
                Return New Decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), sign = 0, CByte(scale))
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD ' NVARCHAR NCHAR VARCHAR CHAR VARBINARY BINARY
                Dim maxLen = r.U16()
                If t <> &HA5 AndAlso t <> &HAD Then r.Bytes(5)
                Dim data As Byte()
                If maxLen = &HFFFF Then
                    data = ReadPlp(r)
                Else
                    Dim n = r.U16()
                    data = If(n = &HFFFF, Nothing, r.Bytes(n))
                End If
                Return Decode(t, data)
            Case &H63, &H23, &H22 ' NTEXT TEXT IMAGE
                r.I32()
                If t <> &H22 Then r.Bytes(5)
                Dim n = r.I32()
                Return Decode(t, If(n = -1, Nothing, r.Bytes(n)))
            Case Else
                ' Types not listed here, such as date, time, datetime2 and datetimeoffset, fail
                ' here, although SQL Server accepts them.
                Throw New NotSupportedException("parameter type 0x" & t.ToString("X2") & " is not supported by this server")
        End Select
    End Function

    Private Shared Function Decode(t As Integer, data As Byte()) As Object
        If data Is Nothing Then Return DBNull.Value
        Select Case t
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(data)
            Case &HA7, &HAF, &H23 : Return Encoding.Latin1.GetString(data)
            Case Else : Return data
        End Select
    End Function

    Private Shared Function ReadPlp(r As Rd) As Byte()
        If r.I64() = -1 Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = r.I32()
            If n = 0 Then Return ms.ToArray()
            ms.Write(r.Bytes(n), 0, n)
        Loop
    End Function

    ' Runs each statement of a batch (or of sp_executesql) and writes its results.
    Private Sub Execute(sql As String, args As List(Of KeyValuePair(Of String, Object)), inProc As Boolean)
        Dim doneTok = If(inProc, &HFF, &HFD)
        Dim stmts = SqlRunner.Split(sql)
        Dim failed = False
        SyncLock Program.DbLock
            For k = 0 To stmts.Count - 1
                Try
                    Dim res = SqlRunner.Run(db, stmts(k), If(args, New List(Of KeyValuePair(Of String, Object))))
                    If res.Columns IsNot Nothing Then WriteResultSet(res)
                    Dim more = inProc OrElse k < stmts.Count - 1
                    Done(doneTok, If(res.HasCount, &H10, 0) Or If(more, 1, 0), res.CurCmd, res.Count)
                Catch ex As Exception
                    Console.Error.WriteLine("SQL error: " & ex.Message & " in: " & stmts(k).Trim())
                    ' Every failure is reported as error 50000 at severity 16 with SQLite's
                    ' message, and no later statement of the batch runs. SQL Server gives its own
                    ' error numbers and goes on after many statement-level errors.
                    SqlError(50000, 16, ex.Message)
                    failed = True
                    Exit For
                End Try
            Next
        End SyncLock
        If inProc Then
            o.B(&H79) : o.I32(If(failed, 1, 0))
            Done(&HFE, If(failed, 2, 0), 0, 0)
        ElseIf failed OrElse stmts.Count = 0 Then
            Done(&HFD, If(failed, 2, 0), 0, 0)
        End If
    End Sub

    Private Sub WriteResultSet(res As StatementResult)
        o.B(&H81) : o.U16(res.Columns.Count)
        For Each c In res.Columns
            ' Every column is flagged nullable and updatable whatever the schema declares, unlike
            ' SQL Server, which reports each column's real flags.
            o.I32(0) : o.U16(&H9) ' user type; flags: nullable, updatable
            Select Case c.Kind
                Case Kind.Int : o.B(&H26) : o.B(4)
                Case Kind.Big : o.B(&H26) : o.B(8)
                Case Kind.Bit : o.B(&H68) : o.B(1)
                ' Decimal columns are always announced with precision 38, not the declared
                ' precision SQL Server would send.
                Case Kind.Dec : o.B(&H6A) : o.B(17) : o.B(38) : o.B(c.Scale)
                Case Kind.Flt : o.B(&H6D) : o.B(8)
                Case Kind.Dt : o.B(&H6F) : o.B(8)
                ' Binary columns are always sent as varbinary(8000) or varbinary(max), and text
                ' columns as nvarchar. The declared char, varchar or binary type that SQL Server
                ' would report is not kept.
                Case Kind.Bin : o.B(&HA5) : o.U16(If(c.Long_, &HFFFF, 8000))
                Case Kind.Str : o.B(&HE7) : o.U16(If(c.Long_, &HFFFF, 8000)) : o.Bytes(Collation)
            End Select
            o.BStr(c.Name)
        Next
        For Each row In res.Rows
            o.B(&HD1)
            For i = 0 To res.Columns.Count - 1
                WriteValue(res.Columns(i), row(i))
            Next
        Next
    End Sub

    Private Sub WriteValue(c As Column, v As Object)
        If v Is Nothing OrElse TypeOf v Is DBNull Then
            If c.Kind = Kind.Bin OrElse c.Kind = Kind.Str Then
                If c.Long_ Then o.I64(-1) Else o.U16(&HFFFF)
            Else
                o.B(0)
            End If
            Return
        End If
        Select Case c.Kind
            Case Kind.Int : o.B(4) : o.I32(CInt(v))
            Case Kind.Big : o.B(8) : o.I64(CLng(v))
            Case Kind.Bit : o.B(1) : o.B(If(CBool(v), 1, 0))
            Case Kind.Dec
                Dim d = Decimal.Round(CDec(v), c.Scale)
                Dim m = Decimal.GetBits(Decimal.Truncate(Math.Abs(d) * CDec(Math.Pow(10, c.Scale))))
                o.B(17) : o.B(If(d < 0, 0, 1))
                o.I32(m(0)) : o.I32(m(1)) : o.I32(m(2)) : o.I32(0)
            Case Kind.Flt : o.B(8) : o.Bytes(BitConverter.GetBytes(CDbl(v)))
            Case Kind.Dt
                Dim d = CDate(v)
                Dim ticks = CInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))
                Dim days = (d.Date - New DateTime(1900, 1, 1)).Days
                If ticks >= 25920000 Then ticks = 0 : days += 1
                o.B(8) : o.I32(days) : o.I32(ticks)
            Case Else
                Dim data = If(c.Kind = Kind.Bin, CType(v, Byte()), Encoding.Unicode.GetBytes(CStr(v)))
                If c.Long_ Then
                    o.I64(data.Length)
                    If data.Length > 0 Then o.I32(data.Length) : o.Bytes(data)
                    o.I32(0)
                Else
                    o.U16(data.Length) : o.Bytes(data)
                End If
        End Select
    End Sub
End Class
