' On load, refuses plain-level users who lack all three permission flags; otherwise it fills the
' store and user lists and resets the dataset. The search button refills the grid and shows its
' row count.
Partial Public Class sanad_gor
    Inherits System.Windows.Forms.Form

    Private Sub all_acounts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Denial needs the level match and all three flags False, so any one flag lets the form
        ' load.
        If (u_level = "مستخدم" And u_s01 = False And u_s05 = False And u_s17 = False) Then
            msgbox_f0("عفوا يا سيد : " + My.Settings.user_in + "  ليس لديك صلاحية")
            Exit Sub
        End If
        ' A like '%%' filter matches any non-null name.
        ComboBoxData(stor_name0, "stors", "stor_name", "stor_name like'%%'", "stor_name")
        ComboBoxData(user0, "users", "U_username", "U_username like'%%'", "U_username")
        ' Cleared after filling so that no store or user starts out selected.
        stor_name0.Text = ""
        user0.Text = ""


        ds = New DataSet
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        fill_gor_in()
        ' Read after fill_gor_in so the count reflects the refreshed grid.
        coo.Text = dg.RowCount
    End Sub
End Class
