''' <summary>
''' Checks a user's privilege by passing both strings to UserClass.TEST_PREVILEGES.
''' </summary>
Module ProfilesModule

    Public Function Test_Previlege(ByVal UserName As String, ByVal PREVILEGE As String) As Boolean
        Return UserClass.TEST_PREVILEGES(UserName, PREVILEGE)
    End Function
End Module
