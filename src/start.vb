''' <summary>
''' The program's start: the sign-in, then the MDI main window (GlobalVariables.g_mainform).
''' </summary>
Module start

    <STAThread()>
    Sub Main()
        ' The code reads and writes dates day first, on the Gregorian calendar.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        ' An error in a handler shows its message and the program goes on, as on .NET (Mono ends Application.Run).
        AddHandler Application.ThreadException, Sub(sender, e) MsgBox(e.Exception.Message, MsgBoxStyle.Critical)
        If sign_in.ShowDialog() <> DialogResult.OK Then Exit Sub
        g_mainform = mainform
        ' Mono lets an error raised while a key moves the focus (a Leave handler on Tab) escape Application.Run:
        ' it shows its message the same way and the loop goes on.
        Do
            Try
                Application.Run(g_mainform)
                Exit Do
            Catch ex As Exception
                Application.OnThreadException(ex)
            End Try
        Loop
    End Sub

End Module
