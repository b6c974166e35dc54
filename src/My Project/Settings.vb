Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono writes a setting that was never assigned as an empty value, so a string such as
        ' MwStSaetze would come back empty. Assigning each value to itself makes Save write it.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each wert As Global.System.Configuration.SettingsPropertyValue In Me.PropertyValues
                wert.PropertyValue = wert.PropertyValue
            Next
        End Sub
    End Class
End Namespace
