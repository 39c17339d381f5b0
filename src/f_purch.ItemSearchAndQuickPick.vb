' Handles item search, supplier account picking, a panel of quick-pick touch buttons and line
' deletion on the purchase form, and recomputes the invoice totals from the grid. Typing in
' k_n_nom feeds a kind_in search form that is already open. Button2 fills the account fields from
' a modal acount_in picker. Button11 shows or hides the second pane of Split1 and loads the touch
' buttons from the database the first time. Deleting a grid line calls resun_count, which reads
' column sums of dg through gerTotal and writes every summary box, so a change to the grid's
' column order must be mirrored there.
Imports System.Data.OleDb
Partial Public Class f_purch
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts only when a kind_in instance is already open and the box holds text. The search form is
    ''' lined up with the box's right edge and placed three box heights plus 5 pixels below its top;
    ''' for example, Top 40 and Height 20 give 105. Focus goes back to k_n_nom so each keystroke
    ''' refilters while the user keeps typing.
    ''' </summary>
    Private Sub k_n_nom_KeyUp(sender As Object, e As KeyEventArgs) Handles k_n_nom.KeyUp
        If Application.OpenForms.OfType(Of kind_in).Any Then
            If k_n_nom.Text.Length > 0 Then
                kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
                kind_in.Top = k_n_nom.Top + (3 * k_n_nom.Height) + 5
                kind_in.s1.Text = k_n_nom.Text
                kind_in.stor_name0.Text = stor_name.Text
                ' kind_in reads this name to know which form asked for the item.
                kind_in.f.Text = "f_purch"
                kind_in.fill_all_kinds()
                kind_in.Show()
                k_n_nom.Focus()
            End If

        End If
    End Sub

    Private Sub k_n_nom_KeyPress(sender As Object, e As KeyPressEventArgs) Handles k_n_nom.KeyPress
        ' Enter in an empty box just keeps focus there. Enter with text, and any other key, do
        ' nothing here.
        If e.KeyChar = ChrW(Keys.Enter) Then
            If k_n_nom.Text.Length = 0 Then
                k_n_nom.Focus()
            Else
            End If
        Else

        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' A fresh dialog is built on each click and disposed at the end, because a form shown with
        ' ShowDialog is not disposed when it closes.
        Dim acount_in1 As New acount_in

        acount_in1.frms.Text = "f_purch"
        acount_in1.ac_kind00.Text = "مورد"
        acount_in1.s2.Text = "مورد"
        acount_in1.s1.Text = ""
        acount_in1.s1.Focus()
        acount_in1.fill_all_acounts()
        acount_in1.s1.Focus()
        Dim diagresult As New DialogResult
        diagresult = acount_in1.ShowDialog
        Select Case diagresult
            Case DialogResult.OK
                ' On OK, the first selected row supplies the code, name and tax flag from
                ' sub-items 2, 3 and 4. The tax text is converted implicitly to Boolean, so it
                ' must read as True/False or as a number. Any other dialog result leaves these
                ' fields unchanged.
                ac_code0.Text = acount_in1.ListView1.SelectedItems(0).SubItems(2).Text
                ac_name0.Text = acount_in1.ListView1.SelectedItems(0).SubItems(3).Text
                ac_tax.Checked = acount_in1.ListView1.SelectedItems(0).SubItems(4).Text

        End Select
        acount_in1.Dispose()
    End Sub

    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        ' Toggles the lower pane. Opening it fills the touch buttons only while btuch1.Tag is
        ' still empty, so once that Tag holds a value, later openings skip the up to 40 lookups.
        If Split1.Panel2Collapsed = True Then

            Split1.Panel2Collapsed = False
            If String.IsNullOrEmpty(btuch1.Tag) = True Then
                ' Each slot n takes its barcode from the kinds_units row whose touch is n, and its
                ' caption from f_in by that barcode. Single quotes are doubled so a barcode
                ' containing one keeps the SQL literal intact. A Tag of "0" leaves the caption as
                ' designed.
                btuch1.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='1'"))
                If btuch1.Tag <> "0" Then btuch1.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & Replace(btuch1.Tag & "", "'", "''") & "'")

                btuch2.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='2'"))
                If btuch2.Tag <> "0" Then btuch2.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & Replace(btuch2.Tag & "", "'", "''") & "'")
                btuch3.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='3'"))
                If btuch3.Tag <> "0" Then btuch3.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & Replace(btuch3.Tag & "", "'", "''") & "'")

                btuch4.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='4'"))
                If btuch4.Tag <> "0" Then btuch4.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & Replace(btuch4.Tag & "", "'", "''") & "'")

                btuch5.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='5'"))
                If btuch5.Tag <> "0" Then btuch5.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & Replace(btuch5.Tag & "", "'", "''") & "'")

                btuch6.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='6'"))
                If btuch6.Tag <> "0" Then btuch6.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & Replace(btuch6.Tag & "", "'", "''") & "'")

                btuch7.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='7'"))
                If btuch7.Tag <> "0" Then btuch7.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & Replace(btuch7.Tag & "", "'", "''") & "'")

                btuch8.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='8'"))
                If btuch8.Tag <> "0" Then btuch8.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & Replace(btuch8.Tag & "", "'", "''") & "'")

                btuch9.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='9'"))
                If btuch9.Tag <> "0" Then btuch9.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & Replace(btuch9.Tag & "", "'", "''") & "'")

                btuch10.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='10'"))
                If btuch10.Tag <> "0" Then btuch10.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & Replace(btuch10.Tag & "", "'", "''") & "'")

                btuch11.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='11'"))
                If btuch11.Tag <> "0" Then btuch11.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & Replace(btuch11.Tag & "", "'", "''") & "'")

                btuch12.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='12'"))
                If btuch12.Tag <> "0" Then btuch12.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & Replace(btuch12.Tag & "", "'", "''") & "'")

                btuch13.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='13'"))
                If btuch13.Tag <> "0" Then btuch13.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & Replace(btuch13.Tag & "", "'", "''") & "'")

                btuch14.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='14'"))
                If btuch14.Tag <> "0" Then btuch14.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & Replace(btuch14.Tag & "", "'", "''") & "'")

                btuch15.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='15'"))
                If btuch15.Tag <> "0" Then btuch15.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & Replace(btuch15.Tag & "", "'", "''") & "'")

                btuch16.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='16'"))
                If btuch16.Tag <> "0" Then btuch16.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & Replace(btuch16.Tag & "", "'", "''") & "'")

                btuch17.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='17'"))
                If btuch17.Tag <> "0" Then btuch17.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & Replace(btuch17.Tag & "", "'", "''") & "'")

                btuch18.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='18'"))
                If btuch18.Tag <> "0" Then btuch18.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & Replace(btuch18.Tag & "", "'", "''") & "'")

                btuch19.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='19'"))
                If btuch19.Tag <> "0" Then btuch19.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & Replace(btuch19.Tag & "", "'", "''") & "'")

                btuch20.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='20'"))
                If btuch20.Tag <> "0" Then btuch20.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & Replace(btuch20.Tag & "", "'", "''") & "'")

            End If

            ' Leaves about 145 pixels for the lower pane; a height of 600 puts the splitter at
            ' 455. The same distance is set in both branches, so the pane size stays constant.
            Split1.SplitterDistance = Val(Split1.Height) - 145
        ElseIf Split1.Panel2Collapsed = False Then
            Split1.Panel2Collapsed = True
            Split1.SplitterDistance = Val(Split1.Height) - 145

        End If
    End Sub

    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        If dg.SelectedRows.Count > 0 Then
            ' Only the first selected row is removed. Totals are then recalculated and the
            ' selection cleared, so the next delete needs a new pick.
            ' Mono's grid leaves a bound row in its table on Rows.Remove, so a loaded line is deleted
            ' through its DataRowView.
            If dg.SelectedRows(0).DataBoundItem Is Nothing Then dg.Rows.Remove(dg.SelectedRows(0)) Else CType(dg.SelectedRows(0).DataBoundItem, DataRowView).Delete()
            resun_count()
            dg.ClearSelection()
        Else
            msgbox_f0("اختر صنف لحذفه")
        End If
    End Sub
    ''' <summary>
    ''' Recomputes every summary box from column sums of dg. The discount in fs_khasm_c is taken off
    ''' the net, the grand total and fs_reph. For example, column 7 summing to 1000, column 9 to 100
    ''' and a discount of 50 give fs_total 900.00 and fs_safi 850.00. The "#.00" format drops a zero
    ''' integer part, so zero shows as ".00".
    ''' </summary>
    Sub resun_count()
        fs_total.Text = (Val(gerTotal(dg, 7)) - Val(gerTotal(dg, 9))).ToString("#.00")
        fs_safi.Text = (Val(fs_total.Text) - Val(NZ(fs_khasm_c.Text))).ToString("#.00")
        f_tax.Text = Val(gerTotal(dg, 11)).ToString("#.00")
        TotalAmount.Text = (Val(gerTotal(dg, 12)) - Val(NZ(fs_khasm_c.Text))).ToString("#.00")
        ' fs_safi_a mirrors TotalAmount and is the base for the remaining balance below.
        fs_safi_a.Text = Val(TotalAmount.Text).ToString("#.00")
        fs_reph.Text = (Val(gerTotal(dg, 14)) - Val(NZ(fs_khasm_c.Text))).ToString("#.00")

        ' For "نقدي" the paid amount is forced to 0, so fs_baki becomes the whole of fs_safi_a.
        ' For "آجل" the paid amount the user entered is subtracted. Any other method leaves
        ' fs_baki as it was.
        If fs_pmethod.EditValue = "نقدي" Then
            fs_madfo.Text = 0
            fs_baki.Text = Val(NZ(fs_safi_a.Text) - NZ(fs_madfo.Text)).ToString("#.00")
        ElseIf fs_pmethod.EditValue = "آجل" Then
            fs_baki.Text = Val(NZ(fs_safi_a.Text) - NZ(fs_madfo.Text)).ToString("#.00")
        End If
        ' The column 13 sum is written without the "#.00" format.
        fs_tak.Text = Val(gerTotal(dg, 13))
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs)

    End Sub

End Class
