' Turns a typed or scanned code on the sale form into the fields of one entry line, and lets the
' user remove lines, pick an account and save the sale. leave_code resolves the code, including
' barcodes that carry a quantity, through DLookup, DLast and Dsum criteria. These criteria are
' built as SQL text, with SqlLiteralText escaping each typed value. Button4_Click checks the form
' and calls sav; it calls lok_b and switches to view mode only when sav has left sav_failed False.
' sav inserts or updates the header through parameterized commands on the shared connection Conn.
' In edit mode it also writes the line changes held in DSet2 through a data adapter.
Imports System.Data.SqlClient
Partial Public Class f_sale
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal in the criteria
    ''' built below; for example ab'c becomes ab''c, and Nothing becomes an empty string rather than
    ''' raising.
    ''' </summary>
    Private Shared Function SqlLiteralText(ByVal value As String) As String
        If value Is Nothing Then Return String.Empty
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Reset at the start of each sav call and set by its catch blocks; Button4_Click reads it
    ''' after sav to decide whether to lock the sale and switch to view mode.
    ''' </summary>
    Private sav_failed As Boolean

    ''' <summary>
    ''' Resolves the text in k_n_nom to an item and fills the entry fields for one line: code, name,
    ''' unit, price, discount, tax, image and stock balance. Input that is not yet usable returns
    ''' focus to the box, and a code that matches nothing offers to open kind_in.
    ''' </summary>
    Public Sub leave_code()
        ' Any open kind_in window is closed first so it does not stay over the box while the entry
        ' is resolved; the unmatched-code branch shows it again.
        kind_in.Close()
        Dim k_n_nom_mizan As String
        Dim k_n_nom_wzn As String
        ' Only numeric text of at least eight digits is resolved; non-numeric text or a shorter
        ' number, while k_n_nom0 holds no item code, just keeps focus in the box.
        If IsNumeric(k_n_nom.Text) = False And k_n_nom0.Text.Length = 0 And k_n_nom.Text.Length <> 0 Then
            k_n_nom.Focus()
        ElseIf IsNumeric(k_n_nom.Text) = True And k_n_nom0.Text.Length = 0 And k_n_nom.Text.Length < 8 Then
            k_n_nom.Focus()
        ElseIf IsNumeric(k_n_nom.Text) = True And k_n_nom.Text.Length >= 8 Then
            mizan_vr = False

            ' When enabled, a code whose length equals u_miz_tall and whose first two characters
            ' equal u_miz_begn is split: the item code is the u_miz_code characters from position
            ' 3, and the quantity is the next u_miz_wzn characters. With u_miz_code 5 and
            ' u_miz_wzn 5, 2112345012500 gives code 12345 and quantity digits 01250.
            If u_miz_ok = True Then
                If k_n_nom.Text.Length = u_miz_tall Then
                    If Mid(k_n_nom.Text, 1, 2) = u_miz_begn Then
                        k_n_nom_mizan = Mid(k_n_nom.Text, 3, u_miz_code)
                        ' The item code is swapped for that item's unit barcode so the general
                        ' barcode lookup below finds it.
                        k_n_nom_mizan = Convert.ToString(DLookup("k_unit_barcode", "f_in", "k_code ='" & SqlLiteralText(k_n_nom_mizan) & "'"))
                        k_n_nom_wzn = Mid(k_n_nom.Text, 3 + u_miz_code, u_miz_wzn)
                        ' mizan_vr is a form field that is set only when the item code is found,
                        ' and cleared at the start of each scan and after an item is found.
                        mizan_vr = Not String.IsNullOrEmpty(k_n_nom_mizan)
                    End If
                End If
            End If

            If mizan_vr = True Then
                ' The quantity digits are read as thousandths, so 01250 puts 1.25 in countt. When
                ' the item code is not found, the full scanned text goes to the lookup unchanged.
                countt.Text = k_n_nom_wzn / 1000
                k_n_nom.Text = k_n_nom_mizan
            End If
            ' A unit's barcode field may hold several barcodes joined by dashes; only one equal to the typed digits matches. Every field below is read with the
            ' same criterion. SqlLiteralText doubles quotes.
            If NZ(DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteralText(k_n_nom.Text) & "-%'")) <> 0 Then
                ' An item counts as found when the looked-up code is nonzero, and each field then
                ' runs its own lookup. With a stored field 111-222 the criterion compares
                ' -111-222-, so 222 matches while 22 does not.
                Me.k_nosale.Checked = DLookup("k_nosale", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteralText(k_n_nom.Text) & "-%'")
                k_n_nom0.Text = DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteralText(k_n_nom.Text) & "-%'")
                k_name0.Text = DLookup("k_name", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteralText(k_n_nom.Text) & "-%'")
                k_unit_name0.Text = DLookup("k_unit_name", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteralText(k_n_nom.Text) & "-%'")

                ' Last oto value recorded in sf_sale through last_sale_for_cust for this ac_code
                ' and barcode, used below as a price.
                Dim v_test As Decimal = NZ(DLast("oto", "sf_sale", "last_sale_for_cust", "ac_code='" & SqlLiteralText(emplo_u_nom.Text) & "' and '-' + k_unit_barcode + '-' like '%-" & SqlLiteralText(k_n_nom.Text) & "-%'"))

                ' Price choice: with no ac_code, or when v_chk3 is "False", the list price
                ' k_unit_price1 is used. Otherwise the last recorded price wins when it is above
                ' zero, and the list price is used when it is zero.
                If Not String.IsNullOrEmpty(emplo_u_nom.Text) Then
                    If v_chk3 = "False" Then
                        sale_p.Text = DLookup("k_unit_price1", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteralText(k_n_nom.Text) & "-%'")
                    Else
                        If v_test > 0 Then
                            sale_p.Text = NZ(DLast("oto", "sf_sale", "last_sale_for_cust", "ac_code='" & SqlLiteralText(emplo_u_nom.Text) & "' and '-' + k_unit_barcode + '-' like '%-" & SqlLiteralText(k_n_nom.Text) & "-%'"))
                        ElseIf v_test = 0 Then
                            sale_p.Text = DLookup("k_unit_price1", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteralText(k_n_nom.Text) & "-%'")
                        End If
                    End If
                Else
                    sale_p.Text = DLookup("k_unit_price1", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteralText(k_n_nom.Text) & "-%'")
                End If
                k_khasm0.Text = DLookup("k_khasm", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteralText(k_n_nom.Text) & "-%'")
                Me.k_tax.Checked = DLookup("tax", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteralText(k_n_nom.Text) & "-%'")
                k_tax_valu.Text = DLookup("k_tax_valu", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteralText(k_n_nom.Text) & "-%'")
                ' The discount amount is percent times price over 100; a 10 percent discount on a
                ' price of 250 gives 25.
                k_khasm0_c.Text = (Val(k_khasm0.Text) * Val(sale_p.Text)) / 100
                ' tot0 keeps code and unit as code-unit, and the box then shows the item name in
                ' place of the barcode.
                tot0.Text = k_n_nom0.Text & "-" & k_unit_name0.Text
                k_n_nom.Text = k_name0.Text
                If u_v_image = "True" Then
                    ' The old image is detached before it is disposed so the picture box never
                    ' paints a disposed image; Image.FromFile keeps its file open until the image
                    ' is disposed.
                    Dim oldImg As Image = Picx2.Image
                    Picx2.Image = Nothing
                    If oldImg IsNot Nothing Then oldImg.Dispose()
                    Dim pathtoImg As String = DLookup("Txte_image", "kinds", "k_code ='" & SqlLiteralText(k_n_nom0.Text) & "'")
                    If Not String.IsNullOrEmpty(pathtoImg) Then
                        ' The file path joins img_path from prop with the name stored for the
                        ' item; an empty name leaves the box blank.
                        Picx2.Image = Image.FromFile(DLookup2("img_path", "prop") & "\" & pathtoImg)
                    End If
                End If
                ' Cleared so the next scan starts without a pending quantity.
                mizan_vr = False

                ' Stock is reset to 0 and summed from f_in_2 only when p_rassed is False or
                ' u_p_cost is "3". The sum covers this item, unit and branch, and also only the
                ' current year when u_fasl is set. The #.00 format shows 12.5 as 12.50 and zero as
                ' .00.
                chk_raseed.Text = 0

                If p_rassed = False Or u_p_cost = "3" Then
                    If u_fasl = True Then
                        chk_raseed.Text = Val(Dsum("raseed", "f_in_2", "k_code='" & SqlLiteralText(k_n_nom0.Text) & "' and k_unit_name='" & SqlLiteralText(k_unit_name0.Text) & "' and yr ='" & curnt_year & "' and branch_id = '" & c_Branch_Id & "'")).ToString("#.00")
                    Else
                        chk_raseed.Text = Val(Dsum("raseed", "f_in_2", "k_code='" & SqlLiteralText(k_n_nom0.Text) & "' and k_unit_name='" & SqlLiteralText(k_unit_name0.Text) & "' and branch_id = '" & c_Branch_Id & "'")).ToString("#.00")
                    End If
                End If

                ' With ChkB1 checked, Button1's click handler runs at once, with no further key
                ' press.
                If (ChkB1.Checked) Then
                    Button1.PerformClick()
                End If
            ElseIf NZ(DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteralText(k_n_nom.Text) & "-%'")) = 0 Then

                ' Unmatched code: Yes opens kind_in searching for the typed text in the current
                ' store. No and Cancel both select the text so the next scan overwrites it.
                msgbox_30("صنف غير مسجل .. هل تريد تكويد صنف جديد ؟")
                If msgbox_3.DialogResult = DialogResult.Yes Then
                    ' Right edges align, and the top sits three box heights plus 5 pixels below
                    ' the box's top; a box at Top 100 with Height 20 puts the window at 165.
                    kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
                    kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
                    kind_in.s1.Text = k_n_nom.Text
                    kind_in.stor_name0.Text = stor_name.Text
                    kind_in.f.Text = "f_sale"
                    kind_in.fill_all_kinds()
                    kind_in.Show()
                    k_n_nom.Focus()
                ElseIf msgbox_3.DialogResult = DialogResult.No Then
                    k_n_nom.Focus()
                    k_n_nom.SelectAll()
                ElseIf msgbox_3.DialogResult = DialogResult.Cancel Then
                    k_n_nom.Focus()
                    k_n_nom.SelectAll()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows kind_in and places it under k_n_nom with the same offsets used in leave_code, without
    ''' changing its search text.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        kind_in.Show()
        kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
        kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
    End Sub

    ''' <summary>
    ''' While a kind_in window is open, each key release re-runs its search with the current text,
    ''' so the list follows typing; an empty box leaves the list as it was.
    ''' </summary>
    Private Sub k_n_nom_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles k_n_nom.KeyUp
        If Application.OpenForms.OfType(Of kind_in).Any() Then
            If k_n_nom.Text.Length > 0 Then
                kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
                kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
                kind_in.s1.Text = k_n_nom.Text
                kind_in.stor_name0.Text = stor_name.Text
                kind_in.f.Text = "f_sale"
                kind_in.fill_all_kinds()
                kind_in.Show()
                k_n_nom.Focus()
            End If
        End If
    End Sub

    Private Sub k_n_nom_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles k_n_nom.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            If k_n_nom.Text.Length = 0 Then
                k_n_nom.Focus()
            Else

            End If
        Else


        End If
    End Sub

    ''' <summary>
    ''' Opens emplo_in modally; on OK the code and name come from sub-items 1 and 2 of the first
    ''' selected row, so OK needs a selection. The window is disposed explicitly because a form
    ''' shown with ShowDialog is not disposed on close.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim em As New emplo_in
        em.frms.Text = "f_sale"
        em.s1.Text = ""
        em.s1.Focus()
        em.fill_all_acounts()
        With em
            .s1.Focus()
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                emplo_u_nom.Text = .ListView1.SelectedItems(0).SubItems(1).Text
                emplo_emplo_name.Text = .ListView1.SelectedItems(0).SubItems(2).Text
            End If
        End With
        em.Dispose()
    End Sub

    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        If Me.dg.SelectedRows.Count > 0 Then
            ' Only the first selected row is removed, and then totals are rebuilt from what
            ' remains.
            ' Mono's grid leaves a bound row in its table on Rows.Remove, so a loaded line is deleted
            ' through its DataRowView.
            If dg.SelectedRows(0).DataBoundItem Is Nothing Then dg.Rows.Remove(dg.SelectedRows(0)) Else CType(dg.SelectedRows(0).DataBoundItem, DataRowView).Delete()
            resum_count()
            dg.ClearSelection()
        Else
            msgbox_f0("اختر صنف لحذفه")
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the footer totals from grid columns 6, 10 and 8 after any line change, and
    ''' TotalAmount mirrors fs_total. Val turns a non-numeric result into 0.
    ''' </summary>
    Public Sub resum_count()
        unit_count.Text = Val(gerTotal(Me.dg, 6))
        fs_total.Text = Val(gerTotal(Me.dg, 10))
        fs_tak.Text = Val(gerTotal(Me.dg, 8))
        TotalAmount.Text = fs_total.Text
    End Sub

    ''' <summary>
    ''' Writes the sale according to hala: new inserts a header row, and edit updates the header by
    ''' oto and then pushes the grid's line changes. Any other hala value does nothing and leaves
    ''' sav_failed False. Errors are shown to the user and recorded in sav_failed rather than
    ''' thrown.
    ''' </summary>
    Public Sub sav()
        sav_failed = False

        If hala.Text = "new" Then

            ' id_ky joins the fs_code present after maxid_sales, the branch, the year of s_date
            ' and the last four characters of s_date_h; fs_code 15 in branch 2 begins 15-2-.
            maxid_sales()
            id_ky.Text = fs_code.Text & "-" & c_Branch_Id & "-" & Year(s_date.Text) & "-" & Microsoft.VisualBasic.Right(s_date_h.Text, 4)

            Try
                If String.IsNullOrEmpty(emplo_u_nom.Text) Then
                    ' An empty account code is written as 0 into the box itself, so ac_code,
                    ' resale_code and emplo_u_nom all get 0.
                    emplo_u_nom.Text = 0
                End If
                Dim sQLstr As String = "INSERT INTO f_sale " & _
                "(fs_code,s_kind,fs_date,fs_date_h,fs_time,stor_name,fs_ref,ac_code,ac_name,fs_pmethod,fs_total,fs_khasm_p,fs_khasm_c,fs_tak,fs_memo,user_add,date_add,f_hala,net_code,resale_code,tax_code,erad_code,khasm_code,yr,yr_h,branch_id,id_ky,gor_id,gor_id_ky,lok,emplo_u_nom,emplo_emplo_name,cost_center_id,cost_center_w_s,stor_id,sapap,talap_id_ky,waset)" & _
                "values" & _
                " (@fs_code,@s_kind,@fs_date,@fs_date_h,@fs_time,@stor_name,@fs_ref,@ac_code,@ac_name,@fs_pmethod,@fs_total,@fs_khasm_p,@fs_khasm_c,@fs_tak,@fs_memo,@user_add,@date_add,@f_hala,@net_code,@resale_code,@tax_code,@erad_code,@khasm_code,@yr,@yr_h,@branch_id,@id_ky,@gor_id,@gor_id_ky,@lok,@emplo_u_nom,@emplo_emplo_name,@cost_center_id,@cost_center_w_s,@stor_id,@sapap,@talap_id_ky,@waset)"
                ' Conn is shared, so it must be closed on every path, because opening an already
                ' open connection throws.
                Dim SqlComm As New SqlCommand(sQLstr, Conn)
                Conn.Open()
                ' Text values are converted to each declared SqlDbType when the command runs. Text
                ' that does not convert, such as a non-numeric fs_code, raises there and lands in
                ' the Catch.
                SqlComm.Parameters.Add("@fs_code", SqlDbType.Int).Value = fs_code.Text
                SqlComm.Parameters.Add("@s_kind", SqlDbType.NVarChar).Value = s_kind.Text

                SqlComm.Parameters.Add("@fs_date", SqlDbType.Date).Value = s_date.Text
                SqlComm.Parameters.Add("@fs_time", SqlDbType.Time).Value = Date.Now.TimeOfDay

                SqlComm.Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = stor_name.Text
                SqlComm.Parameters.Add("@fs_ref", SqlDbType.NVarChar).Value = fs_ref.Text
                SqlComm.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = emplo_u_nom.Text
                SqlComm.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = emplo_emplo_name.Text
                SqlComm.Parameters.Add("@fs_pmethod", SqlDbType.NVarChar).Value = "1"
                SqlComm.Parameters.Add("@fs_total", SqlDbType.Decimal).Value = fs_total.Text
                SqlComm.Parameters.Add("@fs_khasm_p", SqlDbType.Decimal).Value = fs_khasm_p.Text
                SqlComm.Parameters.Add("@fs_khasm_c", SqlDbType.Decimal).Value = fs_tak.Text
                SqlComm.Parameters.Add("@fs_tak", SqlDbType.Decimal).Value = fs_tak.Text
                SqlComm.Parameters.Add("@fs_memo", SqlDbType.NVarChar).Value = fs_memo.Text
                SqlComm.Parameters.Add("@user_add", SqlDbType.NVarChar).Value = My.Settings.user_in
                SqlComm.Parameters.Add("@date_add", SqlDbType.DateTime).Value = Date.Now
                SqlComm.Parameters.Add("@f_hala", SqlDbType.NVarChar).Value = f_hala.Text
                SqlComm.Parameters.Add("@net_code", SqlDbType.NVarChar).Value = f1_net_code
                SqlComm.Parameters.Add("@resale_code", SqlDbType.NVarChar).Value = emplo_u_nom.Text
                SqlComm.Parameters.Add("@tax_code", SqlDbType.NVarChar).Value = f1_tax_code
                SqlComm.Parameters.Add("@erad_code", SqlDbType.NVarChar).Value = f1_erad_code
                SqlComm.Parameters.Add("@khasm_code", SqlDbType.NVarChar).Value = f1_khasm_code
                SqlComm.Parameters.Add("@yr", SqlDbType.Int).Value = Year(s_date.Text)
                SqlComm.Parameters.Add("@yr_h", SqlDbType.Int).Value = Microsoft.VisualBasic.Right(s_date_h.Text, 4)

                SqlComm.Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id
                SqlComm.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
                SqlComm.Parameters.Add("@gor_id", SqlDbType.Int).Value = 0
                SqlComm.Parameters.Add("@gor_id_ky", SqlDbType.NVarChar).Value = ""
                SqlComm.Parameters.Add("@lok", SqlDbType.Bit).Value = False

                SqlComm.Parameters.Add("@stor_id", SqlDbType.Int).Value = stor_id.Text
                SqlComm.Parameters.Add("@fs_date_h", SqlDbType.NVarChar).Value = s_date_h.Text
                SqlComm.Parameters.Add("@emplo_u_nom", SqlDbType.NVarChar).Value = emplo_u_nom.Text
                SqlComm.Parameters.Add("@emplo_emplo_name", SqlDbType.NVarChar).Value = emplo_emplo_name.Text
                SqlComm.Parameters.Add("@cost_center_id", SqlDbType.NVarChar).Value = cost_center_id.Text
                SqlComm.Parameters.Add("@cost_center_w_s", SqlDbType.NVarChar).Value = cost_center_w_s.Text
                SqlComm.Parameters.Add("@sapap", SqlDbType.NVarChar).Value = sapap.Text
                SqlComm.Parameters.Add("@talap_id_ky", SqlDbType.NVarChar).Value = talap_id_ky.Text
                SqlComm.Parameters.Add("@waset", SqlDbType.NVarChar).Value = waset.Text

                ' ExecuteNonQuery returns the affected row count, and any nonzero count reads as
                ' True here.
                If SqlComm.ExecuteNonQuery Then
                    ' Closed before in_sub_fatora so the shared connection is free for it. The
                    ' message then depends on sav_failed still being False after that call.
                    Conn.Close()

                    in_sub_fatora()
                    If sav_failed Then
                        msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                    Else
                        msgbox_save2n("تم حفظ السند بنجاح ")
                    End If
                End If
                ' Closing an already closed connection is harmless, so this also covers the
                ' zero-row case.
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
                sav_failed = True
            End Try

        ElseIf hala.Text = "edit" Then

            ' The header update and the line save sit in separate Try blocks, so a failed header
            ' update still lets the line changes be attempted.
            Try
                Dim earCommand As New SqlCommand()
                earCommand.Connection = Conn
                earCommand.CommandType = CommandType.Text
                earCommand.CommandText = "UPDATE f_sale SET stor_name=@stor_name,fs_ref=@fs_ref,ac_code=@ac_code,ac_name=@ac_name,fs_total=@fs_total,fs_khasm_p=@fs_khasm_p,fs_khasm_c=@fs_khasm_c,fs_tak=@fs_tak,fs_memo=@fs_memo,f_hala=@f_hala,stor_id=@stor_id,s_kind=@s_kind,emplo_u_nom=@emplo_u_nom,emplo_emplo_name=@emplo_emplo_name,cost_center_id=@cost_center_id,cost_center_w_s=@cost_center_w_s,user_mod=@user_mod,net_code=@net_code,resale_code=@resale_code,tax_code=@tax_code,erad_code=@erad_code,khasm_code=@khasm_code,sapap=@sapap,waset=@waset,talap_id_ky=@talap_id_ky,fs_date=@fs_date,fs_date_h=@fs_date_h,yr_h=@yr_h WHERE oto=@oto"
                ' AddWithValue types each parameter from its value, so text values go as strings
                ' and the server converts them to the column types.
                earCommand.Parameters.AddWithValue("@stor_name", stor_name.Text)
                earCommand.Parameters.AddWithValue("@fs_ref", fs_ref.Text)
                earCommand.Parameters.AddWithValue("@ac_code", emplo_u_nom.Text)
                earCommand.Parameters.AddWithValue("@ac_name", emplo_emplo_name.Text)
                earCommand.Parameters.AddWithValue("@fs_total", fs_total.Text)
                earCommand.Parameters.AddWithValue("@fs_khasm_p", fs_khasm_p.Text)
                earCommand.Parameters.AddWithValue("@fs_khasm_c", fs_tak.Text)
                earCommand.Parameters.AddWithValue("@fs_tak", fs_tak.Text)
                earCommand.Parameters.AddWithValue("@fs_memo", fs_memo.Text)
                earCommand.Parameters.AddWithValue("@f_hala", f_hala.Text)
                earCommand.Parameters.AddWithValue("@stor_id", stor_id.Text)
                earCommand.Parameters.AddWithValue("@s_kind", s_kind.Text)
                earCommand.Parameters.AddWithValue("@emplo_u_nom", emplo_u_nom.Text)
                earCommand.Parameters.AddWithValue("@emplo_emplo_name", emplo_emplo_name.Text)
                earCommand.Parameters.AddWithValue("@cost_center_id", cost_center_id.Text)
                earCommand.Parameters.AddWithValue("@cost_center_w_s", cost_center_w_s.Text)
                earCommand.Parameters.AddWithValue("@user_mod", CStr(My.Settings.user_in))
                earCommand.Parameters.AddWithValue("@net_code", CStr(f1_net_code))
                earCommand.Parameters.AddWithValue("@resale_code", emplo_u_nom.Text)
                earCommand.Parameters.AddWithValue("@tax_code", CStr(f1_tax_code))
                earCommand.Parameters.AddWithValue("@erad_code", CStr(f1_erad_code))
                earCommand.Parameters.AddWithValue("@khasm_code", CStr(f1_khasm_code))
                earCommand.Parameters.AddWithValue("@sapap", sapap.Text)
                earCommand.Parameters.AddWithValue("@waset", waset.Text)
                earCommand.Parameters.AddWithValue("@talap_id_ky", talap_id_ky.Text)
                ' The date is passed as a date. CDate reads s_date using the current culture.
                earCommand.Parameters.AddWithValue("@fs_date", CDate(s_date.Text))
                earCommand.Parameters.AddWithValue("@fs_date_h", s_date_h.Text)
                earCommand.Parameters.AddWithValue("@yr_h", Microsoft.VisualBasic.Right(s_date_h.Text, 4))
                ' Only the row whose oto matches the form's oto is changed.
                earCommand.Parameters.AddWithValue("@oto", oto.Text)
                Conn.Open()
                earCommand.ExecuteNonQuery()

                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ 01 غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
                sav_failed = True
            End Try
            Try
                Dim dsBefore As New DataSet
                Dim dschang As New DataSet
                ' The command builder derives insert, update and delete commands from the select
                ' in SQLstr_sf_sale, so that select must return a key column.
                Dim daop As New SqlDataAdapter(SQLstr_sf_sale, Conn)
                Dim cob As New SqlCommandBuilder(daop)

                ' Commits any edit still open in the grid into DSet2 so HasChanges and GetChanges
                ' see it.
                Me.BindingContext(DSet2, "sf_sale").EndCurrentEdit()
                If DSet2.HasChanges Then
                    dschang = DSet2.GetChanges
                    ' Changes are sent in three passes: modified, then added, then deleted rows.
                    ' The adapter opens and closes Conn itself when it finds it closed.
                    dsBefore = dschang.GetChanges(DataRowState.Modified)
                    If Not dsBefore Is Nothing Then
                        daop.Update(dsBefore.Tables(0))
                    End If
                    dsBefore = dschang.GetChanges(DataRowState.Added)
                    If Not dsBefore Is Nothing Then
                        daop.Update(dsBefore.Tables(0))

                    End If
                    dsBefore = dschang.GetChanges(DataRowState.Deleted)
                    If Not dsBefore Is Nothing Then
                        daop.Update(dsBefore.Tables(0))

                    End If
                    ' Marks all rows unchanged so a later save does not send them again. An Update
                    ' error skips this line, so the pending changes stay in DSet2.
                    DSet2.AcceptChanges()
                End If

            Catch ex As Exception
                Conn.Close()
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                sav_failed = True
            End Try
            ' This message is shown only when neither block above caught an error.
            If Not sav_failed Then msgbox_save2n("تم حفظ السند بنجاح ")
        End If
    End Sub

    ''' <summary>
    ''' Saving needs at least one grid line and a non-empty s_kind. For the one s_kind value checked
    ''' below, an account code is also required.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        If dg.RowCount > 0 Then
            If String.IsNullOrEmpty(s_kind.Text) Then
                msgbox_f0("لا يمكن الحفظ بدون نوع السند")
                Exit Sub
            ElseIf s_kind.Text = "عهده" And String.IsNullOrEmpty(emplo_u_nom.Text) Then
                msgbox_f0("يجب إختيار إسم الموظف لصرف العهده")
                Exit Sub
            End If
        Else
            msgbox_f0("لا يمكن حفظ سند لا يحتوي على أصناف")
            Exit Sub
        End If
        sav()
        If sav_failed Then Exit Sub
        ' After sav, the voucher is locked and the screen is put in view mode, unless sav reported
        ' an error.
        lok_b()
        ' Reached only after a save that left sav_failed False; hala becomes view and hala2 gets
        ' its display text.
        hala.Text = "view"
        hala2.Text = "عرض"
    End Sub

End Class
