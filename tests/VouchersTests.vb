''' <summary>
''' Material vouchers (issue #11): issue (f_sale), addition (f_purch) and request (f_talab), opened from the
''' vouchers list (all_f_sale) as the menu opens it, filled, saved, reopened, edited and printed; balances are
''' read back from the f_in_2 view.
''' </summary>
Public Class VouchersTests

    Private Shared ReadOnly Rnd As New Random()
    ''' <summary>
    ''' Each test instance gets its own six-digit tag, from 100000 to 999998 because Next's upper
    ''' bound is exclusive, and every store, item, account and voucher the test creates carries it.
    ''' xUnit builds a new instance for each fact, so each test works on its own rows and can find
    ''' them again; tag 123456 gives item code 71123456.
    ''' </summary>
    Private ReadOnly Tag As String = Rnd.Next(100000, 999999).ToString()

    ''' <summary>
    ''' Every call opens a fresh connection from the application's own connection string, so the
    ''' tests read and write the same database the forms use. The caller owns the open connection
    ''' and must dispose it.
    ''' </summary>
    Private Shared Function Cn() As SqlConnection
        Dim c As New SqlConnection(LorbeVik.My.MySettings.Default.stor1ConnectionString)
        c.Open()
        Return c
    End Function

    Private Shared Function Q(sql As String, ParamArray args() As Object) As Object
        ' The connection and the command are both disposed when the Using block ends, including
        ' when ExecuteScalar throws.
        Using c = Cn(), cmd As New SqlCommand(sql, c)
            For i As Integer = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' The store id is 200000 plus the tag, so tag 123456 gives id 323456. The name is returned
    ''' because the voucher forms pick stores by name.
    ''' </summary>
    Private Function NewStore() As String
        Dim s As String = "مخزن سندات " & Tag
        Q("INSERT INTO stors (stor_id, stor_name) VALUES (@p0, @p1)", 200000 + CInt(Tag), s)
        Return s
    End Function

    ''' <summary>An item (code 7 n Tag, name "مادة n Tag", barcode 8n Tag) with an opening balance in the store.</summary>
    Private Function NewItem(n As Integer, store As String, opening As Decimal) As String
        ' The item is inserted with every flag and tax field at zero and its text fields empty; a
        ' test that needs tax turns it on afterwards with an UPDATE.
        Q("INSERT INTO kinds (k_code, k_name, k_nosale, stopk, kham02, tax, k_tax_valu, wasf, model, Txte_image) VALUES (@p0, @p1, 0, 0, 0, 0, 0, '', '', '')", "7" & n & Tag, "مادة " & n & Tag)
        ' Adds one unit, numbered 1, with a purchase price of 5 and a first sale price of 7. The 7
        ' is what later tests see as 3 × 7 = 21 in the printed issue and 4 × 7 = 28 in the list
        ' estimate.
        Q("INSERT INTO kinds_units (k_code, k_unit_nom, k_unit_name, k_unit_barcode, k_uint_puy, k_unit_price1, k_khasm) VALUES (@p0, 1, N'حبة', @p1, 5, 7, 0)", "7" & n & Tag, "8" & n & Tag)
        ' An opening of zero writes no opening-balance row at all, so Balance reports 0 until a
        ' voucher moves the item.
        If opening <> 0 Then
            ' The opening is dated today, in the current year and for the signed-in branch.
            Q("INSERT INTO kinds_frist_r (k_code, k_unit_nom, k_unit_name, stor_name, first_count, raseed_date, yr, branch_id) VALUES (@p0, 1, N'حبة', @p1, @p2, @p3, @p4, @p5)",
              "7" & n & Tag, store, opening, Date.Today, Date.Today.Year, GlobalVariables.c_Branch_Id)
        End If
        ' Returns the barcode, not the code. Callers that need the code rebuild it as "7" & n &
        ' Tag, which for n = 2 and tag 123456 is 72123456.
        Return "8" & n & Tag
    End Function

    Private Function Balance(n As Integer) As Decimal
        ' Adds up raseed over every row f_in_2 gives for the item, whatever store each row belongs
        ' to.
        Dim v = Q("SELECT SUM(raseed) FROM f_in_2 WHERE k_code = @p0", "7" & n & Tag)
        ' SUM over no rows gives a database null, which is read as zero.
        Return If(IsDBNull(v), 0D, CDec(v))
    End Function

    ''' <summary>The vouchers list, opened from the main menu, set to one kind.</summary>
    Private Shared Function OpenList(kind As String) As all_f_sale
        ' Reuses the main form held in GlobalVariables and builds and shows a new one only when
        ' none exists or the old one was disposed, so all tests share one main window.
        Dim main As mainform = GlobalVariables.g_mainform
        If main Is Nothing OrElse main.IsDisposed Then
            main = New mainform
            GlobalVariables.g_mainform = main
            main.Show()
        End If
        ' The list is opened through its menu item, so it is set up just as a user would get it.
        main.m_all_f_sale.PerformClick()
        ' Single throws unless exactly one list is an MDI child, which is why the tests call
        ' CloseAll before opening the list again.
        Dim list = main.MdiChildren.OfType(Of all_f_sale)().Single()
        ' The kind sets which vouchers the list shows, and the tests rely on the list's
        ' new-voucher button opening the matching form.
        list.g_kind0.EditValue = kind
        Return list
    End Function

    Private Shared Sub CloseAll()
        ' The matching forms are copied into a list first: closing a form removes it from
        ' Application.OpenForms, and changing that collection while enumerating it would throw.
        For Each f In Application.OpenForms.OfType(Of Form)().Where(Function(x) TypeOf x Is f_sale OrElse TypeOf x Is f_purch OrElse TypeOf x Is f_talab OrElse TypeOf x Is all_f_sale OrElse TypeOf x Is DevExpress.XtraReports.UI.ReportPreviewForm).ToList()
            f.Close()
        Next
    End Sub

    Private Shared Function Printed(Of R)() As String
        ' Takes the most recently opened preview whose report is of type R. Last throws if no such
        ' preview is open, so a print that never happened fails the test here.
        Dim p = Application.OpenForms.OfType(Of DevExpress.XtraReports.UI.ReportPreviewForm)().Last(Function(f) TypeOf f.Report Is R)
        ' The drawn pieces are joined with " | " so asserts can search for names and totals and
        ' compare the order in which headings appear.
        Dim s As String = String.Join(" | ", p.DrawnText)
        ' The preview is closed here so a later Printed call or CloseAll does not meet it again.
        p.Close()
        Return s
    End Function

    ''' <summary>Picks an item in the F2 picker of the issue or request voucher by the text in its item box.</summary>
    Private Shared Sub PickF2(box As TextBox, f2 As Button, text As String, count As Control, quantity As String, add As Button)
        ' Typing the text and then pressing the F2 button lets the picker find the item by
        ' whatever the text holds: code, barcode or name.
        box.Text = text
        f2.PerformClick()
        ' The quantity goes into whichever control the caller passes, since the request voucher is
        ' also driven through countt_mt. The add button then appends the line.
        count.Text = quantity
        add.PerformClick()
    End Sub

    ''' <summary>Edits the quantity of a line through edit_count (F5), typing the new count into the dialog.</summary>
    Private Shared Sub EditCount(dg As DataGridView, row As Integer, edit As Button, quantity As String)
        ' The selection is cleared first so that only the target row is selected when the edit
        ' button reads the chosen line.
        dg.ClearSelection()
        dg.Rows(row).Selected = True
        ' The default instance is the one the edit button shows, so a handler attached to it sees
        ' the dialog the voucher opens.
        Dim dlg = LorbeVik.My.MyProject.Forms.edit_count
        Dim shown As Boolean
        ' VisibleChanged fires both when the dialog opens and when it closes. The Visible check
        ' makes the typing happen only on opening, and shown records whether the quantity box was
        ' there to type into.
        Dim typer As EventHandler = Sub()
                                        If Not dlg.Visible Then Exit Sub
                                        shown = dlg.n_count.Visible
                                        dlg.n_count.Text = quantity
                                    End Sub
        AddHandler dlg.VisibleChanged, typer
        edit.PerformClick()
        ' The handler is removed after the click so later opens of the same default instance are
        ' not typed into by this call.
        RemoveHandler dlg.VisibleChanged, typer
        ' shown stays False both when the dialog never became visible and when it opened without
        ' its quantity box, so either case fails here.
        Assert.True(shown, "edit_count shows no quantity box")
    End Sub

    ''' <summary>Picks the store in a voucher's store box, as stor_name's SelectionChangeCommitted does.</summary>
    Private Shared Sub PickStore(box As ComboBox, id As TextBox, store As String)
        ' Setting SelectedItem in code does not raise SelectionChangeCommitted, which fires only
        ' on a user's choice, so the store id that event would fill is set by hand below.
        box.SelectedItem = store
        ' SelectedItem does not change when the name is not among the box's items, so this check
        ' catches a missing store and reports the item count, index and text it found.
        Assert.True(store = box.Text, "store not picked: " & box.Items.Count & " items, index " & box.SelectedIndex & ", text " & box.Text)
        ' Reads the id back from stors by the name just picked, so the id and the name in the
        ' voucher match the row NewStore inserted.
        id.Text = DLookup("stor_id", "stors", "stor_name='" & store & "'").ToString
    End Sub

    ''' <summary>Opens a dialog the way its caller does and types into it while it is shown (default instance).</summary>
    Private Shared Sub InDialog(dlg As Form, typing As Action, open As Button)
        ' The one-line lambda types only when the dialog becomes visible, not when it hides again
        ' on closing.
        Dim typer As EventHandler = Sub() If dlg.Visible Then typing()
        AddHandler dlg.VisibleChanged, typer
        open.PerformClick()
        ' Removing the handler keeps later opens of the same default instance from being typed
        ' into by this caller's action.
        RemoveHandler dlg.VisibleChanged, typer
    End Sub

    ''' <summary>A new addition voucher from the list with one line of the item, count and cost given.</summary>
    Private Function NewAddition(store As String, n As Integer, count As String, cost As String) As f_purch
        ' With the addition kind set, the list's new-voucher button opens f_purch, whose default
        ' instance is then filled.
        OpenList("إضافة مواد").Button3.PerformClick()
        Dim p = LorbeVik.My.MyProject.Forms.f_purch
        PickStore(p.stor_name, p.stor_id, store)
        ' The voucher kind, employee code and employee name are typed straight into their boxes
        ' rather than picked.
        p.s_kind.Text = "إرجاع عهده"
        p.emplo_u_nom.Text = "E1"
        p.emplo_emplo_name.Text = "موظف اختبار"
        ' The addition voucher takes the item through the kind_in picker rather than through
        ' PickF2: the item box holds the code, But7 opens the picker, and kind_in_in takes the
        ' first listed row into the voucher.
        p.k_n_nom.Text = "7" & n & Tag
        p.But7.PerformClick()
        LorbeVik.My.MyProject.Forms.kind_in.ListView1.Items(0).Selected = True
        LorbeVik.My.MyProject.Forms.kind_in.kind_in_in()
        ' Count and cost are given as strings, as a user would type them. The add button appends
        ' the single line, so the voucher is returned unsaved with one row.
        p.countt.Text = count
        p.sale_p.Text = cost
        p.Button1.PerformClick()
        Return p
    End Function

    ''' <summary>
    ''' Starts a new issue voucher from a list the caller has already opened with the issue kind. It
    ''' fills the store, kind and employee and leaves the voucher unsaved and empty.
    ''' </summary>
    Private Shared Function NewIssue(list As all_f_sale, store As String) As f_sale
        list.Button3.PerformClick()
        Dim f = LorbeVik.My.MyProject.Forms.f_sale
        PickStore(f.stor_name, f.stor_id, store)
        f.s_kind.Text = "عهده"
        f.emplo_u_nom.Text = "E1"
        f.emplo_emplo_name.Text = "موظف اختبار"
        ' ChkB1 is unchecked so that items go in through the F2 pick and the add button; the first
        ' test checks it so that leaving the item box with a barcode adds the item at once.
        f.ChkB1.Checked = False
        Return f
    End Function

    ' ---------------------------------------------------------------- issue voucher (f_sale)

    <Fact>
    Public Sub Issue_voucher_takes_items_by_code_barcode_and_name_refuses_more_than_the_balance_and_saves()
        Session.SignIn()
        Dim store = NewStore()
        ' Three items start with 10 each. Only the second item's barcode is kept, for the scan
        ' below.
        NewItem(1, store, 10) : Dim b2 = NewItem(2, store, 10) : NewItem(3, store, 10)
        Dim code As String = Nothing
        Ui.Run(Sub()
                   Dim list = OpenList("صرف مواد")
                   Dim f = NewIssue(list, store)
                   ' With ChkB1 checked, leaving the item box holding barcode 82Tag adds a single
                   ' line for item code 72Tag.
                   f.ChkB1.Checked = True
                   f.k_n_nom.Text = b2
                   f.leave_code()
                   Assert.Equal(1, f.dg.RowCount)
                   Assert.Equal("72" & Tag, f.dg.Rows(0).Cells("sf_k_code").Value.ToString)
                   f.ChkB1.Checked = False
                   PickF2(f.k_n_nom, f.But7, "71" & Tag, f.countt, "4", f.Button1)
                   ' Drops the message left by the first pick so the next assert sees only what
                   ' the over-balance pick shows.
                   Ui.TakeShown()
                   ' Asking for 11 of an item that holds 10 is refused with a message. No line is
                   ' added, and the count box is reset to the 10 still available.
                   PickF2(f.k_n_nom, f.But7, "مادة 3" & Tag, f.countt, "11", f.Button1)
                   Assert.Contains("الرصيد المتوفر لا يكفي الكمية المصروفه", Ui.TakeShown())
                   Assert.Equal(2, f.dg.RowCount)
                   Assert.Equal("10", f.countt.Text)
                   ' Lowering the count to 3 lets the third line in, for three lines in all.
                   f.countt.Text = "3"
                   f.Button1.PerformClick()
                   Assert.Equal(3, f.dg.RowCount)
                   ' Row 1 is item 1's line, and its count goes from 4 to 5.
                   EditCount(f.dg, 1, f.Button12, "5")
                   Assert.Equal(5D, CDec(f.dg.Rows(1).Cells("sf_count").Value))
                   ' Deleting row 0 removes the scanned item 2 line, leaving the lines for items 1
                   ' and 3.
                   f.dg.ClearSelection()
                   f.dg.Rows(0).Selected = True
                   f.Button14.PerformClick()
                   Assert.Equal(2, f.dg.RowCount)
                   f.Button4.PerformClick()
                   Assert.Contains("تم حفظ السند بنجاح", Ui.TakeShown())
                   ' The saved voucher number is kept for the database check made after the form
                   ' work ends.
                   code = f.fs_code.Text
                   CloseAll()
               End Sub)
        ' The saved voucher has two lines. The balances read 10 − 5 = 5 for item 1, an untouched
        ' 10 for item 2, whose line was deleted, and 10 − 3 = 7 for item 3.
        Assert.Equal(2, CInt(Q("SELECT COUNT(*) FROM sf_sale s JOIN f_sale h ON h.id_ky = s.id_ky WHERE h.fs_code = @p0", CInt(code))))
        Assert.Equal(5D, Balance(1))
        Assert.Equal(10D, Balance(2))
        Assert.Equal(7D, Balance(3))
    End Sub

    <Fact>
    Public Sub Issue_voucher_save_is_refused_without_lines_or_without_a_kind()
        Session.SignIn()
        Dim store = NewStore()
        NewItem(1, store, 10)
        Ui.Run(Sub()
                   Dim f = NewIssue(OpenList("صرف مواد"), store)
                   ' Clears anything shown when the voucher opened, so the next assert sees only
                   ' the refusal.
                   Ui.TakeShown()
                   f.Button4.PerformClick()
                   Assert.Contains("لا يمكن حفظ سند لا يحتوي على أصناف", Ui.TakeShown())
                   PickF2(f.k_n_nom, f.But7, "71" & Tag, f.countt, "1", f.Button1)
                   ' The kind is emptied through both SelectedItem and Text, so the second refusal
                   ' is the missing-kind message, now that a line exists.
                   f.s_kind.SelectedItem = Nothing
                   f.s_kind.Text = ""
                   f.Button4.PerformClick()
                   Assert.Contains("لا يمكن الحفظ بدون نوع السند", Ui.TakeShown())
                   CloseAll()
               End Sub)
        ' Neither refused save wrote a line for the item.
        Assert.Equal(0, CInt(Q("SELECT COUNT(*) FROM sf_sale WHERE sf_k_code = @p0", "71" & Tag)))
    End Sub

    <Fact>
    Public Sub Issue_voucher_F12_saves_prints_and_starts_the_next_and_F10_starts_a_new_one()
        Session.SignIn()
        Dim store = NewStore()
        NewItem(1, store, 10)
        Ui.Run(Sub()
                   Dim f = NewIssue(OpenList("صرف مواد"), store)
                   PickF2(f.k_n_nom, f.But7, "71" & Tag, f.countt, "2", f.Button1)
                   f.cprint.Checked = True
                   ' With cprint checked, Button3 saves, prints the issue report and starts a new
                   ' voucher; that is why the state reads "new" and the grid is empty.
                   f.Button3.PerformClick()
                   Assert.Contains("مادة 1" & Tag, Printed(Of inv_netaq)())
                   Assert.Equal("new", f.hala.Text)
                   Assert.Equal(0, f.dg.RowCount)
                   ' The new voucher does not keep the kind and the employee, so they are typed
                   ' again.
                   f.s_kind.Text = "عهده"
                   f.emplo_u_nom.Text = "E1"
                   PickF2(f.k_n_nom, f.But7, "71" & Tag, f.countt, "3", f.Button1)
                   f.Button4.PerformClick()
                   ' Button4 has just saved the second voucher, and Button6 now starts the third.
                   f.Button6.PerformClick()
                   Assert.Equal("new", f.hala.Text)
                   f.s_kind.Text = "عهده"
                   f.emplo_u_nom.Text = "E1"
                   PickF2(f.k_n_nom, f.But7, "71" & Tag, f.countt, "4", f.Button1)
                   Assert.Equal(1, f.dg.RowCount)
                   Ui.TakeShown()
                   f.Button4.PerformClick()
                   Assert.Contains("تم حفظ السند بنجاح", Ui.TakeShown())
                   CloseAll()
               End Sub)
        ' Three distinct vouchers carry the item, with one line each of 2, 3 and 4, so 10 − 2 − 3
        ' − 4 leaves a balance of 1.
        Assert.Equal(3, CInt(Q("SELECT COUNT(DISTINCT h.id_ky) FROM sf_sale s JOIN f_sale h ON h.id_ky = s.id_ky WHERE s.sf_k_code = @p0", "71" & Tag)))
        For i As Integer = 2 To 4
            Assert.Equal(1, CInt(Q("SELECT COUNT(*) FROM sf_sale WHERE sf_k_code = @p0 AND sf_count = @p1", "71" & Tag, i)))
        Next
        Assert.Equal(1D, Balance(1))
    End Sub

    <Fact>
    Public Sub Addition_voucher_line_edit_additional_information_and_notes_are_saved()
        Session.SignIn()
        Dim store = NewStore()
        NewItem(1, store, 0)
        Dim code As String = Nothing
        Ui.Run(Sub()
                   ' The opening is 0, so the balance after saving equals the saved count alone.
                   Dim p = NewAddition(store, 1, "4", "25")
                   p.dg.ClearSelection()
                   p.dg.Rows(0).Selected = True
                   ' edit_count2 is the addition voucher's line dialog, which edits count, price
                   ' and discount together.
                   Dim ec = LorbeVik.My.MyProject.Forms.edit_count2
                   InDialog(ec, Sub()
                                    ec.n_count.Text = "6"
                                    ec.n_price.Text = "20"
                                    ec.k_khasm0.Text = "10"
                                End Sub, p.Button12)
                   ' 6 × 20 = 120, and 108 is what remains after a discount of 10 percent of the
                   ' line.
                   Assert.Equal(108D, CDec(p.dg.Rows(0).Cells("sf_total").Value))
                   Dim ed = LorbeVik.My.MyProject.Forms.f_edafi
                   ' Button19 opens the additional-information dialog and Button17 the notes
                   ' dialog; both write back into the voucher's own boxes before it is saved.
                   InDialog(ed, Sub() ed.amr_shera_nom.Text = "PO" & Tag, p.Button19)
                   Assert.Equal("PO" & Tag, p.amr_shera_nom.Text)
                   Dim fm = LorbeVik.My.MyProject.Forms.f_memo
                   InDialog(fm, Sub() fm.memo.Text = "ملاحظة " & Tag, p.Button17)
                   Ui.TakeShown()
                   p.Button4.PerformClick()
                   Assert.Contains("تم حفظ سند الإضافة بنجاح", Ui.TakeShown())
                   code = p.fs_code.Text
                   CloseAll()
               End Sub)
        ' The purchase-order number and the notes are stored in the header, and the edited total
        ' is stored on the line.
        Assert.Equal("PO" & Tag, Q("SELECT amr_shera_nom FROM f_purch WHERE fs_code = @p0", CInt(code)))
        Assert.Equal("ملاحظة " & Tag, Q("SELECT fs_memo FROM f_purch WHERE fs_code = @p0", CInt(code)))
        Assert.Equal(108D, CDec(Q("SELECT s.sf_total FROM sub_purch s JOIN f_purch h ON h.id_ky = s.id_ky WHERE h.fs_code = @p0", CInt(code))))
        ' Only the edited count of 6 reaches the balance, not the 4 the line was first added with.
        Assert.Equal(6D, Balance(1))
    End Sub

    <Fact>
    Public Sub Request_and_addition_are_reopened_from_the_list_the_request_edited_and_saved_again()
        Session.SignIn()
        Dim store = NewStore()
        ' Requests do not move stock: item 1's final balance of 17 is its opening 10 plus the
        ' edited addition of 7 alone.
        NewItem(1, store, 10) : NewItem(2, store, 10) : NewItem(3, store, 10)
        Dim request As String = Nothing
        Ui.Run(Sub()
                   OpenList("طلب صرف").Button3.PerformClick()
                   Dim t = LorbeVik.My.MyProject.Forms.f_talab
                   PickStore(t.stor_name, t.stor_id, store)
                   t.s_kind.Text = "عهده"
                   t.emplo_u_nom.Text = "E1"
                   t.ChkB1.Checked = False
                   PickF2(t.k_n_nom, t.But7, "71" & Tag, t.countt, "3", t.Button1)
                   PickF2(t.k_n_nom, t.But7, "72" & Tag, t.countt, "2", t.Button1)
                   Ui.TakeShown()
                   t.Button4.PerformClick()
                   Assert.Contains("تم حفظ الطلب بنجاح", Ui.TakeShown())
                   request = t.fs_code.Text
                   CloseAll()

                   ' Searching the list by the saved number and selecting its one row lists the
                   ' request's two lines in List2.
                   Dim list = OpenList("طلب صرف")
                   list.fs_code_0.Text = request
                   list.Button9.PerformClick()
                   list.ListView1.Items(0).Selected = True
                   Assert.Equal(2, list.List2.Items.Count)
                   ' Button2 reopens the selected voucher for editing, with its saved lines in the
                   ' grid.
                   list.Button2.PerformClick()
                   t = LorbeVik.My.MyProject.Forms.f_talab
                   Assert.Equal("edit", t.hala.Text)
                   Assert.Equal(2, t.dg.RowCount)
                   t.ChkB1.Checked = False
                   t.dg.ClearSelection()
                   t.dg.Rows(0).Selected = True
                   ' Row 0 is the item 1 line. Deleting it and adding item 3 leaves lines for
                   ' items 2 and 3.
                   t.Button14.PerformClick()
                   PickF2(t.k_n_nom, t.But7, "73" & Tag, t.countt, "5", t.Button1)
                   Ui.TakeShown()
                   t.Button4.PerformClick()
                   Assert.Contains("تم حفظ", Ui.TakeShown())
                   ' Closing the reopened voucher must dispose it, so the next use of the default
                   ' instance builds a fresh form.
                   t.Close()
                   Assert.True(t.IsDisposed, "the reopened request does not close")
                   CloseAll()

                   ' The second voucher is an addition of 4 at a cost of 5, so its line in the
                   ' list shows 4 × 5 = 20 in column 8.
                   Dim p = NewAddition(store, 1, "4", "5")
                   p.Button4.PerformClick()
                   Dim code = p.fs_code.Text
                   CloseAll()
                   list = OpenList("إضافة مواد")
                   list.fs_code_0.Text = code
                   list.Button9.PerformClick()
                   list.ListView1.Items(0).Selected = True
                   Assert.Equal(20D, CDec(list.List2.Items(0).SubItems(8).Text))
                   ' OnDoubleClick is protected, so it is invoked through reflection to raise
                   ' DoubleClick as a mouse would; this opens the addition for viewing only.
                   GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list.ListView1, {EventArgs.Empty})
                   p = LorbeVik.My.MyProject.Forms.f_purch
                   Assert.Equal("view", p.hala.Text)
                   Assert.Equal(code, p.fs_code.Text)
                   Assert.Equal(1, p.dg.RowCount)
                   p.Close()
                   Assert.True(p.IsDisposed, "the addition reopened for view does not close")
                   ' Button2 reopens the same addition for editing, and its line count is changed
                   ' from 4 to 7.
                   list.Button2.PerformClick()
                   p = LorbeVik.My.MyProject.Forms.f_purch
                   Assert.Equal("edit", p.hala.Text)
                   p.dg.ClearSelection()
                   p.dg.Rows(0).Selected = True
                   Dim ec = LorbeVik.My.MyProject.Forms.edit_count2
                   InDialog(ec, Sub() ec.n_count.Text = "7", p.Button12)
                   Ui.TakeShown()
                   p.Button4.PerformClick()
                   Assert.Contains("تم حفظ", Ui.TakeShown())
                   p.Close()
                   Assert.True(p.IsDisposed, "the reopened addition does not close")
                   CloseAll()
               End Sub)
        ' 10 + 7 = 17. The request keeps no line for item 1 and one line each for items 2 and 3.
        Assert.Equal(17D, Balance(1))
        Dim lines = "SELECT COUNT(*) FROM sf_talab s JOIN f_talab h ON h.id_ky = s.id_ky WHERE h.fs_code = @p0 AND s.sf_k_code = @p1"
        Assert.Equal(0, CInt(Q(lines, CInt(request), "71" & Tag)))
        Assert.Equal(1, CInt(Q(lines, CInt(request), "72" & Tag)))
        Assert.Equal(1, CInt(Q(lines, CInt(request), "73" & Tag)))
    End Sub

    <Fact>
    Public Sub Issue_voucher_line_options_item_information_purpose_and_notes_are_kept()
        Session.SignIn()
        Dim store = NewStore()
        NewItem(1, store, 10)
        ' Inserts an issue voucher kind with one purpose under it; picking that kind fills the
        ' purpose box, as the next lines check.
        Q("INSERT INTO aspap (kind, main_sap, sub_sap) VALUES (N'صرف', @p0, @p1)", "صرف " & Tag, "غرض " & Tag)
        Dim code As String = Nothing
        Ui.Run(Sub()
                   Dim f = NewIssue(OpenList("صرف مواد"), store)
                   f.s_kind.SelectedItem = "صرف " & Tag
                   Assert.Contains("غرض " & Tag, f.sapap.Items.Cast(Of Object).Select(Function(x) x.ToString))
                   f.sapap.SelectedItem = "غرض " & Tag
                   f.k_n_nom.Text = "71" & Tag
                   f.But7.PerformClick()
                   ' Button13 opens the item information form, whose list shows the store with its
                   ' balance of 10.
                   f.Button13.PerformClick()
                   Dim info = LorbeVik.My.MyProject.Forms.memo
                   ' Val reads the leading number from the balance text, so a formatted value such
                   ' as "10.00" still matches.
                   Assert.Contains(info.List1.Items.Cast(Of ListViewItem), Function(i) i.Text = store AndAlso Val(i.SubItems(1).Text) = 10)
                   info.Close()
                   f.countt.Text = "2"
                   f.Button1.PerformClick()
                   f.dg.ClearSelection()
                   f.dg.Rows(0).Selected = True
                   Dim kp = LorbeVik.My.MyProject.Forms.kind_prop
                   ' Button15 opens the line properties dialog for the selected row, and the
                   ' serial typed there lands in the row's serials cell.
                   InDialog(kp, Sub()
                                    kp.serials.Text = "SN" & Tag
                                    kp.wasf.Text = "وصف " & Tag
                                End Sub, f.Button15)
                   Assert.Equal("SN" & Tag, f.dg.Rows(0).Cells("serials").Value)
                   Dim fm = LorbeVik.My.MyProject.Forms.f_memo
                   ' In the issue voucher the notes dialog opens from Button11, while the addition
                   ' voucher uses Button17.
                   InDialog(fm, Sub() fm.memo.Text = "ملاحظة " & Tag, f.Button11)
                   Assert.Equal("ملاحظة " & Tag, f.fs_memo.Text)
                   f.Button4.PerformClick()
                   code = f.fs_code.Text
                   CloseAll()
               End Sub)
        ' The purpose, the notes and the line serial are all stored with the saved voucher.
        Assert.Equal("غرض " & Tag, Q("SELECT sapap FROM f_sale WHERE fs_code = @p0", CInt(code)))
        Assert.Equal("ملاحظة " & Tag, Q("SELECT fs_memo FROM f_sale WHERE fs_code = @p0", CInt(code)))
        Assert.Equal("SN" & Tag, Q("SELECT s.serials FROM sf_sale s JOIN f_sale h ON h.id_ky = s.id_ky WHERE h.fs_code = @p0", CInt(code)))
    End Sub

    ' ---------------------------------------------------------------- addition voucher (f_purch)

    <Fact>
    Public Sub Addition_voucher_with_cost_discount_and_tax_raises_the_balance()
        Session.SignIn()
        Dim store = NewStore()
        NewItem(1, store, 2)
        ' Turns tax on for the item, at a rate of 15, after NewItem created it with tax off.
        Q("UPDATE kinds SET tax = 1, k_tax_valu = 15 WHERE k_code = @p0", "71" & Tag)
        Dim code As String = Nothing
        Ui.Run(Sub()
                   Dim list = OpenList("إضافة مواد")
                   list.Button3.PerformClick()
                   Dim f = LorbeVik.My.MyProject.Forms.f_purch
                   PickStore(f.stor_name, f.stor_id, store)
                   f.s_kind.Text = "إرجاع عهده"
                   f.emplo_u_nom.Text = "E1"
                   f.emplo_emplo_name.Text = "موظف اختبار"
                   f.k_n_nom.Text = "71" & Tag
                   f.But7.PerformClick()
                   Dim picker = LorbeVik.My.MyProject.Forms.kind_in
                   picker.ListView1.Items(0).Selected = True
                   picker.kind_in_in()
                   Assert.Equal("71" & Tag, f.k_n_nom0.Text)
                   ' With tax on, leaving the discount box taxes count x price less count x unit discount.
                   f.countt.Text = "4" : f.sale_p.Text = "50" : f.pu_k.Text = "5"
                   ' tax_ok0 is forced on only for this one leave event and restored in Finally,
                   ' so a failing assert cannot leave it set for the tests that follow.
                   Dim taxOn = GlobalVariables.tax_ok0
                   GlobalVariables.tax_ok0 = True
                   Try
                       ' OnLeave is protected, so reflection raises Leave as moving focus away
                       ' would. (4 × 50 − 4 × 5) = 180, and 15 percent of 180 is 27.
                       GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.pu_k, {EventArgs.Empty})
                   Finally
                       GlobalVariables.tax_ok0 = taxOn
                   End Try
                   Assert.Equal(27D, CDec(f.pu_tax.Text))
                   f.countt.Text = "6"
                   f.sale_p.Text = "10"
                   f.pu_k.Text = "1"
                   ' The tax is typed as 9 by hand, so the line total is 6 × 10 − 6 × 1 + 9 = 63.
                   f.pu_tax.Text = "9"
                   ' On save, the sale price of 12 replaces the 7 that NewItem gave the unit.
                   f.sale_p2.Text = "12"
                   f.Button1.PerformClick()
                   Assert.Equal(1, f.dg.RowCount)
                   Assert.Equal(63D, CDec(f.dg.Rows(0).Cells("sf_total").Value))
                   ' Toggo is visible on this voucher and is switched off before saving.
                   Assert.True(f.Toggo.Visible)
                   f.Toggo.EditValue = False
                   Ui.TakeShown()
                   f.Button4.PerformClick()
                   Assert.Contains("تم حفظ سند الإضافة بنجاح", Ui.TakeShown())
                   code = f.fs_code.Text
                   CloseAll()
               End Sub)
        Assert.Equal(63D, CDec(Q("SELECT s.sf_total FROM sub_purch s JOIN f_purch h ON h.id_ky = s.id_ky WHERE h.fs_code = @p0", CInt(code))))
        ' 2 + 6 = 8.
        Assert.Equal(8D, Balance(1))
        Assert.Equal(12D, CDec(Q("SELECT k_unit_price1 FROM kinds_units WHERE k_code = @p0", "71" & Tag)))
    End Sub

    <Fact>
    Public Sub Addition_voucher_takes_the_supplier_picked_after_Enter_in_its_name_box_and_the_issue_voucher_does_not()
        Session.SignIn()
        Dim store = NewStore()
        NewItem(1, store, 0)
        ' The supplier, which has tax, and the employee are named so that both names share the
        ' same word and the tag; a search on that shared text could match either account.
        Q("INSERT INTO acounts (ac_kind, ac_code, ac_name, Acctype, tax) VALUES (N'مورد', @p0, @p1, '2', 1)", "6" & Tag, "مورد سند " & Tag)
        Q("INSERT INTO acounts (ac_kind, ac_code, ac_name, Acctype, tax) VALUES (N'موظف', @p0, @p1, '2', 0)", "8" & Tag, "موظف سند " & Tag)
        Dim listed As Integer = -1
        Dim code As String = Nothing
        ' fill runs for each modal box the program opens. It acts only on the account picker,
        ' records how many rows it lists, selects the first row if there is one, and takes it with
        ' in_ac.
        Dim fill As Action(Of Form) = Sub(d)
                                          Dim a = TryCast(d, acount_in)
                                          If a Is Nothing Then Exit Sub
                                          listed = a.ListView1.Items.Count
                                          If listed > 0 Then a.ListView1.Items(0).Selected = True
                                          a.in_ac()
                                      End Sub
        Ui.Run(Sub() Filling(fill, Sub()
                                       Dim p = NewAddition(store, 1, "1", "5")
                                       p.ac_name0.Text = "سند " & Tag
                                       ' Enter in the addition's account name box lists one
                                       ' account for the shared search text, the supplier, whose
                                       ' code, name and tax flag land in the voucher.
                                       Ui.Press(p.ac_name0, "OnKeyDown", Keys.Enter)
                                       Assert.Equal({"1", "6" & Tag, "مورد سند " & Tag, "True"}, {listed.ToString, p.ac_code0.Text, p.ac_name0.Text, p.ac_tax.Checked.ToString})
                                       p.Button4.PerformClick()
                                       code = p.fs_code.Text
                                       CloseAll()
                                       OpenList("صرف مواد").Button3.PerformClick()
                                       Dim f = LorbeVik.My.MyProject.Forms.f_sale
                                       ' The new issue voucher starts with no employee.
                                       Assert.Equal("", f.emplo_u_nom.Text & f.emplo_emplo_name.Text)
                                       ' The shared picker of the issue voucher's employee box keeps no supplier filter.
                                       f.emplo_emplo_name.Text = "موظف سند " & Tag
                                       ' The search text here matches only the employee's name, so
                                       ' the picker lists one row and its code lands in the
                                       ' voucher.
                                       Ui.Press(f.emplo_emplo_name, "OnKeyUp", Keys.Enter)
                                       Assert.Equal({"1", "8" & Tag}, {listed.ToString, f.emplo_u_nom.Text})
                                       CloseAll()
                                   End Sub))
        ' The supplier's code and name are stored with the saved addition.
        Assert.Equal("مورد سند " & Tag, Q("SELECT ac_name FROM f_purch WHERE fs_code = @p0 AND ac_code = @p1", CInt(code), "6" & Tag))
    End Sub

    ' ---------------------------------------------------------------- request (f_talab) copied into an issue

    <Fact>
    Public Sub Request_is_saved_and_copied_into_an_issue_voucher()
        Session.SignIn()
        Dim store = NewStore()
        NewItem(1, store, 10) : NewItem(2, store, 10)
        Dim request As String = Nothing
        Ui.Run(Sub()
                   Dim list = OpenList("طلب صرف")
                   list.Button3.PerformClick()
                   Dim t = LorbeVik.My.MyProject.Forms.f_talab
                   PickStore(t.stor_name, t.stor_id, store)
                   t.s_kind.Text = "عهده"
                   t.emplo_u_nom.Text = "E1"
                   t.emplo_emplo_name.Text = "موظف اختبار"
                   t.ChkB1.Checked = False
                   ' The request takes its quantities through countt_mt: 3 of item 1 and 2 of item
                   ' 2.
                   PickF2(t.k_n_nom, t.But7, "71" & Tag, t.countt_mt, "3", t.Button1)
                   PickF2(t.k_n_nom, t.But7, "72" & Tag, t.countt_mt, "2", t.Button1)
                   t.dg.ClearSelection()
                   t.dg.Rows(0).Selected = True
                   t.Button12.PerformClick()
                   Ui.TakeShown()
                   t.Button4.PerformClick()
                   Assert.Contains("تم حفظ الطلب بنجاح", Ui.TakeShown())
                   request = t.fs_code.Text
                   ' Button6 starts another request whose line is never saved, because CloseAll
                   ' closes it unsaved, so the saved request keeps its two lines.
                   t.Button6.PerformClick()
                   Assert.Equal("new", t.hala.Text)
                   PickF2(t.k_n_nom, t.But7, "71" & Tag, t.countt, "1", t.Button1)
                   Assert.Equal(1, t.dg.RowCount)
                   CloseAll()

                   Dim f = NewIssue(OpenList("صرف مواد"), store)
                   ' Typing the request number and pressing Button17 copies the request's lines,
                   ' in order and with their counts, into the issue voucher.
                   f.talap_id_ky.Text = request
                   f.Button17.PerformClick()
                   Assert.Equal(2, f.dg.RowCount)
                   Assert.Equal({3D, 2D}, {CDec(f.dg.Rows(0).Cells("sf_count").Value), CDec(f.dg.Rows(1).Cells("sf_count").Value)})
                   Assert.Equal("72" & Tag, f.dg.Rows(1).Cells("sf_k_code").Value.ToString)
                   ' The copied item 2 line is lowered from 2 to 1 before saving.
                   EditCount(f.dg, 1, f.Button12, "1")
                   f.Button4.PerformClick()
                   Assert.Contains("تم حفظ السند بنجاح", Ui.TakeShown())
                   CloseAll()
               End Sub)
        Assert.Equal(2, CInt(Q("SELECT COUNT(*) FROM sf_talab s JOIN f_talab h ON h.id_ky = s.id_ky WHERE h.fs_code = @p0", CInt(request))))
        ' 10 − 3 = 7 and 10 − 1 = 9.
        Assert.Equal(7D, Balance(1))
        Assert.Equal(9D, Balance(2))
    End Sub

    ' ---------------------------------------------------------------- the list (all_f_sale)

    <Fact>
    Public Sub Voucher_is_listed_reopened_from_the_list_edited_and_saved_again()
        Session.SignIn()
        Dim store = NewStore()
        NewItem(1, store, 10) : NewItem(2, store, 10) : NewItem(3, store, 10)
        Ui.Run(Sub()
                   Dim f = NewIssue(OpenList("صرف مواد"), store)
                   PickF2(f.k_n_nom, f.But7, "71" & Tag, f.countt, "4", f.Button1)
                   PickF2(f.k_n_nom, f.But7, "72" & Tag, f.countt, "2", f.Button1)
                   f.Button4.PerformClick()
                   Dim code = f.fs_code.Text
                   CloseAll()
                   ' Drops the messages left from saving, so the count assert below reports only
                   ' what the list shows.
                   Ui.TakeShown()

                   Dim list = OpenList("صرف مواد")
                   list.fs_code_0.Text = code
                   list.Button9.PerformClick()
                   ' The message taken from the UI serves as the failure text, so a wrong row
                   ' count shows what the list said.
                   Assert.True(1 = list.ListView1.Items.Count, Ui.TakeShown())
                   list.ListView1.Items(0).Selected = True
                   Assert.Equal(2, list.List2.Items.Count)
                   ' Column 3 of a listed line holds the item code.
                   Assert.Equal("71" & Tag, list.List2.Items(0).SubItems(3).Text)
                   list.Button2.PerformClick()
                   Dim e = LorbeVik.My.MyProject.Forms.f_sale
                   Assert.Equal("edit", e.hala.Text)
                   Assert.Equal(code, e.fs_code.Text)
                   Assert.Equal(2, e.dg.RowCount)
                   e.ChkB1.Checked = False
                   ' Row 0, item 1, goes from 4 to 6; then row 1, item 2, is deleted and item 3 is
                   ' added with 1.
                   EditCount(e.dg, 0, e.Button12, "6")
                   e.dg.ClearSelection()
                   e.dg.Rows(1).Selected = True
                   e.Button14.PerformClick()
                   PickF2(e.k_n_nom, e.But7, "73" & Tag, e.countt, "1", e.Button1)
                   e.Button4.PerformClick()
                   Assert.Contains("تم حفظ السند بنجاح", Ui.TakeShown())
                   e.Close()
                   Assert.True(e.IsDisposed, "the reopened issue does not close")
                   CloseAll()
               End Sub)
        ' 10 − 6 = 4, 10 once item 2's line is gone, and 10 − 1 = 9.
        Assert.Equal(4D, Balance(1))
        Assert.Equal(10D, Balance(2))
        Assert.Equal(9D, Balance(3))
    End Sub

    <Fact>
    Public Sub List_is_filtered_by_date_range_and_kind_and_deletes_and_prints_the_summary()
        Session.SignIn()
        Dim store = NewStore()
        NewItem(1, store, 10)
        Ui.Run(Sub()
                   Dim f = NewIssue(OpenList("صرف مواد"), store)
                   PickF2(f.k_n_nom, f.But7, "71" & Tag, f.countt, "1", f.Button1)
                   f.Button4.PerformClick()
                   CloseAll()
                   Ui.TakeShown()

                   Dim list = OpenList("صرف مواد")
                   ' The list filters on the store name and its id together, so both are set,
                   ' paired the same way PickStore pairs them.
                   list.stor_name0.Text = store
                   list.stor_id0.Text = DLookup("stor_id", "stors", "stor_name='" & store & "'").ToString
                   list.Button9.PerformClick()
                   Assert.True(1 = list.ListView1.Items.Count, Ui.TakeShown())
                   Assert.Equal("صرف مواد", list.ListView1.Items(0).SubItems(2).Text)
                   ' Dates are typed as day/month/year, and a range starting tomorrow holds none
                   ' of today's vouchers.
                   list.date_from.Text = Format(Date.Today.AddDays(1), "dd/MM/yyyy")
                   list.date_to.Text = Format(Date.Today.AddDays(3), "dd/MM/yyyy")
                   list.Button9.PerformClick()
                   Assert.Equal(0, list.ListView1.Items.Count)
                   ' Choosing the today range sets the converted to-date box to DateConvert of
                   ' today. Typing yesterday into the converted from-date box and leaving it
                   ' writes yesterday back into date_from.
                   list.reng.Text = "اليوم"
                   Assert.Equal(DateConvert(Date.Today), list.date_to_h.Text)
                   list.date_from_h.Text = DateConvert(Date.Today.AddDays(-1))
                   GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list.date_from_h, {EventArgs.Empty})
                   Assert.Equal(Format(Date.Today.AddDays(-1), "dd/MM/yyyy"), list.date_from.Text)
                   ' A filter on the addition kind hides the issue voucher, and switching back to
                   ' the issue kind shows it again.
                   list.g_kind0.EditValue = "إضافة مواد"
                   list.Button9.PerformClick()
                   Assert.Equal(0, list.ListView1.Items.Count)
                   list.g_kind0.EditValue = "صرف مواد"
                   list.Button9.PerformClick()
                   Assert.True(1 = list.ListView1.Items.Count, Ui.TakeShown())

                   ' Button6 prints the list summary. Its drawn text must hold the store and show
                   ' the report title before the document-number heading.
                   list.Button6.PerformClick()
                   Dim summary = Printed(Of report_01)()
                   Assert.Contains(store, summary)
                   Assert.True(summary.IndexOf("تقرير توضيحي") < summary.IndexOf("رقم المستند"), summary)

                   list.ListView1.Items(0).Selected = True
                   ' Setting Ui.Answer to Yes confirms the delete prompt. It is put back to OK in
                   ' Finally so later prompts are not answered Yes.
                   Ui.Answer = DialogResult.Yes
                   Try
                       list.Button1.PerformClick()
                   Finally
                       Ui.Answer = DialogResult.OK
                   End Try
                   Assert.Equal(0, list.ListView1.Items.Count)
                   CloseAll()
               End Sub)
        ' Deleting the voucher returns item 1's balance to its opening 10.
        Assert.Equal(10D, Balance(1))
    End Sub

    ' ---------------------------------------------------------------- the pickers and the payment summary

    ''' <summary>Runs work while each modal box the program opens is first filled by fill, as a person fills it.</summary>
    Private Shared Sub Filling(fill As Action(Of Form), work As Action)
        ' Ui.OnModal is cleared in Finally, so a fill handler never outlives its test, even when
        ' work throws.
        Ui.OnModal = fill
        Try
            work()
        Finally
            Ui.OnModal = Nothing
        End Try
    End Sub

    ''' <summary>Types the search into a picker (cost_center, emplo_in) and selects the first row it lists.</summary>
    Private Shared Sub Pick(search As TextBox, list As ListView, text As String)
        search.Text = text
        ' Only the first row is taken, so the search text must be specific enough to list the
        ' wanted entry first.
        If list.Items.Count > 0 Then list.Items(0).Selected = True
    End Sub

    ''' <summary>Presses open, which shows a dialog T from inside another dialog: Ui's closer, still busy with the
    ''' outer one, does not reach it, so a timer here fills it as a person would (fill closes it).</summary>
    Private Shared Sub Nested(Of T As Form)(open As Button, fill As Action(Of T))
        ' A WinForms timer ticks on the UI thread's message loop, which keeps running while the
        ' outer dialog is modal, so it can look for the nested dialog every 100 ms.
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' Nothing happens on a tick until a visible form of type T
                                   ' exists.
                                   Dim d = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                   If d Is Nothing Then Exit Sub
                                   ' The timer stops before fill runs, so the dialog is filled
                                   ' only once even if filling takes longer than one tick.
                                   timer.Stop()
                                   fill(d)
                               End Sub
        timer.Start()
        open.PerformClick()
        ' Disposing the timer after the click returns stops it even when no dialog of type T ever
        ' appeared.
        timer.Dispose()
    End Sub

    <Fact>
    Public Sub Cost_centre_and_employee_picked_are_written_into_each_voucher_saved_and_filter_the_list()
        Session.SignIn()
        Dim store = NewStore()
        NewItem(1, store, 10)
        ' The cost centre is placed under root 0 with a full path that differs from its name, so
        ' the two kinds of output can be told apart.
        Q("INSERT INTO w_s_kind (p_id, w_s, full_path, dell) VALUES (0, @p0, @p1, 0)", "مركز " & Tag, "المشاريع / مركز " & Tag)
        Dim centre = Q("SELECT id FROM w_s_kind WHERE w_s = @p0", "مركز " & Tag).ToString
        ' The same @p0 fills both u_nom and id_ky, so the employee's id_ky equals its number.
        Q("INSERT INTO hikal (u_nom, emplo_name, edara, kesm_name, id_ky) VALUES (@p0, @p1, N'الإدارة', N'القسم', @p0)", "9" & Tag, "موظف " & Tag)
        Dim fill As Action(Of Form) = Sub(d)
                                          ' Each picker the vouchers open gets its own search
                                          ' text, and any other modal form is left untouched.
                                          If TypeOf d Is cost_center Then Pick(CType(d, cost_center).s1, CType(d, cost_center).ListView1, "مركز " & Tag)
                                          If TypeOf d Is emplo_in Then Pick(CType(d, emplo_in).s1, CType(d, emplo_in).ListView1, "موظف " & Tag)
                                      End Sub
        Ui.Run(Sub() Filling(fill, Sub()
                                       Dim f = NewIssue(OpenList("صرف مواد"), store)
                                       ' On the issue voucher, Button16 opens the cost centre
                                       ' picker and Button2 the employee picker; the addition
                                       ' voucher uses Button7 for the employee.
                                       f.Button16.PerformClick()
                                       f.Button2.PerformClick()
                                       Assert.Equal({centre, "مركز " & Tag, "9" & Tag, "موظف " & Tag}, {f.cost_center_id.Text, f.cost_center_w_s.Text, f.emplo_u_nom.Text, f.emplo_emplo_name.Text})
                                       PickF2(f.k_n_nom, f.But7, "71" & Tag, f.countt, "1", f.Button1)
                                       f.Button4.PerformClick()
                                       CloseAll()
                                       ' With the full path option the picker gives the centre's path.
                                       GlobalVariables.u_UseFullPath = True
                                       OpenList("طلب صرف").Button3.PerformClick()
                                       Dim t = LorbeVik.My.MyProject.Forms.f_talab
                                       t.Button16.PerformClick()
                                       t.Button2.PerformClick()
                                       Assert.Equal({centre, "المشاريع / مركز " & Tag, "9" & Tag}, {t.cost_center_id.Text, t.cost_center_w_s.Text, t.emplo_u_nom.Text})
                                       CloseAll()
                                       OpenList("إضافة مواد").Button3.PerformClick()
                                       Dim p = LorbeVik.My.MyProject.Forms.f_purch
                                       p.Button16.PerformClick()
                                       p.Button7.PerformClick()
                                       Assert.Equal({centre, "المشاريع / مركز " & Tag, "9" & Tag}, {p.cost_center_id.Text, p.cost_center_w_s.Text, p.emplo_u_nom.Text})
                                       CloseAll()
                                       Dim list = OpenList("صرف مواد")
                                       ' With the list's filter pickers filled through fill, the
                                       ' search finds only the issue voucher saved with this
                                       ' centre and employee.
                                       list.btn_k.PerformClick()
                                       list.Button13.PerformClick()
                                       list.Button9.PerformClick()
                                       Assert.Equal(1, list.ListView1.Items.Count)
                                       CloseAll()
                                       Dim main As mainform = GlobalVariables.g_mainform
                                       ' The custody list is opened from its own menu item, and
                                       ' its Button13 takes the same centre, with its full path.
                                       main.m_all_f_ohd.PerformClick()
                                       Dim custody = main.MdiChildren.OfType(Of all_f_ohd)().Single()
                                       custody.Button13.PerformClick()
                                       Assert.Equal({centre, "المشاريع / مركز " & Tag}, {custody.cost_center_id0.Text, custody.cost_center_w_s0.Text})
                                       custody.Close()
                                   End Sub))
        ' The saved issue stores the centre's id, its plain name and the employee number.
        Assert.Equal("مركز " & Tag, Q("SELECT cost_center_w_s FROM f_sale WHERE cost_center_id = @p0 AND emplo_u_nom = @p1", centre, "9" & Tag))
    End Sub

    <Fact>
    Public Sub Addition_payment_summary_takes_a_discount_and_a_return_and_writes_them_into_the_voucher()
        Session.SignIn()
        Dim store = NewStore()
        NewItem(1, store, 0)
        ' Seeds a return numbered 9 followed by the tag, with 30 still owed; the summary's return
        ' picker finds it by that number.
        Q("INSERT INTO re_sale (fs_code, fs_baki) VALUES (@p0, 30)", CInt("9" & Tag))
        Dim opened As Boolean
        Dim fill As Action(Of Form) = Sub(d)
                                          ' opened makes sure only the first summary box is
                                          ' filled, so any later showing of f_sumery is left
                                          ' alone.
                                          If TypeOf d Is f_sumery AndAlso Not opened Then
                                              opened = True
                                              Dim s = CType(d, f_sumery)
                                              s.fs_khasm_p.Text = "10"
                                              ' Button1 opens the return picker from inside the
                                              ' summary; Nested fills it with the seeded number
                                              ' and confirms with Button9.
                                              Nested(Of re)(s.Button1, Sub(r)
                                                                           r.fs_code.Text = "9" & Tag
                                                                           r.Button9.PerformClick()
                                                                       End Sub)
                                          End If
                                      End Sub
        Dim code As String = Nothing
        Ui.Run(Sub() Filling(fill, Sub()
                                       Dim p = NewAddition(store, 1, "4", "25")
                                       ' Button8 opens the payment summary. On 4 × 25 = 100, the
                                       ' 10 percent discount is 10.00 and the net is 90; the
                                       ' return of 30 counts as paid, so 60.00 remains.
                                       p.Button8.PerformClick()
                                       Assert.Equal({"10.00", "90", "30", "60.00"}, {p.fs_khasm_c.Text, p.fs_safi.Text, p.fs_madfo.Text, p.fs_baki.Text})
                                       Ui.TakeShown()
                                       p.Button4.PerformClick()
                                       Assert.Contains("تم حفظ سند الإضافة بنجاح", Ui.TakeShown())
                                       code = p.fs_code.Text
                                       CloseAll()
                                   End Sub))
        ' The return amount and the remaining 60 are stored with the addition.
        Assert.Equal(30D, CDec(Q("SELECT resale FROM f_purch WHERE fs_code = @p0", CInt(code))))
        Assert.Equal(60D, CDec(Q("SELECT fs_baki FROM f_purch WHERE fs_code = @p0", CInt(code))))
    End Sub

    ' ---------------------------------------------------------------- printing

    <Fact>
    Public Sub Each_voucher_prints_its_lines_and_total()
        Session.SignIn()
        Dim store = NewStore()
        NewItem(1, store, 10)
        Ui.Run(Sub()
                   Dim f = NewIssue(OpenList("صرف مواد"), store)
                   PickF2(f.k_n_nom, f.But7, "71" & Tag, f.countt, "3", f.Button1)
                   f.Button4.PerformClick()
                   ' Button5 prints the saved voucher. The issue report shows the item, the store
                   ' and 3 × 7 = 21, taken from the unit's sale price.
                   f.Button5.PerformClick()
                   Dim issue = Printed(Of inv_netaq)()
                   Assert.Contains("مادة 1" & Tag, issue)
                   Assert.Contains(store, issue)
                   Assert.Contains("21", issue)
                   CloseAll()

                   Dim list = OpenList("طلب صرف")
                   list.Button3.PerformClick()
                   Dim t = LorbeVik.My.MyProject.Forms.f_talab
                   PickStore(t.stor_name, t.stor_id, store)
                   t.s_kind.Text = "عهده"
                   t.emplo_u_nom.Text = "E1"
                   t.emplo_emplo_name.Text = "موظف اختبار"
                   t.ChkB1.Checked = False
                   PickF2(t.k_n_nom, t.But7, "71" & Tag, t.countt, "2", t.Button1)
                   t.Button4.PerformClick()
                   t.Button5.PerformClick()
                   Dim req = Printed(Of inv_netaq_t)()
                   Assert.Contains("مادة 1" & Tag, req)
                   CloseAll()

                   list = OpenList("إضافة مواد")
                   list.Button3.PerformClick()
                   Dim p = LorbeVik.My.MyProject.Forms.f_purch
                   PickStore(p.stor_name, p.stor_id, store)
                   p.s_kind.Text = "إرجاع عهده"
                   p.emplo_u_nom.Text = "E1"
                   p.emplo_emplo_name.Text = "موظف اختبار"
                   p.k_n_nom.Text = "71" & Tag
                   p.But7.PerformClick()
                   LorbeVik.My.MyProject.Forms.kind_in.ListView1.Items(0).Selected = True
                   LorbeVik.My.MyProject.Forms.kind_in.kind_in_in()
                   p.countt.Text = "4"
                   p.sale_p.Text = "5"
                   p.Button1.PerformClick()
                   p.Button4.PerformClick()
                   ' The print button is enabled by hand before it is pressed. The addition report
                   ' shows 4 × 5 = 20.
                   p.Button5.Enabled = True
                   p.Button5.PerformClick()
                   Dim add = Printed(Of inv_netaq_ed)()
                   Assert.Contains("مادة 1" & Tag, add)
                   Assert.Contains("20", add)
                   CloseAll()
                   ' Empties any messages still queued, so they do not reach the next test.
                   Ui.TakeShown()
               End Sub)
    End Sub

    ' ---------------------------------------------------------------- issue #20

    <Fact>
    Public Sub List_totals_of_additions_show_their_cost_and_their_estimate()
        Session.SignIn()
        Dim store = NewStore()
        NewItem(1, store, 0)
        Ui.Run(Sub()
                   ' An addition of 4 at a cost of 25, starting from an empty opening.
                   Dim p = NewAddition(store, 1, "4", "25")
                   p.Button4.PerformClick()
                   Dim code = p.fs_code.Text
                   CloseAll()
                   Ui.TakeShown()
                   Dim list = OpenList("إضافة مواد")
                   list.fs_code_0.Text = code
                   list.Button9.PerformClick()
                   ' g1 shows the cost, 4 × 25 = 100, and g2 the estimate at the unit's sale
                   ' price, 4 × 7 = 28.
                   Assert.Equal({"100", "28"}, {list.g1.Text, list.g2.Text})
                   CloseAll()
               End Sub)
    End Sub

    ' ---------------------------------------------------------------- issue #23

    <Fact>
    Public Sub New_issue_and_request_from_the_list_open_on_the_default_store_and_F2_lists_its_items()
        Session.SignIn()
        ' The item is given its opening in the store named as the default in the application's
        ' settings, so that new vouchers opening on that store can list it through F2.
        Dim store As String = LorbeVik.My.MySettings.Default.default_stor
        NewItem(1, store, 10)
        Ui.Run(Sub()
                   OpenList("صرف مواد").Button3.PerformClick()
                   Dim f = LorbeVik.My.MyProject.Forms.f_sale
                   ' No store is picked here: the new issue and request must already show the
                   ' default store when they open.
                   Assert.Equal(store, f.stor_name.Text)
                   f.ChkB1.Checked = False
                   PickF2(f.k_n_nom, f.But7, "71" & Tag, f.countt, "1", f.Button1)
                   Assert.Equal(1, f.dg.RowCount)
                   CloseAll()
                   OpenList("طلب صرف").Button3.PerformClick()
                   Dim t = LorbeVik.My.MyProject.Forms.f_talab
                   Assert.Equal(store, t.stor_name.Text)
                   t.ChkB1.Checked = False
                   PickF2(t.k_n_nom, t.But7, "71" & Tag, t.countt, "1", t.Button1)
                   Assert.Equal(1, t.dg.RowCount)
                   CloseAll()
                   Ui.TakeShown()
               End Sub)
    End Sub
End Class
