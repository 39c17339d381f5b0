' Keeps the purchase form's two date boxes in step, builds the record key for new entries,
' resolves the chosen store to its id, and exchanges extra document numbers and dates with a
' dialog. Both date handlers finish by taking s_date from DTP1 and recomputing s_date_h from it,
' so the key is built from that final pair.
Imports DevExpress.XtraReports.UI
Partial Public Class f_purch
    Inherits System.Windows.Forms.Form

    Private Sub s_date_Leave_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles s_date.Leave
        On Error Resume Next


        s_date_h.Text = DateConvert(s_date.Text)
        ' Whatever was just converted, s_date is then overwritten from DTP1, so a typed value only
        ' survives if DTP1 already holds it; with On Error Resume Next, a failing CDate leaves
        ' s_date as it was and the handler carries on.
        s_date.Text = CDate(DTP1.Text)
        s_date_h.Text = DateConvert(s_date.Text)
        If hala.Text = "new" Then
            ' The key joins fs_code, branch id, the year of s_date and the last four characters of
            ' s_date_h with hyphens, e.g. P, 3, a 2023 date and s_date_h ending 7890 give
            ' P-3-2023-7890; it is built only while hala is "new".
            id_ky.Text = fs_code.Text & "-" & c_Branch_Id & "-" & Year(s_date.Text) & "-" & Microsoft.VisualBasic.Right(s_date_h.Text, 4)
        End If
    End Sub


    Private Sub s_date_h_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles s_date_h.Leave
        On Error Resume Next
        s_date.Text = DateConvert(s_date_h.Text)
        ' Same order as the s_date handler: DTP1 replaces the converted value and s_date_h is
        ' derived again from it.
        s_date.Text = CDate(DTP1.Text)
        s_date_h.Text = DateConvert(s_date.Text)
        If hala.Text = "new" Then
            id_ky.Text = fs_code.Text & "-" & c_Branch_Id & "-" & Year(s_date.Text) & "-" & Microsoft.VisualBasic.Right(s_date_h.Text, 4)
        End If
    End Sub


    Private Sub stor_name_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles stor_name.SelectionChangeCommitted
        On Error Resume Next
        ' Single quotes are doubled so store names with apostrophes still match. If the lookup
        ' raises, stor_id is left empty.
        stor_id.Text = ""
        stor_id.Text = NZ(DLookup("stor_id", "stors", "stor_name= '" & Replace(stor_name.Text, "'", "''") & "'"))

    End Sub

    Private Sub Button18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button18.Click
        My.Forms.user21.uu.Text = My.Settings.user_in
        uu_ss = My.Settings.user_in
        ' The query for the logged-in user is stored in SQLstr_users2 before user21 is shown and
        ' t_Open_user21 is called.
        SQLstr_users2 = "SELECT * FROM users WHERE U_username='" & Replace(My.Settings.user_in, "'", "''") & "'"
        My.Forms.user21.Show()
        My.Forms.user21.t_Open_user21()
    End Sub

    Private Sub Button19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button19.Click
        My.Forms.f_edafi.amr_shera_nom.Text = amr_shera_nom.Text
        My.Forms.f_edafi.amr_shera_date.Text = amr_shera_date.Text

        My.Forms.f_edafi.shahn_nom.Text = shahn_nom.Text
        My.Forms.f_edafi.shahn_date.Text = shahn_date.Text

        My.Forms.f_edafi.moaina_nom.Text = moaina_nom.Text
        My.Forms.f_edafi.moaina_date.Text = moaina_date.Text

        My.Forms.f_edafi.esh_estlam_nom.Text = esh_estlam_nom.Text
        My.Forms.f_edafi.esh_estlam_date.Text = esh_estlam_date.Text

        ' Values are copied back only on OK; any other result keeps this form's fields unchanged.
        If My.Forms.f_edafi.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            amr_shera_nom.Text = My.Forms.f_edafi.amr_shera_nom.Text
            amr_shera_date.Text = My.Forms.f_edafi.amr_shera_date.Text

            shahn_nom.Text = My.Forms.f_edafi.shahn_nom.Text
            shahn_date.Text = My.Forms.f_edafi.shahn_date.Text

            moaina_nom.Text = My.Forms.f_edafi.moaina_nom.Text
            moaina_date.Text = My.Forms.f_edafi.moaina_date.Text

            esh_estlam_nom.Text = My.Forms.f_edafi.esh_estlam_nom.Text
            esh_estlam_date.Text = My.Forms.f_edafi.esh_estlam_date.Text
        End If

    End Sub

    Private Sub Button20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' Clears the shown employee name and its paired number together.
        emplo_emplo_name.Text = ""
        emplo_u_nom.Text = ""
    End Sub

    Private Sub Button22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button22.Click
        cost_center_w_s.Text = ""
        cost_center_id.Text = ""
    End Sub

    Private Sub Button21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' Clears the account code and its name as a pair.
        ac_code0.Text = ""
        ac_name0.Text = ""
    End Sub

End Class
