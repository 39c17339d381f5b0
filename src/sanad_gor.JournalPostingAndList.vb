Partial Public Class sanad_gor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills dg from the view gor_in with the vouchers that match the filter boxes of the form.
    ''' </summary>
    Sub fill_gor_in()
        ' A failure anywhere in the build or the load shows one message and closes Conn. dg is
        ' bound only as the last step, so after a failure the grid keeps the rows it already
        ' showed.
        Try
            ' The four LIKE filters are always part of the query. fill_gor_in swaps an empty box
            ' for "%", but LIKE never matches NULL, so a row with a NULL in one of these columns
            ' is left out even when its box is empty.
            Dim sql As String = "SELECT * FROM gor_in WHERE snd_kind like @snd_kind and ac_code like @ac_code and stor_name like @stor_name and user_add like @user_add"
            ' lok0 picks the lock filter. Nothing or "%" adds no condition, and the three other
            ' cases split the rows by the lok and gor_id_ky columns.
            If lok0.EditValue Is Nothing OrElse lok0.EditValue.ToString = "%" Then
            ElseIf lok0.EditValue.ToString = "مهمل" Then
                ' This matches locked rows whose journal key is exactly '', as the des branch
                ' leaves them: it sets lok and never writes gor_id_ky. A NULL gor_id_ky does not
                ' equal '', so such rows are not matched here.
                sql &= " and lok = 1 and gor_id_ky = ''"
            ElseIf lok0.EditValue.ToString = "True" Then
                ' updat_sanad_gor_ac writes lok and gor_id_ky together, so every voucher posted
                ' through this form lands in this group.
                sql &= " and lok = 1 and gor_id_ky <> ''"
            Else
                ' Any other lok0 value lists unlocked rows, and a NULL lok counts as unlocked.
                sql &= " and (lok is null or lok = 0)"
            End If
            ' The clause is added only when both boxes parse as dates. A single filled box is
            ' ignored, and a half-typed date falls back to no date filter.
            If IsDate(date_from.Text) And IsDate(date_to.Text) Then sql &= " and fs_date between @date_from and @date_to"
            ' Posting dates are found through the entry each voucher points to. Unposted vouchers
            ' drop out here because their gor_id_ky matches no gornal.id_ky.
            If IsDate(date_from2.Text) And IsDate(date_to2.Text) Then sql &= " and gor_id_ky in (SELECT id_ky FROM gornal WHERE gor_date between @date_from2 and @date_to2)"
            sql &= " ORDER BY fs_date, fs_code"
            Dim cmd_f As New SqlClient.SqlCommand(sql, Conn)
            ' A typed value is used as a LIKE pattern as it stands. Without % it must match the
            ' whole column, and a % or _ the user types acts as a wildcard.
            cmd_f.Parameters.AddWithValue("@snd_kind", If(g_kind0.EditValue Is Nothing, "%", g_kind0.EditValue.ToString))
            cmd_f.Parameters.AddWithValue("@ac_code", If(ac_code0.Text = "", "%", ac_code0.Text))
            cmd_f.Parameters.AddWithValue("@stor_name", If(stor_name0.Text = "", "%", stor_name0.Text))
            cmd_f.Parameters.AddWithValue("@user_add", If(user0.Text = "", "%", user0.Text))
            ' The test matches the one that added the clause, so every @date placeholder in sql
            ' gets a parameter. CDate does not fail here because IsDate has just accepted the same
            ' text.
            If IsDate(date_from.Text) And IsDate(date_to.Text) Then
                ' SqlDbType.Date keeps only the day, so "between" takes in the whole of the
                ' to-date.
                cmd_f.Parameters.Add("@date_from", SqlDbType.Date).Value = CDate(date_from.Text)
                cmd_f.Parameters.Add("@date_to", SqlDbType.Date).Value = CDate(date_to.Text)
            End If
            If IsDate(date_from2.Text) And IsDate(date_to2.Text) Then
                cmd_f.Parameters.Add("@date_from2", SqlDbType.Date).Value = CDate(date_from2.Text)
                cmd_f.Parameters.Add("@date_to2", SqlDbType.Date).Value = CDate(date_to2.Text)
            End If
            Dim ds_f As New DataSet
            ' Fill leaves a connection open if it was already open, which is why Conn is closed
            ' explicitly once the table is filled.
            Conn.Close()
            Conn.Open()
            Dim da_f As New SqlClient.SqlDataAdapter(cmd_f)
            da_f.Fill(ds_f, "gor_in")
            Conn.Close()
            ' With autogeneration off, only the designer's columns are shown, each bound through
            ' its DataPropertyName. Other columns of gor_in stay in the table but do not appear.
            dg.AutoGenerateColumns = False
            ' Rebinding replaces every grid row. This is why Button2_Click collects its keys
            ' before posting anything.
            dg.DataSource = ds_f.Tables("gor_in")
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء عرض البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Sets maxid_gornal_nom to the next journal number, per year when u_separeat is "True"
    ''' (the same numbering as gornal.maxid_gornal).
    ''' </summary>
    Sub maxid_gornal()
        Try
            Dim sc As String
            ' With per-year numbering only rows of curnt_year count toward the max, so each year
            ' restarts its own sequence.
            If u_separeat = "True" Then
                ' CONVERT makes the max numeric, so 10 ranks above 9 even when gor_id is stored as
                ' text.
                sc = "SELECT max(CONVERT(INT, gor_id)) as id FROM gornal  where yr = @yr"
            Else
                sc = "Select max(CONVERT(INT, gor_id)) As id FROM gornal"
            End If
            Dim cmd_m As New SqlClient.SqlCommand(sc, Conn)
            ' @yr is added in both branches. The unfiltered query does not reference it, and SQL
            ' Server ignores an unused parameter.
            cmd_m.Parameters.Add("@yr", SqlDbType.NVarChar).Value = CStr(curnt_year)
            Conn.Close()
            Conn.Open()
            ' max returns NULL when no row qualifies, and NZ handles that before the +1. With a
            ' highest gor_id of 41 the next entry number is 42.
            maxid_gornal_nom = NZ(cmd_m.ExecuteScalar()) + 1
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    ' The transaction of the posting under way: isert_gornal (in_gor_eftt itself) begins it on Conn,
    ' the lines and the lock join it, and the posting routine commits it, or rolls it back when a
    ' step throws.
    Private gor_tr As SqlClient.SqlTransaction

    ''' <summary>
    ''' Writes one line of the entry maxid_gornal_nom into sub_gornal, in gor_tr. Errors go to the caller.
    ''' </summary>
    Sub isert_sub_gor(ByVal gor_id As Integer, ByVal ac_code As String, ByVal ac_name As String, ByVal maden As Decimal, ByVal dayen As Decimal, ByVal memo As String, ByVal id_ky As String)
        Dim sql_ins As String = "INSERT INTO sub_gornal (gor_id,ac_code,ac_name,ac_maden,ac_dayen,ac_memo,id_ky)values (@gor_id,@ac_code,@ac_name,@ac_maden,@ac_dayen,@ac_memo,@id_ky)"
        Dim cmd_s As New SqlClient.SqlCommand(sql_ins, Conn)
        cmd_s.Parameters.Add("@gor_id", SqlDbType.Int).Value = gor_id
        ' Concatenating "" turns Nothing into an empty string, so the name, code and memo
        ' parameters are never sent as null.
        cmd_s.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = ac_code & ""
        cmd_s.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = ac_name & ""
        cmd_s.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = maden
        cmd_s.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = dayen
        cmd_s.Parameters.Add("@ac_memo", SqlDbType.NVarChar).Value = memo & ""
        cmd_s.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky
        ' Conn has a pending local transaction from isert_gornal. SqlCommand refuses to run on
        ' such a connection unless its Transaction is set, so this line is required.
        cmd_s.Transaction = gor_tr
        cmd_s.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Marks the posted source row of table as locked and links it to the entry. sub_acounts is
    ''' keyed by ac_code in the current year and branch, kinds_frist_r by oto, the rest by id_ky. Runs in gor_tr.
    ''' </summary>
    Sub updat_sanad_gor_ac(ByVal table As String, ByVal gor_id As Integer, ByVal gor_id_ky As String, ByVal key As String)
        Dim whr As String = " WHERE id_ky=@key"
        ' sub_acounts rows are found by account code within curnt_year and c_Branch_Id, not by a
        ' voucher key.
        If table = "sub_acounts" Then whr = " WHERE ac_code=@key and yr=@yr and branch_id=@branch_id"
        If table = "kinds_frist_r" Then whr = " WHERE oto=@key"
        ' The table name is placed directly into the SQL, so table must be one of the callers'
        ' literal names, and that table needs gor_id, gor_id_ky and lok columns.
        Dim cmd_u As New SqlClient.SqlCommand("UPDATE " & table & " SET gor_id=@gor_id,gor_id_ky=@gor_id_ky,lok='True'" & whr, Conn)
        cmd_u.Parameters.Add("@gor_id", SqlDbType.Int).Value = gor_id
        cmd_u.Parameters.Add("@gor_id_ky", SqlDbType.NVarChar).Value = gor_id_ky
        cmd_u.Parameters.Add("@key", SqlDbType.NVarChar).Value = key
        ' @yr and @branch_id are added for every table, and only the sub_acounts WHERE uses them.
        cmd_u.Parameters.Add("@yr", SqlDbType.Int).Value = curnt_year
        cmd_u.Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id
        cmd_u.Transaction = gor_tr
        ' The affected-row count is not read. If no row matches the key, nothing is locked and the
        ' caller still commits the entry.
        cmd_u.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' The voucher row read by sql with @key = id_ky0 (its id_ky, or the oto of kinds_frist_r).
    ''' With no matching row Rows(0) throws, as in the other posting routines.
    ''' </summary>
    Private Function snd_row(ByVal sql As String) As DataRow
        Dim cmd_r As New SqlClient.SqlCommand(sql, Conn)
        ' id_ky0 holds the key that dg_CellContentClick copied from the selected row before it
        ' called the posting routine.
        cmd_r.Parameters.AddWithValue("@key", id_ky0.Text)
        Dim ds_r As New DataSet
        Conn.Close()
        Conn.Open()
        Dim da_r As New SqlClient.SqlDataAdapter(cmd_r)
        da_r.Fill(ds_r, "snd")
        Conn.Close()
        ' Every posting routine calls snd_row before its Try, so an exception thrown here does not
        ' reach that routine's Catch or rollback.
        Return ds_r.Tables("snd").Rows(0)
    End Function

    ''' <summary>
    ''' Returns the account name for a code, passed through NZ and ToString. The code goes through
    ''' sql_text before it is placed in the criteria string.
    ''' </summary>
    Private Function ac_nm(ByVal ac_code As String) As String
        Return NZ(DLookup("ac_name", "acounts", "ac_code='" & sql_text(ac_code) & "'")).ToString
    End Function

    ''' <summary>
    ''' Finds a box's account code by matching acounts.ac_name against the voucher's box_name text,
    ''' so the box's name must equal its account name.
    ''' </summary>
    Private Function ac_box(ByVal box_name As String) As String
        Return NZ(DLookup("ac_code", "acounts", "ac_name='" & sql_text(box_name) & "'")).ToString
    End Function

    ''' <summary>
    ''' Val reads the leading number and stops at the first character it cannot use. "1250.5" gives
    ''' 1250.5, "1,250" gives 1 and "abc" gives 0.
    ''' </summary>
    Private Function num(ByVal value As Object) As Decimal
        Return Val(NZ(value).ToString)
    End Function

    ''' <summary>
    ''' Writes the header of the entry maxid_gornal_nom (call maxid_gornal first) and sets id_ky_in
    ''' to gor_id-branch-year. It begins gor_tr on Conn, left open for the lines and the lock.
    ''' True when the row was written; errors go to the caller.
    ''' </summary>
    Private Function isert_gornal(ByVal gor_date As Object, ByVal gor_time As Object, ByVal gor_kind As String, ByVal gor_ref As String, ByVal gor_memo As String, ByVal total As Decimal, ByVal Branch_Id As Object, ByVal s_kind As String, ByVal s_id_ky As String) As Boolean
        ' Both totals, the approval text, lok and the source kind and key are written together, so
        ' the header alone ties the entry to its voucher.
        Dim sql_ins1 As String = "INSERT INTO gornal (gor_id,gor_date,gor_time,gor_kind,gor_ref,gor_memo,total_ac_maden,total_ac_dayen,aprove,user_add,date_add,Branch_Id,id_ky,yr,lok,s_kind,s_id_ky)values (@gor_id,@gor_date,@gor_time,@gor_kind,@gor_ref,@gor_memo,@total_ac_maden,@total_ac_dayen,@aprove,@user_add,@date_add,@Branch_Id,@id_ky,@yr,@lok,@s_kind,@s_id_ky)"
        Dim cmd_g As New SqlClient.SqlCommand(sql_ins1, Conn)
        ' The key is the number, the branch and the year of gor_date. Entry 42 in branch 3 gets
        ' "42-3-" followed by that year, and the lines and the voucher's lock store this same
        ' text.
        id_ky_in = maxid_gornal_nom & "-" & NZ(Branch_Id).ToString & "-" & Year(CDate(gor_date))
        cmd_g.Parameters.Add("@gor_id", SqlDbType.Int).Value = maxid_gornal_nom
        cmd_g.Parameters.Add("@gor_date", SqlDbType.Date).Value = CDate(gor_date)
        ' A voucher with no stored time gets the current time of day.
        cmd_g.Parameters.Add("@gor_time", SqlDbType.Time).Value = If(IsDBNull(gor_time), Date.Now.TimeOfDay, gor_time)
        cmd_g.Parameters.Add("@gor_kind", SqlDbType.NVarChar).Value = gor_kind
        cmd_g.Parameters.Add("@gor_ref", SqlDbType.NVarChar).Value = gor_ref
        ' The memo always ends with a year suffix taken from gor_date.
        cmd_g.Parameters.Add("@gor_memo", SqlDbType.NVarChar).Value = gor_memo & " لعام : " & Year(CDate(gor_date))
        ' Both totals receive the same value, so callers must pass the sum of the debit side of
        ' the lines they will write.
        cmd_g.Parameters.Add("@total_ac_maden", SqlDbType.Decimal).Value = total
        cmd_g.Parameters.Add("@total_ac_dayen", SqlDbType.Decimal).Value = total
        cmd_g.Parameters.Add("@aprove", SqlDbType.NVarChar).Value = "قيد معتمد"
        cmd_g.Parameters.Add("@user_add", SqlDbType.NVarChar).Value = My.Settings.user_in
        cmd_g.Parameters.Add("@date_add", SqlDbType.DateTime).Value = Date.Now
        cmd_g.Parameters.Add("@Branch_Id", SqlDbType.Int).Value = NZ(Branch_Id)
        cmd_g.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky_in
        ' yr comes from gor_date, while maxid_gornal filters on curnt_year when it numbers per
        ' year.
        cmd_g.Parameters.Add("@yr", SqlDbType.NVarChar).Value = Year(CDate(gor_date))
        cmd_g.Parameters.Add("@lok", SqlDbType.Bit).Value = True
        cmd_g.Parameters.Add("@s_kind", SqlDbType.NVarChar).Value = s_kind
        cmd_g.Parameters.Add("@s_id_ky", SqlDbType.NVarChar).Value = s_id_ky
        Conn.Close()
        Conn.Open()
        ' The transaction begins only after the number, the voucher row and the account codes have
        ' been read. Those reads run outside it, and gor_tr stays open when this function returns.
        gor_tr = Conn.BeginTransaction()
        cmd_g.Transaction = gor_tr
        isert_gornal = cmd_g.ExecuteNonQuery > 0
    End Function

    ''' <summary>
    ''' Posts the receipt voucher id_ky0: the box is debited and the voucher's account credited
    ''' with amount (all_edahat, "قيد اليومية التلقائي لسند القبض").
    ''' </summary>
    Sub in_gor_kabd()
        ' The voucher is read before the entry number is taken.
        Dim r As DataRow = snd_row("SELECT * from kabd Where id_ky=@key")
        Dim amount As Decimal = num(r("amount"))
        Dim box_code As String = ac_box(r("box_name").ToString)
        maxid_gornal()
        Try
            ' gor_ref and s_id_ky both receive the voucher's id_ky, and the header total is
            ' amount. The box and the account lines each carry that amount once, so the entry
            ' balances.
            If isert_gornal(r("s_date"), r("s_time"), "قيد مرحل من السندات", r("id_ky").ToString, "قيد مرحل من سند القبض رقم : " & r("s_code").ToString, amount, r("Branch_Id"), "سندات القبض", r("id_ky").ToString) Then
                ' With an amount of 500, the box is debited 500 and the next line credits the
                ' voucher's account 500.
                isert_sub_gor(maxid_gornal_nom, box_code, r("box_name").ToString, amount, 0, r("memo").ToString, id_ky_in)
                isert_sub_gor(maxid_gornal_nom, r("ac_code").ToString, r("ac_name").ToString, 0, amount, r("memo").ToString, id_ky_in)
                updat_sanad_gor_ac("kabd", maxid_gornal_nom, id_ky_in, r("id_ky").ToString)
                ' The commit covers the header, both lines and the lock together. A failure before
                ' it leaves none of them written.
                gor_tr.Commit()
                msgbox_save2n("تم ترحيل القيد بنجاح ")
            End If
            Conn.Close()
        Catch ex As Exception
            ' A committed or rolled-back SqlTransaction has no Connection. This test therefore
            ' skips the rollback when the commit already succeeded, or when gor_tr still holds an
            ' earlier, finished transaction because this posting failed before beginning one.
            If gor_tr IsNot Nothing AndAlso gor_tr.Connection IsNot Nothing Then gor_tr.Rollback()
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Posts a sales or purchase invoice (table f_sale or f_purch) as the all_edahat settings lay
    ''' them out. Sales: the customer (the box when there is none) is debited with total - discount
    ''' + tax and the discount account with the discount; sales and tax are credited. Purchases:
    ''' purchases and tax are debited; the supplier and the earned-discount account are credited.
    ''' A paid part moves between the box and the customer or supplier.
    ''' </summary>
    Private Sub in_gor_fatora(ByVal table As String, ByVal s_kind As String, ByVal memo As String, ByVal erad As String, ByVal tax As String, ByVal khasm As String)
        ' table is placed into the SQL as given. Only in_gor_f_sale and in_gor_f_purch pass it,
        ' with "f_sale" or "f_purch".
        Dim r As DataRow = snd_row("SELECT * from " & table & " Where id_ky=@key")
        Dim total As Decimal = num(r("fs_total"))
        Dim kh As Decimal = num(r("fs_khasm_c"))
        Dim f_tax As Decimal = num(r("f_tax"))
        ' safi is the net owed. A total of 1000 with a discount of 50 and tax of 150 gives 1100.
        Dim safi As Decimal = total - kh + f_tax
        Dim madfo As Decimal = num(r("fs_madfo"))
        Dim box_code As String = ac_box(r("box_name").ToString)
        Dim ac_code As String = r("ac_code").ToString
        Dim ac_name As String = r("ac_name").ToString
        ' With no account the box stands in for the customer or supplier. madfo is zeroed because
        ' the paid part would otherwise move from the box to itself.
        If ac_code = "" Or ac_code = "0" Then
            ac_code = box_code
            ac_name = r("box_name").ToString
            madfo = 0
        End If
        ' erad, tax and khasm name columns of edahat, and each lookup returns the account code
        ' stored there.
        Dim erad_code As String = NZ(DLookup2(erad, "edahat")).ToString
        Dim tax_code As String = NZ(DLookup2(tax, "edahat")).ToString
        Dim khasm_code As String = NZ(DLookup2(khasm, "edahat")).ToString
        Dim sale As Boolean = (table = "f_sale")
        maxid_gornal()
        Try
            ' The header total is total + tax + madfo. With the figures above and 300 paid, that
            ' is 1450.
            If isert_gornal(r("fs_date"), r("fs_time"), "قيد مرحل من الفواتير", r("fs_code").ToString, memo & r("fs_code").ToString, total + f_tax + madfo, r("branch_id"), s_kind, r("id_ky").ToString) Then
                Dim m As String = memo & r("fs_code").ToString
                If sale Then
                    ' The sale lines balance. Debits are safi 1100 + discount 50 + paid 300 =
                    ' 1450, and credits are sales 1000 + tax 150 + paid 300 = 1450.
                    isert_sub_gor(maxid_gornal_nom, ac_code, ac_name, safi, 0, m, id_ky_in)
                    ' The discount and tax lines are written only when nonzero, so an invoice with
                    ' neither has just the customer and sales lines.
                    If kh <> 0 Then isert_sub_gor(maxid_gornal_nom, khasm_code, ac_nm(khasm_code), kh, 0, m, id_ky_in)
                    isert_sub_gor(maxid_gornal_nom, erad_code, ac_nm(erad_code), 0, total, m, id_ky_in)
                    If f_tax <> 0 Then isert_sub_gor(maxid_gornal_nom, tax_code, ac_nm(tax_code), 0, f_tax, m, id_ky_in)
                    If madfo <> 0 Then
                        isert_sub_gor(maxid_gornal_nom, box_code, r("box_name").ToString, madfo, 0, m, id_ky_in)
                        isert_sub_gor(maxid_gornal_nom, ac_code, ac_name, 0, madfo, m, id_ky_in)
                    End If
                Else
                    ' Purchases mirror sales. Debits are total + tax + paid and credits are safi +
                    ' discount + paid, which gives the same header total.
                    isert_sub_gor(maxid_gornal_nom, erad_code, ac_nm(erad_code), total, 0, m, id_ky_in)
                    If f_tax <> 0 Then isert_sub_gor(maxid_gornal_nom, tax_code, ac_nm(tax_code), f_tax, 0, m, id_ky_in)
                    isert_sub_gor(maxid_gornal_nom, ac_code, ac_name, 0, safi, m, id_ky_in)
                    If kh <> 0 Then isert_sub_gor(maxid_gornal_nom, khasm_code, ac_nm(khasm_code), 0, kh, m, id_ky_in)
                    If madfo <> 0 Then
                        isert_sub_gor(maxid_gornal_nom, ac_code, ac_name, madfo, 0, m, id_ky_in)
                        isert_sub_gor(maxid_gornal_nom, box_code, r("box_name").ToString, 0, madfo, m, id_ky_in)
                    End If
                End If
                updat_sanad_gor_ac(table, maxid_gornal_nom, id_ky_in, r("id_ky").ToString)
                gor_tr.Commit()
                msgbox_save2n("تم ترحيل القيد بنجاح ")
            End If
            Conn.Close()
        Catch ex As Exception
            If gor_tr IsNot Nothing AndAlso gor_tr.Connection IsNot Nothing Then gor_tr.Rollback()
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Posts a return (table re_sale or f_re_purch) for fs_safi_a between the account of the
    ''' edahat column hesb and the customer or supplier: debit_hesb True debits the edahat account.
    ''' </summary>
    Private Sub in_gor_mortaga(ByVal table As String, ByVal s_kind As String, ByVal memo As String, ByVal hesb As String, ByVal debit_hesb As Boolean)
        Dim r As DataRow = snd_row("SELECT * from " & table & " Where id_ky=@key")
        ' A return posts one amount, fs_safi_a, in a two-line entry, so the header total equals
        ' that amount.
        Dim safi As Decimal = num(r("fs_safi_a"))
        Dim hesb_code As String = NZ(DLookup2(hesb, "edahat")).ToString
        maxid_gornal()
        Try
            If isert_gornal(r("fs_date"), r("fs_time"), "قيد مرحل من الفواتير", r("fs_code").ToString, memo & r("fs_code").ToString, safi, r("branch_id"), s_kind, r("id_ky").ToString) Then
                Dim m As String = memo & r("fs_code").ToString
                ' With debit_hesb True, a return of 200 debits the edahat account 200 and credits
                ' the voucher's account 200. False swaps the two sides.
                If debit_hesb Then
                    isert_sub_gor(maxid_gornal_nom, hesb_code, ac_nm(hesb_code), safi, 0, m, id_ky_in)
                    isert_sub_gor(maxid_gornal_nom, r("ac_code").ToString, r("ac_name").ToString, 0, safi, m, id_ky_in)
                Else
                    isert_sub_gor(maxid_gornal_nom, r("ac_code").ToString, r("ac_name").ToString, safi, 0, m, id_ky_in)
                    isert_sub_gor(maxid_gornal_nom, hesb_code, ac_nm(hesb_code), 0, safi, m, id_ky_in)
                End If
                updat_sanad_gor_ac(table, maxid_gornal_nom, id_ky_in, r("id_ky").ToString)
                gor_tr.Commit()
                msgbox_save2n("تم ترحيل القيد بنجاح ")
            End If
            Conn.Close()
        Catch ex As Exception
            If gor_tr IsNot Nothing AndAlso gor_tr.Connection IsNot Nothing Then gor_tr.Rollback()
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    Sub in_gor_f_sale()
        ' The last three arguments name the edahat columns that hold the sales, tax and discount
        ' accounts for sales invoices.
        in_gor_fatora("f_sale", "فواتير المبيعات", "قيد مرحل من فاتورة المبيعات رقم : ", "a03", "tax_sale", "a08")
    End Sub

    Sub in_gor_f_purch()
        ' For purchases the first named column holds the purchases account, which takes the debit
        ' of total.
        in_gor_fatora("f_purch", "فواتير المشتريات", "قيد مرحل من فاتورة المشتريات رقم : ", "g_purch", "tax_purch", "kh_in")
    End Sub

    Sub in_gor_re_f_sale()
        ' A sales return debits the account in re_s_g_hesb and credits the customer.
        in_gor_mortaga("re_sale", "مردودات المبيعات", "قيد مرحل من مردودات المبيعات رقم : ", "re_s_g_hesb", True)
    End Sub

    Sub in_gor_f_re_purch()
        ' A purchase return debits the supplier and credits the account in re_p_g_hesb.
        in_gor_mortaga("f_re_purch", "مردودات المشتريات", "قيد مرحل من مردودات المشتريات رقم : ", "re_p_g_hesb", False)
    End Sub

    ''' <summary>
    ''' Posts an item's opening stock (kinds_frist_r, oto in id_ky0): first_count * unit_cost from
    ''' edahat_4 to edahat_5.
    ''' </summary>
    Sub in_gor_kinds()
        ' kinds_frist_r rows are keyed by oto. dg_CellContentClick puts the grid's id_ky value
        ' into id_ky0, and that value is compared with oto here.
        Dim r As DataRow = snd_row("SELECT * from kinds_frist_r Where oto=@key")
        ' The value is count times cost, so 10 units at 2.5 give 25. Unlike in_gor_gard, a zero
        ' value is not stopped and still posts.
        Dim total As Decimal = num(r("first_count")) * num(r("unit_cost"))
        Dim ac1_code As String = NZ(DLookup2("edahat_4", "edahat")).ToString
        Dim ac2_code As String = NZ(DLookup2("edahat_5", "edahat")).ToString
        maxid_gornal()
        Try
            Dim m As String = "قيد مرحل من ترصيد افتتاحي للصنف رقم : " & r("k_code").ToString
            ' oto serves as both gor_ref and s_id_ky, so the entry leads back to this stock row.
            If isert_gornal(r("raseed_date"), r("raseed_time"), "قيد ترصيد إفتتاحي", r("oto").ToString, m, total, r("branch_id"), "ترصيد افتتاحي بضاعة", r("oto").ToString) Then
                isert_sub_gor(maxid_gornal_nom, ac1_code, ac_nm(ac1_code), total, 0, m, id_ky_in)
                isert_sub_gor(maxid_gornal_nom, ac2_code, ac_nm(ac2_code), 0, total, m, id_ky_in)
                updat_sanad_gor_ac("kinds_frist_r", maxid_gornal_nom, id_ky_in, r("oto").ToString)
                gor_tr.Commit()
                msgbox_save2n("تم ترحيل القيد بنجاح ")
            End If
            Conn.Close()
        Catch ex As Exception
            If gor_tr IsNot Nothing AndAlso gor_tr.Connection IsNot Nothing Then gor_tr.Rollback()
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Posts the stock count id_ky0 (gard) with fs_total from each account of edahat column
    ''' pairs(i) to the one of pairs(i + 1), as all_edahat lays out that count kind.
    ''' </summary>
    Private Sub in_gor_gard(ByVal s_kind As String, ByVal ParamArray pairs() As String)
        Dim r As DataRow = snd_row("SELECT * from gard Where id_ky=@key")
        Dim total As Decimal = num(r("fs_total"))
        ' A count with no value shows a message and stops before an entry number is taken or a
        ' transaction is begun.
        If total = 0 Then
            msgbox_f0("هذا السند لا يحتوي على قيمة ")
            Exit Sub
        End If
        maxid_gornal()
        Try
            Dim m As String = "قيد مرحل من كشف جرد رقم   : " & r("fs_code").ToString
            ' Each pair writes total once on each side, so the header carries total times the
            ' number of pairs. fs_total 800 with two pairs gives 1600.
            If isert_gornal(r("fs_date"), r("fs_time"), "قيد مرحل من السندات", r("fs_code").ToString, m, total * (pairs.Length \ 2), r("branch_id"), s_kind, r("id_ky").ToString) Then
                ' The bound Length - 2 with Step 2 visits i = 0, 2, … so an odd trailing column
                ' name is ignored.
                For i As Integer = 0 To pairs.Length - 2 Step 2
                    Dim ac1_code As String = NZ(DLookup2(pairs(i), "edahat")).ToString
                    Dim ac2_code As String = NZ(DLookup2(pairs(i + 1), "edahat")).ToString
                    isert_sub_gor(maxid_gornal_nom, ac1_code, ac_nm(ac1_code), total, 0, m, id_ky_in)
                    isert_sub_gor(maxid_gornal_nom, ac2_code, ac_nm(ac2_code), 0, total, m, id_ky_in)
                Next
                updat_sanad_gor_ac("gard", maxid_gornal_nom, id_ky_in, r("id_ky").ToString)
                gor_tr.Commit()
                msgbox_save2n("تم ترحيل القيد بنجاح ")
            End If
            Conn.Close()
        Catch ex As Exception
            If gor_tr IsNot Nothing AndAlso gor_tr.Connection IsNot Nothing Then gor_tr.Rollback()
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    Sub in_gor_gard1()
        in_gor_gard("جرد افتتاحي بضاعة", "edahat_6", "edahat_7")
    End Sub

    Sub in_gor_gard2()
        in_gor_gard("جرد افتتاحي السنة المالية", "edahat_8", "edahat_9")
    End Sub

    Sub in_gor_gard3()
        ' The four columns form two pairs: edahat_10 to edahat_12, and edahat_11 to edahat_13.
        in_gor_gard("جرد إغلاق السنة المالية", "edahat_10", "edahat_12", "edahat_11", "edahat_13")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Ticks every grid row, including rows scrolled out of view.
        For Each r As DataGridViewRow In dg.Rows
            r.Cells("chk").Value = True
        Next
    End Sub

    ''' <summary>
    ''' Posts every ticked row through the "tar" column, one row at a time: each posting reloads
    ''' the grid, so the rows are found again by kind and key.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Posting reloads the grid, which makes the DataGridViewRow objects stale. The kind and
        ' key pairs are therefore copied out before anything is posted.
        Dim keys As New List(Of String())
        For Each r As DataGridViewRow In dg.Rows
            If r.Cells("chk").Value = True Then keys.Add(New String() {r.Cells("snd_kind").Value.ToString, r.Cells("id_ky").Value.ToString})
        Next
        For Each k As String() In keys
            For Each r As DataGridViewRow In dg.Rows
                ' After each reload the row is found again by both kind and key. A row the filters
                ' no longer show is skipped without a message.
                If r.Cells("snd_kind").Value.ToString = k(0) And r.Cells("id_ky").Value.ToString = k(1) Then
                    ' dg_CellContentClick reads SelectedRows(0) and not e.RowIndex, so the target
                    ' row must be the only one selected.
                    dg.ClearSelection()
                    r.Selected = True
                    ' The call goes through the tar branch, so the repost guard and its message
                    ' apply to each row. One rejected row does not stop the rows after it.
                    dg_CellContentClick(dg, New DataGridViewCellEventArgs(dg.Columns("tar").Index, r.Index))
                    Exit For
                End If
            Next
        Next
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Shows gornal's default instance without setting hala or loading an entry, unlike the opn
        ' branch.
        gornal.MdiParent = g_mainform
        gornal.Show()
        gornal.BringToFront()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Clearing the box only takes effect at the next fill_gor_in, which reads an empty box as
        ' "%".
        user0.Text = ""
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        stor_name0.Text = ""
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Both the code and the name are cleared, while fill_gor_in filters only on ac_code0.
        ac_code0.Text = ""
        ac_name0.Text = ""
    End Sub

    Private Sub btn_k_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_k.Click
        ' These boxes are set before ShowDialog, which blocks until acount_in closes.
        acount_in.frms.Text = "sanad_gor"
        acount_in.ac_kind00.Text = ""
        acount_in.s2.Text = ""
        acount_in.s1.Text = ""
        Call acount_in.ShowDialog()
    End Sub

    Private Sub DTP1_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DTP1.ValueChanged
        ' fill_gor_in reads the masked boxes, not the pickers, so the pickers take effect only
        ' through these copies.
        date_from.Text = DTP1.Text
    End Sub

    Private Sub DTP2_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DTP2.ValueChanged
        date_to.Text = DTP2.Text
    End Sub

    Private Sub date_from_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles date_from.Leave, date_to.Leave
        ' An empty box is allowed and leaves the date filter off. Text that does not parse keeps
        ' the focus in the box until it is fixed or cleared. Only date_from and date_to are
        ' checked.
        If sender.Text <> "" And Not IsDate(sender.Text) Then
            MsgBox("تاريخ غير صالح")
            sender.Focus()
        End If
    End Sub

    Private Sub dg_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dg.CellFormatting
        With dg
            ' The styles are grid-wide, so each formatting call sets the same two colours again.
            .RowsDefaultCellStyle.BackColor = Color.Gainsboro
            .AlternatingRowsDefaultCellStyle.BackColor = Color.GhostWhite
        End With
    End Sub

    ''' <summary>
    ''' Date presets of the voucher dates (reng) and of the posting dates (reng2).
    ''' </summary>
    Private Sub reng_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reng.SelectedIndexChanged, reng2.SelectedIndexChanged
        Dim d1 As MaskedTextBox = date_from
        Dim d2 As MaskedTextBox = date_to
        ' reng2 drives the posting-date pair. Otherwise the voucher-date pair is used.
        If sender Is reng2 Then
            d1 = date_from2
            d2 = date_to2
        End If
        Select Case sender.Text
            Case "اليوم"
                d1.Text = Date.Today
                d2.Text = Date.Today
            Case "الأمس"
                d1.Text = DateAdd(DateInterval.Day, -1, Date.Today)
                d2.Text = DateAdd(DateInterval.Day, -1, Date.Today)
            Case "الأسبوع الحالي"
                ' (DayOfWeek + 1) Mod 7 counts days since Saturday. On a Wednesday (3) the range
                ' runs back 4 days to Saturday and ends 2 days later on Friday.
                d1.Text = Date.Today.AddDays(-((Date.Today.DayOfWeek + 1) Mod 7))
                d2.Text = Date.Today.AddDays(6 - (Date.Today.DayOfWeek + 1) Mod 7)
            Case "الشهر الحالي"
                d1.Text = New Date(Date.Today.Year, Date.Today.Month, 1)
                ' DaysInMonth supplies the last day, so February ends on the 28th or the 29th.
                d2.Text = New Date(Date.Today.Year, Date.Today.Month, Date.DaysInMonth(Date.Today.Year, Date.Today.Month))
            Case "العام الحالي"
                d1.Text = New Date(Date.Today.Year, 1, 1)
                d2.Text = New Date(Date.Today.Year, 12, 31)
            Case "العام السابق"
                d1.Text = New Date(Date.Today.Year - 1, 1, 1)
                d2.Text = New Date(Date.Today.Year - 1, 12, 31)
            Case "من البداية"
                ' The start comes from the mindate value in prop, and the end is the close of the
                ' current year.
                d1.Text = CDate(DLookup2("mindate", "prop"))
                d2.Text = New Date(Date.Today.Year, 12, 31)
        End Select
    End Sub

    ''' <summary>
    ''' Prints f_rep01, the list of the journal entries of the vouchers shown in the grid.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            Dim r As New f_rep01
            If System.IO.File.Exists(logopath) Then
                r.Pic.Image = ImageCopy(logopath)
            End If
            r.Branch_Head1_Ar.Text = copmpany_a_t
            r.Branch_Head2_Ar.Text = eta_t
            r.Branch_Head1_En.Text = copmpany_e_t
            r.Branch_Head2_En.Text = ete_t
            r.user_name.Text = My.Settings.user_in
            ' The list opens with '' so the IN clause is never empty. With no posted rows the
            ' report selects only entries whose id_ky is ''.
            Dim da_r As New SqlClient.SqlDataAdapter("SELECT * FROM gornal WHERE id_ky IN (''", Conn)
            For Each row As DataGridViewRow In dg.Rows
                If Not String.IsNullOrEmpty(row.Cells("gor_id_ky").Value) Then
                    ' Parameter names come from the row index, so they are unique. Keyed rows 0
                    ' and 2 give IN ('',@k0,@k2).
                    da_r.SelectCommand.CommandText &= ",@k" & row.Index
                    da_r.SelectCommand.Parameters.AddWithValue("@k" & row.Index, row.Cells("gor_id_ky").Value)
                End If
            Next
            da_r.SelectCommand.CommandText &= ") ORDER BY gor_id"
            Dim ds_r As New DataSet
            ' Fill opens and closes Conn itself when it is closed, and leaves it open otherwise.
            da_r.Fill(ds_r, "gornal")
            r.DataAdapter = da_r
            r.DataMember = "gornal"
            r.DataSource = ds_r
            r.gor_id.DataBindings.Add(New XRBinding("Text", ds_r, "gornal.gor_id"))
            r.gor_kind.DataBindings.Add(New XRBinding("Text", ds_r, "gornal.gor_kind"))
            r.aprove.DataBindings.Add(New XRBinding("Text", ds_r, "gornal.aprove"))
            r.total_ac_maden.DataBindings.Add(New XRBinding("Text", ds_r, "gornal.total_ac_maden"))
            r.total_ac_dayen.DataBindings.Add(New XRBinding("Text", ds_r, "gornal.total_ac_dayen"))
            r.gor_memo.DataBindings.Add(New XRBinding("Text", ds_r, "gornal.gor_memo"))
            r.user_add.DataBindings.Add(New XRBinding("Text", ds_r, "gornal.user_add"))
            r.gor_date.DataBindings.Add(New XRBinding("Text", ds_r, "gornal.gor_date", "{0:dd'/'MM'/'yyyy}"))
            ' Compute returns DBNull over an empty table, and NZ handles that before the value is
            ' shown.
            r.total_ac_maden_s.Text = NZ(ds_r.Tables(0).Compute("SUM(total_ac_maden)", ""))
            r.total_ac_dayen_s.Text = NZ(ds_r.Tables(0).Compute("SUM(total_ac_dayen)", ""))
            r.ShowPreview()
        Catch ex As Exception
            ' The whole exception text, stack included, is shown to the user.
            MsgBox(ex.ToString)
        End Try
    End Sub
End Class
