' Loads a sale document into this form and drives item entry on it. t_Open_f_sale fills a private
' DataSet from SQLstr_f_sale and binds it to the header controls, then fills the form-level DSet2
' from SQLstr_sf_sale and shows it in the grid dg. Typing in k_n_nom and pressing Down, or F2,
' runs But7, which opens kind_in, takes the chosen item, picks its price and stock figures, and
' optionally adds the line through Button1. Clicking a grid row opens kind_prop to edit that
' line's serials, description and cost. Button13 fills memo with purchase, location and
' average-cost data for the current item. Button6 saves and then resets the form for a new
' document.
#Region "Imports"
Imports System.Data.SqlClient
Imports LorbeVik.DateConvertModule
Imports Microsoft.VisualBasic
Imports System.Drawing.Printing
#End Region
Partial Public Class f_sale
    Inherits System.Windows.Forms.Form

#Region "Open Form"

    ''' <summary>
    ''' Reads the header and then the lines; each part has its own Try, so a header failure shows a
    ''' message and the grid load still runs.
    ''' </summary>
    Sub t_Open_f_sale()

        Try
            ' The table is named "f_slae", and every binding path below must use that same
            ' spelling or the binding will not resolve.
            Dim dset3 As New DataSet
            ' Conn is not opened here; SqlDataAdapter.Fill opens a closed connection itself and
            ' closes it again afterwards.
            Dim da3 As New SqlClient.SqlDataAdapter(SQLstr_f_sale, Conn)

            dset3.Clear()
            da3.Fill(dset3, "f_slae")

            'bind data controls:

            oto.DataBindings.Add("Text", dset3, "f_slae.oto")
            fs_code.DataBindings.Add("text", dset3, "f_slae.fs_code")
            s_date.DataBindings.Add("text", dset3, "f_slae.fs_date")
            ' The time control is bound through its EditValue property rather than Text.
            s_time.DataBindings.Add("EditValue", dset3, "f_slae.fs_time")
            stor_name.DataBindings.Add("Text", dset3, "f_slae.stor_name")
            fs_ref.DataBindings.Add("Text", dset3, "f_slae.fs_ref")
            fs_total.DataBindings.Add("Text", dset3, "f_slae.fs_total")
            fs_tak.DataBindings.Add("Text", dset3, "f_slae.fs_tak")
            fs_memo.DataBindings.Add("Text", dset3, "f_slae.fs_memo")
            user_add.DataBindings.Add("Text", dset3, "f_slae.user_add")
            date_add.DataBindings.Add("Text", dset3, "f_slae.date_add")
            user_mod.DataBindings.Add("Text", dset3, "f_slae.user_mod")
            date_mod.DataBindings.Add("Text", dset3, "f_slae.date_mod")
            f_hala.DataBindings.Add("Text", dset3, "f_slae.f_hala")
            id_ky.DataBindings.Add("Text", dset3, "f_slae.id_ky")
            s_date_h.DataBindings.Add("text", dset3, "f_slae.fs_date_h")
            stor_id.DataBindings.Add("text", dset3, "f_slae.stor_id")
            emplo_u_nom.DataBindings.Add("text", dset3, "f_slae.emplo_u_nom")
            emplo_emplo_name.DataBindings.Add("text", dset3, "f_slae.emplo_emplo_name")
            cost_center_id.DataBindings.Add("text", dset3, "f_slae.cost_center_id")
            cost_center_w_s.DataBindings.Add("text", dset3, "f_slae.cost_center_w_s")
            s_kind.DataBindings.Add("text", dset3, "f_slae.s_kind")
            sapap.DataBindings.Add("text", dset3, "f_slae.sapap")
            talap_id_ky.DataBindings.Add("text", dset3, "f_slae.talap_id_ky")
            ' This is a one-time copy, not a binding, so TotalAmount keeps the total read at load
            ' time.
            TotalAmount.Text = fs_total.Text
        Catch myerror As SqlException
            MsgBox(myerror.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch myerror As Exception
            MsgBox(myerror.Message, MsgBoxStyle.Critical, "General Error")
        End Try

        Try
            dg.Rows.Clear()
            ' Because the connection is opened explicitly, Fill leaves it open; it is closed right
            ' after the fill and again in Finally if anything throws.
            Conn.Open()

            Dim da2 As New SqlClient.SqlDataAdapter(SQLstr_sf_sale, Conn)
            ' DSet2 is form-level state shared with the grid, and Fill adds the loaded rows into
            ' its sf_sale table.
            da2.Fill(DSet2, "sf_sale")

            Conn.Close()

            ' With auto-generation off, only the designer's columns appear, each taking its field
            ' from DataPropertyName; fs_code1 and id_ky1 are grid column names that map to the
            ' fields fs_code and id_ky.
            dg.AutoGenerateColumns = False
            dg.Columns("sf_k_code").DataPropertyName = "sf_k_code"
            dg.Columns("sf_k_name").DataPropertyName = "sf_k_name"
            dg.Columns("sf_k_unit_name").DataPropertyName = "sf_k_unit_name"
            dg.Columns("sf_raseed").DataPropertyName = "sf_raseed"
            dg.Columns("sf_count").DataPropertyName = "sf_count"
            dg.Columns("sf_sale").DataPropertyName = "sf_sale"
            dg.Columns("sf_b_total").DataPropertyName = "sf_b_total"
            dg.Columns("sf_cost").DataPropertyName = "sf_cost"
            dg.Columns("serials").DataPropertyName = "serials"
            dg.Columns("shohna").DataPropertyName = "shohna"
            dg.Columns("tot").DataPropertyName = "tot"
            dg.Columns("fs_code1").DataPropertyName = "fs_code"
            dg.Columns("model").DataPropertyName = "model"
            dg.Columns("edit").DataPropertyName = "edit"
            dg.Columns("wasf").DataPropertyName = "wasf"
            dg.Columns("id_ky1").DataPropertyName = "id_ky"
            dg.Columns("shamel").DataPropertyName = "shamel"
            dg.Columns("sf_total_cost").DataPropertyName = "sf_total_cost"
            dg.Columns("matlop").DataPropertyName = "matlop"

            ' The source is set after the column mappings so that the existing columns bind to the
            ' fields.
            dg.DataSource = DSet2
            dg.DataMember = "sf_sale"

        Catch myerror As SqlException
            MsgBox(myerror.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch myerror As Exception
            MsgBox(myerror.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            Conn.Close()
        End Try

        ' Val turns whatever gerTotal returns for grid column index 6 into a number, giving 0 when
        ' the result has no leading digits.
        unit_count.Text = Val(gerTotal(dg, 6))

        ' Numbers the first column from 1 after binding, so a grid with three loaded rows shows 1,
        ' 2 and 3.
        For ff As Integer = 0 To dg.RowCount - 1
            dg.Rows(ff).Cells(0).Value = ff + 1
        Next

    End Sub

#End Region

    ''' <summary>
    ''' Saves first and stops if sav flags a failure, so the current document is never cleared
    ''' unsaved.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Call sav()
        If sav_failed Then Exit Sub
        s_date.Text = Date.Today
        ' s_date holds the Gregorian date and s_date_h the converted form of the same day.
        s_date_h.Text = DateConvert(Date.Today)
        s_time.EditValue = Date.Now
        ' hala carries the state code "new"; hala2 carries the Arabic label for the same state.
        hala.Text = "new"
        hala2.Text = "جديد"
        maxid_sales()
        cleartxt2()

        unit_count.Text = 0
        ' The grid is detached before Rows.Clear, because a DataGridView refuses to clear its rows
        ' programmatically while it is data-bound.
        dg.DataSource = Nothing
        dg.DataMember = Nothing
        dg.Rows.Clear()
        unlok_b()
    End Sub

    ''' <summary>
    ''' Maps function keys to the form's buttons; each key is tested separately. Escape closes
    ''' kind_in whether or not it is showing.
    ''' </summary>
    Private Sub f_sale_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F5 Then
            Button12.PerformClick()
        End If
        If e.KeyCode = Keys.F3 Then
            Button13.PerformClick()
        End If
        If e.KeyCode = Keys.F8 Then
            Button14.PerformClick()
        End If
        If e.KeyCode = Keys.F7 Then
            Button15.PerformClick()
        End If
        If e.KeyCode = Keys.F12 Then
            Button3.PerformClick()
        End If
        If e.KeyCode = Keys.F9 Then
            Button4.PerformClick()
        End If
        If e.KeyCode = Keys.F11 Then
            Button5.PerformClick()
        End If
        If e.KeyCode = Keys.F10 Then
            Button6.PerformClick()
        End If
        If e.KeyCode = Keys.Escape Then
            kind_in.Close()
        End If
        If e.KeyCode = Keys.F2 Then
            But7.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Down arrow with search text opens the item picker; with an empty box nothing happens.
    ''' </summary>
    Private Sub k_n_nom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles k_n_nom.KeyDown
        If e.KeyCode = Keys.Down Then
            If k_n_nom.Text.Length > 0 Then
                ' From here on, a failing step, such as Items(0) on an empty list, is skipped and
                ' the next step still runs.
                On Error Resume Next

                kind_in.Focus()
                kind_in.ListView1.Items(0).Selected = True
                kind_in.ListView1.Items(0).Focused = True
                But7.PerformClick()
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens kind_prop for the selected grid row. On Error Resume Next means that a step that
    ''' throws is skipped rather than ending the handler.
    ''' </summary>
    Private Sub dg_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellContentClick
        On Error Resume Next

        If dg.SelectedRows.Count > 0 Then
            If Me.dg.Columns(e.ColumnIndex).Index = -1 Then Exit Sub
            kind_prop.Lbl1.Text = dg.SelectedRows(0).Cells("sf_k_name").Value


            kind_prop.serials.Text = dg.SelectedRows(0).Cells("serials").Value
            kind_prop.shohna.Text = dg.SelectedRows(0).Cells("shohna").Value
            kind_prop.wasf.Text = dg.SelectedRows(0).Cells("wasf").Value
            ' The cell holds the unit cost, as Button15 and the line totals read it.
            kind_prop.cost.Text = Val(dg.SelectedRows(0).Cells("sf_cost").Value)
            ' kind_prop is sent "edit"; after the dialog its frm text decides the branch, and
            ' "new" writes to the last grid row instead of the selected one.
            kind_prop.frm.Text = "edit"
            kind_prop.f.Text = "f_sale"
            If kind_prop.ShowDialog = Windows.Forms.DialogResult.OK Then

                If kind_prop.frm.Text = "new" Then
                    dg.Rows(dg.RowCount - 1).Cells("serials").Value = kind_prop.serials.Text
                    dg.Rows(dg.RowCount - 1).Cells("shohna").Value = kind_prop.shohna.Text
                    dg.Rows(dg.RowCount - 1).Cells("wasf").Value = kind_prop.wasf.Text
                    ' The cost is copied back only when serials are in use and the entered cost is
                    ' neither empty nor zero; otherwise the row's sf_cost and sf_total_cost stay
                    ' as they were.
                    If u_use_serial = True And Not (String.IsNullOrEmpty(kind_prop.cost.Text)) And Not (kind_prop.cost.Text = 0) Then

                        ' Stores the unit cost back into sf_cost, and the total cost is that cost
                        ' times the row's count. Only done when serials are in use and the entered
                        ' cost is non-empty and non-zero.
                        dg.Rows(dg.RowCount - 1).Cells("sf_cost").Value = Val(kind_prop.cost.Text)


                        dg.Rows(dg.RowCount - 1).Cells("sf_total_cost").Value = Val(dg.Rows(dg.RowCount - 1).Cells("sf_count").Value) * CDbl(dg.Rows(dg.RowCount - 1).Cells("sf_cost").Value)
                    Else
                    End If

                ElseIf kind_prop.frm.Text = "edit" Then

                    dg.SelectedRows(0).Cells("serials").Value = kind_prop.serials.Text
                    dg.SelectedRows(0).Cells("shohna").Value = kind_prop.shohna.Text
                    dg.SelectedRows(0).Cells("wasf").Value = kind_prop.wasf.Text
                    If u_use_serial = True And Not (String.IsNullOrEmpty(kind_prop.cost.Text)) And Not (kind_prop.cost.Text = 0) Then

                        dg.SelectedRows(0).Cells("sf_cost").Value = Val(kind_prop.cost.Text)
                        ' For example, a cost of 12.5 and an sf_count of 4 store 50 in
                        ' sf_total_cost.
                        dg.SelectedRows(0).Cells("sf_total_cost").Value = Val(dg.SelectedRows(0).Cells("sf_count").Value) * CDbl(dg.SelectedRows(0).Cells("sf_cost").Value)
                    End If


                End If

            End If

        Else
            ' Shown when no grid row is selected.
            msgbox_f0("اختر صنف للتعديل عليه")
        End If
    End Sub

    Private Sub But7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But7.Click
        On Error Resume Next
        ' Right-aligns the picker with k_n_nom and places it below it. For example, Left 400,
        ' Width 200 and picker width 500 give a picker Left of 100; Top 50 and Height 20 give
        ' 50+60+5=115.
        kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
        kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
        kind_in.s1.Text = k_n_nom.Text
        kind_in.stor_name0.Text = stor_name.Text
        kind_in.f.Text = "f_sale"
        ' Filled only after the filter text, store and caller name have been set.
        kind_in.fill_all_kinds()

        ' Preselects the first list item so that Enter picks it; with an empty list the error is
        ' skipped.
        kind_in.Focus()
        kind_in.ListView1.Items(0).Selected = True
        kind_in.ListView1.Items(0).Focused = True

        If kind_in.ShowDialog = Windows.Forms.DialogResult.OK Then
            If kind_in.ListView1.SelectedItems.Count > 0 Then
                ' On OK the item is read by subitem position: 1 is the code, 2 the name, 3 the
                ' unit, 5 the list price, 8 the discount, and 16 to 20 are the tax and flag
                ' columns.
                kind_in.oto.Text = kind_in.ListView1.SelectedItems(0).Text
                kind_in.k_code.Text = kind_in.ListView1.SelectedItems(0).SubItems(1).Text
                Me.k_name0.Text = kind_in.ListView1.SelectedItems(0).SubItems(2).Text
                Me.k_unit_name0.Text = kind_in.ListView1.SelectedItems(0).SubItems(3).Text


                Dim dbl_p_sale As Decimal
                ' Quotes are doubled in each value so that a name containing an apostrophe still
                ' forms a valid SQL literal; emplo_u_nom supplies the ac_code match.
                dbl_p_sale = NZ(DLast("oto", "sf_sale", "last_sale_for_cust", "sf_k_code='" & Replace(kind_in.k_code.Text, "'", "''") & "' and ac_code='" & Replace(emplo_u_nom.Text, "'", "''") & "' and sf_k_unit_name='" & Replace(Me.k_unit_name0.Text, "'", "''") & "'"))
                ' Price choice: with no customer, or with v_chk3 "False", the list price is used;
                ' otherwise the customer's last price is used when it is above 0, and the list
                ' price when it is 0. A negative result leaves sale_p unchanged.
                If Not String.IsNullOrEmpty(emplo_u_nom.Text) Then
                    If v_chk3 = "False" Then
                        sale_p.Text = kind_in.ListView1.SelectedItems(0).SubItems(5).Text
                    Else
                        If dbl_p_sale > 0 Then

                            sale_p.Text = NZ(DLast("oto", "sf_sale", "last_sale_for_cust", "sf_k_code='" & Replace(kind_in.k_code.Text, "'", "''") & "' and ac_code='" & Replace(emplo_u_nom.Text, "'", "''") & "' and sf_k_unit_name='" & Replace(Me.k_unit_name0.Text, "'", "''") & "'"))

                        ElseIf dbl_p_sale = 0 Then
                            sale_p.Text = kind_in.ListView1.SelectedItems(0).SubItems(5).Text
                        End If
                    End If
                Else
                    sale_p.Text = kind_in.ListView1.SelectedItems(0).SubItems(5).Text
                End If


                Me.k_khasm0.Text = kind_in.ListView1.SelectedItems(0).SubItems(8).Text
                Me.tot0.Text = kind_in.k_code.Text & "-" & kind_in.ListView1.SelectedItems(0).SubItems(3).Text
                k_khasm0_c.Text = "0"
                k_n_nom.Text = kind_in.ListView1.SelectedItems(0).SubItems(2).Text
                Me.k_n_nom0.Text = kind_in.k_code.Text
                ' The "True" or "False" subitem text is converted implicitly to Boolean for
                ' Checked.
                Me.k_tax.Checked = kind_in.ListView1.SelectedItems(0).SubItems(16).Text
                Me.k_tax_valu.Text = kind_in.ListView1.SelectedItems(0).SubItems(17).Text
                Me.k_nosale.Checked = kind_in.ListView1.SelectedItems(0).SubItems(18).Text
                Me.kham01.Text = kind_in.ListView1.SelectedItems(0).SubItems(19).Text
                Me.kham02.Checked = kind_in.ListView1.SelectedItems(0).SubItems(20).Text
                ' Reset first, so the stock stays 0 unless p_rassed is "False" or u_p_cost is "3".
                chk_raseed.Text = 0
                If p_rassed = "False" Or u_p_cost = "3" Then

                    If u_fasl = "True" Then
                        ' With u_fasl "True" the stock sum is limited to curnt_year. The format
                        ' "#.00" turns 12.5 into "12.50" and 0 into ".00", which Val still reads
                        ' as 0.
                        chk_raseed.Text = Val(Dsum("raseed", "f_in_2", "k_code='" & Replace(k_n_nom0.Text, "'", "''") & "' and k_unit_name='" & Replace(k_unit_name0.Text, "'", "''") & "' and yr ='" & curnt_year & "' and branch_id = '" & c_Branch_Id & "'")).ToString("#.00")
                    Else
                        chk_raseed.Text = Val(Dsum("raseed", "f_in_2", "k_code='" & Replace(k_n_nom0.Text, "'", "''") & "' and k_unit_name='" & Replace(k_unit_name0.Text, "'", "''") & "' and branch_id = '" & c_Branch_Id & "'")).ToString("#.00")
                    End If


                End If

                If u_v_image = "True" Then
                    ' The old image is detached and then disposed, releasing the file that
                    ' Image.FromFile keeps open until disposal.
                    Dim old_img As Image = Picx2.Image
                    Picx2.Image = Nothing
                    If old_img IsNot Nothing Then old_img.Dispose()
                    Dim str_img As String
                    str_img = DLookup("Txte_image", "kinds", "k_code ='" & Replace(Me.k_n_nom0.Text, "'", "''") & "'")
                    If Not String.IsNullOrEmpty(str_img) Then
                        Picx2.Image = Image.FromFile(DLookup2("img_path", "prop") & "\" & str_img)
                    End If
                End If

                ' Moves focus to the quantity box that is enabled.
                If countt_mt.Enabled = True Then
                    countt_mt.Focus()
                ElseIf countt_mt.Enabled = False Then
                    countt.Focus()
                End If
                ' With ChkB1 checked, the line is added at once and focus returns to the search
                ' box for the next item.
                If ChkB1.Checked = True Then

                    Button1.PerformClick()
                    k_n_nom.Focus()

                End If
            End If
        End If

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The copy count must be set before print_out runs.
        c_print = u_print_count
        print_out()
    End Sub

    Private Sub Button7_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        user21.uu.Text = My.Settings.user_in
        uu_ss = My.Settings.user_in
        ' The query text is set before t_Open_user21 is called, with quotes doubled in the user
        ' name.
        SQLstr_users2 = "SELECT * FROM users WHERE U_username='" & Replace(My.Settings.user_in, "'", "''") & "'"
        user21.Show()
        user21.t_Open_user21()
    End Sub

    ''' <summary>
    ''' Sets the same alternating row colours on every formatting event.
    ''' </summary>
    Private Sub dg_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dg.CellFormatting
        With dg
            .RowsDefaultCellStyle.BackColor = Color.Gainsboro
            .AlternatingRowsDefaultCellStyle.BackColor = Color.GhostWhite
        End With
    End Sub

    ''' <summary>
    ''' Runs only when an item code has been picked, and fills memo with that item's prices, last
    ''' purchase cost and locations.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If Not String.IsNullOrEmpty(k_n_nom0.Text) Then
            Dim str_img As String

            str_img = DLookup("Txte_image", "kinds", "k_code ='" & Replace(Me.k_n_nom0.Text, "'", "''") & "'")
            memo.a2.Text = DLookup("k_unit_price1", "kind_in", "k_code='" & Replace(Me.k_n_nom0.Text, "'", "''") & "' and k_unit_name='" & Replace(Me.k_unit_name0.Text, "'", "''") & "'")
            memo.a6.Text = NZ(DLookup("k_uint_puy", "kind_in", "k_code='" & Replace(Me.k_n_nom0.Text, "'", "''") & "' and k_unit_name ='" & Replace(k_unit_name0.Text, "'", "''") & "'"))
            memo.a7.Text = NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & Replace(Me.k_n_nom0.Text, "'", "''") & "' and sf_k_unit_name='" & Replace(k_unit_name0.Text, "'", "''") & "'"))
            memo.place1.Text = NZ(DLookup("place1", "kinds", "k_code='" & Replace(Me.k_n_nom0.Text, "'", "''") & "' "))
            memo.place2.Text = NZ(DLookup("place2", "kinds", "k_code='" & Replace(Me.k_n_nom0.Text, "'", "''") & "' "))
            Dim dbl_avg As Double = 0
            ' The available stock is chk_raseed minus ssm. Below 1, the cost comes from f_in;
            ' otherwise it is a weighted average of the newest purchases that cover the stock.
            If Val(NZ(chk_raseed.Text) - Val(ssm.Text)) < 1 Then
                memo.a8.Text = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & Replace(Me.k_n_nom0.Text, "'", "''") & "' and k_unit_name ='" & Replace(k_unit_name0.Text, "'", "''") & "'"))
            ElseIf Val(NZ(chk_raseed.Text) - Val(ssm.Text)) >= 1 Then

                Dim stt As String
                stt = ""
                stt = "SELECT * from p_avrg "
                stt = stt & " WHERE sf_k_code = @sf_k_code And sf_k_unit_name = @sf_k_unit_name"
                stt = stt & " Order By fs_date DESC"
                ' The query is parameterised; Finally closes the connection even if Fill fails.
                Conn.Open()
                Dim cmp As New SqlCommand(stt, Conn)
                cmp.Parameters.AddWithValue("@sf_k_code", Me.k_n_nom0.Text)
                cmp.Parameters.AddWithValue("@sf_k_unit_name", k_unit_name0.Text)
                Dim da14 As New SqlDataAdapter(cmp)
                Dim dset14 As New DataSet
                Try
                    da14.Fill(dset14, "Tablev")
                Finally
                    Conn.Close()
                End Try
                Dim i = 0
                Dim Xraseed As Double = 0
                Dim Xcost As Double = 0
                ' Accumulates the rows newest first until the counted quantity reaches the
                ' available stock. For example, with 5 available and rows (10, 3) and (12, 4):
                ' first 30/3=10, then 78/7=11.14, and since 7>=5 the loop stops at 11.14.
                For i = 0 To dset14.Tables(0).Rows.Count - 1

                    Xcost += Val(dset14.Tables(0).Rows(i)("sf_cost").ToString) * Val(dset14.Tables(0).Rows(i)("sf_count").ToString)
                    Xraseed += Val(dset14.Tables(0).Rows(i)("sf_count").ToString)
                    dbl_avg = Math.Round(Xcost / Xraseed, 2)

                    If Xraseed >= (Val(chk_raseed.Text) - Val(ssm.Text)) Then Exit For


                Next
                ' With no p_avrg rows the average stays 0.
                memo.a8.Text = dbl_avg
            End If
            If Not String.IsNullOrEmpty(str_img) Then
                Dim old_img As Image = memo.Pic1.Image
                ' Here the new image is loaded before the old one is disposed.
                memo.Pic1.Image = Image.FromFile(DLookup2("img_path", "prop") & "\" & str_img)
                If old_img IsNot Nothing Then old_img.Dispose()
            End If
            fill_rassed()
            ' memo is shown non-modally, so this handler returns at once.
            memo.Show()
        End If
    End Sub


End Class
