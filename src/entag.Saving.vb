' Saves a production order: a header row in entag and two line grids, dg into sub_entag1 and
' dg_ent into sub_entag2, with hala.Text choosing between a first insert and an update. On a new
' order the header is inserted under a composed id_ky key, then each grid row is inserted or
' updated by the marker in its column 14, and a failure deletes everything written under that key.
' On an edit the header is updated by oto, and the pending changes in the bound sets DSet2 and
' DSet22 go through command-builder adapters. Conn is shared and is opened and closed around each
' command, and sav_ok records whether every step succeeded. Button4 checks the store and kind
' fields before it calls sav.
Imports System
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports System.Data
Imports DevExpress.XtraTreeList
Partial Public Class entag
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cleared when sav starts and set only when its steps finish without error; sav reads it to
    ''' decide whether to show success and lock the form.
    ''' </summary>
    Private sav_ok As Boolean

    ''' <summary>
    ''' Branches on hala.Text: "new" inserts the order and "edit" updates it. Any other value, such
    ''' as "view" after a first save, does nothing after the row check.
    ''' </summary>
    Sub sav()
        sav_ok = False
        ' Both grids must hold rows. For example, 3 rows in dg and 0 in dg_ent show the message
        ' and return before anything is written.
        If dg.RowCount > 0 And dg_ent.RowCount > 0 Then

        Else
            msgbox_f0("لا يمكن حفظ أمر إنتاج لا يحتوي على أصناف")
            Exit Sub
        End If
        If hala.Text = "new" Then
            maxid_entag()
            ' Builds the key from fs_code, branch, Gregorian year and the last four characters of
            ' the Hijri date text, so fs_code 15 in branch 2 starts "15-2-". Year converts the
            ' text with the current culture, and this line runs before the Try below, so text that
            ' is not a date raises its error to the caller.
            id_ky.Text = fs_code.Text & "-" & GlobalVariables.c_Branch_Id & "-" & Year(s_date.Text) & "-" & Strings.Right(s_date_h.Text, 4)
            Try

                Dim query_i As String = "INSERT INTO entag (fs_code,fs_date,fs_time,stor_name,fs_ref,fs_total,fs_total_ent,fs_tak,fs_reph,fs_memo,user_add,date_add,to_stor,yr,branch_id,id_ky,gor_id,gor_id_ky,lok,fs_safi,entag_kind,fs_code_sale,fs_date_sale,stor_name_ent,ac_code,ac_name,fs_date_h,stor_id,stor_id_to,yr_h)values (@fs_code,@fs_date,@fs_time,@stor_name,@fs_ref,@fs_total,@fs_total_ent,@fs_tak,@fs_reph,@fs_memo,@user_add,@date_add,@to_stor,@yr,@branch_id,@id_ky,@gor_id,@gor_id_ky,@lok,@fs_safi,@entag_kind,@fs_code_sale,@fs_date_sale,@stor_name_ent,@ac_code,@ac_name,@fs_date_h,@stor_id,@stor_id_to,@yr_h)"
                Dim cmd0 As New SqlCommand(query_i, Conn)
                ' Conn opens before the parameters are filled; conversion of the Text values to
                ' Int, Date and Decimal happens at ExecuteNonQuery, so bad text lands in the Catch
                ' at 81.
                Conn.Open()

                cmd0.Parameters.Add("@fs_code", SqlDbType.Int).Value = fs_code.Text
                cmd0.Parameters.Add("@fs_date", SqlDbType.Date).Value = s_date.Text
                cmd0.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = ac_code0.Text
                cmd0.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = ac_name0.Text
                ' The time and the add timestamp come from the clock, not from the form; only
                ' fs_date follows s_date.
                cmd0.Parameters.Add("@fs_time", SqlDbType.Time).Value = DateTime.Now.TimeOfDay
                cmd0.Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = stor_name.Text
                cmd0.Parameters.Add("@fs_ref", SqlDbType.NVarChar).Value = fs_ref.Text
                cmd0.Parameters.Add("@to_stor", SqlDbType.NVarChar).Value = stor_name_ent.Text
                cmd0.Parameters.Add("@fs_total", SqlDbType.Decimal).Value = fs_total.Text
                cmd0.Parameters.Add("@fs_total_ent", SqlDbType.Decimal).Value = fs_total_ent.Text
                cmd0.Parameters.Add("@fs_safi", SqlDbType.Decimal).Value = fs_safi.Text
                cmd0.Parameters.Add("@fs_khasm_p", SqlDbType.Decimal).Value = fs_khasm_p.Text
                cmd0.Parameters.Add("@fs_tak", SqlDbType.Decimal).Value = fs_tak.Text
                cmd0.Parameters.Add("@fs_reph", SqlDbType.Decimal).Value = fs_reph.Text
                cmd0.Parameters.Add("@fs_memo", SqlDbType.NVarChar).Value = fs_memo.Text
                cmd0.Parameters.Add("@user_add", SqlDbType.NVarChar).Value = My.Settings.user_in
                cmd0.Parameters.Add("@date_add", SqlDbType.DateTime).Value = DateTime.Now
                cmd0.Parameters.Add("@yr", SqlDbType.Int).Value = Year(s_date.Text)
                cmd0.Parameters.Add("@branch_id", SqlDbType.Int).Value = GlobalVariables.c_Branch_Id
                cmd0.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
                ' New orders start with gor_id 0, an empty gor_id_ky and lok sent as 0 through the
                ' Int parameter.
                cmd0.Parameters.Add("@gor_id", SqlDbType.Int).Value = 0
                cmd0.Parameters.Add("@gor_id_ky", SqlDbType.NVarChar).Value = ""
                cmd0.Parameters.Add("@lok", SqlDbType.Int).Value = False
                cmd0.Parameters.Add("@entag_kind", SqlDbType.NVarChar).Value = entag_kind.Text
                cmd0.Parameters.Add("@fs_code_sale", SqlDbType.NVarChar).Value = fs_code_sale.Text
                cmd0.Parameters.Add("@fs_date_sale", SqlDbType.NVarChar).Value = fs_date_sale.Text
                cmd0.Parameters.Add("@stor_name_ent", SqlDbType.NVarChar).Value = stor_name_ent.Text
                cmd0.Parameters.Add("@fs_date_h", SqlDbType.NVarChar).Value = s_date_h.Text
                cmd0.Parameters.Add("@stor_id", SqlDbType.NVarChar).Value = stor_id.Text
                cmd0.Parameters.Add("@stor_id_to", SqlDbType.NVarChar).Value = stor_id_to.Text
                ' Strings.Right returns the whole text when it is shorter than four characters.
                cmd0.Parameters.Add("@yr_h", SqlDbType.NVarChar).Value = Strings.Right(s_date_h.Text, 4)


                ' The row count is converted to Boolean, so an insert that reports 0 rows skips
                ' the lines, leaves sav_ok False and shows no message.
                If cmd0.ExecuteNonQuery() Then
                    ' Closed before the line inserts because they open Conn for each row, and
                    ' opening an already open SqlConnection throws.
                    Conn.Close()
                    Try
                        ' Lines for dg go first, then dg_ent, and both are tied to the header
                        ' through id_ky.Text.
                        in_sub_entag()
                        in_sub_entag_ent()
                    Catch
                        ' A line failed: the header and the lines already written are removed, so
                        ' nothing half-saved stays and the next save starts afresh.
                        Dim cmddel As New SqlCommand("DELETE FROM sub_entag1 WHERE id_ky=@id_ky; DELETE FROM sub_entag2 WHERE id_ky_ent=@id_ky; DELETE FROM entag WHERE id_ky=@id_ky", Conn)
                        cmddel.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
                        ' The helpers close Conn before rethrowing, so it can be opened here. The
                        ' Throw that follows reaches the outer Catch, which shows the error and
                        ' closes Conn again.
                        Conn.Open()
                        cmddel.ExecuteNonQuery()
                        Throw
                    End Try

                    ' Reached only when both line helpers returned without throwing.
                    sav_ok = True
                    msgbox_save2n("تم حفظ الأمر بنجاح ")
                End If
                ' Closing an already closed SqlConnection raises no error, so this is harmless
                ' after the Close at 63.
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
            ' A failed save leaves the form new, so the next save inserts the order again. A saved
            ' one is shown locked: the form holds no oto or bound lines for the UPDATE path.
            If Not sav_ok Then Exit Sub
            lok_b()
            ' With "view" set, neither branch of sav matches, so another click cannot insert the
            ' same order twice.
            hala.Text = "view"
            hala2.Text = "عرض"
        ElseIf hala.Text = "edit" Then
            ' Set first so that each of the three Try blocks below can clear it. All three run
            ' even when an earlier one fails.
            sav_ok = True
            Try
                Dim Comm As New SqlCommand
                Comm.Connection = Conn
                Comm.CommandType = CommandType.Text
                ' The row is found by oto.Text. Values other than the date go as NVarChar and SQL
                ' Server converts them to the column types, so non-numeric text in a total field
                ' fails the update. The date is converted here, in the program's day-first culture.
                Comm.CommandText = "UPDATE entag SET stor_name=@stor_name,fs_ref=@fs_ref,fs_total=@fs_total,fs_total_ent=@fs_total_ent,fs_khasm_p=@fs_khasm_p,fs_tak=@fs_tak,entag_kind=@entag_kind,fs_safi=@fs_safi,fs_reph=@fs_reph,fs_memo=@fs_memo,user_mod=@user_mod,fs_code_sale=@fs_code_sale,fs_date_sale=@fs_date_sale,stor_name_ent=@stor_name_ent,ac_code=@ac_code,ac_name=@ac_name,fs_date_h=@fs_date_h,fs_date=@fs_date,stor_id=@stor_id,stor_id_to=@stor_id_to,yr_h=@yr_h WHERE oto=@oto"
                Comm.Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = stor_name.Text
                Comm.Parameters.Add("@fs_ref", SqlDbType.NVarChar).Value = fs_ref.Text
                Comm.Parameters.Add("@fs_total", SqlDbType.NVarChar).Value = fs_total.Text
                Comm.Parameters.Add("@fs_total_ent", SqlDbType.NVarChar).Value = fs_total_ent.Text
                Comm.Parameters.Add("@fs_khasm_p", SqlDbType.NVarChar).Value = fs_khasm_p.Text
                Comm.Parameters.Add("@fs_tak", SqlDbType.NVarChar).Value = fs_tak.Text
                Comm.Parameters.Add("@entag_kind", SqlDbType.NVarChar).Value = entag_kind.Text
                Comm.Parameters.Add("@fs_safi", SqlDbType.NVarChar).Value = fs_safi.Text
                Comm.Parameters.Add("@fs_reph", SqlDbType.NVarChar).Value = fs_reph.Text
                Comm.Parameters.Add("@fs_memo", SqlDbType.NVarChar).Value = fs_memo.Text
                Comm.Parameters.Add("@user_mod", SqlDbType.NVarChar).Value = My.Settings.user_in & ""
                Comm.Parameters.Add("@fs_code_sale", SqlDbType.NVarChar).Value = fs_code_sale.Text
                Comm.Parameters.Add("@fs_date_sale", SqlDbType.NVarChar).Value = fs_date_sale.Text
                Comm.Parameters.Add("@stor_name_ent", SqlDbType.NVarChar).Value = stor_name_ent.Text
                Comm.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = ac_code0.Text
                Comm.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = ac_name0.Text
                Comm.Parameters.Add("@fs_date_h", SqlDbType.NVarChar).Value = s_date_h.Text
                Comm.Parameters.Add("@fs_date", SqlDbType.Date).Value = CDate(s_date.Text)
                Comm.Parameters.Add("@stor_id", SqlDbType.NVarChar).Value = stor_id.Text
                Comm.Parameters.Add("@stor_id_to", SqlDbType.NVarChar).Value = stor_id_to.Text
                Comm.Parameters.Add("@yr_h", SqlDbType.NVarChar).Value = Strings.Right(s_date_h.Text, 4)
                ' The header is matched on oto; id_ky and fs_code are not part of the update and
                ' keep their inserted values.
                Comm.Parameters.Add("@oto", SqlDbType.NVarChar).Value = oto.Text
                Conn.Open()
                Comm.ExecuteNonQuery()
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ 01 غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                sav_ok = False
                Conn.Close()

            End Try

            Try
                Dim DSet2New As New DataSet()
                Dim DSet2NewChanges As New DataSet()

                ' SqlCommandBuilder derives INSERT, UPDATE and DELETE commands from the select
                ' text, which needs a key column in that select. Update opens and closes Conn
                ' itself when it is closed.
                Dim DAdapt2 As New SqlDataAdapter(GlobalVariables.SQLstr_sub_entag1, Conn)
                Dim CmdB2 As New SqlCommandBuilder(DAdapt2)

                ' Commits the edit still open on the bound current row; without it the row being
                ' typed is not marked changed and HasChanges can miss it.
                BindingContext(DSet2, "sub_entag1").EndCurrentEdit()
                If DSet2.HasChanges Then
                    ' GetChanges returns a copy, which shows what is pending. Each batch is sent
                    ' from DSet2's own rows, and Update accepts each row once it is written.
                    DSet2New = DSet2.GetChanges
                    ' Batches go in this order: modified rows, then added rows, then deleted rows.
                    DSet2NewChanges = DSet2New.GetChanges(DataRowState.Modified)
                    If DSet2NewChanges IsNot Nothing Then
                        ' An empty filter and sort with ModifiedCurrent select the current
                        ' versions of edited rows only.
                        DAdapt2.Update(DSet2.Tables(0).Select("", "", DataViewRowState.ModifiedCurrent))
                    End If
                    DSet2NewChanges = DSet2New.GetChanges(DataRowState.Added)
                    If DSet2NewChanges IsNot Nothing Then
                        DAdapt2.Update(DSet2.Tables(0).Select("", "", DataViewRowState.Added))
                    End If

                    DSet2NewChanges = DSet2New.GetChanges(DataRowState.Deleted)
                    If DSet2NewChanges IsNot Nothing Then
                        ' Rows in the Deleted state keep their original values, which the
                        ' generated DELETE uses to find them.
                        DAdapt2.Update(DSet2.Tables(0).Select("", "", DataViewRowState.Deleted))
                    End If

                    ' When a batch throws, the rows already written stay accepted, so the next
                    ' save sends only the changes still pending.
                    DSet2.AcceptChanges()
                End If

            Catch ex As Exception
                ' Clearing sav_ok keeps the success message and the lock from running; the
                ' sub_entag2 block below still runs.
                msgbox_f0("حدث خطأ 03 غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                sav_ok = False
                Conn.Close()
            End Try

            ' Same sequence as the block above, applied to DSet22 and sub_entag2.
            Try
                Dim DSet2New As New DataSet()
                Dim DSet2NewChanges As New DataSet()

                Dim DAdapt2 As New SqlDataAdapter(GlobalVariables.SQLstr_sub_entag2, Conn)
                Dim CmdB2 As New SqlCommandBuilder(DAdapt2)

                ' The "sub_entag2" binding member must match the member the grid is bound to, or
                ' EndCurrentEdit does not reach its current row.
                BindingContext(DSet22, "sub_entag2").EndCurrentEdit()
                If DSet22.HasChanges Then
                    DSet2New = DSet22.GetChanges
                    DSet2NewChanges = DSet2New.GetChanges(DataRowState.Modified)
                    If DSet2NewChanges IsNot Nothing Then
                        DAdapt2.Update(DSet22.Tables(0).Select("", "", DataViewRowState.ModifiedCurrent))
                    End If
                    DSet2NewChanges = DSet2New.GetChanges(DataRowState.Added)
                    If DSet2NewChanges IsNot Nothing Then
                        DAdapt2.Update(DSet22.Tables(0).Select("", "", DataViewRowState.Added))
                    End If

                    DSet2NewChanges = DSet2New.GetChanges(DataRowState.Deleted)
                    If DSet2NewChanges IsNot Nothing Then
                        DAdapt2.Update(DSet22.Tables(0).Select("", "", DataViewRowState.Deleted))
                    End If

                    ' Marks the sent rows unchanged so a later save in "edit" does not send them
                    ' again.
                    DSet22.AcceptChanges()
                End If

            Catch ex As Exception
                ' The message text is the same as in the sub_entag1 block, so the two failures
                ' look alike to the user.
                msgbox_f0("حدث خطأ 03 غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                sav_ok = False
                Conn.Close()
            End Try

            ' The success message and the lock follow only when no step above failed.
            If Not sav_ok Then Exit Sub
            msgbox_save2n("تم حفظ امر انتاج بنجاح ")


            lok_b()
            ' Unlike the new path, the form stays in "edit", so later saves run this update path
            ' again.
            hala.Text = "edit"
            hala2.Text = "تعديل"
        End If

    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Or evaluates all three checks; an empty entag_kind, target store or source store each
        ' blocks the save.
        If String.IsNullOrEmpty(entag_kind.Text) Or String.IsNullOrEmpty(stor_name_ent.Text) Or String.IsNullOrEmpty(stor_name.Text) Then
            msgbox_f0("يجب اختيار اسم المخزن ونوع امر الإنتاج قبل الحفظ")
        Else
            sav()
        End If

    End Sub
    ''' <summary>
    ''' Walks every dg row and acts on the marker in column 14: "new" inserts into sub_entag1,
    ''' "edit" updates by the row's oto, and any other value leaves the row untouched. Conn is
    ''' opened and closed for each row written.
    ''' </summary>
    Sub in_sub_entag()
        ' Any exception ends the loop and is passed to the caller, sav, which removes the rows
        ' written before the failure.
        Try

            For ia = 0 To dg.RowCount - 1

                If dg.Item(14, ia).Value = "new" Then


                    Dim query_i As String = "INSERT INTO sub_entag1 (fs_code,sf_k_code,sf_k_name,sf_k_unit_name,sf_raseed,sf_count,sf_cost,sf_total,serials,shohna,tot,wasf,model,added,id_ky,sf_total_rel)values (@fs_code,@sf_k_code,@sf_k_name,@sf_k_unit_name,@sf_raseed,@sf_count,@sf_cost,@sf_total,@serials,@shohna,@tot,@wasf,@model,@added,@id_ky,@sf_total_rel)"
                    Dim cmd0 As New SqlCommand(query_i, Conn)
                    Conn.Open()

                    ' Every line gets the header's fs_code; id_ky below is the link that the
                    ' cleanup in sav deletes by.
                    cmd0.Parameters.Add("@fs_code", SqlDbType.Int).Value = fs_code.Text
                    cmd0.Parameters.Add("@sf_k_code", SqlDbType.NVarChar).Value = dg.Item("sf_k_code", ia).Value
                    cmd0.Parameters.Add("@sf_k_name", SqlDbType.NVarChar).Value = dg.Item("sf_k_name", ia).Value
                    cmd0.Parameters.Add("@sf_k_unit_name", SqlDbType.NVarChar).Value = dg.Item("sf_k_unit_name", ia).Value
                    cmd0.Parameters.Add("@sf_raseed", SqlDbType.Decimal).Value = dg.Item("sf_raseed", ia).Value
                    cmd0.Parameters.Add("@sf_count", SqlDbType.Decimal).Value = dg.Item("sf_count", ia).Value
                    cmd0.Parameters.Add("@sf_total_rel", SqlDbType.Decimal).Value = dg.Item("sf_total_rel", ia).Value
                    cmd0.Parameters.Add("@sf_cost", SqlDbType.Decimal).Value = dg.Item("sf_cost", ia).Value
                    cmd0.Parameters.Add("@sf_total", SqlDbType.Decimal).Value = dg.Item("sf_total", ia).Value
                    cmd0.Parameters.Add("@serials", SqlDbType.NVarChar).Value = dg.Item("serials", ia).Value
                    cmd0.Parameters.Add("@shohna", SqlDbType.NVarChar).Value = dg.Item("shohna", ia).Value
                    cmd0.Parameters.Add("@tot", SqlDbType.NVarChar).Value = dg.Item("tot", ia).Value

                    cmd0.Parameters.Add("@model", SqlDbType.NVarChar).Value = dg.Item("model", ia).Value

                    cmd0.Parameters.Add("@wasf", SqlDbType.NVarChar).Value = dg.Item("wasf", ia).Value
                    cmd0.Parameters.Add("@added", SqlDbType.Decimal).Value = dg.Item("added", ia).Value

                    cmd0.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text

                    cmd0.ExecuteNonQuery()
                    Conn.Close()

                ElseIf dg.Item(14, ia).Value = "edit" Then
                    Dim Comm As New SqlCommand
                    Comm.Connection = Conn
                    Comm.CommandType = CommandType.Text
                    ' Only counts, costs, totals and descriptive fields are updated; item code,
                    ' name, unit, sf_raseed and tot keep the values they were inserted with.
                    Comm.CommandText = "UPDATE sub_entag1 SET sf_count=@sf_count,sf_cost=@sf_cost,sf_total=@sf_total,sf_reph=@sf_reph,added=@added,sf_total_rel=@sf_total_rel,serials=@serials,shohna=@shohna,wasf=@wasf,model=@model WHERE oto=@oto"
                    ' Appending "" turns a Nothing cell into an empty string, so every parameter
                    ' has a value; SQL Server converts the text to the column types when the
                    ' update runs.
                    Comm.Parameters.Add("@sf_count", SqlDbType.NVarChar).Value = dg.Item("sf_count", ia).Value & ""
                    Comm.Parameters.Add("@sf_cost", SqlDbType.NVarChar).Value = dg.Item("sf_cost", ia).Value & ""
                    Comm.Parameters.Add("@sf_total", SqlDbType.NVarChar).Value = dg.Item("sf_total", ia).Value & ""
                    Comm.Parameters.Add("@sf_reph", SqlDbType.NVarChar).Value = dg.Item("sf_reph", ia).Value & ""
                    Comm.Parameters.Add("@added", SqlDbType.NVarChar).Value = dg.Item("added", ia).Value & ""
                    Comm.Parameters.Add("@sf_total_rel", SqlDbType.NVarChar).Value = dg.Item("sf_total_rel", ia).Value & ""
                    Comm.Parameters.Add("@serials", SqlDbType.NVarChar).Value = dg.Item("serials", ia).Value & ""
                    Comm.Parameters.Add("@shohna", SqlDbType.NVarChar).Value = dg.Item("shohna", ia).Value & ""
                    Comm.Parameters.Add("@wasf", SqlDbType.NVarChar).Value = dg.Item("wasf", ia).Value & ""
                    Comm.Parameters.Add("@model", SqlDbType.NVarChar).Value = dg.Item("model", ia).Value & ""
                    Comm.Parameters.Add("@oto", SqlDbType.NVarChar).Value = dg.Item("oto", ia).Value & ""
                    Conn.Open()
                    Comm.ExecuteNonQuery()
                    Conn.Close()
                End If

            Next


        Catch ex As Exception
            ' Closing here lets the cleanup in sav open Conn again before it deletes.
            Conn.Close()
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Same walk as in_sub_entag, for dg_ent into sub_entag2, with _ent column names and rows
    ''' matched on oto_ent. Errors close Conn and go to sav the same way.
    ''' </summary>
    Sub in_sub_entag_ent()
        Try

            For ia = 0 To dg_ent.RowCount - 1

                If dg_ent.Item(14, ia).Value = "new" Then


                    Dim query_i As String = "INSERT INTO sub_entag2 (fs_code_ent,sf_k_code_ent,sf_k_name_ent,sf_k_unit_name_ent,sf_raseed_ent,sf_count_ent,sf_cost_ent,sf_total_ent,serials_ent,shohna_ent,tot_ent,wasf_ent,model_ent,added_ent,id_ky_ent,sf_total_rel_ent)values (@fs_code_ent,@sf_k_code_ent,@sf_k_name_ent,@sf_k_unit_name_ent,@sf_raseed_ent,@sf_count_ent,@sf_cost_ent,@sf_total_ent,@serials_ent,@shohna_ent,@tot_ent,@wasf_ent,@model_ent,@added_ent,@id_ky_ent,@sf_total_rel_ent)"
                    Dim cmd0 As New SqlCommand(query_i, Conn)
                    Conn.Open()

                    ' Lines for dg_ent carry the header's fs_code in fs_code_ent.
                    cmd0.Parameters.Add("@fs_code_ent", SqlDbType.Int).Value = fs_code.Text
                    cmd0.Parameters.Add("@sf_k_code_ent", SqlDbType.NVarChar).Value = dg_ent.Item("sf_k_code_ent", ia).Value
                    cmd0.Parameters.Add("@sf_k_name_ent", SqlDbType.NVarChar).Value = dg_ent.Item("sf_k_name_ent", ia).Value
                    cmd0.Parameters.Add("@sf_k_unit_name_ent", SqlDbType.NVarChar).Value = dg_ent.Item("sf_k_unit_name_ent", ia).Value
                    cmd0.Parameters.Add("@sf_raseed_ent", SqlDbType.Decimal).Value = dg_ent.Item("sf_raseed_ent", ia).Value
                    cmd0.Parameters.Add("@sf_count_ent", SqlDbType.Decimal).Value = dg_ent.Item("sf_count_ent", ia).Value
                    cmd0.Parameters.Add("@sf_total_rel_ent", SqlDbType.Decimal).Value = dg_ent.Item("sf_total_rel_ent", ia).Value
                    cmd0.Parameters.Add("@sf_cost_ent", SqlDbType.Decimal).Value = dg_ent.Item("sf_cost_ent", ia).Value
                    cmd0.Parameters.Add("@sf_total_ent", SqlDbType.Decimal).Value = dg_ent.Item("sf_total_ent", ia).Value
                    cmd0.Parameters.Add("@serials_ent", SqlDbType.NVarChar).Value = dg_ent.Item("serials_ent", ia).Value
                    cmd0.Parameters.Add("@shohna_ent", SqlDbType.NVarChar).Value = dg_ent.Item("shohna_ent", ia).Value
                    cmd0.Parameters.Add("@tot_ent", SqlDbType.NVarChar).Value = dg_ent.Item("tot_ent", ia).Value

                    cmd0.Parameters.Add("@model_ent", SqlDbType.NVarChar).Value = dg_ent.Item("model_ent", ia).Value

                    cmd0.Parameters.Add("@wasf_ent", SqlDbType.NVarChar).Value = dg_ent.Item("wasf_ent", ia).Value
                    cmd0.Parameters.Add("@added_ent", SqlDbType.Decimal).Value = dg_ent.Item("added_ent", ia).Value

                    ' The cleanup in sav deletes from sub_entag2 by id_ky_ent, so this value must
                    ' equal the header key.
                    cmd0.Parameters.Add("@id_ky_ent", SqlDbType.NVarChar).Value = id_ky.Text

                    cmd0.ExecuteNonQuery()
                    Conn.Close()

                ElseIf dg_ent.Item(14, ia).Value = "edit" Then
                    Dim Comm As New SqlCommand
                    Comm.Connection = Conn
                    Comm.CommandType = CommandType.Text
                    Comm.CommandText = "UPDATE sub_entag2 SET sf_count_ent=@sf_count_ent,sf_cost_ent=@sf_cost_ent,sf_total_ent=@sf_total_ent,sf_reph_ent=@sf_reph_ent,added_ent=@added_ent,sf_total_rel_ent=@sf_total_rel_ent,serials_ent=@serials_ent,shohna_ent=@shohna_ent,wasf_ent=@wasf_ent,model_ent=@model_ent WHERE oto_ent=@oto_ent"
                    Comm.Parameters.Add("@sf_count_ent", SqlDbType.NVarChar).Value = dg_ent.Item("sf_count_ent", ia).Value & ""
                    Comm.Parameters.Add("@sf_cost_ent", SqlDbType.NVarChar).Value = dg_ent.Item("sf_cost_ent", ia).Value & ""
                    Comm.Parameters.Add("@sf_total_ent", SqlDbType.NVarChar).Value = dg_ent.Item("sf_total_ent", ia).Value & ""
                    Comm.Parameters.Add("@sf_reph_ent", SqlDbType.NVarChar).Value = dg_ent.Item("sf_reph_ent", ia).Value & ""
                    Comm.Parameters.Add("@added_ent", SqlDbType.NVarChar).Value = dg_ent.Item("added_ent", ia).Value & ""
                    Comm.Parameters.Add("@sf_total_rel_ent", SqlDbType.NVarChar).Value = dg_ent.Item("sf_total_rel_ent", ia).Value & ""
                    Comm.Parameters.Add("@serials_ent", SqlDbType.NVarChar).Value = dg_ent.Item("serials_ent", ia).Value & ""
                    Comm.Parameters.Add("@shohna_ent", SqlDbType.NVarChar).Value = dg_ent.Item("shohna_ent", ia).Value & ""
                    Comm.Parameters.Add("@wasf_ent", SqlDbType.NVarChar).Value = dg_ent.Item("wasf_ent", ia).Value & ""
                    Comm.Parameters.Add("@model_ent", SqlDbType.NVarChar).Value = dg_ent.Item("model_ent", ia).Value & ""
                    Comm.Parameters.Add("@oto_ent", SqlDbType.NVarChar).Value = dg_ent.Item("oto_ent", ia).Value & ""
                    Conn.Open()
                    Comm.ExecuteNonQuery()
                    Conn.Close()
                End If

            Next


        Catch ex As Exception
            ' Closes before rethrowing, so the delete in sav can open Conn again.
            Conn.Close()
            Throw
        End Try
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Val reads the leading number of the text and gives 0 when there is none; for example,
        ' "12.5x" becomes 12.5, which is then written back as text.
        f_sumery.fs_total.Text = Val(fs_total.Text)
        f_sumery.Show()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Any error below is skipped and the handler continues with the next statement, so a
        ' missing column or cell does not stop the dialog.
        On Error Resume Next

        ' SelectedRows lists only rows selected in full, so a single selected cell counts as no
        ' selection.
        If dg.SelectedRows.Count > 0 Then
            kind_prop.Lbl1.Text = dg.SelectedRows(0).Cells("sf_k_name").Value
            kind_prop.serials.Text = dg.SelectedRows(0).Cells("serials").Value
            kind_prop.shohna.Text = dg.SelectedRows(0).Cells("shohna").Value

            kind_prop.wasf.Text = dg.SelectedRows(0).Cells("wasf").Value

            ' The dialog opens in "edit" mode with the selected line's item name, serials, shohna
            ' and wasf, and its result is copied back after OK.
            kind_prop.frm.Text = "edit"
            kind_prop.f.Text = "entag"
            If kind_prop.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If kind_prop.frm.Text = "entag" Then
                    ' When the dialog changes frm to "entag", its values go to the grid's last row
                    ' rather than the selected one.
                    dg.Rows(dg.RowCount - 1).Cells("serials").Value = kind_prop.serials.Text
                    dg.Rows(dg.RowCount - 1).Cells("shohna").Value = kind_prop.shohna.Text

                    dg.Rows(dg.RowCount - 1).Cells("wasf").Value = kind_prop.wasf.Text

                ElseIf kind_prop.frm.Text = "edit" Then
                    ' When frm is still "edit", the values go back to the row that was selected,
                    ' for example the second of five rows.
                    dg.SelectedRows(0).Cells("serials").Value = kind_prop.serials.Text
                    dg.SelectedRows(0).Cells("shohna").Value = kind_prop.shohna.Text

                    dg.SelectedRows(0).Cells("wasf").Value = kind_prop.wasf.Text

                End If
            End If


        Else
            msgbox_f0("اختر صنف للتعديل عليه")
        End If
    End Sub

End Class
