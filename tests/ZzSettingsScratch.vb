Public Class ZzSettingsScratch
    <Fact>
    Public Sub Scratch()
        Session.SignIn()
        Dim r As String = Ui.Run(Function()
                       LorbeVik.My.MyProject.Forms.mainform.Show()
                       GlobalVariables.g_mainform = LorbeVik.My.MyProject.Forms.mainform
                       LorbeVik.My.MyProject.Forms.mainform.m_props.PerformClick()
                       Dim p As props = LorbeVik.My.MyProject.Forms.props
                       Dim uc As userscontrol = LorbeVik.My.MyProject.Forms.userscontrol
                       uc.U_username.Text = "zz" & Now.Ticks
                       uc.U_password.Text = "p"
                       uc.u_level.Text = "مستخدم"
                       Dim s As String = "level=" & uc.u_level.Text & " flag=" & (uc.flag_check("u_a06") IsNot Nothing)
                       AddHandler uc.Shown, Sub()
                                                s &= " shown"
                                                uc.Button17.PerformClick()
                                            End Sub
                       p.Button11.PerformClick()
                       s &= " res=" & uc.DialogResult
                       Return s
                   End Function)
        Throw New Exception(r & " || " & Ui.TakeShown())
    End Sub
End Class
