''' <summary>
''' The MDI main window: each menu entry opens its screen the way the code opens screens (default
''' instance, MdiParent = g_mainform, Show).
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
        m_p_parcode.Click, _
        m_barcode_disin.Click, _
        m_edit_salePrice.Click, _
        m_f_sale.Click, _
        m_f_talab.Click, _
        m_all_f_sale.Click, _
        m_f_purch.Click, _
        m_stor_trans.Click, _
        m_gard.Click, _
        m_tas.Click, _
        m_entag.Click, _
        m_stor_balanc.Click, _
        m_movment.Click, _
        m_all_f_ohd.Click, _
        m_ohd.Click, _
        m_mezan.Click, _
        m_dakhl.Click, _
        m_mezania_o.Click, _
        m_kashf_h_ac.Click, _
        m_re_sl.Click, _
        m_res.Click, _
        m_props.Click, _
        m_default_s_b.Click, _
        m_aspap.Click, _
        m_ad_units.Click, _
        m_user21.Click, _
        m_userscontrol.Click, _
        m_inv_kind_f.Click
        Dim frm As Form = Nothing
        Select Case CType(sender, ToolStripMenuItem).Name
            Case "m_acounts" : frm = acounts
            Case "m_levels" : frm = levels
            Case "m_gornal" : frm = gornal
            Case "m_sanad_gor" : frm = sanad_gor
            Case "m_ad_box" : frm = ad_box
            Case "m_all_edahat" : frm = all_edahat
            Case "m_edahat03" : frm = edahat03
            Case "m_kashf_h" : frm = kashf_h
            Case "m_all_kinds" : frm = all_kinds
            Case "m_sim_kind" : frm = sim_kind
            Case "m_all_groups" : frm = all_groups
            Case "m_p_parcode" : frm = p_parcode
            Case "m_barcode_disin" : frm = barcode_disin
            Case "m_edit_salePrice" : frm = edit_salePrice
            Case "m_f_sale" : frm = f_sale
            Case "m_f_talab" : frm = f_talab
            Case "m_all_f_sale" : frm = all_f_sale
            Case "m_f_purch" : frm = f_purch
            Case "m_stor_trans" : frm = stor_trans
            Case "m_gard" : frm = gard
            Case "m_tas" : frm = tas
            Case "m_entag" : frm = entag
            Case "m_stor_balanc" : frm = stor_balanc
            Case "m_movment" : frm = movment
            Case "m_all_f_ohd" : frm = all_f_ohd
            Case "m_ohd" : frm = ohd
            Case "m_mezan" : frm = mezan
            Case "m_dakhl" : frm = dakhl
            Case "m_mezania_o" : frm = mezania_o
            Case "m_kashf_h_ac" : frm = kashf_h_ac
            Case "m_re_sl" : frm = re_sl
            Case "m_res" : frm = res
            Case "m_props" : frm = props
            Case "m_default_s_b" : frm = default_s_b
            Case "m_aspap" : frm = aspap
            Case "m_ad_units" : frm = ad_units
            Case "m_user21" : frm = user21
            Case "m_userscontrol" : frm = userscontrol
            Case "m_inv_kind_f" : frm = inv_kind_f
        End Select
        frm.MdiParent = g_mainform
        frm.Show()
        frm.BringToFront()
    End Sub

    Private Sub m_exit_Click(sender As Object, e As EventArgs) Handles m_exit.Click
        Me.Close()
    End Sub

End Class
