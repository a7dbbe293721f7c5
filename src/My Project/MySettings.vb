Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono writes a setting that still holds its default as an empty value, so a saved string
        ''' setting reads back empty. Assigning each value before the save makes it write the value.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(sender As Object, e As CancelEventArgs) Handles MyBase.SettingsSaving
            For Each setting As Global.System.Configuration.SettingsPropertyValue In Me.PropertyValues
                setting.PropertyValue = setting.PropertyValue
            Next
        End Sub
    End Class
End Namespace
