<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CodeBarresSupplimentaires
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ID_Article_txt = New System.Windows.Forms.TextBox()
        Me.CodeBarreLabel = New System.Windows.Forms.Label()
        Me.CodeBarre_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Ajouter_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Supprimer_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Sortir_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.CodeBarres_DataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Panel1.SuspendLayout()
        CType(Me.CodeBarres_DataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ID_Article_txt)
        Me.Panel1.Controls.Add(Me.CodeBarreLabel)
        Me.Panel1.Controls.Add(Me.CodeBarre_txt)
        Me.Panel1.Controls.Add(Me.Ajouter_btn)
        Me.Panel1.Controls.Add(Me.Supprimer_btn)
        Me.Panel1.Controls.Add(Me.Sortir_btn)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(460, 76)
        Me.Panel1.TabIndex = 0
        '
        'ID_Article_txt
        '
        Me.ID_Article_txt.Location = New System.Drawing.Point(430, 0)
        Me.ID_Article_txt.Name = "ID_Article_txt"
        Me.ID_Article_txt.Size = New System.Drawing.Size(20, 20)
        Me.ID_Article_txt.TabIndex = 0
        Me.ID_Article_txt.Visible = False
        '
        'CodeBarreLabel
        '
        Me.CodeBarreLabel.AutoSize = True
        Me.CodeBarreLabel.Location = New System.Drawing.Point(10, 14)
        Me.CodeBarreLabel.Name = "CodeBarreLabel"
        Me.CodeBarreLabel.Text = "Code barre:"
        '
        'CodeBarre_txt
        '
        Me.CodeBarre_txt.Border.Class = "TextBoxBorder"
        Me.CodeBarre_txt.Location = New System.Drawing.Point(90, 10)
        Me.CodeBarre_txt.Name = "CodeBarre_txt"
        Me.CodeBarre_txt.Size = New System.Drawing.Size(220, 22)
        Me.CodeBarre_txt.TabIndex = 1
        '
        'Ajouter_btn
        '
        Me.Ajouter_btn.Image = Global.MIMENIA.My.Resources.Resources.additem_16x16
        Me.Ajouter_btn.Location = New System.Drawing.Point(320, 8)
        Me.Ajouter_btn.Name = "Ajouter_btn"
        Me.Ajouter_btn.Size = New System.Drawing.Size(100, 26)
        Me.Ajouter_btn.TabIndex = 2
        Me.Ajouter_btn.Text = "Ajouter"
        '
        'Supprimer_btn
        '
        Me.Supprimer_btn.Image = Global.MIMENIA.My.Resources.Resources.deletelist_16x16
        Me.Supprimer_btn.Location = New System.Drawing.Point(90, 42)
        Me.Supprimer_btn.Name = "Supprimer_btn"
        Me.Supprimer_btn.Size = New System.Drawing.Size(100, 26)
        Me.Supprimer_btn.TabIndex = 3
        Me.Supprimer_btn.Text = "Supprimer"
        '
        'Sortir_btn
        '
        Me.Sortir_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Sortir_btn.Location = New System.Drawing.Point(320, 42)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(100, 26)
        Me.Sortir_btn.TabIndex = 4
        Me.Sortir_btn.Text = "Sortir"
        '
        'CodeBarres_DataGridViewX
        '
        Me.CodeBarres_DataGridViewX.AllowUserToAddRows = False
        Me.CodeBarres_DataGridViewX.AllowUserToDeleteRows = False
        Me.CodeBarres_DataGridViewX.BackgroundColor = System.Drawing.Color.White
        Me.CodeBarres_DataGridViewX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CodeBarres_DataGridViewX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CodeBarres_DataGridViewX.Location = New System.Drawing.Point(0, 76)
        Me.CodeBarres_DataGridViewX.MultiSelect = False
        Me.CodeBarres_DataGridViewX.Name = "CodeBarres_DataGridViewX"
        Me.CodeBarres_DataGridViewX.ReadOnly = True
        Me.CodeBarres_DataGridViewX.RowHeadersWidth = 10
        Me.CodeBarres_DataGridViewX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CodeBarres_DataGridViewX.Size = New System.Drawing.Size(460, 260)
        Me.CodeBarres_DataGridViewX.TabIndex = 5
        '
        'CodeBarresSupplimentaires
        '
        Me.AcceptButton = Me.Ajouter_btn
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Sortir_btn
        Me.ClientSize = New System.Drawing.Size(460, 336)
        Me.Controls.Add(Me.CodeBarres_DataGridViewX)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CodeBarresSupplimentaires"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Codes barres supplémentaires"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CodeBarres_DataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ID_Article_txt As System.Windows.Forms.TextBox
    Friend WithEvents CodeBarreLabel As System.Windows.Forms.Label
    Friend WithEvents CodeBarre_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Ajouter_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Supprimer_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Sortir_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CodeBarres_DataGridViewX As DevComponents.DotNetBar.Controls.DataGridViewX
End Class
