Imports DevComponents.DotNetBar.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LigneProductionForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LigneProductionForm))
        Me.LibelleLabel = New System.Windows.Forms.Label()
        Me.Qt_Label = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ExpireLe_dt = New DevExpress.XtraEditors.DateEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.AddLot_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.ClearLot_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.LOTID_txt = New DevExpress.XtraEditors.TextEdit()
        Me.CodeLot_txt = New DevExpress.XtraEditors.TextEdit()
        Me.SelectLot_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PRODID_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Clear_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Qte_DoubleInput = New DevComponents.Editors.DoubleInput()
        Me.SelectSUBPROD_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.BTIDTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PROD_LIBELLE_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Sortir_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Ajouter_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ExpireLe_dt.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpireLe_dt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOTID_txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeLot_txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qte_DoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LibelleLabel
        '
        Me.LibelleLabel.AutoSize = True
        Me.LibelleLabel.Location = New System.Drawing.Point(35, 24)
        Me.LibelleLabel.Name = "LibelleLabel"
        Me.LibelleLabel.Size = New System.Drawing.Size(45, 13)
        Me.LibelleLabel.TabIndex = 7
        Me.LibelleLabel.Text = "Produit:"
        '
        'Qt_Label
        '
        Me.Qt_Label.AutoSize = True
        Me.Qt_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qt_Label.Location = New System.Drawing.Point(53, 104)
        Me.Qt_Label.Name = "Qt_Label"
        Me.Qt_Label.Size = New System.Drawing.Size(27, 13)
        Me.Qt_Label.TabIndex = 39
        Me.Qt_Label.Text = "Qte:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ExpireLe_dt)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.AddLot_btn)
        Me.GroupBox2.Controls.Add(Me.ClearLot_btn)
        Me.GroupBox2.Controls.Add(Me.LOTID_txt)
        Me.GroupBox2.Controls.Add(Me.CodeLot_txt)
        Me.GroupBox2.Controls.Add(Me.SelectLot_btn)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.PRODID_txt)
        Me.GroupBox2.Controls.Add(Me.Clear_btn)
        Me.GroupBox2.Controls.Add(Me.Qte_DoubleInput)
        Me.GroupBox2.Controls.Add(Me.SelectSUBPROD_btn)
        Me.GroupBox2.Controls.Add(Me.LibelleLabel)
        Me.GroupBox2.Controls.Add(Me.Qt_Label)
        Me.GroupBox2.Controls.Add(Me.BTIDTextBoxX)
        Me.GroupBox2.Controls.Add(Me.PROD_LIBELLE_txt)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(477, 142)
        Me.GroupBox2.TabIndex = 66
        Me.GroupBox2.TabStop = False
        '
        'ExpireLe_dt
        '
        Me.ExpireLe_dt.EditValue = Nothing
        Me.ExpireLe_dt.Enabled = False
        Me.ExpireLe_dt.Location = New System.Drawing.Point(85, 73)
        Me.ExpireLe_dt.Name = "ExpireLe_dt"
        Me.ExpireLe_dt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ExpireLe_dt.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ExpireLe_dt.Size = New System.Drawing.Size(100, 20)
        Me.ExpireLe_dt.TabIndex = 77
        Me.ExpireLe_dt.Tag = "DATEPEREMP"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(25, 76)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 13)
        Me.Label12.TabIndex = 76
        Me.Label12.Text = "Expire Le:"
        '
        'AddLot_btn
        '
        Me.AddLot_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AddLot_btn.Image = CType(resources.GetObject("AddLot_btn.Image"), System.Drawing.Image)
        Me.AddLot_btn.Location = New System.Drawing.Point(430, 45)
        Me.AddLot_btn.Name = "AddLot_btn"
        Me.AddLot_btn.Size = New System.Drawing.Size(30, 24)
        Me.AddLot_btn.TabIndex = 75
        '
        'ClearLot_btn
        '
        Me.ClearLot_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ClearLot_btn.Image = CType(resources.GetObject("ClearLot_btn.Image"), System.Drawing.Image)
        Me.ClearLot_btn.Location = New System.Drawing.Point(394, 44)
        Me.ClearLot_btn.Name = "ClearLot_btn"
        Me.ClearLot_btn.Size = New System.Drawing.Size(30, 24)
        Me.ClearLot_btn.TabIndex = 74
        '
        'LOTID_txt
        '
        Me.LOTID_txt.EditValue = ""
        Me.LOTID_txt.Enabled = False
        Me.LOTID_txt.Location = New System.Drawing.Point(252, 47)
        Me.LOTID_txt.Name = "LOTID_txt"
        Me.LOTID_txt.Size = New System.Drawing.Size(100, 20)
        Me.LOTID_txt.TabIndex = 73
        Me.LOTID_txt.Tag = "LOTID"
        '
        'CodeLot_txt
        '
        Me.CodeLot_txt.Enabled = False
        Me.CodeLot_txt.Location = New System.Drawing.Point(85, 47)
        Me.CodeLot_txt.Name = "CodeLot_txt"
        Me.CodeLot_txt.Size = New System.Drawing.Size(162, 20)
        Me.CodeLot_txt.TabIndex = 72
        Me.CodeLot_txt.Tag = "LOTCODE"
        '
        'SelectLot_btn
        '
        Me.SelectLot_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectLot_btn.Image = CType(resources.GetObject("SelectLot_btn.Image"), System.Drawing.Image)
        Me.SelectLot_btn.Location = New System.Drawing.Point(358, 45)
        Me.SelectLot_btn.Name = "SelectLot_btn"
        Me.SelectLot_btn.Size = New System.Drawing.Size(30, 24)
        Me.SelectLot_btn.TabIndex = 71
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(54, 50)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(26, 13)
        Me.Label13.TabIndex = 70
        Me.Label13.Text = "Lot:"
        '
        'PRODID_txt
        '
        '
        '
        '
        Me.PRODID_txt.Border.Class = "TextBoxBorder"
        Me.PRODID_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PRODID_txt.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.PRODID_txt.ButtonCustom2.Tooltip = ""
        Me.PRODID_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRODID_txt.Location = New System.Drawing.Point(309, 20)
        Me.PRODID_txt.Name = "PRODID_txt"
        Me.PRODID_txt.PreventEnterBeep = True
        Me.PRODID_txt.ReadOnly = True
        Me.PRODID_txt.Size = New System.Drawing.Size(77, 21)
        Me.PRODID_txt.TabIndex = 60
        Me.PRODID_txt.Tag = "PRODID"
        '
        'Clear_btn
        '
        Me.Clear_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Clear_btn.Image = CType(resources.GetObject("Clear_btn.Image"), System.Drawing.Image)
        Me.Clear_btn.Location = New System.Drawing.Point(428, 18)
        Me.Clear_btn.Name = "Clear_btn"
        Me.Clear_btn.Size = New System.Drawing.Size(30, 24)
        Me.Clear_btn.TabIndex = 69
        '
        'Qte_DoubleInput
        '
        Me.Qte_DoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.Qte_DoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Qte_DoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Qte_DoubleInput.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Qte_DoubleInput.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Qte_DoubleInput.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Qte_DoubleInput.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Qte_DoubleInput.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Qte_DoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Qte_DoubleInput.ButtonFreeText.Tooltip = ""
        Me.Qte_DoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qte_DoubleInput.Increment = 1.0R
        Me.Qte_DoubleInput.Location = New System.Drawing.Point(85, 99)
        Me.Qte_DoubleInput.Name = "Qte_DoubleInput"
        Me.Qte_DoubleInput.Size = New System.Drawing.Size(113, 24)
        Me.Qte_DoubleInput.TabIndex = 40
        Me.Qte_DoubleInput.Tag = "Qte"
        '
        'SelectSUBPROD_btn
        '
        Me.SelectSUBPROD_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectSUBPROD_btn.Image = CType(resources.GetObject("SelectSUBPROD_btn.Image"), System.Drawing.Image)
        Me.SelectSUBPROD_btn.Location = New System.Drawing.Point(392, 18)
        Me.SelectSUBPROD_btn.Name = "SelectSUBPROD_btn"
        Me.SelectSUBPROD_btn.Size = New System.Drawing.Size(30, 24)
        Me.SelectSUBPROD_btn.TabIndex = 68
        '
        'BTIDTextBoxX
        '
        '
        '
        '
        Me.BTIDTextBoxX.Border.Class = "TextBoxBorder"
        Me.BTIDTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BTIDTextBoxX.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.BTIDTextBoxX.ButtonCustom2.Tooltip = ""
        Me.BTIDTextBoxX.Location = New System.Drawing.Point(370, 95)
        Me.BTIDTextBoxX.Name = "BTIDTextBoxX"
        Me.BTIDTextBoxX.PreventEnterBeep = True
        Me.BTIDTextBoxX.Size = New System.Drawing.Size(75, 21)
        Me.BTIDTextBoxX.TabIndex = 2
        Me.BTIDTextBoxX.Tag = "BTID"
        Me.BTIDTextBoxX.Visible = False
        '
        'PROD_LIBELLE_txt
        '
        '
        '
        '
        Me.PROD_LIBELLE_txt.Border.Class = "TextBoxBorder"
        Me.PROD_LIBELLE_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PROD_LIBELLE_txt.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.PROD_LIBELLE_txt.ButtonCustom2.Tooltip = ""
        Me.PROD_LIBELLE_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_LIBELLE_txt.Location = New System.Drawing.Point(85, 20)
        Me.PROD_LIBELLE_txt.Name = "PROD_LIBELLE_txt"
        Me.PROD_LIBELLE_txt.PreventEnterBeep = True
        Me.PROD_LIBELLE_txt.ReadOnly = True
        Me.PROD_LIBELLE_txt.Size = New System.Drawing.Size(218, 21)
        Me.PROD_LIBELLE_txt.TabIndex = 6
        Me.PROD_LIBELLE_txt.Tag = ""
        '
        'Sortir_btn
        '
        Me.Sortir_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Sortir_btn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sortir_btn.Appearance.Options.UseFont = True
        Me.Sortir_btn.Image = CType(resources.GetObject("Sortir_btn.Image"), System.Drawing.Image)
        Me.Sortir_btn.Location = New System.Drawing.Point(271, 160)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(105, 28)
        Me.Sortir_btn.TabIndex = 68
        Me.Sortir_btn.Text = "Sortir"
        '
        'Ajouter_btn
        '
        Me.Ajouter_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Ajouter_btn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ajouter_btn.Appearance.Options.UseFont = True
        Me.Ajouter_btn.Image = CType(resources.GetObject("Ajouter_btn.Image"), System.Drawing.Image)
        Me.Ajouter_btn.Location = New System.Drawing.Point(382, 160)
        Me.Ajouter_btn.Name = "Ajouter_btn"
        Me.Ajouter_btn.Size = New System.Drawing.Size(105, 28)
        Me.Ajouter_btn.TabIndex = 67
        Me.Ajouter_btn.Text = "Inserer"
        '
        'LigneProductionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(499, 198)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Sortir_btn)
        Me.Controls.Add(Me.Ajouter_btn)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LigneProductionForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ajouter une Production"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ExpireLe_dt.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpireLe_dt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOTID_txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeLot_txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qte_DoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LibelleLabel As System.Windows.Forms.Label
    Friend WithEvents Qt_Label As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PRODID_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Clear_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Qte_DoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents SelectSUBPROD_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BTIDTextBoxX As TextBoxX
    Friend WithEvents PROD_LIBELLE_txt As TextBoxX
    Friend WithEvents Sortir_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Ajouter_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ExpireLe_dt As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label12 As Label
    Friend WithEvents AddLot_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ClearLot_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LOTID_txt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CodeLot_txt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SelectLot_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label13 As Label
End Class
