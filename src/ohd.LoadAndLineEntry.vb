' Item lines are entered into the grid dg, which is backed by the DSet2 table "sf_ohd", and the
' invoice totals are kept up to date. Load sets column and button visibility from user setting
' flags. Button1_Click reads the entry text boxes and either appends a new DataRow or adds to a
' matching grid row found by checkGrid. It costs the line using the method chosen by u_p_cost,
' then calls cleartxt to reset the entry fields and sum_all_invoice to recompute the totals from
' grid columns. lok_b and unlok_b switch the form between its locked and editable states.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Public Class ohd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Image 0 shows the checked state and image 1 the unchecked state, so the icon follows the
    ''' toggle, including when Load sets Checked.
    ''' </summary>
    Private Sub CheckButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkB1.CheckedChanged
        If ChkB1.Checked = True Then
            ChkB1.ImageIndex = 0
        Else
            ChkB1.ImageIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Disables the line-entry controls and the grid, leaving Button5 as the only enabled button
    ''' touched here; unlok_b reverses each of these settings.
    ''' </summary>
    Public Sub lok_b()
        Button1.Enabled = False
        dg.Enabled = False
        Button12.Enabled = False
        Button14.Enabled = False
        Button15.Enabled = False
        ChkB1.Enabled = False
        k_n_nom.Enabled = False
        Button5.Enabled = True
    End Sub

    Public Sub unlok_b()

        Button1.Enabled = True
        dg.Enabled = True
        Button12.Enabled = True
        Button14.Enabled = True
        Button15.Enabled = True
        k_n_nom.Enabled = True
        Button5.Enabled = False

        ChkB1.Enabled = True


    End Sub

    ''' <summary>
    ''' Resets the entry fields for the next line, putting the count back to 1 and the price and
    ''' discount fields to 0, and returns focus to the code box.
    ''' </summary>
    Public Sub cleartxt()
        k_n_nom.Text = ""

        k_n_nom0.Text = ""
        kham01.Text = ""
        kham02.Checked = False
        countt.Text = "1"
        sale_p.Text = "0"
        k_name0.Text = ""
        k_khasm0.Text = "0"
        k_khasm0_c.Text = "0"
        k_unit_name0.Text = ""
        k_n_nom.Focus()



    End Sub

    ''' <summary>
    ''' Unlike cleartxt, this also clears kesm_name and zeroes the invoice totals fs_total,
    ''' fs_khasm_p and fs_tak, but leaves kham01 and kham02 untouched.
    ''' </summary>
    Public Sub cleartxt2()
        k_n_nom.Text = ""
        k_n_nom0.Text = ""

        countt.Text = "1"

        sale_p.Text = "0"
        kesm_name.Text = ""

        k_name0.Text = ""
        k_khasm0.Text = "0"
        k_khasm0_c.Text = "0"

        k_unit_name0.Text = ""
        fs_total.Text = 0
        fs_khasm_p.Text = 0
        fs_tak.Text = 0
        k_n_nom.Focus()


    End Sub


    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Close()
        Me.Dispose()
        ' Errors are ignored from here on, so closing kind_in cannot fail the handler after the
        ' form is already closed.
        On Error Resume Next
        kind_in.Close()


    End Sub
    Private Sub f_sale_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mizan_vr = False
        Split1.Panel2Collapsed = True
        k_n_nom.Focus()
        ' From here every failing statement is skipped, so a column missing from dg leaves the
        ' rest of the setup running.
        On Error Resume Next

        ComboBoxData(stor_name, "stors", "stor_name", "stor_name like'%%'", "stor_name")


        ' The flags are compared as strings: "True" shows the column, "False" hides it, and any
        ' other value leaves the designer setting as it is.
        If u_v_f1 = "True" Then : dg.Columns.Item("sf_k_unit_name").Visible = True
        Else : If u_v_f1 = "False" Then : dg.Columns.Item("sf_k_unit_name").Visible = False
            End If
        End If

        If u_v_f2 = "True" Then : dg.Columns.Item("model").Visible = True
        Else : If u_v_f2 = "False" Then : dg.Columns.Item("model").Visible = False
            End If
        End If

        dg.Columns.Item("sf_raseed").Visible = False

        If u_v_f6 = "True" Then : dg.Columns.Item("serials").Visible = True
        Else : If u_v_f6 = "False" Then : dg.Columns.Item("serials").Visible = False
            End If
        End If

        If u_v_f7 = "True" Then : dg.Columns.Item("shohna").Visible = True
        Else : If u_v_f7 = "False" Then : dg.Columns.Item("shohna").Visible = False
            End If
        End If

        ' Unlike the column flags, any value other than "True" unchecks ChkB1.
        If v_chk8 = "True" Then : ChkB1.Checked = True
        Else : ChkB1.Checked = False

        End If

        If view_user2 = "True" Then : Button7.Visible = True
        Else : If view_user2 = "False" Then : Button7.Visible = False
            End If
        End If
        If u_v_takdery = True Then
            dg.Columns.Item("sf_sale").Visible = True
            dg.Columns.Item("sf_b_total").Visible = True

        Else
            dg.Columns.Item("sf_sale").Visible = False
            dg.Columns.Item("sf_b_total").Visible = False
        End If




    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' k_n_nom0 holds the chosen item code, so an empty value means no item was picked from the
        ' list and nothing is added.
        If k_n_nom0.Text.Length = 0 Then
            msgbox_f0("  يرجى اختيار الصنف من قائمةالأصناف عن طريق  الضغط من لوحة المفاتيح على سهم لأسفل أو علامة المنظار على الشاشة")

            k_n_nom.Focus()
            Return
        End If

        Dim i, j As Integer
        ' Searches column 12 (the tot column) for tot0's value, ignoring case; a match means the
        ' line is merged into that row instead of added.
        i = checkGrid(tot0.Text, dg, 12)
        j = checkGrid(k_unit_name0.Text, dg, 3)

        ' When repet is False, duplicates are never merged and every click appends a new row.
        If repet = False Then i = -1
        If i = -1 Then

            Dim row As DataRow = DSet2.Tables("sf_ohd").NewRow
            row("id_ky") = id_ky.Text
            row("sf_k_code") = k_n_nom0.Text
            row("sf_k_name") = k_name0.Text
            row("sf_k_unit_name") = k_unit_name0.Text
            row("sf_raseed") = Val(0).ToString("#.00")
            row("sf_count") = Val(countt.Text).ToString("#.00")
            row("sf_sale") = Val(sale_p.Text).ToString("#.00")
            row("sf_b_total") = Val(countt.Text) * Val(sale_p.Text)

            ' u_p_cost selects the cost source: 1 is the item's k_uint_puy in f_in, 2 is the last
            ' sf_cost in sub_purch, and 3 is a weighted average over recent purchases.
            Select Case u_p_cost
                Case "1"
                    row("sf_cost") = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & SqlLiteral(k_n_nom0.Text) & "' and k_unit_name ='" & SqlLiteral(k_unit_name0.Text) & "'"))

                Case "2"
                    row("sf_cost") = NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & SqlLiteral(k_n_nom0.Text) & "' and sf_k_unit_name='" & SqlLiteral(k_unit_name0.Text) & "'"))

                Case "3"
                    Dim sf_c1 As Double = 0

                    ' When chk_raseed minus ssm is below 1, the average is skipped and the cost
                    ' falls back to k_uint_puy from f_in.
                    If Val(NZ(chk_raseed.Text) - Val(ssm.Text)) < 1 Then
                        row("sf_cost") = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & SqlLiteral(k_n_nom0.Text) & "' and k_unit_name ='" & SqlLiteral(k_unit_name0.Text) & "'"))
                    ElseIf Val(NZ(chk_raseed.Text) - Val(ssm.Text)) >= 1 Then

                        Dim str1 As String = ""

                        str1 = "SELECT * from p_avrg "

                        str1 &= " WHERE sf_k_code = @sf_k_code And sf_k_unit_name = @sf_k_unit_name"
                        ' Purchases come newest first, so the average covers only the most recent
                        ' batches that hold the stock on hand.
                        str1 &= " Order By fs_date DESC"

                        Conn.Open()
                        Dim com As New SqlClient.SqlCommand(str1, Conn)
                        com.Parameters.AddWithValue("@sf_k_code", k_n_nom0.Text)
                        com.Parameters.AddWithValue("@sf_k_unit_name", k_unit_name0.Text)
                        Dim ad As New SqlClient.SqlDataAdapter(com)
                        Dim ds As New DataSet
                        ' Finally closes the shared connection even if Fill throws.
                        Try
                            ad.Fill(ds, "Tablev")
                        Finally
                            Conn.Close()
                        End Try

                        Dim ii As Integer = 0
                        Dim sum_sf_count As Double = 0
                        Dim sum_sf_total_cost As Double = 0
                        ' The running weighted average stops once the counted quantity reaches
                        ' chk_raseed. For example, rows (cost 10, count 4) then (cost 12, count 6)
                        ' with chk_raseed 8 give 40/4=10 first; since 4<8 it continues to
                        ' (40+72)/10=11.2 and then stops because 10≥8. With no rows sf_c1 stays 0.
                        For ii = 0 To ds.Tables(0).Rows.Count - 1

                            sum_sf_total_cost += Val(ds.Tables(0).Rows(ii)("sf_cost").ToString) * Val(ds.Tables(0).Rows(ii)("sf_count").ToString)
                            sum_sf_count += Val(ds.Tables(0).Rows(ii)("sf_count").ToString)
                            sf_c1 = (Math.Round(sum_sf_total_cost / sum_sf_count, 2))


                            If sum_sf_count >= Val(chk_raseed.Text) - 0 Then : Exit For
                            End If
                        Next
                        row("sf_cost") = sf_c1

                    End If

            End Select


            ' Line cost total is the quantity times the unit cost chosen above.
            row("sf_total_cost") = CDbl(row("sf_count")) * Val(row("sf_cost"))

            row("serials") = 0
            row("shohna") = 0
            row("tot") = tot0.Text
            row("fs_code") = u_nom.Text
            'نوع الأصل
            row("wasf") = DLookup("wasf", "kinds", "k_code='" & SqlLiteral(k_n_nom0.Text) & "'")
            row("shamel") = NZ(DLookup("shamel", "kinds", "k_code='" & SqlLiteral(k_n_nom0.Text) & "'"))
            DSet2.Tables("sf_ohd").Rows.Add(row)
            ' Renumbers column 0 after the append so the serial numbers run 1..n in grid order.
            For i = 0 To dg.RowCount - 1
                dg.Rows(i).Cells(0).Value = i + 1
            Next
        Else
            Dim row As DataGridViewRow = New DataGridViewRow
            ' Updates the existing grid row in place; the bound table row changes with it.
            row = dg.Rows(i)

            ' Adds the newly entered count to the row's existing count.
            row.Cells("sf_count").Value = Val(countt.Text) + Val(row.Cells("sf_count").Value).ToString("#.00")
            ' The sale total grows by count × price of this entry, so the earlier amount is kept.
            row.Cells("sf_b_total").Value = (Val(Val(countt.Text) * Val(sale_p.Text)) + CDbl(row.Cells("sf_b_total").Value)).ToString("#.00")

            Select Case u_p_cost
                Case "1"
                    row.Cells("sf_cost").Value = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & SqlLiteral(k_n_nom0.Text) & "' and k_unit_name ='" & SqlLiteral(k_unit_name0.Text) & "'"))

                Case "2"
                    row.Cells("sf_cost").Value = NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & SqlLiteral(k_n_nom0.Text) & "' and sf_k_unit_name='" & SqlLiteral(k_unit_name0.Text) & "'"))
                Case "3"

                    Dim sf_c1 As Double = 0

                    If Val(NZ(chk_raseed.Text) - Val(ssm.Text)) < 1 Then
                        row.Cells("sf_cost").Value = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & SqlLiteral(k_n_nom0.Text) & "' and k_unit_name ='" & SqlLiteral(k_unit_name0.Text) & "'"))
                    ElseIf Val(NZ(chk_raseed.Text) - Val(ssm.Text)) >= 1 Then

                        Dim str1 As String = ""
                        str1 = "SELECT * from p_avrg "
                        str1 &= " WHERE sf_k_code = @sf_k_code And sf_k_unit_name = @sf_k_unit_name"
                        str1 &= " Order By fs_date DESC"

                        Conn.Open()
                        Dim com As New SqlClient.SqlCommand(str1, Conn)
                        com.Parameters.AddWithValue("@sf_k_code", k_n_nom0.Text)
                        com.Parameters.AddWithValue("@sf_k_unit_name", k_unit_name0.Text)
                        Dim ad As New SqlClient.SqlDataAdapter(com)
                        Dim ds As New DataSet
                        Try
                            ad.Fill(ds, "Tablev")
                        Finally
                            Conn.Close()
                        End Try

                        Dim ii As Integer = 0
                        Dim sum_sf_count As Double = 0
                        Dim sum_sf_total_cost As Double = 0
                        For ii = 0 To ds.Tables(0).Rows.Count - 1

                            sum_sf_total_cost += Val(ds.Tables(0).Rows(ii)("sf_cost").ToString) * Val(ds.Tables(0).Rows(ii)("sf_count").ToString)
                            sum_sf_count += Val(ds.Tables(0).Rows(ii)("sf_count").ToString)

                            sf_c1 = (Math.Round(sum_sf_total_cost / sum_sf_count, 2))
                            If sum_sf_count >= Val(chk_raseed.Text) - 0 Then : Exit For
                            End If
                        Next
                        row.Cells("sf_cost").Value = sf_c1
                    End If
            End Select


            ' Recomputed from the merged count and the cost just fetched, so the whole merged
            ' quantity is priced at the latest cost.
            row.Cells("sf_total_cost").Value = Val(row.Cells("sf_count").Value) * Val(row.Cells("sf_cost").Value)
        End If
        ' Clearing comes before the totals because sum_all_invoice reads only the grid, not the
        ' entry fields.
        cleartxt()

        sum_all_invoice()
        kind_in.Close()
        dg.ClearSelection()
    End Sub

    ''' <summary>
    ''' Sums grid columns 5, 9 and 7 into the quantity, invoice total and fs_tak boxes; the column
    ''' indexes must match dg's column order.
    ''' </summary>
    Sub sum_all_invoice()
        unit_count.Text = Val(gerTotal(dg, 5))  'ضافة لاجمالى الكمية
        fs_total.Text = Val(gerTotal(dg, 9))    'إضافة لاجمالى الفاتورة
        fs_tak.Text = Val(gerTotal(dg, 7))
    End Sub
    ''' <summary>
    ''' Returns the index of the first row whose column c equals s, ignoring case, or -1 when no row
    ''' matches or the grid is empty.
    ''' </summary>
    Public Shared Function checkGrid(ByVal s As String, ByVal dg As DataGridView, ByVal c As Short) As Integer
        Dim result As Short = -1
        Dim i As Short
        For i = 0 To dg.RowCount - 1
            If s.ToUpper = dg.Item(c, i).Value.ToString.ToUpper Then
                result = i
                Exit For
            End If
        Next
        Return result
    End Function
    ''' <summary>
    ''' Non-numeric or empty cells count as 0 through Val, so the sum of an empty grid is 0.
    ''' </summary>
    Public Shared Function gerTotal(ByVal dg As DataGridView, ByVal c As Integer) As Decimal
        Dim total As Decimal
        Dim i As Short
        For i = 0 To dg.RowCount - 1
            total += Val(dg.Item(c, i).Value)
        Next
        Return total
    End Function

    ''' <summary>
    ''' Adds column c only for rows whose column w is above zero; the other rows contribute nothing.
    ''' </summary>
    Public Shared Function gerTotal_tax(ByVal dg As DataGridView, ByVal c As Integer, ByVal w As Integer) As Decimal
        Dim total As Decimal
        Dim i As Short
        For i = 0 To dg.RowCount - 1
            If Val(dg.Item(w, i).Value) > 0 Then : total += Val(dg.Item(c, i).Value)
            Else : total += 0
            End If
        Next
        Return total
    End Function

    ''' <summary>
    ''' A row counts only when column w reads exactly "True"; errors are skipped, so a failing cell
    ''' leaves the running total as it was.
    ''' </summary>
    Public Shared Function gerTotal_shamel(ByVal dg As DataGridView, ByVal c As Integer, ByVal w As Integer) As Decimal
        On Error Resume Next
        Dim total As Decimal
        Dim i As Short
        For i = 0 To dg.RowCount - 1
            If Convert.ToString(dg.Item(w, i).Value) = "True" Then : total += Val(dg.Item(c, i).Value)
            Else : total += 0
            End If
        Next
        Return total
    End Function

    ''' <summary>
    ''' Doubles each single quote so the value can be placed inside a quoted SQL literal; Nothing
    ''' becomes an empty string.
    ''' </summary>
    Private Shared Function SqlLiteral(ByVal s As String) As String
        If s Is Nothing Then Return ""
        Return s.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Leaving the code box runs leave_code to handle what was typed.
    ''' </summary>
    Private Sub k_n_nom_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k_n_nom.Leave
        leave_code()

    End Sub

End Class
