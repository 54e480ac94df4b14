Namespace My

    Partial Friend NotInheritable Class MySettings

        'Mono writes an empty value for a setting still on its declared default; handing each loaded value back to itself writes the real one.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As Global.System.Configuration.SettingsPropertyValue In Me.PropertyValues
                If value.PropertyValue IsNot Nothing Then value.PropertyValue = value.PropertyValue
            Next
        End Sub
    End Class
End Namespace
