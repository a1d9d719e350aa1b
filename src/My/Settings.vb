Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono's settings provider saves a setting that is still at its default value as an empty
        ' value. Giving every property value its own assignment makes Save keep the default.
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As System.Configuration.SettingsPropertyValue In PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub
    End Class
End Namespace
