''' <summary>
''' A dialog that works out a sale's figures from fs_total, a discount given either as a percent
''' (fs_khasm_p) or as an amount (fs_khasm_c), and tax. It then splits the payment across net,
''' resale and cash, and shows the amount paid (fs_madfo), what remains (fs_baki) and the change
''' (back). Editing a discount box clears every payment box, and each of those assignments fires its
''' own TextChanged handler. So a single keystroke sets off a chain of recalculations. Button9 or
''' F12 closes the dialog with OK, and Button10 closes it with Cancel.
''' </summary>
Public Class f_sumery

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub fs_khasm_p_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fs_khasm_p.TextChanged
        ' When a box holds text that cannot be converted, the failing statement is skipped and its
        ' target keeps its previous value.
        On Error Resume Next
        ' Example: fs_total 200 and 10 percent give fs_khasm_c 20. Assigning it fires
        ' fs_khasm_c_TextChanged, which runs the same sums before the lines below repeat them:
        ' fs_safi 180, and with tax 5, fs_safi_a 185.
        fs_khasm_c.Text = CDbl(fs_total.Text) * CDbl(fs_khasm_p.Text) / 100

        fs_safi.Text = CDbl(fs_total.Text) - CDbl(fs_khasm_c.Text)
        fs_safi_a.Text = CDbl(fs_total.Text) - CDbl(fs_khasm_c.Text) + CDbl(tax.Text)
        fs_baki.Text = CDbl(fs_safi_a.Text) - CDbl(cash.Text)

        ' The payment boxes are cleared so that payment is entered again against the new total.
        ' Once each reset has fired its handler, fs_baki equals fs_safi_a, for example 185.
        cash.Text = 0
        net.Text = 0
        resale.Text = 0
        fs_madfo.Text = 0
        pcash.Text = 0
        back.Text = 0

    End Sub
    Private Sub fs_khasm_c_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fs_khasm_c.TextChanged
        On Error Resume Next
        fs_safi.Text = CDbl(fs_total.Text) - CDbl(fs_khasm_c.Text)
        fs_safi_a.Text = CDbl(fs_total.Text) - CDbl(fs_khasm_c.Text) + CDbl(tax.Text)
        fs_baki.Text = CDbl(fs_safi_a.Text) - CDbl(cash.Text)
        cash.Text = 0
        net.Text = 0
        resale.Text = 0
        fs_madfo.Text = 0
        pcash.Text = 0
        back.Text = 0
    End Sub
    Private Sub fs_madfo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cash.TextChanged
        If Not IsNumeric(cash.Text) Then Exit Sub
        ' Cash is rounded to two places before it is summed. With net 50, resale 0 and cash
        ' 10.456, fs_madfo is 60.46 and fs_baki is 185 - 60.46 = 124.54.
        fs_madfo.Text = CDbl(NZ(net.Text)) + CDbl(NZ(resale.Text)) + CDbl(CDbl(NZ(cash.Text)).ToString("#.00"))
        fs_baki.Text = (CDbl(fs_safi_a.Text) - CDbl(fs_madfo.Text)).ToString("#.00")
    End Sub

    Private Sub fs_khasm_c_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fs_khasm_c.KeyPress
        ' Only digits, backspace and the dot pass this filter. It acts on keystrokes alone, so the
        ' TextChanged handlers still check IsNumeric.
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = vbBack And Not e.KeyChar = "." Then e.Handled = True
    End Sub

    Private Sub fs_madfo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cash.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = vbBack And Not e.KeyChar = "." Then e.Handled = True
    End Sub

    Private Sub fs_khasm_p_KeyPress_1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fs_khasm_p.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = vbBack And Not e.KeyChar = "." Then e.Handled = True
    End Sub
    ''' <summary>
    ''' The remainder is fs_safi_a minus net and resale. The tendered amount in pcash decides
    ''' whether cash covers the whole remainder with change, or only part of it.
    ''' </summary>
    Private Sub pcash_TextChanged(sender As System.Object, e As System.EventArgs) Handles pcash.TextChanged
        ' An empty or non-numeric box is skipped so it never reaches CDbl.
        If String.IsNullOrEmpty(pcash.Text) Then
        ElseIf Not IsNumeric(pcash.Text) Then
        ElseIf CDbl(NZ(pcash.Text)) >= CDbl(NZ(fs_safi_a.Text)) - CDbl(NZ(net.Text)) - CDbl(NZ(resale.Text)) Then
            ' Example: fs_safi_a 185, net 50, resale 0 and pcash 200 give a remainder of 135. So
            ' cash becomes 135.00, fs_madfo 185.00, back 65.00 and fs_baki zero. Setting cash also
            ' fires the cash handler, and the lines below then overwrite its results.
            cash.Text = (CDbl(fs_safi_a.Text) - (CDbl(net.Text) + CDbl(resale.Text))).ToString("#.00")
            fs_madfo.Text = (CDbl(net.Text) + CDbl(resale.Text) + CDbl(cash.Text)).ToString("#.00")
            back.Text = (CDbl(pcash.Text) - CDbl(cash.Text)).ToString("#.00")
            fs_baki.Text = (CDbl(fs_safi_a.Text) - CDbl(fs_madfo.Text)).ToString("#.00")
        ElseIf CDbl(NZ(pcash.Text)) < CDbl(NZ(fs_safi_a.Text)) - CDbl(NZ(net.Text)) - CDbl(NZ(resale.Text)) Then
            ' Example: pcash 100 falls short of the remainder of 135. All of it counts as cash, so
            ' fs_madfo is 150.00, fs_baki is 35.00 and no change is due.
            cash.Text = CDbl(pcash.Text)
            fs_madfo.Text = (CDbl(net.Text) + CDbl(resale.Text) + CDbl(cash.Text)).ToString("#.00")
            fs_baki.Text = (CDbl(fs_safi_a.Text) - CDbl(fs_madfo.Text)).ToString("#.00")
            back.Text = 0
        Else
            back.Text = 0
        End If
    End Sub


    Private Sub net_TextChanged(sender As System.Object, e As System.EventArgs) Handles net.TextChanged
        If IsNumeric(net.Text) Then
            fs_madfo.Text = CDbl(NZ(net.Text)) + CDbl(NZ(resale.Text)) + CDbl(CDbl(NZ(cash.Text)).ToString("#.00"))
            fs_baki.Text = (CDbl(fs_safi_a.Text) - CDbl(fs_madfo.Text)).ToString("#.00")
        End If
    End Sub

    Private Sub resale_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resale.TextChanged
        ' resale is usually set from the dialog opened by Button1. This recomputes fs_madfo and
        ' fs_baki in the same way as the cash and net handlers.
        fs_madfo.Text = CDbl(NZ(net.Text)) + CDbl(NZ(resale.Text)) + CDbl(CDbl(NZ(cash.Text)).ToString("#.00"))
        fs_baki.Text = (CDbl(fs_safi_a.Text) - CDbl(fs_madfo.Text)).ToString("#.00")
    End Sub

    Private Sub f_sumery_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F2 opens the resale dialog and F12 confirms this dialog, both by simulating a click on
        ' the matching button.
        If e.KeyCode = Keys.F2 Then
            Button1.PerformClick()
        End If
        If e.KeyCode = Keys.F12 Then
            Button9.PerformClick()
        End If
    End Sub

    Private Sub f_sumery_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' The tax box and its label are shown or hidden together. tax.Text still enters fs_safi_a
        ' even while the box is hidden.
        cprint.Checked = v_chk6
        If tax_ok0 = True Then
            tax.Visible = True
            Ltax.Visible = True
        Else
            tax.Visible = False
            Ltax.Visible = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim frm As New re
        ' On OK, the resale value is copied from the modal dialog. That copy fires
        ' resale_TextChanged, which updates the totals.
        If frm.ShowDialog = DialogResult.OK Then
            resale.Text = frm.resale.Text
        End If
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' Each label click moves focus to its box and selects the whole text, so typing replaces
        ' the old value.
        fs_khasm_p.Focus()
        fs_khasm_p.SelectAll()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        fs_khasm_c.Focus()
        fs_khasm_c.SelectAll()
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        cash.Focus()
        cash.SelectAll()
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        net.Focus()
        net.SelectAll()
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        fs_madfo.Focus()
        fs_madfo.SelectAll()
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        pcash.Focus()
        pcash.SelectAll()
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        back.Focus()
        back.SelectAll()
    End Sub

    Private Sub net_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles net.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = vbBack And Not e.KeyChar = "." Then e.Handled = True
    End Sub

    Private Sub Label12_Click(sender As Object, e As System.EventArgs) Handles Label12.Click
        ' This marks the full amount as tendered. Setting pcash already fires pcash_TextChanged,
        ' and the lines below recompute the same figures directly. Example: fs_safi_a 185, net 50
        ' and resale 20 give cash 115.00, fs_madfo 185.00 and back 0.
        pcash.Text = fs_safi_a.Text
        cash.Text = (CDbl(fs_safi_a.Text) - (CDbl(net.Text) + CDbl(resale.Text))).ToString("#.00")
        fs_madfo.Text = (CDbl(net.Text) + CDbl(resale.Text) + CDbl(cash.Text)).ToString("#.00")
        back.Text = (CDbl(pcash.Text) - (CDbl(net.Text) + CDbl(resale.Text) + CDbl(cash.Text))).ToString("#.00")
        fs_baki.Text = (CDbl(fs_safi_a.Text) - CDbl(fs_madfo.Text)).ToString("#.00")
    End Sub

    Private Sub pcash_Leave(sender As System.Object, e As System.EventArgs) Handles pcash.Leave
        ' An emptied box becomes 0 when focus leaves it, so that later CDbl reads of it get a
        ' number. The Leave handlers below do the same for their own boxes.
        If String.IsNullOrEmpty(pcash.Text) Then
            pcash.Text = 0
        End If
    End Sub


    Private Sub fs_khasm_p_Leave(sender As System.Object, e As System.EventArgs) Handles fs_khasm_p.Leave
        If String.IsNullOrEmpty(fs_khasm_p.Text) Then
            fs_khasm_p.Text = 0
        End If
    End Sub

    Private Sub fs_khasm_c_Leave(sender As System.Object, e As System.EventArgs) Handles fs_khasm_c.Leave
        If String.IsNullOrEmpty(fs_khasm_c.Text) Then
            fs_khasm_c.Text = 0
        End If
    End Sub

    Private Sub cash_Leave(sender As System.Object, e As System.EventArgs) Handles cash.Leave
        If String.IsNullOrEmpty(cash.Text) Then
            cash.Text = 0
        End If
    End Sub

    Private Sub net_Leave(sender As System.Object, e As System.EventArgs) Handles net.Leave
        If String.IsNullOrEmpty(net.Text) Then
            net.Text = 0
        End If
    End Sub

    Private Sub resale_Leave(sender As System.Object, e As System.EventArgs) Handles resale.Leave
        If String.IsNullOrEmpty(resale.Text) Then
            resale.Text = 0
        End If
    End Sub

    Private Sub pcash_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles pcash.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = vbBack And Not e.KeyChar = "." Then e.Handled = True
    End Sub

End Class
