' Saves a purchase document to SQL Server: the header row in f_purch comes from the form's
' controls, and the lines come from the grid and DSet2. Button4_Click checks the input, calls sav,
' and only when sav_ok comes back True locks the form and switches hala to "view". sav branches on
' hala: "new" inserts a header row and then calls up_sale and in_sub_fatora, while "edit" updates
' the header row matched by oto and then calls up_sale and pushes DSet2's sub_purch changes
' through a data adapter. up_sale copies new sale prices from flagged grid rows into kinds_units
' and marks each row it wrote. Each step opens and closes the shared Conn itself, so Conn has to
' be closed whenever these methods start, because SqlConnection.Open throws on a connection that
' is already open.
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars

Partial Public Class f_purch
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Carries the outcome of sav to Button4_Click. sav clears it on entry and sets it True only
    ''' after the header write and the following steps finish without an exception.
    ''' </summary>
    Private sav_ok As Boolean

    ''' <summary>
    ''' Writes the current document according to hala; when hala is neither "new" nor "edit",
    ''' nothing is written and sav_ok stays False. The empty-grid and missing-s_kind checks repeat
    ''' those in Button4_Click, so the rule also holds when sav is called from elsewhere.
    ''' </summary>
    Sub sav()
        sav_ok = False
        If dg.RowCount > 0 Then
            If String.IsNullOrEmpty(s_kind.Text) Then
                msgbox_f0("لا يمكن الحفظ بدون نوع السند")
                Exit Sub
            End If
        Else
            msgbox_f0("لا يمكن حفظ فاتورة لا تحتوي على أصناف")
            Exit Sub
        End If


        ' Only the "new" branch builds id_ky and inserts a row; the "edit" branch never changes
        ' id_ky, fs_code, yr or branch_id.
        If hala.Text = "new" Then ' إذا كانت الحاله جديد
            maxid_sales()
            ' The key joins four parts with dashes: fs_code, the branch id, the Gregorian year of
            ' s_date and the last four characters of s_date_h. For example, fs_code "15", branch
            ' 3, year Y and hijri text ending in H give "15-3-Y-H".
            id_ky.Text = fs_code.Text & "-" & GlobalVariables.c_Branch_Id & "-" & Year(s_date.Text) & "-" & Strings.Right(s_date_h.Text, 4)
            Try
                ' An empty account code becomes "0", so the ac_code and resale_code parameters
                ' below both receive "0" rather than an empty string.
                If String.IsNullOrEmpty(ac_code0.Text) Then
                    ac_code0.Text = 0
                End If
                Dim strSQL As String = "INSERT INTO f_purch (fs_code,fs_date,fs_time,box_name,stor_name,mandop,fs_ref,ac_code,ac_name,fs_pmethod,fs_total,fs_khasm_p,fs_khasm_c,fs_safi,fs_madfo,fs_baki,fs_tak,fs_reph,fs_memo,user_add,date_add,cash,net,resale,pcash,back,f_hala,f_tax,fs_safi_a,box_code,net_code,resale_code,tax_code,erad_code,khasm_code,yr,branch_id,id_ky,gor_id,gor_id_ky,lok,fs_date_h,stor_id,yr_h,emplo_u_nom,emplo_emplo_name,cost_center_id,cost_center_w_s,talap_id_ky,waset,s_kind,sapap,amr_shera_nom,amr_shera_date,shahn_nom,shahn_date,moaina_nom,moaina_date,esh_estlam_nom,esh_estlam_date)values (@fs_code,@fs_date,@fs_time,@box_name,@stor_name,@mandop,@fs_ref,@ac_code,@ac_name,@fs_pmethod,@fs_total,@fs_khasm_p,@fs_khasm_c,@fs_safi,@fs_madfo,@fs_baki,@fs_tak,@fs_reph,@fs_memo,@user_add,@date_add,@cash,@net,@resale,@pcash,@back,@f_hala,@f_tax,@fs_safi_a,@box_code,@net_code,@resale_code,@tax_code,@erad_code,@khasm_code,@yr,@branch_id,@id_ky,@gor_id,@gor_id_ky,@lok,@fs_date_h,@stor_id,@yr_h,@emplo_u_nom,@emplo_emplo_name,@cost_center_id,@cost_center_w_s,@talap_id_ky,@waset,@s_kind,@sapap,@amr_shera_nom,@amr_shera_date,@shahn_nom,@shahn_date,@moaina_nom,@moaina_date,@esh_estlam_nom,@esh_estlam_date)"
                Dim cmdb As SqlCommand = New SqlCommand(strSQL, Conn)
                Conn.Open()
                ' The parameters get the controls' Text strings. SqlClient converts each one to
                ' the declared SqlDbType only when the command runs, so text that is not numeric
                ' or not a date fails in ExecuteNonQuery and ends in the Catch below.
                cmdb.Parameters.Add("@fs_code", SqlDbType.Int).Value = fs_code.Text
                cmdb.Parameters.Add("@fs_date", SqlDbType.Date).Value = s_date.Text
                cmdb.Parameters.Add("@fs_time", SqlDbType.Time).Value = Date.Now.TimeOfDay
                cmdb.Parameters.Add("@box_name", SqlDbType.NVarChar).Value = box_name.Text
                cmdb.Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = stor_name.Text
                cmdb.Parameters.Add("@mandop", SqlDbType.NVarChar).Value = mandop.Text
                cmdb.Parameters.Add("@fs_ref", SqlDbType.NVarChar).Value = fs_ref.Text
                cmdb.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = ac_code0.Text
                cmdb.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = ac_name0.Text
                cmdb.Parameters.Add("@fs_pmethod", SqlDbType.NVarChar).Value = fs_pmethod.Text
                cmdb.Parameters.Add("@fs_total", SqlDbType.Decimal).Value = fs_total.Text
                cmdb.Parameters.Add("@fs_khasm_p", SqlDbType.Decimal).Value = fs_khasm_p.Text
                cmdb.Parameters.Add("@fs_khasm_c", SqlDbType.Decimal).Value = fs_khasm_c.Text
                cmdb.Parameters.Add("@fs_safi", SqlDbType.Decimal).Value = fs_safi.Text
                cmdb.Parameters.Add("@f_tax", SqlDbType.NVarChar).Value = f_tax.Text
                cmdb.Parameters.Add("@fs_safi_a", SqlDbType.Decimal).Value = fs_safi_a.Text
                cmdb.Parameters.Add("@fs_madfo", SqlDbType.Decimal).Value = fs_madfo.Text
                cmdb.Parameters.Add("@fs_baki", SqlDbType.Decimal).Value = fs_baki.Text
                cmdb.Parameters.Add("@fs_tak", SqlDbType.Decimal).Value = fs_tak.Text
                cmdb.Parameters.Add("@fs_reph", SqlDbType.Decimal).Value = fs_reph.Text
                cmdb.Parameters.Add("@fs_memo", SqlDbType.NVarChar).Value = fs_memo.Text
                cmdb.Parameters.Add("@user_add", SqlDbType.NVarChar).Value = My.Settings.user_in
                cmdb.Parameters.Add("@date_add", SqlDbType.DateTime).Value = Date.Now
                cmdb.Parameters.Add("@cash", SqlDbType.Decimal).Value = cash.Text
                cmdb.Parameters.Add("@net", SqlDbType.Decimal).Value = net.Text
                cmdb.Parameters.Add("@resale", SqlDbType.Decimal).Value = resale.Text
                cmdb.Parameters.Add("@pcash", SqlDbType.Decimal).Value = pcash.Text
                cmdb.Parameters.Add("@back", SqlDbType.Decimal).Value = back.Text
                cmdb.Parameters.Add("@f_hala", SqlDbType.NVarChar).Value = f_hala.Text
                ' The cash-box account code is looked up by name among accounts of kind صندوق.
                ' Single quotes in the name are doubled because the name is spliced into the
                ' filter text.
                cmdb.Parameters.Add("@box_code", SqlDbType.NVarChar).Value = DLookup("ac_code", "acounts", "ac_name='" & Replace(box_name.Text, "'", "''") & "' and ac_kind='صندوق'")
                cmdb.Parameters.Add("@net_code", SqlDbType.NVarChar).Value = GlobalVariables.f_p_net_code
                cmdb.Parameters.Add("@resale_code", SqlDbType.NVarChar).Value = ac_code0.Text
                cmdb.Parameters.Add("@tax_code", SqlDbType.NVarChar).Value = GlobalVariables.f_p_tax_code
                cmdb.Parameters.Add("@erad_code", SqlDbType.NVarChar).Value = GlobalVariables.f_p_erad_code
                cmdb.Parameters.Add("@khasm_code", SqlDbType.NVarChar).Value = GlobalVariables.f_p_khasm_code
                cmdb.Parameters.Add("@yr", SqlDbType.Int).Value = Year(s_date.Text)
                cmdb.Parameters.Add("@branch_id", SqlDbType.Int).Value = GlobalVariables.c_Branch_Id
                cmdb.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
                ' A new header always starts with gor_id 0, an empty gor_id_ky and lok False.
                ' SqlClient sends False as 0 for the Int parameter.
                cmdb.Parameters.Add("@gor_id", SqlDbType.Int).Value = 0
                cmdb.Parameters.Add("@gor_id_ky", SqlDbType.NVarChar).Value = ""
                cmdb.Parameters.Add("@lok", SqlDbType.Int).Value = False
                ' yr_h takes the last four characters of the hijri date text, the same part used
                ' in id_ky above.
                cmdb.Parameters.Add("@yr_h", SqlDbType.Int).Value = Strings.Right(s_date_h.Text, 4)
                cmdb.Parameters.Add("@stor_id", SqlDbType.Int).Value = stor_id.Text
                cmdb.Parameters.Add("@fs_date_h", SqlDbType.NVarChar).Value = s_date_h.Text
                cmdb.Parameters.Add("@emplo_u_nom", SqlDbType.NVarChar).Value = emplo_u_nom.Text
                cmdb.Parameters.Add("@emplo_emplo_name", SqlDbType.NVarChar).Value = emplo_emplo_name.Text
                cmdb.Parameters.Add("@cost_center_id", SqlDbType.NVarChar).Value = cost_center_id.Text
                cmdb.Parameters.Add("@cost_center_w_s", SqlDbType.NVarChar).Value = cost_center_w_s.Text
                cmdb.Parameters.Add("@sapap", SqlDbType.NVarChar).Value = sapap.Text
                cmdb.Parameters.Add("@talap_id_ky", SqlDbType.NVarChar).Value = talap_id_ky.Text
                cmdb.Parameters.Add("@waset", SqlDbType.NVarChar).Value = waset.Text
                cmdb.Parameters.Add("@s_kind", SqlDbType.NVarChar).Value = s_kind.Text
                cmdb.Parameters.Add("@amr_shera_nom", SqlDbType.NVarChar).Value = amr_shera_nom.Text
                cmdb.Parameters.Add("@amr_shera_date", SqlDbType.NVarChar).Value = amr_shera_date.Text
                cmdb.Parameters.Add("@shahn_nom", SqlDbType.NVarChar).Value = shahn_nom.Text
                cmdb.Parameters.Add("@shahn_date", SqlDbType.NVarChar).Value = shahn_date.Text
                cmdb.Parameters.Add("@moaina_nom", SqlDbType.NVarChar).Value = moaina_nom.Text
                cmdb.Parameters.Add("@moaina_date", SqlDbType.NVarChar).Value = moaina_date.Text
                cmdb.Parameters.Add("@esh_estlam_nom", SqlDbType.NVarChar).Value = esh_estlam_nom.Text
                cmdb.Parameters.Add("@esh_estlam_date", SqlDbType.NVarChar).Value = esh_estlam_date.Text
                ' ExecuteNonQuery returns the affected-row count. VB treats any nonzero count as
                ' True here, so the follow-up steps run only when the insert reported a row.
                If cmdb.ExecuteNonQuery Then
                    Conn.Close()
                    ' The price updates and in_sub_fatora run only after Conn has been closed,
                    ' because up_sale opens Conn itself for every row it writes.
                    up_sale()
                    sav_ok = True
                    in_sub_fatora()
                    ' The message reflects sav_ok as it stands after in_sub_fatora returns, not
                    ' the value set just before that call.
                    If sav_ok Then
                        msgbox_save2n("تم حفظ سند الإضافة بنجاح ")
                    Else
                        msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                    End If


                End If
                ' This second Close also covers the path where the insert reported zero rows.
                ' Calling Close on a connection that is already closed does nothing.
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        ElseIf hala.Text = "edit" Then
            Try
                ' In this branch the parameters are added with AddWithValue, so their SQL types
                ' are inferred from the .NET values, mostly strings. SQL Server then converts them
                ' to the column types.
                Dim Comm As New SqlCommand
                Comm.Connection = Conn
                Comm.CommandType = CommandType.Text
                ' The row is matched by oto alone. Columns such as fs_time, user_add, date_add,
                ' lok, gor_id and id_ky are left out of the SET list, so they keep the values
                ' written when the row was inserted.
                Comm.CommandText = "UPDATE f_purch SET box_name=@box_name,stor_name=@stor_name,mandop=@mandop,fs_ref=@fs_ref,ac_code=@ac_code,ac_name=@ac_name,fs_pmethod=@fs_pmethod,fs_total=@fs_total,fs_khasm_p=@fs_khasm_p,fs_khasm_c=@fs_khasm_c,fs_safi=@fs_safi,fs_safi_a=@fs_safi_a,fs_madfo=@fs_madfo,fs_baki=@fs_baki,fs_tak=@fs_tak,cash=@cash,net=@net,resale=@resale,pcash=@pcash,back=@back,fs_reph=@fs_reph,fs_memo=@fs_memo,f_hala=@f_hala,f_tax=@f_tax,user_mod=@user_mod,box_code=@box_code,net_code=@net_code,resale_code=@resale_code,tax_code=@tax_code,erad_code=@erad_code,stor_id=@stor_id,s_kind=@s_kind,sapap=@sapap,fs_date_h=@fs_date_h,emplo_u_nom=@emplo_u_nom,emplo_emplo_name=@emplo_emplo_name,cost_center_id=@cost_center_id,cost_center_w_s=@cost_center_w_s,fs_date=@fs_date,yr_h=@yr_h,khasm_code=@khasm_code,amr_shera_nom=@amr_shera_nom,amr_shera_date=@amr_shera_date,shahn_nom=@shahn_nom,shahn_date=@shahn_date,moaina_nom=@moaina_nom,moaina_date=@moaina_date,esh_estlam_nom=@esh_estlam_nom,esh_estlam_date=@esh_estlam_date,waset=@waset WHERE oto=@oto"
                Comm.Parameters.AddWithValue("@box_name", box_name.Text)
                Comm.Parameters.AddWithValue("@stor_name", stor_name.Text)
                Comm.Parameters.AddWithValue("@mandop", mandop.Text)
                Comm.Parameters.AddWithValue("@fs_ref", fs_ref.Text)
                Comm.Parameters.AddWithValue("@ac_code", ac_code0.Text)
                Comm.Parameters.AddWithValue("@ac_name", ac_name0.Text)
                ' Appending "" turns a Nothing EditValue into an empty string. Unlike the insert,
                ' this branch reads EditValue rather than Text.
                Comm.Parameters.AddWithValue("@fs_pmethod", fs_pmethod.EditValue & "")
                Comm.Parameters.AddWithValue("@fs_total", fs_total.Text)
                Comm.Parameters.AddWithValue("@fs_khasm_p", fs_khasm_p.Text)
                Comm.Parameters.AddWithValue("@fs_khasm_c", fs_khasm_c.Text)
                Comm.Parameters.AddWithValue("@fs_safi", fs_safi.Text)
                ' Val yields 0 for empty or non-numeric text, so this column always receives a
                ' number string: "" becomes "0", and "12.5" stays "12.5".
                Comm.Parameters.AddWithValue("@fs_safi_a", CStr(Val(fs_safi_a.Text)))
                Comm.Parameters.AddWithValue("@fs_madfo", fs_madfo.Text)
                Comm.Parameters.AddWithValue("@fs_baki", fs_baki.Text)
                Comm.Parameters.AddWithValue("@fs_tak", fs_tak.Text)
                Comm.Parameters.AddWithValue("@cash", cash.Text)
                Comm.Parameters.AddWithValue("@net", net.Text)
                Comm.Parameters.AddWithValue("@resale", resale.Text)
                Comm.Parameters.AddWithValue("@pcash", pcash.Text)
                Comm.Parameters.AddWithValue("@back", back.Text)
                Comm.Parameters.AddWithValue("@fs_reph", fs_reph.Text)
                Comm.Parameters.AddWithValue("@fs_memo", fs_memo.Text)
                Comm.Parameters.AddWithValue("@f_hala", f_hala.Text)
                Comm.Parameters.AddWithValue("@f_tax", f_tax.Text)
                Comm.Parameters.AddWithValue("@user_mod", My.Settings.user_in & "")
                Comm.Parameters.AddWithValue("@box_code", DLookup("ac_code", "acounts", "ac_name='" & Replace(box_name.Text, "'", "''") & "' and ac_kind='صندوق'") & "")
                Comm.Parameters.AddWithValue("@net_code", GlobalVariables.f_p_net_code & "")
                Comm.Parameters.AddWithValue("@resale_code", ac_code0.Text)
                Comm.Parameters.AddWithValue("@tax_code", GlobalVariables.f_p_tax_code & "")
                Comm.Parameters.AddWithValue("@erad_code", GlobalVariables.f_p_erad_code & "")
                Comm.Parameters.AddWithValue("@stor_id", stor_id.Text)
                Comm.Parameters.AddWithValue("@s_kind", s_kind.Text)
                Comm.Parameters.AddWithValue("@sapap", sapap.Text)
                Comm.Parameters.AddWithValue("@fs_date_h", s_date_h.Text)
                Comm.Parameters.AddWithValue("@emplo_u_nom", emplo_u_nom.Text)
                Comm.Parameters.AddWithValue("@emplo_emplo_name", emplo_emplo_name.Text)
                Comm.Parameters.AddWithValue("@cost_center_id", cost_center_id.Text)
                Comm.Parameters.AddWithValue("@cost_center_w_s", cost_center_w_s.Text)
                ' The date is sent as a date. CDate reads s_date using the current culture.
                Comm.Parameters.AddWithValue("@fs_date", CDate(s_date.Text))
                Comm.Parameters.AddWithValue("@yr_h", Strings.Right(s_date_h.Text, 4))
                Comm.Parameters.AddWithValue("@khasm_code", GlobalVariables.f_p_khasm_code & "")
                Comm.Parameters.AddWithValue("@amr_shera_nom", amr_shera_nom.Text)
                Comm.Parameters.AddWithValue("@amr_shera_date", amr_shera_date.Text)
                Comm.Parameters.AddWithValue("@shahn_nom", shahn_nom.Text)
                Comm.Parameters.AddWithValue("@shahn_date", shahn_date.Text)
                Comm.Parameters.AddWithValue("@moaina_nom", moaina_nom.Text)
                Comm.Parameters.AddWithValue("@moaina_date", moaina_date.Text)
                Comm.Parameters.AddWithValue("@esh_estlam_nom", esh_estlam_nom.Text)
                Comm.Parameters.AddWithValue("@esh_estlam_date", esh_estlam_date.Text)
                Comm.Parameters.AddWithValue("@waset", waset.Text)
                ' If oto does not match any row, the UPDATE affects nothing and raises no error.
                ' The method still goes on to save the lines.
                Comm.Parameters.AddWithValue("@oto", oto.Text)
                Conn.Open()
                Comm.ExecuteNonQuery()
                Conn.Close()
            Catch ex As Exception
                ' A failed header update leaves the method before any price or line changes are
                ' written, with sav_ok still False.
                msgbox_f0("حدث خطأ 01 غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
                Exit Sub
            End Try
            ' This Try runs only when the header update above succeeded, and the success message
            ' after it is shown only when saving the lines succeeded too.
            Try
                ' Prices are written to kinds_units before the lines. A failure in saving the
                ' lines does not undo the price updates, because each of those was committed on
                ' its own.
                up_sale()
                Dim set1, set2 As New DataSet
                Dim dAdapter1 As New SqlDataAdapter(GlobalVariables.SQLstr_sub_purch, Conn)
                ' SqlCommandBuilder generates the INSERT, UPDATE and DELETE commands from the
                ' select in GlobalVariables.SQLstr_sub_purch. That select has to return a key
                ' column for the builder to produce them.
                Dim custCB1 As New SqlCommandBuilder(dAdapter1)
                ' Ends any edit still in progress on the bound sub_purch row, so the grid's last
                ' change counts in HasChanges below.
                Me.BindingContext(DSet2, "sub_purch").EndCurrentEdit()

                If DSet2.HasChanges() Then
                    set1 = DSet2.GetChanges()
                    ' Get a DataSet containing only the rows with Modified data.
                    set2 = set1.GetChanges(DataRowState.Modified)
                    ' GetChanges returns Nothing when no rows are in the requested state, which is
                    ' why each of the three updates is guarded.
                    If Not set2 Is Nothing Then
                        dAdapter1.Update(set2.Tables(0))
                    End If
                    ' Get a DataSet containing only Added rows.
                    set2 = set1.GetChanges(DataRowState.Added)
                    If Not set2 Is Nothing Then
                        dAdapter1.Update(set2.Tables(0))
                    End If
                    ' Get a DataSet containing only Deleted rows.
                    set2 = set1.GetChanges(DataRowState.Deleted)
                    If Not set2 Is Nothing Then
                        dAdapter1.Update(set2.Tables(0))
                    End If
                    ' AcceptChanges is reached only when all three adapter updates succeed.
                    ' Afterwards DSet2 holds no pending changes, so the next save sends only later
                    ' edits.
                    DSet2.AcceptChanges()
                End If
                ' In the edit branch, success means the header update and this block both
                ' completed, even when DSet2 had no changes to send.
                sav_ok = True
            Catch ex As Exception
                ' This message carries code 02, which tells line-save failures apart from
                ' header-update failures (code 01).
                msgbox_f0("حدث خطأ 02 غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
            If sav_ok Then msgbox_save2n("تم حفظ سند الإضافة بنجاح ")
        End If
    End Sub

    ''' <summary>
    ''' Runs only when div0 is positive and the Toggo switch is off. It walks every grid row and
    ''' writes that row's new_sale into k_unit_price1 of kinds_units, matched on item code and unit
    ''' name.
    ''' </summary>
    Public Sub up_sale()
        If div0 > 0 Then
            If Toggo.IsOn = False Then

                For i = 0 To dg.RowCount - 1

                    ' Only rows whose dev cell holds "dev" and whose up_d cell holds the text
                    ' "False" are written. A row with an empty up_d cell is skipped.
                    If dg.Rows(i).Cells("dev").Value = "dev" Then
                        If dg.Rows(i).Cells("up_d").Value = "False" Then
                            Try
                                Dim Comm As New SqlCommand
                                Comm.Connection = Conn
                                Comm.CommandType = CommandType.Text
                                ' One UPDATE runs per row, each on its own open and close of Conn.
                                ' Rows already written stay written if a later row fails.
                                Comm.CommandText = "UPDATE kinds_units SET k_unit_price1=@k_unit_price1 WHERE k_code=@k_code and k_unit_name=@k_unit_name"
                                ' Appending "" turns Nothing cell values into empty strings before
                                ' they are sent.
                                Comm.Parameters.AddWithValue("@k_unit_price1", dg.Rows(i).Cells("new_sale").Value & "")
                                Comm.Parameters.AddWithValue("@k_code", dg.Rows(i).Cells("sf_k_code").Value & "")
                                Comm.Parameters.AddWithValue("@k_unit_name", dg.Rows(i).Cells("sf_k_unit_name").Value & "")
                                Conn.Open()
                                If Comm.ExecuteNonQuery Then
                                    ' Marking up_d "True" stops the same price from being written
                                    ' again when sav runs a second time, for example on the edit
                                    ' branch after a new save.
                                    dg.Rows(i).Cells("up_d").Value = "True"
                                End If
                                Conn.Close()
                            Catch ex As Exception
                                ' A failed row is skipped without a message. Its up_d flag stays
                                ' "False", so the next call to up_sale tries that row again.
                                Conn.Close()
                            End Try
                        End If
                    End If
                Next
            End If
        End If

    End Sub


    ''' <summary>
    ''' The save button handler. It adds one check that sav does not make: a document of kind "إرجاع
    ''' عهده" needs an employee number.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        If dg.RowCount > 0 Then
            If String.IsNullOrEmpty(s_kind.Text) Then
                msgbox_f0("لا يمكن الحفظ بدون نوع السند")
                Exit Sub
            End If
            ' Both conditions are always evaluated, because And does not short-circuit; both are
            ' plain text tests, so this has no side effect.
            If s_kind.Text = "إرجاع عهده" And String.IsNullOrEmpty(emplo_u_nom.Text) Then
                msgbox_f0("يجب إختيار إسم الموظف لإرجاع العهده")
                Exit Sub
            End If
        Else
            msgbox_f0("لا يمكن حفظ فاتورة لا تحتوي على أصناف")
            Exit Sub
        End If
        ' The outcome is read only from sav_ok, since sav reports its own errors and returns no
        ' value.
        sav()
        If Not sav_ok Then
            Exit Sub
        End If
        ' These steps and the switch to view run only when sav completed the save. After this, sav
        ' does nothing until hala is set back to "new" or "edit".
        lok_b()
        div1()
        hala.Text = "view"
        hala2.Text = "عرض"

    End Sub


End Class
