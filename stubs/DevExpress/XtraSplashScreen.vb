' Stands in for DevExpress.XtraSplashScreen and DevExpress.XtraWaitForm: plain forms and panels.
Namespace DevExpress.XtraSplashScreen
    Public Class SplashScreen
        Inherits Form

        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            StartPosition = FormStartPosition.CenterScreen
        End Sub

        Public Property ActiveGlowColor As Color

        ''' <summary>Receives commands sent to the splash screen; the base screen has none.</summary>
        Public Overridable Sub ProcessCommand(cmd As [Enum], arg As Object)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraWaitForm
    ''' <summary>A caption over a running marquee bar.</summary>
    Public Class ProgressPanel
        Inherits Panel
        Private ReadOnly caption As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleLeft}

        Public Sub New()
            Appearance = New Utils.AppearanceObject(Me)
            Controls.Add(caption)
            Controls.Add(New ProgressBar With {.Dock = DockStyle.Bottom, .Style = ProgressBarStyle.Marquee, .Height = 12})
        End Sub

        Public ReadOnly Property Appearance As Utils.AppearanceObject

        Public Overrides Property Text As String
            Get
                Return caption.Text
            End Get
            Set(value As String)
                caption.Text = value
            End Set
        End Property
    End Class
End Namespace
