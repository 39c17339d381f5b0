''' <summary>The start: the sign-in, then the main window and its menu.</summary>
Public Class StartTests

    <Fact>
    Public Sub SignIn_admits_the_administrator_and_opens_the_session()
        Dim f As sign_in = Session.TrySignIn("admin", "admin")
        Assert.Equal(DialogResult.OK, f.DialogResult)
        Assert.Equal("admin", LorbeVik.My.MySettings.Default.user_in)
        Assert.Equal("مدير", GlobalVariables.u_level)
        Assert.True(GlobalVariables.u_c02)
        Assert.Equal(Date.Today.Year, GlobalVariables.curnt_year)
    End Sub

    <Fact>
    Public Sub SignIn_refuses_a_wrong_password_and_an_empty_name()
        Ui.TakeShown()
        Dim f As sign_in = Session.TrySignIn("admin", "wrong")
        Assert.NotEqual(DialogResult.OK, f.DialogResult)
        Assert.Contains("كلمة المرور غير صحيحة", Ui.TakeShown())
        f = Session.TrySignIn("", "admin")
        Assert.NotEqual(DialogResult.OK, f.DialogResult)
        Assert.Contains("اسم المستخدم", Ui.TakeShown())
    End Sub

    <Fact>
    Public Sub MainWindow_menu_opens_each_screen_as_its_child()
        Session.SignIn()
        Dim failed As New List(Of String)
        Ui.Run(Sub()
                   Dim main As New mainform
                   GlobalVariables.g_mainform = main
                   main.Show()
                   Assert.True(main.IsMdiContainer)
                   Dim entries = main.MenuStrip1.Items.OfType(Of ToolStripMenuItem)().SelectMany(Function(g) g.DropDownItems.OfType(Of ToolStripMenuItem)()).ToList()
                   For Each entry As ToolStripMenuItem In entries
                           Try
                               entry.PerformClick()
                               Dim opened As Form = main.ActiveMdiChild
                               If opened Is Nothing OrElse opened.IsDisposed Then failed.Add(entry.Name) Else opened.Dispose()
                           Catch ex As Exception
                               failed.Add(entry.Name & ": " & ex.Message)
                           End Try
                   Next
                   main.Dispose()
               End Sub)
        Assert.Empty(failed)
    End Sub
End Class
