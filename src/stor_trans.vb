' Runs a Windows Forms screen for a document with a source and a target store, both picked from
' the stors table, and a grid dg with one line per item. The Load handler fills both store lists.
' When hala reads "new", it also resets the header. Button1 takes the item picked into the k_*
' entry boxes. It then appends a grid line or adds to an existing line whose tot value matches,
' and recomputes the form totals from the grid each time. In "edit" mode new lines go into the
' DSet2 table sub_stor_trans instead of straight into dg. lok_b and unlok_b switch the screen
' between read-only and editable states.
Imports System.Data.OleDb

Imports System.Management
Imports DevExpress
Imports DevExpress.Blob
Imports DevExpress.Internal
Imports DevExpress.Office
Imports DevExpress.Office.Controls
Imports DevExpress.Office.Crypto
Imports DevExpress.Office.History
Imports DevExpress.Office.Layout
Imports DevExpress.Office.Model
Imports DevExpress.Office.Utils
Imports DevExpress.Pdf
Imports DevExpress.Pdf.Native
Imports DevExpress.Printing.Utils
Imports DevExpress.Printing.Utils.PageMergeHelper
Imports DevExpress.Spreadsheet
Imports DevExpress.Spreadsheet.Commands
Imports DevExpress.Spreadsheet.Functions
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI
Imports System.Math

Partial Public Class stor_trans
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' sf_count, sf_cost and sf_total hold each line's quantity, unit price and their product.
    ''' Button1 writes and merges these, and the form totals are summed back from the grid columns.
    ''' </summary>
    Friend WithEvents sf_count As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_cost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents serials As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents shohna As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' tot is the key Button1 compares with tot0 to decide whether a picked item merges into an
    ''' existing line.
    ''' </summary>
    Friend WithEvents tot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fs_code1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents oto_sf As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Set to "new" on lines appended while hala is in "new" mode.
    ''' </summary>
    Friend WithEvents setu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents model As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents edit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents wasf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_ky1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DTP1 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Filled by DateConvert from today's date whenever cleartxt2 resets the header, while s_date
    ''' gets today's date itself.
    ''' </summary>
    Friend WithEvents s_date_h As System.Windows.Forms.MaskedTextBox
    Friend WithEvents s_date As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' Shows the sum of grid column 5, the quantities, after each Button1 add.
    ''' </summary>
    Friend WithEvents unit_count As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents s_time As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    ''' <summary>
    ''' Holds the same sum of grid column 7 as fs_total, refreshed after every add.
    ''' </summary>
    Friend WithEvents TotalAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fs_code As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents oto As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Copied into id_ky of each row added to sub_stor_trans in edit mode, tying new lines to the
    ''' current document.
    ''' </summary>
    Friend WithEvents id_ky As System.Windows.Forms.TextBox
    Friend WithEvents stor_id_to As System.Windows.Forms.TextBox
    Friend WithEvents stor_id As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Status box, reset to its initial text by cleartxt2 and disabled by lok_b.
    ''' </summary>
    Friend WithEvents t_hala As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Flips ChkB1's image between index 0 when checked and index 1 when unchecked, so the picture
    ''' follows the state.
    ''' </summary>
    Private Sub CheckButton1_CheckedChanged(sender As Object, e As EventArgs)
        If ChkB1.Checked = True Then
            ChkB1.ImageIndex = 0
        Else
            ChkB1.ImageIndex = 1
        End If

    End Sub
    ''' <summary>
    ''' Puts the screen in read-only mode: the entry controls and editing buttons are disabled while
    ''' Button5 and Button6 are enabled. unlok_b sets each of the same controls to the opposite
    ''' value, so a control added to one should be added to the other.
    ''' </summary>
    Sub lok_b()
        fs_memo.enabled = False

        fs_ref.enabled = False
        Button1.enabled = False
        dg.enabled = False
        stor_name.enabled = False
        to_stor.enabled = False
        t_hala.enabled = False
        Button12.enabled = False
        Button14.enabled = False
        Button15.enabled = False
        Button3.enabled = False
        Button6.enabled = True
        Button5.enabled = True
        ChkB1.Enabled = False
        But7.enabled = False

    End Sub

    Sub unlok_b()
        fs_memo.enabled = True
        fs_ref.enabled = True
        Button1.enabled = True
        dg.enabled = True
        stor_name.enabled = True

        Button12.enabled = True
        Button14.enabled = True
        Button15.enabled = True
        to_stor.enabled = True
        t_hala.enabled = True
        Button3.enabled = True
        Button6.enabled = False
        Button5.enabled = False
        ChkB1.Enabled = True
        But7.enabled = True

    End Sub
    ''' <summary>
    ''' Closes and disposes the form first. The kind_in close that follows runs under On Error
    ''' Resume Next, so a failure there is ignored.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
        Me.Dispose()
        On Error Resume Next
        kind_in.Close()
    End Sub

    ''' <summary>
    ''' Prepares the screen. It fills the store lists and resets a new document. It then applies the
    ''' column-visibility flags and the ChkB1 default.
    ''' </summary>
    Private Sub f_sale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Split1.Panel2Collapsed = True

        ' Both lists get the same stors query, filtered with LIKE '%%', which in SQL matches any
        ' non-null name. to_stor is then left with no selection, so the target store must be
        ' chosen.
        ComboBoxData(stor_name, "stors", "stor_name", "stor_name like'%%'", "stor_name")
        ComboBoxData(to_stor, "stors", "stor_name", "stor_name like'%%'", "stor_name")
        to_stor.SelectedIndex = -1
        ' Only a new document gets a number from maxid_stor_trans and a cleared header. Other
        ' modes leave the header fields as they are.
        If hala.Text = "new" Then
            maxid_stor_trans()
            cleartxt2()
        End If
        k_n_nom.Focus()

        ' From here on errors are skipped, so a missing logo file or a missing grid column does
        ' not stop the rest of the load.
        On Error Resume Next
        Pic1.Image = Image.FromFile(DLookup2("logo", "prop"))
        Dim s As String
        s = "SELECT  * FROM prop "
        ' Each flag is compared with the exact strings "True" and "False". Any other value leaves
        ' that column's visibility unchanged.
        If u_v_f1 = "True" Then
            dg.Columns("sf_k_unit_name").Visible = True
        ElseIf u_v_f1 = "False" Then
            dg.Columns("sf_k_unit_name").Visible = False
        End If

        If u_v_f2 = "True" Then
            dg.Columns("model").Visible = True
        ElseIf u_v_f2 = "False" Then
            dg.Columns("model").Visible = False
        End If

        If u_v_f4 = "True" Then
            dg.Columns("sf_khasm_p").Visible = True
        ElseIf u_v_f4 = "False" Then
            dg.Columns("sf_khasm_p").Visible = False
        End If

        If u_v_f5 = "True" Then
            dg.Columns("sf_khasm_c").Visible = True
        ElseIf u_v_f5 = "False" Then
            dg.Columns("sf_khasm_c").Visible = False
        End If

        If u_v_f6 = "True" Then
            dg.Columns("serials").Visible = True
        ElseIf u_v_f6 = "False" Then
            dg.Columns("serials").Visible = False
        End If

        If u_v_f7 = "True" Then
            dg.Columns("shohna").Visible = True
        ElseIf u_v_f7 = "False" Then
            dg.Columns("shohna").Visible = False
        End If
        If u_reph_view = "True" Then
            dg.Columns("sf_reph").Visible = True
        ElseIf u_reph_view = "False" Then
            dg.Columns("sf_reph").Visible = False
        End If

        ' ChkB1 is checked only when v_chk8 is exactly "True". Any other value, including empty,
        ' unchecks it.
        If v_chk8 = "True" Then
            ChkB1.Checked = True
        Else

            ChkB1.Checked = False

        End If


    End Sub
    ''' <summary>
    ''' Resets only the item entry boxes after a line is added, leaving the header and grid intact.
    ''' The quantity defaults to 1, so the next pick adds one unit unless changed.
    ''' </summary>
    Sub cleartxt()

        k_n_nom.Text = ""
        k_n_nom0.Text = ""
        countt.Text = "1"
        sale_p.Text = "0"
        s_raseed.Text = "0"
        k_name0.Text = ""
        k_khasm0.Text = "0"
        k_khasm0_c.Text = "0"
        k_unit_name0.Text = ""

        k_n_nom.Focus()

    End Sub

    ''' <summary>
    ''' Resets the item boxes plus the whole header for a new document. It sets today's date and its
    ''' DateConvert form, the current time, an empty reference, the initial status text and zero in
    ''' every total.
    ''' </summary>
    Sub cleartxt2()

        k_n_nom.Text = ""
        k_n_nom0.Text = ""
        countt.Text = "1"
        sale_p.Text = "0"
        s_raseed.Text = "0"
        k_name0.Text = ""
        k_khasm0.Text = "0"
        k_khasm0_c.Text = "0"
        k_unit_name0.Text = ""
        s_date.Text = Date.Today
        s_date_h.Text = DateConvert(Date.Today)
        s_time.EditValue = DateTime.Now
        fs_ref.Text = ""
        t_hala.Text = "غير معتمد"

        fs_total.Text = 0
        fs_khasm_p.Text = 0
        fs_tak.Text = 0
        fs_reph.Text = 0
        cash.Text = 0
        net.Text = 0
        resale.Text = 0
        pcash.Text = 0
        back.Text = 0
        TotalAmount.Text = 0.0

        k_n_nom.Focus()

    End Sub

    ''' <summary>
    ''' Adds the item picked into the k_* boxes. Nothing is added without a chosen code in k_n_nom0.
    ''' Otherwise hala.Text decides whether the line goes straight into dg ("new") or into
    ''' sub_stor_trans ("edit"), and any other value adds nothing.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If k_n_nom0.Text.Length = 0 Then
            msgbox_f0("  يرجى اختيار الصنف من قائمةالأصناف عن طريق  الضغط من لوحة المفاتيح على سهم لأسفل أو علامة المنظار على الشاشة")
            k_n_nom.Focus()
            Exit Sub
        End If

        Select Case hala.Text
            Case "new"
                Dim find As Integer
                Dim find2 As Integer
                ' Repeats are merged on the tot column (index 10), matched against tot0. The
                ' unit-name match in find2 does not decide whether rows merge.
                find = checkGrid(tot0.Text, dg, 10)
                find2 = checkGrid(k_unit_name0.Text, dg, 3)
                ' When repet is False every pick becomes its own line, even if an equal tot is
                ' already in the grid.
                If repet = False Then find = -1
                If find = -1 Then
                    With dg
                        .Rows.Add()
                        ' After the Add, RowCount equals the new row's index plus one, so lines
                        ' are numbered from 1.
                        .Rows(dg.RowCount() - 1).Cells("s").Value = dg.RowCount()
                        .Rows(dg.RowCount() - 1).Cells("sf_k_code").Value = k_n_nom0.Text
                        .Rows(dg.RowCount() - 1).Cells("sf_k_name").Value = k_name0.Text
                        .Rows(dg.RowCount() - 1).Cells("sf_k_unit_name").Value = k_unit_name0.Text
                        .Rows(dg.RowCount() - 1).Cells("sf_raseed").Value = s_raseed.Text
                        .Rows(dg.RowCount() - 1).Cells("sf_count").Value = countt.Text
                        .Rows(dg.RowCount() - 1).Cells("sf_cost").Value = sale_p.Text
                        ' Quantity times price, formatted with two decimals. For example, countt 3
                        ' and sale_p 2.5 give "7.50". With "#.00" a zero result shows as ".00".
                        .Rows(dg.RowCount() - 1).Cells("sf_total").Value = (Val(countt.Text) * Val(sale_p.Text)).ToString("#.00")
                        .Rows(dg.RowCount() - 1).Cells("serials").Value = ""
                        .Rows(dg.RowCount() - 1).Cells("shohna").Value = ""

                        .Rows(dg.RowCount() - 1).Cells("tot").Value = tot0.Text
                        .Rows(dg.RowCount() - 1).Cells("fs_code1").Value = fs_code.Text
                        .Rows(dg.RowCount() - 1).Cells("setu").Value = "new"

                        ' The lookup matches only the k_code equal to the chosen code. Quotes are
                        ' doubled so a code containing ' does not
                        ' break the SQL.
                        .Rows(dg.RowCount() - 1).Cells("wasf").Value = NZ(DLookup("wasf", "kinds", "k_code = '" & k_n_nom0.Text.Replace("'", "''") & "'"))
                        .Rows(dg.RowCount() - 1).Cells("model").Value = NZ(DLookup("model", "kinds", "k_code = '" & k_n_nom0.Text.Replace("'", "''") & "'"))


                    End With
                Else
                    ' Merging adds the new quantity to the line's quantity and adds quantity times
                    ' the current sale_p to its total. For example, a line of 2 units totaling
                    ' 10.00 plus 3 units at 5 becomes 5 units and 25.00. The line's own sf_cost is
                    ' left as it was.
                    Dim r As New DataGridViewRow
                    r = dg.Rows.Item(find)
                    r.Cells("sf_count").Value = Val(countt.Text) + Val(r.Cells("sf_count").Value)
                    r.Cells("sf_total").Value = (Val(countt.Text) * Val(sale_p.Text) + Val(r.Cells("sf_total").Value)).ToString("#.00")
                End If
                cleartxt()
                ' Totals are summed again over all lines rather than adjusted, so both appended
                ' and merged quantities are counted.
                fs_total.Text = Val(gerTotal(dg, 7)).ToString("#.00")
                TotalAmount.Text = Val(gerTotal(dg, 7)).ToString("#.00")
                unit_count.Text = Val(gerTotal(dg, 5))
                kind_in.Close()
                dg.ClearSelection()

                ' The details dialog is filled from the added row, or from the merged row wherever
                ' it is. That row is selected, and the dialog ("edit") writes back to it.
                If v_chk2 = "True" Then
                    If find = -1 Then find = dg.RowCount - 1
                    dg.Rows(find).Selected = True
                    kind_prop.Lbl1.Text = dg.Rows(find).Cells("sf_k_name").Value
                    kind_prop.serials.Text = dg.Rows(find).Cells("serials").Value
                    kind_prop.shohna.Text = dg.Rows(find).Cells("shohna").Value

                    kind_prop.wasf.Text = dg.Rows(find).Cells("wasf").Value
                    kind_prop.frm.Text = "edit"
                    kind_prop.f.Text = "stor_trans"

                    kind_prop.ShowDialog()
                    dg.ClearSelection()

                End If

            Case Is = "edit"

                Dim find As Integer
                Dim find2 As Integer
                find = checkGrid(tot0.Text, dg, 10)
                find2 = checkGrid(k_unit_name0.Text, dg, 3)

                If repet = False Then find = -1
                If find = -1 Then
                    ' The line is built as a DataRow of sub_stor_trans with numeric fields stored
                    ' as two-decimal text. serials and shohna are set to 0 here rather than the
                    ' empty strings used in new mode.
                    Dim newrow As DataRow = DSet2.Tables("sub_stor_trans").NewRow
                    dg.Rows(dg.RowCount() - 1).Cells("s").Value = dg.RowCount()
                    newrow("id_ky") = id_ky.Text
                    newrow("sf_k_code") = k_n_nom0.Text
                    newrow("sf_k_name") = k_name0.Text
                    newrow("sf_k_unit_name") = k_unit_name0.Text
                    newrow("sf_raseed") = Val(s_raseed.Text).ToString("#.00")
                    newrow("sf_count") = Val(countt.Text).ToString("#.00")
                    newrow("sf_cost") = Val(sale_p.Text).ToString("#.00")
                    newrow("sf_total") = Val(Val(countt.Text) * Val(sale_p.Text)).ToString("#.00")
                    newrow("serials") = 0
                    newrow("shohna") = 0
                    newrow("tot") = tot0.Text
                    newrow("fs_code") = fs_code.Text
                    newrow("wasf") = NZ(DLookup("wasf", "kinds", "k_code = '" & k_n_nom0.Text.Replace("'", "''") & "'"))

                    DSet2.Tables("sub_stor_trans").Rows.Add(newrow)
                    ' Renumbers the first column of every grid row from 1 to N after the row is
                    ' added to the table.
                    For r As Integer = 0 To dg.RowCount - 1
                        dg.Rows(r).Cells(0).Value = r + 1
                    Next
                Else
                    Dim r As New DataGridViewRow
                    r = dg.Rows.Item(find)
                    r.Cells("sf_count").Value = Val(countt.Text) + Val(r.Cells("sf_count").Value)
                    ' Here the merged total is stored as a number, not as "#.00" text as in new
                    ' mode.
                    r.Cells("sf_total").Value = Val(Val(countt.Text) * Val(sale_p.Text)) + Val(r.Cells("sf_total").Value)

                End If
                cleartxt()
                ' In edit mode the totals are written without two-decimal formatting.
                fs_total.Text = Val(gerTotal(dg, 7))
                TotalAmount.Text = Val(gerTotal(dg, 7))
                unit_count.Text = Val(gerTotal(dg, 5))

                kind_in.Close()
                dg.ClearSelection()
                ' Opens the same details dialog as in new mode, aimed at the merged row or else
                ' the last grid row.
                If v_chk2 = "True" Then
                    If find = -1 Then find = dg.RowCount - 1
                    dg.Rows(find).Selected = True
                    kind_prop.Lbl1.Text = dg.Rows(find).Cells("sf_k_name").Value
                    kind_prop.serials.Text = dg.Rows(find).Cells("serials").Value
                    kind_prop.shohna.Text = dg.Rows(find).Cells("shohna").Value

                    kind_prop.wasf.Text = dg.Rows(find).Cells("wasf").Value
                    kind_prop.frm.Text = "edit"
                    kind_prop.f.Text = "stor_trans"

                    kind_prop.ShowDialog()
                    dg.ClearSelection()
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Returns the index of the first row whose cell in column c equals s, ignoring letter case, or
    ''' -1 when no row matches or the grid is empty. For example, s "ab" against a cell "AB" in row
    ''' 2 returns 2. The method is Shared, so it needs no form instance and works on any grid passed
    ''' in.
    ''' </summary>
    Public Shared Function checkGrid(ByVal s As String, ByVal dg As DataGridView, ByVal c As Short) As Integer
        Dim Row As Short
        checkGrid = -1

        For Row = 0 To dg.RowCount() - 1
            If s.ToUpper() = dg.Item(c, Row).Value.ToString().ToUpper() Then
                checkGrid = Row
                Exit For
            End If
        Next
    End Function

End Class
