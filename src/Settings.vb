Namespace My
    ''' <summary>
    ''' Under Mono, Save writes an empty value for every setting that still holds its default, so
    ''' the next start reads "" where Form2_Load's CBool expects "True" or "False". Assigning each
    ''' value to itself before saving has all of them written.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each wert As System.Configuration.SettingsPropertyValue In PropertyValues
                wert.PropertyValue = wert.PropertyValue
            Next
        End Sub
    End Class
End Namespace
