Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono writes a setting that still holds its default as an empty value, which reads back as ""
        ' or 0 at the next start; assigning each value to itself makes Mono write the value itself.
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As System.Configuration.SettingsPropertyValue In PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub
    End Class
End Namespace
