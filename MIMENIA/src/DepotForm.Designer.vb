<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DepotForm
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
        Dim Codelbl As System.Windows.Forms.Label
        Dim LibelleLabel As System.Windows.Forms.Label
        Dim IDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DepotForm))
        Me.DEPCODE_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DEPINTITULE_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.IDTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DEPISBLOQUE_check = New System.Windows.Forms.CheckBox()
        Me.DEPISACTIF_check = New System.Windows.Forms.CheckBox()
        Me.DEPISPRINCIPAL_check = New System.Windows.Forms.CheckBox()
        Me.Sortir_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Enregistrer_btn = New DevComponents.DotNetBar.ButtonX()
        Codelbl = New System.Windows.Forms.Label()
        LibelleLabel = New System.Windows.Forms.Label()
        IDLabel = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Codelbl
        '
        Codelbl.AutoSize = True
        Codelbl.Location = New System.Drawing.Point(61, 78)
        Codelbl.Name = "Codelbl"
        Codelbl.Size = New System.Drawing.Size(36, 13)
        Codelbl.TabIndex = 3
        Codelbl.Text = "Code:"
        '
        'LibelleLabel
        '
        LibelleLabel.AutoSize = True
        LibelleLabel.Location = New System.Drawing.Point(30, 51)
        LibelleLabel.Name = "LibelleLabel"
        LibelleLabel.Size = New System.Drawing.Size(67, 13)
        LibelleLabel.TabIndex = 7
        LibelleLabel.Text = "Désignation:"
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(311, 200)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(22, 13)
        IDLabel.TabIndex = 1
        IDLabel.Text = "ID:"
        IDLabel.Visible = False
        '
        'DEPCODE_txt
        '
        '
        '
        '
        Me.DEPCODE_txt.Border.Class = "TextBoxBorder"
        Me.DEPCODE_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DEPCODE_txt.ButtonCustom.Tooltip = ""
        Me.DEPCODE_txt.ButtonCustom2.Tooltip = ""
        Me.DEPCODE_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DEPCODE_txt.Location = New System.Drawing.Point(101, 74)
        Me.DEPCODE_txt.Name = "DEPCODE_txt"
        Me.DEPCODE_txt.PreventEnterBeep = True
        Me.DEPCODE_txt.Size = New System.Drawing.Size(113, 21)
        Me.DEPCODE_txt.TabIndex = 4
        Me.DEPCODE_txt.Tag = "DEPCODE"
        '
        'DEPINTITULE_txt
        '
        '
        '
        '
        Me.DEPINTITULE_txt.Border.Class = "TextBoxBorder"
        Me.DEPINTITULE_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DEPINTITULE_txt.ButtonCustom.Tooltip = ""
        Me.DEPINTITULE_txt.ButtonCustom2.Tooltip = ""
        Me.DEPINTITULE_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DEPINTITULE_txt.Location = New System.Drawing.Point(101, 47)
        Me.DEPINTITULE_txt.Name = "DEPINTITULE_txt"
        Me.DEPINTITULE_txt.PreventEnterBeep = True
        Me.DEPINTITULE_txt.Size = New System.Drawing.Size(311, 21)
        Me.DEPINTITULE_txt.TabIndex = 8
        Me.DEPINTITULE_txt.Tag = "DEPINTITULE"
        '
        'IDTextBoxX
        '
        '
        '
        '
        Me.IDTextBoxX.Border.Class = "TextBoxBorder"
        Me.IDTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IDTextBoxX.ButtonCustom.Tooltip = ""
        Me.IDTextBoxX.ButtonCustom2.Tooltip = ""
        Me.IDTextBoxX.Location = New System.Drawing.Point(339, 196)
        Me.IDTextBoxX.Name = "IDTextBoxX"
        Me.IDTextBoxX.PreventEnterBeep = True
        Me.IDTextBoxX.Size = New System.Drawing.Size(100, 21)
        Me.IDTextBoxX.TabIndex = 2
        Me.IDTextBoxX.Tag = "ID"
        Me.IDTextBoxX.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DEPISBLOQUE_check)
        Me.GroupBox2.Controls.Add(Me.DEPISACTIF_check)
        Me.GroupBox2.Controls.Add(Me.DEPISPRINCIPAL_check)
        Me.GroupBox2.Controls.Add(Me.DEPCODE_txt)
        Me.GroupBox2.Controls.Add(LibelleLabel)
        Me.GroupBox2.Controls.Add(Me.DEPINTITULE_txt)
        Me.GroupBox2.Controls.Add(Codelbl)
        Me.GroupBox2.Controls.Add(IDLabel)
        Me.GroupBox2.Controls.Add(Me.IDTextBoxX)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(482, 233)
        Me.GroupBox2.TabIndex = 62
        Me.GroupBox2.TabStop = False
        '
        'DEPISBLOQUE_check
        '
        Me.DEPISBLOQUE_check.AutoSize = True
        Me.DEPISBLOQUE_check.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DEPISBLOQUE_check.ForeColor = System.Drawing.Color.Black
        Me.DEPISBLOQUE_check.Location = New System.Drawing.Point(298, 101)
        Me.DEPISBLOQUE_check.Name = "DEPISBLOQUE_check"
        Me.DEPISBLOQUE_check.Size = New System.Drawing.Size(68, 18)
        Me.DEPISBLOQUE_check.TabIndex = 66
        Me.DEPISBLOQUE_check.Tag = "DEPISBLOQUE"
        Me.DEPISBLOQUE_check.Text = "Bloqué"
        Me.DEPISBLOQUE_check.UseVisualStyleBackColor = True
        '
        'DEPISACTIF_check
        '
        Me.DEPISACTIF_check.AutoSize = True
        Me.DEPISACTIF_check.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DEPISACTIF_check.ForeColor = System.Drawing.Color.Black
        Me.DEPISACTIF_check.Location = New System.Drawing.Point(211, 101)
        Me.DEPISACTIF_check.Name = "DEPISACTIF_check"
        Me.DEPISACTIF_check.Size = New System.Drawing.Size(55, 18)
        Me.DEPISACTIF_check.TabIndex = 65
        Me.DEPISACTIF_check.Tag = "DEPISACTIF"
        Me.DEPISACTIF_check.Text = "Actif"
        Me.DEPISACTIF_check.UseVisualStyleBackColor = True
        '
        'DEPISPRINCIPAL_check
        '
        Me.DEPISPRINCIPAL_check.AutoSize = True
        Me.DEPISPRINCIPAL_check.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DEPISPRINCIPAL_check.ForeColor = System.Drawing.Color.Black
        Me.DEPISPRINCIPAL_check.Location = New System.Drawing.Point(103, 101)
        Me.DEPISPRINCIPAL_check.Name = "DEPISPRINCIPAL_check"
        Me.DEPISPRINCIPAL_check.Size = New System.Drawing.Size(81, 18)
        Me.DEPISPRINCIPAL_check.TabIndex = 64
        Me.DEPISPRINCIPAL_check.Tag = "DEPISPRINCIPAL"
        Me.DEPISPRINCIPAL_check.Text = " Principal"
        Me.DEPISPRINCIPAL_check.UseVisualStyleBackColor = True
        '
        'Sortir_btn
        '
        Me.Sortir_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Sortir_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Sortir_btn.Image = CType(resources.GetObject("Sortir_btn.Image"), System.Drawing.Image)
        Me.Sortir_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.Sortir_btn.Location = New System.Drawing.Point(310, 251)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(83, 35)
        Me.Sortir_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Sortir_btn.TabIndex = 64
        Me.Sortir_btn.Text = "Quitter"
        '
        'Enregistrer_btn
        '
        Me.Enregistrer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Enregistrer_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.Enregistrer_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enregistrer_btn.Image = CType(resources.GetObject("Enregistrer_btn.Image"), System.Drawing.Image)
        Me.Enregistrer_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.Enregistrer_btn.Location = New System.Drawing.Point(399, 251)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(83, 35)
        Me.Enregistrer_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Enregistrer_btn.TabIndex = 63
        Me.Enregistrer_btn.Text = "OK"
        '
        'DepotForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(507, 296)
        Me.Controls.Add(Me.Sortir_btn)
        Me.Controls.Add(Me.Enregistrer_btn)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DepotForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DepotForm"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DEPCODE_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DEPINTITULE_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents IDTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Sortir_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Enregistrer_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DEPISBLOQUE_check As System.Windows.Forms.CheckBox
    Friend WithEvents DEPISACTIF_check As System.Windows.Forms.CheckBox
    Friend WithEvents DEPISPRINCIPAL_check As System.Windows.Forms.CheckBox
End Class
