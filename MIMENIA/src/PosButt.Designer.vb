Namespace Global.Pos_Butt
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
    Partial Class PosButt
        Inherits System.Windows.Forms.UserControl

        Private Sub InitializeComponent()
            Me.SuspendLayout()
            Me.DoubleBuffered = True
            Me.Name = "PosButt"
            Me.Size = New System.Drawing.Size(100, 100)
            Me.ResumeLayout(False)
        End Sub

        Public Sub New()
            InitializeComponent()
        End Sub
    End Class
End Namespace
