' Manages an inventory count document with two item grids: dg holds the counted items and dg_ent
' holds a second item list whose money total is pushed back into dg's first row. t_Open_entag
' loads an existing document by binding the header fields to one query and filling both grids from
' two more. Edits made through the edit_count dialog and row deletes recompute the totals through
' re_sum_gard and re_sum_gard_ent. The save buttons call sav and then reset the form to a new
' document numbered by maxid_entag. print_invoice2 builds a report preview from the saved rows,
' and every database step opens and closes the shared Conn.
Imports DevExpress.XtraReports.UI

Partial Public Class entag
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the first selected row into the edit_count dialog. On OK, it writes the new count
    ''' back and derives the row's figures from it, then refreshes the footer totals; with no row
    ''' selected it only shows a prompt.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs)
        If dg.SelectedRows.Count > 0 Then
            My.Forms.edit_count.Lbl1.Text = dg.SelectedRows(0).Cells("sf_k_name").Value
            My.Forms.edit_count.sf_count.Text = dg.SelectedRows(0).Cells("sf_count").Value
            My.Forms.edit_count.sf_cost.Visible = False
            My.Forms.edit_count.sf_total.Text = dg.SelectedRows(0).Cells("sf_total").Value
            My.Forms.edit_count.n_count.Text = dg.SelectedRows(0).Cells("sf_count").Value
            My.Forms.edit_count.n_sf_cost.Text = dg.SelectedRows(0).Cells("sf_cost").Value
            My.Forms.edit_count.f.Text = "entag"
            If My.Forms.edit_count.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' NZ is applied to the typed count before it becomes the row's count.
                My.Forms.edit_count.sf_count.Text = NZ(My.Forms.edit_count.n_count.Text)
                My.Forms.edit_count.sf_cost.Visible = False
                My.Forms.edit_count.sf_total.Text = My.Forms.edit_count.sf_count.Text * My.Forms.edit_count.sf_cost.Text
                dg.SelectedRows(0).Cells("sf_count").Value = My.Forms.edit_count.sf_count.Text
                ' added is the counted quantity minus the recorded balance; e.g. count 12 against
                ' sf_raseed 10 gives 2, and a count below the balance gives a negative value.
                dg.SelectedRows(0).Cells("added").Value = dg.SelectedRows(0).Cells("sf_count").Value - dg.SelectedRows(0).Cells("sf_raseed").Value
                ' sf_total values only the difference: with added 2 and sf_cost 5 it is 10, while
                ' sf_total_rel below values the whole count, 12 × 5 = 60.
                dg.SelectedRows(0).Cells("sf_total").Value = dg.SelectedRows(0).Cells("added").Value * dg.SelectedRows(0).Cells("sf_cost").Value

                dg.SelectedRows(0).Cells("sf_total_rel").Value = dg.SelectedRows(0).Cells("sf_count").Value * dg.SelectedRows(0).Cells("sf_cost").Value
                re_sum_gard()
                ' Clears the dialog's entry box after the values are copied to the grid.
                My.Forms.edit_count.n_count.Text = ""
            End If
        Else
            msgbox_f0("اختر صنف للتعديل عليه")
        End If
    End Sub
    ''' <summary>
    ''' Refreshes the footer fields from dg using gerTotal by column position (8, 19 and 5), so
    ''' reordering dg's columns changes what is summed. The "#.00" format always gives two decimals
    ''' and drops a leading zero, so 12.5 shows as "12.50" and 0 shows as ".00".
    ''' </summary>
    Public Sub re_sum_gard()
        fs_total.Text = Val(gerTotal(dg, 8)).ToString("#.00")
        TotalAmount.Text = Val(gerTotal(dg, 8)).ToString("#.00")
        fs_safi.Text = Val(gerTotal(dg, 19)).ToString("#.00")
        unit_count.Text = Val(gerTotal(dg, 5))
    End Sub
    ''' <summary>
    ''' Same refresh for dg_ent, then pushes the dg_ent money total into dg. On Error Resume Next
    ''' lets the remaining lines run even if one fails, for example when dg has no rows.
    ''' </summary>
    Public Sub re_sum_gard_ent()
        On Error Resume Next
        fs_total_ent.Text = Val(gerTotal(dg_ent, 8)).ToString("#.00")
        TotalAmount_ent.Text = Val(gerTotal(dg_ent, 8)).ToString("#.00")
        fs_safi_ent.Text = Val(gerTotal(dg_ent, 19)).ToString("#.00")
        unit_count_ent.Text = Val(gerTotal(dg_ent, 5))

        ' Spreads the dg_ent total over the added quantity of dg's first row as a unit cost; e.g.
        ' a total of 300 over added 6 gives sf_cost 50.
        dg.Rows("0").Cells("sf_cost").Value = TotalAmount_ent.Text / dg.Rows("0").Cells("added").Value
        dg.Rows("0").Cells("sf_total").Value = TotalAmount_ent.Text
        ' Overwrites the TotalAmount that re_sum_gard set from dg, so after this call the
        ' displayed amount is the dg_ent total.
        TotalAmount.Text = TotalAmount_ent.Text
    End Sub
    ''' <summary>
    ''' Opens the f_sumery dialog modally, seeded with the current total and the value of
    ''' fs_khasm_p.
    ''' </summary>
    Private Sub fs_khasm_c_Click(sender As Object, e As EventArgs)
        My.Forms.f_sumery.fs_total.Text = fs_total.Text
        My.Forms.f_sumery.fs_khasm_p.Text = fs_khasm_p.Text
        My.Forms.f_sumery.ShowDialog()
    End Sub
    Private Sub Button39_Click(sender As Object, e As EventArgs)
        My.Forms.f_sumery.fs_total.Text = fs_total.Text
        My.Forms.f_sumery.ShowDialog()
    End Sub
    ''' <summary>
    ''' F12 target. Saving requires both a count kind and a store name. If sav reports failure
    ''' through sav_ok, the form is left as it was so nothing typed is lost.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If String.IsNullOrEmpty(entag_kind.Text) Or String.IsNullOrEmpty(stor_name_ent.Text) Then
            msgbox_f0("يجب اختيار اسم المخزن ونوع الجرد قبل الحفظ")
        Else
            sav()
            If Not sav_ok Then Exit Sub
            ' The reset order below sets the date and time, marks the form as new, takes the next
            ' document number, clears the text fields, and then empties both grids.
            s_date.Text = Date.Today
            s_date_h.Text = DateConvert(Date.Today)
            s_time.EditValue = DateTime.Now
            hala.Text = "new"
            hala2.Text = "جديد"
            maxid_entag()
            cleartxt2()
            unit_count.Text = 0
            unit_count_ent.Text = 0
            ' DataSource and DataMember are cleared before Rows.Clear because a WinForms grid that
            ' is still data-bound does not allow its rows to be cleared directly.
            dg.DataSource = Nothing
            dg.DataMember = Nothing
            dg.Rows.Clear()
            dg_ent.DataSource = Nothing
            dg_ent.DataMember = Nothing
            dg_ent.Rows.Clear()
            unlok_b()
        End If
    End Sub
    ''' <summary>
    ''' Builds the A4 count report for the document whose key is in id_ky, so the rows printed are
    ''' the saved rows of sub_entag1, not unsaved edits in dg. The logo is loaded only when the file
    ''' at logopath exists, and no error is raised when it does not.
    ''' </summary>
    Sub print_invoice2()
        Dim rpt As New gard_a4
        Dim imgLoc As System.Drawing.Image
        If System.IO.File.Exists(logopath) Then
            imgLoc = System.Drawing.Image.FromFile(logopath)
            rpt.Pic.Image = imgLoc
        End If
        rpt.copmpany.Text = copmpany_a_t
        rpt.et1.Text = eta_t
        rpt.fs_code.Text = fs_code.Text
        rpt.fs_date.Text = s_date.Text
        rpt.stor_name.Text = stor_name_ent.Text
        rpt.user_name.Text = My.Settings.user_in
        rpt.fs_memo.Text = fs_memo.Text
        Dim sql As String = ""
        Dim ds As New DataSet
        sql = "SELECT * from sub_entag1  "
        sql = sql & " WHERE id_ky = @id_ky"
        Dim da As New SqlClient.SqlDataAdapter(sql, Conn)
        da.SelectCommand.Parameters.AddWithValue("@id_ky", id_ky.Text)
        ds.Clear()
        ' The rows are loaded into a dataset table named sub_gard, and every binding below must
        ' use that name rather than the database table name.
        da.Fill(ds, "sub_gard")
        rpt.DataAdapter = da
        rpt.DataMember = "sub_gard"
        rpt.DataSource = ds
        Dim sf_k_name As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_gard.sf_k_name")
        rpt.sf_k_name.DataBindings.Add(sf_k_name)
        Dim sf_k_unit_name As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_gard.sf_k_unit_name")
        rpt.sf_k_unit_name.DataBindings.Add(sf_k_unit_name)
        Dim sf_raseed As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_gard.sf_raseed")
        rpt.sf_raseed.DataBindings.Add(sf_raseed)
        Dim sf_count As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_gard.sf_count")
        rpt.sf_count.DataBindings.Add(sf_count)
        Dim Added As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_gard.added")
        rpt.Added.DataBindings.Add(Added)
        Dim sf_cost As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_gard.sf_cost")
        rpt.sf_cost.DataBindings.Add(sf_cost)
        Dim sf_total As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_gard.sf_total")
        rpt.sf_total.DataBindings.Add(sf_total)
        ' The t_ controls are bound to the same columns as the detail fields; what they print, per
        ' row or summed, depends on the band that holds them in the report layout.
        Dim t_sf_raseed As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_gard.sf_raseed")
        rpt.t_sf_raseed.DataBindings.Add(t_sf_raseed)
        Dim t_sf_count As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_gard.sf_count")
        rpt.t_sf_count.DataBindings.Add(t_sf_count)
        Dim t_Added As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_gard.added")
        rpt.t_Added.DataBindings.Add(t_Added)
        Dim t_sf_total As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_gard.sf_total")
        rpt.t_sf_total.DataBindings.Add(t_sf_total)
        rpt.PrinterName = u_invoice_printer
        ' The copy count cannot be set until the print job starts, so it is applied in
        ' ReportOnStartPrint when the user prints from the preview.
        AddHandler rpt.PrintingSystem.StartPrint, AddressOf ReportOnStartPrint
        rpt.ShowPreview()
    End Sub

    ''' <summary>
    ''' Applies c_print as the copy count, which Button5 sets from u_print_count before it opens the
    ''' preview.
    ''' </summary>
    Private Sub ReportOnStartPrint(sender As Object, e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub
    ''' <summary>
    ''' Puts the next document number in fs_code: one above the highest existing code, counted
    ''' within curnt_year when u_separeat is set and across all documents otherwise. CONVERT(INT, …)
    ''' compares the codes as numbers, so "10" ranks above "9"; e.g. a maximum of 41 yields 42.
    ''' </summary>
    Sub maxid_entag()
        Try
            Dim daystr As String
            If u_separeat = True Then
                daystr = "SELECT max(CONVERT(INT, fs_code)) as id FROM entag  where yr = @yr"
            Else
                daystr = "Select max(CONVERT(INT, fs_code)) As id FROM entag"
            End If
            Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(daystr, Conn)
            If u_separeat = True Then
                cmd.Parameters.AddWithValue("@yr", CStr(curnt_year))
            End If
            Conn.Open()
            Dim theReader As SqlClient.SqlDataReader = cmd.ExecuteReader()
            theReader.Read()
            ' MAX returns NULL when no rows match (an empty table or a new year), and the value
            ' goes through NZ before 1 is added.
            fs_code.Text = (NZ(theReader.Item("id")) + 1)
            theReader.Close()
            Conn.Close()
        Catch ex As Exception
            ' On any failure the connection is closed and fs_code is left empty, so the form shows
            ' no number instead of a wrong one.
            Conn.Close()
            fs_code.Text = ""
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub
    ''' <summary>
    ''' Loads one document using the SQL held in SQLstr_entag, SQLstr_sub_entag1 and
    ''' SQLstr_sub_entag2. The header controls are bound to the first query, dg is filled from the
    ''' second and dg_ent from the third. Each part has its own Try, so a failure in one still lets
    ''' the others load.
    ''' </summary>
    Sub t_Open_entag()

        Try
            Dim ds As New DataSet
            Dim da As New SqlClient.SqlDataAdapter(SQLstr_entag, Conn)
            ds.Clear()
            da.Fill(ds, "entag")
            oto.DataBindings.Add("Text", ds, "entag.oto")
            fs_code.DataBindings.Add("text", ds, "entag.fs_code")
            s_date.DataBindings.Add("text", ds, "entag.fs_date")
            s_time.DataBindings.Add("EditValue", ds, "entag.fs_time")
            stor_name.DataBindings.Add("Text", ds, "entag.stor_name")
            fs_total.DataBindings.Add("Text", ds, "entag.fs_total")
            fs_safi.DataBindings.Add("Text", ds, "entag.fs_safi")
            fs_khasm_p.DataBindings.Add("Text", ds, "entag.fs_khasm_p")
            fs_tak.DataBindings.Add("Text", ds, "entag.fs_tak")
            fs_reph.DataBindings.Add("Text", ds, "entag.fs_reph")
            fs_memo.DataBindings.Add("Text", ds, "entag.fs_memo")
            user_add.DataBindings.Add("Text", ds, "entag.user_add")
            date_add.DataBindings.Add("Text", ds, "entag.date_add")
            user_mod.DataBindings.Add("Text", ds, "entag.user_mod")
            date_mod.DataBindings.Add("Text", ds, "entag.date_mod")
            id_ky.DataBindings.Add("Text", ds, "entag.id_ky")
            fs_code_sale.DataBindings.Add("Text", ds, "entag.fs_code_sale")
            fs_date_sale.DataBindings.Add("Text", ds, "entag.fs_date_sale")
            id_ky_sale.DataBindings.Add("Text", ds, "entag.id_ky_sale")

            fs_total_ent.DataBindings.Add("Text", ds, "entag.fs_total_ent")
            stor_name_ent.DataBindings.Add("Text", ds, "entag.stor_name_ent")
            ac_name0.DataBindings.Add("Text", ds, "entag.ac_name")
            ac_code0.DataBindings.Add("Text", ds, "entag.ac_code")
            entag_kind.DataBindings.Add("Text", ds, "entag.entag_kind")
            s_date_h.DataBindings.Add("Text", ds, "entag.fs_date_h")
            stor_id.DataBindings.Add("Text", ds, "entag.stor_id")

            stor_id_to.DataBindings.Add("Text", ds, "entag.stor_id_to")

            ' The totals fields are copied from the bound values only once here; later grid edits
            ' change them through re_sum_gard and re_sum_gard_ent.
            TotalAmount.Text = fs_total.Text
            TotalAmount_ent.Text = fs_total_ent.Text

        Catch SQLex As SqlClient.SqlException
            MsgBox(SQLex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        Try
            dg.Rows.Clear()
            Conn.Open()
            Dim da3 As New SqlClient.SqlDataAdapter(SQLstr_sub_entag1, Conn)
            da3.Fill(DSet2, "sub_entag1")
            Conn.Close()

            ' With automatic columns off, the grid's existing columns are bound to data columns by
            ' name. Note that fs_code1 maps to fs_code and id_ky1 maps to id_ky.
            dg.AutoGenerateColumns = False
            dg.Columns("sf_k_code").DataPropertyName = "sf_k_code"
            dg.Columns("sf_k_name").DataPropertyName = "sf_k_name"
            dg.Columns("sf_k_unit_name").DataPropertyName = "sf_k_unit_name"
            dg.Columns("sf_raseed").DataPropertyName = "sf_raseed"
            dg.Columns("sf_count").DataPropertyName = "sf_count"
            dg.Columns("added").DataPropertyName = "added"
            dg.Columns("sf_total").DataPropertyName = "sf_total"
            dg.Columns("sf_cost").DataPropertyName = "sf_cost"
            dg.Columns("serials").DataPropertyName = "serials"
            dg.Columns("shohna").DataPropertyName = "shohna"
            dg.Columns("tot").DataPropertyName = "tot"
            dg.Columns("fs_code1").DataPropertyName = "fs_code"
            dg.Columns("edit").DataPropertyName = "edit"
            dg.Columns("model").DataPropertyName = "model"
            dg.Columns("wasf").DataPropertyName = "wasf"
            dg.Columns("id_ky1").DataPropertyName = "id_ky"
            dg.Columns("sf_total_rel").DataPropertyName = "sf_total_rel"

            dg.DataSource = DSet2
            dg.DataMember = "sub_entag1"
        Catch SQLex As SqlClient.SqlException
            MsgBox(SQLex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            Conn.Close()
        End Try

        ' Runs after the Try blocks, so it sums whatever dg holds even if the load failed.
        unit_count.Text = Val(gerTotal(dg, 5))

        ' Numbers the first column 1 to N as a display sequence after binding; it is not stored
        ' data.
        For i As Integer = 0 To dg.RowCount - 1
            dg.Rows(i).Cells(0).Value = i + 1
        Next
        ' Mirrors the dg load for dg_ent, using DSet22 and the _ent column names.
        Try
            dg_ent.Rows.Clear()
            Conn.Open()
            Dim da3 As New SqlClient.SqlDataAdapter(SQLstr_sub_entag2, Conn)
            da3.Fill(DSet22, "sub_entag2")
            Conn.Close()

            dg_ent.AutoGenerateColumns = False

            dg_ent.Columns("sf_k_code_ent").DataPropertyName = "sf_k_code_ent"
            dg_ent.Columns("sf_k_name_ent").DataPropertyName = "sf_k_name_ent"
            dg_ent.Columns("sf_k_unit_name_ent").DataPropertyName = "sf_k_unit_name_ent"
            dg_ent.Columns("sf_raseed_ent").DataPropertyName = "sf_raseed_ent"
            dg_ent.Columns("sf_count_ent").DataPropertyName = "sf_count_ent"
            dg_ent.Columns("added_ent").DataPropertyName = "added_ent"
            dg_ent.Columns("sf_total_ent").DataPropertyName = "sf_total_ent"
            dg_ent.Columns("sf_cost_ent").DataPropertyName = "sf_cost_ent"
            dg_ent.Columns("serials_ent").DataPropertyName = "serials_ent"
            dg_ent.Columns("shohna_ent").DataPropertyName = "shohna_ent"
            dg_ent.Columns("tot_ent").DataPropertyName = "tot_ent"
            dg_ent.Columns("fs_code1_ent").DataPropertyName = "fs_code_ent"
            dg_ent.Columns("edit_ent").DataPropertyName = "edit_ent"
            dg_ent.Columns("model_ent").DataPropertyName = "model_ent"
            dg_ent.Columns("wasf_ent").DataPropertyName = "wasf_ent"
            dg_ent.Columns("id_ky1_ent").DataPropertyName = "id_ky_ent"
            dg_ent.Columns("sf_total_rel_ent").DataPropertyName = "sf_total_rel_ent"

            dg_ent.DataSource = DSet22
            dg_ent.DataMember = "sub_entag2"
        Catch SQLex As SqlClient.SqlException
            MsgBox(SQLex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            Conn.Close()
        End Try

        unit_count_ent.Text = Val(gerTotal(dg_ent, 5))

        For i As Integer = 0 To dg_ent.RowCount - 1
            dg_ent.Rows(i).Cells(0).Value = i + 1
        Next
    End Sub
    ''' <summary>
    ''' F10 target. It saves and resets like Button3, but with no check on store or kind. sav_ok is
    ''' not read here, so the reset runs whatever sav did. It also sets the account fields to nakd
    ''' and nakd_t.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        sav()
        s_date.Text = Date.Today
        s_date_h.Text = DateConvert(Date.Today)
        s_time.EditValue = DateTime.Now
        hala.Text = "new"
        hala2.Text = "جديد"
        ac_code0.Text = nakd
        ac_name0.Text = nakd_t
        maxid_entag()
        cleartxt2()
        unit_count.Text = 0
        unit_count_ent.Text = 0
        dg.DataSource = Nothing
        dg.DataMember = Nothing
        dg.Rows.Clear()
        dg_ent.DataSource = Nothing
        dg_ent.DataMember = Nothing
        dg_ent.Rows.Clear()
        unlok_b()
    End Sub
    ''' <summary>
    ''' Keyboard shortcuts for the buttons: F12 save, F9 Button4, F11 print, F10 Button6, F2 item
    ''' lookup, and Escape closes the kind_in lookup window.
    ''' </summary>
    Private Sub f_sale_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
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
            My.Forms.kind_in.Close()
        End If
        If e.KeyCode = Keys.F2 Then
            But7.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Down arrow in the item search box opens the lookup when text is present, then moves focus to
    ''' the first list entry. On Error Resume Next covers an empty list, where item 0 does not
    ''' exist.
    ''' </summary>
    Private Sub k_n_nom_KeyDown(sender As Object, e As KeyEventArgs) Handles k_n_nom.KeyDown
        If e.KeyCode = Keys.Down Then
            If k_n_nom.Text.Length > 0 Then
                But7.PerformClick()
            End If
            On Error Resume Next
            My.Forms.kind_in.Focus()
            My.Forms.kind_in.ListView1.Items.Item(0).Selected = True
            My.Forms.kind_in.ListView1.Items.Item(0).Focused = True

        End If

    End Sub
    ''' <summary>
    ''' Handles clicks on the action columns of dg. "edit" opens kind_prop modally with the row's
    ''' serials, shohna and wasf values. "delll" removes the row after confirmation and then
    ''' recomputes both total sets, because re_sum_gard_ent also rewrites row 0's cost.
    ''' </summary>
    Private Sub dg_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dg.CellContentClick

        On Error Resume Next
        If dg.SelectedRows.Count > 0 Then

            If dg.Columns(e.ColumnIndex).Index = -1 Then
                Exit Sub
            End If

            If dg.Columns(e.ColumnIndex).Name = "edit" Then
                My.Forms.kind_prop.Lbl1.Text = dg.SelectedRows(0).Cells("sf_k_name").Value
                My.Forms.kind_prop.serials.Text = dg.SelectedRows(0).Cells("serials").Value
                My.Forms.kind_prop.shohna.Text = dg.SelectedRows(0).Cells("shohna").Value
                My.Forms.kind_prop.wasf.Text = dg.SelectedRows(0).Cells("wasf").Value
                ' frm and f tell kind_prop it was opened for an edit from this form's first grid.
                My.Forms.kind_prop.frm.Text = "edit"
                My.Forms.kind_prop.f.Text = "entag_1"


                My.Forms.kind_prop.ShowDialog()
            ElseIf dg.Columns(e.ColumnIndex).Name = "delll" Then
                msgbox_30("هل أنت متأكد من هذا الإجراء")
                ' The answer is read from the msgbox_3 form's DialogResult after msgbox_30 has
                ' shown it.
                If My.Forms.msgbox_3.DialogResult = DialogResult.Yes Then
                    If dg.SelectedRows.Count > 0 Then
                        dg.Rows.Remove(dg.SelectedRows(0))
                        re_sum_gard()
                        re_sum_gard_ent()
                        dg.ClearSelection()

                    Else
                        msgbox_f0("اختر صنف لحذفه")
                    End If
                End If

            End If
        Else
            msgbox_f0("اختر صنف للتعديل عليه")
        End If
    End Sub
    ''' <summary>
    ''' Places the kind_in lookup so its right edge lines up with the search box and its top sits
    ''' three box heights plus 5 below the box's top. For example, Left 400, Width 150 and a popup
    ''' width of 300 give Left 250; Top 20 and Height 25 give Top 100.
    ''' </summary>
    Private Sub But7_Click(sender As Object, e As EventArgs) Handles But7.Click
        My.Forms.kind_in.Left = k_n_nom.Left + k_n_nom.Width - My.Forms.kind_in.Width
        My.Forms.kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
        My.Forms.kind_in.s1.Text = k_n_nom.Text
        My.Forms.kind_in.stor_name0.Text = stor_name_ent.Text
        ' f is set to "entag", which separates this lookup from the dg_ent one that uses
        ' "entag_ent". Focus returns to the search box so typing can continue while the popup is
        ' open.
        My.Forms.kind_in.f.Text = "entag"
        My.Forms.kind_in.fill_all_kinds()
        My.Forms.kind_in.Show()
        k_n_nom.Focus()
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Sets the copy count before the preview opens, so ReportOnStartPrint reads the current
        ' u_print_count.
        c_print = CInt(u_print_count)
        print_invoice2()

    End Sub
    ''' <summary>
    ''' Same lookup as But7_Click, but positioned under k_n_nom_ent and tagged "entag_ent". Both
    ''' lookups filter by stor_name_ent.
    ''' </summary>
    Private Sub But7_ent_Click(sender As Object, e As EventArgs) Handles But7_ent.Click
        My.Forms.kind_in.Left = k_n_nom_ent.Left + k_n_nom_ent.Width - My.Forms.kind_in.Width
        My.Forms.kind_in.Top = k_n_nom_ent.Top + 3 * k_n_nom_ent.Height + 5
        My.Forms.kind_in.s1.Text = k_n_nom_ent.Text
        My.Forms.kind_in.stor_name0.Text = stor_name_ent.Text
        My.Forms.kind_in.f.Text = "entag_ent"
        My.Forms.kind_in.fill_all_kinds()
        My.Forms.kind_in.Show()
        k_n_nom_ent.Focus()
    End Sub
End Class
