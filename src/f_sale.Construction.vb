Partial Public Class f_sale
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim DSet1 As New DataSet
    Dim DSet2 As New DataSet

    ''' <summary>
    ''' Created with the form, before InitializeComponent runs, so Conn and the query text must
    ''' already be set when the form is constructed.
    ''' </summary>
    Dim da1 As New SqlClient.SqlDataAdapter(GlobalVariables.SQLstr_f_sale, Conn)

    Dim CON As New ClassConvertNO
    Dim safi_am_0 As Double = 0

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
            ' Runs even if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
