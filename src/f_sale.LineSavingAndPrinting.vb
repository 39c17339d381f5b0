' Saves the voucher's item lines from the grid `dg` to the `sf_sale` table, edits single lines
' through dialog forms, prints the voucher, and works out the next voucher number. `Button3_Click`
' drives the save path: it validates, calls `sav`, stops if `sav_failed` is set, prints through
' `print_out` and `print_invoice7`, and then resets the form for a new voucher with `maxid_sales`.
' Every database step shares the form's single `Conn`, opening and closing it around each
' statement. So each method expects the connection to be closed on entry, because opening an
' already open `SqlConnection` throws.
Imports System.IO
Imports System.Management
Imports System.Data.SqlClient
Imports LorbeVik.Mod2
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Preview
Partial Public Class f_sale
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes grid rows by their `setu` cell: "new" rows are inserted and "edit" rows are updated,
    ''' and any other value leaves the row untouched. There is no transaction. If row 3 fails, rows
    ''' 0 to 2 stay written, the loop stops, and only `sav_failed` reports it.
    ''' </summary>
    Public Sub in_sub_fatora()
        Try

            For i As Integer = 0 To dg.RowCount - 1

                ' A `setu` cell that holds Nothing compares as an empty string here, so it matches
                ' neither branch.
                If dg.Item("setu", i).Value = "new" Then

                    Dim cmd2 As String = "INSERT INTO sf_sale (" _
                    & "fs_code," _
                    & "sf_k_code," _
                    & "sf_k_name," _
                    & "sf_k_unit_name," _
                    & "sf_raseed," _
                    & "sf_count," _
                    & "sf_sale," _
                    & "sf_cost," _
                    & "serials," _
                    & "shohna," _
                    & "tot," _
                    & "wasf," _
                    & "model," _
                    & "sf_b_total," _
                    & "id_ky," _
                    & "tas_des," _
                    & "tas_ok," _
                    & "ent_ok," _
                    & "ent_des," _
                    & "sf_total_cost," _
                    & "matlop" _
                    & ")values (" _
                    & "@fs_code," _
                    & "@sf_k_code," _
                    & "@sf_k_name," _
                    & "@sf_k_unit_name," _
                    & "@sf_raseed," _
                    & "@sf_count," _
                    & "@sf_sale," _
                    & "@sf_cost," _
                    & "@serials," _
                    & "@shohna," _
                    & "@tot," _
                    & "@wasf," _
                    & "@model," _
                    & "@sf_b_total," _
                    & "@id_ky," _
                    & "@tas_des," _
                    & "@tas_ok," _
                    & "@ent_ok," _
                    & "@ent_des," _
                    & "@sf_total_cost," _
                    & "@matlop" _
                    & ")"
                    Dim cmd As SqlCommand = New SqlCommand(cmd2, Conn)
                    ' The connection is opened and closed once per inserted row rather than once
                    ' for the whole loop.
                    Conn.Open()
                    ' The header values `fs_code` and `id_ky` come from the form's text boxes, not
                    ' from the row. Every line saved in one pass therefore shares the same voucher
                    ' code and key, and `print_invoice7` later reads the lines back by that key.
                    cmd.Parameters.Add("@fs_code", SqlDbType.Int).Value = fs_code.Text
                    cmd.Parameters.Add("@sf_k_code", SqlDbType.NVarChar).Value = dg.Item("sf_k_code", i).Value
                    cmd.Parameters.Add("@sf_k_name", SqlDbType.NVarChar).Value = dg.Item("sf_k_name", i).Value
                    cmd.Parameters.Add("@sf_k_unit_name", SqlDbType.NVarChar).Value = dg.Item("sf_k_unit_name", i).Value
                    cmd.Parameters.Add("@sf_raseed", SqlDbType.Decimal).Value = dg.Item("sf_raseed", i).Value
                    cmd.Parameters.Add("@sf_count", SqlDbType.Decimal).Value = dg.Item("sf_count", i).Value
                    cmd.Parameters.Add("@sf_cost", SqlDbType.Decimal).Value = dg.Item("sf_cost", i).Value
                    cmd.Parameters.Add("@sf_total_cost", SqlDbType.Decimal).Value = dg.Item("sf_total_cost", i).Value
                    cmd.Parameters.Add("@sf_sale", SqlDbType.Decimal).Value = dg.Item("sf_sale", i).Value
                    cmd.Parameters.Add("@sf_b_total", SqlDbType.Decimal).Value = dg.Item("sf_b_total", i).Value
                    cmd.Parameters.Add("@serials", SqlDbType.NVarChar).Value = dg.Item("serials", i).Value
                    cmd.Parameters.Add("@shohna", SqlDbType.NVarChar).Value = dg.Item("shohna", i).Value
                    cmd.Parameters.Add("@tot", SqlDbType.NVarChar).Value = dg.Item("tot", i).Value
                    cmd.Parameters.Add("@model", SqlDbType.NVarChar).Value = dg.Item("model", i).Value
                    cmd.Parameters.Add("@wasf", SqlDbType.NVarChar).Value = dg.Item("wasf", i).Value
                    cmd.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
                    ' New lines always start with both description fields set to "no" and both
                    ' flags set to False.
                    cmd.Parameters.Add("@tas_des", SqlDbType.NVarChar).Value = "no"
                    cmd.Parameters.Add("@tas_ok", SqlDbType.Bit).Value = False
                    cmd.Parameters.Add("@ent_des", SqlDbType.NVarChar).Value = "no"
                    cmd.Parameters.Add("@ent_ok", SqlDbType.Bit).Value = False
                    cmd.Parameters.Add("@matlop", SqlDbType.Decimal).Value = dg.Item("matlop", i).Value

                    cmd.ExecuteNonQuery()
                    Conn.Close()

                ElseIf dg.Item("setu", i).Value = "edit" Then
                    ' Updated rows are matched on the grid's `oto_sf` cell, so an "edit" row must
                    ' carry the database id it was loaded with.
                    Dim mycomm As New SqlCommand

                    With mycomm
                        .Connection = Conn
                        .CommandType = CommandType.Text
                        .CommandText = "UPDATE sf_sale SET 
                                    sf_count=@sf_count" _
                                    & ",sf_sale=@sf_sale" _
                                    & ",sf_b_total=@sf_b_total" _
                                    & ",sf_khasm_p=@sf_khasm_p" _
                                    & ",sf_khasm_c=@sf_khasm_c" _
                                    & ",sf_a_total=@sf_a_total" _
                                    & ",sf_tax=@sf_tax" _
                                    & ",sf_total=@sf_total" _
                                    & ",sf_cost=@sf_cost" _
                                    & ",sf_reph=@sf_reph" _
                                    & ",serials=@serials" _
                                    & ",shohna=@shohna" _
                                    & ",model=@model" _
                                    & ",wasf=@wasf" _
                                    & ",sf_total_cost=@sf_total_cost" _
                               & ",matlop=@matlop" _
                                    & ",shamel=@shamel " _
                             & "WHERE oto=@oto"
                        ' `If(value, "")` swaps a Nothing cell for an empty string before
                        ' `AddWithValue` infers the parameter type. A DBNull cell is not Nothing
                        ' and is passed through as it is.
                        .Parameters.AddWithValue("@sf_count", If(dg.Item("sf_count", i).Value, ""))
                        .Parameters.AddWithValue("@sf_sale", If(dg.Item("sf_sale", i).Value, ""))
                        .Parameters.AddWithValue("@sf_b_total", If(dg.Item("sf_b_total", i).Value, ""))
                        .Parameters.AddWithValue("@sf_khasm_p", If(dg.Item("sf_khasm_p", i).Value, ""))
                        .Parameters.AddWithValue("@sf_khasm_c", If(dg.Item("sf_khasm_c", i).Value, ""))
                        .Parameters.AddWithValue("@sf_a_total", If(dg.Item("sf_a_total", i).Value, ""))
                        .Parameters.AddWithValue("@sf_tax", If(dg.Item("sf_tax", i).Value, ""))
                        .Parameters.AddWithValue("@sf_total", If(dg.Item("sf_total", i).Value, ""))
                        .Parameters.AddWithValue("@sf_cost", If(dg.Item("sf_cost", i).Value, ""))
                        .Parameters.AddWithValue("@sf_reph", If(dg.Item("sf_reph", i).Value, ""))
                        .Parameters.AddWithValue("@serials", If(dg.Item("serials", i).Value, ""))
                        .Parameters.AddWithValue("@shohna", If(dg.Item("shohna", i).Value, ""))
                        .Parameters.AddWithValue("@model", If(dg.Item("model", i).Value, ""))
                        .Parameters.AddWithValue("@wasf", If(dg.Item("wasf", i).Value, ""))
                        .Parameters.AddWithValue("@sf_total_cost", If(dg.Item("sf_total_cost", i).Value, ""))
                        .Parameters.AddWithValue("@matlop", If(dg.Item("matlop", i).Value, ""))
                        .Parameters.AddWithValue("@shamel", If(dg.Item("shamel", i).Value, ""))
                        .Parameters.AddWithValue("@oto", If(dg.Item("oto_sf", i).Value, ""))
                        Conn.Open()
                        .ExecuteNonQuery()

                        Conn.Close()
                    End With
                End If
            Next

        Catch
            ' Any exception in any row lands here. The flag is the only signal callers get, and
            ' `Button3_Click` checks it before printing or clearing the form.
            sav_failed = True
        Finally
            ' Closing again in `Finally` covers a failure between `Open` and the in-loop `Close`.
            Conn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Copies the voucher total and both discount fields into `f_sumery`. `Val` turns non-numeric
    ''' text into 0, and reads "12abc" as 12.
    ''' </summary>
    Private Sub Button37_Click(sender As Object, e As EventArgs)
        f_sumery.fs_total.Text = Val(fs_total.Text)
        f_sumery.fs_khasm_p.Text = Val(fs_khasm_p.Text)
        f_sumery.fs_khasm_c.Text = Val(fs_tak.Text)
        f_sumery.Show()
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ' With `On Error Resume Next`, a failing assignment, such as a cell value that cannot
        ' convert to text, is skipped silently, and the handler keeps going.
        On Error Resume Next
        If dg.SelectedRows.Count > 0 Then
            kind_prop.Lbl1.Text = dg.SelectedRows(0).Cells("sf_k_name").Value
            kind_prop.serials.Text = dg.SelectedRows(0).Cells("serials").Value
            kind_prop.shohna.Text = dg.SelectedRows(0).Cells("shohna").Value
            kind_prop.wasf.Text = dg.SelectedRows(0).Cells("wasf").Value
            kind_prop.cost.Text = Val(dg.SelectedRows(0).Cells("sf_cost").Value)

            ' `frm` and `f` tell the shared `kind_prop` dialog that it is editing a line for this
            ' form.
            kind_prop.frm.Text = "edit"
            kind_prop.f.Text = "f_sale"
            If kind_prop.ShowDialog = Windows.Forms.DialogResult.OK Then
                dg.SelectedRows(0).Cells("serials").Value = kind_prop.serials.Text
                dg.SelectedRows(0).Cells("shohna").Value = kind_prop.shohna.Text
                dg.SelectedRows(0).Cells("wasf").Value = kind_prop.wasf.Text
                ' The cost is written back only when serial tracking is on and the dialog returns
                ' a non-empty, non-zero cost. Otherwise the row keeps its old cost.
                If GlobalVariables.u_use_serial AndAlso Not String.IsNullOrEmpty(kind_prop.cost.Text) AndAlso kind_prop.cost.Text <> 0 Then
                    dg.SelectedRows(0).Cells("sf_cost").Value = Val(kind_prop.cost.Text)
                    ' The line cost is recomputed from the new unit cost; for example, 12.5 × 4 in
                    ' `sf_count` gives 50 in `sf_total_cost`.
                    dg.SelectedRows(0).Cells("sf_total_cost").Value = dg.SelectedRows(0).Cells("sf_cost").Value * dg.SelectedRows(0).Cells("sf_count").Value
                End If
            End If
        Else
            Mod2.msgbox_f0("اختر صنف للتعديل عليه")
        End If
    End Sub

    ''' <summary>
    ''' Opens `edit_count` to change the selected line's quantity, cost and `matlop`, then
    ''' recomputes the line totals.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If dg.SelectedRows.Count > 0 Then
            edit_count.Lbl1.Text = dg.SelectedRows(0).Cells("sf_k_name").Value
            edit_count.sf_count.Text = dg.SelectedRows(0).Cells("sf_count").Value
            edit_count.sf_sale.Text = dg.SelectedRows(0).Cells("sf_sale").Value
            edit_count.sf_cost.Text = dg.SelectedRows(0).Cells("sf_cost").Value
            edit_count.n_count.Text = dg.SelectedRows(0).Cells("sf_count").Value
            edit_count.n_sf_cost.Text = dg.SelectedRows(0).Cells("sf_cost").Value
            edit_count.sf_b_total.Text = dg.SelectedRows(0).Cells("sf_b_total").Value
            edit_count.n_matlop.Text = dg.SelectedRows(0).Cells("matlop").Value
            ' Works out the per-unit figure as cost ÷ count; for example, 30 ÷ 3 gives 10. With a
            ' count of 0 the `Double` division gives Infinity or NaN rather than throwing.
            edit_count.cost.Text = Val(dg.SelectedRows(0).Cells("sf_cost").Value) / Val(dg.SelectedRows(0).Cells("sf_count").Value)

            edit_count.f.Text = "f_sale"
            edit_count.n_count.Focus()
            edit_count.n_count.SelectAll()
            If edit_count.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' `NZ` is applied to the edited quantity and cost before they are used in the
                ' arithmetic below.
                edit_count.sf_count.Text = NZ(edit_count.n_count.Text)
                edit_count.sf_cost.Text = NZ(edit_count.n_sf_cost.Text)
                ' Multiplies the two text values through VB's implicit numeric conversion; for
                ' example, "3" × "15" gives 45, which becomes both `sf_b_total` and `sf_total`.
                edit_count.sf_b_total.Text = edit_count.sf_count.Text * edit_count.sf_sale.Text
                edit_count.sf_total.Text = edit_count.sf_b_total.Text

                dg.SelectedRows(0).Cells("sf_count").Value = edit_count.sf_count.Text
                dg.SelectedRows(0).Cells("sf_sale").Value = CDbl(edit_count.sf_sale.Text)
                dg.SelectedRows(0).Cells("sf_b_total").Value = edit_count.sf_b_total.Text
                dg.SelectedRows(0).Cells("sf_cost").Value = Val(edit_count.n_sf_cost.Text)
                ' The total cost is recomputed from the cells just written; for example, count 3
                ' and cost 10 give 30.
                dg.SelectedRows(0).Cells("sf_total_cost").Value = CDbl(dg.SelectedRows(0).Cells("sf_count").Value) * CDbl(dg.SelectedRows(0).Cells("sf_cost").Value)
                dg.SelectedRows(0).Cells("matlop").Value = edit_count.n_matlop.Text
                ' `sum_all_invoice` runs only after every cell of the row is updated, so it sees
                ' the new values.
                sum_all_invoice()

                edit_count.n_count.Text = ""
            End If
        Else
            Mod2.msgbox_f0("اختر صنف للتعديل عليه")
        End If
    End Sub
    ''' <summary>
    ''' Saves the voucher. Saving needs at least one line and a voucher kind, and the custody kind
    ''' also needs an employee name.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If dg.RowCount > 0 Then
            If String.IsNullOrEmpty(s_kind.Text) Then
                Mod2.msgbox_f0("لا يمكن الحفظ بدون نوع السند")
                Exit Sub
            ElseIf s_kind.Text = "عهده" And String.IsNullOrEmpty(emplo_u_nom.Text) Then
                Mod2.msgbox_f0("يجب إختيار إسم الموظف لصرف العهده")
                Exit Sub
            End If
        Else
            Mod2.msgbox_f0("لا يمكن حفظ سند لا يحتوي على أصناف")
            Exit Sub
        End If
        ' The copy count is taken from the global setting before printing; `ReportOnStartPrint`
        ' reads `c_print` when the print job starts.
        c_print = GlobalVariables.u_print_count
        ' The print choice is captured before `sav` runs, so it reflects the checkbox as the user
        ' left it.
        Dim yes_print As Boolean = cprint.Checked
        sav()
        ' On a failed save the form keeps its data, so the user can retry without re-entering
        ' lines.
        If sav_failed Then Exit Sub
        If yes_print Then print_out()
        ' After a successful save the form is reset for a new voucher: today's date and time,
        ' "new" state, the next code, and an empty grid.
        s_date.Text = Date.Today
        s_date_h.Text = DateConvert(Date.Today)
        s_time.EditValue = DateTime.Now.TimeOfDay
        hala.Text = "new"
        hala2.Text = "جديد"
        maxid_sales()
        cleartxt2()
        unit_count.Text = 0

        ' The grid is unbound before `Rows.Clear`, so clearing works whether or not it had been
        ' bound to a data source.
        dg.DataSource = Nothing
        dg.DataMember = Nothing
        dg.Rows.Clear()
        unlok_b()
    End Sub

    Public Sub print_out()

        ' Only the ordinary disbursement voucher kind leads to `print_invoice7`.
        If GlobalVariables.u_print_kind = "سند صرف عادي" Then
            print_invoice7()
        ElseIf GlobalVariables.u_print_kind = "سند صرف حكومي" Then
        End If
    End Sub


    ''' <summary>
    ''' Builds the `inv_netaq` report. Header labels come from the form, and the line rows are read
    ''' back from `sf_sale` by `id_ky`, so the lines must be saved before this runs.
    ''' </summary>
    Public Sub print_invoice7()
        Dim report2 As New inv_netaq
        If GlobalVariables.v_hed_1_t = True Then
            ' The logo is loaded only if the file exists; otherwise the picture box stays as the
            ' report defines it.
            If File.Exists(GlobalVariables.logopath) Then
                report2.Pic.Image = ImageCopy(GlobalVariables.logopath)
            End If
            report2.copmpany_a.Text = GlobalVariables.copmpany_a_t
            report2.copmpany_e.Text = GlobalVariables.copmpany_e_t
            report2.eta.Text = GlobalVariables.eta_t
            report2.ete.Text = GlobalVariables.ete_t
            report2.taz.Text = GlobalVariables.taz_t
        End If

        report2.fs_code.Text = fs_code.Text
        report2.fs_date_h.Text = s_date_h.Text
        report2.fs_date.Text = s_date.Text
        report2.sf_b_total_sum.Text = fs_total.Text
        report2.s_kind.Text = s_kind.Text
        report2.sapap.Text = sapap.Text
        report2.emplo_emplo_name.Text = emplo_emplo_name.Text
        report2.cost_center_w_s.Text = cost_center_w_s.Text
        report2.waset.Text = waset.Text
        report2.user_name.Text = My.Settings.user_in
        report2.fs_memo.Text = fs_memo.Text
        report2.stor_name.Text = stor_name.Text
        ' `s_taz` is filled by `DLookup2` from the `prop` table.
        report2.s_taz.Text = DLookup2("sarf_taz", "prop")

        Dim sql2 As String = ""
        Dim ds1 As New DataSet
        ' `disk` joins the item name and description with `CHAR(13)`, so the description prints on
        ' its own line under the name.
        sql2 = " SELECT oto,wasf ,fs_code, sf_k_code, sf_k_name," _
              & " sf_k_name +  CHAR(13) + wasf as disk," _
              & "sf_k_unit_name  , sf_count, sf_sale, sf_b_total, sf_khasm_p "

        ' `safii` is the sale price minus `sf_khasm_c`; for example, 100 − 15 gives 85.
        sql2 &= ",matlop,sf_khasm_c,sf_a_total, sf_tax, sf_total, sf_sale - sf_khasm_c AS safii "
        sql2 &= " From sf_sale "
        sql2 &= " WHERE id_ky =@id_ky"
        Dim da2 As New SqlDataAdapter(sql2, Conn)
        ' The lines are filtered by the same `id_ky` that `in_sub_fatora` stored with every line.
        da2.SelectCommand.Parameters.AddWithValue("@id_ky", id_ky.Text)
        ds1.Clear()
        da2.Fill(ds1, "sf_sale")
        report2.DataAdapter = da2
        report2.DataMember = "sf_sale"
        report2.DataSource = ds1
        ' Each `XRBinding` ties a report label to a column of the filled `sf_sale` table. The
        ' count and line-total columns are bound twice, once for the row label and once for its
        ' sum label.
        Dim band1ds As New XRBinding("Text", ds1, "sf_sale.disk")
        report2.sf_k_name.DataBindings.Add(band1ds)
        Dim band10ds As New XRBinding("Text", ds1, "sf_sale.matlop")
        report2.matlop.DataBindings.Add(band10ds)
        Dim band2ds As New XRBinding("Text", ds1, "sf_sale.sf_count")
        report2.sf_count.DataBindings.Add(band2ds)
        Dim band2dsd As New XRBinding("Text", ds1, "sf_sale.sf_count")
        report2.sf_count_sum.DataBindings.Add(band2dsd)
        Dim band3ds As New XRBinding("Text", ds1, "sf_sale.sf_k_unit_name")
        report2.sf_k_unit_name.DataBindings.Add(band3ds)
        Dim band6ds As New XRBinding("Text", ds1, "sf_sale.sf_sale")
        report2.sf_sale.DataBindings.Add(band6ds)
        Dim band7ds As New XRBinding("Text", ds1, "sf_sale.sf_b_total")
        report2.sf_b_total.DataBindings.Add(band7ds)
        Dim band7dss As New XRBinding("Text", ds1, "sf_sale.sf_b_total")
        report2.sf_b_total_sum.DataBindings.Add(band7dss)
        report2.PrinterName = GlobalVariables.u_invoice_printer
        ' The handler applies `c_print` as the copy count when the print job starts.
        AddHandler report2.PrintingSystem.StartPrint, AddressOf ReportOnStartPrint
        If GlobalVariables.tax_ok0 = False Then
        End If

        ' In preview mode the report is shown and left undisposed, since the viewer still uses it.
        ' Direct printing disposes it at once.
        If GlobalVariables.p_v_t = True Then
            report2.ShowPreview()
        Else
            report2.Print()
            report2.Dispose()
        End If
    End Sub
    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As PrintDocumentEventArgs)
        ' `CShort` throws an `OverflowException` if `c_print` exceeds 32767.
        e.PrintDocument.PrinterSettings.Copies = CShort(c_print)
    End Sub
    ''' <summary>
    ''' Puts the next voucher code into `fs_code`, either across all vouchers or only within the
    ''' current year.
    ''' </summary>
    Public Sub maxid_sales()
        Try
            Dim sqlCm5 As String
            If GlobalVariables.u_separeat Then
                ' `CONVERT(INT, ...)` makes `MAX` numeric, so "100" beats "99"; a plain text `MAX`
                ' would pick "99".
                sqlCm5 = "SELECT max(CONVERT(INT, fs_code)) as id FROM f_sale  where yr =@yr"
            Else
                sqlCm5 = "Select max(CONVERT(INT, fs_code)) As id FROM f_sale"
            End If
            Dim cmd2 As New SqlCommand(sqlCm5, Conn)
            ' The `@yr` parameter is added in both cases, and the query without a year filter does
            ' not use it.
            cmd2.Parameters.AddWithValue("@yr", CStr(GlobalVariables.curnt_year))

            Dim dr2 As SqlDataReader
            Conn.Open()
            dr2 = cmd2.ExecuteReader()
            dr2.Read()
            ' With no matching rows `MAX` returns NULL, which passes through `NZ` before adding 1;
            ' for example, a highest code of 157 gives 158.
            fs_code.Text = NZ(dr2("id")) + 1
            dr2.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
            ' On failure the code box is left empty instead of holding a stale number.
            fs_code.Text = ""
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

End Class
