' Code-behind for the sale form's pickers, date fields and entry-field helpers. Most methods open
' and close the shared Conn themselves, so a method never relies on an earlier one leaving it
' open. The text of hala ("new" or "edit") decides how the date handlers behave and whether id_ky
' is rebuilt. The order-picker loads an f_talab header into the form and then feeds each order
' line through the item-entry fields, clicking Button1 once per line.
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Data
Imports DevExpress.XtraEditors
Partial Public Class f_sale
    Inherits System.Windows.Forms.Form

    Public Sub fill_rassed()
        Try
            memo.List1.Items.Clear()
            ' State 1 is ConnectionState.Open. Closing first keeps Open from throwing when another
            ' method left the shared connection open.
            If Conn.State = 1 Then Conn.Close()
            Conn.Open()

            Dim cmd As SqlCommand
            Dim da As SqlDataAdapter
            Dim ds As DataSet
            Dim str As String = String.Empty
            If u_fasl = "True" Then
                str = "SELECT stor_name,raseed,k_nosale from f_in_2 where k_code=@k_code and k_unit_name=@k_unit_name and yr =@yr"
            Else
                str = "SELECT stor_name,SUM(raseed) AS raseed,k_nosale from f_in_2 where k_code=@k_code and k_unit_name=@k_unit_name GROUP BY stor_name, k_nosale "
            End If
            cmd = New SqlCommand(str, Conn)
            cmd.Parameters.AddWithValue("@k_code", k_n_nom0.Text)
            cmd.Parameters.AddWithValue("@k_unit_name", k_unit_name0.Text)
            cmd.Parameters.AddWithValue("@yr", CStr(curnt_year))
            da = New SqlDataAdapter(cmd)
            ds = New DataSet

            da.Fill(ds, "Table")
            Dim r As Integer = 0
            For r = 0 To ds.Tables(0).Rows.Count - 1
                ' The array has three slots, but only the first two are set. Each row's columns
                ' are store name and balance.
                Dim listArr(2) As String
                listArr(0) = ds.Tables(0).Rows(r).Item("stor_name").ToString
                listArr(1) = ds.Tables(0).Rows(r).Item("raseed").ToString
                ' The string is compared with True through VB conversion. For a k_nosale row the
                ' balance is replaced by the service-item label, so no quantity is shown for it.
                If ds.Tables(0).Rows(r).Item("k_nosale").ToString = True Then
                    listArr(1) = "صنف خدمي"
                End If
                Dim LstVwItm As New ListViewItem(listArr)
                memo.List1.Items.Add(LstVwItm)
            Next
            Conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Enter opens the account search with kind set to customer and the typed name as the search
    ''' text. ShowDialog blocks until that form closes.
    ''' </summary>
    Private Sub ac_name0_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles emplo_emplo_name.KeyUp
        If e.KeyCode = Keys.Enter Then
            acount_in.frms.Text = "f_sale"
            acount_in.ac_kind00.Text = "عميل"
            acount_in.s1.Text = Me.emplo_emplo_name.Text
            acount_in.ShowDialog()

            acount_in.Focus()
            acount_in.s1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The memo text goes to f_memo and is copied back only when the dialog returns OK, so Cancel
    ''' keeps the old memo.
    ''' </summary>
    Private Sub Button11_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.Click
        f_memo.memo.Text = fs_memo.Text
        If f_memo.ShowDialog = DialogResult.OK Then
            fs_memo.Text = f_memo.memo.Text
        End If
    End Sub

    ''' <summary>
    ''' In edit mode the entered year must equal the yr already stored for this invoice, looked up
    ''' by id_ky. In new mode it must equal curnt_year. On a mismatch a message is shown and focus
    ''' returns to s_date. s_date_Leave_1 also handles this event.
    ''' </summary>
    Private Sub s_date_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles s_date.Leave
        If Me.hala.Text = "edit" Then
            If Year(CDate(s_date.Text)) <> DLookup("yr", "f_sale", "id_ky ='" & SqlLiteral(id_ky.Text) & "'").ToString Then
                msgbox_f0("التاريخ المعدل ليس للعام الحالي")
                s_date.Focus()
            Else
                ' The time is refreshed only in edit mode and only when the year check passes.
                s_time.EditValue = DateTime.Now.TimeOfDay

            End If
        ElseIf Me.hala.Text = "new" Then
            If Year(CDate(s_date.Text)) <> curnt_year Then
                msgbox_f0("التاريخ المعدل ليس للعام الحالي قم بإعادة الدخول بالسنة المالية المناسبة")
                s_date.Focus()
            End If
        End If

    End Sub

    Private Sub Label11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.Click
        memo_s.Show()
    End Sub

    ''' <summary>
    ''' Opens a fresh cost_center picker listing all accounts. On OK, sub-item 1 of the selected row
    ''' becomes cost_center_id. The display text comes from sub-item 3 when u_UseFullPath is "True",
    ''' else from sub-item 2. The form is disposed because it is a new instance each time.
    ''' </summary>
    Private Sub Button16_Click_4(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim frm As New cost_center
        frm.frms.Text = "f_sale"
        frm.s1.Text = ""
        frm.s1.Focus()
        frm.fill_all_acounts()
        frm.s1.Focus()
        If frm.ShowDialog() = DialogResult.OK Then
            cost_center_id.Text = frm.ListView1.SelectedItems(0).SubItems(1).Text
            If u_UseFullPath = "True" Then
                cost_center_w_s.Text = frm.ListView1.SelectedItems(0).SubItems(3).Text
            Else
                cost_center_w_s.Text = frm.ListView1.SelectedItems(0).SubItems(2).Text
            End If
        End If
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Copies the picker's date into s_date and the DateConvert result into s_date_h. For a new
    ''' invoice id_ky is rebuilt as fs_code-branch-year-last four characters of s_date_h. For
    ''' example, fs_code "S1" and branch "3" give "S1-3-&lt;year of s_date&gt;-&lt;last 4 chars of
    ''' s_date_h&gt;".
    ''' </summary>
    Private Sub DTP1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DTP1.ValueChanged
        Me.s_date.Text = CDate(Me.DTP1.Text)
        Me.s_date_h.Text = DateConvert(CDate(Me.s_date.Text))
        Me.s_date.Text = CDate(Me.DTP1.Text)
        Me.s_date_h.Text = DateConvert(CDate(Me.s_date.Text))
        If Me.hala.Text = "new" Then id_ky.Text = Me.fs_code.Text & "-" & c_Branch_Id & "-" & Year(CDate(Me.s_date.Text)) & "-" & Strings.Right(Me.s_date_h.Text, 4)
    End Sub

    ''' <summary>
    ''' On Error Resume Next lets a bad entry pass silently. s_date is set from the converted
    ''' s_date_h, then overwritten from DTP1, so both boxes end up matching DTP1. id_ky is rebuilt
    ''' the same way as in DTP1_ValueChanged.
    ''' </summary>
    Private Sub s_date_h_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles s_date_h.Leave
        On Error Resume Next
        Me.s_date.Text = DateConvert(Me.s_date_h.Text)
        Me.s_date.Text = CDate(Me.DTP1.Text)
        Me.s_date_h.Text = DateConvert(CDate(Me.s_date.Text))
        If Me.hala.Text = "new" Then Me.id_ky.Text = Me.fs_code.Text & "-" & c_Branch_Id & "-" & Year(CDate(Me.s_date.Text)) & "-" & Strings.Right(Me.s_date_h.Text, 4)
    End Sub

    ''' <summary>
    ''' Second handler on s_date.Leave, next to s_date_Leave. It resyncs s_date and s_date_h from
    ''' DTP1, rebuilds id_ky for new invoices, and swallows any conversion error.
    ''' </summary>
    Private Sub s_date_Leave_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles s_date.Leave
        On Error Resume Next
        Me.s_date_h.Text = DateConvert(CDate(Me.s_date.Text))
        Me.s_date.Text = CDate(Me.DTP1.Text)
        Me.s_date_h.Text = DateConvert(CDate(Me.s_date.Text))
        If Me.hala.Text = "new" Then Me.id_ky.Text = Me.fs_code.Text & "-" & c_Branch_Id & "-" & Year(CDate(Me.s_date.Text)) & "-" & Strings.Right(Me.s_date_h.Text, 4)
    End Sub


    Private Sub stor_name_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles stor_name.SelectionChangeCommitted
        On Error Resume Next
        ' If the lookup raises, stor_id is left empty.
        stor_id.Text = ""
        stor_id.Text = NZ(DLookup("stor_id", "stors", "stor_name= '" + SqlLiteral(stor_name.Text) + "'"))
    End Sub

    Private Sub s_kind_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s_kind.SelectedIndexChanged
        ' Hands sapap, the table aspap and the filter main_sap equal to the chosen kind to
        ' ComboBoxData_non4. The kind is quote-escaped first.
        ComboBoxData_non4(sapap, "aspap", "sub_sap", "main_sap ='" & SqlLiteral(s_kind.Text) & "'", "sub_sap")
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a '...' SQL literal. For example, a'b
    ''' becomes a''b. Nothing becomes an empty string.
    ''' </summary>
    Private Shared Function SqlLiteral(ByVal value As String) As String
        If value Is Nothing Then Return String.Empty
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Lets through only digits, backspace (code 8) and the dot; every other key press is dropped.
    ''' </summary>
    Private Sub countt_mt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles countt_mt.KeyPress

        If Not IsNumeric(e.KeyChar) AndAlso AscW(e.KeyChar) <> 8 AndAlso e.KeyChar <> "." Then

            e.Handled = True

        End If

    End Sub

    ''' <summary>
    ''' Same digit, backspace and dot filter as countt_mt.
    ''' </summary>
    Private Sub countt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles countt.KeyPress

        If Not IsNumeric(e.KeyChar) AndAlso AscW(e.KeyChar) <> 8 AndAlso e.KeyChar <> "." Then

            e.Handled = True

        End If

    End Sub



    ''' <summary>
    ''' Same key filter, applied to the price box.
    ''' </summary>
    Private Sub sale_p_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles sale_p.KeyPress

        If Not IsNumeric(e.KeyChar) AndAlso AscW(e.KeyChar) <> 8 AndAlso e.KeyChar <> "." Then

            e.Handled = True

        End If

    End Sub

    ''' <summary>
    ''' Clears both customer fields together so name and number stay in step.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click
        Me.emplo_emplo_name.Text = ""
        Me.emplo_u_nom.Text = ""
    End Sub

    ''' <summary>
    ''' Clears both cost-center fields together.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.cost_center_w_s.Text = ""
        Me.cost_center_id.Text = ""
    End Sub

    ''' <summary>
    ''' Order picker. It opens add_talab with the current order key and, on OK, stores the chosen
    ''' key in talap_id_ky. It then loads that order's header from f_talab and adds each of its
    ''' lines.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim frm As New add_talab
        frm.s1.Text = talap_id_ky.Text
        frm.s1.Focus()
        frm.fil_sf_talab()
        frm.s1.Focus()
        If frm.ShowDialog() = DialogResult.OK Then
            talap_id_ky.Text = frm.s1.Text
            Try
                Dim str0 As String = "SELECT  * FROM f_talab  where fs_code= @fs_code"
                Dim cmd0 As New SqlCommand(str0, Conn)
                cmd0.Parameters.AddWithValue("@fs_code", talap_id_ky.Text)
                If Conn.State = 1 Then Conn.Close()
                Conn.Open()
                ' Only the first matching row is read. All fields are copied into locals before
                ' the reader and connection close, and only then are they written to controls.
                Dim reader As SqlDataReader = cmd0.ExecuteReader()
                reader.Read()
                Dim s_kind22 As String = ""
                Dim sapap22 As String = ""
                Dim emplo_emplo_name22 As String = ""

                Dim emplo_u_nom22 As String = ""
                Dim cost_center_w_s22 As String = ""
                Dim cost_center_id22 As String = ""
                Dim waset22 As String = ""
                Dim fs_memo22 As String = ""

                s_kind22 = reader("s_kind").ToString
                sapap22 = reader("sapap").ToString
                emplo_emplo_name22 = reader("emplo_emplo_name").ToString
                emplo_u_nom22 = reader("emplo_u_nom").ToString
                cost_center_w_s22 = reader("cost_center_w_s").ToString
                cost_center_id22 = reader("cost_center_id").ToString
                waset22 = reader("waset").ToString
                fs_memo22 = reader("fs_memo").ToString
                reader.Close()
                Conn.Close()
                ' Clearing the selections lets the combos take the stored text even if it is not
                ' in their lists. Setting s_kind first lets its change handler refill sapap before
                ' sapap.Text is assigned.
                s_kind.SelectedItem = Nothing
                sapap.SelectedItem = Nothing
                s_kind.Text = s_kind22
                sapap.Text = sapap22
                emplo_emplo_name.Text = emplo_emplo_name22
                emplo_u_nom.Text = emplo_u_nom22
                cost_center_w_s.Text = cost_center_w_s22
                cost_center_id.Text = cost_center_id22
                waset.Text = waset22
                fs_memo.Text = fs_memo22

            Catch ex As Exception
                MsgBox(ex.ToString)
                Conn.Close()
                ' If the header cannot be read, no item lines are added.
                Exit Sub
            End Try

            Try

                ' Each List2 row carries code, name, unit and quantity in sub-items 1 to 4. The
                ' row is written into the entry fields and committed with Button1.
                For x As Integer = 0 To frm.List2.Items.Count - 1
                    Dim k_code As String = frm.List2.Items(x).SubItems(1).Text
                    Dim k_name As String = frm.List2.Items(x).SubItems(2).Text
                    Dim k_unit_name As String = frm.List2.Items(x).SubItems(3).Text
                    Dim countt_v As String = frm.List2.Items(x).SubItems(4).Text

                    k_name0.Text = k_name
                    k_unit_name0.Text = k_unit_name
                    ' The price is k_unit_price1 from kinds_units for this code and unit.
                    sale_p.Text = NZ(DLookup("k_unit_price1", "kinds_units", "k_code='" + SqlLiteral(k_code) + "' and k_unit_name='" + SqlLiteral(k_unit_name) + "' "))
                    countt_mt.Text = countt_v
                    countt.Text = countt_v
                    ' Discount is reset to zero and tax is set on at 5 for every loaded line. The
                    ' line is also marked as a normal sale item.
                    k_khasm0.Text = 0
                    tot0.Text = k_code & "-" & k_unit_name
                    k_khasm0_c.Text = "0"
                    k_n_nom.Text = k_name
                    k_n_nom0.Text = k_code
                    k_tax.Checked = True
                    k_tax_valu.Text = 5
                    k_nosale.Checked = False
                    ' The branch stock balance is summed from f_in_2. "#.00" turns sums such as 3
                    ' and 4.5 into "7.50", and a zero balance into ".00".
                    chk_raseed.Text = Val(Dsum("raseed", "f_in_2", "k_code='" & SqlLiteral(k_code) & "' and k_unit_name='" & SqlLiteral(k_unit_name) & "' and branch_id = '" & c_Branch_Id & "'")).ToString("#.00")
                    Button1.PerformClick()

                Next
            Catch ex As Exception
                MsgBox(ex.ToString)
                Conn.Close()
            End Try

        End If

    End Sub

End Class
