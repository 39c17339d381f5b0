' Declares the controls and data-access fields of a Windows Forms form that mixes standard
' controls with DevExpress radio groups, and releases them when the form is disposed. The
' constructor calls InitializeComponent, which must run before any control field is used, because
' every WithEvents field holds Nothing until it is assigned. Dispose frees the components
' container only during explicit disposal, then always hands the call to the base Form.
Imports System.Security.Cryptography
Imports System.Data
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Text.RegularExpressions.Regex
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports
Imports DevExpress.XtraPrinting
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class sanad_gor
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure base disposal still runs if disposing the container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed objects are
            ' left alone; components can also be Nothing, and the check avoids a
            ' NullReferenceException.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs whether or not components.Dispose succeeded, so the form's own handle and child
            ' controls are always released.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Any handler declared with a Handles clause on these WithEvents fields is attached at the
    ''' moment a control is assigned to the field, not before.
    ''' </summary>
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ac_name0 As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents user0 As System.Windows.Forms.ComboBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' g_kind0 and lok0 are DevExpress RadioGroup editors, so their value comes from EditValue
    ''' rather than a WinForms Checked property.
    ''' </summary>
    Friend WithEvents g_kind0 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents reng As System.Windows.Forms.ComboBox
    Friend WithEvents DTP1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents date_from As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DTP2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents date_to As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents stor_name0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btn_k As System.Windows.Forms.Button
    Friend WithEvents ac_code0 As System.Windows.Forms.TextBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents id_ky0 As System.Windows.Forms.TextBox
    Friend WithEvents dg As System.Windows.Forms.DataGridView
    Friend WithEvents lok0 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents snd As System.Windows.Forms.TextBox
    Friend WithEvents gor_id_ky0 As System.Windows.Forms.TextBox
    Friend WithEvents coo As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' These column fields are typed as text, button and checkbox columns; button columns report
    ''' clicks through the grid's cell events rather than their own Click event.
    ''' </summary>
    Friend WithEvents s As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents snd_kind As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_ky As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fs_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fs_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fs_time As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stor_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ac_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ac_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fs_safi_a As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gor_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gor_id_ky As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lok As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tar As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents opn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ck As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents chk As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents des As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DTP22 As System.Windows.Forms.DateTimePicker
    Friend WithEvents date_to2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DTP12 As System.Windows.Forms.DateTimePicker
    Friend WithEvents date_from2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents reng2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label

    ''' <summary>
    ''' cmd, da and ds are only declared here and stay Nothing until the class assigns them, so ds
    ''' is not an empty DataSet by default.
    ''' </summary>
    Dim cmd As SqlCommand
    Dim da As SqlDataAdapter
    Dim ds As DataSet
    ''' <summary>
    ''' Unlike the data-access fields, CON is constructed along with the form, so it is ready before
    ''' any event handler runs.
    ''' </summary>
    Dim CON As New ClassConvertNO
    ''' <summary>
    ''' maxid_gornal_nom starts at 0 and id_ky_in starts as Nothing until the class sets them.
    ''' </summary>
    Dim maxid_gornal_nom As Integer
    Dim id_ky_in As String

    ''' <summary>
    ''' Everything else in the form relies on InitializeComponent having run here first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
