' Lets the user search the stock items of one store and sends the chosen item's details to
' whichever entry screen opened the picker. fill_all_kinds queries f_in with parameters taken from
' stor_name0 and s1, then loads each row into ListView1 as a 21-column item. kind_in_in reads the
' selected item's sub-items by fixed index, so the column order built in fill_all_kinds must stay
' in step with the indexes read there. kind_in_in branches on f.Text to fill the controls of
' f_sale, f_purch, ohd, f_talab, gard, entag, stor_trans or tas; for the stock screens it also
' works out the quantity already on the voucher, the store balance and a unit cost picked by the
' g_cost setting. Double-click or Enter picks an item, Up on the first row hands focus back to the
' caller, and Button1 or F2 opens new_kind.
Imports System.Data.SqlClient
Imports System.Management
Public Class kind_in

    Private Sub all_acounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' Rebuilds ListView1 from scratch. It lists items of the store named in stor_name0 whose stopk
    ''' is 'False' and whose code, name or figure contains the text of s1. On any error the shared
    ''' connection is closed and the message is shown. Because Clear runs first, a failed query
    ''' leaves the list empty, and a failure partway through the loop leaves it partly filled.
    ''' </summary>
    Sub fill_all_kinds()
        Try
            ListView1.Items.Clear()
            ' Conn is shared with the other methods here. Closing it first matters because calling
            ' Open on a SqlConnection that is already open throws.
            If Conn.State = ConnectionState.Open Then Conn.Close()
            Conn.Open()
            Dim strsql As String = String.Empty
            ' The LIKE pattern is assembled inside SQL around the @s1 parameter. An empty s1 gives
            ' '%%', which matches every row where the compared column is not NULL. A % or _ typed
            ' into s1 acts as a LIKE wildcard.
            strsql = "SELECT * from f_in where stor_name=@stor_name  and stopk='False'" + " and ( k_code like '%' + @s1 + '%' or k_name like '%' + @s1 + '%' " + " or k_Figure like '%' + @s1 + '%' )"
            Dim cmd As New SqlCommand(strsql, Conn)
            cmd.Parameters.AddWithValue("@stor_name", stor_name0.Text)
            cmd.Parameters.AddWithValue("@s1", s1.Text)
            Dim da As New SqlDataAdapter(cmd)
            Dim ds As New DataSet
            ' The adapter runs on the already opened connection and leaves it open, so the
            ' explicit Close after the loop is still needed.
            da.Fill(ds, "Table")
            Dim n As Integer = 0
            Dim m As Integer = 0

            ' When the query returns zero rows the loop body never runs and the list stays empty.
            For n = 0 To ds.Tables(0).Rows.Count - 1
                ' Dim str(20) gives 21 slots. Slot 0 becomes the item text and slots 1 to 20
                ' become sub-items. kind_in_in reads 1 (code), 2 (name), 3 (unit), 5
                ' (k_unit_price1), 8 (k_khasm), 16 (tax), 17 (k_tax_valu) and 18 (k_nosale), so
                ' moving a column here shifts what every caller receives.
                Dim str(20) As String
                str(0) = ds.Tables(0).Rows.Item(n).Item("oto").ToString
                str(1) = ds.Tables(0).Rows.Item(n).Item("k_code").ToString
                str(2) = ds.Tables(0).Rows.Item(n).Item("k_name").ToString
                str(3) = ds.Tables(0).Rows.Item(n).Item("k_unit_name").ToString
                str(4) = ds.Tables(0).Rows.Item(n).Item("raseed").ToString
                str(5) = ds.Tables(0).Rows.Item(n).Item("k_unit_price1").ToString
                str(6) = ds.Tables(0).Rows.Item(n).Item("k_unit_price2").ToString
                str(7) = ds.Tables(0).Rows.Item(n).Item("k_unit_price3").ToString
                str(8) = ds.Tables(0).Rows.Item(n).Item("k_khasm").ToString
                str(9) = ds.Tables(0).Rows.Item(n).Item("k_mainsale").ToString
                ' The Integer 0 is converted to the string "0", so slots 10 and 11 always hold "0"
                ' placeholders.
                str(10) = 0
                str(11) = 0
                str(12) = ds.Tables(0).Rows.Item(n).Item("k_kind1").ToString
                str(13) = ds.Tables(0).Rows.Item(n).Item("k_kind2").ToString
                str(14) = ds.Tables(0).Rows.Item(n).Item("k_Figure").ToString
                str(15) = ds.Tables(0).Rows.Item(n).Item("k_nosale").ToString
                str(16) = ds.Tables(0).Rows.Item(n).Item("tax").ToString
                str(17) = ds.Tables(0).Rows.Item(n).Item("k_tax_valu").ToString
                ' k_nosale fills both slot 15 and slot 18. kind_in_in takes the flag from slot 18.
                str(18) = ds.Tables(0).Rows.Item(n).Item("k_nosale").ToString
                str(19) = ds.Tables(0).Rows.Item(n).Item("kham01").ToString
                str(20) = ds.Tables(0).Rows.Item(n).Item("kham02").ToString
                ' The ListViewItem(String()) constructor uses the first element as the item text
                ' and the rest as sub-items in order.
                Dim lvt As New ListViewItem(str)
                ListView1.Items.Add(lvt)
            Next n
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        fill_all_kinds()

    End Sub

    Private Sub s2_SelectedIndexChanged(sender As Object, e As EventArgs)
        fill_all_kinds()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Close()
    End Sub

    ''' <summary>
    ''' Copies the first selected row into the screen named by f.Text and then closes the picker.
    ''' Each branch does nothing to that screen when no row is selected. The assignments go straight
    ''' to the target form's controls, so the target form has to exist when this runs. Focus is then
    ''' moved to the caller's countt box so that the quantity can be typed next.
    ''' </summary>
    Sub kind_in_in()

        ' DialogResult is set before any selection check. A picker shown modally therefore reports
        ' OK even if no row was picked. Form closing happens only after this method returns, so
        ' the caller's fields are all filled first.
        Me.DialogResult = DialogResult.OK
        ' Values that match no case, including "touch", change nothing beyond DialogResult.
        Select Case f.Text
            Case "f_sale"
                If ListView1.SelectedItems.Count > 0 Then
                    ' oto and k_code are this form's own boxes. k_code must be set before the
                    ' criteria strings and the tot0 text below, which read it.
                    oto.Text = ListView1.SelectedItems(0).Text
                    k_code.Text = ListView1.SelectedItems.Item(0).SubItems(1).Text
                    f_sale.k_name0.Text = ListView1.SelectedItems.Item(0).SubItems(2).Text
                    f_sale.k_unit_name0.Text = ListView1.SelectedItems.Item(0).SubItems(3).Text
                    Dim d05 As Decimal = 0
                    ' d05 is the value DLast returns for this item code, customer (emplo_u_nom)
                    ' and unit in sf_sale/last_sale_for_cust, passed through Mod2.NZ. Each value
                    ' is quoted through SqlLiteral because it is concatenated into the criteria
                    ' text.
                    d05 = Mod2.NZ(Mod2.DLast("oto", "sf_sale", "last_sale_for_cust", "sf_k_code='" + SqlLiteral(k_code.Text) + "' and ac_code='" + SqlLiteral(f_sale.emplo_u_nom.Text) + "' and sf_k_unit_name='" + SqlLiteral(f_sale.k_unit_name0.Text) + "'"))
                    ' The price is chosen as follows. With no customer, sale_p takes k_unit_price1
                    ' (sub-item 5). With a customer and v_chk3 = "False", it also takes
                    ' k_unit_price1. Otherwise, if d05 > 0, it takes the same DLast value; for
                    ' example d05 = 12.5 sets sale_p to 12.5, while d05 = 0 falls back to
                    ' k_unit_price1.
                    If Not String.IsNullOrEmpty(f_sale.emplo_u_nom.Text) Then
                        If v_chk3 = "False" Then
                            f_sale.sale_p.Text = ListView1.SelectedItems.Item(0).SubItems(5).Text
                        Else
                            ' A negative d05 matches neither test, so sale_p keeps whatever it
                            ' held before.
                            If d05 > 0 Then
                                f_sale.sale_p.Text = Mod2.NZ(Mod2.DLast("oto", "sf_sale", "last_sale_for_cust", "sf_k_code='" + SqlLiteral(k_code.Text) + "' and ac_code='" + SqlLiteral(f_sale.emplo_u_nom.Text) + "' and sf_k_unit_name='" + SqlLiteral(f_sale.k_unit_name0.Text) + "'"))
                            ElseIf d05 = 0 Then
                                f_sale.sale_p.Text = ListView1.SelectedItems.Item(0).SubItems(5).Text
                            End If
                        End If
                    Else
                        f_sale.sale_p.Text = ListView1.SelectedItems.Item(0).SubItems(5).Text
                    End If
                    f_sale.k_khasm0.Text = ListView1.SelectedItems.Item(0).SubItems(8).Text
                    ' tot0 joins code and unit with a hyphen. For example, code "A12" with unit
                    ' "box" gives "A12-box".
                    f_sale.tot0.Text = k_code.Text + "-" + ListView1.SelectedItems.Item(0).SubItems(3).Text
                    ' The discount counter k_khasm0_c is reset to "0" for each newly picked item.
                    f_sale.k_khasm0_c.Text = "0"
                    f_sale.k_n_nom.Text = ListView1.SelectedItems.Item(0).SubItems(2).Text
                    f_sale.k_n_nom0.Text = k_code.Text
                    ' Assigning sub-item text to Checked relies on VB's String-to-Boolean
                    ' conversion. The column text must therefore be "True", "False" or numeric,
                    ' and an empty or other text throws an InvalidCastException that nothing in
                    ' this method catches.
                    f_sale.k_tax.Checked = ListView1.SelectedItems.Item(0).SubItems(16).Text
                    f_sale.k_tax_valu.Text = ListView1.SelectedItems.Item(0).SubItems(17).Text
                    f_sale.k_nosale.Checked = ListView1.SelectedItems.Item(0).SubItems(18).Text
                    ' Close comes before the focus calls, so the caller's controls are focused
                    ' only after the picker has been told to close.
                    Close()
                    f_sale.countt.Focus()
                    ' With the caller's ChkB1 checked, its Button1 is clicked straight away, then
                    ' k_n_nom takes focus for the next item. Shown modal (F2), the caller adds the
                    ' line itself once the picker closes and the balance is read.
                    If f_sale.ChkB1.Checked = True And Not Modal Then
                        f_sale.Button1.PerformClick()
                        f_sale.k_n_nom.Focus()
                    End If
                End If
            ' On the purchase screen there is no customer-history pricing. Prices come from f_in
            ' lookups on code and unit.
            Case "f_purch"
                If ListView1.SelectedItems.Count > 0 Then
                    oto.Text = ListView1.SelectedItems(0).Text
                    k_code.Text = ListView1.SelectedItems.Item(0).SubItems(1).Text
                    f_purch.k_name0.Text = ListView1.SelectedItems.Item(0).SubItems(2).Text
                    f_purch.k_unit_name0.Text = ListView1.SelectedItems.Item(0).SubItems(3).Text
                    If Not String.IsNullOrEmpty(f_purch.ac_code0.Text) Then
                        f_purch.sale_p.Text = 0
                    End If
                    f_purch.k_khasm0.Text = ListView1.SelectedItems.Item(0).SubItems(8).Text
                    f_purch.tot0.Text = k_code.Text + "-" + ListView1.SelectedItems.Item(0).SubItems(3).Text
                    f_purch.k_khasm0_c.Text = "0"
                    f_purch.k_n_nom.Text = ListView1.SelectedItems.Item(0).SubItems(2).Text
                    f_purch.k_n_nom0.Text = k_code.Text
                    f_purch.k_tax.Checked = ListView1.SelectedItems.Item(0).SubItems(16).Text
                    f_purch.k_tax_valu.Text = ListView1.SelectedItems.Item(0).SubItems(17).Text
                    ' sale_p is always set here from k_uint_puy, whatever the earlier line put
                    ' there. k_n_nom0 must equal k_code exactly for the match.
                    f_purch.sale_p.Text = DLookup("k_uint_puy", "f_in", "k_code='" + SqlLiteral(f_purch.k_n_nom0.Text) + "' and k_unit_name='" + SqlLiteral(f_purch.k_unit_name0.Text) + "'")
                    ' sale_p2 is the item's k_unit_price1 for this code and unit. It is copied
                    ' into d_sale_p2 so that both boxes start from the same value.
                    f_purch.sale_p2.Text = DLookup("k_unit_price1", "f_in", "k_code='" + SqlLiteral(f_purch.k_n_nom0.Text) + "' and k_unit_name='" + SqlLiteral(f_purch.k_unit_name0.Text) + "'")
                    f_purch.d_sale_p2.Text = f_purch.sale_p2.Text
                    ' chk_tax is called only after the tax flag, tax value and prices are filled,
                    ' so it works on the newly picked item's values.
                    f_purch.chk_tax()
                    Close()
                    f_purch.countt.Focus()
                End If
            ' ohd always takes k_unit_price1 as its price, with no customer lookup. Otherwise it
            ' is filled the same way as f_sale, including the immediate Button1 click when ChkB1
            ' is checked and the picker is not modal.
            Case "f_ohd"
                If ListView1.SelectedItems.Count > 0 Then
                    oto.Text = ListView1.SelectedItems(0).Text
                    k_code.Text = ListView1.SelectedItems.Item(0).SubItems(1).Text
                    ohd.k_name0.Text = ListView1.SelectedItems.Item(0).SubItems(2).Text
                    ohd.k_unit_name0.Text = ListView1.SelectedItems.Item(0).SubItems(3).Text
                    ohd.sale_p.Text = ListView1.SelectedItems.Item(0).SubItems(5).Text
                    ohd.k_khasm0.Text = ListView1.SelectedItems.Item(0).SubItems(8).Text
                    ohd.tot0.Text = k_code.Text + "-" + ListView1.SelectedItems.Item(0).SubItems(3).Text
                    ohd.k_khasm0_c.Text = "0"
                    ohd.k_n_nom.Text = ListView1.SelectedItems.Item(0).SubItems(2).Text
                    ohd.k_n_nom0.Text = k_code.Text
                    ohd.k_tax.Checked = ListView1.SelectedItems.Item(0).SubItems(16).Text
                    ohd.k_tax_valu.Text = ListView1.SelectedItems.Item(0).SubItems(17).Text
                    ohd.k_nosale.Checked = ListView1.SelectedItems.Item(0).SubItems(18).Text
                    Close()
                    ohd.countt.Focus()
                    If ohd.ChkB1.Checked = True And Not Modal Then
                        ohd.Button1.PerformClick()
                        ohd.k_n_nom.Focus()
                    End If
                End If
            Case "touch"
            ' f_talab is filled exactly as f_sale is, using f_talab's own emplo_u_nom for the
            ' last-price lookup and the same price-choice rules.
            Case "f_talab"
                If ListView1.SelectedItems.Count > 0 Then
                    oto.Text = ListView1.SelectedItems(0).Text
                    k_code.Text = ListView1.SelectedItems.Item(0).SubItems(1).Text
                    f_talab.k_name0.Text = ListView1.SelectedItems.Item(0).SubItems(2).Text
                    f_talab.k_unit_name0.Text = ListView1.SelectedItems.Item(0).SubItems(3).Text
                    Dim d05 As Decimal = 0
                    d05 = Mod2.NZ(Mod2.DLast("oto", "sf_sale", "last_sale_for_cust", "sf_k_code='" + SqlLiteral(k_code.Text) + "' and ac_code='" + SqlLiteral(f_talab.emplo_u_nom.Text) + "' and sf_k_unit_name='" + SqlLiteral(f_talab.k_unit_name0.Text) + "'"))
                    If Not String.IsNullOrEmpty(f_talab.emplo_u_nom.Text) Then
                        If v_chk3 = "False" Then
                            f_talab.sale_p.Text = ListView1.SelectedItems.Item(0).SubItems(5).Text
                        Else
                            If d05 > 0 Then
                                f_talab.sale_p.Text = Mod2.NZ(Mod2.DLast("oto", "sf_sale", "last_sale_for_cust", "sf_k_code='" + SqlLiteral(k_code.Text) + "' and ac_code='" + SqlLiteral(f_talab.emplo_u_nom.Text) + "' and sf_k_unit_name='" + SqlLiteral(f_talab.k_unit_name0.Text) + "'"))
                            ElseIf d05 = 0 Then
                                f_talab.sale_p.Text = ListView1.SelectedItems.Item(0).SubItems(5).Text
                            End If
                        End If
                    Else
                        f_talab.sale_p.Text = ListView1.SelectedItems.Item(0).SubItems(5).Text
                    End If
                    f_talab.k_khasm0.Text = ListView1.SelectedItems.Item(0).SubItems(8).Text
                    f_talab.tot0.Text = k_code.Text + "-" + ListView1.SelectedItems.Item(0).SubItems(3).Text
                    f_talab.k_khasm0_c.Text = "0"
                    f_talab.k_n_nom.Text = ListView1.SelectedItems.Item(0).SubItems(2).Text
                    f_talab.k_n_nom0.Text = k_code.Text
                    f_talab.k_tax.Checked = ListView1.SelectedItems.Item(0).SubItems(16).Text
                    f_talab.k_tax_valu.Text = ListView1.SelectedItems.Item(0).SubItems(17).Text
                    f_talab.k_nosale.Checked = ListView1.SelectedItems.Item(0).SubItems(18).Text
                    Close()
                    f_talab.countt.Focus()
                    If f_talab.ChkB1.Checked = True And Not Modal Then
                        f_talab.Button1.PerformClick()
                        f_talab.k_n_nom.Focus()
                    End If
                End If
            ' For gard, the discount is fixed to "0". The code then fills ssm (quantity already on
            ' the voucher), s_raseed (store balance) and sale_p (unit cost chosen by the g_cost
            ' setting).
            Case "gard"
                If ListView1.SelectedItems.Count > 0 Then
                    oto.Text = ListView1.SelectedItems(0).Text
                    k_code.Text = ListView1.SelectedItems.Item(0).SubItems(1).Text
                    gard.k_name0.Text = ListView1.SelectedItems.Item(0).SubItems(2).Text
                    gard.k_unit_name0.Text = ListView1.SelectedItems.Item(0).SubItems(3).Text
                    gard.k_khasm0.Text = "0"
                    gard.tot0.Text = k_code.Text + "-" + ListView1.SelectedItems.Item(0).SubItems(3).Text
                    gard.k_khasm0_c.Text = "0"
                    gard.k_n_nom.Text = ListView1.SelectedItems.Item(0).SubItems(2).Text
                    gard.k_n_nom0.Text = k_code.Text
                    Dim p1 As String
                    ' p1 is a String used as a running total. CDbl turns it back into a number
                    ' each round, and the Double result is stored back as text.
                    p1 = 0
                    For i2 = 0 To gard.dg.RowCount - 1
                        ' Only grid rows whose code and unit both match the picked item count. For
                        ' example, two matching rows with sf_count 2 and 3 give ssm = "5". Val
                        ' reads only the leading number of a cell, so text with no leading number
                        ' adds 0.
                        If gard.dg.Rows(i2).Cells("sf_k_code").Value = gard.k_n_nom0.Text And gard.dg.Rows(i2).Cells("sf_k_unit_name").Value = gard.k_unit_name0.Text Then
                            p1 = CDbl(p1) + Val(gard.dg.Rows(i2).Cells("sf_count").Value)
                        End If
                    Next i2
                    gard.ssm.Text = p1
                    ' When u_fasl is "True", the balance is the single f_in_2 value for this store
                    ' and for curnt_year. Otherwise Dsum adds raseed across all f_in_2 rows for
                    ' this code, unit and store.
                    If u_fasl = "True" Then
                        gard.s_raseed.Text = Mod2.NZ(Mod2.DLookup("raseed", "f_in_2", "k_code='" + SqlLiteral(gard.k_n_nom0.Text) + "' and k_unit_name='" + SqlLiteral(gard.k_unit_name0.Text) + "' and stor_name='" + SqlLiteral(gard.stor_name.Text) + "' and yr ='" & curnt_year & "'"))
                    Else
                        gard.s_raseed.Text = Dsum("raseed", "f_in_2", "k_code='" + SqlLiteral(gard.k_n_nom0.Text) + "' and k_unit_name='" + SqlLiteral(gard.k_unit_name0.Text) + "' and stor_name='" + SqlLiteral(gard.stor_name.Text) + "'")
                    End If
                    ' g_cost in prop selects the cost method: "1" is the stored purchase price,
                    ' "2" is the last DLast value from sub_purch, and "3" is a weighted average of
                    ' recent purchases. Any other value leaves sale_p unchanged.
                    Dim str12 As Object = DLookup2("g_cost", "prop")
                    Select Case str12
                        Case "1"
                            gard.sale_p.Text = Mod2.NZ(Mod2.DLookup("k_uint_puy", "f_in", "k_code='" + SqlLiteral(gard.k_n_nom0.Text) + "' and k_unit_name ='" + SqlLiteral(gard.k_unit_name0.Text) + "'"))
                        Case "2"
                            gard.sale_p.Text = Mod2.NZ(Mod2.DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" + SqlLiteral(gard.k_n_nom0.Text) + "' and sf_k_unit_name='" + SqlLiteral(gard.k_unit_name0.Text) + "'"))
                        Case "3"
                            Dim g_avrg As Double = 0
                            ' When the balance is below 1, which includes a blank, zero or
                            ' negative balance, there is no stock to average over, so the stored
                            ' purchase price k_uint_puy is used.
                            If Val(Mod2.NZ(gard.s_raseed.Text)) < 1 Then
                                gard.sale_p.Text = Mod2.NZ(Mod2.DLookup("k_uint_puy", "f_in", "k_code='" + SqlLiteral(gard.k_n_nom0.Text) + "' and k_unit_name ='" + SqlLiteral(gard.k_unit_name0.Text) + "'"))
                            ElseIf Val(Mod2.NZ(gard.s_raseed.Text)) >= 1 Then
                                Dim sqh As String = ""
                                ' Rows come from p_avrg for this code and unit, newest fs_date
                                ' first. The average is therefore taken over the most recent
                                ' purchases.
                                sqh = "SELECT * from p_avrg "
                                sqh = sqh + " WHERE sf_k_code =@sf_k_code And sf_k_unit_name =@sf_k_unit_name"
                                sqh = sqh + " Order By fs_date DESC"
                                ' The connection is opened here without the close-first step used
                                ' in fill_all_kinds. If Fill fails, the connection is closed and
                                ' the whole method exits, leaving the picker open and sale_p
                                ' unchanged.
                                Conn.Open()
                                Dim cmdh As New SqlCommand(sqh, Conn)
                                cmdh.Parameters.AddWithValue("@sf_k_code", gard.k_n_nom0.Text)
                                cmdh.Parameters.AddWithValue("@sf_k_unit_name", gard.k_unit_name0.Text)
                                Dim dah As New SqlDataAdapter(cmdh)
                                Dim dsh As New DataSet
                                Try
                                    dah.Fill(dsh, "Tablev")
                                Catch ex As Exception
                                    Conn.Close()
                                    MsgBox(ex.Message)
                                    Exit Sub
                                End Try
                                Conn.Close()
                                Dim n As Integer = 0
                                Dim wajeb_dof As Double = 0
                                Dim v_count As Double = 0
                                ' The loop adds cost × count into v_count and count into
                                ' wajeb_dof. For example, with a balance of 10 and rows (cost 5,
                                ' count 4) then (cost 6, count 8): after the first row 20/4 =
                                ' 5.00; after the second row 68/12 = 5.67, and since 12 ≥ 10 the
                                ' loop stops, giving 5.67.
                                For n = 0 To dsh.Tables(0).Rows.Count - 1
                                    v_count = v_count + Val(dsh.Tables(0).Rows.Item(n).Item("sf_cost").ToString) * Val(dsh.Tables(0).Rows.Item(n).Item("sf_count").ToString)
                                    wajeb_dof = wajeb_dof + Val(dsh.Tables(0).Rows.Item(n).Item("sf_count").ToString)
                                    ' The average is recomputed after every row, so whenever the
                                    ' loop stops, g_avrg reflects exactly the rows consumed so
                                    ' far.
                                    g_avrg = Math.Round(v_count / wajeb_dof, 2)
                                    ' The loop stops once the purchases counted cover the current
                                    ' balance. If they never do, the average spans all rows. With
                                    ' no rows, g_avrg stays 0 and sale_p becomes 0.
                                    If wajeb_dof >= Val(Mod2.NZ(gard.s_raseed.Text)) Then Exit For
                                Next n
                                gard.sale_p.Text = g_avrg
                            End If
                    End Select

                    Close()
                    gard.countt.Focus()
                End If
            ' entag is filled like gard, except that the balance is not looked up: s_raseed is
            ' simply set to "0".
            Case "entag"
                If ListView1.SelectedItems.Count > 0 Then
                    oto.Text = ListView1.SelectedItems(0).Text
                    k_code.Text = ListView1.SelectedItems.Item(0).SubItems(1).Text
                    entag.k_name0.Text = ListView1.SelectedItems.Item(0).SubItems(2).Text
                    entag.k_unit_name0.Text = ListView1.SelectedItems.Item(0).SubItems(3).Text
                    entag.k_khasm0.Text = "0"
                    entag.tot0.Text = k_code.Text + "-" + ListView1.SelectedItems.Item(0).SubItems(3).Text
                    entag.k_khasm0_c.Text = "0"
                    entag.k_n_nom.Text = ListView1.SelectedItems.Item(0).SubItems(2).Text
                    entag.k_n_nom0.Text = k_code.Text
                    ' Because s_raseed is "0" here, the g_cost setting "3" takes its below-1
                    ' branch below and uses k_uint_puy.
                    entag.s_raseed.Text = "0"
                    Dim p1 As String
                    p1 = 0
                    For i2 = 0 To entag.dg.RowCount - 1
                        If entag.dg.Rows(i2).Cells("sf_k_code").Value = entag.k_n_nom0.Text And entag.dg.Rows(i2).Cells("sf_k_unit_name").Value = entag.k_unit_name0.Text Then
                            p1 = CDbl(p1) + Val(entag.dg.Rows(i2).Cells("sf_count").Value)
                        End If
                    Next i2
                    entag.ssm.Text = p1
                    Dim str12 As Object = DLookup2("g_cost", "prop")
                    Select Case str12
                        Case "1"
                            entag.sale_p.Text = Mod2.NZ(Mod2.DLookup("k_uint_puy", "f_in", "k_code='" + SqlLiteral(entag.k_n_nom0.Text) + "' and k_unit_name ='" + SqlLiteral(entag.k_unit_name0.Text) + "'"))
                        Case "2"
                            entag.sale_p.Text = Mod2.NZ(Mod2.DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" + SqlLiteral(entag.k_n_nom0.Text) + "' and sf_k_unit_name='" + SqlLiteral(entag.k_unit_name0.Text) + "'"))
                        Case "3"
                            Dim g_avrg As Double = 0
                            If Val(Mod2.NZ(entag.s_raseed.Text)) < 1 Then
                                entag.sale_p.Text = Mod2.NZ(Mod2.DLookup("k_uint_puy", "f_in", "k_code='" + SqlLiteral(entag.k_n_nom0.Text) + "' and k_unit_name ='" + SqlLiteral(entag.k_unit_name0.Text) + "'"))
                            ElseIf Val(Mod2.NZ(entag.s_raseed.Text)) >= 1 Then
                                Dim sqh As String = ""
                                sqh = "SELECT * from p_avrg "
                                sqh = sqh + " WHERE sf_k_code =@sf_k_code And sf_k_unit_name =@sf_k_unit_name"
                                sqh = sqh + " Order By fs_date DESC"
                                Conn.Open()
                                Dim cmdh As New SqlCommand(sqh, Conn)
                                cmdh.Parameters.AddWithValue("@sf_k_code", entag.k_n_nom0.Text)
                                cmdh.Parameters.AddWithValue("@sf_k_unit_name", entag.k_unit_name0.Text)
                                Dim dah As New SqlDataAdapter(cmdh)
                                Dim dsh As New DataSet
                                Try
                                    dah.Fill(dsh, "Tablev")
                                Catch ex As Exception
                                    Conn.Close()
                                    MsgBox(ex.Message)
                                    Exit Sub
                                End Try
                                Conn.Close()
                                Dim n As Integer = 0
                                Dim wajeb_dof As Double = 0
                                Dim v_count As Double = 0
                                For n = 0 To dsh.Tables(0).Rows.Count - 1
                                    v_count = v_count + Val(dsh.Tables(0).Rows.Item(n).Item("sf_cost").ToString) * Val(dsh.Tables(0).Rows.Item(n).Item("sf_count").ToString)
                                    wajeb_dof = wajeb_dof + Val(dsh.Tables(0).Rows.Item(n).Item("sf_count").ToString)
                                    g_avrg = Math.Round(v_count / wajeb_dof, 2)
                                    If wajeb_dof >= Val(Mod2.NZ(entag.s_raseed.Text)) Then Exit For
                                Next n
                                entag.sale_p.Text = g_avrg
                            End If
                    End Select

                    Close()
                    entag.countt.Focus()
                End If
            ' This branch fills the _ent controls of the entag form, summing from grid dg_ent with
            ' its _ent column names. Apart from those names, the steps match the entag branch,
            ' including s_raseed_ent being set to "0".
            Case "entag_ent"
                If ListView1.SelectedItems.Count > 0 Then
                    oto.Text = ListView1.SelectedItems(0).Text
                    k_code.Text = ListView1.SelectedItems.Item(0).SubItems(1).Text
                    entag.k_name0_ent.Text = ListView1.SelectedItems.Item(0).SubItems(2).Text
                    entag.k_unit_name0_ent.Text = ListView1.SelectedItems.Item(0).SubItems(3).Text
                    entag.k_khasm0_ent.Text = "0"
                    entag.tot0_ent.Text = k_code.Text + "-" + ListView1.SelectedItems.Item(0).SubItems(3).Text
                    entag.k_khasm0_c_ent.Text = "0"
                    entag.k_n_nom_ent.Text = ListView1.SelectedItems.Item(0).SubItems(2).Text
                    entag.k_n_nom0_ent.Text = k_code.Text
                    entag.s_raseed_ent.Text = "0"
                    Dim p1 As String
                    p1 = 0
                    For i2 = 0 To entag.dg_ent.RowCount - 1
                        If entag.dg_ent.Rows(i2).Cells("sf_k_code_ent").Value = entag.k_n_nom0_ent.Text And entag.dg_ent.Rows(i2).Cells("sf_k_unit_name_ent").Value = entag.k_unit_name0_ent.Text Then
                            p1 = CDbl(p1) + Val(entag.dg_ent.Rows(i2).Cells("sf_count_ent").Value)
                        End If
                    Next i2
                    entag.ssm_ent.Text = p1
                    Dim str12 As Object = DLookup2("g_cost", "prop")
                    Select Case str12
                        Case "1"
                            entag.sale_p_ent.Text = Mod2.NZ(Mod2.DLookup("k_uint_puy", "f_in", "k_code='" + SqlLiteral(entag.k_n_nom0_ent.Text) + "' and k_unit_name ='" + SqlLiteral(entag.k_unit_name0_ent.Text) + "'"))
                        Case "2"
                            entag.sale_p_ent.Text = Mod2.NZ(Mod2.DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" + SqlLiteral(entag.k_n_nom0_ent.Text) + "' and sf_k_unit_name='" + SqlLiteral(entag.k_unit_name0_ent.Text) + "'"))
                        Case "3"
                            Dim g_avrg As Double = 0
                            If Val(Mod2.NZ(entag.s_raseed_ent.Text)) < 1 Then
                                entag.sale_p_ent.Text = Mod2.NZ(Mod2.DLookup("k_uint_puy", "f_in", "k_code='" + SqlLiteral(entag.k_n_nom0_ent.Text) + "' and k_unit_name ='" + SqlLiteral(entag.k_unit_name0_ent.Text) + "'"))
                            ElseIf Val(Mod2.NZ(entag.s_raseed_ent.Text)) >= 1 Then
                                Dim sqh As String = ""
                                sqh = "SELECT * from p_avrg "
                                sqh = sqh + " WHERE sf_k_code =@sf_k_code And sf_k_unit_name =@sf_k_unit_name"
                                sqh = sqh + " Order By fs_date DESC"
                                Conn.Open()
                                Dim cmdh As New SqlCommand(sqh, Conn)
                                cmdh.Parameters.AddWithValue("@sf_k_code", entag.k_n_nom0_ent.Text)
                                cmdh.Parameters.AddWithValue("@sf_k_unit_name", entag.k_unit_name0_ent.Text)
                                Dim dah As New SqlDataAdapter(cmdh)
                                Dim dsh As New DataSet
                                Try
                                    dah.Fill(dsh, "Tablev")
                                Catch ex As Exception
                                    Conn.Close()
                                    MsgBox(ex.Message)
                                    Exit Sub
                                End Try
                                Conn.Close()
                                Dim n As Integer = 0
                                Dim wajeb_dof As Double = 0
                                Dim v_count As Double = 0
                                For n = 0 To dsh.Tables(0).Rows.Count - 1
                                    v_count = v_count + Val(dsh.Tables(0).Rows.Item(n).Item("sf_cost").ToString) * Val(dsh.Tables(0).Rows.Item(n).Item("sf_count").ToString)
                                    wajeb_dof = wajeb_dof + Val(dsh.Tables(0).Rows.Item(n).Item("sf_count").ToString)
                                    g_avrg = Math.Round(v_count / wajeb_dof, 2)
                                    If wajeb_dof >= Val(Mod2.NZ(entag.s_raseed_ent.Text)) Then Exit For
                                Next n
                                entag.sale_p_ent.Text = g_avrg
                            End If
                    End Select

                    Close()
                    entag.countt_ent.Focus()
                End If
            ' stor_trans takes its balance and cost the same way as gard. It does not total the
            ' quantity already entered in a grid.
            Case "stor_trans"
                If ListView1.SelectedItems.Count > 0 Then
                    oto.Text = ListView1.SelectedItems(0).Text
                    k_code.Text = ListView1.SelectedItems.Item(0).SubItems(1).Text
                    stor_trans.k_name0.Text = ListView1.SelectedItems.Item(0).SubItems(2).Text
                    stor_trans.k_unit_name0.Text = ListView1.SelectedItems.Item(0).SubItems(3).Text
                    stor_trans.k_khasm0.Text = "0"
                    stor_trans.tot0.Text = k_code.Text + "-" + ListView1.SelectedItems.Item(0).SubItems(3).Text
                    stor_trans.k_khasm0_c.Text = "0"
                    stor_trans.k_n_nom.Text = ListView1.SelectedItems.Item(0).SubItems(2).Text
                    stor_trans.k_n_nom0.Text = k_code.Text
                    If u_fasl = "True" Then
                        stor_trans.s_raseed.Text = Mod2.NZ(Mod2.DLookup("raseed", "f_in_2", "k_code='" + SqlLiteral(stor_trans.k_n_nom0.Text) + "' and k_unit_name='" + SqlLiteral(stor_trans.k_unit_name0.Text) + "' and stor_name='" + SqlLiteral(stor_trans.stor_name.Text) + "' and yr ='" & curnt_year & "'"))
                    Else
                        stor_trans.s_raseed.Text = Dsum("raseed", "f_in_2", "k_code='" + SqlLiteral(stor_trans.k_n_nom0.Text) + "' and k_unit_name='" + SqlLiteral(stor_trans.k_unit_name0.Text) + "' and stor_name='" + SqlLiteral(stor_trans.stor_name.Text) + "'")
                    End If
                    Dim str12 As Object = DLookup2("g_cost", "prop")
                    Select Case str12
                        Case "1"
                            stor_trans.sale_p.Text = Mod2.NZ(Mod2.DLookup("k_uint_puy", "f_in", "k_code='" + SqlLiteral(stor_trans.k_n_nom0.Text) + "' and k_unit_name ='" + SqlLiteral(stor_trans.k_unit_name0.Text) + "'"))
                        Case "2"
                            stor_trans.sale_p.Text = Mod2.NZ(Mod2.DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" + SqlLiteral(stor_trans.k_n_nom0.Text) + "' and sf_k_unit_name='" + SqlLiteral(stor_trans.k_unit_name0.Text) + "'"))
                        Case "3"
                            Dim g_avrg As Double = 0
                            If Val(Mod2.NZ(stor_trans.s_raseed.Text)) < 1 Then
                                stor_trans.sale_p.Text = Mod2.NZ(Mod2.DLookup("k_uint_puy", "f_in", "k_code='" + SqlLiteral(stor_trans.k_n_nom0.Text) + "' and k_unit_name ='" + SqlLiteral(stor_trans.k_unit_name0.Text) + "'"))
                            ElseIf Val(Mod2.NZ(stor_trans.s_raseed.Text)) >= 1 Then
                                Dim sqh As String = ""
                                sqh = "SELECT * from p_avrg "
                                sqh = sqh + " WHERE sf_k_code =@sf_k_code And sf_k_unit_name =@sf_k_unit_name"
                                sqh = sqh + " Order By fs_date DESC"
                                Conn.Open()
                                Dim cmdh As New SqlCommand(sqh, Conn)
                                cmdh.Parameters.AddWithValue("@sf_k_code", stor_trans.k_n_nom0.Text)
                                cmdh.Parameters.AddWithValue("@sf_k_unit_name", stor_trans.k_unit_name0.Text)
                                Dim dah As New SqlDataAdapter(cmdh)
                                Dim dsh As New DataSet
                                Try
                                    dah.Fill(dsh, "Tablev")
                                Catch ex As Exception
                                    Conn.Close()
                                    MsgBox(ex.Message)
                                    Exit Sub
                                End Try
                                Conn.Close()
                                Dim n As Integer = 0
                                Dim wajeb_dof As Double = 0
                                Dim v_count As Double = 0
                                For n = 0 To dsh.Tables(0).Rows.Count - 1
                                    v_count = v_count + Val(dsh.Tables(0).Rows.Item(n).Item("sf_cost").ToString) * Val(dsh.Tables(0).Rows.Item(n).Item("sf_count").ToString)
                                    wajeb_dof = wajeb_dof + Val(dsh.Tables(0).Rows.Item(n).Item("sf_count").ToString)
                                    g_avrg = Math.Round(v_count / wajeb_dof, 2)
                                    If wajeb_dof >= Val(Mod2.NZ(stor_trans.s_raseed.Text)) Then Exit For
                                Next n
                                stor_trans.sale_p.Text = g_avrg
                            End If
                    End Select


                    Close()
                    stor_trans.countt.Focus()

                End If
            ' tas follows the stor_trans steps: balance by year or by Dsum according to u_fasl,
            ' then cost by the g_cost setting.
            Case "tas"
                If ListView1.SelectedItems.Count > 0 Then
                    oto.Text = ListView1.SelectedItems(0).Text
                    k_code.Text = ListView1.SelectedItems.Item(0).SubItems(1).Text
                    tas.k_name0.Text = ListView1.SelectedItems.Item(0).SubItems(2).Text
                    tas.k_unit_name0.Text = ListView1.SelectedItems.Item(0).SubItems(3).Text
                    tas.k_khasm0.Text = "0"
                    tas.tot0.Text = k_code.Text + "-" + ListView1.SelectedItems.Item(0).SubItems(3).Text
                    tas.k_khasm0_c.Text = "0"
                    tas.k_n_nom.Text = ListView1.SelectedItems.Item(0).SubItems(2).Text
                    tas.k_n_nom0.Text = k_code.Text
                    If u_fasl = "True" Then
                        ' With u_fasl "True", the DLookup result is assigned as it is, without
                        ' Mod2.NZ.
                        tas.s_raseed.Text = Mod2.DLookup("raseed", "f_in_2", "k_code='" + SqlLiteral(tas.k_n_nom0.Text) + "' and k_unit_name='" + SqlLiteral(tas.k_unit_name0.Text) + "' and stor_name='" + SqlLiteral(tas.stor_name.Text) + "' and yr ='" & curnt_year & "'")
                    Else
                        tas.s_raseed.Text = Dsum("raseed", "f_in_2", "k_code='" + SqlLiteral(tas.k_n_nom0.Text) + "' and k_unit_name='" + SqlLiteral(tas.k_unit_name0.Text) + "' and stor_name='" + SqlLiteral(tas.stor_name.Text) + "'")
                    End If
                    Dim str12 As Object = DLookup2("g_cost", "prop")
                    Select Case str12
                        Case "1"
                            tas.sale_p.Text = Mod2.NZ(Mod2.DLookup("k_uint_puy", "f_in", "k_code='" + SqlLiteral(tas.k_n_nom0.Text) + "' and k_unit_name ='" + SqlLiteral(tas.k_unit_name0.Text) + "'"))
                        Case "2"
                            tas.sale_p.Text = Mod2.NZ(Mod2.DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" + SqlLiteral(tas.k_n_nom0.Text) + "' and sf_k_unit_name='" + SqlLiteral(tas.k_unit_name0.Text) + "'"))
                        Case "3"
                            Dim g_avrg As Double = 0
                            If Val(Mod2.NZ(tas.s_raseed.Text)) < 1 Then
                                tas.sale_p.Text = Mod2.NZ(Mod2.DLookup("k_uint_puy", "f_in", "k_code='" + SqlLiteral(tas.k_n_nom0.Text) + "' and k_unit_name ='" + SqlLiteral(tas.k_unit_name0.Text) + "'"))
                            ElseIf Val(Mod2.NZ(tas.s_raseed.Text)) >= 1 Then
                                Dim sqh As String = ""
                                sqh = "SELECT * from p_avrg "
                                sqh = sqh + " WHERE sf_k_code =@sf_k_code And sf_k_unit_name =@sf_k_unit_name"
                                sqh = sqh + " Order By fs_date DESC"
                                Conn.Open()
                                Dim cmdh As New SqlCommand(sqh, Conn)
                                cmdh.Parameters.AddWithValue("@sf_k_code", tas.k_n_nom0.Text)
                                cmdh.Parameters.AddWithValue("@sf_k_unit_name", tas.k_unit_name0.Text)
                                Dim dah As New SqlDataAdapter(cmdh)
                                Dim dsh As New DataSet
                                Try
                                    dah.Fill(dsh, "Tablev")
                                Catch ex As Exception
                                    Conn.Close()
                                    MsgBox(ex.Message)
                                    Exit Sub
                                End Try
                                Conn.Close()
                                Dim n As Integer = 0
                                Dim wajeb_dof As Double = 0
                                Dim v_count As Double = 0
                                For n = 0 To dsh.Tables(0).Rows.Count - 1
                                    v_count = v_count + Val(dsh.Tables(0).Rows.Item(n).Item("sf_cost").ToString) * Val(dsh.Tables(0).Rows.Item(n).Item("sf_count").ToString)
                                    wajeb_dof = wajeb_dof + Val(dsh.Tables(0).Rows.Item(n).Item("sf_count").ToString)
                                    g_avrg = Math.Round(v_count / wajeb_dof, 2)
                                    If wajeb_dof >= Val(Mod2.NZ(tas.s_raseed.Text)) Then Exit For
                                Next n
                                tas.sale_p.Text = g_avrg
                            End If
                    End Select

                    Close()
                    tas.countt.Focus()

                End If
            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' A double-click and Enter both go through kind_in_in, so both apply the same per-screen
    ''' rules.
    ''' </summary>
    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick

        kind_in_in()

    End Sub
    Private Sub ListView1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ListView1.KeyPress
        ' ChrW(13) is the carriage return sent by the Enter key.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then kind_in_in()
    End Sub

    ''' <summary>
    ''' Opens the new-item form unless the user lacks the right. The check applies when u_level
    ''' equals the restricted level string and u_b02 is False; the message then names
    ''' My.Settings.user_in.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If (u_level = "مستخدم" And u_b02 = False) Then
            Mod2.msgbox_f0("عفوا يا سيد : " + My.Settings.user_in + "  ليس لديك صلاحية")
            Exit Sub
        End If
        ' new_kind is shown without waiting. The current search text is passed into new_kind.s1,
        ' and form_m is set to "f".
        new_kind.Show()
        new_kind.s1.Text = s1.Text
        new_kind.form_m.Text = "f"
        new_kind.form_m.Text = "f"
        ' Clears the caller's name box. entag and entag_ent have no case here, so their boxes keep
        ' their text.
        Select Case f.Text
            Case "f_sale"
                f_sale.k_n_nom.Text = ""
            Case "f_talab"
                f_talab.k_n_nom.Text = ""
            Case "f_purch"
                f_purch.k_n_nom.Text = ""
            Case "gard"
                gard.k_n_nom.Text = ""
            Case "tas"
                tas.k_n_nom.Text = ""
            Case "stor_trans"
                stor_trans.k_n_nom.Text = ""
            Case "f_ohd"
                ohd.k_n_nom.Text = ""
        End Select
    End Sub

    Private Sub k_kind2_SelectedIndexChanged(sender As Object, e As EventArgs)
        fill_all_kinds()


    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Pressing Up on the first row hands focus back to the calling screen's item-name box, selects
    ''' its text so a new search can be typed, and closes the picker. Up on any other row moves
    ''' within the list as usual.
    ''' </summary>
    Private Sub ListView1_KeyDown(sender As Object, e As KeyEventArgs) Handles ListView1.KeyDown
        ' Any error raised in this handler is ignored, and execution resumes at the next
        ' statement.
        On Error Resume Next
        If e.KeyCode = Keys.Up Then
            If ListView1.FocusedItem.Index = 0 Then
                Select Case f.Text
                    Case "f_talab"
                        f_talab.k_n_nom.Focus()
                        f_talab.k_n_nom.SelectAll()
                        Close()
                    Case "f_sale"
                        f_sale.k_n_nom.Focus()
                        f_sale.k_n_nom.SelectAll()
                        Close()
                    Case "f_purch"
                        f_purch.k_n_nom.Focus()
                        f_purch.k_n_nom.SelectAll()
                        Close()
                    Case "gard"
                        gard.k_n_nom.Focus()
                        gard.k_n_nom.SelectAll()
                        Close()
                    Case "tas"
                        tas.k_n_nom.Focus()
                        tas.k_n_nom.SelectAll()
                        Close()
                    Case "stor_trans"
                        stor_trans.k_n_nom.Focus()
                        stor_trans.k_n_nom.SelectAll()
                        Close()
                    Case "entag"
                        entag.k_n_nom.Focus()
                        entag.k_n_nom.SelectAll()
                        Close()
                    Case "entag_ent"
                        entag.k_n_nom_ent.Focus()
                        entag.k_n_nom_ent.SelectAll()
                        Close()
                    Case "f_ohd"
                        ohd.k_n_nom.Focus()
                        ohd.k_n_nom.SelectAll()
                        Close()
                End Select

            End If
        End If
    End Sub


    ''' <summary>
    ''' F2 goes through Button1, so the same permission check applies as for a click.
    ''' </summary>
    Private Sub kind_in_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F2 Then
            Me.Button1.PerformClick()
        End If
    End Sub

    Private Sub s_k_Figure_TextChanged(sender As Object, e As EventArgs)
        fill_all_kinds()
    End Sub

    ''' <summary>
    ''' Makes a value fit inside a single-quoted SQL literal by doubling each apostrophe; for
    ''' example, a'b becomes a''b. Nothing is turned into an empty string. Every criteria string
    ''' passed to DLookup, DLast and Dsum here is quoted with it.
    ''' </summary>
    Private Shared Function SqlLiteral(ByVal value As String) As String
        If value Is Nothing Then Return String.Empty
        Return value.Replace("'", "''")
    End Function
End Class
