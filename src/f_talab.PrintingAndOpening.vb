' Saves, prints, reloads and edits the lines of a voucher shown in form f_talab, with its lines
' held in dg. Button3 checks the header, calls sav, and then may print. print_out sends the saved
' lines to print_invoice7, which reads them back from table sf_talab by id_ky and builds a
' DevExpress report; ReportOnStartPrint sets its copy count from c_print. After saving, the form
' is reset and maxid_talab proposes the next fs_code. t_Open_f_talab binds the header controls and
' dg to two stored queries. Button12 and dg_CellContentClick copy the selected row into the
' edit_count and kind_prop dialogs and write the results back.
Imports System.Data.SqlClient
Imports System.IO
Imports LorbeVik.Mod2
Imports LorbeVik.mod_main
Imports LorbeVik.ModEmployees
Imports LorbeVik.DateConvertModule
Imports LorbeVik.GlobalVariables
Imports LorbeVik.FunctionsModule
Imports DevExpress.Data
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Partial Public Class f_talab
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works on SelectedRows(0) only, so when several rows are selected, only the first one in that
    ''' collection is edited; with none selected it just shows a message.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If (dg.SelectedRows.Count > 0) Then
            edit_count.Lbl1.Text = CStr(dg.SelectedRows(0).Cells("sf_k_name").Value)
            edit_count.sf_count.Text = CStr(dg.SelectedRows(0).Cells("sf_count").Value)
            edit_count.sf_sale.Text = CStr(dg.SelectedRows(0).Cells("sf_sale").Value)
            edit_count.sf_cost.Text = CStr(dg.SelectedRows(0).Cells("sf_cost").Value)
            edit_count.n_count.Text = CStr(dg.SelectedRows(0).Cells("sf_count").Value)
            edit_count.n_sf_cost.Text = CStr(dg.SelectedRows(0).Cells("sf_cost").Value)
            edit_count.sf_b_total.Text = CStr(dg.SelectedRows(0).Cells("sf_b_total").Value)
            edit_count.n_matlop.Text = CStr(dg.SelectedRows(0).Cells("matlop").Value)


            ' The value is the row's sf_cost divided by sf_count, for example 36 / 3 = 12. Val
            ' returns Double, so a zero count gives a non-finite value rather than an exception.
            edit_count.cost.Text = Val(dg.SelectedRows(0).Cells("sf_cost").Value) / Val(dg.SelectedRows(0).Cells("sf_count").Value)

            ' Hides the quantity and cost boxes and their labels before the dialog is shown, so
            ' only the fields left visible can be seen.
            edit_count.n_count.Visible = False
            edit_count.Label1.Visible = False
            edit_count.Label2.Visible = False
            edit_count.n_sf_cost.Visible = False
            edit_count.Label3.Visible = False
            edit_count.sf_sale.Visible = False
            edit_count.f.Text = "f_talab"
            edit_count.n_count.Focus()
            edit_count.n_count.SelectAll()

            If (edit_count.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                edit_count.sf_count.Text = NZ(edit_count.n_count.Text)
                edit_count.sf_cost.Text = NZ(edit_count.n_sf_cost.Text)

                ' The line's gross total is quantity times sale price, for example 4 × 2.5 = 10.
                ' CDbl throws if either box is empty or not a number.
                edit_count.sf_b_total.Text = CStr(CDbl(edit_count.sf_count.Text) * CDbl(edit_count.sf_sale.Text))
                edit_count.sf_total.Text = edit_count.sf_b_total.Text

                dg.SelectedRows(0).Cells("sf_count").Value = edit_count.sf_count.Text
                dg.SelectedRows(0).Cells("sf_sale").Value = CDbl(edit_count.sf_sale.Text)

                dg.SelectedRows(0).Cells("sf_b_total").Value = edit_count.sf_b_total.Text
                dg.SelectedRows(0).Cells("sf_cost").Value = Val(edit_count.n_sf_cost.Text)

                ' Recomputed from the cells just written, so it uses the new count and cost. For
                ' example, count 5 and cost 2 give 10.
                dg.SelectedRows(0).Cells("sf_total_cost").Value = CDbl(dg.SelectedRows(0).Cells("sf_count").Value) * CDbl(dg.SelectedRows(0).Cells("sf_cost").Value)
                dg.SelectedRows(0).Cells("matlop").Value = edit_count.n_matlop.Text

                ' Called only after every cell of the row has been written, so it sees the edited
                ' values.
                sum_all_invoice()
                ' Clears the quantity box so the next time the dialog opens it does not start with
                ' this value.
                edit_count.n_count.Text = ""
            End If
            ' The boxes hidden above stay hidden in the shared instance, which f_sale opens next.
            edit_count.Dispose()
        Else
            msgbox_f0("اختر صنف للتعديل عليه")
        End If
    End Sub

    ''' <summary>
    ''' Saving needs at least one line and a voucher kind. The kind "عهده" also needs emplo_u_nom to
    ''' be filled in; any other kind saves without it.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If dg.RowCount > 0 Then
            If String.IsNullOrEmpty(s_kind.Text) Then
                msgbox_f0("لا يمكن الحفظ بدون نوع السند")
                Exit Sub
            End If
            If s_kind.Text = "عهده" And String.IsNullOrEmpty(emplo_u_nom.Text) Then
                msgbox_f0("يجب إختيار إسم الموظف لصرف العهده")
                Exit Sub
            End If
        Else
            msgbox_f0("لا يمكن حفظ سند لا يحتوي على أصناف")
            Exit Sub
        End If
        ' The copy count is set before printing, because ReportOnStartPrint reads c_print when the
        ' print job starts.
        mod_main.c_print = GlobalVariables.u_print_count
        ' The print choice is read before sav runs, and it is used only if sav_ok shows that the
        ' save succeeded.
        Dim u_pr As Boolean = cprint.Checked
        sav()
        If Not sav_ok Then Exit Sub
        ' Printing follows the save, because print_invoice7 reads the lines from the database by
        ' id_ky.Text rather than from dg.
        If (u_pr = True) Then
            print_out()
        End If
        s_date.Text = CStr(Date.Today)
        s_date_h.Text = DateConvert(CStr(Date.Today))
        ' Button3 stores only the time of day here, while Button6 assigns the full DateTime.Now.
        Me.s_time.EditValue = DateTime.Now.TimeOfDay
        hala.Text = "new"
        hala2.Text = "جديد"
        ' Proposes the next fs_code before the other fields are cleared for the new voucher.
        maxid_talab()
        cleartxt2()
        unit_count.Text = CStr(0)
        ' Unbinds dg before Rows.Clear, because a data-bound DataGridView refuses to clear its
        ' rows directly.
        dg.DataSource = Nothing
        dg.DataMember = Nothing
        dg.Rows.Clear()
        unlok_b()
    End Sub

    Sub print_out()
        ' The comparison is exact text, so only a u_inv_s_kind_tlb equal to "طلب صرف عادي" leads
        ' to print_invoice7.
        If GlobalVariables.u_inv_s_kind_tlb = "طلب صرف عادي" Then
            Call print_invoice7()
        ElseIf GlobalVariables.u_print_kind = "سند صرف حكومي" Then

        End If
    End Sub

    Public Sub print_invoice7()

        Dim rpt As inv_netaq_t = New inv_netaq_t
        ' The header is filled only when v_hed_1_t is set. Within it, the logo is loaded only if
        ' the file at logopath exists, so a missing file simply leaves the picture empty.
        If v_hed_1_t Then
            If IO.File.Exists(logopath) = True Then
                rpt.Pic.Image = ImageCopy(logopath)
            End If

            rpt.copmpany_a.Text = copmpany_a_t
            rpt.copmpany_e.Text = copmpany_e_t
            rpt.eta.Text = eta_t
            rpt.ete.Text = ete_t
            rpt.taz.Text = taz_t
        End If

        rpt.fs_code.Text = fs_code.Text
        rpt.fs_date_h.Text = s_date_h.Text
        rpt.fs_date.Text = s_date.Text
        rpt.s_kind.Text = s_kind.Text
        rpt.sapap.Text = sapap.Text
        rpt.emplo_emplo_name.Text = emplo_emplo_name.Text
        rpt.cost_center_w_s.Text = cost_center_w_s.Text
        rpt.waset.Text = waset.Text
        rpt.user_name.Text = My.Settings.user_in
        rpt.fs_memo.Text = fs_memo.Text
        rpt.stor_name.Text = stor_name.Text

        Dim SQLstr As String = ""
        Dim ds As DataSet = New DataSet
        ' disk joins the item name and wasf with a carriage return so both show in one cell. In
        ' SQL Server, a NULL wasf makes disk NULL under the default null-concatenation setting.
        ' safii is the sale price minus sf_khasm_c.
        SQLstr = " SELECT sf_talab.oto,sf_talab.wasf ,sf_talab.fs_code, sf_talab.sf_k_code, sf_talab.sf_k_name, sf_talab.sf_k_name +  CHAR(13) + sf_talab.wasf as disk,sf_talab.sf_k_unit_name  , sf_talab.sf_count, sf_talab.sf_sale, sf_talab.sf_b_total, sf_talab.sf_khasm_p "
        SQLstr += ",sf_talab.matlop,sf_talab.sf_khasm_c,sf_talab.sf_a_total, sf_talab.sf_tax, sf_talab.sf_total, sf_talab.sf_sale - sf_talab.sf_khasm_c AS safii, kinds_units.k_unit_price3 "
        ' Because this is an inner join, a line whose code and unit name have no matching
        ' kinds_units row is left out of the report.
        SQLstr += " From sf_talab INNER JOIN dbo.kinds_units ON dbo.sf_talab.sf_k_code = dbo.kinds_units.k_code AND dbo.sf_talab.sf_k_unit_name = dbo.kinds_units.k_unit_name "
        SQLstr += " WHERE sf_talab.id_ky = @id_ky"
        ' The adapter opens and closes Conn itself, as long as Conn is closed when Fill runs.
        Dim DA As SqlDataAdapter = New SqlDataAdapter(SQLstr, Conn)
        DA.SelectCommand.Parameters.AddWithValue("@id_ky", id_ky.Text)

        ds.Clear()
        DA.Fill(ds, "sf_talab")
        rpt.DataAdapter = DA
        rpt.DataMember = "sf_talab"
        rpt.DataSource = ds

        ' The name column is bound to the joined disk field, not to sf_k_name, so the description
        ' prints under each name.
        Dim b_sf_talab4 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sf_talab.disk")
        rpt.sf_k_name.DataBindings.Add(b_sf_talab4)

        Dim b_sf_talabmatlop As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sf_talab.matlop")
        rpt.matlop.DataBindings.Add(b_sf_talabmatlop)

        Dim b_sf_talab_count As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sf_talab.sf_count")
        rpt.sf_count_sum.DataBindings.Add(b_sf_talab_count)

        Dim b_sf_talab_unit As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sf_talab.sf_k_unit_name")
        rpt.sf_k_unit_name.DataBindings.Add(b_sf_talab_unit)


        rpt.PrinterName = u_invoice_printer


        ' The handler is attached to each new report instance, so the copy count is applied to
        ' this print job.
        AddHandler rpt.PrintingSystem.StartPrint, AddressOf ReportOnStartPrint

        If tax_ok0 = False Then
        End If

        ' The report is disposed after a direct print. In the preview path the report is not
        ' disposed here.
        If p_v_t Then
            rpt.ShowPreview()
        Else
            rpt.Print()
            rpt.Dispose()
        End If
    End Sub

    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        ' c_print is taken as it stands when printing starts; Button3 sets it from u_print_count
        ' just before saving.
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub

    Sub maxid_talab()
        Try
            Dim sql As String
            ' The setting is compared as the text "True". When it matches, numbering restarts each
            ' year, because the maximum is taken only over rows whose yr is curnt_year.
            If u_separeat = "True" Then
                ' The code is converted to INT so the maximum is numeric: between "9" and "10" it
                ' picks 10, whereas a text maximum would pick "9".
                sql = "SELECT max(CONVERT(INT, fs_code)) as id FROM f_talab  where yr = @yr"
            Else
                sql = "Select max(CONVERT(INT, fs_code)) As id FROM f_talab"
            End If
            Dim reader As SqlDataReader
            Dim command As SqlCommand = New SqlCommand(sql, Conn)
            ' The parameter is added in both cases, and the query without @yr does not use it.
            command.Parameters.AddWithValue("@yr", CStr(curnt_year))
            ' Conn is opened explicitly, so it must be closed on entry. Open on an already open
            ' connection throws, which sends control to the catch block and clears fs_code.
            Conn.Open()
            reader = command.ExecuteReader()
            reader.Read()
            ' The aggregate always returns one row, so Read finds it. For example, a largest code
            ' of 41 proposes 42.
            fs_code.Text = NZ(reader("id")) + 1
            reader.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
            fs_code.Text = ""
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

    Sub t_Open_f_talab()
        Try
            Dim sdDataSet1 As DataSet = New DataSet
            ' The header is loaded from the query in SQLstr_f_talab into a new DataSet. Every
            ' control below binds to the current row of that DataSet.
            Dim sdDataAdapter1 As SqlDataAdapter = New SqlDataAdapter(SQLstr_f_talab, Conn)
            sdDataSet1.Clear()
            sdDataAdapter1.Fill(sdDataSet1, "f_talab")

            ' Bindings are added without removing old ones. Binding the same control property a
            ' second time throws, and the exception is reported by the catch blocks below.
            Me.oto.DataBindings.Add("Text", sdDataSet1, "f_talab.oto")
            Me.fs_code.DataBindings.Add("text", sdDataSet1, "f_talab.fs_code")
            Me.s_date.DataBindings.Add("text", sdDataSet1, "f_talab.fs_date")
            Me.s_time.DataBindings.Add("EditValue", sdDataSet1, "f_talab.fs_time")
            Me.stor_name.DataBindings.Add("Text", sdDataSet1, "f_talab.stor_name")
            Me.fs_ref.DataBindings.Add("Text", sdDataSet1, "f_talab.fs_ref")
            Me.fs_total.DataBindings.Add("Text", sdDataSet1, "f_talab.fs_total")
            Me.fs_tak.DataBindings.Add("Text", sdDataSet1, "f_talab.fs_tak")
            Me.fs_memo.DataBindings.Add("Text", sdDataSet1, "f_talab.fs_memo")
            Me.user_add.DataBindings.Add("Text", sdDataSet1, "f_talab.user_add")
            Me.date_add.DataBindings.Add("Text", sdDataSet1, "f_talab.date_add")
            Me.user_mod.DataBindings.Add("Text", sdDataSet1, "f_talab.user_mod")
            Me.date_mod.DataBindings.Add("Text", sdDataSet1, "f_talab.date_mod")
            Me.f_hala.DataBindings.Add("Text", sdDataSet1, "f_talab.f_hala")
            Me.id_ky.DataBindings.Add("Text", sdDataSet1, "f_talab.id_ky")
            Me.s_date_h.DataBindings.Add("text", sdDataSet1, "f_talab.fs_date_h")
            Me.stor_id.DataBindings.Add("text", sdDataSet1, "f_talab.stor_id")
            Me.emplo_u_nom.DataBindings.Add("text", sdDataSet1, "f_talab.emplo_u_nom")
            Me.emplo_emplo_name.DataBindings.Add("text", sdDataSet1, "f_talab.emplo_emplo_name")
            Me.cost_center_id.DataBindings.Add("text", sdDataSet1, "f_talab.cost_center_id")
            Me.cost_center_w_s.DataBindings.Add("text", sdDataSet1, "f_talab.cost_center_w_s")

            Me.s_kind.DataBindings.Add("text", sdDataSet1, "f_talab.s_kind")
            Me.sapap.DataBindings.Add("text", sdDataSet1, "f_talab.sapap")
            Me.talap_id_ky.DataBindings.Add("text", sdDataSet1, "f_talab.talap_id_ky")

            ' This is copied once after binding, so TotalAmount does not follow later changes to
            ' fs_total.
            TotalAmount.Text = fs_total.Text
        Catch ex As SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try

        Try
            ' dg is cleared before rebinding. DSet2 is not cleared here, so anything already in
            ' its sf_talab table stays, and Fill adds to it.
            dg.Rows.Clear()
            ' The connection is opened by hand, so the adapter leaves it open; it is closed right
            ' after Fill and again in Finally.
            Conn.Open()
            Dim sdDataAdapter2 As SqlDataAdapter = New SqlDataAdapter(SQLstr_sf_talab, Conn)
            sdDataAdapter2.Fill(DSet2, "sf_talab")
            Conn.Close()
            ' Turning off column generation keeps the designer's columns, which are mapped to
            ' result fields by name. fs_code1 and id_ky1 map to fs_code and id_ky.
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
            dg.DataSource = DSet2
            dg.DataMember = "sf_talab"

        Catch ex As SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            Conn.Close()
        End Try

        ' This runs even if either load above failed, summing whatever rows dg holds.
        unit_count.Text = CStr(Val(gerTotal(dg, 21)))
        ' The first cell of each row gets its position starting at 1, so three rows are numbered
        ' 1, 2 and 3.
        For i As Integer = 0 To dg.RowCount - 1 Step 1
            dg.Rows(i).Cells(0).Value = i + 1
        Next
    End Sub

    ''' <summary>
    ''' Does the same save and reset as Button3, but without the header checks and without printing.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        sav()
        If Not sav_ok Then Exit Sub
        s_date.Text = CStr(Date.Today)
        s_date_h.Text = DateConvert(CStr(Date.Today))
        Me.s_time.EditValue = DateTime.Now
        hala.Text = "new"
        hala2.Text = "جديد"
        maxid_talab()
        cleartxt2()
        unit_count.Text = CStr(0)
        dg.DataSource = Nothing
        dg.DataMember = Nothing
        dg.Rows.Clear()

        unlok_b()

    End Sub

    ''' <summary>
    ''' Maps function keys to buttons: F12 saves and prints, F10 saves without printing, F5 edits
    ''' the selected line, and Escape closes kind_in.
    ''' </summary>
    Private Sub f_sale_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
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
    ''' Down arrow in a non-empty k_n_nom moves to the first item of kind_in and clicks But7.
    ''' </summary>
    Private Sub k_n_nom_KeyDown(sender As Object, e As KeyEventArgs) Handles k_n_nom.KeyDown
        If e.KeyCode = Keys.Down Then
            If (k_n_nom.Text.Length > 0) Then
                ' On Error Resume Next skips any failing step, such as an empty list with no item
                ' 0, and But7 is still clicked.
                On Error Resume Next
                kind_in.Focus()
                kind_in.ListView1.Items(0).Selected = True
                kind_in.ListView1.Items(0).Focused = True
                But7.PerformClick()
            End If
        End If
    End Sub

    Private Sub dg_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dg.CellContentClick
        On Error Resume Next
        If (dg.SelectedRows.Count > 0) Then
            If (dg.Columns(e.ColumnIndex).Index = -1) Then
                Exit Sub
            End If
            kind_prop.Lbl1.Text = CStr(dg.SelectedRows(0).Cells("sf_k_name").Value)
            kind_prop.serials.Text = CStr(dg.SelectedRows(0).Cells("serials").Value)
            kind_prop.shohna.Text = CStr(dg.SelectedRows(0).Cells("shohna").Value)
            kind_prop.wasf.Text = CStr(dg.SelectedRows(0).Cells("wasf").Value)
            ' The cell holds the unit cost, as Button15 and the line totals read it.
            kind_prop.cost.Text = Val(dg.SelectedRows(0).Cells("sf_cost").Value)
            ' frm is set to "edit" before the dialog opens, so the "new" branch below runs only if
            ' the dialog changes frm.
            kind_prop.frm.Text = "edit"
            kind_prop.f.Text = "f_talab"
            If (kind_prop.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                If (kind_prop.frm.Text = "new") Then

                    ' In the "new" case the values go to the last row of dg, not to the selected
                    ' one.
                    dg.Rows((dg.RowCount - 1)).Cells("serials").Value = kind_prop.serials.Text
                    dg.Rows((dg.RowCount - 1)).Cells("shohna").Value = kind_prop.shohna.Text
                    dg.Rows((dg.RowCount - 1)).Cells("wasf").Value = kind_prop.wasf.Text
                    ' And evaluates all three tests even when an earlier one is false. The cost is
                    ' written only when serials are in use and the cost is non-empty and not zero.
                    If (u_use_serial = True) And (Not String.IsNullOrEmpty(kind_prop.cost.Text)) And (CStr(kind_prop.cost.Text) <> 0) Then
                        ' The total cost is unit cost times quantity, for example 12 × 3 = 36.
                        dg.Rows((dg.RowCount - 1)).Cells("sf_cost").Value = Val(kind_prop.cost.Text)
                        dg.Rows((dg.RowCount - 1)).Cells("sf_total_cost").Value = Val(dg.Rows((dg.RowCount - 1)).Cells("sf_count").Value) * CDbl(dg.Rows((dg.RowCount - 1)).Cells("sf_cost").Value)
                    End If
                Else
                    If (kind_prop.frm.Text = "edit") Then
                        dg.SelectedRows(0).Cells("serials").Value = kind_prop.serials.Text
                        dg.SelectedRows(0).Cells("shohna").Value = kind_prop.shohna.Text
                        dg.SelectedRows(0).Cells("wasf").Value = kind_prop.wasf.Text
                        ' Uses the same test as the "new" branch, but writes to the selected row
                        ' instead of the last one.
                        If (u_use_serial = True) And (Not String.IsNullOrEmpty(kind_prop.cost.Text)) And (CStr(kind_prop.cost.Text) <> 0) Then
                            dg.SelectedRows(0).Cells("sf_cost").Value = Val(kind_prop.cost.Text)
                            dg.SelectedRows(0).Cells("sf_total_cost").Value = Val(dg.SelectedRows(0).Cells("sf_count").Value) * CDbl(dg.SelectedRows(0).Cells("sf_cost").Value)
                        End If
                    End If
                End If
            End If
        Else
            msgbox_f0("اختر صنف للتعديل عليه")
        End If
    End Sub
End Class
