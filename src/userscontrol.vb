''' <summary>
''' A user of the program and that user's permissions (table users). props opens it with
''' ShowDialog for a new user and, after setting SQLstr_users, with t_Open_users and Show for an
''' edit. Each permission check is named as its users column and as the GlobalVariables member the
''' sign-in copies it into. yr_List holds the years the user may open (users.yr_list, comma
''' separated; empty allows any year).
''' </summary>
Public Class userscontrol

    Private flags() As String = {"u_a06", "u_a09", "u_B02", "u_b03", "u_B04", "u_b05", "u_b06", "u_b07", "u_b08", "u_B09", "u_c02", "u_s01", "u_s02", "u_s05", "u_s10", "u_s17", "u_oh_add", "u_oh_edit", "u_oh_dell", "u_oh_rep", "u_cost_view", "u_reph_view", "u_am_raseed", "view_user2", "u_v_f4", "u_v_f5", "u_v_f_hala", "v_chk2", "v_chk3", "tax_view0", "tax_view_a0"}

    Function flag_check(ByVal name As String) As CheckBox
        Return CType(GroupBox1.Controls(name), CheckBox)
    End Function

    ''' <summary>
    ''' Loads the row that SQLstr_users selects.
    ''' </summary>
    Sub t_Open_users()
        Try
            Dim da As New SqlClient.SqlDataAdapter(SQLstr_users, Conn)
            Dim dt As New DataTable
            Conn.Open()
            da.Fill(dt)
            Conn.Close()
            If dt.Rows.Count = 0 Then Exit Sub
            Dim r As DataRow = dt.Rows(0)
            oto.Text = r("oto").ToString
            U_username.Text = r("U_username").ToString
            U_password.Text = r("U_password").ToString
            u_level.Text = r("u_level").ToString
            For Each f As String In flags
                flag_check(f).Checked = Not IsDBNull(r(f)) AndAlso CBool(r(f))
            Next
            yr_List.Items.Clear()
            For Each y As String In r("yr_list").ToString.Split(","c)
                If y.Trim <> "" Then yr_List.Items.Add(y.Trim)
            Next
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف")
            Conn.Close()
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' props adds the current year as a number, so the years are compared as text.
        If Val(yyr.Text) > 0 And yr_List.FindStringExact(yyr.Text) < 0 Then yr_List.Items.Add(yyr.Text)
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        If yr_List.SelectedIndex >= 0 Then yr_List.Items.RemoveAt(yr_List.SelectedIndex)
    End Sub

    Private Sub Button17_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button17.Click
        If U_username.Text.Trim = "" Or U_password.Text = "" Or u_level.Text = "" Then
            msgbox_f0("يرجى إدخال اسم المستخدم وكلمة المرور والمستوى")
            Exit Sub
        End If
        Dim edit As Boolean = (hala.Text = "edit")
        ' A name may belong to one user only.
        Try
            Dim cmd0 As New SqlClient.SqlCommand("SELECT count(*) FROM users WHERE U_username=@U_username and oto<>@oto", Conn)
            cmd0.Parameters.Add("@U_username", SqlDbType.NVarChar).Value = U_username.Text.Trim
            cmd0.Parameters.Add("@oto", SqlDbType.Int).Value = Val(oto.Text)
            Conn.Open()
            Dim n As Integer = cmd0.ExecuteScalar
            Conn.Close()
            If n > 0 Then
                msgbox_f0("اسم المستخدم موجود مسبقا")
                Exit Sub
            End If
        Catch ex As Exception
            Conn.Close()
        End Try
        Dim years As String = ""
        For Each y As Object In yr_List.Items
            years &= If(years = "", "", ",") & y.ToString
        Next
        Dim sql As String
        If edit Then
            sql = "UPDATE users SET U_username=@U_username,U_password=@U_password,u_level=@u_level,yr_list=@yr_list"
            For Each f As String In flags
                sql &= "," & f & "=@" & f
            Next
            sql &= " WHERE oto=@oto"
        Else
            ' A new user starts with the voucher settings of user21 off: its check boxes bind to them.
            sql = "INSERT INTO users (U_username,U_password,u_level,yr_list," & String.Join(",", flags) & ",chk6,chk7,chk8,v_f1,v_f2,v_f6,v_f7,v_takdery,p_v,v_image,v_matlop) values (@U_username,@U_password,@u_level,@yr_list,@" & String.Join(",@", flags) & ",'False','False','False','False','False','False','False','False','False','False','False')"
        End If
        Try
            Dim cmd As New SqlClient.SqlCommand(sql, Conn)
            cmd.Parameters.Add("@U_username", SqlDbType.NVarChar).Value = U_username.Text.Trim
            cmd.Parameters.Add("@U_password", SqlDbType.NVarChar).Value = U_password.Text
            cmd.Parameters.Add("@u_level", SqlDbType.NVarChar).Value = u_level.Text
            cmd.Parameters.Add("@yr_list", SqlDbType.NVarChar).Value = years
            For Each f As String In flags
                cmd.Parameters.Add("@" & f, SqlDbType.Bit).Value = flag_check(f).Checked
            Next
            If edit Then cmd.Parameters.Add("@oto", SqlDbType.Int).Value = Val(oto.Text)
            Conn.Open()
            If cmd.ExecuteNonQuery Then
                msgbox_save2n(If(edit, "تم التعديل  بنجاح ", "تم الحفظ  بنجاح "))
            End If
            Conn.Close()
            ' props enables the button again for the next user.
            Button17.Enabled = False
            If Not edit Then
                ' The add dialog is kept by its default instance, so the next new user starts blank.
                U_username.Text = "" : U_password.Text = "" : u_level.SelectedIndex = -1
                For Each f As String In flags
                    flag_check(f).Checked = False
                Next
            End If
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The voucher settings of this user (user21), for a user already saved.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        user21.uu.Text = U_username.Text
        uu_ss = U_username.Text
        user21.Show()
        user21.t_Open_user21()
    End Sub

    Private Sub Button5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
End Class
