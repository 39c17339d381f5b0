Imports System.Data.SqlClient
Public Class edarat

    Private Sub KINDS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Reports OK to whichever code showed this form as a dialog, then closes and disposes it.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Suggests the next number by reading the largest e_nom and putting one more into the e_nom
    ''' box. For example, a largest value of 41 gives 42. It opens and closes the shared Conn
    ''' itself. On any error it only closes Conn and leaves the box unchanged.
    ''' </summary>
    Sub maxid_id()
        Try
            Dim sqlid As String
            ' Converting to INT makes the maximum numeric rather than textual, so 10 ranks above
            ' 9.
            sqlid = "SELECT max(CONVERT(INT, e_nom)) as id FROM edarat"
            Dim cmdSQID As New SqlCommand(sqlid, Conn)
            Conn.Open()
            Dim dr As SqlDataReader
            dr = cmdSQID.ExecuteReader
            dr.Read()

            e_nom.Text = NZ(dr("id")) + 1
            dr.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()

        End Try

    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' hala.Text picks the mode. "new" inserts a row, and "edit" updates the row keyed by
        ' e_oto. Any other value writes nothing but still refreshes the list below.
        If hala.Text = "new" Then
            Try

                Dim sql As String
                sql = "INSERT INTO edarat (e_nom,e_name)values (@e_nom,@e_name)"
                Dim cmd As New SqlCommand(sql, Conn)
                cmd.Parameters.Add("@e_nom", SqlDbType.NVarChar).Value = e_nom.Text
                cmd.Parameters.Add("@e_name", SqlDbType.NVarChar).Value = e_name.Text

                Conn.Open()
                Dim num As Integer
                num = cmd.ExecuteNonQuery
                ' A nonzero affected-row count converts to True. The success message therefore
                ' appears only when a row was written, but the form closes either way.
                If num Then
                    msgbox_save2n("تم الحفظ  بنجاح ")
                End If
                Conn.Close()
                Me.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()

            End Try
        ElseIf hala.Text = "edit" Then
            Try
                Dim sql As String
                ' The row is found by e_oto, so both e_nom and e_name can be changed here.
                sql = "UPDATE edarat SET e_nom=@e_nom,e_name=@e_name WHERE e_oto=@e_oto "
                Dim cmd As New SqlCommand(sql, Conn)
                cmd.Parameters.Add("@e_nom", SqlDbType.NVarChar).Value = e_nom.Text
                cmd.Parameters.Add("@e_name", SqlDbType.NVarChar).Value = e_name.Text

                cmd.Parameters.Add("@e_oto", SqlDbType.NVarChar).Value = e_oto.Text

                Conn.Open()

                Dim num As Integer
                num = cmd.ExecuteNonQuery
                If num Then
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
        ' Runs after either branch, whether or not the save succeeded.
        props.edarat_list_fill()

    End Sub

    Private Sub e_nom_KeyPress(sender As Object, e As KeyPressEventArgs) Handles e_nom.KeyPress
        ' Keystrokes other than digits and Backspace are dropped before they reach the box.
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub
End Class
