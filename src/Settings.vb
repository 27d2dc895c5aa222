Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono saves a setting that still holds its default as an empty value, which comes back as
        ' "" (or an empty colour) on the next start. Giving each one its own value first has it
        ' saved as it is.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each valor As System.Configuration.SettingsPropertyValue In PropertyValues
                valor.PropertyValue = valor.PropertyValue
            Next
        End Sub

    End Class

End Namespace
