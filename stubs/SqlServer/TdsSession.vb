' Stand-in for SQL Server: one client connection. PRELOGIN, LOGIN7, SQL batches and RPC sp_executesql,
' each statement translated from T-SQL and run on its own PostgreSQL connection; browse mode (key
' information for SqlCommandBuilder), SET FMTONLY, the reset flag of a pooled connection, attention, and
' local transactions (BEGIN/COMMIT/ROLLBACK on that connection, each statement in it under a savepoint, so
' an error leaves the transaction usable as in SQL Server).
Public Class TdsSession

    ' Arabic_CI_AS: LCID 0x0401, ignore case, kana and width
    Public Shared ReadOnly Collation() As Byte = {&H1, &H4, &HD0, &H0, &H0}

    Private ReadOnly client As TcpClient
    Private stream As NetworkStream
    Private packetSize As Integer = 4096
    Private pg As NpgsqlConnection
    Private tr As TSqlTranslator
    Private Shared ReadOnly Trace As Boolean = Environment.GetEnvironmentVariable("TDS_TRACE") = "1"
    Private browse, fmtOnly, noCount, resetAck, inTran As Boolean

    Public Sub New(c As TcpClient)
        client = c
    End Sub

    Private Function ReadFull(b() As Byte, n As Integer) As Boolean
        Dim got As Integer = 0
        While got < n
            Dim k As Integer = stream.Read(b, got, n - got)
            If k <= 0 Then Return False
            got += k
        End While
        Return True
    End Function

    ' one message: packet type, the status of its first packet, the payload of all its packets
    Private Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim ms As New MemoryStream()
        Dim h(7) As Byte
        Dim first As Boolean = True
        Do
            If Not ReadFull(h, 8) Then Return Nothing
            Dim len As Integer = (CInt(h(2)) << 8) Or h(3)
            Dim body(len - 9) As Byte
            If len > 8 AndAlso Not ReadFull(body, len - 8) Then Return Nothing
            If first Then type = h(0) : status = h(1) : first = False
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) <> 0 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Public Sub Run()
        Try
            stream = client.GetStream()
            Do
                Dim type, status As Integer
                Dim data() As Byte = ReadMessage(type, status)
                If data Is Nothing Then Exit Do
                If Trace Then Console.WriteLine("message type " & type & " status " & status)
                ' Both reset bits roll back an open transaction here, including 0x10, with which
                ' SQL Server resets the session but keeps the transaction. Only the three option
                ' flags are cleared, whereas a SQL Server reset also drops temporary tables and
                ' resets other session state.
                If (status And &H18) <> 0 Then
                    browse = False : fmtOnly = False : noCount = False : resetAck = True
                    If inTran Then PgRun("ROLLBACK") : inTran = False
                End If
                Select Case type
                    Case &H12 : PreLogin()
                    Case &H10 : If Not Login(data) Then Exit Do
                    Case &H1 : Batch(data)
                    Case &H3 : Rpc(data)
                    Case &HE : Tm(data)
                    ' Attention is read only between requests, so it cancels nothing here: the
                    ' previous request has already run to its end. SQL Server stops the request
                    ' that is running.
                    Case &H6
                        Dim w As New TdsWriter()
                        w.Done(&HFD, TdsWriter.DONE_ATTN, 0, 0)
                        w.Send(stream, packetSize)
                    Case Else
                        Dim w As New TdsWriter()
                        w.Message(True, 40000, 16, "request type " & type & " is not supported")
                        w.Done(&HFD, TdsWriter.DONE_ERROR, 0, 0)
                        w.Send(stream, packetSize)
                End Select
            Loop
        Catch ex As Exception
            Console.Error.WriteLine("session: " & ex.Message)
        Finally
            If pg IsNot Nothing Then pg.Dispose()
            client.Close()
        End Try
    End Sub

    Private Sub PreLogin()
        ' VERSION, ENCRYPTION (2: not supported), INSTOPT, THREADID, MARS, terminator; offsets big-endian
        Dim opts() As Byte = {0, 0, 26, 0, 6, 1, 0, 32, 0, 1, 2, 0, 33, 0, 1, 3, 0, 34, 0, 4, 4, 0, 38, 0, 1, &HFF}
        Dim vals() As Byte = {11, 0, 8, &H34, 0, 0, 2, 0, 0, 0, 0, 0, 0}
        Dim w As New TdsWriter()
        w.Bytes(opts) : w.Bytes(vals)
        w.Send(stream, packetSize)
    End Sub

    Private Function LoginString(d() As Byte, at As Integer) As String
        Dim off As Integer = d(at) Or (CInt(d(at + 1)) << 8)
        Dim n As Integer = d(at + 2) Or (CInt(d(at + 3)) << 8)
        Return Encoding.Unicode.GetString(d, off, n * 2)
    End Function

    Private Function Login(d() As Byte) As Boolean
        Dim w As New TdsWriter()
        Dim user As String = LoginString(d, 40)
        Dim off As Integer = d(44) Or (CInt(d(45)) << 8)
        Dim n As Integer = d(46) Or (CInt(d(47)) << 8)
        Dim pw(n * 2 - 1) As Byte
        For k As Integer = 0 To n * 2 - 1
            Dim x As Integer = d(off + k) Xor &HA5
            pw(k) = CByte(((x << 4) And &HF0) Or (x >> 4))
        Next
        Dim password As String = Encoding.Unicode.GetString(pw)
        Dim db As String = LoginString(d, 68)
        If db = "" Then db = Program.Opt_db
        If Not String.Equals(user, Program.Opt_user, StringComparison.OrdinalIgnoreCase) OrElse password <> Program.Opt_password Then
            w.Message(True, 18456, 14, "Login failed for user '" & user & "'.")
            w.Done(&HFD, TdsWriter.DONE_ERROR, 0, 0)
            w.Send(stream, packetSize)
            Return False
        End If
        If Not String.Equals(db, Program.Opt_db, StringComparison.OrdinalIgnoreCase) Then
            w.Message(True, 4060, 11, "Cannot open database """ & db & """ requested by the login. The login failed.")
            w.Done(&HFD, TdsWriter.DONE_ERROR, 0, 0)
            w.Send(stream, packetSize)
            Return False
        End If
        Try
            pg = New NpgsqlConnection(Program.Opt_pg & ";Database=" & Program.Opt_db)
            pg.Open()
            Using cmd As New NpgsqlCommand("SET DateStyle = 'ISO, MDY'", pg)
                cmd.ExecuteNonQuery()
            End Using
            tr = New TSqlTranslator(pg)
        Catch ex As Exception
            w.Message(True, 4060, 11, "Cannot open database """ & db & """: " & ex.Message)
            w.Done(&HFD, TdsWriter.DONE_ERROR, 0, 0)
            w.Send(stream, packetSize)
            Return False
        End Try
        Dim requested As Integer = BitConverter.ToInt32(d, 8)
        If requested >= 512 AndAlso requested <= 32767 Then packetSize = requested
        w.EnvChange(1, Program.Opt_db, "master")
        w.Message(False, 5701, 0, "Changed database context to '" & Program.Opt_db & "'.")
        w.EnvChangeBytes(7, Collation, New Byte() {})
        w.EnvChange(2, "us_english", "")
        w.LoginAck()
        w.EnvChange(4, CStr(packetSize), "4096")
        If (d(27) And &H10) <> 0 Then w.B(&HAE) : w.B(&HFF)   ' FEATUREEXTACK: none taken
        w.Done(&HFD, TdsWriter.DONE_FINAL, 0, 0)
        w.Send(stream, packetSize)
        Return True
    End Function

    Private Shared Function SkipHeaders(d() As Byte) As Integer
        If d.Length >= 4 Then
            Dim total As Integer = BitConverter.ToInt32(d, 0)
            If total >= 4 AndAlso total <= d.Length Then Return total
        End If
        Return 0
    End Function

    Private Sub Batch(d() As Byte)
        Dim p As Integer = SkipHeaders(d)
        Dim sql As String = Encoding.Unicode.GetString(d, p, d.Length - p)
        Dim w As New TdsWriter()
        Execute(w, sql, New List(Of TdsParam)(), False)
        w.Send(stream, packetSize)
    End Sub

    ' transaction manager request: 5 begins, 7 commits, 8 rolls back; one descriptor serves
    Private Sub Tm(d() As Byte)
        Dim p As Integer = SkipHeaders(d)
        Dim kind As Integer = d(p) Or (CInt(d(p + 1)) << 8)
        Dim desc() As Byte = BitConverter.GetBytes(1L)
        Dim w As New TdsWriter()
        Dim done As Integer = TdsWriter.DONE_FINAL
        Select Case kind
            ' The isolation level and transaction name in a begin request are ignored, and the
            ' descriptor is always 1. SQL Server applies the level and hands out a new descriptor
            ' for each transaction. Save requests (9) fall to the error below, though SQL Server
            ' accepts them.
            Case 5
                PgRun("BEGIN") : inTran = True
                w.EnvChangeBytes(8, desc, New Byte() {})
            Case 7, 8
                PgRun(If(kind = 7, "COMMIT", "ROLLBACK")) : inTran = False
                w.EnvChangeBytes(kind + 2, New Byte() {}, desc)
            Case Else
                w.Message(True, 40000, 16, "transaction request " & kind & " is not supported")
                done = TdsWriter.DONE_ERROR
        End Select
        w.Done(&HFD, done, 0, 0)
        w.Send(stream, packetSize)
    End Sub

    Private Sub PgRun(sql As String)
        Using cmd As New NpgsqlCommand(sql, pg)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub Rpc(d() As Byte)
        Dim r As New TdsReader(d, SkipHeaders(d))
        Dim w As New TdsWriter()
        Dim nameLen As Integer = r.U16()
        Dim proc As String
        If nameLen = &HFFFF Then
            Dim id As Integer = r.U16()
            ' Procedure IDs other than 10, such as 11 for sp_prepare or 12 for sp_execute, end as
            ' #id and get error 2812, though SQL Server runs them.
            proc = If(id = 10, "sp_executesql", "#" & id)
        Else
            proc = r.Ucs(nameLen)
        End If
        r.U16()   ' option flags
        Dim ps As New List(Of TdsParam)()
        Try
            ' Reading stops at the batch separator, so later RPCs batched in the same message are
            ' never run or answered, whereas SQL Server runs each one.
            While r.Pos < d.Length AndAlso d(r.Pos) <> &HFF AndAlso d(r.Pos) <> &H80
                ps.Add(ReadParam(r))
            End While
        Catch ex As Exception
            w.Message(True, 8016, 16, ex.Message)
            w.Done(&HFE, TdsWriter.DONE_ERROR, 0, 0)
            w.Send(stream, packetSize)
            Return
        End Try
        If proc.ToLowerInvariant().EndsWith("sp_executesql") AndAlso ps.Count > 0 Then
            ' No RETURNVALUE tokens are written, so output parameters of sp_executesql come back
            ' unset, unlike SQL Server.
            Execute(w, CStr(ps(0).Value), ps.Skip(2).ToList(), True)
        ElseIf proc.ToLowerInvariant().EndsWith("sp_reset_connection") Then
            browse = False : fmtOnly = False : noCount = False
            w.B(&H79) : w.I32(0)
            w.Done(&HFE, TdsWriter.DONE_FINAL, 0, 0)
        Else
            w.Message(True, 2812, 16, "Could not find stored procedure '" & proc & "'.")
            w.Done(&HFE, TdsWriter.DONE_ERROR, 0, 0)
        End If
        w.Send(stream, packetSize)
    End Sub

    Private Shared ReadOnly SetRx As New Regex("\bSET\s+(FMTONLY|NO_BROWSETABLE|NOCOUNT)\s+(ON|OFF)\s*;?", RegexOptions.IgnoreCase)

    ' runs one T-SQL batch (or the statement of sp_executesql) and writes its results
    Private Sub Execute(w As TdsWriter, tsql As String, ps As List(Of TdsParam), inProc As Boolean)
        If resetAck Then w.EnvChangeBytes(18, New Byte() {}, New Byte() {}) : resetAck = False
        Dim doneTok As Integer = If(inProc, &HFF, &HFD)
        ' SET inside sp_executesql lasts until the end of that call, as in SQL Server
        Dim saved() As Boolean = {browse, fmtOnly, noCount}
        ' session options: those before the statements take effect for them, the rest after
        Dim sets As MatchCollection = SetRx.Matches(tsql)
        Dim body As String = SetRx.Replace(tsql, " ")
        Dim lead As Integer = 0
        Dim after As New List(Of Match)()
        For Each m As Match In sets
            If tsql.Substring(lead, m.Index - lead).Trim() = "" Then
                ApplySet(m) : lead = m.Index + m.Length
            Else
                after.Add(m)
            End If
        Next
        Dim failed As Boolean = False
        If body.Trim() <> "" Then failed = Not RunPg(w, tsql, body, ps, doneTok)
        ' SETs that follow a statement take effect only after the whole batch. In "SELECT 1; SET
        ' NOCOUNT ON; SELECT 2" both counts are still sent, where SQL Server would leave out the
        ' second.
        For Each m As Match In after
            ApplySet(m)
        Next
        If inProc Then
            browse = saved(0) : fmtOnly = saved(1) : noCount = saved(2)
            w.B(&H79) : w.I32(If(failed, -6, 0))
            w.Done(&HFE, If(failed, TdsWriter.DONE_ERROR, TdsWriter.DONE_FINAL), 0, 0)
        Else
            w.Done(&HFD, If(failed, TdsWriter.DONE_ERROR, TdsWriter.DONE_FINAL), 0, 0)
        End If
    End Sub

    Private Sub ApplySet(m As Match)
        Dim onV As Boolean = m.Groups(2).Value.ToUpperInvariant() = "ON"
        Select Case m.Groups(1).Value.ToUpperInvariant()
            Case "FMTONLY" : fmtOnly = onV
            Case "NO_BROWSETABLE" : browse = onV
            Case "NOCOUNT" : noCount = onV
        End Select
    End Sub

    Private Function RunPg(w As TdsWriter, tsql As String, body As String, ps As List(Of TdsParam), doneTok As Integer) As Boolean
        Dim sql As String
        Try
            sql = tr.Translate(body)
        Catch ex As Exception
            w.Message(True, 102, 15, ex.Message)
            Return False
        End Try
        If sql.Trim() = "" Then Return True
        Dim words As Dictionary(Of String, String) = TdsNames.Words(tsql)
        If Trace Then Console.WriteLine("sql: " & sql & " | " & String.Join(", ", ps.Select(Function(p) p.Name & "=" & Convert.ToString(p.Value))))
        For attempt As Integer = 0 To 1
            Dim mark As Long = w.Buf.Length
            If inTran Then PgRun("SAVEPOINT tds")
            Try
                Using cmd As New NpgsqlCommand(sql, pg)
                    For Each p As TdsParam In ps
                        cmd.Parameters.Add(PgParam(p, attempt = 1))
                    Next
                    If attempt = 0 Then tr.FitEmpty(cmd)
                    Dim beh As Data.CommandBehavior = If(fmtOnly, Data.CommandBehavior.SchemaOnly Or Data.CommandBehavior.KeyInfo, Data.CommandBehavior.Default)
                    Using rd As NpgsqlDataReader = cmd.ExecuteReader(beh)
                        Do
                            If rd.FieldCount > 0 Then WriteResult(w, rd, words, doneTok)
                        Loop While rd.NextResult()
                        rd.Close()
                        If rd.RecordsAffected >= 0 AndAlso Not noCount Then
                            w.Done(doneTok, TdsWriter.DONE_MORE Or TdsWriter.DONE_COUNT, &HC5, rd.RecordsAffected)
                        End If
                    End Using
                End Using
                If inTran Then PgRun("RELEASE SAVEPOINT tds")
                Return True
            Catch ex As PostgresException When attempt = 0 AndAlso ps.Count > 0 AndAlso (ex.SqlState = "42P18" OrElse ex.SqlState = "42P08" OrElse ex.SqlState = "42725" OrElse ex.SqlState = "42883")
                w.Buf.SetLength(mark)   ' untyped parameters gave PostgreSQL no type: again, typed
                If inTran Then PgRun("ROLLBACK TO SAVEPOINT tds")
            Catch ex As Exception
                If inTran Then PgRun("ROLLBACK TO SAVEPOINT tds")
                Dim num As Integer = 50000
                Dim pe As PostgresException = TryCast(ex, PostgresException)
                If pe IsNot Nothing Then
                    Select Case pe.SqlState
                        Case "23505" : num = 2627
                        Case "23503" : num = 547
                        Case "23502" : num = 515
                        Case "42P01" : num = 208
                        Case "42703" : num = 207
                        Case "42601" : num = 102
                        Case "22P02", "22007", "22008" : num = 245
                        Case "22012" : num = 8134
                    End Select
                End If
                Console.Error.WriteLine("error: " & ex.Message & " | " & sql)
                w.Buf.SetLength(mark)
                ' Every error goes out with severity 16 and PostgreSQL's own text. SQL Server
                ' words these messages differently and gives 2627 severity 14.
                w.Message(True, num, 16, If(pe IsNot Nothing, pe.MessageText, ex.Message))
                Return False
            End Try
        Next
        Return False
    End Function

    Private Sub WriteResult(w As TdsWriter, rd As NpgsqlDataReader, words As Dictionary(Of String, String), doneTok As Integer)
        Dim n As Integer = rd.FieldCount
        Dim cols As New List(Of TdsCol)()
        For i As Integer = 0 To n - 1
            Dim c As TdsCol = TdsCol.FromPg(rd.GetDataTypeName(i))
            c.Name = TdsNames.Spell(rd.GetName(i), words)
            cols.Add(c)
        Next
        Dim tables As New List(Of String)()
        If browse Then
            Dim schema = rd.GetColumnSchema()
            For i As Integer = 0 To n - 1
                Dim s = schema(i)
                If Not String.IsNullOrEmpty(s.BaseTableName) AndAlso Not String.IsNullOrEmpty(s.BaseColumnName) Then
                    Dim t As String = TdsNames.Spell(s.BaseTableName, words)
                    Dim k As Integer = tables.FindIndex(Function(x) String.Equals(x, t, StringComparison.OrdinalIgnoreCase))
                    If k < 0 Then tables.Add(t) : k = tables.Count - 1
                    cols(i).TableNum = k + 1
                    cols(i).BaseName = TdsNames.Spell(s.BaseColumnName, words)
                    cols(i).IsKey = s.IsKey.GetValueOrDefault()
                    cols(i).IsIdentity = s.IsAutoIncrement.GetValueOrDefault() OrElse s.IsIdentity.GetValueOrDefault()
                    cols(i).Nullable = s.AllowDBNull.GetValueOrDefault(True)
                End If
            Next
        End If
        Dim rows As New List(Of Object())()
        While rd.Read()
            Dim r(n - 1) As Object
            For i As Integer = 0 To n - 1
                r(i) = rd.GetValue(i)
                If TypeOf r(i) Is DateOnly Then r(i) = CType(r(i), DateOnly).ToDateTime(TimeOnly.MinValue)
                If TypeOf r(i) Is TimeOnly Then r(i) = CType(r(i), TimeOnly).ToTimeSpan()
            Next
            rows.Add(r)
        End While
        For i As Integer = 0 To n - 1
            cols(i).Fit(rows, i)
        Next
        w.B(&H81) : w.U16(n)
        For Each c As TdsCol In cols
            c.WriteMeta(w)
        Next
        If browse Then
            Dim p As Long = w.BeginLen(&HA4)
            For Each t As String In tables
                w.B(1) : w.UsVarChar(t)
            Next
            w.EndLen(p)
            p = w.BeginLen(&HA5)
            For i As Integer = 0 To n - 1
                Dim c As TdsCol = cols(i)
                Dim st As Integer = If(c.TableNum = 0, &H4, 0) Or If(c.IsKey, &H8, 0)
                Dim diff As Boolean = c.TableNum > 0 AndAlso c.BaseName <> c.Name
                If diff Then st = st Or &H20
                w.B(i + 1) : w.B(c.TableNum) : w.B(st)
                If diff Then w.BVarChar(c.BaseName)
            Next
            w.EndLen(p)
        End If
        For Each r As Object() In rows
            w.B(&HD1)
            For i As Integer = 0 To n - 1
                cols(i).WriteValue(w, r(i))
            Next
        Next
        w.Done(doneTok, TdsWriter.DONE_MORE Or If(noCount, 0, TdsWriter.DONE_COUNT), &HC1, rows.Count)
    End Sub

End Class
