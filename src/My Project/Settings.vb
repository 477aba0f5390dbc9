Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono writes a setting that still holds its default as an empty value, which comes back
        ''' empty at the next start (BackCLR as no colour, style as 0). Each setting is given its own
        ''' value before a save, so that the value itself is written.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each setting As System.Configuration.SettingsProperty In Properties
                Me(setting.Name) = Me(setting.Name)
            Next
        End Sub
    End Class
End Namespace
