<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ActivationForm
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
        Me.Serie_txt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Cle_txt = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CodeMachine_txt = New System.Windows.Forms.TextBox()
        Me.Activer_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Fermer_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Numéro de série"
        '
        'Serie_txt
        '
        Me.Serie_txt.Location = New System.Drawing.Point(130, 15)
        Me.Serie_txt.Name = "Serie_txt"
        Me.Serie_txt.Size = New System.Drawing.Size(300, 20)
        Me.Serie_txt.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Clé d'activation"
        '
        'Cle_txt
        '
        Me.Cle_txt.Location = New System.Drawing.Point(130, 45)
        Me.Cle_txt.Name = "Cle_txt"
        Me.Cle_txt.Size = New System.Drawing.Size(300, 20)
        Me.Cle_txt.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Code ordinateur"
        '
        'CodeMachine_txt
        '
        Me.CodeMachine_txt.Location = New System.Drawing.Point(130, 75)
        Me.CodeMachine_txt.Name = "CodeMachine_txt"
        Me.CodeMachine_txt.Size = New System.Drawing.Size(300, 20)
        Me.CodeMachine_txt.TabIndex = 3
        '
        'Activer_btn
        '
        Me.Activer_btn.Location = New System.Drawing.Point(210, 110)
        Me.Activer_btn.Name = "Activer_btn"
        Me.Activer_btn.Size = New System.Drawing.Size(105, 30)
        Me.Activer_btn.TabIndex = 4
        Me.Activer_btn.Text = "Activer"
        '
        'Fermer_btn
        '
        Me.Fermer_btn.Location = New System.Drawing.Point(325, 110)
        Me.Fermer_btn.Name = "Fermer_btn"
        Me.Fermer_btn.Size = New System.Drawing.Size(105, 30)
        Me.Fermer_btn.TabIndex = 5
        Me.Fermer_btn.Text = "Fermer"
        '
        'ActivationForm
        '
        Me.AcceptButton = Me.Activer_btn
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(445, 155)
        Me.Controls.Add(Me.Fermer_btn)
        Me.Controls.Add(Me.Activer_btn)
        Me.Controls.Add(Me.CodeMachine_txt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Cle_txt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Serie_txt)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ActivationForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Activation"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Serie_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Cle_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CodeMachine_txt As System.Windows.Forms.TextBox
    Friend WithEvents Activer_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Fermer_btn As DevExpress.XtraEditors.SimpleButton
End Class
