' Form behind production entry: it collects component lines in the dg_ent grid and rolls their
' cost into the produced item held in row 0 of dg. Button1_ent_Click checks the entered item
' against the available balance and prices it by the ent_p_cost mode. It then adds a new grid line
' or merges into a matching one, recomputes totals through re_sum_gard_ent and copies the
' component total into dg. The hala text box selects "new" or "edit" behaviour in the add button
' and the date handlers, and id_ky is built from the code, branch and dates while creating. Store
' and date boxes fill their companion id or converted-date boxes when left or chosen.
Partial Public Class entag
    Inherits System.Windows.Forms.Form

    Dim DSet2 As New DataSet
    ''' <summary>
    ''' In edit mode, component lines are added to the sub_entag2 table of this DataSet instead of
    ''' directly to dg_ent rows.
    ''' </summary>
    Dim DSet22 As New DataSet

    Friend WithEvents fs_memo As System.Windows.Forms.TextBox
    Friend WithEvents fs_code As DevExpress.XtraEditors.TextEdit
    Friend WithEvents s_time As DevExpress.XtraEditors.TimeEdit
    ''' <summary>
    ''' Holds the form mode, "new" or "edit", which the add button and the date handlers branch on.
    ''' </summary>
    Friend WithEvents hala As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Document key: built from fs_code, branch id, year and the tail of s_date_h while creating,
    ''' and used to read the stored year and to tag edit-mode lines.
    ''' </summary>
    Friend WithEvents id_ky As System.Windows.Forms.TextBox
    ''' <summary>
    ''' dg_ent columns; the handlers address them by these names, so renaming a column breaks the
    ''' cell lookups.
    ''' </summary>
    Friend WithEvents s_ent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_k_code_ent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_k_name_ent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_k_unit_name_ent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_raseed_ent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_count_ent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents added_ent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_cost_ent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_total_ent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents serials_ent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents shohna_ent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tot_ent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fs_code1_ent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents setu_ent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents model_ent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents edit_ent As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents wasf_ent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_total_rel_ent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents delll_ent As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents stor_id_to As System.Windows.Forms.TextBox
    Friend WithEvents stor_id As System.Windows.Forms.TextBox
    ''' <summary>
    ''' s_date and s_date_h are kept in step by their Leave handlers, each converting the other
    ''' through DateConvert.
    ''' </summary>
    Friend WithEvents s_date_h As System.Windows.Forms.MaskedTextBox
    Friend WithEvents s_date As System.Windows.Forms.MaskedTextBox

    ''' <summary>
    ''' Adds the item typed into the *0_ent boxes to the component grid. After that it recomputes
    ''' totals and pushes the component total into row 0 of dg as that item's total and unit cost.
    ''' </summary>
    Private Sub Button1_ent_Click(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles Button1_ent.Click
        ' k_n_nom0_ent is filled only once an item is picked from the list, so an empty value
        ' means nothing valid was chosen.
        If k_n_nom0_ent.Text.Length = 0 Then
           msgbox_f0("  " & "يرجى اختيار الصنف من قائمةالأصناف" & " " & "عن طريق  الضغط من لوحة المفاتيح على سهم لأسفل أو علامة المنظار على الشاشة")
           k_n_nom_ent.Focus()
            Exit Sub
        End If

        Dim sf_count_ent1 As String
        ' Grid rows of the same code and unit are summed when p_rassed is "False" or pricing mode
        ' is 3, so repeated entries of one item share one balance. The count is refused only when
        ' p_rassed is "False"; on refusal the count box is reset to what is still available.
        If p_rassed = "False" Or ent_p_cost = "3" Then
            ' ssm_ent ends up holding the count already entered in the grid for this code and
            ' unit, and the checks below subtract it from the balance.
            sf_count_ent1 = 0
            For i = 0 To dg_ent.RowCount - 1
                If dg_ent.Rows(i).Cells("sf_k_code_ent").Value = k_n_nom0_ent.Text And dg_ent.Rows(i).Cells("sf_k_unit_name_ent").Value = k_unit_name0_ent.Text Then
                    sf_count_ent1 = sf_count_ent1 + Val(dg_ent.Rows(i).Cells("sf_count_ent").Value)
                End If
            Next
            ssm_ent.Text = sf_count_ent1
            ' Example: balance 20 with 15 already in the grid leaves 5. Entering 8 is refused, and
            ' the count box is set to 5.
            If p_rassed = "False" AndAlso Val(chk_raseed_ent.Text) - Val(ssm_ent.Text) < Val(countt_ent.Text) Then
                msgbox_f0("الرصيد المتوفر لا يكفي للكمية المدخله")
                countt_ent.Focus()
                countt_ent.Text = Val(chk_raseed_ent.Text) - Val(ssm_ent.Text)
                countt_ent.SelectAll()
                Exit Sub
            End If
        End If

        ' Any hala value other than "new" or "edit" does nothing past the balance check.
        Dim k2 As String = hala.Text
        Select Case k2
            Case "new"
                ' قسم الاضافة
                Dim rw0 As Integer = checkGrid(tot0_ent.Text, dg_ent, 11)
                Dim rw2 As Integer = checkGrid(k_unit_name0_ent.Text, dg_ent, 3)
                If repet = False Then
                    rw0 = -1
                End If
                If rw0 = -1 Then
                    With dg_ent
                        .Rows.Add()
                        .Rows(.Rows.Count - 1).Cells("s_ent").Value = dg_ent.RowCount
                        .Rows(.Rows.Count - 1).Cells("sf_k_code_ent").Value = k_n_nom0_ent.Text
                        .Rows(.Rows.Count - 1).Cells("sf_k_name_ent").Value = k_name0_ent.Text
                        .Rows(.Rows.Count - 1).Cells("sf_k_unit_name_ent").Value = k_unit_name0_ent.Text
                        .Rows(.Rows.Count - 1).Cells("sf_raseed_ent").Value = s_raseed_ent.Text
                        .Rows(.Rows.Count - 1).Cells("sf_count_ent").Value = countt_ent.Text
                        ' Added is the entered count minus the current balance. For example, count
                        ' 10 and balance 4 give 6, so sf_total prices 6 units while sf_total_rel
                        ' prices all 10.
                        .Rows(.Rows.Count - 1).Cells("Added_ent").Value = countt_ent.Text - s_raseed_ent.Text

                        .Rows(.Rows.Count - 1).Cells("sf_cost_ent").Value = sale_p_ent.Text
                        .Rows(.Rows.Count - 1).Cells("sf_total_ent").Value = (Val(countt_ent.Text - s_raseed_ent.Text) * Val(sale_p_ent.Text)).ToString("#.00")
                        .Rows(.Rows.Count - 1).Cells("sf_total_rel_ent").Value = (Val(countt_ent.Text) * Val(sale_p_ent.Text)).ToString("#.00")
                        .Rows(.Rows.Count - 1).Cells("serials_ent").Value = ""
                        .Rows(.Rows.Count - 1).Cells("shohna_ent").Value = ""
                        .Rows(.Rows.Count - 1).Cells("tot_ent").Value = tot0_ent.Text
                        .Rows(.Rows.Count - 1).Cells("fs_code1_ent").Value = fs_code.Text
                        .Rows(.Rows.Count - 1).Cells("setu_ent").Value = "new"
                        ' The lookup matches the entered code exactly, so only this kind is read.
                        .Rows(.Rows.Count - 1).Cells("wasf_ent").Value = NZ(DLookup("wasf", "kinds", "k_code = '" & SqlText(k_n_nom0_ent.Text) & "'"))
                        .Rows(.Rows.Count - 1).Cells("model_ent").Value = NZ(DLookup("model", "kinds", "k_code = '" & SqlText(k_n_nom0_ent.Text) & "'"))

                        ' Pricing modes 1 to 3 replace the sale-price cost set above and price the
                        ' full count, making sf_total_rel equal sf_total. Any other mode keeps the
                        ' sale-price totals.
                        Select Case ent_p_cost
                            Case "1" 'الفعلي
                                ' Mode 1 takes k_uint_puy from f_in for the same code and unit,
                                ' and NZ guards against no match.
                                .Rows(.Rows.Count - 1).Cells("sf_cost_ent").Value = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & SqlText(k_n_nom0_ent.Text) & "' and k_unit_name ='" & SqlText(k_unit_name0_ent.Text) & "'"))
                                .Rows(.Rows.Count - 1).Cells("sf_total_ent").Value = (CDbl(.Rows(.Rows.Count - 1).Cells("sf_cost_ent").Value) * CDbl(.Rows(.Rows.Count - 1).Cells("sf_count_ent").Value)).ToString("#.00")
                                .Rows(.Rows.Count - 1).Cells("sf_total_rel_ent").Value = .Rows(.Rows.Count - 1).Cells("sf_total_ent").Value
                            Case "2" ' من جرد سابق
                                ' Mode 2 takes the last sf_cost recorded in sub_purch for this
                                ' code and unit.
                                .Rows(.Rows.Count - 1).Cells("sf_cost_ent").Value = NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & SqlText(k_n_nom0_ent.Text) & "' and sf_k_unit_name='" & SqlText(k_unit_name0_ent.Text) & "'"))
                                .Rows(.Rows.Count - 1).Cells("sf_total_ent").Value = (CDbl(.Rows(.Rows.Count - 1).Cells("sf_cost_ent").Value) * CDbl(.Rows(.Rows.Count - 1).Cells("sf_count_ent").Value)).ToString("#.00")
                                .Rows(.Rows.Count - 1).Cells("sf_total_rel_ent").Value = .Rows(.Rows.Count - 1).Cells("sf_total_ent").Value
                            Case "3" ' متوسط الشراء 
                                Dim sf_cost0 As Double = 0
                                ' Remaining balance is the stored balance minus what the grid
                                ' already holds. Below 1 unit, there is nothing to average, so the
                                ' last purchase cost is used as in mode 2.
                                If Val(NZ(chk_raseed_ent.Text) - Val(ssm_ent.Text)) < 1 Then
                                    .Rows(.Rows.Count - 1).Cells("sf_cost_ent").Value = NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & SqlText(k_n_nom0_ent.Text) & "' and sf_k_unit_name='" & SqlText(k_unit_name0_ent.Text) & "'"))
                                    .Rows(.Rows.Count - 1).Cells("sf_total_ent").Value = (CDbl(.Rows(.Rows.Count - 1).Cells("sf_cost_ent").Value) * CDbl(.Rows(.Rows.Count - 1).Cells("sf_count_ent").Value)).ToString("#.00")
                                    .Rows(.Rows.Count - 1).Cells("sf_total_rel_ent").Value = .Rows(.Rows.Count - 1).Cells("sf_total_ent").Value
                                ElseIf Val(NZ(chk_raseed_ent.Text) - Val(ssm_ent.Text)) >= 1 Then
                                    Dim sel0 As String = ""
                                    ' p_avrg rows for this code and unit are read newest first, so
                                    ' the average below is built from the most recent entries.
                                    sel0 = "SELECT * from p_avrg "
                                    sel0 += " WHERE sf_k_code = @sf_k_code" _
                                            & " And sf_k_unit_name = @sf_k_unit_name"
                                    sel0 += " Order By fs_date DESC"
                                    ' The shared Conn is closed on both the failure and success
                                    ' paths, and a failed fill aborts the add with nothing written
                                    ' to the new row's cost.
                                    Conn.Open()
                                    Dim cmd As New SqlClient.SqlCommand(sel0, Conn)
                                    cmd.Parameters.AddWithValue("@sf_k_code", k_n_nom0_ent.Text)
                                    cmd.Parameters.AddWithValue("@sf_k_unit_name", k_unit_name0_ent.Text)
                                    Dim da As New SqlClient.SqlDataAdapter(cmd)
                                    Dim tableName As New DataSet
                                    Try
                                        da.Fill(tableName, "Tablev")
                                    Catch ex As Exception
                                        Conn.Close()
                                        MsgBox(ex.Message)
                                        Exit Sub
                                    End Try
                                    Conn.Close()
                                    Dim avg_1 As Double = 0
                                    Dim ass_b_ As Double = 0
                                    Dim x_4 As Integer
                                    Dim lin_7 As Integer = tableName.Tables(0).Rows.Count - 1
                                    ' Running weighted average that stops once the summed counts
                                    ' cover the remaining balance. Example: remaining 8, rows
                                    ' (cost 10, count 5) then (cost 12, count 10) give 10 after
                                    ' the first row (5 < 8). After the second they give 170 / 15 =
                                    ' 11.33, and it stops. With no rows the cost stays 0.
                                    For x_4 = 0 To lin_7
                                        ass_b_ += Val(tableName.Tables(0).Rows(x_4).Item("sf_cost").ToString) * Val(tableName.Tables(0).Rows(x_4).Item("sf_count").ToString)
                                        avg_1 += Val(tableName.Tables(0).Rows(x_4).Item("sf_count").ToString)
                                        sf_cost0 = Math.Round(ass_b_ / avg_1, 2)
                                        If avg_1 >= Val(chk_raseed_ent.Text) - Val(ssm_ent.Text) Then
                                            Exit For
                                        End If
                                    Next
                                    .Rows(.Rows.Count - 1).Cells("sf_cost_ent").Value = sf_cost0
                                End If
                                .Rows(.Rows.Count - 1).Cells("sf_total_ent").Value = (CDbl(.Rows(.Rows.Count - 1).Cells("sf_cost_ent").Value) * CDbl(.Rows(.Rows.Count - 1).Cells("sf_count_ent").Value)).ToString("#.00")
                                .Rows(.Rows.Count - 1).Cells("sf_total_rel_ent").Value = .Rows(.Rows.Count - 1).Cells("sf_total_ent").Value
                        End Select
                    End With
                Else
                    ' Merge into the matched line: the count accumulates, Added becomes this
                    ' entry's count minus balance, and this entry's Added times sale price is
                    ' added to the line total.
                    Dim rw As New DataGridViewRow
                    rw = dg_ent.Rows(rw0)
                    rw.Cells("sf_count_ent").Value = CDbl(countt_ent.Text) + CDbl(rw.Cells("sf_count_ent").Value)
                    rw.Cells("Added_ent").Value = CDbl(countt_ent.Text) - CDbl(s_raseed_ent.Text)
                    rw.Cells("sf_total_ent").Value = (Val(rw.Cells("Added_ent").Value) * Val(sale_p_ent.Text) + CDbl(rw.Cells("sf_total_ent").Value)).ToString("#.00")
                End If
                ' Input boxes are cleared and grid totals recomputed before TotalAmount_ent is
                ' read below.
                cleartxt_ent()
                Call re_sum_gard_ent()

                kind_in.Close()
                dg_ent.ClearSelection()

                ' The produced item's unit cost is the component total divided by its added
                ' quantity. For example, a total of 300 over 10 added units gives 30.
                dg.Rows(0).Cells("sf_cost").Value = (TotalAmount_ent.Text / dg.Rows(0).Cells("added").Value)
                dg.Rows(0).Cells("sf_total").Value = TotalAmount_ent.Text
                TotalAmount.Text = TotalAmount_ent.Text

            Case "edit"
                'قسم التعديل
                Dim rw0 As Integer = checkGrid(tot0_ent.Text, dg_ent, 11)
                Dim rw2 As Integer = checkGrid(k_unit_name0_ent.Text, dg_ent, 3)
                If repet = False Then
                    rw0 = -1
                End If
                ' Same merge rule as in new mode. Here the values are formatted with two decimals,
                ' and the serials and shipment fields start as 0 rather than empty.
                If rw0 = -1 Then
                    Dim r As DataRow
                    r = DSet22.Tables("sub_entag2").NewRow
                    ' In edit mode rows go into the sub_entag2 table of DSet22 rather than
                    ' straight into the grid. All serials are rewritten by the loop below.
                    dg_ent.Rows(dg_ent.RowCount - 1).Cells("s_ent").Value = dg_ent.RowCount
                    ' Each edit-mode line carries the document key so it can be matched to its
                    ' header.
                    r("id_ky_ent") = id_ky.Text
                    r("sf_k_code_ent") = k_n_nom0_ent.Text
                    r("sf_k_name_ent") = k_name0_ent.Text
                    r("sf_k_unit_name_ent") = k_unit_name0_ent.Text
                    r("sf_raseed_ent") = Val(s_raseed_ent.Text).ToString("#.00")
                    r("sf_count_ent") = Val(countt_ent.Text).ToString("#.00")
                    r("added_ent") = Val(countt_ent.Text - s_raseed_ent.Text).ToString("#.00")
                    r("sf_cost_ent") = Val(sale_p_ent.Text).ToString("#.00")
                    r("sf_total_ent") = (Val(Val(countt_ent.Text - s_raseed_ent.Text)) * Val(sale_p_ent.Text)).ToString("#.00")
                    r("sf_total_rel_ent") = (Val(countt_ent.Text) * Val(sale_p_ent.Text)).ToString("#.00")
                    r("serials_ent") = 0
                    r("shohna_ent") = 0
                    r("tot_ent") = tot0_ent.Text
                    r("fs_code_ent") = fs_code.Text
                    r("wasf_ent") = NZ(DLookup("wasf", "kinds", "k_code = '" & SqlText(k_n_nom0_ent.Text) & "'"))
                    DSet22.Tables("sub_entag2").Rows.Add(r)
                    ' Serial numbers in column 0 are renumbered from 1 so that additions keep them
                    ' contiguous.
                    For i As Integer = 0 To dg_ent.RowCount - 1
                        dg_ent.Rows(i).Cells(0).Value = i + 1
                    Next
                Else
                    Dim rw As New DataGridViewRow
                    rw = dg_ent.Rows(rw0)
                    rw.Cells("sf_count_ent").Value = Val(countt_ent.Text) + Val(rw.Cells("sf_count_ent").Value)
                    rw.Cells("Added_ent").Value = CDbl(countt_ent.Text) - CDbl(s_raseed_ent.Text)
                    rw.Cells("sf_total_ent").Value = (Val(rw.Cells("Added_ent").Value) * Val(sale_p_ent.Text) + CDbl(rw.Cells("sf_total_ent").Value)).ToString("#.00")
                End If
                cleartxt_ent()
                Call re_sum_gard_ent()
                kind_in.Close()
                dg_ent.ClearSelection()
                dg.Rows(0).Cells("sf_cost").Value = (TotalAmount_ent.Text / dg.Rows(0).Cells("added").Value)
                dg.Rows(0).Cells("sf_total").Value = TotalAmount_ent.Text
                TotalAmount.Text = TotalAmount_ent.Text
        End Select
    End Sub
    ''' <summary>
    ''' Resolving the typed item code is left to leave_code_ent whenever the code box loses focus.
    ''' </summary>
    Private Sub k_n_nom_ent_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles k_n_nom_ent.Leave
        Call leave_code_ent()
    End Sub
    ''' <summary>
    ''' Shows the memo dialog preloaded with the current memo. On OK the text is copied back and the
    ''' dialog's box is emptied for its next use; on cancel the memo is unchanged.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        f_memo.memo.Text = fs_memo.Text
        If f_memo.ShowDialog = Windows.Forms.DialogResult.OK Then
            fs_memo.Text = f_memo.memo.Text
            f_memo.memo.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Handles the edit and delete button columns of the component grid and acts on the first
    ''' selected row.
    ''' </summary>
    Private Sub dg_ent_CellContentClick(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.DataGridViewCellEventArgs) Handles dg_ent.CellContentClick
        ' Without a selected row only the prompt to pick an item shows, and a click on the row
        ' header column (-1) is ignored. Content clicks in columns other than edit and delete do
        ' nothing.
        If dg_ent.SelectedRows.Count > 0 Then
            If e.ColumnIndex = -1 Then Exit Sub
            If dg_ent.Columns(e.ColumnIndex).Name = "edit_ent" Then
                ' Edit passes the line's name, serials, shipment and description to kind_prop. It
                ' marks the call with frm "edit" and f "entag_2", then shows kind_prop modally.
                kind_prop.Lbl1.Text = dg_ent.SelectedRows(0).Cells("sf_k_name_ent").Value
                kind_prop.serials.Text = dg_ent.SelectedRows(0).Cells("serials_ent").Value
                kind_prop.shohna.Text = dg_ent.SelectedRows(0).Cells("shohna_ent").Value
                kind_prop.wasf.Text = dg_ent.SelectedRows(0).Cells("wasf_ent").Value
                kind_prop.frm.Text = "edit"
                kind_prop.f.Text = "entag_2"
                kind_prop.ShowDialog()
                Exit Sub
            ElseIf dg_ent.Columns(e.ColumnIndex).Name = "delll_ent" Then
                ' msgbox_30 shows the confirmation, and its answer is read from
                ' msgbox_3.DialogResult. Only Yes removes the line.
                msgbox_30("هل أنت متأكد من هذا الإجراء")
                If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
                    If dg_ent.SelectedRows.Count > 0 Then
                        dg_ent.Rows.Remove(dg_ent.SelectedRows(0))
                        ' Both grids are recomputed after a removal so the totals drop the deleted
                        ' line.
                        re_sum_gard()
                        re_sum_gard_ent()
                        dg_ent.ClearSelection()
                    Else
                        msgbox_f0("اختر صنف لحذفه")
                    End If
                Else
                    Exit Sub
                End If
                Exit Sub
            End If
        Else
            msgbox_f0("اختر صنف للتعديل عليه")
        End If
    End Sub
    ''' <summary>
    ''' Keeps the date inside the working year. Edit compares it with the yr stored for this
    ''' document; new compares it with curnt_year. On a mismatch focus returns to the date box.
    ''' </summary>
    Private Sub s_date_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles s_date.Leave
        If hala.Text = "edit" Then
            Dim max_year As String = DLookup("yr", "entag", "id_ky ='" & SqlText(id_ky.Text) & "'").ToString
            If Year(CStr(s_date.Text)) <> max_year Then
                msgbox_f0("التاريخ المعدل ليس للعام الحالي")
                s_date.Focus()
            Else
                ' When an edited date passes the year check, the time is reset to the current time
                ' of day.
                s_time.EditValue = System.DateTime.Now.TimeOfDay
            End If
        ElseIf hala.Text = "new" Then
            If Year(s_date.Text) <> curnt_year Then
                msgbox_f0("التاريخ المعدل ليس للعام الحالي قم بإعادة الدخول بالسنة المالية المناسبة")
                s_date.Focus()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Also handles s_date.Leave. It fills the converted date and, while creating, rebuilds id_ky
    ''' as code-branch-year-last four characters of s_date_h. On Error Resume Next leaves the boxes
    ''' unchanged if the date can't be parsed.
    ''' </summary>
    Private Sub s_date_Leave_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s_date.Leave
        On Error Resume Next
        s_date_h.Text = DateConvert(CDate(s_date.Text))

        If hala.Text = "new" Then
            id_ky.Text = fs_code.Text & "-" & c_Branch_Id & "-" & Year(CDate(s_date.Text)) & "-" & Strings.Right(s_date_h.Text, 4)
        End If
    End Sub
    ''' <summary>
    ''' Mirror of s_date_Leave_1: converts the s_date_h text back into s_date, then rebuilds id_ky
    ''' the same way while creating.
    ''' </summary>
    Private Sub s_date_h_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s_date_h.Leave
        On Error Resume Next
        s_date.Text = DateConvert(s_date_h.Text)
        If hala.Text = "new" Then
            id_ky.Text = fs_code.Text & "-" & c_Branch_Id & "-" & Year(CDate(s_date.Text)) & "-" & Strings.Right(s_date_h.Text, 4)
        End If
    End Sub
    Private Sub stor_name_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stor_name.SelectionChangeCommitted
        On Error Resume Next
        ' SelectionChangeCommitted fires only on a user choice, not when the list is set from
        ' code. On a failed lookup the store id is left empty.
        stor_id_to.Text = ""
        stor_id_to.Text = NZ(DLookup("stor_id", "stors", "stor_name= '" & SqlText(stor_name.Text) & "'"))
    End Sub
    ''' <summary>
    ''' Same lookup as stor_name, but for stor_name_ent, filling stor_id instead of stor_id_to.
    ''' </summary>
    Private Sub stor_name_ent_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stor_name_ent.SelectionChangeCommitted
        On Error Resume Next
        stor_id.Text = ""
        stor_id.Text = NZ(DLookup("stor_id", "stors", "stor_name= '" & SqlText(stor_name_ent.Text) & "'"))
    End Sub


End Class
