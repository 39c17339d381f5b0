' Saves a record as one header row in table gard plus line rows in sub_gard, taken from the form's
' fields and the grid dg, and previews a report of the saved lines. The mode in hala picks the
' save path. In "new" mode, maxid_gard numbers the record, id_ky is built from that number, the
' header is inserted, and in_sub_gard writes the grid rows. In "edit" mode, the header is updated
' by oto and DSet2's pending changes go through an adapter. sav_ok is shared: sav clears it, sets
' it on success, in_sub_gard clears it on a failed line, and the two save buttons read it to
' decide whether to lock or reset the form. The explicit database steps open Conn and close it
' afterwards, so each expects to find it closed.
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Partial Public Class gard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Written only by sav and in_sub_gard and read by the save buttons right after sav returns; it
    ''' stays False after any refused or failed save.
    ''' </summary>
    Private sav_ok As Boolean


    ''' <summary>
    ''' Reports its outcome only through sav_ok. An empty grid stops before any database work, and a
    ''' hala value other than "new" or "edit" writes nothing and leaves sav_ok False.
    ''' </summary>
    Sub sav()
        sav_ok = False
        If dg.RowCount > 0 Then
        Else
            msgbox_f0("لا يمكن حفظ جرد لا تحتوي على أصناف")
            Exit Sub
        End If
        ' maxid_gard must run first because id_ky is built from the fresh fs_code.
        If hala.Text = "new" Then
            maxid_gard()
            ' With fs_code 15, c_Branch_Id 3, year Y of s_date and last four characters H of
            ' s_date_h, the key is "15-3-Y-H"; if s_date_h is shorter than four characters,
            ' Strings.Right returns all of it.
            id_ky.Text = fs_code.Text & "-" & c_Branch_Id & "-" & Year(CDate(s_date.Text)) & "-" & Strings.Right(s_date_h.Text, 4)
            Try
                ' علشان اعرف أخزن البيانات هخزنها الأول في جدول الجرد الأساسي ومنه يخزن الجرد الفرعي
                Dim sSQL As String = "INSERT INTO gard " _
                                    & "(fs_code,fs_date,fs_time,stor_name,fs_ref,fs_total,fs_tak,fs_reph,fs_memo,user_add,date_add,to_stor,yr,branch_id,id_ky,gor_id,gor_id_ky,lok,fs_safi,gard_kind,stor_id,yr_h,fs_date_h,stor_id_to)" _
                                     & "values (@fs_code,@fs_date,@fs_time,@stor_name,@fs_ref,@fs_total,@fs_tak,@fs_reph,@fs_memo,@user_add,@date_add,@to_stor,@yr,@branch_id,@id_ky,@gor_id,@gor_id_ky,@lok,@fs_safi,@gard_kind,@stor_id,@yr_h,@fs_date_h,@stor_id_to)"
                'جمل التحكم في الابيوت
                Dim cmdinsert As SqlCommand = New SqlCommand(sSQL, Conn)
                ' SqlConnection.Open throws if Conn is already open; that lands in the Catch
                ' below.
                Conn.Open()
                With cmdinsert
                    ' Text values are converted to each parameter's SqlDbType when the command
                    ' executes, so non-numeric text in a numeric box fails there and no header row
                    ' is written.
                    .Parameters.Add("@fs_code", SqlDbType.Int).Value = fs_code.Text
                    .Parameters.Add("@fs_date", SqlDbType.Date).Value = s_date.Text
                    .Parameters.Add("@fs_time", SqlDbType.Time).Value = DateTime.Now.TimeOfDay
                    .Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = stor_name.Text
                    .Parameters.Add("@fs_ref", SqlDbType.NVarChar).Value = fs_ref.Text
                    ' to_stor receives the same store name as stor_name.
                    .Parameters.Add("@to_stor", SqlDbType.NVarChar).Value = stor_name.Text
                    .Parameters.Add("@fs_total", SqlDbType.Decimal).Value = fs_total.Text
                    .Parameters.Add("@fs_safi", SqlDbType.Decimal).Value = fs_safi.Text
                    .Parameters.Add("@fs_khasm_p", SqlDbType.Decimal).Value = fs_khasm_p.Text
                    .Parameters.Add("@fs_tak", SqlDbType.Decimal).Value = fs_tak.Text
                    .Parameters.Add("@fs_reph", SqlDbType.Decimal).Value = fs_reph.Text
                    .Parameters.Add("@fs_memo", SqlDbType.NVarChar).Value = fs_memo.Text
                    .Parameters.Add("@user_add", SqlDbType.NVarChar).Value = My.Settings.user_in
                    .Parameters.Add("@date_add", SqlDbType.DateTime).Value = DateTime.Now
                    .Parameters.Add("@yr", SqlDbType.Int).Value = Year(CDate(s_date.Text))
                    .Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id

                    .Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
                    .Parameters.Add("@gor_id", SqlDbType.Int).Value = 0
                    .Parameters.Add("@gor_id_ky", SqlDbType.NVarChar).Value = ""

                    ' False under the Int type is sent as 0.
                    .Parameters.Add("@lok", SqlDbType.Int).Value = False
                    .Parameters.Add("@gard_kind", SqlDbType.NVarChar).Value = gard_kind.Text

                    .Parameters.Add("@fs_date_h", SqlDbType.NVarChar).Value = s_date_h.Text
                    .Parameters.Add("@stor_id", SqlDbType.NVarChar).Value = stor_id.Text
                    .Parameters.Add("@stor_id_to", SqlDbType.NVarChar).Value = ""

                    .Parameters.Add("@yr_h", SqlDbType.NVarChar).Value = Strings.Right(s_date_h.Text, 4)
                End With
                ' ExecuteNonQuery returns the affected row count, and one inserted row converts to
                ' True. A zero count skips the lines and shows no message.
                If cmdinsert.ExecuteNonQuery Then
                    ' Conn is closed here because in_sub_gard opens and closes it again for every
                    ' row.
                    Conn.Close()
                    ' Set before the lines are written, so a False after in_sub_gard can only mean
                    ' that a line failed.
                    sav_ok = True
                    in_sub_gard()
                    If sav_ok Then
                        msgbox_save2n("تم حفظ الجرد بنجاح ")
                    Else
                        ' A line failed: the header and the lines already written are removed, so
                        ' nothing half-saved stays and the next save starts afresh.
                        Conn.Close()
                        ' The lines and the header share id_ky, so one batch removes both, lines
                        ' first.
                        Dim cmddel As SqlCommand = New SqlCommand("DELETE FROM sub_gard WHERE id_ky=@id_ky; DELETE FROM gard WHERE id_ky=@id_ky", Conn)
                        cmddel.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
                        Conn.Open()
                        cmddel.ExecuteNonQuery()
                        msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                    End If
                End If
                ' Closing an already closed SqlConnection does nothing, so this covers every
                ' branch above.
                Conn.Close()
            Catch ex As Exception
                ' A failure in the header insert leaves sav_ok False, so the caller keeps the form
                ' as it is.
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        ElseIf hala.Text = "edit" Then
            ' The edit path runs in two guarded stages; if the header update fails, the lines are
            ' not touched.
            Try
                Dim cmd2 As New SqlCommand()
                cmd2.Connection = Conn
                cmd2.CommandType = CommandType.Text
                ' fs_code, fs_date, id_ky and branch_id are not in the SET list, so an edited
                ' record keeps its number and key.
                cmd2.CommandText = "UPDATE gard SET stor_name=@stor_name,fs_ref=@fs_ref,fs_total=@fs_total,fs_khasm_p=@fs_khasm_p,fs_tak=@fs_tak,gard_kind=@gard_kind,fs_safi=@fs_safi,fs_reph=@fs_reph,fs_memo=@fs_memo,user_mod=@user_mod,fs_date_h=@fs_date_h,stor_id=@stor_id,yr_h=@yr_h WHERE oto=@oto"
                cmd2.Parameters.AddWithValue("@stor_name", stor_name.Text)
                cmd2.Parameters.AddWithValue("@fs_ref", fs_ref.Text)
                cmd2.Parameters.AddWithValue("@fs_total", fs_total.Text)
                cmd2.Parameters.AddWithValue("@fs_khasm_p", fs_khasm_p.Text)
                cmd2.Parameters.AddWithValue("@fs_tak", fs_tak.Text)
                cmd2.Parameters.AddWithValue("@gard_kind", gard_kind.Text)
                cmd2.Parameters.AddWithValue("@fs_safi", fs_safi.Text)
                cmd2.Parameters.AddWithValue("@fs_reph", fs_reph.Text)
                cmd2.Parameters.AddWithValue("@fs_memo", fs_memo.Text)
                ' Appending "" turns a Nothing setting into an empty string.
                cmd2.Parameters.AddWithValue("@user_mod", My.Settings.user_in & "")
                cmd2.Parameters.AddWithValue("@fs_date_h", s_date_h.Text)
                cmd2.Parameters.AddWithValue("@stor_id", stor_id.Text)
                cmd2.Parameters.AddWithValue("@yr_h", Strings.Right(s_date_h.Text, 4))
                ' oto selects the header row; if none matches, the UPDATE affects no rows, raises
                ' no error, and the line stage still runs.
                cmd2.Parameters.AddWithValue("@oto", oto.Text)
                Conn.Open()
                cmd2.ExecuteNonQuery()
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ 01 غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
                Exit Sub
            End Try
            Try
                Dim ds As DataSet = New DataSet
                Dim changes As DataSet = New DataSet

                Dim da As SqlDataAdapter
                ' SqlCommandBuilder derives the INSERT, UPDATE and DELETE commands from this
                ' select, so SQLstr_sub_gard must read a single table with a key column.
                da = New SqlDataAdapter(SQLstr_sub_gard, Conn)
                ' Create command builder.
                Dim cb As SqlCommandBuilder = New SqlCommandBuilder(da)

                ' Commits a grid edit still in progress into DSet2, so HasChanges and the passes
                ' below include it.
                BindingContext(DSet2, "sub_gard").EndCurrentEdit()
                ' With nothing pending, the code goes straight to the success message.
                If (DSet2.HasChanges) Then

                    ' The changes are applied in three passes: modified rows, then added rows,
                    ' then deleted rows. The adapter opens and closes the closed connection on its
                    ' own. Each pass sends DSet2's own rows, and Update accepts each row once it is
                    ' written, so after a failed pass the next save sends only what is pending.
                    changes = DSet2.GetChanges()

                    ' Update any modified rows. 
                    Dim modified As DataSet = changes.GetChanges( _
                                     DataRowState.Modified)
                    If Not modified Is Nothing Then
                        ' ModifiedCurrent picks the changed rows in their current version; the
                        ' adapter sends them through the derived UPDATE.
                        da.Update(DSet2.Tables(0).Select("", "", DataViewRowState.ModifiedCurrent))
                    End If

                    ' Insert any new rows. 
                    Dim newrows As DataSet = changes.GetChanges( _
                                    DataRowState.Added)
                    If Not newrows Is Nothing Then
                        da.Update(DSet2.Tables(0).Select("", "", DataViewRowState.Added))
                    End If

                    ' Delete any deleted rows. 
                    Dim deletedRows As DataSet = changes.GetChanges( _
                            DataRowState.Deleted)
                    If Not deletedRows Is Nothing Then
                        ' Deleted rows are reachable only through DataViewRowState.Deleted; the
                        ' adapter turns them into derived DELETEs.
                        da.Update(DSet2.Tables(0).Select("", "", DataViewRowState.Deleted))
                    End If

                    ' Reset the dataset indicating that the 
                    ' data was saved 
                    DSet2.AcceptChanges()
                End If

            Catch exp As Exception
                ' sav_ok stays False, and rows written by an earlier pass remain in the database.
                msgbox_f0("حدث خطأ 02 غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
                Exit Sub
            End Try
            ' Also reached when DSet2 had no changes.
            sav_ok = True
            msgbox_save2n("تم حفظ الجرد بنجاح ")
        End If

    End Sub


    ''' <summary>
    ''' Save-and-view button: store name and kind are required before sav runs.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If String.IsNullOrEmpty(gard_kind.Text) Or String.IsNullOrEmpty(stor_name.Text) Then
            msgbox_f0("يجب اختيار اسم المخزن ونوع الجرد قبل الحفظ")
            Exit Sub
        End If
        sav()
        If Not sav_ok Then Exit Sub
        ' After the save the form is locked and switched to "view", so a second save writes nothing:
        ' the form holds no oto or bound lines for the "edit" path.
        lok_b()
        hala.Text = "view"
        hala2.Text = "عرض"
    End Sub
    ''' <summary>
    ''' Called only from sav's "new" path after the header insert. Column 14 of each grid row acts
    ''' as a marker: "new" rows are inserted under the header's fs_code and id_ky, "edit" rows are
    ''' updated by their own oto, and other rows are skipped.
    ''' </summary>
    Sub in_sub_gard()
        ' An exception ends the loop and clears sav_ok. Rows after it are not written; sav reports
        ' the failure.
        Try
            For MyRowIndex As Integer = 0 To dg.RowCount - 1 Step 1
                If dg(14, MyRowIndex).Value = "new" Then

                    Dim sSQL6 As String = "INSERT INTO sub_gard " _
                & "(fs_code,sf_k_code,sf_k_name,sf_k_unit_name,sf_raseed,sf_count,sf_cost,sf_total,serials,shohna,tot,wasf,model,added,id_ky,sf_total_rel)" _
                  & "values (@fs_code,@sf_k_code,@sf_k_name,@sf_k_unit_name,@sf_raseed,@sf_count,@sf_cost,@sf_total,@serials,@shohna,@tot,@wasf,@model,@added,@id_ky,@sf_total_rel)"

                    Dim cmdinsert6 As SqlCommand = New SqlCommand(sSQL6, Conn)
                    Conn.Open()
                    With cmdinsert6
                        ' fs_code and id_ky tie each line to its header; sav's cleanup deletes by
                        ' that id_ky.
                        .Parameters.Add("@fs_code", SqlDbType.Int).Value = fs_code.Text
                        .Parameters.Add("@sf_k_code", SqlDbType.NVarChar).Value = dg("sf_k_code", MyRowIndex).Value()
                        .Parameters.Add("@sf_k_name", SqlDbType.NVarChar).Value = dg("sf_k_name", MyRowIndex).Value()
                        .Parameters.Add("@sf_k_unit_name", SqlDbType.NVarChar).Value = dg("sf_k_unit_name", MyRowIndex).Value()
                        .Parameters.Add("@sf_raseed", SqlDbType.Decimal).Value = dg("sf_raseed", MyRowIndex).Value()
                        .Parameters.Add("@sf_count", SqlDbType.Decimal).Value = dg("sf_count", MyRowIndex).Value()
                        .Parameters.Add("@sf_total_rel", SqlDbType.Decimal).Value = dg("sf_total_rel", MyRowIndex).Value()
                        .Parameters.Add("@sf_cost", SqlDbType.Decimal).Value = dg("sf_cost", MyRowIndex).Value()
                        .Parameters.Add("@sf_total", SqlDbType.Decimal).Value = dg("sf_total", MyRowIndex).Value()
                        .Parameters.Add("@serials", SqlDbType.NVarChar).Value = dg("serials", MyRowIndex).Value()
                        .Parameters.Add("@shohna", SqlDbType.NVarChar).Value = dg("shohna", MyRowIndex).Value()
                        .Parameters.Add("@tot", SqlDbType.NVarChar).Value = dg("tot", MyRowIndex).Value()
                        .Parameters.Add("@model", SqlDbType.NVarChar).Value = dg("model", MyRowIndex).Value()
                        .Parameters.Add("@wasf", SqlDbType.NVarChar).Value = dg("wasf", MyRowIndex).Value()
                        .Parameters.Add("@added", SqlDbType.Decimal).Value = dg("added", MyRowIndex).Value()
                        .Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
                    End With
                    cmdinsert6.ExecuteNonQuery()
                    Conn.Close()

                ElseIf dg(14, MyRowIndex).Value = "edit" Then

                    ' Appending "" sends an empty string for an empty cell instead of Nothing.
                    Dim cmd2 As New SqlCommand()
                    cmd2.Connection = Conn
                    cmd2.CommandType = CommandType.Text
                    cmd2.CommandText = "UPDATE sub_gard SET sf_count=@sf_count,sf_cost=@sf_cost,sf_total=@sf_total,sf_reph=@sf_reph,added=@added,sf_total_rel=@sf_total_rel,serials=@serials,shohna=@shohna,wasf=@wasf,model=@model WHERE oto=@oto"
                    cmd2.Parameters.AddWithValue("@sf_count", dg("sf_count", MyRowIndex).Value & "")
                    cmd2.Parameters.AddWithValue("@sf_cost", dg("sf_cost", MyRowIndex).Value & "")
                    cmd2.Parameters.AddWithValue("@sf_total", dg("sf_total", MyRowIndex).Value & "")
                    cmd2.Parameters.AddWithValue("@sf_reph", dg("sf_reph", MyRowIndex).Value & "")
                    cmd2.Parameters.AddWithValue("@added", dg("added", MyRowIndex).Value & "")
                    cmd2.Parameters.AddWithValue("@sf_total_rel", dg("sf_total_rel", MyRowIndex).Value & "")
                    cmd2.Parameters.AddWithValue("@serials", dg("serials", MyRowIndex).Value & "")
                    cmd2.Parameters.AddWithValue("@shohna", dg("shohna", MyRowIndex).Value & "")
                    cmd2.Parameters.AddWithValue("@wasf", dg("wasf", MyRowIndex).Value & "")
                    cmd2.Parameters.AddWithValue("@model", dg("model", MyRowIndex).Value & "")
                    cmd2.Parameters.AddWithValue("@oto", dg("oto", MyRowIndex).Value & "")
                    Conn.Open()
                    cmd2.ExecuteNonQuery()
                    Conn.Close()
                End If
            Next

        Catch ex As Exception
            sav_ok = False
        End Try
    End Sub

    ''' <summary>
    ''' There is no Handles clause, so this runs only if attached with AddHandler. Val turns
    ''' non-numeric text into 0; for example, "12abc" gives 12.
    ''' </summary>
    Private Sub Button37_Click(sender As Object, e As EventArgs)
        f_sumery.fs_total.Text = Val(fs_total.Text)
        f_sumery.Show()
    End Sub

    ''' <summary>
    ''' Opens kind_prop with the selected row's serials, shohna and wasf. On Error Resume Next skips
    ''' any failing statement and runs the next one.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click

        On Error Resume Next
        If dg.SelectedRows.Count > 0 Then
            kind_prop.Lbl1.Text = dg.SelectedRows.Item(0).Cells("sf_k_name").Value
            kind_prop.serials.Text = dg.SelectedRows.Item(0).Cells("serials").Value
            kind_prop.shohna.Text = dg.SelectedRows.Item(0).Cells("shohna").Value
            kind_prop.wasf.Text = dg.SelectedRows.Item(0).Cells("wasf").Value
            kind_prop.frm.Text = "edit"
            kind_prop.f.Text = "gard"

            If kind_prop.ShowDialog = DialogResult.OK Then
                ' If the dialog returns frm "ard", the values go to the last grid row instead of
                ' the selected one.
                If kind_prop.frm.Text = "ard" Then
                    dg.Rows(dg.RowCount - 1).Cells("serials").Value = kind_prop.serials.Text
                    dg.Rows(dg.RowCount - 1).Cells("shohna").Value = kind_prop.shohna.Text
                    dg.Rows(dg.RowCount - 1).Cells("wasf").Value = kind_prop.wasf.Text
                ElseIf kind_prop.frm.Text = "edit" Then
                    dg.SelectedRows.Item(0).Cells("serials").Value = kind_prop.serials.Text
                    dg.SelectedRows.Item(0).Cells("shohna").Value = kind_prop.shohna.Text
                    dg.SelectedRows.Item(0).Cells("wasf").Value = kind_prop.wasf.Text
                End If
            End If
            ' Totals are recomputed whenever a row was selected, even if the dialog was cancelled.
            re_sum_gard()
        Else
            msgbox_f0("اختر صنف للتعديل عليه")
        End If
    End Sub

    ''' <summary>
    ''' Opens edit_count for the selected row's counted quantity, with cost and requested fields
    ''' hidden, and writes the new count back to the grid.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If dg.SelectedRows.Count > 0 Then

            edit_count.Lbl1.Text = dg.SelectedRows.Item(0).Cells("sf_k_name").Value
            edit_count.sf_count.Text = dg.SelectedRows.Item(0).Cells("sf_count").Value
            edit_count.sf_cost.Visible = False
            edit_count.sf_total.Text = dg.SelectedRows.Item(0).Cells("sf_total").Value
            edit_count.n_count.Text = dg.SelectedRows.Item(0).Cells("sf_count").Value
            edit_count.n_sf_cost.Text = dg.SelectedRows.Item(0).Cells("sf_cost").Value
            edit_count.n_matlop.Visible = False
            edit_count.Label4.Visible = False
            edit_count.f.Text = "gard"
            If edit_count.ShowDialog = DialogResult.OK Then
                edit_count.sf_count.Text = NZ(edit_count.n_count.Text)
                edit_count.sf_cost.Visible = False
                ' The dialog's own total is count times the hidden sf_cost box.
                edit_count.sf_total.Text = CDbl(edit_count.sf_count.Text) * CDbl(edit_count.sf_cost.Text)

                dg.SelectedRows.Item(0).Cells("sf_count").Value = edit_count.sf_count.Text

                ' With raseed 10, a new count of 12 and cost 5, added is 2, sf_total is 10 (the
                ' value of the difference), and sf_total_rel is 60 (the value of the full count).
                dg.SelectedRows.Item(0).Cells("added").Value = dg.SelectedRows.Item(0).Cells("sf_count").Value - dg.SelectedRows.Item(0).Cells("sf_raseed").Value
                dg.SelectedRows.Item(0).Cells("sf_total").Value = dg.SelectedRows.Item(0).Cells("added").Value * dg.SelectedRows.Item(0).Cells("sf_cost").Value
                dg.SelectedRows.Item(0).Cells("sf_total_rel").Value = dg.SelectedRows.Item(0).Cells("sf_count").Value * dg.SelectedRows.Item(0).Cells("sf_cost").Value
                re_sum_gard()
                ' The dialog instance is reused, so n_count is cleared after use.
                edit_count.n_count.Text = ""

            End If
        Else
            msgbox_f0("اختر صنف للتعديل عليه")

        End If


    End Sub

    ''' <summary>
    ''' fs_total and TotalAmount both get column 8's total, fs_safi gets column 19's, and unit_count
    ''' gets column 5's unformatted. The "#.00" format gives 1234.5 as "1234.50" and a zero total as
    ''' ".00".
    ''' </summary>
    Sub re_sum_gard()
        fs_total.Text = Val(gerTotal(dg, 8)).ToString("#.00")
        TotalAmount.Text = Val(gerTotal(dg, 8)).ToString("#.00")
        fs_safi.Text = Val(gerTotal(dg, 19)).ToString("#.00")
        unit_count.Text = Val(gerTotal(dg, 5))

    End Sub
    ''' <summary>
    ''' There is no Handles clause; it passes the total and fs_khasm_p to f_sumery shown modally.
    ''' </summary>
    Private Sub fs_khasm_c_Click(sender As Object, e As EventArgs)
        f_sumery.fs_total.Text = fs_total.Text
        f_sumery.fs_khasm_p.Text = fs_khasm_p.Text
        f_sumery.ShowDialog()
    End Sub

    ''' <summary>
    ''' There is no Handles clause; it shows f_sumery modally with the current total.
    ''' </summary>
    Private Sub Button39_Click(sender As Object, e As EventArgs)
        f_sumery.fs_total.Text = fs_total.Text
        f_sumery.ShowDialog()
    End Sub

    ''' <summary>
    ''' Save-and-new button: after a successful save, it resets the form to "new" with the next
    ''' number and an empty grid.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If String.IsNullOrEmpty(gard_kind.Text) Or String.IsNullOrEmpty(stor_name.Text) Then
            msgbox_f0("يجب اختيار اسم المخزن ونوع الجرد قبل الحفظ")
            Exit Sub
        End If
        sav()
        If Not sav_ok Then Exit Sub
        ' CStr uses the current culture's date format; sav later reads it back with CDate under
        ' the same culture.
        s_date.Text = CStr(Date.Today)
        s_time.EditValue = DateTime.Now()

        hala.Text = "new"
        hala2.Text = "جديد"
        maxid_gard()
        cleartxt2()
        unit_count.Text = 0
        ' The grid is unbound before Rows.Clear, because a data-bound DataGridView throws on
        ' Rows.Clear.
        dg.DataSource = Nothing
        dg.DataMember = Nothing
        dg.Rows.Clear()
        unlok_b()

    End Sub
    ''' <summary>
    ''' Lines are read from sub_gard by id_ky, so the report shows what is stored in the database,
    ''' not unsaved grid edits.
    ''' </summary>
    Sub print_invoice2()
        Dim report As New gard_a4()
        If File.Exists(logopath) Then
            report.Pic.Image = Image.FromFile(logopath)
        End If
        report.copmpany.Text = copmpany_a_t
        report.et1.Text = eta_t
        report.fs_code.Text = fs_code.Text
        report.fs_date.Text = s_date.Text
        report.stor_name.Text = stor_name.Text
        report.user_name.Text = My.Settings.user_in
        report.fs_memo.Text = fs_memo.Text

        'تعريف جدول الخلية
        Dim SQLstr As String = ""
        ' SqlDataAdapter.Fill opens a closed Conn itself and closes it again afterwards.
        Dim ds7 As DataSet = New DataSet
        SQLstr = "SELECT * from sub_gard  "
        SQLstr = SQLstr & " WHERE id_ky = @id_ky"
        Dim da7 As New SqlDataAdapter(SQLstr, Conn)
        da7.SelectCommand.Parameters.AddWithValue("@id_ky", id_ky.Text)
        ds7.Clear()
        da7.Fill(ds7, "sub_gard")

        report.DataAdapter = da7
        report.DataMember = "sub_gard"
        report.DataSource = ds7
        ' Each report control is bound by XRBinding to a column of the filled sub_gard table.
        Dim sf_k_name As New DevExpress.XtraReports.UI.XRBinding("Text", ds7, "sub_gard.sf_k_name")
        report.sf_k_name.DataBindings.Add(sf_k_name)

        Dim sf_k_unit_name As New DevExpress.XtraReports.UI.XRBinding("Text", ds7, "sub_gard.sf_k_unit_name")
        report.sf_k_unit_name.DataBindings.Add(sf_k_unit_name)
        Dim sf_raseed As New DevExpress.XtraReports.UI.XRBinding("Text", ds7, "sub_gard.sf_raseed")
        report.sf_raseed.DataBindings.Add(sf_raseed)
        Dim sf_count As New DevExpress.XtraReports.UI.XRBinding("Text", ds7, "sub_gard.sf_count")
        report.sf_count.DataBindings.Add(sf_count)
        Dim Added As New DevExpress.XtraReports.UI.XRBinding("Text", ds7, "sub_gard.added")
        report.Added.DataBindings.Add(Added)
        Dim sf_cost As New DevExpress.XtraReports.UI.XRBinding("Text", ds7, "sub_gard.sf_cost")
        report.sf_cost.DataBindings.Add(sf_cost)
        Dim sf_total As New DevExpress.XtraReports.UI.XRBinding("Text", ds7, "sub_gard.sf_total")
        report.sf_total.DataBindings.Add(sf_total)

        ' The t_ controls are bound to the same columns as the row controls above.
        Dim t_sf_raseed As New DevExpress.XtraReports.UI.XRBinding("Text", ds7, "sub_gard.sf_raseed")
        report.t_sf_raseed.DataBindings.Add(t_sf_raseed)
        Dim t_sf_count As New DevExpress.XtraReports.UI.XRBinding("Text", ds7, "sub_gard.sf_count")
        report.t_sf_count.DataBindings.Add(t_sf_count)
        Dim t_Added As New DevExpress.XtraReports.UI.XRBinding("Text", ds7, "sub_gard.added")
        report.t_Added.DataBindings.Add(t_Added)
        Dim t_sf_total As New DevExpress.XtraReports.UI.XRBinding("Text", ds7, "sub_gard.sf_total")
        report.t_sf_total.DataBindings.Add(t_sf_total)


        ' The printer comes from u_invoice_printer, and the copy count is set in
        ' ReportOnStartPrint when printing starts from the preview.
        report.PrinterName = u_invoice_printer
        AddHandler report.PrintingSystem.StartPrint, AddressOf ReportOnStartPrint
        report.ShowPreview()

    End Sub

    ''' <summary>
    ''' Runs when printing starts and sets the copy count to c_print.
    ''' </summary>
    Private Sub ReportOnStartPrint(sender As Object, e As PrintDocumentEventArgs)
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub

    ''' <summary>
    ''' Puts the largest existing fs_code plus 1 into fs_code. When u_separeat is "True", only rows
    ''' whose yr equals curnt_year count, so numbering restarts each year.
    ''' </summary>
    Sub maxid_gard()
        Try
            Dim sqltxt As String
            If u_separeat = "True" Then
                sqltxt = "SELECT max(CONVERT(INT, fs_code)) as id FROM gard  where yr = @yr"
            Else
                sqltxt = "Select max(CONVERT(INT, fs_code)) As id FROM gard"
            End If


            Dim cmd4 As New SqlCommand(sqltxt, Conn)
            ' @yr is added in both branches; the query without a year filter never references it.
            cmd4.Parameters.AddWithValue("@yr", CStr(curnt_year))
            Conn.Open()
            Dim myreader As SqlDataReader
            myreader = cmd4.ExecuteReader
            myreader.Read()
            ' MAX over no rows returns NULL, which passes through NZ before 1 is added.
            fs_code.Text = NZ(myreader("id")) + 1
            myreader.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
            ' On failure fs_code is left empty and the error message is shown.
            fs_code.Text = ""
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

End Class
