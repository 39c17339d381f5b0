' Loads one purchase invoice into the form and handles the form's buttons and keys for working on
' it. t_Open_f_purch reads the header row into a local DataSet that is bound to the header
' controls. It reads the line items into the table sub_purch of the shared DSet2, which is bound
' to the grid dg, and the save handler later writes DSet2's changes back through a command
' builder. The summary dialog and the payment-method handler both rewrite the header totals
' fs_safi, fs_madfo and fs_baki in place. Twenty quick-pick buttons and the Down key feed an item
' code into k_n_nom, and the function keys replay the matching button clicks.
Partial Public Class f_purch
    Inherits Form

    ''' <summary>
    ''' Runs in two independent Try blocks, so a failure while loading the header still lets the
    ''' line items load. Each control may hold only one binding per property, so the method is meant
    ''' to run once per form instance; a second call fails at the first DataBindings.Add and lands
    ''' in the first catch.
    ''' </summary>
    Sub t_Open_f_purch()
        CreateControl(amr_shera_nom)

        Dim DsSlaes As DataSet

        Try
            DsSlaes = New DataSet
            ' With Conn closed, Fill opens the connection itself and closes it again, so this
            ' block needs no explicit Open.
            Dim daSales As New SqlClient.SqlDataAdapter(SQLstr_f_purch, Conn)
            DsSlaes.Clear()
            daSales.Fill(DsSlaes, "f_slae")
            ' Every control binds through the same DataSet and table name, so they share one
            ' CurrencyManager and all show the same row, the first one returned by SQLstr_f_purch.
            oto.DataBindings.Add("Text", DsSlaes, "f_slae.oto")
            fs_code.DataBindings.Add("text", DsSlaes, "f_slae.fs_code")
            s_date.DataBindings.Add("Text", DsSlaes, "f_slae.fs_date")
            ' s_time and fs_pmethod bind EditValue instead of Text, so their values reach the row
            ' as typed values rather than display strings.
            s_time.DataBindings.Add("EditValue", DsSlaes, "f_slae.fs_time")
            box_name.DataBindings.Add("text", DsSlaes, "f_slae.box_name")
            stor_name.DataBindings.Add("Text", DsSlaes, "f_slae.stor_name")
            mandop.DataBindings.Add("Text", DsSlaes, "f_slae.mandop")
            fs_ref.DataBindings.Add("Text", DsSlaes, "f_slae.fs_ref")
            ac_code0.DataBindings.Add("Text", DsSlaes, "f_slae.ac_code")
            ac_name0.DataBindings.Add("Text", DsSlaes, "f_slae.ac_name")
            fs_pmethod.DataBindings.Add("EditValue", DsSlaes, "f_slae.fs_pmethod")
            fs_total.DataBindings.Add("Text", DsSlaes, "f_slae.fs_total")
            fs_khasm_p.DataBindings.Add("Text", DsSlaes, "f_slae.fs_khasm_p")
            fs_khasm_c.DataBindings.Add("Text", DsSlaes, "f_slae.fs_khasm_c")
            fs_safi.DataBindings.Add("Text", DsSlaes, "f_slae.fs_safi")
            f_tax.DataBindings.Add("Text", DsSlaes, "f_slae.f_tax")
            fs_safi_a.DataBindings.Add("Text", DsSlaes, "f_slae.fs_safi_a")
            fs_madfo.DataBindings.Add("Text", DsSlaes, "f_slae.fs_madfo")
            fs_baki.DataBindings.Add("Text", DsSlaes, "f_slae.fs_baki")
            fs_tak.DataBindings.Add("Text", DsSlaes, "f_slae.fs_tak")
            fs_reph.DataBindings.Add("Text", DsSlaes, "f_slae.fs_reph")
            fs_memo.DataBindings.Add("Text", DsSlaes, "f_slae.fs_memo")
            user_add.DataBindings.Add("Text", DsSlaes, "f_slae.user_add")
            date_add.DataBindings.Add("Text", DsSlaes, "f_slae.date_add")
            user_mod.DataBindings.Add("Text", DsSlaes, "f_slae.user_mod")
            date_mod.DataBindings.Add("Text", DsSlaes, "f_slae.date_mod")
            cash.DataBindings.Add("Text", DsSlaes, "f_slae.cash")
            net.DataBindings.Add("Text", DsSlaes, "f_slae.net")
            resale.DataBindings.Add("Text", DsSlaes, "f_slae.resale")
            pcash.DataBindings.Add("Text", DsSlaes, "f_slae.pcash")
            back.DataBindings.Add("Text", DsSlaes, "f_slae.back")
            f_hala.DataBindings.Add("Text", DsSlaes, "f_slae.f_hala")
            id_ky.DataBindings.Add("Text", DsSlaes, "f_slae.id_ky")
            ' Runs after ac_code0 is bound, so the lookup uses the invoice's account code; single
            ' quotes are doubled so the code stays one SQL string literal. Any exception is
            ' swallowed here, and ac_tax then keeps its previous state.
            Try
                ac_tax.Checked = DLookup("tax", "acounts", "ac_code ='" & Replace(ac_code0.Text, "'", "''") & "'")
            Catch ex As Exception

            End Try
            s_date_h.DataBindings.Add("text", DsSlaes, "f_slae.fs_date_h")

            stor_id.DataBindings.Add("text", DsSlaes, "f_slae.stor_id")
            emplo_u_nom.DataBindings.Add("text", DsSlaes, "f_slae.emplo_u_nom")
            emplo_emplo_name.DataBindings.Add("text", DsSlaes, "f_slae.emplo_emplo_name")
            cost_center_id.DataBindings.Add("text", DsSlaes, "f_slae.cost_center_id")
            cost_center_w_s.DataBindings.Add("text", DsSlaes, "f_slae.cost_center_w_s")
            s_kind.DataBindings.Add("text", DsSlaes, "f_slae.s_kind")
            sapap.DataBindings.Add("text", DsSlaes, "f_slae.sapap")
            talap_id_ky.DataBindings.Add("text", DsSlaes, "f_slae.talap_id_ky")
            waset.DataBindings.Add("text", DsSlaes, "f_slae.waset")


            amr_shera_nom.DataBindings.Add("text", DsSlaes, "f_slae.amr_shera_nom")
            amr_shera_date.DataBindings.Add("text", DsSlaes, "f_slae.amr_shera_date")

            shahn_nom.DataBindings.Add("text", DsSlaes, "f_slae.shahn_nom")
            shahn_date.DataBindings.Add("text", DsSlaes, "f_slae.shahn_date")

            moaina_nom.DataBindings.Add("text", DsSlaes, "f_slae.moaina_nom")
            moaina_date.DataBindings.Add("text", DsSlaes, "f_slae.moaina_date")
            esh_estlam_nom.DataBindings.Add("text", DsSlaes, "f_slae.esh_estlam_nom")
            esh_estlam_date.DataBindings.Add("text", DsSlaes, "f_slae.esh_estlam_date")

            ' TotalAmount is not bound; it is copied once here, and it changes later only where
            ' code copies it again, as after the summary dialog.
            TotalAmount.Text = fs_safi_a.Text

        Catch SqlEx As SqlClient.SqlException
            ' An error stops the header bindings at the failing line; the controls after it stay
            ' unbound, but loading continues with the line items.
            MsgBox(SqlEx.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try

        Try
            ' Rows.Clear works only while the grid has no DataSource; Button6_Click unbinds before
            ' clearing for this reason, and otherwise the exception goes to the catch below.
            dg.Rows.Clear()
            ' Opened explicitly here, so Fill leaves it open; the Close that follows, or the
            ' Finally on failure, shuts it again.
            Conn.Open()
            Dim da3 As New SqlClient.SqlDataAdapter(SQLstr_sub_purch, Conn)
            ' Fills the shared DSet2, the same DataSet that Button36_Click_1 later checks for
            ' changes and saves.
            da3.Fill(DSet2, "sub_purch")
            Conn.Close()


            ' With auto-generation off, only the designer's columns appear, each mapped here by
            ' index; reordering the designer columns silently shifts these mappings. Column 0
            ' stays unbound because it holds the row number written at the end of the method.
            dg.AutoGenerateColumns = False
            dg.Columns(1).DataPropertyName = "sf_k_code"
            dg.Columns(2).DataPropertyName = "sf_k_name"
            dg.Columns(3).DataPropertyName = "sf_k_unit_name"
            dg.Columns(4).DataPropertyName = "sf_raseed"
            dg.Columns(5).DataPropertyName = "sf_count"
            dg.Columns(6).DataPropertyName = "sf_sale"
            dg.Columns(7).DataPropertyName = "sf_b_total"
            dg.Columns(8).DataPropertyName = "sf_khasm_p"
            dg.Columns(9).DataPropertyName = "sf_khasm_c"
            dg.Columns(10).DataPropertyName = "sf_a_total"
            dg.Columns(11).DataPropertyName = "sf_tax"
            dg.Columns(12).DataPropertyName = "sf_total"
            dg.Columns(13).DataPropertyName = "sf_cost"

            dg.Columns(14).DataPropertyName = "sf_reph"
            dg.Columns(15).DataPropertyName = "serials"

            dg.Columns(16).DataPropertyName = "shohna"

            dg.Columns(17).DataPropertyName = "tot"

            dg.Columns(18).DataPropertyName = "fs_code"

            dg.Columns(21).DataPropertyName = "model"
            dg.Columns(22).DataPropertyName = "edit"
            dg.Columns(23).DataPropertyName = "wasf"
            ' These columns are looked up by name, so they keep their mapping even if their
            ' position changes.
            dg.Columns("id_ky1").DataPropertyName = "id_ky"

            dg.Columns("new_sale").DataPropertyName = "new_sale"

            dg.Columns("dev").DataPropertyName = "dev"
            dg.Columns("up_d").DataPropertyName = "up_d"

            ' The source is set only after every DataPropertyName is in place, so the grid binds
            ' with the final mapping.
            dg.DataSource = DSet2
            dg.DataMember = "sub_purch"

        Catch SqlEx As SqlClient.SqlException
            MsgBox(SqlEx.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            If Conn.State <> ConnectionState.Closed Then
                Conn.Close()
            End If
        End Try

        ' Column 5 is bound to sf_count; Val turns the result of gerTotal into a number and gives
        ' 0 for text that does not start with a digit.
        unit_count.Text = Val(gerTotal(dg, 5))

        Dim i As Integer
        ' Numbers the rows in column 0, starting at 1; for example, three loaded rows get 1, 2 and
        ' 3. RowCount also counts the new-row placeholder when the grid lets users add rows.
        For i = 0 To dg.RowCount - 1
            dg.Rows(i).Cells(0).Value = i + 1
        Next i


    End Sub
    ''' <summary>
    ''' Saves the line-item edits in DSet2 sub_purch. The command builder derives the INSERT, UPDATE
    ''' and DELETE statements from SQLstr_sub_purch, which needs a key column in that query for
    ''' updates and deletes.
    ''' </summary>
    Private Sub Button36_Click_1(sender As Object, e As EventArgs)
        Dim DsRes As New DataSet
        Dim DsCh As New DataSet

        Dim DaRes =
            New SqlClient.SqlDataAdapter(SQLstr_sub_purch, Conn)

        Dim ClBildDs1 As New SqlClient.SqlCommandBuilder(DaRes)


        ' Commits any cell edit still open in the current grid row, so that HasChanges sees it.
        Me.BindingContext(DSet2, "sub_purch").EndCurrentEdit()

        If DSet2.HasChanges Then
            ' Works on a copy that holds only the changed rows, then splits it by state, so
            ' modified, added and deleted rows are sent in that order; GetChanges returns Nothing
            ' when no row has that state.
            DsRes = DSet2.GetChanges()

            DsCh = DsRes.GetChanges(DataRowState.Modified)
            If Not DsCh Is Nothing Then
                DaRes.Update(DsCh.Tables(0))
            End If
            DsCh = DsRes.GetChanges(DataRowState.Added)
            If Not DsCh Is Nothing Then
                DaRes.Update(DsCh.Tables(0))
            End If
            DsCh = DsRes.GetChanges(DataRowState.Deleted)
            If Not DsCh Is Nothing Then
                DaRes.Update(DsCh.Tables(0))
            End If
            ' The updates ran on copies, so the rows in DSet2 are still flagged as changed;
            ' accepting here keeps the next save from sending them again.
            DSet2.AcceptChanges()

        End If

        ' The message shows even when there were no changes to save.
        MsgBox("تم الحفظ بنجاح..", MsgBoxStyle.Information)

    End Sub
    ''' <summary>
    ''' Sends the current totals to the f_sumery dialog and copies the edited values back only if
    ''' the dialog returns OK; Cancel leaves the form unchanged.
    ''' </summary>
    Private Sub Button37_Click_2(sender As Object, e As EventArgs)

        Dim Fsumery As New f_sumery
        Fsumery.fs_total.Text = fs_total.Text
        ' CDbl throws if f_tax is empty or not numeric, so f_tax must hold a number before the
        ' dialog opens.
        Fsumery.tax.Text = CDbl(f_tax.Text)
        Fsumery.fs_khasm_p.Text = fs_khasm_p.Text
        Fsumery.fs_khasm_c.Text = fs_khasm_c.Text
        Fsumery.fs_safi.Text = fs_safi.Text
        Fsumery.fs_safi_a.Text = fs_safi_a.Text

        Fsumery.cash.Text = fs_madfo.Text
        Fsumery.fs_baki.Text = fs_baki.Text
        ' Passes the calling form's name in f.
        Fsumery.f.Text = "f_purch"

        Fsumery.cash.Text = cash.Text
        Fsumery.net.Text = net.Text
        Fsumery.resale.Text = resale.Text
        Fsumery.pcash.Text = pcash.Text
        Fsumery.back.Text = back.Text
        Fsumery.fs_madfo.Text = fs_madfo.Text

        Fsumery.fs_khasm_c.Focus()
        If Fsumery.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' TotalAmount is refreshed from the returned fs_safi_a because it is not bound to that
            ' column.
            TotalAmount.Text = Fsumery.fs_safi_a.Text
            fs_total.Text = Fsumery.fs_total.Text
            fs_khasm_p.Text = Fsumery.fs_khasm_p.Text
            fs_khasm_c.Text = Fsumery.fs_khasm_c.Text
            fs_safi.Text = Fsumery.fs_safi.Text
            fs_safi_a.Text = Fsumery.fs_safi_a.Text
            fs_madfo.Text = Fsumery.fs_madfo.Text
            fs_baki.Text = Fsumery.fs_baki.Text
            cash.Text = Fsumery.cash.Text
            net.Text = Fsumery.net.Text
            resale.Text = Fsumery.resale.Text
            pcash.Text = Fsumery.pcash.Text
            back.Text = Fsumery.back.Text
        End If

    End Sub


    ''' <summary>
    ''' Splits the net amount fs_safi between fs_madfo and fs_baki. With fs_safi 150, the first
    ''' literal gives fs_madfo 150 and fs_baki 0, and the second gives fs_madfo 0 and fs_baki 150;
    ''' any other value leaves both fields as they are.
    ''' </summary>
    Private Sub fs_pmethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles fs_pmethod.SelectedIndexChanged


        If fs_pmethod.EditValue = "نقدي" Then
            fs_madfo.Text = fs_safi.Text
            fs_baki.Text = 0
        ElseIf fs_pmethod.EditValue = "آجل" Then

            fs_madfo.Text = 0

            fs_baki.Text = fs_safi.Text

        End If


    End Sub
    ''' <summary>
    ''' Calls sav first, then resets the form for a new invoice: today's date and current time, the
    ''' new-state markers, the default account and tax flag from nakd_purch, nakd_purch_t and
    ''' nakd_purch_tax, a new number from maxid_sales, cleared fields and an empty grid.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        sav()
        s_date.Text = DateTime.Today
        s_time.EditValue = DateTime.Now

        hala.Text = "new"
        hala2.Text = "جديد"
        hala.Text = "new"
        mandop.Text = ""

        ac_code0.Text = nakd_purch
        ac_name0.Text = nakd_purch_t
        ac_tax.Checked = nakd_purch_tax

        maxid_sales()

        cleartxt2()
        unit_count.Text = 0
        ' The grid must be unbound before Rows.Clear, which is not allowed on a data-bound grid.
        dg.DataSource = Nothing
        dg.DataMember = Nothing
        dg.Rows.Clear()
        unlok_b()


    End Sub


    ''' <summary>
    ''' Maps function keys to buttons through PerformClick, so each key runs exactly the same
    ''' handler as a click. The form receives keys typed into child controls only when its
    ''' KeyPreview is set.
    ''' </summary>
    Private Sub f_sale_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown


        If e.KeyCode = Keys.F5 Then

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
            ' Escape closes the kind_in popup.
            kind_in.Close()
        End If
        If e.KeyCode = Keys.F2 Then
            But7.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' The Down arrow runs But7 when k_n_nom holds text, then moves focus into kind_in and selects
    ''' its first item.
    ''' </summary>
    Private Sub k_n_nom_KeyDown(sender As Object, e As KeyEventArgs) Handles k_n_nom.KeyDown

        If e.KeyCode = Keys.Down Then


            If k_n_nom.Text.Length > 0 Then

                But7.PerformClick()
            End If

            ' Suppresses the error raised when kind_in's list is empty and Items(0) does not
            ' exist, so that the key press does nothing further.
            On Error Resume Next
            kind_in.Focus()
            kind_in.ListView1.Items(0).Selected = True
            kind_in.ListView1.Items(0).Focused = True
        End If

    End Sub

    Private Sub Button36_Click_2(sender As Object, e As EventArgs)

        MsgBox(k_n_nom0.Text)
        MsgBox(ac_code0.Text)
        MsgBox(k_unit_name0.Text)
        ' Shows the DLast result for the item code, account and unit, each with its single quotes
        ' doubled for the SQL filter.
        MsgBox(DLast("oto", "sf_sale", "last_sale_for_cust", "sf_k_code='" & Replace(k_n_nom0.Text, "'", "''") & "' and ac_code='" & Replace(ac_code0.Text, "'", "''") & "' and sf_k_unit_name='" & Replace(k_unit_name0.Text, "'", "''") & "'"))

    End Sub

    ''' <summary>
    ''' Opens kind_prop in edit mode for the selected grid row and writes serials, shohna and wasf
    ''' back when the dialog returns OK. Because frm is set to "edit" here, the "new" branch runs
    ''' only if the dialog itself changes frm, and it then writes to the last grid row.
    ''' </summary>
    Private Sub dg_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dg.CellContentClick
        ' With no selected row, each statement that reads SelectedRows(0) fails and is skipped,
        ' but the dialog still opens with whatever it held before.
        On Error Resume Next
        kind_prop.Lbl1.Text = dg.SelectedRows(0).Cells("sf_k_name").Value
        kind_prop.serials.Text = dg.SelectedRows(0).Cells("serials").Value
        kind_prop.shohna.Text = dg.SelectedRows(0).Cells("shohna").Value
        kind_prop.wasf.Text = dg.SelectedRows(0).Cells("wasf").Value
        kind_prop.cost.Text = dg.SelectedRows(0).Cells("sf_cost").Value
        kind_prop.frm.Text = "edit"
        kind_prop.f.Text = "f_purch"
        If kind_prop.ShowDialog = Windows.Forms.DialogResult.OK Then


            If kind_prop.frm.Text = "new" Then
                dg.Rows(dg.RowCount - 1).Cells("serials").Value = kind_prop.serials.Text
                dg.Rows(dg.RowCount - 1).Cells("shohna").Value = kind_prop.shohna.Text
                dg.Rows(dg.RowCount - 1).Cells("wasf").Value = kind_prop.wasf.Text

            ElseIf kind_prop.frm.Text = "edit" Then
                dg.SelectedRows(0).Cells("serials").Value = kind_prop.serials.Text
                dg.SelectedRows(0).Cells("shohna").Value = kind_prop.shohna.Text
                dg.SelectedRows(0).Cells("wasf").Value = kind_prop.wasf.Text
            End If

        End If

    End Sub

    Private Sub Button7_Click_1(sender As Object, e As EventArgs)
        MsgBox(Me.Name)
    End Sub

    ''' <summary>
    ''' A Tag of "0" means the button has no barcode. Otherwise the Tag is placed in k_n_nom and
    ''' leave_code runs, the same way a typed code is handled.
    ''' </summary>
    Private Sub btuch1_Click(sender As Object, e As EventArgs) Handles btuch1.Click
        If btuch1.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch1.Tag
            k_n_nom.Focus()
            leave_code()

        End If
    End Sub

    ''' <summary>
    ''' btuch2 through btuch20 repeat btuch1's logic, each reading its own Tag, so a change in
    ''' behavior must be made in all twenty handlers.
    ''' </summary>
    Private Sub btuch2_Click(sender As Object, e As EventArgs) Handles btuch2.Click

        If btuch2.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch2.Tag
            k_n_nom.Focus()
            leave_code()
        End If
    End Sub

    Private Sub btuch3_Click(sender As Object, e As EventArgs) Handles btuch3.Click

        If btuch3.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch3.Tag
            k_n_nom.Focus()
            leave_code()
        End If
    End Sub

    Private Sub btuch4_Click(sender As Object, e As EventArgs) Handles btuch4.Click
        If btuch4.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch4.Tag
            k_n_nom.Focus()
            leave_code()
        End If
    End Sub

    Private Sub btuch5_Click(sender As Object, e As EventArgs) Handles btuch5.Click
        If btuch5.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch5.Tag
            k_n_nom.Focus()
            leave_code()

        End If
    End Sub

    Private Sub btuch6_Click(sender As Object, e As EventArgs) Handles btuch6.Click
        If btuch6.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch6.Tag
            k_n_nom.Focus()
            leave_code()

        End If
    End Sub

    Private Sub btuch7_Click(sender As Object, e As EventArgs) Handles btuch7.Click
        If btuch7.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch7.Tag
            k_n_nom.Focus()
            leave_code()

        End If
    End Sub

    Private Sub btuch8_Click(sender As Object, e As EventArgs) Handles btuch8.Click
        If btuch8.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch8.Tag
            k_n_nom.Focus()
            leave_code()

        End If
    End Sub

    Private Sub btuch9_Click(sender As Object, e As EventArgs) Handles btuch9.Click
        If btuch9.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch9.Tag
            k_n_nom.Focus()
            leave_code()

        End If
    End Sub

    Private Sub btuch10_Click(sender As Object, e As EventArgs) Handles btuch10.Click
        If btuch10.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch10.Tag
            k_n_nom.Focus()
            leave_code()

        End If
    End Sub

    Private Sub btuch11_Click(sender As Object, e As EventArgs) Handles btuch11.Click
        If btuch11.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch11.Tag
            k_n_nom.Focus()
            leave_code()

        End If
    End Sub

    Private Sub btuch12_Click(sender As Object, e As EventArgs) Handles btuch12.Click
        If btuch12.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch12.Tag
            k_n_nom.Focus()
            leave_code()

        End If
    End Sub

    Private Sub btuch13_Click(sender As Object, e As EventArgs) Handles btuch13.Click
        If btuch13.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch13.Tag
            k_n_nom.Focus()
            leave_code()

        End If
    End Sub

    Private Sub btuch14_Click(sender As Object, e As EventArgs) Handles btuch14.Click
        If btuch14.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch14.Tag
            k_n_nom.Focus()
            leave_code()

        End If
    End Sub

    Private Sub btuch15_Click(sender As Object, e As EventArgs) Handles btuch15.Click
        If btuch15.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch15.Tag
            k_n_nom.Focus()
            leave_code()

        End If
    End Sub

    Private Sub btuch16_Click(sender As Object, e As EventArgs) Handles btuch16.Click
        If btuch16.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch16.Tag
            k_n_nom.Focus()
            leave_code()

        End If
    End Sub

    Private Sub btuch17_Click(sender As Object, e As EventArgs) Handles btuch17.Click
        If btuch17.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch17.Tag
            k_n_nom.Focus()
            leave_code()

        End If
    End Sub

    Private Sub btuch18_Click(sender As Object, e As EventArgs) Handles btuch18.Click
        If btuch18.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch18.Tag
            k_n_nom.Focus()
            leave_code()

        End If
    End Sub

    Private Sub btuch19_Click(sender As Object, e As EventArgs) Handles btuch19.Click
        If btuch19.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch19.Tag
            k_n_nom.Focus()
            leave_code()

        End If
    End Sub

    Private Sub btuch20_Click(sender As Object, e As EventArgs) Handles btuch20.Click
        If btuch20.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch20.Tag
            k_n_nom.Focus()
            leave_code()

        End If
    End Sub

    ''' <summary>
    ''' Places the kind_in popup just below k_n_nom, right-aligned to it. For example, with k_n_nom
    ''' at Left 100, Width 200, Top 40 and Height 20, and kind_in 250 wide, kind_in goes to Left 50
    ''' and Top 105.
    ''' </summary>
    Private Sub CheckButton1_CheckedChanged_2(sender As Object, e As EventArgs)

        kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
        kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5

        ' Seeds the popup's search text and store name before fill_all_kinds runs, so the list is
        ' filtered from the start.
        kind_in.s1.Text = k_n_nom.Text
        kind_in.stor_name0.Text = stor_name.Text

        kind_in.f.Text = "f_purch"
        kind_in.fill_all_kinds()
        ' Show is modeless, so focus returns to k_n_nom and the user can keep typing while the
        ' list stays open.
        kind_in.Show()

        k_n_nom.Focus()
    End Sub

    ''' <summary>
    ''' Hands printing to print_invoice.
    ''' </summary>
    Private Sub Button7_Click_2(sender As Object, e As EventArgs)
        print_invoice()
    End Sub

End Class
