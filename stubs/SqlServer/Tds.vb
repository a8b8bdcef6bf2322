' Stand-in for Microsoft SQL Server: the TDS wire format (packets and the tokens of a server reply).
Imports System.Net.Sockets

Namespace SqlServer

    ''' <summary>Reads whole TDS messages from a client and writes reply messages in packets.</summary>
    Public Class TdsStream
        Private ReadOnly _s As NetworkStream
        Public PacketSize As Integer = 4096

        Public Sub New(s As NetworkStream)
            _s = s
        End Sub

        Private Function ReadExact(buf As Byte(), count As Integer) As Boolean
            Dim got = 0
            While got < count
                Dim n = _s.Read(buf, got, count - got)
                If n <= 0 Then Return False
                got += n
            End While
            Return True
        End Function

        ''' <summary>Returns the message type and its payload, or Nothing when the client has gone.</summary>
        Public Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
            Dim ms As New MemoryStream()
            Dim header(7) As Byte
            Dim first = True
            Do
                If Not ReadExact(header, 8) Then Return Nothing
                If first Then type = header(0) : status = header(1) : first = False
                Dim len = (CInt(header(2)) << 8) Or header(3)
                Dim body(len - 9) As Byte
                If len > 8 AndAlso Not ReadExact(body, len - 8) Then Return Nothing
                If len > 8 Then ms.Write(body, 0, len - 8)
                If (header(1) And 1) <> 0 Then Exit Do
            Loop
            Return ms.ToArray()
        End Function

        Public Sub WriteMessage(type As Byte, data As Byte())
            Dim max = Math.Max(512, PacketSize) - 8
            Dim pos = 0
            Dim id As Byte = 1
            Do
                Dim n = Math.Min(max, data.Length - pos)
                Dim last = (pos + n >= data.Length)
                Dim pkt(n + 7) As Byte
                pkt(0) = type
                pkt(1) = If(last, CByte(1), CByte(0))
                pkt(2) = CByte((n + 8) >> 8)
                pkt(3) = CByte((n + 8) And &HFF)
                ' Only the packet number is set in the header, so the SPID bytes and the window
                ' byte stay zero, whereas SQL Server puts the session's SPID in header bytes 4 and
                ' 5.
                pkt(6) = id
                Buffer.BlockCopy(data, pos, pkt, 8, n)
                _s.Write(pkt, 0, pkt.Length)
                pos += n
                id = CByte((id + 1) And &HFF)
                If last Then Exit Do
            Loop
            _s.Flush()
        End Sub
    End Class

    ''' <summary>Column types the stand-in sends in COLMETADATA.</summary>
    Public Enum WireType
        Int
        BigInt
        Bit
        Float
        [Decimal]
        NVarChar
        VarBinary
        [Date]
        DateTime
    End Enum

    Public Class WireColumn
        Public Name As String
        Public Type As WireType
    End Class

    ''' <summary>Builds the tokens of one reply message.</summary>
    Public Class TdsWriter
        Public ReadOnly Buf As New MemoryStream()
        Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

        Public Sub B(v As Byte)
            Buf.WriteByte(v)
        End Sub
        Public Sub U16(v As Integer)
            Buf.WriteByte(CByte(v And &HFF)) : Buf.WriteByte(CByte((v >> 8) And &HFF))
        End Sub
        Public Sub I32(v As Integer)
            Dim a = BitConverter.GetBytes(v) : Buf.Write(a, 0, 4)
        End Sub
        Public Sub I64(v As Long)
            Dim a = BitConverter.GetBytes(v) : Buf.Write(a, 0, 8)
        End Sub
        Public Sub Bytes(a As Byte())
            Buf.Write(a, 0, a.Length)
        End Sub
        Public Sub BVarChar(s As String)
            s = If(s, "")
            B(CByte(Math.Min(255, s.Length)))
            Bytes(Encoding.Unicode.GetBytes(If(s.Length > 255, s.Substring(0, 255), s)))
        End Sub
        Public Sub USVarChar(s As String)
            s = If(s, "")
            If s.Length > 32000 Then s = s.Substring(0, 32000)
            U16(s.Length)
            Bytes(Encoding.Unicode.GetBytes(s))
        End Sub

        ''' <summary>Writes a token whose body is prefixed by its 2-byte length.</summary>
        Private Sub Sized(token As Byte, body As TdsWriter)
            B(token)
            U16(CInt(body.Buf.Length))
            Bytes(body.Buf.ToArray())
        End Sub

        Public Sub EnvChange(kind As Byte, newValue As String, oldValue As String)
            Dim w As New TdsWriter()
            w.B(kind) : w.BVarChar(newValue) : w.BVarChar(oldValue)
            Sized(&HE3, w)
        End Sub

        Public Sub EnvChangeBytes(kind As Byte, newValue As Byte(), oldValue As Byte())
            Dim w As New TdsWriter()
            w.B(kind)
            w.B(CByte(newValue.Length)) : w.Bytes(newValue)
            w.B(CByte(oldValue.Length)) : w.Bytes(oldValue)
            Sized(&HE3, w)
        End Sub

        Public Sub LoginAck()
            Dim w As New TdsWriter()
            w.B(1)
            ' The TDS version and the server version in this LOGINACK are fixed bytes, whereas SQL
            ' Server reports the versions it actually runs.
            w.Bytes(New Byte() {&H74, 0, 0, 4})
            w.BVarChar("Microsoft SQL Server")
            w.Bytes(New Byte() {16, 0, 0, 1})
            Sized(&HAD, w)
        End Sub

        Public Sub [Error](number As Integer, cls As Byte, message As String, Optional isInfo As Boolean = False)
            Dim w As New TdsWriter()
            ' State is always 1, the procedure name empty and the line number 1, whereas SQL
            ' Server reports the real state, procedure and line of each error or message.
            w.I32(number) : w.B(1) : w.B(cls)
            w.USVarChar(message)
            w.BVarChar("SQLSTANDIN")
            w.BVarChar("")
            w.I32(1)
            Sized(If(isInfo, CByte(&HAB), CByte(&HAA)), w)
        End Sub

        Public Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
            B(token) : U16(status) : U16(curCmd) : I64(count)
        End Sub

        Public Sub ReturnStatus(v As Integer)
            B(&H79) : I32(v)
        End Sub

        Public Sub ColMetadata(cols As List(Of WireColumn))
            B(&H81)
            U16(cols.Count)
            For Each c In cols
                ' User type is always 0 and the flags are the same for every column, whereas SQL
                ' Server sends each column's own user type, nullability and updatability.
                I32(0)
                U16(&H9) ' nullable, updatable unknown
                Select Case c.Type
                    Case WireType.Int : B(&H26) : B(4)
                    Case WireType.BigInt : B(&H26) : B(8)
                    Case WireType.Bit : B(&H68) : B(1)
                    Case WireType.Float : B(&H6D) : B(8)
                    ' Decimal columns are always declared as precision 38, scale 4, and NVarChar
                    ' and VarBinary always as MAX types, whereas SQL Server sends each column's
                    ' declared precision, scale and length.
                    Case WireType.Decimal : B(&H6A) : B(17) : B(38) : B(4)
                    Case WireType.NVarChar : B(&HE7) : U16(&HFFFF) : Bytes(Collation)
                    Case WireType.VarBinary : B(&HA5) : U16(&HFFFF)
                    Case WireType.Date : B(&H28)
                    Case WireType.DateTime : B(&H6F) : B(8)
                End Select
                BVarChar(c.Name)
            Next
        End Sub

        Private Sub Plp(data As Byte())
            I64(data.Length)
            If data.Length > 0 Then
                I32(data.Length) : Bytes(data)
            End If
            I32(0)
        End Sub

        ''' <summary>Writes one ROW; values are already converted to the column's .NET type (or Nothing).</summary>
        Public Sub Row(cols As List(Of WireColumn), values As Object())
            B(&HD1)
            For i = 0 To cols.Count - 1
                Dim v = values(i)
                Dim t = cols(i).Type
                If v Is Nothing Then
                    Select Case t
                        Case WireType.NVarChar, WireType.VarBinary : I64(-1)
                        Case Else : B(0)
                    End Select
                    Continue For
                End If
                Select Case t
                    Case WireType.Int : B(4) : I32(CInt(v))
                    Case WireType.BigInt : B(8) : I64(CLng(v))
                    Case WireType.Bit : B(1) : B(If(CBool(v), CByte(1), CByte(0)))
                    Case WireType.Float : B(8) : Bytes(BitConverter.GetBytes(CDbl(v)))
                    Case WireType.Decimal
                        Dim d = Math.Round(CDec(v), 4) * 10000D
                        Dim bits = Decimal.GetBits(Decimal.Truncate(d))
                        B(17) : B(If(d < 0, CByte(0), CByte(1)))
                        I32(bits(0)) : I32(bits(1)) : I32(bits(2)) : I32(0)
                    Case WireType.NVarChar : Plp(Encoding.Unicode.GetBytes(CStr(v)))
                    Case WireType.VarBinary : Plp(CType(v, Byte()))
                    Case WireType.Date
                        Dim days = CInt((CDate(v).Date - New Date(1, 1, 1)).TotalDays)
                        B(3) : B(CByte(days And &HFF)) : B(CByte((days >> 8) And &HFF)) : B(CByte((days >> 16) And &HFF))
                    Case WireType.DateTime
                        Dim dt = CDate(v)
                        Dim days = CInt((dt.Date - New Date(1900, 1, 1)).TotalDays)
                        Dim ticks = CInt(Math.Round(dt.TimeOfDay.TotalMilliseconds * 0.3))
                        B(8) : I32(days) : I32(ticks)
                End Select
            Next
        End Sub

        Public Function ToArray() As Byte()
            Return Buf.ToArray()
        End Function
    End Class

    ''' <summary>Reads the little-endian fields of a client message.</summary>
    Public Class TdsReader
        Public ReadOnly Data As Byte()
        Public Pos As Integer

        Public Sub New(d As Byte())
            Data = d
        End Sub
        Public ReadOnly Property AtEnd As Boolean
            Get
                Return Pos >= Data.Length
            End Get
        End Property
        Public Function B() As Byte
            Pos += 1 : Return Data(Pos - 1)
        End Function
        Public Function U16() As Integer
            Pos += 2 : Return Data(Pos - 2) Or (CInt(Data(Pos - 1)) << 8)
        End Function
        Public Function I32() As Integer
            Pos += 4 : Return BitConverter.ToInt32(Data, Pos - 4)
        End Function
        Public Function I64() As Long
            Pos += 8 : Return BitConverter.ToInt64(Data, Pos - 8)
        End Function
        Public Function Bytes(n As Integer) As Byte()
            Dim a(n - 1) As Byte
            Buffer.BlockCopy(Data, Pos, a, 0, n)
            Pos += n
            Return a
        End Function
        Public Function UniStr(chars As Integer) As String
            Dim s = Encoding.Unicode.GetString(Data, Pos, chars * 2)
            Pos += chars * 2
            Return s
        End Function
        Public Function BVarChar() As String
            Return UniStr(B())
        End Function
        Public Sub SkipAllHeaders()
            If Data.Length >= 4 Then
                Dim total = BitConverter.ToInt32(Data, Pos)
                If total >= 4 AndAlso total <= Data.Length - Pos Then Pos += total
            End If
        End Sub
        Public Function Plp() As Byte()
            Dim total = I64()
            If total = -1 Then Return Nothing
            Dim ms As New MemoryStream()
            Do
                Dim n = I32()
                If n = 0 Then Exit Do
                ms.Write(Data, Pos, n) : Pos += n
            Loop
            Return ms.ToArray()
        End Function
    End Class

End Namespace
