Namespace My

    'Cette classe vous permet de gérer des événements spécifiques dans la classe de paramètres.
    Partial Friend NotInheritable Class MySettings

        ' Mono saves a setting that was never read as an empty value, which would lose its default
        ' (the city, the theme...): every setting is read once before the settings are saved.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each réglage As System.Configuration.SettingsProperty In Me.Properties
                Dim valeur As Object = Me(réglage.Name)
            Next
        End Sub

    End Class

End Namespace
