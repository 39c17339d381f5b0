Imports System.Data.SqlClient
Imports System.Reflection
''' <summary>
''' The sign-in: the user name and password are checked against table users; on success the session
''' (My.Settings.user_in and the GlobalVariables members) is filled from the user's row, prop and edahat.
''' </summary>
Public Class sign_in

    Private Sub sign_in_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        yr.Items.Clear()
        For y As Integer = Date.Today.Year - 5 To Date.Today.Year + 1
            yr.Items.Add(y)
        Next
        yr.Text = Date.Today.Year
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If u_name.Text.Trim = "" Then msgbox_f0("يرجى إدخال اسم المستخدم") : u_name.Focus() : Exit Sub
        Dim users As New DataTable
        Try
            Dim cmd As New SqlCommand("SELECT * FROM users WHERE U_username=@name", Conn)
            cmd.Parameters.AddWithValue("@name", u_name.Text.Trim)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(users)
        Catch ex As Exception
            msgbox_f0("تعذر الاتصال بقاعدة البيانات")
            Conn.Close()
            Exit Sub
        End Try
        If users.Rows.Count = 0 OrElse NZ(users.Rows(0)("U_password")).ToString <> u_pass.Text Then
            msgbox_f0("اسم المستخدم أو كلمة المرور غير صحيحة")
            u_pass.Text = ""
            u_pass.Focus()
            Exit Sub
        End If
        Dim row As DataRow = users.Rows(0)
        Dim years As String = NZ(row("yr_list")).ToString
        If years <> "" AndAlso Array.IndexOf(years.Split(","c), yr.Text) < 0 Then
            msgbox_f0("عفوا يا سيد : " + u_name.Text + " ليس لديك صلاحية لفتح العام " + yr.Text)
            Exit Sub
        End If
        open_session(row)
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>Copies the user's row and the settings rows of prop and edahat into the session.</summary>
    Sub open_session(ByVal row As DataRow)
        My.Settings.user_in = row("U_username").ToString
        uu_ss = My.Settings.user_in
        curnt_year = CInt(yr.Text)
        ' Each permission and view column feeds the GlobalVariables member of the same name.
        For Each col As DataColumn In row.Table.Columns
            Dim f As FieldInfo = GetType(GlobalVariables).GetField(col.ColumnName, BindingFlags.Public Or BindingFlags.Static Or BindingFlags.IgnoreCase)
            If f IsNot Nothing Then f.SetValue(Nothing, value_of(row(col), f.FieldType))
        Next
        reph_view = u_reph_view
        ' The voucher preferences, as user21 refreshes them.
        v_chk6 = value_of(row("chk6"), GetType(Boolean))
        v_chk7 = value_of(row("chk7"), GetType(Boolean))
        repet = v_chk7
        v_chk8 = value_of(row("chk8"), GetType(Boolean))
        u_v_f1 = value_of(row("v_f1"), GetType(Boolean))
        u_v_f2 = value_of(row("v_f2"), GetType(Boolean))
        u_v_f6 = value_of(row("v_f6"), GetType(Boolean))
        u_v_f7 = value_of(row("v_f7"), GetType(Boolean))
        u_v_takdery = value_of(row("v_takdery"), GetType(Boolean))
        u_v_image = value_of(row("v_image"), GetType(Boolean))
        u_v_matlop = value_of(row("v_matlop"), GetType(Boolean))
        p_v_t = value_of(row("p_v"), GetType(Boolean))
        u_par_printer = NZ(row("par_printer")).ToString
        u_invoice_printer = NZ(row("invoice_printer")).ToString
        u_invoice_printer_2 = NZ(row("invoice_printer_2")).ToString
        u_else_printer = NZ(row("else_printer")).ToString
        u_print_count = value_of(row("print_count"), GetType(Integer))
        u_print_kind = NZ(row("inv_s_kind")).ToString
        u_print_kind_add = NZ(row("inv_s_kind_add")).ToString
        u_inv_s_kind_tlb = NZ(row("inv_s_kind_tlb")).ToString

        Dim prop As DataRow = settings_row("prop")
        copmpany_a_t = NZ(prop("copmpany_a")).ToString
        copmpany_e_t = NZ(prop("copmpany_e")).ToString
        eta_t = NZ(prop("eta")).ToString
        ete_t = NZ(prop("ete")).ToString
        taz_t = NZ(prop("taz")).ToString
        v_hed_1_t = value_of(prop("v_hed_1"), GetType(Boolean))
        logopath = NZ(prop("logo")).ToString
        u_fasl = value_of(prop("fasl"), GetType(Boolean))
        u_separeat = value_of(prop("separeat"), GetType(Boolean))
        p_rassed = value_of(prop("rassed"), GetType(Boolean))
        u_use_serial = value_of(prop("use_serial"), GetType(Boolean))
        u_UseFullPath = value_of(prop("UseFullPath"), GetType(Boolean))
        u_date_kind = NZ(prop("date_kind")).ToString
        tax_ok0 = value_of(prop("tax_ok"), GetType(Boolean))
        tax_valu0 = NZ(prop("tax_valu")).ToString
        u_p_cost = NZ(prop("p_cost")).ToString
        ent_p_cost = NZ(prop("g_cost")).ToString
        u_miz_ok = value_of(prop("u_miz_ok"), GetType(Boolean))
        u_miz_begn = NZ(prop("u_miz_begn")).ToString
        u_miz_tall = value_of(prop("u_miz_tall"), GetType(Integer))
        u_miz_code = value_of(prop("u_miz_code"), GetType(Integer))
        u_miz_wzn = value_of(prop("u_miz_wzn"), GetType(Integer))
        u_par_kind = NZ(DLookup2("par_kind", "barcode")).ToString
        def_box = My.Settings.default_box

        Dim edahat As DataRow = settings_row("edahat")
        f1_net_code = NZ(edahat("a07")).ToString
        f1_tax_code = NZ(edahat("tax_sale")).ToString
        f1_erad_code = NZ(edahat("a03")).ToString
        f1_khasm_code = NZ(edahat("a08")).ToString
        f_p_net_code = NZ(edahat("p_visa")).ToString
        f_p_tax_code = NZ(edahat("tax_purch")).ToString
        f_p_erad_code = NZ(edahat("g_purch")).ToString
        f_p_khasm_code = NZ(edahat("kh_in")).ToString
        nakd = NZ(edahat("nakd")).ToString
        nakd_t = NZ(DLookup("ac_name", "acounts", "ac_code='" & Replace(nakd, "'", "''") & "'")).ToString
        nakd_purch = NZ(edahat("nakd_purch")).ToString
        nakd_purch_t = NZ(DLookup("ac_name", "acounts", "ac_code='" & Replace(nakd_purch, "'", "''") & "'")).ToString
        nakd_purch_tax = value_of(DLookup("tax", "acounts", "ac_code='" & Replace(nakd_purch, "'", "''") & "'"), GetType(Boolean))
    End Sub

    Private Function settings_row(ByVal table As String) As DataRow
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter("SELECT * FROM " & table, Conn)
        da.Fill(dt)
        If dt.Rows.Count = 0 Then dt.Rows.Add(dt.NewRow())
        Return dt.Rows(0)
    End Function

    ''' <summary>A column's value as the member's type; NULL gives False, 0 or empty text.</summary>
    Private Shared Function value_of(ByVal value As Object, ByVal t As Type) As Object
        If value Is Nothing OrElse IsDBNull(value) Then
            If t Is GetType(String) Then Return ""
            Return Activator.CreateInstance(t)
        End If
        Return Convert.ChangeType(value, t)
    End Function

End Class
