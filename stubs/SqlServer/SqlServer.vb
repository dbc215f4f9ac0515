' SqlServer.vb: a stand-in for SQL Server, used to run talteNia here, where no SQL Server runs.
' It answers on a TCP port like SQL Server (TDS 7.4, no encryption) well enough for Mono's
' System.Data.SqlClient, and runs every statement it is sent on MariaDB through MySql.Data, as the
' user, password and database given at login. Before that it carries over the T-SQL that the
' program's SQL uses and MariaDB lacks:
'   - string + next to a string literal             -> CONCAT(...)
'   - DELETE table WHERE ...                        -> DELETE FROM table WHERE ...
'   - INSERT [INTO] T SELECT ... / VALUES ... with no column list: the column list is spelled out
'     without T's AUTO_INCREMENT column, as SQL Server leaves out an IDENTITY column
'   - a backslash in a string literal is a plain character: written \\ for MariaDB
'   - a string parameter that goes into a DATE/DATETIME column (INSERT ... VALUES, col = @p) is
'     turned into a date as SQL Server does, day first (the program writes dd/MM/yyyy)
' Parameters (@name) go to MariaDB as MySqlParameters, never into the SQL text.
' Start: mono SqlServer.exe [--port 1433] [--mariadb-host 127.0.0.1] [--mariadb-port 3306]
'   (or the environment variables SQLSERVER_PORT, MARIADB_HOST, MARIADB_PORT;
'    SQLSERVER_TRACE=1 prints each statement as it goes to MariaDB).
Option Strict On
Option Explicit On
Option Infer On
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Numerics
Imports System.Text
Imports System.Threading
Imports MySql.Data.MySqlClient

Module SqlServer
    Public MariaHost As String = "127.0.0.1"
    Public MariaPort As Integer = 3306
    Public Trace As Boolean = Environment.GetEnvironmentVariable("SQLSERVER_TRACE") = "1"

    Sub Main(args As String())
        Dim env = Function(name As String, def As String) If(Environment.GetEnvironmentVariable(name), def)
        Dim port = CInt(env("SQLSERVER_PORT", "1433"))
        MariaHost = env("MARIADB_HOST", MariaHost)
        MariaPort = CInt(env("MARIADB_PORT", CStr(MariaPort)))
        For i = 0 To args.Length - 2
            Select Case args(i).ToLowerInvariant()
                Case "--port" : port = CInt(args(i + 1))
                Case "--mariadb-host" : MariaHost = args(i + 1)
                Case "--mariadb-port" : MariaPort = CInt(args(i + 1))
            End Select
        Next
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:{0}, running statements on MariaDB {1}:{2}", port, MariaHost, MariaPort)
        Do
            Dim session As New Session(listener.AcceptTcpClient())
            Dim t As New Thread(AddressOf session.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub

    Sub Log(text As String)
        Console.Error.WriteLine(DateTime.Now.ToString("HH:mm:ss ") & text)
    End Sub
End Module

' Bytes written little-endian, as TDS wants them.
Class Buf
    Public M As New MemoryStream()
    Sub U8(v As Long)
        M.WriteByte(CByte(v And &HFF))
    End Sub
    Sub U16(v As Long)
        U8(v) : U8(v >> 8)
    End Sub
    Sub U32(v As Long)
        For i = 0 To 3 : U8(v >> (8 * i)) : Next
    End Sub
    Sub U64(v As Long)
        For i = 0 To 7 : U8(v >> (8 * i)) : Next
    End Sub
    Sub Bytes(b As Byte())
        M.Write(b, 0, b.Length)
    End Sub
    Sub BVar(s As String) ' B_VARCHAR: length in characters as one byte, then UTF-16
        U8(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Sub UsVar(s As String) ' US_VARCHAR: length as two bytes
        U16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Function ToArray() As Byte()
        Return M.ToArray()
    End Function
End Class

' Reads a client message from a position on.
Class Rd
    Public B As Byte(), P As Integer
    Sub New(b As Byte(), p As Integer)
        Me.B = b : Me.P = p
    End Sub
    Function U8() As Integer
        P += 1 : Return B(P - 1)
    End Function
    Function U16() As Integer
        P += 2 : Return BitConverter.ToUInt16(B, P - 2)
    End Function
    Function I32() As Integer
        P += 4 : Return BitConverter.ToInt32(B, P - 4)
    End Function
    Function I64() As Long
        P += 8 : Return BitConverter.ToInt64(B, P - 8)
    End Function
    Function Take(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(B, P, r, 0, n) : P += n
        Return r
    End Function
End Class

' One client connection: its TDS conversation and its MariaDB connection.
Class Session
    ReadOnly Tcp As TcpClient, Net As NetworkStream
    Dim PacketSize As Integer = 4096, PacketId As Integer = 1
    Dim Out As New Buf()
    Dim Db As MySqlConnection
    ' SQL_Latin1_General_CP1_CI_AS; text goes both ways as nvarchar (UTF-16), so Thai is kept.
    Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Shared ReadOnly Ansi As Encoding = Encoding.GetEncoding(1252)

    Sub New(client As TcpClient)
        Tcp = client : Net = client.GetStream()
    End Sub

    Sub Run()
        Try
            Do
                Dim type, status As Integer
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                ' A pooled connection taken again asks for a reset: acknowledge it.
                If (status And &H18) <> 0 Then EnvBytes(18, {}, {})
                Select Case type
                    Case &H12 : PreLogin()
                    Case &H10 : If Not Login(msg) Then Exit Do
                    Case &H1 : Batch(msg)
                    Case &H3 : Rpc(msg)
                    Case &HE : TransactionManager(msg)
                    Case &H6 : Done(&HFD, &H20, 0, 0) : Flush(True) ' attention: the request was already answered
                    Case Else : Log("packet type " & type & " not handled") : Exit Do
                End Select
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Log(ex.ToString())
        Finally
            If Db IsNot Nothing Then Db.Dispose()
            Tcp.Close()
        End Try
    End Sub

    ' ---------------------------------------------------------------- packets
    Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim data As New MemoryStream()
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            If data.Length = 0 Then type = h(0) : status = h(1)
            Dim body = ReadExact(((CInt(h(2)) << 8) Or h(3)) - 8)
            If body Is Nothing Then Return Nothing
            data.Write(body, 0, body.Length)
            If (h(1) And 1) = 1 Then Return data.ToArray() ' end of message
        Loop
    End Function

    Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte, got = 0
        While got < n
            Dim r = Net.Read(b, got, n - got)
            If r <= 0 Then Return Nothing
            got += r
        End While
        Return b
    End Function

    ' Sends Out as packets of the agreed size. Unless final, a last part smaller than a packet waits.
    Sub Flush(final As Boolean)
        Dim data = Out.ToArray(), pos = 0, room = PacketSize - 8
        Do
            Dim n = Math.Min(room, data.Length - pos)
            Dim last = final AndAlso pos + n = data.Length
            If Not last AndAlso n < room Then Exit Do
            Dim h As Byte() = {4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), 0, 0, CByte(PacketId And &HFF), 0}
            PacketId += 1
            Net.Write(h, 0, 8) : Net.Write(data, pos, n)
            pos += n
            If last Then Exit Do
        Loop
        Out = New Buf()
        Out.M.Write(data, pos, data.Length - pos)
    End Sub

    ' ---------------------------------------------------------------- tokens
    Sub Token(type As Integer, body As Buf)
        Dim b = body.ToArray()
        Out.U8(type) : Out.U16(b.Length) : Out.Bytes(b)
    End Sub

    Sub EnvChange(kind As Integer, newValue As String, oldValue As String)
        Dim b As New Buf()
        b.U8(kind) : b.BVar(newValue) : b.BVar(oldValue)
        Token(&HE3, b)
    End Sub

    Sub EnvBytes(kind As Integer, newValue As Byte(), oldValue As Byte())
        Dim b As New Buf()
        b.U8(kind) : b.U8(newValue.Length) : b.Bytes(newValue) : b.U8(oldValue.Length) : b.Bytes(oldValue)
        Token(&HE3, b)
    End Sub

    Sub ErrorToken(number As Integer, cls As Integer, text As String)
        Dim b As New Buf()
        b.U32(number) : b.U8(1) : b.U8(cls) : b.UsVar(text) : b.BVar("SqlServer stand-in") : b.BVar("") : b.U32(1)
        Token(&HAA, b)
    End Sub

    ' DONE (FD), DONEPROC (FE) or DONEINPROC (FF). Status 1 more, 2 error, &H10 count, &H20 attention.
    Sub Done(token As Integer, status As Integer, curCmd As Integer, count As Long)
        Out.U8(token) : Out.U16(status) : Out.U16(curCmd) : Out.U64(count)
    End Sub

    ' ---------------------------------------------------------------- prelogin and login
    Sub PreLogin()
        ' Options VERSION, ENCRYPTION = NOT_SUP (2), INSTOPT, MARS; offsets and lengths big-endian.
        Out.Bytes(New Byte() {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF,
                              15, 0, 7, &HD0, 0, 0, 2, 0, 0})
        Flush(True)
    End Sub

    Function Login(msg As Byte()) As Boolean
        Dim field = Function(at As Integer) Encoding.Unicode.GetString(msg, BitConverter.ToUInt16(msg, at), BitConverter.ToUInt16(msg, at + 2) * 2)
        Dim user = field(40), database = field(68)
        Dim pw = New Byte(BitConverter.ToUInt16(msg, 46) * 2 - 1) {}, po As Integer = BitConverter.ToUInt16(msg, 44)
        For i = 0 To pw.Length - 1 ' TDS obfuscation: each byte had its nibbles swapped, then XOR A5
            Dim x = msg(po + i) Xor &HA5
            pw(i) = CByte(((x And &HF) << 4) Or (x >> 4))
        Next
        Dim size = BitConverter.ToInt32(msg, 8)
        If size < 512 OrElse size > 32767 Then size = 4096
        Try
            Dim cs As New MySqlConnectionStringBuilder() With {
                .Server = MariaHost, .Port = CUInt(MariaPort), .UserID = user, .Password = Encoding.Unicode.GetString(pw),
                .Database = database, .SslMode = MySqlSslMode.Disabled, .CharacterSet = "utf8mb4",
                .ConvertZeroDateTime = True, .Pooling = False}
            Db = New MySqlConnection(cs.ConnectionString)
            Db.Open()
        Catch ex As Exception
            Log("login of '" & user & "' to MariaDB failed: " & ex.Message)
            ErrorToken(18456, 14, "Login failed for user '" & user & "'.")
            Done(&HFD, 2, 0, 0) : Flush(True)
            Return False
        End Try
        EnvChange(1, Db.Database, "master")
        EnvChange(2, "us_english", "")
        EnvBytes(7, Collation, {})
        Dim ack As New Buf()
        ack.U8(1) : ack.Bytes(New Byte() {&H74, 0, 0, 4}) : ack.BVar("Microsoft SQL Server") : ack.Bytes(New Byte() {15, 0, 7, &HD0})
        Token(&HAD, ack) ' LOGINACK, TDS 7.4
        EnvChange(4, CStr(size), "4096")
        Done(&HFD, 0, 0, 0)
        Flush(True)
        PacketSize = size
        Return True
    End Function

    ' ---------------------------------------------------------------- requests
    ' TDS 7.2+ requests start with ALL_HEADERS, whose first 4 bytes give its length.
    Shared Function HeadersEnd(msg As Byte()) As Integer
        Dim total = If(msg.Length >= 4, BitConverter.ToInt32(msg, 0), 0)
        Return If(total >= 4 AndAlso total <= msg.Length, total, 0)
    End Function

    Sub Batch(msg As Byte())
        Dim p = HeadersEnd(msg)
        RunSql(Encoding.Unicode.GetString(msg, p, msg.Length - p), New Dictionary(Of String, Object)(), False)
    End Sub

    Sub Rpc(msg As Byte())
        Dim r As New Rd(msg, HeadersEnd(msg))
        Dim nameLength = r.U16()
        Dim proc = If(nameLength = &HFFFF, "#" & r.U16(), Encoding.Unicode.GetString(r.Take(nameLength * 2)))
        r.U16() ' option flags
        Dim values As New List(Of KeyValuePair(Of String, Object))
        Try
            While r.P < msg.Length
                Dim name = Encoding.Unicode.GetString(r.Take(r.U8() * 2))
                r.U8() ' status flags
                values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(r)))
            End While
        Catch ex As Exception
            ErrorToken(8016, 16, "The stand-in could not read the RPC parameters: " & ex.Message)
            Done(&HFE, 2, 0, 0) : Flush(True)
            Return
        End Try
        If (proc = "#10" OrElse proc.ToLowerInvariant().EndsWith("sp_executesql")) AndAlso values.Count > 0 Then
            ' @stmt, @params (the declarations), then the values by name.
            Dim pars As New Dictionary(Of String, Object)
            For i = 2 To values.Count - 1
                pars(values(i).Key.TrimStart("@"c).ToLowerInvariant()) = values(i).Value
            Next
            RunSql(CStr(values(0).Value), pars, True)
        Else
            ErrorToken(2812, 16, "Could not find stored procedure '" & proc & "'.")
            Done(&HFE, 2, 0, 0) : Flush(True)
        End If
    End Sub

    ' Transactions from SqlConnection.BeginTransaction: begin, commit, rollback.
    Sub TransactionManager(msg As Byte())
        Dim r As New Rd(msg, HeadersEnd(msg))
        Dim request = r.U16()
        Dim descriptor = BitConverter.GetBytes(1L)
        Try
            Select Case request
                Case 5 : Execute("START TRANSACTION") : EnvBytes(8, descriptor, {})
                Case 7 : Execute("COMMIT") : EnvBytes(9, {}, descriptor)
                Case 8 : Execute("ROLLBACK") : EnvBytes(10, {}, descriptor)
                Case Else : Throw New NotSupportedException("transaction manager request " & request)
            End Select
            Done(&HFD, 0, 0, 0)
        Catch ex As Exception
            ErrorToken(50000, 16, ex.Message) : Done(&HFD, 2, 0, 0)
        End Try
        Flush(True)
    End Sub

    Sub Execute(sql As String)
        Using cmd As New MySqlCommand(sql, Db)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' Runs each statement of a batch (or of sp_executesql) and answers with results, counts and errors.
    Sub RunSql(sql As String, pars As Dictionary(Of String, Object), isRpc As Boolean)
        Dim statements = TSql.Split(sql)
        Dim failed = False
        For i = 0 To statements.Count - 1
            Dim more = If(isRpc OrElse i < statements.Count - 1, 1, 0)
            If Not RunStatement(statements(i), pars, If(isRpc, &HFF, &HFD), more) Then failed = True : Exit For
        Next
        If isRpc Then
            Out.U8(&H79) : Out.U32(0) ' RETURNSTATUS
            Done(&HFE, If(failed, 2, 0), &HE0, 0)
        ElseIf failed OrElse statements.Count = 0 Then
            Done(&HFD, If(failed, 2, 0), 0, 0)
        End If
        Flush(True)
    End Sub

    Function RunStatement(tokens As List(Of TSql.Tok), pars As Dictionary(Of String, Object), doneToken As Integer, more As Integer) As Boolean
        Try
            Using cmd = TSql.ToMySql(tokens, pars, Db)
                If Trace Then Log(cmd.CommandText)
                Using reader = cmd.ExecuteReader()
                    Dim results = 0
                    Do
                        If reader.FieldCount > 0 Then
                            results += 1
                            Dim rows = SendResultSet(reader)
                            Done(doneToken, more Or &H10, &HC1, rows)
                        End If
                    Loop While reader.NextResult()
                    If results = 0 Then
                        Dim curCmd = 0
                        Select Case TSql.FirstWord(tokens)
                            Case "INSERT" : curCmd = &HC3
                            Case "DELETE" : curCmd = &HC4
                            Case "UPDATE" : curCmd = &HC5
                        End Select
                        If curCmd = 0 Then Done(doneToken, more, 0, 0) Else Done(doneToken, more Or &H10, curCmd, reader.RecordsAffected)
                    End If
                End Using
            End Using
            Return True
        Catch ex As Exception
            Dim number = If(TypeOf ex Is MySqlException, DirectCast(ex, MySqlException).Number, 0)
            If Trace OrElse Not TypeOf ex Is MySqlException Then Log(ex.ToString())
            ErrorToken(If(number = 0, 50000, number), 16, ex.GetBaseException().Message)
            Return False
        End Try
    End Function

    ' ---------------------------------------------------------------- parameter values (RPC)
    Function ReadValue(r As Rd) As Object
        Dim type = r.U8()
        Select Case type
            Case &H26, &H68, &H6D, &H6F, &H24, &H6E ' INTN BITN FLTN DATETIMN GUID MONEYN
                r.U8()
                Dim n = r.U8()
                If n = 0 Then Return DBNull.Value
                Dim d = r.Take(n)
                Select Case type
                    Case &H26
                        Select Case n
                            Case 1 : Return d(0)
                            Case 2 : Return BitConverter.ToInt16(d, 0)
                            Case 4 : Return BitConverter.ToInt32(d, 0)
                            Case Else : Return BitConverter.ToInt64(d, 0)
                        End Select
                    Case &H68 : Return d(0) <> 0
                    Case &H6D : Return If(n = 4, BitConverter.ToSingle(d, 0), BitConverter.ToDouble(d, 0))
                    Case &H24 : Return New Guid(d).ToString()
                    Case &H6E : Return If(n = 4, BitConverter.ToInt32(d, 0), (CLng(BitConverter.ToInt32(d, 0)) << 32) Or BitConverter.ToUInt32(d, 4)) / 10000D
                    Case Else ' datetime: days since 1900 and 1/300 seconds; smalldatetime: days and minutes
                        If n = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(d, 0)).AddMinutes(BitConverter.ToUInt16(d, 2))
                        Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(d, 0)).AddTicks(CLng(Math.Round(BitConverter.ToUInt32(d, 4) * 100000.0 / 3)))
                End Select
            Case &H6A, &H6C ' DECIMALN NUMERICN
                r.U8() : r.U8()
                Dim scale = r.U8(), n = r.U8()
                If n = 0 Then Return DBNull.Value
                Dim sign = r.U8()
                Dim m(15) As Byte
                Array.Copy(r.Take(n - 1), m, n - 1)
                Return New Decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), sign = 0, CByte(scale))
            Case &H28, &H29, &H2A, &H2B ' DATEN TIMEN DATETIME2N DATETIMEOFFSETN
                Dim scale = If(type = &H28, 0, r.U8()), n = r.U8()
                If n = 0 Then Return DBNull.Value
                Dim d = r.Take(n)
                Dim timeBytes = If(type = &H28, 0, If(type = &H29, n, n - If(type = &H2A, 3, 5)))
                Dim ticks As Long = 0
                For i = timeBytes - 1 To 0 Step -1 : ticks = (ticks << 8) Or d(i) : Next
                For i = scale To 6 : ticks *= 10 : Next
                If type = &H29 Then Return TimeSpan.FromTicks(ticks)
                Dim days = d(timeBytes) Or (CInt(d(timeBytes + 1)) << 8) Or (CInt(d(timeBytes + 2)) << 16)
                Dim value = New DateTime(1, 1, 1).AddDays(days).AddTicks(ticks)
                If type = &H2B Then value = value.AddMinutes(BitConverter.ToInt16(d, timeBytes + 3))
                Return value
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD ' NVARCHAR NCHAR VARCHAR CHAR VARBINARY BINARY
                Dim max = r.U16()
                Dim isText = type <> &HA5 AndAlso type <> &HAD
                If isText Then r.Take(5) ' collation
                Dim data As Byte()
                If max = &HFFFF Then
                    data = ReadPlp(r)
                Else
                    Dim n = r.U16()
                    data = If(n = &HFFFF, Nothing, r.Take(n))
                End If
                If data Is Nothing Then Return DBNull.Value
                If Not isText Then Return data
                Return If(type = &HE7 OrElse type = &HEF, Encoding.Unicode, Ansi).GetString(data)
            Case &H22, &H23, &H63 ' IMAGE TEXT NTEXT
                r.I32()
                If type <> &H22 Then r.Take(5)
                Dim n = r.I32()
                If n = -1 Then Return DBNull.Value
                Dim data = r.Take(n)
                If type = &H22 Then Return data
                Return If(type = &H63, Encoding.Unicode, Ansi).GetString(data)
            Case Else
                Throw New NotSupportedException("parameter of TDS type 0x" & type.ToString("X2"))
        End Select
    End Function

    ' Partly length-prefixed data (the MAX types): total length, then chunks, then a zero chunk.
    Shared Function ReadPlp(r As Rd) As Byte()
        If r.I64() = -1 Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n = r.I32()
            If n = 0 Then Return ms.ToArray()
            ms.Write(r.B, r.P, n) : r.P += n
        Loop
    End Function

    ' ---------------------------------------------------------------- result sets
    ' Column kinds: b bit, 1/2/4/8 int of that size, f float, m decimal, d date, t datetime2, x varbinary(max), s nvarchar(max)
    Function SendResultSet(reader As MySqlDataReader) As Long
        Dim n = reader.FieldCount
        Dim kinds(n - 1) As Char, scales(n - 1) As Integer
        Dim schema = reader.GetSchemaTable()
        Out.U8(&H81) : Out.U16(n) ' COLMETADATA
        For i = 0 To n - 1
            Dim ft = reader.GetFieldType(i), size = SchemaInt(schema, i, "ColumnSize")
            Out.U32(0) : Out.U16(&H9) ' user type; nullable, updatable unknown
            If ft Is GetType(Boolean) Then
                kinds(i) = "b"c : Out.U8(&H68) : Out.U8(1)
            ElseIf ft Is GetType(Byte) Then
                kinds(i) = "1"c
            ElseIf ft Is GetType(SByte) OrElse ft Is GetType(Short) Then
                kinds(i) = "2"c
            ElseIf ft Is GetType(UShort) OrElse ft Is GetType(Integer) OrElse (ft Is GetType(Long) AndAlso size > 0 AndAlso size < 10) Then
                kinds(i) = "4"c
            ElseIf ft Is GetType(UInteger) OrElse ft Is GetType(Long) Then
                kinds(i) = "8"c
            ElseIf ft Is GetType(Single) OrElse ft Is GetType(Double) Then
                kinds(i) = "f"c : Out.U8(&H6D) : Out.U8(8)
            ElseIf ft Is GetType(Decimal) OrElse ft Is GetType(ULong) Then
                Dim precision = SchemaInt(schema, i, "NumericPrecision")
                scales(i) = Math.Max(0, Math.Min(38, SchemaInt(schema, i, "NumericScale")))
                If precision < Math.Max(1, scales(i)) OrElse precision > 38 Then precision = 38
                kinds(i) = "m"c : Out.U8(&H6A) : Out.U8(17) : Out.U8(precision) : Out.U8(scales(i))
            ElseIf ft Is GetType(DateTime) AndAlso reader.GetDataTypeName(i).ToUpperInvariant() = "DATE" Then
                kinds(i) = "d"c : Out.U8(&H28)
            ElseIf ft Is GetType(DateTime) Then
                kinds(i) = "t"c : Out.U8(&H2A) : Out.U8(7)
            ElseIf ft Is GetType(Byte()) Then
                kinds(i) = "x"c : Out.U8(&HA5) : Out.U16(&HFFFF)
            Else
                kinds(i) = "s"c : Out.U8(&HE7) : Out.U16(&HFFFF) : Out.Bytes(Collation)
            End If
            If Char.IsDigit(kinds(i)) Then Out.U8(&H26) : Out.U8(AscW(kinds(i)) - AscW("0"c))
            Out.BVar(reader.GetName(i))
        Next
        Dim rows As Long = 0
        While reader.Read()
            Out.U8(&HD1) ' ROW
            For i = 0 To n - 1
                WriteValue(kinds(i), scales(i), If(reader.IsDBNull(i), Nothing, reader.GetValue(i)))
            Next
            rows += 1
            If Out.M.Length >= PacketSize Then Flush(False)
        End While
        Return rows
    End Function

    Shared Function SchemaInt(schema As DataTable, i As Integer, column As String) As Integer
        If schema Is Nothing OrElse Not schema.Columns.Contains(column) OrElse IsDBNull(schema.Rows(i)(column)) Then Return 0
        Return CInt(Math.Min(Integer.MaxValue, Convert.ToInt64(schema.Rows(i)(column))))
    End Function

    Sub WriteValue(kind As Char, scale As Integer, v As Object)
        Select Case kind
            Case "s"c, "x"c ' PLP: total length, one chunk, terminator; NULL is all ones
                If v Is Nothing Then Out.U64(-1) : Return
                Dim data = If(kind = "x"c, DirectCast(v, Byte()), Encoding.Unicode.GetBytes(Convert.ToString(v, CultureInfo.InvariantCulture)))
                Out.U64(data.Length)
                If data.Length > 0 Then Out.U32(data.Length) : Out.Bytes(data)
                Out.U32(0)
                Return
        End Select
        If v Is Nothing Then Out.U8(0) : Return
        Select Case kind
            Case "b"c : Out.U8(1) : Out.U8(If(Convert.ToBoolean(v), 1, 0))
            Case "1"c, "2"c, "4"c, "8"c
                Dim size = AscW(kind) - AscW("0"c), value = Convert.ToInt64(v)
                Out.U8(size)
                For i = 0 To size - 1 : Out.U8(value >> (8 * i)) : Next
            Case "f"c : Out.U8(8) : Out.Bytes(BitConverter.GetBytes(Convert.ToDouble(v)))
            Case "m"c ' sign, then the value times 10^scale as a 16-byte integer
                Dim d = Convert.ToDecimal(v)
                Dim digits = Math.Abs(d).ToString("F" & scale, CultureInfo.InvariantCulture).Replace(".", "")
                Dim m(15) As Byte, b = BigInteger.Parse(digits).ToByteArray()
                Array.Copy(b, m, Math.Min(16, b.Length))
                Out.U8(17) : Out.U8(If(d < 0, 0, 1)) : Out.Bytes(m)
            Case "d"c, "t"c ' [time as 100 ns units in 5 bytes] + days since 0001-01-01 in 3 bytes
                Dim dt = DirectCast(v, DateTime)
                Out.U8(If(kind = "d"c, 3, 8))
                If kind = "t"c Then
                    For i = 0 To 4 : Out.U8(dt.TimeOfDay.Ticks >> (8 * i)) : Next
                End If
                Dim days = CLng((dt.Date - DateTime.MinValue).TotalDays)
                Out.U8(days) : Out.U8(days >> 8) : Out.U8(days >> 16)
        End Select
    End Sub
End Class

' T-SQL as the program writes it, carried over to MariaDB.
Module TSql
    Class Tok
        ' Kind: w space or comment, s string literal, i name or keyword, n number, p @parameter,
        ' otherwise the one character itself: ( ) , ; + * = ...
        Public Kind As Char, Text As String
    End Class

    Class Node
        Public Kind As Char, Text As String, IsConcat As Boolean
    End Class

    Function Tokenize(sql As String) As List(Of Tok)
        Dim list As New List(Of Tok), i = 0
        Dim at = Function(k As Integer) If(k < sql.Length, sql(k), ControlChars.NullChar)
        While i < sql.Length
            Dim c = sql(i), j = i + 1, kind As Char
            If Char.IsWhiteSpace(c) Then
                While Char.IsWhiteSpace(at(j)) : j += 1 : End While
                kind = "w"c
            ElseIf c = "-"c AndAlso at(j) = "-"c Then
                j = sql.IndexOf(ControlChars.Lf, i) : If j < 0 Then j = sql.Length
                kind = "w"c
            ElseIf c = "/"c AndAlso at(j) = "*"c Then
                j = sql.IndexOf("*/", i + 2, StringComparison.Ordinal) : j = If(j < 0, sql.Length, j + 2)
                kind = "w"c
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso at(j) = "'"c) Then
                j = sql.IndexOf("'"c, i) + 1
                Do ' '' inside a literal is one quote
                    Dim e = sql.IndexOf("'"c, j)
                    If e < 0 Then j = sql.Length : Exit Do
                    j = e + 1
                    If at(j) <> "'"c Then Exit Do
                    j += 1
                Loop
                kind = "s"c
            ElseIf c = "`"c OrElse c = """"c Then
                j = sql.IndexOf(c, j) : j = If(j < 0, sql.Length, j + 1)
                kind = "i"c
            ElseIf Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
                While Char.IsLetterOrDigit(at(j)) OrElse "_@#$.".IndexOf(at(j)) >= 0 : j += 1 : End While
                kind = If(Char.IsDigit(c), "n"c, If(c = "@"c AndAlso at(i + 1) <> "@"c, "p"c, "i"c))
            Else
                kind = c
            End If
            list.Add(New Tok With {.Kind = kind, .Text = sql.Substring(i, j - i)})
            i = j
        End While
        Return list
    End Function

    ' The statements of a batch, split at semicolons; empty ones are left out.
    Function Split(sql As String) As List(Of List(Of Tok))
        Dim result As New List(Of List(Of Tok)), current As New List(Of Tok)
        For Each t In Tokenize(sql)
            If t.Kind = ";"c Then
                result.Add(current) : current = New List(Of Tok)
            Else
                current.Add(t)
            End If
        Next
        result.Add(current)
        result.RemoveAll(Function(s) s.TrueForAll(Function(t) t.Kind = "w"c))
        Return result
    End Function

    Function FirstWord(tokens As List(Of Tok)) As String
        Dim t = tokens.Find(Function(x) x.Kind <> "w"c)
        Return If(t Is Nothing, "", t.Text.ToUpperInvariant())
    End Function

    ' The MySqlCommand for one statement: the text carried over and the parameters it names.
    Function ToMySql(tokens As List(Of Tok), pars As Dictionary(Of String, Object), db As MySqlConnection) As MySqlCommand
        Dim cmd As New MySqlCommand() With {.Connection = db}
        Dim sig = tokens.FindAll(Function(t) t.Kind <> "w"c)
        Dim word = Function(k As Integer) If(k < sig.Count, sig(k).Text.ToUpperInvariant(), "")
        Dim dateParams = DateParameters(sig, word, db)
        ' DELETE table WHERE ... -> DELETE FROM table WHERE ... (DELETE t FROM t ... is the same in both)
        If word(0) = "DELETE" AndAlso word(1) <> "FROM" AndAlso word(2) <> "FROM" Then sig(1).Text = "FROM " & sig(1).Text
        ' INSERT [INTO] T SELECT/VALUES without a column list: SQL Server's implicit list has no IDENTITY column.
        If word(0) = "INSERT" Then
            Dim k = If(word(1) = "INTO", 2, 1)
            If (word(k + 1) = "SELECT" OrElse word(k + 1) = "VALUES") AndAlso sig(k).Kind = "i"c Then
                Dim columns = InsertColumns(sig(k).Text, db)
                If columns IsNot Nothing Then sig(k).Text &= " (" & columns & ")"
            End If
        End If
        ' @name -> MySqlParameter @name (lower case, as T-SQL names do not care about case);
        ' a backslash in a T-SQL string literal is a plain character.
        For Each t In sig
            If t.Kind = "s"c Then t.Text = t.Text.Replace("\", "\\")
            If t.Kind = "p"c Then
                Dim name = t.Text.Substring(1).ToLowerInvariant()
                t.Text = "@" & name
                If pars.ContainsKey(name) AndAlso Not cmd.Parameters.Contains(t.Text) Then
                    Dim v = pars(name)
                    If dateParams.Contains(name) AndAlso TypeOf v Is String Then v = ToDate(CStr(v))
                    cmd.Parameters.AddWithValue(t.Text, v)
                End If
            End If
        Next
        ' string + next to a string literal -> CONCAT
        Dim i = 0
        cmd.CommandText = String.Concat(Chains(Nodes(tokens, i)).Select(Function(x) x.Text))
        Return cmd
    End Function

    ' SQL Server turns a string into a date where a DATE/DATETIME column takes it: the names of the
    ' parameters that INSERT INTO T (col, ...) VALUES (@p, ...) or col = @p give to such a column of T.
    Function DateParameters(sig As List(Of Tok), word As Func(Of Integer, String), db As MySqlConnection) As HashSet(Of String)
        Dim result As New HashSet(Of String)
        Dim k = If(word(0) = "UPDATE", 1, If(word(0) = "INSERT", If(word(1) = "INTO", 2, 1), 0))
        If k = 0 OrElse k >= sig.Count Then Return result
        Dim dates As New HashSet(Of String)
        Using cmd As New MySqlCommand("SELECT LOWER(COLUMN_NAME) FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = DATABASE() AND LOWER(TABLE_NAME) = LOWER(@t) AND DATA_TYPE IN ('date', 'datetime', 'timestamp')", db)
            cmd.Parameters.AddWithValue("@t", Unquote(sig(k).Text))
            Using r = cmd.ExecuteReader()
                While r.Read() : dates.Add(r.GetString(0)) : End While
            End Using
        End Using
        If dates.Count = 0 Then Return result
        Dim param = Function(t As Tok) t.Text.Substring(1).ToLowerInvariant()
        For j = 1 To sig.Count - 2
            If sig(j).Kind = "="c AndAlso sig(j + 1).Kind = "p"c AndAlso sig(j - 1).Kind = "i"c AndAlso dates.Contains(Unquote(sig(j - 1).Text).ToLowerInvariant()) Then result.Add(param(sig(j + 1)))
        Next
        If word(0) = "INSERT" AndAlso word(k + 1) = "(" Then
            Dim columns As New List(Of String)
            k += 2
            While k < sig.Count AndAlso sig(k).Kind <> ")"c
                If sig(k).Kind = "i"c Then columns.Add(Unquote(sig(k).Text).ToLowerInvariant())
                k += 1
            End While
            If word(k + 1) = "VALUES" AndAlso word(k + 2) = "(" Then
                Dim item = 0, depth = 0, count = 0, last As Tok = Nothing
                For j = k + 3 To sig.Count - 1
                    Dim t = sig(j)
                    If depth = 0 AndAlso (t.Kind = ","c OrElse t.Kind = ")"c) Then
                        If count = 1 AndAlso last.Kind = "p"c AndAlso item < columns.Count AndAlso dates.Contains(columns(item)) Then result.Add(param(last))
                        If t.Kind = ")"c Then Exit For
                        item += 1 : count = 0
                    Else
                        If t.Kind = "("c Then depth += 1
                        If t.Kind = ")"c Then depth -= 1
                        count += 1 : last = t
                    End If
                Next
            End If
        End If
        Return result
    End Function

    ' dd/MM/yyyy [H:mm[:ss]] (the program's day-first dates), then the invariant culture's forms;
    ' '' is 1900-01-01 as in SQL Server; anything else goes to MariaDB as it is.
    Function ToDate(s As String) As Object
        Dim d As DateTime
        If s.Trim() = "" Then Return New DateTime(1900, 1, 1)
        If DateTime.TryParseExact(s.Trim(), {"d/M/yyyy", "d/M/yyyy H:mm", "d/M/yyyy H:mm:ss", "d-M-yyyy", "d-M-yyyy H:mm:ss"}, CultureInfo.InvariantCulture, DateTimeStyles.None, d) OrElse
           DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
        Return s
    End Function

    ' A table or column name without its qualifier and quotes.
    Function Unquote(name As String) As String
        Return name.Substring(name.LastIndexOf("."c) + 1).Trim("`"c, """"c)
    End Function

    ' The table's columns, AUTO_INCREMENT one left out, or Nothing when it has none.
    Function InsertColumns(table As String, db As MySqlConnection) As String
        Dim name = Unquote(table)
        Dim names As New List(Of String), hasIdentity = False
        Using cmd As New MySqlCommand("SELECT COLUMN_NAME, EXTRA FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = DATABASE() AND LOWER(TABLE_NAME) = LOWER(@t) ORDER BY ORDINAL_POSITION", db)
            cmd.Parameters.AddWithValue("@t", name)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    If r.GetString(1).ToLowerInvariant().Contains("auto_increment") Then hasIdentity = True Else names.Add("`" & r.GetString(0) & "`")
                End While
            End Using
        End Using
        Return If(hasIdentity, String.Join(", ", names), Nothing)
    End Function

    ' Tokens up to the closing parenthesis (consumed) or the end, each parenthesised part as one node;
    ' a name right before its parenthesis (a function call) joins it.
    Function Nodes(tokens As List(Of Tok), ByRef i As Integer) As List(Of Node)
        Dim list As New List(Of Node)
        While i < tokens.Count
            Dim t = tokens(i)
            i += 1
            Select Case t.Kind
                Case ")"c : Exit While
                Case "("c
                    Dim isCall = i >= 2 AndAlso tokens(i - 2).Kind = "i"c AndAlso list.Count > 0
                    Dim inner = Chains(Nodes(tokens, i))
                    Dim sig = inner.FindAll(Function(x) x.Kind <> "w"c)
                    Dim text = "(" & String.Concat(inner.Select(Function(x) x.Text)) & ")"
                    If isCall Then
                        list(list.Count - 1).Text &= text
                    Else
                        list.Add(New Node With {.Kind = "t"c, .Text = text, .IsConcat = sig.Count = 1 AndAlso sig(0).IsConcat})
                    End If
                Case "s"c : list.Add(New Node With {.Kind = "s"c, .Text = t.Text})
                Case "i"c, "n"c, "p"c : list.Add(New Node With {.Kind = "t"c, .Text = t.Text})
                Case "w"c, "+"c : list.Add(New Node With {.Kind = t.Kind, .Text = t.Text})
                Case Else : list.Add(New Node With {.Kind = "o"c, .Text = t.Text})
            End Select
        End While
        Return list
    End Function

    ' term + term + ... with a string literal (or a CONCAT) among the terms -> CONCAT(term, term, ...)
    Function Chains(list As List(Of Node)) As List(Of Node)
        Dim result As New List(Of Node), i = 0
        Dim nextSig = Function(k As Integer)
                          While k < list.Count AndAlso list(k).Kind = "w"c : k += 1 : End While
                          Return k
                      End Function
        Dim isTerm = Function(k As Integer) k < list.Count AndAlso (list(k).Kind = "t"c OrElse list(k).Kind = "s"c)
        While i < list.Count
            If Not isTerm(i) Then result.Add(list(i)) : i += 1 : Continue While
            Dim terms As New List(Of Node) From {list(i)}
            Dim j = i + 1
            Do
                Dim plus = nextSig(j)
                If plus >= list.Count OrElse list(plus).Kind <> "+"c OrElse Not isTerm(nextSig(plus + 1)) Then Exit Do
                j = nextSig(plus + 1)
                terms.Add(list(j))
                j += 1
            Loop
            If terms.Count > 1 AndAlso terms.Exists(Function(x) x.Kind = "s"c OrElse x.IsConcat) Then
                result.Add(New Node With {.Kind = "t"c, .IsConcat = True, .Text = "CONCAT(" & String.Join(", ", terms.Select(Function(x) x.Text)) & ")"})
            Else
                For k = i To j - 1 : result.Add(list(k)) : Next
            End If
            i = j
        End While
        Return result
    End Function
End Module
