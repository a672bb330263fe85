<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Liste_Reception
    Inherits ListeAchats

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Liste_Reception
        '
        Me.Name = "Liste_Reception"
        Me.Text = "Liste des réceptions"
        Me.ResumeLayout(False)

    End Sub
End Class
