''' <summary>
''' Accounts and general ledger: posting vouchers to the journal (sanad_gor), the journal entry (gornal), the
''' journal settings (all_edahat), and the statements built from the journal.
''' </summary>
Public Class AccountsTests

    ''' <summary>
    ''' The single main window shared by every test in this class. Open builds and shows a new one
    ''' only when none exists yet or the last one was disposed, and it also stores it in
    ''' GlobalVariables.g_mainform so that the screens opened from its menu can find it there.
    ''' </summary>
    Private Shared main As mainform

    ''' <summary>Signs in and opens a screen from the main menu, as a person does; returns its form.</summary>
    Private Shared Function Open(item As String) As Form
        ' Signing in comes before any window is built. The rest runs inside Ui.Run, whose function
        ' result is returned. The active MDI child right after the click is taken as the screen
        ' that the item opened. An item name that Find cannot match gives Nothing, and
        ' PerformClick on it then throws NullReferenceException.
        Session.SignIn()
        Return Ui.Run(Function()
                          If main Is Nothing OrElse main.IsDisposed Then
                              main = New mainform
                              GlobalVariables.g_mainform = main
                              main.Show()
                          End If
                          Find(main.MenuStrip1.Items, item).PerformClick()
                          Return main.ActiveMdiChild
                      End Function)
    End Function

    ''' <summary>
    ''' Depth-first search by Name: each item is checked before its own drop-down items, and the
    ''' first match in menu order is returned. It gives Nothing when no item at any depth has the
    ''' name.
    ''' </summary>
    Private Shared Function Find(items As ToolStripItemCollection, name As String) As ToolStripItem
        For Each i As ToolStripItem In items
            If i.Name = name Then Return i
            If TypeOf i Is ToolStripMenuItem Then
                Dim c As ToolStripItem = Find(CType(i, ToolStripMenuItem).DropDownItems, name)
                If c IsNot Nothing Then Return c
            End If
        Next
        Return Nothing
    End Function

    Private Shared Function Sql(text As String, ParamArray values() As Object) As Object
        Using cn As New SqlConnection(LorbeVik.My.MySettings.Default.stor1ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand(text, cn)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Eight hex characters of a fresh Guid. Tests put them into names, keys and codes so that rows
    ''' left by earlier runs of the same test are not matched.
    ''' </summary>
    Private Shared Function Key() As String
        Return Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ''' <summary>An account of its own: postable, at level 3, by default under the general expenses (income statement).</summary>
    Private Shared Function NewAccount(name As String, Optional parent As String = "42", Optional final As Integer = 2) As String
        ' The code is "9" followed by eight digits. The hash is widened to Long before Math.Abs,
        ' so Integer.MinValue cannot overflow. Mod 100000000 and PadLeft then give eight digits: a
        ' hash of -1234567 gives "901234567".
        Dim code As String = "9" & (CLng(Math.Abs(CLng(Guid.NewGuid().GetHashCode()))) Mod 100000000L).ToString().PadLeft(8, "0"c)
        ' The code is also used as AccID. Level 3 matches the third item that the report tests
        ' tick in their level lists. The balance-sheet and customer-statement tests pass final 1
        ' with parents 111, 221 and 113; the income-statement accounts keep 2.
        Sql("INSERT INTO acounts (ac_kind,ac_code,ac_name,AccID,ParAcc,Final,AccLevel,Acctype,Branch_Id) VALUES (N'حساب عام',@p0,@p1,@p0,@p2,@p3,3,2,1)", code, name, parent, final)
        Return code
    End Function

    ''' <summary>Clicks the cell of column col in the row whose id_ky is key, as the mouse does.</summary>
    Private Shared Sub ClickCell(dg As DataGridView, col As String, key As String)
        ' First throws InvalidOperationException when no row carries the key, so a voucher that
        ' was not listed fails here. The row becomes the only selected one before the protected
        ' OnCellContentClick is invoked through reflection, which raises CellContentClick for that
        ' column and row as a mouse click would.
        Dim row As DataGridViewRow = dg.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("id_ky").Value) = key)
        dg.ClearSelection()
        row.Selected = True
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(dg, {New DataGridViewCellEventArgs(dg.Columns(col).Index, row.Index)})
    End Sub

    ''' <summary>
    ''' Fills the kind and account filters and clicks the list button. The same grid is returned,
    ''' and later clicks on Button9 refresh it in place. Post passes an empty account and still
    ''' expects its voucher to be among the rows.
    ''' </summary>
    Private Shared Function ShowVouchers(f As sanad_gor, kind As String, ac_code As String) As DataGridView
        f.g_kind0.EditValue = kind
        f.ac_code0.Text = ac_code
        f.Button9.PerformClick()
        Return f.dg
    End Function

    <Fact>
    Public Sub SanadGor_posts_a_payment_voucher_and_opens_its_entry()
        ' Each test prefixes its key with a letter of its own. Here the same value serves as the
        ' sarf id_ky and as its s_code.
        Dim k As String = "s" & Key()
        Dim ac As String = NewAccount("مصروف " & k)
        ' The voucher is unposted (lok 0). Its amount of 115.5 is the 100.5 before tax plus 15 of
        ' tax. The checks below expect 100.5 on the expense account and 115.5 as the entry's
        ' total.
        Sql("INSERT INTO sarf (id_ky,s_code,s_date,s_time,amount,befor_tax,tax,box_name,ac_code,ac_name,memo,Branch_Id,lok,user_add,yr) " &
            "VALUES (@p0,@p1,@p2,'10:00',115.5,100.5,15,N'الصندوق الرئيسي',@p3,@p4,N'نثريات',1,0,'admin',@p5)", k, k, Date.Today, ac, "مصروف " & k, Date.Today.Year)
        Dim f As sanad_gor = CType(Open("m_sanad_gor"), sanad_gor)
        Ui.Run(Sub()
                   ' A voucher dated today is outside a range that ends yesterday, and inside one that ends today.
                   f.date_from.Text = Date.Today.AddDays(-10).ToString("dd/MM/yyyy")
                   ' The date boxes take text in dd/MM/yyyy form.
                   f.date_to.Text = Date.Today.AddDays(-1).ToString("dd/MM/yyyy")
                   Dim dg As DataGridView = ShowVouchers(f, "سندات الصرف", ac)
                   ' coo shows the number of listed vouchers as text. The failure message of the
                   ' next check carries the texts that were shown, so an empty list can be told
                   ' apart from an error.
                   Assert.Equal("0", f.coo.Text)
                   f.date_to.Text = Date.Today.ToString("dd/MM/yyyy")
                   f.Button9.PerformClick()
                   Assert.True(f.coo.Text = "1", f.coo.Text & Ui.TakeShown())
                   ' Taking the shown texts here leaves only what the posting click shows for the
                   ' check after Ui.Run.
                   Ui.TakeShown()
                   ClickCell(dg, "tar", k)
               End Sub)
        Assert.Contains("تم ترحيل القيد بنجاح", Ui.TakeShown())
        ' A posted voucher keeps the key of its journal entry in gor_id_ky. The entry's header and
        ' lines are found by that key.
        Dim gor_id_ky As String = CStr(Sql("SELECT gor_id_ky FROM sarf WHERE id_ky=@p0", k))
        Assert.False(String.IsNullOrEmpty(gor_id_ky))
        ' The header keeps the fraction of the lines (it was rounded to 116).
        Assert.Equal({115.5D, 115.5D, 115.5D}, Totals(gor_id_ky))
        Assert.Equal(115.5D, CDec(Sql("SELECT total_ac_dayen FROM gornal WHERE id_ky=@p0", gor_id_ky)))
        ' The expense line is debited only the pre-tax 100.5, so the remaining 15 of the 115.5
        ' debit sum lies on the entry's other lines.
        Assert.Equal(100.5D, CDec(Sql("SELECT ac_maden FROM sub_gornal WHERE id_ky=@p0 AND ac_code=@p1", gor_id_ky, ac)))
        Ui.Run(Sub()
                   ' The voucher has left the list of unposted ones; among the posted ones a second posting is
                   ' refused, and its entry opens.
                   Assert.Equal(0, f.dg.RowCount)
                   ' With lok0 ticked, the list shows posted vouchers instead. The account filter
                   ' is unchanged, so row 0 is this voucher.
                   f.lok0.EditValue = True
                   f.Button9.PerformClick()
                   Assert.Equal(gor_id_ky, CStr(f.dg.Rows(0).Cells("gor_id_ky").Value))
                   ClickCell(f.dg, "tar", k)
                   Assert.Contains("هذا السند مرحل من قبل", Ui.TakeShown())
                   ClickCell(f.dg, "opn", k)
                   ' The button opens the default gornal instance in view mode. The grid's blank
                   ' new row is left out of the count, so 3 means three saved lines.
                   Dim g As gornal = LorbeVik.My.MyProject.Forms.gornal
                   Assert.Equal("view", g.hala.Text)
                   Assert.Equal(3, g.dg.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
                   g.Close()
                   f.Close()
               End Sub)
    End Sub

    ''' <summary>Points the journal settings (edahat) that the postings below read at accounts of the chart.</summary>
    Private Shared Sub SetPostingAccounts()
        ' Settings another test may have made are kept; only the stock-adjustment accounts are fixed.
        Sql("UPDATE edahat SET edahat_14='41', edahat_15='112', edahat_16='112', edahat_17='31', tax_sale=COALESCE(NULLIF(tax_sale,''),'221'), " &
            "tax_purch=COALESCE(NULLIF(tax_purch,''),'221'), kh_in=COALESCE(NULLIF(kh_in,''),'31'), re_s_g_hesb=COALESCE(NULLIF(re_s_g_hesb,''),'31'), re_p_g_hesb=COALESCE(NULLIF(re_p_g_hesb,''),'112'), " &
            "edahat_4=COALESCE(NULLIF(edahat_4,''),'112'), edahat_5=COALESCE(NULLIF(edahat_5,''),'211'), edahat_6=COALESCE(NULLIF(edahat_6,''),'112'), edahat_7=COALESCE(NULLIF(edahat_7,''),'211'), " &
            "edahat_8=COALESCE(NULLIF(edahat_8,''),'112'), edahat_9=COALESCE(NULLIF(edahat_9,''),'211'), edahat_10=COALESCE(NULLIF(edahat_10,''),'112'), edahat_11=COALESCE(NULLIF(edahat_11,''),'41'), " &
            "edahat_12=COALESCE(NULLIF(edahat_12,''),'211'), edahat_13=COALESCE(NULLIF(edahat_13,''),'112'), om_tar=COALESCE(NULLIF(om_tar,''),'211'), mor_tar=COALESCE(NULLIF(mor_tar,''),'211')")
    End Sub

    ''' <summary>Posts the row of kind whose grid key is key through its "tar" button; returns its journal key.</summary>
    Private Shared Function Post(f As sanad_gor, kind As String, key As String, table As String, keycol As String) As String
        ' The list is filtered by kind only, and then the row with the key is posted. After Ui.Run
        ' the posting message is checked, and the entry key is read from the source table. table
        ' and keycol are joined into the text because identifiers cannot be parameters. Only rows
        ' with lok=1 count, so an unposted row gives an empty string through CStr(Nothing).
        Ui.Run(Sub()
                   ShowVouchers(f, kind, "")
                   ClickCell(f.dg, "tar", key)
               End Sub)
        Assert.Contains("تم ترحيل القيد بنجاح", Ui.TakeShown())
        Return CStr(Sql("SELECT gor_id_ky FROM " & table & " WHERE " & keycol & "=@p0 AND lok=1", key))
    End Function

    ''' <summary>The header total, the debit sum and the credit sum of the entry.</summary>
    Private Shared Function Totals(gor_id_ky As String) As Decimal()
        ' Only the header's debit total is read. When all three values are equal, the header
        ' agrees with its lines and the entry is balanced. An entry with no lines makes SUM return
        ' NULL, and CDec of that DBNull throws instead of comparing.
        Return {CDec(Sql("SELECT total_ac_maden FROM gornal WHERE id_ky=@p0", gor_id_ky)),
                CDec(Sql("SELECT SUM(ac_maden) FROM sub_gornal WHERE id_ky=@p0", gor_id_ky)),
                CDec(Sql("SELECT SUM(ac_dayen) FROM sub_gornal WHERE id_ky=@p0", gor_id_ky))}
    End Function

    <Fact>
    Public Sub SanadGor_posts_a_stock_adjustment_both_ways_and_refuses_an_empty_one()
        ' Posting reads its accounts from edahat, so they are set first. The update has no WHERE
        ' and touches every edahat row. edahat_14 to edahat_17 are always overwritten, while each
        ' other column is filled only when it is NULL or empty: NULLIF turns '' into NULL and
        ' COALESCE then takes the literal. So a tax_sale of '' becomes '221', and any other value
        ' is kept.
        SetPostingAccounts()
        Dim k As String = "g" & Key()
        ' Three adjustments share k: a gain of 250 (a), a loss of -80 (b) and an empty one of 0
        ' (c). Each is inserted unposted, with fs_code 7 and the kind that Post lists.
        For Each t In {New Object() {k & "a", 250}, New Object() {k & "b", -80}, New Object() {k & "c", 0}}
            Sql("INSERT INTO gard (id_ky,fs_code,fs_date,fs_time,fs_total,gard_kind,stor_name,branch_id,yr,lok,user_add) " &
                "VALUES (@p0,7,@p1,'09:00',@p2,N'تسوية بضاعة',N'المستودع الرئيسي',1,@p3,0,'admin')", t(0), Date.Today, t(1), Date.Today.Year)
        Next
        Dim f As sanad_gor = CType(Open("m_sanad_gor"), sanad_gor)
        Dim gain As String = Post(f, "تسوية بضاعة", k & "a", "gard", "id_ky")
        Assert.Equal({250D, 250D, 250D}, Totals(gain))
        ' The gain debits 112, one of the accounts that SetPostingAccounts always writes.
        Assert.Equal(250D, CDec(Sql("SELECT ac_maden FROM sub_gornal WHERE id_ky=@p0 AND ac_code='112'", gain)))
        Dim loss As String = Post(f, "تسوية بضاعة", k & "b", "gard", "id_ky")
        ' The loss of -80 yields an entry of 80 on both sides: the sign picks the direction, not
        ' the amount.
        Assert.Equal({80D, 80D, 80D}, Totals(loss))
        ' Here the debit is on 41, the other account that SetPostingAccounts always writes, so the
        ' loss runs the opposite way from the gain.
        Assert.Equal(80D, CDec(Sql("SELECT ac_maden FROM sub_gornal WHERE id_ky=@p0 AND ac_code='41'", loss)))
        Ui.Run(Sub()
                   ' The list still shows the adjustments from the last Post, so the empty one is
                   ' in it. Posting it is refused with a message.
                   ClickCell(f.dg, "tar", k & "c")
                   Assert.Contains("هذا السند لا يحتوي على قيمة", Ui.TakeShown())
                   ' Ignoring it locks it without an entry: it leaves the unposted list.
                   ClickCell(f.dg, "des", k & "c")
                   Assert.DoesNotContain(f.dg.Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells("id_ky").Value) = k & "c")
                   f.Close()
               End Sub)
        ' lok=1 with no gor_id_ky is the state that the ignore button leaves: the row is locked,
        ' yet no entry was made.
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM gard WHERE id_ky=@p0 AND lok=1 AND gor_id_ky IS NULL", k & "c")))
    End Sub

    <Fact>
    Public Sub SanadGor_posts_receipts_opening_balances_invoices_returns_and_stock_counts_as_balanced_entries()
        SetPostingAccounts()
        Dim k As String = "v" & Key()
        Dim cust As String = NewAccount("عميل " & k)
        Dim y As Integer = Date.Today.Year
        ' All the documents share the key k and the new account, so each Post below finds exactly
        ' one row. The account serves as both customer and supplier.
        Sql("INSERT INTO kabd (id_ky,s_code,s_date,s_time,amount,box_name,ac_code,ac_name,memo,Branch_Id,lok,user_add,yr) " &
            "VALUES (@p0,'1',@p1,'10:00',70,N'الصندوق الرئيسي',@p2,N'عميل',N'دفعة',1,0,'admin',@p3)", k, Date.Today, cust, y)
        ' The sale's figures: a total of 1000, a discount of 100, tax of 135, and 500 paid from
        ' the box.
        Sql("INSERT INTO f_sale (id_ky,fs_code,fs_date,fs_time,stor_name,ac_code,ac_name,fs_total,fs_khasm_c,f_tax,fs_madfo,box_name,branch_id,yr,lok,user_add) " &
            "VALUES (@p0,1,@p1,'10:00',N'المستودع الرئيسي',@p2,N'عميل',1000,100,135,500,N'الصندوق الرئيسي',1,@p3,0,'admin')", k, Date.Today, cust, y)
        ' The purchase: 800 with a discount of 50 and tax of 120, nothing paid. The test expects
        ' 920 on each side, the 800 plus the 120 of tax.
        Sql("INSERT INTO f_purch (id_ky,fs_code,fs_date,fs_time,stor_name,ac_code,ac_name,fs_total,fs_khasm_c,f_tax,fs_madfo,box_name,branch_id,yr,lok,user_add) " &
            "VALUES (@p0,1,@p1,'10:00',N'المستودع الرئيسي',@p2,N'مورد',800,50,120,0,N'الصندوق الرئيسي',1,@p3,0,'admin')", k, Date.Today, cust, y)
        Sql("INSERT INTO re_sale (id_ky,fs_code,fs_date,fs_time,ac_code,ac_name,fs_safi_a,branch_id,yr,lok,user_add) VALUES (@p0,1,@p1,'10:00',@p2,N'عميل',60,1,@p3,0,'admin')", k, Date.Today, cust, y)
        Sql("INSERT INTO f_re_purch (id_ky,fs_code,fs_date,fs_time,ac_code,ac_name,fs_safi_a,branch_id,yr,lok,user_add) VALUES (@p0,1,@p1,'10:00',@p2,N'مورد',40,1,@p3,0,'admin')", k, Date.Today, cust, y)
        Sql("INSERT INTO gard (id_ky,fs_code,fs_date,fs_time,fs_total,gard_kind,stor_name,branch_id,yr,lok,user_add) VALUES (@p0,8,@p1,'09:00',300,N'جرد إغلاق السنة المالية',N'المستودع الرئيسي',1,@p2,0,'admin')", k, Date.Today, y)
        ' Opening stock of 10 units at 2.5, which the entry is expected to carry as 25.
        Sql("INSERT INTO kinds_frist_r (k_code,k_unit_name,stor_name,first_count,unit_cost,raseed_date,branch_id,yr,lok) VALUES (@p0,N'حبة',N'المستودع الرئيسي',10,2.5,@p1,1,@p2,0)", k, Date.Today, y)
        ' oto is not set by the insert, so the database supplies it and it is read back to find
        ' the row. Post keys this kind by oto.
        Dim oto As String = CStr(Sql("SELECT oto FROM kinds_frist_r WHERE k_code=@p0", k))
        ' An opening balance of 500 debit for the account. Post keys this kind by ac_code.
        Sql("INSERT INTO sub_acounts (ac_code,yr,branch_id,ac_maden,ac_dayen,ac_r_date,lok) VALUES (@p0,@p1,1,500,0,@p2,0)", cust, y, Date.Today)
        Dim f As sanad_gor = CType(Open("m_sanad_gor"), sanad_gor)
        Assert.Equal({70D, 70D, 70D}, Totals(Post(f, "سندات القبض", k, "kabd", "id_ky")))
        ' An opening debit balance: the account against the customers' opening account (om_tar).
        Dim eftt As String = Post(f, "ترصيد إفتتاحي", cust, "sub_acounts", "ac_code")
        Assert.Equal({500D, 500D, 500D}, Totals(eftt))
        Assert.Equal(500D, CDec(Sql("SELECT ac_maden FROM sub_gornal WHERE id_ky=@p0 AND ac_code=@p1", eftt, cust)))
        ' Sale: customer 1035 and discount 100 against sales 1000 and tax 135, then the 500 paid from the box.
        Dim sale As String = Post(f, "فواتير المبيعات", k, "f_sale", "id_ky")
        ' 1635 is the invoice's 1135 on each side (1035 + 100 against 1000 + 135) plus the
        ' payment's 500 on each side.
        Assert.Equal({1635D, 1635D, 1635D}, Totals(sale))
        ' The account's debit lines sum to 1035, that is 1000 - 100 + 135.
        Assert.Equal(1035D, CDec(Sql("SELECT SUM(ac_maden) FROM sub_gornal WHERE id_ky=@p0 AND ac_code=@p1", sale, cust)))
        Assert.Equal({920D, 920D, 920D}, Totals(Post(f, "فواتير المشتريات", k, "f_purch", "id_ky")))
        ' Returns are posted at their fs_safi_a, 60 here and 40 on the next line.
        Assert.Equal({60D, 60D, 60D}, Totals(Post(f, "مردودات المبيعات", k, "re_sale", "id_ky")))
        Assert.Equal({40D, 40D, 40D}, Totals(Post(f, "مردودات المشتريات", k, "f_re_purch", "id_ky")))
        Assert.Equal({25D, 25D, 25D}, Totals(Post(f, "ترصيد افتتاحي بضاعة", oto, "kinds_frist_r", "oto")))
        ' The year-end count of 300 is expected as 600 on each side, twice its fs_total.
        Assert.Equal({600D, 600D, 600D}, Totals(Post(f, "جرد إغلاق السنة المالية", k, "gard", "id_ky")))
        Ui.Run(Sub() f.Close())
    End Sub

    ''' <summary>
    ''' Fills the line boxes of the entry screen and clicks the add button. CStr of the decimal
    ''' gives text such as "100" or "0", which the form reads back.
    ''' </summary>
    Private Shared Sub AddLine(g As gornal, ac_code As String, maden As Decimal, dayen As Decimal)
        g.ac_code0.Text = ac_code
        g.ac_name0.Text = "حساب " & ac_code
        g.gor_m.Text = CStr(maden)
        g.gor_d.Text = CStr(dayen)
        g.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub Gornal_saves_a_balanced_entry_of_several_lines_and_prints_it()
        ' Three accounts of the test's own: 100 and 50 debit against 150 credit, so the balance
        ' label must read as balanced.
        Dim a1 As String = NewAccount("أ"), a2 As String = NewAccount("ب"), a3 As String = NewAccount("ج")
        Dim g As gornal = CType(Open("m_gornal"), gornal)
        ' On a branch other than 1 the printout still finds the entry (its key was built with branch 1).
        Dim branch As Integer = GlobalVariables.c_Branch_Id
        ' The branch is changed inside Try and restored in Finally, along with closing the form,
        ' so a failing assertion does not leave later tests on branch 2.
        GlobalVariables.c_Branch_Id = 2
        Try
            Dim id_ky As String = Ui.Run(Function()
                                             AddLine(g, a1, 100, 0)
                                             AddLine(g, a2, 50, 0)
                                             AddLine(g, a3, 0, 150)
                                             Assert.Equal("قيد متوازن", g.taz.Text)
                                             g.gor_kind.Text = "قيد عام"
                                             g.aprove.Text = "قيد معتمد"
                                             g.gor_memo.Text = "قيد اختبار"
                                             Ui.TakeShown()
                                             ' Button4 saves. Afterwards the form is in edit mode
                                             ' for the saved entry.
                                             g.Button4.PerformClick()
                                             Assert.Equal("edit", g.hala.Text)
                                             ' The key is rebuilt from gor_id0, the branch and the
                                             ' year joined by dashes. With the branch set to 2
                                             ' above, it contains "-2-".
                                             Return g.gor_id0.Text & "-" & GlobalVariables.c_Branch_Id & "-" & Date.Today.Year
                                         End Function)
            Assert.Contains("تم حفظ القيد بنجاح", Ui.TakeShown())
            ' The saved header must be approved, locked (lok=1) and carry the 150 of credit.
            Assert.Equal(150D, CDec(Sql("SELECT total_ac_dayen FROM gornal WHERE id_ky=@p0 AND aprove=N'قيد معتمد' AND lok=1", id_ky)))
            Assert.Equal(3, CInt(Sql("SELECT COUNT(*) FROM sub_gornal WHERE id_ky=@p0", id_ky)))
            Assert.Equal(50D, CDec(Sql("SELECT ac_maden FROM sub_gornal WHERE id_ky=@p0 AND ac_code=@p1", id_ky, a2)))
            ' Button5 prints. Preview then reads the p_gornal preview and closes it.
            Ui.Run(Sub() g.Button5.PerformClick())
            Dim text As String = Preview(Of p_gornal)()
            Assert.Contains("حساب " & a3, text)
            Assert.Contains("قيد اختبار", text)
            ' Saved again once a line's memo is edited, the line and the header are updated (the edit path
            ' had no header key and no bound lines); a line the database refuses fails that save, and once
            ' it is taken away the next save goes through (it failed on the memo already saved).
            Ui.Run(Sub()
                       g.dg.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("ac_code").Value) = a2).Cells("ac_memo").Value = "تعديل"
                       Dim t As DataTable = CType(g.dg.DataSource, DataSet).Tables("sub_gornal")
                       Dim bad As DataRow = t.Rows.Add()
                       ' Sixty characters is more than the database accepts for ac_code, so the
                       ' save sends a row that is refused.
                       bad("ac_code") = New String("9"c, 60)
                       Ui.TakeShown()
                       g.Button4.PerformClick()
                       Assert.Contains("حدث خطأ 02", Ui.TakeShown())
                       ' Rows.Remove takes the added row out of the table outright, so the next
                       ' save no longer sends it.
                       t.Rows.Remove(bad)
                       g.Button4.PerformClick()
                       Dim shown As String = Ui.TakeShown()
                       Assert.True(shown.Contains("تم حفظ القيد بنجاح") AndAlso Not shown.Contains("حدث خطأ"), shown)
                   End Sub)
            Assert.Equal("تعديل", CStr(Sql("SELECT ac_memo FROM sub_gornal WHERE id_ky=@p0 AND ac_code=@p1", id_ky, a2)))
            ' date_mod being set shows that the second save went through the header's update.
            Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM gornal WHERE id_ky=@p0 AND date_mod IS NOT NULL", id_ky)))
        Finally
            Ui.Run(Sub() g.Close())
            GlobalVariables.c_Branch_Id = branch
        End Try
    End Sub

    <Fact>
    Public Sub Gornal_refuses_to_approve_an_unbalanced_entry()
        Dim a1 As String = NewAccount("د"), a2 As String = NewAccount("هـ")
        Dim g As gornal = CType(Open("m_gornal"), gornal)
        Dim id_ky As String = Ui.Run(Function()
                                         AddLine(g, a1, 100, 0)
                                         ' 100 debit against 90 credit leaves the entry
                                         ' unbalanced.
                                         AddLine(g, a2, 0, 90)
                                         Assert.Equal("قيد غير متوازن", g.taz.Text)
                                         Ui.TakeShown()
                                         ' Index 1 is the approved choice. The form refuses it,
                                         ' shows a message and returns to the preliminary choice.
                                         g.aprove.SelectedIndex = 1
                                         Assert.Contains("لا يمكن اعتماد قيد غير متوازن", Ui.TakeShown())
                                         Assert.Equal("قيد مبدئي", g.aprove.Text)
                                         g.gor_kind.Text = "قيد عام"
                                         g.Button4.PerformClick()
                                         Return g.gor_id0.Text & "-" & GlobalVariables.c_Branch_Id & "-" & Date.Today.Year
                                     End Function)
        ' The entry is saved, but it is neither locked nor approved.
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM gornal WHERE id_ky=@p0 AND lok=1", id_ky)))
        Assert.Equal("قيد مبدئي", CStr(Sql("SELECT aprove FROM gornal WHERE id_ky=@p0", id_ky)))
        Ui.Run(Sub() g.Close())
    End Sub

    <Fact>
    Public Sub Gornal_deletes_the_line_whose_delete_button_is_clicked()
        Dim a1 As String = NewAccount("و"), a2 As String = NewAccount("ز"), a3 As String = NewAccount("ح")
        Dim g As gornal = CType(Open("m_gornal"), gornal)
        ' Answers the delete confirmation with Yes. It is reset to OK in Finally so that later
        ' dialogs get the usual answer.
        Ui.Answer = DialogResult.Yes
        Try
            Ui.Run(Sub()
                       AddLine(g, a1, 100, 0)
                       AddLine(g, a2, 50, 0)
                       AddLine(g, a3, 0, 150)
                       ' Under Mono a click on a button cell leaves the current row where it was: here the first.
                       g.dg.CurrentCell = g.dg.Rows(0).Cells("ac_code")
                       ' The click is on column del of row 1 (the second line, account a2) while
                       ' the current cell stays on row 0. The row clicked, not the current one,
                       ' must go.
                       GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                           .Invoke(g.dg, {New DataGridViewCellEventArgs(g.dg.Columns("del").Index, 1)})
                       Assert.Equal({a1, a3}, g.dg.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("ac_code").Value)))
                       ' 100 is a1's debit alone once a2's 50 is gone.
                       Assert.Equal("100", g.total_ac_maden.Text)
                       g.Close()
                   End Sub)
        Finally
            Ui.Answer = DialogResult.OK
        End Try
    End Sub

    ''' <summary>A journal entry of its own dated d: each pair is an account code and its debit (+) or credit (-).</summary>
    Private Shared Sub NewEntry(d As Date, ParamArray lines() As Object)
        ' The key is "t", eight hex characters, "-1-" and the year, the shape used for branch 1.
        Dim id_ky As String = "t" & Key() & "-1-" & d.Year
        Dim total As Decimal = 0
        ' lines is read in pairs, so an odd count throws IndexOutOfRangeException at lines(i + 1).
        ' Positive values are debits and negative ones credits: (a1, 300, a2, -300) writes a1 as
        ' 300/0 and a2 as 0/300.
        For i As Integer = 0 To lines.Length - 1 Step 2
            Dim v As Decimal = CDec(lines(i + 1))
            ' Only debits are summed, and that sum fills both header totals below, so callers must
            ' balance the pairs themselves: (a1, 300, a2, -300) gives 300 on each side.
            If v > 0 Then total += v
            ' The account code is also written as the line's ac_name.
            Sql("INSERT INTO sub_gornal (gor_id,ac_code,ac_name,ac_maden,ac_dayen,ac_memo,id_ky) VALUES (0,@p0,@p0,@p1,@p2,'',@p3)", lines(i), Math.Max(v, 0), Math.Max(-v, 0), id_ky)
        Next
        ' The header is approved, locked (lok=1) and on branch 1, with gor_id 0 and the year of
        ' the entry's date.
        Sql("INSERT INTO gornal (gor_id,gor_date,gor_kind,total_ac_maden,total_ac_dayen,aprove,Branch_Id,id_ky,yr,lok) VALUES (0,@p0,N'قيد عام',@p1,@p1,N'قيد معتمد',1,@p2,@p3,1)", d, total, id_ky, d.Year)
    End Sub

    ''' <summary>The texts of the newest preview of a report of type T.</summary>
    Private Shared Function Preview(Of T)() As String
        Return Ui.Run(Function()
                          ' The newest open preview whose report is of type T. When none is open,
                          ' the texts shown so far go into the exception to explain why.
                          Dim p = Application.OpenForms.OfType(Of DevExpress.XtraReports.UI.ReportPreviewForm)().LastOrDefault(Function(x) TypeOf x.Report Is T)
                          If p Is Nothing Then Throw New Exception("no preview of " & GetType(T).Name & ": " & Ui.TakeShown())
                          ' DrawnText is joined with " | ", so checks such as "| 75.000 |" match
                          ' neighbouring texts in drawing order.
                          Dim s As String = String.Join(" | ", p.DrawnText)
                          ' Closing the preview keeps the next call from finding this same one
                          ' again.
                          p.Close()
                          Return s
                      End Function)
    End Function

    <Fact>
    Public Sub Mezan_previews_the_trial_balance_with_the_period_figures()
        Dim k As String = Key()
        ' The two accounts sit under two top-level accounts (expenses 4, revenues 3).
        Dim a1 As String = NewAccount("ميزان أ " & k), a2 As String = NewAccount("ميزان ب " & k, "31")
        Dim y As Integer = Date.Today.Year
        ' 10 February falls inside the period checked below.
        NewEntry(New Date(y, 2, 10), a1, 300, a2, -300)
        ' From 1 February: an entry of January rolls into the opening figures (it counted as movement).
        NewEntry(New Date(y, 1, 15), a1, 50, a2, -50)
        Dim f As mezan = CType(Open("m_mezan"), mezan)
        Ui.Run(Sub()
                   f.date_from.Text = "01/02/" & y
                   f.date_to.Text = "31/12/" & y
                   ' Ticks the third level, where NewAccount places its accounts.
                   f.CheckedListBox1.SetItemChecked(2, True)
                   f.Button9.PerformClick()
               End Sub)
        ' The run fills the dakhl table: a1 has 50 opening (from January), 300 in the period and
        ' 350 at the end, and a2 has the same 350 on the credit side.
        Assert.Equal(50D, CDec(Sql("SELECT eft_maden FROM dakhl WHERE ac_code=@p0", a1)))
        Assert.Equal(300D, CDec(Sql("SELECT ac_maden FROM dakhl WHERE ac_code=@p0", a1)))
        Assert.Equal(350D, CDec(Sql("SELECT end_maden FROM dakhl WHERE ac_code=@p0", a1)))
        Assert.Equal(350D, CDec(Sql("SELECT end_dayen FROM dakhl WHERE ac_code=@p0", a2)))
        ' The totals line holds the sums of all the top-level accounts, not the figures of one of them.
        Dim totals As String() = Ui.Run(Function()
                                            ' The totals are read from the open preview before
                                            ' Preview closes it.
                                            Dim r As mezan01 = CType(Application.OpenForms.OfType(Of DevExpress.XtraReports.UI.ReportPreviewForm)().Last(Function(x) TypeOf x.Report Is mezan01).Report, mezan01)
                                            Return {r.tend_maden.Text, r.tend_dayen.Text}
                                        End Function)
        ' They are compared with the sums over the level-1 rows of dakhl.
        Assert.Equal(CDec(Sql("SELECT SUM(end_maden) FROM dakhl WHERE AccLevel='1'")), CDec(totals(0)))
        Assert.Equal(CDec(Sql("SELECT SUM(end_dayen) FROM dakhl WHERE AccLevel='1'")), CDec(totals(1)))
        Dim text As String = Preview(Of mezan01)()
        Assert.Contains("ميزان أ " & k, text)
        ' "300" is a1's movement in the period.
        Assert.Contains("300", text)
        ' A write that the work table refuses stops the run with a message, and no report is built. The
        ' refusal holds for a1 alone, whose account is then removed (the stand-in cannot drop it).
        Sql("DELETE FROM dakhl WHERE ac_code=@p0", a1)
        ' a1 is digits only, so it fits both in the constraint name and in the quoted literal. The
        ' name is unique per run.
        Sql("ALTER TABLE dakhl ADD CONSTRAINT ck_mezan_" & a1 & " CHECK (ac_code <> '" & a1 & "')")
        Try
            Ui.Run(Sub()
                       Ui.TakeShown()
                       ' With the constraint in place, the run fails on a1's row.
                       f.Button9.PerformClick()
                       Assert.Contains("حدث خطأ", Ui.TakeShown())
                       Assert.DoesNotContain(Application.OpenForms.OfType(Of DevExpress.XtraReports.UI.ReportPreviewForm)(), Function(x) TypeOf x.Report Is mezan01)
                   End Sub)
        Finally
            ' This runs in Finally so the account is removed even when the checks fail.
            Sql("DELETE FROM acounts WHERE ac_code=@p0", a1)
        End Try
        Ui.Run(Sub() f.Close())
    End Sub

    <Fact>
    Public Sub Dakhl_previews_the_income_statement_and_the_explanation_of_expenses()
        Dim k As String = Key()
        ' The revenue is under 31 and the expense under the default 42. A single entry of 120 runs
        ' between them.
        Dim rev As String = NewAccount("إيراد " & k, "31"), exp As String = NewAccount("مصروف " & k)
        NewEntry(Date.Today, exp, 120, rev, -120)
        Dim f As dakhl = CType(Open("m_dakhl"), dakhl)
        Ui.Run(Sub()
                   f.CheckedListBox1.SetItemChecked(2, True)
                   f.Button9.PerformClick()
               End Sub)
        ' The revenue ends with 120 on the credit side.
        Assert.Equal(120D, CDec(Sql("SELECT end_dayen FROM dakhl WHERE ac_code=@p0", rev)))
        Dim text As String = Preview(Of p_dakhl)()
        Assert.Contains("إيراد " & k, text)
        Assert.Contains("مصروف " & k, text)
        ' The explanation of the general expenses lists the accounts under them with the same figures.
        Ui.Run(Sub() f.Button2.PerformClick())
        ' Button2's explanation of the general expenses shows the expense and not the revenue.
        text = Preview(Of p_edah_2)()
        Assert.Contains("مصروف " & k, text)
        Assert.DoesNotContain("إيراد " & k, text)
        Ui.Run(Sub() f.Close())
    End Sub

    <Fact>
    Public Sub MezaniaO_previews_the_balance_sheet_and_the_explanation_of_cash_and_refuses_no_level()
        Dim k As String = Key()
        ' The cash account is under 111 and the owner's account under 221, both with final 1. The
        ' expense keeps the default.
        Dim cash As String = NewAccount("بنك " & k, "111", 1), owner As String = NewAccount("جاري الشريك " & k, "221", 1)
        Dim exp As String = NewAccount("مصروف " & k)
        NewEntry(Date.Today, cash, 640, owner, -640)
        ' Cash receives 640 and then pays 10, so its balance is 630.
        NewEntry(Date.Today, exp, 10, cash, -10)
        Dim f As mezania_o = CType(Open("m_mezania_o"), mezania_o)
        Ui.Run(Sub()
                   Ui.TakeShown()
                   ' No level is ticked yet, so this first click is refused with a message.
                   f.Button9.PerformClick()
                   Assert.Contains("يجب اختيار مستوى واحد على الأقل", Ui.TakeShown())
                   f.CheckedListBox1.SetItemChecked(2, True)
                   f.Button9.PerformClick()
               End Sub)
        Assert.Equal(630D, CDec(Sql("SELECT raseed FROM dakhl WHERE ac_code=@p0", cash)))
        Dim text As String = Preview(Of p_mezania)()
        Assert.Contains("بنك " & k, text)
        ' The expense account (final 2) is not on the balance sheet.
        Assert.DoesNotContain("مصروف " & k, text)
        Ui.Run(Sub() f.Button2.PerformClick())
        text = Preview(Of p_edah_1)()
        Assert.Contains("بنك " & k, text)
        ' The owner's account, under 221, is not part of the cash explanation.
        Assert.DoesNotContain("جاري الشريك " & k, text)
        Ui.Run(Sub() f.Close())
    End Sub

    <Fact>
    Public Sub KashfHAc_previews_a_statement_with_its_opening_balance_and_one_without_movements()
        Dim k As String = Key()
        Dim ac As String = NewAccount("كشف " & k), other As String = NewAccount("مقابل " & k)
        Dim y As Integer = Date.Today.Year
        ' On 5 January, 400 is debited to ac, before the February range.
        NewEntry(New Date(y, 1, 5), ac, 400, other, -400)
        NewEntry(New Date(y, 2, 10), ac, 75, other, -75)
        ' 75 debit and 30 credit fall inside February.
        NewEntry(New Date(y, 2, 20), other, 30, ac, -30)
        ' An entry of another branch is left out of the rows and of the totals alike.
        NewEntry(New Date(y, 2, 25), ac, 999, other, -999)
        ' Only the 999 entry's header has that total, so it alone is moved to branch 2.
        Sql("UPDATE gornal SET Branch_Id=2 WHERE total_ac_maden=999 AND id_ky IN (SELECT id_ky FROM sub_gornal WHERE ac_code=@p0)", ac)
        Dim f As kashf_h_ac = CType(Open("m_kashf_h_ac"), kashf_h_ac)
        Dim text As String = Ui.Run(Function()
                                        f.ac_code.Text = ac
                                        f.ac_name.Text = "كشف " & k
                                        f.from_date.Text = "01/02/" & y
                                        f.to_date.Text = "28/02/" & y
                                        f.Button9.PerformClick()
                                        ' The lambda returns "" only so that the click runs first:
                                        ' & evaluates its left side before Preview looks for the
                                        ' report.
                                        Return ""
                                    End Function) & Preview(Of kashf)()
        ' Opening debit 400; in the range 75 debit and 30 credit; the net balance 445.
        Assert.Contains("الرصيد السابق | 400.000", text)
        ' 75 appears as the period's debit movement.
        Assert.Contains("| 75.000 |", text)
        Assert.Contains("الرصيد | 445.000", text)
        text = Ui.Run(Function()
                          ' March has no movement, so everything from January and February becomes
                          ' opening: 475 debit (400 + 75) and 30 credit.
                          f.from_date.Text = "01/03/" & y
                          f.to_date.Text = "31/03/" & y
                          f.Button9.PerformClick()
                          Return ""
                      End Function) & Preview(Of kashf)()
        Assert.Contains("الرصيد السابق | 475.000 | 30.000", text)
        ' Both movement totals are 0, and the balance stays at 445.
        Assert.Contains("مجموع الحركة خلال الفترة | 0 | 0", text)
        Assert.Contains("الرصيد | 445.000", text)
        Ui.Run(Sub() f.Close())
    End Sub

    <Fact>
    Public Sub SanadGor_posts_every_ticked_voucher_at_once_and_lists_the_entries()
        SetPostingAccounts()
        Dim k As String = "r" & Key()
        Dim ac As String = NewAccount("عميل " & k)
        ' Two receipts of 20 each for the same account.
        For Each n In {"1", "2"}
            Sql("INSERT INTO kabd (id_ky,s_code,s_date,s_time,amount,box_name,ac_code,ac_name,memo,Branch_Id,lok,user_add,yr) " &
                "VALUES (@p0,@p1,@p2,'10:00',20,N'الصندوق الرئيسي',@p3,N'عميل',N'دفعة',1,0,'admin',@p4)", k & n, n, Date.Today, ac, Date.Today.Year)
        Next
        Dim f As sanad_gor = CType(Open("m_sanad_gor"), sanad_gor)
        Ui.Run(Sub()
                   ShowVouchers(f, "سندات القبض", ac)
                   Assert.Equal(2, f.dg.RowCount)
                   ' Button1 and then Button2 post every listed voucher, after which the unposted
                   ' list is empty.
                   f.Button1.PerformClick()
                   f.Button2.PerformClick()
                   Assert.Equal(0, f.dg.RowCount)
                   ' The entries made are listed and printed, and the journal screen opens from here.
                   f.lok0.EditValue = True
                   f.Button9.PerformClick()
                   ' Button6 prints the listed entries as f_rep01.
                   f.Button6.PerformClick()
               End Sub)
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM kabd WHERE ac_code=@p0 AND lok=1 AND gor_id_ky IS NOT NULL", ac)))
        ' Two distinct gor_id values mean that each voucher got an entry of its own.
        Assert.Equal(2, CInt(Sql("SELECT COUNT(DISTINCT gor_id) FROM gornal WHERE s_id_ky IN (@p0, @p1)", k & "1", k & "2")))
        Dim text As String = Preview(Of f_rep01)()
        ' 40.000 is the two receipts of 20 together.
        Assert.Contains("| 40.000", text)
        Ui.Run(Sub()
                   f.Button3.PerformClick()
                   ' Button3 opens the journal screen as the active MDI child.
                   Assert.True(TypeOf main.ActiveMdiChild Is gornal)
                   main.ActiveMdiChild.Close()
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AllEdahat_loads_the_journal_settings_and_saves_a_change()
        SetPostingAccounts()
        ' tak2 is set directly, so the value the form loads is known.
        Sql("UPDATE edahat SET tak2='41'")
        Dim f As all_edahat = CType(Open("m_all_edahat"), all_edahat)
        Ui.Run(Sub()
                   Assert.Equal("41", f.tak2.Text)
                   Assert.Equal(CStr(Sql("SELECT edahat_16 FROM edahat")), f.edahat_16.Text)
                   ' edahat_160 shows the name of the account held in edahat_16 ('112').
                   Assert.Equal("المخزون", f.edahat_160.Text)
                   ' The sales-return page is opened as a person does before editing its boxes.
                   Dim page As Control = f.tak2
                   ' Walks up the parents until it reaches a navigation page. A box outside any
                   ' page would reach Nothing and throw.
                   While Not TypeOf page Is DevExpress.XtraBars.Navigation.NavigationPageBase
                       page = page.Parent
                   End While
                   f.NavigationPane1.SelectedPage = CType(page, DevExpress.XtraBars.Navigation.NavigationPageBase)
                   f.tak2.Text = "42"
                   ' Button40 saves and closes the form.
                   f.Button40.PerformClick()
                   Assert.True(f.IsDisposed)
               End Sub)
        Assert.Equal("42", CStr(Sql("SELECT tak2 FROM edahat")))
        ' The other settings keep their values after the save.
        Assert.Equal("112", CStr(Sql("SELECT edahat_16 FROM edahat")))
    End Sub

    <Fact>
    Public Sub Levels_saves_the_edited_lengths_and_their_total()
        ' level5 is read first so that Finally can restore it, together with total.
        Dim old As Integer = CInt(Sql("SELECT level5 FROM levels"))
        Dim f As levels = CType(Open("m_levels"), levels)
        Try
            Ui.Run(Sub()
                       ' old + 1 changes level5 only; the saved total must follow it.
                       f.level5.EditValue = old + 1
                       f.Button2.PerformClick()
                   End Sub)
            Assert.Equal(old + 1, CInt(Sql("SELECT level5 FROM levels")))
            Assert.Equal(CInt(Sql("SELECT level1+level2+level3+level4+level5 FROM levels")), CInt(Sql("SELECT total FROM levels")))
        Finally
            ' Restores level5 and recomputes total with the old value.
            Sql("UPDATE levels SET level5=@p0, total=level1+level2+level3+level4+@p0", old)
        End Try
    End Sub

    <Fact>
    Public Sub AdBox_saves_a_new_cash_box_under_the_boxes_account_and_refuses_its_name_again()
        Dim k As String = Key()
        Dim f As ad_box = CType(Open("m_ad_box"), ad_box)
        ' The code is proposed when the screen opens, and it must be above 11101, the main box's
        ' code that the mezan picker test looks for.
        Dim code As String = f.ac_code.Text
        Assert.True(CInt(code) > 11101)
        Ui.Run(Sub()
                   f.box_name.Text = "صندوق " & k
                   Ui.TakeShown()
                   f.Button3.PerformClick()
               End Sub)
        Assert.Contains("تم الحفظ", Ui.TakeShown())
        ' The box is saved as a box account under 111 with the typed name.
        Assert.Equal("111", CStr(Sql("SELECT ParAcc FROM acounts WHERE ac_code=@p0 AND ac_kind=N'صندوق' AND ac_name=@p1", code, "صندوق " & k)))
        ' A new screen is opened the same way, and its save under the same name must be refused.
        f = CType(Open("m_ad_box"), ad_box)
        Ui.Run(Sub()
                   f.box_name.Text = "صندوق " & k
                   f.Button3.PerformClick()
                   f.Close()
               End Sub)
        Assert.Contains("هذا الصندوق مسجل من قبل", Ui.TakeShown())
        ' Only one account still carries that name.
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM acounts WHERE ac_name=@p0", "صندوق " & k)))
    End Sub

    <Fact>
    Public Sub AcountIn_finds_an_account_by_name_and_returns_it_to_sanad_gor()
        Dim k As String = Key()
        Dim ac As String = NewAccount("بحث " & k)
        Dim f As sanad_gor = CType(Open("m_sanad_gor"), sanad_gor)
        Ui.Run(Sub()
                   ' As btn_k opens it, but shown without a modal loop so that the test can pick a row.
                   Dim p As acount_in = LorbeVik.My.MyProject.Forms.acount_in
                   p.frms.Text = "sanad_gor"
                   p.Show()
                   ' Up in a list that the search left empty does nothing (it threw NullReferenceException).
                   p.s1.Text = "لا يوجد " & k
                   ' The list follows s1's text at once, so it is empty right after the change.
                   Assert.Equal(0, p.ListView1.Items.Count)
                   Try
                       Ui.Press(p.ListView1, "OnKeyDown", Keys.Up)
                   Catch
                       p.Close()   ' so that the pickers of later tests open
                       Throw
                   End Try
                   p.s1.Text = "بحث " & k
                   Assert.Equal(1, p.ListView1.Items.Count)
                   p.ListView1.Items(0).Selected = True
                   ' A double-click on the selected item sends the choice back to sanad_gor, whose
                   ' code and name boxes are checked next.
                   GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p.ListView1, {EventArgs.Empty})
                   Assert.Equal(ac, f.ac_code0.Text)
                   Assert.Equal("بحث " & k, f.ac_name0.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Edahat03_saves_the_statement_accounts()
        Dim old As String = CStr(Sql("SELECT edahat_19 FROM edahat"))
        Dim f As edahat03 = CType(Open("m_edahat03"), edahat03)
        Try
            Ui.Run(Sub()
                       Assert.Equal(old, f.edahat_19.Text)
                       ' Prefixing "4" guarantees a value different from old.
                       f.edahat_19.Text = "4" & old
                       ' WriteValue pushes the box text into the bound edahat row before the
                       ' refused row is added.
                       f.edahat_19.DataBindings(0).WriteValue()
                       ' An added row that the database refuses (too long) fails after the edit is saved;
                       ' once it is taken away, saving again goes through (it failed on the saved edit).
                       Dim t As DataTable = CType(f.edahat_19.DataBindings(0).DataSource, DataSet).Tables("edahat")
                       Dim bad As DataRow = t.Rows.Add()
                       ' Sixty characters in a09 is more than the database accepts.
                       bad("a09") = New String("9"c, 60)
                       Ui.TakeShown()
                       f.Button9.PerformClick()
                       Assert.Contains("حدث خطأ", Ui.TakeShown())
                       t.Rows.Remove(bad)
                       f.Button9.PerformClick()
                       ' Once the save succeeds the form closes. If it does not close, the message
                       ' carries what was shown.
                       Assert.True(f.IsDisposed, Ui.TakeShown())
                   End Sub)
            Assert.Equal("4" & old, CStr(Sql("SELECT edahat_19 FROM edahat")))
        Finally
            ' Restored in Finally, whatever the outcome.
            Sql("UPDATE edahat SET edahat_19=@p0", old)
        End Try
    End Sub

    <Fact>
    Public Sub Edahat03_saves_an_account_chosen_with_the_picker()
        Dim k As String = Key()
        Dim ac As String = NewAccount("إيضاح " & k)
        Dim old As String = CStr(Sql("SELECT edahat_19 FROM edahat"))
        Dim f As edahat03 = CType(Open("m_edahat03"), edahat03)
        ' The picker (acount_in) is shown modal: the account is found by name and chosen there.
        Ui.OnModal = Sub(d)
                         ' Other modal dialogs are left alone.
                         Dim p = TryCast(d, acount_in)
                         If p Is Nothing Then Exit Sub
                         p.s1.Text = "إيضاح " & k
                         ' The first item is the only match for the new account's unique name.
                         p.ListView1.Items(0).Selected = True
                     End Sub
        Try
            Ui.Run(Sub()
                       ' Button7 opens the picker modally. When it returns, the chosen code is in
                       ' edahat_19.
                       f.Button7.PerformClick()
                       Assert.Equal(ac, f.edahat_19.Text)
                       f.Button9.PerformClick()
                   End Sub)
            Assert.Equal(ac, CStr(Sql("SELECT edahat_19 FROM edahat")))
        Finally
            ' Cleared in Finally so that later modal dialogs are not handled by this callback.
            Ui.OnModal = Nothing
            Sql("UPDATE edahat SET edahat_19=@p0", old)
        End Try
    End Sub

    <Fact>
    Public Sub Gornal_finds_an_account_while_typing_and_takes_it_into_the_line()
        Dim k As String = Key()
        Dim ac As String = NewAccount("صيانة " & k)
        Dim g As gornal = CType(Open("m_gornal"), gornal)
        Ui.Run(Sub()
                   g.k_n_nom.Text = "صيانة " & k
                   ' But7 searches for the typed name and opens ac_in. Exactly one account matches
                   ' the unique name.
                   g.But7.PerformClick()
                   Dim p As ac_in = LorbeVik.My.MyProject.Forms.ac_in
                   Assert.Equal(1, p.ListView1.Items.Count)
                   p.ListView1.Items(0).Selected = True
                   GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p.ListView1, {EventArgs.Empty})
                   Assert.Equal(ac, g.ac_code0.Text)
                   g.gor_m.Text = "25"
                   g.Button1.PerformClick()
                   ' The new line is the grid's first row, and the debit total shows 25.
                   Assert.Equal(ac, CStr(g.dg.Rows(0).Cells("ac_code").Value))
                   Assert.Equal("25", g.total_ac_maden.Text)
                   g.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Acounts_creates_a_customer_a_supplier_and_a_sales_representative_and_refuses_a_name_twice()
        Dim k As String = Key()
        Dim f As acounts = CType(Open("m_acounts"), acounts)
        ' Each kind is saved in turn, with a name made unique by k.
        For Each kind In {"عميل", "مورد", "مندوب مبيعات"}
            Dim code As String = Ui.Run(Function()
                                            f.ac_kind.EditValue = kind
                                            f.ac_name.Text = kind & " " & k
                                            ' The code is read before saving, as the form proposed
                                            ' it.
                                            Dim c As String = f.ac_code.Text
                                            Ui.TakeShown()
                                            f.Button3.PerformClick()
                                            Return c
                                        End Function)
            Assert.Contains("تم الحفظ", Ui.TakeShown())
            ' All three kinds are saved with Acctype 2.
            Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM acounts WHERE ac_code=@p0 AND ac_kind=@p1 AND ac_name=@p2 AND Acctype=2", code, kind, kind & " " & k)))
        Next
        ' The same name again is refused.
        Ui.Run(Sub()
                   ' The kind is still the last one of the loop (sales representative) while the
                   ' name is the supplier's, so a name is refused even under another kind.
                   f.ac_name.Text = "مورد " & k
                   f.Button3.PerformClick()
                   f.Close()
               End Sub)
        Assert.Contains("هذا الحساب مسجل من قبل", Ui.TakeShown())
    End Sub

    <Fact>
    Public Sub KashfH_previews_a_customer_statement_and_asks_for_the_account_first()
        Dim k As String = Key()
        ' The customer is under 113 with final 1 and the sales account under 31: 210 is sold, then
        ' 10 goes back.
        Dim cust As String = NewAccount("زبون " & k, "113", 1), sales As String = NewAccount("مبيعات " & k, "31")
        NewEntry(Date.Today, cust, 210, sales, -210)
        NewEntry(Date.Today, sales, 10, cust, -10)
        Dim f As kashf_h = CType(Open("m_kashf_h"), kashf_h)
        Ui.Run(Sub()
                   Ui.TakeShown()
                   ' Without an account, the statement is refused.
                   f.Button9.PerformClick()
                   Assert.Contains("يجب كتابة معايير كشف الحساب", Ui.TakeShown())
                   f.ac_code.Text = cust
                   f.ac_name.Text = "زبون " & k
                   f.Button9.PerformClick()
               End Sub)
        Dim text As String = Preview(Of kashf)()
        Assert.Contains("زبون " & k, text)
        Assert.Contains("| 210.000 |", text)
        ' The balance of 200 is 210 - 10.
        Assert.Contains("الرصيد | 200.000", text)
        Ui.Run(Sub() f.Close())
    End Sub

    <Fact>
    Public Sub Pickers_open_at_their_designed_width()
        ' Collects the client width of each modal dialog in the order the dialogs open.
        Dim widths As New List(Of Integer)
        Dim f As acounts = CType(Open("m_acounts"), acounts)
        Dim m As movment = CType(Open("m_movment"), movment)
        Ui.OnModal = Sub(d) widths.Add(d.ClientSize.Width)
        Try
            Ui.Run(Sub()
                       ' Both pickers open modally from these buttons, and the callback records
                       ' them.
                       f.Button1.PerformClick()
                       m.Button1.PerformClick()
                       f.Close()
                       m.Close()
                       ' The pickers are left without the kind and screen set here.
                       LorbeVik.My.MyProject.Forms.acount_in = Nothing
                       ' Setting My.Forms instances to Nothing disposes them, so the next access
                       ' builds fresh ones.
                       LorbeVik.My.MyProject.Forms.kind_in_2 = Nothing
                   End Sub)
        Finally
            Ui.OnModal = Nothing
        End Try
        ' As designed (500 and 456), or wider where the screen's font scales it.
        Assert.True(widths.Count = 2 AndAlso widths(0) >= 500 AndAlso widths(1) >= 456, String.Join(", ", widths))
    End Sub

    <Fact>
    Public Sub Mezan_picks_a_cash_box_after_the_account_card_picked_a_supplier()
        Dim a As acounts = CType(Open("m_acounts"), acounts)
        Dim f As mezan = CType(Open("m_mezan"), mezan)
        ' The account card's picker is left on the supplier kind; mezan's picker lists every account, the cash box too.
        Ui.OnModal = Sub(d)
                         ' Acts only on the account picker opened for mezan.
                         Dim p = TryCast(d, acount_in)
                         If p Is Nothing OrElse p.frms.Text <> "mezan" Then Exit Sub
                         ' The third column holds the account code, and 11101 is the main box.
                         Dim box = p.ListView1.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(i) i.SubItems(2).Text = "11101")
                         ' in_ac takes the selected item back into mezan, whose name box is
                         ' checked below.
                         If box IsNot Nothing Then box.Selected = True : p.in_ac()
                     End Sub
        Try
            Ui.Run(Sub()
                       ' Leaves the account card's picker on the supplier kind before mezan opens
                       ' its own.
                       a.ac_kind.EditValue = "مورد"
                       a.Button1.PerformClick()
                       a.Close()
                       f.Button1.PerformClick()
                       Assert.Equal("الصندوق الرئيسي", f.ac_name.Text)
                       f.Close()
                   End Sub)
        Finally
            Ui.OnModal = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub SanadGor_posts_the_voucher_whose_tar_is_clicked_in_a_row_that_is_not_the_current_one()
        SetPostingAccounts()
        Dim k As String = "c" & Key()
        Dim ac As String = NewAccount("مورد " & k)
        ' Three purchases of 100, with fs_code 1 to 3, none of them paid.
        For Each n In {"1", "2", "3"}
            Sql("INSERT INTO f_purch (id_ky,fs_code,fs_date,fs_time,stor_name,ac_code,ac_name,fs_total,fs_khasm_c,f_tax,fs_madfo,box_name,branch_id,yr,lok,user_add) " &
                "VALUES (@p0,@p1,@p2,'10:00',N'المستودع الرئيسي',@p3,N'مورد',100,0,0,0,N'الصندوق الرئيسي',1,@p4,0,'admin')", k & n, CInt(n), Date.Today, ac, Date.Today.Year)
        Next
        Dim f As sanad_gor = CType(Open("m_sanad_gor"), sanad_gor)
        Ui.Run(Sub()
                   ' At its designed width the grid shows ترحيل without scrolling; the first voucher is the current one.
                   f.dg.Width = 964
                   Dim dg As DataGridView = ShowVouchers(f, "فواتير المشتريات", ac)
                   ' Row 1 is the second voucher, while the first one is current.
                   Dim r As System.Drawing.Rectangle = dg.GetCellDisplayRectangle(dg.Columns("tar").Index, 1, False)
                   ' The mouse point lies in the middle of that cell.
                   Dim e As New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)
                   ' A click of the mouse on the second voucher's ترحيل: .NET acts on the release, Mono on the click.
                   For Each m In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
                       ' All three events are raised so that the click is seen on both runtimes.
                       GetType(Control).GetMethod(m, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dg, {e})
                   Next
                   f.Close()
               End Sub)
        Assert.Contains("تم ترحيل القيد بنجاح", Ui.TakeShown())
        ' The second voucher is the one posted.
        Assert.False(String.IsNullOrEmpty(CStr(Sql("SELECT gor_id_ky FROM f_purch WHERE id_ky=@p0 AND lok=1", k & "2"))))
        ' Only one voucher of the account is posted, so the current first one was not.
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM f_purch WHERE ac_code=@p0 AND lok=1", ac)))
    End Sub

End Class
