' Declares the controls of a Windows Forms form as fields of one part of a partial class marked as
' designer-generated, mixing standard WinForms controls with DevExpress editors. Each control
' field is declared WithEvents, so event handlers in other parts of the same class can bind to it
' through Handles clauses. The controls include text boxes, check boxes, buttons, labels, combo
' boxes, masked date inputs, a date picker, an image list and a set of DataGridView column fields.
' The Imports line lets this part of the class name SqlClient types without their namespace.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_sale
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes the control reachable from any code in the same assembly, and WithEvents means
    ''' that assigning a new instance to the field moves every Handles-bound handler to that
    ''' instance.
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
    ''' <summary>
    ''' An ImageList only stores images; other controls show them by referring to an index or key in
    ''' this list.
    ''' </summary>
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    Friend WithEvents DTP1 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' A MaskedTextBox's Text may or may not include the mask's literal characters, depending on
    ''' its TextMaskFormat setting, so code that parses this value depends on that setting.
    ''' </summary>
    Friend WithEvents s_date_h As System.Windows.Forms.MaskedTextBox
    Friend WithEvents s_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents stor_id As System.Windows.Forms.TextBox
    ''' <summary>
    ''' DevExpress TextEdit exposes its value through EditValue as well as Text, unlike a plain
    ''' TextBox.
    ''' </summary>
    Friend WithEvents fs_total As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sapap As System.Windows.Forms.ComboBox
    Friend WithEvents talap_id_ky As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' A DevExpress CheckEdit reports its state through the Checked property.
    ''' </summary>
    Friend WithEvents cprint As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents countt_mt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    ''' <summary>
    ''' Keeping each grid column as a field lets code find cells by the column's Index, so
    ''' reordering columns does not break those lookups.
    ''' </summary>
    Friend WithEvents s As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_k_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_k_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_k_unit_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_raseed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents matlop As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_count As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_cost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_total_cost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_sale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_b_total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents serials As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents shohna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fs_code1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents oto_sf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents setu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents model As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A click on a button column raises the grid's CellContentClick event rather than an event on
    ''' the column, so the handler must test the clicked column index.
    ''' </summary>
    Friend WithEvents edit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents wasf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_ky1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents shamel As System.Windows.Forms.DataGridViewTextBoxColumn

    ''''  Mizan  '''''''
    Dim mizan_vr As Boolean
End Class
