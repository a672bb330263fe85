<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoginForm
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Utilisateur_txt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MotDePasse_txt = New System.Windows.Forms.TextBox()
        Me.Ok_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Quitter_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Connexion_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Utilisateur"
        '
        'Utilisateur_txt
        '
        Me.Utilisateur_txt.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Utilisateur_txt.Location = New System.Drawing.Point(110, 16)
        Me.Utilisateur_txt.Name = "Utilisateur_txt"
        Me.Utilisateur_txt.Size = New System.Drawing.Size(220, 27)
        Me.Utilisateur_txt.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Mot de passe"
        '
        'MotDePasse_txt
        '
        Me.MotDePasse_txt.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotDePasse_txt.Location = New System.Drawing.Point(110, 56)
        Me.MotDePasse_txt.Name = "MotDePasse_txt"
        Me.MotDePasse_txt.Size = New System.Drawing.Size(220, 27)
        Me.MotDePasse_txt.TabIndex = 3
        Me.MotDePasse_txt.UseSystemPasswordChar = True
        '
        'Ok_btn
        '
        Me.Ok_btn.Location = New System.Drawing.Point(110, 100)
        Me.Ok_btn.Name = "Ok_btn"
        Me.Ok_btn.Size = New System.Drawing.Size(105, 30)
        Me.Ok_btn.TabIndex = 4
        Me.Ok_btn.Text = "Connexion"
        '
        'Quitter_btn
        '
        Me.Quitter_btn.Location = New System.Drawing.Point(225, 100)
        Me.Quitter_btn.Name = "Quitter_btn"
        Me.Quitter_btn.Size = New System.Drawing.Size(105, 30)
        Me.Quitter_btn.TabIndex = 5
        Me.Quitter_btn.Text = "Quitter"
        '
        'Connexion_btn
        '
        Me.Connexion_btn.Location = New System.Drawing.Point(20, 145)
        Me.Connexion_btn.Name = "Connexion_btn"
        Me.Connexion_btn.Size = New System.Drawing.Size(310, 25)
        Me.Connexion_btn.TabIndex = 6
        Me.Connexion_btn.Text = "Paramètres de connexion"
        '
        'LoginForm
        '
        Me.AcceptButton = Me.Ok_btn
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(350, 185)
        Me.ControlBox = False
        Me.Controls.Add(Me.Connexion_btn)
        Me.Controls.Add(Me.Quitter_btn)
        Me.Controls.Add(Me.Ok_btn)
        Me.Controls.Add(Me.MotDePasse_txt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Utilisateur_txt)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "LoginForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Connexion"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Utilisateur_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MotDePasse_txt As System.Windows.Forms.TextBox
    Friend WithEvents Ok_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Quitter_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Connexion_btn As DevExpress.XtraEditors.SimpleButton
End Class
