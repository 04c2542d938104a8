' SQL Server stand-in: TDS packet layer (MS-TDS 2.2.3): packets in and out, messages split and joined,
' the TLS handshake carried inside PRELOGIN packets, and little helpers to build and read token streams.
Imports System.IO
Imports System.Text

Namespace SqlServerStandIn

    ''' <summary>Reads and writes whole TDS messages over a stream (plain TCP or TLS).</summary>
    Friend Class TdsPacketIO
        Public Stream As Stream
        Public PacketSize As Integer = 4096
        Public Spid As Integer = 51
        Private _packetId As Byte = 1

        Public Sub New(s As Stream)
            Stream = s
        End Sub

        Private Function ReadExact(buf As Byte(), offset As Integer, count As Integer) As Boolean
            While count > 0
                Dim n = Stream.Read(buf, offset, count)
                If n <= 0 Then Return False
                offset += n
                count -= n
            End While
            Return True
        End Function

        ''' <summary>Reads one message (all its packets). Returns Nothing at end of stream. status is the first packet's status.</summary>
        Public Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
            Dim ms As New MemoryStream()
            Dim header(7) As Byte
            Dim first = True
            Do
                If Not ReadExact(header, 0, 8) Then Return Nothing
                Dim len = (CInt(header(2)) << 8) Or header(3)
                If len < 8 Then Return Nothing
                Dim body(len - 9) As Byte
                If len > 8 AndAlso Not ReadExact(body, 0, len - 8) Then Return Nothing
                If first Then
                    type = header(0)
                    status = header(1)
                    first = False
                End If
                ms.Write(body, 0, len - 8)
                If (header(1) And &H1) <> 0 Then Exit Do
                ' An attention message can arrive alone; it is always a single packet
                If header(0) = &H6 Then Exit Do
            Loop
            Return ms.ToArray()
        End Function

        ''' <summary>Sends a message split into packets of the negotiated size.</summary>
        Public Sub WriteMessage(type As Byte, payload As Byte())
            Dim maxBody = PacketSize - 8
            Dim pos = 0
            Dim out As New MemoryStream()
            Do
                Dim n = Math.Min(maxBody, payload.Length - pos)
                Dim last = (pos + n >= payload.Length)
                Dim len = n + 8
                out.WriteByte(type)
                out.WriteByte(If(last, CByte(1), CByte(0)))
                out.WriteByte(CByte((len >> 8) And &HFF))
                out.WriteByte(CByte(len And &HFF))
                out.WriteByte(CByte((Spid >> 8) And &HFF))
                out.WriteByte(CByte(Spid And &HFF))
                out.WriteByte(_packetId)
                out.WriteByte(0)
                out.Write(payload, pos, n)
                _packetId = CByte((_packetId + 1) And &HFF)
                pos += n
                If last Then Exit Do
            Loop
            Dim bytes = out.ToArray()
            Stream.Write(bytes, 0, bytes.Length)
            Stream.Flush()
        End Sub
    End Class

    ''' <summary>The stream under SslStream: while Wrapping, TLS bytes travel as the payload of PRELOGIN (0x12) packets;
    ''' afterwards they pass straight through to the socket.</summary>
    Friend Class TdsTlsCarrierStream
        Inherits Stream

        Private ReadOnly _inner As Stream
        Private _remaining As Integer
        Public Wrapping As Boolean = True

        Public Sub New(inner As Stream)
            _inner = inner
        End Sub

        Public Overrides Function Read(buffer As Byte(), offset As Integer, count As Integer) As Integer
            If Not Wrapping Then Return _inner.Read(buffer, offset, count)
            While _remaining = 0
                Dim header(7) As Byte
                Dim got = 0
                While got < 8
                    Dim n = _inner.Read(header, got, 8 - got)
                    If n <= 0 Then Return 0
                    got += n
                End While
                _remaining = ((CInt(header(2)) << 8) Or header(3)) - 8
            End While
            Dim r = _inner.Read(buffer, offset, Math.Min(count, _remaining))
            If r > 0 Then _remaining -= r
            Return r
        End Function

        Public Overrides Sub Write(buffer As Byte(), offset As Integer, count As Integer)
            If Not Wrapping Then
                _inner.Write(buffer, offset, count)
                Return
            End If
            Dim pos = 0
            Do
                Dim n = Math.Min(4096 - 8, count - pos)
                Dim len = n + 8
                Dim pkt(len - 1) As Byte
                pkt(0) = &H12
                pkt(1) = 1
                pkt(2) = CByte((len >> 8) And &HFF)
                pkt(3) = CByte(len And &HFF)
                pkt(6) = 1
                System.Buffer.BlockCopy(buffer, offset + pos, pkt, 8, n)
                _inner.Write(pkt, 0, len)
                pos += n
            Loop While pos < count
        End Sub

        Public Overrides Sub Flush()
            _inner.Flush()
        End Sub

        Public Overrides ReadOnly Property CanRead As Boolean
            Get
                Return True
            End Get
        End Property
        Public Overrides ReadOnly Property CanSeek As Boolean
            Get
                Return False
            End Get
        End Property
        Public Overrides ReadOnly Property CanWrite As Boolean
            Get
                Return True
            End Get
        End Property
        Public Overrides ReadOnly Property Length As Long
            Get
                Throw New NotSupportedException()
            End Get
        End Property
        Public Overrides Property Position As Long
            Get
                Throw New NotSupportedException()
            End Get
            Set(value As Long)
                Throw New NotSupportedException()
            End Set
        End Property
        Public Overrides Function Seek(offset As Long, origin As SeekOrigin) As Long
            Throw New NotSupportedException()
        End Function
        Public Overrides Sub SetLength(value As Long)
            Throw New NotSupportedException()
        End Sub
    End Class

    ''' <summary>Builds a token stream (little-endian as TDS wants).</summary>
    Friend Class TdsWriter
        Public ReadOnly Buffer As New MemoryStream()

        Public Sub U8(v As Integer)
            Buffer.WriteByte(CByte(v And &HFF))
        End Sub
        Public Sub U16(v As Integer)
            Buffer.WriteByte(CByte(v And &HFF))
            Buffer.WriteByte(CByte((v >> 8) And &HFF))
        End Sub
        Public Sub I32(v As Integer)
            Dim b = BitConverter.GetBytes(v)
            Buffer.Write(b, 0, 4)
        End Sub
        Public Sub U32(v As UInteger)
            Dim b = BitConverter.GetBytes(v)
            Buffer.Write(b, 0, 4)
        End Sub
        Public Sub I64(v As Long)
            Dim b = BitConverter.GetBytes(v)
            Buffer.Write(b, 0, 8)
        End Sub
        Public Sub Bytes(b As Byte())
            Buffer.Write(b, 0, b.Length)
        End Sub
        Public Sub Ucs2(s As String)
            Bytes(Encoding.Unicode.GetBytes(s))
        End Sub
        ''' <summary>B_VARCHAR: a byte count of characters, then UCS-2.</summary>
        Public Sub BVarChar(s As String)
            If s Is Nothing Then s = ""
            If s.Length > 255 Then s = s.Substring(0, 255)
            U8(s.Length)
            Ucs2(s)
        End Sub
        ''' <summary>US_VARCHAR: a ushort count of characters, then UCS-2.</summary>
        Public Sub UsVarChar(s As String)
            If s Is Nothing Then s = ""
            If s.Length > 65535 Then s = s.Substring(0, 65535)
            U16(s.Length)
            Ucs2(s)
        End Sub
        Public ReadOnly Property Position As Integer
            Get
                Return CInt(Buffer.Position)
            End Get
        End Property
        ''' <summary>Writes a ushort at an earlier position (token lengths).</summary>
        Public Sub PatchU16(at As Integer, v As Integer)
            Dim here = Buffer.Position
            Buffer.Position = at
            U16(v)
            Buffer.Position = here
        End Sub
        Public Function ToArray() As Byte()
            Return Buffer.ToArray()
        End Function
    End Class

    ''' <summary>Reads a request message.</summary>
    Friend Class TdsReader
        Public ReadOnly Data As Byte()
        Public Pos As Integer

        Public Sub New(data As Byte(), Optional pos As Integer = 0)
            Me.Data = data
            Me.Pos = pos
        End Sub

        Public ReadOnly Property AtEnd As Boolean
            Get
                Return Pos >= Data.Length
            End Get
        End Property
        Public Function U8() As Byte
            Dim b = Data(Pos)
            Pos += 1
            Return b
        End Function
        Public Function U16() As Integer
            Dim v = CInt(Data(Pos)) Or (CInt(Data(Pos + 1)) << 8)
            Pos += 2
            Return v
        End Function
        Public Function I32() As Integer
            Dim v = BitConverter.ToInt32(Data, Pos)
            Pos += 4
            Return v
        End Function
        Public Function U32() As UInteger
            Dim v = BitConverter.ToUInt32(Data, Pos)
            Pos += 4
            Return v
        End Function
        Public Function I64() As Long
            Dim v = BitConverter.ToInt64(Data, Pos)
            Pos += 8
            Return v
        End Function
        Public Function Bytes(n As Integer) As Byte()
            Dim b(n - 1) As Byte
            System.Buffer.BlockCopy(Data, Pos, b, 0, n)
            Pos += n
            Return b
        End Function
        Public Function Ucs2(chars As Integer) As String
            Dim s = Encoding.Unicode.GetString(Data, Pos, chars * 2)
            Pos += chars * 2
            Return s
        End Function
        Public Function BVarChar() As String
            Return Ucs2(U8())
        End Function
        Public Function UsVarChar() As String
            Return Ucs2(U16())
        End Function
        ''' <summary>Skips ALL_HEADERS (MS-TDS 2.2.5.3) if present.</summary>
        Public Sub SkipAllHeaders()
            If Data.Length - Pos < 4 Then Return
            Dim total = BitConverter.ToInt32(Data, Pos)
            If total >= 4 AndAlso total <= Data.Length - Pos Then Pos += total
        End Sub
    End Class

End Namespace
