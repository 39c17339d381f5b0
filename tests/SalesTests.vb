''' <summary>
''' Sales screens (issue #15): the invoices list re_sl and the sales invoice viewer res, opened from the main
''' menu. The invoices are rows of f_sale / sf_sale made here with parameterized inserts (the issue voucher
''' f_sale saves no box_name or mandop, and re_sl lists only rows whose filtered columns hold text).
''' </summary>
Public Class SalesTests

    ''' <summary>
    ''' Shared, so every test instance draws from one generator; each instance's Tag below is a new
    ''' draw from it.
    ''' </summary>
    Private Shared ReadOnly Rnd As New Random()
    ''' <summary>
    ''' Tag is six digits, 100000 to 999998, since the upper bound of Next is exclusive. xUnit
    ''' builds a new class instance for each test, so each test gets a fresh Tag. The Tag is
    ''' appended to every code and name the test inserts, which lets its rows be told apart from
    ''' other rows in the database.
    ''' </summary>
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

    Private Function Store(n As Integer) As String
        Dim s As String = "مخزن بيع " & n & Tag
        ' The id is n followed by Tag, then parsed. For example, n = 1 with Tag 482913 gives
        ' 1482913. With a one-digit n the seven digits fit an Integer.
        Q("INSERT INTO stors (stor_id, stor_name) VALUES (@p0, @p1)", CInt(n & Tag), s)
        Return s
    End Function

    ''' <summary>A customer (ac_code 5 n Tag) as acount_in lists customers.</summary>
    Private Function Customer(n As Integer) As String
        ' The code is the string "5", then n, then Tag; n = 2 with Tag 482913 gives "52482913".
        ' Invoice rebuilds the same code from its ac argument, so both must be called with
        ' matching numbers.
        Q("INSERT INTO acounts (ac_kind, ac_code, ac_name, Acctype) VALUES (N'عميل', @p0, @p1, '2')", "5" & n & Tag, "عميل بيع " & n & Tag)
        Return "5" & n & Tag
    End Function

    ''' <summary>An invoice numbered n Tag, customer 5 ac Tag, lines given as (count, price) pairs; returns its number.</summary>
    Private Function Invoice(n As Integer, day As Date, stor As String, ac As Integer, ParamArray lines() As Decimal) As Integer
        ' The invoice number is built like the store id: invoice 3 with Tag 482913 is 3482913.
        Dim code As Integer = CInt(n & Tag)
        Dim total As Decimal = 0
        For i As Integer = 0 To lines.Length - 1 Step 2
            total += lines(i) * lines(i + 1)
        Next
        ' The header carries a fixed discount of 2 and no tax. fs_safi, fs_safi_a and fs_madfo all
        ' receive @p8 = total - 2, so 14.5 gives 12.5, and fs_baki is 0. fs_memo holds the code,
        ' and so the Tag, which is what the list's memo filter matches. id_ky ties the header to
        ' its lines.
        Q("INSERT INTO f_sale (fs_code, fs_date, fs_time, stor_name, fs_ref, ac_code, ac_name, fs_pmethod, fs_total, fs_khasm_p, fs_khasm_c, fs_safi, f_tax, fs_safi_a, fs_madfo, fs_baki, fs_tak, fs_reph, fs_memo, user_add, yr, id_ky, lok, box_name, mandop) " &
          "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, N'نقدي', @p7, 0, 2, @p8, 0, @p8, @p8, 0, 1, 1, @p9, N'admin', @p10, @p11, 0, N'الصندوق', N'')",
          code, day, New TimeSpan(10, 30, 0), stor, "مرجع " & code, "5" & ac & Tag, "عميل بيع " & ac & Tag, total, total - 2, "ملاحظة " & code, day.Year, "ky" & code)
        For i As Integer = 0 To lines.Length - 1 Step 2
            ' Each line's totals before and after discount both equal count * price, for example 2
            ' * 5 = 10, with cost and profit fixed at 1. Item codes and names use the pair's start
            ' index i (0, 2, 4...), so the second item's name ends in 2 and Tag.
            Q("INSERT INTO sf_sale (fs_code, sf_k_code, sf_k_name, sf_k_unit_name, sf_count, sf_sale, sf_b_total, sf_khasm_p, sf_khasm_c, sf_a_total, sf_tax, sf_total, sf_cost, sf_reph, id_ky, shamel) " &
              "VALUES (@p0, @p1, @p2, N'حبة', @p3, @p4, @p5, 0, 0, @p5, 0, @p5, 1, 1, @p6, 0)",
              code, "9" & i & Tag, "صنف بيع " & i & Tag, lines(i), lines(i + 1), lines(i) * lines(i + 1), "ky" & code)
        Next
        Return code
    End Function

    ''' <summary>The invoices list, opened from the main menu.</summary>
    Private Shared Function OpenList() As re_sl
        ' The main form is reused while it lives. A disposed one, left by an earlier test, is
        ' replaced, and the replacement is stored back in the global the program reads.
        Dim main As mainform = GlobalVariables.g_mainform
        If main Is Nothing OrElse main.IsDisposed Then
            main = New mainform
            GlobalVariables.g_mainform = main
            main.Show()
        End If
        ' Lists and viewers left open earlier are closed first, so the Single lookups find only
        ' the new form. ToList copies the matches because closing forms changes OpenForms during
        ' the loop.
        For Each f In Application.OpenForms.OfType(Of Form)().Where(Function(x) TypeOf x Is re_sl OrElse TypeOf x Is res).ToList()
            f.Close()
        Next
        ' The list is opened through the menu item as a person would, so its own checks, such as
        ' the user's flag, run.
        main.m_re_sl.PerformClick()
        ' SingleOrDefault gives Nothing when the menu opened no list, as happens for a refused
        ' user, and throws if two lists are children.
        Return main.MdiChildren.OfType(Of re_sl)().SingleOrDefault()
    End Function

    ''' <summary>Raises a control's event as Windows Forms does (a double click, leaving the box).</summary>
    Private Shared Sub Raise(c As Control, onEvent As String)
        ' Calls the protected On... method of Control by reflection, which raises the event to its
        ' handlers. It suits only methods that take a single EventArgs, such as OnLeave and
        ' OnDoubleClick.
        GetType(Control).GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Function Codes(l As re_sl) As List(Of String)
        ' Sub-item 4 of each row holds the invoice number, read in the order the list shows the
        ' rows.
        Return l.ListView1.Items.Cast(Of ListViewItem)().Select(Function(x) x.SubItems(4).Text).ToList()
    End Function

    Private Shared Sub Period(l As re_sl, from As Date, upto As Date)
        ' Dates are written in day/month/year form, the same form the date test types as a valid
        ' date.
        l.date_from.Text = from.ToString("dd/MM/yyyy")
        l.date_to.Text = upto.ToString("dd/MM/yyyy")
    End Sub

    <Fact>
    Public Sub Invoices_of_a_period_are_listed_and_filtered_by_number_customer_and_store()
        Session.SignIn()
        Dim s1 = Store(1), s2 = Store(2)
        Customer(1) : Customer(2)
        ' Invoice a belongs to customer 1 in store 1, b to customer 2 in store 2, and c to
        ' customer 2 in store 1. old belongs to customer 1 in store 1 but is dated two years back.
        ' Each has one line; a's line is 2 at 5.
        Dim a = Invoice(1, Date.Today, s1, 1, 2, 5)
        Dim b = Invoice(2, Date.Today, s2, 2, 1, 3)
        Dim c = Invoice(3, Date.Today, s1, 2, 1, 4)
        Dim old = Invoice(4, Date.Today.AddYears(-2), s1, 1, 1, 1)
        Ui.Run(Sub()
                   Dim l = OpenList()
                   ' The period runs from yesterday to today, which leaves out old. The memo
                   ' filter on Tag keeps only this test's invoices, since each memo ends in its
                   ' own code.
                   Period(l, Date.Today.AddDays(-1), Date.Today)
                   l.fs_memo0.Text = Tag
                   l.Button9.PerformClick()
                   ' Rows come highest number first (3, 2, 1, each followed by Tag), and coo shows
                   ' how many rows were found.
                   Assert.Equal({c, b, a}.Select(Function(x) x.ToString()), Codes(l))
                   Assert.Equal("3", l.coo.Text)

                   l.fs_code_0.Text = b.ToString()
                   l.Button9.PerformClick()
                   Assert.Equal({b.ToString()}, Codes(l))
                   ' Cleared so the later filters are not narrowed to invoice b.
                   l.fs_code_0.Text = ""

                   ' The customer is picked in acount_in as a person does: found by name, row chosen, Enter. It is
                   ' done when the picker, shown modal, has read its list (before Ui's closer can get to it).
                   Dim picked As Boolean = False
                   ' Runs on every state change of the program's shared connection. Once the modal
                   ' picker is open and the connection has closed after reading its list, the
                   ' handler types the name, selects the first row and confirms. picked limits it
                   ' to one run, since later closes would otherwise act again.
                   Dim pick As StateChangeEventHandler = Sub(o, e)
                                                              Dim p = Application.OpenForms.OfType(Of acount_in)().FirstOrDefault(Function(x) x.Modal)
                                                              If picked OrElse p Is Nothing OrElse e.CurrentState <> ConnectionState.Closed Then Exit Sub
                                                              picked = True
                                                              p.s1.Text = "عميل بيع 2" & Tag
                                                              p.ListView1.Items(0).Selected = True
                                                              p.in_ac()
                                                          End Sub
                   ' Removed in Finally, so a failing click leaves no handler acting on later
                   ' tests' pickers.
                   AddHandler LorbeVik.mod_main.Conn.StateChange, pick
                   Try
                       l.btn_k.PerformClick()
                   Finally
                       RemoveHandler LorbeVik.mod_main.Conn.StateChange, pick
                   End Try
                   ' Customer 2 carries the code 5, then 2, then Tag.
                   Assert.Equal("52" & Tag, l.ac_code0.Text)
                   Assert.Equal("عميل بيع 2" & Tag, l.ac_name0.Text)
                   l.Button9.PerformClick()
                   ' Only b and c belong to customer 2.
                   Assert.Equal({c, b}.Select(Function(x) x.ToString()), Codes(l))

                   l.stor_name0.Text = s1
                   l.Button9.PerformClick()
                   ' Of those two, only c is in store 1.
                   Assert.Equal({c.ToString()}, Codes(l))

                   ' Afterwards old, c and a are listed: both customers again, but still only
                   ' store 1. So this button drops the customer filter while the store filter
                   ' stays.
                   l.Button12.PerformClick()
                   ' Going three years back takes in old, which is dated two years ago.
                   Period(l, Date.Today.AddYears(-3), Date.Today)
                   l.Button9.PerformClick()
                   Assert.Equal({old, c, a}.Select(Function(x) x.ToString()), Codes(l))
                   l.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Picking_an_invoice_in_the_list_shows_its_lines_and_customer()
        Session.SignIn()
        Dim s = Store(1)
        Customer(1)
        Dim a = Invoice(1, Date.Today, s, 1, 2, 5, 3, 1.5D)
        Ui.Run(Sub()
                   Dim l = OpenList()
                   Period(l, Date.Today, Date.Today)
                   l.fs_code_0.Text = a.ToString()
                   l.Button9.PerformClick()
                   ' Selecting a row fills the detail boxes and the lines list List2 without any
                   ' further click.
                   l.ListView1.Items(0).Selected = True
                   Assert.Equal(a.ToString(), l.fs_code0.Text)
                   Assert.Equal("51" & Tag, l.ac_code_am.Text)
                   ' The item names come from pair indexes 0 and 2 of Invoice's lines.
                   Assert.Equal({"صنف بيع 0" & Tag, "صنف بيع 2" & Tag}, l.List2.Items.Cast(Of ListViewItem)().Select(Function(x) x.SubItems(4).Text))
                   ' Sub-item 13 is each line's total: 2 * 5 = 10 and 3 * 1.5 = 4.5.
                   Assert.Equal({10D, 4.5D}, l.List2.Items.Cast(Of ListViewItem)().Select(Function(x) CDec(x.SubItems(13).Text)))
                   l.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub A_date_typed_wrong_is_refused_with_its_message()
        Session.SignIn()
        Ui.Run(Sub()
                   Dim l = OpenList()
                   ' Drains the messages shown so far, so each later TakeShown holds only what the
                   ' Leave check showed.
                   Ui.TakeShown()
                   ' Day 32 and month 13 are both out of range.
                   l.date_from.Text = "32/13/2026"
                   Raise(l.date_from, "OnLeave")
                   Assert.Contains("تاريخ غير صالح", Ui.TakeShown())
                   l.date_from.Text = Date.Today.ToString("dd/MM/yyyy")
                   Raise(l.date_from, "OnLeave")
                   ' A valid date shows no message.
                   Assert.Equal("", Ui.TakeShown())
                   ' The end date is checked as well, here with text that is not a date at all.
                   l.date_to.Text = "ab"
                   Raise(l.date_to, "OnLeave")
                   Assert.Contains("تاريخ غير صالح", Ui.TakeShown())
                   l.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub A_double_clicked_invoice_opens_in_the_viewer_with_its_lines_and_totals()
        Session.SignIn()
        Dim s = Store(1)
        Customer(1)
        Dim a = Invoice(1, Date.Today, s, 1, 2, 5, 3, 1.5D)
        Ui.Run(Sub()
                   Dim l = OpenList()
                   Period(l, Date.Today, Date.Today)
                   l.fs_code_0.Text = a.ToString()
                   l.Button9.PerformClick()
                   l.ListView1.Items(0).Selected = True
                   Ui.TakeShown()
                   Raise(l.ListView1, "OnDoubleClick")
                   ' The viewer opens without showing any message.
                   Assert.Equal("", Ui.TakeShown())
                   Dim r = GlobalVariables.g_mainform.MdiChildren.OfType(Of res)().Single()
                   Assert.Equal(a.ToString(), r.fs_code.Text)
                   Assert.Equal("51" & Tag, r.ac_code0.Text)
                   Assert.Equal("عميل بيع 1" & Tag, r.ac_name0.Text)
                   Assert.Equal(s, r.stor_name.Text)
                   ' The total is 10 + 4.5 = 14.5 before the fixed discount of 2 and 12.5 after
                   ' it. unit_count adds the counts: 2 + 3 = 5.
                   Assert.Equal(14.5D, CDec(r.fs_total.Text))
                   Assert.Equal(12.5D, CDec(r.fs_safi_a.Text))
                   Assert.Equal(12.5D, CDec(r.TotalAmount.Text))
                   Assert.Equal(5D, CDec(r.unit_count.Text))
                   ' The grid's new-row placeholder is left out of the count.
                   Assert.Equal(2, r.dg.Rows.Cast(Of DataGridViewRow)().Count(Function(x) Not x.IsNewRow))
                   ' Rows(1) is the second line, built from pair index 2.
                   Assert.Equal("صنف بيع 2" & Tag, r.dg.Rows(1).Cells("sf_k_name").Value)

                   ' A second invoice waits until the open one is closed.
                   Raise(l.ListView1, "OnDoubleClick")
                   ' While the viewer is still open, a second double click is refused with a
                   ' message.
                   Assert.Contains("مفتوح مسبقا", Ui.TakeShown())
                   ' The viewer is closed here, so later opens are not refused.
                   r.Button10.PerformClick()
                   l.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub A_plain_user_needs_an_invoice_flag_to_list_and_sees_profit_and_cost_only_with_their_flags()
        ' No admin sign-in is needed first, since the rows go in through the test's own
        ' connection.
        Dim s = Store(1)
        Customer(1)
        Dim a = Invoice(1, Date.Today, s, 1, 2, 5)
        ' Two plain users are made with every flag off; the second differs only in u_s05 = 1.
        ' yr_list holds this year, so both may sign in now.
        Q("INSERT INTO users (U_username, U_password, u_level, u_s01, u_s05, u_s17, u_reph_view, u_cost_view, yr_list) VALUES (@p0, 'p', N'مستخدم', 0, 0, 0, 0, 0, @p1)", "n" & Tag, Date.Today.Year.ToString)
        Q("INSERT INTO users (U_username, U_password, u_level, u_s01, u_s05, u_s17, u_reph_view, u_cost_view, yr_list) VALUES (@p0, 'p', N'مستخدم', 0, 1, 0, 0, 0, @p1)", "v" & Tag, Date.Today.Year.ToString)
        Try
            Assert.Equal(DialogResult.OK, Session.TrySignIn("n" & Tag, "p").DialogResult)
            Ui.Run(Sub()
                       Ui.TakeShown()
                       OpenList()
                   End Sub)
            ' The first user, with u_s05 off, is refused; the message is read after Run returns.
            Assert.Contains("ليس لديك صلاحية", Ui.TakeShown())
            ' The refused user keeps no list: Load posts its disposal, which runs once the loop turns.
            Assert.False(Ui.Run(Function() GlobalVariables.g_mainform.MdiChildren.OfType(Of re_sl)().Any()))
            Assert.Equal(DialogResult.OK, Session.TrySignIn("v" & Tag, "p").DialogResult)
            Ui.Run(Sub()
                       Dim l = OpenList()
                       Period(l, Date.Today, Date.Today)
                       l.fs_code_0.Text = a.ToString()
                       l.Button9.PerformClick()
                       Assert.Equal({a.ToString()}, Codes(l))
                       ' For a user with u_reph_view and u_cost_view off, column 19 of the list
                       ' and column 15 of its lines have width 0.
                       Assert.Equal(0, l.ListView1.Columns(19).Width)
                       Assert.Equal(0, l.List2.Columns(15).Width)
                       l.ListView1.Items(0).Selected = True
                       Raise(l.ListView1, "OnDoubleClick")
                       Dim r = GlobalVariables.g_mainform.MdiChildren.OfType(Of res)().Single()
                       ' Invoice a has a single line, 2 at 5.
                       Assert.Equal(1, r.dg.Rows.Cast(Of DataGridViewRow)().Count(Function(x) Not x.IsNewRow))
                       ' The sf_reph and sf_cost columns are hidden while sf_total stays visible.
                       Assert.False(r.dg.Columns("sf_reph").Visible)
                       Assert.False(r.dg.Columns("sf_cost").Visible)
                       Assert.True(r.dg.Columns("sf_total").Visible)
                       r.Button10.PerformClick()
                       l.Close()
                   End Sub)
        Finally
            ' Signs back in as admin even on failure, so later tests do not run as the plain user.
            Session.SignIn()
        End Try
    End Sub

End Class
