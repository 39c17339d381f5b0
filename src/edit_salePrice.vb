''' <summary>
''' Bulk edit of the estimated values (k_unit_price1) of item units. A changed value is saved
''' with today's valuation date (tak_date); the percentage sets the value from the purchase price.
''' </summary>
Public Class edit_salePrice
    ''' <summary>
    ''' The set starts with no tables, which lets the percentage and save buttons detect that no
    ''' search has run yet.
    ''' </summary>
    Dim DSet1 As New DataSet

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Try
            ' An empty search box matches every unit whose name or code is not null.
            Dim cmd As New SqlClient.SqlCommand("SELECT u.oto, u.k_code, k.k_name, u.k_unit_name, u.k_uint_puy, u.k_unit_price1, u.tak_date FROM kinds_units u INNER JOIN kinds k ON k.k_code=u.k_code WHERE k.k_name like '%' + @s1 + '%' or u.k_code like '%' + @s1 + '%' ORDER BY u.k_code, u.k_unit_nom", Conn)
            cmd.Parameters.AddWithValue("@s1", s1.Text)
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            ' A fresh set per search drops any unsaved edits from the previous one.
            DSet1 = New DataSet
            da.Fill(DSet1, "ku")
            dg.DataSource = DSet1.Tables("ku")
            dg.Columns("tak_date").DefaultCellStyle.Format = "dd/MM/yyyy"
        Catch ex As Exception
            Conn.Close()
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If DSet1.Tables.Count = 0 Then Exit Sub
        ' For example a purchase price of 80 and 25 % give 100.
        For Each r As DataRow In DSet1.Tables("ku").Rows
            ' Val turns non-numeric text into 0, so a blank percentage sets the value to the
            ' purchase price.
            r("k_unit_price1") = Math.Round(Val(NZ(r("k_uint_puy")).ToString) * (1 + Val(nesba.Text) / 100), 2)
        Next
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If DSet1.Tables.Count = 0 Then Exit Sub
        ' Commits the cell still being edited into its DataRow so that it counts as Modified.
        dg.EndEdit()
        Dim n As Integer = 0
        Try
            Conn.Open()
            For Each r As DataRow In DSet1.Tables("ku").Rows
                ' Only edited rows are written; rows in any other state are skipped.
                If r.RowState = DataRowState.Modified Then
                    Dim cmd As New SqlClient.SqlCommand("UPDATE kinds_units SET k_unit_price1=@k_unit_price1, tak_date=@tak_date WHERE oto=@oto", Conn)
                    cmd.Parameters.Add("@k_unit_price1", SqlDbType.Decimal).Value = Val(NZ(r("k_unit_price1")).ToString)
                    cmd.Parameters.Add("@tak_date", SqlDbType.Date).Value = Date.Today
                    cmd.Parameters.Add("@oto", SqlDbType.Int).Value = r("oto")
                    cmd.ExecuteNonQuery()
                    ' Mirrors the saved date into the row so the grid shows it.
                    r("tak_date") = Date.Today
                    n += 1
                End If
            Next
            Conn.Close()
            ' This is reached only when every update succeeds; after a failure the rows stay
            ' Modified and the next save sends them all again.
            DSet1.Tables("ku").AcceptChanges()
            ' The message appears only when at least one row was saved.
            If n > 0 Then msgbox_save2n("تم التعديل بنجاح  ")
        Catch ex As Exception
            Conn.Close()
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
        End Try
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub
End Class
