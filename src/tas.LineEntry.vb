' Builds the item lines of a form from a code or barcode typed into k_n_nom, and keeps running
' totals. Leaving the box runs leave_code, which looks up the barcode, fills the hidden fields
' k_n_nom0, k_name0, k_unit_name0 and tot0 along with stock and price, and may press Button1
' itself. Button1_Click then either appends a line or merges into an existing line with the same
' tot0 key, found with checkGrid. It then recomputes fs_total, TotalAmount and unit_count with
' gerTotal. The text of hala chooses between adding straight to dg ("new") and adding a DataRow to
' DSet2's sub_tas table ("edit"), while the kind_in popup serves as a search list and kind_prop
' edits a line's extra details when v_chk2 is on.
Partial Public Class tas
    Inherits System.Windows.Forms.Form

    Friend WithEvents k_n_nom As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' When checked, a successful barcode lookup in leave_code clicks Button1 at once, so a scan
    ''' adds the line without a separate click.
    ''' </summary>
    Friend WithEvents ChkB1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents countt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents sale_p As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents fs_code As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TotalAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents stor_name As System.Windows.Forms.ComboBox
    Friend WithEvents s_raseed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents unit_count As DevExpress.XtraEditors.TextEdit
    Friend WithEvents k_name0 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Holds the mode read by Button1_Click, either "new" or "edit"; any other text makes the click
    ''' do nothing after the item check.
    ''' </summary>
    Friend WithEvents hala As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Key of the chosen item as code, dash and unit name, for example "105-box"; Button1_Click
    ''' compares it with grid column 10 to decide whether to merge.
    ''' </summary>
    Friend WithEvents tot0 As System.Windows.Forms.TextBox
    Friend WithEvents dg As System.Windows.Forms.DataGridView
    Friend WithEvents oto As System.Windows.Forms.TextBox
    Friend WithEvents fs_total As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Code of the item chosen by leave_code; empty means no item is picked yet, and both
    ''' leave_code and Button1_Click test its length for that.
    ''' </summary>
    Friend WithEvents k_n_nom0 As System.Windows.Forms.TextBox
    Friend WithEvents k_unit_name0 As System.Windows.Forms.TextBox
    Friend WithEvents id_ky As System.Windows.Forms.TextBox
    Friend WithEvents s As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_k_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_k_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_k_unit_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_raseed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_count As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_cost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents serials As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents shohna As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Receives tot0 for each line added in new mode, so later additions of the same code and unit
    ''' can be found and merged.
    ''' </summary>
    Friend WithEvents tot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fs_code1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents setu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents model As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents edit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents wasf As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Adds the pending item to the lines, but only once leave_code has filled k_n_nom0. Afterwards
    ''' cleartxt runs and the three totals are recomputed from the whole grid rather than adjusted,
    ''' so they also stay right after merges.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim roww As Integer
        If k_n_nom0.Text.Length = 0 Then
            Call msgbox_f0("  يرجى اختيار الصنف من قائمةالأصناف عن طريق  الضغط من لوحة المفاتيح على سهم لأسفل أو علامة المنظار على الشاشة")
            k_n_nom.Focus()

        Else
            ' Saves the repeat flag so it can be put back at the end of the click.
            Dim v_ok As Boolean = GlobalVariables.repet

            Select Case hala.Text
                Case "new"
                    ' Looks for a line with the same code-unit key; a match means the quantity is
                    ' merged into that line instead of adding a row.
                    roww = Me.checkGrid(tot0.Text, Me.dg, 10)
                    Dim roww1 = checkGrid(k_unit_name0.Text, dg, 3)
                    ' With repet off, every addition becomes its own line even when the same key
                    ' is already listed.
                    If Not GlobalVariables.repet Then
                        roww = -1
                    End If
                    If roww = -1 Then
                        With dg
                            .Rows.Add()
                            ' The line number is the row count after adding, so the first line
                            ' gets 1.
                            .Rows(.Rows.Count - 1).Cells("s").Value = Me.dg.RowCount
                            .Rows(.Rows.Count - 1).Cells("sf_k_code").Value = k_n_nom0.Text
                            .Rows(.Rows.Count - 1).Cells("sf_k_name").Value = k_name0.Text
                            .Rows(.Rows.Count - 1).Cells("sf_k_unit_name").Value = k_unit_name0.Text
                            .Rows(.Rows.Count - 1).Cells("sf_raseed").Value = s_raseed.Text
                            .Rows(.Rows.Count - 1).Cells("sf_count").Value = countt.Text
                            .Rows(.Rows.Count - 1).Cells("sf_cost").Value = sale_p.Text
                            ' Val parses the leading number of each text, so count 3 and price 2.5
                            ' give 7.5, stored as "7.50"; a zero product formats as ".00" because
                            ' "#" drops a zero integer digit, which Val still reads back as 0.
                            .Rows(.Rows.Count - 1).Cells("sf_total").Value = (Val(countt.Text) * Val(sale_p.Text)).ToString("#.00")
                            .Rows(.Rows.Count - 1).Cells("serials").Value = ""
                            .Rows(.Rows.Count - 1).Cells("shohna").Value = ""
                            .Rows(.Rows.Count - 1).Cells("tot").Value = tot0.Text
                            .Rows(.Rows.Count - 1).Cells("fs_code1").Value = fs_code.Text
                            .Rows(.Rows.Count - 1).Cells("setu").Value = "new"
                            ' Apostrophes in the code are doubled so that the quoted filter stays
                            ' one string literal.
                            .Rows(.Rows.Count - 1).Cells("wasf").Value = NZ(DLookup("wasf", "kinds", "k_code='" & k_n_nom0.Text.Replace("'", "''") & "'"))
                            .Rows(.Rows.Count - 1).Cells("model").Value = NZ(DLookup("model", "kinds", "k_code='" & k_n_nom0.Text.Replace("'", "''") & "'"))
                        End With
                    Else
                        Dim grow As New DataGridViewRow
                        grow = Me.dg.Rows(roww)
                        With grow
                            ' Val turns empty or non-numeric text into 0, as in the new-line
                            ' branch.
                            .Cells("sf_count").Value = (Val(Me.countt.Text) + Val(.Cells("sf_count").Value))
                            ' Example: an existing count of 2 and total of "5.00", plus 3 at 2.5,
                            ' give count 5 and total "12.50"; the new price does not overwrite
                            ' sf_cost.
                            .Cells("sf_total").Value = ((Val(Me.countt.Text) * Val(Me.sale_p.Text)) + Val(.Cells("sf_total").Value)).ToString("#.00")
                        End With
                    End If

                    Call cleartxt()

                    ' gerTotal sums columns 7 and 5 over all rows, giving the money total (shown
                    ' twice) and the unit count.
                    fs_total.Text = Val(Me.gerTotal(Me.dg, 7)).ToString("#.00")
                    TotalAmount.Text = Val(Me.gerTotal(Me.dg, 7)).ToString("#.00")
                    unit_count.Text = CStr(Val(Me.gerTotal(Me.dg, 5)))
                    My.Forms.kind_in.Close()
                    dg.ClearSelection()

                    If GlobalVariables.v_chk2 = "True" Then
                        ' Without a merge, the affected line is the one just appended, which is
                        ' the last row; otherwise it is the merged row.
                        If roww = -1 Then roww = dg.RowCount - 1
                        dg.Rows(roww).Selected = True
                        My.Forms.kind_prop.Lbl1.Text = dg.Rows(roww).Cells("sf_k_name").Value
                        My.Forms.kind_prop.serials.Text = dg.Rows(roww).Cells("serials").Value
                        My.Forms.kind_prop.shohna.Text = dg.Rows(roww).Cells("shohna").Value
                        My.Forms.kind_prop.wasf.Text = dg.Rows(roww).Cells("wasf").Value
                        ' kind_prop opens modally on the affected line's name, serials, shohna and
                        ' wasf, with frm set to "edit" and f to "tas" beforehand.
                        My.Forms.kind_prop.frm.Text = "edit"
                        My.Forms.kind_prop.f.Text = "tas"
                        My.Forms.kind_prop.ShowDialog()
                        dg.ClearSelection()

                    End If
                ' Edit mode adds the new line to DSet2's sub_tas table instead of dg's rows, then
                ' renumbers column 0 of every grid row from 1.
                Case "edit"
                    Dim roww1 = checkGrid(tot0.Text, Me.dg, 10)
                    Dim roww11 = checkGrid(k_unit_name0.Text, dg, 3)
                    If Not GlobalVariables.repet Then
                        roww1 = -1
                    End If

                    If roww1 = -1 Then
                        Dim nrow As DataRow = DSet2.Tables("sub_tas").NewRow
                        Me.dg.Rows(dg.RowCount - 1).Cells("s").Value = Me.dg.RowCount
                        nrow("id_ky") = Me.id_ky.Text
                        nrow("sf_k_code") = Me.k_n_nom0.Text
                        nrow("sf_k_name") = Me.k_name0.Text
                        nrow("sf_k_unit_name") = Me.k_unit_name0.Text
                        nrow("sf_raseed") = Val(Me.s_raseed.Text).ToString("#.00")
                        nrow("sf_count") = Val(Me.countt.Text).ToString("#.00")
                        nrow("sf_cost") = Val(Me.sale_p.Text).ToString("#.00")
                        nrow("sf_total") = Val(Val(Me.countt.Text) * Val(Me.sale_p.Text)).ToString("#.00")
                        ' serials and shohna start at 0 here, where new mode starts them as empty
                        ' strings.
                        nrow("serials") = 0
                        nrow("shohna") = 0
                        nrow("tot") = Me.tot0.Text
                        nrow("fs_code") = Me.fs_code.Text
                        nrow("wasf") = NZ(DLookup("wasf", "kinds", "k_code='" & k_n_nom0.Text.Replace("'", "''") & "'"))
                        DSet2.Tables("sub_tas").Rows.Add(nrow)
                        For inx As Integer = 0 To dg.RowCount - 1
                            dg(0, inx).Value = inx + 1
                        Next

                    Else
                        Dim grow As New DataGridViewRow
                        grow = Me.dg.Rows(roww1)
                        With grow
                            .Cells("sf_count").Value = (Val(Me.countt.Text) + Val(.Cells("sf_count").Value))
                            .Cells("sf_total").Value = (Val((Val(Me.countt.Text) * Val(Me.sale_p.Text))) + Val(.Cells("sf_total").Value))
                        End With

                    End If

                    Call cleartxt()
                    ' Unlike new mode, these totals are written without the "#.00" format.
                    fs_total.Text = Val(Me.gerTotal(Me.dg, 7))
                    TotalAmount.Text = Val(Me.gerTotal(Me.dg, 7))
                    unit_count.Text = Val(Me.gerTotal(Me.dg, 5))
                    My.Forms.kind_in.Close()
                    dg.ClearSelection()
                    If GlobalVariables.v_chk2 = "True" Then
                        If roww1 = -1 Then roww1 = dg.RowCount - 1
                        dg.Rows(roww1).Selected = True
                        My.Forms.kind_prop.Lbl1.Text = dg.Rows(roww1).Cells("sf_k_name").Value
                        My.Forms.kind_prop.serials.Text = dg.Rows(roww1).Cells("serials").Value
                        My.Forms.kind_prop.shohna.Text = dg.Rows(roww1).Cells("shohna").Value
                        My.Forms.kind_prop.wasf.Text = dg.Rows(roww1).Cells("wasf").Value
                        My.Forms.kind_prop.frm.Text = "edit"
                        My.Forms.kind_prop.f.Text = "tas"
                        My.Forms.kind_prop.ShowDialog()
                        dg.ClearSelection()
                    End If

            End Select
            ' Puts the repeat flag back to its value on entry, so any change made to it during the
            ' click, including inside the dialogs, does not outlast the click.
            GlobalVariables.repet = v_ok

        End If
    End Sub
    ''' <summary>
    ''' Returns the index of the first row whose column c text equals s ignoring case, or -1 when
    ''' none does or the grid is empty. The scan is linear, calls ToString on each cell value, and
    ''' counts with a Short, which limits it to 32767 rows.
    ''' </summary>
    Public Shared Function checkGrid(ByVal s As String, ByVal dg As DataGridView, ByVal c As Short) As Integer
        Dim index As Short = -1
        For i As Short = 0 To dg.RowCount - 1
            If s.ToUpper = dg.Item(c, i).Value.ToString.ToUpper Then
                index = i
                Exit For
            End If
        Next

        Return index
    End Function
    ''' <summary>
    ''' Adds Val of each cell in column c, so empty or non-numeric text counts as 0 and "7.50"
    ''' counts as 7.5.
    ''' </summary>
    Public Shared Function gerTotal(ByVal dg As DataGridView, ByVal c As Integer) As Decimal
        Dim sum As Decimal
        For i As Short = 0 To dg.RowCount - 1
            sum += Val(dg.Item(c, i).Value)
        Next
        Return sum
    End Function

    Private Sub k_n_nom_Leave(sender As Object, e As System.EventArgs) Handles k_n_nom.Leave

        Call leave_code()
    End Sub
    ''' <summary>
    ''' Resolves the text in k_n_nom when focus leaves it. Non-numeric text, or fewer than 8 digits,
    ''' with no item chosen sends focus back; a numeric entry of 8 or more characters is taken as a
    ''' barcode.
    ''' </summary>
    Sub leave_code()
        My.Forms.kind_in.Close()
        ' An empty box, or a non-numeric entry once an item is already chosen, passes through
        ' without action.
        If Not IsNumeric(k_n_nom.Text) And k_n_nom0.Text.Length = 0 And k_n_nom.Text.Length <> 0 Then
            k_n_nom.Focus()
        ElseIf IsNumeric(k_n_nom.Text) And k_n_nom0.Text.Length = 0 And k_n_nom.Text.Length < 8 Then
            k_n_nom.Focus()
        ElseIf IsNumeric(k_n_nom.Text) And k_n_nom.Text.Length >= 8 Then

            ' Barcode fields may hold several codes joined by dashes, and wrapping both sides in
            ' dashes makes LIKE match whole codes only: stored "12345678-87654321" becomes
            ' "-12345678-87654321-", which matches "%-87654321-%" but not a mere fragment such as
            ' "%-4567-%".
            If NZ(DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%'")) <> 0 Then
                ' Stock is filled only when the item has a raseed row in the chosen store;
                ' otherwise s_raseed keeps its previous text.
                If Not IsDBNull(DLookup("raseed", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%' and stor_name='" & stor_name.Text.Replace("'", "''") & "'")) Then
                    ' Items flagged k_nosale show zero stock.
                    If DLookup("k_nosale", "f_in", "'-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%' ") = True Then
                        Me.s_raseed.Text = 0
                    Else

                        ' With u_fasl on, stock comes from the current year's row only; otherwise
                        ' raseed is summed over every matching row for the store.
                        If GlobalVariables.u_fasl = "True" Then
                            Me.s_raseed.Text = NZ(DLookup("raseed", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%' and stor_name='" & stor_name.Text.Replace("'", "''") & "'and yr ='" & GlobalVariables.curnt_year & "'"))
                        Else
                            Me.s_raseed.Text = NZ(Dsum("raseed", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%' and stor_name='" & stor_name.Text.Replace("'", "''") & "'"))
                        End If

                    End If
                End If

                ' Code, name and unit all come from the same barcode match, and the code then keys
                ' the price lookups below.
                k_n_nom0.Text = DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%'")
                k_name0.Text = DLookup("k_name", "f_in", "'-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%'")
                k_unit_name0.Text = DLookup("k_unit_name", "f_in", "'-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%'")

                ' The g_cost setting in prop picks the price source: 1 takes k_uint_puy from f_in
                ' for this code and unit, 2 takes DLast over sub_purch, and 3 takes av from
                ' purch_av rounded to 2 places; any other value leaves sale_p unchanged.
                Select Case DLookup2("g_cost", "prop")
                    Case "1"    'per parent
                        Me.sale_p.Text = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & k_n_nom0.Text.Replace("'", "''") & "' and k_unit_name ='" & k_unit_name0.Text.Replace("'", "''") & "'"))
                    Case "2" 'per last
                        Me.sale_p.Text = NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & k_n_nom0.Text.Replace("'", "''") & "' and sf_k_unit_name='" & k_unit_name0.Text.Replace("'", "''") & "'"))
                    Case "3" 'per average
                        Me.sale_p.Text = Math.Round(NZ(DLookup("av", "purch_av", "sf_k_code= '" & k_n_nom0.Text.Replace("'", "''") & "' and sf_k_unit_name= '" & k_unit_name0.Text.Replace("'", "''") & "'")), 2)
                End Select

                ' Builds the merge key, so code 105 with unit box gives "105-box", then replaces
                ' the typed barcode with the item name.
                tot0.Text = k_n_nom0.Text & "-" & k_unit_name0.Text
                k_n_nom.Text = k_name0.Text
                If ChkB1.Checked = True Then
                    Button1.PerformClick()
                End If


            ElseIf NZ(DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & k_n_nom.Text & "-%'")) = 0 Then

                ' msgbox_30 asks whether to create a new item, and the answer is read back from
                ' msgbox_3's DialogResult.
                Call msgbox_30("صنف غير مسجل .. هل تريد تكويد صنف جديد ؟")

                If My.Forms.msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
                    ' Right-aligns the popup with the box and places it three box heights plus 5
                    ' pixels below the box top; for example, box Left 400, Width 200 and popup
                    ' width 300 give Left 300.
                    My.Forms.kind_in.Left = k_n_nom.Left + k_n_nom.Width - My.Forms.kind_in.Width
                    My.Forms.kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
                    My.Forms.kind_in.s1.Text = k_n_nom.Text
                    My.Forms.kind_in.stor_name0.Text = stor_name.Text
                    My.Forms.kind_in.f.Text = "tas"
                    ' fill_all_kinds runs after s1, stor_name0 and f are set, so it sees the typed
                    ' text and the current store.
                    My.Forms.kind_in.fill_all_kinds()
                    My.Forms.kind_in.Show()
                    k_n_nom.Focus()
                ElseIf My.Forms.msgbox_3.DialogResult = Windows.Forms.DialogResult.No Then
                    ' No and Cancel both return to the box with its text selected, ready to be
                    ' retyped.
                    k_n_nom.Focus()
                    k_n_nom.SelectAll()

                ElseIf My.Forms.msgbox_3.DialogResult = Windows.Forms.DialogResult.Cancel Then
                    k_n_nom.Focus()
                    k_n_nom.SelectAll()
                End If
            End If


        End If

    End Sub

    ''' <summary>
    ''' Shows the popup before positioning it, using the same placement as leave_code.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs)


        My.Forms.kind_in.Show()
        My.Forms.kind_in.Left = k_n_nom.Left + k_n_nom.Width - My.Forms.kind_in.Width
        My.Forms.kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5

    End Sub

    Private Sub k_n_nom_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles k_n_nom.KeyUp

        ' Only refreshes the popup while it is already open; typing alone never opens it.
        If System.Windows.Forms.Application.OpenForms().OfType(Of kind_in).Any Then


            If k_n_nom.Text.Length > 0 Then
                My.Forms.kind_in.Left = k_n_nom.Left + k_n_nom.Width - My.Forms.kind_in.Width
                My.Forms.kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
                My.Forms.kind_in.s1.Text = k_n_nom.Text
                My.Forms.kind_in.stor_name0.Text = stor_name.Text
                My.Forms.kind_in.f.Text = "tas"
                My.Forms.kind_in.fill_all_kinds()
                ' Focus returns to the box so typing continues after the popup is shown.
                My.Forms.kind_in.Show()
                k_n_nom.Focus()
            End If
        End If
    End Sub

    Private Sub k_n_nom_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles k_n_nom.KeyPress
        ' Keys.Enter is 13, the carriage return that KeyPress reports for Enter.
        If e.KeyChar = Chr(Keys.Enter) Then

            If (k_n_nom.Text).Length = 0 Then
                k_n_nom.Focus()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Opens acount_in modally with frms set to "tas", and s1 is focused after the dialog closes.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)
        My.Forms.acount_in.frms.Text = "tas"
        My.Forms.acount_in.ShowDialog()
        My.Forms.acount_in.s1.Focus()
    End Sub

End Class
