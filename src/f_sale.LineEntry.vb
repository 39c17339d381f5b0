' Adds the item entered on the sale form to the invoice, either as a new line or merged into an
' existing line, then recomputes the invoice totals. Button1_Click checks the selection and the
' stock, picks a unit cost by the costing mode in GlobalVariables.u_p_cost, and writes the line
' straight into grid dg (hala "new") or into DSet2's sf_sale table (hala "edit"). ssm holds the
' quantity of the same item and unit already on the grid, and both the stock check and the
' average-cost path read it. The shared helpers checkGrid and gerTotal scan grid columns by
' position, so they depend on the grid's column order.
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class f_sale
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the add-line button. It rejects an empty or unsellable item and enforces the stock
    ''' balance unless k_nosale is checked. It then adds or merges the line according to hala and
    ''' refreshes the totals. Any hala value other than "new" or "edit" does nothing after the
    ''' checks.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' k_n_nom0 holds the chosen item's code. Empty means nothing was picked from the item
        ' list, so the user is told how to pick one and focus returns to the code box.
        If k_n_nom0.Text.Length = 0 Then
            msgbox_f0("  يرجى اختيار الصنف من قائمةالأصناف عن طريق  الضغط من لوحة المفاتيح على سهم لأسفل أو علامة المنظار على الشاشة")
            k_n_nom.Focus()
            Exit Sub
        End If
        ' A checked kham02 marks the item as not allowed for sale in its settings, so the line is
        ' refused.
        If kham02.Checked = True Then
            msgbox_f0("هذا الصنف غير مسموح بيعه ... حسب الإعدادات المحدده في بيانات الصنف")
            k_n_nom.Focus()
            Exit Sub
        End If

        ' Items flagged k_nosale skip the stock check entirely.
        If k_nosale.Checked = False Then


            ' ssm is computed when stock must be checked or when average cost (mode "3") will need
            ' it. Otherwise it keeps whatever value it held before.
            If GlobalVariables.p_rassed = False Or GlobalVariables.u_p_cost = "3" Then
                Dim sm As String = 0
                ' Sums the quantity already on the grid for this exact code and unit. For example,
                ' two rows of 3 and 2 give ssm = 5.
                For i As Integer = 0 To dg.RowCount - 1
                    If dg.Rows(i).Cells("sf_k_code").Value = k_n_nom0.Text And dg.Rows(i).Cells("sf_k_unit_name").Value = k_unit_name0.Text Then
                        sm = sm + Val(dg.Rows(i).Cells("sf_count").Value)
                    End If
                Next
                ssm.Text = sm

                ' Free balance is chk_raseed minus ssm. With balance 10, ssm 5 and countt 7, 10 -
                ' 5 < 7, so the line is refused and countt is reset to the 5 still available.
                If GlobalVariables.p_rassed = False AndAlso Val(chk_raseed.Text) - Val(ssm.Text) < Val(countt.Text) Then
                    msgbox_f0("الرصيد المتوفر لا يكفي الكمية المصروفه")
                    countt.Focus()
                    countt.Text = Val(chk_raseed.Text) - Val(ssm.Text)
                    countt.SelectAll()

                    Exit Sub
                End If
            End If
        End If

        Select Case hala.Text
            Case "new"


                ' q2 is the row whose column 13 equals tot0, compared without regard to case. That
                ' row is the candidate to merge into; -1 means no match.
                Dim q2 As Integer = checkGrid(tot0.Text, dg, 13)
                Dim q As Integer = checkGrid(k_unit_name0.Text, dg, 3)
                ' With GlobalVariables.repet off, matching rows are never merged and every add
                ' creates a new row.
                If GlobalVariables.repet = False Then q2 = -1
                If q2 = -1 Then
                    With dg
                        .Rows.Add()
                        ' Serial column s gets the new row count, so lines are numbered in the
                        ' order they were added.
                        .Rows(.Rows.Count - 1).Cells("s").Value = dg.RowCount

                        .Rows(.Rows.Count - 1).Cells("sf_k_code").Value = k_n_nom0.Text
                        .Rows(.Rows.Count - 1).Cells("sf_k_name").Value = k_name0.Text
                        .Rows(.Rows.Count - 1).Cells("sf_k_unit_name").Value = k_unit_name0.Text
                        .Rows(.Rows.Count - 1).Cells("sf_raseed").Value = 0
                        .Rows(.Rows.Count - 1).Cells("sf_count").Value = countt.Text
                        .Rows(.Rows.Count - 1).Cells("sf_sale").Value = sale_p.Text
                        ' Line sale total is quantity times price. Val turns blank or non-numeric
                        ' text into 0.
                        .Rows(.Rows.Count - 1).Cells("sf_b_total").Value = Val(countt.Text) * Val(sale_p.Text)
                        ' Mode "1" takes k_uint_puy from f_in for this code and unit. Mode "2"
                        ' takes the sf_cost that DLast returns from sub_purch. Mode "3" averages
                        ' recent purchase costs.
                        Select Case GlobalVariables.u_p_cost
                            Case "1"
                                .Rows(.Rows.Count - 1).Cells("sf_cost").Value = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & k_n_nom0.Text.Replace("'", "''") & "' and k_unit_name ='" & k_unit_name0.Text.Replace("'", "''") & "'"))
                            Case "2"
                                .Rows(.Rows.Count - 1).Cells("sf_cost").Value = NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & k_n_nom0.Text.Replace("'", "''") & "' and sf_k_unit_name='" & k_unit_name0.Text.Replace("'", "''") & "'"))
                            Case "3"
                                Dim s As Double = 0
                                ' With less than one unit of free stock there is nothing to
                                ' average, so mode "3" falls back to the f_in cost.
                                If Val(NZ(chk_raseed.Text) - Val(ssm.Text)) < 1 Then
                                    .Rows(.Rows.Count - 1).Cells("sf_cost").Value = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & k_n_nom0.Text.Replace("'", "''") & "' and k_unit_name ='" & k_unit_name0.Text.Replace("'", "''") & "'"))
                                ElseIf Val(NZ(chk_raseed.Text) - Val(ssm.Text)) >= 1 Then
                                    Dim Str As String = ""
                                    ' Reads p_avrg rows for this item and unit, newest first, so
                                    ' the average is taken over the latest purchases.
                                    Str = "SELECT * from p_avrg "
                                    Str += " WHERE sf_k_code = @code And sf_k_unit_name = @unit"
                                    Str += " Order By fs_date DESC"
                                    ' Conn is shared. The Finally closes it even if the fill
                                    ' throws, so a later Open is not refused because the
                                    ' connection is still open.
                                    Conn.Open()
                                    Dim cmdp As New SqlCommand(Str, Conn)
                                    cmdp.Parameters.AddWithValue("@code", k_n_nom0.Text)
                                    cmdp.Parameters.AddWithValue("@unit", k_unit_name0.Text)
                                    Dim adpd As New SqlDataAdapter(cmdp)
                                    Dim dst As New DataSet

                                    Try
                                        adpd.Fill(dst, "Tablev")
                                    Finally
                                        Conn.Close()
                                    End Try
                                    Dim sm_count As Double = 0
                                    Dim sm_total As Double = 0

                                    ' Keeps a running weighted average and stops once the
                                    ' accumulated purchase quantity covers the free stock.
                                    ' Example: free stock 10, rows (cost 5, qty 4) then (6, 8).
                                    ' After the first row s = 5 and 4 < 10; after the second,
                                    ' 68/12 gives s = 5.67 and 12 >= 10 ends the loop. With no
                                    ' rows, s stays 0.
                                    For ii As Integer = 0 To dst.Tables(0).Rows.Count - 1
                                        sm_total += Val(dst.Tables(0).Rows(ii).Item("sf_cost").ToString()) * Val(dst.Tables(0).Rows(ii).Item("sf_count").ToString())
                                        sm_count += Val(dst.Tables(0).Rows(ii).Item("sf_count").ToString())
                                        s = Math.Round((sm_total / sm_count), 2)
                                        If sm_count >= Val(chk_raseed.Text) - Val(ssm.Text) Then Exit For
                                    Next


                                    .Rows(.Rows.Count - 1).Cells("sf_cost").Value = s
                                End If
                        End Select


                        ' Line cost total uses the entered quantity and the cost just written to
                        ' the row.
                        .Rows(.Rows.Count - 1).Cells("sf_total_cost").Value = Val(countt.Text) * Val(.Rows(.Rows.Count - 1).Cells("sf_cost").Value)
                        .Rows(.Rows.Count - 1).Cells("serials").Value = ""
                        .Rows(.Rows.Count - 1).Cells("shohna").Value = ""
                        .Rows(.Rows.Count - 1).Cells("tot").Value = tot0.Text
                        .Rows(.Rows.Count - 1).Cells("fs_code1").Value = fs_code.Text
                        ' setu "new" marks grid rows added through this path.
                        .Rows(.Rows.Count - 1).Cells("setu").Value = "new"
                        ' The kinds lookup matches the item code exactly.
                        .Rows(.Rows.Count - 1).Cells("wasf").Value = DLookup("wasf", "kinds", "k_code='" & k_n_nom0.Text.Replace("'", "''") & "'")
                        .Rows(.Rows.Count - 1).Cells("model").Value = NZ(DLookup("model", "kinds", "k_code='" & k_n_nom0.Text.Replace("'", "''") & "'"))
                        .Rows(.Rows.Count - 1).Cells("matlop").Value = NZ(countt_mt.Text)
                    End With

                Else
                    ' Merge path: q2 points at an existing row, so quantity and sale total are
                    ' added to its values rather than replacing them.
                    Dim r As New DataGridViewRow

                    r = dg.Rows(q2)
                    r.Cells("sf_count").Value = Val(countt.Text) + Val(r.Cells("sf_count").Value)
                    r.Cells("sf_b_total").Value = Val(Val(countt.Text) * Val(sale_p.Text)) + Val(r.Cells("sf_b_total").Value)
                    ' Cost is recomputed for the merged row with the same three modes, and it
                    ' replaces the old cost rather than blending with it.
                    Select Case GlobalVariables.u_p_cost
                        Case "1"
                            r.Cells("sf_cost").Value = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & k_n_nom0.Text.Replace("'", "''") & "' and k_unit_name ='" & k_unit_name0.Text.Replace("'", "''") & "'"))
                        Case "2"
                            r.Cells("sf_cost").Value = NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & k_n_nom0.Text.Replace("'", "''") & "' and sf_k_unit_name='" & k_unit_name0.Text.Replace("'", "''") & "'"))
                        Case "3"
                            Dim s As Double = 0
                            If Val(NZ(chk_raseed.Text) - Val(ssm.Text)) < 1 Then
                                r.Cells("sf_cost").Value = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & k_n_nom0.Text.Replace("'", "''") & "' and k_unit_name ='" & k_unit_name0.Text.Replace("'", "''") & "'"))
                            ElseIf Val(NZ(chk_raseed.Text) - Val(ssm.Text)) >= 1 Then
                                Dim Str As String = ""
                                Str = "SELECT * from p_avrg "
                                Str += " WHERE sf_k_code = @code And sf_k_unit_name = @unit"
                                Str += " Order By fs_date DESC"
                                Conn.Open()
                                Dim cmdp As New SqlCommand(Str, Conn)
                                cmdp.Parameters.AddWithValue("@code", k_n_nom0.Text)
                                cmdp.Parameters.AddWithValue("@unit", k_unit_name0.Text)
                                Dim adpd As New SqlDataAdapter(cmdp)
                                Dim dst As New DataSet

                                Try
                                    adpd.Fill(dst, "Tablev")
                                Finally
                                    Conn.Close()
                                End Try
                                Dim sm_count As Double = 0
                                Dim sm_total As Double = 0

                                For ii As Integer = 0 To dst.Tables(0).Rows.Count - 1
                                    sm_total += Val(dst.Tables(0).Rows(ii).Item("sf_cost").ToString()) * Val(dst.Tables(0).Rows(ii).Item("sf_count").ToString())
                                    sm_count += Val(dst.Tables(0).Rows(ii).Item("sf_count").ToString())
                                    s = Math.Round((sm_total / sm_count), 2)
                                    If sm_count >= Val(chk_raseed.Text) - Val(ssm.Text) Then Exit For
                                Next


                                r.Cells("sf_cost").Value = s
                            End If
                    End Select


                    ' Total cost uses the merged quantity. For example, 4 existing plus 3 new at
                    ' cost 5 gives 35.
                    r.Cells("sf_total_cost").Value = CDbl(r.Cells("sf_count").Value) * Val(r.Cells("sf_cost").Value)
                End If
                ' Clears the entry fields, refreshes totals from the grid, closes kind_in and
                ' drops the grid selection.
                cleartxt()
                Call sum_all_invoice()
                kind_in.Close()
                dg.ClearSelection()
            ' Edit mode builds a row for DSet2's sf_sale table instead of adding grid cells
            ' directly.
            Case "edit"


                Dim q2 As Integer = checkGrid(tot0.Text, dg, 13)
                Dim q As Integer = checkGrid(k_unit_name0.Text, dg, 3)
                If GlobalVariables.repet = False Then q2 = -1
                If q2 = -1 Then

                    Dim rowww As DataRow
                    ' The new row carries id_ky, tying it to the invoice being edited.
                    rowww = Me.DSet2.Tables("sf_sale").NewRow()
                    rowww("id_ky") = id_ky.Text
                    rowww("sf_k_code") = k_n_nom0.Text
                    rowww("sf_k_name") = k_name0.Text
                    rowww("sf_k_unit_name") = k_unit_name0.Text
                    ' "#.00" stores formatted text. A zero formats as ".00" because # drops a
                    ' leading zero.
                    rowww("sf_raseed") = Val(0).ToString("#.00")
                    rowww("sf_count") = Val(countt.Text).ToString("#.00")
                    rowww("sf_sale") = Val(sale_p.Text).ToString("#.00")
                    rowww("sf_b_total") = Val(countt.Text) * Val(sale_p.Text)
                    Select Case GlobalVariables.u_p_cost
                        Case "1"
                            rowww("sf_cost") = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & k_n_nom0.Text.Replace("'", "''") & "' and k_unit_name ='" & k_unit_name0.Text.Replace("'", "''") & "'"))
                        Case "2"
                            rowww("sf_cost") = NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & k_n_nom0.Text.Replace("'", "''") & "' and sf_k_unit_name='" & k_unit_name0.Text.Replace("'", "''") & "'"))
                        Case "3"
                            Dim s As Double = 0
                            If Val(NZ(chk_raseed.Text) - Val(ssm.Text)) < 1 Then
                                rowww("sf_cost") = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & k_n_nom0.Text.Replace("'", "''") & "' and k_unit_name ='" & k_unit_name0.Text.Replace("'", "''") & "'"))
                            ElseIf Val(NZ(chk_raseed.Text) - Val(ssm.Text)) >= 1 Then
                                Dim Str As String = ""
                                Str = "SELECT * from p_avrg "
                                Str += " WHERE sf_k_code = @code And sf_k_unit_name = @unit"
                                Str += " Order By fs_date DESC"
                                Conn.Open()
                                Dim cmdp As New SqlCommand(Str, Conn)
                                cmdp.Parameters.AddWithValue("@code", k_n_nom0.Text)
                                cmdp.Parameters.AddWithValue("@unit", k_unit_name0.Text)
                                Dim adpd As New SqlDataAdapter(cmdp)
                                Dim dst As New DataSet

                                Try
                                    adpd.Fill(dst, "Tablev")
                                Finally
                                    Conn.Close()
                                End Try
                                Dim sm_count As Double = 0
                                Dim sm_total As Double = 0

                                For ii As Integer = 0 To dst.Tables(0).Rows.Count - 1
                                    sm_total += Val(dst.Tables(0).Rows(ii).Item("sf_cost").ToString()) * Val(dst.Tables(0).Rows(ii).Item("sf_count").ToString())
                                    sm_count += Val(dst.Tables(0).Rows(ii).Item("sf_count").ToString())
                                    s = Math.Round((sm_total / sm_count), 2)
                                    ' In edit mode the average stops at the full chk_raseed
                                    ' balance, not the balance less ssm that the branch test above
                                    ' uses.
                                    If sm_count >= Val(chk_raseed.Text) - 0 Then Exit For
                                Next


                                rowww("sf_cost") = s
                            End If
                    End Select


                    ' CDbl parses the "#.00" text back to a number for the cost total.
                    rowww("sf_total_cost") = CDbl(rowww("sf_count")) * Val(rowww("sf_cost"))
                    rowww("serials") = 0
                    rowww("shohna") = 0
                    rowww("tot") = tot0.Text
                    rowww("fs_code") = fs_code.Text
                    rowww("wasf") = DLookup("wasf", "kinds", "k_code='" & k_n_nom0.Text.Replace("'", "''") & "'")
                    rowww("shamel") = NZ(DLookup("shamel", "kinds", "k_code='" & k_n_nom0.Text.Replace("'", "''") & "'"))
                    rowww("matlop") = NZ(countt_mt.Text)

                    ' After the table row is added, column 0 of every grid row is renumbered 1 to
                    ' n.
                    DSet2.Tables("sf_sale").Rows.Add(rowww)
                    For i_i As Integer = 0 To dg.RowCount - 1
                        dg.Rows(i_i).Cells(0).Value = i_i + 1
                    Next

                Else

                    Dim r As New DataGridViewRow

                    r = dg.Rows(q2)
                    ' The formatted existing quantity is converted back to a number by + with a
                    ' numeric operand, so the result is the sum of both quantities.
                    r.Cells("sf_count").Value = Val(countt.Text) + Val(r.Cells("sf_count").Value).ToString("#.00")
                    ' The merged sale total is stored as "#.00" text, matching how edit-mode rows
                    ' keep their amounts.
                    r.Cells("sf_b_total").Value = (Val(Val(countt.Text) * Val(sale_p.Text)) + CDbl(r.Cells("sf_b_total").Value)).ToString("#.00")
                    Select Case GlobalVariables.u_p_cost
                        Case "1"
                            r.Cells("sf_cost").Value = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & k_n_nom0.Text.Replace("'", "''") & "' and k_unit_name ='" & k_unit_name0.Text.Replace("'", "''") & "'"))
                        Case "2"
                            r.Cells("sf_cost").Value = NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & k_n_nom0.Text.Replace("'", "''") & "' and sf_k_unit_name='" & k_unit_name0.Text.Replace("'", "''") & "'"))
                        Case "3"
                            Dim s As Double = 0
                            If Val(NZ(chk_raseed.Text) - Val(ssm.Text)) < 1 Then
                                r.Cells("sf_cost").Value = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & k_n_nom0.Text.Replace("'", "''") & "' and k_unit_name ='" & k_unit_name0.Text.Replace("'", "''") & "'"))
                            ElseIf Val(NZ(chk_raseed.Text) - Val(ssm.Text)) >= 1 Then
                                Dim Str As String = ""
                                Str = "SELECT * from p_avrg "
                                Str += " WHERE sf_k_code = @code And sf_k_unit_name = @unit"
                                Str += " Order By fs_date DESC"
                                Conn.Open()
                                Dim cmdp As New SqlCommand(Str, Conn)
                                cmdp.Parameters.AddWithValue("@code", k_n_nom0.Text)
                                cmdp.Parameters.AddWithValue("@unit", k_unit_name0.Text)
                                Dim adpd As New SqlDataAdapter(cmdp)
                                Dim dst As New DataSet

                                Try
                                    adpd.Fill(dst, "Tablev")
                                Finally
                                    Conn.Close()
                                End Try
                                Dim sm_count As Double = 0
                                Dim sm_total As Double = 0

                                For ii As Integer = 0 To dst.Tables(0).Rows.Count - 1
                                    sm_total += Val(dst.Tables(0).Rows(ii).Item("sf_cost").ToString()) * Val(dst.Tables(0).Rows(ii).Item("sf_count").ToString())
                                    sm_count += Val(dst.Tables(0).Rows(ii).Item("sf_count").ToString())
                                    s = Math.Round((sm_total / sm_count), 2)
                                    If sm_count >= Val(chk_raseed.Text) - 0 Then Exit For
                                Next


                                r.Cells("sf_cost").Value = s
                            End If
                    End Select


                    ' Total cost is the merged quantity times the new cost, both read through Val.
                    r.Cells("sf_total_cost").Value = Val(r.Cells("sf_count").Value) * Val(r.Cells("sf_cost").Value)
                End If
                cleartxt()
                Call sum_all_invoice()
                kind_in.Close()
                dg.ClearSelection()

        End Select
    End Sub

    ''' <summary>
    ''' Reads invoice totals from grid columns by position: 6 into unit_count, 10 into fs_total
    ''' (also copied to TotalAmount), and 8 into fs_tak.
    ''' </summary>
    Sub sum_all_invoice()
        unit_count.Text = Val(gerTotal(dg, 6))
        fs_total.Text = Val(gerTotal(dg, 10))
        fs_tak.Text = Val(gerTotal(dg, 8))
        TotalAmount.Text = fs_total.Text
    End Sub
    ''' <summary>
    ''' Returns the index of the first row whose column c equals s, ignoring case. Returns -1 when
    ''' nothing matches or the grid is empty.
    ''' </summary>
    Shared Function checkGrid(ByVal s As String, ByVal dg As DataGridView, ByVal c As Short) As Integer
        Dim f As Short = -1
        For i As Short = 0 To dg.RowCount - 1
            If s.ToUpper = dg.Item(c, i).Value.ToString.ToUpper Then f = i : Exit For


        Next

        Return f
    End Function
    ''' <summary>
    ''' Sums column c over all rows. Val reads only leading numbers, so "12.5" adds 12.5 and a blank
    ''' cell adds 0.
    ''' </summary>
    Shared Function gerTotal(ByVal dg As DataGridView, ByVal c As Integer) As Decimal


        Dim f As Decimal
        For i As Short = 0 To dg.RowCount - 1

            f += Val(dg.Item(c, i).Value)

        Next

        Return f
    End Function
    ''' <summary>
    ''' Sums column c only for rows whose column w is above 0. For example, rows (c=10, w=0) and
    ''' (c=20, w=5) give 20.
    ''' </summary>
    Shared Function gerTotal_tax(ByVal dg As DataGridView, ByVal c As Integer, ByVal w As Integer) As Decimal


        Dim f As Decimal
        For i As Short = 0 To dg.RowCount - 1
            If Val(dg.Item(w, i).Value) > 0 Then
                f += Val(dg.Item(c, i).Value)
            Else : f += 0
            End If
        Next

        Return f
    End Function
    ''' <summary>
    ''' Sums column c for rows whose column w reads "True" as text, which is how a Boolean True
    ''' converts. On Error Resume Next lets the loop pass over a row that raises an error and keep
    ''' summing.
    ''' </summary>
    Shared Function gerTotal_shamel(ByVal dg As DataGridView, ByVal c As Integer, ByVal w As Integer) As Decimal
        On Error Resume Next
        Dim f As Decimal
        For i As Short = 0 To dg.RowCount - 1
            If Convert.ToString(dg.Item(w, i).Value) = "True" Then
                f += Val(dg.Item(c, i).Value)
            Else : f += 0

            End If
        Next
        Return f
    End Function

    ''' <summary>
    ''' Runs leave_code whenever focus leaves the item code box.
    ''' </summary>
    Private Sub k_n_nom_Leave(sender As Object, e As EventArgs) Handles k_n_nom.Leave
        Call leave_code()
    End Sub
End Class
