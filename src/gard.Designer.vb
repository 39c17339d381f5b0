Partial Class gard
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Declare worktable for this form"
    'form variables for working with tables (DataTable)

    Private DSet1 As New DataSet  'dataset for this form
    Private DSet2 As New DataSet  'dataset for temp
    Private da1 As New SqlClient.SqlDataAdapter(SQLstr_gard, Conn)

    Private CON As New ClassConvertNO
#End Region

End Class
