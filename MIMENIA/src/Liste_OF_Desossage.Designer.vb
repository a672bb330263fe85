<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Liste_OF_Desossage
    Inherits ListeAchats

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Liste_OF_Desossage
        '
        Me.Name = "Liste_OF_Desossage"
        Me.Text = "Liste des productions"
        Me.ResumeLayout(False)

    End Sub
End Class
