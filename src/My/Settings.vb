Namespace My

    'This class allows you to handle specific events on the settings class:
    ' The SettingsLoaded event is raised after the setting values are loaded.
    ' The SettingsSaving event is raised before the setting values are saved.
    Partial Public NotInheritable Class MySettings

        ''' <summary>
        ''' Mono's provider hides the user settings of the .exe.config behind their defaults, and reads
        ''' no connection string from its connectionStrings: a user setting still at its default takes
        ''' the value that the .exe.config gives, and a connection string the one named after it.
        ''' </summary>
        Private Sub MySettings_SettingsLoaded(sender As Object, e As System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            For Each valor As System.Configuration.SettingsPropertyValue In Me.PropertyValues
                Dim cadena = System.Configuration.ConfigurationManager.ConnectionStrings(GetType(MySettings).FullName & "." & valor.Name)
                If cadena IsNot Nothing Then valor.PropertyValue = cadena.ConnectionString
            Next
            Dim seccion = TryCast(System.Configuration.ConfigurationManager.GetSection("userSettings/" & GetType(MySettings).FullName), System.Configuration.ClientSettingsSection)
            If seccion Is Nothing Then Return
            For Each elemento As System.Configuration.SettingElement In seccion.Settings
                Dim valor As System.Configuration.SettingsPropertyValue = Me.PropertyValues(elemento.Name)
                If valor IsNot Nothing AndAlso Object.Equals(valor.SerializedValue, valor.Property.DefaultValue) Then
                    valor.PropertyValue = System.ComponentModel.TypeDescriptor.GetConverter(valor.Property.PropertyType).ConvertFromInvariantString(elemento.Value.ValueXml.InnerText)
                End If
            Next
        End Sub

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
