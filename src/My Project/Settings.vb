Namespace My

    ' Handles the events of the settings class: SettingsLoaded is raised after the setting values are loaded.
    Partial Friend NotInheritable Class MySettings

        ' The connection string is kept in connectionStrings of the config (LorbeVik.exe.config), where .NET reads
        ' it; Mono's settings provider reads only applicationSettings and userSettings, so it is taken from there.
        Private Sub MySettings_SettingsLoaded(sender As Object, e As Global.System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            Dim c As Global.System.Configuration.ConnectionStringSettings = Global.System.Configuration.ConfigurationManager.ConnectionStrings("LorbeVik.My.MySettings.stor1ConnectionString")
            If c IsNot Nothing Then Me("stor1ConnectionString") = c.ConnectionString
        End Sub
    End Class
End Namespace
