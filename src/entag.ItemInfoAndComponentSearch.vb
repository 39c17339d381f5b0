' Looks up an item's prices, purchase cost, storage places, image and per-store balances, and
' shows them on the memo form. The item comes from one of two code/unit textbox pairs on this
' form. Button13_Click and Button7_Click work the same way: each fills memo fields through
' criteria-string lookups escaped by SqlLiteralText, computes a recent-purchase average cost,
' swaps in the item image, then calls its matching balance filler before showing memo. The average
' query and both fillers share the Conn connection, opening and closing it around each read. The
' k_n_nom_ent key handlers drive the kind_in search list, and a Down arrow triggers the details
' lookup through But7_ent.
Imports System.Data.SqlClient
Partial Public Class entag
    Inherits System.Windows.Forms.Form

    Friend WithEvents Pic1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Clicked from k_n_nom_ent_KeyDown when Down is pressed with text in the box.
    ''' </summary>
    Friend WithEvents But7_ent As System.Windows.Forms.Button

    ''' <summary>
    ''' Fills memo for the item in k_n_nom0 and k_unit_name0; nothing happens when the code box is
    ''' empty.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If Not String.IsNullOrEmpty(k_n_nom0.Text) Then
            ' Quotes are doubled because these values are concatenated into quoted criteria for
            ' DLookup and DLast, unlike the parameterised query below.
            Dim kCode As String = SqlLiteralText(k_n_nom0.Text)
            Dim kUnit As String = SqlLiteralText(k_unit_name0.Text)
            ' Image file name, later joined to the image folder read from prop.
            Dim ccode As String = DLookup("Txte_image", "kinds", "k_code ='" & kCode & "'")
            memo.a2.Text = DLookup("k_unit_price1", "kind_in", "k_code='" & kCode & "' and k_unit_name='" & kUnit & "'")
            memo.a6.Text = NZ(DLookup("k_uint_puy", "kind_in", "k_code='" & kCode & "' and k_unit_name ='" & kUnit & "'"))
            memo.a7.Text = NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & kCode & "' and sf_k_unit_name='" & kUnit & "'"))
            memo.place1.Text = NZ(DLookup("place1", "kinds", "k_code='" & kCode & "' "))
            memo.place2.Text = NZ(DLookup("place2", "kinds", "k_code='" & kCode & "' "))
            Dim u As Double = 0
            ' The difference between chk_raseed and ssm decides how a8 is filled: below 1 it takes
            ' the stored purchase price from f_in, otherwise a weighted average over the newest
            ' purchases.
            If Val(NZ(Me.chk_raseed.Text) - Val(Me.ssm.Text)) < 1 Then
                memo.a8.Text = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & kCode & "' and k_unit_name ='" & kUnit & "'"))
            ElseIf Val(NZ(Me.chk_raseed.Text) - Val(Me.ssm.Text)) >= 1 Then
                Dim strSQL As String = ""
                ' Rows come newest first, so the average covers the most recent purchases.
                strSQL = "SELECT * from p_avrg "
                strSQL = strSQL & " WHERE sf_k_code =@k_code And sf_k_unit_name =@k_unit_name"
                strSQL = strSQL & " Order By fs_date DESC"
                Conn.Open()
                Dim com1 As New SqlCommand(strSQL, Conn)
                com1.Parameters.AddWithValue("@k_code", k_n_nom0.Text)
                com1.Parameters.AddWithValue("@k_unit_name", k_unit_name0.Text)
                Dim da1 As New SqlDataAdapter(com1)
                Dim ds1 As New DataSet()
                'In short: if the total count is greater than or equal to the requested count, then stop adding. 
                ' When adding the rows, the next count is always less than the requested count, except for the last (necessary) row.
                Try
                    da1.Fill(ds1, "Tablev")
                Catch ex As Exception
                    Conn.Close()
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
                Conn.Close()
                Dim x As Integer = 0
                Dim z As Double = 0
                Dim gghg As Double = 0
                ' Running weighted average, e.g. needed 10 with rows (cost 5, count 6) then (cost
                ' 8, count 6) gives u = 30/6 = 5, then 78/12 = 6.5, and the loop stops since 12 >=
                ' 10, so a8 = 6.5. With no rows u stays 0.
                For x = 0 To ds1.Tables(0).Rows.Count - 1
                    gghg = gghg + (Val(ds1.Tables(0).Rows(x).Item("sf_cost").ToString()) * Val(ds1.Tables(0).Rows(x).Item("sf_count").ToString()))
                    z = z + Val(ds1.Tables(0).Rows(x).Item("sf_count").ToString())
                    u = Math.Round(gghg / z, 2)
                    If (z >= (Val(Me.chk_raseed.Text) - Val(Me.ssm.Text))) Then
                        Exit For
                    End If
                Next
                memo.a8.Text = u
            End If


            If Not String.IsNullOrEmpty(ccode) Then
                ' The old image is disposed only after the PictureBox holds the new one, so it
                ' never shows a disposed image.
                Dim oldImg As Image = memo.Pic1.Image
                memo.Pic1.Image = ImageCopy(DLookup2("img_path", "prop") & "\" & ccode)
                If oldImg IsNot Nothing Then oldImg.Dispose()
            End If
            ' Balances are refreshed before memo is shown.
            fill_rassed()

            memo.Show()
        End If

    End Sub
    ''' <summary>
    ''' Lists each store's balance for the k_n_nom0 item in memo.List1; any error, including a bad
    ''' k_nosale value, is shown in a message box and the connection is closed.
    ''' </summary>
    Sub fill_rassed()
        Try
            memo.List1.Items.Clear()
            ' Closing first lets Open succeed even if an earlier path left the connection open.
            If Conn.State = ConnectionState.Open Then Conn.Close()
            Conn.Open()
            Dim sel As String = String.Empty
            ' When u_fasl is "True" only rows for the current year are read; @yr is added in both
            ' cases but only this query uses it.
            If u_fasl = "True" Then
                sel = "SELECT stor_name,raseed,k_nosale from f_in_2 where k_code=@k_code and k_unit_name=@k_unit_name and yr =@yr"
            Else
                sel = "SELECT stor_name,raseed,k_nosale from f_in_2 where k_code=@k_code and k_unit_name=@k_unit_name "
            End If

            Dim com0 As New SqlCommand(sel, Conn)
            com0.Parameters.AddWithValue("@k_code", k_n_nom0.Text)
            com0.Parameters.AddWithValue("@k_unit_name", k_unit_name0.Text)
            com0.Parameters.AddWithValue("@yr", CStr(curnt_year))
            Dim da0 As New SqlDataAdapter(com0)
            Dim ds0 As New DataSet()
            da0.Fill(ds0, "Table")
            Dim c As Integer = 0
            For c = 0 To ds0.Tables(0).Rows.Count - 1
                ' Three slots (indices 0 to 2); only the store name and balance are filled.
                Dim item(2) As String
                item(0) = ds0.Tables(0).Rows(c).Item("stor_name").ToString()
                item(1) = ds0.Tables(0).Rows(c).Item("raseed").ToString()
                ' Non-sale items show a fixed label in place of a balance; CBool throws on text
                ' that is not a Boolean, which ends in the Catch.
                If CBool(ds0.Tables(0).Rows(c).Item("k_nosale").ToString()) Then
                    item(1) = "صنف خدمي"
                End If

                Dim lvt As New ListViewItem(item)
                memo.List1.Items.Add(lvt)

            Next
            Conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)

            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same as fill_rassed but keyed by k_n_nom0_ent and k_unit_name0_ent; called from
    ''' Button7_Click.
    ''' </summary>
    Sub fill_rassed_ent()
        Try
            memo.List1.Items.Clear()
            If Conn.State = ConnectionState.Open Then Conn.Close()
            Conn.Open()
            Dim sel As String = String.Empty
            If u_fasl = "True" Then
                sel = "SELECT stor_name,raseed,k_nosale from f_in_2 where k_code=@k_code and k_unit_name=@k_unit_name and yr =@yr"
            Else
                sel = "SELECT stor_name,raseed,k_nosale from f_in_2 where k_code=@k_code and k_unit_name=@k_unit_name "
            End If

            Dim com0 As New SqlCommand(sel, Conn)
            com0.Parameters.AddWithValue("@k_code", k_n_nom0_ent.Text)
            com0.Parameters.AddWithValue("@k_unit_name", k_unit_name0_ent.Text)
            com0.Parameters.AddWithValue("@yr", CStr(curnt_year))
            Dim da0 As New SqlDataAdapter(com0)
            Dim ds0 As New DataSet()
            da0.Fill(ds0, "Table")
            Dim c As Integer = 0
            For c = 0 To ds0.Tables(0).Rows.Count - 1
                Dim item(2) As String
                item(0) = ds0.Tables(0).Rows(c).Item("stor_name").ToString()
                item(1) = ds0.Tables(0).Rows(c).Item("raseed").ToString()
                If CBool(ds0.Tables(0).Rows(c).Item("k_nosale").ToString()) Then
                    item(1) = "صنف خدمي"
                End If

                Dim lvt As New ListViewItem(item)
                memo.List1.Items.Add(lvt)

            Next
            Conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)

            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors Button13_Click for the _ent controls, with chk_raseed_ent and ssm_ent giving the
    ''' needed quantity and fill_rassed_ent filling the balances.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If Not String.IsNullOrEmpty(k_n_nom0_ent.Text) Then
            Dim kCode As String = SqlLiteralText(k_n_nom0_ent.Text)
            Dim kUnit As String = SqlLiteralText(k_unit_name0_ent.Text)
            Dim ccode As String = DLookup("Txte_image", "kinds", "k_code ='" & kCode & "'")
            memo.a2.Text = DLookup("k_unit_price1", "kind_in", "k_code='" & kCode & "' and k_unit_name='" & kUnit & "'")
            memo.a6.Text = NZ(DLookup("k_uint_puy", "kind_in", "k_code='" & kCode & "' and k_unit_name ='" & kUnit & "'"))
            memo.a7.Text = NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & kCode & "' and sf_k_unit_name='" & kUnit & "'"))
            memo.place1.Text = NZ(DLookup("place1", "kinds", "k_code='" & kCode & "' "))
            memo.place2.Text = NZ(DLookup("place2", "kinds", "k_code='" & kCode & "' "))
            Dim u As Double = 0
            If Val(NZ(Me.chk_raseed_ent.Text) - Val(Me.ssm_ent.Text)) < 1 Then
                memo.a8.Text = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & kCode & "' and k_unit_name ='" & kUnit & "'"))
            ElseIf Val(NZ(Me.chk_raseed_ent.Text) - Val(Me.ssm_ent.Text)) >= 1 Then
                Dim strSQL As String = ""
                strSQL = "SELECT * from p_avrg "
                strSQL = strSQL & " WHERE sf_k_code =@k_code And sf_k_unit_name =@k_unit_name"
                strSQL = strSQL & " Order By fs_date DESC"
                Conn.Open()
                Dim com1 As New SqlCommand(strSQL, Conn)
                com1.Parameters.AddWithValue("@k_code", k_n_nom0_ent.Text)
                com1.Parameters.AddWithValue("@k_unit_name", k_unit_name0_ent.Text)
                Dim da1 As New SqlDataAdapter(com1)
                Dim ds1 As New DataSet()
                Try
                    da1.Fill(ds1, "Tablev")
                Catch ex As Exception
                    Conn.Close()
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
                Conn.Close()
                Dim x As Integer = 0
                Dim z As Double = 0
                Dim gghg As Double = 0
                ' Stops at the first row where the summed count reaches the needed quantity, so
                ' older purchases are left out of the average.
                For x = 0 To ds1.Tables(0).Rows.Count - 1
                    gghg = gghg + (Val(ds1.Tables(0).Rows(x).Item("sf_cost").ToString()) * Val(ds1.Tables(0).Rows(x).Item("sf_count").ToString()))
                    z = z + Val(ds1.Tables(0).Rows(x).Item("sf_count").ToString())
                    u = Math.Round(gghg / z, 2)
                    If (z >= (Val(Me.chk_raseed_ent.Text) - Val(Me.ssm_ent.Text))) Then
                        Exit For
                    End If
                Next
                memo.a8.Text = u
            End If


            If Not String.IsNullOrEmpty(ccode) Then
                Dim oldImg As Image = memo.Pic1.Image
                memo.Pic1.Image = ImageCopy(DLookup2("img_path", "prop") & "\" & ccode)
                If oldImg IsNot Nothing Then oldImg.Dispose()
            End If
            fill_rassed_ent()

            memo.Show()
        End If

    End Sub

    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a quoted SQL literal, e.g. a'b becomes
    ''' a''b; Nothing yields an empty string.
    ''' </summary>
    Private Shared Function SqlLiteralText(value As String) As String
        If value Is Nothing Then Return String.Empty
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Down arrow loads details for a non-empty entry, then moves focus to the kind_in list and
    ''' selects its first row.
    ''' </summary>
    Private Sub k_n_nom_ent_KeyDown(sender As Object, e As KeyEventArgs) Handles k_n_nom_ent.KeyDown
        If e.KeyCode = Keys.Down Then
            If k_n_nom_ent.Text.Length > 0 Then
                But7_ent.PerformClick()
            End If
            ' From here on errors are ignored, so an empty kind_in list, where Items(0) would
            ' throw, ends the handler quietly.
            On Error Resume Next

            kind_in.Focus()
            kind_in.ListView1.Items(0).Selected = True
            kind_in.ListView1.Items(0).Focused = True

        End If

    End Sub

    Private Sub k_n_nom_ent_KeyPress(sender As Object, e As KeyPressEventArgs) Handles k_n_nom_ent.KeyPress
        ' Enter on an empty box keeps focus in the box.
        If e.KeyChar = ChrW(AscW(vbCr)) Then
            If k_n_nom_ent.Text.Length = 0 Then
                k_n_nom_ent.Focus()
            End If
        End If
    End Sub

    Private Sub k_n_nom_ent_KeyUp(sender As Object, e As KeyEventArgs) Handles k_n_nom_ent.KeyUp
        ' Acts only when a kind_in form is already open.
        If Application.OpenForms().OfType(Of kind_in).Any Then
            If k_n_nom_ent.Text.Length > 0 Then
                ' Right-aligns the list with the box and places it below it: a box with Left 100
                ' and Width 200 and a list with Width 250 give Left 50; a box with Top 40 and
                ' Height 20 gives Top 105.
                kind_in.Left = k_n_nom_ent.Left + k_n_nom_ent.Width - kind_in.Width
                kind_in.Top = k_n_nom_ent.Top + (3 * k_n_nom_ent.Height) + 5
                kind_in.s1.Text = k_n_nom_ent.Text
                kind_in.stor_name0.Text = stor_name_ent.Text
                ' Sets f to "entag_ent" after passing the search text and store, then reloads and
                ' shows the list and returns focus to the box so typing continues.
                kind_in.f.Text = "entag_ent"
                kind_in.fill_all_kinds()
                kind_in.Show()
                k_n_nom_ent.Focus()
            End If
        End If
    End Sub


End Class
