' Form for adding or editing one row of the aspap table, choosing between the two by the text in
' hala ("new" or "edit"). On load it fills the main_sap combo box through Mod2. Button2 checks the
' inputs, runs a parameterized command on the shared Conn, then refreshes the aspap list and tree
' on props. Button1 closes the form with an OK result.
Imports System.Data.SqlClient
Public Class aspap

    Private Sub KINDS_Load(sender As Object, e As EventArgs) Handles Me.Load
        Mod2.ComboBoxData_non3(main_sap, "aspap", "main_sap", "main_sap")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Sets OK before closing, so a caller using ShowDialog reads OK.
        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
        Dispose()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Only kind and main_sap are required; sub_sap may be empty. Or evaluates both tests,
        ' without short-circuiting.
        If String.IsNullOrEmpty(kind.Text) Or String.IsNullOrEmpty(main_sap.Text) Then
            msgbox_f0("لا يمكن ترك السند أو النوع فارغ ")
        Else
            ' If hala holds anything other than "new" or "edit", nothing is written, but the
            ' refresh below still runs.
            If hala.Text = "new" Then
                Try
                    Dim sqlQuery As String = "INSERT INTO aspap (kind,main_sap,sub_sap)values (@kind,@main_sap,@sub_sap)"
                    Dim cmd As SqlCommand = New SqlCommand(sqlQuery, Conn)
                    cmd.Parameters.Add("@kind", SqlDbType.NVarChar).Value = kind.Text
                    cmd.Parameters.Add("@main_sap", SqlDbType.NVarChar).Value = main_sap.Text
                    cmd.Parameters.Add("@sub_sap", SqlDbType.NVarChar).Value = sub_sap.Text
                    ' Conn is shared, so it is closed on both the success and the error path;
                    ' otherwise the next Open on it would fail.
                    Conn.Open()

                    ' ExecuteNonQuery returns the affected row count. Any nonzero count converts
                    ' to True, so 0 rows skips the message, yet the form still closes.
                    If cmd.ExecuteNonQuery Then
                        msgbox_save2n("تم الحفظ  بنجاح ")
                    End If
                    Conn.Close()
                    Me.Close()
                Catch ex As Exception
                    msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                    Conn.Close()
                End Try
            Else
                If hala.Text = "edit" Then
                    Try
                        Dim sqlQuery As String = "UPDATE aspap SET kind=@kind,main_sap=@main_sap,sub_sap=@sub_sap WHERE oto=@oto "
                        Dim cmd As SqlCommand = New SqlCommand(sqlQuery, Conn)
                        cmd.Parameters.Add("@kind", SqlDbType.NVarChar).Value = kind.Text
                        cmd.Parameters.Add("@main_sap", SqlDbType.NVarChar).Value = main_sap.Text
                        cmd.Parameters.Add("@sub_sap", SqlDbType.NVarChar).Value = sub_sap.Text
                        cmd.Parameters.Add("@oto", SqlDbType.NVarChar).Value = k_oto.Text
                        Conn.Open()
                        ' An oto that matches no row updates 0 rows, so no success message is
                        ' shown.
                        If cmd.ExecuteNonQuery Then
                            msgbox_save2n("تم التعديل  بنجاح ")
                            Conn.Close()
                        End If
                        Conn.Close()
                        Me.Close()
                    Catch ex As Exception
                        msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                        Conn.Close()
                    End Try
                End If
            End If
            ' Runs after either branch, even when saving failed.
            props.aspap_list_fill()
            props.fill_aspap_tree()
        End If
    End Sub
End Class
