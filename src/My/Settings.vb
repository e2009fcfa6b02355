Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Under Mono, Save writes every setting that was not assigned during the run as an empty
        ''' value, so each setting is assigned its own current value before it is written.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each setting As System.Configuration.SettingsProperty In Me.Properties
                Me(setting.Name) = Me(setting.Name)
            Next
        End Sub
    End Class
End Namespace
