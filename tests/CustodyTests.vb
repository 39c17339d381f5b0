''' <summary>
''' Employees and custody (issue #13): departments and sections (edarat, aksam) and employees (emplo) from
''' props as the menu opens it; an employee's opening custody (ohd); custody issued and returned from the
''' custody screen (all_f_ohd) through the issue and addition vouchers; the movements listed and the three
''' reports previewed (emplo_move, emplo_safi, report_01_oh).
''' </summary>
Public Class CustodyTests

    ''' <summary>
    ''' One generator is shared by every instance of the class, so each instance's Tag is drawn from
    ''' a single sequence instead of a newly created one.
    ''' </summary>
    Private Shared ReadOnly Rnd As New Random()
    ''' <summary>
    ''' Six-digit number from 100000 to 999998 (the upper bound of Next is exclusive); xUnit makes a
    ''' new instance for each test, so each test gets its own Tag. Rows, names, codes and user names
    ''' built from it do not clash with other tests. For example, Tag "123456" gives store id
    ''' 423456, item code "71123456", barcode "81123456" and employee number "9123456".
    ''' </summary>
    Private ReadOnly Tag As String = Rnd.Next(100000, 999999).ToString()

    ''' <summary>
    ''' Runs one statement on its own connection to the program's configured database and returns
    ''' ExecuteScalar's result: the first column of the first row, or Nothing when the statement
    ''' returns no rows (as INSERT and UPDATE do). Callers cast that result with CInt or CDec.
    ''' </summary>
    Private Shared Function Q(sql As String, ParamArray args() As Object) As Object
        Using c As New SqlConnection(LorbeVik.My.MySettings.Default.stor1ConnectionString), cmd As New SqlCommand(sql, c)
            c.Open()
            ' Parameters are named by position: args(0) binds to @p0 and args(1) to @p1. A
            ' statement can use @p0 twice while passing the value only once.
            For i As Integer = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Opens a screen from the main menu, as a person does, and returns it.</summary>
    Private Shared Function Menu(Of T As Form)(item As String) As T
        ' Reuses the main window kept in GlobalVariables.g_mainform. A new one is created and
        ' shown only when none exists or the stored one was disposed.
        Dim main As mainform = GlobalVariables.g_mainform
        If main Is Nothing OrElse main.IsDisposed Then
            main = New mainform
            GlobalVariables.g_mainform = main
            main.Show()
        End If
        ' Only second-level items are searched, meaning the drop-down items of each top-level
        ' menu. Single throws if the name is missing or appears twice. PerformClick runs the same
        ' handler as a user's click.
        main.MenuStrip1.Items.OfType(Of ToolStripMenuItem)().SelectMany(Function(g) g.DropDownItems.OfType(Of ToolStripMenuItem)()).
            Single(Function(m) m.Name = item).PerformClick()
        ' After the click, exactly one MDI child of type T must be open. A window of that type
        ' left over from an earlier step makes Single throw, which is why each test ends with
        ' CloseAll.
        Return main.MdiChildren.OfType(Of T)().Single()
    End Function

    ''' <summary>A new voucher of the kind, as the issue &amp; addition list's new button opens it.</summary>
    Private Shared Function NewVoucher(Of T As Form)(kind As String) As T
        ' Opens the issue and addition list from the menu, sets the voucher kind on it, and uses
        ' its new button to open the voucher.
        Dim list = Menu(Of all_f_sale)("m_all_f_sale")
        list.g_kind0.EditValue = kind
        list.Button3.PerformClick()
        ' The list is closed before the lookup, and the voucher it opened stays open. The caller's
        ' T is a different form type from the list, so Single finds only the voucher.
        list.Close()
        Return GlobalVariables.g_mainform.MdiChildren.OfType(Of T)().Single()
    End Function

    ''' <summary>
    ''' Closes MDI children, report previews and the kind_in picker, but not the main window, which
    ''' has no MdiParent.
    ''' </summary>
    Private Shared Sub CloseAll()
        For Each f In Application.OpenForms.OfType(Of Form)().Where(Function(x) x.MdiParent IsNot Nothing OrElse
                TypeOf x Is DevExpress.XtraReports.UI.ReportPreviewForm OrElse TypeOf x Is kind_in).ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>The texts the last preview of report R drew; the preview is closed.</summary>
    Private Shared Function Printed(Of R)() As String
        ' Last throws when no preview of report R is open. If earlier previews of the same report
        ' are still open, the most recently opened one is used.
        Dim p = Application.OpenForms.OfType(Of DevExpress.XtraReports.UI.ReportPreviewForm)().Last(Function(f) TypeOf f.Report Is R)
        ' The drawn texts are joined with " | ", the separator the assertions rely on to match
        ' neighbouring cells, as in "حبة | 3.000 | 21.000".
        Dim s As String = String.Join(" | ", p.DrawnText)
        p.Close()
        Return s
    End Function

    ''' <summary>props, opened from the menu, on its page of departments, sections and employees.</summary>
    Private Shared Function Employees() As props
        Dim p = Menu(Of props)("m_props")
        ' NavigationPage8 is the page that holds the department, section and employee lists and
        ' their buttons.
        p.NavigationPane1.SelectedPage = p.NavigationPage8
        Return p
    End Function

    ''' <summary>The employee's opening custody, as the employees page of props opens it (a fresh window).</summary>
    Private Shared Function OpenCustody(nom As String) As ohd
        Dim p = Employees()
        ' The employee list is refilled first, so employees inserted directly into the database by
        ' the test appear in it.
        p.emplo_list_fill()
        ' The third column (SubItems(2)) holds the employee number. Single requires exactly one
        ' row with this number.
        p.emplo_list.Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems(2).Text = nom).Selected = True
        ' Setting a My.Forms default instance to Nothing disposes the existing form. The form
        ' Button33 opens, read back through the same property on the next line, is therefore a new
        ' one.
        LorbeVik.My.MyProject.Forms.ohd = Nothing   ' an earlier custody window, closed
        p.Button33.PerformClick()
        Return LorbeVik.My.MyProject.Forms.ohd
    End Function

    ' ---------------------------------------------------------------- departments, sections, employees (props)

    <Fact>
    Public Sub Department_is_added_and_renamed_from_props()
        ' Signs in with the default user; the restricted-user tests switch back to that user in
        ' their Finally blocks.
        Session.SignIn()
        Ui.Run(Sub()
                   Dim p = Employees()
                   ' Button28 opens the department form in the "new" state, with its number
                   ' already filled in.
                   p.Button28.PerformClick()
                   Dim f = LorbeVik.My.MyProject.Forms.edarat
                   Assert.Equal("new", f.hala.Text)
                   Assert.NotEqual("", f.e_nom.Text)
                   f.e_name.Text = "إدارة " & Tag
                   ' The result is discarded so that the next TakeShown holds only the messages
                   ' raised by the save.
                   Ui.TakeShown()
                   f.Button2.PerformClick()
                   Assert.Contains("تم الحفظ", Ui.TakeShown())
                   ' The second column holds the department name; the new row must appear exactly
                   ' once.
                   Dim item = p.edarat_list.Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems(1).Text = "إدارة " & Tag)
                   item.Selected = True
                   ' Button27 opens the same form for the selected row in the "edit" state, loaded
                   ' with that row's name.
                   p.Button27.PerformClick()
                   f = LorbeVik.My.MyProject.Forms.edarat
                   Assert.Equal("edit", f.hala.Text)
                   Assert.Equal("إدارة " & Tag, f.e_name.Text)
                   f.e_name.Text = "إدارة المخازن " & Tag
                   f.Button2.PerformClick()
                   Assert.Contains("تم التعديل", Ui.TakeShown())
                   Assert.Contains(p.edarat_list.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems(1).Text = "إدارة المخازن " & Tag)
                   CloseAll()
               End Sub)
        ' Checking both names after the UI run shows the rename updated the existing row: the new
        ' name appears once and the old name is gone, instead of a second row being inserted.
        Assert.Equal(1, CInt(Q("SELECT COUNT(*) FROM edarat WHERE e_name = @p0", "إدارة المخازن " & Tag)))
        Assert.Equal(0, CInt(Q("SELECT COUNT(*) FROM edarat WHERE e_name = @p0", "إدارة " & Tag)))
    End Sub

    <Fact>
    Public Sub Section_is_added_and_renamed_from_props()
        Session.SignIn()
        Ui.Run(Sub()
                   Dim p = Employees()
                   ' Button31 opens the section form, the counterpart of Button28 for departments;
                   ' its number is prefilled in the "new" state.
                   p.Button31.PerformClick()
                   Dim f = LorbeVik.My.MyProject.Forms.aksam
                   Assert.Equal("new", f.hala.Text)
                   Assert.NotEqual("", f.k_nom.Text)
                   f.k_name.Text = "قسم " & Tag
                   f.ext.Text = "Q" & Tag
                   Ui.TakeShown()
                   f.Button2.PerformClick()
                   Assert.Contains("تم الحفظ", Ui.TakeShown())
                   p.aksam_list.Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems(1).Text = "قسم " & Tag).Selected = True
                   p.Button30.PerformClick()
                   f = LorbeVik.My.MyProject.Forms.aksam
                   Assert.Equal("edit", f.hala.Text)
                   Assert.Equal("قسم " & Tag, f.k_name.Text)
                   Assert.Equal("Q" & Tag, f.ext.Text)
                   f.k_name.Text = "قسم العهد " & Tag
                   f.Button2.PerformClick()
                   Assert.Contains("تم التعديل", Ui.TakeShown())
                   CloseAll()
               End Sub)
        Assert.Equal(1, CInt(Q("SELECT COUNT(*) FROM aksam WHERE k_name = @p0", "قسم العهد " & Tag)))
        Assert.Equal(0, CInt(Q("SELECT COUNT(*) FROM aksam WHERE k_name = @p0", "قسم " & Tag)))
        ' ext was entered only when the section was added, so this shows that the rename left the
        ' field unchanged.
        Assert.Equal("Q" & Tag, Q("SELECT ext FROM aksam WHERE k_name = @p0", "قسم العهد " & Tag))
    End Sub

    <Fact>
    Public Sub Employee_is_added_from_props_with_department_and_section()
        Session.SignIn()
        ' The department and section are inserted directly, with Tag as their numbers, so their
        ' names can be typed into the employee form's boxes.
        Q("INSERT INTO edarat (e_nom, e_name) VALUES (@p0, @p1)", Tag, "إدارة " & Tag)
        Q("INSERT INTO aksam (k_nom, k_name) VALUES (@p0, @p1)", Tag, "قسم " & Tag)
        Dim nom As String = Nothing
        Ui.Run(Sub()
                   Dim p = Employees()
                   p.Button8.PerformClick()
                   Dim f = LorbeVik.My.MyProject.Forms.emplo
                   Assert.Equal("new", f.hala.Text)
                   ' The employee number is the one the form generates itself. It is captured for
                   ' the list and database checks, which run outside the lambda.
                   nom = f.u_nom.Text
                   Assert.True(IsNumeric(nom))
                   f.u_name.Text = "موظف " & Tag
                   f.edara.Text = "إدارة " & Tag
                   f.kesm_name.Text = "قسم " & Tag
                   f.jawal.Text = "0500" & Tag
                   Ui.TakeShown()
                   f.Button2.PerformClick()
                   Assert.Contains("تم الحفظ", Ui.TakeShown())
                   ' The new row must show the name in column 1 and the generated number in column
                   ' 2.
                   Assert.Contains(p.emplo_list.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems(1).Text = "موظف " & Tag AndAlso i.SubItems(2).Text = nom)
                   CloseAll()
               End Sub)
        ' The table checked is hikal, and the department is read from the row that matches the
        ' name, number and section together.
        Assert.Equal("إدارة " & Tag, Q("SELECT edara FROM hikal WHERE emplo_name = @p0 AND u_nom = @p1 AND kesm_name = @p2", "موظف " & Tag, nom, "قسم " & Tag))
    End Sub

    <Fact>
    Public Sub A_plain_user_without_the_employee_add_flag_is_refused()
        ' A plain user with u_oh_add set to 0, while u_oh_edit is 1. yr_list holds the current
        ' year so that the sign-in succeeds.
        Q("INSERT INTO users (U_username, U_password, u_level, u_oh_add, u_oh_edit, u_oh_rep, yr_list) VALUES (@p0, 'p', N'مستخدم', 0, 1, 0, @p1)",
          "u" & Tag, Date.Today.Year.ToString)
        ' Everything after this line runs as the restricted user; the Finally block signs the
        ' default user back in, so later tests are not affected.
        Assert.Equal(DialogResult.OK, Session.TrySignIn("u" & Tag, "p").DialogResult)
        Try
            Ui.Run(Sub()
                       Ui.TakeShown()
                       Dim p = Employees()
                       p.Button8.PerformClick()
                       Assert.Contains("ليس لديك صلاحية", Ui.TakeShown())
                       ' The refusal must leave no employee form visible, not merely show the
                       ' message.
                       Assert.DoesNotContain(Application.OpenForms.OfType(Of emplo)(), Function(f) f.Visible)
                       CloseAll()
                   End Sub)
        Finally
            Session.SignIn()
        End Try
    End Sub

    ' ---------------------------------------------------------------- opening custody (ohd)

    ''' <summary>A store, two items with 10 in it (code 7n Tag, barcode 8n Tag), and an employee (number
    ''' 9 Tag, id_ky the number as emplo writes it); returns the employee's number.</summary>
    Private Function Setup() As String
        ' The store id 300000 + Tag and the store name are unique to this Tag, so the balances
        ' read later include only this test's movements.
        Q("INSERT INTO stors (stor_id, stor_name) VALUES (@p0, @p1)", 300000 + CInt(Tag), "مخزن العهد " & Tag)
        For n = 1 To 2
            ' Two items, "71"&Tag and "72"&Tag, each with one unit. The barcodes are "81"&Tag and
            ' "82"&Tag, the purchase cost is 5 and the price is 7.
            Q("INSERT INTO kinds (k_code, k_name, k_nosale, stopk, kham02, tax, k_tax_valu, Txte_image) VALUES (@p0, @p1, 0, 0, 0, 0, 0, '')", "7" & n & Tag, "عهدة " & n & Tag)
            Q("INSERT INTO kinds_units (k_code, k_unit_nom, k_unit_name, k_unit_barcode, k_uint_puy, k_unit_price1, k_khasm) VALUES (@p0, 1, N'حبة', @p1, 5, 7, 0)", "7" & n & Tag, "8" & n & Tag)
            ' Opening balance of 10 per item in the test store, dated three days back, in the
            ' current year and the configured branch.
            Q("INSERT INTO kinds_frist_r (k_code, k_unit_nom, k_unit_name, stor_name, first_count, raseed_date, yr, branch_id) VALUES (@p0, 1, N'حبة', @p1, 10, @p2, @p3, @p4)",
              "7" & n & Tag, "مخزن العهد " & Tag, Date.Today.AddDays(-3), Date.Today.Year, GlobalVariables.c_Branch_Id)
        Next
        ' @p0 fills both u_nom and id_ky, so the employee's id_ky equals the employee number.
        Q("INSERT INTO hikal (u_nom, emplo_name, edara, kesm_name, id_ky) VALUES (@p0, @p1, N'الإدارة', N'القسم', @p0)", "9" & Tag, "موظف " & Tag)
        Return "9" & Tag
    End Function

    <Fact>
    Public Sub Opening_custody_is_recorded_for_the_employee_chosen_in_props()
        Session.SignIn()
        Dim nom = Setup()
        Ui.Run(Sub()
                   Dim p = Employees()
                   Ui.TakeShown()
                   ' Button33 is clicked with no employee selected; it must refuse and open
                   ' nothing.
                   p.Button33.PerformClick()
                   Assert.Contains("يرجى اختيار موظف", Ui.TakeShown())
                   p.emplo_list_fill()
                   p.emplo_list.Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems(2).Text = nom).Selected = True
                   p.Button33.PerformClick()
                   Dim f = LorbeVik.My.MyProject.Forms.ohd
                   Assert.True(f.Visible)
                   Assert.Equal(nom, f.u_nom.Text)
                   Assert.Equal("موظف " & Tag, f.emplo_name.Text)
                   f.stor_name.Text = "مخزن العهد " & Tag
                   f.stor_id.Text = (300000 + CInt(Tag)).ToString
                   f.ChkB1.Checked = False
                   f.k_n_nom.Text = "81" & Tag
                   ' leave_code turns the barcode typed into k_n_nom into the item code shown in
                   ' k_n_nom0: "81"&Tag resolves to "71"&Tag.
                   f.leave_code()
                   Assert.Equal("71" & Tag, f.k_n_nom0.Text)
                   ' Two lines at price 7: 3 × 7 = 21 and 2 × 7 = 14, which give the voucher total
                   ' of 35 checked below.
                   f.countt.Text = "3"
                   f.Button1.PerformClick()
                   f.k_n_nom.Text = "82" & Tag
                   f.leave_code()
                   f.countt.Text = "2"
                   f.Button1.PerformClick()
                   Assert.Equal(2, f.dg.RowCount)
                   ' A line's options confirmed with the cost box empty keep the line's cost.
                   Dim cost = f.dg.Rows(0).Cells("sf_cost").Value
                   Dim serial = GlobalVariables.u_use_serial
                   ' u_use_serial is switched on for the Button15 step only. The handler empties
                   ' the cost box of the kind_prop dialog when it opens, and both the flag and the
                   ' handler are restored in Finally, even if the click throws.
                   GlobalVariables.u_use_serial = True
                   Ui.OnModal = Sub(d) If TypeOf d Is kind_prop Then CType(d, kind_prop).cost.Text = ""
                   Try
                       f.dg.Rows(0).Selected = True
                       f.Button15.PerformClick()
                   Finally
                       Ui.OnModal = Nothing
                       GlobalVariables.u_use_serial = serial
                   End Try
                   Assert.Equal(cost, f.dg.Rows(0).Cells("sf_cost").Value)
                   Ui.TakeShown()
                   f.Button4.PerformClick()
                   Assert.Contains("تم حفظ السند بنجاح", Ui.TakeShown())
                   Assert.Equal("view", f.hala.Text)
                   f.Button5.PerformClick()
                   ' The printed voucher must show both lines with their quantities and values,
                   ' and the total 21 + 14 = 35.
                   Dim voucher = Printed(Of inv_netaq)()
                   Assert.Contains("حبة | 3.000 | 21.000 | 2 | حبة | 2.000 | 14.000", voucher)
                   Assert.Contains("المجموع : | 35.000", voucher)
                   CloseAll()
               End Sub)
        ' Opening custody lines are stored in sf_ohd, with both fs_code and id_ky set to the
        ' employee number. The sum is 3 + 2 = 5.
        Assert.Equal(5D, CDec(Q("SELECT SUM(sf_count) FROM sf_ohd WHERE id_ky = @p0 AND fs_code = @p0", nom)))
        ' Saving also writes the total at price 7 to the employee's hikal row: 21 + 14 = 35.
        Assert.Equal(35D, CDec(Q("SELECT fs_total FROM hikal WHERE u_nom = @p0", nom)))
        Assert.Equal("افتتاحي", Q("SELECT sx FROM all_emplo_main WHERE emplo_u_nom = @p0", nom))
    End Sub

    <Fact>
    Public Sub Opening_custody_line_deleted_before_saving_is_not_saved()
        Session.SignIn()
        Dim nom = Setup()
        Ui.Run(Sub()
                   Dim f = OpenCustody(nom)
                   f.stor_name.Text = "مخزن العهد " & Tag
                   f.stor_id.Text = (300000 + CInt(Tag)).ToString
                   f.ChkB1.Checked = False
                   ' Two lines of 3 each: one from barcode "81"&Tag and one from "82"&Tag.
                   For Each line In {"81", "82"}
                       f.k_n_nom.Text = line & Tag
                       f.leave_code()
                       f.countt.Text = "3"
                       f.Button1.PerformClick()
                   Next
                   ' The existing selection is cleared so that only the second row is selected
                   ' when Button14 deletes the selected rows.
                   f.dg.ClearSelection()
                   f.dg.Rows(1).Selected = True
                   f.Button14.PerformClick()
                   Assert.Equal(1, f.dg.RowCount)
                   f.Button4.PerformClick()
                   CloseAll()
                   ' Disposes the ohd default instance, so the next OpenCustody starts with a
                   ' fresh window.
                   LorbeVik.My.MyProject.Forms.ohd = Nothing
               End Sub)
        ' Only the remaining line's 3 is stored; the deleted line's 3 is not.
        Assert.Equal(3D, CDec(Q("SELECT SUM(sf_count) FROM sf_ohd WHERE id_ky = @p0 AND fs_code = @p0", nom)))
    End Sub

    ' ---------------------------------------------------------------- custody movements (all_f_ohd)

    ''' <summary>Chooses the employee in the picker that btn_k opens (emplo_in), searching by number, as a
    ''' person does; the custody screen shows the employee chosen.</summary>
    Private Shared Sub PickEmployee(f As all_f_ohd, nom As String, name As String)
        ' The handler acts only on an emplo_in dialog. It types the number into the search box and
        ' selects the row whose second column matches the number exactly.
        Ui.OnModal = Sub(d)
                         Dim p = TryCast(d, emplo_in)
                         If p Is Nothing Then Exit Sub
                         p.s1.Text = nom
                         For Each i As ListViewItem In p.ListView1.Items
                             i.Selected = (i.SubItems(1).Text = nom)
                         Next
                     End Sub
        ' Finally clears the handler, so later modal dialogs in the test are left alone.
        Try
            f.btn_k.PerformClick()
        Finally
            Ui.OnModal = Nothing
        End Try
        ' The number and the name are compared together as one array, so a mismatch in either one
        ' fails.
        Assert.Equal({nom, name}, {f.emplo_u_nom0.Text, f.emplo_emplo_name0.Text})
    End Sub

    ''' <summary>From the custody screen: 4 of item 1 issued to the employee (the item picked in the item
    ''' list that the issue voucher opens for an unknown code), then 1 of it returned; the screen is left open.</summary>
    Private Function IssueAndReturn(nom As String) As all_f_ohd
        Dim store = "مخزن العهد " & Tag
        Dim f = Menu(Of all_f_ohd)("m_all_f_ohd")
        PickEmployee(f, nom, "موظف " & Tag)

        ' Button15 opens the issue voucher (f_sale) with the custody kind and the chosen employee
        ' already filled in.
        f.Button15.PerformClick()
        Dim v = LorbeVik.My.MyProject.Forms.f_sale
        Assert.True(v.Visible)
        Assert.Equal("عهده", v.s_kind.Text)
        Assert.Equal(nom, v.emplo_u_nom.Text)
        v.stor_name.Text = store
        v.stor_id.Text = (300000 + CInt(Tag)).ToString
        ' Quick add is switched off, so entering a code fills the line fields without adding a
        ' line by itself.
        v.ChkB1.Checked = False
        ' An unknown code: "new item?" answered Yes opens the item list (kind_in) for this voucher.
        Ui.Answer = DialogResult.Yes
        Try
            ' "99"&Tag matches no item code or barcode in this test, which raises the question
            ' that Ui.Answer answers.
            v.k_n_nom.Text = "99" & Tag
            v.leave_code()
        Finally
            ' Ui.Answer goes back to OK even if leave_code throws, so later confirmations are not
            ' answered Yes by accident.
            Ui.Answer = DialogResult.OK
        End Try
        Dim picker = LorbeVik.My.MyProject.Forms.kind_in
        Assert.True(picker.Visible)
        ' The picker is filtered by item 1's name, so its first row is that item. kind_in_in hands
        ' the row to the voucher, which shows the code and name.
        picker.s1.Text = "عهدة 1" & Tag
        picker.fill_all_kinds()
        picker.ListView1.Items(0).Selected = True
        picker.kind_in_in()
        Assert.Equal("71" & Tag, v.k_n_nom0.Text)
        Assert.Equal("عهدة 1" & Tag, v.k_name0.Text)
        ' The picker fills no balance (chk_raseed); the item's barcode does, before the line is added.
        v.k_n_nom.Text = "81" & Tag
        v.leave_code()
        ' Four units are issued. Item 1 had 10 in the store, so the balance stays enough.
        v.countt.Text = "4"
        v.Button1.PerformClick()
        Assert.Equal(1, v.dg.RowCount)
        Ui.TakeShown()
        v.Button4.PerformClick()
        Assert.Contains("تم حفظ السند بنجاح", Ui.TakeShown())
        v.Close()

        ' Button16 opens the return voucher (f_purch) with its return kind and the employee
        ' already filled in.
        f.Button16.PerformClick()
        Dim r = LorbeVik.My.MyProject.Forms.f_purch
        Assert.True(r.Visible)
        Assert.Equal("إرجاع عهده", r.s_kind.Text)
        Assert.Equal(nom, r.emplo_u_nom.Text)
        r.stor_name.Text = store
        r.stor_id.Text = (300000 + CInt(Tag)).ToString
        r.k_n_nom.Text = "71" & Tag
        ' But7 opens the item picker from the code typed in; its first row is taken as item 1.
        r.But7.PerformClick()
        picker = LorbeVik.My.MyProject.Forms.kind_in
        picker.ListView1.Items(0).Selected = True
        picker.kind_in_in()
        r.countt.Text = "1"
        ' The returned unit is entered at 5, item 1's purchase cost.
        r.sale_p.Text = "5"
        r.Button1.PerformClick()
        Assert.Equal(1, r.dg.RowCount)
        Ui.TakeShown()
        r.Button4.PerformClick()
        Assert.Contains("تم حفظ سند الإضافة بنجاح", Ui.TakeShown())
        r.Close()
        ' The range from yesterday to today covers the two vouchers just saved, so Button9 lists
        ' both of them.
        f.date_from.Text = Format(Date.Today.AddDays(-1), "dd/MM/yyyy")
        f.date_to.Text = Format(Date.Today, "dd/MM/yyyy")
        Return f
    End Function

    <Fact>
    Public Sub Custody_is_issued_to_the_employee_and_part_of_it_returned()
        Session.SignIn()
        Dim nom = Setup()
        Ui.Run(Sub()
                   IssueAndReturn(nom)
                   CloseAll()
               End Sub)
        ' Issued quantity, read through the issue voucher headers of this employee with the
        ' custody kind: 4.
        Assert.Equal(4D, CDec(Q("SELECT SUM(s.sf_count) FROM sf_sale s JOIN f_sale h ON h.id_ky = s.id_ky WHERE h.emplo_u_nom = @p0 AND h.s_kind = N'عهده'", nom)))
        Assert.Equal(1D, CDec(Q("SELECT SUM(s.sf_count) FROM sub_purch s JOIN f_purch h ON h.id_ky = s.id_ky WHERE h.emplo_u_nom = @p0 AND h.s_kind = N'إرجاع عهده'", nom)))
        ' Net custody still held: 4 issued − 1 returned = 3.
        Assert.Equal(3D, CDec(Q("SELECT hesab FROM all_emplo_safi WHERE emplo_u_nom = @p0 AND sf_k_code = @p1", nom, "71" & Tag)))
        ' Store balance of item 1: the opening 10 − 4 issued + 1 returned = 7.
        Assert.Equal(7D, CDec(Q("SELECT SUM(raseed) FROM f_in_2 WHERE k_code = @p0", "71" & Tag)))
    End Sub

    <Fact>
    Public Sub The_employees_movements_are_listed_for_a_date_range_with_their_lines()
        Session.SignIn()
        Dim nom = Setup()
        Ui.Run(Sub()
                   Dim f = IssueAndReturn(nom)
                   f.Button9.PerformClick()
                   ' coo shows the number of movements listed: the issue and the return.
                   Assert.Equal("2", f.coo.Text)
                   Dim rows = f.ListView1.Items.Cast(Of ListViewItem)().ToList()
                   ' The labels are sorted before the comparison, so the order in which the list
                   ' shows them does not matter.
                   Assert.Equal({"اضافة", "خصم"}, rows.Select(Function(i) i.SubItems(2).Text).OrderBy(Function(x) x).ToArray())
                   ' Selecting the issue movement fills List2 with its lines: the item name in
                   ' column 4 and the quantity 4 in column 6.
                   rows.Single(Function(i) i.SubItems(2).Text = "اضافة").Selected = True
                   Assert.Equal("عهدة 1" & Tag, f.List2.Items(0).SubItems(4).Text)
                   Assert.Equal(4D, CDec(f.List2.Items(0).SubItems(6).Text))
                   ' A range that ends before the movements lists nothing.
                   f.date_to.Text = Format(Date.Today.AddDays(-1), "dd/MM/yyyy")
                   f.Button9.PerformClick()
                   Assert.Equal("0", f.coo.Text)
                   ' Without an employee nothing is listed.
                   f.Button12.PerformClick()
                   Ui.TakeShown()
                   f.Button9.PerformClick()
                   Assert.Contains("يجب اختيار موظف لعرض البيانات", Ui.TakeShown())
                   CloseAll()
               End Sub)
    End Sub

    <Fact>
    Public Sub The_movement_net_balance_and_summary_reports_preview_the_figures()
        Session.SignIn()
        Dim nom = Setup()
        Ui.Run(Sub()
                   Dim f = IssueAndReturn(nom)
                   ' Button7 must refuse to print before the movements have been listed with
                   ' Button9.
                   f.Button7.PerformClick()
                   Assert.Contains("يجب عرض الحركات أولا قبل الطباعة", Ui.TakeShown())
                   f.Button9.PerformClick()
                   f.Button7.PerformClick()
                   Dim move = Printed(Of emplo_move)()
                   Assert.Contains("موظف " & Tag, move)
                   ' The issue line shows 4 in and 0 out at price 7, so 4 × 7 = 28.00. The return
                   ' line below it shows 1 out, so 1 × 7 = 7.00.
                   Assert.Contains("عهدة 1" & Tag & " | حبة | 4.000 | 0.000 | 7.000 | 28.00", move)
                   Assert.Contains("عهدة 1" & Tag & " | حبة | 0.000 | 1.000 | 7.000 | 7.00", move)
                   f.Button17.PerformClick()
                   Dim safi = Printed(Of emplo_safi)()
                   ' Held: 4 issued less 1 returned, at cost 5 and estimate 7.
                   Assert.Contains("عهدة 1" & Tag & " | حبة | 3.000 | 15.000000 | 21.000000", safi)
                   f.Button6.PerformClick()
                   Dim summary = Printed(Of report_01_oh)()
                   ' The summary shows one row for each voucher kind with the employee's name: one
                   ' for issues and one for returns.
                   Assert.Contains("| عهده | موظف " & Tag, summary)
                   Assert.Contains("| إرجاع عهده | موظف " & Tag, summary)
                   CloseAll()
               End Sub)
    End Sub

    <Fact>
    Public Sub Custody_screen_refuses_a_user_without_its_flags_and_work_without_an_employee()
        Dim year = Date.Today.Year.ToString
        ' Only the employee is inserted here; this test does not call Setup and uses no store or
        ' items.
        Q("INSERT INTO hikal (u_nom, emplo_name, edara, kesm_name, id_ky) VALUES (@p0, @p1, N'الإدارة', N'القسم', @p0)", "9" & Tag, "موظف " & Tag)
        ' User "n" has u_s01 set to 0, so opening the custody screen itself is refused.
        Q("INSERT INTO users (U_username, U_password, u_level, u_s01, u_s05, u_s17, yr_list) VALUES (@p0, 'p', N'مستخدم', 0, 0, 0, @p1)", "n" & Tag, year)
        ' User "s" can open the screen (u_s01 is 1), but with the other flags set to 0, issue,
        ' return and both reports are refused.
        Q("INSERT INTO users (U_username, U_password, u_level, u_s01, u_s02, u_s10, u_oh_rep, yr_list) VALUES (@p0, 'p', N'مستخدم', 1, 0, 0, 0, @p1)", "s" & Tag, year)
        Try
            Assert.Equal(DialogResult.OK, Session.TrySignIn("n" & Tag, "p").DialogResult)
            ' This Ui.Run overload returns the function's result, so the screen can be checked
            ' after the run.
            Dim screen = Ui.Run(Function()
                                    Ui.TakeShown()
                                    Return Menu(Of all_f_ohd)("m_all_f_ohd")
                                End Function)
            Assert.Contains("ليس لديك صلاحية", Ui.TakeShown())
            ' The refused screen must be closed or hidden, not left in use.
            Assert.True(Ui.Run(Function() screen.IsDisposed OrElse Not screen.Visible))

            Assert.Equal(DialogResult.OK, Session.TrySignIn("s" & Tag, "p").DialogResult)
            Ui.Run(Sub()
                       Ui.TakeShown()
                       Dim f = Menu(Of all_f_ohd)("m_all_f_ohd")
                       PickEmployee(f, "9" & Tag, "موظف " & Tag)
                       ' Each button must show the refusal on its own: issue, return, movement
                       ' report and net report.
                       For Each b In {f.Button15, f.Button16, f.Button7, f.Button17}
                           b.PerformClick()
                           Assert.Contains("ليس لديك صلاحية", Ui.TakeShown())
                       Next
                       Assert.DoesNotContain(Application.OpenForms.OfType(Of Form)(), Function(x) (TypeOf x Is f_sale OrElse TypeOf x Is f_purch) AndAlso x.Visible)
                       CloseAll()
                   End Sub)
        Finally
            ' Signs the default user back in, even if an assertion above failed.
            Session.SignIn()
        End Try
        Ui.Run(Sub()
                   Dim f = Menu(Of all_f_ohd)("m_all_f_ohd")
                   Ui.TakeShown()
                   ' With no employee chosen, issue, return and the net report are refused before
                   ' any voucher or preview opens.
                   f.Button15.PerformClick()
                   Assert.Contains("يجب اختيار موظف", Ui.TakeShown())
                   f.Button16.PerformClick()
                   Assert.Contains("يجب اختيار موظف", Ui.TakeShown())
                   f.Button17.PerformClick()
                   Assert.Contains("يجب اختيار موظف لعرض التقرير", Ui.TakeShown())
                   ' One return voucher at a time: a second one is refused while the first is open.
                   PickEmployee(f, "9" & Tag, "موظف " & Tag)
                   f.Button16.PerformClick()
                   Assert.True(LorbeVik.My.MyProject.Forms.f_purch.Visible)
                   ' A second Button16 click while the first return voucher is still visible is
                   ' refused.
                   f.Button16.PerformClick()
                   Assert.Contains("مفتوح مسبقا", Ui.TakeShown())
                   CloseAll()
               End Sub)
    End Sub

    ' ---------------------------------------------------------------- opening custody reopened (ohd)

    <Fact>
    Public Sub Opening_custody_reopened_shows_its_totals_and_saves_them_again()
        Session.SignIn()
        Dim nom = Setup()
        ' Seeds one opening line: 3 units at cost 5 (15 in total) and price 7 (21 in total). id_ky
        ' and fs_code both hold the employee number.
        Q("INSERT INTO sf_ohd (fs_code, sf_k_code, sf_k_name, sf_k_unit_name, sf_count, sf_cost, sf_total_cost, sf_sale, sf_b_total, id_ky) " &
          "VALUES (@p0, @p1, @p2, N'حبة', 3, 5, 15, 7, 21, @p0)", nom, "71" & Tag, "عهدة 1" & Tag)
        ' The hikal header is given totals that match the seeded line.
        Q("UPDATE hikal SET fs_tak = 15, fs_total = 21 WHERE u_nom = @p0", nom)
        Ui.Run(Sub()
                   Dim f = OpenCustody(nom)
                   ' Reopening must load the line and show its count and both totals.
                   Assert.Equal({3D, 21D, 15D}, {CDec(f.unit_count.Text), CDec(f.fs_total.Text), CDec(f.fs_tak.Text)})
                   Ui.TakeShown()
                   f.Button4.PerformClick()
                   Assert.Contains("تم حفظ السند بنجاح", Ui.TakeShown())
                   CloseAll()
                   LorbeVik.My.MyProject.Forms.ohd = Nothing
               End Sub)
        ' Saving again without changes must leave the same totals on the employee's hikal row.
        Assert.Equal(21D, CDec(Q("SELECT fs_total FROM hikal WHERE u_nom = @p0", nom)))
        Assert.Equal(15D, CDec(Q("SELECT fs_tak FROM hikal WHERE u_nom = @p0", nom)))
        ' The line is changed elsewhere once the screen has read it: deleting it here fails, the screen says so
        ' and stays open for work.
        Ui.Run(Sub()
                   Dim f = OpenCustody(nom)
                   ' The row is changed after the screen has read it, so the screen's later delete
                   ' of that row fails instead of succeeding.
                   Q("UPDATE sf_ohd SET sf_count = 4 WHERE id_ky = @p0", nom)
                   f.dg.Rows(0).Selected = True
                   f.Button14.PerformClick()
                   Ui.TakeShown()
                   f.Button4.PerformClick()
                   Dim shown = Ui.TakeShown()
                   Assert.Contains("حدث خطأ", shown)
                   Assert.DoesNotContain("تم حفظ السند بنجاح", shown)
                   ' A failed save must not switch the form to "view"; it stays editable.
                   Assert.NotEqual("view", f.hala.Text)
                   CloseAll()
                   LorbeVik.My.MyProject.Forms.ohd = Nothing
               End Sub)
        ' The failed delete leaves the seeded line in the table.
        Assert.Equal(1, CInt(Q("SELECT COUNT(*) FROM sf_ohd WHERE id_ky = @p0", nom)))
    End Sub
    ' ---------------------------------------------------------------- quick add from the item picker (issue #19)

    ''' <summary>With quick add (ChkB1) on, F2 (But7) on the search text; in the picker, shown modal, the first row
    ''' is taken as Enter takes it. Returns the quantities of the voucher's lines.</summary>
    Private Shared Function QuickPick(chk As DevExpress.XtraEditors.CheckButton, search As Control, f2 As Button, dg As DataGridView, text As String) As String
        ' Quick add is switched on, so taking a row in the picker adds a line straight away.
        chk.Checked = True
        search.Text = text
        ' Queued before the picker opens, so it runs in the picker's own loop before Ui's closer gets to it.
        Dim tries As Integer = 0
        Dim pick As Action = Nothing
        ' pick looks for a visible modal kind_in. If none is open yet, it queues itself again on
        ' the search control's thread, up to 50 tries in all, and then gives up without adding a
        ' line.
        pick = Sub()
                   Dim p = Application.OpenForms.OfType(Of kind_in)().FirstOrDefault(Function(x) x.Modal AndAlso x.Visible)
                   tries += 1
                   If p IsNot Nothing Then
                       p.kind_in_in()
                   ElseIf tries < 50 Then
                       search.BeginInvoke(pick)
                   End If
               End Sub
        ' The call is queued before the F2 click, so the picker's own modal message loop runs it
        ' once the dialog is showing.
        search.BeginInvoke(pick)
        f2.PerformClick()
        ' The result is the sf_count of each real row (the grid's new row is skipped), joined with
        ' commas, for example "1" for a single line of one.
        Return String.Join(",", dg.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) Val(r.Cells("sf_count").Value)))
    End Function

    <Fact>
    Public Sub One_pick_with_quick_add_adds_one_line_of_one_after_reading_the_balance()
        Session.SignIn()
        Dim nom = Setup()
        Dim store = "مخزن العهد " & Tag
        Dim item = "عهدة 1" & Tag
        Ui.Run(Sub()
                   Dim o = OpenCustody(nom)
                   o.stor_name.Text = store
                   ' The opening custody screen adds one line of quantity 1, and its window is
                   ' then disposed before the vouchers are tried.
                   Assert.Equal("1", QuickPick(o.ChkB1, o.k_n_nom, o.But7, o.dg, item))
                   CloseAll()
                   LorbeVik.My.MyProject.Forms.ohd = Nothing
                   ' A new material issue voucher is opened from the issue and addition list, on
                   ' the same store as the custody screen.
                   Dim v = NewVoucher(Of f_sale)("صرف مواد")
                   v.stor_name.Text = store
                   Ui.TakeShown()
                   Assert.Equal("1", QuickPick(v.ChkB1, v.k_n_nom, v.But7, v.dg, item))
                   ' With 10 in the store, adding a line of one must not raise the
                   ' insufficient-balance message.
                   Assert.DoesNotContain("الرصيد المتوفر لا يكفي", Ui.TakeShown())
                   ' The same quick-add check is repeated on an issue request voucher (f_talab).
                   Dim t = NewVoucher(Of f_talab)("طلب صرف")
                   t.stor_name.Text = store
                   Assert.Equal("1", QuickPick(t.ChkB1, t.k_n_nom, t.But7, t.dg, item))
                   CloseAll()
               End Sub)
    End Sub

    ' ---------------------------------------------------------------- Hijri presets (issue #23)

    <Fact>
    Public Sub Hijri_previous_year_preset_sets_both_Gregorian_dates_and_an_impossible_date_is_refused()
        Session.SignIn()
        Dim h As New Globalization.UmAlQuraCalendar
        ' The previous year in the Umm al-Qura calendar.
        Dim y As Integer = h.GetYear(Date.Today) - 1
        ' Protected instance methods are invoked through reflection to raise the events a user's
        ' own action would raise. SelectionChangeCommitted is not raised when SelectedItem is set
        ' in code.
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Ui.Run(Sub()
                   Dim f = Menu(Of all_f_ohd)("m_all_f_ohd")
                   f.reng2.SelectedItem = "العام السابق"
                   GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", flags).Invoke(f.reng2, {EventArgs.Empty})
                   ' The expected dates are the first day of Hijri year y and the last day of its
                   ' twelfth month, both converted to Gregorian and formatted dd/MM/yyyy.
                   Assert.Equal({Format(h.ToDateTime(y, 1, 1, 0, 0, 0, 0), "dd/MM/yyyy"), Format(h.ToDateTime(y, 12, h.GetDaysInMonth(y, 12), 0, 0, 0, 0), "dd/MM/yyyy")},
                                {f.date_from.Text, f.date_to.Text})
                   Ui.TakeShown()
                   ' The & operator binds looser than +, so the year part is y + 1, the current
                   ' Hijri year. Day 45 of month 13 cannot exist.
                   f.date_to_h.Text = "45/13/" & y + 1
                   ' Raises Leave on the Hijri end-date box; leaving the box is what checks the
                   ' date.
                   GetType(Control).GetMethod("OnLeave", flags).Invoke(f.date_to_h, {EventArgs.Empty})
                   Assert.Contains("تاريخ غير صالح", Ui.TakeShown())
                   ' The Gregorian presets: this year ends on 31/12, and "from the beginning" starts at prop.mindate.
                   f.reng.SelectedItem = "العام الحالي"
                   Assert.Equal("31/12/" & Date.Today.Year, f.date_to.Text)
                   f.reng.SelectedItem = "من البداية"
                   ' "From the beginning" starts at the first mindate read from prop and ends on
                   ' 31/12 of the current Gregorian year.
                   Assert.Equal({Format(CDate(Q("SELECT TOP 1 mindate FROM prop")), "dd/MM/yyyy"), "31/12/" & Date.Today.Year}, {f.date_from.Text, f.date_to.Text})
                   CloseAll()
               End Sub)
    End Sub

End Class
