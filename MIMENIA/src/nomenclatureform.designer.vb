<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NomenclatureForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form remplace la méthode dispose pour nettoyer la liste des composants.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NomenclatureForm))
        Me.LibelleLabel = New System.Windows.Forms.Label()
        Me.Qt_Label = New System.Windows.Forms.Label()
        Me.FamilleLabel = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SUBPRODID_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Clear_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Qte_DoubleInput = New DevComponents.Editors.DoubleInput()
        Me.SelectSUBPROD_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.LibelleTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.IDTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SUBPROD_LIBELLE_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Sortir_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Ajouter_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Qte_DoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LibelleLabel
        '
        Me.LibelleLabel.AutoSize = True
        Me.LibelleLabel.Location = New System.Drawing.Point(34, 24)
        Me.LibelleLabel.Name = "LibelleLabel"
        Me.LibelleLabel.Size = New System.Drawing.Size(45, 13)
        Me.LibelleLabel.TabIndex = 7
        Me.LibelleLabel.Text = "Produit:"
        '
        'Qt_Label
        '
        Me.Qt_Label.AutoSize = True
        Me.Qt_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qt_Label.Location = New System.Drawing.Point(52, 82)
        Me.Qt_Label.Name = "Qt_Label"
        Me.Qt_Label.Size = New System.Drawing.Size(27, 13)
        Me.Qt_Label.TabIndex = 39
        Me.Qt_Label.Text = "Qte:"
        '
        'FamilleLabel
        '
        Me.FamilleLabel.AutoSize = True
        Me.FamilleLabel.Location = New System.Drawing.Point(14, 51)
        Me.FamilleLabel.Name = "FamilleLabel"
        Me.FamilleLabel.Size = New System.Drawing.Size(65, 13)
        Me.FamilleLabel.TabIndex = 5
        Me.FamilleLabel.Text = "Composant:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SUBPRODID_txt)
        Me.GroupBox2.Controls.Add(Me.Clear_btn)
        Me.GroupBox2.Controls.Add(Me.Qte_DoubleInput)
        Me.GroupBox2.Controls.Add(Me.SelectSUBPROD_btn)
        Me.GroupBox2.Controls.Add(Me.LibelleLabel)
        Me.GroupBox2.Controls.Add(Me.Qt_Label)
        Me.GroupBox2.Controls.Add(Me.LibelleTextBoxX)
        Me.GroupBox2.Controls.Add(Me.IDTextBoxX)
        Me.GroupBox2.Controls.Add(Me.SUBPROD_LIBELLE_txt)
        Me.GroupBox2.Controls.Add(Me.FamilleLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(477, 131)
        Me.GroupBox2.TabIndex = 63
        Me.GroupBox2.TabStop = False
        '
        'SUBPRODID_txt
        '
        '
        '
        '
        Me.SUBPRODID_txt.Border.Class = "TextBoxBorder"
        Me.SUBPRODID_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SUBPRODID_txt.ButtonCustom.Tooltip = ""
        Me.SUBPRODID_txt.ButtonCustom2.Tooltip = ""
        Me.SUBPRODID_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SUBPRODID_txt.Location = New System.Drawing.Point(308, 47)
        Me.SUBPRODID_txt.Name = "SUBPRODID_txt"
        Me.SUBPRODID_txt.PreventEnterBeep = True
        Me.SUBPRODID_txt.ReadOnly = True
        Me.SUBPRODID_txt.Size = New System.Drawing.Size(77, 21)
        Me.SUBPRODID_txt.TabIndex = 60
        Me.SUBPRODID_txt.Tag = "SUBPRODID"
        '
        'Clear_btn
        '
        Me.Clear_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Clear_btn.Image = CType(resources.GetObject("Clear_btn.Image"), System.Drawing.Image)
        Me.Clear_btn.Location = New System.Drawing.Point(427, 46)
        Me.Clear_btn.Name = "Clear_btn"
        Me.Clear_btn.Size = New System.Drawing.Size(30, 24)
        Me.Clear_btn.TabIndex = 69
        '
        'Qte_DoubleInput
        '
        '
        '
        '
        Me.Qte_DoubleInput.AllowEmptyState = False
        Me.Qte_DoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Qte_DoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Qte_DoubleInput.ButtonCalculator.Tooltip = ""
        Me.Qte_DoubleInput.ButtonClear.Tooltip = ""
        Me.Qte_DoubleInput.ButtonCustom.Tooltip = ""
        Me.Qte_DoubleInput.ButtonCustom2.Tooltip = ""
        Me.Qte_DoubleInput.ButtonDropDown.Tooltip = ""
        Me.Qte_DoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Qte_DoubleInput.ButtonFreeText.Tooltip = ""
        Me.Qte_DoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qte_DoubleInput.Increment = 1.0R
        Me.Qte_DoubleInput.Location = New System.Drawing.Point(84, 78)
        Me.Qte_DoubleInput.Name = "Qte_DoubleInput"
        Me.Qte_DoubleInput.Size = New System.Drawing.Size(113, 24)
        Me.Qte_DoubleInput.TabIndex = 40
        Me.Qte_DoubleInput.Tag = "Qte"
        '
        'SelectSUBPROD_btn
        '
        Me.SelectSUBPROD_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectSUBPROD_btn.Image = CType(resources.GetObject("SelectSUBPROD_btn.Image"), System.Drawing.Image)
        Me.SelectSUBPROD_btn.Location = New System.Drawing.Point(391, 46)
        Me.SelectSUBPROD_btn.Name = "SelectSUBPROD_btn"
        Me.SelectSUBPROD_btn.Size = New System.Drawing.Size(30, 24)
        Me.SelectSUBPROD_btn.TabIndex = 68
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
        Me.LibelleTextBoxX.Location = New System.Drawing.Point(84, 20)
        Me.LibelleTextBoxX.Name = "LibelleTextBoxX"
        Me.LibelleTextBoxX.PreventEnterBeep = True
        Me.LibelleTextBoxX.ReadOnly = True
        Me.LibelleTextBoxX.Size = New System.Drawing.Size(301, 21)
        Me.LibelleTextBoxX.TabIndex = 8
        Me.LibelleTextBoxX.Tag = ""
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
        Me.IDTextBoxX.Location = New System.Drawing.Point(391, 19)
        Me.IDTextBoxX.Name = "IDTextBoxX"
        Me.IDTextBoxX.PreventEnterBeep = True
        Me.IDTextBoxX.Size = New System.Drawing.Size(75, 21)
        Me.IDTextBoxX.TabIndex = 2
        Me.IDTextBoxX.Tag = "PRODID"
        Me.IDTextBoxX.Visible = False
        '
        'SUBPROD_LIBELLE_txt
        '
        '
        '
        '
        Me.SUBPROD_LIBELLE_txt.Border.Class = "TextBoxBorder"
        Me.SUBPROD_LIBELLE_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SUBPROD_LIBELLE_txt.ButtonCustom.Tooltip = ""
        Me.SUBPROD_LIBELLE_txt.ButtonCustom2.Tooltip = ""
        Me.SUBPROD_LIBELLE_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SUBPROD_LIBELLE_txt.Location = New System.Drawing.Point(84, 47)
        Me.SUBPROD_LIBELLE_txt.Name = "SUBPROD_LIBELLE_txt"
        Me.SUBPROD_LIBELLE_txt.PreventEnterBeep = True
        Me.SUBPROD_LIBELLE_txt.ReadOnly = True
        Me.SUBPROD_LIBELLE_txt.Size = New System.Drawing.Size(218, 21)
        Me.SUBPROD_LIBELLE_txt.TabIndex = 6
        Me.SUBPROD_LIBELLE_txt.Tag = ""
        '
        'Sortir_btn
        '
        Me.Sortir_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Sortir_btn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sortir_btn.Appearance.Options.UseFont = True
        Me.Sortir_btn.Image = CType(resources.GetObject("Sortir_btn.Image"), System.Drawing.Image)
        Me.Sortir_btn.Location = New System.Drawing.Point(262, 149)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(105, 28)
        Me.Sortir_btn.TabIndex = 65
        Me.Sortir_btn.Text = "Sortir"
        '
        'Ajouter_btn
        '
        Me.Ajouter_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Ajouter_btn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ajouter_btn.Appearance.Options.UseFont = True
        Me.Ajouter_btn.Image = CType(resources.GetObject("Ajouter_btn.Image"), System.Drawing.Image)
        Me.Ajouter_btn.Location = New System.Drawing.Point(373, 149)
        Me.Ajouter_btn.Name = "Ajouter_btn"
        Me.Ajouter_btn.Size = New System.Drawing.Size(105, 28)
        Me.Ajouter_btn.TabIndex = 64
        Me.Ajouter_btn.Text = "Inserer"
        '
        'NomenclatureForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(499, 187)
        Me.Controls.Add(Me.Sortir_btn)
        Me.Controls.Add(Me.Ajouter_btn)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NomenclatureForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Nomenclature"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Qte_DoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SUBPRODID_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Qte_DoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents LibelleTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents IDTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SUBPROD_LIBELLE_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Clear_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SelectSUBPROD_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LibelleLabel As System.Windows.Forms.Label
    Friend WithEvents Qt_Label As System.Windows.Forms.Label
    Friend WithEvents FamilleLabel As System.Windows.Forms.Label
    Friend WithEvents Sortir_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Ajouter_btn As DevExpress.XtraEditors.SimpleButton
End Class
