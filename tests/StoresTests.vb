''' <summary>
''' Store operations (issue #12): transfer (stor_trans), stock-take (gard), goods adjustment (tas) and production
''' order (entag), each opened from the main menu, filled, saved, reopened and printed; the balances are read back
''' from the f_in_2 view.
''' </summary>
Public Class StoresTests

    ''' <summary>
    ''' One generator shared by the class. Tag is an instance field, so each test instance draws its
    ''' own suffix from it.
    ''' </summary>
    Private Shared ReadOnly Rnd As New Random()
    ''' <summary>
    ''' Six-digit suffix, from 100000 to 999998 because the upper bound of Next is exclusive. It is
    ''' appended to every store, item code and barcode a test creates, so rows from separate tests
    ''' and runs in the shared database do not clash. Example: Tag "482913".
    ''' </summary>
    Private ReadOnly Tag As String = Rnd.Next(100000, 999999).ToString()

    ''' <summary>
    ''' Each call opens a fresh connection from the application's settings. The caller owns it and
    ''' must dispose it, as Q does through Using.
    ''' </summary>
    Private Shared Function Cn() As SqlConnection
        Dim c As New SqlConnection(LorbeVik.My.MySettings.Default.stor1ConnectionString)
        c.Open()
        Return c
    End Function

    ''' <summary>
    ''' Runs one statement and returns the first column of the first row, or Nothing when the
    ''' statement yields no rows. Each call uses its own connection, so inserts made here are
    ''' committed before the forms read them.
    ''' </summary>
    Private Shared Function Q(sql As String, ParamArray args() As Object) As Object
        Using c = Cn(), cmd As New SqlCommand(sql, c)
            For i As Integer = 0 To args.Length - 1
                ' Parameters are positional: args(0) binds @p0, args(1) binds @p1, and so on.
                ' AddWithValue takes the SQL type from the value, so a Decimal goes as a decimal
                ' and Date.Today as a date.
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>A store of the test's own.</summary>
    Private Function NewStore(name As String) As String
        ' Example: "نقل-أ" with Tag "482913" gives "نقل-أ482913".
        Dim s As String = name & Tag
        ' The id is the last five digits of Tag plus the name's length: 482913 Mod 100000 + 5 =
        ' 82918. Two stores in one test get different ids only when their names differ in length.
        Q("INSERT INTO stors (stor_id, stor_name) VALUES (@p0, @p1)", CInt(Tag) Mod 100000 + name.Length, s)
        Return s
    End Function

    ''' <summary>An item with one unit (purchase price 5) and an opening balance in a store; returns its barcode.</summary>
    Private Function NewItem(code As String, store As String, opening As Decimal) As String
        ' The barcode is "9", the code, then Tag. Code "1" gives "91482913" (8 digits), and "1982"
        ' gives "91982482913", which contains item 82's "982482913".
        Dim barcode As String = "9" & code & Tag
        Q("INSERT INTO kinds (k_code, k_name, k_nosale, stopk) VALUES (@p0, @p1, 0, 0)", code & Tag, "صنف " & code & Tag)
        ' Unit number 1 with purchase price 5. Lines in these tests are therefore priced at 5
        ' each, so 3 units total 15.
        Q("INSERT INTO kinds_units (k_code, k_unit_nom, k_unit_name, k_unit_barcode, k_uint_puy, k_unit_price1) VALUES (@p0, 1, N'حبة', @p1, 5, 7)", code & Tag, barcode)
        ' Opening balance for today's year in the signed-in branch. Every test calls
        ' Session.SignIn before creating items, so c_Branch_Id is already set here.
        Q("INSERT INTO kinds_frist_r (k_code, k_unit_nom, k_unit_name, stor_name, first_count, raseed_date, yr, branch_id) VALUES (@p0, 1, N'حبة', @p1, @p2, @p3, @p4, @p5)",
          code & Tag, store, opening, Date.Today, Date.Today.Year, GlobalVariables.c_Branch_Id)
        Return barcode
    End Function

    Private Function Balance(code As String, store As String) As Decimal
        ' Sums the item's raseed rows in the view for one store, covering the opening balance plus
        ' every saved movement.
        Dim v = Q("SELECT SUM(raseed) FROM f_in_2 WHERE k_code = @p0 AND stor_name = @p1", code & Tag, store)
        ' SUM over no rows gives DBNull, which is read as 0. For a store that never held the item,
        ' the balance is therefore 0 rather than an error.
        Return If(IsDBNull(v), 0D, CDec(v))
    End Function

    ''' <summary>Opens a screen from the main menu, as the user does.</summary>
    Private Shared Function OpenFromMenu(Of T As Form)(item As Func(Of mainform, ToolStripMenuItem)) As T
        ' Callers are inside Ui.Run, so this runs on the UI thread that owns the main window.
        Dim main As mainform = GlobalVariables.g_mainform
        ' A main window that an earlier test closed, or that never existed, is replaced and
        ' published globally, because the screens and Reopen look it up through g_mainform.
        If main Is Nothing OrElse main.IsDisposed Then
            main = New mainform
            GlobalVariables.g_mainform = main
            main.Show()
        End If
        ' Any T left open by an earlier test is closed first, so Last below can only find the
        ' screen this click opens. ToList copies the list because closing changes MdiChildren.
        For Each old In main.MdiChildren.OfType(Of T)().ToList()
            old.Close()
        Next
        item(main).PerformClick()
        ' Throws when the menu item opened no T, which fails the test at once.
        Return main.MdiChildren.OfType(Of T)().Last()
    End Function

    ''' <summary>The texts drawn by the newest print preview of a report of type R.</summary>
    Private Shared Function Printed(Of R)() As String
        ' Last with a predicate picks the newest preview whose report is of type R, and throws if
        ' there is none.
        Dim p = Application.OpenForms.OfType(Of DevExpress.XtraReports.UI.ReportPreviewForm)().Last(Function(f) TypeOf f.Report Is R)
        ' The " | " separator is what the tests' Contains checks match across cells, e.g. "حبة |
        ' 10.000 | 3.000".
        Dim s As String = String.Join(" | ", p.DrawnText)
        ' Closed so that a later Printed call cannot pick this preview up again.
        p.Close()
        Return s
    End Function

    ''' <summary>Types a barcode into the item box and leaves it, then adds the line with the given count.</summary>
    Private Shared Sub AddLine(box As Control, leave As Action, barcode As String, count As Control, quantity As String, add As Button)
        box.Text = barcode
        ' The form's leave handler resolves the barcode into the item before the count is typed,
        ' in the order a user follows.
        leave()
        count.Text = quantity
        add.PerformClick()
    End Sub

    ''' <summary>Opens the adjustment (tas) from the menu on store a, lines typed by hand, and adds two lines.</summary>
    Private Shared Function TasWithLines(a As String, bc1 As String, q1 As String, bc2 As String, q2 As String) As tas
        Dim f = OpenFromMenu(Of tas)(Function(m) m.m_tas)
        ' Every test unchecks ChkB1 on a new screen before choosing its store.
        f.ChkB1.Checked = False
        f.stor_name.Text = a
        AddLine(f.k_n_nom, AddressOf f.leave_code, bc1, f.countt, q1, f.Button1)
        AddLine(f.k_n_nom, AddressOf f.leave_code, bc2, f.countt, q2, f.Button1)
        Return f
    End Function

    ''' <summary>Reopens a saved voucher the way a list screen opens one (all_f_sale.VoucherList.vb): view mode, in the main
    ''' window, shown, then its queries set and its t_Open_* run. Closing it validates every bound box, so a value
    ''' that cannot go back into its column (e.g. a NULL decimal) keeps it open.</summary>
    Private Shared Function Reopen(Of T As Form)(f As T, queries As Action, open As Action) As T
        ' Found by name among all nested controls. Indexing (0) throws if the form has no control
        ' named hala.
        f.Controls.Find("hala", True)(0).Text = "view"
        f.MdiParent = GlobalVariables.g_mainform
        f.Show()
        ' These delegates are bound to the My.Forms default instance, the same object passed as f,
        ' so the open routine acts on the form just shown.
        queries()
        open()
        Return f
    End Function

    ' ---------------------------------------------------------------- transfer (stor_trans)

    <Fact>
    Public Sub StorTrans_transfer_moves_two_items_and_reopens_and_prints()
        ' Sign-in comes first because NewItem reads the branch id that it sets.
        Session.SignIn()
        Dim a As String = NewStore("نقل-أ"), b As String = NewStore("نقل-ب")
        Dim bc1 As String = NewItem("71", a, 10), bc2 As String = NewItem("72", a, 8)
        Dim idKy As String = Nothing, printout As String = Nothing
        ' Empties boxes recorded by earlier tests, so the check after Run sees only this test's
        ' messages.
        Ui.TakeShown()
        Ui.Run(Sub()
                   Dim f = OpenFromMenu(Of stor_trans)(Function(m) m.m_stor_trans)
                   f.ChkB1.Checked = False
                   f.stor_name.Text = a
                   f.to_stor.Text = b
                   AddLine(f.k_n_nom, AddressOf f.leave_code, bc1, f.countt, "3", f.Button1)
                   AddLine(f.k_n_nom, AddressOf f.leave_code, bc2, f.countt, "2", f.Button1)
                   ' Button4 saves. id_ky is read only after saving, once the voucher has its key.
                   f.Button4.PerformClick()
                   idKy = f.id_ky.Text
                   ' Button5 opens the print preview that Printed reads.
                   f.Button5.PerformClick()
                   printout = Printed(Of stor_trans_a4)()
                   f.Close()
               End Sub)
        Assert.Contains("تم حفظ التحويل بنجاح", Ui.TakeShown())
        ' Worked: item 71 goes 10 − 3 = 7 in a and 0 + 3 = 3 in b. Item 72 goes 8 − 2 = 6 in a and
        ' 2 in b.
        Assert.Equal(7D, Balance("71", a))
        Assert.Equal(3D, Balance("71", b))
        Assert.Equal(6D, Balance("72", a))
        Assert.Equal(2D, Balance("72", b))
        Assert.Contains("صنف 71" & Tag, printout)
        Assert.Contains("صنف 72" & Tag, printout)
        ' Each line prints its store balance in a column of its own.
        Assert.Contains("صنف 71" & Tag & " | حبة | 10.000 | 3.000 | 5.000 | 15.000", printout)
        ' The end of the second line (price 5, 2 × 5 = 10) followed by the voucher total 15 + 10 =
        ' 25.
        Assert.Contains("| 5.000 | 10.000 | 25.000 | أعده /", printout)

        Ui.Run(Sub()
                   Dim f = Reopen(LorbeVik.My.MyProject.Forms.stor_trans,
                                  Sub()
                                      ' The queries take the voucher key read back from the form
                                      ' after the save.
                                      GlobalVariables.SQLstr_stor_trans = "SELECT * FROM stor_trans WHERE id_ky = '" & idKy & "'"
                                      GlobalVariables.SQLstr_sub_stor_trans = "SELECT * FROM sub_stor_trans WHERE id_ky = '" & idKy & "'"
                                  End Sub, AddressOf LorbeVik.My.MyProject.Forms.stor_trans.t_Open_stor_trans)
                   Assert.Equal(2, f.dg.RowCount)
                   Assert.Equal(b, f.to_stor.Text)
                   ' The default instance of a shown, non-modal form is disposed on Close.
                   ' IsDisposed confirms that the close was not held back by a bound box.
                   f.Close()
                   Assert.True(f.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub StorTrans_refuses_a_transfer_without_lines_or_target_store()
        Session.SignIn()
        Dim a As String = NewStore("نقل-ج")
        Dim bc As String = NewItem("73", a, 5)
        Ui.TakeShown()
        Ui.Run(Sub()
                   Dim f = OpenFromMenu(Of stor_trans)(Function(m) m.m_stor_trans)
                   f.ChkB1.Checked = False
                   f.stor_name.Text = a
                   ' First refusal: the voucher has no lines.
                   f.Button4.PerformClick()
                   Assert.Contains("لا يمكن حفظ تحويل لا تحتوي على أصناف", Ui.TakeShown())
                   AddLine(f.k_n_nom, AddressOf f.leave_code, bc, f.countt, "1", f.Button1)
                   ' With one line present, the missing target store is the next refusal.
                   f.Button4.PerformClick()
                   Assert.Contains("لا يمكن حفظ تحويل لا تحتوي على المخزن المحول منه والمحول إليه", Ui.TakeShown())
                   ' Still "new", so neither refusal saved a header.
                   Assert.Equal("new", f.hala.Text)
                   f.Close()
               End Sub)
        ' The opening 5 is untouched, and no sub_stor_trans row names the item.
        Assert.Equal(5D, Balance("73", a))
        Assert.Equal(0, CInt(Q("SELECT COUNT(*) FROM sub_stor_trans WHERE sf_k_code = @p0", "73" & Tag)))
    End Sub

    <Fact>
    Public Sub StorTrans_and_Tas_merge_a_repeated_item_and_unit_into_one_line()
        Session.SignIn()
        Dim a As String = NewStore("دمج-أ"), b As String = NewStore("دمج-ب")
        Dim bc1 As String = NewItem("75", a, 10), bc2 As String = NewItem("96", a, 10), bc3 As String = NewItem("76", a, 10)
        ' repet is process-wide state shared with other tests. It is turned on for the merge and
        ' restored in Finally even if an assertion fails.
        Dim old As Boolean = GlobalVariables.repet
        GlobalVariables.repet = True
        Try
            Ui.Run(Sub()
                       Dim f = OpenFromMenu(Of stor_trans)(Function(m) m.m_stor_trans)
                       f.ChkB1.Checked = False
                       f.stor_name.Text = a
                       f.to_stor.Text = b
                       ' Each line's details dialog (kind_prop) gets an "x" added to its serials and is confirmed.
                       Ui.OnModal = Sub(d)
                                        If TypeOf d Is kind_prop Then
                                            CType(d, kind_prop).serials.Text &= "x"
                                            CType(d, kind_prop).Button9.PerformClick()
                                        End If
                                    End Sub
                       AddLine(f.k_n_nom, AddressOf f.leave_code, bc1, f.countt, "3", f.Button1)
                       AddLine(f.k_n_nom, AddressOf f.leave_code, bc3, f.countt, "1", f.Button1)
                       ' The same barcode again: merged into row 0, giving 3 + 2 = 5.
                       AddLine(f.k_n_nom, AddressOf f.leave_code, bc1, f.countt, "2", f.Button1)
                       Ui.OnModal = Nothing
                       Assert.Equal(2, f.dg.RowCount)
                       Assert.Equal(5D, CDec(f.dg.Rows(0).Cells("sf_count").Value))
                       ' (5 + 1) × 5 = 30.
                       Assert.Equal(30D, Val(f.fs_total.Text))
                       ' The merge's dialog went to the merged first row, not to the last one.
                       Assert.Equal("xx", f.dg.Rows(0).Cells("serials").Value)
                       Assert.Equal("x", f.dg.Rows(1).Cells("serials").Value)
                       f.Button4.PerformClick()
                       f.Close()

                       ' The same item twice in tas: 4 + 2 = 6 on one row, and unit_count shows 6.
                       Dim t = TasWithLines(a, bc2, "4", bc2, "2")
                       Assert.Equal(1, t.dg.RowCount)
                       Assert.Equal(6D, CDec(t.dg.Rows(0).Cells("sf_count").Value))
                       Assert.Equal("6", t.unit_count.Text)
                       t.Button4.PerformClick()
                       t.Close()
                   End Sub)
        Finally
            Ui.OnModal = Nothing
            GlobalVariables.repet = old
        End Try
        ' Worked: 75 goes 10 − 5 = 5 in a and 5 in b. Item 96 gains the tas 6, giving 10 + 6 = 16.
        Assert.Equal(5D, Balance("75", a))
        Assert.Equal(5D, Balance("75", b))
        Assert.Equal(16D, Balance("96", a))
    End Sub

    ' ---------------------------------------------------------------- stock-take (gard)

    <Fact>
    Public Sub Gard_stock_take_books_the_differences_and_reopens_and_prints()
        Session.SignIn()
        Dim a As String = NewStore("جرد-أ")
        ' Item 1's barcode has exactly 8 digits. Item 1982, registered first, has a barcode that contains item 82's.
        ' Item 83's unit holds two barcodes joined by a dash, as ad_parcode stores them, and is scanned by the second.
        NewItem("1982", a, 9)
        ' The order of creation matters: 1982 exists before 82, so a lookup that matched a barcode
        ' containing the scanned one would pick the wrong item.
        Dim bc1 As String = NewItem("1", a, 10), bc2 As String = NewItem("82", a, 4), bc3 As String = NewItem("83", a, 1), bc4 As String = NewItem("84", a, 2)
        ' Unit 83's barcode becomes "7"+Tag, a dash, then bc3. Scanning bc3 must therefore match
        ' the part after the dash.
        Q("UPDATE kinds_units SET k_unit_barcode = @p0 WHERE k_code = @p1", "7" & Tag & "-" & bc3, "83" & Tag)
        Dim idKy As String = Nothing, printout As String = Nothing
        Ui.TakeShown()
        Ui.Run(Sub()
                   Dim f = OpenFromMenu(Of gard)(Function(m) m.m_gard)
                   f.ChkB1.Checked = False
                   f.stor_name.Text = a
                   f.gard_kind.Text = "تسوية بضاعة"
                   AddLine(f.k_n_nom, AddressOf f.leave_code, bc1, f.countt, "7", f.Button1)
                   AddLine(f.k_n_nom, AddressOf f.leave_code, bc2, f.countt, "6", f.Button1)
                   AddLine(f.k_n_nom, AddressOf f.leave_code, bc3, f.countt, "3", f.Button1)
                   ' Each scanned barcode resolved to its own item, in the order typed.
                   Assert.Equal({"1" & Tag, "82" & Tag, "83" & Tag}, f.dg.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("sf_k_code").Value)))
                   ' added is the count minus the balance: 7 − 10 = −3 and 6 − 4 = 2.
                   Assert.Equal(-3D, CDec(f.dg.Rows(0).Cells("added").Value))
                   Assert.Equal(2D, CDec(f.dg.Rows(1).Cells("added").Value))
                   f.Button4.PerformClick()
                   idKy = f.id_ky.Text
                   Assert.Contains("تم حفظ الجرد بنجاح", Ui.TakeShown())
                   Assert.Equal("view", f.hala.Text)
                   ' After the save the screen is read-only, and adding lines is disabled.
                   Assert.False(f.Button1.Enabled)
                   ' Saved again, the count (which the form holds no oto for) writes nothing and claims nothing.
                   f.Button4.PerformClick()
                   Assert.Equal("", Ui.TakeShown())
                   f.Button5.PerformClick()
                   printout = Printed(Of gard_a4)()
                   f.Close()
               End Sub)
        ' The stock-take sets each balance to the counted figure: 7, 6 and 3.
        Assert.Equal(7D, Balance("1", a))
        Assert.Equal(6D, Balance("82", a))
        Assert.Equal(3D, Balance("83", a))
        Assert.Contains("صنف 1" & Tag, printout)
        Assert.Contains("صنف 82" & Tag, printout)

        Ui.Run(Sub()
                   Dim f = Reopen(LorbeVik.My.MyProject.Forms.gard,
                                  Sub()
                                      GlobalVariables.SQLstr_gard = "SELECT * FROM gard WHERE id_ky = '" & idKy & "'"
                                      GlobalVariables.SQLstr_sub_gard = "SELECT * FROM sub_gard WHERE id_ky = '" & idKy & "'"
                                  End Sub, AddressOf LorbeVik.My.MyProject.Forms.gard.t_Open_gard)
                   Assert.Equal(3, f.dg.RowCount)
                   Assert.Equal("تسوية بضاعة", f.gard_kind.Text)
                   ' Edited: a line added, another deleted while another user changes it, so its delete fails.
                   f.hala.Text = "edit"
                   f.ChkB1.Checked = False
                   AddLine(f.k_n_nom, AddressOf f.leave_code, bc4, f.countt, "3", f.Button1)
                   ' Deleted as the grid's Rows.Remove deletes a bound row on .NET; under Mono it leaves the DataRow.
                   CType(f.dg.Rows(0).DataBoundItem, DataRowView).Delete()
                   ' The stored row for item 1 is changed under the form, so deleting it on save
                   ' fails with error 02.
                   Q("UPDATE sub_gard SET sf_count = 9 WHERE id_ky = @p0 AND sf_k_code = @p1", idKy, "1" & Tag)
                   Ui.TakeShown()
                   f.Button4.PerformClick()
                   Assert.Contains("حدث خطأ 02", Ui.TakeShown())
                   ' Saved again, the added line is not written twice.
                   f.Button4.PerformClick()
                   ' After the second save, item 84 still has exactly one row.
                   Assert.Equal(1, CInt(Q("SELECT COUNT(*) FROM sub_gard WHERE id_ky = @p0 AND sf_k_code = @p1", idKy, "84" & Tag)))
                   Ui.TakeShown()
                   f.Close()
                   Assert.True(f.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub Gard_refuses_a_stock_take_without_kind_and_save_new_starts_a_blank_one()
        Session.SignIn()
        Dim a As String = NewStore("جرد-ب")
        Dim bc As String = NewItem("83", a, 2)
        Ui.TakeShown()
        Ui.Run(Sub()
                   Dim f = OpenFromMenu(Of gard)(Function(m) m.m_gard)
                   f.ChkB1.Checked = False
                   f.stor_name.Text = a
                   ' Clears the kind while the store stays set, which triggers the refusal below.
                   f.gard_kind.SelectedIndex = -1
                   AddLine(f.k_n_nom, AddressOf f.leave_code, bc, f.countt, "5", f.Button1)
                   Ui.TakeShown()
                   f.Button4.PerformClick()
                   Assert.Contains("يجب اختيار اسم المخزن ونوع الجرد قبل الحفظ", Ui.TakeShown())
                   f.gard_kind.Text = "جرد افتتاحي بضاعة"
                   ' The code before the save, so the blank voucher can be checked for a higher
                   ' one.
                   Dim code As Integer = CInt(f.fs_code.Text)
                   ' Button3 saves and starts a new voucher. The form is back in "new", with no
                   ' lines and the add button enabled.
                   f.Button3.PerformClick()
                   Assert.Contains("تم حفظ الجرد بنجاح", Ui.TakeShown())
                   Assert.Equal("new", f.hala.Text)
                   Assert.Equal(0, f.dg.RowCount)
                   Assert.True(CInt(f.fs_code.Text) > code)
                   Assert.True(f.Button1.Enabled)
                   f.Close()
               End Sub)
        ' The opening-count kind set the balance to the counted 5.
        Assert.Equal(5D, Balance("83", a))
    End Sub

    ' ---------------------------------------------------------------- goods adjustment (tas)

    <Fact>
    Public Sub Tas_adjustment_up_and_down_and_reopens_and_prints()
        Session.SignIn()
        Dim a As String = NewStore("تسوية-أ")
        Dim bc1 As String = NewItem("91", a, 10), bc2 As String = NewItem("92", a, 10)
        Dim idKy As String = Nothing, printout As String = Nothing
        Ui.TakeShown()
        Ui.Run(Sub()
                   ' An adjustment with one line up (+4) and one down (−3).
                   Dim f = TasWithLines(a, bc1, "4", bc2, "-3")
                   f.Button4.PerformClick()
                   idKy = f.id_ky.Text
                   f.Button5.PerformClick()
                   printout = Printed(Of tas_a4)()
                   f.Close()
               End Sub)
        Assert.Contains("تم حفظ الكشف بنجاح", Ui.TakeShown())
        ' 10 + 4 = 14 and 10 − 3 = 7.
        Assert.Equal(14D, Balance("91", a))
        Assert.Equal(7D, Balance("92", a))
        Assert.Contains("صنف 91" & Tag, printout)
        Assert.Contains("صنف 92" & Tag, printout)

        Ui.Run(Sub()
                   Dim f = Reopen(LorbeVik.My.MyProject.Forms.tas,
                                  Sub()
                                      GlobalVariables.SQLstr_tas = "SELECT * FROM tas WHERE id_ky = '" & idKy & "'"
                                      GlobalVariables.SQLstr_sub_tas = "SELECT * FROM sub_tas WHERE id_ky = '" & idKy & "'"
                                  End Sub, AddressOf LorbeVik.My.MyProject.Forms.tas.t_Open_tas)
                   Assert.Equal(2, f.dg.RowCount)
                   Assert.Equal(a, f.stor_name.Text)
                   f.Close()
                   Assert.True(f.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub Tas_deletes_the_selected_line_and_recounts_the_totals()
        Session.SignIn()
        Dim a As String = NewStore("تسوية-ب")
        Dim bc1 As String = NewItem("93", a, 1), bc2 As String = NewItem("94", a, 1)
        Ui.TakeShown()
        Ui.Run(Sub()
                   Dim f = TasWithLines(a, bc1, "4", bc2, "2")
                   Ui.TakeShown()
                   ' With no row selected, Button14 only warns.
                   f.Button14.PerformClick()
                   Assert.Contains("اختر صنف لحذفه", Ui.TakeShown())
                   f.dg.Rows(0).Selected = True
                   f.Button14.PerformClick()
                   Assert.Equal(1, f.dg.RowCount)
                   Assert.Equal("صنف 94" & Tag, f.dg.Rows(0).Cells("sf_k_name").Value)
                   ' Only item 94's 2 units remain, and the form total equals that line's total.
                   Assert.Equal("2", f.unit_count.Text)
                   Assert.Equal(Val(f.dg.Rows(0).Cells("sf_total").Value), Val(f.fs_total.Text))
                   f.Close()
               End Sub)
    End Sub

    ' ---------------------------------------------------------------- production order (entag)

    <Fact>
    Public Sub Entag_production_takes_components_out_and_puts_the_product_in_and_reopens_and_prints()
        Session.SignIn()
        ' Names of different lengths, so the two stores' ids differ.
        Dim raw As String = NewStore("خامات-أ"), made As String = NewStore("إنتاجات-ب")
        ' The product starts at 0 in the products store. The components hold 20 and 10 in the raw
        ' store.
        Dim bcP As String = NewItem("61", made, 0), bcC As String = NewItem("62", raw, 20), bcC2 As String = NewItem("64", raw, 10)
        ' The component's last purchase cost (5), which cost mode 2 prices it at; it is entered twice and merged.
        Q("INSERT INTO sub_purch (sf_k_code, sf_k_unit_name, sf_cost, sf_count) VALUES (@p0, N'حبة', 5, 1)", "62" & Tag)
        ' Both globals are saved and restored in Finally, because other tests read them.
        Dim oldCost As String = GlobalVariables.ent_p_cost, oldRepet As Boolean = GlobalVariables.repet
        GlobalVariables.ent_p_cost = "2"
        GlobalVariables.repet = True
        Dim idKy As String = Nothing, printout As String = Nothing
        Ui.TakeShown()
        Try
            Ui.Run(Sub()
                       Dim f = OpenFromMenu(Of entag)(Function(m) m.m_entag)
                       f.ChkB1.Checked = False
                       f.ChkB1_ent.Checked = False
                       f.entag_kind.Text = "إنتاج عادي"
                       f.stor_name.Text = made
                       f.stor_name_ent.Text = raw
                       ' Each store chosen as from its list.
                       For Each c As ComboBox In {f.stor_name, f.stor_name_ent}
                           ' OnSelectionChangeCommitted is protected, so it is invoked by
                           ' reflection. The handlers then run as they do when a store is picked
                           ' from the list; setting Text alone does not raise that event.
                           GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
                       Next
                       AddLine(f.k_n_nom, AddressOf f.leave_code, bcP, f.countt, "2", f.Button1)
                       AddLine(f.k_n_nom_ent, AddressOf f.leave_code_ent, bcC, f.countt_ent, "4", f.Button1_ent)
                       ' The repeated component merges: 4 + 2 = 6 units at 5 = 30.
                       AddLine(f.k_n_nom_ent, AddressOf f.leave_code_ent, bcC, f.countt_ent, "2", f.Button1_ent)
                       Assert.Equal(1, f.dg.RowCount)
                       Assert.Equal(1, f.dg_ent.RowCount)
                       Assert.Equal(30D, Val(f.dg_ent.Rows(0).Cells("sf_total_ent").Value))
                       ' A reference too long for its column fails the header insert: the order stays new.
                       f.fs_ref.Text = New String("x"c, 101)
                       Ui.TakeShown()
                       f.Button4.PerformClick()
                       Assert.Contains("حدث خطأ", Ui.TakeShown())
                       Assert.Equal("new", f.hala.Text)
                       f.fs_ref.Text = ""
                       f.Button4.PerformClick()
                       idKy = f.id_ky.Text
                       Assert.Contains("تم حفظ الأمر بنجاح", Ui.TakeShown())
                       ' Saved again, the order (which the form holds no oto for) writes nothing and claims nothing.
                       Assert.Equal("view", f.hala.Text)
                       f.Button4.PerformClick()
                       Assert.Equal("", Ui.TakeShown())
                       f.Button5.PerformClick()
                       ' The order's preview is found by report type gard_a4.
                       printout = Printed(Of gard_a4)()
                       f.Close()
                   End Sub)
        Finally
            GlobalVariables.ent_p_cost = oldCost
            GlobalVariables.repet = oldRepet
        End Try
        ' The product goes 0 + 2 = 2, and the component goes 20 − 6 = 14.
        Assert.Equal(2D, Balance("61", made))
        Assert.Equal(14D, Balance("62", raw))
        Assert.Contains("صنف 61" & Tag, printout)

        Ui.Run(Sub()
                   Dim f = Reopen(LorbeVik.My.MyProject.Forms.entag,
                                  Sub()
                                      GlobalVariables.SQLstr_entag = "SELECT * FROM entag WHERE id_ky = '" & idKy & "'"
                                      GlobalVariables.SQLstr_sub_entag1 = "SELECT * FROM sub_entag1 WHERE id_ky = '" & idKy & "'"
                                      GlobalVariables.SQLstr_sub_entag2 = "SELECT * FROM sub_entag2 WHERE id_ky_ent = '" & idKy & "'"
                                  End Sub, AddressOf LorbeVik.My.MyProject.Forms.entag.t_Open_entag)
                   Assert.Equal(1, f.dg.RowCount)
                   Assert.Equal(1, f.dg_ent.RowCount)
                   Assert.Equal(made, f.stor_name.Text)
                   Assert.Equal(raw, f.stor_name_ent.Text)
                   ' The header stores the raw store's id, which is why the two store names differ
                   ' in length.
                   Assert.Equal(Q("SELECT stor_id FROM stors WHERE stor_name = @p0", raw), Q("SELECT stor_id FROM entag WHERE id_ky = @p0", idKy))
                   ' Edited: a component added, the other removed while another user changes it, so its delete fails.
                   f.hala.Text = "edit"
                   f.ChkB1_ent.Checked = False
                   AddLine(f.k_n_nom_ent, AddressOf f.leave_code_ent, bcC2, f.countt_ent, "3", f.Button1_ent)
                   ' Removes the merged component 62. The update below changes its stored row, so
                   ' the delete fails with error 03.
                   CType(f.dg_ent.Rows(0).DataBoundItem, DataRowView).Delete()
                   Q("UPDATE sub_entag2 SET sf_count_ent = 7 WHERE id_ky_ent = @p0", idKy)
                   Ui.TakeShown()
                   f.Button4.PerformClick()
                   Dim shown As String = Ui.TakeShown()
                   Assert.Contains("حدث خطأ 03", shown)
                   Assert.DoesNotContain("بنجاح", shown)
                   ' The header total in the database matches the form's total after the failed
                   ' save, and it is no longer the original 30.
                   Assert.Equal(CDec(Val(f.fs_total_ent.Text)), CDec(Q("SELECT fs_total_ent FROM entag WHERE id_ky = @p0", idKy)))
                   Assert.NotEqual(30D, CDec(Val(f.fs_total_ent.Text)))
                   ' Saved again, the added component is not written twice.
                   f.Button4.PerformClick()
                   ' After the second save, component 64 has one row.
                   Assert.Equal(1, CInt(Q("SELECT COUNT(*) FROM sub_entag2 WHERE id_ky_ent = @p0 AND sf_k_code_ent = @p1", idKy, "64" & Tag)))
                   Ui.TakeShown()
                   f.Close()
                   Assert.True(f.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub Entag_refuses_a_component_count_above_its_balance()
        Session.SignIn()
        Dim raw As String = NewStore("خامات-ج")
        Dim bcC As String = NewItem("63", raw, 3)
        Ui.TakeShown()
        Ui.Run(Sub()
                   Dim f = OpenFromMenu(Of entag)(Function(m) m.m_entag)
                   f.ChkB1_ent.Checked = False
                   f.stor_name_ent.Text = raw
                   Dim old = GlobalVariables.p_rassed
                   ' Cleared only while the line is added, then restored. The count of 5 then
                   ' exceeds the balance of 3.
                   GlobalVariables.p_rassed = False
                   AddLine(f.k_n_nom_ent, AddressOf f.leave_code_ent, bcC, f.countt_ent, "5", f.Button1_ent)
                   GlobalVariables.p_rassed = old
                   Assert.Contains("الرصيد المتوفر لا يكفي للكمية المدخله", Ui.TakeShown())
                   Assert.Equal(0, f.dg_ent.RowCount)
                   ' Refused, no line is added, and the count box shows 3.
                   Assert.Equal(3D, Val(f.countt_ent.Text))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Tas_lines_confirmed_in_their_options_dialog_are_saved_with_their_total()
        Session.SignIn()
        Dim a As String = NewStore("تسوية-ج")
        Dim bc1 As String = NewItem("97", a, 10), bc2 As String = NewItem("98", a, 10)
        Dim idKy As String = Nothing
        ' Each line's options dialog (kind_prop) confirmed with موافق.
        Ui.OnModal = Sub(d) If TypeOf d Is kind_prop Then CType(d, kind_prop).Button9.PerformClick()
        Try
            Ui.Run(Sub()
                       Dim f = TasWithLines(a, bc1, "4", bc2, "2")
                       f.Button4.PerformClick()
                       idKy = f.id_ky.Text
                       f.Close()
                   End Sub)
        Finally
            Ui.OnModal = Nothing
        End Try
        Assert.Equal(2, CInt(Q("SELECT COUNT(*) FROM sub_tas WHERE id_ky = @p0", idKy)))
        ' (4 + 2) × 5 = 30.
        Assert.Equal(30D, CDec(Q("SELECT fs_total FROM tas WHERE id_ky = @p0", idKy)))
    End Sub
End Class
