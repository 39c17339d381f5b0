' Posts a stock count sheet from the gard table into the journal as a balanced two-line entry, and
' mirrors two date pickers into text boxes. in_gor_gard4 reads the gard row keyed by id_ky0.Text
' and picks an account pair from the edahat settings by the sign of fs_total. It then inserts the
' gornal header, one debit and one credit sub_gornal line, and updates gard with the new journal
' keys. The three inserts and the update share one SqlTransaction on the shared Conn and are
' committed together. The journal number is read after maxid_gornal runs, before the header is
' built.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Partial Public Class sanad_gor
    Inherits System.Windows.Forms.Form

    Public Sub in_gor_gard4()
        Conn.Open()
        Dim cmd As SqlCommand
        Dim DataAdapter As SqlDataAdapter
        Dim DataSet As DataSet
        Dim strSelect As String = String.Empty

        strSelect = "SELECT * From gard"
        strSelect = strSelect & " WHERE id_ky = @id_ky"

        cmd = New SqlCommand(strSelect, Conn)
        cmd.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky0.Text
        DataAdapter = New SqlDataAdapter(cmd)
        DataSet = New DataSet()
        DataAdapter.Fill(DataSet, "gard1")
        Conn.Close()

        Dim total As Decimal

        Dim ac1_code As String
        Dim ac1_name As String
        Dim ac2_code As String
        Dim ac2_name As String
        ' The sign of fs_total chooses the account pair. A positive total uses edahat_16 and
        ' edahat_17, a negative total uses edahat_14 and edahat_15, and zero stops with a message
        ' before anything is written. The comparisons rely on VB converting the text to a number.
        If DataSet.Tables("gard1").Rows(0)("fs_total").ToString > 0 Then
            total = DataSet.Tables("gard1").Rows(0)("fs_total").ToString
            ac1_code = DLookup2("edahat_16", "edahat")
            ac1_name = DLookup("ac_name", "acounts", "ac_code='" & ac1_code & "'")
            ac2_code = DLookup2("edahat_17", "edahat")
            ac2_name = DLookup("ac_name", "acounts", "ac_code='" & ac2_code & "'")
        ElseIf DataSet.Tables("gard1").Rows(0)("fs_total").ToString < 0 Then
            ' Negative totals are flipped so the posted amount is positive. An fs_total of -250
            ' gives a total of 250 with the edahat_14/15 accounts, so the debit and credit sides,
            ' not the sign, carry the direction.
            total = "-1" * DataSet.Tables("gard1").Rows(0)("fs_total").ToString
            ac1_code = DLookup2("edahat_14", "edahat")
            ac1_name = DLookup("ac_name", "acounts", "ac_code='" & ac1_code & "'")
            ac2_code = DLookup2("edahat_15", "edahat")
            ac2_name = DLookup("ac_name", "acounts", "ac_code='" & ac2_code & "'")
        Else
            msgbox_f0("هذا السند لا يحتوي على قيمة ")
            Exit Sub
        End If

        'ترقيم تلقائي لرقم السند
        maxid_gornal()

        Try
            Dim insert12 As String
            insert12 = "INSERT INTO gornal (gor_id,gor_date,gor_time,gor_kind,gor_ref,gor_memo,total_ac_maden,total_ac_dayen,aprove,user_add,date_add,Branch_Id,id_ky,yr,lok,s_kind,s_id_ky)values (@gor_id,@gor_date,@gor_time,@gor_kind,@gor_ref,@gor_memo,@total_ac_maden,@total_ac_dayen,@aprove,@user_add,@date_add,@Branch_Id,@id_ky,@yr,@lok,@s_kind,@s_id_ky)"
            Dim comm12 As New SqlCommand(insert12, Conn)

            ' The connection was closed after the read, so it is reopened here and a transaction
            ' is started. Every later command is bound to tr, so the header, both lines and the
            ' gard update are applied as one unit.
            Conn.Open()
            Dim tr As SqlTransaction = Conn.BeginTransaction()
            comm12.Transaction = tr
            ' maxid_gornal_nom, read after the earlier maxid_gornal call, is reused as gor_id for
            ' the header, both lines and the gard link.
            comm12.Parameters.Add("@gor_id", SqlDbType.Int).Value = maxid_gornal_nom
            comm12.Parameters.Add("@gor_date", SqlDbType.Date).Value = DataSet.Tables("gard1").Rows(0)("fs_date").ToString
            comm12.Parameters.Add("@gor_time", SqlDbType.Time).Value = DataSet.Tables("gard1").Rows(0)("fs_time").ToString
            comm12.Parameters.Add("@gor_kind", SqlDbType.NVarChar).Value = "قيد مرحل من السندات"
            comm12.Parameters.Add("@gor_ref", SqlDbType.NVarChar).Value = DataSet.Tables("gard1").Rows(0)("fs_code").ToString
            comm12.Parameters.Add("@gor_memo", SqlDbType.NVarChar).Value = "قيد مرحل من كشف جرد رقم   : " & DataSet.Tables("gard1").Rows(0)("fs_code").ToString & " لعام : " & Year(DataSet.Tables(0).Rows(0)("fs_date").ToString)

            ' The debit and credit totals are both set to total. This matches the single debit
            ' line and single credit line inserted below, so the entry balances.
            comm12.Parameters.Add("@total_ac_maden", SqlDbType.Decimal).Value = total
            comm12.Parameters.Add("@total_ac_dayen", SqlDbType.Decimal).Value = total

            comm12.Parameters.Add("@aprove", SqlDbType.NVarChar).Value = "قيد معتمد"

            comm12.Parameters.Add("@user_add", SqlDbType.NVarChar).Value = My.Settings.user_in
            comm12.Parameters.Add("@date_add", SqlDbType.DateTime).Value = DateTime.Now
            comm12.Parameters.Add("@Branch_Id", SqlDbType.Int).Value = DataSet.Tables("gard1").Rows(0)("Branch_Id").ToString
            ' Builds a composite journal key from the number, the branch and the year of fs_date.
            ' Journal 57 in branch 3 becomes "57-3-" followed by that year. The key is stored on
            ' the header, on each line and back on gard.
            id_ky_in = maxid_gornal_nom & "-" & DataSet.Tables("gard1").Rows(0)("Branch_Id").ToString & "-" & Year(DataSet.Tables("gard1").Rows(0)("fs_date").ToString)

            comm12.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky_in
            comm12.Parameters.Add("@yr", SqlDbType.NVarChar).Value = Year(DataSet.Tables("gard1").Rows(0)("fs_date").ToString)
            ' Setting lok to True, together with s_kind and s_id_ky, marks the entry as locked and
            ' links it back to its source sheet.
            comm12.Parameters.Add("@lok", SqlDbType.Bit).Value = True
            comm12.Parameters.Add("@s_kind", SqlDbType.NVarChar).Value = "جرد افتتاحي بضاعة"
            comm12.Parameters.Add("@s_id_ky", SqlDbType.NVarChar).Value = DataSet.Tables("gard1").Rows(0)("id_ky").ToString
            ' ExecuteNonQuery's row count converts to Boolean. The lines, the gard update and the
            ' commit run only when the header insert affected a row.
            If comm12.ExecuteNonQuery Then

                Dim insert1 As String
                insert1 = "INSERT INTO sub_gornal (gor_id,ac_code,ac_name,ac_maden,ac_dayen,ac_memo,id_ky)values (@gor_id,@ac_code,@ac_name,@ac_maden,@ac_dayen,@ac_memo,@id_ky)"
                Dim comm1 As New SqlCommand(insert1, Conn, tr)

                comm1.Parameters.Add("@gor_id", SqlDbType.Int).Value = maxid_gornal_nom
                comm1.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = ac1_code
                comm1.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = ac1_name

                ' The first line debits ac1 by the full total with zero credit.
                comm1.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = total
                comm1.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = 0
                comm1.Parameters.Add("@ac_memo", SqlDbType.NVarChar).Value = "قيد مرحل من كشف جرد رقم   : " & DataSet.Tables("gard1").Rows(0)("fs_code").ToString
                comm1.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky_in
                comm1.ExecuteNonQuery()


                Dim insert2 As String
                insert2 = "INSERT INTO sub_gornal (gor_id,ac_code,ac_name,ac_maden,ac_dayen,ac_memo,id_ky)values (@gor_id,@ac_code,@ac_name,@ac_maden,@ac_dayen,@ac_memo,@id_ky)"
                Dim comm2 As New SqlCommand(insert2, Conn, tr)


                comm2.Parameters.Add("@gor_id", SqlDbType.Int).Value = maxid_gornal_nom
                comm2.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = ac2_code
                comm2.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = ac2_name

                ' The second line credits ac2 by the same total, balancing the first line.
                comm2.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = 0
                comm2.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = total
                comm2.Parameters.Add("@ac_memo", SqlDbType.NVarChar).Value = "قيد مرحل من كشف جرد رقم   : " & DataSet.Tables("gard1").Rows(0)("fs_code").ToString
                comm2.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky_in
                comm2.ExecuteNonQuery()

                ''''''''''''''''''''''    تحديث رقم القيد في السندات '''''''''''
                Dim cmd_s As New SqlCommand
                cmd_s.Connection = Conn
                cmd_s.Transaction = tr
                cmd_s.CommandType = CommandType.Text
                ' Stores the journal number and composite key on the source sheet and sets lok.
                ' This runs inside the same transaction, so the link is committed only together
                ' with the entry.
                cmd_s.CommandText = "UPDATE gard SET gor_id=@gor_id,gor_id_ky=@gor_id_ky,lok='True' WHERE id_ky=@id_ky"
                cmd_s.Parameters.Add("@gor_id", SqlDbType.NVarChar).Value = CStr(maxid_gornal_nom)
                cmd_s.Parameters.Add("@gor_id_ky", SqlDbType.NVarChar).Value = id_ky_in
                cmd_s.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = DataSet.Tables("gard1").Rows(0)("id_ky").ToString
                cmd_s.ExecuteNonQuery()
                ' The commit makes all four writes permanent together, and the success message is
                ' shown only after it.
                tr.Commit()
                Conn.Close()
                msgbox_save2n("تم ترحيل القيد بنجاح ")
            End If
            Conn.Close()

        Catch ex As Exception
            ' Any failure inside the block shows a generic message and closes the connection.
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Copies the picker's displayed text into date_from2 on every change.
    ''' </summary>
    Private Sub DTP12_ValueChanged(sender As Object, e As EventArgs) Handles DTP12.ValueChanged
        date_from2.Text = DTP12.Text
    End Sub

    ''' <summary>
    ''' Copies the picker's displayed text into date_to2 on every change.
    ''' </summary>
    Private Sub DTP22_ValueChanged(sender As Object, e As EventArgs) Handles DTP22.ValueChanged
        date_to2.Text = DTP22.Text
    End Sub

End Class
