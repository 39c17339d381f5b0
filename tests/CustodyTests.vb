''' <summary>
''' Employees and custody (issue #13): departments and sections (edarat, aksam) and employees (emplo) from
''' props as the menu opens it; an employee's opening custody (ohd); custody issued and returned from the
''' custody screen (all_f_ohd) through the issue and addition vouchers; the movements listed and the three
''' reports previewed (emplo_move, emplo_safi, report_01_oh).
''' </summary>
Public Class CustodyTests

    Private Shared ReadOnly Rnd As New Random()
    Private ReadOnly Tag As String = Rnd.Next(100000, 999999).ToString()

    Private Shared Function Q(sql As String, ParamArray args() As Object) As Object
        Using c As New SqlConnection(LorbeVik.My.MySettings.Default.stor1ConnectionString), cmd As New SqlCommand(sql, c)
            c.Open()
            For i As Integer = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Opens a screen from the main menu, as a person does, and returns it.</summary>
    Private Shared Function Menu(Of T As Form)(item As String) As T
        Dim main As mainform = GlobalVariables.g_mainform
        If main Is Nothing OrElse main.IsDisposed Then
            main = New mainform
            GlobalVariables.g_mainform = main
            main.Show()
        End If
        main.MenuStrip1.Items.OfType(Of ToolStripMenuItem)().SelectMany(Function(g) g.DropDownItems.OfType(Of ToolStripMenuItem)()).
            Single(Function(m) m.Name = item).PerformClick()
        Return main.MdiChildren.OfType(Of T)().Single()
    End Function

    Private Shared Sub CloseAll()
        For Each f In Application.OpenForms.OfType(Of Form)().Where(Function(x) x.MdiParent IsNot Nothing OrElse
                TypeOf x Is DevExpress.XtraReports.UI.ReportPreviewForm OrElse TypeOf x Is kind_in).ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>The texts the last preview of report R drew; the preview is closed.</summary>
    Private Shared Function Printed(Of R)() As String
        Dim p = Application.OpenForms.OfType(Of DevExpress.XtraReports.UI.ReportPreviewForm)().Last(Function(f) TypeOf f.Report Is R)
        Dim s As String = String.Join(" | ", p.DrawnText)
        p.Close()
        Return s
    End Function

    ''' <summary>props, opened from the menu, on its page of departments, sections and employees.</summary>
    Private Shared Function Employees() As props
        Dim p = Menu(Of props)("m_props")
        p.NavigationPane1.SelectedPage = p.NavigationPage8
        Return p
    End Function

    ' ---------------------------------------------------------------- departments, sections, employees (props)

    <Fact>
    Public Sub Department_is_added_and_renamed_from_props()
        Session.SignIn()
        Ui.Run(Sub()
                   Dim p = Employees()
                   p.Button28.PerformClick()
                   Dim f = LorbeVik.My.MyProject.Forms.edarat
                   Assert.Equal("new", f.hala.Text)
                   Assert.NotEqual("", f.e_nom.Text)
                   f.e_name.Text = "إدارة " & Tag
                   Ui.TakeShown()
                   f.Button2.PerformClick()
                   Assert.Contains("تم الحفظ", Ui.TakeShown())
                   Dim item = p.edarat_list.Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems(1).Text = "إدارة " & Tag)
                   item.Selected = True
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
        Assert.Equal(1, CInt(Q("SELECT COUNT(*) FROM edarat WHERE e_name = @p0", "إدارة المخازن " & Tag)))
        Assert.Equal(0, CInt(Q("SELECT COUNT(*) FROM edarat WHERE e_name = @p0", "إدارة " & Tag)))
    End Sub

    <Fact>
    Public Sub Section_is_added_and_renamed_from_props()
        Session.SignIn()
        Ui.Run(Sub()
                   Dim p = Employees()
                   p.Button31.PerformClick()
                   Dim f = LorbeVik.My.MyProject.Forms.aksam
                   Assert.Equal("new", f.hala.Text)
                   Assert.NotEqual("", f.k_nom.Text)
                   f.k_name.Text = "قسم " & Tag
                   Ui.TakeShown()
                   f.Button2.PerformClick()
                   Assert.Contains("تم الحفظ", Ui.TakeShown())
                   p.aksam_list.Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems(1).Text = "قسم " & Tag).Selected = True
                   p.Button30.PerformClick()
                   f = LorbeVik.My.MyProject.Forms.aksam
                   Assert.Equal("edit", f.hala.Text)
                   Assert.Equal("قسم " & Tag, f.k_name.Text)
                   f.k_name.Text = "قسم العهد " & Tag
                   f.Button2.PerformClick()
                   Assert.Contains("تم التعديل", Ui.TakeShown())
                   CloseAll()
               End Sub)
        Assert.Equal(1, CInt(Q("SELECT COUNT(*) FROM aksam WHERE k_name = @p0", "قسم العهد " & Tag)))
        Assert.Equal(0, CInt(Q("SELECT COUNT(*) FROM aksam WHERE k_name = @p0", "قسم " & Tag)))
    End Sub

    <Fact>
    Public Sub Employee_is_added_from_props_with_department_and_section()
        Session.SignIn()
        Q("INSERT INTO edarat (e_nom, e_name) VALUES (@p0, @p1)", Tag, "إدارة " & Tag)
        Q("INSERT INTO aksam (k_nom, k_name) VALUES (@p0, @p1)", Tag, "قسم " & Tag)
        Dim nom As String = Nothing
        Ui.Run(Sub()
                   Dim p = Employees()
                   p.Button8.PerformClick()
                   Dim f = LorbeVik.My.MyProject.Forms.emplo
                   Assert.Equal("new", f.hala.Text)
                   nom = f.u_nom.Text
                   Assert.True(IsNumeric(nom))
                   f.u_name.Text = "موظف " & Tag
                   f.edara.Text = "إدارة " & Tag
                   f.kesm_name.Text = "قسم " & Tag
                   f.jawal.Text = "0500" & Tag
                   Ui.TakeShown()
                   f.Button2.PerformClick()
                   Assert.Contains("تم الحفظ", Ui.TakeShown())
                   Assert.Contains(p.emplo_list.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems(1).Text = "موظف " & Tag AndAlso i.SubItems(2).Text = nom)
                   CloseAll()
               End Sub)
        Assert.Equal("إدارة " & Tag, Q("SELECT edara FROM hikal WHERE emplo_name = @p0 AND u_nom = @p1 AND kesm_name = @p2", "موظف " & Tag, nom, "قسم " & Tag))
    End Sub

    <Fact>
    Public Sub A_plain_user_without_the_employee_add_flag_is_refused()
        Q("INSERT INTO users (U_username, U_password, u_level, u_oh_add, u_oh_edit, u_oh_rep) VALUES (@p0, 'p', N'مستخدم', 0, 1, 0)", "u" & Tag)
        Assert.Equal(DialogResult.OK, Session.TrySignIn("u" & Tag, "p").DialogResult)
        Try
            Ui.Run(Sub()
                       Ui.TakeShown()
                       Dim p = Employees()
                       p.Button8.PerformClick()
                       Assert.Contains("ليس لديك صلاحية", Ui.TakeShown())
                       Assert.DoesNotContain(Application.OpenForms.OfType(Of emplo)(), Function(f) f.Visible)
                       CloseAll()
                   End Sub)
        Finally
            Session.SignIn()
        End Try
    End Sub

    ' ---------------------------------------------------------------- opening custody (ohd)

    ''' <summary>A store, two items with 10 in it (code C n Tag, barcode 8n Tag), and an employee (number
    ''' 9 Tag, id_ky the number as emplo writes it); returns the employee's number.</summary>
    Private Function Setup() As String
        Q("INSERT INTO stors (stor_id, stor_name) VALUES (@p0, @p1)", 300000 + CInt(Tag), "مخزن العهد " & Tag)
        For n = 1 To 2
            Q("INSERT INTO kinds (k_code, k_name, k_nosale, stopk, kham02) VALUES (@p0, @p1, 0, 0, 0)", "C" & n & Tag, "عهدة " & n & Tag)
            Q("INSERT INTO kinds_units (k_code, k_unit_nom, k_unit_name, k_unit_barcode, k_uint_puy, k_unit_price1) VALUES (@p0, 1, N'حبة', @p1, 5, 7)", "C" & n & Tag, "8" & n & Tag)
            Q("INSERT INTO kinds_frist_r (k_code, k_unit_nom, k_unit_name, stor_name, first_count, raseed_date, yr, branch_id) VALUES (@p0, 1, N'حبة', @p1, 10, @p2, @p3, @p4)",
              "C" & n & Tag, "مخزن العهد " & Tag, Date.Today.AddDays(-3), Date.Today.Year, GlobalVariables.c_Branch_Id)
        Next
        Q("INSERT INTO hikal (u_nom, emplo_name, edara, kesm_name, id_ky) VALUES (@p0, @p1, N'الإدارة', N'القسم', @p0)", "9" & Tag, "موظف " & Tag)
        Return "9" & Tag
    End Function

    <Fact>
    Public Sub Opening_custody_is_recorded_for_the_employee_chosen_in_props()
        Session.SignIn()
        Dim nom = Setup()
        Ui.Run(Sub()
                   Dim p = Employees()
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
                   f.leave_code()
                   Assert.Equal("C1" & Tag, f.k_n_nom0.Text)
                   f.countt.Text = "3"
                   f.Button1.PerformClick()
                   f.k_n_nom.Text = "82" & Tag
                   f.leave_code()
                   f.countt.Text = "2"
                   f.Button1.PerformClick()
                   Assert.Equal(2, f.dg.RowCount)
                   Ui.TakeShown()
                   f.Button4.PerformClick()
                   Assert.Contains("تم حفظ السند بنجاح", Ui.TakeShown())
                   Assert.Equal("view", f.hala.Text)
                   CloseAll()
               End Sub)
        Assert.Equal(5D, CDec(Q("SELECT SUM(sf_count) FROM sf_ohd WHERE id_ky = @p0 AND fs_code = @p0", nom)))
        Assert.Equal(35D, CDec(Q("SELECT fs_total FROM hikal WHERE u_nom = @p0", nom)))
        Assert.Equal("افتتاحي", Q("SELECT sx FROM all_emplo_main WHERE emplo_u_nom = @p0", nom))
    End Sub

End Class
