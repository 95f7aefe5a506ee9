Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' The profiles (StringCollections) are changed in place. Mono's settings provider writes such
        ''' a setting again only when it is assigned, where .NET Framework does it once it is read.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As System.Configuration.SettingsPropertyValue In PropertyValues
                If TypeOf value.PropertyValue Is System.Collections.Specialized.StringCollection Then value.PropertyValue = value.PropertyValue
            Next
        End Sub

    End Class

End Namespace
