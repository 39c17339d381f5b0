Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Partial Public Class tas
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Dim DSet1 As DataSet = New DataSet
    Dim DSet2 As DataSet = New DataSet
    ''' <summary>
    ''' Built during construction, so the query string and Conn must already be set; reassigning
    ''' either later does not affect this adapter.
    ''' </summary>
    Dim da1 As System.Data.SqlClient.SqlDataAdapter = New System.Data.SqlClient.SqlDataAdapter(GlobalVariables.SQLstr_tas, Conn)
    Dim CON As ClassConvertNO = New ClassConvertNO

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is still disposed if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
