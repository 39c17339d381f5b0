''' <summary>Items and stock master data: item card, units, barcodes, opening quantities, components, the item
''' picker, barcode labels and the item reports, through the screens as the main menu opens them.</summary>
Public Class ItemsTests

    ''' <summary>
    ''' One generator feeds every random name, item code, barcode, voucher number and voucher key in
    ''' the class. Because it is shared, successive calls draw from a single sequence.
    ''' </summary>
    Private Shared ReadOnly rnd As New Random()

    ''' <summary>The program's default form instances (My.Forms).</summary>
    Private Shared ReadOnly Property F As LorbeVik.My.MyProject.MyForms
        Get
            ' The program's default form instances. Each one is created on first read and made
            ' again once the previous one has been disposed. So reading F.kinds after a card is
            ' closed gives a fresh card, and the tests rely on this after every Close.
            Return LorbeVik.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>A unique name without digits (the item searches match codes inside names).</summary>
    Private Shared Function Uniq(prefix As String) As String
        ' The prefix, a space, then eight lowercase Latin letters. rnd.Next(26) gives 0 to 25, so
        ' each letter falls between "a" and "z". For example, Uniq("x") may give "x qmfazrkd".
        Dim s As String = prefix & " "
        ' Eight letters give 26^8, about 2.1e11, possible endings, so a name repeating across runs
        ' of the shared database is unlikely.
        For i As Integer = 1 To 8
            s &= ChrW(AscW("a"c) + rnd.Next(26))
        Next
        Return s
    End Function

    ''' <summary>
    ''' Always twelve digits with no leading zero. The upper bounds of Random.Next are exclusive, so
    ''' the first part is 10000000 to 99999998 and the second is 1000 to 9998. NewItem appends "9"
    ''' to this for the carton, giving thirteen digits.
    ''' </summary>
    Private Shared Function NewBarcode() As String
        Return CStr(rnd.Next(10000000, 99999999)) & CStr(rnd.Next(1000, 9999))
    End Function

    ''' <summary>The report previews open now.</summary>
    Private Shared Function Previews() As List(Of DevExpress.XtraReports.UI.ReportPreviewForm)
        ' ToList takes a snapshot, so ClosePreviews can close forms while it loops without
        ' changing the collection it walks.
        Return Application.OpenForms.OfType(Of DevExpress.XtraReports.UI.ReportPreviewForm)().ToList()
    End Function

    ''' <summary>
    ''' Called before and after each report, so that Previews().Single() in a test sees only the
    ''' preview that test opened.
    ''' </summary>
    Private Shared Sub ClosePreviews()
        For Each p In Previews()
            p.Close()
        Next
    End Sub

    ''' <summary>Searches all_kinds by name and selects the first row.</summary>
    Private Shared Function FindInList(name As String) As all_kinds
        ' Opens the items list through the main menu each time, so the search runs on the list as
        ' the menu shows it.
        Main().m_all_kinds.PerformClick()
        Dim a As all_kinds = F.all_kinds
        ' s1 is the search box. Uniq names contain no digits, so a search for one cannot also
        ' match an item code.
        a.s1.Text = name
        ' Button9 runs the search. The list holds one row per item unit, so an item made by
        ' NewItem gives two rows.
        a.Button9.PerformClick()
        ' With no match nothing is selected and the form is still returned. Buttons clicked on it
        ' then act with no selection.
        If a.ListView1.Items.Count > 0 Then a.ListView1.Items(0).Selected = True
        Return a
    End Function

    ''' <summary>An addition voucher line for the item (a movement), written as the voucher writes its rows.</summary>
    Private Shared Sub AddMovement(code As String, unit As String, count As Decimal, cost As Decimal, day As Date)
        ' The key ties the voucher header to its line. "it" plus 0 to 99999999 keeps it apart from
        ' keys of other forms.
        Dim ky As String = "it" & rnd.Next(100000000)
        ' The header goes into the store with the lowest stor_id, the one MainStore() names. Its
        ' year is taken from the movement date, so a movement dated two years back also carries
        ' that year.
        Q("INSERT INTO f_purch (fs_code, fs_date, fs_date_h, stor_name, stor_id, yr, branch_id, id_ky) VALUES (@p0, @p1, '', (SELECT TOP 1 stor_name FROM stors ORDER BY stor_id), 1, @p2, @p3, @p4)",
          rnd.Next(100000, 999999), day, day.Year, GlobalVariables.c_Branch_Id, ky)
        ' The line names the item by code and unit with an empty item name. The delete refusal,
        ' the unit delete refusal and the movement report all treat such a line as a movement of
        ' the item.
        Q("INSERT INTO sub_purch (sf_k_code, sf_k_name, sf_k_unit_name, sf_count, sf_cost, id_ky) VALUES (@p0, '', @p1, @p2, @p3, @p4)",
          code, unit, count, cost, ky)
    End Sub

    Private Shared Function MainStore() As String
        ' The store with the lowest stor_id. Main() makes this same store the user's default, so
        ' balances the tests read per store refer to one store throughout.
        Return CStr(Q("SELECT TOP 1 stor_name FROM stors ORDER BY stor_id"))
    End Function

    ''' <summary>First value of a query on the test's own connection.</summary>
    Private Shared Function Q(sql As String, ParamArray values() As Object) As Object
        ' A new connection for each call, opened and closed here. The program's shared connection
        ' is left as the screens left it.
        Using c As New SqlConnection(LorbeVik.My.MySettings.Default.stor1ConnectionString)
            Dim cmd As New SqlCommand(sql, c)
            For i As Integer = 0 To values.Length - 1
                ' Values bind in order as @p0, @p1 and so on, matching the names written in the
                ' SQL text. For example, Q("… WHERE k_code=@p0 AND stor_name=@p1", code, store).
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            c.Open()
            ' ExecuteScalar returns the first column of the first row. It returns Nothing when
            ' there is no row and DBNull when that value is null.
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Shared Function Main() As mainform
        ' The user's default store (the defaults screen, default_s_b, sets it); the item list reads it.
        If LorbeVik.My.MySettings.Default.stor_id = "" Then
            ' The id and the name come from the same first store, so the default id and default
            ' name describe one store. They are written only while no default is set.
            LorbeVik.My.MySettings.Default.stor_id = CStr(Q("SELECT TOP 1 stor_id FROM stors ORDER BY stor_id"))
            LorbeVik.My.MySettings.Default.default_stor = MainStore()
        End If
        Dim m As mainform = Nothing
        ' An open main window is reused, so tests share one main window instead of stacking new
        ' ones.
        For Each f As Form In Application.OpenForms
            If TypeOf f Is mainform Then m = f
        Next
        If m Is Nothing Then
            m = New mainform
            m.Show()
        End If
        ' Set on every call, so program code reading g_mainform sees the window the tests drive.
        GlobalVariables.g_mainform = m
        Return m
    End Function

    ''' <summary>Adds a unit through the item card's "new unit" button and the unit dialog.</summary>
    Private Shared Sub AddUnit(unit As String, shad As String, barcode As String, price As String, cost As String)
        ' Button13 on the item card opens the unit dialog for a new unit.
        F.kinds.Button13.PerformClick()
        Dim u As n_units = F.n_units
        u.k_unit_name.Text = unit
        ' k_unit_shad is the number of base units in this unit: 1 for the single piece and 12 for
        ' the carton in NewItem.
        u.k_unit_shad.Text = shad
        u.k_unit_barcode.Text = barcode
        u.k_unit_price1.Text = price
        u.k_uint_puy.Text = cost
        ' Button2 of the dialog hands the unit to the card's unit grid dg1. Nothing is written to
        ' the database until the card itself is saved.
        u.Button2.PerformClick()
    End Sub

    ''' <summary>Creates an item through all_kinds "new" and the item card, with the units حبة and (unless
    ''' carton is False) كرتون; returns its code.</summary>
    Private Shared Function NewItem(name As String, barcode As String, Optional firstCount As String = Nothing, Optional carton As Boolean = True, Optional beforeSave As Action(Of kinds) = Nothing) As String
        ' Button3 of the items list opens an empty card for a new item.
        Main().m_all_kinds.PerformClick()
        F.all_kinds.Button3.PerformClick()
        Dim k As kinds = F.kinds
        ' The next code is the largest numeric code plus one; when rows with other codes make that
        ' query fail, the user types a code, as the card allows.
        If k.k_code.Text = "" Then k.k_code.Text = CStr(rnd.Next(1000000, 9999999))
        k.k_name.Text = name
        ' First unit: one piece, with the given barcode, price 5 and cost 4. The tests later check
        ' these values against the database, the picker and the reports.
        AddUnit("حبة", "1", barcode, "5", "4")
        ' Carton of 12, barcode plus "9", price 55 and cost 45. For example, barcode
        ' "123456784321" gives the carton "1234567843219".
        If carton Then AddUnit("كرتون", "12", barcode & "9", "55", "45")
        ' The opening quantity goes into the first row of the opening grid dg. The tests later
        ' find this quantity under MainStore().
        If firstCount IsNot Nothing Then k.dg.Rows(0).Cells("first_count_dg").Value = firstCount
        ' The hook lets a test change the filled card just before it is saved.
        If beforeSave IsNot Nothing Then beforeSave(k)
        k.Button2.PerformClick()
        ' The code is read after the save, because the save can give the item a code other than
        ' the one typed.
        Dim code As String = k.k_code.Text
        ' Closing lets the next call to F.kinds build a fresh card instead of finding this filled
        ' one.
        k.Close()
        Return code
    End Function

    ''' <summary>In the product's card (a produced item), two of part are added as the components of its first unit
    ''' and saved; returns the card, still open.</summary>
    Private Shared Function AddComponent(product As String, part As String) As kinds
        ' Button2 of the list opens the selected item's card in edit mode.
        FindInList(product).Button2.PerformClick()
        Dim k As kinds = F.kinds
        ' Marks the card as a produced item. Components are then kept per unit.
        k.kham01.Text = "صنف منتج"
        k.dg1.ClearSelection()
        ' Only the first unit row is selected, so Button8 opens the components of that unit.
        k.dg1.Rows(0).Selected = True
        k.Button8.PerformClick()
        Dim kh As khamat = F.khamat
        kh.k_n_nom.Text = part
        ' But7 runs the picker on the typed name and takes the part's first row, unless a test's
        ' Ui.OnModal selects another row.
        kh.But7.PerformClick()
        kh.countt.Text = "2"
        ' Button9 adds the line with quantity 2. Button2 then saves the components: for a single
        ' piece costing 4, the saved cost is 2 × 4 = 8.
        kh.Button9.PerformClick()
        kh.Button2.PerformClick()
        Return k
    End Function

    <Fact>
    Public Sub Item_card_adds_an_item_with_two_units_prices_and_a_barcode()
        ' Each test signs in again and does not depend on what another test left open.
        Session.SignIn()
        Dim name As String = Uniq("صنف اختبار")
        Dim bar As String = NewBarcode()
        ' Another code typed, then a picture chosen (Button5 names it after the code shown); the save gives the next code.
        Dim code As String = Ui.Run(Function() NewItem(name, bar, beforeSave:=Sub(k)
                                                                                   ' A second code typed after the card proposed one.
                                                                                   k.k_code.Text = CStr(rnd.Next(1000000, 9999999))
                                                                                   k.fullpath.Text = IO.Path.Combine(IO.Path.GetTempPath(), "no picture.jpg")
                                                                                   ' The picture name is built from the code typed at
                                                                                   ' this moment.
                                                                                   k.Txte_image.Text = k.k_code.Text & ".jpg"
                                                                               End Sub))
        ' Ui.TakeShown gives the message text collected since the last call. Calling it right
        ' after an action ties each assertion to that action's messages.
        Assert.Contains("تم حفظ الصنف بنجاح", Ui.TakeShown())
        Assert.Equal(name, Q("SELECT k_name FROM kinds WHERE k_code=@p0", code))
        ' The stored picture name follows the code the save gave, not the code typed when the
        ' picture was chosen.
        Assert.Equal(code & ".jpg", Q("SELECT Txte_image FROM kinds WHERE k_code=@p0", code))
        Assert.Equal(2, CInt(Q("SELECT COUNT(*) FROM kinds_units WHERE k_code=@p0", code)))
        Assert.Equal(55D, CDec(Q("SELECT k_unit_price1 FROM kinds_units WHERE k_code=@p0 AND k_unit_name=N'كرتون'", code)))
        ' The first unit keeps the barcode exactly as typed.
        Assert.Equal(bar, Q("SELECT k_unit_barcode FROM kinds_units WHERE k_code=@p0 AND k_unit_name=N'حبة'", code))
        ' A barcode longer than its column fails the unit save: no success is shown and the card turns to edit;
        ' mended in the unit dialog, the next save keeps the one product and sends only the unit still pending.
        Dim name2 As String = Uniq("صنف باركود طويل")
        ' The messages of the first and second save are kept apart, one entry per save.
        Dim shown As New List(Of String)
        Ui.Run(Sub()
                   Main().m_all_kinds.PerformClick()
                   F.all_kinds.Button3.PerformClick()
                   Dim k As kinds = F.kinds
                   If k.k_code.Text = "" Then k.k_code.Text = CStr(rnd.Next(1000000, 9999999))
                   k.k_name.Text = name2
                   AddUnit("حبة", "1", NewBarcode(), "5", "4")
                   ' Sixty characters for the carton barcode. This is the unit whose save fails.
                   AddUnit("كرتون", "12", New String("7"c, 60), "55", "45")
                   k.Button2.PerformClick()
                   shown.Add(Ui.TakeShown())
                   k.dg1.ClearSelection()
                   ' Row 1 is the carton. Button14 opens the unit dialog on the selected row for
                   ' editing.
                   k.dg1.Rows(1).Selected = True
                   k.Button14.PerformClick()
                   F.n_units.k_unit_barcode.Text = NewBarcode()
                   F.n_units.Button2.PerformClick()
                   ' The second save runs with the card already in edit mode after the failed
                   ' first save.
                   k.Button2.PerformClick()
                   shown.Add(Ui.TakeShown())
               End Sub)
        Assert.Contains("حدث خطأ غير معروف", shown(0))
        Assert.DoesNotContain("تم حفظ الصنف بنجاح", shown(0))
        Assert.Contains("تم التعديل على الصنف بنجاح", shown(1))
        ' Counting by name shows the failed save and the later edit left a single product row.
        Assert.Equal(1, CInt(Q("SELECT COUNT(*) FROM kinds WHERE k_name=@p0", name2)))
        ' Both units are stored in the end: the single piece from the first save and the carton
        ' from the second.
        Assert.Equal(2, CInt(Q("SELECT COUNT(*) FROM kinds_units u INNER JOIN kinds k ON k.k_code = u.k_code WHERE k.k_name=@p0", name2)))
    End Sub


    <Fact>
    Public Sub Item_card_edits_an_item()
        Session.SignIn()
        Dim name As String = Uniq("صنف تعديل")
        Dim code As String = Ui.Run(Function() NewItem(name, NewBarcode()))
        ' Clears the messages of the creation, so the edit's message is the only one read below.
        Ui.TakeShown()
        Ui.Run(Sub()
                   FindInList(name).Button2.PerformClick()
                   Dim k As kinds = F.kinds
                   ' hala holds the card's mode. It reads "edit" when the card is opened from the
                   ' list.
                   Assert.Equal("edit", k.hala.Text)
                   Assert.Equal(code, k.k_code.Text)
                   ' Both units are loaded back into the unit grid.
                   Assert.Equal(2, k.dg1.RowCount)
                   k.k_name.Text = name & " معدل"
                   k.Button2.PerformClick()
               End Sub)
        Assert.Contains("تم التعديل على الصنف بنجاح", Ui.TakeShown())
        Assert.Equal(name & " معدل", Q("SELECT k_name FROM kinds WHERE k_code=@p0", code))
        ' Saving the edit keeps the unit count at two.
        Assert.Equal(2, CInt(Q("SELECT COUNT(*) FROM kinds_units WHERE k_code=@p0", code)))
    End Sub

    <Fact>
    Public Sub Delete_is_refused_for_an_item_with_movements_and_done_for_one_without()
        Session.SignIn()
        Dim moved As String = Uniq("صنف متحرك")
        Dim idle As String = Uniq("صنف ساكن")
        Dim movedCode As String = Ui.Run(Function() NewItem(moved, NewBarcode()))
        Dim idleCode As String = Ui.Run(Function() NewItem(idle, NewBarcode()))
        ' Only the first item gets a purchase line. The second has none.
        AddMovement(movedCode, "حبة", 3, 4, Date.Today)
        Ui.TakeShown()
        ' Button1 of the list deletes the selected item.
        Ui.Run(Sub() FindInList(moved).Button1.PerformClick())
        Assert.Contains("لا يمكن حذف صنف تم عليه حركات", Ui.TakeShown())
        Assert.Equal(1, CInt(Q("SELECT COUNT(*) FROM kinds WHERE k_code=@p0", movedCode)))
        ' Ui.Answer is the reply given to the confirmation question. Finally puts back OK, so
        ' later tests are not answered Yes.
        Ui.Answer = DialogResult.Yes
        Try
            Ui.Run(Sub() FindInList(idle).Button1.PerformClick())
        Finally
            Ui.Answer = DialogResult.OK
        End Try
        Assert.Contains("تم حذف الصنف الذي اخترته", Ui.TakeShown())
        ' A delete removes the item with its units and its opening rows.
        Assert.Equal(0, CInt(Q("SELECT COUNT(*) FROM kinds WHERE k_code=@p0", idleCode)))
        Assert.Equal(0, CInt(Q("SELECT COUNT(*) FROM kinds_units WHERE k_code=@p0", idleCode)))
        Assert.Equal(0, CInt(Q("SELECT COUNT(*) FROM kinds_frist_r WHERE k_code=@p0", idleCode)))
    End Sub

    <Fact>
    Public Sub Opening_quantities_show_in_the_items_store_balance()
        Session.SignIn()
        Dim name As String = Uniq("صنف افتتاحي")
        Dim code As String = Ui.Run(Function() NewItem(name, NewBarcode(), "7"))
        ' The sum over all opening rows is 7, so only the typed row carries a quantity.
        Assert.Equal(7D, CDec(Q("SELECT SUM(first_count) FROM kinds_frist_r WHERE k_code=@p0", code)))
        Dim rows As String = Ui.Run(Function()
                                        Dim a As all_kinds = FindInList(name)
                                        Dim s As String = ""
                                        ' List2 shows the selected item's balance per store, with
                                        ' the store name in column 0 and the quantity in column 1.
                                        For Each it As ListViewItem In a.List2.Items
                                            ' Val drops any decimal form. For example, "7.00"
                                            ' becomes 7, so the main store's row reads
                                            ' "<store>=7;".
                                            s &= it.SubItems(0).Text & "=" & Val(it.SubItems(1).Text) & ";"
                                        Next
                                        Return s
                                    End Function)
        Assert.Contains(MainStore() & "=7;", rows)
        ' The opening quantities screen's units button lists the card's units by name.
        Dim units As String = Ui.Run(Function()
                                         FindInList(name).Button2.PerformClick()
                                         ' The opening quantities screen is opened from the item's
                                         ' card while the card is open.
                                         F.n_first.Show()
                                         ' Button13 opens ad_un. Column 3 of its list holds the
                                         ' unit name.
                                         F.n_first.Button13.PerformClick()
                                         Dim s As String = String.Join("|", F.ad_un.units_list.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(3).Text))
                                         ' All three forms are closed, so later tests get fresh
                                         ' instances.
                                         F.ad_un.Close() : F.n_first.Close() : F.kinds.Close()
                                         Return s
                                     End Function)
        Assert.Equal("حبة|كرتون", units)
    End Sub

    <Fact>
    Public Sub Store_contents_preview_lists_the_item_balance()
        Session.SignIn()
        Dim name As String = Uniq("صنف محتويات")
        Dim code As String = Ui.Run(Function() NewItem(name, NewBarcode(), "9"))
        Dim store As String = MainStore()
        Dim text As String = Ui.Run(Function()
                                        ' Clears earlier previews so that the Single below finds
                                        ' only this report.
                                        ClosePreviews()
                                        Main().m_stor_balanc.PerformClick()
                                        Dim b As stor_balanc = F.stor_balanc
                                        ' The filters are filled by name and code for the main
                                        ' store and the single piece unit.
                                        b.stor_name0.Text = store
                                        b.k_code0.Text = code
                                        b.k_name0.Text = name
                                        b.k_unit_name0.Text = "حبة"
                                        ' Button9 opens the store contents report as a preview.
                                        b.Button9.PerformClick()
                                        Dim s As String = String.Join("|", Previews().Single().DrawnText)
                                        ClosePreviews()
                                        b.Close()
                                        Return s
                                    End Function)
        Assert.Contains(name, text)
        Assert.Contains(store, text)
        ' The quantity must be a whole drawn field between separators. "9" or "9.00" match, while
        ' "19" or "9.5" do not.
        Assert.Matches("(^|\|)9(\.0+)?(\||$)", text)
    End Sub

    <Fact>
    Public Sub Components_of_a_produced_item_are_saved()
        Session.SignIn()
        Dim part As String = Uniq("خامة")
        Dim product As String = Uniq("منتج")
        ' The part comes first, so the picker can find it when components are added to the
        ' product.
        Ui.Run(Function() NewItem(part, NewBarcode()))
        Dim code As String = Ui.Run(Function() NewItem(product, NewBarcode()))
        ' Clears the creation messages, so 294 reads the components save.
        Ui.TakeShown()
        Ui.Run(Sub() AddComponent(product, part).Close())
        Assert.Contains("تم حفظ الصنف بنجاح", Ui.TakeShown())
        ' The line is stored under the product's first unit and named after the part.
        Assert.Equal(part, Q("SELECT kh_name FROM khamat WHERE k_code=@p0 AND k_unit_name=N'حبة'", code))
        Assert.Equal(2D, CDec(Q("SELECT kh_count FROM khamat WHERE k_code=@p0", code)))
        ' The quantity times the part's single piece cost: 2 × 4 = 8.
        Assert.Equal(8D, CDec(Q("SELECT k_uint_puy FROM khamat WHERE k_code=@p0", code)))
        Dim shown As New List(Of String)
        Ui.Run(Sub()
                   FindInList(product).Button2.PerformClick()
                   F.kinds.kham01.Text = "صنف منتج"
                   ' Again the first unit, whose single component line was saved above.
                   F.kinds.dg1.ClearSelection() : F.kinds.dg1.Rows(0).Selected = True
                   F.kinds.Button8.PerformClick()
                   Dim kh As khamat = F.khamat
                   ' Saved with the shared connection left open, the delete of the old lines fails.
                   LorbeVik.mod_main.Conn.Open()
                   kh.Button2.PerformClick()
                   shown.Add(Ui.TakeShown())
                   ' A line whose quantity the database cannot take fails its insert.
                   kh.k_n_nom.Text = part : kh.But7.PerformClick() : kh.countt.Text = "1e3" : kh.Button9.PerformClick()
                   kh.Button2.PerformClick()
                   shown.Add(Ui.TakeShown())
                   kh.Close() : F.kinds.Close()
               End Sub)
        ' Both saves show the error message and neither shows success.
        Assert.All(shown, Sub(s) Assert.Contains("حدث خطأ غير معروف", s))
        Assert.All(shown, Sub(s) Assert.DoesNotContain("تم حفظ الصنف بنجاح", s))
        ' Still exactly one component line after both failed saves.
        Assert.Equal(1, CInt(Q("SELECT COUNT(*) FROM khamat WHERE k_code=@p0", code)))
    End Sub

    <Fact>
    Public Sub Picker_puts_an_item_into_the_issue_voucher_by_barcode_code_and_name()
        Session.SignIn()
        Dim name As String = Uniq("صنف صرف")
        Dim bar As String = NewBarcode()
        Dim code As String = Ui.Run(Function() NewItem(name, bar))
        Ui.TakeShown()
        Ui.Run(Sub()
                   ' The voucher list's Button3 opens a new voucher. The list is then closed, and
                   ' the voucher stays as F.f_sale.
                   Main().m_all_f_sale.PerformClick() : F.all_f_sale.Button3.PerformClick() : F.all_f_sale.Close()
                   Dim v As f_sale = F.f_sale
                   ' The voucher's store is the main store, the one whose stock the tests fill.
                   v.stor_name.Text = MainStore()
                   ' Lines are added by hand here, not as soon as an item is chosen.
                   v.ChkB1.Checked = False
                   ' By name: F2 opens the picker on the typed name and takes its first row.
                   v.k_n_nom0.Text = ""
                   v.k_n_nom.Text = name
                   ' Filling k_n_nom0, k_name0 and k_n_nom shows that the picker wrote the item
                   ' back.
                   v.But7.PerformClick()
                   Assert.Equal(code, v.k_n_nom0.Text)
                   Assert.Equal(name, v.k_name0.Text)
                   Assert.Equal(name, v.k_n_nom.Text)
                   ' By code: with the picker's list open, typing in the box lists the matching items;
                   ' the row chosen there is written into the voucher.
                   Dim p As kind_in = F.kind_in
                   ' The picker stays open without being modal. The key-up below then fills its
                   ' list.
                   p.Show()
                   v.k_n_nom0.Text = ""
                   v.k_name0.Text = ""
                   v.k_n_nom.Text = code
                   ' Ui.Press raises OnKeyUp on the box as a typed key would, with the code
                   ' already in the box.
                   Ui.Press(v.k_n_nom, "OnKeyUp", Keys.D0)
                   ' Column 3 of the picker's list is the unit name. The carton row is chosen.
                   Dim row As ListViewItem = p.ListView1.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(3).Text = "كرتون")
                   row.Selected = True
                   ' kind_in_in writes the selected row into the voucher as a choice in the picker
                   ' does.
                   p.kind_in_in()
                   Assert.Equal(code, v.k_n_nom0.Text)
                   Assert.Equal(name, v.k_name0.Text)
                   Assert.Equal("كرتون", v.k_unit_name0.Text)
                   ' The carton's price 55 set in NewItem.
                   Assert.Equal(55D, CDec(v.sale_p.Text))
                   ' By barcode: the box is left with the unit's barcode in it.
                   v.k_n_nom0.Text = ""
                   v.k_n_nom.Text = bar
                   ' leave_code runs what leaving the box runs. It looks the text up as a barcode.
                   v.leave_code()
                   Assert.Equal(code, v.k_n_nom0.Text)
                   ' The plain barcode is the single piece's, so the single piece and its price 5
                   ' are taken. The carton's barcode ends in an extra "9".
                   Assert.Equal("حبة", v.k_unit_name0.Text)
                   Assert.Equal(5D, CDec(v.sale_p.Text))
                   v.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Barcode_labels_are_printed_for_two_items()
        Session.SignIn()
        Dim n1 As String = Uniq("ملصق")
        Dim n2 As String = Uniq("ملصق")
        Dim b1 As String = NewBarcode()
        Dim b2 As String = NewBarcode()
        Ui.Run(Function() NewItem(n1, b1))
        Ui.Run(Function() NewItem(n2, b2))
        Dim text As String = Ui.Run(Function()
                                        ClosePreviews()
                                        For Each n As String In {n1, n2}
                                            ' Button4 of the list opens the label screen p_parcode
                                            ' for the selected item. The same instance is used for
                                            ' both items.
                                            FindInList(n).Button4.PerformClick()
                                            ' Button15 prints the labels as previews.
                                            F.p_parcode.Button15.PerformClick()
                                        Next
                                        Dim s As String = String.Join("|", Previews().SelectMany(Function(p) p.DrawnText))
                                        ' Two prints of two-unit items leave four previews open.
                                        Assert.Equal(4, Previews().Count)
                                        ClosePreviews()
                                        ' The label screen is closed only after both items have
                                        ' been printed.
                                        F.p_parcode.Close()
                                        Return s
                                    End Function)
        Assert.Contains(b1, text)
        Assert.Contains(b2, text)
        Assert.Contains(n1, text)
        Assert.Contains(n2, text)
    End Sub

    <Fact>
    Public Sub Item_summary_preview_lists_the_shown_items()
        Session.SignIn()
        Dim stem As String = Uniq("ملخص")
        Ui.Run(Function() NewItem(stem & " اول", NewBarcode()))
        Ui.Run(Function() NewItem(stem & " ثان", NewBarcode()))
        Dim text As String = Ui.Run(Function()
                                        ClosePreviews()
                                        Dim a As all_kinds = FindInList(stem)
                                        ' The stem matches both names and each item has two units,
                                        ' so 2 × 2 = 4 rows.
                                        Assert.Equal(4, a.ListView1.Items.Count)
                                        ' Button6 previews the summary of the rows shown.
                                        a.Button6.PerformClick()
                                        Dim s As String = String.Join("|", Previews().Single().DrawnText)
                                        ClosePreviews()
                                        Return s
                                    End Function)
        Assert.Contains(stem & " اول", text)
        Assert.Contains(stem & " ثان", text)
        ' The carton unit appears in the summary as well as the items.
        Assert.Contains("كرتون", text)
    End Sub

    <Fact>
    Public Sub Item_movement_preview_shows_the_movements_between_two_dates()
        Session.SignIn()
        Dim name As String = Uniq("صنف حركة")
        ' An opening quantity of 10 is counted in the period.
        Dim code As String = Ui.Run(Function() NewItem(name, NewBarcode(), "10"))
        AddMovement(code, "حبة", 6, 4, Date.Today)
        ' Dated two years back, so it falls before the report's period and is counted in the prior
        ' balance.
        AddMovement(code, "حبة", 11, 4, Date.Today.AddYears(-2))
        Dim text As String = Ui.Run(Function()
                                        ClosePreviews()
                                        ' Button7 of the list opens the movement screen for the
                                        ' selected item.
                                        FindInList(name).Button7.PerformClick()
                                        ' The last movement form opened, the one Button7 just
                                        ' showed.
                                        Dim m As movment = Application.OpenForms.OfType(Of movment)().Last()
                                        Assert.Equal(code, m.k_code0.Text)
                                        ' Button9 opens the movement report as a preview.
                                        m.Button9.PerformClick()
                                        Dim s As String = String.Join("|", Previews().Single().DrawnText)
                                        ClosePreviews()
                                        m.Close()
                                        Return s
                                    End Function)
        Assert.Contains(name, text)
        Assert.Contains("رصيد سابق", text)
        Assert.Contains("افتتاحي", text)
        Assert.Contains("إضافة", text)
        ' 11 before the period, then 10 and 6 in it: the running balance ends at 27.
        Assert.Contains("27", text)
    End Sub

    <Fact>
    Public Sub Quick_add_saves_an_item_with_its_unit_and_a_zero_opening_row_per_store()
        Session.SignIn()
        Dim name As String = Uniq("صنف سريع")
        Dim bar As String = NewBarcode()
        ' The store count is read before the item is added. The rows checked below are one per
        ' store.
        Dim stores As Integer = CInt(Q("SELECT COUNT(*) FROM stors"))
        Ui.TakeShown()
        Ui.Run(Sub()
                   ' The quick add screen, opened from the main menu.
                   Main().m_sim_kind.PerformClick()
                   Dim s As sim_kind = F.sim_kind
                   ' maxid_kinds fills the next code. The random code is used only when it leaves
                   ' the box empty.
                   s.maxid_kinds()
                   If s.k_code.Text = "" Then s.k_code.Text = CStr(rnd.Next(1000000, 9999999))
                   s.k_name.Text = name
                   ' Only a barcode, a cost and a price are typed. The unit name is left as the
                   ' screen offers it.
                   s.k_unit_barcode.Text = bar
                   s.k_uint_puy.Text = "3"
                   s.k_unit_price1.Text = "4"
                   s.Button2.PerformClick()
               End Sub)
        Assert.Contains("تم حفظ الصنف بنجاح", Ui.TakeShown())
        ' Found by its unique name, since the code is not read back from the screen.
        Dim code As String = CStr(Q("SELECT k_code FROM kinds WHERE k_name=@p0", name))
        ' A unit named as the single piece was stored with the typed barcode.
        Assert.Equal(bar, Q("SELECT k_unit_barcode FROM kinds_units WHERE k_code=@p0 AND k_unit_name=N'حبة'", code))
        Assert.Equal(4D, CDec(Q("SELECT k_unit_price1 FROM kinds_units WHERE k_code=@p0", code)))
        ' Exactly one opening row for the main store, in that unit.
        Assert.Equal(1, CInt(Q("SELECT COUNT(*) FROM kinds_frist_r WHERE k_code=@p0 AND stor_name=@p1 AND k_unit_name=N'حبة'", code, MainStore())))
        ' One row per store (other sessions may add stores meanwhile).
        Assert.True(CInt(Q("SELECT COUNT(*) FROM kinds_frist_r WHERE k_code=@p0", code)) >= stores)
    End Sub

    <Fact>
    Public Sub New_item_from_the_picker_opens_the_quick_add_with_the_searched_name()
        Session.SignIn()
        Dim name As String = Uniq("صنف من البحث")
        Ui.Run(Sub()
                   Dim p As kind_in = F.kind_in
                   ' f names the form the picker works for, here the issue voucher.
                   p.f.Text = "f_sale"
                   p.s1.Text = name
                   p.Show()
                   ' Button1 opens the new item prompt new_kind, which takes over the picker's
                   ' search text.
                   p.Button1.PerformClick()
                   Dim n As new_kind = F.new_kind
                   Assert.Equal(name, n.s1.Text)
                   ' Button1 of the prompt opens the quick add with that name already filled.
                   n.Button1.PerformClick()
                   Assert.Equal(name, F.sim_kind.k_name.Text)
                   F.sim_kind.Close()
                   n.Close()
                   p.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Several_barcodes_are_given_to_one_unit()
        Session.SignIn()
        Dim name As String = Uniq("صنف باركودات")
        Dim b1 As String = NewBarcode()
        Dim b2 As String = NewBarcode()
        Dim code As String = Ui.Run(Function()
                                        Main().m_all_kinds.PerformClick()
                                        F.all_kinds.Button3.PerformClick()
                                        Dim k As kinds = F.kinds
                                        If k.k_code.Text = "" Then k.k_code.Text = CStr(rnd.Next(1000000, 9999999))
                                        k.k_name.Text = name
                                        k.Button13.PerformClick()
                                        Dim u As n_units = F.n_units
                                        u.k_unit_name.Text = "حبة"
                                        u.k_unit_shad.Text = "1"
                                        ' Button13 of the unit dialog opens ad_parcode, where a
                                        ' unit can take several barcodes.
                                        u.Button13.PerformClick()
                                        Dim a As ad_parcode = F.ad_parcode
                                        a.p.Text = b1
                                        ' Button3 adds the barcode in p to the list, once for each
                                        ' barcode.
                                        a.Button3.PerformClick()
                                        a.p.Text = b2
                                        a.Button3.PerformClick()
                                        ' Button2 hands the list back to the unit dialog.
                                        a.Button2.PerformClick()
                                        u.Button2.PerformClick()
                                        k.Button2.PerformClick()
                                        Dim c As String = k.k_code.Text
                                        k.Close()
                                        Return c
                                    End Function)
        ' The barcodes are stored in one field joined by "-", in the order they were added. For
        ' example, "111122223333-444455556666".
        Assert.Equal(b1 & "-" & b2, Q("SELECT k_unit_barcode FROM kinds_units WHERE k_code=@p0", code))
    End Sub

    <Fact>
    Public Sub Touch_group_takes_an_item_and_saves_its_order()
        Session.SignIn()
        Dim name As String = Uniq("صنف لمس")
        Dim code As String = Ui.Run(Function() NewItem(name, NewBarcode()))
        ' The group a new installation ships.
        Dim gnom As String = "1"
        Ui.TakeShown()
        Ui.Run(Sub()
                   Main().m_all_groups.PerformClick()
                   Dim a As all_groups = F.all_groups
                   ' Button9 fills the groups list. Column 1 holds the group number.
                   a.Button9.PerformClick()
                   a.ListView1.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(1).Text = gnom).Selected = True
                   ' Button2 opens the selected group on the touch screen group form t_group.
                   a.Button2.PerformClick()
                   Dim t As t_group = F.t_group
                   Assert.Equal(gnom, t.g_nom.Text)
                   t.k_n_nom.Text = name
                   ' But7 takes the item by name.
                   t.But7.PerformClick()
                   ' Button9 lists the item's units in units_list.
                   t.Button9.PerformClick()
                   t.units_list.Items(0).Selected = True
                   ' Button10 adds the selected first unit to the group.
                   t.Button10.PerformClick()
                   t.g_desc.Text = "وصف"
                   ' Button2 saves the group, including the description typed above.
                   t.Button2.PerformClick()
               End Sub)
        Assert.Contains("تم التعديل على المجموعة بنجاح", Ui.TakeShown())
        Assert.Equal("وصف", Q("SELECT g_desc FROM t_group WHERE g_nom=@p0", gnom))
        ' Exactly one unit of the item is tied to the group: the first, the one taken.
        Assert.Equal(1, CInt(Q("SELECT COUNT(*) FROM kinds_units WHERE k_code=@p0 AND touch_gr=@p1", code, gnom)))
        ' The saved order value for the taken unit is 1.
        Assert.Equal(1, CInt(Q("SELECT touch FROM kinds_units WHERE k_code=@p0 AND touch_gr=@p1", code, gnom)))
    End Sub

    <Fact>
    Public Sub Label_design_is_saved_and_a_test_label_previewed()
        Session.SignIn()
        Dim address As String = Uniq("عنوان")
        Dim text As String = Ui.Run(Function()
                                        ClosePreviews()
                                        Main().m_barcode_disin.PerformClick()
                                        Dim d As barcode_disin = F.barcode_disin
                                        ' A unique address shows which save wrote the row read
                                        ' below.
                                        d.b_adress.Text = address
                                        ' Leaving the box hands its text to the layout row, as focus moving to the button does.
                                        d.ValidateChildren()
                                        ' Button15 opens the test label as a preview.
                                        d.Button15.PerformClick()
                                        Dim s As String = String.Join("|", Previews().Single().DrawnText)
                                        ClosePreviews()
                                        d.Close()
                                        Return s
                                    End Function)
        Assert.Contains(address, text)
        ' The first design row by oto holds the address.
        Assert.Equal(address, Q("SELECT TOP 1 b_adress FROM barcode ORDER BY oto"))
    End Sub

    <Fact>
    Public Sub Estimated_prices_are_edited_in_bulk()
        Session.SignIn()
        Dim name As String = Uniq("صنف تقدير")
        Dim code As String = Ui.Run(Function() NewItem(name, NewBarcode()))
        Ui.TakeShown()
        Ui.Run(Sub()
                   Main().m_edit_salePrice.PerformClick()
                   Dim ed As edit_salePrice = F.edit_salePrice
                   ' The search by the item's name fills the grid with its two unit rows.
                   ed.s1.Text = name
                   ed.Button9.PerformClick()
                   Assert.Equal(2, ed.dg.RowCount)
                   ' nesba is the percent added to each purchase price.
                   ed.nesba.Text = "25"
                   ' Button3 applies the percent to the grid, and Button2 then saves it.
                   ed.Button3.PerformClick()
                   ed.Button2.PerformClick()
                   ed.Close()
               End Sub)
        Assert.Contains("تم التعديل بنجاح", Ui.TakeShown())
        ' Purchase prices 4 and 45 plus 25 %.
        Assert.Equal(5D, CDec(Q("SELECT k_unit_price1 FROM kinds_units WHERE k_code=@p0 AND k_unit_name=N'حبة'", code)))
        Assert.Equal(56.25D, CDec(Q("SELECT k_unit_price1 FROM kinds_units WHERE k_code=@p0 AND k_unit_name=N'كرتون'", code)))
        ' The edit also sets tak_date to today's date.
        Assert.Equal(Date.Today, CDate(Q("SELECT tak_date FROM kinds_units WHERE k_code=@p0 AND k_unit_name=N'كرتون'", code)))
    End Sub

    <Fact>
    Public Sub Reorder_list_shows_items_at_or_below_their_minimum()
        Session.SignIn()
        Dim stem As String = Uniq("صنف حد")
        Dim low As String = Ui.Run(Function()
                                       Main().m_all_kinds.PerformClick()
                                       F.all_kinds.Button3.PerformClick()
                                       Dim k As kinds = F.kinds
                                       If k.k_code.Text = "" Then k.k_code.Text = CStr(rnd.Next(1000000, 9999999))
                                       k.k_name.Text = stem & " ناقص"
                                       AddUnit("حبة", "1", NewBarcode(), "5", "4")
                                       ' Opening 2 and minimum 5 for the single piece unit, the
                                       ' card's only unit.
                                       k.dg.Rows(0).Cells("first_count_dg").Value = "2"
                                       k.dg.Rows(0).Cells("les_count_dg").Value = "5"
                                       k.Button2.PerformClick()
                                       Dim c As String = k.k_code.Text
                                       k.Close()
                                       Return c
                                   End Function)
        ' The second item gets opening 50 and no minimum.
        Ui.Run(Function() NewItem(stem & " كاف", NewBarcode(), "50"))
        Dim shown As String = Ui.Run(Function()
                                         Dim a As all_kinds = FindInList(stem)
                                         ' Button12 narrows the list to units whose stock is at or
                                         ' below their minimum.
                                         a.Button12.PerformClick()
                                         ' Column 2 is the item name and column 3 the unit, joined
                                         ' as "name/unit" per row.
                                         Return String.Join("|", a.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(2).Text & "/" & i.SubItems(3).Text))
                                     End Function)
        ' 2 in store against a minimum of 5 puts the single piece on the list.
        Assert.Contains(stem & " ناقص/حبة", shown)
        ' 50 in store against a minimum of 0; its carton unit, with nothing in store, is listed.
        Assert.DoesNotContain(stem & " كاف/حبة", shown)
        Assert.Contains(stem & " كاف/كرتون", shown)
    End Sub

    <Fact>
    Public Sub Item_units_are_edited_and_an_unused_one_deleted_but_a_used_one_kept()
        Session.SignIn()
        Dim name As String = Uniq("صنف وحدات")
        Dim code As String = Ui.Run(Function() NewItem(name, NewBarcode()))
        ' The movement is in the single piece, so that unit cannot be deleted.
        AddMovement(code, "حبة", 2, 4, Date.Today)
        Ui.TakeShown()
        Ui.Run(Sub()
                   FindInList(name).Button2.PerformClick()
                   Dim k As kinds = F.kinds
                   ' Finds a unit row by name. The rows are found by name rather than position, so
                   ' the steps do not depend on the grid's order.
                   Dim unitRow = Function(u As String) k.dg1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("k_unit_name0").Value) = u)
                   k.dg1.ClearSelection()
                   unitRow("حبة").Selected = True
                   ' Button15 deletes the selected unit. For the single piece it brings the
                   ' refusal read at 647.
                   k.Button15.PerformClick()
                   ' Button14 opens the same unit for editing. Its name is then locked while the
                   ' price stays editable.
                   k.Button14.PerformClick()
                   Dim n As n_units = F.n_units
                   Assert.False(n.k_unit_name.Enabled)
                   n.k_unit_price1.Text = "6.5"
                   n.Button2.PerformClick()
                   k.dg1.ClearSelection()
                   unitRow("كرتون").Selected = True
                   ' The carton has no movements, so its delete goes through when the card is
                   ' saved.
                   k.Button15.PerformClick()
                   k.Button2.PerformClick()
               End Sub)
        Assert.Contains("لا يمكن حذف هذه الوحدة لأنه تم عليه حركات", Ui.TakeShown())
        ' Only the single piece is left.
        Assert.Equal(1, CInt(Q("SELECT COUNT(*) FROM kinds_units WHERE k_code=@p0", code)))
        Assert.Equal(6.5D, CDec(Q("SELECT k_unit_price1 FROM kinds_units WHERE k_code=@p0 AND k_unit_name=N'حبة'", code)))
        ' The deleted carton's opening rows went with it.
        Assert.Equal(0, CInt(Q("SELECT COUNT(*) FROM kinds_frist_r WHERE k_code=@p0 AND k_unit_name=N'كرتون'", code)))
    End Sub

    <Fact>
    Public Sub Item_information_popup_shows_the_price_and_the_stock_per_store()
        Session.SignIn()
        Dim name As String = Uniq("صنف معلومات")
        Dim bar As String = NewBarcode()
        Ui.Run(Function() NewItem(name, bar, "7"))
        Dim store As String = MainStore()
        Ui.TakeShown()
        Ui.Run(Sub()
                   Main().m_all_f_sale.PerformClick() : F.all_f_sale.Button3.PerformClick() : F.all_f_sale.Close()
                   Dim v As f_sale = F.f_sale
                   v.stor_name.Text = store
                   v.ChkB1.Checked = False
                   v.k_n_nom0.Text = ""
                   v.k_n_nom.Text = bar
                   ' leave_code takes the single piece by its barcode.
                   v.leave_code()
                   ' Button13 opens the information popup memo for the line's item.
                   v.Button13.PerformClick()
                   Dim m As memo = F.memo
                   Assert.True(m.Visible)
                   ' a2 shows the single piece's price 5.
                   Assert.Equal(5D, CDec(m.a2.Text))
                   ' List1 lists the stock per store, with the store name in column 0 and the
                   ' quantity in column 1.
                   Dim stock = m.List1.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(0).Text = store)
                   Assert.Equal(7D, CDec(stock.SubItems(1).Text))
                   ' Button5 closes the popup.
                   m.Button5.PerformClick()
                   v.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Item_line_options_take_serials_of_ten_digits_or_more()
        Session.SignIn()
        Ui.TakeShown()
        Dim serials As String = Ui.Run(Function()
                                           ' Opened fresh: a voucher's line options leave the dialog hidden with its serials.
                                           F.kind_prop = Nothing
                                           Dim k As kind_prop = F.kind_prop
                                           k.Show()
                                           ' A five-digit serial, which brings the length message
                                           ' read at 698.
                                           k.p.Text = "12345"
                                           k.Button3.PerformClick()
                                           ' Ten digits, the shortest serial that is accepted.
                                           k.p.Text = "1234567890"
                                           k.Button3.PerformClick()
                                           k.Button1.PerformClick()
                                           ' After Button1, the serials text holds the accepted
                                           ' serial, a dash and one to thirteen more digits.
                                           Dim s As String = k.serials.Text
                                           ' Button10 leaves the dialog.
                                           k.Button10.PerformClick()
                                           Return s
                                       End Function)
        Assert.Contains("يجب ألا يقل طول السريال عن 10 أرقام", Ui.TakeShown())
        Assert.Matches("^1234567890-\d{1,13} *$", serials)
    End Sub

    <Fact>
    Public Sub Item_card_refuses_an_item_without_name_or_units_and_a_unit_twice_and_warns_of_a_taken_code()
        Session.SignIn()
        ' An item that really exists, whose code is typed later into a new card.
        Dim takenCode As String = Ui.Run(Function() NewItem(Uniq("صنف موجود"), NewBarcode()))
        Ui.TakeShown()
        Dim shown As New List(Of String)
        Ui.Run(Sub()
                   Main().m_all_kinds.PerformClick()
                   F.all_kinds.Button3.PerformClick()
                   Dim k As kinds = F.kinds
                   If k.k_code.Text = "" Then k.k_code.Text = CStr(rnd.Next(1000000, 9999999))
                   k.k_name.Text = ""
                   ' Saving with an empty name brings the first message.
                   k.Button2.PerformClick()
                   shown.Add(Ui.TakeShown())
                   k.k_name.Text = Uniq("صنف بلا وحدات")
                   ' A name but no units brings the second message.
                   k.Button2.PerformClick()
                   shown.Add(Ui.TakeShown())
                   k.Button13.PerformClick()
                   F.n_units.k_unit_name.Text = ""
                   ' The unit dialog refuses an empty unit name and stays open, so it is closed
                   ' before going on.
                   F.n_units.Button2.PerformClick()
                   shown.Add(Ui.TakeShown())
                   F.n_units.Close()
                   AddUnit("حبة", "1", NewBarcode(), "5", "4")
                   AddUnit("حبة", "1", NewBarcode(), "5", "4")
                   ' Taken after both AddUnit calls. It holds the refusal of the second single
                   ' piece unit.
                   shown.Add(Ui.TakeShown())
                   F.n_units.Close()
                   ' The refused duplicate did not reach the unit grid.
                   Assert.Equal(1, k.dg1.RowCount)
                   k.k_code.Text = takenCode
                   ' Raises Leave on the code box directly, as moving focus away would, so the
                   ' code check runs without focus.
                   GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(k.k_code, {EventArgs.Empty})
                   shown.Add(Ui.TakeShown())
                   k.Close()
               End Sub)
        Assert.Contains("يجب كتابة كود الصنف واسم الصنف", shown(0))
        Assert.Contains("يرجى كتبة وحدات الصنف", shown(1))
        Assert.Contains("لا يمكن ترك اسم الوحدة فارغ", shown(2))
        Assert.Contains("هذه الوحدة مخزنة من قبل غير اسم الوحدة", shown(3))
        Assert.Contains("هذا الكود موجود مسبقا لصنف آخر يرجى تغيير الكود", shown(4))
        ' The warning changed nothing: the taken code still belongs to one item.
        Assert.Equal(1, CInt(Q("SELECT COUNT(*) FROM kinds WHERE k_code=@p0", takenCode)))
    End Sub

    <Fact>
    Public Sub Components_reopened_show_their_own_unit_and_keep_its_number()
        Session.SignIn()
        Dim part As String = Uniq("خامة")
        Dim product As String = Uniq("منتج")
        Ui.Run(Function() NewItem(part, NewBarcode()))
        ' The product has no carton: the carton's unit number is the part's own.
        Dim code As String = Ui.Run(Function() NewItem(product, NewBarcode(), Nothing, False))
        Ui.TakeShown()
        ' In the picker the part's carton is chosen.
        Ui.OnModal = Sub(d)
                         If TypeOf d Is kind_in Then
                             For Each i As ListViewItem In CType(d, kind_in).ListView1.Items
                                 i.Selected = (i.SubItems(3).Text = "كرتون")
                             Next
                         End If
                     End Sub
        Dim shown As String
        Try
            shown = Ui.Run(Function()
                               Dim k As kinds = AddComponent(product, part)
                               ' Button8 reopens the components of the first unit from the saved
                               ' data.
                               k.Button8.PerformClick()
                               ' Column 5 of the components list shows the line's unit name.
                               Dim s As String = F.khamat.units_list.Items(0).SubItems(5).Text
                               F.khamat.Close()
                               k.Close()
                               Return s
                           End Function)
        Finally
            ' Cleared in Finally, so the callback does not reach the pickers of later tests.
            Ui.OnModal = Nothing
        End Try
        Assert.Equal("كرتون", shown)
        ' The part's carton is its second unit. The product has one unit only, so a 2 here can
        ' only be the part's.
        Assert.Equal(2, CInt(Q("SELECT kh_unit_nom FROM khamat WHERE k_code=@p0", code)))
    End Sub

    <Fact>
    Public Sub Quick_add_shows_the_new_item_in_the_store_in_the_unit_chosen()
        Session.SignIn()
        Dim name As String = Uniq("صنف سريع بالكرتون")
        Dim bar As String = NewBarcode()
        Ui.TakeShown()
        Dim stores As String = Ui.Run(Function()
                                          Main().m_sim_kind.PerformClick()
                                          Dim s As sim_kind = F.sim_kind
                                          s.maxid_kinds()
                                          If s.k_code.Text = "" Then s.k_code.Text = CStr(rnd.Next(1000000, 9999999))
                                          s.k_name.Text = name
                                          ' The quick add saves its single unit under the name
                                          ' typed here.
                                          s.k_unit_name.Text = "كرتون"
                                          s.k_unit_barcode.Text = bar
                                          s.k_uint_puy.Text = "3"
                                          s.k_unit_price1.Text = "4"
                                          s.Button2.PerformClick()
                                          ' The items list shows it (its opening rows carry no reorder level).
                                          Assert.Equal(1, FindInList(name).ListView1.Items.Count)
                                          ' The item's stock per store, as the issue voucher's information popup shows it.
                                          Main().m_all_f_sale.PerformClick() : F.all_f_sale.Button3.PerformClick() : F.all_f_sale.Close()
                                          Dim v As f_sale = F.f_sale
                                          v.ChkB1.Checked = False
                                          v.k_n_nom0.Text = ""
                                          v.k_n_nom.Text = bar
                                          ' The new carton barcode brings up the carton unit.
                                          v.leave_code()
                                          Assert.Equal("كرتون", v.k_unit_name0.Text)
                                          v.Button13.PerformClick()
                                          ' Column 0 lists the store of each stock row.
                                          Dim r As String = String.Join("|", F.memo.List1.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(0).Text))
                                          F.memo.Button5.PerformClick()
                                          v.Close()
                                          Return r
                                      End Function)
        Assert.Contains("تم حفظ الصنف بنجاح", Ui.TakeShown())
        Assert.Contains(MainStore(), stores)
    End Sub

    <Fact>
    Public Sub Barcode_label_button_of_a_line_prints_that_line()
        Session.SignIn()
        Dim name As String = Uniq("ملصق سطر")
        Dim bar As String = NewBarcode()
        Ui.Run(Function() NewItem(name, bar))
        Ui.TakeShown()
        Dim text As String = Ui.Run(Function()
                                        ClosePreviews()
                                        FindInList(name).Button4.PerformClick()
                                        Dim p As p_parcode = F.p_parcode
                                        ' The carton row, found by its barcode, the base barcode
                                        ' plus "9".
                                        Dim row As Integer = p.dg.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("k_unit_barcode0").Value) = bar & "9").Index
                                        ' A click on the line's print button, which under Mono selects no row.
                                        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p.dg, {New DataGridViewCellEventArgs(p.dg.Columns("print").Index, row)})
                                        Dim s As String = String.Join("|", Previews().SelectMany(Function(x) x.DrawnText))
                                        ' Exactly one preview, for the one line whose print button
                                        ' was clicked.
                                        Assert.Equal(1, Previews().Count)
                                        ClosePreviews()
                                        p.Close()
                                        Return s
                                    End Function)
        ' The "choose an item to print" message would show that no line was taken.
        Assert.DoesNotContain("اختر صنف لطباعته", Ui.TakeShown())
        Assert.Contains(bar & "9", text)
        ' The carton's price 55 is printed on the label.
        Assert.Contains("55", text)
    End Sub

    <Fact>
    Public Sub Clicking_a_new_items_unit_leaves_both_grids_as_they_are()
        Session.SignIn()
        Dim counts As New List(Of String)
        Dim code As String = Ui.Run(Function() NewItem(Uniq("صنف نقر"), NewBarcode(), beforeSave:=
            Sub(k)
                ' The unit and opening grid row counts before any click, as "units/opening".
                counts.Add(k.dg1.RowCount & "/" & k.dg.RowCount)
                ' A click on each unit's name.
                For row As Integer = 0 To 1
                    ' Clicks the unit name cell of rows 0 and 1 through the grid's own handler.
                    GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(k.dg1, {New DataGridViewCellEventArgs(k.dg1.Columns("k_unit_name0").Index, row)})
                    counts.Add(k.dg1.RowCount & "/" & k.dg.RowCount)
                Next
            End Sub))
        Assert.Contains("تم حفظ الصنف بنجاح", Ui.TakeShown())
        ' Both clicks leave the two counts as they were before.
        Assert.Equal({counts(0), counts(0), counts(0)}, counts)
        Assert.Equal(2, CInt(Q("SELECT COUNT(*) FROM kinds_units WHERE k_code=@p0", code)))
    End Sub

    <Fact>
    Public Sub Item_picker_opens_at_its_designed_size()
        Session.SignIn()
        Dim size As System.Drawing.Size, font As System.Drawing.SizeF
        ' Records the picker's client size and its scaling font size as it opens modally.
        Ui.OnModal = Sub(d) If TypeOf d Is kind_in Then size = d.ClientSize : font = d.CurrentAutoScaleDimensions
        Try
            Ui.Run(Sub()
                       Main().m_all_f_sale.PerformClick() : F.all_f_sale.Button3.PerformClick() : F.all_f_sale.Close()
                       ' But7 with an empty box opens the picker modally.
                       F.f_sale.But7.PerformClick()
                       F.f_sale.Close()
                   End Sub)
        Finally
            Ui.OnModal = Nothing
        End Try
        ' As designed (956 x 358 for a 6 x 13 font), scaled to the screen's font as the form scales.
        Assert.InRange(size.Width, 956 * font.Width / 6 - 1, 956 * font.Width / 6 + 1)
        ' For example, a 7 × 15 font gives 956 × 7 / 6 ≈ 1115.3 wide and 358 × 15 / 13 ≈ 413.1
        ' high, each within one pixel.
        Assert.InRange(size.Height, 358 * font.Height / 13 - 1, 358 * font.Height / 13 + 1)
    End Sub

End Class
