<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListeAchats
    Inherits ListeORs

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'ListeAchats
        '
        Me.Name = "ListeAchats"
        Me.Text = "Liste des achats"
        Me.ResumeLayout(False)

    End Sub
End Class
