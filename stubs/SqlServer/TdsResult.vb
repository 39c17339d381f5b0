' Stand-in for SQL Server: turns a PostgreSQL result set into SQL Server's COLMETADATA, TABNAME,
' COLINFO and ROW tokens (bit, int, bigint, decimal, float, date, datetime, time, nvarchar, varbinary).
Public Class TdsCol
    Public Name As String
    Public Kind As String          ' bit int dec float date datetime time text binary guid
    Public Size As Integer         ' int/float bytes; text/binary: max bytes, -1 = (max)
    Public Prec As Integer = 38
    Public Scale As Integer = -1
    Public Nullable As Boolean = True
    Public TableNum As Integer     ' browse mode: 1-based table, 0 = expression
    Public BaseName As String
    Public IsKey As Boolean
    Public IsIdentity As Boolean

    Public Shared Function FromPg(typeName As String) As TdsCol
        Dim c As New TdsCol()
        Dim t As String = typeName.ToLowerInvariant()
        Dim m As Match = Regex.Match(t, "\((\d+)(?:,\s*(\d+))?\)")
        Dim bare As String = Regex.Replace(t, "\(.*?\)", "").Trim()
        Select Case bare
            Case "boolean" : c.Kind = "bit" : c.Size = 1
            Case "smallint" : c.Kind = "int" : c.Size = 2
            Case "integer", "oid" : c.Kind = "int" : c.Size = 4
            Case "bigint" : c.Kind = "int" : c.Size = 8
            Case "real" : c.Kind = "float" : c.Size = 4
            Case "double precision" : c.Kind = "float" : c.Size = 8
            Case "numeric", "money"
                c.Kind = "dec"
                If m.Success Then
                    c.Prec = Math.Min(38, CInt(m.Groups(1).Value))
                    c.Scale = If(m.Groups(2).Success, CInt(m.Groups(2).Value), 0)
                End If
            Case "date" : c.Kind = "date"
            Case "timestamp without time zone", "timestamp with time zone", "timestamp", "timestamptz" : c.Kind = "datetime"
            Case "time without time zone", "time" : c.Kind = "time"
            Case "bytea" : c.Kind = "binary" : c.Size = -1
            Case "uuid" : c.Kind = "guid"
            Case Else
                c.Kind = "text" : c.Size = -1
                If m.Success AndAlso (bare.StartsWith("character") OrElse bare.StartsWith("varchar")) Then
                    c.Size = Math.Min(8000, 2 * CInt(m.Groups(1).Value))
                End If
        End Select
        Return c
    End Function

    ' what the buffered values need: the scale of a numeric without one, (max) for long values
    Public Sub Fit(rows As List(Of Object()), i As Integer)
        If Kind = "dec" AndAlso Scale < 0 Then
            Dim sc As Integer = 0
            For Each r As Object() In rows
                If TypeOf r(i) Is Decimal Then sc = Math.Max(sc, (Decimal.GetBits(CDec(r(i)))(3) >> 16) And &HFF)
            Next
            Scale = sc
        End If
        If Kind = "text" OrElse Kind = "binary" Then
            For Each r As Object() In rows
                Dim n As Integer = 0
                If TypeOf r(i) Is String Then n = CStr(r(i)).Length * 2
                If TypeOf r(i) Is Byte() Then n = CType(r(i), Byte()).Length
                If Size >= 0 AndAlso n > Size Then Size = If(n > 8000, -1, 8000)
            Next
        End If
    End Sub

    Public Sub WriteMeta(w As TdsWriter)
        w.I32(0)
        Dim flags As Integer = If(Nullable, 1, 0)
        ' updatability "unknown" (0x8) for all but identity columns: SqlClient takes only that bit
        If IsIdentity Then flags = flags Or &H10 Else flags = flags Or &H8
        w.U16(flags)
        Select Case Kind
            Case "bit" : w.B(&H68) : w.B(1)
            Case "int" : w.B(&H26) : w.B(Size)
            Case "float" : w.B(&H6D) : w.B(Size)
            ' TYPE_INFO here gives decimal a fixed length of 17 whatever the precision, and each
            ' value is written in 17 bytes too. SQL Server sends 5, 9, 13 or 17 by precision, for
            ' example 5 for decimal(9,2).
            Case "dec" : w.B(&H6A) : w.B(17) : w.B(Prec) : w.B(Scale)
            Case "date" : w.B(&H28)
            Case "datetime" : w.B(&H6F) : w.B(8)
            Case "time" : w.B(&H29) : w.B(7)
            Case "guid" : w.B(&H24) : w.B(16)
            Case "binary" : w.B(&HA5) : w.U16(If(Size < 0, &HFFFF, Size))
            Case Else
                ' Every text column goes out as nvarchar with the one session collation, whereas
                ' SQL Server sends each column's own collation.
                w.B(&HE7) : w.U16(If(Size < 0, &HFFFF, Size)) : w.Bytes(TdsSession.Collation)
        End Select
        w.BVarChar(Name)
    End Sub

    Private Shared Sub Plp(w As TdsWriter, b() As Byte)
        w.I64(b.Length)
        If b.Length > 0 Then w.I32(b.Length) : w.Bytes(b)
        w.I32(0)
    End Sub

    Private Shared Sub Le(w As TdsWriter, v As Long, n As Integer)
        For k As Integer = 0 To n - 1
            w.B(CInt((v >> (8 * k)) And &HFF))
        Next
    End Sub

    Public Sub WriteValue(w As TdsWriter, v As Object)
        Dim isNull As Boolean = v Is Nothing OrElse v Is DBNull.Value
        Select Case Kind
            Case "text", "binary"
                If isNull Then
                    If Size < 0 Then w.I64(-1) Else w.U16(&HFFFF)
                    Return
                End If
                Dim b() As Byte
                If Kind = "binary" Then
                    b = CType(v, Byte())
                ElseIf TypeOf v Is DateTime Then
                    b = Encoding.Unicode.GetBytes(CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff"))
                ElseIf TypeOf v Is IFormattable Then
                    b = Encoding.Unicode.GetBytes(CType(v, IFormattable).ToString(Nothing, Globalization.CultureInfo.InvariantCulture))
                Else
                    b = Encoding.Unicode.GetBytes(v.ToString())
                End If
                If Size < 0 Then Plp(w, b) Else w.U16(b.Length) : w.Bytes(b)
                Return
        End Select
        If isNull Then w.B(0) : Return
        Select Case Kind
            Case "bit" : w.B(1) : w.B(If(CBool(v), 1, 0))
            Case "int" : w.B(Size) : Le(w, CLng(v), Size)
            Case "float"
                w.B(Size)
                If Size = 4 Then w.Bytes(BitConverter.GetBytes(CSng(v))) Else w.Bytes(BitConverter.GetBytes(CDbl(v)))
            Case "dec"
                Dim d As Decimal = Math.Round(CDec(v), Math.Min(Scale, 28), MidpointRounding.AwayFromZero)
                Dim bits() As Integer = Decimal.GetBits(d)
                Dim mag As New System.Numerics.BigInteger(New Byte() {}.Concat(BitConverter.GetBytes(bits(0))).Concat(BitConverter.GetBytes(bits(1))).Concat(BitConverter.GetBytes(bits(2))).Concat(New Byte() {0}).ToArray())
                Dim sc As Integer = (bits(3) >> 16) And &HFF
                mag *= System.Numerics.BigInteger.Pow(10, Scale - sc)
                Dim mb() As Byte = mag.ToByteArray()
                w.B(17) : w.B(If(d < 0, 0, 1))
                For k As Integer = 0 To 15
                    w.B(If(k < mb.Length, mb(k), 0))
                Next
            Case "date"
                w.B(3) : Le(w, CDate(v).Date.Ticks \ TimeSpan.TicksPerDay, 3)
            Case "datetime"
                Dim dt As DateTime = CDate(v)
                Dim ticks As Long = CLng(Math.Round(dt.TimeOfDay.TotalMilliseconds * 0.3))
                ' A time of 23:59:59.999 gives round(86399999 × 0.3) = 25920000, which is clamped
                ' to 25919999 so it stays 23:59:59.997 of the same day. SQL Server's datetime
                ' rounds it up to midnight of the next day.
                If ticks > 25919999 Then ticks = 25919999
                w.B(8) : w.I32(CInt((dt.Date - TdsValues.Epoch1900).TotalDays)) : Le(w, ticks, 4)
            Case "time"
                Dim ts As TimeSpan = If(TypeOf v Is TimeSpan, CType(v, TimeSpan), If(TypeOf v Is TimeOnly, CType(v, TimeOnly).ToTimeSpan(), CDate(v).TimeOfDay))
                w.B(5) : Le(w, ts.Ticks, 5)
            Case "guid" : w.B(16) : w.Bytes(CType(v, Guid).ToByteArray())
        End Select
    End Sub
End Class
