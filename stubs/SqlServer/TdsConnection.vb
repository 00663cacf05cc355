' Stand-in for SQL Server: one client's TDS conversation (PRELOGIN, LOGIN7, SQL batch, RPC, transactions, attention)
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports Npgsql
Imports NpgsqlTypes

''' <summary>
''' Plays the server side of one client's TDS connection. It reads each message, answers PRELOGIN
''' and LOGIN7 on the spot, and then hands SQL batches, RPC calls and transaction-manager requests
''' to a worker task that runs them through a SqlSession on PostgreSQL. While a request runs, an
''' ATTENTION message cancels it through the session and is acknowledged once the worker stops.
''' Every reply is built in the shared TdsWriter and sent in packets of the size agreed at login.
''' </summary>
Public Class TdsConnection
    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly id As Integer
    Private session As SqlSession
    Private packetSize As Integer = 4096
    Private tdsVersion As UInteger = &H74000004UI
    Private loginDb As String = "master"
    Private ReadOnly w As New TdsWriter
    ''' <summary>
    ''' This descriptor is one fixed value, sent for every begin, commit and rollback on every
    ''' connection, whereas SQL Server hands out a separate descriptor for each transaction.
    ''' </summary>
    Private Shared ReadOnly TxDescriptor As Byte() = {1, 0, 0, 0, 0, 0, 0, 0}

    Public Sub New(client As TcpClient, id As Integer)
        Me.client = client
        Me.id = id
        stream = client.GetStream()
    End Sub

    Private Sub Log(text As String)
        Program.Log($"[{id}] {text}")
    End Sub

    Private Sub Dump(dir As String, packet As Byte())
        If Not Config.HexDump Then Return
        Dim sb As New StringBuilder($"[{id}] {dir} {packet.Length} bytes")
        For i = 0 To packet.Length - 1
            If i Mod 32 = 0 Then sb.AppendLine().Append("    ")
            sb.Append(packet(i).ToString("x2")).Append(" "c)
        Next
        Program.Log(sb.ToString())
    End Sub

    Private Sub Send()
        w.Send(stream, packetSize, 4, AddressOf Dump)
    End Sub

    Public Sub Run()
        ' requests run on a worker, so that an ATTENTION (cancel, command timeout) can arrive meanwhile
        Dim pending As Task = Nothing
        Try
            Do
                Dim status As Integer
                Dim type As Integer
                Dim data = ReadMessage(type, status)
                If data Is Nothing Then Exit Do
                If type = &H6 Then
                    If pending IsNot Nothing AndAlso Not pending.IsCompleted Then session.Cancel()
                    pending?.Wait()
                    w.Done(&HFD, &H20, 0, 0) : Send()
                    Continue Do
                End If
                pending?.Wait()
                If (status And &H18) <> 0 AndAlso session IsNot Nothing Then session.Reset(loginDb)   ' reset connection
                Select Case type
                    Case &H12 : PreLogin()
                    Case &H10 : If Not Login(data) Then Exit Do
                    Case &H1 : pending = Task.Run(Sub() Guarded(AddressOf Batch, data))
                    Case &H3 : pending = Task.Run(Sub() Guarded(AddressOf Rpc, data))
                    Case &HE : pending = Task.Run(Sub() Guarded(AddressOf TransactionManager, data))
                    Case Else
                        Log($"packet type {type} not handled")
                        Exit Do
                End Select
            Loop
        Catch ex As AggregateException When TypeOf ex.InnerException Is IOException OrElse TypeOf ex.InnerException Is SocketException
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As Exception
            Log("connection failed: " & ex.ToString())
        Finally
            If pending IsNot Nothing AndAlso Not pending.IsCompleted Then
                ' the client went away during a request: stop it before closing its PostgreSQL connection
                session.Cancel()
                Try
                    pending.Wait()
                Catch ex As AggregateException
                End Try
            End If
            session?.Dispose()
            client.Close()
        End Try
    End Sub

    ''' <summary>Runs a request; a failure of the stand-in itself goes back to the client as an error.</summary>
    Private Sub Guarded(handler As Action(Of Byte()), data As Byte())
        Try
            handler(data)
        Catch ex As Exception When Not (TypeOf ex Is IOException OrElse TypeOf ex Is SocketException)
            Log("request failed: " & ex.ToString())
            w.Clear()
            w.Error(50000, 16, "SQL Server stand-in: " & ex.Message)
            w.Done(&HFD, 2, 0, 0)
            Send()
        End Try
    End Sub

    ''' <summary>Reads packets up to the end of a message; Nothing when the client has gone.</summary>
    Private Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim body As New MemoryStream
        Dim first = True
        Do
            Dim header(7) As Byte
            If Not ReadExactly(header) Then Return Nothing
            Dim len = (CInt(header(2)) << 8) Or header(3)
            Dim payload(len - 9) As Byte
            If Not ReadExactly(payload) Then Return Nothing
            If Config.HexDump Then Dump("in", header.Concat(payload).ToArray())
            If first Then type = header(0) : status = header(1) : first = False
            body.Write(payload, 0, payload.Length)
            If (header(1) And 1) <> 0 Then Exit Do
        Loop
        Return body.ToArray()
    End Function

    Private Function ReadExactly(buf As Byte()) As Boolean
        Dim pos = 0
        While pos < buf.Length
            Dim n = stream.Read(buf, pos, buf.Length - pos)
            If n <= 0 Then Return False
            pos += n
        End While
        Return True
    End Function

    ' ------------------------------------------------------------ login
    Private Sub PreLogin()
        ' VERSION, ENCRYPTION (2 = not supported), INSTOPT, MARS
        Dim opts = {New Byte() {15, 0, 7, &HD0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim tokens = {0, 1, 2, 4}
        Dim offset = tokens.Length * 5 + 1
        For i = 0 To tokens.Length - 1
            w.Byte(tokens(i)) : w.Byte(offset >> 8) : w.Byte(offset) : w.Byte(0) : w.Byte(opts(i).Length)
            offset += opts(i).Length
        Next
        w.Byte(&HFF)
        For Each o In opts
            w.Bytes(o)
        Next
        Send()
    End Sub

    Private Shared Function LoginString(d As Byte(), at As Integer) As String
        Dim offset = BitConverter.ToUInt16(d, at), chars = BitConverter.ToUInt16(d, at + 2)
        Return Encoding.Unicode.GetString(d, offset, chars * 2)
    End Function

    Private Function Login(d As Byte()) As Boolean
        tdsVersion = Math.Min(BitConverter.ToUInt32(d, 4), &H74000004UI)
        packetSize = CInt(BitConverter.ToUInt32(d, 8))
        If packetSize < 512 OrElse packetSize > 32767 Then packetSize = 8000
        Dim user = LoginString(d, 40)
        Dim pwdOffset = BitConverter.ToUInt16(d, 44), pwdLen = BitConverter.ToUInt16(d, 46)
        Dim pwd(pwdLen * 2 - 1) As Byte
        For i = 0 To pwd.Length - 1
            Dim b = d(pwdOffset + i) Xor &HA5
            pwd(i) = CByte(((b << 4) And &HF0) Or (b >> 4))
        Next
        Dim password = Encoding.Unicode.GetString(pwd)
        Dim database = LoginString(d, 68)
        Log($"login {user} database {database} tds {tdsVersion:x8} packet {packetSize}")
        ' Credentials are checked only against the single user and password in Config, not against
        ' a set of server logins as SQL Server does.
        If user <> Config.User OrElse password <> Config.Password Then
            w.Error(18456, 14, $"Login failed for user '{user}'.")
            w.Done(&HFD, 2, 0, 0) : Send()
            Return False
        End If
        Try
            session = New SqlSession(Config.PostgreSql)
            If Config.LogSql Then session.Log = AddressOf Log
            loginDb = If(database = "", "master", database)
            session.UseDatabase(loginDb)
        Catch ex As TSqlException
            w.Error(4060, 11, $"Cannot open database ""{database}"" requested by the login. The login failed.")
            w.Done(&HFD, 2, 0, 0) : Send()
            Return False
        End Try
        w.EnvChange(1, loginDb, "master")
        w.EnvChangeBytes(7, TdsWriter.Collation, {})
        w.EnvChange(2, "us_english", "")
        w.EnvChange(4, packetSize.ToString(), "4096")
        w.LoginAck(tdsVersion)
        w.Done(&HFD, 0, 0, 0)
        Send()
        Return True
    End Function

    ' ------------------------------------------------------------ requests
    Private Function SkipAllHeaders(d As Byte()) As Integer
        If tdsVersion < &H72000000UI OrElse d.Length < 4 Then Return 0
        Dim total = BitConverter.ToInt32(d, 0)
        Return If(total >= 4 AndAlso total <= d.Length, total, 0)
    End Function

    Private Sub Batch(d As Byte())
        Dim start = SkipAllHeaders(d)
        Dim sql = Encoding.Unicode.GetString(d, start, d.Length - start)
        If Config.LogSql Then Log("batch: " & sql)
        WriteOutcomes(session.RunBatch(sql, Nothing), False)
        Send()
    End Sub

    ''' <summary>DONE (or DONEINPROC) per statement; the last one closes the response unless an RPC's DONEPROC follows.</summary>
    Private Sub WriteOutcomes(outs As List(Of Outcome), inProc As Boolean)
        Dim token = If(inProc, &HFF, &HFD)
        Dim wroteDone = False
        For i = 0 To outs.Count - 1
            Dim o = outs(i)
            Dim more = If(i < outs.Count - 1 OrElse inProc, 1, 0)
            Dim inTx = If(session.Tx IsNot Nothing, 4, 0)
            Select Case o.Kind
                Case OutcomeKind.Rows
                    w.Result(o.Result)
                    w.Done(token, more Or &H10 Or inTx, &HC1, o.Count) : wroteDone = True
                Case OutcomeKind.Count
                    w.Done(token, more Or If(o.Count >= 0, &H10, 0) Or inTx, o.Command, o.Count) : wroteDone = True
                Case OutcomeKind.Database
                    w.EnvChange(1, o.NewDb, o.OldDb)
                    If i = outs.Count - 1 Then w.Done(token, more, 0, 0) : wroteDone = True
                Case OutcomeKind.Failure
                    w.Error(o.Number, 16, o.Message)
                    w.Done(token, more Or 2 Or inTx, 0, 0) : wroteDone = True
            End Select
        Next
        If Not wroteDone AndAlso Not inProc Then w.Done(token, 0, 0, 0)
    End Sub

    Private Sub Rpc(d As Byte())
        Dim pos = SkipAllHeaders(d)
        While pos < d.Length
            Dim nameLen = BitConverter.ToUInt16(d, pos) : pos += 2
            Dim procName As String
            If nameLen = &HFFFF Then
                Dim procId = BitConverter.ToUInt16(d, pos) : pos += 2
                ' Of the procedure ids, only 10 is mapped to a procedure here. Any other id, such
                ' as those SQL Server uses for prepared statements, is answered with error 50000,
                ' whereas SQL Server would run it.
                procName = If(procId = 10, "sp_executesql", "#" & procId.ToString())
            Else
                procName = Encoding.Unicode.GetString(d, pos, nameLen * 2) : pos += nameLen * 2
            End If
            pos += 2   ' option flags
            Dim names As New List(Of String), values As New List(Of SqlVar)
            While pos < d.Length AndAlso d(pos) < &H80
                Dim n = d(pos) : pos += 1
                names.Add(Encoding.Unicode.GetString(d, pos, n * 2)) : pos += n * 2
                ' The status byte is skipped, so output parameters are never sent back. SQL Server
                ' would return their values after the call.
                pos += 1   ' status
                values.Add(ReadParam(d, pos))
            End While
            Dim outs As List(Of Outcome)
            If procName.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                Dim prms As New Dictionary(Of String, SqlVar)(StringComparer.OrdinalIgnoreCase)
                For i = 2 To names.Count - 1
                    prms(names(i)) = values(i)
                Next
                Dim sql = CStr(values(0).Value)
                If Config.LogSql Then Log("rpc: " & sql & " | " & String.Join(", ", prms.Select(Function(p) $"{p.Key}={p.Value.Value}")))
                outs = session.RunBatch(sql, prms)
            ElseIf procName.StartsWith("#") Then
                outs = New List(Of Outcome) From {New Outcome With {.Kind = OutcomeKind.Failure, .Number = 50000, .Message = $"RPC procedure id {procName.Substring(1)} is not supported by the stand-in"}}
            Else
                ' a stored procedure called by name: EXEC name @a=@a, ...
                Dim prms As New Dictionary(Of String, SqlVar)(StringComparer.OrdinalIgnoreCase)
                For i = 0 To names.Count - 1
                    prms(names(i)) = values(i)
                Next
                Dim sql = "EXEC " & procName & " " & String.Join(", ", names.Select(Function(n) n & "=" & n))
                If Config.LogSql Then Log("rpc: " & sql)
                outs = session.RunBatch(sql, prms)
            End If
            WriteOutcomes(outs, True)
            Dim failed = outs.Any(Function(o) o.Kind = OutcomeKind.Failure)
            ' The return status here comes only from whether any outcome failed, not from a RETURN
            ' statement in the procedure as it would in SQL Server.
            w.ReturnStatus(If(failed, 1, 0))
            Dim more = pos < d.Length
            w.Done(&HFE, If(more, 1, 0) Or If(failed, 2, 0), 0, 0)
            If more Then pos += 1   ' batch separator
        End While
        Send()
    End Sub

    ''' <summary>One RPC parameter: TYPE_INFO then the value, as the client's SqlParameter sent it.</summary>
    Private Function ReadParam(d As Byte(), ByRef pos As Integer) As SqlVar
        Dim type = d(pos) : pos += 1
        Dim v As New SqlVar With {.Value = DBNull.Value}
        Select Case type
            Case &H30, &H34, &H38, &H7F, &H32   ' fixed: tinyint, smallint, int, bigint, bit
                Dim size = If(type = &H30 OrElse type = &H32, 1, If(type = &H34, 2, If(type = &H38, 4, 8)))
                v.Value = ReadInt(d, pos, size) : pos += size
                v.Type = If(type = &H32, NpgsqlDbType.Boolean, If(size = 8, NpgsqlDbType.Bigint, NpgsqlDbType.Integer))
                If type = &H32 Then v.Value = CLng(v.Value) <> 0
            Case &H26, &H68   ' INTN, BITN
                pos += 1
                Dim len = d(pos) : pos += 1
                v.Type = If(type = &H68, NpgsqlDbType.Boolean, If(len = 8, NpgsqlDbType.Bigint, If(len = 2 OrElse len = 1, NpgsqlDbType.Smallint, NpgsqlDbType.Integer)))
                If len > 0 Then
                    Dim n = ReadInt(d, pos, len) : pos += len
                    v.Value = If(type = &H68, CObj(n <> 0), If(len = 8, CObj(n), If(len <= 2, CObj(CShort(n)), CObj(CInt(n)))))
                End If
            Case &H6A, &H6C   ' DECIMALN, NUMERICN
                pos += 1
                Dim prec = d(pos), scale = d(pos + 1) : pos += 2
                Dim len = d(pos) : pos += 1
                v.Type = NpgsqlDbType.Numeric
                If len > 0 Then
                    Dim positive = d(pos) = 1
                    Dim mag = New Numerics.BigInteger(d.Skip(pos + 1).Take(len - 1).Concat({CByte(0)}).ToArray())
                    pos += len
                    Dim value = CDec(mag) / CDec(Math.Pow(10, scale))
                    v.Value = If(positive, value, -value)
                End If
            Case &H6D, &H3B, &H3E   ' FLTN, real, float
                Dim len As Integer
                If type = &H6D Then
                    pos += 1 : len = d(pos) : pos += 1
                Else
                    len = If(type = &H3B, 4, 8)
                End If
                v.Type = If(len = 4, NpgsqlDbType.Real, NpgsqlDbType.Double)
                If len = 4 Then v.Value = BitConverter.ToSingle(d, pos)
                If len = 8 Then v.Value = BitConverter.ToDouble(d, pos)
                pos += len
            Case &H6E, &H3C, &H7A   ' MONEYN, money, smallmoney
                Dim len As Integer
                If type = &H6E Then
                    pos += 1 : len = d(pos) : pos += 1
                Else
                    len = If(type = &H7A, 4, 8)
                End If
                v.Type = NpgsqlDbType.Numeric
                If len = 4 Then v.Value = CDec(BitConverter.ToInt32(d, pos)) / 10000D
                If len = 8 Then v.Value = CDec((CLng(BitConverter.ToInt32(d, pos)) << 32) Or BitConverter.ToUInt32(d, pos + 4)) / 10000D
                pos += len
            Case &H6F, &H3D, &H3A   ' DATETIMN, datetime, smalldatetime
                Dim len As Integer
                If type = &H6F Then
                    pos += 1 : len = d(pos) : pos += 1
                Else
                    len = If(type = &H3A, 4, 8)
                End If
                v.Type = NpgsqlDbType.Timestamp
                If len = 8 Then v.Value = New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(d, pos)).AddTicks(CLng(Math.Round(BitConverter.ToUInt32(d, pos + 4) * TimeSpan.TicksPerSecond / 300.0)))
                If len = 4 Then v.Value = New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(d, pos)).AddMinutes(BitConverter.ToUInt16(d, pos + 2))
                pos += len
            Case &H28   ' DATEN
                Dim len = d(pos) : pos += 1
                v.Type = NpgsqlDbType.Date
                If len = 3 Then v.Value = New DateTime(1, 1, 1).AddDays(d(pos) Or (CInt(d(pos + 1)) << 8) Or (CInt(d(pos + 2)) << 16))
                pos += len
            Case &H29, &H2A, &H2B   ' TIMEN, DATETIME2N, DATETIMEOFFSETN
                Dim scale = d(pos) : pos += 1
                Dim len = d(pos) : pos += 1
                v.Type = If(type = &H29, NpgsqlDbType.Time, If(type = &H2A, NpgsqlDbType.Timestamp, NpgsqlDbType.TimestampTz))
                If len > 0 Then
                    Dim timeLen = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                    Dim units = ReadInt(d, pos, timeLen)
                    Dim ticks = CLng(units * Math.Pow(10, 7 - scale))
                    If type = &H29 Then
                        v.Value = New TimeSpan(ticks)
                    Else
                        Dim p = pos + timeLen
                        Dim days = d(p) Or (CInt(d(p + 1)) << 8) Or (CInt(d(p + 2)) << 16)
                        Dim dt = New DateTime(1, 1, 1).AddDays(days).AddTicks(ticks)
                        v.Value = If(type = &H2B, DateTime.SpecifyKind(dt, DateTimeKind.Utc), dt)   ' datetimeoffset is sent in UTC
                    End If
                    pos += len
                End If
            Case &H24   ' GUID
                pos += 1
                Dim len = d(pos) : pos += 1
                v.Type = NpgsqlDbType.Uuid
                If len = 16 Then v.Value = New Guid(d.Skip(pos).Take(16).ToArray())
                pos += len
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD   ' nvarchar, nchar, varchar, char, varbinary, binary
                Dim maxLen = BitConverter.ToUInt16(d, pos) : pos += 2
                Dim enc As Encoding = Encoding.Unicode
                If type = &HA7 OrElse type = &HAF Then enc = CodePage(d, pos)
                If type <> &HA5 AndAlso type <> &HAD Then pos += 5   ' collation
                Dim bytes As Byte()
                If maxLen = &HFFFF Then
                    bytes = ReadPlp(d, pos)
                Else
                    Dim len = BitConverter.ToUInt16(d, pos) : pos += 2
                    If len = &HFFFF Then
                        bytes = Nothing
                    Else
                        bytes = d.Skip(pos).Take(len).ToArray() : pos += len
                    End If
                End If
                If type = &HA5 OrElse type = &HAD Then
                    v.Type = NpgsqlDbType.Bytea
                    If bytes IsNot Nothing Then v.Value = bytes
                Else
                    v.Type = NpgsqlDbType.Unknown   ' typed by PostgreSQL from where it is used, as a T-SQL literal would be
                    If bytes IsNot Nothing Then v.Value = enc.GetString(bytes)
                End If
            Case &H63, &H23, &H22   ' ntext, text, image
                pos += 4   ' max length
                Dim enc As Encoding = Encoding.Unicode
                If type = &H23 Then enc = CodePage(d, pos)
                If type <> &H22 Then pos += 5
                Dim len = BitConverter.ToInt32(d, pos) : pos += 4
                v.Type = If(type = &H22, NpgsqlDbType.Bytea, NpgsqlDbType.Unknown)
                If len >= 0 Then
                    Dim bytes = d.Skip(pos).Take(len).ToArray() : pos += len
                    v.Value = If(type = &H22, CObj(bytes), CObj(enc.GetString(bytes)))
                End If
            Case &H1F   ' NULL type
                v.Type = NpgsqlDbType.Unknown
            Case Else
                ' Other parameter types, such as table-valued, xml or sql_variant, throw here, and
                ' Guarded turns that into error 50000. SQL Server accepts these types.
                Throw New NotSupportedException($"parameter type 0x{type:x2}")
        End Select
        Return v
    End Function

    Private Shared Function ReadInt(d As Byte(), pos As Integer, size As Integer) As Long
        Dim n As Long = 0
        For i = size - 1 To 0 Step -1
            n = (n << 8) Or d(pos + i)
        Next
        If size < 8 AndAlso size >= 2 AndAlso (d(pos + size - 1) And &H80) <> 0 AndAlso size <> 3 AndAlso size <> 5 Then n -= 1L << (8 * size)
        Return n
    End Function

    Private Shared Function ReadPlp(d As Byte(), ByRef pos As Integer) As Byte()
        Dim total = BitConverter.ToUInt64(d, pos) : pos += 8
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim chunk = BitConverter.ToInt32(d, pos) : pos += 4
            If chunk = 0 Then Exit Do
            ms.Write(d, pos, chunk) : pos += chunk
        Loop
        Return ms.ToArray()
    End Function

    Private Shared Function CodePage(d As Byte(), pos As Integer) As Encoding
        Dim lcid = BitConverter.ToInt32(d, pos) And &HFFFFF
        Try
            Return Encoding.GetEncoding(Globalization.CultureInfo.GetCultureInfo(lcid).TextInfo.ANSICodePage)
        Catch ex As Exception When TypeOf ex Is ArgumentException OrElse TypeOf ex Is NotSupportedException OrElse TypeOf ex Is Globalization.CultureNotFoundException
            Return Encoding.GetEncoding(1254)
        End Try
    End Function

    ' ------------------------------------------------------------ transactions (SqlConnection.BeginTransaction / Commit / Rollback)
    Private Sub TransactionManager(d As Byte())
        Dim pos = SkipAllHeaders(d)
        Dim request = BitConverter.ToUInt16(d, pos)
        Try
            Select Case request
                Case 5   ' begin
                    session.BeginTran()
                    w.EnvChangeBytes(8, TxDescriptor, {})
                Case 7   ' commit
                    session.CommitTran()
                    w.EnvChangeBytes(9, {}, TxDescriptor)
                Case 8   ' rollback
                    session.RollbackTran()
                    w.EnvChangeBytes(10, {}, TxDescriptor)
                ' Only begin, commit and rollback are handled. Savepoint and other
                ' transaction-manager requests end in error 50000 here, while SQL Server supports
                ' them.
                Case Else
                    Throw New TSqlException(50000, $"transaction request {request} is not supported by the stand-in")
            End Select
            w.Done(&HFD, 0, 0, 0)
        Catch ex As Exception When TypeOf ex Is TSqlException OrElse TypeOf ex Is NpgsqlException OrElse TypeOf ex Is InvalidOperationException
            w.Error(If(TypeOf ex Is TSqlException, DirectCast(ex, TSqlException).Number, 50000), 16, ex.Message)
            w.Done(&HFD, 2, 0, 0)
        End Try
        Send()
    End Sub
End Class
