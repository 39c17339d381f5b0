''' <summary>
''' The program's one shared SQL Server connection and the number of copies to print.
''' </summary>
Public Module mod_main
    ' Built from the setting stor1ConnectionString when the module is first used, so it exists
    ' before any form builds an adapter on it. Callers open and close it themselves.
    Public Conn As SqlClient.SqlConnection = New SqlClient.SqlConnection(My.Settings.stor1ConnectionString)

    ' Copies to print; set from u_print_count before a print and read by ReportOnStartPrint.
    Public c_print As Integer = 1
End Module
