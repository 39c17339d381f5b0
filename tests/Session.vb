''' <summary>Signs in through the program's own sign-in form, as a person does at the start.</summary>
Public Module Session

    ''' <summary>Fills the sign-in form and presses its button; returns the form (DialogResult OK on success).</summary>
    Public Function TrySignIn(name As String, password As String) As sign_in
        Return Ui.Run(Function()
                          Dim f As New sign_in
                          f.Show()
                          f.u_name.Text = name
                          f.u_pass.Text = password
                          f.Button1.PerformClick()
                          Return f
                      End Function)
    End Function

    ''' <summary>Signs in as the administrator that a new installation ships.</summary>
    Public Sub SignIn()
        Dim f As sign_in = TrySignIn("admin", "admin")
        If f.DialogResult <> DialogResult.OK Then Throw New Exception("sign-in refused: " & Ui.TakeShown())
    End Sub
End Module
