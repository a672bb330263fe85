<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VehiculeForm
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
        Dim MatriculeLabel As System.Windows.Forms.Label
        Dim KilometrageLabel As System.Windows.Forms.Label
        Dim SerieLabel As System.Windows.Forms.Label
        Dim LibelleLabel As System.Windows.Forms.Label
        Dim Libelle_TypeLabel As System.Windows.Forms.Label
        Dim IdLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VehiculeForm))
        Me.MatriculeTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.KilometrageIntegerInput = New DevComponents.Editors.IntegerInput()
        Me.SerieTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LibelleTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Libelle_TypeTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.IdTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.NomClient_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SelectionClient_btn = New DevComponents.DotNetBar.ButtonX()
        Me.SelectionType_btn = New DevComponents.DotNetBar.ButtonX()
        Me.SelectionMarque_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Sortir_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Enregistrer_btn = New DevComponents.DotNetBar.ButtonX()
        MatriculeLabel = New System.Windows.Forms.Label()
        KilometrageLabel = New System.Windows.Forms.Label()
        SerieLabel = New System.Windows.Forms.Label()
        LibelleLabel = New System.Windows.Forms.Label()
        Libelle_TypeLabel = New System.Windows.Forms.Label()
        IdLabel = New System.Windows.Forms.Label()
        CType(Me.KilometrageIntegerInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MatriculeLabel
        '
        MatriculeLabel.AutoSize = True
        MatriculeLabel.Location = New System.Drawing.Point(16, 22)
        MatriculeLabel.Name = "MatriculeLabel"
        MatriculeLabel.Size = New System.Drawing.Size(53, 13)
        MatriculeLabel.TabIndex = 1
        MatriculeLabel.Text = "Matricule:"
        '
        'KilometrageLabel
        '
        KilometrageLabel.AutoSize = True
        KilometrageLabel.Location = New System.Drawing.Point(16, 123)
        KilometrageLabel.Name = "KilometrageLabel"
        KilometrageLabel.Size = New System.Drawing.Size(65, 13)
        KilometrageLabel.TabIndex = 3
        KilometrageLabel.Text = "Kilometrage:"
        '
        'SerieLabel
        '
        SerieLabel.AutoSize = True
        SerieLabel.Location = New System.Drawing.Point(16, 100)
        SerieLabel.Name = "SerieLabel"
        SerieLabel.Size = New System.Drawing.Size(34, 13)
        SerieLabel.TabIndex = 5
        SerieLabel.Text = "Serie:"
        '
        'LibelleLabel
        '
        LibelleLabel.AutoSize = True
        LibelleLabel.Location = New System.Drawing.Point(16, 48)
        LibelleLabel.Name = "LibelleLabel"
        LibelleLabel.Size = New System.Drawing.Size(46, 13)
        LibelleLabel.TabIndex = 7
        LibelleLabel.Text = "Marque:"
        '
        'Libelle_TypeLabel
        '
        Libelle_TypeLabel.AutoSize = True
        Libelle_TypeLabel.Location = New System.Drawing.Point(16, 74)
        Libelle_TypeLabel.Name = "Libelle_TypeLabel"
        Libelle_TypeLabel.Size = New System.Drawing.Size(34, 13)
        Libelle_TypeLabel.TabIndex = 9
        Libelle_TypeLabel.Text = "Type:"
        '
        'IdLabel
        '
        IdLabel.AutoSize = True
        IdLabel.Location = New System.Drawing.Point(16, 152)
        IdLabel.Name = "IdLabel"
        IdLabel.Size = New System.Drawing.Size(36, 13)
        IdLabel.TabIndex = 11
        IdLabel.Text = "Client:"
        '
        'MatriculeTextBoxX
        '
        Me.MatriculeTextBoxX.Border.Class = "TextBoxBorder"
        Me.MatriculeTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MatriculeTextBoxX.ButtonCustom.Tooltip = ""
        Me.MatriculeTextBoxX.ButtonCustom2.Tooltip = ""
        Me.MatriculeTextBoxX.Location = New System.Drawing.Point(89, 19)
        Me.MatriculeTextBoxX.Name = "MatriculeTextBoxX"
        Me.MatriculeTextBoxX.PreventEnterBeep = True
        Me.MatriculeTextBoxX.Size = New System.Drawing.Size(146, 20)
        Me.MatriculeTextBoxX.TabIndex = 2
        '
        'KilometrageIntegerInput
        '
        Me.KilometrageIntegerInput.AllowEmptyState = False
        '
        '
        '
        Me.KilometrageIntegerInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.KilometrageIntegerInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.KilometrageIntegerInput.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.KilometrageIntegerInput.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.KilometrageIntegerInput.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.KilometrageIntegerInput.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.KilometrageIntegerInput.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.KilometrageIntegerInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.KilometrageIntegerInput.ButtonFreeText.Tooltip = ""
        Me.KilometrageIntegerInput.Location = New System.Drawing.Point(89, 123)
        Me.KilometrageIntegerInput.Name = "KilometrageIntegerInput"
        Me.KilometrageIntegerInput.Size = New System.Drawing.Size(146, 20)
        Me.KilometrageIntegerInput.TabIndex = 4
        '
        'SerieTextBoxX
        '
        Me.SerieTextBoxX.Border.Class = "TextBoxBorder"
        Me.SerieTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SerieTextBoxX.ButtonCustom.Tooltip = ""
        Me.SerieTextBoxX.ButtonCustom2.Tooltip = ""
        Me.SerieTextBoxX.Location = New System.Drawing.Point(89, 97)
        Me.SerieTextBoxX.Name = "SerieTextBoxX"
        Me.SerieTextBoxX.PreventEnterBeep = True
        Me.SerieTextBoxX.Size = New System.Drawing.Size(146, 20)
        Me.SerieTextBoxX.TabIndex = 6
        '
        'LibelleTextBoxX
        '
        Me.LibelleTextBoxX.Border.Class = "TextBoxBorder"
        Me.LibelleTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LibelleTextBoxX.ButtonCustom.Tooltip = ""
        Me.LibelleTextBoxX.ButtonCustom2.Tooltip = ""
        Me.LibelleTextBoxX.Location = New System.Drawing.Point(89, 45)
        Me.LibelleTextBoxX.Name = "LibelleTextBoxX"
        Me.LibelleTextBoxX.PreventEnterBeep = True
        Me.LibelleTextBoxX.ReadOnly = True
        Me.LibelleTextBoxX.Size = New System.Drawing.Size(146, 20)
        Me.LibelleTextBoxX.TabIndex = 8
        '
        'Libelle_TypeTextBoxX
        '
        Me.Libelle_TypeTextBoxX.Border.Class = "TextBoxBorder"
        Me.Libelle_TypeTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Libelle_TypeTextBoxX.ButtonCustom.Tooltip = ""
        Me.Libelle_TypeTextBoxX.ButtonCustom2.Tooltip = ""
        Me.Libelle_TypeTextBoxX.Location = New System.Drawing.Point(89, 71)
        Me.Libelle_TypeTextBoxX.Name = "Libelle_TypeTextBoxX"
        Me.Libelle_TypeTextBoxX.PreventEnterBeep = True
        Me.Libelle_TypeTextBoxX.ReadOnly = True
        Me.Libelle_TypeTextBoxX.Size = New System.Drawing.Size(146, 20)
        Me.Libelle_TypeTextBoxX.TabIndex = 10
        '
        'IdTextBoxX
        '
        Me.IdTextBoxX.Border.Class = "TextBoxBorder"
        Me.IdTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IdTextBoxX.ButtonCustom.Tooltip = ""
        Me.IdTextBoxX.ButtonCustom2.Tooltip = ""
        Me.IdTextBoxX.Location = New System.Drawing.Point(89, 149)
        Me.IdTextBoxX.Name = "IdTextBoxX"
        Me.IdTextBoxX.PreventEnterBeep = True
        Me.IdTextBoxX.ReadOnly = True
        Me.IdTextBoxX.Size = New System.Drawing.Size(87, 20)
        Me.IdTextBoxX.TabIndex = 12
        '
        'NomClient_txt
        '
        Me.NomClient_txt.Border.Class = "TextBoxBorder"
        Me.NomClient_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NomClient_txt.ButtonCustom.Tooltip = ""
        Me.NomClient_txt.ButtonCustom2.Tooltip = ""
        Me.NomClient_txt.Location = New System.Drawing.Point(182, 149)
        Me.NomClient_txt.Name = "NomClient_txt"
        Me.NomClient_txt.PreventEnterBeep = True
        Me.NomClient_txt.ReadOnly = True
        Me.NomClient_txt.Size = New System.Drawing.Size(197, 20)
        Me.NomClient_txt.TabIndex = 13
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.MatriculeTextBoxX)
        Me.GroupBox1.Controls.Add(Me.IdTextBoxX)
        Me.GroupBox1.Controls.Add(Me.SelectionClient_btn)
        Me.GroupBox1.Controls.Add(IdLabel)
        Me.GroupBox1.Controls.Add(Me.SelectionType_btn)
        Me.GroupBox1.Controls.Add(Me.Libelle_TypeTextBoxX)
        Me.GroupBox1.Controls.Add(Me.SelectionMarque_btn)
        Me.GroupBox1.Controls.Add(Libelle_TypeLabel)
        Me.GroupBox1.Controls.Add(Me.NomClient_txt)
        Me.GroupBox1.Controls.Add(Me.LibelleTextBoxX)
        Me.GroupBox1.Controls.Add(MatriculeLabel)
        Me.GroupBox1.Controls.Add(LibelleLabel)
        Me.GroupBox1.Controls.Add(Me.SerieTextBoxX)
        Me.GroupBox1.Controls.Add(KilometrageLabel)
        Me.GroupBox1.Controls.Add(SerieLabel)
        Me.GroupBox1.Controls.Add(Me.KilometrageIntegerInput)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(422, 184)
        Me.GroupBox1.TabIndex = 52
        Me.GroupBox1.TabStop = False
        '
        'SelectionClient_btn
        '
        Me.SelectionClient_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectionClient_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.SelectionClient_btn.Image = CType(resources.GetObject("SelectionClient_btn.Image"), System.Drawing.Image)
        Me.SelectionClient_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.SelectionClient_btn.Location = New System.Drawing.Point(385, 149)
        Me.SelectionClient_btn.Name = "SelectionClient_btn"
        Me.SelectionClient_btn.Size = New System.Drawing.Size(25, 21)
        Me.SelectionClient_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SelectionClient_btn.TabIndex = 40
        '
        'SelectionType_btn
        '
        Me.SelectionType_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectionType_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.SelectionType_btn.Image = CType(resources.GetObject("SelectionType_btn.Image"), System.Drawing.Image)
        Me.SelectionType_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.SelectionType_btn.Location = New System.Drawing.Point(241, 70)
        Me.SelectionType_btn.Name = "SelectionType_btn"
        Me.SelectionType_btn.Size = New System.Drawing.Size(25, 21)
        Me.SelectionType_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SelectionType_btn.TabIndex = 39
        '
        'SelectionMarque_btn
        '
        Me.SelectionMarque_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectionMarque_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.SelectionMarque_btn.Image = CType(resources.GetObject("SelectionMarque_btn.Image"), System.Drawing.Image)
        Me.SelectionMarque_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.SelectionMarque_btn.Location = New System.Drawing.Point(241, 45)
        Me.SelectionMarque_btn.Name = "SelectionMarque_btn"
        Me.SelectionMarque_btn.Size = New System.Drawing.Size(25, 21)
        Me.SelectionMarque_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SelectionMarque_btn.TabIndex = 38
        '
        'Sortir_btn
        '
        Me.Sortir_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Sortir_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Sortir_btn.Image = My.Resources.Resources._1417820028_logout_24
        Me.Sortir_btn.Location = New System.Drawing.Point(218, 198)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(99, 32)
        Me.Sortir_btn.TabIndex = 51
        Me.Sortir_btn.Text = "Sortir"
        '
        'Enregistrer_btn
        '
        Me.Enregistrer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Enregistrer_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.Enregistrer_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enregistrer_btn.Image = My.Resources.Resources._1417815076_save_24
        Me.Enregistrer_btn.Location = New System.Drawing.Point(323, 198)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(99, 32)
        Me.Enregistrer_btn.TabIndex = 50
        Me.Enregistrer_btn.Text = "Enregistrer"
        '
        'VehiculeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(441, 240)
        Me.Controls.Add(Me.Sortir_btn)
        Me.Controls.Add(Me.Enregistrer_btn)
        Me.Controls.Add(Me.GroupBox1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "VehiculeForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vehicule"
        CType(Me.KilometrageIntegerInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MatriculeTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents KilometrageIntegerInput As DevComponents.Editors.IntegerInput
    Friend WithEvents SerieTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LibelleTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Libelle_TypeTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents IdTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents NomClient_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SelectionMarque_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SelectionType_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SelectionClient_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Sortir_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Enregistrer_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
