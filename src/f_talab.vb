' Declares the controls and data fields of a Windows Forms form class, mixing standard WinForms
' controls with DevExpress editors such as TextEdit and CheckEdit. Every control is a Friend
' WithEvents field, so any method of the class with a matching Handles clause receives its events,
' and code in the same assembly can reach it. The Dim fields at the end are private state shared
' by the class's methods: two DataSets, a SQL Server data adapter and a few scalars.
Imports ConnectionStringDialogTest
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class f_talab
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' None of these fields has an initializer, so each holds Nothing until a control is created
    ''' and assigned to it; using one before that throws NullReferenceException.
    ''' </summary>
    Friend WithEvents k_tax_valu As System.Windows.Forms.TextBox
    Friend WithEvents k_tax As System.Windows.Forms.CheckBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents id_ky As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents chk_raseed As System.Windows.Forms.TextBox
    Friend WithEvents ssm As System.Windows.Forms.TextBox
    Friend WithEvents k_nosale As System.Windows.Forms.CheckBox
    Friend WithEvents kham01 As System.Windows.Forms.TextBox
    Friend WithEvents kham02 As System.Windows.Forms.CheckBox
    Friend WithEvents Picx2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents waset As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents cost_center_id As System.Windows.Forms.TextBox
    Friend WithEvents cost_center_w_s As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents s_kind As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    Friend WithEvents DTP1 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Unlike DTP1, a MaskedTextBox holds its date as text, and by default Text includes the mask's
    ''' literal characters, so it must be parsed before use as a date.
    ''' </summary>
    Friend WithEvents s_date_h As System.Windows.Forms.MaskedTextBox
    Friend WithEvents s_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents stor_id As System.Windows.Forms.TextBox
    ''' <summary>
    ''' fs_total and countt_mt are DevExpress TextEdit controls, whose value is read through
    ''' EditValue or Text.
    ''' </summary>
    Friend WithEvents fs_total As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sapap As System.Windows.Forms.ComboBox
    Friend WithEvents talap_id_ky As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cprint As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents countt_mt As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' The columns from s to matlop belong to a standard DataGridView, not a DevExpress grid;
    ''' WithEvents here exposes only column-level events, not cell edits.
    ''' </summary>
    Friend WithEvents s As DataGridViewTextBoxColumn
    Friend WithEvents sf_k_code As DataGridViewTextBoxColumn
    Friend WithEvents sf_k_name As DataGridViewTextBoxColumn
    Friend WithEvents sf_k_unit_name As DataGridViewTextBoxColumn
    Friend WithEvents sf_raseed As DataGridViewTextBoxColumn
    Friend WithEvents sf_count As DataGridViewTextBoxColumn
    Friend WithEvents sf_cost As DataGridViewTextBoxColumn
    Friend WithEvents sf_total_cost As DataGridViewTextBoxColumn
    Friend WithEvents sf_sale As DataGridViewTextBoxColumn
    Friend WithEvents sf_b_total As DataGridViewTextBoxColumn
    Friend WithEvents serials As DataGridViewTextBoxColumn
    Friend WithEvents shohna As DataGridViewTextBoxColumn
    Friend WithEvents tot As DataGridViewTextBoxColumn
    Friend WithEvents fs_code1 As DataGridViewTextBoxColumn
    Friend WithEvents oto_sf As DataGridViewTextBoxColumn
    Friend WithEvents setu As DataGridViewTextBoxColumn
    Friend WithEvents model As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Clicks on this button column reach code through the owning DataGridView's CellContentClick
    ''' or CellClick event, not through the column itself.
    ''' </summary>
    Friend WithEvents edit As DataGridViewButtonColumn
    Friend WithEvents wasf As DataGridViewTextBoxColumn
    Friend WithEvents id_ky1 As DataGridViewTextBoxColumn
    Friend WithEvents shamel As DataGridViewTextBoxColumn
    Friend WithEvents matlop As DataGridViewTextBoxColumn
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button

    ''' <summary>
    ''' In VB.NET both names take the trailing type, so DSet1 and DSet2 are both a new DataSet, as in
    ''' f_sale; t_Open_f_talab fills DSet2 with the request's lines.
    ''' </summary>
    Dim DSet1, DSet2 As New DataSet
    ''' <summary>
    ''' da1 is Nothing until assigned; an SqlDataAdapter needs its SelectCommand before Fill, and
    ''' its insert, update or delete commands before Update.
    ''' </summary>
    Dim da1 As SqlDataAdapter
    Dim CON As ClassConvertNO
    ''' <summary>
    ''' Class-level Dim fields are private; safi_am_0 starts at 0.0 and mizan_vr at False when the
    ''' form is constructed.
    ''' </summary>
    Dim safi_am_0 As Double
    Dim mizan_vr As Boolean
End Class
