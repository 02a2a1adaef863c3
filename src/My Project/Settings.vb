Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono's settings provider reads no connectionStrings section, so the connection string of
        ' the config file is taken from there when the settings load.
        Private Sub MySettings_SettingsLoaded(ByVal sender As Object, ByVal e As Global.System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            Dim connection As Global.System.Configuration.ConnectionStringSettings = Global.System.Configuration.ConfigurationManager.ConnectionStrings("MAS500wcf.My.MySettings.wisecoproduction_appConnectionString")
            If connection IsNot Nothing Then Me("wisecoproduction_appConnectionString") = connection.ConnectionString
        End Sub

    End Class

End Namespace
