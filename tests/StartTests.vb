''' <summary>The start: the sign-in, then the main window and its menu.</summary>
Public Class StartTests

    ''' <summary>A new user (level مستخدم, password pw, no permissions) whose name starts with prefix.</summary>
    Private Shared Function AddUser(prefix As String) As String
        ' Eight hex digits of a new Guid after the prefix give each run its own user name, so
        ' repeated runs never meet a row left by an earlier one in users.
        Dim name As String = prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
        Using c As New SqlConnection(LorbeVik.My.MySettings.Default.stor1ConnectionString)
            c.Open()
            ' The name goes in as a parameter, while the password and level are fixed literals, so
            ' every user added here signs in with pw at the same level.
            Dim cmd As New SqlCommand("INSERT INTO users (U_username, U_password, u_level) VALUES (@n, 'pw', N'مستخدم')", c)
            cmd.Parameters.AddWithValue("@n", name)
            cmd.ExecuteNonQuery()
        End Using
        Return name
    End Function

    <Fact>
    Public Sub SignIn_admits_the_administrator_and_opens_the_session()
        ' TrySignIn hands back the sign-in form, and its DialogResult tells whether the sign-in
        ' was accepted; the asserts that follow read what the accepted sign-in left in the
        ' settings and GlobalVariables.
        Dim f As sign_in = Session.TrySignIn("admin", "admin")
        Assert.Equal(DialogResult.OK, f.DialogResult)
        Assert.Equal("admin", LorbeVik.My.MySettings.Default.user_in)
        Assert.Equal("مدير", GlobalVariables.u_level)
        Assert.True(GlobalVariables.u_c02)
        Assert.Equal(Date.Today.Year, GlobalVariables.curnt_year)
    End Sub

    <Fact>
    Public Sub SignIn_refuses_a_wrong_password_and_an_empty_name()
        ' Drains the messages left by earlier tests, so the next TakeShown returns only the
        ' messages of the wrong-password attempt.
        Ui.TakeShown()
        Dim f As sign_in = Session.TrySignIn("admin", "wrong")
        Assert.NotEqual(DialogResult.OK, f.DialogResult)
        Assert.Contains("كلمة المرور غير صحيحة", Ui.TakeShown())
        ' An empty name paired with the right password must still be refused, with its own message
        ' about the user name.
        f = Session.TrySignIn("", "admin")
        Assert.NotEqual(DialogResult.OK, f.DialogResult)
        Assert.Contains("اسم المستخدم", Ui.TakeShown())
    End Sub

    <Fact>
    Public Sub SignIn_holds_a_user_to_the_years_of_his_list()
        Dim name As String = AddUser("yr")
        Ui.TakeShown()
        ' Before yr_list is set, the new user is admitted, so the refusal at the end can only come
        ' from the year list.
        Assert.Equal(DialogResult.OK, Session.TrySignIn(name, "pw").DialogResult)
        Assert.Equal("مستخدم", GlobalVariables.u_level)
        Using c As New SqlConnection(LorbeVik.My.MySettings.Default.stor1ConnectionString)
            c.Open()
            Dim cmd As New SqlCommand("UPDATE users SET yr_list = @y WHERE U_username = @n", c)
            ' Only last year goes into the list, so the current year is outside it, and the second
            ' sign-in with the same name and password must fail.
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
                   ' Takes only two menu levels, the drop-down entries of each top-level item, and
                   ' OfType drops separators and other non-menu items.
                   Dim entries = main.MenuStrip1.Items.OfType(Of ToolStripMenuItem)().SelectMany(Function(g) g.DropDownItems.OfType(Of ToolStripMenuItem)()).ToList()
                   For Each entry As ToolStripMenuItem In entries
                           Try
                               entry.PerformClick()
                               Dim opened As Form = main.ActiveMdiChild
                               ' An entry counts as failed when it opens no MDI child or one that
                               ' is already disposed; otherwise its child is disposed, so the next
                               ' entry's ActiveMdiChild is its own.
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
                       ' Activator.CreateInstance below needs a public parameterless constructor,
                       ' so types without one, and abstract types, are skipped.
                       If t.IsAbstract OrElse t.GetConstructor(Type.EmptyTypes) Is Nothing Then Continue For
                       If Not GetType(Form).IsAssignableFrom(t) AndAlso Not GetType(DevExpress.XtraReports.UI.XtraReport).IsAssignableFrom(t) Then Continue For
                       Try
                           CType(Activator.CreateInstance(t), IDisposable).Dispose()
                       Catch ex As Exception
                           ' Activator wraps an exception thrown by a constructor in a
                           ' TargetInvocationException, so the inner message is reported when
                           ' there is one.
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
        ' The copy differs from the running config only in port and catalog, so a changed
        ' connection string in the new domain can only have come from the edited file.
        IO.File.WriteAllText(file, IO.File.ReadAllText(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile).Replace("127.0.0.1,1433;Initial Catalog=stor1", "127.0.0.1,1444;Initial Catalog=stor2"))
        ' The test domain has already loaded its settings, so only a fresh domain with the copied
        ' file as its ConfigurationFile reads the edited values.
        Dim started As AppDomain = AppDomain.CreateDomain("start", Nothing, New AppDomainSetup With {.ApplicationBase = AppDomain.CurrentDomain.BaseDirectory, .ConfigurationFile = file})
        Try
            ' ReadConnection runs inside the new domain and leaves the setting there under the key
            ' connection; GetData then carries the string back to this domain.
            started.DoCallBack(AddressOf ReadConnection)
            ' The trailing semicolon ties the match to the whole replaced text, catalog stor2
            ' included.
            Assert.Contains("127.0.0.1,1444;Initial Catalog=stor2;", CStr(started.GetData("connection")))
        Finally
            ' The domain is unloaded before the temporary file is deleted, and both run in Finally
            ' even when the assert fails.
            AppDomain.Unload(started)
            IO.File.Delete(file)
        End Try
    End Sub

    Private Shared Sub ReadConnection()
        AppDomain.CurrentDomain.SetData("connection", LorbeVik.My.MySettings.Default.stor1ConnectionString)
    End Sub

    <Fact>
    Public Sub A_new_installation_lists_items_and_opens_an_addition_voucher_on_the_shipped_store_and_box()
        ' No default chosen yet in default_s_b: each user setting holds its default (Mono's Reset keeps the saved values).
        For Each p As Configuration.SettingsProperty In LorbeVik.My.MySettings.Default.Properties
            ' Every user setting goes back to its default, as on a new installation; the
            ' connection string is kept so the program still reaches the test database.
            If p.Name <> "stor1ConnectionString" Then LorbeVik.My.MySettings.Default(p.Name) = p.DefaultValue
        Next
        Session.SignIn()
        ' A leading 9 plus eight hex digits gives a code no other test row shares, so the search
        ' by this code must list exactly one item.
        Dim code As String = "9" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Using c As New SqlConnection(LorbeVik.My.MySettings.Default.stor1ConnectionString)
            c.Open()
            ' The three inserts create the item, its first unit and a zero opening quantity in
            ' store 1, whose name the voucher is expected to show below.
            Dim cmd As New SqlCommand("INSERT INTO kinds (k_code, k_name, k_nosale, stopk, kham02, tax, k_tax_valu, wasf, model, Txte_image) VALUES (@c, @c, 0, 0, 0, 0, 0, '', '', ''); " &
                                      "INSERT INTO kinds_units (k_code, k_unit_nom, k_unit_name, k_unit_barcode, k_uint_puy, k_unit_price1, k_khasm) VALUES (@c, 1, N'حبة', @c, 5, 7, 0); " &
                                      "INSERT INTO kinds_frist_r (k_code, k_unit_nom, k_unit_name, stor_id, stor_name, les_count) VALUES (@c, 1, N'حبة', 1, N'المستودع الرئيسي', 0)", c)
            cmd.Parameters.AddWithValue("@c", code)
            cmd.ExecuteNonQuery()
        End Using
        Ui.Run(Sub()
                   Dim main As New mainform
                   GlobalVariables.g_mainform = main
                   main.Show()
                   main.m_all_kinds.PerformClick()
                   Dim items As all_kinds = LorbeVik.My.MyProject.Forms.all_kinds
                   items.s1.Text = code
                   items.Button9.PerformClick()
                   Assert.Equal(1, items.ListView1.Items.Count)
                   main.m_all_f_sale.PerformClick()
                   ' Single both finds the list window and checks the menu opened exactly one of
                   ' it.
                   Dim list As all_f_sale = main.MdiChildren.OfType(Of all_f_sale)().Single()
                   list.g_kind0.EditValue = "إضافة مواد"
                   list.Button3.PerformClick()
                   Dim voucher As f_purch = LorbeVik.My.MyProject.Forms.f_purch
                   Assert.Equal("المستودع الرئيسي", voucher.stor_name.Text)
                   Assert.Equal("1", voucher.stor_id.Text)
                   Assert.Equal("الصندوق الرئيسي", voucher.box_name.Text)
                   main.Dispose()
               End Sub)
    End Sub

    ''' <summary>Runs the program's start on Ui's thread, Ui answering its sign-in (a second UI thread that ends
    ''' leaves Mono's text drawing to free its fonts twice). Once the main window stands, a timer plays each step
    ''' until it returns True, then closes the main window. Returns the first error of a step.</summary>
    Private Shared Function RunStart(ParamArray steps As Func(Of mainform, Boolean)()) As Exception
        Dim failed As Exception = Nothing
        Ui.Run(Sub()
                   Dim done As Integer = 0, ticks As Integer = 0
                   ' A Windows Forms timer fires its Tick on the same UI thread as start.Main's
                   ' message loop, so the steps can touch the forms directly.
                   Dim player As New System.Windows.Forms.Timer With {.Interval = 100}
                   AddHandler player.Tick, Sub()
                                               Dim main As mainform = GlobalVariables.g_mainform
                                               ' Ticks before start.Main has put up a visible main
                                               ' window are ignored and are not counted toward the
                                               ' timeout.
                                               If main Is Nothing OrElse Not main.Visible Then Exit Sub
                                               ticks += 1
                                               Try
                                                   ' A step that returns False is called again on the
                                                   ' next tick; the one that returns True moves done on
                                                   ' to the next step.
                                                   If steps(done)(main) Then done += 1
                                                   ' ticks is never reset, so the whole run gets about
                                                   ' 100 ticks, roughly ten seconds at 100 ms, across
                                                   ' all of its steps.
                                                   If ticks > 100 Then Throw New TimeoutException("step " & done & " never ended")
                                               Catch ex As Exception
                                                   failed = ex
                                               End Try
                                               ' Closing the main window after the last step or the
                                               ' first error ends the run, and the timer is stopped
                                               ' first so no further tick starts a step.
                                               If done = steps.Length OrElse failed IsNot Nothing Then player.Stop() : main.Close()
                                           End Sub
                   ' Clearing the global makes the timer wait for the main window start.Main
                   ' creates, not one left behind by an earlier test.
                   GlobalVariables.g_mainform = Nothing
                   player.Start()
                   Try
                       start.Main()
                   Finally
                       player.Dispose()
                   End Try
               End Sub)
        Return failed
    End Function

    <Fact>
    Public Sub Start_shows_the_error_of_a_handler_and_keeps_the_main_window()
        Session.SignIn()
        Ui.TakeShown()
        Dim shown As String = Nothing
        Dim failed As Exception = RunStart(
            Function(main)
                ' user21's change-password button throws (its trial check finds no conn.txt); an error of a handler
                ' reaches Application.OnThreadException, as the framework's message dispatch hands it on.
                Dim u As user21 = LorbeVik.My.MyProject.Forms.user21
                u.MdiParent = main
                u.Show()
                Try
                    u.Button2.PerformClick()
                Catch ex As Exception
                    ' The exception goes to Application.OnThreadException, the same route an error
                    ' from a handler takes through message dispatch, so the program's
                    ' thread-exception handling shows it.
                    Application.OnThreadException(ex)
                End Try
                Return True
            End Function,
            Function(main)
                ' The main window still stands after the message.
                shown = Ui.TakeShown()
                Return True
            End Function)
        Assert.Null(failed)
        ' The message shown must name conn.txt and must not be the text the password button shows
        ' otherwise.
        Assert.Contains("conn.txt", shown)
        Assert.DoesNotContain("تعديل كلمة المرور", shown)
    End Sub

    <Fact>
    Public Sub MainWindow_menu_refuses_a_user_without_the_flag_as_the_openers_do()
        Dim name As String = AddUser("mn")
        Assert.Equal(DialogResult.OK, Session.TrySignIn(name, "pw").DialogResult)
        Ui.TakeShown()
        Try
            Dim opened As New List(Of String)
            Ui.Run(Sub()
                       Dim main As New mainform
                       GlobalVariables.g_mainform = main
                       main.Show()
                       ' Seven menu entries are tried; a user added by AddUser has no permissions,
                       ' so each should be refused.
                       For Each entry In {main.m_acounts, main.m_sim_kind, main.m_barcode_disin, main.m_edit_salePrice, main.m_stor_balanc, main.m_movment, main.m_userscontrol}
                           entry.PerformClick()
                           ' Any child that does open is recorded and disposed, so the next
                           ' entry's check starts with no children.
                           If main.MdiChildren.Length > 0 Then opened.Add(entry.Name) : main.MdiChildren(0).Dispose()
                       Next
                       main.Dispose()
                   End Sub)
            Assert.Empty(opened)
            ' Splitting on the refusal text yields one more piece than its occurrences, so seven
            ' refusals give eight pieces; for example "a X b X" splits into three pieces, meaning
            ' two refusals.
            Assert.Equal(7, Ui.TakeShown().Split({"ليس لديك صلاحية"}, StringSplitOptions.None).Length - 1)
        Finally
            ' Signing in again as the administrator, even when an assert fails, leaves
            ' GlobalVariables as the other tests expect.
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
                   ' ValidateChildren commits the edited print_count before Button1 saves it.
                   u.ValidateChildren()
                   u.Button1.PerformClick()
                   main.Dispose()
               End Sub)
        Using c As New SqlConnection(LorbeVik.My.MySettings.Default.stor1ConnectionString)
            c.Open()
            Assert.Equal(2, CInt(New SqlCommand("SELECT print_count FROM users WHERE U_username = 'admin'", c).ExecuteScalar()))
            ' print_count goes back to 1, the value asserted when user21 opens, so the next run
            ' starts from the same state.
            Call New SqlCommand("UPDATE users SET print_count = 1 WHERE U_username = 'admin'", c).ExecuteNonQuery()
        End Using
        Session.SignIn()
    End Sub

    <Fact>
    Public Sub Start_shows_an_error_raised_while_Tab_moves_the_focus_and_keeps_the_voucher()
        Session.SignIn()
        Ui.TakeShown()
        ' Tab typed in a box: a key-down in the program's queue (Mono's XplatUI.PostMessage), which its loop preprocesses.
        Dim forms As Reflection.Assembly = GetType(Form).Assembly
        ' PostMessage is internal to Mono's Windows Forms, so it is found by reflection through
        ' its exact parameter list of handle, Msg and two IntPtr values.
        Dim post = forms.GetType("System.Windows.Forms.XplatUI").GetMethod("PostMessage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static,
                       Nothing, {GetType(IntPtr), forms.GetType("System.Windows.Forms.Msg"), GetType(IntPtr), GetType(IntPtr)}, Nothing)
        ' &H100 is the Win32 key-down message, with Keys.Tab as wParam; reading c.Handle creates
        ' the control's handle if it has none yet.
        Dim tab As Action(Of Control) = Sub(c) post.Invoke(Nothing, {c.Handle, [Enum].ToObject(forms.GetType("System.Windows.Forms.Msg"), &H100), New IntPtr(Keys.Tab), IntPtr.Zero})
        Dim v As f_sale = Nothing
        Dim shown As String = "", typed As String = Nothing
        Dim failed As Exception = RunStart(
            Function(main)
                ' A new issue voucher from the list, half a date in s_date, then Tab: s_date_Leave throws in CDate.
                main.m_all_f_sale.PerformClick()
                Dim list = main.MdiChildren.OfType(Of all_f_sale)().Single()
                list.g_kind0.EditValue = "صرف مواد"
                list.Button3.PerformClick()
                v = LorbeVik.My.MyProject.Forms.f_sale
                v.s_date.Focus()
                ' "15/0" is not a whole date, so the Leave handler that Tab triggers fails in
                ' CDate.
                v.s_date.Text = "15/0"
                tab(v.s_date)
                Return True
            End Function,
            Function(main)
                shown &= Ui.TakeShown()
                ' Messages build up in shown across ticks, and the step returns False until the
                ' one quoting the bad date has appeared.
                If Not shown.Contains("15/0") Then Return False
                ' The voucher stays open and takes a whole date.
                Assert.True(v.Visible AndAlso Not v.IsDisposed)
                v.s_date.Focus()
                v.s_date.Text = Date.Today.ToString("dd/MM/yyyy")
                tab(v.s_date)
                Return True
            End Function,
            Function(main)
                typed = v.s_date.Text
                shown = Ui.TakeShown()
                Return True
            End Function)
        Assert.Null(failed)
        Assert.Equal(Date.Today.ToString("dd/MM/yyyy"), typed)
        ' An empty result shows that the whole date left the box with no message at all.
        Assert.Equal("", shown)
    End Sub

    <Fact>
    Public Sub MainWindow_menu_brings_an_open_user21_forward_and_adds_nothing()
        Session.SignIn()
        Ui.TakeShown()
        Ui.Run(Sub()
                   Dim main As New mainform
                   GlobalVariables.g_mainform = main
                   main.Show()
                   main.m_user21.PerformClick()
                   main.m_levels.PerformClick()
                   main.m_user21.PerformClick()
                   ' Exactly one user21 must exist after the second click, and it must be the
                   ' active child, ahead of the form m_levels opened.
                   Assert.Single(main.MdiChildren.OfType(Of user21)())
                   Assert.IsType(Of user21)(main.ActiveMdiChild)
                   main.Dispose()
               End Sub)
        ' No message may appear while the menu brings the open user21 forward.
        Assert.Equal("", Ui.TakeShown())
    End Sub
End Class
