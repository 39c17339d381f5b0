''' <summary>
''' Employee card (table hikal). props sets hala to "new" or "edit" after Show; for an edit it
''' fills the boxes and k_oto, the row's key.
''' </summary>
Public Class emplo

    Private Sub emplo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The lists come from the departments and sections screens; a name typed in is kept too.
        ComboBoxData_non3(edara, "edarat", "e_name", "e_name")
        ComboBoxData_non3(kesm_name, "aksam", "k_name", "k_name")
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Sub maxid_id()
        Try
            ' u_nom is compared as a number, so "10" ranks above "9".
            Dim cmd As New SqlClient.SqlCommand("SELECT max(CONVERT(INT, u_nom)) as id FROM hikal", Conn)
            Conn.Open()
            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
            dr.Read()
            u_nom.Text = NZ(dr("id")) + 1
            dr.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        If u_nom.Text.Trim = "" Or u_name.Text.Trim = "" Then
            msgbox_f0("يرجى إدخال رقم الموظف واسمه")
            Exit Sub
        End If
        Dim sql As String
        If hala.Text = "edit" Then
            sql = "UPDATE hikal SET u_nom=@u_nom,emplo_name=@emplo_name,edara=@edara,kesm_name=@kesm_name,e_email=@e_email,jawal=@jawal WHERE k_oto=@k_oto"
        Else
            ' id_ky keys the employee's opening custody (sf_ohd.id_ky, ohd); the employee number serves.
            sql = "INSERT INTO hikal (u_nom,emplo_name,edara,kesm_name,e_email,jawal,id_ky) values (@u_nom,@emplo_name,@edara,@kesm_name,@e_email,@jawal,@u_nom)"
        End If
        Try
            Dim cmd As New SqlClient.SqlCommand(sql, Conn)
            cmd.Parameters.Add("@u_nom", SqlDbType.NVarChar).Value = u_nom.Text
            cmd.Parameters.Add("@emplo_name", SqlDbType.NVarChar).Value = u_name.Text
            cmd.Parameters.Add("@edara", SqlDbType.NVarChar).Value = edara.Text
            cmd.Parameters.Add("@kesm_name", SqlDbType.NVarChar).Value = kesm_name.Text
            cmd.Parameters.Add("@e_email", SqlDbType.NVarChar).Value = e_email.Text
            cmd.Parameters.Add("@jawal", SqlDbType.NVarChar).Value = jawal.Text
            If hala.Text = "edit" Then cmd.Parameters.Add("@k_oto", SqlDbType.Int).Value = Val(k_oto.Text)
            Conn.Open()
            If cmd.ExecuteNonQuery Then
                msgbox_save2n(If(hala.Text = "edit", "تم التعديل  بنجاح ", "تم الحفظ  بنجاح "))
            End If
            Conn.Close()
            Me.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
        props.emplo_list_fill()
        props.fill_hikal_tree()
    End Sub
End Class
