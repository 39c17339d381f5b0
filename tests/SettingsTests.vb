''' <summary>Program settings and users: props (settings, stores, units, users, departments, sections, cost
''' centres, issue and addition types), user21, user_edit, default_s_b and aspap, as the main menu opens them.</summary>
Public Class SettingsTests

    ''' <summary>
    ''' One generator shared by all tests of the class, feeding Uniq.
    ''' </summary>
    Private Shared ReadOnly rnd As New Random()

    Private Shared Function Uniq(prefix As String) As String
        ' Builds the prefix, a space, the time as hours, minutes and seconds, then four random
        ' digits. For example, "user" at 14:30:52 might give "user 1430527341". Two calls in the
        ' same second differ only by the random digits.
        Return prefix & " " & DateTime.Now.ToString("HHmmss") & rnd.Next(1000, 9999)
    End Function

    ''' <summary>First value of a query on the test's own connection.</summary>
    Private Shared Function Q(sql As String, ParamArray values() As Object) As Object
        ' A new connection is made for each call, apart from the program's own connection, so the
        ' test's reads and writes do not pass through it.
        Using c As New SqlConnection(LorbeVik.My.MySettings.Default.stor1ConnectionString)
            Dim cmd As New SqlCommand(sql, c)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            c.Open()
            ' Gives the first column of the first row, or Nothing for statements such as UPDATE.
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Shared Function Main() As mainform
        ' Searches every open form for a main form; if more than one exists, the last one found is
        ' used.
        Dim m As mainform = Nothing
        For Each f As Form In Application.OpenForms
            If TypeOf f Is mainform Then m = f
        Next
        If m Is Nothing Then
            m = New mainform
            m.Show()
        End If
        ' Stored in the global even when an existing form was found, so program code reading
        ' g_mainform sees this form.
        GlobalVariables.g_mainform = m
        Return m
    End Function

    ''' <summary>Opens props from the main menu on one of its pages.</summary>
    Private Shared Function OpenProps(page As Func(Of props, DevExpress.XtraBars.Navigation.NavigationPage)) As props
        ' Clicking the menu item runs the program's own opening code. My.Forms.props then returns
        ' the project's default instance, and its page is set only after the click.
        Main().m_props.PerformClick()
        Dim p As props = LorbeVik.My.MyProject.Forms.props
        ' page picks the navigation page from the instance, for example NavigationPage5 for users.
        p.NavigationPane1.SelectedPage = page(p)
        Return p
    End Function

    ''' <summary>Selects the row of a list whose column col reads text.</summary>
    Private Shared Sub Pick(list As ListView, col As Integer, text As String)
        ' Earlier selections are cleared so the button that follows acts on one row. First throws
        ' if no row's column col holds the text.
        list.SelectedItems.Clear()
        Dim item As ListViewItem = list.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(col).Text = text)
        item.Selected = True
    End Sub

    ''' <summary>Adds a user through props "new" and userscontrol; flags are the permission checks to tick.</summary>
    Private Shared Sub AddUser(name As String, password As String, level As String, ParamArray flags() As String)
        Dim p As props = OpenProps(Function(x) x.NavigationPage5)
        ' The dialog's fields are filled before it is shown, so the save button writes what is
        ' typed here.
        Dim uc As userscontrol = LorbeVik.My.MyProject.Forms.userscontrol
        uc.U_username.Text = name
        uc.U_password.Text = password
        uc.u_level.Text = level
        For Each f As String In flags
            ' flag_check maps a flag name, such as u_a06, to its check box.
            uc.flag_check(f).Checked = True
        Next
        ' The dialog is modal: its save button is pressed once it shows.
        Dim save As EventHandler = Sub() If uc.Visible Then uc.BeginInvoke(Sub() uc.Button17.PerformClick())
        ' save fires on each visibility change. BeginInvoke posts the click, so it runs inside the
        ' dialog's modal loop after showing has finished.
        AddHandler uc.VisibleChanged, save
        ' Returns once the posted save has closed the modal dialog.
        p.Button11.PerformClick()
        ' Detached so later showings of the same dialog are not saved automatically.
        RemoveHandler uc.VisibleChanged, save
        ' A closed dialog stays undisposed; left to the finalizer, Mono's Form.Dispose fails at unload.
        uc.Dispose()
    End Sub

    <Fact>
    Public Sub Settings_saved_in_props_are_read_by_the_next_sign_in()
        Session.SignIn()
        Dim name As String = Uniq("مؤسسة اختبار")
        ' The current name is kept so the Finally block can write it back.
        Dim old As String = Q("SELECT copmpany_a FROM prop").ToString
        ' Drains earlier messages, so the check below sees only what opening props showed.
        Ui.TakeShown()
        Try
            Ui.Run(Sub()
                       Dim p As props = OpenProps(Function(x) x.NavigationPage1)
                       Assert.Equal("", Ui.TakeShown())
                       p.copmpany_a.Text = name
                       ' ValidateChildren runs the boxes' validation events before saving, as
                       ' leaving a box would.
                       p.ValidateChildren()
                       p.Button1.PerformClick()
                   End Sub)
            Assert.Contains("تم الحفظ", Ui.TakeShown())
            ' The row holds the new name before any new sign-in.
            Assert.Equal(name, Q("SELECT copmpany_a FROM prop"))
            ' A new sign-in reloads the settings into globals such as copmpany_a_t.
            Session.SignIn()
            Assert.Equal(name, GlobalVariables.copmpany_a_t)
            ' The next opening shows the saved value.
            Assert.Equal(name, Ui.Run(Function() OpenProps(Function(x) x.NavigationPage1).copmpany_a.Text))
        Finally
            ' Restores the name through the test's connection, then closes props so later tests
            ' reopen it fresh.
            Q("UPDATE prop SET copmpany_a=@p0", old)
            Ui.Run(Sub() LorbeVik.My.MyProject.Forms.props.Close())
        End Try
    End Sub

    <Fact>
    Public Sub A_store_is_added_edited_and_deleted_from_props()
        Session.SignIn()
        Dim name As String = Uniq("مستودع اختبار")
        ' The highest unit number before the store is made, or 0 for an empty table. The check
        ' after saving counts units up to this number that lack an opening row under the new
        ' store's name, and expects none. Units added afterwards are left out of that count.
        Dim lastUnit As Integer = CInt(Q("SELECT COALESCE(MAX(oto), 0) FROM kinds_units"))
        ' The stores' buttons are the three beside stors_list: Button2 new, Button3 edit, Button7 delete.
        Dim id As String = Ui.Run(Function()
                                      Dim p As props = OpenProps(Function(x) x.NavigationPage4)
                                      p.Button2.PerformClick()
                                      Dim s As ad_stors = LorbeVik.My.MyProject.Forms.ad_stors
                                      ' The form proposes the store id before saving; it is
                                      ' compared later with the saved row's stor_id.
                                      Dim n As String = s.stor_id.Text
                                      s.stor_name.Text = name
                                      s.Button3.PerformClick()
                                      Return n
                                  End Function)
        Assert.Contains("تم الحفظ", Ui.TakeShown())
        ' oto identifies the row through the rename below.
        Dim oto As Integer = CInt(Q("SELECT oto FROM stors WHERE stor_name=@p0", name))
        Assert.Equal(CInt(id), CInt(Q("SELECT stor_id FROM stors WHERE oto=@p0", oto)))
        ' Every item unit gets its opening row in the new store.
        Assert.Equal(0, CInt(Q("SELECT COUNT(*) FROM kinds_units u WHERE u.oto <= @p1 AND NOT EXISTS (SELECT 1 FROM kinds_frist_r r " &
                                "WHERE r.stor_name=@p0 AND r.k_code=u.k_code AND r.k_unit_name=u.k_unit_name)", name, lastUnit)))
        Ui.Run(Sub()
                   Dim p As props = LorbeVik.My.MyProject.Forms.props
                   ' Column 2 of stors_list holds the store name.
                   Pick(p.stors_list, 2, name)
                   p.Button3.PerformClick()
                   Dim s As ad_stors = LorbeVik.My.MyProject.Forms.ad_stors
                   Assert.Equal(name, s.stor_name.Text)
                   s.stor_name.Text = name & " 2"
                   s.Button3.PerformClick()
               End Sub)
        Assert.Equal(name & " 2", Q("SELECT stor_name FROM stors WHERE oto=@p0", oto))
        ' Confirmation boxes are answered Yes for the delete. Finally restores OK, the answer the
        ' other tests expect.
        Ui.Answer = DialogResult.Yes
        Try
            Ui.Run(Sub()
                       Dim p As props = LorbeVik.My.MyProject.Forms.props
                       Pick(p.stors_list, 2, name & " 2")
                       p.Button7.PerformClick()
                       ' The list drops the store at once, without reopening props.
                       Assert.False(p.stors_list.Items.Cast(Of ListViewItem)().Any(Function(i) i.SubItems(2).Text = name & " 2"))
                   End Sub)
        Finally
            Ui.Answer = DialogResult.OK
        End Try
        ' The stors row itself is gone.
        Assert.Equal(0, CInt(Q("SELECT COUNT(*) FROM stors WHERE oto=@p0", oto)))
        Ui.Run(Sub() LorbeVik.My.MyProject.Forms.props.Close())
    End Sub

    <Fact>
    Public Sub A_unit_is_added_edited_and_deleted_from_props()
        Session.SignIn()
        Dim name As String = Uniq("وحدة")
        ' The units' buttons are the three beside units_list: Button4 new, Button5 edit, Button6 delete.
        Ui.Run(Sub()
                   Dim p As props = OpenProps(Function(x) x.NavigationPage4)
                   p.Button4.PerformClick()
                   LorbeVik.My.MyProject.Forms.ad_units.unit_name.Text = name
                   LorbeVik.My.MyProject.Forms.ad_units.Button3.PerformClick()
                   ' The new unit shows in units_list right after saving; column 1 holds the unit
                   ' name.
                   Assert.True(p.units_list.Items.Cast(Of ListViewItem)().Any(Function(i) i.SubItems(1).Text = name))
                   Pick(p.units_list, 1, name)
                   p.Button5.PerformClick()
                   Assert.Equal(name, LorbeVik.My.MyProject.Forms.ad_units.unit_name.Text)
                   LorbeVik.My.MyProject.Forms.ad_units.unit_name.Text = name & " 2"
                   LorbeVik.My.MyProject.Forms.ad_units.Button3.PerformClick()
               End Sub)
        ' The renamed unit's oto is read by its new name, to check the delete below.
        Dim oto As Integer = CInt(Q("SELECT oto FROM units WHERE unit_name=@p0", name & " 2"))
        Ui.Answer = DialogResult.Yes
        Try
            Ui.Run(Sub()
                       Dim p As props = LorbeVik.My.MyProject.Forms.props
                       Pick(p.units_list, 1, name & " 2")
                       p.Button6.PerformClick()
                   End Sub)
        Finally
            Ui.Answer = DialogResult.OK
        End Try
        Assert.Equal(0, CInt(Q("SELECT COUNT(*) FROM units WHERE oto=@p0", oto)))
        Ui.Run(Sub() LorbeVik.My.MyProject.Forms.props.Close())
    End Sub

    <Fact>
    Public Sub A_new_user_is_refused_a_screen_whose_flag_is_off_and_admitted_to_one_whose_flag_is_on()
        Session.SignIn()
        Dim name As String = Uniq("user")
        ' The user gets only u_a06, at the plain level.
        Ui.Run(Sub() AddUser(name, "pw1", "مستخدم", "u_a06"))
        Assert.Contains("تم الحفظ", Ui.TakeShown())
        ' The ticked flag is stored as true, and an unticked one as false.
        Assert.True(CBool(Q("SELECT u_a06 FROM users WHERE U_username=@p0", name)))
        Assert.False(CBool(Q("SELECT u_a09 FROM users WHERE U_username=@p0", name)))
        Assert.True(Ui.Run(Function() LorbeVik.My.MyProject.Forms.props.users_list.Items.Cast(Of ListViewItem)().Any(Function(i) i.SubItems(1).Text = name)))
        Ui.Run(Sub() LorbeVik.My.MyProject.Forms.props.Close())

        ' The same props screen is then opened as the new user, whose flags decide what its
        ' buttons allow.
        Dim f As sign_in = Session.TrySignIn(name, "pw1")
        Assert.Equal(DialogResult.OK, f.DialogResult)
        ' Drains sign-in messages, so the refusal below is the only message read.
        Ui.TakeShown()
        Try
            Ui.Run(Sub()
                       Dim p As props = OpenProps(Function(x) x.NavigationPage5)
                       ' Users (u_a09 off): refused.
                       p.Button11.PerformClick()
                       Assert.Contains("ليس لديك صلاحية", Ui.TakeShown())
                       ' Barcode label design (u_a06 on): admitted.
                       p.Button35.PerformClick()
                       Assert.True(LorbeVik.My.MyProject.Forms.barcode_disin.Visible)
                       LorbeVik.My.MyProject.Forms.barcode_disin.Close()
                       p.Close()
                   End Sub)
        Finally
            ' Signs in as admin again, whatever happened, for later tests.
            Session.SignIn()
        End Try
    End Sub

    <Fact>
    Public Sub A_user_is_edited_and_deleted_from_props()
        Session.SignIn()
        Dim name As String = Uniq("user")
        Ui.Run(Sub() AddUser(name, "pw1", "مستخدم"))
        Ui.Run(Sub()
                   Dim p As props = LorbeVik.My.MyProject.Forms.props
                   Pick(p.users_list, 1, name)
                   ' Button12 edits the selected user in the same dialog, loaded with that user's
                   ' data.
                   p.Button12.PerformClick()
                   Dim uc As userscontrol = LorbeVik.My.MyProject.Forms.userscontrol
                   Assert.Equal(name, uc.U_username.Text)
                   uc.flag_check("u_a09").Checked = True
                   uc.Button17.PerformClick()
               End Sub)
        Assert.Contains("تم التعديل", Ui.TakeShown())
        ' The edit wrote u_a09 to the user's row.
        Assert.True(CBool(Q("SELECT u_a09 FROM users WHERE U_username=@p0", name)))
        Ui.Answer = DialogResult.Yes
        Try
            Ui.Run(Sub()
                       Dim p As props = LorbeVik.My.MyProject.Forms.props
                       Pick(p.users_list, 1, name)
                       ' Button13 deletes the selected user; the confirmation is answered Yes.
                       p.Button13.PerformClick()
                       p.Close()
                   End Sub)
        Finally
            Ui.Answer = DialogResult.OK
        End Try
        Assert.Equal(0, CInt(Q("SELECT COUNT(*) FROM users WHERE U_username=@p0", name)))
    End Sub

    <Fact>
    Public Sub A_password_changed_through_user_edit_is_accepted_at_sign_in()
        Session.SignIn()
        Dim name As String = Uniq("user")
        Ui.Run(Sub()
                   AddUser(name, "old1", "مستخدم")
                   LorbeVik.My.MyProject.Forms.props.Close()
               End Sub)
        Assert.Equal(DialogResult.OK, Session.TrySignIn(name, "old1").DialogResult)
        Try
            Ui.Run(Sub()
                       Dim u As user_edit = LorbeVik.My.MyProject.Forms.user_edit
                       ' user_in holds the name of the last sign-in, here the new user, so the
                       ' change applies to that user.
                       u.user_d.Text = LorbeVik.My.MySettings.Default.user_in
                       u.Show()
                       ' A wrong current password changes nothing.
                       u.old_p.Text = "bad"
                       u.new_p.Text = "new2"
                       u.new_p2.Text = "new2"
                       u.Button2.PerformClick()
                       Assert.Contains("كلمة المرور الحالية غير صحيحة", Ui.TakeShown())
                       u.old_p.Text = "old1"
                       ' Only the current password is corrected; the new one stays as typed.
                       u.Button2.PerformClick()
                   End Sub)
            Assert.Contains("تم تعديل كلمة المرور", Ui.TakeShown())
            ' The old password no longer signs in, and the new one does.
            Assert.NotEqual(DialogResult.OK, Session.TrySignIn(name, "old1").DialogResult)
            Assert.Equal(DialogResult.OK, Session.TrySignIn(name, "new2").DialogResult)
        Finally
            ' Drains leftover messages, so a failing admin sign-in reports only its own message.
            Ui.TakeShown()
            Session.SignIn()
        End Try
    End Sub

    <Fact>
    Public Sub User21_saves_the_voucher_settings_of_the_signed_in_user()
        Session.SignIn()
        Dim name As String = Uniq("user")
        Ui.Run(Sub()
                   AddUser(name, "pw1", "مستخدم")
                   LorbeVik.My.MyProject.Forms.props.Close()
               End Sub)
        Assert.Equal(DialogResult.OK, Session.TrySignIn(name, "pw1").DialogResult)
        Try
            Ui.Run(Sub()
                       Dim u As user21 = LorbeVik.My.MyProject.Forms.user21
                       u.uu.Text = LorbeVik.My.MySettings.Default.user_in
                       ' The global uu_ss is set to the same user as the box.
                       uu_ss = LorbeVik.My.MySettings.Default.user_in
                       u.Show()
                       ' t_Open_user21 loads the user's saved settings into the form before they
                       ' are changed.
                       u.t_Open_user21()
                       u.chk6.Checked = True
                       u.print_count.Text = "3"
                       u.ValidateChildren()
                       u.Button1.PerformClick()
                   End Sub)
            ' Both values reach the user's row, and v_chk6 shows the in-memory setting changed
            ' without a new sign-in.
            Assert.True(CBool(Q("SELECT chk6 FROM users WHERE U_username=@p0", name)))
            Assert.Equal(3, CInt(Q("SELECT print_count FROM users WHERE U_username=@p0", name)))
            Assert.True(GlobalVariables.v_chk6)
        Finally
            Session.SignIn()
        End Try
    End Sub

    <Fact>
    Public Sub The_workstations_default_store_is_kept_for_the_next_start()
        Session.SignIn()
        ' Both workstation settings are kept here and saved back in Finally, because the test
        ' changes the saved settings.
        Dim old As String = LorbeVik.My.MySettings.Default.default_stor
        Dim oldId As String = LorbeVik.My.MySettings.Default.stor_id
        ' The first store by oto and its id, read by two queries with the same ordering.
        Dim stor As String = Q("SELECT TOP 1 stor_name FROM stors ORDER BY oto").ToString
        Dim storId As String = Q("SELECT TOP 1 stor_id FROM stors ORDER BY oto").ToString
        Try
            Ui.Run(Sub()
                       Main().m_default_s_b.PerformClick()
                       LorbeVik.My.MyProject.Forms.default_s_b.stor_name.Text = stor
                       LorbeVik.My.MyProject.Forms.default_s_b.Button10.PerformClick()
                   End Sub)
            ' Reload rereads the saved values, so the asserts check what default_s_b saved and not
            ' only what it set in memory.
            LorbeVik.My.MySettings.Default.Reload()
            Assert.Equal(stor, LorbeVik.My.MySettings.Default.default_stor)
            Assert.Equal(storId, LorbeVik.My.MySettings.Default.stor_id)
            ' Reopening the form shows the saved store.
            Assert.Equal(stor, Ui.Run(Function()
                                          Main().m_default_s_b.PerformClick()
                                          Dim s As String = LorbeVik.My.MyProject.Forms.default_s_b.stor_name.Text
                                          LorbeVik.My.MyProject.Forms.default_s_b.Close()
                                          Return s
                                      End Function))
        Finally
            LorbeVik.My.MySettings.Default.default_stor = old
            LorbeVik.My.MySettings.Default.stor_id = oldId
            LorbeVik.My.MySettings.Default.Save()
        End Try
    End Sub

    <Fact>
    Public Sub An_issue_type_with_a_main_and_a_sub_purpose_is_added_edited_and_deleted()
        Session.SignIn()
        Dim main_sap As String = Uniq("غرض")
        Ui.Run(Sub()
                   Dim p As props = OpenProps(Function(x) x.NavigationPage6)
                   ' Button32 adds a type; kind, main purpose and sub purpose are then typed into
                   ' the aspap form.
                   p.Button32.PerformClick()
                   Dim a As aspap = LorbeVik.My.MyProject.Forms.aspap
                   a.kind.Text = "صرف"
                   a.main_sap.Text = main_sap
                   a.sub_sap.Text = "فرعي"
                   a.Button2.PerformClick()
                   ' AspapTree nests the kind, then the main purpose, then the sub purpose.
                   Dim kindNode As TreeNode = p.AspapTree.Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = "صرف")
                   Dim mainNode As TreeNode = kindNode.Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = main_sap)
                   Assert.Equal("فرعي", mainNode.Nodes(0).Text)
               End Sub)
        Assert.Contains("تم الحفظ", Ui.TakeShown())
        ' oto follows the row through the edit and the delete.
        Dim oto As Integer = CInt(Q("SELECT oto FROM aspap WHERE main_sap=@p0 AND kind=N'صرف' AND sub_sap=N'فرعي'", main_sap))
        Ui.Run(Sub()
                   Dim p As props = LorbeVik.My.MyProject.Forms.props
                   ' Column 2 of ListAspap holds the main purpose. Button25 edits the selected row
                   ' and Button24 deletes it.
                   Pick(p.ListAspap, 2, main_sap)
                   p.Button25.PerformClick()
                   LorbeVik.My.MyProject.Forms.aspap.sub_sap.Text = "فرعي 2"
                   LorbeVik.My.MyProject.Forms.aspap.Button2.PerformClick()
               End Sub)
        Assert.Equal("فرعي 2", Q("SELECT sub_sap FROM aspap WHERE oto=@p0", oto))
        Ui.Answer = DialogResult.Yes
        Try
            Ui.Run(Sub()
                       Dim p As props = LorbeVik.My.MyProject.Forms.props
                       Pick(p.ListAspap, 2, main_sap)
                       p.Button24.PerformClick()
                       p.Close()
                   End Sub)
        Finally
            Ui.Answer = DialogResult.OK
        End Try
        Assert.Equal(0, CInt(Q("SELECT COUNT(*) FROM aspap WHERE oto=@p0", oto)))
    End Sub

    <Fact>
    Public Sub A_cost_centre_and_its_sub_centre_are_added_and_the_sub_centre_deleted()
        Session.SignIn()
        Dim main_ws As String = Uniq("مشروع")
        Dim sub_ws As String = Uniq("موقع")
        ' Yes answers the delete confirmation inside the single Run below.
        Ui.Answer = DialogResult.Yes
        Try
            Ui.Run(Sub()
                       Dim p As props = OpenProps(Function(x) x.NavigationPage2)
                       ' The tree is the one TreeView inside TreeList1; Single throws if there is
                       ' not exactly one.
                       Dim tree As TreeView = p.TreeList1.Controls.OfType(Of TreeView)().Single()
                       ' toolStripMenuItem0 starts a top-level centre, and ToolStripMenuItem1 a
                       ' sub centre under the selected node.
                       p.toolStripMenuItem0.PerformClick()
                       p.w_s.Text = main_ws
                       p.Button20.PerformClick()
                       tree.SelectedNode = tree.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = main_ws)
                       p.ToolStripMenuItem1.PerformClick()
                       p.w_s.Text = sub_ws
                       ' The path is built before saving as parent, " / ", then child.
                       Assert.Equal(main_ws & " / " & sub_ws, p.full_path.Text)
                       p.Button20.PerformClick()
                       Dim mainNode As TreeNode = tree.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = main_ws)
                       Assert.Equal(sub_ws, mainNode.Nodes(0).Text)
                       ' Choosing the sub centre and deleting it takes it off the tree.
                       tree.SelectedNode = mainNode.Nodes(0)
                       ' This item loads the selected node into w_s before the delete button acts
                       ' on it.
                       p.اختيارالمجلدToolStripMenuItem.PerformClick()
                       Assert.Equal(sub_ws, p.w_s.Text)
                       p.Button19.PerformClick()
                       ' After the delete, the main centre has no child nodes left.
                       Assert.Equal(0, tree.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = main_ws).Nodes.Count)
                       p.Close()
                   End Sub)
        Finally
            Ui.Answer = DialogResult.OK
        End Try
        ' The sub row stays in w_s_kind with p_id pointing at the main row and full_path kept, and
        ' dell is true. So this delete marks the row rather than removing it.
        Dim mainId As Integer = CInt(Q("SELECT id FROM w_s_kind WHERE w_s=@p0", main_ws))
        Assert.Equal(mainId, CInt(Q("SELECT p_id FROM w_s_kind WHERE w_s=@p0", sub_ws)))
        Assert.Equal(main_ws & " / " & sub_ws, Q("SELECT full_path FROM w_s_kind WHERE w_s=@p0", sub_ws))
        Assert.True(CBool(Q("SELECT dell FROM w_s_kind WHERE w_s=@p0", sub_ws)))
    End Sub

    <Fact>
    Public Sub A_print_layout_added_in_inv_kind_f_is_offered_by_user21()
        Session.SignIn()
        Dim name As String = Uniq("نموذج صرف")
        Dim offered As Boolean = Ui.Run(Function()
                                            Dim u As user21 = LorbeVik.My.MyProject.Forms.user21
                                            u.Show()
                                            ' Button4 opens inv_kind_f. There, Button3 starts a
                                            ' new layout and Button2 saves it.
                                            u.Button4.PerformClick()
                                            Dim f As inv_kind_f = LorbeVik.My.MyProject.Forms.inv_kind_f
                                            f.Button3.PerformClick()
                                            f.kind.Text = "سند صرف مواد"
                                            f.k_name.Text = name
                                            f.Button2.PerformClick()
                                            f.Close()
                                            u.Close()
                                            ' The closed form was disposed, so My.Forms gives a
                                            ' new user21 that loads its list of layouts again.
                                            u = LorbeVik.My.MyProject.Forms.user21
                                            u.Show()
                                            ' GetItemText compares the text shown for each item,
                                            ' whatever the items themselves are.
                                            Dim r As Boolean = u.inv_s_kind.Items.Cast(Of Object)().Any(Function(i) u.inv_s_kind.GetItemText(i) = name)
                                            u.Close()
                                            Return r
                                        End Function)
        Assert.Contains("تم الحفظ", Ui.TakeShown())
        Assert.Equal("سند صرف مواد", Q("SELECT kind FROM inv_kind WHERE k_name=@p0", name))
        Assert.True(offered)
        Ui.Answer = DialogResult.Yes
        Try
            Ui.Run(Sub()
                       Dim f As inv_kind_f = LorbeVik.My.MyProject.Forms.inv_kind_f
                       f.Show()
                       ' Column 2 holds the layout name; Button4 deletes the selected row.
                       Pick(f.ListView1, 2, name)
                       f.Button4.PerformClick()
                       f.Close()
                   End Sub)
        Finally
            Ui.Answer = DialogResult.OK
        End Try
        Assert.Equal(0, CInt(Q("SELECT COUNT(*) FROM inv_kind WHERE k_name=@p0", name)))
    End Sub

    <Fact>
    Public Sub The_folder_buttons_fill_the_item_image_and_backup_paths()
        Session.SignIn()
        Ui.Run(Sub()
                   Dim p As props = OpenProps(Function(x) x.NavigationPage3)
                   ' The boxes are emptied, so any path found below was written by the buttons.
                   p.img_path.Text = ""
                   p.bak.Text = ""
                   p.Button16.PerformClick()
                   p.Button18.PerformClick()
                   ' The folder the dialog closes on (under Mono, the desktop root's).
                   Assert.True(IO.Directory.Exists(p.img_path.Text))
                   Assert.True(IO.Directory.Exists(p.bak.Text))
                   p.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub A_new_user_opens_only_the_current_year_and_a_taken_name_is_refused()
        Session.SignIn()
        Dim name As String = Uniq("user")
        Ui.Run(Sub() AddUser(name, "pw1", "مستخدم"))
        ' yr_list holds just the current year, as text.
        Assert.Equal(CStr(Year(Date.Today)), Q("SELECT yr_list FROM users WHERE U_username=@p0", name))
        ' The same name again is refused and nothing is written.
        Ui.Run(Sub() AddUser(name, "pw2", "مستخدم"))
        Assert.Contains("اسم المستخدم موجود مسبقا", Ui.TakeShown())
        ' There is still only one row for the name.
        Assert.Equal(1, CInt(Q("SELECT COUNT(*) FROM users WHERE U_username=@p0", name)))
        Ui.Run(Sub() LorbeVik.My.MyProject.Forms.props.Close())
        ' Last year is refused at sign-in, this year admitted.
        Dim lastYear As sign_in = Ui.Run(Function()
                                             Dim f As New sign_in
                                             f.Show()
                                             f.u_name.Text = name
                                             f.u_pass.Text = "pw1"
                                             ' yr chooses the year to open; last year is not in
                                             ' this user's yr_list.
                                             f.yr.Text = CStr(Year(Date.Today) - 1)
                                             f.Button1.PerformClick()
                                             Return f
                                         End Function)
        Assert.NotEqual(DialogResult.OK, lastYear.DialogResult)
        Assert.Contains("ليس لديك صلاحية لفتح العام", Ui.TakeShown())
        ' The refused form stays open, so it is closed here.
        Ui.Run(Sub() lastYear.Close())
        Try
            Assert.Equal(DialogResult.OK, Session.TrySignIn(name, "pw1").DialogResult)
        Finally
            Session.SignIn()
        End Try
    End Sub

    <Fact>
    Public Sub The_custody_issue_types_are_neither_edited_nor_deleted()
        Session.SignIn()
        Ui.TakeShown()
        Ui.Answer = DialogResult.Yes
        Try
            Ui.Run(Sub()
                       Dim p As props = OpenProps(Function(x) x.NavigationPage6)
                       ' Both custody types are tried for both edit and delete.
                       For Each kind As String In {"عهده", "إرجاع عهده"}
                           Pick(p.ListAspap, 2, kind)
                           p.Button25.PerformClick()
                           Assert.Contains("لا يمكن التعديل عليه", Ui.TakeShown())
                           ' The edit form is not shown for these types.
                           Assert.False(LorbeVik.My.MyProject.Forms.aspap.Visible)
                           p.Button24.PerformClick()
                           Assert.Contains("لا يمكن حذفه", Ui.TakeShown())
                       Next
                       p.Close()
                   End Sub)
        Finally
            Ui.Answer = DialogResult.OK
        End Try
        ' Exactly two rows with those names remain.
        Assert.Equal(2, CInt(Q("SELECT COUNT(*) FROM aspap WHERE main_sap IN (N'عهده', N'إرجاع عهده')")))
    End Sub

    <Fact>
    Public Sub The_logo_picked_in_props_is_saved_for_the_reports_and_cleared()
        Session.SignIn()
        ' The old logo value, written back in Finally.
        Dim old As Object = Q("SELECT logo FROM prop")
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "lorbevik-logo")
        ' The picture sits in a subfolder, picked, so the folder opened first holds no picture,
        ' only that subfolder.
        Dim file As String = IO.Path.Combine(folder, "picked", "logo.png")
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(file))
        ' A blank 8 by 8 bitmap saved as PNG is enough for the picture box to load.
        Using b As New Drawing.Bitmap(8, 8)
            b.Save(file, Drawing.Imaging.ImageFormat.Png)
        End Using
        Try
            Ui.Run(Sub()
                       Dim p As props = OpenProps(Function(x) x.NavigationPage1)
                       ' The file dialog is filled as a person does: a folder typed and opened (Mono's dialog may
                       ' start on a desktop folder this machine lacks, and refuses a file there), then the name. The
                       ' folder holds no picture: Mono's dialog draws thumbnails on a thread that outlives it.
                       Ui.OnModal = Sub(d)
                                        ' part reads a private field of the FileDialog instance
                                        ' p.ofd by name; these field names belong to Mono's
                                        ' dialog.
                                        Dim part = Function(n As String) GetType(FileDialog).GetField(n, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(p.ofd)
                                        ' First the folder is typed and opened, then the full file
                                        ' path, which the dialog accepts.
                                        For Each typed As String In {folder, file}
                                            CType(part("fileNameComboBox"), ComboBox).Text = typed
                                            CType(part("openSaveButton"), Button).PerformClick()
                                        Next
                                    End Sub
                       p.Button14.PerformClick()
                       ' Cleared at once so later modal forms are not handled as the file dialog;
                       ' Finally clears it again on failure.
                       Ui.OnModal = Nothing
                       ' The chosen path shows in the box and the picture is loaded.
                       Assert.Equal(file, p.Txte_image.Text)
                       Assert.NotNull(p.Pic1.Image)
                       p.Button1.PerformClick()
                   End Sub)
            Assert.Equal(file, Q("SELECT logo FROM prop"))
            ' A new sign-in puts the saved path in logopath.
            Session.SignIn()
            Assert.Equal(file, GlobalVariables.logopath)
            Ui.Run(Sub()
                       Dim p As props = OpenProps(Function(x) x.NavigationPage1)
                       ' Button15 clears the path and the picture, and Button1 then saves the
                       ' empty path.
                       p.Button15.PerformClick()
                       Assert.Equal("", p.Txte_image.Text)
                       Assert.Null(p.Pic1.Image)
                       p.Button1.PerformClick()
                   End Sub)
            Assert.Equal("", Q("SELECT logo FROM prop"))
        Finally
            Ui.OnModal = Nothing
            Q("UPDATE prop SET logo=@p0", old)
            Ui.Run(Sub() LorbeVik.My.MyProject.Forms.props.Close())
        End Try
    End Sub

    <Fact>
    Public Sub The_item_images_folder_chosen_in_props_is_saved()
        Session.SignIn()
        Dim old As Object = Q("SELECT img_path FROM prop")
        Try
            Dim folder As String = Ui.Run(Function()
                                              Dim p As props = OpenProps(Function(x) x.NavigationPage3)
                                              p.Button16.PerformClick()
                                              Dim chosen As String = p.img_path.Text
                                              p.Button1.PerformClick()
                                              Return chosen
                                          End Function)
            ' The chosen folder differs from the stored one, so the save is seen to change it.
            Assert.NotEqual(CStr(old), folder)
            Assert.Equal(folder, Q("SELECT img_path FROM prop"))
            ' Reopening props shows the saved folder.
            Assert.Equal(folder, Ui.Run(Function() OpenProps(Function(x) x.NavigationPage3).img_path.Text))
        Finally
            Q("UPDATE prop SET img_path=@p0", old)
            Ui.Run(Sub() LorbeVik.My.MyProject.Forms.props.Close())
        End Try
    End Sub

    ''' <summary>A control and all the controls inside it.</summary>
    Private Shared Function AllControls(c As Control) As IEnumerable(Of Control)
        ' Recursive and depth first: the control itself comes first, then each child's own list.
        Return {c}.Concat(c.Controls.Cast(Of Control)().SelectMany(AddressOf AllControls))
    End Function

    <Fact>
    Public Sub Every_box_of_the_accounts_settings_shows_its_text()
        Session.SignIn()
        Ui.Run(Sub()
                   Main().m_all_edahat.PerformClick()
                   Dim f As all_edahat = LorbeVik.My.MyProject.Forms.all_edahat
                   ' A text box whose text colour and back colour have equal ARGB values shows no
                   ' readable text; the names of such boxes are collected.
                   Dim unreadable = AllControls(f).OfType(Of TextBox)().Where(Function(b) b.ForeColor.ToArgb() = b.BackColor.ToArgb()).Select(Function(b) b.Name)
                   ' An empty join means none was found, and a failure lists the names of the
                   ' unreadable boxes.
                   Assert.Equal("", String.Join(" ", unreadable))
                   f.Close()
               End Sub)
    End Sub

End Class
