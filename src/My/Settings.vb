Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono's settings file provider writes a value that was read but never set as empty text, which
        ' then replaces its default at the next start. Setting each value before the save keeps it.
        Private Sub MySettings_SettingsSaving(sender As Object, e As Global.System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As Global.System.Configuration.SettingsPropertyValue In PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub
    End Class

End Namespace
