' Switches the sale form between a locked state and an editable state, clears the current item
' line or the whole invoice, and closes the form. lok_b and unlok_b mirror each other: Button5 and
' Button6 are the only controls among those listed that lok_b enables and unlok_b disables, while
' talap_id_ky and Button17 stay disabled in both states. cleartxt resets only the item-entry
' fields, and cleartxt2 also resets header, totals and date/time fields. Both clear routines end
' by putting focus back on k_n_nom.
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Partial Public Class f_sale
    Inherits System.Windows.Forms.Form

    Private Sub CheckButton1_CheckedChanged(sender As Object, e As EventArgs) Handles ChkB1.CheckedChanged
        ' The checkbox picture follows its state: image 0 when checked, image 1 when unchecked.
        If ChkB1.Checked Then
            ChkB1.ImageIndex = 0
        Else
            ChkB1.ImageIndex = 1
        End If
    End Sub

    Public Sub lok_b()
        Button2.Enabled = False
        fs_memo.Enabled = False
        f_hala.Enabled = False
        fs_ref.Enabled = False
        Button1.Enabled = False
        dg.Enabled = False
        stor_name.Enabled = False
        Button12.Enabled = False
        Button14.Enabled = False
        Button15.Enabled = False
        ChkB1.Enabled = False
        k_n_nom.Enabled = False
        Button3.Enabled = False
        ' These two are inverted relative to every other control here, so they stay usable while
        ' the form is locked.
        Button6.Enabled = True
        Button5.Enabled = True
        s_kind.Enabled = False
        sapap.Enabled = False
        Button2.Enabled = False
        Button16.Enabled = False
        Button11.Enabled = False
        s_time.Enabled = False
        s_date.Enabled = False
        s_date_h.Enabled = False
        DTP1.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False
        waset.Enabled = False
        talap_id_ky.Enabled = False
        Button17.Enabled = False


    End Sub

    Public Sub unlok_b()
        Button2.Enabled = True
        fs_memo.Enabled = True
        f_hala.Enabled = True
        fs_ref.Enabled = True
        Button1.Enabled = True
        dg.Enabled = True
        stor_name.Enabled = True
        Button12.Enabled = True
        Button14.Enabled = True
        Button15.Enabled = True
        k_n_nom.Enabled = True
        Button3.Enabled = True
        Button6.Enabled = False
        Button5.Enabled = False
        s_kind.Enabled = True
        sapap.Enabled = True
        Button2.Enabled = True
        Button16.Enabled = True
        Button11.Enabled = True
        ChkB1.Enabled = True
        s_time.Enabled = True
        s_date.Enabled = True
        s_date_h.Enabled = True
        DTP1.Enabled = True
        Button8.Enabled = True
        Button9.Enabled = True
        waset.Enabled = True
        ' Unlocking leaves these two disabled, so nothing in this file ever enables talap_id_ky or
        ' Button17.
        talap_id_ky.Enabled = False
        Button17.Enabled = False

    End Sub
    Public Sub cleartxt()
        k_n_nom.Text = ""
        k_n_nom0.Text = ""
        kham01.Text = ""
        kham02.Checked = False
        ' Quantity resets to 1, not 0, so the next item defaults to a single unit; the other
        ' numeric fields reset to "0".
        countt.Text = "1"
        countt_mt.Text = "0"
        sale_p.Text = "0"
        k_name0.Text = ""
        k_khasm0.Text = "0"
        k_khasm0_c.Text = "0"
        k_unit_name0.Text = ""

        k_n_nom.Focus()
    End Sub

    Public Sub cleartxt2()
        k_n_nom.Text = ""
        k_n_nom0.Text = ""
        kham01.Text = ""
        kham02.Checked = False
        countt.Text = "1"
        countt_mt.Text = "0"
        sale_p.Text = "0"
        fs_memo.Text = ""
        k_name0.Text = ""
        k_khasm0.Text = "0"
        k_khasm0_c.Text = "0"
        s_kind.Text = ""
        k_unit_name0.Text = ""
        ' The date fields are refreshed from the clock on every full clear; s_date_h takes
        ' DateConvertModule's conversion of the same day.
        s_date.Text = Today
        s_date_h.Text = DateConvertModule.DateConvert(Today)
        s_time.EditValue = Now
        fs_ref.Text = ""
        emplo_u_nom.Text = ""
        emplo_emplo_name.Text = ""
        fs_total.Text = 0
        fs_khasm_p.Text = 0
        fs_tak.Text = 0
        fs_tak.Text = 0
        TotalAmount.Text = 0.0
        f_hala.Text = ""
        emplo_u_nom.Text = ""
        emplo_emplo_name.Text = ""
        ' Clearing SelectedItem as well as Text leaves both combo boxes with no selection.
        s_kind.SelectedItem = Nothing
        sapap.SelectedItem = Nothing
        talap_id_ky.Text = ""
        cost_center_w_s.Text = ""
        cost_center_id.Text = ""
        waset.Text = ""
        talap_id_ky.Text = ""

        k_n_nom.Focus()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Close()
        MyBase.Dispose()
        ' Error suppression starts only here, so a failure in kind_in.Close is ignored, but Close
        ' and Dispose above run unguarded.
        On Error Resume Next
        kind_in.Close()
    End Sub

End Class
