' Drives an item-entry form: function keys and the item-name box open a search dialog (kind_in),
' and the chosen item's code, unit, price, tax flags and stock balance are copied into this form's
' fields. k_n_nom0 and k_unit_name0 then act as the shared key for later lookups: Button13 uses
' them to fill the memo info form with prices, locations, an image, a cost estimate and per-store
' balances from fill_rassed. Grid rows in dg can be opened in kind_prop to edit serials,
' descriptive fields and unit cost. Database work goes through the shared Conn connection and
' helper lookups such as DLookup and Dsum.
Partial Public Class ohd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps keyboard shortcuts to the form's buttons: F2 opens the item search, F3 shows item info
    ''' and F11 prints. Escape closes the kind_in search form rather than this form. Each key is
    ''' tested separately, so one keystroke triggers at most one action.
    ''' </summary>
    Private Sub f_sale_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F5 Then
            Button12.PerformClick()
        End If
        If e.KeyCode = Keys.F3 Then
            Button13.PerformClick()
        End If
        If e.KeyCode = Keys.F8 Then
            Button14.PerformClick()
        End If
        If e.KeyCode = Keys.F7 Then
            Button15.PerformClick()
        End If
        If e.KeyCode = Keys.F9 Then
            Button4.PerformClick()
        End If
        If e.KeyCode = Keys.F11 Then
            Button5.PerformClick()
        End If
        If e.KeyCode = Keys.Escape Then
            kind_in.Close()
        End If
        If e.KeyCode = Keys.F2 Then
            But7.PerformClick()
        End If


    End Sub

    ''' <summary>
    ''' Down arrow in a non-empty item box preselects the first search result and opens the search.
    ''' On Error Resume Next lets the call still run when ListView1 has no rows and Items(0) throws.
    ''' </summary>
    Private Sub k_n_nom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles k_n_nom.KeyDown
        If e.KeyCode = Keys.Down Then
            If Me.k_n_nom.Text.Length > 0 Then
                On Error Resume Next
                kind_in.Focus()
                kind_in.ListView1.Items(0).Selected = True
                kind_in.ListView1.Items(0).Focused = True
                Me.But7.PerformClick()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens kind_prop in "edit" mode for the first selected grid row, showing its unit cost as
    ''' sf_cost divided by sf_count; for example, 50 / 5 shows 10.
    ''' </summary>
    Private Sub dg_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellContentClick
        On Error Resume Next
        If dg.SelectedRows.Count > 0 Then
            ' Index -1 is the row-header column; clicks there are ignored.
            If dg.Columns(e.ColumnIndex).Index = -1 Then Exit Sub
            kind_prop.Lbl1.Text = dg.SelectedRows(0).Cells("sf_k_name").Value
            kind_prop.serials.Text = dg.SelectedRows(0).Cells("serials").Value
            kind_prop.shohna.Text = dg.SelectedRows(0).Cells("shohna").Value
            kind_prop.wasf.Text = dg.SelectedRows(0).Cells("wasf").Value

            kind_prop.cost.Text = Val(Me.dg.SelectedRows(0).Cells("sf_cost").Value) / Val(Me.dg.SelectedRows(0).Cells("sf_count").Value)

            kind_prop.frm.Text = "edit"
            kind_prop.f.Text = "f_ohd"
            If kind_prop.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The dialog's frm text decides which row receives the results. "new" writes to
                ' the last grid row, and "edit" writes back to the selected row.
                If kind_prop.frm.Text = "new" Then
                    Me.dg.Rows(Me.dg.RowCount - 1).Cells("serials").Value = kind_prop.serials.Text
                    Me.dg.Rows(dg.RowCount - 1).Cells("shohna").Value = kind_prop.shohna.Text
                    Me.dg.Rows(dg.RowCount - 1).Cells("wasf").Value = kind_prop.wasf.Text

                    ' Cost cells are rewritten only when serial mode is on and the dialog returned
                    ' a non-empty, non-zero cost. sf_cost becomes unit cost × count, and
                    ' sf_total_cost is then count × that new sf_cost.
                    If u_use_serial = True AndAlso Not String.IsNullOrEmpty(kind_prop.cost.Text) AndAlso Not CDbl(kind_prop.cost.Text) = 0 Then
                        Me.dg.Rows(Me.dg.RowCount - 1).Cells("sf_cost").Value = Val(kind_prop.cost.Text) * Val(Me.dg.Rows(dg.RowCount - 1).Cells("sf_count").Value)
                        Me.dg.Rows(Me.dg.RowCount - 1).Cells("sf_total_cost").Value = Val(Me.dg.Rows(Me.dg.RowCount - 1).Cells("sf_count").Value) * CDbl(Me.dg.Rows(Me.dg.RowCount - 1).Cells("sf_cost").Value)

                    End If

                ElseIf kind_prop.frm.Text = "edit" Then
                    Me.dg.SelectedRows(0).Cells("serials").Value = kind_prop.serials.Text
                    Me.dg.SelectedRows(0).Cells("shohna").Value = kind_prop.shohna.Text
                    Me.dg.SelectedRows(0).Cells("wasf").Value = kind_prop.wasf.Text

                    If u_use_serial = True AndAlso Not String.IsNullOrEmpty(kind_prop.cost.Text) AndAlso Not CDbl(kind_prop.cost.Text) = 0 Then
                        Me.dg.SelectedRows(0).Cells("sf_cost").Value = Val(kind_prop.cost.Text) * Val(Me.dg.SelectedRows(0).Cells("sf_count").Value)
                        Me.dg.SelectedRows(0).Cells("sf_total_cost").Value = Val(Me.dg.SelectedRows(0).Cells("sf_count").Value) * CDbl(Me.dg.SelectedRows(0).Cells("sf_cost").Value)

                    End If

                End If
            End If
        Else
            ' Shown when no grid row is selected.
            msgbox_f0("اختر صنف للتعديل عليه")
        End If

    End Sub

    ''' <summary>
    ''' Shows the search dialog below the item box, with its right edge aligned to the box. For
    ''' example, Left 100, Width 200 and dialog width 250 give dialog Left 50. The dialog is
    ''' filtered by the typed text and the current store.
    ''' </summary>
    Private Sub But7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But7.Click
        On Error Resume Next

        kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
        kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
        kind_in.s1.Text = k_n_nom.Text

        kind_in.stor_name0.Text = Me.stor_name.Text
        kind_in.f.Text = "f_ohd"
        Call kind_in.fill_all_kinds()
        kind_in.Focus()
        kind_in.ListView1.Items(0).Selected = True
        kind_in.ListView1.Items(0).Focused = True

        ' On OK, sub-item columns of the selected result are copied by position into this form.
        ' Changing the column order in kind_in would therefore shift every field here.
        If kind_in.ShowDialog = Windows.Forms.DialogResult.OK Then
            If kind_in.ListView1.SelectedItems.Count > 0 Then
                kind_in.oto.Text = kind_in.ListView1.SelectedItems(0).Text
                kind_in.k_code.Text = kind_in.ListView1.SelectedItems(0).SubItems(1).Text
                Me.k_name0.Text = kind_in.ListView1.SelectedItems(0).SubItems(2).Text
                Me.k_unit_name0.Text = kind_in.ListView1.SelectedItems(0).SubItems(3).Text

                Me.sale_p.Text = kind_in.ListView1.SelectedItems(0).SubItems(5).Text

                Me.k_khasm0.Text = kind_in.ListView1.SelectedItems(0).SubItems(8).Text


                ' tot0 joins code and unit, e.g. "A12-box".
                Me.tot0.Text = kind_in.k_code.Text & "-" & kind_in.ListView1.SelectedItems(0).SubItems(3).Text
                Me.k_khasm0_c.Text = "0"

                Me.k_n_nom.Text = kind_in.ListView1.SelectedItems(0).SubItems(2).Text
                Me.k_n_nom0.Text = kind_in.k_code.Text


                '-----------VAIT
                Me.k_tax.Checked = CBool(kind_in.ListView1.SelectedItems(0).SubItems(16).Text)
                Me.k_tax_valu.Text = kind_in.ListView1.SelectedItems(0).SubItems(17).Text

                Me.k_nosale.Checked = CBool(kind_in.ListView1.SelectedItems(0).SubItems(18).Text)
                Me.kham01.Text = kind_in.ListView1.SelectedItems(0).SubItems(19).Text
                Me.kham02.Checked = CBool(kind_in.ListView1.SelectedItems(0).SubItems(20).Text)
                '------------------------------raseed
                chk_raseed.Text = 0
                ' The stock balance is computed only when p_rassed is False or u_p_cost is "3";
                ' otherwise it stays 0. With u_fasl on, the sum is limited to the current year.
                ' Both paths are limited to the current branch, and the result is formatted with
                ' two decimals, e.g. 12.5 becomes "12.50".
                If p_rassed = False Or u_p_cost = "3" Then
                    If u_fasl = True Then
                        chk_raseed.Text = Val(Dsum("raseed", "f_in_2", "k_code='" & Replace(k_n_nom0.Text, "'", "''") & "' and k_unit_name='" & Replace(k_unit_name0.Text, "'", "''") & "' and yr ='" & curnt_year & "' and branch_id = '" & c_Branch_Id & "'")).ToString("#.00")
                    Else
                        chk_raseed.Text = Val(Dsum("raseed", "f_in_2", "k_code='" & Replace(k_n_nom0.Text, "'", "''") & "' and k_unit_name='" & Replace(k_unit_name0.Text, "'", "''") & "' and branch_id = '" & c_Branch_Id & "'")).ToString("#.00")
                    End If

                End If


                countt.Focus()
                ' With ChkB1 checked, Button1 is pressed right away and focus returns to the item
                ' box for the next entry; otherwise focus stays on the quantity box.
                If ChkB1.Checked = True Then
                    Call Button1.PerformClick()
                    k_n_nom.Focus()
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Sets the shared copy count from the user's print setting before print_out runs.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        c_print = u_print_count
        Call print_out()
    End Sub
    ''' <summary>
    ''' Prepares the users query for the logged-in user, doubling quotes in the name, before
    ''' t_Open_user21 is called on the shown form.
    ''' </summary>
    Private Sub Button7_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        user21.uu.Text = My.Settings.user_in
        uu_ss = My.Settings.user_in
        SQLstr_users2 = "SELECT * FROM users WHERE U_username='" & Replace(My.Settings.user_in, "'", "''") & "'"
        user21.Show()
        Call user21.t_Open_user21()
    End Sub

    ''' <summary>
    ''' Reapplies alternating row colours on each cell-format event, so the styles stay set whatever
    ''' else changed them.
    ''' </summary>
    Private Sub dg_CellFormatting(ByVal sender As Object,
                                  ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dg.CellFormatting
        With dg
            .RowsDefaultCellStyle.BackColor = Color.Gainsboro
            .AlternatingRowsDefaultCellStyle.BackColor = Color.GhostWhite
        End With
    End Sub

    ''' <summary>
    ''' Fills and shows the memo info form for the current item; nothing happens until an item code
    ''' has been chosen.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If Not String.IsNullOrEmpty(k_n_nom0.Text) Then
            Dim fnam0 As String = DLookup("Txte_image", "kinds", "k_code ='" & Replace(k_n_nom0.Text, "'", "''") & "'")
            memo.a2.Text = DLookup("k_unit_price1", "kind_in", "k_code='" & Replace(k_n_nom0.Text, "'", "''") & "' and k_unit_name='" & Replace(k_unit_name0.Text, "'", "''") & "'")
            memo.a6.Text = NZ(DLookup("k_uint_puy", "kind_in", "k_code='" & Replace(k_n_nom0.Text, "'", "''") & "' and k_unit_name ='" & Replace(k_unit_name0.Text, "'", "''") & "'"))
            memo.a7.Text = NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & Replace(k_n_nom0.Text, "'", "''") & "' and sf_k_unit_name='" & Replace(k_unit_name0.Text, "'", "''") & "'"))
            memo.place1.Text = NZ(DLookup("place1", "kinds", "k_code='" & Replace(k_n_nom0.Text, "'", "''") & "' "))
            memo.place2.Text = NZ(DLookup("place2", "kinds", "k_code='" & Replace(k_n_nom0.Text, "'", "''") & "' "))
            Dim k_cost As Double = 0
            ' The remaining balance is chk_raseed minus ssm. Below 1, the stored purchase price
            ' from f_in is shown. Otherwise a weighted average cost is built from the newest
            ' p_avrg rows.
            If Val(NZ(chk_raseed.Text) - Val(ssm.Text)) < 1 Then
                memo.a8.Text = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & Replace(k_n_nom0.Text, "'", "''") & "' and k_unit_name ='" & Replace(k_unit_name0.Text, "'", "''") & "'"))
            ElseIf Val(NZ(chk_raseed.Text) - Val(ssm.Text)) >= 1 Then
                Dim sql2 As String = ""
                sql2 = "SELECT * from p_avrg "
                sql2 += " WHERE sf_k_code = @k_code And sf_k_unit_name = @k_unit_name"
                sql2 += " Order By fs_date DESC"
                Conn.Open()
                Dim cmd2 As SqlClient.SqlCommand = New SqlClient.SqlCommand(sql2, Conn)
                cmd2.Parameters.AddWithValue("@k_code", k_n_nom0.Text)
                cmd2.Parameters.AddWithValue("@k_unit_name", k_unit_name0.Text)
                Dim ad2 As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(cmd2)
                Dim dss2 As DataSet = New DataSet
                Try
                    ad2.Fill(dss2, "Tablev")
                Finally
                    Conn.Close()
                End Try
                Dim ii As Integer = 0
                Dim fr_count As Double = 0
                Dim pp_count As Double = 0
                ' The average is accumulated from the newest rows backwards until their counts
                ' cover the remaining balance. For example, with a need of 8 and rows (cost 5,
                ' count 6) then (cost 8, count 4): after the first row 30/6 = 5.00, and 6 < 8;
                ' after the second 62/10 = 6.20, and 10 ≥ 8, so the loop stops at 6.2.
                For ii = 0 To dss2.Tables(0).Rows.Count - 1
                    pp_count += CDbl(Val(dss2.Tables(0).Rows(ii).Item("sf_cost").ToString) * Val(dss2.Tables(0).Rows(ii).Item("sf_count").ToString))
                    fr_count += CDbl(Val(dss2.Tables(0).Rows(ii).Item("sf_count").ToString))
                    k_cost = CDbl(Math.Round(pp_count / fr_count, 2))
                    If fr_count >= Val(chk_raseed.Text) - Val(ssm.Text) Then
                        Exit For
                    End If
                Next

                memo.a8.Text = k_cost
            End If


            If Not String.IsNullOrEmpty(fnam0) Then
                ' The old image is kept so it can be disposed after the new one is assigned,
                ' freeing its resources without leaving the picture box pointing at a disposed
                ' image.
                Dim oldImg As Image = memo.Pic1.Image
                memo.Pic1.Image = Image.FromFile(DLookup2("img_path", "prop") & "\" & fnam0)
                If oldImg IsNot Nothing Then oldImg.Dispose()
            End If

            Call fill_rassed()
            memo.Show()
        End If
    End Sub
    ''' <summary>
    ''' Lists per-store balances for the current item in memo.List1. Conn is closed first if open,
    ''' because Open fails on an already open connection.
    ''' </summary>
    Sub fill_rassed()
        Try
            memo.List1.Items.Clear()
            If Conn.State = ConnectionState.Open Then Conn.Close()
            Conn.Open()
            Dim sql As String
            ' With u_fasl, the current-year rows are listed as stored. Otherwise balances are
            ' summed per store and k_nosale flag across all years.
            If u_fasl = True Then
                sql = "SELECT stor_name,raseed,k_nosale from f_in_2 where k_code=@k_code and k_unit_name=@k_unit_name and yr =@yr"

            Else
                sql = "SELECT stor_name,SUM(raseed) AS raseed,k_nosale from f_in_2 where k_code=@k_code and k_unit_name=@k_unit_name GROUP BY stor_name, k_nosale "

            End If
            Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(sql, Conn)
            cmd.Parameters.AddWithValue("@k_code", k_n_nom0.Text)
            cmd.Parameters.AddWithValue("@k_unit_name", k_unit_name0.Text)
            cmd.Parameters.AddWithValue("@yr", CStr(curnt_year))
            Dim ad As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(cmd)
            Dim dss As DataSet = New DataSet
            ad.Fill(dss, "Table")
            Dim i As Integer = 0
            For i = 0 To dss.Tables(0).Rows.Count - 1
                Dim array1(2) As String
                array1(0) = dss.Tables(0).Rows(i).Item("stor_name").ToString
                array1(1) = dss.Tables(0).Rows(i).Item("raseed").ToString
                ' For rows flagged k_nosale, the balance column shows a fixed label instead of a
                ' number.
                If CBool(dss.Tables(0).Rows(i).Item("k_nosale").ToString) Then
                    array1(1) = "صنف خدمي"
                End If
                Dim lvi As ListViewItem = New ListViewItem(array1)
                memo.List1.Items.Add(lvi)
            Next
            Conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Conn.Close()
        End Try
    End Sub

    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        f_memo.memo.Text = kesm_name.Text
        If f_memo.ShowDialog = Windows.Forms.DialogResult.OK Then
            kesm_name.Text = f_memo.memo.Text
        End If
    End Sub
    ''' <summary>
    ''' Opens the memo_s form without passing any data to it.
    ''' </summary>
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        memo_s.Show()

    End Sub

    Private Sub stor_name_SelectionChangeCommitted(ByVal sender As System.Object,
                                                   ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Looks up the selected store's id by name; NZ turns a missing match into an empty value. On
    ''' Error Resume Next leaves stor_id unchanged if the lookup throws.
    ''' </summary>
    Private Sub stor_name_SelectionChangeCommitted_1(ByVal sender As Object, ByVal e As EventArgs) Handles stor_name.SelectionChangeCommitted
        On Error Resume Next
        stor_id.Text = NZ(DLookup("stor_id", "stors", "stor_name= '" & Replace(stor_name.GetItemText(stor_name.SelectedItem), "'", "''") & "'"))

    End Sub

End Class
