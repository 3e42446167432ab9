Namespace My

    'The SettingsSaving event is raised before the setting values are saved.
    Partial Friend NotInheritable Class MySettings

        'Mono writes a user setting still at its default as an empty value: assigning each one its own value has it written in full.
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As System.Configuration.SettingsPropertyValue In PropertyValues
                If value.Property.Attributes.ContainsKey(GetType(System.Configuration.UserScopedSettingAttribute)) Then value.PropertyValue = value.PropertyValue
            Next
        End Sub

    End Class

End Namespace
