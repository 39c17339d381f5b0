' Controls the editing state of a data-entry form and resets its fields. lok_b and unlok_b are
' exact mirrors over the same controls: most inputs and buttons are disabled while Button5 and
' Button6 are enabled, or the reverse. cleartxt clears only the item-entry fields, while cleartxt2
' also resets the header fields, totals and dates. Both clear routines end by focusing k_n_nom so
' entry starts again there.
Partial Public Class f_talab
    Inherits System.Windows.Forms.Form

    Private Sub CheckButton1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ChkB1.CheckedChanged
        ' The image index follows the check state: 0 when checked and 1 when unchecked, so the
        ' picture always matches the toggle.
        If ChkB1.Checked Then
            ChkB1.ImageIndex = 0
        Else
            ChkB1.ImageIndex = 1

        End If


    End Sub
    ''' <summary>
    ''' Puts the form in read-only mode; unlok_b must set the same controls back, or some would stay
    ''' locked.
    ''' </summary>
    Sub lok_b()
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
        ' Button6 and Button5 are the only controls enabled here, the reverse of every other
        ' control in this list.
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

    End Sub
    Sub unlok_b()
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
    End Sub
    ''' <summary>
    ''' Resets the current item line but keeps the header fields, such as memo, kind, dates and
    ''' reference.
    ''' </summary>
    Sub cleartxt()
        k_n_nom.Text = ""
        k_n_nom0.Text = ""
        kham01.Text = ""
        kham02.Checked = False

        ' Quantity resets to 1 and the price and discount fields to 0, so a new line starts with
        ' valid numbers.
        countt.Text = "1"
        sale_p.Text = "0"
        k_name0.Text = ""
        k_khasm0.Text = "0"
        k_khasm0_c.Text = "0"
        k_unit_name0.Text = ""
        k_n_nom.Focus()
    End Sub
    Sub cleartxt2()
        k_n_nom.Text = ""
        k_n_nom0.Text = ""
        kham01.Text = ""
        kham02.Checked = False
        countt.Text = "1"
        sale_p.Text = "0"
        fs_memo.Text = ""
        k_name0.Text = ""
        k_khasm0.Text = "0"
        k_khasm0_c.Text = "0"
        s_kind.Text = ""
        k_unit_name0.Text = ""
        ' Both date fields come from the same Date.Today, with the second converted through
        ' DateConvertModule, so they show the same day.
        s_date.Text = Date.Today
        s_date_h.Text = DateConvertModule.DateConvert(Date.Today)
        s_time.EditValue = Date.Now
        fs_ref.Text = ""
        emplo_u_nom.Text = ""
        emplo_emplo_name.Text = ""
        fs_total.Text = 0
        fs_khasm_p.Text = 0
        fs_tak.Text = 0
        fs_tak.Text = 0
        TotalAmount.Text = 0
        f_hala.Text = ""
        emplo_u_nom.Text = ""
        emplo_emplo_name.Text = ""
        s_kind.SelectedItem = Nothing
        sapap.SelectedItem = Nothing
        talap_id_ky.Text = ""
        cost_center_w_s.Text = ""
        cost_center_id.Text = ""
        waset.Text = ""
        k_n_nom.Focus()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
        Dispose()
        ' Errors are suppressed only from this point, so a failure in kind_in.Close is ignored but
        ' one in Close or Dispose is not.
        On Error Resume Next
        kind_in.Close()
    End Sub

End Class
