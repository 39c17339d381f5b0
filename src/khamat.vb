''' <summary>
''' Edits the list of component items saved in the khamat table for one product unit, identified by
''' k_code and k_unit_name. fill_kh loads the saved rows into units_list. The user then picks an
''' item through k_n_nom, either by typing a barcode (leave_code) or through the kind_in picker
''' (But7_Click), and Button9_Click_1 appends it with a quantity and a cost worked out by the mode
''' in ent_p_cost. The move buttons reorder rows, Button11 removes rows, and tatal2 recomputes the
''' cost total after each change. Button2_Click writes the list back, reading the same column layout
''' that fill_kh and Button9_Click_1 build: 1 code, 2 name, 3 barcode, 4 count, 5 unit, 6 cost.
''' </summary>
Public Class khamat

    Public DSet3 As New DataSet()
    Dim da3 As New SqlClient.SqlDataAdapter(SQLstr_t_group_units, Conn)

    Dim DataAdapter2 As New SqlClient.SqlDataAdapter(SQLstr_t_group, conn)
    Dim DSet2 As New DataSet()

    Dim DataSet1 As New DataSet

    ''' <summary>
    ''' Closes this form and the new_kind form. kinds_FormClosed also closes new_kind, so new_kind
    ''' is closed however this form is shut.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        Me.Dispose()
        new_kind.Close()
    End Sub

    ''' <summary>
    ''' Deletes every saved line for this product code and unit, then re-inserts the list in its
    ''' current order. Saving therefore replaces the recipe, and the order from the move buttons
    ''' becomes insert order. A failed delete or insert is reported and stops the save there,
    ''' before the success message.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Try
            Dim sqlstr_t_group_units As String
            Dim da As New SqlClient.SqlDataAdapter(sqlstr_t_group_units, Conn)
            Dim Deletecmd As New SqlClient.SqlCommand
            Deletecmd.Connection = conn
            Deletecmd.CommandType = CommandType.Text
            Deletecmd.CommandText = "DELETE FROM khamat WHERE k_code=@k_code and k_unit_name=@k_unit_name "
            ' The delete is scoped to the pair of product code and unit name, so lines saved for
            ' other units of the same product are left untouched.
            Deletecmd.Parameters.Add("@k_code", SqlDbType.NVarChar).Value = k_code.Text
            Deletecmd.Parameters.Add("@k_unit_name", SqlDbType.NVarChar).Value = k_unit_name.Text
            conn.Open()
            Deletecmd.ExecuteNonQuery()
            Conn.Close()

        Catch ex As Exception
            conn.Close()
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Exit Sub
        End Try

        Dim t As Integer
        ' Each row is selected in turn and the insert reads it back through SelectedItems(0). If
        ' nothing ends up selected, the loop returns without the success message or the
        ' DialogResult.
        For t = 0 To units_list.Items.Count - 1
            units_list.Focus()
            units_list.Items(t).Selected = True
            units_list.Items(t).Focused = True

            If units_list.SelectedIndices.Count = 0 Then
                Exit Sub
            End If
            Try
                Dim strSQLk_u As String = "INSERT INTO khamat (k_code,k_name,k_unit_name,kh_code,kh_name,kh_unit_nom,kh_unit_name,kh_count,kh_unit_barcode,k_uint_puy)" & _
                "values (@k_code,@k_name,@k_unit_name,@kh_code,@kh_name,@kh_unit_nom,@kh_unit_name,@kh_count,@kh_unit_barcode,@k_uint_puy)"

                Dim cmdk_u As New SqlClient.SqlCommand(strSQLk_u, conn)
                conn.Open()
                With cmdk_u.Parameters

                    .Add("@k_code", SqlDbType.NVarChar).Value = k_code.Text
                    .Add("@k_name", SqlDbType.NVarChar).Value = k_name.Text
                    .Add("@k_unit_name", SqlDbType.NVarChar).Value = k_unit_name.Text

                    .Add("@kh_code", SqlDbType.NVarChar).Value = units_list.SelectedItems(0).SubItems(1).Text
                    .Add("@kh_name", SqlDbType.NVarChar).Value = units_list.SelectedItems(0).SubItems(2).Text
                    .Add("@kh_unit_barcode", SqlDbType.NVarChar).Value = units_list.SelectedItems(0).SubItems(3).Text
                    ' The count is passed as text into a Decimal parameter. Text that cannot
                    ' convert makes the execute throw, and the Catch below reports it.
                    .Add("@kh_count", SqlDbType.Decimal).Value = units_list.SelectedItems(0).SubItems(4).Text
                    .Add("@kh_unit_name", SqlDbType.NVarChar).Value = units_list.SelectedItems(0).SubItems(5).Text
                    ' kh_unit_nom is not held in the list, so it is looked up per row from
                    ' kinds_frist_r by the item's code (column 1) and unit (column 5). SqlLiteral
                    ' lets quotes in those values sit inside the quoted criteria.
                    .Add("@kh_unit_nom", SqlDbType.NVarChar).Value = DLookup("k_unit_nom", "kinds_frist_r", "k_code='" & SqlLiteral(units_list.SelectedItems(0).SubItems(1).Text) & "' and k_unit_name='" & SqlLiteral(units_list.SelectedItems(0).SubItems(5).Text) & "' ")
                    ' Val turns an empty or non-numeric cost cell into 0. For example, "12.5"
                    ' gives 12.5 and "" gives 0.
                    .Add("@k_uint_puy", SqlDbType.Decimal).Value = Val(units_list.SelectedItems(0).SubItems(6).Text)
                End With
                If cmdk_u.ExecuteNonQuery Then conn.Close()

            Catch ex As Exception
                conn.Close()
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Exit Sub
            End Try

        Next t
        msgbox_save2n("تم حفظ الصنف بنجاح ")

        ' With upd checked, the new total text is written into the k_uint_puy0 cell of the row
        ' selected in kinds.dg1. This needs a row to be selected in that grid.
        If upd.Checked = True Then
            kinds.dg1.SelectedRows(0).Cells("k_uint_puy0").Value = tatal.Text
        End If
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Sub clos()
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Call clos()
        Me.DialogResult = DialogResult.OK
        all_kinds.new_kinds()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        str_bar = "SELECT * FROM barcode_in WHERE k_code='" & SqlLiteral(k_code.Text) & "'"
        p_parcode.k_open()
        p_parcode.Show()

        Dim CX As Integer
        For CX = 0 To p_parcode.dg.RowCount - 1
            p_parcode.dg.Rows(CX).Cells("countt").Value = 1
            p_parcode.dg.Rows(CX).Cells(0).Value = CX + 1
        Next

        p_parcode.dg.ClearSelection()

    End Sub

    ''' <summary>
    ''' Closing this form by any route also closes new_kind.
    ''' </summary>
    Private Sub kinds_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Call new_kind.Close()
    End Sub

    ''' <summary>
    ''' Loading fills nothing. The list appears only when fill_kh is called, and fill_kh reads
    ''' k_code and k_unit_name, so those must be set first.
    ''' </summary>
    Private Sub t_group_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    Sub fill_kh()
        Me.units_list.Items.Clear()
       
        ' Closing first means Open does not throw when an earlier path left Conn open.
        Conn.Close()
        Conn.Open()
        Dim sqlStore_units_1 As String = String.Empty
        sqlStore_units_1 = "SELECT * from khamat where k_code =@k_code and k_unit_name =@k_unit_name"
        Dim cmdStore_units_1 As New SqlClient.SqlCommand(sqlStore_units_1, Conn)
        cmdStore_units_1.Parameters.Add("@k_code", SqlDbType.NVarChar).Value = k_code.Text
        cmdStore_units_1.Parameters.Add("@k_unit_name", SqlDbType.NVarChar).Value = k_unit_name.Text
        Dim adpStore_Units_1 As New SqlClient.SqlDataAdapter(cmdStore_units_1)
        Dim dsStore_Units_1 As New DataSet
        adpStore_Units_1.Fill(dsStore_Units_1, "Table")

        Dim X As Integer = 0
        For X = 0 To dsStore_Units_1.Tables(0).Rows.Count - 1

            ' Seven cells, indexes 0 to 6. Cell 0 holds kh_oto, which the save does not write
            ' back. Cells 1 to 6 are the columns that Button2_Click reads back.
            Dim ST(6) As String
            ST(0) = dsStore_Units_1.Tables(0).Rows(X).Item("kh_oto").ToString
            ST(1) = dsStore_Units_1.Tables(0).Rows(X).Item("kh_code").ToString
            ST(2) = dsStore_Units_1.Tables(0).Rows(X).Item("kh_name").ToString
            ST(3) = dsStore_Units_1.Tables(0).Rows(X).Item("kh_unit_barcode").ToString
            ST(4) = dsStore_Units_1.Tables(0).Rows(X).Item("kh_count").ToString
            ST(5) = dsStore_Units_1.Tables(0).Rows(X).Item("kh_unit_name").ToString
            ST(6) = dsStore_Units_1.Tables(0).Rows(X).Item("k_uint_puy").ToString

            Dim lvi As New ListViewItem(ST)
            units_list.Items.Add(lvi)
        Next X
        Conn.Close()
        ' The total is recomputed from the cost column of the rows just loaded.
        Call tatal2()
    End Sub

    Private Sub Button6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button6.Click
        If units_list.SelectedItems.Count > 0 Then
            ' The first row cannot move up, so the guard leaves it in place.
            If units_list.SelectedItems(0).Index <> 0 Then
                Dim slctIdx As Integer = units_list.SelectedItems(0).Index
                Dim itm As ListViewItem = units_list.SelectedItems(0)
                units_list.Items.Remove(itm)
                ' After Remove, the rows below shift up by one, so inserting at slctIdx - 1 puts
                ' the item just above its old upper neighbour. For example, an item at index 3
                ' ends at index 2.
                units_list.Items.Insert(slctIdx - 1, itm)
                units_list.Items(slctIdx - 1).Selected = True
                units_list.Items(slctIdx - 1).Focused = True
                units_list.Items(slctIdx - 1).EnsureVisible()
            End If
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button8.Click
        If units_list.SelectedItems.Count > 0 Then
            ' The last row cannot move down.
            If units_list.SelectedItems(0).Index + 1 <> units_list.Items.Count Then
                Dim slctIdx As Integer = units_list.SelectedItems(0).Index
                Dim itm As ListViewItem = units_list.SelectedItems(0)
                units_list.Items.Remove(itm)
                ' After Remove, the list is one shorter and the old next item sits at slctIdx.
                ' Inserting at slctIdx + 1 places the item right after it. For example, in five
                ' rows the item at index 2 ends at index 3.
                units_list.Items.Insert(slctIdx + 1, itm)
                units_list.Items(slctIdx + 1).Selected = True
                units_list.Items(slctIdx + 1).Focused = True
                units_list.Items(slctIdx + 1).EnsureVisible()
            End If
        End If
    End Sub

    Private Sub Button3_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        If units_list.SelectedItems.Count > 0 Then
            ' Moves the selected row to the top, unless it is already there.
            If units_list.SelectedItems(0).Index <> 0 Then
                Dim slctIdx As Integer = units_list.SelectedItems(0).Index
                Dim itm As ListViewItem = units_list.SelectedItems(0)
                units_list.Items.Remove(itm)
                units_list.Items.Insert(0, itm)
                units_list.Items(0).Selected = True
                units_list.Items(0).Focused = True
                units_list.Items(0).EnsureVisible()
            End If
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button7.Click
        If units_list.SelectedItems.Count > 0 Then
            ' Moves the selected row to the end, unless it is already last.
            If units_list.SelectedItems(0).Index + 1 <> units_list.Items.Count Then
                Dim slctIdx As Integer = units_list.SelectedItems(0).Index
                Dim itm As ListViewItem = units_list.SelectedItems(0)
                units_list.Items.Remove(itm)
                ' After Remove, Count is the index just past the last row, so this insert appends
                ' the item.
                units_list.Items.Insert(units_list.Items.Count, itm)
                units_list.Items(units_list.Items.Count - 1).Selected = True
                units_list.Items(units_list.Items.Count - 1).Focused = True
                units_list.Items(units_list.Items.Count - 1).EnsureVisible()
            End If
        End If
    End Sub
    Private Sub Button10_Click(ByVal sender As Object, ByVal e As EventArgs)

        Dim i As Integer = 0
        Dim x As Integer = 0
        For i = 0 To units_list.Items.Count - 1
            If units_list.Items(i).SubItems(7).Text = "محذوف" Then
                x = x + 1
            End If

            If units_list.Items(i).SubItems(7).Text <> "محذوف" Then
                units_list.Items(i).SubItems(5).Text = (i + 1) - x
            End If
        Next


    End Sub


    Private Sub k_n_nom_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles k_n_nom.KeyDown
        ' Down arrow with text in the box opens the picker through But7. On Error Resume Next
        ' keeps going when the picker list has no first item.
        If e.KeyCode = Keys.Down Then
            If k_n_nom.Text.Length > 0 Then
                On Error Resume Next
                kind_in.Focus()
                kind_in.ListView1.Items(0).Selected = True
                kind_in.ListView1.Items(0).Focused = True
                But7.PerformClick()
            End If
        End If

    End Sub
    Private Sub k_n_nom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles k_n_nom.Leave
        ' Leaving the box runs the barcode and validation check in leave_code.
        leave_code()

    End Sub

    Private Sub k_n_nom_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles k_n_nom.KeyPress
        ' Enter on an empty box keeps focus there. Any other Enter or key is left alone.
        If e.KeyChar = Chr(Keys.Enter) Then
            If k_n_nom.Text.Length = 0 Then
                k_n_nom.Focus()
            Else
            End If
        Else
        End If
    End Sub
    Private Sub k_n_nom_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles k_n_nom.KeyUp
        ' Acts only while kind_in is already open. It moves the picker under the box and refills
        ' it with the current text, so the list follows typing.
        If Application.OpenForms.OfType(Of kind_in)().Any Then
            If k_n_nom.Text.Length > 0 Then
                ' Aligns the right edges of the picker and the box. For example, a box at Left 100
                ' with Width 200 and a picker of Width 300 puts the picker at Left 0. Top sits
                ' three box heights plus 5 below the box's top.
                kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
                kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
                kind_in.s1.Text = k_n_nom.Text
                kind_in.stor_name0.Text = My.Settings.default_stor
                kind_in.f.Text = "t_group"
                kind_in.fill_all_kinds()
                kind_in.Show()
                k_n_nom.Focus()
            End If
        End If
    End Sub
    Sub leave_code()
        ' The picker is closed before the check so it does not stay over the form.
        kind_in.Close()
        ' Non-numeric text with no item code chosen, or numeric text shorter than 8 characters
        ' with no code, sends focus back. Numeric text of 8 or more characters is treated as a
        ' barcode. Other cases, such as a name with a code already chosen, let focus leave.
        If Not (IsNumeric(k_n_nom.Text)) And k_n_nom0.Text.Length = 0 And k_n_nom.Text.Length <> 0 Then
            k_n_nom.Focus()
        ElseIf IsNumeric(k_n_nom.Text) And k_n_nom0.Text.Length = 0 And k_n_nom.Text.Length < 8 Then
            k_n_nom.Focus()
        ElseIf IsNumeric(k_n_nom.Text) And k_n_nom.Text.Length >= 8 Then
            ' A unit's barcode field may hold several barcodes joined by dashes; only one equal to the typed digits matches.
            If NZ(DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteral(k_n_nom.Text) & "-%'")) <> 0 Then
                ' The same criteria are run once per field, so the code, name and unit all come
                ' from the barcode match.
                k_n_nom0.Text = DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteral(k_n_nom.Text) & "-%'")
                k_name0.Text = DLookup("k_name", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteral(k_n_nom.Text) & "-%'")
                k_unit_name0.Text = DLookup("k_unit_name", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteral(k_n_nom.Text) & "-%'")
                ' The box then shows the item's name, while the code stays in k_n_nom0 for
                ' Button9_Click_1.
                k_n_nom.Text = k_name0.Text
            ElseIf NZ(DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteral(k_n_nom.Text) & "-%'")) = 0 Then
                ' For an unknown barcode, Yes opens the picker with the typed digits as the
                ' search. No and Cancel both return focus with the text selected for retyping.
                msgbox_30("صنف غير مسجل .. هل تريد تكويد صنف جديد ؟")
                If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
                    kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
                    kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
                    kind_in.s1.Text = k_n_nom.Text
                    kind_in.stor_name0.Text = My.Settings.default_stor
                    kind_in.f.Text = "t_group"
                    kind_in.fill_all_kinds()
                    kind_in.Show()
                    k_n_nom.Focus()
                ElseIf msgbox_3.DialogResult = Windows.Forms.DialogResult.No Then
                    k_n_nom.Focus() : k_n_nom.SelectAll()
                ElseIf msgbox_3.DialogResult = Windows.Forms.DialogResult.Cancel Then
                    k_n_nom.Focus() : k_n_nom.SelectAll()
                End If
            End If
        End If
    End Sub

    Private Sub But7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But7.Click
        On Error Resume Next
        ' Offset one box width further right than in the KeyUp placement. f is set to "khamat"
        ' here and to "t_group" in the other openings.
        kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width + k_n_nom.Width
        kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
        kind_in.s1.Text = k_n_nom.Text
        kind_in.stor_name0.Text = My.Settings.default_stor
        kind_in.f.Text = "khamat"
        kind_in.fill_all_kinds()
        kind_in.Focus()
        ' Preselecting the first row lets Enter accept it at once. If the list is empty, On Error
        ' Resume Next skips these lines.
        kind_in.ListView1.Items(0).Selected = True
        kind_in.ListView1.Items(0).Focused = True
        ' Only an OK close with a selection copies the picked code, name and unit into the hidden
        ' fields that Button9_Click_1 reads.
        If kind_in.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If kind_in.ListView1.SelectedItems.Count > 0 Then
                kind_in.oto.Text = kind_in.ListView1.SelectedItems(0).Text
                kind_in.k_code.Text = kind_in.ListView1.SelectedItems(0).SubItems(1).Text
                k_name0.Text = kind_in.ListView1.SelectedItems(0).SubItems(2).Text
                k_unit_name0.Text = kind_in.ListView1.SelectedItems(0).SubItems(3).Text 'unit_name
                k_n_nom.Text = kind_in.ListView1.SelectedItems(0).SubItems(2).Text
                k_n_nom0.Text = kind_in.k_code.Text
            End If
        End If

    End Sub


    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Index 0 is left empty. Indexes 1 to 6 follow the column layout that the save reads.
        Dim row(6) As String
        row(1) = k_n_nom0.Text
        row(2) = k_name0.Text
        row(3) = DLookup("k_unit_barcode", "kinds_units", "k_code='" & SqlLiteral(k_n_nom0.Text) & "' and k_unit_name='" & SqlLiteral(k_unit_name0.Text) & "'")
        row(4) = countt.Text
        row(5) = k_unit_name0.Text
        ' The default line cost is the unit cost from f_in times the count, and NZ makes a missing
        ' cost 0. Cases 1 to 3 overwrite it. Any other ent_p_cost value keeps this default.
        row(6) = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & SqlLiteral(k_n_nom0.Text) & "' and k_unit_name ='" & SqlLiteral(k_unit_name0.Text) & "'")) * countt.Text
        Dim aya As String
        aya = ent_p_cost
        Select Case aya
            Case "1"
                Dim um As Decimal
                um = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & SqlLiteral(k_n_nom0.Text) & "' and k_unit_name ='" & SqlLiteral(k_unit_name0.Text) & "'"))
                row(6) = um * countt.Text

            Case "2"
                Dim oto As Decimal
                ' Mode 2 prices the line at the last purchase cost recorded in sub_purch for this
                ' code and unit.
                oto = (NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & SqlLiteral(k_n_nom0.Text) & "' and sf_k_unit_name='" & SqlLiteral(k_unit_name0.Text) & "'")))
                row(6) = oto * countt.Text

            Case "3"
                Dim qm As Double = 0
                Dim rr As Integer = 0
                Dim cc As Integer = 0
                ' Inside this case ent_p_cost is "3", so the stock balance is always read. With
                ' u_fasl "True", only the current year's balance for this branch counts.
                If p_rassed = "False" Or ent_p_cost = "3" Then
                    If u_fasl = "True" Then
                        ' rr is an Integer, so the formatted balance is stored as a whole number.
                        rr = Val(Dsum("raseed", "f_in_2", "k_code='" & SqlLiteral(k_n_nom0.Text) & "' and k_unit_name='" & SqlLiteral(k_unit_name0.Text) & "' and yr ='" & curnt_year & "' and branch_id = '" & c_Branch_Id & "'")).ToString("#.00")
                    Else
                        rr = Val(Dsum("raseed", "f_in_2", "k_code='" & SqlLiteral(k_n_nom0.Text) & "' and k_unit_name='" & SqlLiteral(k_unit_name0.Text) & "' and branch_id = '" & c_Branch_Id & "'")).ToString("#.00")
                    End If
                End If
                cc = CInt(countt.Text)

                ' If the balance left after this quantity is under 1, there is no stock to
                ' average, and the last purchase cost is used instead.
                If Val(NZ(rr) - Val(cc)) < 1 Then
                    Dim ppop As Decimal
                    ppop = NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & SqlLiteral(k_n_nom0.Text) & "' and sf_k_unit_name='" & SqlLiteral(k_unit_name0.Text) & "'"))
                    row(6) = ppop * countt.Text

                ElseIf Val(NZ(rr) - Val(cc)) >= 1 Then
                    Dim sqlStr As String = ""
                    sqlStr = "SELECT * from p_avrg "
                    sqlStr = sqlStr & " WHERE sf_k_code =@sf_k_code And sf_k_unit_name =@sf_k_unit_name"
                    ' Purchases are read newest first, so the average covers the most recent lots.
                    sqlStr = sqlStr & " Order By fs_date DESC"
                    conn.Open()
                    Dim cmd As New SqlClient.SqlCommand(sqlStr, Conn)
                    cmd.Parameters.Add("@sf_k_code", SqlDbType.NVarChar).Value = k_n_nom0.Text
                    cmd.Parameters.Add("@sf_k_unit_name", SqlDbType.NVarChar).Value = k_unit_name0.Text
                    Dim adp As New SqlClient.SqlDataAdapter(cmd)
                    Dim ds As New DataSet
                    Try
                        adp.Fill(ds, "Tablev")
                    Catch ex As Exception
                        Conn.Close()
                        MsgBox(ex.Message)
                        Exit Sub
                    End Try
                    Conn.Close()
                    Dim X As Integer = 0
                    Dim rr1 As Double = 0
                    Dim tot0 As Double = 0
                    For X = 0 To ds.Tables(0).Rows.Count - 1
                        tot0 = tot0 + (Val(ds.Tables(0).Rows(X)("sf_cost").ToString) * Val(ds.Tables(0).Rows(X)("sf_count").ToString))
                        rr1 = rr1 + Val(ds.Tables(0).Rows(X)("sf_count").ToString)
                        ' The average is recomputed after each lot, so on exit qm is the weighted
                        ' average of the lots read so far. For example, with rr = 10 and cc = 4
                        ' (target 6), and lots of 4 at 5 then 5 at 8, the result is tot0 60 over
                        ' rr1 9, giving qm 6.67 and a line cost of 6.67 × 4 = 26.68. With no rows,
                        ' qm stays 0.
                        qm = Math.Round(tot0 / rr1, 2)
                        If rr1 >= (rr - Val(cc)) Then
                            Exit For
                        End If
                    Next

                    row(6) = qm * countt.Text

                End If
        End Select

        ' Row and cell 0 follow the layout noted at the start of this method.
        Dim lvi As New ListViewItem(row)
        units_list.Items.Add(lvi)

        k_n_nom.Text = ""
        k_n_nom0.Text = ""
        k_unit_name0.Text = ""
        ' Inputs are cleared and the count reset to 0, ready for the next item.
        countt.Text = 0
        k_n_nom.Focus()
        tatal2()
    End Sub
    ''' <summary>
    ''' Sums column 6 into tatal, skipping empty cells. Mixing the text with the Val result adds
    ''' numerically, so "26.68" plus "10" shows 36.68.
    ''' </summary>
    Sub tatal2()


        tatal.Text = 0

        Dim i As Integer = 0
        For i = 0 To units_list.Items.Count - 1
            If Not String.IsNullOrEmpty(units_list.Items(i).SubItems(6).Text) Then

                tatal.Text = tatal.Text + Val(NZ(units_list.Items(i).SubItems(6).Text))
            End If
        Next

    End Sub
    Public Function GetSubTotal() As Decimal
        Dim Value As Decimal = Nothing
        Dim StringHolder As Decimal
        For r As Integer = 0 To units_list.Items.Count - 1
            If Decimal.TryParse(units_list.Items(r).SubItems(1).Text, StringHolder) Then
                Value += StringHolder
            End If
        Next
        Return Value
    End Function

    Private Sub Button11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button11.Click
        For Each lvItem As ListViewItem In units_list.SelectedItems
            units_list.Items.Remove(lvItem)
        Next
        ' The total is recomputed without the removed rows.
        Call tatal2()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Integer = 0
        For i = 0 To units_list.Items.Count - 1
            Dim barcode12 As String

            Dim random111 As New Random()
            Dim numb11 As Integer = random111.Next(0, 999999999)
            Dim random211 As New Random()
            Dim numb21 As Integer = random211.Next(1, 777777777)
            barcode12 = LSet(numb11.ToString & numb21.ToString, 13)
            If String.IsNullOrEmpty(units_list.Items(i).SubItems(4).Text) Then
                units_list.Items(i).SubItems(4).Text = barcode12
                MsgBox("تم توليد الرقم " & barcode12, MsgBoxStyle.OkOnly, " توليد رقم بار كود")

            End If

        Next

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox(units_list.SelectedItems(0).SubItems(6).Text)
    End Sub

    ''' <summary>
    ''' Doubles single quotes so a value can sit inside the quoted literals of the DLookup, DSum and
    ''' DLast criteria. For example, a'b becomes a''b. Nothing becomes an empty string.
    ''' </summary>
    Private Function SqlLiteral(ByVal value As String) As String
        If value Is Nothing Then Return String.Empty
        Return value.Replace("'", "''")
    End Function


End Class
