<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CouleurForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CouleurForm))
        Dim LibelleLabel As System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LibelleTextBoxX = New System.Windows.Forms.TextBox()
        Me.Sortir_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Enregistrer_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Old_couleur_txt = New System.Windows.Forms.TextBox()
        LibelleLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LibelleLabel
        '
        LibelleLabel.AutoSize = True
        LibelleLabel.Location = New System.Drawing.Point(6, 17)
        LibelleLabel.Name = "LibelleLabel"
        LibelleLabel.Size = New System.Drawing.Size(48, 13)
        LibelleLabel.TabIndex = 1
        LibelleLabel.Text = "Couleur:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(LibelleLabel)
        Me.GroupBox1.Controls.Add(Me.LibelleTextBoxX)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(374, 50)
        Me.GroupBox1.TabIndex = 43
        Me.GroupBox1.TabStop = False
        '
        'LibelleTextBoxX
        '
        Me.LibelleTextBoxX.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LibelleTextBoxX.Location = New System.Drawing.Point(60, 14)
        Me.LibelleTextBoxX.Name = "LibelleTextBoxX"
        Me.LibelleTextBoxX.Size = New System.Drawing.Size(288, 27)
        Me.LibelleTextBoxX.TabIndex = 0
        Me.LibelleTextBoxX.Tag = "COULEUR"
        '
        'Sortir_btn
        '
        Me.Sortir_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Sortir_btn.AllowFocus = False
        Me.Sortir_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Sortir_btn.Image = CType(resources.GetObject("Sortir_btn.Image"), System.Drawing.Image)
        Me.Sortir_btn.Location = New System.Drawing.Point(294, 80)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(99, 32)
        Me.Sortir_btn.TabIndex = 42
        Me.Sortir_btn.TabStop = False
        Me.Sortir_btn.Text = "Annuler"
        '
        'Enregistrer_btn
        '
        Me.Enregistrer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Enregistrer_btn.AllowFocus = False
        Me.Enregistrer_btn.Image = CType(resources.GetObject("Enregistrer_btn.Image"), System.Drawing.Image)
        Me.Enregistrer_btn.Location = New System.Drawing.Point(189, 80)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(99, 32)
        Me.Enregistrer_btn.TabIndex = 41
        Me.Enregistrer_btn.TabStop = False
        Me.Enregistrer_btn.Text = "OK"
        '
        'Old_couleur_txt
        '
        Me.Old_couleur_txt.Location = New System.Drawing.Point(28, 91)
        Me.Old_couleur_txt.Name = "Old_couleur_txt"
        Me.Old_couleur_txt.Size = New System.Drawing.Size(100, 21)
        Me.Old_couleur_txt.TabIndex = 44
        Me.Old_couleur_txt.Visible = False
        '
        'CouleurForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(413, 135)
        Me.Controls.Add(Me.Old_couleur_txt)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Sortir_btn)
        Me.Controls.Add(Me.Enregistrer_btn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CouleurForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Couleur de produit"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LibelleTextBoxX As System.Windows.Forms.TextBox
    Friend WithEvents Sortir_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Enregistrer_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Old_couleur_txt As System.Windows.Forms.TextBox
End Class
