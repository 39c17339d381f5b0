' Declares the controls of a Windows form: masked date boxes, combo boxes, text boxes paired with
' buttons, labels, a picture box and ListView column headers. It also holds SQL command, adapter
' and dataset fields for data access. The constructor builds the controls through
' InitializeComponent, and Dispose releases the component container.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class all_f_sale
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to each control's events, and Friend makes the controls
    ''' reachable from the rest of the assembly.
    ''' </summary>
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents ac_code_am As System.Windows.Forms.TextBox
    Friend WithEvents coo As System.Windows.Forms.Label
    Friend WithEvents date_to_h As System.Windows.Forms.MaskedTextBox
    Friend WithEvents date_from_h As System.Windows.Forms.MaskedTextBox
    Friend WithEvents reng2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents stor_id0 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents cost_center_id0 As System.Windows.Forms.TextBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cost_center_w_s0 As System.Windows.Forms.TextBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents s_kind0 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' These ColumnHeader fields define list columns rather than input controls.
    ''' </summary>
    Friend WithEvents ss As System.Windows.Forms.ColumnHeader
    Friend WithEvents fs_date_h As System.Windows.Forms.ColumnHeader
    Friend WithEvents s_kind As System.Windows.Forms.ColumnHeader
    Friend WithEvents sapap As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sapap0 As System.Windows.Forms.ComboBox
    Friend WithEvents sf_total_cost0 As System.Windows.Forms.ColumnHeader
    Friend WithEvents id_ky As System.Windows.Forms.ColumnHeader
    Friend WithEvents ملاحظات As System.Windows.Forms.Label
    Friend WithEvents waset0 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' These are declared without New, so they start as Nothing and must be assigned before use.
    ''' </summary>
    Dim cmd As SqlCommand
    Dim da As SqlDataAdapter
    Dim ds As DataSet
    ''' <summary>
    ''' CON is created by its initializer when the form is constructed, before InitializeComponent
    ''' runs.
    ''' </summary>
    Dim CON As New ClassConvertNO

    ''' <summary>
    ''' InitializeComponent must run first so the control fields exist before anything uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally ensures the base Form is disposed even if disposing the container
        ' throws.
        Try
            ' The container is disposed only on explicit disposal, not during finalization, and
            ' only when it was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
