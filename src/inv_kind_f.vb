''' <summary>
''' The print layouts of the vouchers (table inv_kind): each layout name k_name belongs to a
''' voucher kind, and user21 offers the names of each kind in its combos. The code prints by
''' these names (f_sale.LineSavingAndPrinting.vb:300, f_purch.DialogsAndPickers.vb:30,
''' f_talab.PrintingAndOpening.vb:127).
''' </summary>
Public Class inv_kind_f

    Private Sub inv_kind_f_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inv_kind_list_fill()
    End Sub

    ''' <summary>
    ''' Rebuilds the list from inv_kind, giving each row three subitems in the order oto, kind,
    ''' k_name; SelectedIndexChanged reads them back by those positions. If the read fails, the
    ''' error is swallowed and the list stays empty.
    ''' </summary>
    Sub inv_kind_list_fill()
        ListView1.Items.Clear()
        Try
            ' Sorting by kind and then k_name keeps the layouts of each voucher kind together in
            ' the list.
            Dim da As New SqlClient.SqlDataAdapter("SELECT oto, kind, k_name FROM inv_kind order by kind, k_name", Conn)
            Dim ds As New DataSet
            Conn.Open()
            da.Fill(ds, "Table")
            Conn.Close()
            For X As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ' In VB, str(2) declares three slots (0 to 2), one for each selected column.
                Dim str(2) As String
                For c As Integer = 0 To 2
                    str(c) = ds.Tables(0).Rows(X)(c).ToString
                Next
                ListView1.Items.Add(New ListViewItem(str))
            Next
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ListView1.SelectedIndexChanged
        If ListView1.SelectedItems.Count > 0 Then
            ' Copying the selected row's oto into the form makes the next save an update of that
            ' row instead of an insert.
            oto.Text = ListView1.SelectedItems(0).SubItems(0).Text
            kind.Text = ListView1.SelectedItems(0).SubItems(1).Text
            k_name.Text = ListView1.SelectedItems(0).SubItems(2).Text
        End If
    End Sub

    ' New: an empty oto makes the next save an insert.
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        ' Clearing oto is what makes the next save an insert, and clearing the list selection
        ' keeps SelectedIndexChanged from filling the fields again.
        oto.Text = "" : k_name.Text = "" : kind.SelectedIndex = -1
        ListView1.SelectedItems.Clear()
        k_name.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        If kind.Text = "" Or k_name.Text.Trim = "" Then
            msgbox_f0("يرجى اختيار نوع السند وكتابة اسم النموذج")
            Exit Sub
        End If
        Try
            Dim cmd As SqlClient.SqlCommand
            ' An empty oto inserts a new row; any other value updates the row whose key is
            ' Val(oto.Text), so "12" updates row 12.
            If oto.Text = "" Then
                cmd = New SqlClient.SqlCommand("INSERT INTO inv_kind (k_name,kind) values (@k_name,@kind)", Conn)
            Else
                cmd = New SqlClient.SqlCommand("UPDATE inv_kind SET k_name=@k_name,kind=@kind WHERE oto=@oto", Conn)
                cmd.Parameters.Add("@oto", SqlDbType.Int).Value = Val(oto.Text)
            End If
            cmd.Parameters.Add("@k_name", SqlDbType.NVarChar).Value = k_name.Text.Trim
            cmd.Parameters.Add("@kind", SqlDbType.NVarChar).Value = kind.Text
            Conn.Open()
            ' ExecuteNonQuery returns the affected row count, and it is converted to Boolean here.
            ' An update whose oto no longer matches a row affects 0 rows, so no success message is
            ' shown.
            If cmd.ExecuteNonQuery Then msgbox_save2n("تم الحفظ  بنجاح ")
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
        ' The list is reloaded after both success and failure. After an insert, oto is still
        ' empty, so saving again adds another row unless a list row is picked first.
        inv_kind_list_fill()
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        If oto.Text = "" Then
            msgbox_f0("يرجى اختيار نموذج للحذف")
            Exit Sub
        End If
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        ' Only a Yes answer in the shared confirmation dialog continues; any other answer leaves
        ' the row untouched.
        If msgbox_3.DialogResult <> DialogResult.Yes Then Exit Sub
        Try
            Dim cmd As New SqlClient.SqlCommand("DELETE FROM inv_kind WHERE oto=@oto", Conn)
            cmd.Parameters.Add("@oto", SqlDbType.Int).Value = Val(oto.Text)
            Conn.Open()
            cmd.ExecuteNonQuery()
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
        ' The fields are cleared even if the delete failed; the kind combo keeps its value.
        oto.Text = "" : k_name.Text = ""
        inv_kind_list_fill()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
