' Saves, reloads, numbers and prints a document made of a header and a grid of detail lines, and
' adds dialogs and shortcut keys for editing those lines. Grid rows reach the sub_tas table
' through in_sub_tas, which decides per row between insert and update from the status text in
' column 13. t_Open_tas binds header controls and the grid to freshly filled datasets, and
' print_invoice2 reads the saved lines back by id_ky. Every query shares the Conn connection,
' which each step opens and closes itself, so Conn must be closed between steps. The new-document
' buttons call sav first, then reset the form, take the next code from maxid_tas and empty the
' grid.
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports LorbeVik.Mod2
Imports LorbeVik.mod_main
Imports LorbeVik.GlobalVariables
Partial Public Class tas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks every grid row and writes it according to the text in column 13. "new" rows are
    ''' inserted with the form's fs_code and id_ky, "edit" rows are updated by their oto key, and
    ''' rows with any other value, including an empty cell, are skipped. Each command opens and
    ''' closes Conn on its own, so Conn must be closed on entry. There is no transaction: if a later
    ''' row fails, the rows already written stay in the table and the exception reaches the caller.
    ''' </summary>
    Sub in_sub_tas()
        Try


            ' Last row index. With zero rows this is -1, so the loop body never runs.
            Dim item As Integer = dg.RowCount - 1
            Dim out As String
            For items As Integer = 0 To item
                If dg(13, items).Value = "new" Then
                    out = "INSERT INTO sub_tas (fs_code,sf_k_code,sf_k_name,sf_k_unit_name,sf_raseed,sf_count,sf_cost,sf_total,serials,shohna,tot,wasf,model,id_ky)values (@fs_code,@sf_k_code,@sf_k_name,@sf_k_unit_name,@sf_raseed,@sf_count,@sf_cost,@sf_total,@serials,@shohna,@tot,@wasf,@model,@id_ky)"
                    Dim cmd As New SqlCommand(out, Conn)
                    Conn.Open()
                    With cmd
                        ' The textbox text is converted to Int when the command runs, so a
                        ' non-numeric code fails at ExecuteNonQuery rather than here.
                        .Parameters.Add("@fs_code", SqlDbType.Int).Value = fs_code.Text
                        .Parameters.Add("@sf_k_code", SqlDbType.NVarChar).Value = dg.Item("sf_k_code", items).Value
                        .Parameters.Add("@sf_k_name", SqlDbType.NVarChar).Value = dg.Item("sf_k_name", items).Value
                        .Parameters.Add("@sf_k_unit_name", SqlDbType.NVarChar).Value = dg.Item("sf_k_unit_name", items).Value
                        .Parameters.Add("@sf_raseed", SqlDbType.Decimal).Value = dg.Item("sf_raseed", items).Value
                        .Parameters.Add("@sf_count", SqlDbType.Decimal).Value = dg.Item("sf_count", items).Value
                        .Parameters.Add("@sf_cost", SqlDbType.Decimal).Value = dg.Item("sf_cost", items).Value
                        .Parameters.Add("@sf_total", SqlDbType.Decimal).Value = dg.Item("sf_total", items).Value
                        .Parameters.Add("@serials", SqlDbType.NVarChar).Value = dg.Item("serials", items).Value
                        .Parameters.Add("@shohna", SqlDbType.NVarChar).Value = dg.Item("shohna", items).Value
                        .Parameters.Add("@tot", SqlDbType.NVarChar).Value = dg.Item("tot", items).Value
                        .Parameters.Add("@model", SqlDbType.NVarChar).Value = dg.Item("model", items).Value
                        .Parameters.Add("@wasf", SqlDbType.NVarChar).Value = dg.Item("wasf", items).Value
                        ' id_ky ties each detail row to its header; print_invoice2 later selects
                        ' the lines by this value.
                        .Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
                    End With

                    cmd.ExecuteNonQuery()
                    Conn.Close()

                ElseIf dg(13, items).Value = "edit" Then
                    ' The update touches only count, cost, total, sf_reph, serials, shohna, wasf
                    ' and model. Code, name, unit, raseed and tot keep their stored values.
                    Dim sc As New SqlCommand
                    sc.Connection = Conn
                    sc.CommandType = CommandType.Text
                    Dim out_up = "UPDATE sub_tas SET " & _
                                    "sf_count=@sf_count,sf_cost=@sf_cost" & _
                              ",sf_total=@sf_total,sf_reph=@sf_reph" & _
                              ",serials=@serials,shohna=@shohna" & _
                              ",wasf=@wasf,model=@model" & _
                              " WHERE oto=@oto"
                    sc.CommandText = out_up
                    ' If(value, DBNull.Value) turns an empty (Nothing) cell into SQL NULL, because
                    ' AddWithValue cannot send Nothing. The insert branch passes cell values
                    ' through as they are.
                    sc.Parameters.AddWithValue("@sf_count", If(dg.Item("sf_count", items).Value, DBNull.Value))
                    sc.Parameters.AddWithValue("@sf_cost", If(dg.Item("sf_cost", items).Value, DBNull.Value))
                    sc.Parameters.AddWithValue("@sf_total", If(dg.Item("sf_total", items).Value, DBNull.Value))
                    sc.Parameters.AddWithValue("@sf_reph", If(dg.Item("sf_reph", items).Value, DBNull.Value))
                    sc.Parameters.AddWithValue("@serials", If(dg.Item("serials", items).Value, DBNull.Value))
                    sc.Parameters.AddWithValue("@shohna", If(dg.Item("shohna", items).Value, DBNull.Value))
                    sc.Parameters.AddWithValue("@wasf", If(dg.Item("wasf", items).Value, DBNull.Value))
                    sc.Parameters.AddWithValue("@model", If(dg.Item("model", items).Value, DBNull.Value))
                    sc.Parameters.AddWithValue("@oto", If(dg.Item("oto", items).Value, DBNull.Value))
                    Conn.Open()
                    sc.ExecuteNonQuery()
                    Conn.Close()
                End If
            Next

        Catch ex As Exception
            ' Closing before rethrowing leaves Conn closed, so the next Open elsewhere does not
            ' fail on an already open connection.
            Conn.Close()
            Throw
        End Try
    End Sub



    Private Sub Button37_Click(sender As System.Object, e As System.EventArgs)
        ' Val keeps only the leading number, so "12.5x" becomes 12.5 and non-numeric text becomes
        ' 0.
        f_sumery.fs_total.Text = Val(fs_total.Text)
        f_sumery.Show()
    End Sub

    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click
        ' Any error, such as a null cell assigned to a Text property, is skipped silently and the
        ' next statement runs.
        On Error Resume Next
        If dg.SelectedRows.Count > 0 Then
            kind_prop.Lbl1.Text = dg.SelectedRows(0).Cells("sf_k_name").Value
            kind_prop.serials.Text = dg.SelectedRows(0).Cells("serials").Value
            kind_prop.shohna.Text = dg.SelectedRows(0).Cells("shohna").Value
            kind_prop.wasf.Text = dg.SelectedRows(0).Cells("wasf").Value
            kind_prop.frm.Text = "edit"
            kind_prop.f.Text = "tas"
            If kind_prop.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' The dialog may change frm from "edit" to "ard". In that case its values go to
                ' the last grid row, not to the selected one.
                If kind_prop.frm.Text = "ard" Then
                    dg.Rows.Item(dg.RowCount - 1).Cells("serials").Value = kind_prop.serials.Text
                    dg.Rows.Item(dg.RowCount - 1).Cells("shohna").Value = kind_prop.shohna.Text
                    dg.Rows.Item(dg.RowCount - 1).Cells("wasf").Value = kind_prop.wasf.Text
                ElseIf kind_prop.frm.Text = "edit" Then
                    dg.SelectedRows(0).Cells("serials").Value = kind_prop.serials.Text
                    dg.SelectedRows(0).Cells("shohna").Value = kind_prop.shohna.Text
                    dg.SelectedRows(0).Cells("wasf").Value = kind_prop.wasf.Text

                End If
            End If
        Else
            Mod2.msgbox_f0("اختر صنف للتعديل عليه")
        End If

    End Sub


    ''' <summary>
    ''' Shows the selected line's quantity and cost in edit_count. On OK it stores the new quantity,
    ''' recomputes the line total, then refreshes the document totals from the grid.
    ''' </summary>
    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click

        If dg.SelectedRows.Count > 0 Then
            edit_count.Lbl1.Text = dg.SelectedRows(0).Cells("sf_k_name").Value
            edit_count.sf_count.Text = dg.SelectedRows(0).Cells("sf_count").Value
            edit_count.sf_cost.Visible = False
            edit_count.sf_total.Text = dg.SelectedRows(0).Cells("sf_total").Value
            edit_count.n_count.Text = dg.SelectedRows(0).Cells("sf_count").Value
            edit_count.n_sf_cost.Text = dg.SelectedRows(0).Cells("sf_cost").Value
            edit_count.f.Text = "tas"
            If edit_count.ShowDialog = Windows.Forms.DialogResult.OK Then
                edit_count.sf_count.Text = NZ(edit_count.n_count.Text)
                edit_count.sf_cost.Visible = False
                edit_count.sf_total.Text = edit_count.sf_count.Text * edit_count.sf_cost.Text


                dg.SelectedRows(0).Cells("sf_count").Value = edit_count.sf_count.Text
                ' Line total is count times cost taken from the grid cells. For example, count 3
                ' and cost 2.5 gives 7.5.
                dg.SelectedRows(0).Cells("sf_total").Value = dg.SelectedRows(0).Cells("sf_count").Value * dg.SelectedRows(0).Cells("sf_cost").Value

                ' fs_total and TotalAmount are both recomputed from grid column index 7, and
                ' unit_count from column index 5, so those indexes must stay the positions of the
                ' summed columns.
                fs_total.Text = Convert.ToDouble(gerTotal(dg, 7))
                TotalAmount.Text = Convert.ToDouble(gerTotal(dg, 7))
                unit_count.Text = Convert.ToDouble(gerTotal(dg, 5))
                edit_count.n_count.Text = ""

            End If

        Else
            Mod2.msgbox_f0("اختر صنف للتعديل عليه")
        End If
    End Sub

    ''' <summary>
    ''' Fills the shared default f_sumery instance and shows it modally. Nothing is read back
    ''' afterwards, unlike Button37_Click_2.
    ''' </summary>
    Private Sub fs_khasm_c_Click(sender As System.Object, e As System.EventArgs)
        f_sumery.fs_total.Text = fs_total.Text
        f_sumery.fs_khasm_p.Text = fs_khasm_p.Text
        f_sumery.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as fs_khasm_c_Click but passes only the total.
    ''' </summary>
    Private Sub Button39_Click(sender As System.Object, e As System.EventArgs)

        f_sumery.fs_total.Text = fs_total.Text


        f_sumery.ShowDialog()

    End Sub



    ''' <summary>
    ''' sav runs before anything is reset, so the current document is handled before its fields are
    ''' cleared. hala is then marked "new" and maxid_tas assigns the next code.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        '--------- new 
        sav()
        s_date.EditValue = Date.Today()
        s_time.EditValue = Date.Now()
        hala.Text = "new"
        hala2.Text = "جديد"
        maxid_tas()
        cleartxt2()
        unit_count.Text = 0
        ' The grid is unbound first because Rows.Clear throws on a DataGridView that still has a
        ' DataSource.
        dg.DataSource = Nothing
        dg.DataMember = Nothing
        dg.Rows.Clear()

        unlok_b()

    End Sub

    ''' <summary>
    ''' Builds the tas_a4 report from header fields on the form and from the sub_tas rows stored
    ''' under the current id_ky. Lines that in_sub_tas has not yet written do not appear.
    ''' </summary>
    Sub print_invoice2()
        Dim rep As New tas_a4

        ' The logo is loaded only when the file exists, so a missing file leaves the picture empty
        ' instead of throwing.
        If File.Exists(logopath) Then
            rep.Pic.Image = Image.FromFile(logopath)
        End If

        rep.copmpany.Text = copmpany_a_t
        rep.et1.Text = eta_t
        rep.fs_code.Text = fs_code.Text
        rep.fs_date.Text = s_date.Text
        rep.stor_name.Text = stor_name.Text
        rep.user_name.Text = My.Settings.user_in
        rep.fs_memo.Text = fs_memo.Text


        Dim comm As String = ""
        Dim ds As New DataSet
        comm = "SELECT * from sub_tas  "
        comm += " WHERE id_ky =@id_ky"
        Dim da As New SqlDataAdapter(comm, Conn)
        da.SelectCommand.Parameters.AddWithValue("@id_ky", id_ky.Text)
        ds.Clear()
        ' Fill opens and closes Conn itself when it starts closed, so there is no explicit Open
        ' here.
        da.Fill(ds, "sub_tas")

        rep.DataAdapter = da
        rep.DataMember = "sub_tas"
        rep.DataSource = ds
        Dim sf_k_name As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_tas.sf_k_name")
        rep.sf_k_name.DataBindings.Add(sf_k_name)

        Dim sf_k_unit_name As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_tas.sf_k_unit_name")
        rep.sf_k_unit_name.DataBindings.Add(sf_k_unit_name)

        Dim sf_raseed As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_tas.sf_raseed")
        rep.sf_raseed.DataBindings.Add(sf_raseed)

        Dim sf_count As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_tas.sf_count")
        rep.sf_count.DataBindings.Add(sf_count)

        Dim sf_cost As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_tas.sf_cost")
        rep.sf_cost.DataBindings.Add(sf_cost)


        Dim sf_total As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_tas.sf_total")
        rep.sf_total.DataBindings.Add(sf_total)

        ' The t_ controls are bound to the same columns as the per-line fields sf_raseed, sf_count
        ' and sf_total.
        Dim t_sf_raseed As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_tas.sf_raseed")
        rep.t_sf_raseed.DataBindings.Add(t_sf_raseed)

        Dim t_sf_count As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_tas.sf_count")
        rep.t_sf_count.DataBindings.Add(t_sf_count)

        Dim t_sf_total As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_tas.sf_total")
        rep.t_sf_total.DataBindings.Add(t_sf_total)


        rep.PrinterName = u_invoice_printer
        ' The handler runs when printing starts, so the copy count is applied to both preview
        ' printing and direct printing.
        AddHandler rep.PrintingSystem.StartPrint, AddressOf ReportOnStartPrint
        rep.ShowPreview()
    End Sub
    Private Sub ReportOnStartPrint(sender As Object, e As PrintDocumentEventArgs)
        ' CShort throws if c_print is not numeric or exceeds 32767.
        e.PrintDocument.PrinterSettings.Copies = CShort(c_print)
    End Sub

    '-----------------------------------------------------------------------------------------------
    '------------------------------- maxid_tas ----------------------------------
    '-----------------------------------------------------------------------------------------------

    Sub maxid_tas()
        ' The next code is the largest numeric fs_code plus one, for example 41 becomes 42. When
        ' u_separeat is "True", only rows of the current year count, so each year has its own
        ' sequence. MAX over no rows returns NULL, which goes through NZ before the addition.
        Try
            Dim stqr As String

            If u_separeat = "True" Then
                stqr = "SELECT max(CONVERT(INT, fs_code)) as id FROM tas  where yr =@yr"
            Else
                stqr = "Select max(CONVERT(INT, fs_code)) As id FROM tas"
            End If
            Dim cmdmax As New SqlCommand(stqr, Conn)
            ' @yr is added in both cases; the query without the year filter simply does not
            ' reference it.
            cmdmax.Parameters.AddWithValue("@yr", CStr(curnt_year))
            Conn.Open()
            Dim myde As SqlDataReader = cmdmax.ExecuteReader
            myde.Read()
            fs_code.Text = NZ(myde.Item("id")) + 1
            myde.Close()
            Conn.Close()
        Catch ex As Exception
            ' Failures are not rethrown. The code box is emptied and a message is shown.
            Conn.Close()
            fs_code.Text = ""
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

    '-----------------------------------------------------------------------------------------------
    '------------------------------- t_Open_tas ----------------------------------
    '-----------------------------------------------------------------------------------------------
    Sub t_Open_tas()
        ' Loads in two phases: header fields are bound to HDset from SQLstr_tas, then grid lines
        ' are filled into DSet2 from SQLstr_sub_tas. Each phase reports its own errors, so a
        ' header failure still lets the grid load.
        Try


            Dim HDset As New DataSet
            Dim HDadaptor As New SqlDataAdapter(SQLstr_tas, Conn)
            HDset.Clear()
            HDadaptor.Fill(HDset, "tas")

            ' DataBindings.Add throws if the control already has a binding for that property, so
            ' the controls must be free of bindings before this runs.
            oto.DataBindings.Add("Text", HDset, "tas.oto")
            fs_code.DataBindings.Add("text", HDset, "tas.fs_code")
            s_date.DataBindings.Add("EditValue", HDset, "tas.fs_date")
            s_time.DataBindings.Add("EditValue", HDset, "tas.fs_time")
            stor_name.DataBindings.Add("Text", HDset, "tas.stor_name")
            fs_ref.DataBindings.Add("Text", HDset, "tas.fs_ref")
            fs_total.DataBindings.Add("Text", HDset, "tas.fs_total")
            fs_khasm_p.DataBindings.Add("Text", HDset, "tas.fs_khasm_p")
            fs_tak.DataBindings.Add("Text", HDset, "tas.fs_tak")
            fs_reph.DataBindings.Add("Text", HDset, "tas.fs_reph")
            fs_memo.DataBindings.Add("Text", HDset, "tas.fs_memo")
            user_add.DataBindings.Add("Text", HDset, "tas.user_add")
            date_add.DataBindings.Add("Text", HDset, "tas.date_add")
            user_mod.DataBindings.Add("Text", HDset, "tas.user_mod")
            date_mod.DataBindings.Add("Text", HDset, "tas.date_mod")
            id_ky.DataBindings.Add("Text", HDset, "tas.id_ky")
            ' This is a one-time copy, not a binding, so TotalAmount does not follow later changes
            ' of fs_total.
            TotalAmount.Text = fs_total.Text
        Catch ex As SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        Try
            dg.Rows.Clear()
            Conn.Open()
            Dim HDadaptor1 As New SqlDataAdapter(SQLstr_sub_tas, Conn)
            HDadaptor1.Fill(DSet2, "sub_tas")
            Conn.Close()

            ' With auto-generation off, only the designer's columns appear. Each one is mapped by
            ' DataPropertyName, including fs_code1 to fs_code and id_ky1 to id_ky.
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
            dg.DataMember = "sub_tas"

        Catch ex As SqlException
            Conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            Conn.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        ' These run after both Try blocks, so totals and numbering happen even when loading
        ' failed.
        unit_count.Text = Val(gerTotal(dg, 5))
        For i1 As Integer = 0 To dg.RowCount - 1
            ' Column 0 gets a 1-based row number, so three rows show 1, 2, 3.
            dg.Rows.Item(i1).Cells(0).Value = (i1 + 1)
        Next
    End Sub

    Private Sub Button37_Click_2(sender As System.Object, e As System.EventArgs)

        ' A new local instance hides the default f_sumery, so values set on the default instance
        ' elsewhere do not reach this dialog.
        Dim f_sumery As New f_sumery

        f_sumery.fs_total.Text = fs_total.Text
        f_sumery.fs_khasm_p.Text = fs_khasm_p.Text
        f_sumery.f.Text = "tas"
        f_sumery.cash.Text = cash.Text
        f_sumery.net.Text = net.Text
        f_sumery.resale.Text = resale.Text
        f_sumery.pcash.Text = pcash.Text
        f_sumery.back.Text = back.Text
        f_sumery.pcash.Focus()
        ' Values are copied back only on OK. TotalAmount takes fs_safi, while fs_total keeps the
        ' dialog's own total.
        If f_sumery.ShowDialog = Windows.Forms.DialogResult.OK Then
            TotalAmount.Text = f_sumery.fs_safi.Text
            fs_total.Text = f_sumery.fs_total.Text
            fs_khasm_p.Text = f_sumery.fs_khasm_p.Text


            cash.Text = f_sumery.cash.Text
            net.Text = f_sumery.net.Text
            resale.Text = f_sumery.resale.Text
            pcash.Text = f_sumery.pcash.Text
            back.Text = f_sumery.back.Text
        End If
    End Sub

    ''' <summary>
    ''' Identical to Button3_Click, so F12 and F10 both save and start a new document.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        sav()
        s_date.EditValue = Date.Today()
        s_time.EditValue = Date.Now()
        hala.Text = "new"
        hala2.Text = "جديد"
        maxid_tas()
        cleartxt2()
        unit_count.Text = 0
        dg.DataSource = Nothing
        dg.DataMember = Nothing
        dg.Rows.Clear()

        unlok_b()
    End Sub

    ''' <summary>
    ''' Maps function keys to the form's buttons; Escape closes kind_in. The form receives these
    ''' keys while a child control has focus only when KeyPreview is on.
    ''' </summary>
    Private Sub f_sale_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.F5 Then Button12.PerformClick()
        If e.KeyCode = Keys.F8 Then Button14.PerformClick()
        If e.KeyCode = Keys.F7 Then Button15.PerformClick()
        If e.KeyCode = Keys.F12 Then Button3.PerformClick()
        If e.KeyCode = Keys.F9 Then Button4.PerformClick()
        If e.KeyCode = Keys.F11 Then Button5.PerformClick()
        If e.KeyCode = Keys.F10 Then Button6.PerformClick()
        If e.KeyCode = Keys.Escape Then kind_in.Close()
        If e.KeyCode = Keys.F2 Then But7.PerformClick()
    End Sub

    ''' <summary>
    ''' The down arrow runs But7 when text was typed, then moves focus to the first item of
    ''' kind_in's list. On Error Resume Next covers an empty list.
    ''' </summary>
    Private Sub k_n_nom_KeyDown(sender As Object, e As KeyEventArgs) Handles k_n_nom.KeyDown
        If e.KeyCode = Keys.Down Then
            If k_n_nom.Text.Length > 0 Then But7.PerformClick()
            On Error Resume Next
            kind_in.Focus()
            kind_in.ListView1.Items(0).Selected = True
            kind_in.ListView1.Items(0).Focused = True

        End If
    End Sub

    Private Sub dg_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dg.CellContentClick
        On Error Resume Next
        If dg.SelectedRows.Count > 0 Then
            ' A click outside a real column exits without opening the dialog.
            If dg.Columns(e.ColumnIndex).Index = -1 Then
                Exit Sub
            End If


            If dg.Columns(e.ColumnIndex).Name = "edit" Then

                kind_prop.Lbl1.Text = dg.SelectedRows(0).Cells("sf_k_name").Value
                kind_prop.serials.Text = dg.SelectedRows(0).Cells("serials").Value
                kind_prop.shohna.Text = dg.SelectedRows(0).Cells("shohna").Value
                kind_prop.wasf.Text = dg.SelectedRows(0).Cells("wasf").Value
                kind_prop.frm.Text = "edit"
                kind_prop.f.Text = "tas"
                ' Unlike Button15_Click, the dialog result is not written back to the grid here.
                kind_prop.ShowDialog()

            End If
        Else
            Mod2.msgbox_f0("اختر صنف للتعديل عليه")
        End If
    End Sub


    Private Sub btuch1_Click(sender As Object, e As EventArgs) Handles btuch1.Click
        ' A Tag of "0" means no barcode is set for the button. Otherwise the barcode goes into
        ' k_n_nom and leave_code processes it, just as if it had been typed.
        If btuch1.Tag = "0" Then
            Mod2.msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
            Exit Sub
        End If
        k_n_nom.Text = btuch1.Tag
        Call k_n_nom.Focus()
        Call leave_code()
    End Sub

    Private Sub btuch2_Click(sender As Object, e As System.EventArgs) Handles btuch2.Click
        ' Same as btuch1_Click for the second quick button.
        If btuch2.Tag = "0" Then
            Mod2.msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
            Exit Sub
        End If
        k_n_nom.Text = btuch2.Tag
        Call k_n_nom.Focus()
        Call leave_code()
    End Sub
    Private Sub btuch3_Click(sender As Object, e As System.EventArgs) Handles btuch3.Click
        ' Same as btuch1_Click for the third quick button.
        If btuch3.Tag = "0" Then
            Mod2.msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
            Exit Sub
        End If
        k_n_nom.Text = btuch3.Tag
        Call k_n_nom.Focus()
        Call leave_code()
    End Sub

End Class
