<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SortieForm
    Inherits DevComponents.DotNetBar.OfficeForm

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
        Me.components = New System.ComponentModel.Container()
        Me.TiersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NomTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Sortir_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Enregistrer_btn = New DevComponents.DotNetBar.ButtonX()
        Dim NomLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        CType(Me.TiersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NomLabel
        '
        NomLabel.AutoSize = True
        NomLabel.Location = New System.Drawing.Point(10, 15)
        NomLabel.Name = "NomLabel"
        NomLabel.Size = New System.Drawing.Size(66, 13)
        NomLabel.TabIndex = 1
        NomLabel.Text = "Désignation:"
        '
        'TiersBindingSource
        '
        '
        'NomTextBoxX
        '
        Me.NomTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.NomTextBoxX.Border.Class = "TextBoxBorder"
        Me.NomTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NomTextBoxX.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.NomTextBoxX.ButtonCustom2.Tooltip = ""
        Me.NomTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TiersBindingSource, "nom", True))
        Me.NomTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.NomTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.NomTextBoxX.Location = New System.Drawing.Point(79, 12)
        Me.NomTextBoxX.Name = "NomTextBoxX"
        Me.NomTextBoxX.PreventEnterBeep = True
        Me.NomTextBoxX.Size = New System.Drawing.Size(299, 20)
        Me.NomTextBoxX.TabIndex = 2
        '
        'Sortir_btn
        '
        Me.Sortir_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Sortir_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Sortir_btn.Image = My.Resources.Resources._1417820028_logout_24
        Me.Sortir_btn.Location = New System.Drawing.Point(170, 50)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(101, 32)
        Me.Sortir_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Sortir_btn.TabIndex = 37
        Me.Sortir_btn.Text = "Sortir"
        '
        'Enregistrer_btn
        '
        Me.Enregistrer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Enregistrer_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.Enregistrer_btn.Image = My.Resources.Resources._1417815076_save_24
        Me.Enregistrer_btn.Location = New System.Drawing.Point(277, 50)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(101, 32)
        Me.Enregistrer_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.Enregistrer_btn.TabIndex = 36
        Me.Enregistrer_btn.Text = "Enregistrer"
        '
        'SortieForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(409, 94)
        Me.Controls.Add(Me.Sortir_btn)
        Me.Controls.Add(Me.Enregistrer_btn)
        Me.Controls.Add(NomLabel)
        Me.Controls.Add(Me.NomTextBoxX)
        Me.DoubleBuffered = True
        Me.Name = "SortieForm"
        Me.Text = "SortieForm"
        CType(Me.TiersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TiersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NomTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Sortir_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Enregistrer_btn As DevComponents.DotNetBar.ButtonX
End Class
