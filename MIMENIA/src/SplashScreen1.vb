' Splash screen form that imports the DevExpress splash screen namespace and handles its own Load
' event.
Imports DevExpress.XtraSplashScreen

Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Application.Info.Title <> "" Then
        Else
        End If
    End Sub

End Class
