Namespace My

    'This class allows you to handle specific events on the settings class:
    ' The SettingsSaving event is raised before the setting values are saved.
    Partial Public NotInheritable Class MySettings

        ''' <summary>
        ''' Mono's settings provider writes an empty value for every user setting that did not change,
        ''' so each one is marked as changed before the values are saved.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each valor As System.Configuration.SettingsPropertyValue In Me.PropertyValues
                valor.PropertyValue = valor.PropertyValue
            Next
        End Sub

    End Class

End Namespace
