' Handles the item, customer, cost-center, note and date controls of the order form f_talab.
' Picking an item through the kind_in dialog fills the entry line with name, unit, price, discount
' and tax flags, and fills chk_raseed with a stock balance. The memo view then reads k_n_nom0,
' k_unit_name0, chk_raseed and ssm to show prices, a weighted average cost and per-store balances.
' The date handlers keep s_date, s_date_h and DTP1 in step, and they rebuild id_ky while hala
' holds "new". Each query opens the shared Conn and closes it when done.
Imports System.Data.OleDb
Imports System.Media
Imports System.Data.SqlClient

Partial Public Class f_talab
    Inherits System.Windows.Forms.Form

    Private Sub But7_Click(sender As System.Object, e As System.EventArgs) Handles But7.Click
        ' Any failing statement here is skipped and the handler carries on. For example, when the
        ' list comes back empty, the row selection below fails but the dialog still opens.
        On Error Resume Next
        ' This places the picker so its right edge lines up with k_n_nom and its top is three
        ' field heights plus 5 pixels below k_n_nom's top.
        kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
        kind_in.Top = k_n_nom.Top + (3 * k_n_nom.Height) + 5

        kind_in.s1.Text = k_n_nom.Text

        kind_in.stor_name0.Text = stor_name.Text
        kind_in.f.Text = "f_talab"
        kind_in.fill_all_kinds()
        kind_in.Focus()

        ' Preselecting the first row lets the user confirm the top match straight away.
        kind_in.ListView1.Items(0).Selected = True
        kind_in.ListView1.Items(0).Focused = True

        If kind_in.ShowDialog = DialogResult.OK Then
            If kind_in.ListView1.SelectedItems.Count > 0 Then
                kind_in.oto.Text = kind_in.ListView1.SelectedItems(0).Text
                kind_in.k_code.Text = kind_in.ListView1.SelectedItems(0).SubItems(1).Text
                k_name0.Text = kind_in.ListView1.SelectedItems(0).SubItems(2).Text
                k_unit_name0.Text = kind_in.ListView1.SelectedItems(0).SubItems(3).Text
                ' This holds the last sale value for this item code, customer account and unit. It
                ' decides below whether that value replaces the list price.
                Dim chk_last_sale As Decimal = NZ(DLast("oto", "sf_sale", "last_sale_for_cust", "sf_k_code='" & SqlText(kind_in.k_code.Text) & "' and ac_code='" & SqlText(emplo_u_nom.Text) & "' and sf_k_unit_name='" & SqlText(k_unit_name0.Text) & "'"))

                ' Price choice: with no customer, or when v_chk3 is "False", the list price in
                ' column 5 is used. Otherwise a last sale above 0 wins, and a last sale of exactly
                ' 0 falls back to column 5. For example, a last sale of 12.5 gives sale_p 12.5. A
                ' negative value leaves sale_p unchanged.
                If Not String.IsNullOrEmpty(emplo_u_nom.Text) Then
                    If GlobalVariables.v_chk3 = "False" Then
                        sale_p.Text = kind_in.ListView1.SelectedItems(0).SubItems(5).Text
                    Else
                        If chk_last_sale > 0 Then
                            sale_p.Text = NZ(DLast("oto", "sf_sale", "last_sale_for_cust", "sf_k_code='" & SqlText(kind_in.k_code.Text) & "' and ac_code='" & SqlText(emplo_u_nom.Text) & "' and sf_k_unit_name='" & SqlText(k_unit_name0.Text) & "'"))
                        ElseIf chk_last_sale = 0 Then
                            sale_p.Text = kind_in.ListView1.SelectedItems(0).SubItems(5).Text
                        End If
                    End If
                Else
                    sale_p.Text = kind_in.ListView1.SelectedItems(0).SubItems(5).Text
                End If
                k_khasm0.Text = kind_in.ListView1.SelectedItems(0).SubItems(8).Text
                ' This builds the code-unit key, so code A10 with unit box gives "A10-box".
                tot0.Text = kind_in.k_code.Text & "-" & kind_in.ListView1.SelectedItems(0).SubItems(3).Text
                k_khasm0_c.Text = "0"

                k_n_nom.Text = kind_in.ListView1.SelectedItems(0).SubItems(2).Text
                k_n_nom0.Text = kind_in.k_code.Text
                ' Checked takes the column text, which converts only from values such as "True" or
                ' "False". Any other text raises, and the line is skipped.
                k_tax.Checked = kind_in.ListView1.SelectedItems(0).SubItems(16).Text
                k_tax_valu.Text = kind_in.ListView1.SelectedItems(0).SubItems(17).Text
                k_nosale.Checked = kind_in.ListView1.SelectedItems(0).SubItems(18).Text
                kham01.Text = kind_in.ListView1.SelectedItems(0).SubItems(19).Text
                kham02.Checked = kind_in.ListView1.SelectedItems(0).SubItems(20).Text

                ' The balance stays 0 unless p_rassed is False or u_p_cost is "3".
                chk_raseed.Text = 0
                If GlobalVariables.p_rassed = False Or GlobalVariables.u_p_cost = "3" Then
                    If GlobalVariables.u_fasl = True Then
                        ' This sums raseed for this item, unit and branch, restricted to the
                        ' current year when u_fasl is set. The "#.00" format turns 12.5 into
                        ' "12.50" and 0 into ".00".
                        chk_raseed.Text = Val(Dsum("raseed", "f_in_2", "k_code='" & SqlText(k_n_nom0.Text) & "' and k_unit_name='" & SqlText(k_unit_name0.Text) & "' and yr ='" & GlobalVariables.curnt_year & "' and branch_id = '" & GlobalVariables.c_Branch_Id & "'")).ToString("#.00")
                    Else
                        chk_raseed.Text = Val(Dsum("raseed", "f_in_2", "k_code='" & SqlText(k_n_nom0.Text) & "' and k_unit_name='" & SqlText(k_unit_name0.Text) & "' and branch_id = '" & GlobalVariables.c_Branch_Id & "'")).ToString("#.00")
                    End If
                End If

                ' The old picture is released before the new one loads, so its memory and file
                ' handle do not linger. The file name from kinds is joined to the img_path folder
                ' read from prop.
                If GlobalVariables.u_v_image = "True" Then
                    Dim oldPicx2 As Image = Picx2.Image
                    Picx2.Image = Nothing
                    If oldPicx2 IsNot Nothing Then oldPicx2.Dispose()
                    Dim K_IMAGEx As String = DLookup("Txte_image", "kinds", "k_code ='" & SqlText(k_n_nom0.Text) & "'")
                    If Not String.IsNullOrEmpty(K_IMAGEx) Then
                        Picx2.Image = Image.FromFile(DLookup2("img_path", "prop") & "\" & K_IMAGEx)
                    End If
                End If

                ' Focus moves to the quantity box that can take input, which is countt_mt when it
                ' is enabled and countt otherwise.
                If countt_mt.Enabled = True Then
                    countt_mt.Focus()
                ElseIf countt_mt.Enabled = False Then
                    countt.Focus()
                End If
                ' With ChkB1 set, the line is added at once through Button1 and the cursor returns
                ' to item search for the next item.
                If ChkB1.Checked = True Then
                    Button1.PerformClick()
                    k_n_nom.Focus()
                End If
            End If
        End If
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' c_print is set first so it holds the user's print count when print_out runs.
        c_print = GlobalVariables.u_print_count
        print_out()
    End Sub

    Private Sub Button7_Click_3(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        user21.uu.Text = My.Settings.user_in
        GlobalVariables.uu_ss = My.Settings.user_in
        ' The username goes into the quoted literal through SqlText. The query is stored globally
        ' before user21 is shown and opened.
        GlobalVariables.SQLstr_users2 = "SELECT * FROM users WHERE U_username='" & SqlText(My.Settings.user_in) & "'"
        user21.Show()
        user21.t_Open_user21()
    End Sub

    ''' <summary>
    ''' These colors are set again on every cell formatting event, which gives alternating row
    ''' colors.
    ''' </summary>
    Private Sub dg_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dg.CellFormatting
        With dg
            .RowsDefaultCellStyle.BackColor = Color.Gainsboro
            .AlternatingRowsDefaultCellStyle.BackColor = Color.GhostWhite
        End With
    End Sub

    Private Sub Button13_Click(sender As Object, e As System.EventArgs) Handles Button13.Click
        ' Only runs once an item has been picked, because every lookup keys on k_n_nom0 together
        ' with k_unit_name0.
        If Not String.IsNullOrEmpty(k_n_nom0.Text) Then
            Dim K_IMAGE As String = DLookup("Txte_image", "kinds", "k_code ='" & SqlText(k_n_nom0.Text) & "'")
            memo.a2.Text = DLookup("k_unit_price1", "kind_in", "k_code='" & SqlText(k_n_nom0.Text) & "' and k_unit_name='" & SqlText(k_unit_name0.Text) & "'")
            memo.a6.Text = NZ(DLookup("k_uint_puy", "kind_in", "k_code='" & SqlText(k_n_nom0.Text) & "' and k_unit_name ='" & SqlText(k_unit_name0.Text) & "'"))
            memo.a7.Text = NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & SqlText(k_n_nom0.Text) & "' and sf_k_unit_name='" & SqlText(k_unit_name0.Text) & "'"))
            memo.place1.Text = NZ(DLookup("place1", "kinds", "k_code='" & SqlText(k_n_nom0.Text) & "' "))
            memo.place2.Text = NZ(DLookup("place2", "kinds", "k_code='" & SqlText(k_n_nom0.Text) & "' "))

            Dim xsql As String
            Dim xCmd As SqlCommand
            Dim xdata As SqlDataAdapter
            Dim xDs As DataSet
            Dim kk As Integer
            Dim chng As Double = 0

            ' The surplus is the balance minus ssm. Below 1, a8 takes the purchase price stored in
            ' f_in. From 1 upward, a8 takes the weighted average cost of the newest purchases that
            ' cover the surplus.
            If Val(NZ(chk_raseed.Text) - Val(ssm.Text)) < 1 Then
                memo.a8.Text = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & SqlText(k_n_nom0.Text) & "' and k_unit_name ='" & SqlText(k_unit_name0.Text) & "'"))
            ElseIf Val(NZ(chk_raseed.Text) - Val(ssm.Text)) >= 1 Then

                xsql = "SELECT * from p_avrg "
                xsql = xsql & " WHERE sf_k_code =@k_code And sf_k_unit_name =@k_unit_name"
                ' Newest purchases come first, so the average is taken over the most recent stock.
                xsql = xsql & " Order By fs_date DESC"


                Conn.Open()
                xCmd = New SqlCommand(xsql, Conn)
                xCmd.Parameters.AddWithValue("@k_code", k_n_nom0.Text)
                xCmd.Parameters.AddWithValue("@k_unit_name", k_unit_name0.Text)
                xdata = New SqlDataAdapter(xCmd)
                xDs = New DataSet()
                xdata.Fill(xDs, "Tablev")
                Conn.Close()
                kk = 0
                Dim f As Double = 0
                Dim f_t As Double = 0
                ' This keeps a running total of cost times count and a running count, and
                ' recomputes the average after each row. It stops once the counted quantity
                ' reaches the surplus. Example: balance 10 and ssm 2 give a need of 8. A row at
                ' cost 5 with count 6 gives 5.00, then a row at cost 4 with count 4 gives 46/10 =
                ' 4.60, and the loop stops because 10 ≥ 8. With no rows, chng stays 0.
                For kk = 0 To xDs.Tables(0).Rows.Count - 1
                    f_t += Val(xDs.Tables(0).Rows(kk)("sf_cost").ToString) * Val(xDs.Tables(0).Rows(kk)("sf_count").ToString)
                    f += Val(xDs.Tables(0).Rows(kk)("sf_count").ToString)
                    chng = Math.Round(f_t / f, 2)
                    If f >= Val(chk_raseed.Text) - Val(ssm.Text) Then Exit For
                Next
                memo.a8.Text = chng
            End If

            If Not String.IsNullOrEmpty(K_IMAGE) Then
                ' The new picture is assigned before the old one is disposed, so Pic1 never refers
                ' to a disposed image.
                Dim oldImg As Image = memo.Pic1.Image
                memo.Pic1.Image = Image.FromFile(DLookup2("img_path", "prop") & "\" & K_IMAGE)
                If oldImg IsNot Nothing Then oldImg.Dispose()
            End If

            ' Per-store balances are loaded before memo is shown, so it opens already filled.
            fill_rassed()
            memo.Show()
        End If
    End Sub

    ''' <summary>
    ''' Fills memo.List1 with one row per store record, holding the store name and its balance. With
    ''' u_fasl set, the current year's rows are listed as stored. Otherwise raseed is summed for
    ''' each store and k_nosale pair. Any error shows the exception text and closes Conn.
    ''' </summary>
    Sub fill_rassed()
        Try
            memo.List1.Items.Clear()
            ' Closing first means Open cannot fail on a connection left open elsewhere.
            If Conn.State = ConnectionState.Open Then Conn.Close()
            Conn.Open()
            Dim sql As String
            Dim cmd As SqlCommand
            Dim da As SqlDataAdapter
            Dim ds As DataSet
            Dim v As Integer
            sql = String.Empty
            If GlobalVariables.u_fasl = True Then
                sql = "SELECT stor_name,raseed,k_nosale from f_in_2 where k_code=@k_code and k_unit_name=@k_unit_name and yr =@yr"
            Else
                sql = "SELECT stor_name,SUM(raseed) AS raseed,k_nosale from f_in_2 where k_code=@k_code and k_unit_name=@k_unit_name GROUP BY stor_name, k_nosale "
            End If
            cmd = New SqlCommand(sql, Conn)
            cmd.Parameters.AddWithValue("@k_code", k_n_nom0.Text)
            cmd.Parameters.AddWithValue("@k_unit_name", k_unit_name0.Text)
            ' @yr is added in both cases, and the grouped query simply does not refer to it.
            cmd.Parameters.AddWithValue("@yr", CStr(GlobalVariables.curnt_year))
            da = New SqlDataAdapter(cmd)
            ds = New DataSet()
            da.Fill(ds, "Table")
            v = 0
            For v = 0 To ds.Tables(0).Rows.Count - 1
                ' The array has three slots and only two are filled, so the third column stays
                ' empty.
                Dim itemsm(2) As String
                itemsm(0) = ds.Tables(0).Rows(v)("stor_name").ToString
                itemsm(1) = ds.Tables(0).Rows(v)("raseed").ToString
                ' For an item flagged k_nosale, a fixed label replaces the balance. CBool needs
                ' the text to be "True" or "False", and any other text goes to the Catch.
                If CBool(ds.Tables(0).Rows(v)("k_nosale").ToString) Then itemsm(1) = "صنف خدمي"
                Dim my_datam_list As New ListViewItem(itemsm)
                memo.List1.Items.Add(my_datam_list)
            Next
            Conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Conn.Close()
        End Try
    End Sub

    Private Sub ac_name0_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles emplo_emplo_name.KeyUp
        ' Enter opens the account picker, preset with a customer kind label and the typed name.
        ' ShowDialog blocks, so the Focus calls run only after it closes.
        If e.KeyCode = Keys.Enter Then
            acount_in.frms.Text = "f_talab"
            acount_in.ac_kind00.Text = "عميل"
            acount_in.s1.Text = emplo_emplo_name.Text
            acount_in.ShowDialog()
            acount_in.Focus()
            acount_in.s1.Focus()
        End If
    End Sub

    Private Sub Button11_Click_1(sender As Object, e As EventArgs) Handles Button11.Click
        f_memo.memo.Text = fs_memo.Text
        ' The note is copied back only on OK, so Cancel keeps the previous text.
        If f_memo.ShowDialog = DialogResult.OK Then
            fs_memo.Text = f_memo.memo.Text
        End If
    End Sub

    ''' <summary>
    ''' s_date_Leave_1 also handles this event, so both run when focus leaves s_date.
    ''' </summary>
    Private Sub s_date_Leave(sender As Object, e As EventArgs) Handles s_date.Leave
        If hala.Text = "edit" Then
            ' When editing, the entered year must match the yr stored for this record's id_ky. A
            ' mismatch shows a message and sends focus back, and a match stamps the current time
            ' of day.
            If Not Year(s_date.Text) = DLookup("yr", "f_talab", "id_ky ='" & SqlText(id_ky.Text) & "'").ToString Then
                msgbox_f0("التاريخ المعدل ليس للعام الحالي")
                s_date.Focus()
            Else
                s_time.EditValue = DateTime.Now.TimeOfDay
            End If
        ElseIf hala.Text = "new" Then
            ' A new record must fall in the open financial year curnt_year.
            If Not Year(s_date.Text) = GlobalVariables.curnt_year Then
                msgbox_f0("التاريخ المعدل ليس للعام الحالي قم بإعادة الدخول بالسنة المالية المناسبة")
                s_date.Focus()
            End If
        End If
    End Sub

    Private Sub Label11_Click(sender As System.Object, e As System.EventArgs) Handles Label11.Click
        memo_s.Show()
    End Sub

    Private Sub Button16_Click_4(sender As System.Object, e As System.EventArgs) Handles Button16.Click
        ' A fresh cost_center dialog is built on each click and disposed at the end, so no
        ' selection carries over between uses.
        Dim dizz As New cost_center
        dizz.frms.Text = "f_talab"
        dizz.s1.Text = ""
        dizz.s1.Focus()
        dizz.fill_all_acounts()
        dizz.s1.Focus()
        If dizz.ShowDialog = DialogResult.OK Then
            cost_center_id.Text = dizz.ListView1.SelectedItems(0).SubItems(1).Text
            ' The display text comes from column 3 when u_UseFullPath is "True", and from column 2
            ' otherwise.
            If GlobalVariables.u_UseFullPath = "True" Then
                cost_center_w_s.Text = dizz.ListView1.SelectedItems(0).SubItems(3).Text
            Else
                cost_center_w_s.Text = dizz.ListView1.SelectedItems(0).SubItems(2).Text
            End If
        End If
        dizz.Dispose()
    End Sub

    Private Sub DTP1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DTP1.ValueChanged
        s_date.Text = CDate(DTP1.Text)
        s_date_h.Text = DateConvert(CDate(s_date.Text))
        s_date.Text = CDate(DTP1.Text)
        s_date_h.Text = DateConvert(CDate(s_date.Text))
        If hala.Text = "new" Then
            ' For a new record, the key is fs_code, branch, Gregorian year and the last four
            ' characters of s_date_h. For example, fs_code 7 and branch 2 give "7-2-" followed by
            ' those two parts.
            id_ky.Text = fs_code.Text & "-" & GlobalVariables.c_Branch_Id & "-" & Year(s_date.Text) & "-" & Microsoft.VisualBasic.Right(s_date_h.Text, 4)
        End If
    End Sub

    Private Sub s_date_h_Leave(sender As Object, e As EventArgs) Handles s_date_h.Leave
        On Error Resume Next
        ' Both boxes end in step with DTP1, because s_date takes DTP1's date and s_date_h is
        ' rebuilt from it.
        s_date.Text = DateConvert(s_date_h.Text)
        s_date.Text = CDate(DTP1.Text)
        s_date_h.Text = DateConvert(CDate(s_date.Text))
        If hala.Text = "new" Then
            id_ky.Text = fs_code.Text & "-" & GlobalVariables.c_Branch_Id & "-" & Year(s_date.Text) & "-" & Microsoft.VisualBasic.Right(s_date_h.Text, 4)
        End If
    End Sub

    Private Sub s_date_Leave_1(sender As Object, e As EventArgs) Handles s_date.Leave
        On Error Resume Next
        ' As with the other date handlers, DTP1 sets the final value of both boxes.
        s_date_h.Text = DateConvert(CDate(s_date.Text))
        s_date.Text = CDate(DTP1.Text)
        s_date_h.Text = DateConvert(CDate(s_date.Text))
        If hala.Text = "new" Then
            id_ky.Text = fs_code.Text & "-" & GlobalVariables.c_Branch_Id & "-" & Year(s_date.Text) & "-" & Microsoft.VisualBasic.Right(s_date_h.Text, 4)
        End If
    End Sub

    Private Sub stor_name_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles stor_name.SelectionChangeCommitted
        On Error Resume Next
        ' The store id follows the chosen store name, and an unknown name goes through NZ. If the
        ' lookup raises, stor_id is left empty.
        stor_id.Text = ""
        ' Clearing the field on the line before means stor_id stays empty when this lookup raises.
        stor_id.Text = NZ(DLookup("stor_id", "stors", "stor_name= '" & SqlText(stor_name.Text) & "'"))
    End Sub

    Private Sub s_kind_SelectedIndexChanged(sender As Object, e As EventArgs) Handles s_kind.SelectedIndexChanged
        ' This refills sapap with the sub_sap values whose main_sap matches the chosen s_kind.
        ComboBoxData_non4(sapap, "aspap", "sub_sap", "main_sap ='" & SqlText(s_kind.Text) & "'", "sub_sap")
    End Sub

    Private Sub countt_mt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles countt_mt.KeyPress
        ' Only digits, backspace (ChrW(8)) and the decimal point get through. Any other key is
        ' swallowed.
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(8) AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub

    Private Sub countt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles countt.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(8) AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub

    Private Sub sale_p_KeyPress(sender As Object, e As KeyPressEventArgs) Handles sale_p.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(8) AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Name and account number are cleared together, so no stale account stays linked to the
        ' order.
        emplo_emplo_name.Text = ""
        emplo_u_nom.Text = ""
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Name and id are cleared together, so the order is left with no cost center at all.
        cost_center_w_s.Text = ""
        cost_center_id.Text = ""
    End Sub

    ''' <summary>
    ''' Doubles each apostrophe so a value can sit inside a quoted SQL literal, for example ab'c
    ''' becomes ab''c. A Nothing value becomes an empty string.
    ''' </summary>
    Private Shared Function SqlText(value As String) As String
        If value Is Nothing Then Return String.Empty
        Return value.Replace("'", "''")
    End Function
End Class
