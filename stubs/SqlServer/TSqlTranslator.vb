' Stand-in for SQL Server (part of the SQL Server stand-in, stubs/SqlServer): turns the T-SQL that the
' program and its schema script send into PostgreSQL text, and creates the database from that script.
'
' Names: identifiers go to PostgreSQL unquoted ([AccID] -> AccID), so PostgreSQL folds every name to
' lower case, in the schema and in the queries alike; `select ACCID from acounts` finds the column made
' as AccID, as SQL Server's case-insensitive names do. Result columns therefore come back in lower case;
' the TDS side gives them back their T-SQL spelling (TdsNames: as the query writes them, else as the
' schema script does).
'
' What PostgreSQL is taught instead of rewriting text (installed by CreateDatabase, see Prelude):
' text + text joins strings; LIKE (sent as ILIKE) also takes numbers, dates and bits on its left;
' a bit (boolean) compares with and takes 1/0; text compares with an integer as a number ('' as 0);
' ISNULL (also a bit with 0/1), GETDATE, LEN, YEAR, MONTH, DAY; DateStyle 'ISO, MDY' on the database.
' What is rewritten here: [brackets], dbo., N'..', LIKE -> ILIKE, CHAR( -> chr(,
' CONVERT/CAST types, '' compared with a number column (-> 0), a one-table SELECT without ORDER BY (-> ORDER BY
' its primary key, the order SQL Server reads it in), TOP n -> LIMIT n, SET/USE/PRINT statements (dropped), the statements of a batch
' written one after another without ';' (split), INSERT INTO t SELECT/VALUES without a column list (the
' identity column is left out, as SQL Server does: read from the catalog), CREATE TABLE types and IDENTITY.
' The TDS side calls FitEmpty(cmd) before running a translated command with untyped parameters, so that
' '' given for an int, bit or date column reads as SQL Server reads it.
Public Class TSqlTranslator

    Private pg As NpgsqlConnection
    Private Shared ReadOnly insertCols As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Public Sub New(pg As NpgsqlConnection)
        Me.pg = pg
    End Sub

    ' ---- tokens ----
    Private Class Tok
        Public K As Char   ' w word, s string, n number, p punctuation, c space or comment
        Public T As String
        Public Sub New(k As Char, t As String)
            Me.K = k : Me.T = t
        End Sub
        Public Function Iz(word As String) As Boolean
            Return K = "w"c AndAlso String.Equals(T, word, StringComparison.OrdinalIgnoreCase)
        End Function
    End Class

    Private Shared Function IsWordChar(c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c OrElse c = "$"c
    End Function

    Private Shared Function Lex(s As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i As Integer = 0
        While i < s.Length
            Dim c As Char = s(i)
            Dim j As Integer = i + 1
            If Char.IsWhiteSpace(c) Then
                While j < s.Length AndAlso Char.IsWhiteSpace(s(j)) : j += 1 : End While
                r.Add(New Tok("c"c, s.Substring(i, j - i)))
            ElseIf c = "-"c AndAlso j < s.Length AndAlso s(j) = "-"c Then
                While j < s.Length AndAlso s(j) <> ControlChars.Lf : j += 1 : End While
                r.Add(New Tok("c"c, s.Substring(i, j - i)))
            ElseIf c = "/"c AndAlso j < s.Length AndAlso s(j) = "*"c Then
                j = s.IndexOf("*/", i + 2)
                j = If(j < 0, s.Length, j + 2)
                r.Add(New Tok("c"c, s.Substring(i, j - i)))
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso j < s.Length AndAlso s(j) = "'"c) Then
                Dim st As Integer = If(c = "'"c, i, i + 1)   ' N'..' -> '..'
                j = st + 1
                While j < s.Length
                    If s(j) = "'"c Then
                        If j + 1 < s.Length AndAlso s(j + 1) = "'"c Then j += 2 Else Exit While
                    Else
                        j += 1
                    End If
                End While
                j = Math.Min(j + 1, s.Length)
                r.Add(New Tok("s"c, s.Substring(st, j - st)))
            ElseIf c = "["c OrElse c = """"c Then
                Dim e As Char = If(c = "["c, "]"c, """"c)
                j = s.IndexOf(e, i + 1)
                If j < 0 Then j = s.Length
                Dim name As String = s.Substring(i + 1, j - i - 1)
                j = Math.Min(j + 1, s.Length)
                If name <> "" AndAlso name.All(AddressOf IsWordChar) AndAlso Not Char.IsDigit(name(0)) Then
                    r.Add(New Tok("w"c, name))
                Else
                    r.Add(New Tok("w"c, """" & name.ToLowerInvariant().Replace("""", """""") & """"))
                End If
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso j < s.Length AndAlso Char.IsDigit(s(j))) Then
                While j < s.Length AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c) : j += 1 : End While
                r.Add(New Tok("n"c, s.Substring(i, j - i)))
            ElseIf IsWordChar(c) Then
                While j < s.Length AndAlso IsWordChar(s(j)) : j += 1 : End While
                r.Add(New Tok("w"c, s.Substring(i, j - i)))
            Else
                If j < s.Length AndAlso "<>!".Contains(c) AndAlso "=>".Contains(s(j)) Then j += 1
                r.Add(New Tok("p"c, s.Substring(i, j - i)))
            End If
            i = j
        End While
        Return r
    End Function

    ' index of the next token that is not space/comment, or list count
    Private Shared Function NextSig(t As List(Of Tok), i As Integer) As Integer
        While i < t.Count AndAlso t(i).K = "c"c : i += 1 : End While
        Return i
    End Function

    Private Shared Function PrevSig(t As List(Of Tok), i As Integer) As Integer
        i -= 1
        While i >= 0 AndAlso t(i).K = "c"c : i -= 1 : End While
        Return i
    End Function

    ' index of the ")" that closes the "(" at i
    Private Shared Function Close(t As List(Of Tok), i As Integer) As Integer
        Dim d As Integer = 0
        For k As Integer = i To t.Count - 1
            If t(k).K = "p"c AndAlso t(k).T = "(" Then d += 1
            If t(k).K = "p"c AndAlso t(k).T = ")" Then
                d -= 1
                If d = 0 Then Return k
            End If
        Next
        Return t.Count - 1
    End Function

    Private Shared Function Join(t As IEnumerable(Of Tok)) As String
        Dim sb As New System.Text.StringBuilder()
        For Each x As Tok In t : sb.Append(x.T) : Next
        Return sb.ToString()
    End Function

    ' ---- the batch ----
    Public Function Translate(tsql As String) As String
        Dim outp As New List(Of String)
        For Each st As List(Of Tok) In Statements(Lex(tsql))
            Dim s As String = Statement(st)
            If s.Trim() <> "" Then outp.Add(s.Trim())
        Next
        Return String.Join(";" & ControlChars.Lf, outp)
    End Function

    ' T-SQL runs several statements of a batch one after another without ';'
    Private Shared ReadOnly starters As String() = {"INSERT", "UPDATE", "DELETE", "CREATE", "DROP", "ALTER", "DECLARE", "SET", "PRINT", "USE", "TRUNCATE", "EXEC", "EXECUTE", "SELECT"}

    Private Shared Function Statements(t As List(Of Tok)) As List(Of List(Of Tok))
        Dim all As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim first As String = "", depth As Integer = 0, hasRows As Boolean = False
        For i As Integer = 0 To t.Count - 1
            Dim x As Tok = t(i)
            If x.K = "p"c AndAlso x.T = "(" Then depth += 1
            If x.K = "p"c AndAlso x.T = ")" Then depth -= 1
            If depth = 0 AndAlso x.K = "p"c AndAlso x.T = ";" Then
                all.Add(cur) : cur = New List(Of Tok) : first = "" : hasRows = False
                Continue For
            End If
            If depth = 0 AndAlso x.K = "w"c Then
                Dim w As String = x.T.ToUpperInvariant()
                If first <> "" AndAlso starters.Contains(w) Then
                    Dim p As String = If(PrevSig(t, i) >= 0, t(PrevSig(t, i)).T.ToUpperInvariant(), "")
                    Dim split As Boolean
                    Select Case w
                        Case "SELECT" : split = Not {"UNION", "ALL", "EXCEPT", "INTERSECT"}.Contains(p) AndAlso
                                (hasRows OrElse {"UPDATE", "DELETE", "SET", "DROP", "ALTER", "DECLARE", "TRUNCATE", "USE", "PRINT"}.Contains(first))
                        Case "SET" : split = Not {"UPDATE", "ALTER"}.Contains(first)
                        Case "DELETE", "UPDATE" : split = p <> "ON" AndAlso p <> "FOR"   ' ON DELETE CASCADE
                        Case Else : split = True
                    End Select
                    If split Then
                        all.Add(cur) : cur = New List(Of Tok) : first = "" : hasRows = False
                    End If
                End If
                If first = "" Then first = w
                If w = "VALUES" OrElse w = "SELECT" Then hasRows = True   ' a further SELECT starts a statement
            End If
            cur.Add(x)
        Next
        all.Add(cur)
        Return all
    End Function

    Private Function Statement(t As List(Of Tok)) As String
        Dim f As Integer = NextSig(t, 0)
        If f >= t.Count Then Return ""
        If t(f).Iz("SET") OrElse t(f).Iz("USE") OrElse t(f).Iz("PRINT") Then Return ""   ' session options: nothing to do
        If t(f).Iz("CREATE") AndAlso t(NextSig(t, f + 1)).Iz("TABLE") Then CreateTable(t, NextSig(t, f + 1))
        Words(t)
        EmptyNumbers(t)
        KeyOrder(t)
        Tops(t)
        If t(f).Iz("INSERT") Then InsertColumns(t, f)
        Return Join(t)
    End Function

    ' token by token (Lex did the brackets and N'..'): dbo., LIKE, CHAR, CONVERT, CAST
    Private Sub Words(t As List(Of Tok))
        Dim i As Integer = 0
        While i < t.Count
            Dim x As Tok = t(i)
            If x.K = "w"c Then
                Dim n As Integer = NextSig(t, i + 1)
                Dim isCall As Boolean = n < t.Count AndAlso t(n).T = "("
                Select Case x.T.ToUpperInvariant()
                    Case "DBO"
                        If n < t.Count AndAlso t(n).T = "." Then
                            t.RemoveRange(i, n - i + 1)
                            Continue While
                        End If
                    Case "LIKE" : x.T = "ILIKE"
                    Case "CHAR", "NCHAR" : If isCall Then x.T = "chr"
                    Case "CAST"
                        If isCall Then
                            Dim e As Integer = Close(t, n)
                            For k As Integer = e - 1 To n + 1 Step -1
                                If t(k).Iz("AS") Then TypeAt(t, NextSig(t, k + 1)) : Exit For
                            Next
                        End If
                    Case "CONVERT"
                        If isCall Then Convert(t, i, n)
                End Select
            End If
            i += 1
        End While
    End Sub

    ' CONVERT(type, expr [, style]) -> CAST(expr AS type)
    Private Sub Convert(t As List(Of Tok), i As Integer, open As Integer)
        Dim e As Integer = Close(t, open)
        Dim commas As New List(Of Integer)
        Dim d As Integer = 0
        For k As Integer = open + 1 To e - 1
            If t(k).T = "(" Then d += 1
            If t(k).T = ")" Then d -= 1
            If d = 0 AndAlso t(k).T = "," Then commas.Add(k)
        Next
        If commas.Count = 0 Then Return
        Dim typ As List(Of Tok) = t.GetRange(open + 1, commas(0) - open - 1)
        Dim lastArg As Integer = If(commas.Count > 1, commas(1), e)
        Dim expr As List(Of Tok) = t.GetRange(commas(0) + 1, lastArg - commas(0) - 1)
        TypeAt(typ, NextSig(typ, 0))
        Dim r As New List(Of Tok) From {New Tok("w"c, "CAST"), New Tok("p"c, "(")}
        r.AddRange(expr)
        r.Add(New Tok("c"c, " AS "))
        r.AddRange(typ)
        r.Add(New Tok("p"c, ")"))
        t.RemoveRange(i, e - i + 1)
        t.InsertRange(i, r)
    End Sub

    ' the T-SQL type name at i (with its (n) / (p,s) / (max)) -> the PostgreSQL type
    Private Shared Sub TypeAt(t As List(Of Tok), i As Integer)
        If i >= t.Count OrElse t(i).K <> "w"c Then Return
        Dim n As Integer = NextSig(t, i + 1)
        Dim args As String = ""
        If n < t.Count AndAlso t(n).T = "(" Then
            Dim e As Integer = Close(t, n)
            args = Join(t.GetRange(n, e - n + 1)).Replace(" ", "")
            t.RemoveRange(i + 1, e - i)
        End If
        Dim name As String = t(i).T.ToLowerInvariant()
        Dim pgType As String
        Select Case name
            Case "nvarchar", "varchar", "nchar", "char", "character"
                pgType = If(args.ToLowerInvariant() = "(max)", "text", If(name.Contains("var"), "varchar", "char") & args)
            Case "ntext", "text", "sysname" : pgType = "text"
            Case "bit" : pgType = "boolean"
            Case "tinyint", "smallint" : pgType = "smallint"
            Case "int", "integer" : pgType = "integer"
            Case "bigint" : pgType = "bigint"
            Case "decimal", "numeric", "dec" : pgType = "numeric" & If(args = "", "(18,0)", args)
            Case "money" : pgType = "numeric(19,4)"
            Case "smallmoney" : pgType = "numeric(10,4)"
            Case "float" : pgType = If(args <> "" AndAlso Val(args.Trim("("c, ")"c)) <= 24, "real", "double precision")
            Case "real" : pgType = "real"
            Case "date" : pgType = "date"
            Case "datetime", "datetime2", "smalldatetime" : pgType = "timestamp(3)"
            Case "time" : pgType = "time"
            Case "uniqueidentifier" : pgType = "uuid"
            Case "varbinary", "binary", "image" : pgType = "bytea"
            Case Else : pgType = t(i).T & args
        End Select
        t(i) = New Tok("w"c, pgType)
    End Sub

    ' SELECT [DISTINCT] TOP n ... -> SELECT [DISTINCT] ... LIMIT n (TOP 100 PERCENT: dropped)
    Private Sub Tops(t As List(Of Tok))
        For i As Integer = t.Count - 1 To 0 Step -1
            If Not t(i).Iz("SELECT") Then Continue For
            Dim k As Integer = NextSig(t, i + 1)
            If k < t.Count AndAlso (t(k).Iz("DISTINCT") OrElse t(k).Iz("ALL")) Then k = NextSig(t, k + 1)
            If k >= t.Count OrElse Not t(k).Iz("TOP") Then Continue For
            Dim a As Integer = NextSig(t, k + 1)
            Dim b As Integer = a
            If a < t.Count AndAlso t(a).T = "(" Then b = Close(t, a)
            Dim cnt As String = Join(t.GetRange(a, b - a + 1))
            Dim last As Integer = NextSig(t, b + 1)
            Dim percent As Boolean = last < t.Count AndAlso t(last).Iz("PERCENT")
            If Not percent Then last = b
            t.RemoveRange(k, last - k + 1)
            If percent Then Continue For
            ' the end of this SELECT: the ")" around it, or the end of the statement
            Dim d As Integer = 0, e As Integer = t.Count
            For m As Integer = i To t.Count - 1
                If t(m).T = "(" Then d += 1
                If t(m).T = ")" Then
                    d -= 1
                    If d < 0 Then e = m : Exit For
                End If
            Next
            t.Insert(e, New Tok("c"c, " LIMIT " & cnt & " "))
        Next
    End Sub

    ' CREATE TABLE name ( col type [IDENTITY(s,i)] ..., constraints ) [ON [PRIMARY]]
    Private Shared Sub CreateTable(t As List(Of Tok), tableWord As Integer)
        Dim open As Integer = tableWord
        While open < t.Count AndAlso t(open).T <> "(" : open += 1 : End While
        If open >= t.Count Then Return
        Dim e As Integer = Close(t, open)
        t.RemoveRange(e + 1, t.Count - e - 1)   ' ON [PRIMARY] TEXTIMAGE_ON ...
        Dim k As Integer = open + 1
        Dim startDef As Boolean = True
        Dim d As Integer = 0
        While k < t.Count - 1
            Dim x As Tok = t(k)
            If x.T = "(" Then d += 1
            If x.T = ")" Then d -= 1
            If d = 0 AndAlso x.T = "," Then startDef = True : k += 1 : Continue While
            If x.K = "w"c Then
                Dim w As String = x.T.ToUpperInvariant()
                If startDef Then
                    startDef = False
                    If Not {"CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX"}.Contains(w) Then
                        TypeAt(t, NextSig(t, k + 1))
                    End If
                ElseIf w = "IDENTITY" Then
                    Dim n As Integer = NextSig(t, k + 1)
                    Dim r As String = " GENERATED BY DEFAULT AS IDENTITY"
                    If n < t.Count AndAlso t(n).T = "(" Then
                        Dim c As Integer = Close(t, n)
                        Dim a As String() = Join(t.GetRange(n + 1, c - n - 1)).Split(","c)
                        If a.Length = 2 Then r &= " (START WITH " & a(0).Trim() & " INCREMENT BY " & a(1).Trim() & ")"
                        t.RemoveRange(k + 1, c - k)
                    End If
                    t(k) = New Tok("c"c, r)
                ElseIf {"CLUSTERED", "NONCLUSTERED", "ASC", "DESC", "ROWGUIDCOL"}.Contains(w) Then
                    t(k) = New Tok("c"c, " ")
                ElseIf w = "COLLATE" Then
                    t(k) = New Tok("c"c, " ")
                    t(NextSig(t, k + 1)) = New Tok("c"c, " ")
                End If
            End If
            k += 1
        End While
    End Sub

    ' INSERT [INTO] t SELECT|VALUES ... : SQL Server fills the columns after leaving out the identity one
    Private Sub InsertColumns(t As List(Of Tok), f As Integer)
        Dim k As Integer = NextSig(t, f + 1)
        If k < t.Count AndAlso t(k).Iz("INTO") Then k = NextSig(t, k + 1)
        If k >= t.Count OrElse t(k).K <> "w"c Then Return
        Dim tbl As Integer = k
        Dim n As Integer = NextSig(t, k + 1)
        If n >= t.Count Then Return
        If t(n).T = "(" AndAlso Not t(NextSig(t, n + 1)).Iz("SELECT") Then Return   ' a column list is there
        Dim cols As String = ColumnsOf(t(tbl).T)
        If cols <> "" Then t.Insert(tbl + 1, New Tok("c"c, " (" & cols & ") "))
    End Sub

    ' SQL Server reads a table without ORDER BY in the order of its clustered primary key, and the
    ' program relies on it (the last store of a list, the first row of a lookup): a SELECT of one table
    ' with no ORDER BY, grouping, aggregate, join or union gets ORDER BY that key.
    Private Sub KeyOrder(t As List(Of Tok))
        Dim f As Integer = NextSig(t, 0)
        If f >= t.Count OrElse Not t(f).Iz("SELECT") Then Return
        Dim d As Integer = 0, from As Integer = -1
        For i As Integer = f To t.Count - 1
            If t(i).T = "(" Then d += 1
            If t(i).T = ")" Then d -= 1
            If t(i).K <> "w"c Then Continue For
            Dim w As String = t(i).T.ToUpperInvariant()
            If {"COUNT", "SUM", "MAX", "MIN", "AVG"}.Contains(w) AndAlso NextSig(t, i + 1) < t.Count AndAlso t(NextSig(t, i + 1)).T = "(" Then Return
            If d <> 0 Then Continue For
            Select Case w
                Case "ORDER", "GROUP", "UNION", "JOIN", "DISTINCT", "INTO", "FOR", "HAVING", "EXCEPT", "INTERSECT" : Return
                Case "FROM" : If from >= 0 Then Return Else from = i
            End Select
        Next
        If from < 0 Then Return
        Dim tb As Integer = NextSig(t, from + 1)
        If tb >= t.Count OrElse t(tb).K <> "w"c Then Return
        For i As Integer = tb + 1 To t.Count - 1
            If t(i).T = "," AndAlso Not t.GetRange(from, i - from).Any(Function(x) x.Iz("WHERE")) Then Return   ' FROM a, b
        Next
        Dim key As String = KeyOf(t(tb).T)
        If key = "" Then Return
        Dim e As Integer = t.Count
        While e > 0 AndAlso t(e - 1).K = "c"c : e -= 1 : End While
        t.Insert(e, New Tok("c"c, " ORDER BY " & key))
    End Sub

    Private Shared ReadOnly keyCols As New Dictionary(Of String, String)

    ' the primary key columns of a table, "" for a view or a table without one
    Private Function KeyOf(table As String) As String
        Dim r As String = Nothing
        SyncLock keyCols
            If keyCols.TryGetValue(pg.Database & "." & table, r) Then Return r
        End SyncLock
        Dim names As New List(Of String)
        Using cmd As New NpgsqlCommand("SELECT a.attname FROM pg_index i JOIN pg_attribute a ON a.attrelid = i.indrelid AND a.attnum = ANY(i.indkey) WHERE i.indrelid = to_regclass(@t) AND i.indisprimary", pg)
            cmd.Parameters.AddWithValue("t", table.ToLowerInvariant())
            Using rd As NpgsqlDataReader = cmd.ExecuteReader()
                While rd.Read() : names.Add("""" & rd.GetString(0) & """") : End While
            End Using
        End Using
        r = String.Join(", ", names)
        SyncLock keyCols
            keyCols(pg.Database & "." & table) = r
        End SyncLock
        Return r
    End Function

    ' SQL Server reads '' compared with a number column as 0; PostgreSQL refuses it: col = '' -> col = 0
    ' (a column of one of the statement's tables or views that is a number there)
    Private Sub EmptyNumbers(t As List(Of Tok))
        Dim tables As New List(Of String)
        For i As Integer = 0 To t.Count - 1
            If t(i).Iz("FROM") OrElse t(i).Iz("JOIN") OrElse t(i).Iz("UPDATE") OrElse t(i).Iz("INTO") Then
                Dim n As Integer = NextSig(t, i + 1)
                If n < t.Count AndAlso t(n).K = "w"c Then tables.Add(t(n).T)
            End If
        Next
        For i As Integer = 0 To t.Count - 1
            If t(i).K <> "s"c OrElse t(i).T <> "''" Then Continue For
            Dim op As Integer = PrevSig(t, i)
            If op < 0 OrElse Not {"=", "<>", "!="}.Contains(t(op).T) Then Continue For
            Dim col As Integer = PrevSig(t, op)
            If col >= 0 AndAlso t(col).K = "w"c AndAlso tables.Any(Function(tb) NumberColumns(tb).Contains(t(col).T)) Then t(i).T = "0"
        Next
    End Sub

    Private Shared ReadOnly numberCols As New Dictionary(Of String, HashSet(Of String))

    ' the number columns of a table or view
    Private Function NumberColumns(table As String) As HashSet(Of String)
        Dim r As HashSet(Of String) = Nothing
        SyncLock numberCols
            If numberCols.TryGetValue(pg.Database & "." & table, r) Then Return r
        End SyncLock
        r = New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        Using cmd As New NpgsqlCommand("SELECT column_name FROM information_schema.columns WHERE table_schema = 'public' AND table_name = @t AND data_type IN ('integer', 'bigint', 'smallint', 'numeric', 'double precision', 'real')", pg)
            cmd.Parameters.AddWithValue("t", table.ToLowerInvariant())
            Using rd As NpgsqlDataReader = cmd.ExecuteReader()
                While rd.Read() : r.Add(rd.GetString(0)) : End While
            End Using
        End Using
        SyncLock numberCols
            numberCols(pg.Database & "." & table) = r
        End SyncLock
        Return r
    End Function

    ' the table's columns without the identity ones, "" when it has no identity column
    Private Function ColumnsOf(table As String) As String
        Dim r As String = Nothing
        SyncLock insertCols
            If insertCols.TryGetValue(pg.Database & "." & table, r) Then Return r
        End SyncLock
        Dim names As New List(Of String)
        Dim ident As Boolean = False
        Using cmd As New NpgsqlCommand("SELECT a.attname, a.attidentity <> '' FROM pg_attribute a WHERE a.attrelid = to_regclass(@t) AND a.attnum > 0 AND NOT a.attisdropped ORDER BY a.attnum", pg)
            cmd.Parameters.AddWithValue("t", table.ToLowerInvariant())
            Using rd As NpgsqlDataReader = cmd.ExecuteReader()
                While rd.Read()
                    If rd.GetBoolean(1) Then ident = True Else names.Add("""" & rd.GetString(0) & """")
                End While
            End Using
        End Using
        r = If(ident, String.Join(", ", names), "")
        SyncLock insertCols
            insertCols(pg.Database & "." & table) = r
        End SyncLock
        Return r
    End Function

    ' SQL Server takes an empty text for an int, bit, float or time as 0 and for a date as 1900-01-01;
    ' PostgreSQL refuses ''. For a translated command whose untyped parameters hold '', ask PostgreSQL
    ' which types it reads them as, and give those SQL Server's value.
    Public Sub FitEmpty(cmd As NpgsqlCommand)
        If Not cmd.Parameters.Cast(Of NpgsqlParameter)().Any(Function(p) TypeOf p.Value Is String AndAlso CStr(p.Value).Trim() = "") Then Return
        Dim probe As New NpgsqlCommand(cmd.CommandText, cmd.Connection)
        Try
            NpgsqlCommandBuilder.DeriveParameters(probe)
        Catch ex As Exception
            Return   ' the statement itself fails: let it say why
        End Try
        For Each p As NpgsqlParameter In cmd.Parameters
            If Not (TypeOf p.Value Is String AndAlso CStr(p.Value).Trim() = "") OrElse Not probe.Parameters.Contains(p.ParameterName) Then Continue For
            Select Case probe.Parameters(p.ParameterName).NpgsqlDbType
                Case NpgsqlTypes.NpgsqlDbType.Integer, NpgsqlTypes.NpgsqlDbType.Smallint, NpgsqlTypes.NpgsqlDbType.Bigint,
                     NpgsqlTypes.NpgsqlDbType.Boolean, NpgsqlTypes.NpgsqlDbType.Double, NpgsqlTypes.NpgsqlDbType.Real
                    p.Value = "0"
                Case NpgsqlTypes.NpgsqlDbType.Date, NpgsqlTypes.NpgsqlDbType.Timestamp
                    p.Value = "1900-01-01"
                Case NpgsqlTypes.NpgsqlDbType.Time
                    p.Value = "00:00:00"
            End Select
        Next
    End Sub

    ' ---- the database ----
    ' what the translation relies on in PostgreSQL
    Private Const Prelude As String =
"CREATE FUNCTION public.tsql_add(text, text) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT $1 || $2';
CREATE OPERATOR public.+ (LEFTARG = text, RIGHTARG = text, FUNCTION = public.tsql_add);
CREATE FUNCTION public.tsql_ilike(anyelement, text) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT $1::text ILIKE $2';
CREATE OPERATOR public.~~* (LEFTARG = anyelement, RIGHTARG = text, FUNCTION = public.tsql_ilike, NEGATOR = !~~*);
CREATE FUNCTION public.tsql_not_ilike(anyelement, text) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT $1::text NOT ILIKE $2';
CREATE OPERATOR public.!~~* (LEFTARG = anyelement, RIGHTARG = text, FUNCTION = public.tsql_not_ilike, NEGATOR = ~~*);
CREATE FUNCTION public.tsql_eq(boolean, integer) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT $1 = ($2 <> 0)';
CREATE FUNCTION public.tsql_ne(boolean, integer) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT $1 <> ($2 <> 0)';
CREATE FUNCTION public.tsql_eq(integer, boolean) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT $2 = ($1 <> 0)';
CREATE FUNCTION public.tsql_ne(integer, boolean) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT $2 <> ($1 <> 0)';
CREATE OPERATOR public.= (LEFTARG = boolean, RIGHTARG = integer, FUNCTION = public.tsql_eq, COMMUTATOR = =, NEGATOR = <>);
CREATE OPERATOR public.<> (LEFTARG = boolean, RIGHTARG = integer, FUNCTION = public.tsql_ne, COMMUTATOR = <>, NEGATOR = =);
CREATE OPERATOR public.= (LEFTARG = integer, RIGHTARG = boolean, FUNCTION = public.tsql_eq, COMMUTATOR = =, NEGATOR = <>);
CREATE OPERATOR public.<> (LEFTARG = integer, RIGHTARG = boolean, FUNCTION = public.tsql_ne, COMMUTATOR = <>, NEGATOR = =);
CREATE FUNCTION public.tsql_cmp(text, integer) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT sign(coalesce(nullif(btrim($1), ''''), ''0'')::numeric - $2)::integer';
CREATE FUNCTION public.tsql_cmp(integer, text) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT sign($1 - coalesce(nullif(btrim($2), ''''), ''0'')::numeric)::integer';
DO $$ DECLARE a text[]; o text[]; BEGIN
  FOREACH a SLICE 1 IN ARRAY ARRAY[['text', 'integer'], ['integer', 'text']] LOOP
    FOREACH o SLICE 1 IN ARRAY ARRAY[['=', 'eq'], ['<>', 'ne'], ['<', 'lt'], ['>', 'gt'], ['<=', 'le'], ['>=', 'ge']] LOOP
      EXECUTE format('CREATE FUNCTION public.tsql_%s(%s, %s) RETURNS boolean LANGUAGE sql IMMUTABLE AS ''SELECT public.tsql_cmp($1, $2) %s 0''', o[2], a[1], a[2], o[1]);
      EXECUTE format('CREATE OPERATOR public.%s (LEFTARG = %s, RIGHTARG = %s, FUNCTION = public.tsql_%s)', o[1], a[1], a[2], o[2]);
    END LOOP;
  END LOOP; END $$;
UPDATE pg_cast SET castcontext = 'a' WHERE castsource = 'integer'::regtype AND casttarget = 'boolean'::regtype;
CREATE FUNCTION public.isnull(anycompatible, anycompatible) RETURNS anycompatible LANGUAGE sql IMMUTABLE AS 'SELECT coalesce($1, $2)';
CREATE FUNCTION public.isnull(boolean, integer) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT coalesce($1, $2 <> 0)';
CREATE FUNCTION public.isnull(boolean, boolean) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT coalesce($1, $2)';
CREATE FUNCTION public.isnull(text, text) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT coalesce($1, $2)';
CREATE FUNCTION public.getdate() RETURNS timestamp(3) LANGUAGE sql STABLE AS 'SELECT localtimestamp(3)';
CREATE FUNCTION public.len(text) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT length(rtrim($1))';
CREATE FUNCTION public.year(timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT extract(year FROM $1)::integer';
CREATE FUNCTION public.month(timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT extract(month FROM $1)::integer';
CREATE FUNCTION public.day(timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT extract(day FROM $1)::integer';"

    Public Shared Sub CreateDatabase(adminConnString As String, dbName As String, schemaFile As String)
        Dim b As New NpgsqlConnectionStringBuilder(adminConnString)
        b.Database = "postgres"
        Using admin As New NpgsqlConnection(b.ConnectionString)
            admin.Open()
            Dim q As String = """" & dbName.Replace("""", """""") & """"
            Using cmd As New NpgsqlCommand("CREATE DATABASE " & q & " TEMPLATE template0 ENCODING 'UTF8' LC_COLLATE 'C.UTF-8' LC_CTYPE 'C.UTF-8';" &
                                           "ALTER DATABASE " & q & " SET DateStyle = 'ISO, MDY'", admin)
                cmd.ExecuteNonQuery()
            End Using
            Try
                b.Database = dbName
                b.Pooling = False
                Using pgc As New NpgsqlConnection(b.ConnectionString)
                    pgc.Open()
                    Dim tr As New TSqlTranslator(pgc)
                    Using tx As NpgsqlTransaction = pgc.BeginTransaction()
                        Run(pgc, "SET DateStyle = 'ISO, MDY';" & Prelude, "the functions and operators")
                        Dim batches As String() = System.Text.RegularExpressions.Regex.Split(IO.File.ReadAllText(schemaFile), "^[ \t]*GO[ \t]*;?[ \t]*\r?$",
                            System.Text.RegularExpressions.RegexOptions.Multiline Or System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                        For Each batch As String In batches
                            Dim sql As String = tr.Translate(batch)
                            If sql.Trim() <> "" Then Run(pgc, sql, batch)
                        Next
                        ' rows given with their ids: the identities go on after the highest
                        Run(pgc, "DO $$ DECLARE r record; BEGIN FOR r IN SELECT c.relname, a.attname FROM pg_attribute a JOIN pg_class c ON c.oid = a.attrelid " &
                                 "JOIN pg_namespace n ON n.oid = c.relnamespace WHERE a.attidentity <> '' AND n.nspname = 'public' LOOP " &
                                 "EXECUTE format('SELECT setval(pg_get_serial_sequence(%L, %L), coalesce(max(%I), 0) + 1, false) FROM %I', r.relname, r.attname, r.attname, r.relname); " &
                                 "END LOOP; END $$", "identities")
                        tx.Commit()
                    End Using
                End Using
                SyncLock insertCols
                    insertCols.Clear()
                End SyncLock
                SyncLock numberCols
                    numberCols.Clear()
                    keyCols.Clear()
                End SyncLock
            Catch
                SyncLock insertCols
                    insertCols.Clear()
                End SyncLock
                SyncLock numberCols
                    numberCols.Clear()
                    keyCols.Clear()
                End SyncLock
                NpgsqlConnection.ClearAllPools()
                Using cmd As New NpgsqlCommand("DROP DATABASE IF EXISTS " & q & " WITH (FORCE)", admin)
                    cmd.ExecuteNonQuery()
                End Using
                Throw
            End Try
        End Using
    End Sub

    Private Shared Sub Run(pgc As NpgsqlConnection, sql As String, what As String)
        Try
            Using cmd As New NpgsqlCommand(sql, pgc)
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As PostgresException
            Throw New Exception(ex.MessageText & " in: " & what.Trim(), ex)
        End Try
    End Sub

End Class
