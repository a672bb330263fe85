<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormEncaisserTPV
    Inherits System.Windows.Forms.Form

    Friend WithEvents Total_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents donne_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents rendu_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Solde_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents NouveauSolde_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Imprimer_Check As System.Windows.Forms.CheckBox
    Friend WithEvents Valider_btn As System.Windows.Forms.Button
    Friend WithEvents Annuler_btn As System.Windows.Forms.Button

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.Total_dbl = New DevComponents.Editors.DoubleInput()
        Me.donne_dbl = New DevComponents.Editors.DoubleInput()
        Me.rendu_dbl = New DevComponents.Editors.DoubleInput()
        Me.Solde_dbl = New DevComponents.Editors.DoubleInput()
        Me.NouveauSolde_dbl = New DevComponents.Editors.DoubleInput()
        Me.Imprimer_Check = New System.Windows.Forms.CheckBox()
        Me.Valider_btn = New System.Windows.Forms.Button()
        Me.Annuler_btn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Dim champs = {Me.Total_dbl, Me.donne_dbl, Me.rendu_dbl, Me.Solde_dbl, Me.NouveauSolde_dbl}
        Dim libelles = {"Total :", "Donné :", "Rendu :", "Ancien solde :", "Nouveau solde :"}
        For i As Integer = 0 To champs.Length - 1
            Me.Controls.Add(New System.Windows.Forms.Label() With {.Text = libelles(i), .Location = New System.Drawing.Point(12, 18 + 40 * i), .Size = New System.Drawing.Size(130, 24)})
            champs(i).Location = New System.Drawing.Point(150, 14 + 40 * i)
            champs(i).Size = New System.Drawing.Size(200, 30)
            champs(i).DisplayFormat = "# ##0.00"
            champs(i).IsInputReadOnly = champs(i) IsNot Me.donne_dbl
            champs(i).Name = {"Total_dbl", "donne_dbl", "rendu_dbl", "Solde_dbl", "NouveauSolde_dbl"}(i)
            Me.Controls.Add(champs(i))
        Next
        Me.Imprimer_Check.Text = "Imprimer le ticket"
        Me.Imprimer_Check.Location = New System.Drawing.Point(150, 214)
        Me.Imprimer_Check.Size = New System.Drawing.Size(200, 24)
        Me.Valider_btn.Text = "Valider"
        Me.Valider_btn.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Valider_btn.Location = New System.Drawing.Point(150, 250)
        Me.Valider_btn.Size = New System.Drawing.Size(95, 40)
        Me.Annuler_btn.Text = "Annuler"
        Me.Annuler_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Annuler_btn.Location = New System.Drawing.Point(255, 250)
        Me.Annuler_btn.Size = New System.Drawing.Size(95, 40)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Imprimer_Check, Me.Valider_btn, Me.Annuler_btn})
        Me.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.AcceptButton = Me.Valider_btn
        Me.CancelButton = Me.Annuler_btn
        Me.ClientSize = New System.Drawing.Size(370, 305)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Name = "FormEncaisserTPV"
        Me.Text = "Encaisser"
        Me.ResumeLayout(False)
    End Sub
End Class
