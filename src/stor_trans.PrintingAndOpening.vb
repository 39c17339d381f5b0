Imports DevExpress.XtraPrinting
Imports System.IO
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI
Imports DevExpress.DataAccess

Partial Public Class stor_trans
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Search box for items: its text is copied into kind_in.s1 when the item list is opened, and
    ''' pressing Down in it opens that list and moves focus into it.
    ''' </summary>
    Friend WithEvents k_n_nom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fs_memo As System.Windows.Forms.TextBox
    Friend WithEvents fs_ref As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents stor_name As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Holds the record state; the value "new" is set when a fresh record is started, and while it
    ''' holds "new" the date handlers rebuild id_ky from fs_code, the branch and the date.
    ''' </summary>
    Friend WithEvents hala As System.Windows.Forms.TextBox
    Friend WithEvents hala2 As System.Windows.Forms.Label
    Friend WithEvents fs_khasm_p As System.Windows.Forms.TextBox
    Friend WithEvents fs_tak As System.Windows.Forms.TextBox
    Friend WithEvents fs_reph As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Item lines of the transfer. Cells are read by column name (sf_count, sf_cost, sf_total and
    ''' others), while totals are taken by column index through gerTotal: 7 for the amount and 5 for
    ''' the unit count.
    ''' </summary>
    Friend WithEvents dg As System.Windows.Forms.DataGridView
    Friend WithEvents date_mod As System.Windows.Forms.TextBox
    Friend WithEvents user_mod As System.Windows.Forms.TextBox
    Friend WithEvents date_add As System.Windows.Forms.TextBox
    Friend WithEvents user_add As System.Windows.Forms.TextBox
    Friend WithEvents fs_total As System.Windows.Forms.TextBox
    Friend WithEvents back As System.Windows.Forms.TextBox
    Friend WithEvents pcash As System.Windows.Forms.TextBox
    Friend WithEvents resale As System.Windows.Forms.TextBox
    Friend WithEvents net As System.Windows.Forms.TextBox
    Friend WithEvents cash As System.Windows.Forms.TextBox
    Friend WithEvents But7 As System.Windows.Forms.Button
    Friend WithEvents to_stor As System.Windows.Forms.ComboBox
    Friend WithEvents sf_k_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_k_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_k_unit_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_raseed As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Form-level dataset that t_Open_stor_trans fills with the sub_stor_trans lines and binds to
    ''' dg; it outlives each call, unlike the header dataset, which is local to that method.
    ''' </summary>
    Dim DSet2 As New DataSet

    ''' <summary>
    ''' Edits the quantity of the selected line through the edit_count dialog. The dialog is
    ''' preloaded with the row's name, count, total and cost. On OK the row's sf_total is recomputed
    ''' as sf_count times sf_cost, and the form totals are recalculated from the whole grid.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If dg.SelectedRows.Count > 0 Then
            edit_count.Lbl1.Text = CStr(dg.SelectedRows(0).Cells("sf_k_name").Value)
            edit_count.sf_count.Text = CStr(dg.SelectedRows(0).Cells("sf_count").Value)
            edit_count.sf_cost.Visible = False
            edit_count.sf_total.Text = CStr(dg.SelectedRows(0).Cells("sf_total").Value)
            edit_count.n_count.Text = CStr(dg.SelectedRows(0).Cells("sf_count").Value)
            edit_count.n_sf_cost.Text = CStr(dg.SelectedRows(0).Cells("sf_cost").Value)
            edit_count.n_matlop.Visible = False
            edit_count.Label4.Visible = False
            ' The same "stor_trans" tag is written into the f field of every helper form this file
            ' opens (edit_count, kind_prop, kind_in, f_sumery).
            edit_count.f.Text = "stor_trans"

            Dim result As DialogResult = edit_count.ShowDialog()
            If result = DialogResult.OK Then
                edit_count.sf_count.Text = NZ(edit_count.n_count.Text)
                edit_count.sf_cost.Visible = False
                edit_count.sf_total.Text = CDbl(edit_count.sf_count.Text) * CDbl(edit_count.sf_cost.Text)

                dg.SelectedRows(0).Cells("sf_count").Value = edit_count.sf_count.Text
                ' The row total comes from the grid cells, not the dialog text; for example, a
                ' count of 3 and a cost of 2.5 give a total of 7.5.
                dg.SelectedRows(0).Cells("sf_total").Value = dg.SelectedRows(0).Cells("sf_count").Value * dg.SelectedRows(0).Cells("sf_cost").Value
                ' fs_total and TotalAmount both take the grid sum of column index 7, and
                ' unit_count takes the sum of column index 5, so all three agree with the edited
                ' row.
                fs_total.Text = CDbl(gerTotal(dg, 7))
                TotalAmount.Text = CDbl(gerTotal(dg, 7))
                unit_count.Text = CDbl(gerTotal(dg, 5))
                edit_count.n_count.Text = ""
            End If
        Else
            msgbox_f0("اختر صنف للتعديل عليه")

        End If
    End Sub
    Private Sub fs_khasm_c_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        f_sumery.fs_total.Text = fs_total.Text
        f_sumery.fs_khasm_p.Text = fs_khasm_p.Text
        f_sumery.ShowDialog()
    End Sub
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        f_sumery.fs_total.Text = fs_total.Text
        f_sumery.ShowDialog()
    End Sub

    ''' <summary>
    ''' Saves the current record and resets the form for a new one. It sets today's date and time,
    ''' marks hala as "new", fetches the next code, clears the fields and empties the grid.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        sav()
        s_date.Text = Date.Today
        s_date_h.Text = DateConvert(Date.Today)
        s_time.EditValue = DateTime.Now
        hala.Text = "new"
        hala2.Text = "جديد"

        maxid_stor_trans()
        cleartxt2()
        unit_count.Text = 0
        ' The grid must be unbound before Rows.Clear, because clearing the rows of a data-bound
        ' DataGridView raises an exception.
        dg.DataSource = Nothing
        dg.DataMember = Nothing
        dg.Rows.Clear()
        unlok_b()
    End Sub
    ''' <summary>
    ''' Builds and previews the stor_trans_a4 report. Header labels are copied from the form, and
    ''' the detail lines are read from sub_stor_trans by id_ky, so the printout shows the lines
    ''' stored in the database rather than unsaved grid edits.
    ''' </summary>
    Sub print_invoice2()
        Dim Rep = New stor_trans_a4


        ' The logo is loaded only when the file exists. Image.FromFile keeps the file locked until
        ' the image is disposed, which the preview-close handler below does.
        If File.Exists(logopath) Then
            Rep.Pic.Image = Image.FromFile(logopath)

        End If


        Rep.copmpany.Text = copmpany_a_t
        Rep.et1.Text = eta_t
        Rep.fs_code.Text = fs_code.Text
        Rep.fs_date.Text = s_date.Text
        Rep.stor_name.Text = stor_name.Text
        Rep.to_stor.Text = to_stor.Text
        Rep.user_name.Text = My.Settings.user_in
        Rep.fs_memo.Text = fs_memo.Text

        Dim SQLstr As String = ""
        Dim DSet As New DataSet

        SQLstr = "SELECT * from sub_stor_trans  "
        SQLstr = SQLstr & " WHERE id_ky = @id_ky"

        Dim DA = New SqlDataAdapter(SQLstr, Conn)
        DA.SelectCommand.Parameters.AddWithValue("@id_ky", id_ky.Text)

        DSet.Clear()
        DA.Fill(DSet, "sub_stor_trans")
        Rep.DataAdapter = DA
        Rep.DataMember = "sub_stor_trans"
        Rep.DataSource = DSet
        ' Each XRBinding ties a report label's Text to one sub_stor_trans column of DSet. The
        ' t_sf_count, t_sf_total and t_sf_cost labels are bound to the same columns a second time.
        Dim bindingGetX = New DevExpress.XtraReports.UI.XRBinding("Text", DSet, "sub_stor_trans.sf_k_name")
        Rep.sf_k_name.DataBindings.Add(bindingGetX)


        Dim bindingGetX8 = New DevExpress.XtraReports.UI.XRBinding("Text", DSet, "sub_stor_trans.sf_k_unit_name")
        Rep.sf_k_unit_name.DataBindings.Add(bindingGetX8)

        Dim bindingGetX2 = New DevExpress.XtraReports.UI.XRBinding("Text", DSet, "sub_stor_trans.sf_count")
        Rep.sf_count.DataBindings.Add(bindingGetX2)
        Dim bindingGetX3 = New DevExpress.XtraReports.UI.XRBinding("Text", DSet, "sub_stor_trans.sf_cost")
        Rep.sf_cost.DataBindings.Add(bindingGetX3)
        Dim bindingGetX4 = New DevExpress.XtraReports.UI.XRBinding("Text", DSet, "sub_stor_trans.sf_total")
        Rep.sf_total.DataBindings.Add(bindingGetX4)

        Dim bindingGetX9 = New DevExpress.XtraReports.UI.XRBinding("Text", DSet, "sub_stor_trans.sf_raseed")
        Rep.sf_raseed.DataBindings.Add(bindingGetX9)
        Dim bindingGetX5 = New DevExpress.XtraReports.UI.XRBinding("Text", DSet, "sub_stor_trans.sf_count")
        Rep.t_sf_count.DataBindings.Add(bindingGetX5)
        Dim bindingGetX6 = New DevExpress.XtraReports.UI.XRBinding("Text", DSet, "sub_stor_trans.sf_total")
        Rep.t_sf_total.DataBindings.Add(bindingGetX6)

        Dim bindingGetX7 = New DevExpress.XtraReports.UI.XRBinding("Text", DSet, "sub_stor_trans.sf_cost")
        Rep.t_sf_cost.DataBindings.Add(bindingGetX7)


        Rep.PrinterName = u_invoice_printer
        ' The copy count is applied when printing starts, from c_print, which Button5 sets before
        ' calling this method.
        AddHandler Rep.PrintingSystem.StartPrint, AddressOf ReportOnStartPrint
        Dim tool As New ReportPrintTool(Rep)
        ' On preview close, the image reference is taken and detached from the report first, so
        ' disposing the report does not touch it. The image is then disposed separately to release
        ' the logo file.
        AddHandler tool.PreviewForm.FormClosed, Sub(s As Object, ev As FormClosedEventArgs)
                                                     Dim img = Rep.Pic.Image
                                                     Rep.Pic.Image = Nothing
                                                     Rep.Dispose()
                                                     If img IsNot Nothing Then img.Dispose()
                                                 End Sub
        tool.ShowPreview()

    End Sub
    ''' <summary>
    ''' Copies the shared c_print value into the printer settings of the document about to print.
    ''' </summary>
    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub
    ''' <summary>
    ''' Puts the next transfer code into fs_code: the highest fs_code, converted to INT, plus one.
    ''' When u_separeat is "True" the search is limited to rows of curnt_year. Converting before MAX
    ''' makes codes "7" and "12" yield 13, whereas a text MAX would pick "7".
    ''' </summary>
    Sub maxid_stor_trans()
        Dim s As String

        Try
            If u_separeat = "True" Then
                s = "SELECT max(CONVERT(INT, fs_code)) as id FROM stor_trans  where yr = @yr"
            Else
                s = "Select max(CONVERT(INT, fs_code)) As id FROM stor_trans"

            End If

            Dim MyCommand = New SqlCommand(s, Conn)
            MyCommand.Parameters.AddWithValue("@yr", CStr(curnt_year))
            Dim MyReader As SqlDataReader

            Conn.Open()
            MyReader = MyCommand.ExecuteReader
            MyReader.Read()
            ' When no rows match, MAX returns NULL and the code becomes NZ's result for NULL plus
            ' 1.
            fs_code.Text = NZ(MyReader.Item("id")) + 1
            MyReader.Close()
            Conn.Close()
        Catch ex As Exception
            ' Any failure, including a non-numeric fs_code that breaks CONVERT, leaves fs_code
            ' empty and shows the message.
            fs_code.Text = ""
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
            Conn.Close()

        End Try

    End Sub
    ''' <summary>
    ''' Loads an existing transfer. The header row comes from SQLstr_stor_trans and is bound to the
    ''' form controls; the lines come from SQLstr_sub_stor_trans into DSet2 and are shown in dg.
    ''' Afterwards the unit count is recomputed and the rows are numbered. Both SQL strings must be
    ''' set before the call.
    ''' </summary>
    Sub t_Open_stor_trans()


        Dim DSet As DataSet
        Dim DATable As SqlDataAdapter

        Dim DATable2 As SqlDataAdapter

        Try

            DSet = New DataSet
            DATable = New SqlDataAdapter(SQLstr_stor_trans, Conn)
            DSet.Clear()
            DATable.Fill(DSet, "stor_trans")

            ' DataBindings.Add throws if a control already has a binding for the same property.
            ' Any such error lands in the Catch below and skips the remaining bindings.
            oto.DataBindings.Add("Text", DSet, "stor_trans.oto")
            fs_code.DataBindings.Add("text", DSet, "stor_trans.fs_code")
            s_date.DataBindings.Add("text", DSet, "stor_trans.fs_date")
            s_time.DataBindings.Add("EditValue", DSet, "stor_trans.fs_time")
            stor_name.DataBindings.Add("Text", DSet, "stor_trans.stor_name")
            to_stor.DataBindings.Add("Text", DSet, "stor_trans.to_stor")
            fs_ref.DataBindings.Add("Text", DSet, "stor_trans.fs_ref")
            fs_total.DataBindings.Add("Text", DSet, "stor_trans.fs_total")
            fs_khasm_p.DataBindings.Add("Text", DSet, "stor_trans.fs_khasm_p")
            fs_tak.DataBindings.Add("Text", DSet, "stor_trans.fs_tak")
            fs_reph.DataBindings.Add("Text", DSet, "stor_trans.fs_reph")
            fs_memo.DataBindings.Add("Text", DSet, "stor_trans.fs_memo")
            user_add.DataBindings.Add("Text", DSet, "stor_trans.user_add")
            date_add.DataBindings.Add("Text", DSet, "stor_trans.date_add")
            user_mod.DataBindings.Add("Text", DSet, "stor_trans.user_mod")
            date_mod.DataBindings.Add("Text", DSet, "stor_trans.date_mod")
            id_ky.DataBindings.Add("Text", DSet, "stor_trans.id_ky")
            stor_id.DataBindings.Add("Text", DSet, "stor_trans.stor_id")
            stor_id_to.DataBindings.Add("Text", DSet, "stor_trans.stor_id_to")
            s_date_h.DataBindings.Add("Text", DSet, "stor_trans.fs_date_h")
            t_hala.DataBindings.Add("Text", DSet, "stor_trans.t_hala")
            TotalAmount.Text = fs_total.Text
        Catch ex As SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try

        Try
            dg.Rows.Clear()
            ' The connection is opened here, so Fill leaves it open; it is closed explicitly and
            ' again in Finally. The first block's Fill opened and closed it by itself.
            Conn.Open()
            DATable2 = New SqlDataAdapter(SQLstr_sub_stor_trans, Conn)
            DATable2.Fill(DSet2, "sub_stor_trans")

            Conn.Close()

            ' With auto-generation off, only the designer's columns appear, each mapped by
            ' DataPropertyName. Note that fs_code1 and id_ky1 map to the fs_code and id_ky fields.
            dg.AutoGenerateColumns = False

            dg.Columns("sf_k_code").DataPropertyName = "sf_k_code"
            dg.Columns("sf_k_name").DataPropertyName = "sf_k_name"
            dg.Columns("sf_k_unit_name").DataPropertyName = "sf_k_unit_name"
            dg.Columns("sf_raseed").DataPropertyName = "sf_raseed"
            dg.Columns("sf_count").DataPropertyName = "sf_count"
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
            dg.DataSource = DSet2
            dg.DataMember = "sub_stor_trans"
        Catch ex As SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            Conn.Close()
        End Try
        ' Val turns a non-numeric total into 0 instead of raising an error.
        unit_count.Text = CStr(Val(gerTotal(dg, 5)))
        Dim i2 As Integer
        ' Writes a running line number into the first cell, for example 1, 2, 3 for three rows.
        For i2 = 0 To dg.RowCount - 1
            dg.Rows(i2).Cells(0).Value = i2 + 1
        Next
    End Sub
    ''' <summary>
    ''' Opens a new f_sumery with the current totals and payment fields. On OK it copies every field
    ''' back, and TotalAmount takes the dialog's fs_safi value.
    ''' </summary>
    Private Sub Button37_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim F As New f_sumery
        F.fs_total.Text = fs_total.Text
        F.fs_khasm_p.Text = fs_khasm_p.Text
        F.f.Text = "stor_trans"
        F.cash.Text = cash.Text
        F.net.Text = net.Text
        F.resale.Text = resale.Text
        F.pcash.Text = pcash.Text
        F.back.Text = back.Text
        F.pcash.Focus()
        Dim result As DialogResult = F.ShowDialog
        If result = System.Windows.Forms.DialogResult.OK Then
            TotalAmount.Text = F.fs_safi.Text
            fs_total.Text = F.fs_total.Text
            fs_khasm_p.Text = F.fs_khasm_p.Text
            cash.Text = F.cash.Text
            net.Text = F.net.Text
            resale.Text = F.resale.Text
            pcash.Text = F.pcash.Text
            back.Text = F.back.Text
        End If
    End Sub
    ''' <summary>
    ''' Performs the same save-and-start-new sequence as Button3, including unbinding the grid
    ''' before clearing it.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        sav()
        s_date.Text = Date.Today
        s_date_h.Text = DateConvert(Date.Today)
        s_time.EditValue = DateTime.Now
        hala.Text = "new"
        hala2.Text = "جديد"

        maxid_stor_trans()
        cleartxt2()
        unit_count.Text = 0
        dg.DataSource = Nothing
        dg.DataMember = Nothing
        dg.Rows.Clear()
        unlok_b()

    End Sub
    ''' <summary>
    ''' Keyboard shortcuts: F5 edits a line, F7, F8, F9, F10 and F12 click their buttons, F11
    ''' prints, F2 opens the item list, and Escape closes the item list.
    ''' </summary>
    Private Sub f_sale_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.F5 Then
            Button12.PerformClick()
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
    ''' Down opens the item list only when search text exists, then moves focus to its first item.
    ''' On Error Resume Next ignores the failure when the list has no items.
    ''' </summary>
    Private Sub k_n_nom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles k_n_nom.KeyDown
        If e.KeyCode = Keys.Down Then
            If k_n_nom.Text.Length > 0 Then
                But7.PerformClick()
            End If
            On Error Resume Next
            kind_in.Focus()
            kind_in.ListView1.Items(0).Selected = True
            kind_in.ListView1.Items(0).Focused = True
        End If
    End Sub
    ''' <summary>
    ''' Reacts only to the edit column. It passes the selected row's serials, shohna and wasf to
    ''' kind_prop in "edit" mode; with no row selected it shows a prompt instead.
    ''' </summary>
    Private Sub dg_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellContentClick
        On Error Resume Next

        If dg.SelectedRows.Count > 0 Then
            If dg.Columns(e.ColumnIndex).Index = -1 Then
                Exit Sub
            End If

            ' Only the edit button column opens the item properties dialog.
            If dg.Columns(e.ColumnIndex).Name = "edit" Then

                kind_prop.Lbl1.Text = CStr(dg.SelectedRows(0).Cells("sf_k_name").Value)
                kind_prop.serials.Text = CStr(dg.SelectedRows(0).Cells("serials").Value)
                kind_prop.shohna.Text = CStr(dg.SelectedRows(0).Cells("shohna").Value)
                kind_prop.wasf.Text = CStr(dg.SelectedRows(0).Cells("wasf").Value)
                kind_prop.frm.Text = "edit"
                kind_prop.f.Text = "stor_trans"
                kind_prop.ShowDialog()
            End If

        Else
            msgbox_f0("اختر صنف للتعديل عليه")
        End If
    End Sub
    Private Sub CheckButton1_CheckedChanged_2(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Right-aligns the list with the search box and places it below it. For example, Left 100,
        ' Width 200 and a list width of 250 give 50; Top 20 and Height 24 give 20 + 72 + 5 = 97.
        kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width  ' x window Location
        kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
        kind_in.s1.Text = k_n_nom.Text
        kind_in.stor_name0.Text = stor_name.Text
        kind_in.f.Text = "stor_trans"

        ' The list is filled before it is shown, and focus returns to the search box so typing can
        ' continue.
        kind_in.fill_all_kinds()
        kind_in.Show()
        k_n_nom.Focus()

    End Sub
    Private Sub But7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But7.Click
        kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width  ' x window Location
        kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
        kind_in.s1.Text = k_n_nom.Text
        kind_in.stor_name0.Text = stor_name.Text
        kind_in.f.Text = "stor_trans"

        kind_in.fill_all_kinds()
        kind_in.Show()
        k_n_nom.Focus()
    End Sub
    ''' <summary>
    ''' c_print must be set before print_invoice2, because ReportOnStartPrint reads it when printing
    ''' starts.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        c_print = u_print_count
        print_invoice2()
    End Sub

    Private Sub Button7_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        user21.uu.Text = My.Settings.user_in
        uu_ss = My.Settings.user_in

        ' Single quotes in the user name are doubled before concatenation, for example ab'c
        ' becomes ab''c. The query string is assigned before t_Open_user21 runs.
        SQLstr_users2 = "SELECT * FROM users WHERE U_username='" & Replace(My.Settings.user_in, "'", "''") & "'"

        user21.Show()

        user21.t_Open_user21()
    End Sub

    ''' <summary>
    ''' Keeps the two date fields in step. For a new record it rebuilds id_ky as
    ''' fs_code-branch-year-last four characters of s_date_h, for example 13-2-year-xxxx.
    ''' </summary>
    Private Sub DTP1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTP1.ValueChanged
        s_date.Text = CDate(DTP1.Text)
        s_date_h.Text = DateConvert(CDate(s_date.Text))
        If hala.Text = "new" Then
            id_ky.Text = fs_code.Text & "-" & c_Branch_Id & "-" & Year(CDate(s_date.Text)) & "-" & Strings.Right(s_date_h.Text, 4)

        End If
    End Sub

    Private Sub s_date_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles s_date.Leave
        ' An unparseable date makes CDate fail. Resume Next then skips each failing assignment, so
        ' s_date_h and id_ky stay unchanged.
        On Error Resume Next

        s_date_h.Text = DateConvert(CDate(s_date.Text))
        If hala.Text = "new" Then
            id_ky.Text = fs_code.Text & "-" & c_Branch_Id & "-" & Year(CDate(s_date.Text)) & "-" & Strings.Right(s_date_h.Text, 4)
        End If


    End Sub
    Private Sub s_date_h_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles s_date_h.Leave
        On Error Resume Next
        ' Converts in the opposite direction, from s_date_h back into s_date, and then rebuilds
        ' id_ky the same way for new records.
        s_date.Text = DateConvert(s_date_h.Text)
        If hala.Text = "new" Then
            id_ky.Text = fs_code.Text & "-" & c_Branch_Id & "-" & Year(CDate(s_date.Text)) & "-" & Strings.Right(s_date_h.Text, 4)
        End If
    End Sub
    Private Sub stor_name_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles stor_name.SelectionChangeCommitted
        On Error Resume Next
        ' Looks up the source store's id by name, with quotes doubled. If the lookup fails,
        ' stor_id keeps its previous value.
        stor_id.Text = NZ(DLookup("stor_id", "stors", "stor_name= '" & Replace(stor_name.Text, "'", "''") & "'"))

    End Sub
    Private Sub to_stor_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles to_stor.SelectionChangeCommitted
        On Error Resume Next
        ' Does the same lookup for the destination store and fills stor_id_to.
        stor_id_to.Text = NZ(DLookup("stor_id", "stors", "stor_name= '" & Replace(to_stor.Text, "'", "''") & "'"))
    End Sub
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, so stor_id_to
        ' keeps its previous value.
        to_stor.SelectedIndex = -1
    End Sub
End Class
