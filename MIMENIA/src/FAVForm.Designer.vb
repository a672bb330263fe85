<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FAVForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim IDLabel As System.Windows.Forms.Label
        Dim FamilleLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FAVForm))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.FAVID_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PROD_LIBELLE_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Enregistrer_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Sortir_btn = New DevComponents.DotNetBar.ButtonX()
        IDLabel = New System.Windows.Forms.Label()
        FamilleLabel = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(19, 49)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(41, 13)
        IDLabel.TabIndex = 1
        IDLabel.Text = "FAVID:"
        IDLabel.Visible = False
        '
        'FamilleLabel
        '
        FamilleLabel.AutoSize = True
        FamilleLabel.Location = New System.Drawing.Point(15, 24)
        FamilleLabel.Name = "FamilleLabel"
        FamilleLabel.Size = New System.Drawing.Size(40, 13)
        FamilleLabel.TabIndex = 5
        FamilleLabel.Text = "Libellé:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(IDLabel)
        Me.GroupBox2.Controls.Add(Me.FAVID_txt)
        Me.GroupBox2.Controls.Add(Me.PROD_LIBELLE_txt)
        Me.GroupBox2.Controls.Add(FamilleLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(452, 86)
        Me.GroupBox2.TabIndex = 68
        Me.GroupBox2.TabStop = False
        '
        'FAVID_txt
        '
        Me.FAVID_txt.Border.Class = "TextBoxBorder"
        Me.FAVID_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FAVID_txt.ButtonCustom.Tooltip = ""
        Me.FAVID_txt.ButtonCustom2.Tooltip = ""
        Me.FAVID_txt.Location = New System.Drawing.Point(64, 47)
        Me.FAVID_txt.Name = "FAVID_txt"
        Me.FAVID_txt.PreventEnterBeep = True
        Me.FAVID_txt.Size = New System.Drawing.Size(100, 21)
        Me.FAVID_txt.TabIndex = 2
        Me.FAVID_txt.Tag = ""
        Me.FAVID_txt.Visible = False
        '
        'PROD_LIBELLE_txt
        '
        Me.PROD_LIBELLE_txt.Border.Class = "TextBoxBorder"
        Me.PROD_LIBELLE_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PROD_LIBELLE_txt.ButtonCustom.Tooltip = ""
        Me.PROD_LIBELLE_txt.ButtonCustom2.Tooltip = ""
        Me.PROD_LIBELLE_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_LIBELLE_txt.Location = New System.Drawing.Point(64, 20)
        Me.PROD_LIBELLE_txt.Name = "PROD_LIBELLE_txt"
        Me.PROD_LIBELLE_txt.Size = New System.Drawing.Size(379, 21)
        Me.PROD_LIBELLE_txt.TabIndex = 6
        Me.PROD_LIBELLE_txt.Tag = ""
        '
        'Enregistrer_btn
        '
        Me.Enregistrer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Enregistrer_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Enregistrer_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enregistrer_btn.Image = CType(resources.GetObject("Enregistrer_btn.Image"), System.Drawing.Image)
        Me.Enregistrer_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.Enregistrer_btn.Location = New System.Drawing.Point(369, 104)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(83, 35)
        Me.Enregistrer_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Enregistrer_btn.TabIndex = 69
        Me.Enregistrer_btn.Text = "OK"
        '
        'Sortir_btn
        '
        Me.Sortir_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Sortir_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Sortir_btn.Image = CType(resources.GetObject("Sortir_btn.Image"), System.Drawing.Image)
        Me.Sortir_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.Sortir_btn.Location = New System.Drawing.Point(280, 104)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(83, 35)
        Me.Sortir_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Sortir_btn.TabIndex = 70
        Me.Sortir_btn.Text = "Quitter"
        '
        'FAVForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(473, 152)
        Me.Controls.Add(Me.Enregistrer_btn)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Sortir_btn)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FAVForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Favori"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Enregistrer_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents FAVID_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PROD_LIBELLE_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Sortir_btn As DevComponents.DotNetBar.ButtonX
End Class
