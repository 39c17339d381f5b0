' Declares the controls of a designer-managed Windows Forms form as Friend WithEvents fields in a
' partial class, so any other part of f_purch can read them, set them and handle their events. It
' mixes standard WinForms text boxes, masked boxes, buttons, a combo box and a date picker with
' DevExpress text, date, time and check editors. It also declares a set of DataGridView text
' columns and one button column.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports System.Data.SqlClient
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class f_purch
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class subscribe to the control's events through a Handles
    ''' clause, and assigning a different control to the field moves those subscriptions to the new
    ''' instance.
    ''' </summary>
    Friend WithEvents fs_memo As System.Windows.Forms.TextBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    ''' <summary>
    ''' Controls that point at this list refer to its images by index or key, so reordering the
    ''' images changes what those controls show.
    ''' </summary>
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents DTP1 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Unlike the plain text boxes below, a MaskedTextBox limits what can be typed to the pattern
    ''' in its Mask property.
    ''' </summary>
    Friend WithEvents s_date_h As System.Windows.Forms.MaskedTextBox
    Friend WithEvents s_date As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' The DevExpress editors expose their content as EditValue, typed as Object, so callers must
    ''' convert it before doing arithmetic or comparing dates.
    ''' </summary>
    Friend WithEvents unit_count As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents s_time As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents TotalAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fs_code As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents oto As System.Windows.Forms.TextBox
    Friend WithEvents id_ky As System.Windows.Forms.TextBox
    Friend WithEvents stor_id As System.Windows.Forms.TextBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    ''' <summary>
    ''' The check editor's Checked property gives a Boolean that code can test directly.
    ''' </summary>
    Friend WithEvents cprint As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' The order of these column fields does not set the grid's display order; each column's
    ''' DisplayIndex does, and cells are reached through the column's Name or Index.
    ''' </summary>
    Friend WithEvents s As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_k_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_k_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_k_unit_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_raseed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_count As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_sale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_b_total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_khasm_p As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_khasm_c As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_a_total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_tax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_cost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_reph As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents serials As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents shohna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fs_code1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents oto_sf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents setu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents model As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Clicks on cells of a button column arrive through the owning grid's CellContentClick event,
    ''' not through a Click event on the column itself.
    ''' </summary>
    Friend WithEvents edit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents wasf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_ky1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents new_sale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dev As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents up_d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button19 As System.Windows.Forms.Button
    ''' <summary>
    ''' These paired fields are plain TextBoxes, so their dates and numbers are free text with no
    ''' mask or validation.
    ''' </summary>
    Friend WithEvents esh_estlam_date As System.Windows.Forms.TextBox
    Friend WithEvents esh_estlam_nom As System.Windows.Forms.TextBox
    Friend WithEvents moaina_date As System.Windows.Forms.TextBox
    Friend WithEvents moaina_nom As System.Windows.Forms.TextBox
    Friend WithEvents shahn_date As System.Windows.Forms.TextBox
    Friend WithEvents shahn_nom As System.Windows.Forms.TextBox
    Friend WithEvents amr_shera_date As System.Windows.Forms.TextBox
    Friend WithEvents amr_shera_nom As System.Windows.Forms.TextBox
    ''' <summary>
    ''' SelectedIndex is -1 while nothing is chosen, so code that reads the selection should test
    ''' for that value first.
    ''' </summary>
    Friend WithEvents s_kind As System.Windows.Forms.ComboBox
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button

End Class
