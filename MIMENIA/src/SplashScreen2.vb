' Splash screen whose timer advances a progress bar by one each tick; when it reaches 200, it
' stops the timer, shows Principale and closes itself.
Partial Public Class SplashScreen2

#Region "#Enums"
    Public Enum SplashScreenCommand
        SomeCommandId
    End Enum
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Overrides Sub ProcessCommand(ByVal cmd As [Enum], ByVal arg As Object)
        MyBase.ProcessCommand(cmd, arg)
    End Sub

    Private Sub SplashScreen2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub LabelControl3_Click(sender As Object, e As EventArgs) Handles LabelControl3.Click

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ProgressBarX1.Value += 1

        ' An exact match on 200 is the only way out, and the timer is disabled first so no further
        ' tick runs during the handoff.
        If ProgressBarX1.Value = 200 Then
            Timer1.Enabled = False
            Principale.Show()
            Me.Close()
        End If
    End Sub

    Private Sub ProgressBarX1_Click(sender As Object, e As EventArgs) Handles ProgressBarX1.Click

    End Sub
End Class
