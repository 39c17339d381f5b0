Imports System.Drawing.Drawing2D
Partial Public Class props
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Private DataSet1 As New DataSet

    Private DSetL As New DataSet
    Private dsttree As New DataSet
    Private str As String = "SELECT * FROM w_s_kind WHERE dell='False' "
    ''' <summary>
    ''' Field initializers run in declaration order, so str must stay above this line; the adapter
    ''' takes mod_main.Conn as it is when the form is built.
    ''' </summary>
    Private DAtree As New SqlClient.SqlDataAdapter(str, mod_main.Conn)

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Inside Finally so the base form is still disposed if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
