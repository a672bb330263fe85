Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Replaces a setting's value for this user; Save keeps it for the next start.
        ''' </summary>
        Public Sub SetUserOverride(ByVal name As String, ByVal value As String)
            Me(name) = value
        End Sub

        ' Mono saves a setting that was not set in this run as an empty value: each is set to itself first.
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.SettingsSaving
            For Each p As System.Configuration.SettingsProperty In Properties
                Me(p.Name) = Me(p.Name)
            Next
        End Sub
    End Class
End Namespace
