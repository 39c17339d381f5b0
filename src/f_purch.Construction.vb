' Builds the form via InitializeComponent, holds two datasets and an adapter over a shared query
' and connection, and frees designer components on disposal.
Partial Public Class f_purch
    Inherits System.Windows.Forms.Form

    Private DSet1 As New DataSet
    Private DSet2 As New DataSet
    ''' <summary>
    ''' Built at construction, so the shared query and connection must exist first.
    ''' </summary>
    Private da1 As New SqlClient.SqlDataAdapter(GlobalVariables.SQLstr_f_purch, mod_main.Conn)

    Private CON As New ClassConvertNO    'class for convert Number to String
    Dim div0 As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs even if component disposal throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
