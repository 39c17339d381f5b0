' Handles the quick-pick buttons and helper buttons on the tas form. Each of the buttons btuch4 to
' btuch20 holds an item code in its Tag. Clicking one writes that code into k_n_nom and calls
' leave_code. A Tag of "0" only shows a message instead. The other handlers do three things: place
' and fill the kind_in picker next to k_n_nom, start invoice printing with the shared print count,
' and open user21 for the user name saved in My.Settings.
Partial Public Class tas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A Tag of "0" marks a button with no item assigned, and the message says that no barcode
    ''' number is defined for this item. Any other Tag is used as the code: it goes into k_n_nom,
    ''' which gets focus, and then leave_code runs. Buttons btuch5 to btuch20 repeat this body with
    ''' their own Tag, so any change must be copied to each of them.
    ''' </summary>
    Private Sub btuch4_Click(sender As Object, e As System.EventArgs) Handles btuch4.Click
        If btuch4.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch4.Tag
            ' Focus goes to k_n_nom before leave_code is called, so the code box is active when
            ' leave_code runs.
            k_n_nom.Focus()
            leave_code()
        End If
    End Sub

    Private Sub btuch5_Click(sender As Object, e As System.EventArgs) Handles btuch5.Click
        If btuch5.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch5.Tag
            k_n_nom.Focus()
            leave_code()
        End If
    End Sub

    Private Sub btuch6_Click(sender As Object, e As System.EventArgs) Handles btuch6.Click
        If btuch6.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch6.Tag
            k_n_nom.Focus()
            leave_code()

        End If
    End Sub

    Private Sub btuch7_Click(sender As Object, e As System.EventArgs) Handles btuch7.Click
        If btuch7.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch7.Tag
            k_n_nom.Focus()
            leave_code()
        End If
    End Sub

    Private Sub btuch8_Click(sender As Object, e As System.EventArgs) Handles btuch8.Click
        If btuch8.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch8.Tag
            k_n_nom.Focus()
            leave_code()
        End If
    End Sub

    Private Sub btuch9_Click(sender As Object, e As System.EventArgs) Handles btuch9.Click
        If btuch9.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch9.Tag
            k_n_nom.Focus()
            leave_code()
        End If
    End Sub

    Private Sub btuch10_Click(sender As Object, e As System.EventArgs) Handles btuch10.Click
        If btuch10.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch10.Tag
            k_n_nom.Focus()
            leave_code()
        End If
    End Sub
    Private Sub btuch11_Click(sender As Object, e As System.EventArgs) Handles btuch11.Click
        If btuch11.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch11.Tag
            k_n_nom.Focus()
            leave_code()
        End If
    End Sub

    Private Sub btuch12_Click(sender As Object, e As System.EventArgs) Handles btuch12.Click
        If btuch12.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch12.Tag
            k_n_nom.Focus()
            leave_code()
        End If
    End Sub

    Private Sub btuch13_Click(sender As Object, e As System.EventArgs) Handles btuch13.Click
        If btuch13.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch13.Tag
            k_n_nom.Focus()
            leave_code()
        End If
    End Sub

    Private Sub btuch14_Click(sender As Object, e As System.EventArgs) Handles btuch14.Click
        If btuch14.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch14.Tag
            k_n_nom.Focus()
            leave_code()
        End If
    End Sub

    Private Sub btuch15_Click(sender As Object, e As System.EventArgs) Handles btuch15.Click
        If btuch15.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch15.Tag
            k_n_nom.Focus()
            leave_code()
        End If
    End Sub

    Private Sub btuch16_Click(sender As Object, e As System.EventArgs) Handles btuch16.Click
        If btuch16.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch16.Tag
            k_n_nom.Focus()
            leave_code()
        End If
    End Sub

    Private Sub btuch17_Click(sender As Object, e As System.EventArgs) Handles btuch17.Click
        If btuch17.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch17.Tag
            k_n_nom.Focus()
            leave_code()
        End If
    End Sub

    Private Sub btuch18_Click(sender As Object, e As System.EventArgs) Handles btuch18.Click
        If btuch18.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch18.Tag
            k_n_nom.Focus()
            leave_code()
        End If
    End Sub

    Private Sub btuch19_Click(sender As Object, e As System.EventArgs) Handles btuch19.Click
        If btuch19.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch19.Tag
            k_n_nom.Focus()
            leave_code()
        End If
    End Sub

    Private Sub btuch20_Click(sender As Object, e As System.EventArgs) Handles btuch20.Click
        If btuch20.Tag = "0" Then
            msgbox_f0("لم يتم تعريف رقم باركود لهذا الصنف")
        Else
            k_n_nom.Text = btuch20.Tag
            k_n_nom.Focus()
            leave_code()
        End If
    End Sub

    ''' <summary>
    ''' The picker's right edge lines up with k_n_nom's right edge, and its top sits three box
    ''' heights plus 5 below k_n_nom's top. For example, with Left 100, Width 200 and a picker Width
    ''' of 250, Left becomes 50. With Top 40 and Height 20, Top becomes 105.
    ''' </summary>
    Private Sub CheckButton1_CheckedChanged_2(sender As System.Object, e As System.EventArgs)
        kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
        kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
        kind_in.s1.Text = k_n_nom.Text
        kind_in.stor_name0.Text = stor_name.Text
        ' f receives the literal "tas", which is this form's class name.
        kind_in.f.Text = "tas"
        ' s1, stor_name0 and f are all set before fill_all_kinds is called, so the current code
        ' and store text are already in place when it runs.
        kind_in.fill_all_kinds()
        kind_in.Show()
        ' Focus returns to k_n_nom after the picker is shown, so the user keeps typing in the code
        ' box.
        Me.k_n_nom.Focus()
    End Sub

    ''' <summary>
    ''' The body is identical to CheckButton1_CheckedChanged_2, so the two must be kept in step.
    ''' </summary>
    Private Sub But7_Click(sender As System.Object, e As System.EventArgs) Handles But7.Click
        kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
        kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
        kind_in.s1.Text = k_n_nom.Text
        kind_in.stor_name0.Text = stor_name.Text
        kind_in.f.Text = "tas"
        kind_in.fill_all_kinds()
        kind_in.Show()
        Me.k_n_nom.Focus()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' c_print is loaded from the shared print count before print_invoice2 is called.
        c_print = GlobalVariables.u_print_count
        Call print_invoice2()
    End Sub

    Private Sub Button7_Click_3(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        user21.uu.Text = My.Settings.user_in
        GlobalVariables.uu_ss = My.Settings.user_in

        ' Replace doubles every apostrophe so the saved name stays inside the SQL string literal.
        ' For example, ab'c becomes 'ab''c'.
        GlobalVariables.SQLstr_users2 = "SELECT * FROM users WHERE U_username='" & Replace(My.Settings.user_in, "'", "''") & "'"
        ' The query string and uu_ss are set before user21 is shown, and t_Open_user21 is called
        ' only after Show.
        user21.Show()
        user21.t_Open_user21()
    End Sub

End Class
