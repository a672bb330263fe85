Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Replaces a setting's value for this user; Save keeps it for the next start.
        ''' </summary>
        Public Sub SetUserOverride(ByVal name As String, ByVal value As String)
            Me(name) = value
        End Sub
    End Class
End Namespace
