Namespace My

    'The settings' events (the designer's "View Code" file).
    Partial Friend NotInheritable Class MySettings

        'Mono saves a user setting that was never assigned in this run as an empty value (and nothing at all when
        'the program's .config declares the section); assigning each one before the save keeps its value.
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each p As System.Configuration.SettingsProperty In Me.Properties
                If p.Attributes.ContainsKey(GetType(System.Configuration.UserScopedSettingAttribute)) Then Me(p.Name) = Me(p.Name)
            Next
        End Sub
    End Class
End Namespace
