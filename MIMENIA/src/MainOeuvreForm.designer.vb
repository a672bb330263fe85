<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainOeuvreForm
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
        Dim Prix_venteLabel As System.Windows.Forms.Label
        Dim Prix_achat_moyenLabel As System.Windows.Forms.Label
        Dim Prix_revendeurLabel As System.Windows.Forms.Label
        Dim TvaLabel As System.Windows.Forms.Label
        Dim TypeLabel As System.Windows.Forms.Label
        Dim IDLabel As System.Windows.Forms.Label
        Dim ReferenceLabel As System.Windows.Forms.Label
        Dim LibelleLabel As System.Windows.Forms.Label
        Dim FamilleLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainOeuvreForm))
        Me.clean_btn = New DevComponents.DotNetBar.ButtonX()
        Me.TvaDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Prix_venteDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Prix_achat_moyenDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Prix_revendeurDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TypeTextBox = New System.Windows.Forms.TextBox()
        Me.AddFamille_btn = New DevComponents.DotNetBar.ButtonX()
        Me.ReferenceTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.IDTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LibelleTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.FamilleTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DescriptionTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Sortir_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Enregistrer_btn = New DevComponents.DotNetBar.ButtonX()
        Prix_venteLabel = New System.Windows.Forms.Label()
        Prix_achat_moyenLabel = New System.Windows.Forms.Label()
        Prix_revendeurLabel = New System.Windows.Forms.Label()
        TvaLabel = New System.Windows.Forms.Label()
        TypeLabel = New System.Windows.Forms.Label()
        IDLabel = New System.Windows.Forms.Label()
        ReferenceLabel = New System.Windows.Forms.Label()
        LibelleLabel = New System.Windows.Forms.Label()
        FamilleLabel = New System.Windows.Forms.Label()
        DescriptionLabel = New System.Windows.Forms.Label()
        CType(Me.TvaDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Prix_venteDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Prix_achat_moyenDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Prix_revendeurDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Prix_venteLabel
        '
        Prix_venteLabel.AutoSize = True
        Prix_venteLabel.Location = New System.Drawing.Point(10, 16)
        Prix_venteLabel.Name = "Prix_venteLabel"
        Prix_venteLabel.Size = New System.Drawing.Size(66, 13)
        Prix_venteLabel.TabIndex = 17
        Prix_venteLabel.Text = "Prix vente 1:"
        '
        'Prix_achat_moyenLabel
        '
        Prix_achat_moyenLabel.AutoSize = True
        Prix_achat_moyenLabel.Location = New System.Drawing.Point(294, 46)
        Prix_achat_moyenLabel.Name = "Prix_achat_moyenLabel"
        Prix_achat_moyenLabel.Size = New System.Drawing.Size(74, 13)
        Prix_achat_moyenLabel.TabIndex = 27
        Prix_achat_moyenLabel.Text = "Prix de revien:"
        Prix_achat_moyenLabel.Visible = False
        '
        'Prix_revendeurLabel
        '
        Prix_revendeurLabel.AutoSize = True
        Prix_revendeurLabel.Location = New System.Drawing.Point(10, 42)
        Prix_revendeurLabel.Name = "Prix_revendeurLabel"
        Prix_revendeurLabel.Size = New System.Drawing.Size(66, 13)
        Prix_revendeurLabel.TabIndex = 23
        Prix_revendeurLabel.Text = "Prix vente 2:"
        '
        'TvaLabel
        '
        TvaLabel.AutoSize = True
        TvaLabel.Location = New System.Drawing.Point(10, 71)
        TvaLabel.Name = "TvaLabel"
        TvaLabel.Size = New System.Drawing.Size(31, 13)
        TvaLabel.TabIndex = 21
        TvaLabel.Text = "TVA:"
        '
        'TypeLabel
        '
        TypeLabel.AutoSize = True
        TypeLabel.Location = New System.Drawing.Point(13, 19)
        TypeLabel.Name = "TypeLabel"
        TypeLabel.Size = New System.Drawing.Size(34, 13)
        TypeLabel.TabIndex = 45
        TypeLabel.Text = "Type:"
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(372, 44)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 1
        IDLabel.Text = "ID:"
        IDLabel.Visible = False
        '
        'ReferenceLabel
        '
        ReferenceLabel.AutoSize = True
        ReferenceLabel.Location = New System.Drawing.Point(13, 45)
        ReferenceLabel.Name = "ReferenceLabel"
        ReferenceLabel.Size = New System.Drawing.Size(60, 13)
        ReferenceLabel.TabIndex = 3
        ReferenceLabel.Text = "Référence:"
        '
        'LibelleLabel
        '
        LibelleLabel.AutoSize = True
        LibelleLabel.Location = New System.Drawing.Point(13, 97)
        LibelleLabel.Name = "LibelleLabel"
        LibelleLabel.Size = New System.Drawing.Size(40, 13)
        LibelleLabel.TabIndex = 7
        LibelleLabel.Text = "Libelle:"
        '
        'FamilleLabel
        '
        FamilleLabel.AutoSize = True
        FamilleLabel.Location = New System.Drawing.Point(13, 71)
        FamilleLabel.Name = "FamilleLabel"
        FamilleLabel.Size = New System.Drawing.Size(42, 13)
        FamilleLabel.TabIndex = 5
        FamilleLabel.Text = "Famille:"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(13, 122)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(63, 13)
        DescriptionLabel.TabIndex = 35
        DescriptionLabel.Text = "Description:"
        '
        'clean_btn
        '
        Me.clean_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.clean_btn.Image = My.Resources.Resources._1418875939_edit_clear
        Me.clean_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.clean_btn.Location = New System.Drawing.Point(327, 68)
        Me.clean_btn.Name = "clean_btn"
        Me.clean_btn.Size = New System.Drawing.Size(25, 21)
        Me.clean_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.clean_btn.TabIndex = 38
        '
        'TvaDoubleInput
        '
        Me.TvaDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.TvaDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TvaDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TvaDoubleInput.ButtonCalculator.Tooltip = ""
        Me.TvaDoubleInput.ButtonClear.Tooltip = ""
        Me.TvaDoubleInput.ButtonCustom.Tooltip = ""
        Me.TvaDoubleInput.ButtonCustom2.Tooltip = ""
        Me.TvaDoubleInput.ButtonDropDown.Tooltip = ""
        Me.TvaDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TvaDoubleInput.ButtonFreeText.Tooltip = ""
        Me.TvaDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TvaDoubleInput.Increment = 1.0R
        Me.TvaDoubleInput.Location = New System.Drawing.Point(87, 66)
        Me.TvaDoubleInput.Name = "TvaDoubleInput"
        Me.TvaDoubleInput.Size = New System.Drawing.Size(117, 22)
        Me.TvaDoubleInput.TabIndex = 22
        Me.TvaDoubleInput.Value = 17.0R
        '
        'Prix_venteDoubleInput
        '
        Me.Prix_venteDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.Prix_venteDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Prix_venteDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Prix_venteDoubleInput.ButtonCalculator.Tooltip = ""
        Me.Prix_venteDoubleInput.ButtonClear.Tooltip = ""
        Me.Prix_venteDoubleInput.ButtonCustom.Tooltip = ""
        Me.Prix_venteDoubleInput.ButtonCustom2.Tooltip = ""
        Me.Prix_venteDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Prix_venteDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Prix_venteDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Prix_venteDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prix_venteDoubleInput.Increment = 1.0R
        Me.Prix_venteDoubleInput.Location = New System.Drawing.Point(87, 12)
        Me.Prix_venteDoubleInput.Name = "Prix_venteDoubleInput"
        Me.Prix_venteDoubleInput.Size = New System.Drawing.Size(117, 22)
        Me.Prix_venteDoubleInput.TabIndex = 18
        '
        'Prix_achat_moyenDoubleInput
        '
        Me.Prix_achat_moyenDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.Prix_achat_moyenDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Prix_achat_moyenDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Prix_achat_moyenDoubleInput.ButtonCalculator.Tooltip = ""
        Me.Prix_achat_moyenDoubleInput.ButtonClear.Tooltip = ""
        Me.Prix_achat_moyenDoubleInput.ButtonCustom.Tooltip = ""
        Me.Prix_achat_moyenDoubleInput.ButtonCustom2.Tooltip = ""
        Me.Prix_achat_moyenDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Prix_achat_moyenDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Prix_achat_moyenDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Prix_achat_moyenDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prix_achat_moyenDoubleInput.Increment = 1.0R
        Me.Prix_achat_moyenDoubleInput.IsInputReadOnly = True
        Me.Prix_achat_moyenDoubleInput.Location = New System.Drawing.Point(371, 42)
        Me.Prix_achat_moyenDoubleInput.Name = "Prix_achat_moyenDoubleInput"
        Me.Prix_achat_moyenDoubleInput.Size = New System.Drawing.Size(128, 22)
        Me.Prix_achat_moyenDoubleInput.TabIndex = 28
        Me.Prix_achat_moyenDoubleInput.Visible = False
        '
        'Prix_revendeurDoubleInput
        '
        Me.Prix_revendeurDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.Prix_revendeurDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Prix_revendeurDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Prix_revendeurDoubleInput.ButtonCalculator.Tooltip = ""
        Me.Prix_revendeurDoubleInput.ButtonClear.Tooltip = ""
        Me.Prix_revendeurDoubleInput.ButtonCustom.Tooltip = ""
        Me.Prix_revendeurDoubleInput.ButtonCustom2.Tooltip = ""
        Me.Prix_revendeurDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Prix_revendeurDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Prix_revendeurDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Prix_revendeurDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prix_revendeurDoubleInput.Increment = 1.0R
        Me.Prix_revendeurDoubleInput.Location = New System.Drawing.Point(87, 38)
        Me.Prix_revendeurDoubleInput.Name = "Prix_revendeurDoubleInput"
        Me.Prix_revendeurDoubleInput.Size = New System.Drawing.Size(117, 22)
        Me.Prix_revendeurDoubleInput.TabIndex = 24
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TvaDoubleInput)
        Me.GroupBox2.Controls.Add(TvaLabel)
        Me.GroupBox2.Controls.Add(Prix_venteLabel)
        Me.GroupBox2.Controls.Add(Me.Prix_achat_moyenDoubleInput)
        Me.GroupBox2.Controls.Add(Me.Prix_venteDoubleInput)
        Me.GroupBox2.Controls.Add(Prix_achat_moyenLabel)
        Me.GroupBox2.Controls.Add(Me.Prix_revendeurDoubleInput)
        Me.GroupBox2.Controls.Add(Prix_revendeurLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 209)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(505, 102)
        Me.GroupBox2.TabIndex = 52
        Me.GroupBox2.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(TypeLabel)
        Me.GroupBox1.Controls.Add(Me.clean_btn)
        Me.GroupBox1.Controls.Add(Me.TypeTextBox)
        Me.GroupBox1.Controls.Add(Me.AddFamille_btn)
        Me.GroupBox1.Controls.Add(IDLabel)
        Me.GroupBox1.Controls.Add(Me.ReferenceTextBoxX)
        Me.GroupBox1.Controls.Add(Me.IDTextBoxX)
        Me.GroupBox1.Controls.Add(Me.LibelleTextBoxX)
        Me.GroupBox1.Controls.Add(ReferenceLabel)
        Me.GroupBox1.Controls.Add(LibelleLabel)
        Me.GroupBox1.Controls.Add(Me.FamilleTextBoxX)
        Me.GroupBox1.Controls.Add(FamilleLabel)
        Me.GroupBox1.Controls.Add(Me.DescriptionTextBoxX)
        Me.GroupBox1.Controls.Add(DescriptionLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(505, 190)
        Me.GroupBox1.TabIndex = 51
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "  "
        '
        'TypeTextBox
        '
        Me.TypeTextBox.Location = New System.Drawing.Point(81, 16)
        Me.TypeTextBox.Name = "TypeTextBox"
        Me.TypeTextBox.ReadOnly = True
        Me.TypeTextBox.Size = New System.Drawing.Size(211, 20)
        Me.TypeTextBox.TabIndex = 46
        '
        'AddFamille_btn
        '
        Me.AddFamille_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AddFamille_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.AddFamille_btn.Image = CType(resources.GetObject("AddFamille_btn.Image"), System.Drawing.Image)
        Me.AddFamille_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.AddFamille_btn.Location = New System.Drawing.Point(296, 68)
        Me.AddFamille_btn.Name = "AddFamille_btn"
        Me.AddFamille_btn.Size = New System.Drawing.Size(25, 21)
        Me.AddFamille_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.AddFamille_btn.TabIndex = 37
        '
        'ReferenceTextBoxX
        '
        '
        '
        '
        Me.ReferenceTextBoxX.Border.Class = "TextBoxBorder"
        Me.ReferenceTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReferenceTextBoxX.ButtonCustom.Tooltip = ""
        Me.ReferenceTextBoxX.ButtonCustom2.Tooltip = ""
        Me.ReferenceTextBoxX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferenceTextBoxX.Location = New System.Drawing.Point(81, 42)
        Me.ReferenceTextBoxX.Name = "ReferenceTextBoxX"
        Me.ReferenceTextBoxX.PreventEnterBeep = True
        Me.ReferenceTextBoxX.Size = New System.Drawing.Size(212, 21)
        Me.ReferenceTextBoxX.TabIndex = 4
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
        Me.IDTextBoxX.Location = New System.Drawing.Point(399, 42)
        Me.IDTextBoxX.Name = "IDTextBoxX"
        Me.IDTextBoxX.PreventEnterBeep = True
        Me.IDTextBoxX.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBoxX.TabIndex = 2
        Me.IDTextBoxX.Visible = False
        '
        'LibelleTextBoxX
        '
        '
        '
        '
        Me.LibelleTextBoxX.Border.Class = "TextBoxBorder"
        Me.LibelleTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LibelleTextBoxX.ButtonCustom.Tooltip = ""
        Me.LibelleTextBoxX.ButtonCustom2.Tooltip = ""
        Me.LibelleTextBoxX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LibelleTextBoxX.Location = New System.Drawing.Point(81, 94)
        Me.LibelleTextBoxX.Name = "LibelleTextBoxX"
        Me.LibelleTextBoxX.PreventEnterBeep = True
        Me.LibelleTextBoxX.Size = New System.Drawing.Size(406, 21)
        Me.LibelleTextBoxX.TabIndex = 8
        '
        'FamilleTextBoxX
        '
        '
        '
        '
        Me.FamilleTextBoxX.Border.Class = "TextBoxBorder"
        Me.FamilleTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FamilleTextBoxX.ButtonCustom.Tooltip = ""
        Me.FamilleTextBoxX.ButtonCustom2.Tooltip = ""
        Me.FamilleTextBoxX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilleTextBoxX.Location = New System.Drawing.Point(81, 68)
        Me.FamilleTextBoxX.Name = "FamilleTextBoxX"
        Me.FamilleTextBoxX.PreventEnterBeep = True
        Me.FamilleTextBoxX.ReadOnly = True
        Me.FamilleTextBoxX.Size = New System.Drawing.Size(212, 21)
        Me.FamilleTextBoxX.TabIndex = 6
        '
        'DescriptionTextBoxX
        '
        '
        '
        '
        Me.DescriptionTextBoxX.Border.Class = "TextBoxBorder"
        Me.DescriptionTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DescriptionTextBoxX.ButtonCustom.Tooltip = ""
        Me.DescriptionTextBoxX.ButtonCustom2.Tooltip = ""
        Me.DescriptionTextBoxX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionTextBoxX.Location = New System.Drawing.Point(81, 120)
        Me.DescriptionTextBoxX.Multiline = True
        Me.DescriptionTextBoxX.Name = "DescriptionTextBoxX"
        Me.DescriptionTextBoxX.PreventEnterBeep = True
        Me.DescriptionTextBoxX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DescriptionTextBoxX.Size = New System.Drawing.Size(406, 53)
        Me.DescriptionTextBoxX.TabIndex = 36
        '
        'Sortir_btn
        '
        Me.Sortir_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Sortir_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Sortir_btn.Image = CType(resources.GetObject("Sortir_btn.Image"), System.Drawing.Image)
        Me.Sortir_btn.Location = New System.Drawing.Point(411, 317)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(99, 33)
        Me.Sortir_btn.TabIndex = 55
        Me.Sortir_btn.Text = "Annuler"
        '
        'Enregistrer_btn
        '
        Me.Enregistrer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Enregistrer_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.MagentaWithBackground
        Me.Enregistrer_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enregistrer_btn.Image = CType(resources.GetObject("Enregistrer_btn.Image"), System.Drawing.Image)
        Me.Enregistrer_btn.Location = New System.Drawing.Point(306, 317)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(99, 33)
        Me.Enregistrer_btn.TabIndex = 54
        Me.Enregistrer_btn.Text = "OK"
        '
        'MainOeuvreForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ClientSize = New System.Drawing.Size(533, 362)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Sortir_btn)
        Me.Controls.Add(Me.Enregistrer_btn)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainOeuvreForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MainOeuvre"
        CType(Me.TvaDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Prix_venteDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Prix_achat_moyenDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Prix_revendeurDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents clean_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TvaDoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents Prix_venteDoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents Prix_achat_moyenDoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents Prix_revendeurDoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddFamille_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ReferenceTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents IDTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LibelleTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents FamilleTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DescriptionTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Sortir_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Enregistrer_btn As DevComponents.DotNetBar.ButtonX
End Class
