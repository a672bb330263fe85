<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutBox1
    Inherits System.Windows.Forms.Form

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
        Me.Produit_lbl = New System.Windows.Forms.Label()
        Me.Version_lbl = New System.Windows.Forms.Label()
        Me.Copyright_lbl = New System.Windows.Forms.Label()
        Me.Societe_lbl = New System.Windows.Forms.Label()
        Me.Description_txt = New System.Windows.Forms.TextBox()
        Me.OK_btn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Produit_lbl
        '
        Me.Produit_lbl.AutoSize = True
        Me.Produit_lbl.Location = New System.Drawing.Point(15, 15)
        Me.Produit_lbl.Name = "Produit_lbl"
        Me.Produit_lbl.TabIndex = 0
        '
        'Version_lbl
        '
        Me.Version_lbl.AutoSize = True
        Me.Version_lbl.Location = New System.Drawing.Point(15, 40)
        Me.Version_lbl.Name = "Version_lbl"
        Me.Version_lbl.TabIndex = 1
        '
        'Copyright_lbl
        '
        Me.Copyright_lbl.AutoSize = True
        Me.Copyright_lbl.Location = New System.Drawing.Point(15, 65)
        Me.Copyright_lbl.Name = "Copyright_lbl"
        Me.Copyright_lbl.TabIndex = 2
        '
        'Societe_lbl
        '
        Me.Societe_lbl.AutoSize = True
        Me.Societe_lbl.Location = New System.Drawing.Point(15, 90)
        Me.Societe_lbl.Name = "Societe_lbl"
        Me.Societe_lbl.TabIndex = 3
        '
        'Description_txt
        '
        Me.Description_txt.Location = New System.Drawing.Point(15, 120)
        Me.Description_txt.Multiline = True
        Me.Description_txt.Name = "Description_txt"
        Me.Description_txt.ReadOnly = True
        Me.Description_txt.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Description_txt.Size = New System.Drawing.Size(370, 90)
        Me.Description_txt.TabIndex = 4
        Me.Description_txt.TabStop = False
        '
        'OK_btn
        '
        Me.OK_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OK_btn.Location = New System.Drawing.Point(310, 220)
        Me.OK_btn.Name = "OK_btn"
        Me.OK_btn.Size = New System.Drawing.Size(75, 25)
        Me.OK_btn.TabIndex = 0
        Me.OK_btn.Text = "&OK"
        '
        'AboutBox1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.OK_btn
        Me.ClientSize = New System.Drawing.Size(400, 258)
        Me.Controls.Add(Me.OK_btn)
        Me.Controls.Add(Me.Description_txt)
        Me.Controls.Add(Me.Societe_lbl)
        Me.Controls.Add(Me.Copyright_lbl)
        Me.Controls.Add(Me.Version_lbl)
        Me.Controls.Add(Me.Produit_lbl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutBox1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "A propos"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Produit_lbl As System.Windows.Forms.Label
    Friend WithEvents Version_lbl As System.Windows.Forms.Label
    Friend WithEvents Copyright_lbl As System.Windows.Forms.Label
    Friend WithEvents Societe_lbl As System.Windows.Forms.Label
    Friend WithEvents Description_txt As System.Windows.Forms.TextBox
    Friend WithEvents OK_btn As System.Windows.Forms.Button
End Class
