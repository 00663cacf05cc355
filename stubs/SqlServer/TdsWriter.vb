' Stand-in for SQL Server: TDS tokens the server sends (login answer, results, counts, errors) and their packets
Imports System.Globalization
Imports System.IO
Imports System.Numerics
Imports System.Text

Public Class TdsWriter
    ' LCID 0x0409, ignore case/kana/width: SqlClient matches the lower-case column names PostgreSQL
    ' returns against the module's upper-case names by this culture, and a Turkish one would not match I to i
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H0}
    Private ReadOnly buf As New MemoryStream

    Public Sub Clear()
        buf.SetLength(0)
    End Sub

    Public Sub [Byte](b As Integer)
        buf.WriteByte(CByte(b And &HFF))
    End Sub
    Public Sub UShort16(v As Integer)
        [Byte](v) : [Byte](v >> 8)
    End Sub
    Public Sub Int32(v As Integer)
        buf.Write(BitConverter.GetBytes(v), 0, 4)
    End Sub
    Public Sub Int64(v As Long)
        buf.Write(BitConverter.GetBytes(v), 0, 8)
    End Sub
    Public Sub Bytes(b As Byte())
        buf.Write(b, 0, b.Length)
    End Sub
    Public Sub BVarChar(s As String)
        [Byte](s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Public Sub UsVarChar(s As String)
        UShort16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ''' <summary>Sends what was written as one TDS message (packet type 4, tabular result) in packets of packetSize.</summary>
    Public Sub Send(stream As Stream, packetSize As Integer, Optional type As Byte = 4, Optional dump As Action(Of String, Byte()) = Nothing)
        Dim data = buf.ToArray()
        buf.SetLength(0)
        Dim chunk = packetSize - 8, pos = 0, id = 1
        Do
            Dim n = Math.Min(chunk, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim packet(n + 7) As Byte
            packet(0) = type
            packet(1) = CByte(If(last, 1, 0))
            packet(2) = CByte((n + 8) >> 8) : packet(3) = CByte((n + 8) And &HFF)
            ' The SPID in every packet header is fixed at 51, whereas a real SQL Server puts the
            ' session's own SPID there.
            packet(4) = 0 : packet(5) = 51
            packet(6) = CByte(id And &HFF) : packet(7) = 0
            Array.Copy(data, pos, packet, 8, n)
            dump?.Invoke("out", packet)
            stream.Write(packet, 0, packet.Length)
            pos += n : id += 1
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub

    ' ------------------------------------------------------------ tokens
    Public Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        [Byte](&HE3)
        UShort16(3 + 2 * (newValue.Length + oldValue.Length))
        [Byte](type) : BVarChar(newValue) : BVarChar(oldValue)
    End Sub

    Public Sub EnvChangeBytes(type As Integer, newValue As Byte(), oldValue As Byte())
        [Byte](&HE3)
        UShort16(3 + newValue.Length + oldValue.Length)
        [Byte](type)
        [Byte](newValue.Length) : Bytes(newValue)
        [Byte](oldValue.Length) : Bytes(oldValue)
    End Sub

    Public Sub LoginAck(tdsVersion As UInteger)
        Dim prog = "Microsoft SQL Server"
        [Byte](&HAD)
        UShort16(1 + 4 + 1 + 2 * prog.Length + 4)
        [Byte](1)
        [Byte](CInt(tdsVersion >> 24)) : [Byte](CInt(tdsVersion >> 16)) : [Byte](CInt(tdsVersion >> 8)) : [Byte](CInt(tdsVersion))
        BVarChar(prog)
        ' The login answer always names "Microsoft SQL Server" version 15.0.2000, whatever the
        ' client asks for, where a real server reports its own program name and build.
        [Byte](15) : [Byte](0) : [Byte](&H7) : [Byte](&HD0)   ' 15.0.2000
    End Sub

    Public Sub Done(token As Integer, status As Integer, curCmd As Integer, count As Long)
        ' A negative count is sent as 0.
        [Byte](token) : UShort16(status) : UShort16(curCmd) : Int64(Math.Max(count, 0))
    End Sub

    Public Sub ReturnStatus(value As Integer)
        [Byte](&H79) : Int32(value)
    End Sub

    Public Sub [Error](number As Integer, cls As Integer, message As String, Optional token As Integer = &HAA)
        Dim server = "SELVAVO"
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        [Byte](token)
        UShort16(4 + 1 + 1 + 2 + 2 * message.Length + 1 + 2 * server.Length + 1 + 4)
        Int32(number) : [Byte](1) : [Byte](cls)
        ' The state is always 1, the procedure name is empty, the line number is 1 and the server
        ' name is fixed, where a real server reports the actual state, procedure and line of the
        ' error.
        UsVarChar(message) : BVarChar(server) : BVarChar("") : Int32(1)
    End Sub

    ' ------------------------------------------------------------ result sets
    Private Enum ColKind
        Int
        Bit
        Dec
        Flt
        DateTime
        Guid
        Text
        Binary
    End Enum

    Private Class Col
        Public Kind As ColKind
        Public Size As Integer        ' INTN/FLTN bytes; text/binary max bytes (-1 = max, PLP)
        Public Prec, Scale As Integer
    End Class

    ''' <summary>The TDS type of a column from its PostgreSQL type (and, where PostgreSQL has no size, from the values).</summary>
    Private Shared Function Describe(pgType As String, rs As ResultSet, index As Integer) As Col
        Dim baseName = pgType, args As New List(Of Integer)
        Dim p = pgType.IndexOf("("c)
        If p >= 0 Then
            Dim q = pgType.IndexOf(")"c, p)
            For Each a In pgType.Substring(p + 1, q - p - 1).Split(","c)
                args.Add(Integer.Parse(a.Trim(), CultureInfo.InvariantCulture))
            Next
            baseName = (pgType.Substring(0, p) & pgType.Substring(q + 1)).Trim()
        End If
        Dim values = rs.Rows.Select(Function(r) r(index)).Where(Function(v) v IsNot Nothing AndAlso Not TypeOf v Is DBNull)
        Select Case baseName
            Case "integer" : Return New Col With {.Kind = ColKind.Int, .Size = 4}
            Case "bigint" : Return New Col With {.Kind = ColKind.Int, .Size = 8}
            Case "smallint" : Return New Col With {.Kind = ColKind.Int, .Size = 2}
            Case "boolean" : Return New Col With {.Kind = ColKind.Bit, .Size = 1}
            Case "double precision" : Return New Col With {.Kind = ColKind.Flt, .Size = 8}
            Case "real" : Return New Col With {.Kind = ColKind.Flt, .Size = 4}
            Case "uuid" : Return New Col With {.Kind = ColKind.Guid, .Size = 16}
            Case "numeric", "money"
                If args.Count = 2 AndAlso args(0) <= 38 Then Return New Col With {.Kind = ColKind.Dec, .Prec = args(0), .Scale = args(1)}
                Dim scale = 0
                For Each v In values
                    If TypeOf v Is Decimal Then scale = Math.Max(scale, (Decimal.GetBits(CDec(v))(3) >> 16) And &HFF)
                Next
                Return New Col With {.Kind = ColKind.Dec, .Prec = 38, .Scale = Math.Min(scale, 28)}
            Case "timestamp without time zone", "timestamp with time zone", "date"
                Return New Col With {.Kind = ColKind.DateTime, .Size = 8}
            Case "bytea"
                Dim longest = values.Select(Function(v) If(TypeOf v Is Byte(), DirectCast(v, Byte()).Length, 0)).DefaultIfEmpty(0).Max()
                Return New Col With {.Kind = ColKind.Binary, .Size = If(longest > 8000, -1, 8000)}
            Case Else
                If args.Count = 1 AndAlso args(0) <= 4000 AndAlso (baseName = "character varying" OrElse baseName = "character") Then
                    Return New Col With {.Kind = ColKind.Text, .Size = 2 * args(0)}
                End If
                Dim longest = values.Select(Function(v) TextOf(v).Length).DefaultIfEmpty(0).Max()
                Return New Col With {.Kind = ColKind.Text, .Size = If(longest > 4000, -1, 8000)}
        End Select
    End Function

    Private Shared Function TextOf(v As Object) As String
        If TypeOf v Is String Then Return DirectCast(v, String)
        If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
        Return Convert.ToString(v, CultureInfo.InvariantCulture)
    End Function

    Private Shared Function DecimalBytes(prec As Integer) As Integer
        Return If(prec <= 9, 4, If(prec <= 19, 8, If(prec <= 28, 12, 16)))
    End Function

    ''' <summary>COLMETADATA and ROW tokens of a result set.</summary>
    Public Sub Result(rs As ResultSet)
        Dim cols = Enumerable.Range(0, rs.Names.Count).Select(Function(i) Describe(rs.Types(i), rs, i)).ToList()
        [Byte](&H81)
        UShort16(cols.Count)
        For i = 0 To cols.Count - 1
            Dim c = cols(i)
            Int32(0)          ' user type
            ' Every column is flagged nullable, whatever its source, where a real server reports
            ' each column's true nullability.
            UShort16(&H9)     ' nullable, updatable unknown
            Select Case c.Kind
                Case ColKind.Int : [Byte](&H26) : [Byte](c.Size)
                Case ColKind.Bit : [Byte](&H68) : [Byte](1)
                Case ColKind.Flt : [Byte](&H6D) : [Byte](c.Size)
                ' Every PostgreSQL date and timestamp type goes out as the legacy 8-byte
                ' DATETIMEN, so a date-only value arrives with midnight as its time.
                Case ColKind.DateTime : [Byte](&H6F) : [Byte](8)
                Case ColKind.Guid : [Byte](&H24) : [Byte](16)
                Case ColKind.Dec : [Byte](&H6A) : [Byte](1 + DecimalBytes(c.Prec)) : [Byte](c.Prec) : [Byte](c.Scale)
                Case ColKind.Text : [Byte](&HE7) : UShort16(If(c.Size < 0, &HFFFF, c.Size)) : Bytes(Collation)
                Case ColKind.Binary : [Byte](&HA5) : UShort16(If(c.Size < 0, &HFFFF, c.Size))
            End Select
            BVarChar(rs.Names(i))
        Next
        For Each row In rs.Rows
            [Byte](&HD1)
            For i = 0 To cols.Count - 1
                Value(cols(i), row(i))
            Next
        Next
    End Sub

    Private Sub Value(c As Col, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case c.Kind
            Case ColKind.Int
                If isNull Then [Byte](0) : Return
                Dim n = Convert.ToInt64(v)
                [Byte](c.Size)
                Bytes(BitConverter.GetBytes(n).Take(c.Size).ToArray())
            Case ColKind.Bit
                If isNull Then [Byte](0) : Return
                [Byte](1) : [Byte](If(Convert.ToBoolean(v), 1, 0))
            Case ColKind.Flt
                If isNull Then [Byte](0) : Return
                [Byte](c.Size)
                If c.Size = 4 Then Bytes(BitConverter.GetBytes(Convert.ToSingle(v))) Else Bytes(BitConverter.GetBytes(Convert.ToDouble(v)))
            Case ColKind.DateTime
                If isNull Then [Byte](0) : Return
                Dim d As DateTime
                If TypeOf v Is DateTimeOffset Then
                    d = DirectCast(v, DateTimeOffset).LocalDateTime
                ElseIf TypeOf v Is DateOnly Then
                    d = DirectCast(v, DateOnly).ToDateTime(TimeOnly.MinValue)
                Else
                    d = Convert.ToDateTime(v)
                    If d.Kind = DateTimeKind.Utc Then d = d.ToLocalTime()
                End If
                Dim days = (d.Date - New DateTime(1900, 1, 1)).Days
                Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
                If ticks >= 25920000 Then days += 1 : ticks = 0
                [Byte](8) : Int32(days) : Int32(CInt(ticks))
            Case ColKind.Guid
                If isNull Then [Byte](0) : Return
                [Byte](16) : Bytes(DirectCast(v, Guid).ToByteArray())
            Case ColKind.Dec
                Dim len = DecimalBytes(c.Prec)
                If isNull Then [Byte](0) : Return
                Dim d = Convert.ToDecimal(v)
                Dim bits = Decimal.GetBits(d)
                Dim m = New BigInteger(bits(0) And &HFFFFFFFFL) + (New BigInteger(bits(1) And &HFFFFFFFFL) << 32) + (New BigInteger(bits(2) And &HFFFFFFFFL) << 64)
                Dim e = (bits(3) >> 16) And &HFF
                If c.Scale >= e Then
                    m *= BigInteger.Pow(10, c.Scale - e)
                Else
                    Dim div = BigInteger.Pow(10, e - c.Scale)
                    m = (m + div / 2) / div
                End If
                Dim raw = m.ToByteArray()
                Dim mag(len - 1) As Byte
                Array.Copy(raw, mag, Math.Min(raw.Length, len))
                [Byte](1 + len) : [Byte](If(d < 0, 0, 1)) : Bytes(mag)
            Case ColKind.Text
                If isNull Then
                    If c.Size < 0 Then Int64(-1) Else UShort16(&HFFFF)
                    Return
                End If
                Dim b = Encoding.Unicode.GetBytes(TextOf(v))
                If c.Size < 0 Then Plp(b) Else UShort16(b.Length) : Bytes(b)
            Case ColKind.Binary
                If isNull Then
                    If c.Size < 0 Then Int64(-1) Else UShort16(&HFFFF)
                    Return
                End If
                Dim b = If(TypeOf v Is Byte(), DirectCast(v, Byte()), Encoding.UTF8.GetBytes(TextOf(v)))
                If c.Size < 0 Then Plp(b) Else UShort16(b.Length) : Bytes(b)
        End Select
    End Sub

    Private Sub Plp(b As Byte())
        Int64(b.Length)
        If b.Length > 0 Then Int32(b.Length) : Bytes(b)
        Int32(0)
    End Sub
End Class
