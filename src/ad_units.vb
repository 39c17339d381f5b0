' Form that saves one unit name, adding a new row to units or renaming an existing one. The text
' of hala picks the mode, and the form's shared Conn connection runs the command. After saving,
' the form shows a message, closes itself and then reloads the unit list held by props.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Public Class ad_units
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click


        ' A name of only spaces is treated as empty by this check.
        If String.IsNullOrWhiteSpace(unit_name.Text) Then
            msgbox_f0("لا يمكن ترك اسم المخزن / الفرع فارغا ")
        Else
            ' "new" inserts and "edit" updates; any other text runs neither branch but still
            ' reloads the list below.
            If hala.Text = "new" Then

                Try
                    Dim sqlquery As String
                    sqlquery = ("INSERT INTO units (unit_name)values (@unit_name)")
                    Dim sqlcmd As New SqlCommand(sqlquery, Conn)
                    ' Both the success path and the catch close Conn again, so the shared
                    ' connection is not left open.
                    Call Conn.Open()
                    sqlcmd.Parameters.Add("@unit_name", SqlDbType.NVarChar).Value = unit_name.Text


                    ' i is the number of affected rows, so the success message shows only when a
                    ' row was inserted.
                    Dim i As Integer = sqlcmd.ExecuteNonQuery()
                    If i <> 0 Then msgbox_save2n("تم الحفظ  بنجاح ")
                    Conn.Close()
                    Me.Close()


                Catch ex As Exception
                    msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                    Conn.Close()
                End Try

            ElseIf hala.Text = "edit" Then

                Try
                    Dim command As New SqlCommand
                    command.Connection = Conn
                    command.CommandType = CommandType.Text
                    command.CommandText = "UPDATE units SET unit_name=@unit_name WHERE oto=@oto"
                    command.Parameters.Add("@unit_name", SqlDbType.NVarChar).Value = unit_name.Text
                    ' The row count is not checked here, so the message shows whenever the update
                    ' raises no exception.
                    command.Parameters.AddWithValue("@oto", oto.Text)
                    Call Conn.Open()
                    command.ExecuteNonQuery()
                    Conn.Close()
                    msgbox_save2n("تم التعديل بنجاح  ")
                    Me.Close()

                Catch ex As Exception
                    msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                    Conn.Close()
                End Try


            End If

            ' This runs after either branch, even after an error, so the list reloads when nothing
            ' was saved.
            props.units_list_fill()

        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Me.Close()

    End Sub

    Private Sub ad_units_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
