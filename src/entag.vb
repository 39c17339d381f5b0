' Records a product line and its component lines in two grids, dg and dg_ent, each fed by its own
' barcode box and its own set of entry fields. leave_code and leave_code_ent turn a typed barcode
' into a code, name, unit and stock figure from f_in_2, total what the grid already holds for that
' code and unit, and pick a unit cost by the g_cost setting. When auto-add is on, that resolution
' ends by clicking the add button, and Button1_Click writes the line into dg or, in edit mode,
' into the sub_entag1 table. A code-unit key kept in tot0 lets a repeated item merge into its
' existing row. Unknown barcodes hand off to the kind_in form, while cleartxt, cleartxt2, lok_b
' and unlok_b reset or lock the shared entry fields.
Partial Public Class entag
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Barcode box for the product grid; after a successful lookup leave_code overwrites its text
    ''' with the item name, so it holds a barcode only until the barcode is resolved.
    ''' </summary>
    Friend WithEvents k_n_nom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ChkB1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents sale_p As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TotalAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents stor_name_ent As System.Windows.Forms.ComboBox
    Friend WithEvents s_raseed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents unit_count As DevExpress.XtraEditors.TextEdit
    Friend WithEvents k_name0 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Holds the code-dash-unit key built by leave_code, e.g. code 105 with unit box gives
    ''' "105-box"; Button1_Click looks this key up in dg column index 11 to find a row to merge
    ''' into.
    ''' </summary>
    Friend WithEvents tot0 As System.Windows.Forms.TextBox
    Friend WithEvents dg As System.Windows.Forms.DataGridView
    Friend WithEvents oto As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Resolved item code; while it is empty no barcode has been resolved, which both leave_code
    ''' and Button1_Click test before going further.
    ''' </summary>
    Friend WithEvents k_n_nom0 As System.Windows.Forms.TextBox
    Friend WithEvents k_unit_name0 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Quantity of the current code and unit already entered in dg, summed by leave_code and
    ''' subtracted from chk_raseed when costing.
    ''' </summary>
    Friend WithEvents ssm As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Stock figure that cost mode 3 compares against; leave_code does not set it and uses whatever
    ''' text it currently holds.
    ''' </summary>
    Friend WithEvents chk_raseed As System.Windows.Forms.TextBox

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Resolves the barcode in k_n_nom for the product grid. kind_in is closed before any check.
    ''' Non-numeric text, or digits shorter than eight characters, only returns focus while no code
    ''' is resolved; eight or more digits trigger the lookups below.
    ''' </summary>
    Public Sub leave_code()
        kind_in.Close()

        If Not IsNumeric(k_n_nom.Text) And k_n_nom0.Text.Length = 0 And k_n_nom.Text.Length <> 0 Then

            k_n_nom.Focus()

        ElseIf IsNumeric(k_n_nom.Text) And k_n_nom0.Text.Length = 0 And k_n_nom.Text.Length < 8 Then

            k_n_nom.Focus()

        ElseIf IsNumeric(k_n_nom.Text) And k_n_nom.Text.Length >= 8 Then

            ' A unit's barcode field may hold several barcodes joined by dashes; only one equal to the typed digits matches.
            If NZ(DLookup("k_code", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom.Text) & "-%'")) <> 0 Then

                ' Stock is set only when the item has a raseed row for the chosen store; otherwise
                ' s_raseed keeps its previous value.
                If Not IsDBNull(DLookup("raseed", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom.Text) & "-%' and stor_name='" & SqlText(stor_name_ent.Text) & "'")) Then

                    ' Items flagged k_nosale report zero stock whatever the store's raseed says.
                    If DLookup("k_nosale", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom.Text) & "-%' ") = True Then
                        s_raseed.Text = 0


                    Else
                        s_raseed.Text = NZ(DLookup("raseed", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom.Text) & "-%' and stor_name='" & SqlText(stor_name_ent.Text) & "'"))

                    End If

                End If


                ' The same barcode pattern drives three separate lookups for code, name and unit,
                ' and these three values identify the line from here on.
                k_n_nom0.Text = DLookup("k_code", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom.Text) & "-%'")
                k_name0.Text = DLookup("k_name", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom.Text) & "-%'")
                k_unit_name0.Text = DLookup("k_unit_name", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom.Text) & "-%'")


                ' x is declared String, but + with a Val result forces numeric addition, so ssm
                ' ends up as the total sf_count of rows whose code and unit match; rows of 3 and 2
                ' give 5.
                Dim x As String = 0, y As Integer = 0
                For y = 0 To dg.RowCount - 1
                    If (dg.Rows(y).Cells("sf_k_code").Value = k_n_nom0.Text _
                        And dg.Rows(y).Cells("sf_k_unit_name").Value = k_unit_name0.Text) Then
                        x = x + Val(dg.Rows(y).Cells("sf_count").Value)

                    End If
                Next
                ssm.Text = x


                ' g_cost from prop picks the cost rule: 1 uses the k_uint_puy stored on the item,
                ' 2 the sf_cost of the last sub_purch row for this code and unit via DLast, and 3
                ' a weighted average of recent purchases.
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

                        ' When the available quantity (chk_raseed minus what the grid already
                        ' holds) is below one, there is nothing to average, so the item's
                        ' k_uint_puy from f_in is used.
                        If Val(NZ(chk_raseed.Text) - Val(ssm.Text)) < 1 Then
                            sale_p.Text = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & SqlText(k_n_nom0.Text) & "' and k_unit_name ='" & SqlText(k_unit_name0.Text) & "'"))
                        ElseIf Val(NZ(chk_raseed.Text) - Val(ssm.Text)) >= 1 Then
                            Dim x111 As Integer = 0
                            Dim strSQL As String = ""
                            strSQL = "SELECT * from p_avrg "
                            strSQL = strSQL & " WHERE " & "sf_k_code = @sf_k_code And sf_k_unit_name = @sf_k_unit_name"
                            strSQL = strSQL & " Order By fs_date DESC"
                            ' The connection is opened here and closed on both the failure and the
                            ' success path before the loop. A fill error shows its message and
                            ' leaves the whole method, so sale_p and the later fields stay
                            ' untouched.
                            Conn.Open()
                            Dim Cmd_lst1 As New System.Data.SqlClient.SqlCommand(strSQL, Conn)
                            Cmd_lst1.Parameters.AddWithValue("@sf_k_code", k_n_nom0.Text)
                            Cmd_lst1.Parameters.AddWithValue("@sf_k_unit_name", k_unit_name0.Text)
                            Dim Cda_lst1 As New System.Data.SqlClient.SqlDataAdapter(Cmd_lst1)
                            Dim ds_lst1 As New DataSet
                            Try
                                Cda_lst1.Fill(ds_lst1, "Tablev")
                            Catch ex As Exception
                                Conn.Close()
                                MsgBox(ex.Message)
                                Exit Sub
                            End Try
                            Conn.Close()

                            ' Walks purchases newest first, adding cost times count and count, and
                            ' stops once the counted quantity covers the available stock. Example:
                            ' the need is 10-2=8, with rows (cost 5, count 5) then (cost 8, count
                            ' 5). After row one the average is 5.00 and 5 < 8. After row two,
                            ' worth 65 over 10 gives 6.50 and 10 >= 8 stops, so sale_p becomes
                            ' 6.5.
                            For x111 = 0 To ds_lst1.Tables(0).Rows.Count - 1
                                total_wrth11 = total_wrth11 + (Val(ds_lst1.Tables(0).Rows(x111)("sf_cost").ToString) * Val(ds_lst1.Tables(0).Rows(x111)("sf_count").ToString))
                                total_count11 = total_count11 + Val(ds_lst1.Tables(0).Rows(x111)("sf_count").ToString)
                                avrg_cost = Math.Round(total_wrth11 / total_count11, 2)
                                If total_count11 >= Val(chk_raseed.Text) - Val(ssm.Text) Then
                                    Exit For
                                End If
                            Next
                            ' If p_avrg has no rows for this code and unit, avrg_cost stays 0.
                            sale_p.Text = avrg_cost
                        End If

                End Select


                ' The code-unit key lets Button1_Click find an existing row for the same item and
                ' unit; the barcode box then shows the name instead of the digits.
                tot0.Text = k_n_nom0.Text & "-" & k_unit_name0.Text
                k_n_nom.Text = k_name0.Text
                ' With ChkB1 on, a resolved barcode is added at once using the current countt
                ' quantity.
                If ChkB1.Checked = True Then
                    Button1.PerformClick()
                End If


            ElseIf NZ(DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom.Text) & "-%'")) = 0 Then
                msgbox_30("صنف غير مسجل .. هل تريد تكويد صنف جديد ؟")
                ' msgbox_30 leaves its answer on msgbox_3. Yes opens kind_in under the barcode
                ' box, seeded with the typed barcode and the current store and tagged "entag" in
                ' its f box; No and Cancel both select the text for retyping.
                If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
                    kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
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
    ''' <summary>
    ''' Same resolution as leave_code, but for dg_ent and its _ent fields, with two differences:
    ''' chk_raseed_ent is computed here from branch stock, and kind_in is opened with no store and
    ''' tagged "entag_ent".
    ''' </summary>
    Public Sub leave_code_ent()
        kind_in.Close()

        If Not IsNumeric(k_n_nom_ent.Text) And k_n_nom0_ent.Text.Length = 0 And k_n_nom_ent.Text.Length <> 0 Then

            k_n_nom_ent.Focus()

        ElseIf IsNumeric(k_n_nom_ent.Text) And k_n_nom0_ent.Text.Length = 0 And k_n_nom_ent.Text.Length < 8 Then

            k_n_nom_ent.Focus()

        ElseIf IsNumeric(k_n_nom_ent.Text) And k_n_nom_ent.Text.Length >= 8 Then

            If NZ(DLookup("k_code", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom_ent.Text) & "-%'")) <> 0 Then

                If Not IsDBNull(DLookup("raseed", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom_ent.Text) & "-%' and stor_name='" & SqlText(stor_name_ent.Text) & "'")) Then
                    If DLookup("k_nosale", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom_ent.Text) & "-%' ") = True Then
                        s_raseed_ent.Text = 0
                    Else
                        s_raseed_ent.Text = "0"
                    End If


                End If


                k_n_nom0_ent.Text = DLookup("k_code", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom_ent.Text) & "-%'")
                k_name0_ent.Text = DLookup("k_name", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom_ent.Text) & "-%'")
                k_unit_name0_ent.Text = DLookup("k_unit_name", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom_ent.Text) & "-%'")


                Dim x As String = 0, y As Integer = 0
                For y = 0 To dg_ent.RowCount - 1
                    If (dg_ent.Rows(y).Cells("sf_k_code_ent").Value = k_n_nom0_ent.Text _
                        And dg_ent.Rows(y).Cells("sf_k_unit_name_ent").Value = k_unit_name0_ent.Text) Then
                        x = x + Val(dg_ent.Rows(y).Cells("sf_count_ent").Value)

                    End If
                Next
                ssm_ent.Text = x
                ' chk_raseed_ent is reset to 0 and filled only when p_rassed is off or ent_p_cost
                ' is "3"; left at 0, it makes cost mode 3 fall back to k_uint_puy.
                chk_raseed_ent.Text = 0
                If GlobalVariables.p_rassed = False Or GlobalVariables.ent_p_cost = "3" Then

                    ' With u_fasl on, stock is summed for the current year and branch; otherwise
                    ' it is summed across all years of the branch. The "#.00" format turns 12.5
                    ' into "12.50" and zero into ".00", which Val still reads as 0.
                    If GlobalVariables.u_fasl = True Then
                        chk_raseed_ent.Text = Val(Dsum("raseed", "f_in_2", "k_code='" & SqlText(k_n_nom0_ent.Text) & "' and k_unit_name='" & SqlText(k_unit_name0_ent.Text) & "' and yr ='" & GlobalVariables.curnt_year & "' and branch_id = '" & GlobalVariables.c_Branch_Id & "'")).ToString("#.00")

                    Else
                        chk_raseed_ent.Text = Val(Dsum("raseed", "f_in_2", "k_code='" & SqlText(k_n_nom0_ent.Text) & "' and k_unit_name='" & SqlText(k_unit_name0_ent.Text) & "' and branch_id = '" & GlobalVariables.c_Branch_Id & "'")).ToString("#.00")

                    End If


                End If



                ' Cost rules match leave_code, but mode 3 here measures availability against the
                ' branch stock just computed in chk_raseed_ent.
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
                            Try
                                Cda_lst1.Fill(ds_lst1, "Tablev")
                            Catch ex As Exception
                                Conn.Close()
                                MsgBox(ex.Message)
                                Exit Sub
                            End Try
                            Conn.Close()

                            ' Same newest-first weighted average as in leave_code, stopping once
                            ' the count covers chk_raseed_ent minus ssm_ent.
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

            ElseIf NZ(DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlText(k_n_nom_ent.Text) & "-%'")) = 0 Then
                msgbox_30("صنف غير مسجل .. هل تريد تكويد صنف جديد ؟")
                If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
                    kind_in.Left = k_n_nom_ent.Left + k_n_nom_ent.Width - kind_in.Width
                    kind_in.Top = k_n_nom_ent.Top + 3 * k_n_nom_ent.Height + 5
                    kind_in.s1.Text = k_n_nom_ent.Text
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
    ''' Doubles single quotes so a value can sit inside a quoted SQL literal built by concatenation,
    ''' e.g. ab'c becomes ab''c; Nothing becomes an empty string.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Shows kind_in under k_n_nom with its right edge lined up with the box's right edge and its
    ''' top three box heights plus 5 pixels below the box's top.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs)

        kind_in.Show()
        kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
        kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5

    End Sub
    ''' <summary>
    ''' While any kind_in form is open, each key release re-runs its search with the current text so
    ''' the list filters as the user types; an empty box leaves the list as it is.
    ''' </summary>
    Private Sub k_n_nom_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles k_n_nom.KeyUp
        Dim formCount As Boolean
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
    ''' <summary>
    ''' Enter on an empty box only keeps focus there; other keys, and Enter with text, do nothing in
    ''' this handler.
    ''' </summary>
    Private Sub k_n_nom_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles k_n_nom.KeyPress
        If e.KeyChar = ChrW(13) Then
            If k_n_nom.Text.Length = 0 Then
                k_n_nom.Focus()
            Else


            End If
        Else


        End If
    End Sub

    ''' <summary>
    ''' acount_in is shown modally and tagged "entag"; focus moves to its s1 only after the dialog
    ''' has closed.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        With acount_in
            .frms.Text = "entag"

            .ShowDialog()

            .s1.Focus()

        End With
    End Sub

    ''' <summary>
    ''' Only the first selected row is removed. Totals are then recomputed from the remaining rows:
    ''' fs_total and TotalAmount from column index 8, and unit_count from column index 5. With
    ''' nothing selected, the user is asked to pick an item.
    ''' </summary>
    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs)
        If dg.SelectedRows.Count > 0 Then
            dg.Rows.Remove(dg.SelectedRows(0))
            fs_total.Text = Val(gerTotal(dg, 8))
            TotalAmount.Text = Val(gerTotal(dg, 8))
            unit_count.Text = Val(gerTotal(dg, 5))
            dg.ClearSelection()
        Else
            msgbox_f0("اختر صنف لحذفه")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Sums column c over every row through Val, so empty text counts as 0 and text counts only for
    ''' its leading number, e.g. "12abc" adds 12.
    ''' </summary>
    Public Shared Function gerTotal(ByVal dg As DataGridView, ByVal c As Integer) As Decimal
        gerTotal = 0.0
        For i As Short = 0 To dg.RowCount - 1
            gerTotal = gerTotal + Val(dg.Item(c, i).Value)
        Next
        Return gerTotal
    End Function
    ''' <summary>
    ''' Returns the index of the first row whose column c text equals s ignoring case, or -1 when
    ''' none does; Button1_Click uses it with the code-unit key.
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
    ''' Locks the header and both grids' entry controls and enables Button5 and Button6; unlok_b
    ''' sets each of these same controls to the opposite state.
    ''' </summary>
    Sub lok_b()
        fs_memo.Enabled = False
        fs_ref.Enabled = False
        Button1.Enabled = False
        Button1_ent.Enabled = False
        dg.Enabled = False
        dg_ent.Enabled = False
        stor_name.Enabled = False
        stor_name_ent.Enabled = False
        entag_kind.Enabled = False
        Button3.Enabled = False
        Button6.Enabled = True
        Button5.Enabled = True
        ChkB1.Enabled = False
        ChkB1_ent.Enabled = False
        But7.Enabled = False
        But7_ent.Enabled = False
    End Sub
    Sub unlok_b()
        fs_memo.Enabled = True
        fs_ref.Enabled = True
        Button1.Enabled = True
        Button1_ent.Enabled = True
        dg.Enabled = True
        dg_ent.Enabled = True
        stor_name.Enabled = True
        stor_name_ent.Enabled = True
        entag_kind.Enabled = True
        Button3.Enabled = True
        Button6.Enabled = False
        Button5.Enabled = False
        ChkB1.Enabled = True
        ChkB1_ent.Enabled = True
        But7.Enabled = True
        But7_ent.Enabled = True
    End Sub
    ''' <summary>
    ''' Resets the component entry row to quantity 1, with zero price, stock and k_khasm fields, and
    ''' returns focus to its barcode box for the next scan.
    ''' </summary>
    Sub cleartxt_ent()
        k_n_nom_ent.Text = ""
        k_n_nom0_ent.Text = ""
        countt_ent.Text = "1"
        sale_p_ent.Text = "0"
        s_raseed_ent.Text = "0"
        k_name0_ent.Text = ""
        k_khasm0_ent.Text = "0"
        k_khasm0_c_ent.Text = "0"
        k_unit_name0_ent.Text = ""
        k_n_nom_ent.Focus()
    End Sub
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
    ''' Starts a fresh document: clears both entry rows, stamps today's date (s_date_h through
    ''' DateConvert) and the current time, and zeroes the header totals. cleartxt runs last, so
    ''' focus ends on the product barcode box.
    ''' </summary>
    Sub cleartxt2()
        cleartxt_ent()
        cleartxt()
        s_date.Text = Date.Today
        s_date_h.Text = DateConvert(Date.Today)
        s_time.EditValue = DateTime.Now
        fs_ref.Text = ""
        fs_memo.Text = ""
        fs_total.Text = 0
        fs_total_ent.Text = 0
        fs_safi.Text = 0
        fs_safi_ent.Text = 0
        fs_khasm_p.Text = 0
        fs_tak.Text = 0
        fs_reph.Text = 0
        TotalAmount.Text = 0.0
        TotalAmount_ent.Text = 0.0
    End Sub
    ''' <summary>
    ''' Both store lists are filled from stors every time the form opens; only a new document gets
    ''' the default account values, a number from maxid_entag and cleared fields.
    ''' </summary>
    Private Sub entag_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBoxData(stor_name, "stors", "stor_name", "stor_name like'%%'", "stor_name")
        ComboBoxData(stor_name_ent, "stors", "stor_name", "stor_name like'%%'", "stor_name")
        If hala.Text = "new" Then
            ac_code0.Text = nakd
            ac_name0.Text = nakd_t
            maxid_entag()
            cleartxt2()
        End If
        ' From here on errors are ignored, so a missing or unreadable logo file leaves Pic1 empty
        ' and the ChkB1 settings still load.
        On Error Resume Next
        Pic1.Image = Image.FromFile(DLookup2("logo", "prop"))
        ' Auto-add after a scan is switched on for both grids when the saved v_chk8 value is
        ' "True".
        ChkB1.Checked = (v_chk8 = "True")
        ChkB1_ent.Checked = (v_chk8 = "True")
    End Sub
    ''' <summary>
    ''' Adds a product line to dg (the "المنتج" grid); Button1_ent adds the component lines to dg_ent
    ''' and sets the product's cost from their total.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' A line can be added only after a barcode has been resolved into k_n_nom0.
        If k_n_nom0.Text.Length = 0 Then
            msgbox_f0("  يرجى اختيار الصنف من قائمةالأصناف عن طريق  الضغط من لوحة المفاتيح على سهم لأسفل أو علامة المنظار على الشاشة")
            k_n_nom.Focus()
            Exit Sub
        End If
        ' Column index 11 is compared with the code-unit key; when repet is False the match is
        ' ignored, so each add becomes a separate line.
        Dim rowInd As Integer = checkGrid(tot0.Text, dg, 11)
        If repet = False Then rowInd = -1
        If rowInd <> -1 Then
            Dim r As DataGridViewRow = dg.Rows(rowInd)
            ' Merging adds the new quantity to the row and recomputes added as count minus the
            ' stock kept in sf_raseed; 4 more onto 6 with stock 3 gives count 10 and added 7.
            r.Cells("sf_count").Value = Val(countt.Text) + Val(r.Cells("sf_count").Value)
            r.Cells("added").Value = CDbl(r.Cells("sf_count").Value) - CDbl(r.Cells("sf_raseed").Value)
        ElseIf hala.Text = "new" Then
            ' The new row is the last one, so s gets its 1-based position. added is quantity minus
            ' stock, sf_total prices only that added part and sf_total_rel the full quantity:
            ' countt 10, stock 4 and price 2.5 give added 6, sf_total 15.00 and sf_total_rel
            ' 25.00.
            dg.Rows.Add()
            With dg.Rows(dg.RowCount - 1)
                .Cells("s").Value = dg.RowCount
                .Cells("sf_k_code").Value = k_n_nom0.Text
                .Cells("sf_k_name").Value = k_name0.Text
                .Cells("sf_k_unit_name").Value = k_unit_name0.Text
                .Cells("sf_raseed").Value = s_raseed.Text
                .Cells("sf_count").Value = countt.Text
                .Cells("added").Value = countt.Text - s_raseed.Text
                .Cells("sf_cost").Value = sale_p.Text
                .Cells("sf_total").Value = (Val(countt.Text - s_raseed.Text) * Val(sale_p.Text)).ToString("#.00")
                .Cells("sf_total_rel").Value = (Val(countt.Text) * Val(sale_p.Text)).ToString("#.00")
                .Cells("serials").Value = ""
                .Cells("shohna").Value = ""
                .Cells("tot").Value = tot0.Text
                .Cells("fs_code1").Value = fs_code.Text
                .Cells("setu").Value = "new"
                .Cells("wasf").Value = NZ(DLookup("wasf", "kinds", "k_code = '" & SqlText(k_n_nom0.Text) & "'"))
                .Cells("model").Value = NZ(DLookup("model", "kinds", "k_code = '" & SqlText(k_n_nom0.Text) & "'"))
            End With
        ElseIf hala.Text = "edit" Then
            ' In edit mode the line goes into DSet2's sub_entag1 table as a DataRow, tied to the
            ' open document by id_ky and fs_code and using the same arithmetic, rather than into
            ' dg directly.
            Dim row As DataRow = DSet2.Tables("sub_entag1").NewRow
            row("id_ky") = id_ky.Text
            row("fs_code") = fs_code.Text
            row("sf_k_code") = k_n_nom0.Text
            row("sf_k_name") = k_name0.Text
            row("sf_k_unit_name") = k_unit_name0.Text
            row("sf_raseed") = Val(s_raseed.Text)
            row("sf_count") = Val(countt.Text)
            row("added") = Val(countt.Text) - Val(s_raseed.Text)
            row("sf_cost") = Val(sale_p.Text)
            row("sf_total") = (Val(countt.Text) - Val(s_raseed.Text)) * Val(sale_p.Text)
            row("sf_total_rel") = Val(countt.Text) * Val(sale_p.Text)
            row("tot") = tot0.Text
            DSet2.Tables("sub_entag1").Rows.Add(row)
        End If
        ' Afterwards the entry row is cleared, totals are recomputed by re_sum_gard and the
        ' kind_in search list is closed.
        cleartxt()
        re_sum_gard()
        kind_in.Close()
        dg.ClearSelection()
    End Sub

End Class
