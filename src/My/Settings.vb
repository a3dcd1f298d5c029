Namespace My

    'This class allows you to handle specific events on the settings class:
    ' The SettingsSaving event is raised before the setting values are saved.
    Partial Friend NotInheritable Class MySettings

        ' Mono writes a setting that still holds its default as an empty value, which reads back as "" or
        ' Color.Empty. Setting each value to itself makes it write the real value.
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each setting As System.Configuration.SettingsPropertyValue In PropertyValues
                setting.PropertyValue = setting.PropertyValue
            Next
        End Sub
    End Class
End Namespace
