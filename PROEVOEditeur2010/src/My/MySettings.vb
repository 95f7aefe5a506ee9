Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Every value is assigned again before it is written. Mono's settings provider writes a value
        ''' that was never read (a default) as empty, and a StringCollection changed in place (the
        ''' profiles) not at all, unless it is assigned; .NET Framework writes both as they stand.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As System.Configuration.SettingsPropertyValue In PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub

    End Class

End Namespace
