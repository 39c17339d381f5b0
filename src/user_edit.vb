''' <summary>
''' Changes the password of the user in user_d. user21 puts the signed-in user there and locks
''' the box, so only one's own password is changed, after the current one is given.
''' </summary>
Public Class user_edit

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        If new_p.Text = "" Or new_p.Text <> new_p2.Text Then
            msgbox_f0("كلمة المرور الجديدة غير مطابقة للتأكيد")
            Exit Sub
        End If
        Try
            Dim cmd As New SqlClient.SqlCommand("UPDATE users SET U_password=@new_p WHERE U_username=@U_username AND U_password=@old_p", Conn)
            cmd.Parameters.Add("@new_p", SqlDbType.NVarChar).Value = new_p.Text
            cmd.Parameters.Add("@U_username", SqlDbType.NVarChar).Value = user_d.Text
            cmd.Parameters.Add("@old_p", SqlDbType.NVarChar).Value = old_p.Text
            Conn.Open()
            Dim num As Integer = cmd.ExecuteNonQuery
            Conn.Close()
            ' No row changes when the current password is wrong.
            If num = 0 Then
                msgbox_f0("كلمة المرور الحالية غير صحيحة")
                Exit Sub
            End If
            msgbox_save2n("تم تعديل كلمة المرور بنجاح")
            old_p.Text = "" : new_p.Text = "" : new_p2.Text = ""
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub
End Class
