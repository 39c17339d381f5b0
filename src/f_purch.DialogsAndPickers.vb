' Event handlers for the purchase invoice form that open helper dialogs and pickers and write
' their results back. Most handlers follow one pattern: copy the form's values into the dialog's
' controls, set a text field on the dialog to "f_purch" to name the caller, show the dialog
' modally, and on OK copy the results back. The quantity editor also rewrites cells of the line
' grid dg and then calls sum_all_invoice so the invoice totals follow. Database reads go through
' the shared connection Conn, which each query opens and closes itself. Some screens get their
' query from a module-level string that is assigned before the screen's open method is called.
Imports System.Data.SqlClient
Imports DevExpress.Data.Mask
Imports DevExpress.XtraEditors
Imports ConnectionStringDialogTest
Partial Public Class f_purch
    Inherits System.Windows.Forms.Form


    Private Sub But7_Click(sender As Object, e As EventArgs) Handles But7.Click

        ' Right-aligns kind_in with k_n_nom and places it three heights plus 5 pixels below it;
        ' e.g. Left 100, Width 200 and a kind_in width of 150 give Left 150.
        kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
        kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
        ' The search text, store name and caller tag are set before fill_all_kinds so the list
        ' loads with them. The picker is shown modelessly, so focus is handed back to k_n_nom
        ' straight away.
        kind_in.s1.Text = k_n_nom.Text
        kind_in.stor_name0.Text = stor_name.Text
        kind_in.f.Text = "f_purch"
        kind_in.fill_all_kinds()
        kind_in.Show()
        k_n_nom.Focus()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' c_print is assigned before print_out runs.
        c_print = u_print_count
        print_out()
    End Sub
    Sub print_out()
        ' Only the first fixed label leads to print_invoice2. The second branch is empty, and any
        ' other value prints nothing.
        If u_print_kind_add = "سند اضافة عادي" Then
            print_invoice2()
        ElseIf u_print_kind_add = "سند اضافة حكومي حكومي" Then

        End If

    End Sub

    ''' <summary>
    ''' Has no Handles clause. SQLstr_users2 is assigned before t_Open_user21 is called.
    ''' </summary>
    Private Sub Button7_Click_3(sender As Object, e As EventArgs)
        user21.uu.Text = My.Settings.user_in
        uu_ss = My.Settings.user_in
        SQLstr_users2 = "SELECT * FROM users WHERE U_username='" & SqlText(My.Settings.user_in) & "'"
        user21.Show()
        user21.t_Open_user21()

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim check As String
        ' The Integer 1 is stored as the string "1", so the check below is true and the summary
        ' dialog always opens.
        check = 1
        If check = "1" Then
            Dim fr As New f_sumery
            ' Fills the fund combo with accounts whose kind matches the literal before its Text is
            ' set, so the current fund can be found in the list.
            Call Mod2.ComboBoxData_non(fr.box_name, "acounts", "ac_name", "ac_kind='صندوق'", "ac_name")
            fr.box_name.Text = box_name.Text
            fr.fs_total.Text = fs_total.Text
            fr.fs_khasm_p.Text = fs_khasm_p.Text
            fr.fs_khasm_c.Text = fs_khasm_c.Text
            fr.fs_safi_a.Text = fs_safi_a.Text
            fr.fs_safi.Text = fs_safi.Text
            fr.cash.Text = fs_madfo.Text
            fr.fs_baki.Text = fs_baki.Text
            fr.f.Text = "f_purch"
            ' fr.cash was already given fs_madfo above. This later assignment from cash.Text is
            ' the value the dialog receives.
            fr.cash.Text = cash.Text
            fr.net.Text = net.Text
            fr.resale.Text = resale.Text
            fr.pcash.Text = pcash.Text
            fr.back.Text = back.Text
            fr.fs_madfo.Text = fs_madfo.Text
            fr.tax.Text = f_tax.Text
            fr.pcash.Focus()
            ' Values are copied back only on OK. On cancel the form keeps its own values.
            If fr.ShowDialog() = Windows.Forms.DialogResult.OK Then
                TotalAmount.Text = fr.fs_safi_a.Text
                fs_total.Text = fr.fs_total.Text
                fs_khasm_p.Text = fr.fs_khasm_p.Text
                ' CDec raises an exception on empty or non-numeric text. "#.00" has no
                ' leading-zero digit, so 12.5 becomes "12.50" and 0 becomes ".00".
                fs_khasm_c.Text = CDec(fr.fs_khasm_c.Text).ToString("#.00")
                fs_safi.Text = fr.fs_safi.Text
                fs_safi_a.Text = fr.fs_safi_a.Text
                fs_madfo.Text = fr.fs_madfo.Text
                fs_baki.Text = CDec(fr.fs_baki.Text).ToString("#.00")

                cash.Text = fr.cash.Text
                net.Text = fr.net.Text
                resale.Text = fr.resale.Text
                pcash.Text = fr.pcash.Text
                back.Text = fr.back.Text
                box_name.Text = fr.box_name.Text
                ' Profit equals the total of grid column 14 minus the discount amount; e.g. 500
                ' and 20 give "480.00".
                fs_reph.Text = (Val(gerTotal(dg, 14)) - Val(NZ(fs_khasm_c.Text))).ToString("#.00")

            End If

        End If

    End Sub

    ''' <summary>
    ''' Has no Handles clause. It shows column 17 and column "setu" of the first row, so it raises
    ''' an exception on an empty grid.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs)
        MsgBox(dg.Item(17, 0).Value)
        MsgBox(dg.Item("setu", 0).Value)
    End Sub

    ''' <summary>
    ''' The default and alternating row colours are reset on every cell-formatting event, which
    ''' gives the grid striped rows.
    ''' </summary>
    Private Sub dg_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dg.CellFormatting
        With dg
            .RowsDefaultCellStyle.BackColor = Color.Gainsboro
            .AlternatingRowsDefaultCellStyle.BackColor = Color.GhostWhite
        End With
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' Runs only when an item code is entered. Each lookup below filters by that code, and most
        ' also filter by the unit, after single quotes are escaped.
        If Not String.IsNullOrEmpty(k_n_nom0.Text) Then
            Dim kCode As String = SqlText(k_n_nom0.Text)
            Dim kUnit As String = SqlText(k_unit_name0.Text)
            Dim imgName As String = DLookup("Txte_image", "kinds", "k_code ='" & kCode & "'")
            memo.a2.Text = DLookup("k_unit_price1", "kind_in", "k_code='" & kCode & "' and k_unit_name='" & kUnit & "'")
            memo.a6.Text = NZ(DLookup("k_uint_puy", "kind_in", "k_code='" & kCode & "' and k_unit_name ='" & kUnit & "'"))
            ' a7 gets sf_cost from sub_purch through DLast over the same code and unit filter,
            ' with "oto" as its first argument.
            memo.a7.Text = NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & kCode & "' and sf_k_unit_name='" & kUnit & "'"))
            ' The average is rounded to two decimals, e.g. 7.456 becomes 7.46.
            memo.a8.Text = Math.Round(NZ(DLookup("av", "purch_av", "sf_k_code= '" & kCode & "' and sf_k_unit_name= '" & kUnit & "'")), 2)
            If Not String.IsNullOrEmpty(imgName) Then
                ' The previous image is disposed only after the new one is assigned.
                ' Image.FromFile keeps the file locked until its image is disposed.
                Dim oldImg As System.Drawing.Image = memo.Pic1.Image
                ' The file path is the img_path value from prop, a backslash and the item's image
                ' name.
                memo.Pic1.Image = System.Drawing.Image.FromFile(DLookup2("img_path", "prop") & "\" & imgName)
                If oldImg IsNot Nothing Then oldImg.Dispose()
            End If

            fill_rassed()
            memo.Show()
        End If
    End Sub
    ''' <summary>
    ''' Doubles single quotes so a value can sit inside a quoted SQL literal, e.g. O'Neil becomes
    ''' O''Neil. Convert.ToString returns an empty string for Nothing.
    ''' </summary>
    Private Shared Function SqlText(value As Object) As String
        Return Convert.ToString(value).Replace("'", "''")
    End Function

    Sub fill_rassed()
        Try
            memo.List1.Items.Clear()
            ' Conn is closed first because SqlConnection.Open throws when the connection is
            ' already open.
            If Conn.State = ConnectionState.Open Then
                Conn.Close()
            End If
            Conn.Open()
            Dim cmd As SqlCommand

            Dim da As SqlDataAdapter
            Dim ds As DataSet
            Dim strSELECT As String = String.Empty

            strSELECT = "SELECT stor_name,raseed,k_nosale from f_in_2 where k_code=@k_code and k_unit_name=@k_unit_name"

            cmd = New SqlCommand(strSELECT, Conn)
            cmd.Parameters.AddWithValue("@k_code", k_n_nom0.Text)
            cmd.Parameters.AddWithValue("@k_unit_name", k_unit_name0.Text)
            da = New SqlDataAdapter(cmd)
            ds = New DataSet()
            da.Fill(ds, "Table")
            Dim i As Integer = 0
            For i = 0 To ds.Tables(0).Rows.Count - 1
                ' The array has three elements. Only the store name and the balance are filled in.
                Dim item_n(2) As String

                item_n(0) = ds.Tables(0).Rows(i)("stor_name").ToString
                item_n(1) = ds.Tables(0).Rows(i)("raseed").ToString
                ' k_nosale is read as the text "True" or "False". For service items a fixed label
                ' is shown in place of the balance.
                If CBool(ds.Tables(0).Rows(i)("k_nosale").ToString) Then
                    item_n(1) = "صنف خدمي"
                End If
                Dim lv1 As New ListViewItem(item_n)


                memo.List1.Items.Add(lv1)

            Next

            Conn.Close()
        Catch ex As Exception
            ' On any error the message is shown and Conn is still closed, so the next caller can
            ' open it.
            MsgBox(ex.ToString)
            Conn.Close()
        End Try

    End Sub

    Private Sub dg_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs)


    End Sub



    Private Sub ac_name0_KeyDown(sender As Object, e As KeyEventArgs) Handles ac_name0.KeyDown
        ' Enter opens the account picker, filtered to the supplier kind and seeded with the typed
        ' name.
        If e.KeyCode = Keys.Enter Then
            Dim acount_in1 As New acount_in
            acount_in1.frms.Text = "f_purch"
            acount_in1.ac_kind00.Text = "مورد"
            acount_in1.s2.Text = "مورد"
            acount_in1.s1.Text = ac_name0.Text
            If acount_in1.ShowDialog() = DialogResult.OK Then
                ' Sub-items 2, 3 and 4 of the selected row hold the account code, the account name
                ' and the tax flag.
                ac_code0.Text = acount_in1.ListView1.SelectedItems(0).SubItems(2).Text
                ac_name0.Text = acount_in1.ListView1.SelectedItems(0).SubItems(3).Text
                ac_tax.Checked = acount_in1.ListView1.SelectedItems(0).SubItems(4).Text
            End If
            acount_in1.Focus()
            acount_in1.s1.Focus()
            ' The picker is created for each key press, so it is disposed here after use.
            acount_in1.Dispose()

        End If

    End Sub

    Private Sub countt_Leave(sender As Object, e As EventArgs) Handles countt.Leave
        ' Leaving the quantity, price or discount box reruns chk_tax.
        chk_tax()
    End Sub

    Private Sub sale_p_Leave(sender As Object, e As EventArgs) Handles sale_p.Leave
        chk_tax()
    End Sub

    Private Sub pu_k_Leave(sender As Object, e As EventArgs) Handles pu_k.Leave
        chk_tax()
    End Sub

    Private Sub Button12_Click_1(sender As Object, e As EventArgs) Handles Button12.Click
        ' A selected grid row is required. Otherwise only a message is shown.
        If dg.SelectedRows.Count > 0 Then
            edit_count2.Lbl1.Text = dg.SelectedRows(0).Cells("sf_k_name").Value
            edit_count2.k_khasm0.Text = dg.SelectedRows(0).Cells("sf_khasm_p").Value
            ' Per-unit discount equals the row discount divided by the count; e.g. 30 over 6 gives
            ' 5.
            edit_count2.k_khasm0_c.Text = (dg.SelectedRows(0).Cells("sf_khasm_c").Value / dg.SelectedRows(0).Cells("sf_count").Value)
            edit_count2.sf_count.Text = dg.SelectedRows(0).Cells("sf_count").Value
            edit_count2.sf_sale.Text = dg.SelectedRows(0).Cells("sf_sale").Value

            edit_count2.sf_total.Text = dg.SelectedRows(0).Cells("sf_total").Value
            edit_count2.n_count.Text = dg.SelectedRows(0).Cells("sf_count").Value
            edit_count2.n_price.Text = dg.SelectedRows(0).Cells("sf_sale").Value
            edit_count2.sf_a_total.Text = dg.SelectedRows(0).Cells("sf_a_total").Value
            edit_count2.sf_b_total.Text = dg.SelectedRows(0).Cells("sf_b_total").Value
            edit_count2.sf_tax.Text = dg.SelectedRows(0).Cells("sf_tax").Value
            edit_count2.k_tax.Checked = DLookup("tax", "kinds", "k_code ='" & SqlText(dg.SelectedRows(0).Cells("sf_k_code").Value) & "'")
            edit_count2.k_tax_valu.Text = DLookup("k_tax_valu", "kinds", "k_code ='" & SqlText(dg.SelectedRows(0).Cells("sf_k_code").Value) & "'")
            edit_count2.f.Text = "f_purch"
            edit_count2.n_count.Focus()
            edit_count2.n_count.SelectAll()

            If edit_count2.ShowDialog = Windows.Forms.DialogResult.OK Then
                edit_count2.sf_count.Text = NZ(edit_count2.n_count.Text)
                edit_count2.sf_sale.Text = NZ(edit_count2.n_price.Text)
                ' The line is recomputed from the new count and price. For count 4, price 25 and
                ' 10%, the discount is 10, the pre-discount total is 100, and the after-discount
                ' total and sf_total are both 90.
                edit_count2.k_khasm0_c.Text = ((edit_count2.sf_count.Text * edit_count2.sf_sale.Text) * NZ(edit_count2.k_khasm0.Text)) / 100
                edit_count2.sf_b_total.Text = (edit_count2.sf_count.Text * edit_count2.sf_sale.Text)
                edit_count2.sf_a_total.Text = ((edit_count2.sf_count.Text * edit_count2.sf_sale.Text) - NZ(edit_count2.k_khasm0_c.Text))
                edit_count2.sf_total.Text = (edit_count2.sf_b_total.Text - NZ(edit_count2.k_khasm0_c.Text))
                ' Tax is charged only when tax_ok0 is set and the item is taxable; e.g. 15% of 90
                ' is 13.5. Otherwise it is 0.
                If tax_ok0 Then
                    If edit_count2.k_tax.Checked Then
                        edit_count2.sf_tax.Text = (edit_count2.sf_total.Text * edit_count2.k_tax_valu.Text) / 100
                    Else
                        edit_count2.sf_tax.Text = 0
                    End If
                Else
                    edit_count2.sf_tax.Text = 0
                End If
                dg.SelectedRows(0).Cells("sf_count").Value = edit_count2.sf_count.Text
                dg.SelectedRows(0).Cells("sf_khasm_p").Value = edit_count2.k_khasm0.Text
                dg.SelectedRows(0).Cells("sf_khasm_c").Value = edit_count2.k_khasm0_c.Text
                dg.SelectedRows(0).Cells("sf_sale").Value = edit_count2.sf_sale.Text
                dg.SelectedRows(0).Cells("sf_b_total").Value = edit_count2.sf_b_total.Text
                dg.SelectedRows(0).Cells("sf_a_total").Value = edit_count2.sf_a_total.Text
                dg.SelectedRows(0).Cells("sf_tax").Value = edit_count2.sf_tax.Text
                ' The grid total is rebuilt as the pre-discount total minus the discount plus tax:
                ' 100 - 10 + 13.5 = 103.5.
                dg.SelectedRows(0).Cells("sf_total").Value = CDbl(edit_count2.sf_b_total.Text) - CDbl(edit_count2.k_khasm0_c.Text) + CDbl(edit_count2.sf_tax.Text)
                ' Unit cost equals the price minus the discount spread over the count: 25 - 10 / 4
                ' = 22.5.
                dg.SelectedRows(0).Cells("sf_cost").Value = CDbl(edit_count2.n_price.Text) - CDbl(edit_count2.k_khasm0_c.Text) / CDbl(edit_count2.sf_count.Text)
                ' sf_reph equals the row total minus the unit cost: 103.5 - 22.5 = 81.
                dg.SelectedRows(0).Cells("sf_reph").Value = (CDbl(dg.SelectedRows(0).Cells("sf_total").Value) - CDbl(dg.SelectedRows(0).Cells("sf_cost").Value))
                ' Invoice totals are recomputed from the edited grid.
                sum_all_invoice()
                ' edit_count2 is the same form instance each time, so the count box is cleared for
                ' the next edit.
                edit_count2.n_count.Text = ""

            End If

        Else
            msgbox_f0("اختر صنف للتعديل عليه")
        End If
    End Sub

    Private Sub Button9_Click_2(sender As Object, e As EventArgs) Handles Button9.Click
        ' Any error in the steps below is skipped and execution goes on with the next line.
        On Error Resume Next
        ' An open barcode window is closed so it reloads with this invoice's query.
        If Application.OpenForms.OfType(Of p_parcode).Any Then
            p_parcode.Close()
        End If
        ' str_bar is set before k_open, and the columns are mapped by hand because
        ' AutoGenerateColumns is off.
        str_bar = "SELECT * FROM purch_barcode WHERE id_ky='" & SqlText(id_ky.Text) & "' ORDER BY oto"
        p_parcode.dg.AutoGenerateColumns = False
        p_parcode.dg.Columns("k_code0").DataPropertyName = "sf_k_code"
        p_parcode.dg.Columns("k_name0").DataPropertyName = "sf_k_name"
        p_parcode.dg.Columns("k_unit_name0").DataPropertyName = "sf_k_unit_name"
        p_parcode.dg.Columns("k_unit_price10").DataPropertyName = "k_unit_price1"
        p_parcode.dg.Columns("k_unit_barcode0").DataPropertyName = "k_unit_barcode"
        p_parcode.dg.Columns("countt").DataPropertyName = "sf_count"

        p_parcode.k_open()
        p_parcode.Show()
        p_parcode.dg.ClearSelection()
        ' Numbers the rows 1 to n in the first column after the data is loaded.
        For i As Integer = 0 To p_parcode.dg.RowCount - 1
            p_parcode.dg.Rows.Item(i).Cells(0).Value = i + 1
        Next

    End Sub

    Private Sub topic_Click(sender As Object, e As EventArgs) Handles topic.Click
        ' div0 holds the count of lines whose sale price differs from the item card.
        msgbox_f0("لديك عدد : " & div0 & " صنف تم تسجيل أسعار بيع لها يختلف عن السعر المسجل في كرت تكويد الصنف تستطيع تحديث كرت الصنف بالأسعار الجديده")
    End Sub

    ''' <summary>
    ''' Has no Handles clause. When div0 is positive and the toggle is off, it writes new_sale to
    ''' kinds_units for each row marked "dev" whose up_d is still "False".
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs)
        If div0 > 0 Then
            If Toggo.IsOn = False Then
                For i As Integer = 0 To dg.RowCount - 1
                    If dg.Rows.Item(i).Cells("dev").Value = "dev" Then
                        If dg.Rows.Item(i).Cells("up_d").Value = "False" Then
                            Try
                                Dim cmd = New SqlCommand()
                                cmd.Connection = Conn
                                cmd.CommandType = CommandType.Text
                                cmd.CommandText = "UPDATE kinds_units SET k_unit_price1=@price WHERE k_code=@k_code and k_unit_name=@k_unit_name"
                                cmd.Parameters.AddWithValue("@price", Convert.ToString(dg.Rows.Item(i).Cells("new_sale").Value))
                                cmd.Parameters.AddWithValue("@k_code", Convert.ToString(dg.Rows.Item(i).Cells("sf_k_code").Value))
                                cmd.Parameters.AddWithValue("@k_unit_name", Convert.ToString(dg.Rows.Item(i).Cells("sf_k_unit_name").Value))

                                Conn.Open()
                                ' The affected-row count is converted to Boolean, so only a
                                ' nonzero count marks the row "True".
                                If cmd.ExecuteNonQuery Then
                                    dg.Rows.Item(i).Cells("up_d").Value = "True"
                                End If
                                Conn.Close()

                            Catch ex As Exception
                                ' On failure the connection is closed and up_d stays "False", so a
                                ' later run tries that row again.
                                Conn.Close()


                            End Try
                        End If
                    End If
                Next

            End If
        End If
    End Sub

    Private Sub s_date_Leave(sender As Object, e As EventArgs) Handles s_date.Leave
        ' When editing, the date's year must equal the yr stored for this id_ky. When the year
        ' matches, the time is reset to now.
        If hala.Text = "edit" Then
            If Year(CDate(s_date.Text)) <> CDbl(DLookup("yr", "f_purch", "id_ky ='" & SqlText(id_ky.Text) & "'").ToString) Then
                msgbox_f0("التاريخ المعدل ليس للعام الحالي")
                s_date.Focus()
            Else
                s_time.EditValue = DateTime.Now.TimeOfDay
            End If
        ElseIf hala.Text = "new" Then
            ' A new invoice's date must fall in curnt_year, and focus is returned to the date
            ' otherwise.
            If Year(CDate(s_date.Text)) <> curnt_year Then
                msgbox_f0("التاريخ المعدل ليس للعام الحالي قم بإعادة الدخول بالسنة المالية المناسبة")
                s_date.Focus()
            End If

        End If

    End Sub



    Private Sub s_kind_SelectedIndexChanged(sender As Object, e As EventArgs) Handles s_kind.SelectedIndexChanged
        ' Reloads the sub-category list filtered by the chosen main kind.
        Mod2.ComboBoxData_non4(sapap, "aspap", "sub_sap", "main_sap ='" & SqlText(s_kind.Text) & "'", "sub_sap")
    End Sub

    Private Sub Button7_Click_4(sender As Object, e As EventArgs) Handles Button7.Click
        Dim fr As New emplo_in
        fr.frms.Text = "f_purch"
        fr.s1.Text = ""
        fr.s1.Focus()
        fr.fill_all_acounts()
        fr.s1.Focus()
        If fr.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Sub-items 1 and 2 of the chosen row give the employee number and name.
            emplo_u_nom.Text = fr.ListView1.SelectedItems.Item(0).SubItems.Item(1).Text
            emplo_emplo_name.Text = fr.ListView1.SelectedItems.Item(0).SubItems.Item(2).Text
        End If
        fr.Dispose()
    End Sub

    Private Sub Button16_Click_1(sender As Object, e As EventArgs) Handles Button16.Click
        Dim fr As New cost_center
        fr.frms.Text = "f_purch"
        fr.s1.Text = ""
        fr.s1.Focus()
        fr.fill_all_acounts()
        fr.s1.Focus()
        If fr.ShowDialog = Windows.Forms.DialogResult.OK Then
            cost_center_id.Text = fr.ListView1.SelectedItems.Item(0).SubItems.Item(1).Text
            ' When u_UseFullPath is "True", the cost centre is shown by sub-item 3, otherwise by
            ' sub-item 2.
            If u_UseFullPath = "True" Then
                cost_center_w_s.Text = fr.ListView1.SelectedItems.Item(0).SubItems.Item(3).Text
            Else
                cost_center_w_s.Text = fr.ListView1.SelectedItems.Item(0).SubItems.Item(2).Text
            End If
        End If
        fr.Dispose()
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' The note text goes into the memo dialog and is taken back only on OK.
        f_memo.memo.Text = fs_memo.Text
        If f_memo.ShowDialog = Windows.Forms.DialogResult.OK Then
            fs_memo.Text = f_memo.memo.Text
        End If

    End Sub

    Private Sub Label24_Click(sender As Object, e As EventArgs) Handles Label24.Click
        memo_s.Show()
    End Sub

    Private Sub DTP1_ValueChanged(sender As Object, e As EventArgs) Handles DTP1.ValueChanged
        ' The picker's date goes into s_date, and s_date_h gets its DateConvert form.
        s_date.Text = CDate(DTP1.Text)
        s_date_h.Text = DateConvertModule.DateConvert(CDate(s_date.Text))
        s_date.Text = CDate(DTP1.Text)
        s_date_h.Text = DateConvertModule.DateConvert(CDate(s_date.Text))
        If hala.Text = "new" Then
            ' For new invoices the key is built as code-branch-year-last four characters of
            ' s_date_h, e.g. code "P" and branch "3" give "P-3-" followed by the year, a dash and
            ' those four characters.
            id_ky.Text = fs_code.Text & "-" & c_Branch_Id & "-" & Year(CDate(s_date.Text)) & "-" & Strings.Right(s_date_h.Text, 4)
        End If

    End Sub
End Class
