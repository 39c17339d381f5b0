' Builds a stock-count adjustment document in a grid. leave_code turns a typed barcode into the
' item's code, name, unit, on-hand balance and unit cost, using the f_in_2 lookups, and writes
' them into hidden fields. Button1 then reads those fields and either appends a row or merges into
' a row with the same code-unit key. Each row keeps the counted quantity, the difference from the
' balance, and two totals: one priced on that difference and one on the full count. hala.Text
' picks the path: with "new", grid rows are written directly; with "edit", rows go into DSet2's
' sub_gard table. After each add, cleartxt empties the hidden fields, so every item needs a new
' lookup.
Imports LorbeVik.Mod2
Imports System.Math
Partial Public Class gard
    Inherits System.Windows.Forms.Form

    Friend WithEvents k_n_nom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ChkB1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents countt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents sale_p As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents stor_name As System.Windows.Forms.ComboBox
    Friend WithEvents s_raseed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents k_name0 As System.Windows.Forms.TextBox
    Friend WithEvents hala As System.Windows.Forms.TextBox
    Friend WithEvents tot0 As System.Windows.Forms.TextBox
    Friend WithEvents dg As System.Windows.Forms.DataGridView
    Friend WithEvents fs_total As System.Windows.Forms.TextBox
    Friend WithEvents k_n_nom0 As System.Windows.Forms.TextBox
    Friend WithEvents k_unit_name0 As System.Windows.Forms.TextBox
    Friend WithEvents chk_raseed As System.Windows.Forms.TextBox
    Friend WithEvents ssm As System.Windows.Forms.TextBox
    Friend WithEvents s As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_k_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_k_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_k_unit_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_raseed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_count As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents added As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_cost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents serials As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents shohna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fs_code1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents setu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents model As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents edit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents wasf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_total_rel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents unit_count As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TotalAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fs_code As DevExpress.XtraEditors.TextEdit
    Friend WithEvents oto As System.Windows.Forms.TextBox
    Friend WithEvents id_ky As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Refuses to add unless k_n_nom0 holds a code, and only a successful barcode lookup in
    ''' leave_code fills that field.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If k_n_nom0.Text.Length = 0 Then
            msgbox_f0("  يرجى اختيار الصنف " + "من قائمةالأصناف " + "عن طريق" + "  الضغط من لوحة المفاتيح " + "على سهم لأسفل " + "أو علامة المنظار على الشاشة")
            k_n_nom.Focus()
            Exit Sub
        End If

        ' repet is module-level state, so its old value is kept here and restored when the Select
        ' ends; the forced True lasts only for this call.
        Dim repet_old As Boolean = repet
        repet = True
        Dim grid As DataGridView
        Dim r As DataGridViewRow
        Select Case hala.Text
            Case "new"
                Dim rowInd As Integer
                Dim rowInd2 As Integer
                ' Column index 11 is compared with tot0, the "code-unit" key built in leave_code,
                ' so the same item in another unit gets its own row; the match ignores case.
                rowInd = checkGrid(tot0.Text, Me.dg, 11)
                rowInd2 = checkGrid(k_unit_name0.Text, Me.dg, 3)
                If repet = False Then
                    rowInd = -1
                End If
                ' Worked example for a new row: count 12, balance 10, price 5 gives Added 2,
                ' sf_total "10.00" and sf_total_rel "60.00".
                If rowInd = -1 Then
                    grid = Me.dg
                    grid.Rows.Add()
                    ' The serial number is the grid's RowCount taken after Rows.Add.
                    grid.Rows(grid.Rows.Count - 1).Cells("s").Value = Me.dg.RowCount
                    grid.Rows(grid.Rows.Count - 1).Cells("sf_k_code").Value = k_n_nom0.Text
                    grid.Rows(grid.Rows.Count - 1).Cells("sf_k_name").Value = k_name0.Text
                    grid.Rows(grid.Rows.Count - 1).Cells("sf_k_unit_name").Value = k_unit_name0.Text
                    grid.Rows(grid.Rows.Count - 1).Cells("sf_raseed").Value = s_raseed.Text
                    grid.Rows(grid.Rows.Count - 1).Cells("sf_count").Value = countt.Text
                    ' Subtracting the two texts makes Visual Basic convert both to numbers, so the
                    ' cell holds the numeric difference, not text.
                    grid.Rows(grid.Rows.Count - 1).Cells("Added").Value = countt.Text - s_raseed.Text
                    grid.Rows(grid.Rows.Count - 1).Cells("sf_cost").Value = sale_p.Text
                    ' The "#.00" format drops a leading zero, so 0.5 shows as ".50" and zero as
                    ' ".00".
                    grid.Rows(grid.Rows.Count - 1).Cells("sf_total").Value = (Val((countt.Text - s_raseed.Text)) * Val(sale_p.Text)).ToString("#.00")
                    grid.Rows(grid.Rows.Count - 1).Cells("sf_total_rel").Value = (Val(countt.Text) * Val(sale_p.Text)).ToString("#.00")
                    grid.Rows(grid.Rows.Count - 1).Cells("serials").Value = ""
                    grid.Rows(grid.Rows.Count - 1).Cells("shohna").Value = ""
                    grid.Rows(grid.Rows.Count - 1).Cells("tot").Value = tot0.Text
                    grid.Rows(grid.Rows.Count - 1).Cells("fs_code1").Value = fs_code.Text
                    grid.Rows(grid.Rows.Count - 1).Cells("setu").Value = "new"
                    ' wasf and model come from the kinds table by item code, and NZ covers a code
                    ' with no match.
                    grid.Rows(grid.Rows.Count - 1).Cells("wasf").Value = NZ(DLookup("wasf", "kinds", "k_code='" & SqlText(k_n_nom0.Text) & "'"))
                    grid.Rows(grid.Rows.Count - 1).Cells("model").Value = NZ(DLookup("model", "kinds", "k_code='" & SqlText(k_n_nom0.Text) & "'"))
                    grid = Nothing
                Else
                    r = New DataGridViewRow
                    r = Me.dg.Rows(rowInd)
                    ' Merging adds the new count to the stored one; for example, stored 3, entered
                    ' 2 and balance 4 give count 5, Added 1, and totals priced at the current
                    ' sale_p.
                    r.Cells("sf_count").Value = CDbl(countt.Text) + CDbl(r.Cells("sf_count").Value)
                    ' In this branch the difference uses the balance in the s_raseed text box,
                    ' while the edit branch uses the row's stored sf_raseed.
                    r.Cells("Added").Value = CDbl(r.Cells("sf_count").Value) - CDbl(s_raseed.Text)
                    r.Cells("sf_total").Value = (Val(r.Cells("Added").Value) * Val(sale_p.Text)).ToString("#.00")
                    r.Cells("sf_total_rel").Value = (CDbl(r.Cells("sf_count").Value) * Val(sale_p.Text)).ToString("#.00")
                End If

                ' cleartxt must run before re_sum_gard so the form totals are recomputed after the
                ' hidden entry fields are cleared.
                cleartxt()
                re_sum_gard()
                kind_in.Close()
                dg.ClearSelection()
                ' When v_chk2 is "True", kind_prop opens modally for the grid's last row so its
                ' serials, shipment and description can be entered, tagged with "new" and "gard".
                If v_chk2 = "True" Then
                    kind_prop.Lbl1.Text = dg.Rows(dg.RowCount - 1).Cells("sf_k_name").Value
                    kind_prop.serials.Text = dg.Rows(dg.RowCount - 1).Cells("serials").Value
                    kind_prop.shohna.Text = dg.Rows(dg.RowCount - 1).Cells("shohna").Value
                    kind_prop.wasf.Text = dg.Rows(dg.RowCount - 1).Cells("wasf").Value
                    kind_prop.frm.Text = "new"
                    kind_prop.f.Text = "gard"
                    kind_prop.ShowDialog()
                End If
            Case "edit"
                Dim rowInd As Integer
                Dim rowInd2 As Integer
                rowInd = checkGrid(tot0.Text, Me.dg, 11)
                rowInd2 = checkGrid(k_unit_name0.Text, Me.dg, 3)
                If repet = False Then
                    rowInd = -1
                End If
                If rowInd = -1 Then
                    ' In edit mode the item is added as a new sub_gard row in DSet2, keyed by
                    ' id_ky, with every quantity and cost stored as "#.00" text.
                    Dim row As DataRow = DSet2.Tables("sub_gard").NewRow
                    Me.dg.Rows(Me.dg.RowCount - 1).Cells("s").Value = Me.dg.RowCount
                    row("id_ky") = id_ky.Text
                    row("sf_k_code") = k_n_nom0.Text
                    row("sf_k_name") = k_name0.Text
                    row("sf_k_unit_name") = k_unit_name0.Text
                    row("sf_raseed") = Val(s_raseed.Text).ToString("#.00")
                    row("sf_count") = Val(countt.Text).ToString("#.00")
                    row("added") = (Val(countt.Text - s_raseed.Text)).ToString("#.00")
                    row("sf_cost") = Val(sale_p.Text).ToString("#.00")
                    row("sf_total") = (Val(Val(countt.Text - s_raseed.Text)) * Val(sale_p.Text)).ToString("#.00")
                    row("sf_total_rel") = (Val(countt.Text) * Val(sale_p.Text)).ToString("#.00")
                    ' Here serials and shohna start at 0, while the new branch starts them as
                    ' empty text.
                    row("serials") = 0
                    row("shohna") = 0
                    row("tot") = tot0.Text
                    row("fs_code") = fs_code.Text
                    row("wasf") = NZ(DLookup("wasf", "kinds", "k_code='" & SqlText(k_n_nom0.Text) & "'"))
                    DSet2.Tables("sub_gard").Rows.Add(row)


                    ' Renumbers column 0 as 1..RowCount after the table insert.
                    For I As Integer = 0 To Me.dg.RowCount - 1
                        dg.Rows(I).Cells(0).Value = (I + 1)
                    Next
                Else
                    Dim rr As DataGridViewRow = New System.Windows.Forms.DataGridViewRow
                    rr = Me.dg.Rows(rowInd)
                    ' This merge takes the difference from the row's own sf_raseed cell, not from
                    ' the text box.
                    rr.Cells("sf_count").Value = CDbl(countt.Text) + CDbl(rr.Cells("sf_count").Value)
                    rr.Cells("Added").Value = (CDbl(rr.Cells("sf_count").Value) - CDbl(rr.Cells("sf_raseed").Value))
                    rr.Cells("sf_total").Value = (Val(rr.Cells("Added").Value) * Val(sale_p.Text)).ToString("#.00")
                    rr.Cells("sf_total_rel").Value = (CDbl(rr.Cells("sf_count").Value) * Val(sale_p.Text)).ToString("#.00")
                End If

                cleartxt()
                re_sum_gard()
                kind_in.Close()
                dg.ClearSelection()
                If v_chk2 = "True" Then
                    kind_prop.Lbl1.Text = dg.Rows(dg.RowCount - 1).Cells("sf_k_name").Value
                    kind_prop.serials.Text = dg.Rows(dg.RowCount - 1).Cells("serials").Value
                    kind_prop.shohna.Text = dg.Rows(dg.RowCount - 1).Cells("shohna").Value
                    kind_prop.wasf.Text = dg.Rows(dg.RowCount - 1).Cells("wasf").Value
                    kind_prop.frm.Text = "new"
                    kind_prop.f.Text = "gard"
                    kind_prop.ShowDialog()
                End If
        End Select
        ' Restores the shared flag saved at the start of the method.
        repet = repet_old
    End Sub

    ''' <summary>
    ''' Scans column c from the top and returns the index of the first row whose text equals s,
    ''' ignoring case, or -1 when no row matches.
    ''' </summary>
    Public Shared Function checkGrid(ByVal s As String, ByVal dg As DataGridView, ByVal c As Short) As Integer
        checkGrid = -1
        For i As Short = 0 To dg.RowCount - 1
            If s.ToUpper = dg.Item(c, i).Value.ToString.ToUpper Then
                checkGrid = i
                Exit Function
            End If
        Next
        Return checkGrid
    End Function
    ''' <summary>
    ''' Adds Val of column c over every row; Val reads only leading numeric text, so "12.5x" counts
    ''' as 12.5 and blank text counts as 0.
    ''' </summary>
    Public Shared Function gerTotal(ByVal dg As DataGridView, ByVal c As Integer) As Decimal
        gerTotal = 0.0
        For i As Short = 0 To dg.RowCount - 1
            gerTotal = gerTotal + Val(dg.Item(c, i).Value)
        Next
        Return gerTotal
    End Function
    ''' <summary>
    ''' Doubles each single quote so user text can sit inside a quoted SQL literal in the lookup
    ''' criteria; "a'b" becomes "a''b".
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        Return value.Replace("'", "''")
    End Function
    Private Sub k_n_nom_Leave(sender As System.Object, e As System.EventArgs) Handles k_n_nom.Leave
        Me.leave_code()
    End Sub
    ''' <summary>
    ''' Resolves k_n_nom into hidden item fields, balance and cost, or offers to register an unknown
    ''' barcode; it runs when the box loses focus.
    ''' </summary>
    Sub leave_code()
        kind_in.Close()
        ' Only numeric entries of 8 or more characters are looked up as barcodes.
        If Not IsNumeric(k_n_nom.Text) And k_n_nom0.Text.Length = 0 And k_n_nom.Text.Length <> 0 Then
            ' Non-numeric text with no item chosen keeps focus in the box and changes nothing.
            k_n_nom.Focus()
            Exit Sub
        ElseIf IsNumeric(k_n_nom.Text) And k_n_nom0.Text.Length = 0 And k_n_nom.Text.Length < 8 Then
            k_n_nom.Focus()
            Exit Sub
        ElseIf IsNumeric(k_n_nom.Text) And k_n_nom.Text.Length >= 8 Then
            ' A unit's barcode field may hold several barcodes joined by dashes; only one equal to the typed digits matches.
            If NZ(DLookup("k_code", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom.Text) & "-%'")) <> 0 Then
                ' The balance is filled only when a balance row exists for the selected store;
                ' otherwise s_raseed keeps its earlier value, which cleartxt sets to 0.
                If Not IsDBNull(DLookup("raseed", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom.Text) & "-%' and stor_name='" & SqlText(stor_name.Text) & "'")) Then
                    ' Items flagged k_nosale always get a balance of 0.
                    If DLookup("k_nosale", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom.Text) & "-%' ") = True Then
                        s_raseed.Text = 0
                    Else
                        ' When u_fasl is "True", the balance is the single row for curnt_year;
                        ' otherwise Dsum adds every matching row for the store.
                        If u_fasl = "True" Then
                            s_raseed.Text = NZ(DLookup("raseed", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom.Text) & "-%' and stor_name='" & SqlText(stor_name.Text) & "'and yr ='" & curnt_year & "'"))
                        Else : s_raseed.Text = NZ(Dsum("raseed", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom.Text) & "-%' and stor_name='" & SqlText(stor_name.Text) & "'"))
                        End If
                    End If

                End If
                k_n_nom0.Text = DLookup("k_code", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom.Text) & "-%'")
                k_name0.Text = DLookup("k_name", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom.Text) & "-%'")
                k_unit_name0.Text = DLookup("k_unit_name", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom.Text) & "-%'")
                ' ssm gets the quantity already counted in the grid for this code and unit; for
                ' example, rows holding 3 and 4 give 7.
                Dim countSum As String = 0
                For i As Integer = 0 To dg.RowCount - 1
                    If dg.Rows(i).Cells("sf_k_code").Value = k_n_nom0.Text And dg.Rows(i).Cells("sf_k_unit_name").Value = k_unit_name0.Text Then
                        countSum = countSum + Val(dg.Rows(i).Cells("sf_count").Value)
                    End If
                Next
                Me.ssm.Text = countSum

                ' The g_cost setting in prop chooses the costing: "1" is the unit purchase price,
                ' "2" is the last purchase cost from sub_purch ordered by oto, and "3" is a
                ' weighted average.
                Dim p_a As Object = DLookup2("g_cost", "prop")
                Select Case p_a
                    Case "1"
                        Me.sale_p.Text = NZ(DLookup("k_uint_puy", "f_in_2", "k_code='" & SqlText(k_n_nom0.Text) & "' and k_unit_name ='" & SqlText(k_unit_name0.Text) & "'"))
                    Case "2"
                        Me.sale_p.Text = NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & SqlText(k_n_nom0.Text) & "' and sf_k_unit_name='" & SqlText(k_unit_name0.Text) & "'"))
                    Case "3"
                        Dim avrg_cost As Double = 0
                        ' The remaining quantity is chk_raseed minus ssm; when less than one unit
                        ' remains, the unit price from f_in is used instead of an average.
                        If Val(NZ(chk_raseed.Text) - Val(ssm.Text)) < 1 Then
                            Me.sale_p.Text = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & SqlText(k_n_nom0.Text) & "' and k_unit_name ='" & SqlText(k_unit_name0.Text) & "'"))
                        ElseIf Val(NZ(chk_raseed.Text) - Val(ssm.Text)) >= 1 Then

                            Dim sqlstr As String = ""
                            sqlstr = "SELECT * from p_avrg "
                            sqlstr = sqlstr & " WHERE sf_k_code =@sf_k_code And sf_k_unit_name =@sf_k_unit_name"
                            sqlstr = sqlstr + " Order By fs_date DESC"
                            Dim sqlc As String = sqlstr

                            ' The query uses parameters for code and unit, and the Finally block
                            ' closes Conn whether or not Fill succeeds.
                            Conn.Open()
                            Dim UcmSQLc As New SqlClient.SqlCommand(sqlc, Conn)
                            UcmSQLc.Parameters.AddWithValue("@sf_k_code", Me.k_n_nom0.Text)
                            UcmSQLc.Parameters.AddWithValue("@sf_k_unit_name", Me.k_unit_name0.Text)
                            Dim dasc As New SqlClient.SqlDataAdapter(UcmSQLc)
                            Dim dssc As New DataSet
                            Try
                                dasc.Fill(dssc, "Tablev")
                            Finally
                                Conn.Close()
                            End Try
                            Dim i As Integer = 0
                            Dim ssm_count As Double = 0
                            Dim ssm_total_avrg As Double = 0
                            ' Walks purchases newest first, adding cost times count and count, and
                            ' stops once the added count covers the remaining quantity. For
                            ' example, with 5 remaining and rows (3 at 10) then (4 at 12), it
                            ' gives 10 after the first row and 78/7 = 11.14 after the second,
                            ' where it stops.
                            For i = 0 To dssc.Tables(0).Rows.Count - 1
                                ssm_total_avrg = ssm_total_avrg + Val(dssc.Tables(0).Rows(i)("sf_cost").ToString) * Val(dssc.Tables(0).Rows(i)("sf_count").ToString)
                                ssm_count = ssm_count + Val(dssc.Tables(0).Rows(i)("sf_count").ToString)
                                avrg_cost = Math.Round((ssm_total_avrg) / ssm_count, 2)
                                If ssm_count >= (Val(chk_raseed.Text) - Val(ssm.Text)) Then Exit For
                            Next
                            ' When p_avrg has no rows for the item, avrg_cost stays 0.
                            Me.sale_p.Text = avrg_cost
                        End If
                End Select

                ' tot0 is the code-unit key that Button1 compares against grid column index 11.
                tot0.Text = Me.k_n_nom0.Text & "-" & Me.k_unit_name0.Text
                ' Replaces the typed barcode with the item name for display; k_n_nom0 still holds
                ' the code.
                k_n_nom.Text = k_name0.Text
                ' With ChkB1 checked, which Load sets from v_chk8, each resolved barcode is added
                ' at once, with the count left by cleartxt (1 by default).
                If ChkB1.Checked = True Then Button1.PerformClick()
            ElseIf NZ(DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom.Text) & "-%'")) = 0 Then
                msgbox_30("صنف غير مسجل .. هل تريد تكويد صنف جديد ؟")
                If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
                    ' Places kind_in so its right edge lines up with k_n_nom, three box heights
                    ' plus 5 below the box's top edge.
                    kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
                    kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
                    ' Passes the typed text as kind_in's filter, together with the store and the
                    ' "gard" tag, before filling its list.
                    kind_in.s1.Text = k_n_nom.Text
                    kind_in.stor_name0.Text = stor_name.Text
                    kind_in.f.Text = "gard"
                    kind_in.fill_all_kinds()
                    kind_in.Show()
                    k_n_nom.Focus()
                ElseIf msgbox_3.DialogResult = Windows.Forms.DialogResult.No Then
                    k_n_nom.Focus()
                    k_n_nom.SelectAll()
                    Exit Sub
                ElseIf msgbox_3.DialogResult = Windows.Forms.DialogResult.Cancel Then
                    k_n_nom.Focus()
                    k_n_nom.SelectAll()
                    Exit Sub
                End If
            End If
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Shows kind_in first and then moves it to the same spot under k_n_nom used elsewhere.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs)
        kind_in.Show()
        kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
        kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
    End Sub
    Private Sub k_n_nom_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles k_n_nom.KeyUp
        ' Refreshes the kind_in filter as keys are typed, but only while kind_in is already open
        ' and the box is not empty.
        If System.Windows.Forms.Application.OpenForms().OfType(Of kind_in).Any Then
            If k_n_nom.Text.Length > 0 Then
                kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
                kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
                kind_in.s1.Text = k_n_nom.Text
                kind_in.stor_name0.Text = stor_name.Text
                kind_in.f.Text = "gard"
                kind_in.fill_all_kinds()
                kind_in.Show()
                k_n_nom.Focus()
            End If
        End If
    End Sub

    Private Sub k_n_nom_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles k_n_nom.KeyPress
        ' Enter on an empty box keeps focus there; every other key is left alone.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            If k_n_nom.Text.Length = 0 Then
                k_n_nom.Focus()
                Exit Sub
            Else
            End If
        Else

        End If
    End Sub

    ''' <summary>
    ''' Opens acount_in modally, tagged "gard"; the focus call runs only after the dialog closes.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)
        acount_in.frms.Text = "gard"
        acount_in.ShowDialog()
        acount_in.s1.Focus()
    End Sub


    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        ' Removes only the first selected row, then recomputes the total from column index 8 and
        ' the unit count from column index 5 before re_sum_gard runs.
        If dg.SelectedRows.Count > 0 Then

            dg.Rows.Remove(Me.dg.SelectedRows.Item(0))
            fs_total.Text = Val(gerTotal(dg, 8))
            Me.TotalAmount.Text = Val(gerTotal(dg, 8))
            unit_count.Text = Val(gerTotal(dg, 5))
            re_sum_gard()
            dg.ClearSelection()
        Else
            msgbox_f0("اختر صنف لحذفه")
        End If
    End Sub

    ''' <summary>
    ''' Locks the document for viewing: editing controls are disabled and only Button6 and Button5
    ''' are enabled; unlok_b sets the exact opposite states, so the two must be changed together.
    ''' </summary>
    Sub lok_b()
        fs_memo.Enabled = False
        fs_ref.Enabled = False
        Button1.Enabled = False
        dg.Enabled = False
        stor_name.Enabled = False
        gard_kind.Enabled = False
        Button12.Enabled = False
        Button14.Enabled = False
        Button15.Enabled = False
        Button3.Enabled = False
        Button6.Enabled = True
        Button5.Enabled = True
        ChkB1.Enabled = False
        But7.Enabled = False
    End Sub
    Sub unlok_b()
        fs_memo.Enabled = True
        fs_ref.Enabled = True
        Button1.Enabled = True
        dg.Enabled = True
        stor_name.Enabled = True
        gard_kind.Enabled = True
        Button12.Enabled = True
        Button14.Enabled = True
        Button15.Enabled = True
        Button3.Enabled = True
        Button6.Enabled = False
        Button5.Enabled = False
        ChkB1.Enabled = True
        But7.Enabled = True
    End Sub
    ''' <summary>
    ''' Resets the entry fields to their defaults (count 1, price, balance and discounts 0) and
    ''' empties k_n_nom0, so Button1 refuses to add until the next lookup.
    ''' </summary>
    Sub cleartxt()
        k_n_nom.Text = ""
        k_n_nom0.Text = ""
        countt.Text = "1"
        sale_p.Text = "0"
        s_raseed.Text = "0"
        k_name0.Text = ""
        k_khasm0.Text = "0"
        k_khasm0_c.Text = "0"
        k_unit_name0.Text = ""
        k_n_nom.Focus()
    End Sub
    ''' <summary>
    ''' Also resets the document header: today's date, its DateConvert form, the current time,
    ''' reference, memo and every total field set to zero.
    ''' </summary>
    Sub cleartxt2()
        cleartxt()
        s_date.Text = Date.Today
        s_date_h.Text = DateConvert(Date.Today)
        s_time.EditValue = DateTime.Now
        fs_ref.Text = ""
        fs_memo.Text = ""
        fs_total.Text = 0
        fs_safi.Text = 0
        fs_khasm_p.Text = 0
        fs_tak.Text = 0
        fs_reph.Text = 0
        cash.Text = 0
        net.Text = 0
        resale.Text = 0
        pcash.Text = 0
        back.Text = 0
        TotalAmount.Text = 0.0
    End Sub

    Private Sub gard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills stor_name from the stors table; the "like '%%'" criterion matches every non-null
        ' store name.
        ComboBoxData(stor_name, "stors", "stor_name", "stor_name like'%%'", "stor_name")
        If hala.Text = "new" Then
            ' A new document gets its id from maxid_gard before the fields are cleared; edit mode
            ' keeps what was loaded.
            maxid_gard()
            cleartxt2()
        End If
        ' From here on errors are skipped, so a missing logo file leaves Pic1 empty and Load still
        ' finishes.
        On Error Resume Next
        Pic1.Image = Image.FromFile(DLookup2("logo", "prop"))
        ChkB1.Checked = (v_chk8 = "True")
    End Sub
End Class
