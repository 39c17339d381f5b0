' Prepares the sale form on load: it clears mizan_vr, collapses the second split panel, fills the
' stor_name, f_hala and s_kind combo boxes from database tables, and focuses k_n_nom. It then
' shows or hides grid columns and controls from shared flag values, most of them held as the
' strings "True" and "False".
Partial Public Class f_sale
    Inherits System.Windows.Forms.Form

    Private Sub f_sale_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        mizan_vr = False

        Split1.Panel2Collapsed = True

        ComboBoxData(stor_name, "stors", "stor_name", "stor_name like'%%'", "stor_name")
        ComboBoxData_non3(f_hala, "f_sale", "f_hala", "f_hala")

        ComboBoxData_non4(s_kind, "aspap", "main_sap", "kind ='صرف'", "main_sap")

        k_n_nom.Focus()


        ' From here to the end, any runtime error, such as an unreadable logo file or an unknown
        ' grid column name, is skipped and the next line runs.
        On Error Resume Next
        ' The image path comes from the logo field of prop; if loading fails, Pic1 keeps its
        ' current image.
        Pic1.Image = Image.FromFile(DLookup2("logo", "prop"))


        ' Each string flag is tested only against "True" and "False", so any other value leaves
        ' the designer visibility unchanged.
        If u_v_f1 = "True" Then
            dg.Columns("sf_k_unit_name").Visible = True
        ElseIf u_v_f1 = "False" Then
            dg.Columns("sf_k_unit_name").Visible = False
        End If

        If u_v_f2 = "True" Then
            dg.Columns("model").Visible = True
        ElseIf u_v_f2 = "False" Then
            dg.Columns("model").Visible = False
        End If

        ' sf_raseed is hidden whatever the flags hold.
        dg.Columns("sf_raseed").Visible = False

        If u_v_f6 = "True" Then
            dg.Columns("serials").Visible = True
        ElseIf u_v_f6 = "False" Then
            dg.Columns("serials").Visible = False
        End If

        If u_v_f7 = "True" Then
            dg.Columns("shohna").Visible = True
        ElseIf u_v_f7 = "False" Then
            dg.Columns("shohna").Visible = False
        End If

        If u_v_f_hala = "True" Then
            f_hala.Visible = True
            Label17.Visible = True
        ElseIf u_v_f_hala = "False" Then
            f_hala.Visible = False
            Label17.Visible = False
        End If


        ' Any value other than "True" unchecks ChkB1.
        If v_chk8 = "True" Then
            ChkB1.Checked = True
        Else
            ChkB1.Checked = False
        End If

        If u_v_f_hala = "True" Then
            f_hala.Visible = True
            Label17.Visible = True
        ElseIf u_v_f_hala = "False" Then
            f_hala.Visible = False
            Label17.Visible = False
        End If

        If view_user2 = "True" Then
            Button7.Visible = True
        ElseIf view_user2 = "False" Then
            Button7.Visible = False
        End If

        If u_v_image = "True" Then
            Picx2.Visible = True
        ElseIf u_v_image = "False" Then
            Picx2.Visible = False
        End If

        ' Anything but Boolean True hides both sf_sale and sf_b_total.
        If u_v_takdery = True Then
            dg.Columns("sf_sale").Visible = True
            dg.Columns("sf_b_total").Visible = True
        Else
            dg.Columns("sf_sale").Visible = False
            dg.Columns("sf_b_total").Visible = False
        End If

        ' The matlop column and countt_mt are switched together, so they are shown and enabled as
        ' a pair.
        If u_v_matlop = True Then
            dg.Columns("matlop").Visible = True
            countt_mt.Enabled = True
        Else
            dg.Columns("matlop").Visible = False
            countt_mt.Enabled = False
        End If
    End Sub
End Class
