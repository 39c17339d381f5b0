' Code for one record form that loads a header row and its item lines from SQL Server, lets the
' user edit them, and starts new records. t_Open_gard binds the header fields to a new DataSet and
' the item lines to the shared DSet2 through the grid. The hala text holds the mode, "new" or
' "edit", and the date handlers check it. In "new" mode, the date handlers rebuild id_ky from
' fs_code, c_Branch_Id, the year of s_date and the tail of s_date_h. The item picker kind_in, the
' detail dialog kind_prop and the summary dialog f_sumery each get "gard" in their f field, so
' they know which form opened them.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports Microsoft.VisualBasic
Imports DevExpress.Data.Browsing
Imports DevExpress.DataAccess.ConnectionParameters
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Localization
Imports System.Management

Partial Public Class gard
    Inherits System.Windows.Forms.Form

    Friend WithEvents fs_memo As System.Windows.Forms.TextBox
    Friend WithEvents fs_ref As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents hala2 As System.Windows.Forms.Label
    Friend WithEvents fs_khasm_p As System.Windows.Forms.TextBox
    Friend WithEvents fs_tak As System.Windows.Forms.TextBox
    Friend WithEvents fs_reph As System.Windows.Forms.TextBox
    Friend WithEvents date_mod As System.Windows.Forms.TextBox
    Friend WithEvents user_mod As System.Windows.Forms.TextBox
    Friend WithEvents date_add As System.Windows.Forms.TextBox
    Friend WithEvents user_add As System.Windows.Forms.TextBox
    Friend WithEvents back As System.Windows.Forms.TextBox
    Friend WithEvents pcash As System.Windows.Forms.TextBox
    Friend WithEvents resale As System.Windows.Forms.TextBox
    Friend WithEvents net As System.Windows.Forms.TextBox
    Friend WithEvents cash As System.Windows.Forms.TextBox
    Friend WithEvents But7 As System.Windows.Forms.Button
    Friend WithEvents fs_safi As System.Windows.Forms.TextBox
    Friend WithEvents gard_kind As System.Windows.Forms.ComboBox
    Friend WithEvents id_ky1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DTP1 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Kept in step with s_date by DateConvert in both date Leave handlers and in
    ''' DTP1_ValueChanged; its last four characters become the final part of id_ky.
    ''' </summary>
    Friend WithEvents s_date_h As System.Windows.Forms.MaskedTextBox
    Friend WithEvents s_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents s_time As DevExpress.XtraEditors.TimeEdit
    ''' <summary>
    ''' Bound to gard.stor_id when a record loads, and overwritten by the lookup in
    ''' stor_name_SelectionChangeCommitted whenever a store is picked.
    ''' </summary>
    Friend WithEvents stor_id As System.Windows.Forms.TextBox

    ''' <summary>
    ''' SQLstr_gard and SQLstr_sub_gard must hold their queries before this runs. Each of the two
    ''' blocks catches its own errors, so a failed header load still lets the item lines load.
    ''' </summary>
    Public Sub t_Open_gard()
        Try
            Dim dset As New DataSet
            ' Fill opens and closes the connection by itself when the connection starts closed, so
            ' this block needs no explicit Open.
            Dim MyDataAdapter As New SqlDataAdapter(SQLstr_gard, Conn)
            dset.Clear()
            MyDataAdapter.Fill(dset, "gard")
            Me.oto.DataBindings.Add("Text", dset, "gard.oto")
            Me.fs_code.DataBindings.Add("text", dset, "gard.fs_code")
            Me.s_date.DataBindings.Add("text", dset, "gard.fs_date")
            Me.s_time.DataBindings.Add("EditValue", dset, "gard.fs_time")
            Me.stor_name.DataBindings.Add("Text", dset, "gard.stor_name")
            Me.gard_kind.DataBindings.Add("Text", dset, "gard.gard_kind")
            Me.fs_ref.DataBindings.Add("Text", dset, "gard.fs_ref")
            Me.fs_total.DataBindings.Add("Text", dset, "gard.fs_total")
            Me.fs_safi.DataBindings.Add("Text", dset, "gard.fs_safi")
            Me.fs_khasm_p.DataBindings.Add("Text", dset, "gard.fs_khasm_p")
            Me.fs_tak.DataBindings.Add("Text", dset, "gard.fs_tak")
            Me.fs_reph.DataBindings.Add("Text", dset, "gard.fs_reph")
            Me.fs_memo.DataBindings.Add("Text", dset, "gard.fs_memo")
            Me.user_add.DataBindings.Add("Text", dset, "gard.user_add")
            Me.date_add.DataBindings.Add("Text", dset, "gard.date_add")
            Me.user_mod.DataBindings.Add("Text", dset, "gard.user_mod")
            Me.date_mod.DataBindings.Add("Text", dset, "gard.date_mod")
            Me.id_ky.DataBindings.Add("Text", dset, "gard.id_ky")
            Me.stor_id.DataBindings.Add("Text", dset, "gard.stor_id")
            Me.s_date_h.DataBindings.Add("Text", dset, "gard.fs_date_h")
            ' This is a one-time copy, not a binding, so a later change to fs_total does not reach
            ' TotalAmount.
            Me.TotalAmount.Text = Me.fs_total.Text
        Catch myerror As SqlException
            MsgBox(myerror.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch other_error As Exception
            MsgBox(other_error.Message, MsgBoxStyle.Critical, "General Error")
        End Try

        Try
            Me.dg.Rows.Clear()
            Conn.Open()
            Dim MyDataAdapter As New SqlDataAdapter(SQLstr_sub_gard, Conn)
            ' Fill adds rows to any sub_gard table that DSet2 already holds rather than replacing
            ' that table.
            MyDataAdapter.Fill(DSet2, "sub_gard")
            Conn.Close()

            ' With generation off, only the designer columns appear. Each one shows the data
            ' column named by its DataPropertyName, so fs_code1 and id_ky1 show fs_code and id_ky.
            Me.dg.AutoGenerateColumns = False

            Me.dg.Columns("sf_k_code").DataPropertyName = "sf_k_code"
            Me.dg.Columns("sf_k_name").DataPropertyName = "sf_k_name"
            Me.dg.Columns("sf_k_unit_name").DataPropertyName = "sf_k_unit_name"

            Me.dg.Columns("sf_raseed").DataPropertyName = "sf_raseed"
            Me.dg.Columns("sf_count").DataPropertyName = "sf_count"
            Me.dg.Columns("added").DataPropertyName = "added"
            Me.dg.Columns("sf_total").DataPropertyName = "sf_total"
            Me.dg.Columns("sf_cost").DataPropertyName = "sf_cost"
            Me.dg.Columns("serials").DataPropertyName = "serials"
            Me.dg.Columns("shohna").DataPropertyName = "shohna"
            Me.dg.Columns("tot").DataPropertyName = "tot"
            Me.dg.Columns("fs_code1").DataPropertyName = "fs_code"
            Me.dg.Columns("edit").DataPropertyName = "edit"
            Me.dg.Columns("model").DataPropertyName = "model"

            Me.dg.Columns("wasf").DataPropertyName = "wasf"
            Me.dg.Columns("id_ky1").DataPropertyName = "id_ky"
            Me.dg.Columns("sf_total_rel").DataPropertyName = "sf_total_rel"
            Me.dg.DataSource = DSet2
            Me.dg.DataMember = "sub_gard"

        Catch myerror As SqlException
            MsgBox(myerror.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch other_error As Exception
            MsgBox(other_error.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            If Conn.State = ConnectionState.Open Then Conn.Close()
        End Try
        ' Val gives 0 when the text from gerTotal does not start with a number.
        unit_count.Text = Val(gerTotal(dg, 5))

        ' Numbers the rows in the first column after binding. For example, three loaded lines show
        ' 1, 2 and 3.
        For i As Integer = 0 To Me.dg.RowCount - 1
            dg.Rows(i).Cells(0).Value = i + 1
        Next

    End Sub

    ''' <summary>
    ''' Ends any pending edit on the sf_sale binding, then sends modified, added and deleted rows in
    ''' that order. The SQL comes from a SqlCommandBuilder built on SQLstr_sf_sale.
    ''' </summary>
    Private Sub Button36_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim datachanges As New DataSet
        Dim updated As New DataSet
        Dim MyDataAdapter As New SqlDataAdapter(SQLstr_sf_sale, Conn)
        Dim cmdBuild As New SqlCommandBuilder(MyDataAdapter)
        Me.BindingContext(DSet2, "sf_sale").EndCurrentEdit()

        If DSet2.HasChanges Then
            ' GetChanges returns Nothing when no row is in the requested state, so each subset is
            ' checked before Update.
            datachanges = DSet2.GetChanges()
            updated = datachanges.GetChanges(DataRowState.Modified)
            If Not updated Is Nothing Then
                MyDataAdapter.Update(updated.Tables(0))
            End If
            updated = datachanges.GetChanges(DataRowState.Added)
            If Not updated Is Nothing Then
                MyDataAdapter.Update(updated.Tables(0))
            End If
            updated = datachanges.GetChanges(DataRowState.Deleted)
            If Not updated Is Nothing Then
                MyDataAdapter.Update(updated.Tables(0))
            End If
            ' Update accepted only the rows in the copies, so DSet2 itself is marked unchanged
            ' here; otherwise the same rows would be sent again next time. The success message
            ' shows even when there was nothing to send.
            DSet2.AcceptChanges()
        End If
        MsgBox("تم الحفظ بنجاح..", vbInformation)
    End Sub
    Private Sub Button37_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Copies the money fields into a new summary dialog. Only OK copies them back; any other
        ' result leaves this form as it was.
        Dim p_f As New f_sumery
        p_f.fs_total.Text = fs_total.Text
        p_f.fs_khasm_p.Text = fs_khasm_p.Text
        p_f.f.Text = "gard"
        p_f.cash.Text = cash.Text
        p_f.net.Text = net.Text
        p_f.resale.Text = resale.Text
        p_f.pcash.Text = pcash.Text
        p_f.back.Text = back.Text
        p_f.pcash.Focus()
        If p_f.ShowDialog() = DialogResult.OK Then
            ' TotalAmount takes the dialog's fs_safi, not its fs_total.
            Me.TotalAmount.Text = p_f.fs_safi.Text
            Me.fs_total.Text = p_f.fs_total.Text
            Me.fs_khasm_p.Text = p_f.fs_khasm_p.Text
            Me.cash.Text = p_f.cash.Text
            Me.net.Text = p_f.net.Text
            Me.resale.Text = p_f.resale.Text
            Me.pcash.Text = p_f.pcash.Text
            Me.back.Text = p_f.back.Text
        End If

    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Saves the current record before the date, mode and fields are reset for a new one.
        sav()
        s_date.Text = Date.Today
        s_time.EditValue = DateTime.Now
        ' Sets "new" mode, so later date changes rebuild id_ky.
        hala.Text = "new"
        hala2.Text = "جديد"
        maxid_gard()
        cleartxt2()

        unit_count.Text = 0
        ' The DataSource is detached first, because a data-bound grid's rows cannot be cleared
        ' directly.
        Me.dg.DataSource = Nothing
        Me.dg.DataMember = Nothing
        Me.dg.Rows.Clear()
        unlok_b()
    End Sub

    ''' <summary>
    ''' Maps function keys to the form's buttons; Escape closes the item picker. The form sees these
    ''' keys while a child control has focus only if KeyPreview is on.
    ''' </summary>
    Private Sub f_sale_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown


        If e.KeyCode = Keys.F5 Then Button12.PerformClick()
        If e.KeyCode = Keys.F8 Then Button14.PerformClick()
        If e.KeyCode = Keys.F7 Then Button15.PerformClick()
        If e.KeyCode = Keys.F12 Then Button3.PerformClick()
        If e.KeyCode = Keys.F9 Then Button4.PerformClick()
        If e.KeyCode = Keys.F11 Then Button5.PerformClick()
        If e.KeyCode = Keys.F10 Then Button6.PerformClick()
        If e.KeyCode = Keys.Escape Then kind_in.Close()
        If e.KeyCode = Keys.F2 Then Me.But7.PerformClick()

    End Sub

    Private Sub k_n_nom_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles k_n_nom.KeyDown
        ' With text typed, Down opens the picker and moves focus to its first item. Resume Next
        ' skips the selection when the list has no item 0.
        If e.KeyCode = Keys.Down Then
            If k_n_nom.Text.Length > 0 Then But7.PerformClick()
            On Error Resume Next
            kind_in.Focus()
            kind_in.ListView1.Items(0).Selected = True
            kind_in.ListView1.Items(0).Focused = True
            On Error GoTo 0
        End If
    End Sub

    Private Sub dg_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellContentClick

        On Error Resume Next
        If dg.SelectedRows.Count > 0 Then
            ' Index -1 is the row header, which does nothing.
            If e.ColumnIndex = -1 Then
                On Error GoTo 0
                Return
            End If
            ' Only the edit column opens the item detail dialog; a click on any other column does
            ' nothing. With no selected row, a prompt asks for one.
            If dg.Columns(e.ColumnIndex).Name = "edit" Then
                ' Reads the selected row, not the clicked row e.RowIndex. A cell holding DBNull
                ' fails to convert, and Resume Next leaves that dialog field as it was.
                kind_prop.Lbl1.Text = dg.SelectedRows(0).Cells("sf_k_name").Value
                kind_prop.serials.Text = dg.SelectedRows(0).Cells("serials").Value
                kind_prop.shohna.Text = dg.SelectedRows(0).Cells("shohna").Value
                kind_prop.wasf.Text = dg.SelectedRows(0).Cells("wasf").Value
                ' frm and f tell kind_prop it is editing and which form called it.
                kind_prop.frm.Text = "edit"
                kind_prop.f.Text = "gard"
                kind_prop.ShowDialog()
            End If
        Else
            msgbox_f0("اختر صنف للتعديل عليه")
        End If
        On Error GoTo 0
    End Sub
    Private Sub CheckButton1_CheckedChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Aligns the picker's right edge with k_n_nom and places it below. For example, Left 500,
        ' Width 150 and picker width 300 give Left 350; Top 40 and Height 20 give Top 105.
        kind_in.Left = Me.k_n_nom.Left + Me.k_n_nom.Width - kind_in.Width
        kind_in.Top = Me.k_n_nom.Top + 3 * Me.k_n_nom.Height + 5
        kind_in.s1.Text = Me.k_n_nom.Text
        kind_in.stor_name0.Text = Me.stor_name.Text
        kind_in.f.Text = "gard"
        kind_in.fill_all_kinds()
        kind_in.Show()
        ' Show is modeless, so focus goes back to k_n_nom and typing can continue while the list
        ' is open.
        Me.k_n_nom.Focus()

    End Sub

    Private Sub But7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But7.Click
        ' Same steps as CheckButton1_CheckedChanged_2: position the picker, pass the search text
        ' and store, fill the list and show it.
        kind_in.Left = Me.k_n_nom.Left + Me.k_n_nom.Width - kind_in.Width
        kind_in.Top = Me.k_n_nom.Top + 3 * Me.k_n_nom.Height + 5
        kind_in.s1.Text = Me.k_n_nom.Text
        kind_in.stor_name0.Text = Me.stor_name.Text
        kind_in.f.Text = "gard"
        kind_in.fill_all_kinds()
        kind_in.Show()
        Me.k_n_nom.Focus()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The copy count is taken from u_print_count before printing.
        c_print = CInt(u_print_count)
        print_invoice2()
    End Sub

    Private Sub Button7_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs)
        user21.uu.Text = My.Settings.user_in
        uu_ss = My.Settings.user_in
        ' Single quotes in the user name are doubled so the name stays one SQL string literal; the
        ' query is set before user21.t_Open_user21 runs.
        SQLstr_users2 = "SELECT * FROM users WHERE U_username='" & Replace(My.Settings.user_in, "'", "''") & "'"
        user21.Show()
        user21.t_Open_user21()
    End Sub
    Private Sub s_date_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s_date.Leave

        ' In edit mode, the new date's year must match the yr stored for this id_ky, or focus
        ' returns to the date. The time is reset only when the years match.
        If hala.Text = "edit" Then
            If Not Year(s_date.Text) = DLookup("yr", "gard", "id_ky ='" & Replace(id_ky.Text, "'", "''") & "'").ToString Then
                msgbox_f0("التاريخ المعدل ليس للعام الحالي")
                s_date.Focus()
            Else
                ' This assigns a TimeSpan, while Button6_Click assigns a full DateTime.
                s_time.EditValue = DateTime.Now.TimeOfDay
            End If
        ElseIf hala.Text = "new" Then
            ' A new record must fall in curnt_year.
            If Not Year(s_date.Text) = curnt_year Then
                msgbox_f0("التاريخ المعدل ليس للعام الحالي قم بإعادة الدخول بالسنة المالية المناسبة")
                s_date.Focus()
            End If
        End If
    End Sub
    Private Sub s_date_Leave_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s_date.Leave
        On Error Resume Next
        ' If s_date does not parse, CDate fails and Resume Next skips this line and the id_ky
        ' line, so both keep their old values.
        s_date_h.Text = DateConvert(CDate(s_date.Text))
        If hala.Text = "new" Then
            ' For example, fs_code "12", branch 3 and s_date_h ending "0456" give "12-3-", then
            ' the year, then "-0456".
            id_ky.Text = fs_code.Text & "-" & c_Branch_Id & "-" & Year(CDate(s_date.Text)) & "-" & Microsoft.VisualBasic.Right(s_date_h.Text, 4)
        End If
        On Error GoTo 0
    End Sub

    Private Sub s_date_h_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s_date_h.Leave
        On Error Resume Next
        ' Clearing first means Err.Number reflects only the DateConvert call, so id_ky is rebuilt
        ' only after a good conversion.
        Err.Clear()
        s_date.Text = DateConvert(s_date_h.Text)
        If hala.Text = "new" AndAlso Err.Number = 0 Then
            id_ky.Text = fs_code.Text & "-" & c_Branch_Id & "-" & Year(CDate(s_date.Text)) & "-" & Microsoft.VisualBasic.Right(s_date_h.Text, 4)
        End If
        On Error GoTo 0
    End Sub

    Private Sub DTP1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTP1.ValueChanged
        ' This handler has no error trap, so a DTP1.Text that CDate cannot read raises an error.
        s_date.Text = CDate(DTP1.Text)
        s_date_h.Text = DateConvert(CDate(s_date.Text))
        If hala.Text = "new" Then
            id_ky.Text = fs_code.Text & "-" & c_Branch_Id & "-" & Year(CDate(s_date.Text)) & "-" & Microsoft.VisualBasic.Right(s_date_h.Text, 4)
        End If

    End Sub
    Private Sub stor_name_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stor_name.SelectionChangeCommitted
        On Error Resume Next
        ' Quotes in the store name are doubled for the SQL filter. If the lookup fails, stor_id
        ' keeps its previous value.
        stor_id.Text = NZ(DLookup("stor_id", "stors", "stor_name= '" & Replace(stor_name.GetItemText(stor_name.SelectedItem), "'", "''") & "'"))
        On Error GoTo 0
    End Sub

End Class
