' Stand-in for SQL Server: reads the typed parameter values SqlClient sends in an RPC request and writes
' PostgreSQL values back in SQL Server's types (TYPE_INFO and ROW values of MS-TDS).
Public Class TdsReader
    Public Data() As Byte
    Public Pos As Integer

    Public Sub New(d() As Byte, Optional p As Integer = 0)
        Data = d : Pos = p
    End Sub

    Public Function U8() As Integer
        Pos += 1 : Return Data(Pos - 1)
    End Function

    Public Function U16() As Integer
        Pos += 2 : Return Data(Pos - 2) Or (CInt(Data(Pos - 1)) << 8)
    End Function

    Public Function I32() As Integer
        Pos += 4 : Return BitConverter.ToInt32(Data, Pos - 4)
    End Function

    Public Function Take(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Array.Copy(Data, Pos, b, 0, n) : Pos += n
        Return b
    End Function

    Public Function Ucs(chars As Integer) As String
        Dim s As String = Encoding.Unicode.GetString(Data, Pos, chars * 2)
        Pos += chars * 2 : Return s
    End Function

    Public Function UIntN(n As Integer) As Long
        Dim v As Long = 0
        For k As Integer = n - 1 To 0 Step -1
            v = (v << 8) Or Data(Pos + k)
        Next
        Pos += n : Return v
    End Function
End Class

' one RPC parameter: name, the value as .NET object (DBNull for NULL) and what kind it came as
Public Class TdsParam
    Public Name As String
    Public Value As Object
    Public Kind As String    ' text, int, bit, dec, float, date, datetime, time, binary, guid
End Class

Public Module TdsValues

    Public ReadOnly Epoch1900 As New DateTime(1900, 1, 1)

    Private Function TextEncoding(coll() As Byte) As Encoding
        ' Only the LCID is used and the SortId byte of the collation is ignored, whereas SQL
        ' Server takes the code page of a SQL collation from its sort order.
        Dim lcid As Integer = (coll(0) Or (CInt(coll(1)) << 8) Or (CInt(coll(2) And &HF) << 16))
        Try
            Return Encoding.GetEncoding(New Globalization.CultureInfo(lcid).TextInfo.ANSICodePage)
        Catch
            Return Encoding.GetEncoding(1256)
        End Try
    End Function

    Private Function ReadPlp(r As TdsReader) As Byte()
        Dim total As Long = BitConverter.ToInt64(r.Data, r.Pos) : r.Pos += 8
        If total = -1 Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n As Integer = r.I32()
            If n = 0 Then Exit Do
            ms.Write(r.Data, r.Pos, n) : r.Pos += n
        Loop
        Return ms.ToArray()
    End Function

    Private Function TimeOf(r As TdsReader, scale As Integer) As TimeSpan
        Dim n As Integer = If(scale <= 2, 3, If(scale <= 4, 4, 5))
        Dim v As Long = r.UIntN(n)
        For k As Integer = scale To 6
            v *= 10
        Next
        Return TimeSpan.FromTicks(v)
    End Function

    Private Function DateOf(r As TdsReader) As DateTime
        Return New DateTime(r.UIntN(3) * TimeSpan.TicksPerDay)
    End Function

    Public Function ReadParam(r As TdsReader) As TdsParam
        Dim p As New TdsParam()
        p.Name = r.Ucs(r.U8())
        r.U8()   ' status flags
        Dim t As Integer = r.U8()
        Dim v As Object = DBNull.Value
        Select Case t
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24, &H30, &H32, &H34, &H38, &H7F, &H3B, &H3E, &H3A, &H3D, &H3C, &H7A
                Dim fixedLen As Integer = -1
                Select Case t
                    Case &H30, &H32 : fixedLen = 1
                    Case &H34 : fixedLen = 2
                    Case &H38, &H3B, &H3A, &H7A : fixedLen = 4
                    Case &H7F, &H3E, &H3D, &H3C : fixedLen = 8
                    Case Else : r.U8()
                End Select
                Dim n As Integer = If(fixedLen >= 0, fixedLen, r.U8())
                Dim kind As String = "int"
                Select Case t
                    Case &H68, &H32 : kind = "bit"
                    Case &H6D, &H3B, &H3E : kind = "float"
                    Case &H6E, &H3C, &H7A : kind = "dec"
                    Case &H6F, &H3A, &H3D : kind = "datetime"
                    Case &H24 : kind = "guid"
                End Select
                p.Kind = kind
                If n > 0 Then
                    Select Case kind
                        Case "int"
                            Dim x As Long = r.UIntN(n)
                            Select Case n
                                Case 2 : v = CShort(If(x > 32767, x - 65536, x))
                                Case 4 : v = CInt(If(x > Integer.MaxValue, x - 4294967296L, x))
                                Case 8 : v = x
                                Case Else : v = CByte(x)
                            End Select
                        Case "bit" : v = r.U8() <> 0
                        Case "float"
                            If n = 4 Then v = CDbl(BitConverter.ToSingle(r.Data, r.Pos)) Else v = BitConverter.ToDouble(r.Data, r.Pos)
                            r.Pos += n
                        Case "dec"
                            If n = 4 Then
                                v = CDec(r.I32()) / 10000D
                            Else
                                Dim hi As Long = r.I32()
                                Dim lo As Long = r.UIntN(4)
                                v = CDec((hi << 32) Or lo) / 10000D
                            End If
                        Case "datetime"
                            If n = 4 Then
                                Dim days As Integer = r.U16(), mins As Integer = r.U16()
                                v = Epoch1900.AddDays(days).AddMinutes(mins)
                            Else
                                Dim days As Integer = r.I32(), ticks As Long = r.UIntN(4)
                                v = Epoch1900.AddDays(days).AddMilliseconds(Math.Round(ticks * 10 / 3.0))
                            End If
                        Case "guid" : v = New Guid(r.Take(16))
                    End Select
                End If
            Case &H6A, &H6C
                r.U8() : r.U8()
                Dim scale As Integer = r.U8()
                Dim n As Integer = r.U8()
                p.Kind = "dec"
                If n > 0 Then
                    Dim positive As Boolean = r.U8() = 1
                    Dim m() As Byte = r.Take(n - 1)
                    Dim b12(11) As Byte
                    Array.Copy(m, b12, Math.Min(12, m.Length))
                    v = New Decimal(BitConverter.ToInt32(b12, 0), BitConverter.ToInt32(b12, 4), BitConverter.ToInt32(b12, 8), Not positive, CByte(Math.Min(scale, 28)))
                End If
            Case &H28
                p.Kind = "date"
                If r.U8() > 0 Then v = DateOf(r)
            Case &H29, &H2A, &H2B
                Dim scale As Integer = r.U8()
                p.Kind = If(t = &H29, "time", "datetime")
                If r.U8() > 0 Then
                    Dim tm As TimeSpan = TimeOf(r, scale)
                    If t = &H29 Then
                        v = tm
                    Else
                        v = DateOf(r).Add(tm)
                        ' The offset of a datetimeoffset is read and dropped, leaving the UTC date
                        ' and time. SQL Server keeps the offset with the value.
                        If t = &H2B Then r.U16()
                    End If
                End If
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                Dim maxLen As Integer = r.U16()
                Dim coll() As Byte = Nothing
                If t <> &HA5 AndAlso t <> &HAD Then coll = r.Take(5)
                Dim raw() As Byte
                If maxLen = &HFFFF Then
                    raw = ReadPlp(r)
                Else
                    Dim n As Integer = r.U16()
                    raw = If(n = &HFFFF, Nothing, r.Take(n))
                End If
                p.Kind = If(coll Is Nothing, "binary", "text")
                If raw IsNot Nothing Then
                    If coll Is Nothing Then
                        v = raw
                    ElseIf t = &HE7 OrElse t = &HEF Then
                        v = Encoding.Unicode.GetString(raw)
                    Else
                        v = TextEncoding(coll).GetString(raw)
                    End If
                End If
            ' Types without a case here, such as xml, sql_variant or table-valued parameters,
            ' throw and fail the whole RPC, whereas SQL Server accepts them.
            Case Else
                Throw New NotSupportedException("parameter type 0x" & Hex(t) & " is not supported")
        End Select
        p.Value = v
        Return p
    End Function

    ' a parameter for PostgreSQL: as untyped text (PostgreSQL infers the type from where it stands, as
    ' SQL Server converts), or typed when asked (where the place gives no type)
    Public Function PgParam(p As TdsParam, typed As Boolean) As NpgsqlParameter
        Dim np As New NpgsqlParameter()
        np.ParameterName = p.Name.TrimStart("@"c)
        If p.Kind = "binary" Then
            np.NpgsqlDbType = NpgsqlDbType.Bytea
            np.Value = p.Value
            Return np
        End If
        If typed Then
            Select Case p.Kind
                Case "int" : np.NpgsqlDbType = If(TypeOf p.Value Is Long, NpgsqlDbType.Bigint, NpgsqlDbType.Integer)
                Case "bit" : np.NpgsqlDbType = NpgsqlDbType.Boolean
                Case "dec" : np.NpgsqlDbType = NpgsqlDbType.Numeric
                Case "float" : np.NpgsqlDbType = NpgsqlDbType.Double
                Case "date" : np.NpgsqlDbType = NpgsqlDbType.Date
                Case "datetime" : np.NpgsqlDbType = NpgsqlDbType.Timestamp
                Case "time" : np.NpgsqlDbType = NpgsqlDbType.Time
                Case "guid" : np.NpgsqlDbType = NpgsqlDbType.Uuid
                Case Else : np.NpgsqlDbType = NpgsqlDbType.Text
            End Select
            If TypeOf p.Value Is Byte OrElse TypeOf p.Value Is Short Then np.Value = CInt(p.Value) Else np.Value = p.Value
            Return np
        End If
        np.NpgsqlDbType = NpgsqlDbType.Unknown
        Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
        Dim v As Object = p.Value
        If v Is DBNull.Value Then
            np.Value = DBNull.Value
        ElseIf TypeOf v Is Boolean Then
            np.Value = If(CBool(v), "1", "0")
        ElseIf TypeOf v Is DateTime Then
            np.Value = CDate(v).ToString(If(p.Kind = "date", "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss.fffffff"), inv)
        ElseIf TypeOf v Is TimeSpan Then
            np.Value = CType(v, TimeSpan).ToString("hh\:mm\:ss\.fffffff", inv)
        ElseIf TypeOf v Is Double Then
            np.Value = CDbl(v).ToString("R", inv)
        ElseIf TypeOf v Is IFormattable Then
            np.Value = CType(v, IFormattable).ToString(Nothing, inv)
        Else
            np.Value = v.ToString()
        End If
        Return np
    End Function

End Module
