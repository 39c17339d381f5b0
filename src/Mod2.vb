''' <summary>
''' Lookups in the manner of Access (NZ, DLookup, DLookup2, Dsum, DLast), the combo fillers and
''' the program's message boxes. The criteria are raw SQL text built by the callers, who double
''' single quotes themselves.
''' </summary>
Public Module Mod2

    ' Nothing and DBNull give 0; any other value, an empty string included, comes back unchanged.
    Public Function NZ(ByVal value As Object) As Object
        If value Is Nothing OrElse IsDBNull(value) Then Return 0
        Return value
    End Function

    ' The first value of field in the rows of table that match criteria, or DBNull when none does.
    Public Function DLookup(ByVal field As String, ByVal table As String, ByVal criteria As String) As Object
        Return first_value("SELECT TOP 1 " & field & " FROM " & table & " WHERE " & criteria)
    End Function

    ' field from the single row of a settings table (prop, edahat), or DBNull when it is empty.
    Public Function DLookup2(ByVal field As String, ByVal table As String) As Object
        Return first_value("SELECT TOP 1 " & field & " FROM " & table)
    End Function

    ' The sum of field over the matching rows; 0 when no row matches.
    Public Function Dsum(ByVal field As String, ByVal table As String, ByVal criteria As String) As Object
        Return NZ(first_value("SELECT SUM(" & field & ") FROM " & table & " WHERE " & criteria))
    End Function

    ' field of the matching row with the highest orderField (the last one entered), or DBNull.
    Public Function DLast(ByVal orderField As String, ByVal field As String, ByVal table As String, ByVal criteria As String) As Object
        Return first_value("SELECT TOP 1 " & field & " FROM " & table & " WHERE " & criteria & " ORDER BY " & orderField & " DESC")
    End Function

    ' Each lookup runs on a connection of its own, because callers often hold Conn open
    ' (a reader or a loop over rows) while they look values up.
    Private Function first_value(ByVal sql As String) As Object
        Dim cn As New SqlClient.SqlConnection(My.Settings.stor1ConnectionString)
        Try
            cn.Open()
            Dim value As Object = New SqlClient.SqlCommand(sql, cn).ExecuteScalar()
            If value Is Nothing Then value = DBNull.Value
            Return value
        Finally
            cn.Close()
        End Try
    End Function

    ' The combo fillers clear the list and add the distinct values of field from table, sorted
    ' by orderBy; no item is left selected.
    Public Sub ComboBoxData(ByVal combo As ComboBox, ByVal table As String, ByVal field As String, ByVal criteria As String, ByVal orderBy As String)
        fill_combo(combo, "SELECT DISTINCT " & field & " FROM " & table & " WHERE " & criteria & " ORDER BY " & orderBy)
    End Sub

    Public Sub ComboBoxData_non(ByVal combo As ComboBox, ByVal table As String, ByVal field As String, ByVal criteria As String, ByVal orderBy As String)
        ComboBoxData(combo, table, field, criteria, orderBy)
    End Sub

    ' Every value of field in table, without criteria.
    Public Sub ComboBoxData_non3(ByVal combo As ComboBox, ByVal table As String, ByVal field As String, ByVal orderBy As String)
        fill_combo(combo, "SELECT DISTINCT " & field & " FROM " & table & " ORDER BY " & orderBy)
    End Sub

    Public Sub ComboBoxData_non4(ByVal combo As ComboBox, ByVal table As String, ByVal field As String, ByVal criteria As String, ByVal orderBy As String)
        ComboBoxData(combo, table, field, criteria, orderBy)
    End Sub

    Private Sub fill_combo(ByVal combo As ComboBox, ByVal sql As String)
        Dim cn As New SqlClient.SqlConnection(My.Settings.stor1ConnectionString)
        Try
            cn.Open()
            Dim rea As SqlClient.SqlDataReader = New SqlClient.SqlCommand(sql, cn).ExecuteReader()
            combo.Items.Clear()
            While rea.Read()
                combo.Items.Add(rea(0))
            End While
            rea.Close()
        Finally
            cn.Close()
        End Try
    End Sub

    ' A modal information box, right to left; callers go on when the user presses OK.
    ' A picture read from a file as a copy, so the file is not kept locked as Image.FromFile keeps it
    ' while the image lives (a report's logo, an item's picture).
    Public Function ImageCopy(ByVal path As String) As Image
        Using img As Image = Image.FromFile(path)
            Return New Bitmap(img)
        End Using
    End Function

    Public Sub msgbox_f0(ByVal message As String)
        MsgBox(message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.MsgBoxRtlReading, "تنبيه")
    End Sub

    ' The notice after a save, edit or posting ("تم الحفظ بنجاح" and the like).
    Public Sub msgbox_save2n(ByVal message As String)
        MsgBox(message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.MsgBoxRtlReading, "تم")
    End Sub

    ' Asks on the default instance of msgbox_3, whose DialogResult (Yes, No or Cancel) the
    ' callers read after it closes.
    Public Sub msgbox_30(ByVal question As String)
        msgbox_3.question.Text = question
        msgbox_3.ShowDialog()
    End Sub

    ' conn.txt holds the program's connection string hidden from a reader. It is not decoded
    ' here: the program takes its connection from the setting stor1ConnectionString, and
    ' user21's trial check never gets a decoded text to pass.
    Public Function DecryptConnection(ByVal cryptedText As String) As String
        Throw New NotSupportedException("نص الاتصال المخفي لا يُفك في هذا البرنامج / The hidden connection text is not decoded.")
    End Function
End Module
