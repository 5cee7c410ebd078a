' Stand-in for Microsoft SQL Server, written for this project: TDS packet framing and byte-level
' readers/writers used by the TDS 7.4 server (TdsConnection.vb).

''' <summary>One TDS message (all packets up to the one with the EOM bit).</summary>
Public Class TdsMessage
    Public Type As Byte
    Public Status As Byte   ' status byte of the first packet (reset-connection bits 0x08 / 0x10)
    Public Data As Byte()
End Class

''' <summary>Reads and writes whole TDS messages over a socket stream.</summary>
Public Class TdsPacketStream
    Private ReadOnly _s As Stream
    Private ReadOnly _spid As Integer
    Public PacketSize As Integer = 4096

    Public Sub New(s As Stream, spid As Integer)
        _s = s
        _spid = spid
    End Sub

    ''' <summary>Next message, Nothing when the client has gone. Messages with the ignore bit are skipped.</summary>
    Public Function ReadMessage() As TdsMessage
        Dim hdr(7) As Byte
        Do
            Dim msg As TdsMessage = Nothing
            Dim ms As New MemoryStream()
            Dim ignore = False
            Do
                If Not ReadExact(hdr, 8) Then Return Nothing
                Dim len = (CInt(hdr(2)) << 8) Or hdr(3)
                If len < 8 Then Return Nothing
                Dim body(len - 9) As Byte
                If len > 8 AndAlso Not ReadExact(body, len - 8) Then Return Nothing
                If msg Is Nothing Then msg = New TdsMessage With {.Type = hdr(0), .Status = hdr(1)}
                ms.Write(body, 0, len - 8)
                If (hdr(1) And 2) <> 0 Then ignore = True
                If (hdr(1) And 1) <> 0 Then Exit Do
            Loop
            If Not ignore Then
                msg.Data = ms.ToArray()
                Return msg
            End If
        Loop
    End Function

    Private Function ReadExact(buf As Byte(), count As Integer) As Boolean
        Dim got = 0
        While got < count
            Dim n = _s.Read(buf, got, count - got)
            If n <= 0 Then Return False
            got += n
        End While
        Return True
    End Function

    ''' <summary>Sends data as one message of the given type, split into packets of PacketSize.</summary>
    Public Sub WriteMessage(type As Byte, data As Byte())
        Dim room = PacketSize - 8
        Dim pos = 0
        Dim id As Integer = 1
        Do
            Dim n = Math.Min(room, data.Length - pos)
            Dim last = (pos + n >= data.Length)
            Dim pkt(n + 7) As Byte
            pkt(0) = type
            pkt(1) = If(last, CByte(1), CByte(0))
            pkt(2) = CByte((n + 8) >> 8)
            pkt(3) = CByte((n + 8) And &HFF)
            pkt(4) = CByte((_spid >> 8) And &HFF)
            pkt(5) = CByte(_spid And &HFF)
            pkt(6) = CByte(id And &HFF)
            Buffer.BlockCopy(data, pos, pkt, 8, n)
            _s.Write(pkt, 0, pkt.Length)
            pos += n
            id += 1
            If last Then Exit Do
        Loop
        _s.Flush()
    End Sub
End Class

''' <summary>Little-endian reader over a message body.</summary>
Public Class TdsReader
    Private ReadOnly _d As Byte()
    Public Pos As Integer

    Public Sub New(d As Byte(), Optional start As Integer = 0)
        _d = d
        Pos = start
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= _d.Length
        End Get
    End Property

    Public Function ReadByte() As Byte
        Pos += 1
        Return _d(Pos - 1)
    End Function

    Public Function ReadUInt16() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(_d, Pos - 2)
    End Function

    Public Function ReadInt16() As Short
        Pos += 2
        Return BitConverter.ToInt16(_d, Pos - 2)
    End Function

    Public Function ReadInt32() As Integer
        Pos += 4
        Return BitConverter.ToInt32(_d, Pos - 4)
    End Function

    Public Function ReadUInt32() As UInteger
        Pos += 4
        Return BitConverter.ToUInt32(_d, Pos - 4)
    End Function

    Public Function ReadInt64() As Long
        Pos += 8
        Return BitConverter.ToInt64(_d, Pos - 8)
    End Function

    Public Function ReadUInt64() As ULong
        Pos += 8
        Return BitConverter.ToUInt64(_d, Pos - 8)
    End Function

    Public Function ReadBytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Buffer.BlockCopy(_d, Pos, b, 0, n)
        Pos += n
        Return b
    End Function

    Public Function ReadUnicode(chars As Integer) As String
        Dim s = Encoding.Unicode.GetString(_d, Pos, chars * 2)
        Pos += chars * 2
        Return s
    End Function

    Public Function ReadBVarchar() As String
        Return ReadUnicode(ReadByte())
    End Function

    Public Function ReadRest() As Byte()
        Return ReadBytes(_d.Length - Pos)
    End Function

    ''' <summary>Skips ALL_HEADERS (TDS 7.2+) and returns the transaction descriptor found there (0 if none).</summary>
    Public Function ReadAllHeaders() As Long
        Dim start = Pos
        Dim total = ReadInt32()
        Dim descriptor As Long = 0
        While Pos < start + total
            Dim hStart = Pos
            Dim hLen = ReadInt32()
            Dim hType = ReadUInt16()
            ' Only the transaction descriptor header (type 2) is read. A query notification header
            ' (type 1) is stepped over unread, so it requests nothing here, unlike SQL Server,
            ' which sets up the notification subscription.
            If hType = 2 Then descriptor = ReadInt64()
            Pos = hStart + hLen
        End While
        Pos = start + total
        Return descriptor
    End Function
End Class

''' <summary>Little-endian writer for response tokens.</summary>
Public Class TdsWriter
    Private ReadOnly _ms As New MemoryStream()
    Private ReadOnly _w As BinaryWriter

    Public Sub New()
        _w = New BinaryWriter(_ms)
    End Sub

    Public Sub U8(v As Integer)
        _w.Write(CByte(v And &HFF))
    End Sub

    Public Sub U16(v As Integer)
        _w.Write(CUShort(v And &HFFFF))
    End Sub

    Public Sub I32(v As Integer)
        _w.Write(v)
    End Sub

    Public Sub I64(v As Long)
        _w.Write(v)
    End Sub

    Public Sub F64(v As Double)
        _w.Write(v)
    End Sub

    Public Sub Bytes(b As Byte())
        _w.Write(b)
    End Sub

    ''' <summary>Byte length in characters, then UTF-16.</summary>
    Public Sub BVarchar(s As String)
        If s Is Nothing Then s = ""
        If s.Length > 255 Then s = s.Substring(0, 255)
        U8(s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ''' <summary>UShort length in characters, then UTF-16.</summary>
    Public Sub UsVarchar(s As String)
        If s Is Nothing Then s = ""
        U16(s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub Append(other As TdsWriter)
        Bytes(other.ToArray())
    End Sub

    Public ReadOnly Property Length As Long
        Get
            _w.Flush()
            Return _ms.Length
        End Get
    End Property

    Public Function ToArray() As Byte()
        _w.Flush()
        Return _ms.ToArray()
    End Function
End Class
