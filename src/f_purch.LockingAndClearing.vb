' Switches the form between a read-only state and an editing state, and resets the item-entry
' fields. lok_b and unlok_b set the same controls to opposite Enabled values, so either call fully
' decides what the user can use, whatever the prior state. cleartxt changes only field text and
' focus, not Enabled flags.
Partial Public Class f_purch
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Disables the input fields, the grid and most buttons, leaving only Button5, Button6 and
    ''' Button9 usable.
    ''' </summary>
    Sub lok_b()
        Button2.Enabled = False
        fs_pmethod.Enabled = False
        fs_memo.Enabled = False
        f_hala.Enabled = False
        fs_ref.Enabled = False
        Button1.Enabled = False
        dg.Enabled = False
        stor_name.Enabled = False
        box_name.Enabled = False
        Button14.Enabled = False
        Button15.Enabled = False
        Button11.Enabled = False
        Button3.Enabled = False
        Button6.Enabled = True
        Button5.Enabled = True
        Button8.Enabled = False
        Button9.Enabled = True
        Button20.Enabled = False
        Button21.Enabled = False
        Button22.Enabled = False
        waset.Enabled = False
        k_n_nom.Enabled = False
        s_kind.Enabled = False
        sapap.Enabled = False
        Button16.Enabled = False
        s_time.Enabled = False
        s_date.Enabled = False
        s_date_h.Enabled = False
        DTP1.Enabled = False
    End Sub
    ''' <summary>
    ''' Exact mirror of lok_b: each control it disables is enabled here, and Button5, Button6 and
    ''' Button9 are disabled.
    ''' </summary>
    Sub unlok_b()
        Button2.Enabled = True
        fs_pmethod.Enabled = True
        fs_memo.Enabled = True
        f_hala.Enabled = True
        fs_ref.Enabled = True
        Button1.Enabled = True
        ' lok_b disables dg, so it is re-enabled here.
        dg.Enabled = True
        stor_name.Enabled = True
        box_name.Enabled = True
        Button14.Enabled = True
        Button15.Enabled = True
        Button11.Enabled = True
        Button3.Enabled = True
        Button6.Enabled = False
        Button5.Enabled = False
        Button9.Enabled = False
        Button8.Enabled = True
        Button20.Enabled = True
        Button21.Enabled = True
        Button22.Enabled = True
        waset.Enabled = True
        k_n_nom.Enabled = True
        s_kind.Enabled = True
        sapap.Enabled = True
        Button16.Enabled = True
        s_time.Enabled = True
        s_date.Enabled = True
        s_date_h.Enabled = True
        DTP1.Enabled = True
    End Sub
    ''' <summary>
    ''' Resets the entry fields for the next item, with countt at 1 and the amount fields at 0.
    ''' </summary>
    Sub cleartxt()
        k_n_nom.Text = ""
        k_n_nom0.Text = ""
        countt.Text = "1"
        sale_p.Text = "0"
        k_name0.Text = ""
        k_khasm0.Text = "0"
        k_khasm0_c.Text = "0"
        ' The integer 0 is converted implicitly to the text "0".
        pu_k.Text = 0
        pu_tax.Text = 0
        sale_p2.Text = 0
        k_unit_name0.Text = ""
        ' Focus has no effect while k_n_nom is disabled, as it is after lok_b.
        k_n_nom.Focus()
    End Sub
End Class
