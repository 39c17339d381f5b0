''' <summary>
''' The sign-in: the user name and password are checked against table users; on success the session
''' (My.Settings.user_in and the GlobalVariables members) is filled from the user's row, prop and edahat.
''' </summary>
Public Class sign_in

    Private Sub sign_in_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        yr.Items.Clear()
        ' The list covers the current year minus five through the current year plus one, which is
        ' seven entries, so only recent years and the next one can be picked.
        For y As Integer = Date.Today.Year - 5 To Date.Today.Year + 1
            yr.Items.Add(y)
        Next
        ' yr is filled with the current year as its default text, and the year checks below
        ' compare and convert this text.
        yr.Text = Date.Today.Year
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' A blank or all-space name stops here before any query runs, and the same trimmed text is
        ' what the query matches.
        If u_name.Text.Trim = "" Then msgbox_f0("يرجى إدخال اسم المستخدم") : u_name.Focus() : Exit Sub
        Dim users As New DataTable
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT * FROM users WHERE U_username=@name", Conn)
            cmd.Parameters.AddWithValue("@name", u_name.Text.Trim)
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            ' Any failure while reading users ends the attempt, so nothing below runs on a
            ' half-filled table.
            da.Fill(users)
        Catch ex As Exception
            msgbox_f0("تعذر الاتصال بقاعدة البيانات")
            Conn.Close()
            Exit Sub
        End Try
        ' Sign-in needs the name to match a row and that row's stored password to equal the typed
        ' text exactly, with the password field not trimmed. A NULL password becomes an empty
        ' string through value_of.
        If users.Rows.Count = 0 OrElse value_of(users.Rows(0)("U_password"), GetType(String)) <> u_pass.Text Then
            msgbox_f0("اسم المستخدم أو كلمة المرور غير صحيحة")
            u_pass.Text = ""
            u_pass.Focus()
            Exit Sub
        End If
        Dim row As DataRow = users.Rows(0)
        Dim years As String = value_of(row("yr_list"), GetType(String))
        ' An empty yr_list allows every year. Otherwise the list is split on commas without
        ' trimming, so "2023,2024" admits 2024 but "2023, 2024" holds " 2024" and refuses it.
        If years <> "" AndAlso Array.IndexOf(years.Split(","c), yr.Text) < 0 Then
            msgbox_f0("عفوا يا سيد : " + u_name.Text + " ليس لديك صلاحية لفتح العام " + yr.Text)
            Exit Sub
        End If
        ' The session is filled before the form closes, so the caller already has every global set
        ' once it sees OK.
        open_session(row)
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>Copies the user's row and the settings rows of prop and edahat into the session.</summary>
    Sub open_session(ByVal row As DataRow)
        My.Settings.user_in = row("U_username").ToString
        uu_ss = My.Settings.user_in
        ' yr.Text must hold a whole number here, or CInt throws.
        curnt_year = CInt(yr.Text)
        ' Each permission and view column feeds the GlobalVariables member of the same name.
        For Each col As DataColumn In row.Table.Columns
            ' Fields are matched by name without regard to case, and columns with no matching
            ' public shared field are skipped. Each value is converted to the field's own type, so
            ' a bit column feeds a Boolean field.
            Dim f As Reflection.FieldInfo = GetType(GlobalVariables).GetField(col.ColumnName, Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.IgnoreCase)
            If f IsNot Nothing Then f.SetValue(Nothing, value_of(row(col), f.FieldType))
        Next
        ' This must follow the loop, because u_reph_view may only have just been set by it.
        reph_view = u_reph_view
        ' The voucher preferences, as user21 refreshes them.
        v_chk6 = value_of(row("chk6"), GetType(Boolean))
        v_chk7 = value_of(row("chk7"), GetType(Boolean))
        ' repet always follows chk7, so the two cannot differ after sign-in.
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
        u_par_printer = value_of(row("par_printer"), GetType(String))
        u_invoice_printer = value_of(row("invoice_printer"), GetType(String))
        u_invoice_printer_2 = value_of(row("invoice_printer_2"), GetType(String))
        u_else_printer = value_of(row("else_printer"), GetType(String))
        u_print_count = value_of(row("print_count"), GetType(Integer))
        u_print_kind = value_of(row("inv_s_kind"), GetType(String))
        u_print_kind_add = value_of(row("inv_s_kind_add"), GetType(String))
        u_inv_s_kind_tlb = value_of(row("inv_s_kind_tlb"), GetType(String))

        ' Only the first row of prop is used. An empty table yields a blank row, so every value
        ' below falls back to False, 0 or "".
        Dim prop As DataRow = settings_row("prop")
        copmpany_a_t = value_of(prop("copmpany_a"), GetType(String))
        copmpany_e_t = value_of(prop("copmpany_e"), GetType(String))
        eta_t = value_of(prop("eta"), GetType(String))
        ete_t = value_of(prop("ete"), GetType(String))
        taz_t = value_of(prop("taz"), GetType(String))
        v_hed_1_t = value_of(prop("v_hed_1"), GetType(Boolean))
        logopath = value_of(prop("logo"), GetType(String))
        u_fasl = value_of(prop("fasl"), GetType(Boolean))
        u_separeat = value_of(prop("separeat"), GetType(Boolean))
        p_rassed = value_of(prop("rassed"), GetType(Boolean))
        u_use_serial = value_of(prop("use_serial"), GetType(Boolean))
        u_UseFullPath = value_of(prop("UseFullPath"), GetType(Boolean))
        u_date_kind = value_of(prop("date_kind"), GetType(String))
        tax_ok0 = value_of(prop("tax_ok"), GetType(Boolean))
        tax_valu0 = value_of(prop("tax_valu"), GetType(String))
        u_p_cost = value_of(prop("p_cost"), GetType(String))
        ent_p_cost = value_of(prop("g_cost"), GetType(String))
        u_miz_ok = value_of(prop("u_miz_ok"), GetType(Boolean))
        u_miz_begn = value_of(prop("u_miz_begn"), GetType(String))
        u_miz_tall = value_of(prop("u_miz_tall"), GetType(Integer))
        u_miz_code = value_of(prop("u_miz_code"), GetType(Integer))
        u_miz_wzn = value_of(prop("u_miz_wzn"), GetType(Integer))
        ' The DLookup2 result also goes through value_of, so a missing value becomes "".
        u_par_kind = value_of(DLookup2("par_kind", "barcode"), GetType(String))
        ' The default box comes from application settings, not from the database.
        def_box = My.Settings.default_box

        Dim edahat As DataRow = settings_row("edahat")
        f1_net_code = value_of(edahat("a07"), GetType(String))
        f1_tax_code = value_of(edahat("tax_sale"), GetType(String))
        f1_erad_code = value_of(edahat("a03"), GetType(String))
        f1_khasm_code = value_of(edahat("a08"), GetType(String))
        f_p_net_code = value_of(edahat("p_visa"), GetType(String))
        f_p_tax_code = value_of(edahat("tax_purch"), GetType(String))
        f_p_erad_code = value_of(edahat("g_purch"), GetType(String))
        f_p_khasm_code = value_of(edahat("kh_in"), GetType(String))
        nakd = value_of(edahat("nakd"), GetType(String))
        ' An unknown nakd code gives a blank row, so the name becomes "".
        nakd_t = value_of(account(nakd)("ac_name"), GetType(String))
        nakd_purch = value_of(edahat("nakd_purch"), GetType(String))
        ' One query serves both the name and the tax flag of the purchase cash account.
        Dim purch As DataRow = account(nakd_purch)
        nakd_purch_t = value_of(purch("ac_name"), GetType(String))
        nakd_purch_tax = value_of(purch("tax"), GetType(Boolean))
    End Sub

    Private Function settings_row(ByVal table As String) As DataRow
        ' The table name is joined into the SQL text, and it is given only the fixed names prop
        ' and edahat here.
        Return first_row(New SqlClient.SqlCommand("SELECT * FROM " & table, Conn))
    End Function

    ''' <summary>The acounts row of an account code (an empty row when there is none).</summary>
    Private Function account(ByVal code As String) As DataRow
        Dim cmd As New SqlClient.SqlCommand("SELECT ac_name, tax FROM acounts WHERE ac_code=@code", Conn)
        cmd.Parameters.AddWithValue("@code", code)
        Return first_row(cmd)
    End Function

    Private Function first_row(ByVal cmd As SqlClient.SqlCommand) As DataRow
        Dim dt As New DataTable
        Dim da As New SqlClient.SqlDataAdapter(cmd)
        da.Fill(dt)
        ' A blank row has every column as DBNull, so callers read defaults through value_of
        ' instead of failing on Rows(0).
        If dt.Rows.Count = 0 Then dt.Rows.Add(dt.NewRow())
        Return dt.Rows(0)
    End Function

    ''' <summary>A column's value as the member's type; NULL gives False, 0 or empty text.</summary>
    Private Shared Function value_of(ByVal value As Object, ByVal t As Type) As Object
        If value Is Nothing OrElse IsDBNull(value) Then
            ' String is handled apart because Activator.CreateInstance cannot build a String,
            ' which has no parameterless constructor.
            If t Is GetType(String) Then Return ""
            Return Activator.CreateInstance(t)
        End If
        ' Value types convert directly, so an Integer 1 becomes True for a Boolean target. Text
        ' that does not parse as the target type throws.
        Return Convert.ChangeType(value, t)
    End Function

End Class
