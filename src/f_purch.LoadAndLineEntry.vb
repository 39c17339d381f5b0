' Purchase-invoice entry for one form: a line is picked by item code or barcode, priced and taxed
' in the entry fields, then added to the grid `dg` or to the `sub_purch` table, depending on
' `hala.Text`. After each add, `sum_all_invoice` re-sums the grid columns into the invoice totals,
' and `div1` shows a notice while any line has a changed sale price that has not been applied.
' `leave_code` fills the entry fields from a barcode match and calls `chk_tax`, which sets the
' line tax that `Button1_Click` then stores. Form-wide state such as `repet`, the `u_v_*` view
' flags and the tax flags is read here but set elsewhere.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports DevExpress.DataAccess
Imports DevExpress.XtraBars
Imports DevExpress.Data.Filtering.Helpers
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Partial Public Class f_purch
    Inherits System.Windows.Forms.Form

#Region "cleartxt2"
    ''' <summary>
    ''' Resets both the line-entry fields and the invoice header to their starting values, then
    ''' returns focus to the code box so typing starts a new line.
    ''' </summary>
    Sub cleartxt2()


        k_n_nom.Text = ""
        k_n_nom0.Text = ""
        ' Count starts at 1, so a line added straight after a reset never has a zero count.
        countt.Text = "1"
        sale_p.Text = "0"
        k_name0.Text = ""
        k_khasm0.Text = "0"
        k_khasm0_c.Text = "0"
        pu_k.Text = 0
        pu_tax.Text = 0
        k_unit_name0.Text = ""
        s_date.Text = Date.Today
        s_time.EditValue = DateTime.Now
        fs_ref.Text = ""
        ac_code0.Text = ""
        ac_name0.Text = ""
        ' This payment-method value is the one `sum_all_invoice` treats as "nothing paid yet", so
        ' a reset invoice starts with `fs_madfo` forced to 0.
        fs_pmethod.Text = "نقدي"
        fs_total.Text = 0
        fs_khasm_p.Text = 0
        fs_khasm_c.Text = 0
        fs_safi.Text = 0
        fs_safi_a.Text = 0
        f_tax.Text = 0
        fs_madfo.Text = 0
        fs_baki.Text = 0
        fs_tak.Text = 0
        fs_reph.Text = 0
        cash.Text = 0
        net.Text = 0
        resale.Text = 0
        pcash.Text = 0
        back.Text = 0
        mandop.Text = ""
        TotalAmount.Text = 0.0
        f_hala.Text = ""
        emplo_u_nom.Text = ""
        emplo_emplo_name.Text = ""

        s_kind.SelectedItem = Nothing
        sapap.SelectedItem = Nothing
        talap_id_ky.Text = ""
        cost_center_w_s.Text = ""
        cost_center_id.Text = ""
        waset.Text = ""

        amr_shera_nom.Text = ""
        amr_shera_date.Text = ""
        shahn_nom.Text = Nothing
        shahn_date.Text = Nothing
        moaina_nom.Text = ""
        moaina_date.Text = ""
        esh_estlam_nom.Text = ""
        esh_estlam_date.Text = ""
        ' Focus is set last so that no field reset above can move it.
        k_n_nom.Focus()
    End Sub
    ''' <summary>
    ''' The form is closed and disposed before the item popup is closed; errors from that last step
    ''' are ignored.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
        Me.Dispose()
        On Error Resume Next
        kind_in.Close()


    End Sub

    ''' <summary>
    ''' Fills the store, box, representative, state and kind lists, applies the default store and
    ''' box, and sets column and field visibility from the user view flags.
    ''' </summary>
    Private Sub f_sale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Split1.Panel2Collapsed = True

        ComboBoxData(stor_name, "stors", "stor_name", "stor_name like'%%'", "stor_name")
        ComboBoxData_non(box_name, "acounts", "ac_name", "ac_kind='صندوق'", "ac_name")
        ComboBoxData_non(mandop, "acounts", "ac_name", "ac_kind like'%مندوب مبيعات%'", "ac_name")
        ComboBoxData_non3(f_hala, "f_purch", "f_hala", "f_hala")
        ComboBoxData_non4(s_kind, "aspap", "main_sap", "kind ='إضافة'", "main_sap")
        stor_name.Text = My.Settings.default_stor
        box_name.Text = def_box

        k_n_nom.Focus()

        ' From here on, any error skips only its own statement, so a missing logo file does not
        ' stop the visibility settings below from running.
        On Error Resume Next
        Pic1.Image = Image.FromFile(DLookup2("logo", "prop"))


        ' Each flag is compared as text; a value other than "True" or "False" leaves that column
        ' as designed.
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
        ' `sf_raseed` and `sf_reph` are hidden whatever the flags say.
        dg.Columns("sf_raseed").Visible = False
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
        dg.Columns("sf_reph").Visible = False
        If u_cost_view = "True" Then
            dg.Columns("sf_cost").Visible = True

        ElseIf u_cost_view = "False" Then
            dg.Columns("sf_cost").Visible = False

        End If

        If u_v_f_hala = "True" Then
            f_hala.Visible = True
            Label17.Visible = True

        ElseIf u_v_f_hala = "False" Then
            f_hala.Visible = False
            Label17.Visible = False


        End If


        ' With tax off, every tax control is hidden. With tax on, the grid column follows
        ' `tax_view_a0` and the totals field follows `tax_view0`, separately.
        If tax_ok0 = True Then
            dg.Columns("sf_tax").Visible = tax_view_a0
            f_tax.Visible = tax_view0
            lf_tax.Visible = tax_view0
            ac_tax.Visible = True
            pu_tax.Visible = True
            pu_taxl.Visible = True
        Else
            dg.Columns("sf_tax").Visible = False
            f_tax.Visible = False
            lf_tax.Visible = False
            ac_tax.Visible = False
            pu_tax.Visible = False
            pu_taxl.Visible = False
        End If

        ' `new_sale` holds the next sale price that each line may carry.
        If u_v_takdery = True Then
            dg.Columns("new_sale").Visible = True
        Else
            dg.Columns("new_sale").Visible = False
        End If
    End Sub

#End Region

#Region "add new part of invoice"
    ''' <summary>
    ''' Adds the entered line: in "new" mode as a grid row, in "edit" mode as a row of `sub_purch`.
    ''' In both modes it then recomputes the totals and the changed-price notice.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        ' `k_n_nom0` is filled only when an item was resolved from the list or a barcode, so free
        ' text typed in the code box cannot be added.
        If k_n_nom0.Text.Length = 0 Then
            msgbox_f0("  يرجى اختيار الصنف من قائمةالأصناف عن طريق  الضغط من لوحة المفاتيح على سهم لأسفل أو علامة المنظار على الشاشة")
            k_n_nom.Focus()
            Return
        End If

        ' A mode other than these two adds nothing, but `div1` still runs below.
        Select Case hala.Text()
            Case "new"
                ' `repet` being False forces the match index to -1, i.e. it is treated as no
                ' existing row for this code-unit key.
                Dim index As Integer = checkGrid(tot0.Text, dg, 17)
                Dim index_u As Integer = checkGrid(k_unit_name0.Text, dg, 3)
                k_khasm0_c.Text = 0

                If repet = False Then
                    index = -1
                End If
                With dg
                    .Rows.Add()
                    ' The running number is the row count after the add, so numbering starts at 1.
                    .Rows(.Rows.Count - 1).Cells("s").Value = dg.RowCount
                    .Rows(.Rows.Count - 1).Cells("sf_k_code").Value = k_n_nom0.Text
                    .Rows(.Rows.Count - 1).Cells("sf_k_name").Value = k_name0.Text
                    .Rows(.Rows.Count - 1).Cells("sf_k_unit_name").Value = k_unit_name0.Text
                    .Rows(.Rows.Count - 1).Cells("sf_raseed").Value = 0
                    .Rows(.Rows.Count - 1).Cells("sf_count").Value = countt.Text
                    .Rows(.Rows.Count - 1).Cells("sf_sale").Value = sale_p.Text
                    .Rows(.Rows.Count - 1).Cells("sf_b_total").Value = Val(countt.Text) * Val(sale_p.Text)
                    ' Worked line: count 4, price 50, unit discount `pu_k` 5 and tax 27 give
                    ' discount % 5×100/50 = 10, discount 20, net 200 − 20 = 180, total 207 and
                    ' cost 207/4 = 51.75. With a zero price, the percentage is a floating division
                    ' by zero.
                    .Rows(.Rows.Count - 1).Cells("sf_khasm_p").Value = CDbl(pu_k.Text) * 100 / Val(sale_p.Text)
                    .Rows(.Rows.Count - 1).Cells("sf_khasm_c").Value = CDbl(pu_k.Text) * Val(countt.Text)
                    .Rows(.Rows.Count - 1).Cells("sf_a_total").Value = Val(countt.Text) * Val(sale_p.Text) - Val(pu_k.Text) * Val(countt.Text)
                    .Rows(.Rows.Count - 1).Cells("sf_tax").Value = pu_tax.Text
                    .Rows(.Rows.Count - 1).Cells("sf_total").Value = .Rows(.Rows.Count - 1).Cells("sf_a_total").Value + .Rows(.Rows.Count - 1).Cells("sf_tax").Value
                    ' Cost is per unit and includes tax, so it depends on the count cell never
                    ' being zero.
                    .Rows(.Rows.Count - 1).Cells("sf_cost").Value = .Rows(.Rows.Count - 1).Cells("sf_total").Value / .Rows(.Rows.Count - 1).Cells("sf_count").Value
                    .Rows(.Rows.Count - 1).Cells("sf_reph").Value = 0
                    .Rows(.Rows.Count - 1).Cells("serials").Value = ""
                    .Rows(.Rows.Count - 1).Cells("shohna").Value = ""
                    .Rows(.Rows.Count - 1).Cells("tot").Value = tot0.Text
                    .Rows(.Rows.Count - 1).Cells("fs_code1").Value = fs_code.Text
                    .Rows(.Rows.Count - 1).Cells("setu").Value = "new"
                    .Rows(.Rows.Count - 1).Cells("wasf").Value = NZ(DLookup("wasf", "kinds", "k_code='" & Replace(k_n_nom0.Text, "'", "''") & "'"))
                    .Rows(.Rows.Count - 1).Cells("model").Value = NZ(DLookup("model", "kinds", "k_code='" & Replace(k_n_nom0.Text, "'", "''") & "'"))
                    .Rows(.Rows.Count - 1).Cells("new_sale").Value = sale_p2.Text
                    ' A line is flagged "dev" when the sale price entered differs from the default
                    ' one loaded for the item; `up_d` False marks that change as not yet applied,
                    ' which `div1` counts.
                    If sale_p2.Text <> d_sale_p2.Text Then
                        .Rows(.Rows.Count - 1).Cells("dev").Value = "dev"
                    ElseIf sale_p2.Text = d_sale_p2.Text Then
                        .Rows(.Rows.Count - 1).Cells("dev").Value = ""
                    End If
                    .Rows(.Rows.Count - 1).Cells("up_d").Value = False
                End With
                cleartxt()
                sum_all_invoice()
                kind_in.Close()

                dg.ClearSelection()
            ' Edit mode writes into the bound data table instead of the grid, and numbers are held
            ' as two-decimal text.
            Case "edit"


                Dim index As Integer = checkGrid(tot0.Text, dg, 17)
                Dim index_u As Integer = checkGrid(k_unit_name0.Text, dg, 3)
                ' Format "#.00" renders zero as ".00", which `Val` still reads as 0.
                k_khasm0_c.Text = (Val(countt.Text) * Val(sale_p.Text) * Val(k_khasm0.Text) / 100).ToString("#.00")
                If repet = False Then
                    index = -1
                End If
                ' The row gets the invoice key from `id_ky`, so this table holds the lines of the
                ' invoice being edited.
                Dim dr1 As DataRow = DSet2.Tables("sub_purch").NewRow
                With dr1
                    .Item("id_ky") = id_ky.Text
                    .Item("sf_k_code") = k_n_nom0.Text
                    .Item("sf_k_name") = k_name0.Text
                    .Item("sf_k_unit_name") = k_unit_name0.Text
                    .Item("sf_raseed") = Val(0).ToString("#.00")
                    .Item("sf_count") = Val(countt.Text).ToString("#.00")
                    .Item("sf_sale") = Val(sale_p.Text).ToString("#.00")
                    .Item("sf_b_total") = Val(countt.Text) * Val(sale_p.Text)
                    .Item("sf_khasm_p") = Val(pu_k.Text) * 100 / Val(sale_p.Text)
                    ' The unit discount is rounded to two places before being multiplied by the
                    ' count, so discount and net use the same rounded value.
                    .Item("sf_khasm_c") = CDbl(Val(pu_k.Text).ToString("#.00")) * Val(countt.Text)
                    .Item("sf_a_total") = Val(countt.Text) * Val(sale_p.Text) - CDbl(Val(pu_k.Text).ToString("#.00")) * Val(countt.Text)
                    .Item("sf_tax") = Val(pu_tax.Text).ToString("#.00")
                    .Item("sf_total") = .Item("sf_a_total") + .Item("sf_tax")
                    .Item("sf_cost") = .Item("sf_total") / .Item("sf_count")
                    .Item("sf_reph") = 0
                    .Item("serials") = 0
                    .Item("shohna") = 0
                    .Item("tot") = tot0.Text
                    .Item("fs_code") = fs_code.Text
                    .Item("wasf") = NZ(DLookup("wasf", "kinds", "k_code='" & Replace(k_n_nom0.Text, "'", "''") & "'"))
                    .Item("new_sale") = sale_p2.Text
                    If sale_p2.Text <> d_sale_p2.Text Then
                        .Item("dev") = "dev"
                    ElseIf sale_p2.Text = d_sale_p2.Text Then
                        .Item("dev") = ""
                    End If
                    .Item("up_d") = False
                    DSet2.Tables("sub_purch").Rows.Add(dr1)
                End With

                ' Column 0 of every grid row is renumbered from 1, since the added table row has
                ' no running number of its own.
                For i As Integer = 0 To dg.RowCount - 1
                    dg.Rows(i).Cells(0).Value = i + 1
                Next
                cleartxt()

                cleartxt()

                sum_all_invoice()
                kind_in.Close()
                dg.ClearSelection()


        End Select

        ' Runs in both modes, so the changed-price notice always reflects the current lines.
        div1()

    End Sub
    ''' <summary>
    ''' Counts lines flagged "dev" whose `up_d` is still False and shows `topic` and `Toggo` only
    ''' while that count is above zero.
    ''' </summary>
    Sub div1()
        ' A row whose cells cannot be compared skips only that statement and is not counted.
        On Error Resume Next
        div0 = 0

        For i As Integer = 0 To dg.RowCount - 1
            If dg.Rows(i).Cells("dev").Value = "dev" Then
                If dg.Rows(i).Cells("up_d").Value = "False" Then
                    div0 = div0 + 1
                End If
            End If
        Next

        ' `div0` is reset to 0 at the start, so the count never carries over between calls.
        If div0 > 0 Then
            topic.Visible = True
            Toggo.Visible = True
        ElseIf div0 = 0 Then
            topic.Visible = False
            Toggo.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Re-sums the grid columns by index into the invoice totals; each call rebuilds them from the
    ''' grid rather than adjusting them.
    ''' </summary>
    Sub sum_all_invoice()

        unit_count.Text = Val(gerTotal(dg, 5))

        ' Column 7 minus column 9 gives the total before any invoice-level discount; `fs_safi`
        ' then subtracts `fs_khasm_c` rounded to two places.
        fs_total.Text = (Val(gerTotal(dg, 7)) - Val(gerTotal(dg, 9))).ToString("#.00")
        fs_safi.Text = Val(fs_total.Text) - CDbl(Val(NZ(fs_khasm_c.Text)).ToString("#.00"))
        f_tax.Text = Val(gerTotal(dg, 11)).ToString("#.00")
        ' Example: column 12 sums to 207 and the invoice discount is 7, giving 200.00, which
        ' `fs_safi_a` copies.
        TotalAmount.Text = (Val(gerTotal(dg, 12)) - Val(NZ(fs_khasm_c.Text))).ToString("#.00")
        fs_safi_a.Text = Val(TotalAmount.Text).ToString("#.00")
        fs_reph.Text = (Val(gerTotal(dg, 14)) - Val(NZ(fs_khasm_c.Text))).ToString("#.00")

        ' With the first method, the paid amount is forced to 0 and the remainder equals the net.
        ' With the second, a typed paid amount of 50 against 200 leaves 150.00. Any other method
        ' leaves `fs_baki` untouched.
        If fs_pmethod.EditValue = "نقدي" Then
            fs_madfo.Text = 0
            fs_baki.Text = Val(NZ(fs_safi_a.Text) - NZ(fs_madfo.Text)).ToString("#.00")
        ElseIf fs_pmethod.EditValue = "آجل" Then

            fs_baki.Text = Val(NZ(fs_safi_a.Text) - NZ(fs_madfo.Text)).ToString("#.00")

        End If


        ' `fs_tak` is stored unformatted, unlike the other totals.
        fs_tak.Text = Val(gerTotal(dg, 13))

    End Sub

    ''' <summary>
    ''' Returns the first row whose cell in column `c` equals `s`, ignoring case, or -1. An empty
    ''' cell value throws on `ToString`, and the `Int16` counter limits the scan to 32767 rows.
    ''' </summary>
    Shared Function checkGrid(ByVal s As String, ByVal dg As DataGridView,
ByVal c As Int16) As Integer


        Dim index As Int16
        index = -1
        For i As Int16 = 0 To dg.RowCount - 1
            If s.ToUpper() = dg.Item(c, i).Value.ToString().ToUpper() Then
                index = i
                Exit For
            End If
        Next
        Return index

    End Function

    ''' <summary>
    ''' `Val` reads only the leading number of each cell's text, so "1,234" adds 1 and non-numeric
    ''' text adds 0.
    ''' </summary>
    Public Shared Function gerTotal(ByVal dg As DataGridView, ByVal c As Integer) As Decimal
        Dim res As Decimal
        For i As Int16 = 0 To dg.RowCount - 1
            res += Val(dg.Item(c, i).Value)
        Next
        Return res


    End Function
    ''' <summary>
    ''' Same sum as `gerTotal`, but a row counts only when its column `w` is greater than zero.
    ''' </summary>
    Public Shared Function gerTotal_tax(ByVal dg As DataGridView, ByVal c As Integer, ByVal w As Integer) As Decimal
        Dim res As Decimal
        For i As Int16 = 0 To dg.RowCount - 1
            If Val(dg.Item(w, i).Value) > 0 Then
                res += Val(dg.Item(c, i).Value)
            Else
                res += 0
            End If

        Next
        Return res


    End Function

#End Region
    Private Sub k_n_nom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles k_n_nom.Leave
        leave_code()
    End Sub
    ''' <summary>
    ''' Resolves what was typed in the code box. Non-numeric text, or digits shorter than 8, with no
    ''' item chosen keep focus there. Digits of 8 or more are looked up as a barcode.
    ''' </summary>
    Sub leave_code()

        kind_in.Close()

        ' Once an item is resolved, the box holds the item name, so leaving it again with
        ' `k_n_nom0` set falls through all branches and changes nothing.
        If Not IsNumeric(k_n_nom.Text) And k_n_nom0.Text.Length = 0 And k_n_nom.Text.Length <> 0 Then
            k_n_nom.Focus()
            Exit Sub
        ElseIf IsNumeric(k_n_nom.Text) And k_n_nom0.Text.Length = 0 And k_n_nom.Text.Length < 8 Then

            k_n_nom.Focus()



        ElseIf IsNumeric(k_n_nom.Text) And k_n_nom.Text.Length >= 8 Then
            ' A unit's barcode field may hold several barcodes joined by dashes; only one equal to the typed digits matches. Doubling quotes keeps the text
            ' inside the SQL literal.
            If NZ(DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & Replace(k_n_nom.Text, "'", "''") & "-%'")) <> 0 Then


                ' The same barcode condition is queried once for each field, so all three values
                ' come from the first matching row of `f_in`.
                k_n_nom0.Text = DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & Replace(k_n_nom.Text, "'", "''") & "-%'")
                k_name0.Text = DLookup("k_name", "f_in", "'-' + k_unit_barcode + '-' like '%-" & Replace(k_n_nom.Text, "'", "''") & "-%'")
                k_unit_name0.Text = DLookup("k_unit_name", "f_in", "'-' + k_unit_barcode + '-' like '%-" & Replace(k_n_nom.Text, "'", "''") & "-%'")

                sale_p.Text = 0
                k_khasm0.Text = 0
                k_tax.Checked = True
                k_tax_valu.Text = 0
                k_khasm0_c.Text = 0
                ' `tot0` joins code and unit (e.g. code 1005 and unit "box" give "1005-box"),
                ' which is the key `Button1_Click` passes to `checkGrid`.
                tot0.Text = k_n_nom0.Text & "-" & k_unit_name0.Text
                k_n_nom.Text = k_name0.Text

                ' Because the rate was just set to 0, this leaves `pu_tax` at 0 until a rate is
                ' entered.
                chk_tax()

            ElseIf NZ(DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & Replace(k_n_nom.Text, "'", "''") & "-%'")) = 0 Then
                ' An unknown barcode offers to register a new item; No and Cancel both select the
                ' typed text for re-entry.
                msgbox_30("صنف غير مسجل .. هل تريد تكويد صنف جديد ؟")

                If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then

                    ' The popup's right edge is aligned with the code box, its top is placed three
                    ' box heights plus 5 below the box's top, and it receives the typed text,
                    ' store and caller name before it is filled and shown.
                    kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
                    kind_in.Top = k_n_nom.Top + (k_n_nom.Height * 3) + 5
                    kind_in.s1.Text = k_n_nom.Text
                    kind_in.stor_name0.Text = stor_name.Text
                    kind_in.f.Text = "f_purch"

                    kind_in.fill_all_kinds()
                    kind_in.Show()

                    k_n_nom.Focus()

                ElseIf msgbox_3.DialogResult = Windows.Forms.DialogResult.No Then
                    k_n_nom.Focus()
                    k_n_nom.SelectAll()
                ElseIf msgbox_3.DialogResult = Windows.Forms.DialogResult.Cancel Then
                    k_n_nom.Focus()
                    k_n_nom.SelectAll()
                End If
            End If
        End If


    End Sub


    ''' <summary>
    ''' Line tax is computed only when tax is enabled, `ac_tax` is unchecked and the item is
    ''' taxable; every other combination sets it to 0.
    ''' </summary>
    Sub chk_tax()
        If tax_ok0 = True Then
            If ac_tax.Checked = False Then

                If k_tax.Checked = True Then
                    ' Tax is charged on count × price less the unit discount times count, rounded to
                    ' 2 places away from zero. For count 4, price 50, pu_k 5 and rate 15: (200 - 20)
                    ' × 15 / 100 = 27. CDbl throws on empty text.
                    pu_tax.Text = Math.Round(((CDbl((countt.Text)) * CDbl(sale_p.Text)) - CDbl(pu_k.Text) * CDbl(countt.Text)) * CDbl(k_tax_valu.Text) / 100, 2, MidpointRounding.AwayFromZero)
                ElseIf k_tax.Checked = False Then
                    pu_tax.Text = 0
                End If
            ElseIf ac_tax.Checked = True Then
                pu_tax.Text = 0
            End If
        Else
            pu_tax.Text = 0
        End If
    End Sub
    ''' <summary>
    ''' Shows the item popup and then places it at the same spot `leave_code` uses, right-aligned
    ''' with the code box.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        kind_in.Show()
        kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
        kind_in.Top = k_n_nom.Top + (k_n_nom.Height * 3) + 5

    End Sub
End Class
