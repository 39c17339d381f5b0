' Stand-in for SQL Server: builds the server's TDS tokens (LOGINACK, ENVCHANGE, COLMETADATA, TABNAME,
' COLINFO, ROW, ERROR, DONE...) and sends them to the client split into packets.
Public Class TdsWriter

    Public ReadOnly Buf As New MemoryStream()

    Public Sub B(v As Integer)
        Buf.WriteByte(CByte(v And &HFF))
    End Sub

    Public Sub U16(v As Integer)
        B(v) : B(v >> 8)
    End Sub

    Public Sub I32(v As Integer)
        Buf.Write(BitConverter.GetBytes(v), 0, 4)
    End Sub

    Public Sub I64(v As Long)
        Buf.Write(BitConverter.GetBytes(v), 0, 8)
    End Sub

    Public Sub Bytes(b() As Byte)
        Buf.Write(b, 0, b.Length)
    End Sub

    Public Sub BVarChar(s As String)
        If s Is Nothing Then s = ""
        B(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub UsVarChar(s As String)
        If s Is Nothing Then s = ""
        U16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ' a token whose USHORT length is patched after its body is written
    Public Function BeginLen(token As Integer) As Long
        B(token) : U16(0)
        Return Buf.Position
    End Function

    Public Sub EndLen(start As Long)
        Dim len As Long = Buf.Position - start
        Dim arr() As Byte = Buf.GetBuffer()
        arr(CInt(start) - 2) = CByte(len And &HFF)
        arr(CInt(start) - 1) = CByte((len >> 8) And &HFF)
    End Sub

    Public Sub EnvChange(kind As Integer, newV As String, oldV As String)
        Dim p As Long = BeginLen(&HE3)
        B(kind) : BVarChar(newV) : BVarChar(oldV)
        EndLen(p)
    End Sub

    Public Sub EnvChangeBytes(kind As Integer, newV() As Byte, oldV() As Byte)
        Dim p As Long = BeginLen(&HE3)
        B(kind) : B(newV.Length) : Bytes(newV) : B(oldV.Length) : Bytes(oldV)
        EndLen(p)
    End Sub

    Public Sub LoginAck()
        Dim p As Long = BeginLen(&HAD)
        B(1)
        ' The TDS version (7.4) and the program version are fixed whatever the client's login
        ' asked for, unlike SQL Server, which acknowledges the TDS version it negotiates and its
        ' own build.
        B(&H74) : B(0) : B(0) : B(4)   ' TDS 7.4, high byte first
        BVarChar("Microsoft SQL Server")
        B(11) : B(0) : B(&H8) : B(&H34)
        EndLen(p)
    End Sub

    Public Sub Message(isError As Boolean, number As Integer, cls As Integer, text As String)
        Dim p As Long = BeginLen(If(isError, &HAA, &HAB))
        I32(number) : B(1) : B(cls)
        UsVarChar(text) : BVarChar("LORBEVIK") : BVarChar("") : I32(1)
        EndLen(p)
    End Sub

    Public Const DONE_FINAL As Integer = 0, DONE_MORE As Integer = 1, DONE_ERROR As Integer = 2
    Public Const DONE_COUNT As Integer = &H10, DONE_ATTN As Integer = &H20

    Public Sub Done(token As Integer, status As Integer, curCmd As Integer, count As Long)
        B(token) : U16(status) : U16(curCmd) : I64(count)
    End Sub

    ' sends everything written as one message (packet type 4, tabular result)
    Public Sub Send(s As Stream, packetSize As Integer)
        Dim data() As Byte = Buf.ToArray()
        Dim room As Integer = packetSize - 8
        Dim pos As Integer = 0, id As Integer = 1
        Do
            Dim n As Integer = Math.Min(room, data.Length - pos)
            Dim last As Boolean = pos + n >= data.Length
            Dim pk(n + 7) As Byte
            pk(0) = 4 : pk(1) = CByte(If(last, 1, 0))
            pk(2) = CByte(((n + 8) >> 8) And &HFF) : pk(3) = CByte((n + 8) And &HFF)
            ' The session id is always 51 and the window byte 0, whereas SQL Server puts the
            ' connection's own session id in each packet header.
            pk(4) = 0 : pk(5) = 51 : pk(6) = CByte(id And &HFF) : pk(7) = 0
            Array.Copy(data, pos, pk, 8, n)
            s.Write(pk, 0, pk.Length)
            pos += n : id += 1
            If last Then Exit Do
        Loop
        s.Flush()
        Buf.SetLength(0)
    End Sub

End Class
