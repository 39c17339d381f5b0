' Saves a request form to SQL Server as one header row in f_talab plus item rows in sf_talab, and
' offers two grid helpers. Button4_Click validates the form, then calls sav, which either inserts
' a new header and hands the grid rows to in_sub_fatora, or updates an existing header and pushes
' the bound DSet2 changes through a data adapter. The field sav_ok is shared by these methods: sav
' sets it True, any failing step sets it False, and Button4_Click reads it afterwards to decide
' whether to lock the form. Every database step opens and closes the shared Conn itself, so a step
' expects Conn to be closed when it begins.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Partial Public Class f_talab
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Outcome flag of the last save: reset to True at the start of sav and cleared by any catch in
    ''' sav or in_sub_fatora, so it is False if any step failed.
    ''' </summary>
    Private sav_ok As Boolean

    ''' <summary>
    ''' Branches on hala.Text: "new" inserts and "edit" updates; any other value writes nothing and
    ''' leaves sav_ok True, so the caller still locks the form.
    ''' </summary>
    Sub sav()
        sav_ok = True
        If hala.Text = "new" Then
            maxid_talab()
            ' Builds the record key from the code, branch, Gregorian year and the last four
            ' characters of s_date_h; with fs_code "15" and branch 2 the key starts "15-2-" and
            ' then has the year and those four characters, joined by dashes.
            id_ky.Text = fs_code.Text & "-" & c_Branch_Id & "-" & DateAndTime.Year(s_date.Text) & "-" & Microsoft.VisualBasic.Right(s_date_h.Text, 4)

            Try


                ' An empty employee number is replaced by 0 before the parameters are read, so
                ' ac_code, resale_code and emplo_u_nom all receive "0" rather than an empty
                ' string.
                If String.IsNullOrEmpty(emplo_u_nom.Text) Then
                    emplo_u_nom.Text = 0
                End If
                Dim lagu_text_in As String = "INSERT INTO f_talab (fs_code,s_kind,fs_date,fs_date_h,fs_time,stor_name,fs_ref,ac_code,ac_name,fs_pmethod," &
                "fs_total,fs_khasm_p,fs_khasm_c,fs_tak,fs_memo,user_add,date_add,f_hala,net_code,resale_code,tax_code,erad_code,khasm_code,yr,yr_h,branch_id,id_ky,gor_id,gor_id_ky,lok," &
                "emplo_u_nom,emplo_emplo_name,cost_center_id,cost_center_w_s,stor_id,sapap,talap_id_ky,waset)" & _
                                  "values (@fs_code,@s_kind,@fs_date,@fs_date_h,@fs_time,@stor_name,@fs_ref,@ac_code,@ac_name,@fs_pmethod," &
                "@fs_total,@fs_khasm_p,@fs_khasm_c,@fs_tak,@fs_memo,@user_add,@date_add,@f_hala,@net_code,@resale_code,@tax_code,@erad_code,@khasm_code,@yr,@yr_h,@branch_id,@id_ky,@gor_id,@gor_id_ky,@lok," &
                                  "@emplo_u_nom,@emplo_emplo_name,@cost_center_id,@cost_center_w_s,@stor_id,@sapap,@talap_id_ky,@waset)"
                ' The command is built on the shared Conn, which is only opened after the SQL text
                ' is ready.
                Dim comm As New SqlClient.SqlCommand(lagu_text_in, Conn)

                Dim aff As Integer
                Conn.Open()
                ' Text values are given to typed parameters and converted when the command runs; a
                ' non-numeric fs_code, for example, throws there and lands in the catch below.
                comm.Parameters.Add("@fs_code", SqlDbType.Int).Value = fs_code.Text
                comm.Parameters.Add("@s_kind", SqlDbType.NVarChar).Value = s_kind.Text
                comm.Parameters.Add("@fs_date", SqlDbType.Date).Value = s_date.Text
                ' The stored time comes from the client clock at save time, not from s_date.
                comm.Parameters.Add("@fs_time", SqlDbType.Time).Value = DateTime.Now.TimeOfDay
                comm.Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = stor_name.Text
                comm.Parameters.Add("@fs_ref", SqlDbType.NVarChar).Value = fs_ref.Text
                comm.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = emplo_u_nom.Text
                comm.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = emplo_emplo_name.Text
                comm.Parameters.Add("@fs_pmethod", SqlDbType.NVarChar).Value = "1"
                comm.Parameters.Add("@fs_total", SqlDbType.Decimal).Value = fs_total.Text
                comm.Parameters.Add("@fs_khasm_p", SqlDbType.Decimal).Value = fs_khasm_p.Text
                comm.Parameters.Add("@fs_khasm_c", SqlDbType.Decimal).Value = fs_tak.Text
                comm.Parameters.Add("@fs_tak", SqlDbType.Decimal).Value = fs_tak.Text
                comm.Parameters.Add("@fs_memo", SqlDbType.NVarChar).Value = fs_memo.Text
                comm.Parameters.Add("@user_add", SqlDbType.NVarChar).Value = My.Settings.user_in
                comm.Parameters.Add("@date_add", SqlDbType.DateTime).Value = DateTime.Now
                comm.Parameters.Add("@f_hala", SqlDbType.NVarChar).Value = f_hala.Text
                comm.Parameters.Add("@net_code", SqlDbType.NVarChar).Value = f1_net_code
                comm.Parameters.Add("@resale_code", SqlDbType.NVarChar).Value = emplo_u_nom.Text
                comm.Parameters.Add("@tax_code", SqlDbType.NVarChar).Value = f1_tax_code
                comm.Parameters.Add("@erad_code", SqlDbType.NVarChar).Value = f1_erad_code
                comm.Parameters.Add("@khasm_code", SqlDbType.NVarChar).Value = f1_khasm_code
                comm.Parameters.Add("@yr", SqlDbType.Int).Value = DateAndTime.Year(s_date.Text)
                ' yr_h takes the last four characters of s_date_h as an integer, the same piece
                ' used in id_ky above.
                comm.Parameters.Add("@yr_h", SqlDbType.Int).Value = Microsoft.VisualBasic.Right(s_date_h.Text, 4)
                comm.Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id
                comm.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
                ' The new header starts with gor_id 0, an empty gor_id_ky and lok stored as False.
                comm.Parameters.Add("@gor_id", SqlDbType.Int).Value = 0
                comm.Parameters.Add("@gor_id_ky", SqlDbType.NVarChar).Value = ""
                comm.Parameters.Add("@lok", SqlDbType.Bit).Value = False

                comm.Parameters.Add("@stor_id", SqlDbType.Int).Value = stor_id.Text
                comm.Parameters.Add("@fs_date_h", SqlDbType.NVarChar).Value = s_date_h.Text
                comm.Parameters.Add("@emplo_u_nom", SqlDbType.NVarChar).Value = emplo_u_nom.Text
                comm.Parameters.Add("@emplo_emplo_name", SqlDbType.NVarChar).Value = emplo_emplo_name.Text
                comm.Parameters.Add("@cost_center_id", SqlDbType.NVarChar).Value = cost_center_id.Text
                comm.Parameters.Add("@cost_center_w_s", SqlDbType.NVarChar).Value = cost_center_w_s.Text
                comm.Parameters.Add("@sapap", SqlDbType.NVarChar).Value = sapap.Text
                comm.Parameters.Add("@talap_id_ky", SqlDbType.NVarChar).Value = talap_id_ky.Text
                comm.Parameters.Add("@waset", SqlDbType.NVarChar).Value = waset.Text

                ' ExecuteNonQuery returns the number of inserted rows, one for this single-row
                ' insert.
                aff = comm.ExecuteNonQuery

                ' An Integer used as a condition is True for any nonzero value, so a zero count
                ' skips the item rows and shows no message.
                If aff Then
                    ' Conn is closed before in_sub_fatora because that method opens the same
                    ' connection for each row, and opening an already open SqlConnection throws.
                    Conn.Close()
                    in_sub_fatora()
                    ' in_sub_fatora reports failure only by clearing sav_ok, so the flag is
                    ' checked again here to choose between the success and the error message.
                    If sav_ok Then
                        msgbox_save2n("تم حفظ الطلب بنجاح ")
                    Else
                        msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                    End If
                End If
                ' Closing an already closed SqlConnection does nothing, so this second Close is
                ' harmless after the one above.
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
                ' Clearing the flag keeps Button4_Click from locking the form, so the user can
                ' correct the data and retry.
                sav_ok = False
            End Try
        ElseIf hala.Text = "edit" Then

            ' In edit mode the header is updated here, and the item rows are saved in the second
            ' Try through the data set rather than through in_sub_fatora.
            Try
                Dim comm As New SqlClient.SqlCommand
                comm.Connection = Conn
                comm.CommandType = CommandType.Text
                comm.CommandText = "UPDATE f_talab SET stor_name=@stor_name,fs_ref=@fs_ref,ac_code=@ac_code," &
                    "ac_name=@ac_name,fs_total=@fs_total,fs_khasm_p=@fs_khasm_p,fs_khasm_c=@fs_khasm_c,fs_tak=@fs_tak," &
                    "fs_memo=@fs_memo,f_hala=@f_hala,stor_id=@stor_id,s_kind=@s_kind,emplo_u_nom=@emplo_u_nom," &
                "emplo_emplo_name=@emplo_emplo_name,cost_center_id=@cost_center_id,cost_center_w_s=@cost_center_w_s," &
                "user_mod=@user_mod,net_code=@net_code,resale_code=@resale_code," &
                "tax_code=@tax_code,erad_code=@erad_code,khasm_code=@khasm_code,sapap=@sapap,waset=@waset,talap_id_ky=@talap_id_ky," &
                "fs_date=@fs_date,fs_date_h=@fs_date_h,yr=@yr,yr_h=@yr_h WHERE oto=@oto"
                comm.Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = stor_name.Text
                comm.Parameters.Add("@fs_ref", SqlDbType.NVarChar).Value = fs_ref.Text
                comm.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = emplo_u_nom.Text
                comm.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = emplo_emplo_name.Text
                ' Amounts are sent as NVarChar text here, while the insert sends them as Decimal.
                comm.Parameters.Add("@fs_total", SqlDbType.NVarChar).Value = fs_total.Text
                comm.Parameters.Add("@fs_khasm_p", SqlDbType.NVarChar).Value = fs_khasm_p.Text
                comm.Parameters.Add("@fs_khasm_c", SqlDbType.NVarChar).Value = fs_tak.Text
                comm.Parameters.Add("@fs_tak", SqlDbType.NVarChar).Value = fs_tak.Text
                comm.Parameters.Add("@fs_memo", SqlDbType.NVarChar).Value = fs_memo.Text
                comm.Parameters.Add("@f_hala", SqlDbType.NVarChar).Value = f_hala.Text
                comm.Parameters.Add("@stor_id", SqlDbType.NVarChar).Value = stor_id.Text
                comm.Parameters.Add("@s_kind", SqlDbType.NVarChar).Value = s_kind.Text
                comm.Parameters.Add("@emplo_u_nom", SqlDbType.NVarChar).Value = emplo_u_nom.Text
                comm.Parameters.Add("@emplo_emplo_name", SqlDbType.NVarChar).Value = emplo_emplo_name.Text
                comm.Parameters.Add("@cost_center_id", SqlDbType.NVarChar).Value = cost_center_id.Text
                comm.Parameters.Add("@cost_center_w_s", SqlDbType.NVarChar).Value = cost_center_w_s.Text
                ' Concatenating with an empty string turns Nothing into "", so a missing setting
                ' or code is stored as an empty string rather than failing the parameter.
                comm.Parameters.Add("@user_mod", SqlDbType.NVarChar).Value = My.Settings.user_in & ""
                comm.Parameters.Add("@net_code", SqlDbType.NVarChar).Value = f1_net_code & ""
                comm.Parameters.Add("@resale_code", SqlDbType.NVarChar).Value = emplo_u_nom.Text
                comm.Parameters.Add("@tax_code", SqlDbType.NVarChar).Value = f1_tax_code & ""
                comm.Parameters.Add("@erad_code", SqlDbType.NVarChar).Value = f1_erad_code & ""
                comm.Parameters.Add("@khasm_code", SqlDbType.NVarChar).Value = f1_khasm_code & ""
                comm.Parameters.Add("@sapap", SqlDbType.NVarChar).Value = sapap.Text
                comm.Parameters.Add("@waset", SqlDbType.NVarChar).Value = waset.Text
                comm.Parameters.Add("@talap_id_ky", SqlDbType.NVarChar).Value = talap_id_ky.Text
                ' Unlike the insert, the date is converted here before it is sent, and yr is
                ' sent as text. The server converts yr on assignment.
                comm.Parameters.Add("@fs_date", SqlDbType.Date).Value = CDate(s_date.Text)
                comm.Parameters.Add("@fs_date_h", SqlDbType.NVarChar).Value = s_date_h.Text
                comm.Parameters.Add("@yr", SqlDbType.NVarChar).Value = CStr(DateAndTime.Year(s_date.Text))
                comm.Parameters.Add("@yr_h", SqlDbType.NVarChar).Value = Microsoft.VisualBasic.Right(s_date_h.Text, 4)
                ' oto.Text selects the header row to update; if no row matches, the update changes
                ' nothing and raises no error.
                comm.Parameters.Add("@oto", SqlDbType.NVarChar).Value = oto.Text
                ' Conn is opened only after all parameters are set, so a parameter error thrown
                ' before this line leaves it closed.
                Conn.Open()
                comm.ExecuteNonQuery()
                Conn.Close()

            Catch ex As Exception
                msgbox_f0("حدث خطأ 01 غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
                sav_ok = False
            End Try
            ' This block runs even when the header update failed; sav_ok already being False still
            ' suppresses the success message.
            Try
                Dim ds As New DataSet
                Dim dsChanges As New DataSet
                ' SqlCommandBuilder derives the insert, update and delete commands from the
                ' SQLstr_sf_talab select, which requires that query to return a key column of
                ' sf_talab.
                Dim dataAdapter As New SqlDataAdapter(SQLstr_sf_talab, Conn)
                Dim builder As New SqlCommandBuilder(dataAdapter)
                ' write the modified data back to the data set
                Me.BindingContext(DSet2, "sf_talab").EndCurrentEdit()
                ' retrieve the changed rows
                If DSet2.HasChanges = True Then
                    ' GetChanges copies only the pending rows, and each later GetChanges on that
                    ' copy returns Nothing when no row is in the requested state, hence the
                    ' checks.
                    ds = DSet2.GetChanges()

                    ' Modified, added and deleted rows are sent in three separate Update calls,
                    ' each given only the rows in one state.
                    dsChanges = ds.GetChanges(DataRowState.Modified)
                    If Not dsChanges Is Nothing Then
                        dataAdapter.Update(dsChanges.Tables(0))
                    End If
                    dsChanges = ds.GetChanges(DataRowState.Added)
                    If Not dsChanges Is Nothing Then
                        dataAdapter.Update(dsChanges.Tables(0))
                    End If
                    ' apply the deleted rows
                    dsChanges = ds.GetChanges(DataRowState.Deleted)
                    If Not dsChanges Is Nothing Then
                        dataAdapter.Update(dsChanges.Tables(0))
                    End If
                    ' Update marks rows accepted only in the copies, so DSet2 itself is accepted
                    ' here; otherwise the same rows would be sent again on the next save. If any
                    ' Update throws, this line is skipped and the rows stay pending.
                    DSet2.AcceptChanges()
                End If 'hasChanges
            Catch ex As Exception
                Conn.Close()
                sav_ok = False
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            End Try
            ' This message is shown only when neither Try block above failed.
            If sav_ok Then
                msgbox_save2n("تم حفظ السند بنجاح ")
            End If
        End If

    End Sub 'fs-end


    ''' <summary>
    ''' Checks run in order: the grid must have rows, a kind must be chosen, and the custody kind
    ''' also needs an employee; each failure shows a message and stops before sav.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        If (dg.RowCount > 0) Then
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
        'تحقق من شروط الحفظ
        sav()
        ' The form is locked and set to view once sav returns, unless sav reported an error.
        If Not sav_ok Then Exit Sub
        ' After a successful save the form is locked and switched to view, with hala2 holding the
        ' shown text of the mode.
        lok_b()
        hala.Text = "view"
        hala2.Text = "عرض"

    End Sub

    ''' <summary>
    ''' Walks every grid row and uses its setu marker to choose the action: "new" rows are inserted,
    ''' "edit" rows are updated by oto, and rows with any other marker are skipped.
    ''' </summary>
    Public Sub in_sub_fatora()

        Try

            For x As Integer = 0 To dg.RowCount - 1
                ' Each new row opens and closes Conn itself, so the caller must pass it a closed
                ' connection.
                If dg.Item("setu", x).Value = "new" Then
                    Dim lagu_text_in2 As String = "INSERT INTO sf_talab (fs_code,sf_k_code,sf_k_name,sf_k_unit_name,sf_raseed,sf_count,sf_sale,sf_cost,serials,shohna,tot,wasf,model,sf_b_total,id_ky,tas_des,tas_ok,ent_ok,ent_des,sf_total_cost,matlop)" &
                                        "values (@fs_code,@sf_k_code,@sf_k_name,@sf_k_unit_name,@sf_raseed,@sf_count,@sf_sale,@sf_cost,@serials,@shohna,@tot,@wasf,@model,@sf_b_total,@id_ky,@tas_des,@tas_ok,@ent_ok,@ent_des,@sf_total_cost,@matlop)"
                    Dim comm2 As New SqlClient.SqlCommand(lagu_text_in2, Conn)
                    Conn.Open()

                    ' Each item row is tied to its header through both fs_code and id_ky, which
                    ' sav sets before calling this method.
                    comm2.Parameters.Add("@fs_code", SqlDbType.Int).Value = fs_code.Text
                    comm2.Parameters.Add("@sf_k_code", SqlDbType.NVarChar).Value = dg.Item("sf_k_code", x).Value
                    comm2.Parameters.Add("@sf_k_name", SqlDbType.NVarChar).Value = dg.Item("sf_k_name", x).Value
                    comm2.Parameters.Add("@sf_k_unit_name", SqlDbType.NVarChar).Value = dg.Item("sf_k_unit_name", x).Value
                    comm2.Parameters.Add("@sf_raseed", SqlDbType.Decimal).Value = dg.Item("sf_raseed", x).Value
                    comm2.Parameters.Add("@sf_count", SqlDbType.Decimal).Value = dg.Item("sf_count", x).Value
                    comm2.Parameters.Add("@sf_cost", SqlDbType.Decimal).Value = dg.Item("sf_cost", x).Value
                    comm2.Parameters.Add("@sf_total_cost", SqlDbType.Decimal).Value = dg.Item("sf_total_cost", x).Value
                    comm2.Parameters.Add("@sf_sale", SqlDbType.Decimal).Value = dg.Item("sf_sale", x).Value
                    comm2.Parameters.Add("@sf_b_total", SqlDbType.Decimal).Value = dg.Item("sf_b_total", x).Value
                    comm2.Parameters.Add("@serials", SqlDbType.NVarChar).Value = dg.Item("serials", x).Value
                    comm2.Parameters.Add("@shohna", SqlDbType.NVarChar).Value = dg.Item("shohna", x).Value
                    comm2.Parameters.Add("@tot", SqlDbType.NVarChar).Value = dg.Item("tot", x).Value
                    comm2.Parameters.Add("@model", SqlDbType.NVarChar).Value = dg.Item("model", x).Value
                    comm2.Parameters.Add("@wasf", SqlDbType.NVarChar).Value = dg.Item("wasf", x).Value
                    comm2.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
                    ' New item rows start with tas_des and ent_des as "no" and both matching flags
                    ' as False.
                    comm2.Parameters.Add("@tas_des", SqlDbType.NVarChar).Value = "no"
                    comm2.Parameters.Add("@tas_ok", SqlDbType.Bit).Value = False
                    comm2.Parameters.Add("@ent_des", SqlDbType.NVarChar).Value = "no"
                    comm2.Parameters.Add("@ent_ok", SqlDbType.Bit).Value = False
                    comm2.Parameters.Add("@matlop", SqlDbType.Decimal).Value = dg.Item("matlop", x).Value

                    comm2.ExecuteNonQuery()
                    Conn.Close()
                ElseIf dg.Item(20, x).Value = "edit" Then '------------------------------------=========================================
                    Dim comm As New SqlClient.SqlCommand
                    comm.Connection = Conn
                    comm.CommandType = CommandType.Text
                    comm.CommandText = "UPDATE sf_talab SET sf_count=@sf_count,sf_sale=@sf_sale,sf_b_total=@sf_b_total," &
                        "sf_khasm_p=@sf_khasm_p,sf_khasm_c=@sf_khasm_c,sf_a_total=@sf_a_total,sf_tax=@sf_tax," &
                        "sf_total=@sf_total,sf_cost=@sf_cost,sf_reph=@sf_reph,serials=@serials,shohna=@shohna," &
                        "model=@model,wasf=@wasf,sf_total_cost=@sf_total_cost,matlop=@matlop,shamel=@shamel WHERE oto=@oto"
                    ' Each cell value is concatenated with "" so that Nothing is sent as an empty
                    ' string; the server converts these texts to the column types.
                    comm.Parameters.Add("@sf_count", SqlDbType.NVarChar).Value = dg.Item("sf_count", x).Value & ""
                    comm.Parameters.Add("@sf_sale", SqlDbType.NVarChar).Value = dg.Item("sf_sale", x).Value & ""
                    comm.Parameters.Add("@sf_b_total", SqlDbType.NVarChar).Value = dg.Item("sf_b_total", x).Value & ""
                    comm.Parameters.Add("@sf_khasm_p", SqlDbType.NVarChar).Value = dg.Item("sf_khasm_p", x).Value & ""
                    comm.Parameters.Add("@sf_khasm_c", SqlDbType.NVarChar).Value = dg.Item("sf_khasm_c", x).Value & ""
                    comm.Parameters.Add("@sf_a_total", SqlDbType.NVarChar).Value = dg.Item("sf_a_total", x).Value & ""
                    comm.Parameters.Add("@sf_tax", SqlDbType.NVarChar).Value = dg.Item("sf_tax", x).Value & ""
                    comm.Parameters.Add("@sf_total", SqlDbType.NVarChar).Value = dg.Item("sf_total", x).Value & ""
                    comm.Parameters.Add("@sf_cost", SqlDbType.NVarChar).Value = dg.Item("sf_cost", x).Value & ""
                    comm.Parameters.Add("@sf_reph", SqlDbType.NVarChar).Value = dg.Item("sf_reph", x).Value & ""
                    comm.Parameters.Add("@serials", SqlDbType.NVarChar).Value = dg.Item("serials", x).Value & ""
                    comm.Parameters.Add("@shohna", SqlDbType.NVarChar).Value = dg.Item("shohna", x).Value & ""
                    comm.Parameters.Add("@model", SqlDbType.NVarChar).Value = dg.Item("model", x).Value & ""
                    comm.Parameters.Add("@wasf", SqlDbType.NVarChar).Value = dg.Item("wasf", x).Value & ""
                    comm.Parameters.Add("@sf_total_cost", SqlDbType.NVarChar).Value = dg.Item("sf_total_cost", x).Value & ""
                    comm.Parameters.Add("@matlop", SqlDbType.NVarChar).Value = dg.Item("matlop", x).Value & ""
                    comm.Parameters.Add("@shamel", SqlDbType.NVarChar).Value = dg.Item("shamel", x).Value & ""
                    ' The row key oto is read from column position 17.
                    comm.Parameters.Add("@oto", SqlDbType.NVarChar).Value = dg.Item(17, x).Value & ""
                    Conn.Open()
                    comm.ExecuteNonQuery()
                    Conn.Close()


                End If

            Next
        Catch ex As Exception
            ' The first failing row ends the loop: rows written before it stay in sf_talab, later
            ' rows are not tried, and only sav_ok records the failure.
            sav_ok = False
        End Try


    End Sub

    ''' <summary>
    ''' Copies the three totals into f_sumery as numbers and shows it without waiting; Val keeps the
    ''' leading numeric part, so "12abc" becomes 12 and an empty box becomes 0.
    ''' </summary>
    Private Sub Button37_Click(sender As System.Object, e As System.EventArgs)

        f_sumery.fs_total.Text = Val(fs_total.Text)
        f_sumery.fs_khasm_p.Text = Val(fs_khasm_p.Text)
        f_sumery.fs_khasm_c.Text = Val(fs_tak.Text)
        f_sumery.Show()
    End Sub


    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click

        ' With On Error Resume Next, a failing line, such as reading a missing cell, is skipped
        ' and the next line runs.
        On Error Resume Next
        If dg.SelectedRows.Count > 0 Then
            kind_prop.Lbl1.Text = dg.SelectedRows(0).Cells("sf_k_name").Value
            kind_prop.serials.Text = dg.SelectedRows(0).Cells("serials").Value
            kind_prop.shohna.Text = dg.SelectedRows(0).Cells("shohna").Value
            kind_prop.wasf.Text = dg.SelectedRows(0).Cells("wasf").Value
            ' Val turns an empty or missing cost into 0 before it is shown in the dialog.
            kind_prop.cost.Text = Val(dg.SelectedRows(0).Cells("sf_cost").Value)
            kind_prop.frm.Text = "edit"
            kind_prop.f.Text = "f_talab"

            ' Values are copied back only when the dialog returns OK; cancelling leaves the row as
            ' it was.
            If kind_prop.ShowDialog() = DialogResult.OK Then
                dg.SelectedRows(0).Cells("serials").Value = kind_prop.serials.Text
                dg.SelectedRows(0).Cells("shohna").Value = kind_prop.shohna.Text
                dg.SelectedRows(0).Cells("wasf").Value = kind_prop.wasf.Text
                ' The cost is changed only when u_use_serial is set and the new cost is a nonzero
                ' number; the total then follows cost times count, so cost 2.5 with count 4 gives
                ' 10.
                If u_use_serial And (Not String.IsNullOrEmpty(kind_prop.cost.Text)) AndAlso CDbl(kind_prop.cost.Text) <> 0 Then
                    dg.SelectedRows(0).Cells("sf_cost").Value = Val(kind_prop.cost.Text)
                    dg.SelectedRows(0).Cells("sf_total_cost").Value = dg.SelectedRows(0).Cells("sf_cost").Value * dg.SelectedRows(0).Cells("sf_count").Value
                End If

            End If
        Else
            ' Reached when no grid row is selected, so the dialog is never shown.
            msgbox_f0("اختر صنف للتعديل عليه")
        End If
    End Sub

End Class
