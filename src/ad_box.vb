' Adds a new box account or renames an existing one in the acounts table, using the shared
' connection Conn. The mode field hala chooses the path. When the form loads in new mode, it reads
' the next box code from the database. The save button first rejects any name already in acounts.
' It then either inserts a full account row under the parent code read from edahat, or updates
' only ac_name for the row whose id_nom is in oto. Each database step opens Conn and closes it
' again, also in its error handler, so Conn is closed before the next Open.
Imports System.Data.SqlClient
Public Class ad_box
    ''' <summary>
    ''' Saves the form in the mode named by hala.Text; any value other than "new" or "edit" passes
    ''' validation and then does nothing.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If String.IsNullOrEmpty(box_name.Text) Then
            msgbox_f0("لا يمكن ترك اسم الصندوق فارغا ")
        Else
            Try
                ' The name is matched against every account, not just boxes, with single quotes
                ' doubled. The check runs in both modes, so an edit only goes ahead when the new
                ' name matches no account. If the lookup throws, the empty Catch skips the check
                ' and saving continues.
                If Not String.IsNullOrEmpty(DLookup("ac_name", "acounts", "ac_name='" & box_name.Text.Replace("'", "''") & "'")) Then
                    msgbox_f0("هذا الصندوق مسجل من قبل")
                    Exit Sub
                End If
            Catch
            End Try

            If hala.Text = "new" Then
                Try
                    ' Every column other than code, name, kind and parent gets a fixed default.
                    Dim str As String = "INSERT INTO acounts (ac_kind,ac_code,AccID,ac_name,ac_grop,ac_maden,ac_dayen,ac_r_date,ac_adress,ac_mobil,ac_memo,ac_khasm,ac_stop,Public_ac,showintelphon,wakel_sh_mobile,masool_mobile,sms_mobile,iid,tot,ParAcc,ParDes,Final,AccLevel,Recordable,printable,Acctype,TabAccID,Notes,pic,tak,tax,place,tax_nom)values (@ac_kind,@ac_code,@AccID,@ac_name,@ac_grop,@ac_maden,@ac_dayen,@ac_r_date,@ac_adress,@ac_mobil,@ac_memo,@ac_khasm,@ac_stop,@Public_ac,@showintelphon,@wakel_sh_mobile,@masool_mobile,@sms_mobile,@iid,@tot,@ParAcc,@ParDes,@Final,@AccLevel,@Recordable,@printable,@Acctype,@TabAccID,@Notes,@pic,@tak,@tax,@place,@tax_nom)"
                    Dim memberCommand As New SqlCommand(str, Conn)
                    memberCommand.Parameters.Add("@ac_kind", SqlDbType.NVarChar).Value = "صندوق"
                    memberCommand.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = ac_code.Text
                    ' The same code text is stored in both ac_code and AccID.
                    memberCommand.Parameters.Add("@AccID", SqlDbType.NVarChar).Value = ac_code.Text
                    memberCommand.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = box_name.Text
                    memberCommand.Parameters.Add("@ac_grop", SqlDbType.NVarChar).Value = ""
                    memberCommand.Parameters.Add("@ac_maden", SqlDbType.Int).Value = 0
                    memberCommand.Parameters.Add("@ac_dayen", SqlDbType.Int).Value = 0
                    memberCommand.Parameters.Add("@ac_r_date", SqlDbType.Date).Value = Date.Today
                    memberCommand.Parameters.Add("@ac_adress", SqlDbType.NVarChar).Value = ""
                    memberCommand.Parameters.Add("@ac_mobil", SqlDbType.NVarChar).Value = ""
                    memberCommand.Parameters.Add("@ac_memo", SqlDbType.NVarChar).Value = ""
                    memberCommand.Parameters.Add("@ac_khasm", SqlDbType.Decimal).Value = 0
                    memberCommand.Parameters.Add("@ac_stop", SqlDbType.Bit).Value = False
                    memberCommand.Parameters.Add("@Public_ac", SqlDbType.Bit).Value = True
                    memberCommand.Parameters.Add("@wakel_sh_mobile", SqlDbType.NVarChar).Value = ""
                    memberCommand.Parameters.Add("@masool_mobile", SqlDbType.NVarChar).Value = ""
                    memberCommand.Parameters.Add("@sms_mobile", SqlDbType.NVarChar).Value = ""
                    memberCommand.Parameters.Add("@showintelphon", SqlDbType.Bit).Value = False
                    memberCommand.Parameters.Add("@iid", SqlDbType.NVarChar).Value = ""
                    ' tot joins code and name with a colon, so code 8 and name Main give "8:Main".
                    memberCommand.Parameters.Add("@tot", SqlDbType.NVarChar).Value = ac_code.Text & ":" & box_name.Text
                    ' The parent account code comes from column a04 of edahat, and the parent's
                    ' name is then looked up by that code for ParDes.
                    Dim parid As String = DLookup2("a04", "edahat")
                    Dim par As String = DLookup("ac_name", "acounts", "ac_code='" & parid & "'")
                    memberCommand.Parameters.Add("@ParAcc", SqlDbType.NVarChar).Value = parid
                    memberCommand.Parameters.Add("@ParDes", SqlDbType.NVarChar).Value = par
                    memberCommand.Parameters.Add("@Final", SqlDbType.Int).Value = 1
                    ' The new box sits one level under its parent: a parent at AccLevel 3 gives 4.
                    memberCommand.Parameters.Add("@AccLevel", SqlDbType.Int).Value = DLookup("AccLevel", "acounts", "ac_code='" & parid & "'") + 1
                    memberCommand.Parameters.Add("@Recordable", SqlDbType.Bit).Value = "True"
                    memberCommand.Parameters.Add("@printable", SqlDbType.Bit).Value = "True"
                    memberCommand.Parameters.Add("@Acctype", SqlDbType.Int).Value = 2
                    memberCommand.Parameters.Add("@TabAccID", SqlDbType.Int).Value = 1
                    memberCommand.Parameters.Add("@Notes", SqlDbType.NVarChar).Value = ""
                    memberCommand.Parameters.Add("@pic", SqlDbType.Int).Value = 1
                    memberCommand.Parameters.Add("@tak", SqlDbType.Bit).Value = "False"
                    memberCommand.Parameters.Add("@tax", SqlDbType.Bit).Value = "False"
                    memberCommand.Parameters.Add("@place", SqlDbType.NVarChar).Value = ""
                    memberCommand.Parameters.Add("@tax_nom", SqlDbType.NVarChar).Value = ""

                    Conn.Open()
                    ' ExecuteNonQuery returns the number of rows affected. Any nonzero count
                    ' counts as True, so the message shows only when a row was inserted. The form
                    ' closes either way.
                    If memberCommand.ExecuteNonQuery() Then
                        msgbox_save2n("تم الحفظ  بنجاح ")
                    End If
                    Conn.Close()
                    Me.Close()
                Catch ex As Exception
                    msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                    ' Closing here lets the next attempt open Conn again, because opening an
                    ' already open SqlConnection throws.
                    Conn.Close()
                End Try
            ElseIf hala.Text = "edit" Then
                Try
                    Dim komd As New SqlCommand
                    komd.Connection = Conn
                    komd.CommandType = CommandType.Text
                    ' Only ac_name changes. Code, parent and every other column keep their stored
                    ' values.
                    komd.CommandText = "UPDATE acounts SET ac_name=@ac_name WHERE id_nom=@id_nom"
                    komd.Parameters.AddWithValue("@ac_name", box_name.Text)
                    komd.Parameters.AddWithValue("@id_nom", oto.Text)
                    Conn.Open()
                    komd.ExecuteNonQuery()
                    Conn.Close()
                    msgbox_save2n("تم التعديل بنجاح  ")
                    Me.Close()
                Catch ex As Exception
                    msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                    Conn.Close()
                End Try
            End If
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills ac_code only for a new box whose code is still blank, so a code set before loading is
    ''' kept.
    ''' </summary>
    Private Sub ad_box_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A new box takes the next code of the boxes, as acounts.maxid_acounts numbers an account of a kind.
        If hala.Text <> "new" OrElse ac_code.Text <> "" Then Exit Sub
        Try
            ' Codes are converted to INT, so the largest is found numerically: if the highest box
            ' code is 7, the field shows 8. A code that cannot convert makes the query throw, and
            ' ac_code stays blank.
            Dim cmd As New SqlCommand("SELECT max(CONVERT(INT, ac_code)) FROM acounts WHERE ac_kind=@kind", Conn)
            cmd.Parameters.AddWithValue("@kind", "صندوق")
            Conn.Open()
            ac_code.Text = NZ(cmd.ExecuteScalar()) + 1
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Opens acount_in as a modal dialog with "box" in its frms field and its s1 field cleared.
    ''' Focus is set on s1 before the dialog is shown and again after it closes.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs)
        acount_in.frms.Text = "box"
        acount_in.s1.Text = ""
        acount_in.s1.Focus()
        acount_in.ShowDialog()
        acount_in.s1.Focus()
    End Sub
End Class
