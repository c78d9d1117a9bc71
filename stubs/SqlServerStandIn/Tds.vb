' Stand-in for Microsoft SQL Server, used to run the library here (no SQL Server can run here).
' This file: TDS packets, tokens and the encoding of the SQL Server data types (from MS-TDS).

Public Class TdsMessage
    Public Type As Byte
    Public Status As Byte
    Public Data As Byte()
End Class

' Reads and writes TDS messages (one message = one or more packets up to the EOM status bit).
Public Class TdsChannel
    Private ReadOnly s As Stream
    Public PacketSize As Integer = 4096

    Public Sub New(stream As Stream)
        s = stream
    End Sub

    Private Function ReadExact(buf As Byte(), off As Integer, count As Integer) As Boolean
        While count > 0
            Dim n = s.Read(buf, off, count)
            If n <= 0 Then Return False
            off += n : count -= n
        End While
        Return True
    End Function

    ' Returns Nothing when the client has closed the connection.
    Public Function ReadMessage() As TdsMessage
        Dim ms As New MemoryStream()
        Dim msg As TdsMessage = Nothing
        Dim hdr(7) As Byte
        Do
            If Not ReadExact(hdr, 0, 8) Then Return Nothing
            Dim len = (CInt(hdr(2)) << 8) Or hdr(3)
            If msg Is Nothing Then msg = New TdsMessage With {.Type = hdr(0), .Status = hdr(1)}
            If len > 8 Then
                Dim body(len - 9) As Byte
                If Not ReadExact(body, 0, len - 8) Then Return Nothing
                ms.Write(body, 0, body.Length)
            End If
            If (hdr(1) And 1) <> 0 Then Exit Do
        Loop
        msg.Data = ms.ToArray()
        Return msg
    End Function

    Public Sub WriteMessage(type As Byte, data As Byte())
        Dim max = PacketSize - 8
        Dim pos = 0
        Dim id = 1
        Do
            Dim n = Math.Min(max, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim pkt(n + 7) As Byte
            pkt(0) = type
            pkt(1) = If(last, CByte(1), CByte(0))
            pkt(2) = CByte((n + 8) >> 8) : pkt(3) = CByte((n + 8) And 255)
            ' The SPID in every packet header is fixed at 51, where SQL Server puts the session's
            ' own ID.
            pkt(4) = 0 : pkt(5) = 51
            pkt(6) = CByte(id And 255) : pkt(7) = 0
            Buffer.BlockCopy(data, pos, pkt, 8, n)
            s.Write(pkt, 0, pkt.Length)
            pos += n : id += 1
            If last Then Exit Do
        Loop
        s.Flush()
    End Sub
End Class

Public Module TdsConst
    Public Const TOKEN_COLMETADATA As Byte = &H81
    Public Const TOKEN_ERROR As Byte = &HAA
    Public Const TOKEN_LOGINACK As Byte = &HAD
    Public Const TOKEN_ROW As Byte = &HD1
    Public Const TOKEN_ENVCHANGE As Byte = &HE3
    Public Const TOKEN_DONE As Byte = &HFD
    Public Const TOKEN_DONEPROC As Byte = &HFE
    Public Const TOKEN_DONEINPROC As Byte = &HFF
    Public Const TOKEN_RETURNSTATUS As Byte = &H79

    Public Const DONE_MORE As UShort = &H1
    Public Const DONE_ERROR As UShort = &H2
    Public Const DONE_COUNT As UShort = &H10
    Public Const DONE_ATTN As UShort = &H20

    Public Const CMD_SELECT As UShort = &HC1
    Public Const CMD_INSERT As UShort = &HC3
    Public Const CMD_DELETE As UShort = &HC4
    Public Const CMD_UPDATE As UShort = &HC5

    ' SQL_Latin1_General_CP1_CI_AS (LCID 0x0409, code page 1252)
    Public ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Public ReadOnly Base1900 As New DateTime(1900, 1, 1)
End Module

' Kinds of result columns that the stand-in sends.
Public Enum ColKind
    Guid
    Int4
    Bit
    NVarChar
    NChar
    NVarCharMax
    DateTime
    DateTimeOffset
    DecimalN
    VarBinaryMax
End Enum

Public Class ColInfo
    Public Name As String
    Public Kind As ColKind
    Public Length As Integer      ' characters, for NVarChar / NChar
    Public Precision As Byte = 38
    Public Scale As Byte = 0
End Class

' Builds the token stream of one reply (little-endian).
Public Class TokenWriter
    Public ReadOnly Ms As New MemoryStream()
    Public ReadOnly W As BinaryWriter

    Public Sub New()
        W = New BinaryWriter(Ms)
    End Sub

    Public Function ToArray() As Byte()
        W.Flush()
        Return Ms.ToArray()
    End Function

    Public Sub BVarChar(s As String)
        If s Is Nothing Then s = ""
        W.Write(CByte(s.Length))
        W.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub USVarChar(s As String)
        If s Is Nothing Then s = ""
        W.Write(CUShort(s.Length))
        W.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub Append(other As TokenWriter)
        W.Write(other.ToArray())
    End Sub

    ' A token whose body is preceded by a USHORT length.
    Private Sub LengthToken(token As Byte, body As TokenWriter)
        Dim b = body.ToArray()
        W.Write(token)
        W.Write(CUShort(b.Length))
        W.Write(b)
    End Sub

    Public Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        Dim b As New TokenWriter()
        b.W.Write(type)
        b.BVarChar(newValue)
        b.BVarChar(oldValue)
        LengthToken(TOKEN_ENVCHANGE, b)
    End Sub

    Public Sub EnvChangeCollation()
        Dim b As New TokenWriter()
        b.W.Write(CByte(7))
        b.W.Write(CByte(Collation.Length))
        b.W.Write(Collation)
        b.W.Write(CByte(0))
        LengthToken(TOKEN_ENVCHANGE, b)
    End Sub

    Public Sub LoginAck()
        Dim b As New TokenWriter()
        b.W.Write(CByte(1))                       ' SQL_TSQL
        ' TDS 7.4 is always reported, where SQL Server answers with the version agreed from the
        ' client's LOGIN7.
        b.W.Write(New Byte() {&H74, 0, 0, &H4})   ' TDS 7.4
        b.BVarChar("Microsoft SQL Server")
        b.W.Write(New Byte() {16, 0, &H3, &HE8})  ' 16.0.1000
        LengthToken(TOKEN_LOGINACK, b)
    End Sub

    Public Sub ErrorToken(number As Integer, message As String, Optional severity As Byte = 16)
        ' State is always 1, the server name StandIn, the procedure name empty and the line number
        ' 1, where SQL Server reports the real values for each error.
        Dim b As New TokenWriter()
        b.W.Write(number)
        b.W.Write(CByte(1))          ' state
        b.W.Write(severity)
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        b.USVarChar(message)
        b.BVarChar("StandIn")
        b.BVarChar("")
        b.W.Write(1)                 ' line number
        LengthToken(TOKEN_ERROR, b)
    End Sub

    Public Sub Done(token As Byte, status As UShort, curCmd As UShort, count As Long)
        W.Write(token)
        W.Write(status)
        W.Write(curCmd)
        W.Write(count)
    End Sub

    Public Sub ReturnStatus(value As Integer)
        W.Write(TOKEN_RETURNSTATUS)
        W.Write(value)
    End Sub

    Public Sub ColMetadata(cols As List(Of ColInfo))
        W.Write(TOKEN_COLMETADATA)
        W.Write(CUShort(cols.Count))
        For Each c In cols
            W.Write(0UI)              ' user type
            ' Every column is flagged nullable whatever its definition, where SQL Server reports
            ' each column's own nullability.
            W.Write(CUShort(&H9))     ' nullable, updatable unknown
            Select Case c.Kind
                Case ColKind.Guid : W.Write(CByte(&H24)) : W.Write(CByte(16))
                Case ColKind.Int4 : W.Write(CByte(&H26)) : W.Write(CByte(4))
                Case ColKind.Bit : W.Write(CByte(&H68)) : W.Write(CByte(1))
                Case ColKind.DateTime : W.Write(CByte(&H6F)) : W.Write(CByte(8))
                Case ColKind.DateTimeOffset : W.Write(CByte(&H2B)) : W.Write(CByte(7))
                Case ColKind.DecimalN
                    W.Write(CByte(&H6A)) : W.Write(CByte(DecimalLength(c.Precision)))
                    W.Write(c.Precision) : W.Write(c.Scale)
                Case ColKind.NVarChar, ColKind.NChar
                    W.Write(If(c.Kind = ColKind.NChar, CByte(&HEF), CByte(&HE7)))
                    W.Write(CUShort(c.Length * 2)) : W.Write(Collation)
                Case ColKind.NVarCharMax
                    W.Write(CByte(&HE7)) : W.Write(&HFFFFUS) : W.Write(Collation)
                Case ColKind.VarBinaryMax
                    W.Write(CByte(&HA5)) : W.Write(&HFFFFUS)
            End Select
            BVarChar(c.Name)
        Next
    End Sub

    Public Shared Function DecimalLength(precision As Integer) As Integer
        If precision <= 9 Then Return 5
        If precision <= 19 Then Return 9
        If precision <= 28 Then Return 13
        Return 17
    End Function

    Public Sub Row(cols As List(Of ColInfo), values As Object())
        W.Write(TOKEN_ROW)
        For i = 0 To cols.Count - 1
            WriteValue(cols(i), values(i))
        Next
    End Sub

    Private Sub WritePlp(data As Byte())
        W.Write(CULng(data.Length))
        If data.Length > 0 Then
            W.Write(CUInt(data.Length))
            W.Write(data)
        End If
        W.Write(0UI)
    End Sub

    Private Sub WriteValue(c As ColInfo, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case c.Kind
            Case ColKind.NVarCharMax, ColKind.VarBinaryMax
                If isNull Then W.Write(&HFFFFFFFFFFFFFFFFUL) : Return
                If c.Kind = ColKind.VarBinaryMax Then WritePlp(CType(v, Byte())) Else WritePlp(Encoding.Unicode.GetBytes(CStr(v)))
                Return
            Case ColKind.NVarChar, ColKind.NChar
                If isNull Then W.Write(&HFFFFUS) : Return
                Dim b = Encoding.Unicode.GetBytes(CStr(v))
                W.Write(CUShort(b.Length)) : W.Write(b)
                Return
        End Select
        If isNull Then W.Write(CByte(0)) : Return
        Select Case c.Kind
            Case ColKind.Guid : W.Write(CByte(16)) : W.Write(CType(v, Guid).ToByteArray())
            Case ColKind.Int4 : W.Write(CByte(4)) : W.Write(Convert.ToInt32(v))
            Case ColKind.Bit : W.Write(CByte(1)) : W.Write(If(CBool(v), CByte(1), CByte(0)))
            Case ColKind.DateTime
                Dim days As Integer, ticks As Integer
                EncodeDateTime(CDate(v), days, ticks)
                W.Write(CByte(8)) : W.Write(days) : W.Write(ticks)
            Case ColKind.DateTimeOffset
                Dim utc As DateTime = CType(v, DateTimeOffset).UtcDateTime
                W.Write(CByte(10))
                WriteUInt(utc.TimeOfDay.Ticks, 5)
                WriteUInt((utc.Date - DateTime.MinValue).Days, 3)
                ' The offset is always zero and the time is the UTC instant, so the offset SQL
                ' Server would store and return with a datetimeoffset is lost.
                W.Write(CShort(0))
            Case ColKind.DecimalN
                Dim len = DecimalLength(c.Precision)
                Dim d As Decimal = Convert.ToDecimal(v)
                d = Math.Round(d, c.Scale, MidpointRounding.AwayFromZero)
                Dim bits = Decimal.GetBits(d)
                Dim mant = New BigInteger(CUInt(bits(0))) + (New BigInteger(CUInt(bits(1))) << 32) + (New BigInteger(CUInt(bits(2))) << 64)
                Dim sc = (bits(3) >> 16) And &HFF
                mant *= BigInteger.Pow(10, c.Scale - sc)
                W.Write(CByte(len))
                W.Write(If(d < 0, CByte(0), CByte(1)))
                Dim mb = mant.ToByteArray()
                For i = 0 To len - 2
                    W.Write(If(i < mb.Length, mb(i), CByte(0)))
                Next
        End Select
    End Sub

    Private Sub WriteUInt(value As Long, bytes As Integer)
        For i = 0 To bytes - 1
            W.Write(CByte((value >> (8 * i)) And &HFF))
        Next
    End Sub

    ' datetime: days since 1900-01-01 and 1/300-second ticks since midnight, rounded as SqlDateTime does.
    Public Shared Sub EncodeDateTime(dt As DateTime, ByRef days As Integer, ByRef ticks As Integer)
        days = (dt.Date - Base1900).Days
        ticks = CInt(Math.Floor(dt.TimeOfDay.Ticks / 10000.0 * 0.3 + 0.5))
        If ticks >= 300 * 86400 Then days += 1 : ticks = 0
    End Sub
End Class

' Type information and values of RPC parameters, read from a request.
Public Class TdsReader
    Public ReadOnly Data As Byte()
    Public Pos As Integer

    Public Sub New(data As Byte(), pos As Integer)
        Me.Data = data : Me.Pos = pos
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= Data.Length
        End Get
    End Property

    Public Function U8() As Byte
        Pos += 1 : Return Data(Pos - 1)
    End Function
    Public Function U16() As Integer
        Pos += 2 : Return BitConverter.ToUInt16(Data, Pos - 2)
    End Function
    Public Function U32() As Long
        Pos += 4 : Return BitConverter.ToUInt32(Data, Pos - 4)
    End Function
    Public Function U64() As ULong
        Pos += 8 : Return BitConverter.ToUInt64(Data, Pos - 8)
    End Function
    Public Function Bytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Buffer.BlockCopy(Data, Pos, b, 0, n)
        Pos += n
        Return b
    End Function
    Public Function UniChars(n As Integer) As String
        Dim s = Encoding.Unicode.GetString(Data, Pos, n * 2)
        Pos += n * 2
        Return s
    End Function
    Private Function UIntN(n As Integer) As Long
        Dim v As Long = 0
        For i = 0 To n - 1
            v = v Or (CLng(Data(Pos + i)) << (8 * i))
        Next
        Pos += n
        Return v
    End Function

    ' Reads TYPE_INFO and then the value. Returns the value (DBNull for NULL) and the TDS type byte.
    Public Function ReadTypedValue(ByRef tdsType As Byte) As Object
        tdsType = U8()
        Dim t = tdsType
        Dim maxLen As Integer = 0, scale As Integer = 0
        Select Case t
            Case &H24, &H26, &H68, &H6F                              ' GUID, INTN, BITN, DATETIMN
                maxLen = U8()
            Case &H2B                                                ' DATETIMEOFFSETN
                scale = U8()
            Case &HA7, &HAF, &HE7, &HEF                              ' BIGVARCHAR, BIGCHAR, NVARCHAR, NCHAR
                maxLen = U16() : Pos += 5
            Case &HA5                                                ' BIGVARBINARY
                maxLen = U16()
            Case Else
                ' Parameters of other types, such as float, decimal, date or datetime2, are
                ' refused here, though SQL Server accepts them.
                Throw New NotSupportedException("Parameter TDS type 0x" & t.ToString("X2") & " is not supported by the stand-in.")
        End Select

        Select Case t
            Case &HA7, &HAF, &HE7, &HEF, &HA5
                Dim raw As Byte()
                If maxLen = &HFFFF Then
                    raw = ReadPlp()
                Else
                    Dim n = U16()
                    raw = If(n = &HFFFF, Nothing, Bytes(n))
                End If
                If raw Is Nothing Then Return DBNull.Value
                If t = &HA5 Then Return raw
                If t = &HE7 OrElse t = &HEF Then Return Encoding.Unicode.GetString(raw)
                Return Encoding.GetEncoding(1252).GetString(raw)
        End Select

        Dim len = U8()
        If len = 0 Then Return DBNull.Value
        Dim start = Pos
        Dim result As Object
        Select Case t
            Case &H24 : result = New Guid(Bytes(16))
            Case &H26 : result = BitConverter.ToInt32(Data, Pos)
            Case &H68 : result = Data(Pos) <> 0
            Case &H6F
                If len = 4 Then
                    result = Base1900.AddDays(BitConverter.ToUInt16(Data, Pos)).AddMinutes(BitConverter.ToUInt16(Data, Pos + 2))
                Else
                    Dim days = BitConverter.ToInt32(Data, Pos)
                    Dim ticks = BitConverter.ToUInt32(Data, Pos + 4)
                    Dim ms = CLng(Math.Floor(ticks / 0.3 + 0.5))
                    result = Base1900.AddDays(days).AddTicks(ms * TimeSpan.TicksPerMillisecond)
                End If
            Case Else                                        ' datetimeoffset
                Dim tlen = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim time = UIntN(tlen) * CLng(Math.Pow(10, 7 - scale))
                Dim dt = DateTime.MinValue.AddDays(UIntN(3)).AddTicks(time)
                ' The skipped offset means a value keeps its UTC instant but not the offset SQL
                ' Server would keep with it.
                Pos += 2                                     ' offset: the value is already UTC
                result = New DateTimeOffset(DateTime.SpecifyKind(dt, DateTimeKind.Unspecified), TimeSpan.Zero)
        End Select
        Pos = start + len
        Return result
    End Function

    Private Function ReadPlp() As Byte()
        Dim total = U64()
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n = CInt(U32())
            If n = 0 Then Exit Do
            ms.Write(Data, Pos, n)
            Pos += n
        Loop
        Return ms.ToArray()
    End Function
End Class
