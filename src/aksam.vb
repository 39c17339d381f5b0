' A dialog form that adds or edits a row of the aksam table through the shared Conn connection.
' The hala text picks the mode: "new" inserts, "edit" updates the row whose k_oto matches, and any
' other value writes nothing. In every case the list is refilled afterwards. maxid_id proposes the
' next k_nom as the largest numeric k_nom plus one.
Imports System.Data.SqlClient
Imports Microsoft.Win32

Public Class aksam
    Private Sub KINDS_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Setting OK before closing lets a caller that opened the form with ShowDialog see that
        ' this button was used.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
        MyBase.Dispose()
    End Sub

    Sub maxid_id()
        Try
            ' k_nom is cast to INT in SQL, so any stored non-numeric k_nom makes the query throw,
            ' and the catch leaves the textbox unchanged; rows 3, 7 and 12 give 13.
            Dim sql As String = "SELECT max(CONVERT(INT, k_nom)) as id FROM aksam"
            Dim sqlCmd As New SqlCommand(sql, Conn)
            Conn.Open()
            Dim reader As SqlDataReader = sqlCmd.ExecuteReader
            reader.Read()
            ' MAX returns NULL on an empty table, which is why the value goes through NZ before
            ' the +1.
            k_nom.Text = NZ(reader("id")) + 1
            reader.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If hala.Text = "new" Then
            Try
                Dim strSQL As String = "INSERT INTO aksam (k_nom,k_name,ext)values (@k_nom,@k_name,@ext)"
                Dim cmd As New SqlCommand(strSQL, Conn)

                cmd.Parameters.Add("@k_nom", SqlDbType.NVarChar).Value = Me.k_nom.Text
                cmd.Parameters.Add("@k_name", SqlDbType.NVarChar).Value = Me.k_name.Text
                cmd.Parameters.Add("@ext", SqlDbType.NVarChar).Value = Me.ext.Text
                Conn.Open()
                ' ExecuteNonQuery returns the affected row count, so the message shows only when a
                ' nonzero count is returned.
                If cmd.ExecuteNonQuery Then
                    Call msgbox_save2n("تم الحفظ  بنجاح ")
                End If
                Conn.Close()
                ' An exception skips this Close, keeping the form open so the input can be
                ' corrected.
                Me.Close()
            Catch ex As Exception
                Call msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        ElseIf hala.Text = "edit" Then
            Try
                Dim strSQL As String = "UPDATE aksam SET k_nom=@k_nom,k_name=@k_name,ext=@ext WHERE k_oto=@k_oto "
                Dim cmd As New SqlCommand(strSQL, Conn)

                cmd.Parameters.Add("@k_nom", SqlDbType.NVarChar).Value = k_nom.Text
                cmd.Parameters.Add("@k_name", SqlDbType.NVarChar).Value = k_name.Text
                cmd.Parameters.Add("@ext", SqlDbType.NVarChar).Value = ext.Text
                ' k_oto, not k_nom, selects the row, so k_nom itself can be changed by an edit.
                cmd.Parameters.Add("@k_oto", SqlDbType.NVarChar).Value = k_oto.Text
                Conn.Open()
                If cmd.ExecuteNonQuery Then
                    Call msgbox_save2n("تم التعديل  بنجاح ")
                    Conn.Close()
                End If
                Conn.Close()
                Me.Close()
            Catch ex As Exception
                Call msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        End If
        ' Runs after success, failure or an unknown mode alike.
        props.aksam_list_fill()
    End Sub


    Private Sub k_nom_KeyPress(sender As Object, e As KeyPressEventArgs) Handles k_nom.KeyPress
        ' Only digits and Backspace get through.
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = ControlChars.Back Then
            e.Handled = True
        End If
    End Sub
End Class
