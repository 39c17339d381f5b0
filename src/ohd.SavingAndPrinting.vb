' Resolves a typed or scanned code into an item from f_in, then edits, totals, saves and prints
' the lines of a voucher held in the sf_ohd table of DSet2, which t_Open_f_ohd fills and binds to
' dg. leave_code fills the entry fields and the stock balance, and can add the line at once
' through Button1. Button12, Button14 and Button15 change the selected grid row, after which the
' totals are summed again. sav writes the header to hikal and then pushes the grid changes,
' setting sav_ok, which Button4 checks before locking the form. print_out chooses the report from
' u_print_kind.
Partial Public Class ohd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns whatever is in k_n_nom into a resolved item. Input is first checked, then decoded as a
    ''' scale label where that applies, then matched against the unit barcodes in f_in.
    ''' </summary>
    Sub leave_code()
        ' The item popup is closed before any lookup, so it never stays open over a code that has
        ' just resolved.
        kind_in.Close()
        Dim kind_code, kind_wzn As String
        ' Text that is not a number is refused only when no item code is held in k_n_nom0 yet;
        ' once an item is resolved, the box holds its name and focus may leave.
        If Not IsNumeric(k_n_nom.Text) And k_n_nom0.Text.Length = 0 And k_n_nom.Text.Length <> 0 Then
            k_n_nom.Focus()
            Exit Sub
        ElseIf k_n_nom.Text.Length < 8 And IsNumeric(k_n_nom.Text) And k_n_nom0.Text.Length = 0 Then
            k_n_nom.Focus()
            Exit Sub
        End If
        ' Only numeric codes of at least 8 characters are looked up. Anything else that passed the
        ' checks above leaves the fields as they are.
        If IsNumeric(k_n_nom.Text) And k_n_nom.Text.Length >= 8 Then
            mizan_vr = False
            ' A scale label is decoded only when its length equals u_miz_tall and its first two
            ' characters equal u_miz_begn. Example with a total length of 13, a code length of 5
            ' and a weight length of 5: "2112345012508" gives item code "12345" and weight
            ' "01250".
            If u_miz_ok = True Then
                If k_n_nom.Text.Length = u_miz_tall Then
                    If Mid(k_n_nom.Text, 1, 2) = u_miz_begn Then
                        ' Mid counts from 1, so the item code starts right after the two prefix
                        ' characters.
                        Dim k_cod2 As String = Mid(k_n_nom.Text, 3, CInt(u_miz_code))
                        kind_code = Convert.ToString(DLookup("k_unit_barcode", "f_in", "k_code ='" & sql_str(k_cod2.ToString) & "'"))
                        kind_wzn = Mid(k_n_nom.Text, 3 + u_miz_code, CInt(u_miz_wzn))
                        ' mizan_vr becomes true only when the decoded item code has a non-empty
                        ' unit barcode.
                        mizan_vr = Not String.IsNullOrEmpty(kind_code)
                    End If
                End If
            End If
            If mizan_vr Then
                ' The weight is read in thousandths, so "01250" puts 1.25 in countt.
                countt.Text = kind_wzn / 1000
                ' The scanned scale code is replaced by the item's unit barcode so the lookups
                ' below find the item; mizan_vr is set only when the item code was found.
                k_n_nom.Text = kind_code
            End If
            ' A unit's barcode field may hold several barcodes joined by dashes; the scanned code
            ' must equal one of them, not sit inside a longer one.
            If NZ(DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & sql_str(k_n_nom.Text) & "-%'")) <> 0 Then
                ' Each field is read by its own lookup, all using the same dash-wrapped barcode
                ' match as the check above.
                k_nosale.Checked = DLookup("k_nosale", "f_in", "'-' + k_unit_barcode + '-' like '%-" & sql_str(k_n_nom.Text) & "-%'")
                k_n_nom0.Text = DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & sql_str(k_n_nom.Text) & "-%'")
                k_name0.Text = DLookup("k_name", "f_in", "'-' + k_unit_barcode + '-' like '%-" & sql_str(k_n_nom.Text) & "-%'")
                k_unit_name0.Text = DLookup("k_unit_name", "f_in", "'-' + k_unit_barcode + '-' like '%-" & sql_str(k_n_nom.Text) & "-%'")
                sale_p.Text = DLookup("k_unit_price1", "f_in", "'-' + k_unit_barcode + '-' like '%-" & sql_str(k_n_nom.Text) & "-%'")
                k_khasm0.Text = DLookup("k_khasm", "f_in", "'-' + k_unit_barcode + '-' like '%-" & sql_str(k_n_nom.Text) & "-%'")
                k_tax.Checked = DLookup("tax", "f_in", "'-' + k_unit_barcode + '-' like '%-" & sql_str(k_n_nom.Text) & "-%'")
                k_tax_valu.Text = DLookup("k_tax_valu", "f_in", "'-' + k_unit_barcode + '-' like '%-" & sql_str(k_n_nom.Text) & "-%'")
                ' The discount value is the percentage times the price over 100, so 10 and 50 give
                ' 5.
                k_khasm0_c.Text = Val(k_khasm0.Text) * Val(sale_p.Text) / 100
                ' tot0 joins the code and the unit with a dash, for example "123-Box".
                tot0.Text = k_n_nom0.Text & "-" & k_unit_name0.Text
                k_n_nom.Text = k_name0.Text
                mizan_vr = False
                ' The balance stays 0 unless p_rassed is "False" or u_p_cost is "3". When u_fasl
                ' is "True", the sum is limited to curnt_year; the branch filter applies in both
                ' cases.
                chk_raseed.Text = 0
                If p_rassed = "False" Or u_p_cost = "3" Then
                    If u_fasl = "True" Then
                        chk_raseed.Text = Val(Dsum("raseed", "f_in_2", "k_code='" & sql_str(k_n_nom0.Text) & "' and k_unit_name='" & sql_str(k_unit_name0.Text) & "' and yr ='" & curnt_year & "' and branch_id = '" & c_Branch_Id & "'")).ToString("#.00")
                    Else
                        chk_raseed.Text = Val(Dsum("raseed", "f_in_2", "k_code='" & sql_str(k_n_nom0.Text) & "' and k_unit_name='" & sql_str(k_unit_name0.Text) & "' and branch_id = '" & c_Branch_Id & "'")).ToString("#.00")
                    End If
                End If
                ' With ChkB1 checked, the resolved item is added right away through Button1.
                If ChkB1.Checked Then Button1.PerformClick()
            ElseIf NZ(DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & sql_str(k_n_nom.Text) & "-%'")) = 0 Then
                msgbox_30("صنف غير مسجل .. هل تريد تكويد صنف جديد ؟")
                If msgbox_3.DialogResult = DialogResult.Yes Then
                    ' The popup's right edge lines up with the entry box, and its top sits three
                    ' box heights plus 5 pixels below the box's top.
                    kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
                    kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
                    kind_in.s1.Text = k_n_nom.Text
                    kind_in.stor_name0.Text = stor_name.Text
                    kind_in.f.Text = "f_ohd"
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
    ''' Doubles every single quote so the value can sit inside a quoted SQL literal, so "it's"
    ''' becomes "it''s". Nothing is returned unchanged.
    ''' </summary>
    Private Function sql_str(ByVal s As String) As String
        If s Is Nothing Then Return s
        Return s.Replace("'", "''")
    End Function

    ''' <summary>
    ''' The popup is shown first and only then moved under the entry box.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        kind_in.Show()
        kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
        kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
    End Sub

    ''' <summary>
    ''' Live search runs only while a kind_in form is already open. Each key release with non-empty
    ''' text refills the popup from the current text and hands focus back to the entry box.
    ''' </summary>
    Private Sub k_n_nom_KeyUp(sender As Object, e As KeyEventArgs) Handles k_n_nom.KeyUp
        If Application.OpenForms.OfType(Of kind_in).Any Then
            If k_n_nom.Text.Length > 0 Then
                kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
                kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
                kind_in.s1.Text = k_n_nom.Text
                kind_in.stor_name0.Text = stor_name.Text
                kind_in.f.Text = "f_ohd"
                kind_in.fill_all_kinds()
                kind_in.Show()
                k_n_nom.Focus()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Enter on an empty box keeps the focus there; Enter with text does nothing here.
    ''' </summary>
    Private Sub k_n_nom_KeyPress(sender As Object, e As KeyPressEventArgs) Handles k_n_nom.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            If k_n_nom.Text.Length = 0 Then
                k_n_nom.Focus()
                Exit Sub
            End If
        End If
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        If dg.SelectedRows.Count > 0 Then
            ' Only the first selected row is removed; the totals are then summed again.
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
    ''' Sums grid columns 5, 9 and 7 by position into the count, total and cost fields. Val turns a
    ''' non-numeric sum into 0, and reordering dg's columns changes which values are added.
    ''' </summary>
    Public Sub resum_count()
        unit_count.Text = Val(gerTotal(dg, 5))
        fs_total.Text = Val(gerTotal(dg, 9))
        fs_tak.Text = Val(gerTotal(dg, 7))
    End Sub

    ''' <summary>
    ''' False from the start of sav until both the header and the detail stages succeed; Button4
    ''' reads it.
    ''' </summary>
    Private sav_ok As Boolean

    ''' <summary>
    ''' Runs as two separate stages. A header failure stops before the detail, while a detail
    ''' failure leaves the already executed header update in place. Either failure shows a numbered
    ''' message and leaves sav_ok False.
    ''' </summary>
    Public Sub sav()
        sav_ok = False
        Try
            Dim CMD As New SqlClient.SqlCommand
            CMD.Connection = mod_main.Conn
            CMD.CommandType = CommandType.Text
            ' Only the four header columns are changed, on the row whose u_nom matches the form's
            ' u_nom field.
            CMD.CommandText = "UPDATE hikal SET " _
            & "fs_tak=@fs_tak," _
            & "fs_total=@fs_total," _
            & "stor_id=@stor_id," _
            & "stor_name=@stor_name" _
                & " WHERE u_nom=@u_nom"
            CMD.Parameters.AddWithValue("@fs_tak", fs_tak.Text)
            CMD.Parameters.AddWithValue("@fs_total", fs_total.Text)
            CMD.Parameters.AddWithValue("@stor_id", stor_id.Text)
            CMD.Parameters.AddWithValue("@stor_name", stor_name.Text)
            CMD.Parameters.AddWithValue("@u_nom", u_nom.Text)
            ' The shared connection is opened just for this command and closed again on both the
            ' success and error paths.
            mod_main.Conn.Open()
            CMD.ExecuteNonQuery()
            mod_main.Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ 01 غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            mod_main.Conn.Close()
            Exit Sub
        End Try
        '''''''''''''''''''''''''''''''''''''''''''''Detail Save
        Try
            Dim s_f_ohd As New DataSet, s_ds2 As New DataSet
            ' The command builder derives insert, update and delete commands from the same
            ' SQLstr_sf_ohd query that loaded the grid.
            Dim Dap_hid As New SqlClient.SqlDataAdapter(SQLstr_sf_ohd, Conn)
            Dim custCB_hid As New SqlClient.SqlCommandBuilder(Dap_hid)
            ' Ending the current edit commits a grid cell still being typed, so it is counted in
            ' HasChanges.
            BindingContext(DSet2, "sf_ohd").EndCurrentEdit()
            If DSet2.HasChanges = True Then
                s_f_ohd = DSet2.GetChanges
                ' Modified, added and deleted rows are sent as three separate copies, in that
                ' order.
                s_ds2 = s_f_ohd.GetChanges(DataRowState.Modified)
                If Not s_ds2 Is Nothing Then
                    Dap_hid.Update(s_ds2.Tables(0))
                End If
                s_ds2 = s_f_ohd.GetChanges(DataRowState.Added)
                If Not s_ds2 Is Nothing Then
                    Dap_hid.Update(s_ds2.Tables(0))
                End If
                s_ds2 = s_f_ohd.GetChanges(DataRowState.Deleted)
                If Not s_ds2 Is Nothing Then
                    Dap_hid.Update(s_ds2.Tables(0))
                End If
                ' The updates ran on copies, so DSet2's own rows keep their pending state until
                ' this call. Without it, the next save would send them again.
                DSet2.AcceptChanges()
            End If
        Catch ex As Exception
            msgbox_f0("حدث خطأ 02 غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            mod_main.Conn.Close()
            Exit Sub
        End Try
        sav_ok = True
        msgbox_save2n("تم حفظ السند بنجاح ")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        sav()
        If Not sav_ok Then Exit Sub
        ' After a completed save, the form is locked and switched to view mode.
        lok_b()
        ' Both mode fields are set together: one holds the internal mode and the other the label
        ' shown to the user.
        hala.Text = "view"
        hala2.Text = "عرض"
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ' Any statement that fails, such as putting a null cell into a text box, is skipped and
        ' execution goes on with the next line.
        On Error Resume Next
        If dg.SelectedRows.Count > 0 Then
            kind_prop.Lbl1.Text = dg.SelectedRows(0).Cells("sf_k_name").Value
            kind_prop.serials.Text = dg.SelectedRows(0).Cells("serials").Value
            kind_prop.shohna.Text = dg.SelectedRows(0).Cells("shohna").Value
            kind_prop.wasf.Text = dg.SelectedRows(0).Cells("wasf").Value
            kind_prop.cost.Text = Val(dg.SelectedRows(0).Cells("sf_cost").Value)
            kind_prop.frm.Text = "edit"
            kind_prop.f.Text = "f_ohd"
            ' Only OK writes the serials, shipment and description back to the row.
            If kind_prop.ShowDialog() = DialogResult.OK Then
                dg.SelectedRows(0).Cells("serials").Value = kind_prop.serials.Text
                dg.SelectedRows(0).Cells("shohna").Value = kind_prop.shohna.Text
                dg.SelectedRows(0).Cells("wasf").Value = kind_prop.wasf.Text
                ' The cost is replaced only when serials are in use and the new cost is non-empty
                ' and not 0. The total cost is then cost times count, so 12.5 and 4 give 50.
                If u_use_serial AndAlso Not String.IsNullOrEmpty(kind_prop.cost.Text) AndAlso kind_prop.cost.Text <> 0 Then
                    dg.SelectedRows(0).Cells("sf_cost").Value = Val(kind_prop.cost.Text)
                    dg.SelectedRows(0).Cells("sf_total_cost").Value = dg.SelectedRows(0).Cells("sf_cost").Value * dg.SelectedRows(0).Cells("sf_count").Value
                End If
            End If
        Else
            msgbox_f0("اختر صنف للتعديل عليه")
        End If
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If dg.SelectedRows.Count > 0 Then
            edit_count.Lbl1.Text = dg.SelectedRows(0).Cells("sf_k_name").Value
            edit_count.sf_count.Text = dg.SelectedRows(0).Cells("sf_count").Value
            edit_count.sf_sale.Text = dg.SelectedRows(0).Cells("sf_sale").Value
            edit_count.sf_cost.Text = dg.SelectedRows(0).Cells("sf_cost").Value
            edit_count.n_count.Text = dg.SelectedRows(0).Cells("sf_count").Value
            edit_count.n_sf_cost.Text = dg.SelectedRows(0).Cells("sf_cost").Value
            edit_count.sf_b_total.Text = dg.SelectedRows(0).Cells("sf_b_total").Value
            ' The cost per unit is row cost over count, so 40 and 8 give 5. Because Val yields
            ' Doubles, a count of 0 gives Infinity or NaN rather than an error.
            edit_count.cost.Text = Val(dg.SelectedRows(0).Cells("sf_cost").Value) / Val(dg.SelectedRows(0).Cells("sf_count").Value)
            edit_count.f.Text = "f_ohd"
            edit_count.n_count.Focus()
            edit_count.n_count.SelectAll()
            If edit_count.ShowDialog() = DialogResult.OK Then
                ' The new count and cost from the dialog replace the old ones. The gross total
                ' becomes count times sale price, so 3 and 2.5 give 7.5, and the net total is set
                ' equal to it.
                edit_count.sf_count.Text = NZ(edit_count.n_count.Text)
                edit_count.sf_cost.Text = NZ(edit_count.n_sf_cost.Text)
                edit_count.sf_b_total.Text = edit_count.sf_count.Text * edit_count.sf_sale.Text
                edit_count.sf_total.Text = edit_count.sf_b_total.Text
                dg.SelectedRows(0).Cells("sf_count").Value = edit_count.sf_count.Text
                dg.SelectedRows(0).Cells("sf_sale").Value = CDbl(edit_count.sf_sale.Text)
                dg.SelectedRows(0).Cells("sf_b_total").Value = edit_count.sf_b_total.Text
                dg.SelectedRows(0).Cells("sf_cost").Value = Val(edit_count.n_sf_cost.Text)
                ' The total cost is computed again from the row's own count and cost cells after
                ' they are written.
                dg.SelectedRows(0).Cells("sf_total_cost").Value = CDbl(dg.SelectedRows(0).Cells("sf_count").Value) * CDbl(dg.SelectedRows(0).Cells("sf_cost").Value)
                ' The invoice totals are summed again after the row changes.
                sum_all_invoice()
                edit_count.n_count.Text = ""
            End If

        Else
            msgbox_f0("اختر صنف للتعديل عليه")
        End If
    End Sub

    ''' <summary>
    ''' Only the ordinary voucher kind prints; the government kind and any other value produce
    ''' nothing.
    ''' </summary>
    Public Sub print_out()
        If u_print_kind = "سند صرف عادي" Then
            print_invoice7()
        ElseIf u_print_kind = "سند صرف حكومي" Then
        End If
    End Sub
    ''' <summary>
    ''' The header block, with a logo only if its file exists, is filled only when v_hed_1_t is set.
    ''' The lines are then loaded for this voucher's id_ky and bound to the report.
    ''' </summary>
    Public Sub print_invoice7()
        Dim rpt_ok = New inv_netaq

        If v_hed_1_t Then
            If IO.File.Exists(logopath) Then
                rpt_ok.Pic.Image = Image.FromFile(logopath)
            End If
            rpt_ok.copmpany_a.Text = copmpany_a_t
            rpt_ok.copmpany_e.Text = copmpany_e_t
            rpt_ok.eta.Text = eta_t
            rpt_ok.ete.Text = ete_t
            rpt_ok.taz.Text = taz_t
        Else

        End If
        rpt_ok.fs_code.Text = u_nom.Text
        rpt_ok.sf_b_total_sum.Text = fs_total.Text
        rpt_ok.emplo_emplo_name.Text = u_nom.Text
        rpt_ok.cost_center_w_s.Text = emplo_name.Text
        rpt_ok.waset.Text = edara.Text
        rpt_ok.user_name.Text = My.Settings.user_in
        rpt_ok.s_taz.Text = kesm_name.Text
        rpt_ok.s_taz.Text = DLookup2("sarf_taz", "prop")
        Dim SQLstrsf_ohd4 As String = ""
        Dim ds As New DataSet
        ' The lines are joined to kinds_units on both code and unit. "disk" puts the name and
        ' description on two lines, and "safii" is the sale price minus the discount value, so 50
        ' and 5 give 45.
        SQLstrsf_ohd4 = " SELECT sf_ohd.oto,sf_ohd.wasf ,sf_ohd.fs_code, sf_ohd.sf_k_code, sf_ohd.sf_k_name, sf_ohd.sf_k_name +  CHAR(13) + sf_ohd.wasf as disk,sf_ohd.sf_k_unit_name  , sf_ohd.sf_count, sf_ohd.sf_sale, sf_ohd.sf_b_total, sf_ohd.sf_khasm_p "
        SQLstrsf_ohd4 = SQLstrsf_ohd4 & ",sf_ohd.sf_khasm_c,sf_ohd.sf_a_total, sf_ohd.sf_tax, sf_ohd.sf_total, sf_ohd.sf_sale - sf_ohd.sf_khasm_c AS safii, kinds_units.k_unit_price3 "
        SQLstrsf_ohd4 = SQLstrsf_ohd4 & " From sf_ohd INNER JOIN dbo.kinds_units ON dbo.sf_ohd.sf_k_code = dbo.kinds_units.k_code AND dbo.sf_ohd.sf_k_unit_name = dbo.kinds_units.k_unit_name "
        SQLstrsf_ohd4 = SQLstrsf_ohd4 & " WHERE sf_ohd.id_ky = @id_ky"
        Dim Dap_rep As New SqlClient.SqlDataAdapter(SQLstrsf_ohd4, Conn)
        Dap_rep.SelectCommand.Parameters.AddWithValue("@id_ky", id_ky.Text)
        ds.Clear()
        Dap_rep.Fill(ds, "sub_invoice")
        rpt_ok.DataAdapter = Dap_rep
        rpt_ok.DataMember = "sub_invoice"
        rpt_ok.DataSource = ds
        ' Each report control is bound to a column by the member path "sub_invoice.column".
        Dim bindToDesc As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_invoice.disk")
        rpt_ok.sf_k_name.DataBindings.Add(bindToDesc)
        Dim bindToDesc2 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_invoice.sf_count")
        rpt_ok.sf_count.DataBindings.Add(bindToDesc2)

        Dim bindToDesc21 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_invoice.sf_count")
        rpt_ok.sf_count_sum.DataBindings.Add(bindToDesc21)

        Dim bindToDesc3 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_invoice.sf_k_unit_name")
        rpt_ok.sf_k_unit_name.DataBindings.Add(bindToDesc3)

        Dim bindToDesc4 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_invoice.safii")
        rpt_ok.sf_sale.DataBindings.Add(bindToDesc4)
        Dim bindToDesc42 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_invoice.sf_b_total")
        rpt_ok.sf_b_total.DataBindings.Add(bindToDesc42)

        Dim bindToDesc422 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_invoice.sf_b_total")
        rpt_ok.sf_b_total_sum.DataBindings.Add(bindToDesc422)

        rpt_ok.PrinterName = u_invoice_printer
        ' The copy count is applied when printing starts, using c_print.
        AddHandler rpt_ok.PrintingSystem.StartPrint, AddressOf ReportOnStartPrint
        If Not tax_ok0 Then

        End If
        ' p_v_t chooses between an on-screen preview and printing directly to u_invoice_printer.
        If p_v_t Then
            rpt_ok.ShowPreview()
        Else
            rpt_ok.Print()
        End If
    End Sub
    Private Sub ReportOnStartPrint(sender As Object, e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub

    ''' <summary>
    ''' Fills DSet2's sf_ohd table through SQLstr_sf_ohd and binds it to dg. Any unbound rows are
    ''' cleared first.
    ''' </summary>
    Public Sub t_Open_f_ohd()

        Try

            dg.Rows.Clear()
            Conn.Open()
            Dim DapRecivQuery2 As New SqlClient.SqlDataAdapter(SQLstr_sf_ohd, Conn)
            DapRecivQuery2.Fill(DSet2, "sf_ohd")
            Conn.Close()
            ' With columns not generated, only the designer's columns appear, each mapped to a
            ' data field by name. fs_code1 and id_ky1 map to fields with different names.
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
            dg.DataSource = DSet2
            dg.DataMember = "sf_ohd"

        Catch SQLExc As SqlClient.SqlException
            MsgBox(SQLExc.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")

        End Try

        ' This runs even after a load error. It sums the totals and numbers column 0 from 1, so
        ' the third row shows 3.
        resum_count()
        For i As Integer = 0 To dg.RowCount - 1 Step 1
            dg.Rows.Item(i).Cells(0).Value = i + 1
        Next
    End Sub

End Class
