' Posts three kinds of source records into the journal: a payment voucher from sarf, a transfer
' between two boxes from trans_to_box, and an opening balance from sub_acounts. Each routine first
' reads one source row using the key in id_ky0 and resolves the account codes it needs by name
' through DLookup. It then writes one gornal header and its sub_gornal lines, and stamps the
' source row with the new journal number, all inside one transaction. The header number comes from
' maxid_gornal_nom, which is read after maxid_gornal runs. The shared Conn is opened and closed
' once for the read and again for the writes, so the read happens outside the transaction.
Imports System.Data
Partial Public Class sanad_gor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns the sarf row into a three-line entry. It debits the expense account with befor_tax and
    ''' the purchase-tax account with tax, and credits the box account with amount. The lines
    ''' balance only when amount equals befor_tax plus tax. For example, 100 and 15 balance against
    ''' 115. The header carries amount on both sides.
    ''' </summary>
    Public Sub in_gor_sarf()
        Conn.Open()
        Dim da As SqlClient.SqlDataAdapter
        Dim ds As DataSet
        Dim sql_cmd As SqlClient.SqlCommand
        Dim sqlstring As String = String.Empty
        ' The row is matched by the text of id_ky0 and comes back as table 0 of ds. Every later
        ' Rows(0) read depends on that row being present.
        sqlstring = "SELECT * from sarf Where id_ky=@id_ky"
        sql_cmd = New SqlClient.SqlCommand(sqlstring, Conn)
        sql_cmd.Parameters.AddWithValue("@id_ky", id_ky0.Text)
        da = New SqlClient.SqlDataAdapter(sql_cmd)
        ds = New DataSet
        da.Fill(ds, "sarf")

        ' The connection is closed here, before any row is read. So an empty result or a bad value
        ' below throws while Conn is already shut.
        Conn.Close()
        ' These reads sit outside the Try. A missing row throws from Rows(0), and an empty column
        ' converts "" to Decimal and throws InvalidCastException. Either error goes to the caller
        ' with nothing written.
        Dim amount As Decimal = ds.Tables(0).Rows(0).Item("amount").ToString
        Dim befor_tax As Decimal = ds.Tables(0).Rows(0).Item("befor_tax").ToString
        Dim tax As Decimal = ds.Tables(0).Rows(0).Item("tax").ToString

        Dim box_name As String = ds.Tables(0).Rows(0).Item("box_name").ToString
        ' The box is stored by name in sarf, so its code is looked up in acounts by ac_name.
        ' sql_text doubles any quote in the name before it is placed in the criteria string.
        Dim box_container As String = DLookup("ac_code", "acounts", "ac_name='" & sql_text(box_name) & "'")
        Dim ac_name As String = ds.Tables(0).Rows(0).Item("ac_name").ToString
        Dim ac_code As String = ds.Tables(0).Rows(0).Item("ac_code").ToString
        ' The tax account code is taken from the tax_purch setting in edahat, and its display name
        ' is then looked up by that code.
        Dim tax_ac_code As String = NZ(DLookup2("tax_purch", "edahat"))
        Dim tax_ac_name As String = NZ(DLookup("ac_name", "acounts", "ac_code='" & sql_text(tax_ac_code) & "'"))
        ' This call precedes every use of maxid_gornal_nom. The same number becomes gor_id on the
        ' header and on every line, and is written back to the source row.
        maxid_gornal()
        ' All inserts and the lock run in one transaction. If a later step throws, it is rolled
        ' back, so no rows stay and the source record is not locked.
        Dim tran As SqlClient.SqlTransaction = Nothing
        Try
            Dim sql_ins1 As String = "INSERT INTO gornal (gor_id,gor_date,gor_time,gor_kind,gor_ref,gor_memo,total_ac_maden,total_ac_dayen,aprove,user_add,date_add,Branch_Id,id_ky,yr,lok,s_kind,s_id_ky)values (@gor_id,@gor_date,@gor_time,@gor_kind,@gor_ref,@gor_memo,@total_ac_maden,@total_ac_dayen,@aprove,@user_add,@date_add,@Branch_Id,@id_ky,@yr,@lok,@s_kind,@s_id_ky)"
            Dim SQL_CMD1 As SqlClient.SqlCommand = New SqlClient.SqlCommand(sql_ins1, Conn)
            Conn.Open()
            SQL_CMD1.Parameters.Add("@gor_id", SqlDbType.Int).Value = maxid_gornal_nom
            ' Date and time go in as the row's text and are converted when the command executes. A
            ' value that cannot be read as a date fails inside the Try, before any row is written.
            SQL_CMD1.Parameters.Add("@gor_date", SqlDbType.Date).Value = ds.Tables(0).Rows(0).Item("s_date").ToString
            SQL_CMD1.Parameters.Add("@gor_time", SqlDbType.Time).Value = ds.Tables(0).Rows(0).Item("s_time").ToString
            SQL_CMD1.Parameters.Add("@gor_kind", SqlDbType.NVarChar).Value = "قيد مرحل من السندات"
            SQL_CMD1.Parameters.Add("@gor_ref", SqlDbType.NVarChar).Value = ds.Tables(0).Rows(0).Item("id_ky").ToString
            ' The memo joins the voucher's s_code with the year of s_date. The same CDate parse
            ' also feeds id_ky_in and yr.
            SQL_CMD1.Parameters.Add("@gor_memo", SqlDbType.NVarChar).Value = "قيد مرحل من سند الصرف رقم : " & ds.Tables(0).Rows(0).Item("s_code").ToString & " لعام : " & Year(CDate(ds.Tables(0).Rows(0).Item("s_date").ToString))
            SQL_CMD1.Parameters.Add("@total_ac_maden", SqlDbType.Decimal).Value = amount
            SQL_CMD1.Parameters.Add("@total_ac_dayen", SqlDbType.Decimal).Value = amount
            SQL_CMD1.Parameters.Add("@aprove", SqlDbType.NVarChar).Value = "قيد معتمد"
            SQL_CMD1.Parameters.Add("@user_add", SqlDbType.NVarChar).Value = My.Settings.user_in
            SQL_CMD1.Parameters.Add("@date_add", SqlDbType.DateTime).Value = Date.Now
            SQL_CMD1.Parameters.Add("@Branch_Id", SqlDbType.Int).Value = ds.Tables(0).Rows(0).Item("Branch_Id").ToString
            ' The journal key is number-branch-year. For example, number 57, branch 2 and voucher
            ' year Y give "57-2-Y". The header, every line and the source update all share this
            ' key.
            id_ky_in = maxid_gornal_nom & "-" & ds.Tables(0).Rows(0).Item("Branch_Id").ToString & "-" & Year(CDate(ds.Tables(0).Rows(0).Item("s_date").ToString))
            SQL_CMD1.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky_in
            SQL_CMD1.Parameters.Add("@yr", SqlDbType.NVarChar).Value = Year(CDate(ds.Tables(0).Rows(0).Item("s_date").ToString))
            ' The entry is created already locked and marked approved. s_kind and s_id_ky record
            ' which kind of document and which row it came from.
            SQL_CMD1.Parameters.Add("@lok", SqlDbType.Bit).Value = True
            SQL_CMD1.Parameters.Add("@s_kind", SqlDbType.NVarChar).Value = "سندات الصرف"
            SQL_CMD1.Parameters.Add("@s_id_ky", SqlDbType.NVarChar).Value = ds.Tables(0).Rows(0).Item("id_ky").ToString
            ' The transaction starts only after all parameters are built. A command on a
            ' connection with a pending transaction must carry that transaction, which is why it
            ' is attached before ExecuteNonQuery.
            tran = Conn.BeginTransaction()
            SQL_CMD1.Transaction = tran

            ' The affected-row count is used as a Boolean, so any non-zero count enters the block.
            ' A count of 0 skips the lines, the lock and the commit. The Close that follows then
            ' rolls back the open transaction.
            If SQL_CMD1.ExecuteNonQuery Then
                Dim sql_ins2 As String = "INSERT INTO sub_gornal (gor_id,ac_code,ac_name,ac_maden,ac_dayen,ac_memo,id_ky)values (@gor_id,@ac_code,@ac_name,@ac_maden,@ac_dayen,@ac_memo,@id_ky)"
                Dim SQL_CMD22 As SqlClient.SqlCommand = New SqlClient.SqlCommand(sql_ins2, Conn, tran)

                SQL_CMD22.Parameters.Add("@gor_id", SqlDbType.Int).Value = maxid_gornal_nom
                SQL_CMD22.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = ac_code
                SQL_CMD22.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = ac_name
                ' The first line is the debit for the pre-tax amount, posted to the account stored
                ' on the voucher itself.
                SQL_CMD22.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = befor_tax
                SQL_CMD22.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = 0
                SQL_CMD22.Parameters.Add("@ac_memo", SqlDbType.NVarChar).Value = ds.tables(0).Rows(0).Item("memo").ToString
                SQL_CMD22.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky_in

                SQL_CMD22.ExecuteNonQuery()
                Dim sql_ins3 As String = "INSERT INTO sub_gornal (gor_id,ac_code,ac_name,ac_maden,ac_dayen,ac_memo,id_ky)values (@gor_id,@ac_code,@ac_name,@ac_maden,@ac_dayen,@ac_memo,@id_ky)"
                Dim SQL_CMD23 As SqlClient.SqlCommand = New SqlClient.SqlCommand(sql_ins3, Conn, tran)

                SQL_CMD23.Parameters.Add("@gor_id", SqlDbType.Int).Value = maxid_gornal_nom
                SQL_CMD23.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = tax_ac_code
                SQL_CMD23.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = tax_ac_name
                ' The second debit is the tax portion, posted to the account resolved from edahat.
                SQL_CMD23.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = tax
                SQL_CMD23.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = 0
                SQL_CMD23.Parameters.Add("@ac_memo", SqlDbType.NVarChar).Value = ds.tables(0).Rows(0).Item("memo").ToString
                SQL_CMD23.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky_in

                SQL_CMD23.ExecuteNonQuery()
                Dim sql_ins4 As String = "INSERT INTO sub_gornal (gor_id,ac_code,ac_name,ac_maden,ac_dayen,ac_memo,id_ky)values (@gor_id,@ac_code,@ac_name,@ac_maden,@ac_dayen,@ac_memo,@id_ky)"
                Dim SQL_CMD24 As SqlClient.SqlCommand = New SqlClient.SqlCommand(sql_ins4, Conn, tran)

                SQL_CMD24.Parameters.Add("@gor_id", SqlDbType.Int).Value = maxid_gornal_nom
                SQL_CMD24.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = box_container
                SQL_CMD24.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = box_name
                SQL_CMD24.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = 0
                ' The single credit, to the box, carries the full amount. This is what balances
                ' the two debits above.
                SQL_CMD24.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = amount
                SQL_CMD24.Parameters.Add("@ac_memo", SqlDbType.NVarChar).Value = ds.tables(0).Rows(0).Item("memo").ToString
                SQL_CMD24.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky_in

                SQL_CMD24.ExecuteNonQuery()
                Dim cmd4 As New SqlClient.SqlCommand
                cmd4.Connection = Conn
                cmd4.Transaction = tran
                cmd4.CommandType = CommandType.Text
                ' Stamps the voucher with the journal number and key and sets lok. Because it runs
                ' in the same transaction, the voucher is locked only if every insert succeeded.
                cmd4.CommandText = "UPDATE sarf SET gor_id=@gor_id,gor_id_ky=@gor_id_ky,lok='True' WHERE id_ky=@id_ky"
                cmd4.Parameters.AddWithValue("@gor_id", CStr(maxid_gornal_nom))
                cmd4.Parameters.AddWithValue("@gor_id_ky", id_ky_in)
                cmd4.Parameters.AddWithValue("@id_ky", ds.Tables(0).Rows(0).Item("id_ky").ToString)
                cmd4.ExecuteNonQuery()
                ' Commit makes the header, the three lines and the lock visible together. The
                ' connection closes right after, so the Close after End If has nothing left to do.
                tran.Commit()
                Conn.Close()
                msgbox_save2n("تم ترحيل القيد بنجاح ")
            End If
            Conn.Close()


        Catch ex As Exception
            ' Commit or Rollback detaches the transaction from its connection. This check
            ' therefore avoids rolling back a committed transaction, for example if the success
            ' message throws. It also covers a failure raised before BeginTransaction, when tran
            ' is still Nothing.
            If tran IsNot Nothing AndAlso tran.Connection IsNot Nothing Then tran.Rollback()
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Turns a trans_to_box row into a two-line entry: the receiving box is debited and the sending
    ''' box is credited with the same amount. The entry balances for any amount; for example, 250
    ''' moves as a debit of 250 and a credit of 250.
    ''' </summary>
    Sub in_gor_tranc()
        Conn.Open()
        Dim da As SqlClient.SqlDataAdapter
        Dim ds As DataSet
        Dim sql_cmd As SqlClient.SqlCommand
        Dim sqlstring As String = String.Empty
        ' As with the payment voucher, the row is found by id_ky0 and is assumed to exist. A
        ' missing row throws from Rows(0) outside the Try.
        sqlstring = "SELECT * from trans_to_box Where id_ky=@id_ky"
        sql_cmd = New SqlClient.SqlCommand(sqlstring, Conn)
        sql_cmd.Parameters.AddWithValue("@id_ky", id_ky0.Text)
        da = New SqlClient.SqlDataAdapter(sql_cmd)
        ds = New DataSet
        da.Fill(ds, "trans_to_box")

        Conn.Close()
        Dim amount As Decimal = ds.Tables(0).Rows(0).Item("amount").ToString
        Dim to_box As String = ds.Tables(0).Rows(0).Item("to_box").ToString
        ' Both boxes are stored by name, so each code is looked up separately in acounts. Two
        ' boxes with the same name would resolve to the same code.
        Dim to_box_ac_code As String = DLookup("ac_code", "acounts", "ac_name='" & sql_text(to_box) & "'")
        Dim from_box As String = ds.Tables(0).Rows(0).Item("from_box").ToString
        Dim from_box_ac_code As String = DLookup("ac_code", "acounts", "ac_name='" & sql_text(from_box) & "'")

        maxid_gornal()
        Dim tran As SqlClient.SqlTransaction = Nothing
        Try
            Dim sql_ins1 As String = "INSERT INTO gornal (gor_id,gor_date,gor_time,gor_kind,gor_ref,gor_memo,total_ac_maden,total_ac_dayen,aprove,user_add,date_add,Branch_Id,id_ky,yr,lok,s_kind,s_id_ky)values (@gor_id,@gor_date,@gor_time,@gor_kind,@gor_ref,@gor_memo,@total_ac_maden,@total_ac_dayen,@aprove,@user_add,@date_add,@Branch_Id,@id_ky,@yr,@lok,@s_kind,@s_id_ky)"
            Dim SQL_CMD1 As SqlClient.SqlCommand = New SqlClient.SqlCommand(sql_ins1, Conn)
            Conn.Open()
            SQL_CMD1.Parameters.Add("@gor_id", SqlDbType.Int).Value = maxid_gornal_nom
            SQL_CMD1.Parameters.Add("@gor_date", SqlDbType.Date).Value = ds.Tables(0).Rows(0).Item("s_date").ToString
            SQL_CMD1.Parameters.Add("@gor_time", SqlDbType.Time).Value = ds.Tables(0).Rows(0).Item("s_time").ToString
            SQL_CMD1.Parameters.Add("@gor_kind", SqlDbType.NVarChar).Value = "قيد مرحل من السندات"
            SQL_CMD1.Parameters.Add("@gor_ref", SqlDbType.NVarChar).Value = ds.Tables(0).Rows(0).Item("id_ky").ToString
            ' The memo uses the transfer wording but otherwise follows the same s_code-and-year
            ' pattern as the voucher.
            SQL_CMD1.Parameters.Add("@gor_memo", SqlDbType.NVarChar).Value = "قيد مرحل من سند تحويل رقم : " & ds.Tables(0).Rows(0).Item("s_code").ToString & " لعام : " & Year(CDate(ds.Tables(0).Rows(0).Item("s_date").ToString))
            SQL_CMD1.Parameters.Add("@total_ac_maden", SqlDbType.Decimal).Value = amount
            SQL_CMD1.Parameters.Add("@total_ac_dayen", SqlDbType.Decimal).Value = amount
            SQL_CMD1.Parameters.Add("@aprove", SqlDbType.NVarChar).Value = "قيد معتمد"
            SQL_CMD1.Parameters.Add("@user_add", SqlDbType.NVarChar).Value = My.Settings.user_in
            SQL_CMD1.Parameters.Add("@date_add", SqlDbType.DateTime).Value = Date.Now
            SQL_CMD1.Parameters.Add("@Branch_Id", SqlDbType.Int).Value = ds.Tables(0).Rows(0).Item("Branch_Id").ToString
            id_ky_in = maxid_gornal_nom & "-" & ds.Tables(0).Rows(0).Item("Branch_Id").ToString & "-" & Year(CDate(ds.Tables(0).Rows(0).Item("s_date").ToString))
            SQL_CMD1.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky_in
            SQL_CMD1.Parameters.Add("@yr", SqlDbType.NVarChar).Value = Year(CDate(ds.Tables(0).Rows(0).Item("s_date").ToString))
            SQL_CMD1.Parameters.Add("@lok", SqlDbType.Bit).Value = True
            SQL_CMD1.Parameters.Add("@s_kind", SqlDbType.NVarChar).Value = "سندات التحويل"
            SQL_CMD1.Parameters.Add("@s_id_ky", SqlDbType.NVarChar).Value = ds.Tables(0).Rows(0).Item("id_ky").ToString
            ' One transaction covers the header, both lines and the lock on trans_to_box. A
            ' failure at any step rolls all of them back in the Catch.
            tran = Conn.BeginTransaction()
            SQL_CMD1.Transaction = tran


            If SQL_CMD1.ExecuteNonQuery Then
                Dim sql_ins2 As String = "INSERT INTO sub_gornal (gor_id,ac_code,ac_name,ac_maden,ac_dayen,ac_memo,id_ky)values (@gor_id,@ac_code,@ac_name,@ac_maden,@ac_dayen,@ac_memo,@id_ky)"
                Dim SQL_CMD22 As SqlClient.SqlCommand = New SqlClient.SqlCommand(sql_ins2, Conn, tran)

                SQL_CMD22.Parameters.Add("@gor_id", SqlDbType.Int).Value = maxid_gornal_nom
                SQL_CMD22.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = to_box_ac_code
                SQL_CMD22.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = to_box
                ' The receiving box is debited with the whole amount.
                SQL_CMD22.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = amount
                SQL_CMD22.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = 0
                SQL_CMD22.Parameters.Add("@ac_memo", SqlDbType.NVarChar).Value = ds.tables(0).Rows(0).Item("memo").ToString
                SQL_CMD22.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky_in

                SQL_CMD22.ExecuteNonQuery()
                ' The connection stays open so the next insert runs in the same transaction.
                Dim sql_ins3 As String = "INSERT INTO sub_gornal (gor_id,ac_code,ac_name,ac_maden,ac_dayen,ac_memo,id_ky)values (@gor_id,@ac_code,@ac_name,@ac_maden,@ac_dayen,@ac_memo,@id_ky)"
                Dim SQL_CMD23 As SqlClient.SqlCommand = New SqlClient.SqlCommand(sql_ins3, Conn, tran)

                SQL_CMD23.Parameters.Add("@gor_id", SqlDbType.Int).Value = maxid_gornal_nom
                SQL_CMD23.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = from_box_ac_code
                SQL_CMD23.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = from_box
                SQL_CMD23.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = 0
                ' The sending box is credited with the same amount, so the header totals match the
                ' lines.
                SQL_CMD23.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = amount
                SQL_CMD23.Parameters.Add("@ac_memo", SqlDbType.NVarChar).Value = ds.tables(0).Rows(0).Item("memo").ToString
                SQL_CMD23.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky_in

                SQL_CMD23.ExecuteNonQuery()

                Dim cmd4 As New SqlClient.SqlCommand
                cmd4.Connection = Conn
                cmd4.Transaction = tran
                cmd4.CommandType = CommandType.Text
                ' The transfer row is tied to the new entry by gor_id and gor_id_ky and locked. It
                ' is matched by the id_ky read earlier, not by re-reading the text box.
                cmd4.CommandText = "UPDATE trans_to_box SET gor_id=@gor_id,gor_id_ky=@gor_id_ky,lok='True' WHERE id_ky=@id_ky"
                cmd4.Parameters.AddWithValue("@gor_id", CStr(maxid_gornal_nom))
                cmd4.Parameters.AddWithValue("@gor_id_ky", id_ky_in)
                cmd4.Parameters.AddWithValue("@id_ky", ds.Tables(0).Rows(0).Item("id_ky").ToString)
                cmd4.ExecuteNonQuery()
                tran.Commit()
                Conn.Close()
                msgbox_save2n("تم ترحيل القيد بنجاح ")
            End If

            Conn.Close()
        Catch ex As Exception
            ' The same guard as the voucher routine: roll back only a transaction that is still
            ' pending.
            If tran IsNot Nothing AndAlso tran.Connection IsNot Nothing Then tran.Rollback()
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Posts an account's opening balance from sub_acounts. A debit balance is offset by the
    ''' account in the om_tar setting, and a credit balance by the account in the mor_tar setting.
    ''' For example, a debit balance of 500 with no credit balance writes two lines: 500 debit to
    ''' the account and 500 credit to the om_tar account.
    ''' </summary>
    Sub in_gor_eftt()
        Conn.Open()
        Dim da As SqlClient.SqlDataAdapter
        Dim ds As DataSet
        Dim sql_cmd As SqlClient.SqlCommand
        Dim sqlstring As String = String.Empty
        ' Here id_ky0 holds an account code, not a voucher key. The row is also narrowed to the
        ' current year and branch held in GlobalVariables.
        sqlstring = "SELECT * from sub_acounts Where ac_code=@ac_code and yr = @yr and branch_id =@branch_id"
        sql_cmd = New SqlClient.SqlCommand(sqlstring, Conn)
        sql_cmd.Parameters.AddWithValue("@ac_code", id_ky0.Text)
        sql_cmd.Parameters.AddWithValue("@yr", CStr(GlobalVariables.curnt_year))
        sql_cmd.Parameters.AddWithValue("@branch_id", CStr(GlobalVariables.c_Branch_Id))
        da = New SqlClient.SqlDataAdapter(sql_cmd)
        ds = New DataSet
        da.Fill(ds, "sub_acounts")

        Conn.Close()
        Dim ac_code As String = ds.Tables(0).Rows(0).Item("ac_code").ToString
        Dim ac_name As String = DLookup("ac_name", "acounts", "ac_code='" & sql_text(ac_code) & "'")
        ' The same conversion rule applies: an empty balance column throws before the Try.
        Dim ac_maden As Decimal = ds.Tables(0).Rows(0).Item("ac_maden").ToString
        Dim ac_dayen As Decimal = ds.Tables(0).Rows(0).Item("ac_dayen").ToString
        ' Both offset accounts come from edahat and are resolved to names by code, so the lines
        ' carry both code and name.
        Dim om_tar_code As String = NZ(DLookup2("om_tar", "edahat"))
        Dim om_tar_name As String = DLookup("ac_name", "acounts", "ac_code='" & sql_text(om_tar_code) & "'")
        Dim mor_tar_code As String = NZ(DLookup2("mor_tar", "edahat"))
        Dim mor_tar_name As String = DLookup("ac_name", "acounts", "ac_code='" & sql_text(mor_tar_code) & "'")
        ' Header totals add the non-zero sides. If both ac_maden and ac_dayen are positive, the
        ' totals are their sum, matching the lines posted. If both are zero, the totals stay 0.
        Dim totbal_maden As Decimal
        Dim totbal_dayen As Decimal
        ' Worked case: a debit balance of 300 and a credit balance of 200 give header totals of
        ' 500 on each side. These match the four lines written below.
        If ac_maden > 0 Then
            totbal_maden = ac_maden
            totbal_dayen = ac_maden
        End If
        If ac_dayen > 0 Then
            totbal_maden += ac_dayen
            totbal_dayen += ac_dayen
        End If
        maxid_gornal()
        Try
            Dim sql_ins1 As String = "INSERT INTO gornal (gor_id,gor_date,gor_time,gor_kind,gor_ref,gor_memo,total_ac_maden,total_ac_dayen,aprove,user_add,date_add,Branch_Id,id_ky,yr,lok,s_kind,s_id_ky)values (@gor_id,@gor_date,@gor_time,@gor_kind,@gor_ref,@gor_memo,@total_ac_maden,@total_ac_dayen,@aprove,@user_add,@date_add,@Branch_Id,@id_ky,@yr,@lok,@s_kind,@s_id_ky)"
            Dim SQL_CMD1 As SqlClient.SqlCommand = New SqlClient.SqlCommand(sql_ins1, Conn)
            Conn.Open()
            SQL_CMD1.Parameters.Add("@gor_id", SqlDbType.Int).Value = maxid_gornal_nom
            SQL_CMD1.Parameters.Add("@gor_date", SqlDbType.Date).Value = ds.Tables(0).Rows(0).Item("ac_r_date").ToString
            ' The source row has no time column, so the time of posting is used, while the date
            ' comes from ac_r_date.
            SQL_CMD1.Parameters.Add("@gor_time", SqlDbType.Time).Value = Date.Now.TimeOfDay
            SQL_CMD1.Parameters.Add("@gor_kind", SqlDbType.NVarChar).Value = "قيد ترصيد إفتتاحي"
            SQL_CMD1.Parameters.Add("@gor_ref", SqlDbType.NVarChar).Value = ds.Tables(0).Rows(0).Item("ac_code").ToString
            SQL_CMD1.Parameters.Add("@gor_memo", SqlDbType.NVarChar).Value = "قيد مرحل من ترصيد حساب رقم : " & ds.Tables(0).Rows(0).Item("ac_code").ToString & " لعام : " & Year(CDate(ds.Tables(0).Rows(0).Item("ac_r_date").ToString))
            SQL_CMD1.Parameters.Add("@total_ac_maden", SqlDbType.Decimal).Value = totbal_maden
            SQL_CMD1.Parameters.Add("@total_ac_dayen", SqlDbType.Decimal).Value = totbal_dayen
            SQL_CMD1.Parameters.Add("@aprove", SqlDbType.NVarChar).Value = "قيد معتمد"
            SQL_CMD1.Parameters.Add("@user_add", SqlDbType.NVarChar).Value = My.Settings.user_in
            SQL_CMD1.Parameters.Add("@date_add", SqlDbType.DateTime).Value = Date.Now
            SQL_CMD1.Parameters.Add("@Branch_Id", SqlDbType.Int).Value = ds.Tables(0).Rows(0).Item("Branch_Id").ToString
            id_ky_in = maxid_gornal_nom & "-" & ds.Tables(0).Rows(0).Item("Branch_Id").ToString & "-" & Year(CDate(ds.Tables(0).Rows(0).Item("ac_r_date").ToString))
            SQL_CMD1.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky_in
            SQL_CMD1.Parameters.Add("@yr", SqlDbType.NVarChar).Value = Year(CDate(ds.Tables(0).Rows(0).Item("ac_r_date").ToString))
            SQL_CMD1.Parameters.Add("@lok", SqlDbType.Bit).Value = True
            SQL_CMD1.Parameters.Add("@s_kind", SqlDbType.NVarChar).Value = "ترصيد إفتتاحي"
            ' The account code serves as both gor_ref and s_id_ky, linking the entry back to its
            ' balance row.
            SQL_CMD1.Parameters.Add("@s_id_ky", SqlDbType.NVarChar).Value = ds.Tables(0).Rows(0).Item("ac_code").ToString
            ' The header, the lines and the lock run in gor_tr, which isert_sub_gor and
            ' updat_sanad_gor_ac join.
            gor_tr = Conn.BeginTransaction()
            SQL_CMD1.Transaction = gor_tr

            If SQL_CMD1.ExecuteNonQuery Then
                ' Debit balance: the account is debited and the om_tar account is credited with
                ' the same figure.
                If ac_maden > 0 Then
                    isert_sub_gor(maxid_gornal_nom, ac_code, ac_name, ac_maden, 0, " رصيد إفتتاحي : " & ds.Tables(0).Rows(0).Item("ac_code").ToString, id_ky_in)
                    isert_sub_gor(maxid_gornal_nom, om_tar_code, om_tar_name, 0, ac_maden, " رصيد إفتتاحي : " & ds.Tables(0).Rows(0).Item("ac_code").ToString, id_ky_in)
                End If
                ' Credit balance: the mor_tar account is debited and the account is credited. When
                ' both balances are zero, only the header is written.
                If ac_dayen > 0 Then
                    isert_sub_gor(maxid_gornal_nom, mor_tar_code, mor_tar_name, ac_dayen, 0, " رصيد إفتتاحي : " & ds.Tables(0).Rows(0).Item("ac_code").ToString, id_ky_in)
                    isert_sub_gor(maxid_gornal_nom, ac_code, ac_name, 0, ac_dayen, " رصيد إفتتاحي : " & ds.Tables(0).Rows(0).Item("ac_code").ToString, id_ky_in)
                End If
                ' This runs before Commit, so whatever it writes is kept or dropped together with
                ' the header and lines.
                updat_sanad_gor_ac("sub_acounts", maxid_gornal_nom, id_ky_in, ds.Tables(0).Rows(0).Item("ac_code").ToString)
                gor_tr.Commit()
                msgbox_save2n("تم ترحيل القيد بنجاح ")
            End If
            Conn.Close()
        Catch ex As Exception
            ' gor_tr is a field rather than a local, so the guard reads its current state. After a
            ' commit its Connection is Nothing and no rollback is attempted.
            If gor_tr IsNot Nothing AndAlso gor_tr.Connection IsNot Nothing Then gor_tr.Rollback()
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Doubles each single quote so a name can sit inside a quoted criteria string. For example,
    ''' "O'Neil" becomes "O''Neil", and Nothing becomes an empty string.
    ''' </summary>
    Private Function sql_text(ByVal value As String) As String
        Return If(value, String.Empty).Replace("'", "''")
    End Function
End Class
