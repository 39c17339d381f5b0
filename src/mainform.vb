''' <summary>
''' The MDI main window: each menu entry opens its screen the way the code opens screens (default
''' instance, MdiParent = g_mainform, Show), with its opener's permission check and set-up; screens
''' that only another screen sets up (a voucher, an invoice, a custody, labels) have no entry.
''' </summary>
Public Class mainform

    Private Sub open_screen(sender As Object, e As EventArgs) Handles _
        m_acounts.Click, _
        m_levels.Click, _
        m_gornal.Click, _
        m_sanad_gor.Click, _
        m_ad_box.Click, _
        m_all_edahat.Click, _
        m_edahat03.Click, _
        m_kashf_h.Click, _
        m_all_kinds.Click, _
        m_sim_kind.Click, _
        m_all_groups.Click, _
        m_barcode_disin.Click, _
        m_edit_salePrice.Click, _
        m_all_f_sale.Click, _
        m_stor_trans.Click, _
        m_gard.Click, _
        m_tas.Click, _
        m_entag.Click, _
        m_stor_balanc.Click, _
        m_movment.Click, _
        m_all_f_ohd.Click, _
        m_mezan.Click, _
        m_dakhl.Click, _
        m_mezania_o.Click, _
        m_kashf_h_ac.Click, _
        m_re_sl.Click, _
        m_props.Click, _
        m_default_s_b.Click, _
        m_aspap.Click, _
        m_ad_units.Click, _
        m_user21.Click, _
        m_userscontrol.Click, _
        m_inv_kind_f.Click
        ' flag starts True, so the entries with no permission value here open for every user
        ' level. Only the Cases that assign one of the u_ values can refuse.
        Dim frm As Form = Nothing, flag As Boolean = True
        Select Case CType(sender, ToolStripMenuItem).Name
            ' Each Case is matched against the clicked item's Name. A menu item in the Handles
            ' list with no matching Case leaves frm as Nothing, and the frm.MdiParent line then
            ' throws.
            Case "m_acounts" : flag = u_c02 : frm = acounts
            Case "m_levels" : frm = levels
            Case "m_gornal" : frm = gornal
            Case "m_sanad_gor" : frm = sanad_gor
            Case "m_ad_box" : frm = ad_box
            Case "m_all_edahat" : frm = all_edahat
            Case "m_edahat03" : frm = edahat03
            Case "m_kashf_h" : frm = kashf_h
            Case "m_all_kinds" : frm = all_kinds
            Case "m_sim_kind" : flag = u_b02 : frm = sim_kind
            Case "m_all_groups" : frm = all_groups
            Case "m_barcode_disin" : flag = u_a06 : frm = barcode_disin
            Case "m_edit_salePrice" : flag = u_b08 : frm = edit_salePrice
            Case "m_all_f_sale" : frm = all_f_sale
            Case "m_stor_trans" : frm = stor_trans
            Case "m_gard" : frm = gard
            Case "m_tas" : frm = tas
            Case "m_entag" : frm = entag
            Case "m_stor_balanc" : flag = u_b06 : frm = stor_balanc
            Case "m_movment" : flag = u_b05 : frm = movment
            Case "m_all_f_ohd" : frm = all_f_ohd
            Case "m_mezan" : frm = mezan
            Case "m_dakhl" : frm = dakhl
            Case "m_mezania_o" : frm = mezania_o
            Case "m_kashf_h_ac" : frm = kashf_h_ac
            Case "m_re_sl" : frm = re_sl
            Case "m_props" : frm = props
            Case "m_default_s_b" : frm = default_s_b
            Case "m_aspap" : frm = aspap
            Case "m_ad_units" : frm = ad_units
            ' A user21 that is already open is only brought forward, and the handler leaves before
            ' the permission check and set-up. Otherwise its uu box and uu_ss get the logged-in
            ' user name before it is shown.
            Case "m_user21" : frm = user21 : If Application.OpenForms().OfType(Of user21).Any Then frm.BringToFront() : Exit Sub
                user21.uu.Text = My.Settings.user_in : uu_ss = My.Settings.user_in
            Case "m_userscontrol" : flag = u_a09 : frm = userscontrol
            Case "m_inv_kind_f" : frm = inv_kind_f
        End Select
        ' The refusal needs both conditions: u_level equal to the level string tested here and a
        ' False flag. Any other level opens every screen whatever flag holds.
        If u_level = "مستخدم" And Not flag Then msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية") : Exit Sub
        ' frm is the form's default instance, so a second click shows the same window again rather
        ' than a new copy. Setting MdiParent before Show makes it a child of the main window.
        frm.MdiParent = g_mainform
        frm.Show()
        frm.BringToFront()
        ' user21 loads its contents through t_Open_user21 only after it has been shown and brought
        ' forward.
        If TypeOf frm Is user21 Then user21.t_Open_user21()
    End Sub

    Private Sub m_exit_Click(sender As Object, e As EventArgs) Handles m_exit.Click
        Me.Close()
    End Sub

End Class
