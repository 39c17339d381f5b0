''' <summary>
''' Adds or edits a store (table stors) for props' stores page, in the way ad_units does for a
''' unit. A new store also gets its opening rows through props.add_s_to_k.
''' </summary>
Public Class ad_stors

    ''' <summary>
    ''' The proposed id for a new store is the highest stor_id plus one, written into stor_id; if
    ''' the query fails the connection is closed and the box keeps its text.
    ''' </summary>
    Sub maxid_id()
        Try
            Dim sql As String = "SELECT max(stor_id) as id FROM stors"
            Dim sqlCmd As New SqlClient.SqlCommand(sql, Conn)
            Conn.Open()
            Dim reader As SqlClient.SqlDataReader = sqlCmd.ExecuteReader
            reader.Read()
            stor_id.Text = NZ(reader("id")) + 1
            reader.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Val gives 0 for a blank or non-numeric id, so the one message covers a missing name as
        ' well as a missing or zero id.
        If String.IsNullOrEmpty(stor_name.Text) Or Val(stor_id.Text) = 0 Then
            msgbox_f0("لا يمكن ترك اسم المخزن / الفرع فارغا ")
        Else
            ' hala selects the mode: "new" inserts and "edit" updates; any other text saves
            ' nothing but still reaches the list refresh below.
            If hala.Text = "new" Then
                Try
                    Dim sqlcmd As New SqlClient.SqlCommand("INSERT INTO stors (stor_id,stor_name)values (@stor_id,@stor_name)", Conn)
                    sqlcmd.Parameters.Add("@stor_id", SqlDbType.Int).Value = Val(stor_id.Text)
                    sqlcmd.Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = stor_name.Text
                    Conn.Open()
                    ' i is the number of rows inserted, so the success message shows only when the
                    ' row went in.
                    Dim i As Integer = sqlcmd.ExecuteNonQuery()
                    If i <> 0 Then msgbox_save2n("تم الحفظ  بنجاح ")
                    Conn.Close()
                    ' The store list refresh and add_s_to_k run only after the insert succeeded
                    ' and the connection was closed.
                    props.stors_list_fill()
                    props.add_s_to_k()
                    Me.Close()
                Catch ex As Exception
                    msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                    Conn.Close()
                End Try
            ElseIf hala.Text = "edit" Then
                Try
                    ' The row is matched on oto rather than stor_id, so an edit can change the
                    ' store's id itself.
                    Dim command As New SqlClient.SqlCommand("UPDATE stors SET stor_id=@stor_id,stor_name=@stor_name WHERE oto=@oto", Conn)
                    command.Parameters.Add("@stor_id", SqlDbType.Int).Value = Val(stor_id.Text)
                    command.Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = stor_name.Text
                    command.Parameters.AddWithValue("@oto", oto.Text)
                    Conn.Open()
                    command.ExecuteNonQuery()
                    Conn.Close()
                    msgbox_save2n("تم التعديل بنجاح  ")
                    Me.Close()
                Catch ex As Exception
                    msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                    Conn.Close()
                End Try
            End If
            ' This runs after either branch, including after a failed save.
            props.stors_list_fill()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
