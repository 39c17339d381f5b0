''' <summary>
''' Account card for customers, suppliers and sales representatives. The hidden hala field picks
''' the mode ("new" or "edit"); in edit mode oto holds the id_nom of the row. acount_in opens it
''' with frm_in = "ac_in" and, after a save, gets the new account listed for picking.
''' </summary>
Public Class acounts

    ''' <summary>
    ''' Load only prepares a fresh card. When k_open already ran (hala is "edit") or ac_code was
    ''' filled before showing, the date and code are left as they are.
    ''' </summary>
    Private Sub acounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If hala.Text = "new" And ac_code.Text = "" Then
            ac_r_date.Text = Date.Today
            maxid_acounts()
        End If
    End Sub

    ''' <summary>
    ''' Next code of the kind: the highest code of that kind + 1, or the start number kept in prop
    ''' (acount1 customers, acount2 suppliers, acount3 sales representatives) + 1.
    ''' </summary>
    Sub maxid_acounts()
        ' Any failure here is swallowed, such as a code of this kind that CONVERT cannot turn into
        ' INT, or a connection error. ac_code then keeps its previous text, and the start-number
        ' check below still runs.
        Try
            Dim MyCommand As New SqlClient.SqlCommand("SELECT max(CONVERT(INT, ac_code)) as id FROM acounts where ac_kind=@kind", Conn)
            MyCommand.Parameters.AddWithValue("@kind", CStr(ac_kind.EditValue))
            Conn.Open()
            ' NZ turns the NULL that MAX returns over no rows into 0, so a kind with no accounts
            ' yields 1. With a highest code of 100005 this gives 100006.
            ac_code.Text = NZ(MyCommand.ExecuteScalar()) + 1
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
        ' A result of 1 means no account of this kind was found ("" means nothing was assigned),
        ' so numbering starts after the kind's base number in prop. With acount1 = 100000 the
        ' first customer gets 100001. An empty prop value passes through NZ and Val as 0 and gives
        ' 1. A kind other than the three listed keeps the 1.
        If ac_code.Text = "1" Or ac_code.Text = "" Then
            Select Case ac_kind.EditValue
                Case "عميل"
                    ac_code.Text = Val(NZ(DLookup2("acount1", "prop"))) + 1
                Case "مورد"
                    ac_code.Text = Val(NZ(DLookup2("acount2", "prop"))) + 1
                Case "مندوب مبيعات"
                    ac_code.Text = Val(NZ(DLookup2("acount3", "prop"))) + 1
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Only a new card is renumbered on a kind change. In edit mode the kind box is disabled and
    ''' the loaded code must stay.
    ''' </summary>
    Private Sub ac_kind_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ac_kind.SelectedIndexChanged
        If hala.Text = "new" Then maxid_acounts()
    End Sub

    ''' <summary>
    ''' Loads the account with this id_nom into the card in edit mode.
    ''' </summary>
    Public Sub k_open(id_nom As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT * FROM acounts WHERE id_nom=@id_nom", Conn)
            ' Val turns the text into a number for the Int parameter. A non-numeric id gives 0,
            ' and unless a row has id_nom 0, the Exit Sub below leaves the card unchanged.
            cmd.Parameters.Add("@id_nom", SqlDbType.Int).Value = Val(id_nom)
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            Dim ds As New DataSet
            Conn.Open()
            da.Fill(ds, "acounts")
            Conn.Close()
            If ds.Tables(0).Rows.Count = 0 Then Exit Sub
            Dim r As DataRow = ds.Tables(0).Rows(0)
            ' Switching to edit mode here is what makes Load, the kind-change handler and Button3
            ' treat the card as an existing row.
            hala.Text = "edit"
            hala2.Text = "تعديل حساب"
            oto.Text = r("id_nom").ToString
            ac_kind.EditValue = r("ac_kind").ToString
            ac_code.Text = r("ac_code").ToString
            ac_name.Text = r("ac_name").ToString
            ac_grop.Text = r("ac_grop").ToString
            ' An empty date box is replaced by today's date when the card is saved.
            ac_r_date.Text = If(IsDBNull(r("ac_r_date")), "", Format(r("ac_r_date"), "dd/MM/yyyy"))
            ac_adress.Text = r("ac_adress").ToString
            ac_mobil.Text = r("ac_mobil").ToString
            tax_nom.Text = r("tax_nom").ToString
            ac_memo.Text = r("ac_memo").ToString
            ' Bit columns render as "True" or "False". A NULL renders as "" and leaves the box
            ' unchecked.
            ac_stop.Checked = (r("ac_stop").ToString = "True")
            tax.Checked = (r("tax").ToString = "True")
            ' The kind cannot be changed for an existing account, since the update in Button3 does
            ' not write ac_kind.
            ac_kind.Enabled = False
        Catch ex As Exception
            Conn.Close()
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Returns to new mode for another account of the same kind. ac_kind keeps its value, and
    ''' maxid_acounts replaces the code with the next one.
    ''' </summary>
    Sub cleartxt()
        hala.Text = "new"
        hala2.Text = "حساب جديد"
        oto.Text = ""
        ac_kind.Enabled = True
        ac_name.Text = "" : ac_grop.Text = "" : ac_adress.Text = "" : ac_mobil.Text = ""
        tax_nom.Text = "" : ac_memo.Text = ""
        ac_stop.Checked = False : tax.Checked = False
        ac_r_date.Text = Date.Today
        maxid_acounts()
        ac_name.Focus()
    End Sub

    Function ac_used(sql As String, value As String) As Boolean
        Dim cmd As New SqlClient.SqlCommand(sql, Conn)
        cmd.Parameters.Add("@v", SqlDbType.NVarChar).Value = value
        cmd.Parameters.Add("@id_nom", SqlDbType.Int).Value = Val(oto.Text)
        Try
            Conn.Open()
            ac_used = NZ(cmd.ExecuteScalar()) > 0
        Finally
            Conn.Close()
        End Try
    End Function

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If String.IsNullOrEmpty(ac_code.Text) Or String.IsNullOrEmpty(Trim(ac_name.Text)) Then
            msgbox_f0("يجب كتابة رقم الحساب واسم الحساب")
            Exit Sub
        End If
        ' An unreadable date becomes today, so CDate in the insert or update cannot fail on it.
        If Not IsDate(ac_r_date.Text) Then ac_r_date.Text = Date.Today
        Try
            ' The code check runs before the name check, so a card failing both shows only the
            ' code message.
            If ac_used("SELECT COUNT(*) FROM acounts WHERE ac_code=@v AND id_nom<>@id_nom", ac_code.Text) Then
                msgbox_f0("رقم الحساب مسجل من قبل لحساب آخر")
                Exit Sub
            End If
            If ac_used("SELECT COUNT(*) FROM acounts WHERE ac_name=@v AND id_nom<>@id_nom", Trim(ac_name.Text)) Then
                msgbox_f0("هذا الحساب مسجل من قبل")
                Exit Sub
            End If
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Exit Sub
        End Try

        If hala.Text = "new" Then
            Try
                ' The parent is the heading account whose code begins the new code (113 for 113001),
                ' and the new account sits one level below it.
                Dim parid As String = ""
                Dim par As String = ""
                Dim lvl As Integer = 5
                ' The LIKE pattern is a heading's code followed by %, so it matches every heading
                ' whose code is a prefix of the new code, and ordering by length picks the
                ' longest. With headings 1, 11 and 113 and a new code 113001, heading 113 is
                ' chosen. With no match, ParAcc and ParDes stay empty and the level stays 5.
                Dim pc As New SqlClient.SqlCommand("SELECT TOP 1 ac_code, ac_name, AccLevel FROM acounts WHERE Acctype=1 AND @ac_code LIKE ac_code + '%' ORDER BY LEN(ac_code) DESC", Conn)
                pc.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = ac_code.Text
                Conn.Open()
                Dim pr As SqlClient.SqlDataReader = pc.ExecuteReader()
                If pr.Read() Then
                    parid = pr(0).ToString : par = pr(1).ToString : lvl = Val(pr(2).ToString) + 1
                End If
                pr.Close()
                Conn.Close()
                ' Acctype 2 marks the row as postable, which is what ac_in's search filters on.
                ' Balances and discount start at 0, AccID repeats the code, and tot joins code and
                ' name, as in "113001:name".
                Dim str As String = "INSERT INTO acounts (ac_kind,ac_code,AccID,ac_name,ac_grop,ac_maden,ac_dayen,ac_r_date,ac_adress,ac_mobil,ac_memo,ac_khasm,ac_stop,Public_ac,showintelphon,wakel_sh_mobile,masool_mobile,sms_mobile,iid,tot,ParAcc,ParDes,Final,AccLevel,Recordable,printable,Acctype,TabAccID,Notes,pic,tak,tax,place,tax_nom,Branch_Id)values (@ac_kind,@ac_code,@AccID,@ac_name,@ac_grop,@ac_maden,@ac_dayen,@ac_r_date,@ac_adress,@ac_mobil,@ac_memo,@ac_khasm,@ac_stop,@Public_ac,@showintelphon,@wakel_sh_mobile,@masool_mobile,@sms_mobile,@iid,@tot,@ParAcc,@ParDes,@Final,@AccLevel,@Recordable,@printable,@Acctype,@TabAccID,@Notes,@pic,@tak,@tax,@place,@tax_nom,@Branch_Id)"
                Dim memberCommand As New SqlClient.SqlCommand(str, Conn)
                memberCommand.Parameters.Add("@ac_kind", SqlDbType.NVarChar).Value = CStr(ac_kind.EditValue)
                memberCommand.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = ac_code.Text
                memberCommand.Parameters.Add("@AccID", SqlDbType.NVarChar).Value = ac_code.Text
                memberCommand.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = Trim(ac_name.Text)
                memberCommand.Parameters.Add("@ac_grop", SqlDbType.NVarChar).Value = ac_grop.Text
                memberCommand.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = 0
                memberCommand.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = 0
                memberCommand.Parameters.Add("@ac_r_date", SqlDbType.Date).Value = CDate(ac_r_date.Text)
                memberCommand.Parameters.Add("@ac_adress", SqlDbType.NVarChar).Value = ac_adress.Text
                memberCommand.Parameters.Add("@ac_mobil", SqlDbType.NVarChar).Value = ac_mobil.Text
                memberCommand.Parameters.Add("@ac_memo", SqlDbType.NVarChar).Value = ac_memo.Text
                memberCommand.Parameters.Add("@ac_khasm", SqlDbType.Decimal).Value = 0
                memberCommand.Parameters.Add("@ac_stop", SqlDbType.Bit).Value = ac_stop.Checked
                memberCommand.Parameters.Add("@Public_ac", SqlDbType.Bit).Value = True
                memberCommand.Parameters.Add("@showintelphon", SqlDbType.Bit).Value = False
                memberCommand.Parameters.Add("@wakel_sh_mobile", SqlDbType.NVarChar).Value = ""
                memberCommand.Parameters.Add("@masool_mobile", SqlDbType.NVarChar).Value = ""
                memberCommand.Parameters.Add("@sms_mobile", SqlDbType.NVarChar).Value = ac_mobil.Text
                memberCommand.Parameters.Add("@iid", SqlDbType.NVarChar).Value = ""
                memberCommand.Parameters.Add("@tot", SqlDbType.NVarChar).Value = ac_code.Text & ":" & Trim(ac_name.Text)
                memberCommand.Parameters.Add("@ParAcc", SqlDbType.NVarChar).Value = parid
                memberCommand.Parameters.Add("@ParDes", SqlDbType.NVarChar).Value = par
                memberCommand.Parameters.Add("@Final", SqlDbType.Int).Value = 1
                memberCommand.Parameters.Add("@AccLevel", SqlDbType.Int).Value = lvl
                memberCommand.Parameters.Add("@Recordable", SqlDbType.Bit).Value = True
                memberCommand.Parameters.Add("@printable", SqlDbType.Bit).Value = True
                memberCommand.Parameters.Add("@Acctype", SqlDbType.Int).Value = 2
                memberCommand.Parameters.Add("@TabAccID", SqlDbType.Int).Value = 1
                memberCommand.Parameters.Add("@Notes", SqlDbType.NVarChar).Value = ""
                memberCommand.Parameters.Add("@pic", SqlDbType.Int).Value = 1
                memberCommand.Parameters.Add("@tak", SqlDbType.Bit).Value = False
                memberCommand.Parameters.Add("@tax", SqlDbType.Bit).Value = tax.Checked
                memberCommand.Parameters.Add("@place", SqlDbType.NVarChar).Value = ""
                memberCommand.Parameters.Add("@tax_nom", SqlDbType.NVarChar).Value = tax_nom.Text
                ' The branch comes from the session's c_Branch_Id.
                memberCommand.Parameters.Add("@Branch_Id", SqlDbType.Int).Value = Val(c_Branch_Id)
                Conn.Open()
                memberCommand.ExecuteNonQuery()
                Conn.Close()
                msgbox_save2n("تم الحفظ  بنجاح ")
                ' Opened from the account picker: the picker now lists the new account by its name.
                If frm_in.Text = "ac_in" Then
                    acount_in.s1.Text = Trim(ac_name.Text)
                    ' Exit Sub skips cleartxt, so the closing card does not compute a new code.
                    Me.Close()
                    Exit Sub
                End If
                ' The card stays open, ready for the next account of the same kind.
                cleartxt()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        ElseIf hala.Text = "edit" Then
            Try
                ' Only these columns are written. ac_kind, ParAcc, ParDes, AccLevel and the
                ' balances keep their inserted values even when the code changes, while tot is
                ' rebuilt from the new code and name.
                Dim komd As New SqlClient.SqlCommand("UPDATE acounts SET ac_code=@ac_code,AccID=@ac_code,ac_name=@ac_name,ac_grop=@ac_grop,ac_r_date=@ac_r_date,ac_adress=@ac_adress,ac_mobil=@ac_mobil,ac_memo=@ac_memo,ac_stop=@ac_stop,tax=@tax,tax_nom=@tax_nom,tot=@tot WHERE id_nom=@id_nom", Conn)
                komd.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = ac_code.Text
                komd.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = Trim(ac_name.Text)
                komd.Parameters.Add("@ac_grop", SqlDbType.NVarChar).Value = ac_grop.Text
                komd.Parameters.Add("@ac_r_date", SqlDbType.Date).Value = CDate(ac_r_date.Text)
                komd.Parameters.Add("@ac_adress", SqlDbType.NVarChar).Value = ac_adress.Text
                komd.Parameters.Add("@ac_mobil", SqlDbType.NVarChar).Value = ac_mobil.Text
                komd.Parameters.Add("@ac_memo", SqlDbType.NVarChar).Value = ac_memo.Text
                komd.Parameters.Add("@ac_stop", SqlDbType.Bit).Value = ac_stop.Checked
                komd.Parameters.Add("@tax", SqlDbType.Bit).Value = tax.Checked
                komd.Parameters.Add("@tax_nom", SqlDbType.NVarChar).Value = tax_nom.Text
                komd.Parameters.Add("@tot", SqlDbType.NVarChar).Value = ac_code.Text & ":" & Trim(ac_name.Text)
                ' oto holds the id_nom that k_open loaded. The row is matched by it rather than by
                ' the code, which is what lets the code itself be edited.
                komd.Parameters.Add("@id_nom", SqlDbType.Int).Value = Val(oto.Text)
                Conn.Open()
                komd.ExecuteNonQuery()
                Conn.Close()
                msgbox_save2n("تم التعديل بنجاح  ")
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Opens an existing account of the chosen kind for editing, picked in acount_in.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' These lines set fields on the shared default instance of acount_in: frms names this
        ' screen, ac_kind00 and s2 carry the current kind, and s1 is emptied.
        acount_in.frms.Text = "acounts"
        acount_in.ac_kind00.Text = CStr(ac_kind.EditValue)
        acount_in.s2.Text = CStr(ac_kind.EditValue)
        acount_in.s1.Text = ""
        ' Checking the selection count keeps an OK with no row from failing on SelectedItems(0).
        ' The first column's text is passed to k_open as the id_nom.
        If acount_in.ShowDialog() = DialogResult.OK AndAlso acount_in.ListView1.SelectedItems.Count > 0 Then
            k_open(acount_in.ListView1.SelectedItems(0).Text)
        End If
    End Sub

    ''' <summary>
    ''' The card's fields are discarded without saving, and a new code is prepared for the current
    ''' kind.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        cleartxt()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
