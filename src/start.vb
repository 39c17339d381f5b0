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
        If sign_in.ShowDialog() <> DialogResult.OK Then Exit Sub
        g_mainform = mainform
        Application.Run(g_mainform)
    End Sub

End Module
