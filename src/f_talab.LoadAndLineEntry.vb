Partial Public Class f_talab
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs once when the form opens. It resets the entry state and fills the store, status and
    ''' kind lists. Then it shows or hides grid columns and controls according to the user setting
    ''' strings.
    ''' </summary>
    Private Sub f_sale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clears the flag that leave_code raises while it decodes a scale barcode, so no
        ' weighed-item state is left over when the form opens.
        mizan_vr = False

        Split1.Panel2Collapsed = True

        ComboBoxData(stor_name, "stors", "stor_name", "stor_name like'%%'", "stor_name")
        ComboBoxData_non3(f_hala, "f_talab", "f_hala", "f_hala")


        ComboBoxData_non4(s_kind, "aspap", "main_sap", "kind ='صرف'", "main_sap")


        k_n_nom.Focus()


        ' From here to the end of the handler, any failing line is skipped and the next one runs.
        ' This covers a missing logo file and a column name that the grid lacks.
        On Error Resume Next
        Pic1.Image = Image.FromFile(DLookup2("logo", "prop"))

        ' Only the exact texts "True" and "False" change visibility here and in the similar checks
        ' below. Any other value leaves the control as the designer set it.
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

        dg.Columns("sf_raseed").Visible = False
        dg.Columns("serials").Visible = False
        dg.Columns("shohna").Visible = False

        ' Unlike the checks around it, any value other than "True" unchecks ChkB1. ChkB1 decides
        ' whether leave_code adds a found item at once.
        If v_chk8 = "True" Then
            ChkB1.Checked = True

        Else
            ChkB1.Checked = False
        End If

        If u_v_f_hala = "True" Then
            f_hala.Visible = True
            Label17.Visible = True
        ElseIf u_v_f_hala = "False" Then
            f_hala.Visible = False
            Label17.Visible = False

        End If
        If view_user2 = "True" Then
            Button7.Visible = True
        ElseIf view_user2 = "False" Then
            Button7.Visible = False
        End If

        If u_v_image = "True" Then
            Picx2.Visible = True

        ElseIf u_v_image = "False" Then
            Picx2.Visible = False
        End If

        ' The quantity, cost and price columns are hidden, but sum_all_invoice still totals them
        ' by position. Hiding a column does not change its index.
        dg.Columns("matlop").Visible = True

        dg.Columns("edit").Visible = False
        dg.Columns("sf_count").Visible = False
        dg.Columns("sf_cost").Visible = False
        dg.Columns("sf_total_cost").Visible = False
        dg.Columns("sf_sale").Visible = False
        dg.Columns("sf_b_total").Visible = False

    End Sub

    ''' <summary>
    ''' Adds the current item to the request. A line can be added only after leave_code has filled
    ''' k_n_nom0, and only when kham02 is unchecked.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If k_n_nom0.Text.Length = 0 Then
            msgbox_f0("  يرجى اختيار الصنف من قائمةالأصناف عن طريق  الضغط من لوحة المفاتيح على سهم لأسفل أو علامة المنظار على الشاشة")
            k_n_nom.Focus()
        ElseIf kham02.Checked Then
            msgbox_f0("هذا الصنف غير مسموح بصرفه ... حسب الإعدادات المحدده في بيانات الصنف")
            k_n_nom.Focus()



        Else

            ' The mode decides where the line goes: unbound grid rows for "new", the DSet2
            ' sf_talab table for "edit". Any other value adds nothing and does not clear the
            ' inputs.
            Select Case hala.Text
                Case "new"


                    '=================================================================================================

                    Dim j = checkGrid(tot0.Text, dg, 12)

                    Dim i = checkGrid(k_unit_name0.Text, dg, 3)
                    ' j is the first row whose column 12 equals tot0, the code-unit key that
                    ' leave_code builds, such as "105-box". When repet is False, j is forced to
                    ' -1, so a repeated item always gets its own row instead of being merged.
                    If Not repet Then
                        j = -1
                    End If
                    If j = -1 Then
                        With dg
                            .Rows.Add()
                            ' The new row is numbered with the row count after the add, so the
                            ' third row added shows 3.
                            .Rows(.Rows.Count - 1).Cells("s").Value = dg.RowCount
                            .Rows(.Rows.Count - 1).Cells("sf_k_code").Value = k_n_nom0.Text
                            .Rows(.Rows.Count - 1).Cells("sf_k_name").Value = k_name0.Text
                            .Rows(.Rows.Count - 1).Cells("sf_k_unit_name").Value = k_unit_name0.Text
                            .Rows(.Rows.Count - 1).Cells("sf_raseed").Value = 0
                            .Rows(.Rows.Count - 1).Cells("sf_count").Value = countt.Text
                            .Rows(.Rows.Count - 1).Cells("sf_sale").Value = sale_p.Text
                            ' The line total is Val(quantity) times Val(price). For example, "3"
                            ' and "2.5" give 7.5, and text with no leading number counts as 0.
                            .Rows(.Rows.Count - 1).Cells("sf_b_total").Value = Val(countt.Text) * Val(sale_p.Text)
                            ' Cost is set to 0 here, so the total cost on the next line is always
                            ' 0 for a new line.
                            .Rows(.Rows.Count - 1).Cells("sf_cost").Value = 0
                            .Rows(.Rows.Count - 1).Cells("sf_total_cost").Value = Val(countt.Text) * Val(.Rows(.Rows.Count - 1).Cells("sf_cost").Value)

                            .Rows(.Rows.Count - 1).Cells("serials").Value = ""
                            .Rows(.Rows.Count - 1).Cells("shohna").Value = ""
                            ' tot stores the code-unit key that checkGrid compares on the next
                            ' add, so it decides whether a later entry merges into this row.
                            .Rows(.Rows.Count - 1).Cells("tot").Value = tot0.Text
                            .Rows(.Rows.Count - 1).Cells("fs_code1").Value = fs_code.Text
                            .Rows(.Rows.Count - 1).Cells("setu").Value = "new"
                            .Rows(.Rows.Count - 1).Cells("wasf").Value = DLookup("wasf", "kinds", "k_code ='" + k_n_nom0.Text + "'")
                            .Rows(.Rows.Count - 1).Cells("model").Value = NZ(DLookup("model", "kinds", "k_code ='" + k_n_nom0.Text + "'"))
                            .Rows(.Rows.Count - 1).Cells("matlop").Value = NZ(countt_mt.Text)

                        End With

                    Else
                        Dim rowE As New DataGridViewRow
                        ' rowE now refers to the grid's own row, so the assignments below change
                        ' the grid directly.
                        rowE = dg.Rows(j)
                        ' The typed quantity is added to the row's quantity. For example, an
                        ' existing 2 plus a typed 3 gives 5.
                        rowE.Cells("sf_count").Value = Val(countt.Text) + Val(rowE.Cells("sf_count").Value)
                        ' This entry's amount is added to the old line total, for example 10 + 3 ×
                        ' 2.5 = 17.5. The row's stored price is left unchanged.
                        rowE.Cells("sf_b_total").Value = Val(Val(countt.Text) * Val(sale_p.Text)) + CDbl(rowE.Cells("sf_b_total").Value)
                        rowE.Cells("sf_cost").Value = 0
                        rowE.Cells("sf_total_cost").Value = CDbl(rowE.Cells("sf_count").Value) * Val(rowE.Cells("sf_cost").Value)


                    End If

                    ' After each add, the inputs are reset, the totals are recomputed from the
                    ' grid, and the item list is closed.
                    cleartxt()
                    sum_all_invoice()
                    kind_in.Close()
                    dg.ClearSelection()


                ' The edit path writes a new DataRow into DSet2's sf_talab table rather than into
                ' the grid rows. The grid shows that table once t_Open_f_talab has bound it.
                Case "edit"

                    Dim j = checkGrid(tot0.Text, dg, 12)
                    Dim i = checkGrid(k_unit_name0.Text, dg, 3)
                    If Not repet Then
                        j = -1
                    End If
                    If j = -1 Then

                        Dim newRow As DataRow = Me.DSet2.Tables("sf_talab").NewRow
                        ' id_ky ties the new line to the loaded request header.
                        newRow("id_ky") = id_ky.Text
                        newRow("sf_k_code") = k_n_nom0.Text
                        newRow("sf_k_name") = k_name0.Text

                        newRow("sf_k_unit_name") = k_unit_name0.Text
                        ' The "#.00" format turns numbers into text with two decimals, for example
                        ' 3 becomes "3.00". Zero becomes ".00".
                        newRow("sf_raseed") = Val(0).ToString("#.00")
                        newRow("sf_count") = Val(countt.Text).ToString("#.00")
                        newRow("sf_sale") = Val(sale_p.Text).ToString("#.00")
                        '------------------------------------------------------------------------
                        newRow("sf_b_total") = Val(countt.Text) * Val(sale_p.Text)
                        newRow("sf_cost") = 0
                        newRow("sf_total_cost") = CDbl(newRow("sf_count")) * Val(newRow("sf_cost"))
                        newRow("serials") = 0
                        newRow("shohna") = 0
                        newRow("tot") = tot0.Text
                        newRow("fs_code") = fs_code.Text
                        newRow("wasf") = DLookup("wasf", "kinds", "k_code ='" + k_n_nom0.Text + "'")
                        newRow("shamel") = (NZ((DLookup("shamel", "kinds", "k_code ='" + k_n_nom0.Text + "'"))))
                        newRow("matlop") = NZ(countt_mt.Text)
                        Me.DSet2.Tables("sf_talab").Rows.Add(newRow)
                        ' After the table add, every grid row is renumbered in column 0 from 1
                        ' upward. The loop reuses i from above as its counter.
                        For i = 0 To dg.RowCount - 1
                            dg.Rows(i).Cells(0).Value = i + 1

                        Next
                    Else
                        Dim rowE As New DataGridViewRow
                        rowE = dg.Rows(j)
                        ' The stored quantity goes through "#.00" and CDbl before the typed amount
                        ' is added, for example 2 + 3 gives 5.
                        rowE.Cells("sf_count").Value = Val(countt.Text) + CDbl(Val(rowE.Cells("sf_count").Value).ToString("#.00"))
                        ' The merged line total is stored as two-decimal text. For example, 10 + 3
                        ' × 2.5 is stored as "17.50".
                        rowE.Cells("sf_b_total").Value = (Val(Val(countt.Text) * Val(sale_p.Text)) + CDbl(rowE.Cells("sf_b_total").Value)).ToString("#.00")
                        rowE.Cells("sf_cost").Value = 0
                        rowE.Cells("sf_total_cost").Value = Val(rowE.Cells("sf_count").Value) * Val(rowE.Cells("sf_cost").Value)


                    End If

                    cleartxt()
                    sum_all_invoice()
                    kind_in.Close()
                    dg.ClearSelection()
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Totals are read by column position: 21 goes to unit_count, 9 to fs_total and 7 to fs_tak,
    ''' and TotalAmount copies fs_total. Reordering the grid's columns changes what is summed.
    ''' resum_count does the same.
    ''' </summary>
    Public Sub sum_all_invoice()
        unit_count.Text = (Val(gerTotal(dg, 21)))
        fs_total.Text = (Val(gerTotal(dg, 9)))
        fs_tak.Text = (Val(gerTotal(dg, 7)))
        TotalAmount.Text = fs_total.Text

    End Sub


    ''' <summary>
    ''' Scans the rows from the top and compares case-insensitively through ToUpper. It returns the
    ''' first matching row index, or -1 when there is no match or the grid is empty. A row whose
    ''' cell c holds Nothing raises an exception at ToString.
    ''' </summary>
    Public Shared Function checkGrid(ByVal s As String, ByVal dg As DataGridView, ByVal c As Short) As Integer
        Dim row As Short
        checkGrid = -1
        For row = 0 To dg.RowCount - 1
            If s.ToUpper = dg.Item(c, row).Value.ToString.ToUpper Then
                checkGrid = row
                Exit For

            End If
        Next
    End Function
    ''' <summary>
    ''' Adds Val of column c for every row. Val reads only the leading number, so "12.50" counts as
    ''' 12.5 and "abc" as 0. An empty grid returns 0.
    ''' </summary>
    Public Shared Function gerTotal(ByVal dg As DataGridView, c As Integer) As Decimal
        Dim row As Short
        For row = 0 To dg.RowCount - 1
            gerTotal += Val(dg.Item(c, row).Value)
        Next
    End Function
    ''' <summary>
    ''' Only rows whose column w has Val above 0 contribute their column c. For example, a row with
    ''' a tax value of 0 adds nothing.
    ''' </summary>
    Public Shared Function gerTotal_tax(ByVal dg As DataGridView, c As Integer, w As Integer) As Decimal
        Dim row As Short
        For row = 0 To dg.RowCount - 1
            If Val(dg.Item(w, row).Value) > 0 Then
                gerTotal_tax += Val(dg.Item(c, row).Value)

            Else
                gerTotal_tax += 0
            End If

        Next
    End Function
    ''' <summary>
    ''' A row counts only when column w converts to the exact text "True", which a Boolean True
    ''' does. Any row that raises an error is skipped by Resume Next.
    ''' </summary>
    Public Shared Function gerTotal_shamel(ByVal dg As DataGridView, c As Integer, w As Integer) As Decimal
        On Error Resume Next
        Dim row As Short
        For row = 0 To dg.RowCount - 1
            If Convert.ToString(dg.Item(w, row).Value) = "True" Then
                gerTotal_shamel += Val(dg.Item(c, row).Value)

            Else
                gerTotal_shamel += 0
            End If

        Next
    End Function
    '========================================================================================================================
    Private Sub k_n_nom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles k_n_nom.Leave
        ' Leaving the code box is what resolves the typed code into item details.
        leave_code()
    End Sub
    ''' <summary>
    ''' Turns the text in k_n_nom into a chosen item. Unresolved text keeps focus in the box. Only
    ''' numeric codes of 8 or more characters are looked up as barcodes, with scale barcodes decoded
    ''' first. An unknown barcode offers to register a new item through kind_in.
    ''' </summary>
    Sub leave_code()
        kind_in.Close()
        Dim c As String = Nothing, w As String = Nothing

        ' Typed text that no item was chosen for keeps focus here, as does numeric text shorter
        ' than 8 characters. Empty text, or an item already chosen, passes through with no lookup.
        If IsNumeric(k_n_nom.Text) = False And k_n_nom0.Text.Length = 0 And k_n_nom.Text.Length <> 0 Then
            k_n_nom.Focus()
        ElseIf IsNumeric(k_n_nom.Text) = True And k_n_nom0.Text.Length = 0 And k_n_nom.Text.Length < 8 Then
            k_n_nom.Focus()


        Else
            If IsNumeric(k_n_nom.Text) = True And k_n_nom.Text.Length >= 8 Then
                mizan_vr = False
                If u_miz_ok = True Then
                    ' A scale barcode must have exactly u_miz_tall characters and start with
                    ' u_miz_begn. Take a length of 13, prefix "21", a code length of 5 and a
                    ' weight length of 5: "2100042012503" gives item code "00042" and weight
                    ' "01250".
                    If k_n_nom.Text.Length = u_miz_tall Then
                        If Mid(k_n_nom.Text, 1, 2) = u_miz_begn Then
                            Dim code As String = Mid(k_n_nom.Text, 3, u_miz_code)
                            c = Convert.ToString(DLookup("k_unit_barcode", "f_in", "k_code ='" & code & "'"))
                            w = Mid(k_n_nom.Text, 3 + u_miz_code, u_miz_wzn)
                            ' The barcode is treated as weighed only if the extracted code has a
                            ' stored unit barcode.
                            mizan_vr = Not String.IsNullOrEmpty(c)
                        End If
                    End If
                End If


                If mizan_vr = True Then
                    ' The weight digits are divided by 1000, so "01250" sets the quantity to 1.25.
                    ' The box then takes the item's own barcode, which the lookups below use.
                    countt.Text = w / 1000
                    k_n_nom.Text = c
                End If


                ' The stored barcode field is wrapped in dashes and searched for "-code-". A field
                ' such as "-111-222-" therefore matches 222 but not 22, so one item can hold
                ' several barcodes.
                If (NZ(DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%'"))) <> 0 Then

                    k_nosale.Checked = (DLookup("k_nosale", "f_in", "'-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%'"))


                    k_n_nom0.Text = DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%'")

                    k_name0.Text = DLookup("k_name", "f_in", "'-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%'")
                    k_unit_name0.Text = DLookup("k_unit_name", "f_in", "'-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%'")

                    ' l_s is the last price read through DLast for this employee's code and this
                    ' barcode. It is used only when v_chk3 is not "False".
                    Dim l_s As Decimal = NZ(DLast("oto", "sf_sale", "last_sale_for_cust", "ac_code='" & emplo_u_nom.Text & "' and '-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%'"))

                    ' With no employee, or with v_chk3 "False", the price is k_unit_price1.
                    ' Otherwise it is the last price when that is above 0, or k_unit_price1 when
                    ' it is 0. A negative l_s leaves the previous price in place.
                    If Not String.IsNullOrEmpty(emplo_u_nom.Text) Then
                        'last_sale

                        If v_chk3 = "False" Then
                            sale_p.Text = DLookup("k_unit_price1", "f_in", "'-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%'")
                        Else
                            If l_s > 0 Then
                                sale_p.Text = NZ(DLast("oto", "sf_sale", "last_sale_for_cust", "ac_code='" & emplo_u_nom.Text & "' and '-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%'"))

                            ElseIf l_s = 0 Then
                                sale_p.Text = DLookup("k_unit_price1", "f_in", "'-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%'")

                            End If
                        End If
                    Else
                        sale_p.Text = DLookup("k_unit_price1", "f_in", "'-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%'")
                    End If


                    k_khasm0.Text = DLookup("k_khasm", "f_in", "'-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%'")


                    k_tax.Checked = DLookup("tax", "f_in", "'-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%'")

                    k_tax_valu.Text = DLookup("k_tax_valu", "f_in", "'-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%'")


                    ' The discount amount is the percentage times the price divided by 100, for
                    ' example 10 × 50 / 100 = 5.
                    k_khasm0_c.Text = Val(k_khasm0.Text) * Val(sale_p.Text) / 100

                    ' tot0 becomes the code-unit key that Button1 merges on. The box then shows
                    ' the item name instead of the code.
                    tot0.Text = k_n_nom0.Text & "-" & k_unit_name0.Text
                    k_n_nom.Text = k_name0.Text

                    If u_v_image = "True" Then
                        ' The previous picture is disposed first, because an image loaded with
                        ' Image.FromFile keeps its file open until it is disposed.
                        If Picx2.Image IsNot Nothing Then Picx2.Image.Dispose()
                        Picx2.Image = Nothing
                        Dim img As String = DLookup("Txte_image", "kinds", "k_code ='" & k_n_nom0.Text & "'")
                        If Not String.IsNullOrEmpty(img) Then

                            Picx2.Image = Image.FromFile(DLookup2("img_path", "prop") & "\" & img)

                        End If

                    End If
                    mizan_vr = False
                    '============================================
                    If ChkB1.Checked = True Then
                        ' With ChkB1 checked, the found item is added at once through Button1, so
                        ' a scan needs no extra click.
                        Button1.PerformClick()
                    End If
                    chk_raseed.Text = 0
                    ' The stock balance is filled only when p_rassed is "False" or u_p_cost is
                    ' "3"; otherwise it stays 0. The sum is limited to the current branch, and to
                    ' the current year only when u_fasl is "True".
                    If p_rassed = "False" Or u_p_cost = "3" Then


                        If u_fasl = "True" Then

                            chk_raseed.Text = Val((Dsum("raseed", "f_in_2", "k_code='" & k_n_nom0.Text & "' and k_unit_name='" & k_unit_name0.Text & "' and yr ='" & curnt_year & "' and branch_id = '" & c_Branch_Id & "'"))).ToString("#.00")

                        Else

                            chk_raseed.Text = Val((Dsum("raseed", "f_in_2", "k_code='" & k_n_nom0.Text & "' and k_unit_name='" & k_unit_name0.Text & "' and branch_id = '" & c_Branch_Id & "'"))).ToString("#.00")

                        End If
                    End If

                    '======================================================



                ElseIf (NZ(DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%'"))) = 0 Then
                    ' No item matched the barcode. Yes opens kind_in seeded with the text and
                    ' store, while No or Cancel return to the box with its text selected.
                    msgbox_30("صنف غير مسجل .. هل تريد تكويد صنف جديد ؟")


                    If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
                        ' kind_in's right edge lines up with the box's right edge, and its top
                        ' sits three box heights plus 5 below the box's top. For example, a top of
                        ' 100 and a height of 20 give 165.
                        kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
                        kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
                        kind_in.s1.Text = k_n_nom.Text
                        kind_in.stor_name0.Text = stor_name.Text
                        kind_in.f.Text = "f_talab"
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
        End If

    End Sub

    ''' <summary>
    ''' Shows kind_in first and then places it with the same offsets that leave_code uses.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        kind_in.Show()
        kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
        kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
    End Sub

    Private Sub k_n_nom_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles k_n_nom.KeyUp
        ' The list is refreshed on each key only while a kind_in form is already open and the box
        ' holds text. Focus returns to the box so typing can continue.
        If System.Windows.Forms.Application.OpenForms.OfType(Of kind_in).Any Then
            If k_n_nom.Text.Length > 0 Then
                kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
                kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
                kind_in.s1.Text = k_n_nom.Text
                kind_in.stor_name0.Text = stor_name.Text
                kind_in.f.Text = "f_talab"
                kind_in.fill_all_kinds()

                kind_in.Show()
                k_n_nom.Focus()
            End If

        End If

    End Sub

    Private Sub k_n_nom_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles k_n_nom.KeyPress
        If e.KeyChar = ChrW(13) Then
            If k_n_nom.Text.Length = 0 Then
                k_n_nom.Focus()
            Else
            End If
        Else
        End If
    End Sub
    ''' <summary>
    ''' Opens a fresh emplo_in as a modal picker. On OK, the code comes from subitem 1 and the name
    ''' from subitem 2 of the first selected entry, so OK needs a selected entry. The form is
    ''' disposed afterwards.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim U = New emplo_in
        U.frms.Text = "f_talab"
        U.s1.Text = ""
        U.s1.Focus()
        U.fill_all_acounts()
        U.s1.Focus()
        If U.ShowDialog = DialogResult.OK Then

            emplo_u_nom.Text = U.ListView1.SelectedItems(0).SubItems(1).Text
            emplo_emplo_name.Text = U.ListView1.SelectedItems(0).SubItems(2).Text
        End If
        U.Dispose()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        If dg.SelectedRows.Count > 0 Then
            ' Mono's grid leaves a bound row in its table on Rows.Remove, so a loaded line is deleted
            ' through its DataRowView.
            If dg.SelectedRows(0).DataBoundItem Is Nothing Then dg.Rows.Remove(dg.SelectedRows(0)) Else CType(dg.SelectedRows(0).DataBoundItem, DataRowView).Delete()
            ' The totals are recomputed after the removal so they no longer include the deleted
            ' line.
            resum_count()
            dg.ClearSelection()
        Else
            msgbox_f0("اختر صنف لحذفه")
        End If


    End Sub
    ''' <summary>
    ''' Repeats the sums of sum_all_invoice column for column. Any change to the column indices must
    ''' be made in both.
    ''' </summary>
    Sub resum_count()
        unit_count.Text = (Val(gerTotal(dg, 21)))
        fs_total.Text = (Val(gerTotal(dg, 9)))
        fs_tak.Text = (Val(gerTotal(dg, 7)))
        TotalAmount.Text = fs_total.Text

    End Sub

End Class
