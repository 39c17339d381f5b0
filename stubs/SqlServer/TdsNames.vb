' Stand-in for SQL Server: gives result columns and tables back in the case the T-SQL spells them
' (PostgreSQL folds unquoted names to lower case; SQL Server keeps the case written in the query or
' in the schema script).
Public Module TdsNames

    Private schemaWords As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    ' first spelling of each word; words in capitals only (keywords, mostly) give way to any other
    Public Function Words(text As String) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        If text Is Nothing Then Return d
        For Each m As Match In Regex.Matches(text, "[\p{L}_][\p{L}\p{Nd}_]*")
            Dim w As String = m.Value
            Dim cur As String = Nothing
            If Not d.TryGetValue(w, cur) Then
                d(w) = w
            ElseIf cur = cur.ToUpperInvariant() AndAlso w <> w.ToUpperInvariant() Then
                d(w) = w
            End If
        Next
        Return d
    End Function

    Public Sub LoadSchema(path As String)
        If path <> "" AndAlso File.Exists(path) Then
            SyncLock schemaWords
                schemaWords = Words(File.ReadAllText(path))
            End SyncLock
        End If
    End Sub

    Public Function Spell(name As String, queryWords As Dictionary(Of String, String)) As String
        If name Is Nothing OrElse name = "?column?" Then Return ""
        Dim s As String = Nothing
        If queryWords IsNot Nothing AndAlso queryWords.TryGetValue(name, s) Then Return s
        If schemaWords.TryGetValue(name, s) Then Return s
        Return name
    End Function

End Module
