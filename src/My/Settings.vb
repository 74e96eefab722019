Namespace My
    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono's settings provider saves a setting that was never assigned as an empty value, so that
        ''' a Save would wipe the defaults (the FX database's connection string among them); each
        ''' value is assigned its own value first so that it is saved as it is.
        ''' </summary>
        Public Overrides Sub Save()
            For Each setting As Global.System.Configuration.SettingsProperty In Me.Properties
                Me(setting.Name) = Me(setting.Name)
            Next
            MyBase.Save()
        End Sub
    End Class
End Namespace
