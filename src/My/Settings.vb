Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono writes a setting still at its default (never read, or a collection changed in place) as blank: each value
        ' is set again before the save, so it is written as it stands.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As System.Configuration.SettingsPropertyValue In PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub

    End Class

End Namespace
