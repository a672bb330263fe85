<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TailleStockForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim PIsActifLabel As System.Windows.Forms.Label
        Dim IDLabel As System.Windows.Forms.Label
        Dim FamilleLabel As System.Windows.Forms.Label
        Dim Qt_LotLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TailleStockForm))
        Me.IDTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PROD_LIBELLE_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PIsActifCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.taille_id_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ClearTaille_btn = New DevComponents.DotNetBar.ButtonX()
        Me.SelectTaille_btn = New DevComponents.DotNetBar.ButtonX()
        Me.taille_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PRODID_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Qt_LotDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.clean_btn = New DevComponents.DotNetBar.ButtonX()
        Me.AddPRod_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Sortir_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Enregistrer_btn = New DevComponents.DotNetBar.ButtonX()
        PIsActifLabel = New System.Windows.Forms.Label()
        IDLabel = New System.Windows.Forms.Label()
        FamilleLabel = New System.Windows.Forms.Label()
        Qt_LotLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Qt_LotDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PIsActifLabel
        '
        PIsActifLabel.AutoSize = True
        PIsActifLabel.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PIsActifLabel.Location = New System.Drawing.Point(141, 161)
        PIsActifLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        PIsActifLabel.Name = "PIsActifLabel"
        PIsActifLabel.Size = New System.Drawing.Size(60, 21)
        PIsActifLabel.TabIndex = 58
        PIsActifLabel.Text = "Bloqué"
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(363, 246)
        IDLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(24, 16)
        IDLabel.TabIndex = 1
        IDLabel.Text = "ID:"
        IDLabel.Visible = False
        '
        'FamilleLabel
        '
        FamilleLabel.AutoSize = True
        FamilleLabel.Enabled = False
        FamilleLabel.Location = New System.Drawing.Point(61, 30)
        FamilleLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FamilleLabel.Name = "FamilleLabel"
        FamilleLabel.Size = New System.Drawing.Size(52, 16)
        FamilleLabel.TabIndex = 5
        FamilleLabel.Text = "Produit:"
        '
        'Qt_LotLabel
        '
        Qt_LotLabel.AutoSize = True
        Qt_LotLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Qt_LotLabel.Location = New System.Drawing.Point(61, 129)
        Qt_LotLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Qt_LotLabel.Name = "Qt_LotLabel"
        Qt_LotLabel.Size = New System.Drawing.Size(35, 17)
        Qt_LotLabel.TabIndex = 39
        Qt_LotLabel.Text = "Qte:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(61, 63)
        Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(43, 16)
        Label3.TabIndex = 64
        Label3.Text = "Taille:"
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
        Me.IDTextBoxX.Location = New System.Drawing.Point(396, 241)
        Me.IDTextBoxX.Margin = New System.Windows.Forms.Padding(4)
        Me.IDTextBoxX.Name = "IDTextBoxX"
        Me.IDTextBoxX.PreventEnterBeep = True
        Me.IDTextBoxX.Size = New System.Drawing.Size(117, 23)
        Me.IDTextBoxX.TabIndex = 2
        Me.IDTextBoxX.Tag = "ID"
        Me.IDTextBoxX.Visible = False
        '
        'PROD_LIBELLE_txt
        '
        '
        '
        '
        Me.PROD_LIBELLE_txt.Border.Class = "TextBoxBorder"
        Me.PROD_LIBELLE_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PROD_LIBELLE_txt.ButtonCustom.Tooltip = ""
        Me.PROD_LIBELLE_txt.ButtonCustom2.Tooltip = ""
        Me.PROD_LIBELLE_txt.Enabled = False
        Me.PROD_LIBELLE_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_LIBELLE_txt.Location = New System.Drawing.Point(118, 25)
        Me.PROD_LIBELLE_txt.Margin = New System.Windows.Forms.Padding(4)
        Me.PROD_LIBELLE_txt.Name = "PROD_LIBELLE_txt"
        Me.PROD_LIBELLE_txt.PreventEnterBeep = True
        Me.PROD_LIBELLE_txt.ReadOnly = True
        Me.PROD_LIBELLE_txt.Size = New System.Drawing.Size(254, 24)
        Me.PROD_LIBELLE_txt.TabIndex = 6
        Me.PROD_LIBELLE_txt.Tag = ""
        '
        'PIsActifCheckBox
        '
        Me.PIsActifCheckBox.AutoSize = True
        Me.PIsActifCheckBox.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIsActifCheckBox.ForeColor = System.Drawing.Color.Red
        Me.PIsActifCheckBox.Location = New System.Drawing.Point(120, 164)
        Me.PIsActifCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.PIsActifCheckBox.Name = "PIsActifCheckBox"
        Me.PIsActifCheckBox.Size = New System.Drawing.Size(18, 17)
        Me.PIsActifCheckBox.TabIndex = 59
        Me.PIsActifCheckBox.Tag = ""
        Me.PIsActifCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.taille_id_txt)
        Me.GroupBox2.Controls.Add(Me.ClearTaille_btn)
        Me.GroupBox2.Controls.Add(Me.SelectTaille_btn)
        Me.GroupBox2.Controls.Add(Me.taille_txt)
        Me.GroupBox2.Controls.Add(Label3)
        Me.GroupBox2.Controls.Add(Me.PRODID_txt)
        Me.GroupBox2.Controls.Add(Me.Qt_LotDoubleInput)
        Me.GroupBox2.Controls.Add(Qt_LotLabel)
        Me.GroupBox2.Controls.Add(PIsActifLabel)
        Me.GroupBox2.Controls.Add(Me.PIsActifCheckBox)
        Me.GroupBox2.Controls.Add(Me.clean_btn)
        Me.GroupBox2.Controls.Add(IDLabel)
        Me.GroupBox2.Controls.Add(Me.AddPRod_btn)
        Me.GroupBox2.Controls.Add(Me.PROD_LIBELLE_txt)
        Me.GroupBox2.Controls.Add(FamilleLabel)
        Me.GroupBox2.Controls.Add(Me.IDTextBoxX)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 15)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(562, 287)
        Me.GroupBox2.TabIndex = 62
        Me.GroupBox2.TabStop = False
        '
        'taille_id_txt
        '
        '
        '
        '
        Me.taille_id_txt.Border.Class = "TextBoxBorder"
        Me.taille_id_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.taille_id_txt.ButtonCustom.Tooltip = ""
        Me.taille_id_txt.ButtonCustom2.Tooltip = ""
        Me.taille_id_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.taille_id_txt.Location = New System.Drawing.Point(379, 58)
        Me.taille_id_txt.Margin = New System.Windows.Forms.Padding(4)
        Me.taille_id_txt.Name = "taille_id_txt"
        Me.taille_id_txt.PreventEnterBeep = True
        Me.taille_id_txt.ReadOnly = True
        Me.taille_id_txt.Size = New System.Drawing.Size(90, 24)
        Me.taille_id_txt.TabIndex = 68
        Me.taille_id_txt.Tag = "TAILLEID"
        '
        'ClearTaille_btn
        '
        Me.ClearTaille_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ClearTaille_btn.Image = My.Resources.Resources._1418875939_edit_clear
        Me.ClearTaille_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ClearTaille_btn.Location = New System.Drawing.Point(519, 58)
        Me.ClearTaille_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.ClearTaille_btn.Name = "ClearTaille_btn"
        Me.ClearTaille_btn.Size = New System.Drawing.Size(29, 26)
        Me.ClearTaille_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ClearTaille_btn.TabIndex = 67
        '
        'SelectTaille_btn
        '
        Me.SelectTaille_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectTaille_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.SelectTaille_btn.Image = CType(resources.GetObject("SelectTaille_btn.Image"), System.Drawing.Image)
        Me.SelectTaille_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.SelectTaille_btn.Location = New System.Drawing.Point(483, 58)
        Me.SelectTaille_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.SelectTaille_btn.Name = "SelectTaille_btn"
        Me.SelectTaille_btn.Size = New System.Drawing.Size(29, 26)
        Me.SelectTaille_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SelectTaille_btn.TabIndex = 66
        '
        'taille_txt
        '
        '
        '
        '
        Me.taille_txt.Border.Class = "TextBoxBorder"
        Me.taille_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.taille_txt.ButtonCustom.Tooltip = ""
        Me.taille_txt.ButtonCustom2.Tooltip = ""
        Me.taille_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.taille_txt.Location = New System.Drawing.Point(118, 58)
        Me.taille_txt.Margin = New System.Windows.Forms.Padding(4)
        Me.taille_txt.Name = "taille_txt"
        Me.taille_txt.PreventEnterBeep = True
        Me.taille_txt.ReadOnly = True
        Me.taille_txt.Size = New System.Drawing.Size(254, 24)
        Me.taille_txt.TabIndex = 65
        Me.taille_txt.Tag = ""
        '
        'PRODID_txt
        '
        '
        '
        '
        Me.PRODID_txt.Border.Class = "TextBoxBorder"
        Me.PRODID_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PRODID_txt.ButtonCustom.Tooltip = ""
        Me.PRODID_txt.ButtonCustom2.Tooltip = ""
        Me.PRODID_txt.Enabled = False
        Me.PRODID_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRODID_txt.Location = New System.Drawing.Point(379, 25)
        Me.PRODID_txt.Margin = New System.Windows.Forms.Padding(4)
        Me.PRODID_txt.Name = "PRODID_txt"
        Me.PRODID_txt.PreventEnterBeep = True
        Me.PRODID_txt.ReadOnly = True
        Me.PRODID_txt.Size = New System.Drawing.Size(90, 24)
        Me.PRODID_txt.TabIndex = 60
        Me.PRODID_txt.Tag = "PRODID"
        '
        'Qt_LotDoubleInput
        '
        Me.Qt_LotDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.Qt_LotDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Qt_LotDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Qt_LotDoubleInput.ButtonCalculator.Tooltip = ""
        Me.Qt_LotDoubleInput.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Qt_LotDoubleInput.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Qt_LotDoubleInput.ButtonCustom2.Tooltip = ""
        Me.Qt_LotDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Qt_LotDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Qt_LotDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Qt_LotDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qt_LotDoubleInput.Increment = 1.0R
        Me.Qt_LotDoubleInput.IsInputReadOnly = True
        Me.Qt_LotDoubleInput.Location = New System.Drawing.Point(118, 124)
        Me.Qt_LotDoubleInput.Margin = New System.Windows.Forms.Padding(4)
        Me.Qt_LotDoubleInput.Name = "Qt_LotDoubleInput"
        Me.Qt_LotDoubleInput.Size = New System.Drawing.Size(132, 23)
        Me.Qt_LotDoubleInput.TabIndex = 40
        Me.Qt_LotDoubleInput.Tag = "Qte"
        '
        'clean_btn
        '
        Me.clean_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.clean_btn.Enabled = False
        Me.clean_btn.Image = My.Resources.Resources._1418875939_edit_clear
        Me.clean_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.clean_btn.Location = New System.Drawing.Point(519, 25)
        Me.clean_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.clean_btn.Name = "clean_btn"
        Me.clean_btn.Size = New System.Drawing.Size(29, 26)
        Me.clean_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.clean_btn.TabIndex = 38
        '
        'AddPRod_btn
        '
        Me.AddPRod_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AddPRod_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.AddPRod_btn.Enabled = False
        Me.AddPRod_btn.Image = CType(resources.GetObject("AddPRod_btn.Image"), System.Drawing.Image)
        Me.AddPRod_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.AddPRod_btn.Location = New System.Drawing.Point(483, 25)
        Me.AddPRod_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.AddPRod_btn.Name = "AddPRod_btn"
        Me.AddPRod_btn.Size = New System.Drawing.Size(29, 26)
        Me.AddPRod_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.AddPRod_btn.TabIndex = 37
        '
        'Sortir_btn
        '
        Me.Sortir_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Sortir_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Sortir_btn.Image = CType(resources.GetObject("Sortir_btn.Image"), System.Drawing.Image)
        Me.Sortir_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.Sortir_btn.Location = New System.Drawing.Point(362, 309)
        Me.Sortir_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(97, 43)
        Me.Sortir_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Sortir_btn.TabIndex = 64
        Me.Sortir_btn.Text = "Quitter"
        '
        'Enregistrer_btn
        '
        Me.Enregistrer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Enregistrer_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.Enregistrer_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enregistrer_btn.Image = CType(resources.GetObject("Enregistrer_btn.Image"), System.Drawing.Image)
        Me.Enregistrer_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.Enregistrer_btn.Location = New System.Drawing.Point(465, 309)
        Me.Enregistrer_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(97, 43)
        Me.Enregistrer_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Enregistrer_btn.TabIndex = 63
        Me.Enregistrer_btn.Text = "OK"
        '
        'TailleStockForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 364)
        Me.Controls.Add(Me.Sortir_btn)
        Me.Controls.Add(Me.Enregistrer_btn)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TailleStockForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Taille"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Qt_LotDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents clean_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AddPRod_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents IDTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PROD_LIBELLE_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PIsActifCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Qt_LotDoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents PRODID_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Sortir_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Enregistrer_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents taille_id_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ClearTaille_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SelectTaille_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents taille_txt As DevComponents.DotNetBar.Controls.TextBoxX
End Class
