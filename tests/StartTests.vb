''' <summary>The start: the sign-in, then the main window and its menu.</summary>
Public Class StartTests

    <Fact>
    Public Sub SignIn_admits_the_administrator_and_opens_the_session()
        Dim f As sign_in = Session.TrySignIn("admin", "admin")
        Assert.Equal(DialogResult.OK, f.DialogResult)
        Assert.Equal("admin", LorbeVik.My.MySettings.Default.user_in)
        Assert.Equal("مدير", GlobalVariables.u_level)
        Assert.True(GlobalVariables.u_c02)
        Assert.Equal(Date.Today.Year, GlobalVariables.curnt_year)
    End Sub

    <Fact>
    Public Sub SignIn_refuses_a_wrong_password_and_an_empty_name()
        Ui.TakeShown()
        Dim f As sign_in = Session.TrySignIn("admin", "wrong")
        Assert.NotEqual(DialogResult.OK, f.DialogResult)
        Assert.Contains("كلمة المرور غير صحيحة", Ui.TakeShown())
        f = Session.TrySignIn("", "admin")
        Assert.NotEqual(DialogResult.OK, f.DialogResult)
        Assert.Contains("اسم المستخدم", Ui.TakeShown())
    End Sub

    <Fact>
    Public Sub SignIn_holds_a_user_to_the_years_of_his_list()
        Dim name As String = "yr" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Using c As New SqlConnection(LorbeVik.My.MySettings.Default.stor1ConnectionString)
            c.Open()
            Dim cmd As New SqlCommand("INSERT INTO users (U_username, U_password, u_level) VALUES (@n, 'pw', N'مستخدم')", c)
            cmd.Parameters.AddWithValue("@n", name)
            cmd.ExecuteNonQuery()
        End Using
        Ui.TakeShown()
        Assert.Equal(DialogResult.OK, Session.TrySignIn(name, "pw").DialogResult)
        Assert.Equal("مستخدم", GlobalVariables.u_level)
        Using c As New SqlConnection(LorbeVik.My.MySettings.Default.stor1ConnectionString)
            c.Open()
            Dim cmd As New SqlCommand("UPDATE users SET yr_list = @y WHERE U_username = @n", c)
            cmd.Parameters.AddWithValue("@y", (Date.Today.Year - 1).ToString)
            cmd.Parameters.AddWithValue("@n", name)
            cmd.ExecuteNonQuery()
        End Using
        Assert.NotEqual(DialogResult.OK, Session.TrySignIn(name, "pw").DialogResult)
        Assert.Contains("ليس لديك صلاحية لفتح العام", Ui.TakeShown())
    End Sub

    <Fact>
    Public Sub MainWindow_menu_opens_each_screen_as_its_child()
        Session.SignIn()
        Dim failed As New List(Of String)
        Ui.Run(Sub()
                   Dim main As New mainform
                   GlobalVariables.g_mainform = main
                   main.Show()
                   Assert.True(main.IsMdiContainer)
                   Dim entries = main.MenuStrip1.Items.OfType(Of ToolStripMenuItem)().SelectMany(Function(g) g.DropDownItems.OfType(Of ToolStripMenuItem)()).ToList()
                   For Each entry As ToolStripMenuItem In entries
                           Try
                               entry.PerformClick()
                               Dim opened As Form = main.ActiveMdiChild
                               If opened Is Nothing OrElse opened.IsDisposed Then failed.Add(entry.Name) Else opened.Dispose()
                           Catch ex As Exception
                               failed.Add(entry.Name & ": " & ex.Message)
                           End Try
                   Next
                   main.Dispose()
               End Sub)
        Assert.Empty(failed)
    End Sub
    <Fact>
    Public Sub Every_form_and_report_constructs_with_its_resources()
        Dim failed As New List(Of String)
        Ui.Run(Sub()
                   For Each t As Type In GetType(mainform).Assembly.GetTypes()
                       If t.IsAbstract OrElse t.GetConstructor(Type.EmptyTypes) Is Nothing Then Continue For
                       If Not GetType(Form).IsAssignableFrom(t) AndAlso Not GetType(DevExpress.XtraReports.UI.XtraReport).IsAssignableFrom(t) Then Continue For
                       Try
                           CType(Activator.CreateInstance(t), IDisposable).Dispose()
                       Catch ex As Exception
                           failed.Add(t.Name & ": " & If(ex.InnerException, ex).Message)
                       End Try
                   Next
               End Sub)
        Assert.Empty(failed)
    End Sub

    <Fact>
    Public Sub MainWindow_menu_refuses_a_user_without_the_flag_as_the_openers_do()
        Dim name As String = "mn" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Using c As New SqlConnection(LorbeVik.My.MySettings.Default.stor1ConnectionString)
            c.Open()
            Dim cmd As New SqlCommand("INSERT INTO users (U_username, U_password, u_level) VALUES (@n, 'pw', N'مستخدم')", c)
            cmd.Parameters.AddWithValue("@n", name)
            cmd.ExecuteNonQuery()
        End Using
        Assert.Equal(DialogResult.OK, Session.TrySignIn(name, "pw").DialogResult)
        Ui.TakeShown()
        Try
            Dim opened As New List(Of String)
            Ui.Run(Sub()
                       Dim main As New mainform
                       GlobalVariables.g_mainform = main
                       main.Show()
                       For Each entry In {main.m_acounts, main.m_sim_kind, main.m_barcode_disin, main.m_edit_salePrice, main.m_stor_balanc, main.m_movment, main.m_userscontrol}
                           entry.PerformClick()
                           If main.MdiChildren.Length > 0 Then opened.Add(entry.Name) : main.MdiChildren(0).Dispose()
                       Next
                       main.Dispose()
                   End Sub)
            Assert.Empty(opened)
            Assert.Equal(7, Ui.TakeShown().Split({"ليس لديك صلاحية"}, StringSplitOptions.None).Length - 1)
        Finally
            Session.SignIn()
        End Try
    End Sub

    <Fact>
    Public Sub MainWindow_menu_opens_user21_on_the_signed_in_user_and_saves_it()
        Session.SignIn()
        Ui.Run(Sub()
                   Dim main As New mainform
                   GlobalVariables.g_mainform = main
                   main.Show()
                   main.m_user21.PerformClick()
                   Dim u As user21 = CType(main.ActiveMdiChild, user21)
                   Assert.Equal("admin", u.uu.Text)
                   Assert.Equal("1", u.print_count.Text)
                   Assert.True(u.chk7.Checked)
                   u.print_count.Text = "2"
                   u.ValidateChildren()
                   u.Button1.PerformClick()
                   main.Dispose()
               End Sub)
        Using c As New SqlConnection(LorbeVik.My.MySettings.Default.stor1ConnectionString)
            c.Open()
            Assert.Equal(2, CInt(New SqlCommand("SELECT print_count FROM users WHERE U_username = 'admin'", c).ExecuteScalar()))
            Call New SqlCommand("UPDATE users SET print_count = 1 WHERE U_username = 'admin'", c).ExecuteNonQuery()
        End Using
        Session.SignIn()
    End Sub
End Class
