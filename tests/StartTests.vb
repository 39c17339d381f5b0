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
    Public Sub The_connection_setting_follows_the_config_file()
        ' The program reads its config when it starts: a new application domain on an edited copy of the config.
        Dim file As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(file, IO.File.ReadAllText(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile).Replace("127.0.0.1,1433;Initial Catalog=stor1", "127.0.0.1,1444;Initial Catalog=stor2"))
        Dim started As AppDomain = AppDomain.CreateDomain("start", Nothing, New AppDomainSetup With {.ApplicationBase = AppDomain.CurrentDomain.BaseDirectory, .ConfigurationFile = file})
        Try
            started.DoCallBack(AddressOf ReadConnection)
            Assert.Contains("127.0.0.1,1444;Initial Catalog=stor2;", CStr(started.GetData("connection")))
        Finally
            AppDomain.Unload(started)
            IO.File.Delete(file)
        End Try
    End Sub

    Private Shared Sub ReadConnection()
        AppDomain.CurrentDomain.SetData("connection", LorbeVik.My.MySettings.Default.stor1ConnectionString)
    End Sub
End Class
