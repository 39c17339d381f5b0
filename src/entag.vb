Partial Public Class entag
    Inherits System.Windows.Forms.Form

    Friend WithEvents k_n_nom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ChkB1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents sale_p As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TotalAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents stor_name_ent As System.Windows.Forms.ComboBox
    Friend WithEvents s_raseed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents unit_count As DevExpress.XtraEditors.TextEdit
    Friend WithEvents k_name0 As System.Windows.Forms.TextBox
    Friend WithEvents tot0 As System.Windows.Forms.TextBox
    Friend WithEvents dg As System.Windows.Forms.DataGridView
    Friend WithEvents oto As System.Windows.Forms.TextBox
    Friend WithEvents k_n_nom0 As System.Windows.Forms.TextBox
    Friend WithEvents k_unit_name0 As System.Windows.Forms.TextBox
    Friend WithEvents ssm As System.Windows.Forms.TextBox
    Friend WithEvents chk_raseed As System.Windows.Forms.TextBox

    Public Sub leave_code()
        ' Closes any picker left open from typing before the entry is resolved.
        kind_in.Close()

        If Not IsNumeric(k_n_nom.Text) And k_n_nom0.Text.Length = 0 And k_n_nom.Text.Length <> 0 Then

            k_n_nom.Focus()

        ElseIf IsNumeric(k_n_nom.Text) And k_n_nom0.Text.Length = 0 And k_n_nom.Text.Length < 8 Then

            k_n_nom.Focus()

        ElseIf IsNumeric(k_n_nom.Text) And k_n_nom.Text.Length > 8 Then

            ' The LIKE pattern wraps the typed digits in %, so any stored barcode that contains
            ' them matches, not only an exact barcode.
            If NZ(DLookup("k_code", "f_in_2", "k_unit_barcode like '%" & SqlText(k_n_nom.Text) & "%'")) <> 0 Then

                ' The balance is taken only when the item has a row for the selected store.
                ' Otherwise s_raseed keeps its previous value. A k_nosale item always shows a
                ' balance of 0.
                If Not IsDBNull(DLookup("raseed", "f_in_2", "k_unit_barcode like '%" & SqlText(k_n_nom.Text) & "%' and stor_name='" & SqlText(stor_name_ent.Text) & "'")) Then

                    If DLookup("k_nosale", "f_in_2", "k_unit_barcode like '%" & SqlText(k_n_nom.Text) & "%' ") = True Then
                        s_raseed.Text = 0


                    Else
                        s_raseed.Text = NZ(DLookup("raseed", "f_in_2", "k_unit_barcode like '%" & SqlText(k_n_nom.Text) & "%' and stor_name='" & SqlText(stor_name_ent.Text) & "'"))

                    End If

                End If


                k_n_nom0.Text = DLookup("k_code", "f_in_2", "k_unit_barcode like '%" & SqlText(k_n_nom.Text) & "%'")
                k_name0.Text = DLookup("k_name", "f_in_2", "k_unit_barcode like '%" & SqlText(k_n_nom.Text) & "%'")
                k_unit_name0.Text = DLookup("k_unit_name", "f_in_2", "k_unit_barcode like '%" & SqlText(k_n_nom.Text) & "%'")


                ' Sums sf_count over grid rows with the same code and unit, so ssm is the quantity
                ' already entered on this screen. Example: rows of 3 and 2 give 5. x is a String,
                ' so each addition goes through VB string-to-number coercion.
                Dim x As String = 0, y As Integer = 0
                For y = 0 To dg.RowCount - 1
                    If (dg.Rows(y).Cells("sf_k_code").Value = k_n_nom0.Text _
                        And dg.Rows(y).Cells("sf_k_unit_name").Value = k_unit_name0.Text) Then
                        x = x + Val(dg.Rows(y).Cells("sf_count").Value)

                    End If
                Next
                ssm.Text = x


                ' g_cost picks the costing method: 1 is the list price, 2 the last purchase cost,
                ' 3 the weighted average. Any other value leaves sale_p as it was.
                Select Case DLookup2("g_cost", "prop")

                    Case "1"
                        sale_p.Text = NZ(DLookup("k_uint_puy", "f_in_2", "k_code='" & SqlText(k_n_nom0.Text) & "' and k_unit_name ='" & SqlText(k_unit_name0.Text) & "'"))
                    Case "2"
                        sale_p.Text = NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & SqlText(k_n_nom0.Text) & "' and sf_k_unit_name='" & SqlText(k_unit_name0.Text) & "'"))
                    Case "3"
                        Dim total_wrth11, total_count11 As Double
                        Dim avrg_cost As Double = 0
                        total_wrth11 = 0
                        total_count11 = 0

                        ' Case 3 prices against the quantity still free: chk_raseed minus what the
                        ' grid already holds (ssm). Under 1 unit free, it falls back to the list
                        ' price from f_in.
                        If Val(NZ(chk_raseed.Text) - Val(ssm.Text)) < 1 Then
                            sale_p.Text = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & SqlText(k_n_nom0.Text) & "' and k_unit_name ='" & SqlText(k_unit_name0.Text) & "'"))
                        ElseIf Val(NZ(chk_raseed.Text) - Val(ssm.Text)) >= 1 Then
                            Dim x111 As Integer = 0
                            Dim strSQL As String = ""
                            strSQL = "SELECT * from p_avrg "
                            strSQL = strSQL & " WHERE " & "sf_k_code = @sf_k_code And sf_k_unit_name = @sf_k_unit_name"
                            strSQL = strSQL & " Order By fs_date DESC"
                            ' Conn must be closed at this point, because SqlConnection.Open throws
                            ' on a connection that is already open. It is closed again right after
                            ' Fill.
                            Conn.Open()
                            Dim Cmd_lst1 As New System.Data.SqlClient.SqlCommand(strSQL, Conn)
                            Cmd_lst1.Parameters.AddWithValue("@sf_k_code", k_n_nom0.Text)
                            Cmd_lst1.Parameters.AddWithValue("@sf_k_unit_name", k_unit_name0.Text)
                            Dim Cda_lst1 As New System.Data.SqlClient.SqlDataAdapter(Cmd_lst1)
                            Dim ds_lst1 As New DataSet
                            Cda_lst1.Fill(ds_lst1, "Tablev")
                            Conn.Close()

                            ' Walk purchases newest first and keep a running weighted average
                            ' until the units covered reach the free quantity. Example: free 6;
                            ' rows (cost 5, count 4) then (cost 8, count 5). After row 1: 20/4 =
                            ' 5.00, 4 < 6, so continue. After row 2: 60/9 = 6.67, 9 >= 6, so stop.
                            For x111 = 0 To ds_lst1.Tables(0).Rows.Count - 1
                                total_wrth11 = total_wrth11 + (Val(ds_lst1.Tables(0).Rows(x111)("sf_cost").ToString) * Val(ds_lst1.Tables(0).Rows(x111)("sf_count").ToString))
                                total_count11 = total_count11 + Val(ds_lst1.Tables(0).Rows(x111)("sf_count").ToString)
                                avrg_cost = Math.Round(total_wrth11 / total_count11, 2)
                                If total_count11 >= Val(chk_raseed.Text) - Val(ssm.Text) Then
                                    Exit For
                                End If
                            Next
                            ' If p_avrg returns no rows, the loop never runs and the price is set
                            ' to 0.
                            sale_p.Text = avrg_cost
                        End If

                End Select


                tot0.Text = k_n_nom0.Text & "-" & k_unit_name0.Text
                ' Replacing the barcode with the item name makes the field non-numeric while
                ' k_n_nom0 is filled. Leaving the field again therefore matches none of the
                ' branches and triggers no second lookup.
                k_n_nom.Text = k_name0.Text
                ' When the toggle is on, Button1's click runs without a second key press.
                If ChkB1.Checked = True Then
                    Button1.PerformClick()
                End If


            ElseIf NZ(DLookup("k_code", "f_in", "k_unit_barcode like '%" & SqlText(k_n_nom.Text) & "%'")) = 0 Then
                msgbox_30("صنف غير مسجل .. هل تريد تكويد صنف جديد ؟")
                ' The answer is read from msgbox_3 after msgbox_30 returns. No and Cancel both
                ' just reselect the typed text.
                If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
                    kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
                    ' Places the picker right-aligned with the field, three field heights plus 5
                    ' pixels below the field's top. Example: Top 100 and Height 20 give 165.
                    kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
                    kind_in.s1.Text = k_n_nom.Text
                    kind_in.stor_name0.Text = stor_name_ent.Text
                    kind_in.f.Text = "entag"
                    kind_in.fill_all_kinds()
                    kind_in.Show()
                    k_n_nom.Focus()
                ElseIf msgbox_3.DialogResult = Windows.Forms.DialogResult.No Then
                    k_n_nom.Focus()
                    k_n_nom.SelectAll()
                ElseIf msgbox_3.DialogResult = Windows.Forms.DialogResult.Cancel Then
                    k_n_nom.Focus()
                    k_n_nom.SelectAll()
                End If

            End If
        End If
    End Sub
    Public Sub leave_code_ent()
        ' Closes any picker left open from typing before the entry is resolved.
        kind_in.Close()

        If Not IsNumeric(k_n_nom_ent.Text) And k_n_nom0_ent.Text.Length = 0 And k_n_nom_ent.Text.Length <> 0 Then

            k_n_nom_ent.Focus()

        ElseIf IsNumeric(k_n_nom_ent.Text) And k_n_nom0_ent.Text.Length = 0 And k_n_nom_ent.Text.Length < 8 Then

            k_n_nom_ent.Focus()

        ElseIf IsNumeric(k_n_nom_ent.Text) And k_n_nom_ent.Text.Length > 8 Then

            If NZ(DLookup("k_code", "f_in_2", "k_unit_barcode like '%" & SqlText(k_n_nom_ent.Text) & "%'")) <> 0 Then

                If Not IsDBNull(DLookup("raseed", "f_in_2", "k_unit_barcode like '%" & SqlText(k_n_nom_ent.Text) & "%' and stor_name='" & SqlText(stor_name_ent.Text) & "'")) Then
                    If DLookup("k_nosale", "f_in_2", "k_unit_barcode like '%" & SqlText(k_n_nom_ent.Text) & "%' ") = True Then
                        s_raseed_ent.Text = 0
                    Else
                        ' In this variant the displayed balance is "0" on both branches.
                        s_raseed_ent.Text = "0"
                    End If


                End If


                k_n_nom0_ent.Text = DLookup("k_code", "f_in_2", "k_unit_barcode like '%" & SqlText(k_n_nom_ent.Text) & "%'")
                k_name0_ent.Text = DLookup("k_name", "f_in_2", "k_unit_barcode like '%" & SqlText(k_n_nom_ent.Text) & "%'")
                k_unit_name0_ent.Text = DLookup("k_unit_name", "f_in_2", "k_unit_barcode like '%" & SqlText(k_n_nom_ent.Text) & "%'")


                Dim x As String = 0, y As Integer = 0
                For y = 0 To dg_ent.RowCount - 1
                    If (dg_ent.Rows(y).Cells("sf_k_code").Value = k_n_nom0_ent.Text _
                        And dg_ent.Rows(y).Cells("sf_k_unit_name").Value = k_unit_name0_ent.Text) Then
                        x = x + Val(dg_ent.Rows(y).Cells("sf_count").Value)

                    End If
                Next
                ssm_ent.Text = x



                Select Case DLookup2("g_cost", "prop")

                    Case "1"
                        sale_p_ent.Text = NZ(DLookup("k_uint_puy", "f_in_2", "k_code='" & SqlText(k_n_nom0_ent.Text) & "' and k_unit_name ='" & SqlText(k_unit_name0_ent.Text) & "'"))
                    Case "2"
                        sale_p_ent.Text = NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & SqlText(k_n_nom0_ent.Text) & "' and sf_k_unit_name='" & SqlText(k_unit_name0_ent.Text) & "'"))
                    Case "3"
                        Dim total_wrth11, total_count11 As Double
                        Dim avrg_cost As Double = 0
                        total_wrth11 = 0
                        total_count11 = 0
                        If Val(NZ(chk_raseed_ent.Text) - Val(ssm_ent.Text)) < 1 Then
                            sale_p_ent.Text = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & SqlText(k_n_nom0_ent.Text) & "' and k_unit_name ='" & SqlText(k_unit_name0_ent.Text) & "'"))
                        ElseIf Val(NZ(chk_raseed_ent.Text) - Val(ssm_ent.Text)) >= 1 Then
                            Dim x111 As Integer = 0
                            Dim strSQL As String = ""
                            strSQL = "SELECT * from p_avrg "
                            strSQL = strSQL & " WHERE " & "sf_k_code = @sf_k_code And sf_k_unit_name = @sf_k_unit_name"
                            strSQL = strSQL & " Order By fs_date DESC"
                            Conn.Open()
                            Dim Cmd_lst1 As New System.Data.SqlClient.SqlCommand(strSQL, Conn)
                            Cmd_lst1.Parameters.AddWithValue("@sf_k_code", k_n_nom0_ent.Text)
                            Cmd_lst1.Parameters.AddWithValue("@sf_k_unit_name", k_unit_name0_ent.Text)
                            Dim Cda_lst1 As New System.Data.SqlClient.SqlDataAdapter(Cmd_lst1)
                            Dim ds_lst1 As New DataSet
                            Cda_lst1.Fill(ds_lst1, "Tablev")
                            Conn.Close()

                            For x111 = 0 To ds_lst1.Tables(0).Rows.Count - 1
                                total_wrth11 = total_wrth11 + (Val(ds_lst1.Tables(0).Rows(x111)("sf_cost").ToString) * Val(ds_lst1.Tables(0).Rows(x111)("sf_count").ToString))
                                total_count11 = total_count11 + Val(ds_lst1.Tables(0).Rows(x111)("sf_count").ToString)
                                avrg_cost = Math.Round(total_wrth11 / total_count11, 2)
                                If total_count11 >= Val(chk_raseed_ent.Text) - Val(ssm_ent.Text) Then
                                    Exit For
                                End If
                            Next
                            sale_p_ent.Text = avrg_cost
                        End If

                End Select


                tot0_ent.Text = k_n_nom0_ent.Text & "-" & k_unit_name0_ent.Text
                k_n_nom_ent.Text = k_name0_ent.Text
                If ChkB1_ent.Checked = True Then
                    Button1_ent.PerformClick()
                End If
                ' The balance is reset to 0 and recomputed only when p_rassed is False or
                ' ent_p_cost is "3". The "#.00" format shows zero as ".00", which Val still reads
                ' as 0.
                chk_raseed_ent.Text = 0
                If GlobalVariables.p_rassed = False Or GlobalVariables.ent_p_cost = "3" Then

                    ' With u_fasl on, the balance covers only the current year. Otherwise it
                    ' covers every year for the branch.
                    If GlobalVariables.u_fasl = True Then
                        chk_raseed_ent.Text = Val(Dsum("raseed", "f_in_2", "k_code='" & SqlText(k_n_nom0_ent.Text) & "' and k_unit_name='" & SqlText(k_unit_name0_ent.Text) & "' and yr ='" & GlobalVariables.curnt_year & "' and branch_id = '" & GlobalVariables.c_Branch_Id & "'")).ToString("#.00")

                    Else
                        chk_raseed_ent.Text = Val(Dsum("raseed", "f_in_2", "k_code='" & SqlText(k_n_nom0_ent.Text) & "' and k_unit_name='" & SqlText(k_unit_name0_ent.Text) & "' and branch_id = '" & GlobalVariables.c_Branch_Id & "'")).ToString("#.00")

                    End If


                End If

            ElseIf NZ(DLookup("k_code", "f_in", "k_unit_barcode like '%" & SqlText(k_n_nom_ent.Text) & "%'")) = 0 Then
                msgbox_30("صنف غير مسجل .. هل تريد تكويد صنف جديد ؟")
                If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
                    kind_in.Left = k_n_nom_ent.Left + k_n_nom_ent.Width - kind_in.Width
                    kind_in.Top = k_n_nom_ent.Top + 3 * k_n_nom_ent.Height + 5
                    kind_in.s1.Text = k_n_nom_ent.Text
                    ' Unlike leave_code, the picker gets no store name here, and it is tagged
                    ' "entag_ent" instead of "entag".
                    kind_in.stor_name0.Text = ""
                    kind_in.f.Text = "entag_ent"
                    kind_in.fill_all_kinds()
                    kind_in.Show()
                    k_n_nom_ent.Focus()
                ElseIf msgbox_3.DialogResult = Windows.Forms.DialogResult.No Then
                    k_n_nom_ent.Focus()
                    k_n_nom_ent.SelectAll()
                ElseIf msgbox_3.DialogResult = Windows.Forms.DialogResult.Cancel Then
                    k_n_nom_ent.Focus()
                    k_n_nom_ent.SelectAll()
                End If

            End If
        End If
    End Sub
    ''' <summary>
    ''' Doubles single quotes so the value stays inside a quoted SQL literal. Nothing becomes an
    ''' empty string.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs)

        kind_in.Show()
        kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
        kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5

    End Sub
    Private Sub k_n_nom_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs)
        Dim formCount As Boolean
        ' Refreshes the picker only when one is already open and the field is not empty. Typing
        ' never opens a picker here.
        Dim openForms = Application.OpenForms().OfType(Of kind_in)()
        formCount = openForms.Any()
        If formCount Then
            If k_n_nom.Text.Length > 0 Then

                kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
                kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
                kind_in.s1.Text = k_n_nom.Text
                kind_in.stor_name0.Text = ""
                kind_in.f.Text = "entag"
                kind_in.fill_all_kinds()
                kind_in.Show()
                k_n_nom.Focus()
            End If
        End If
    End Sub
    Private Sub k_n_nom_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = ChrW(13) Then
            If k_n_nom.Text.Length = 0 Then
                k_n_nom.Focus()
            Else


            End If
        Else


        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)
        With acount_in
            .frms.Text = "entag"

            .ShowDialog()

            ' ShowDialog is modal, so this focus call runs only after the dialog has closed.
            .s1.Focus()

        End With
    End Sub

    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs)
        If dg.SelectedRows.Count > 0 Then
            ' Only the first selected row is removed. The totals are then rebuilt from grid
            ' columns 8 and 5.
            dg.Rows.Remove(dg.SelectedRows(0))
            fs_total.Text = Val(gerTotal(dg, 8))
            TotalAmount.Text = Val(gerTotal(dg, 8))
            unit_count.Text = Val(gerTotal(dg, 5))
            dg.ClearSelection()
        Else
            ' With nothing selected, the grid and totals stay unchanged.
            msgbox_f0("اختر صنف لحذفه")
            Exit Sub
        End If
    End Sub

End Class
