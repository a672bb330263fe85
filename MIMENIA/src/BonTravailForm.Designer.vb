<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BonTravailForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BonTravailForm))
        Dim Label7 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ImprimerSide_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Enregistrer_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Net_payerDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Date_effetDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Numero_txt = New DevExpress.XtraEditors.TextEdit()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.EDIT_SUBPROD_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.REMOVE_PROD_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.ADD_PRODUCTION_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Ligne_Production_Grid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.Ligne_Consommation_Grid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.ID_txt = New DevExpress.XtraEditors.TextEdit()
        Label7 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Net_payerDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numero_txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Ligne_Production_Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Ligne_Consommation_Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ID_txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(43, 60)
        Label7.Name = "Date_effetLabel"
        Label7.Size = New System.Drawing.Size(34, 13)
        Label7.TabIndex = 29
        Label7.Text = "Date:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(20, 89)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(57, 13)
        Label3.TabIndex = 32
        Label3.Text = "Montant:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ImprimerSide_btn)
        Me.GroupBox1.Controls.Add(Me.Enregistrer_btn)
        Me.GroupBox1.Controls.Add(Me.Net_payerDoubleInput)
        Me.GroupBox1.Controls.Add(Me.Date_effetDateTimePicker)
        Me.GroupBox1.Controls.Add(Label7)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Numero_txt)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(499, 127)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Infos"
        '
        'ImprimerSide_btn
        '
        Me.ImprimerSide_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ImprimerSide_btn.Image = CType(resources.GetObject("ImprimerSide_btn.Image"), System.Drawing.Image)
        Me.ImprimerSide_btn.Location = New System.Drawing.Point(361, 61)
        Me.ImprimerSide_btn.Name = "ImprimerSide_btn"
        Me.ImprimerSide_btn.Size = New System.Drawing.Size(121, 31)
        Me.ImprimerSide_btn.TabIndex = 2
        Me.ImprimerSide_btn.Text = "Imprimer Ctrl+P"
        '
        'Enregistrer_btn
        '
        Me.Enregistrer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Enregistrer_btn.Image = CType(resources.GetObject("Enregistrer_btn.Image"), System.Drawing.Image)
        Me.Enregistrer_btn.Location = New System.Drawing.Point(361, 24)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(121, 31)
        Me.Enregistrer_btn.TabIndex = 4
        Me.Enregistrer_btn.Text = "Enregistrer Ctrl+S"
        '
        'Net_payerDoubleInput
        '
        Me.Net_payerDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.Net_payerDoubleInput.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Net_payerDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Net_payerDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Net_payerDoubleInput.BackgroundStyle.PaddingRight = 5
        Me.Net_payerDoubleInput.ButtonCalculator.Tooltip = ""
        Me.Net_payerDoubleInput.ButtonClear.Tooltip = ""
        Me.Net_payerDoubleInput.ButtonCustom.Tooltip = ""
        Me.Net_payerDoubleInput.ButtonCustom2.Tooltip = ""
        Me.Net_payerDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Net_payerDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Net_payerDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Net_payerDoubleInput.FocusHighlightColor = System.Drawing.Color.White
        Me.Net_payerDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Net_payerDoubleInput.ForeColor = System.Drawing.Color.Red
        Me.Net_payerDoubleInput.Increment = 1.0R
        Me.Net_payerDoubleInput.IsInputReadOnly = True
        Me.Net_payerDoubleInput.Location = New System.Drawing.Point(82, 83)
        Me.Net_payerDoubleInput.Name = "Net_payerDoubleInput"
        Me.Net_payerDoubleInput.Size = New System.Drawing.Size(204, 26)
        Me.Net_payerDoubleInput.TabIndex = 31
        Me.Net_payerDoubleInput.Tag = "Net_payer"
        '
        'Date_effetDateTimePicker
        '
        Me.Date_effetDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Date_effetDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Date_effetDateTimePicker.Location = New System.Drawing.Point(82, 56)
        Me.Date_effetDateTimePicker.Name = "Date_effetDateTimePicker"
        Me.Date_effetDateTimePicker.Size = New System.Drawing.Size(123, 21)
        Me.Date_effetDateTimePicker.TabIndex = 30
        Me.Date_effetDateTimePicker.Tag = "Date_effet"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(29, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Numéro:"
        '
        'Numero_txt
        '
        Me.Numero_txt.Enabled = False
        Me.Numero_txt.Location = New System.Drawing.Point(82, 30)
        Me.Numero_txt.Name = "Numero_txt"
        Me.Numero_txt.Size = New System.Drawing.Size(204, 20)
        Me.Numero_txt.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.EDIT_SUBPROD_btn)
        Me.GroupBox2.Controls.Add(Me.REMOVE_PROD_btn)
        Me.GroupBox2.Controls.Add(Me.ADD_PRODUCTION_btn)
        Me.GroupBox2.Controls.Add(Me.Ligne_Production_Grid)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 145)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(499, 376)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Productions"
        '
        'EDIT_SUBPROD_btn
        '
        Me.EDIT_SUBPROD_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.EDIT_SUBPROD_btn.Image = CType(resources.GetObject("EDIT_SUBPROD_btn.Image"), System.Drawing.Image)
        Me.EDIT_SUBPROD_btn.Location = New System.Drawing.Point(77, 29)
        Me.EDIT_SUBPROD_btn.Name = "EDIT_SUBPROD_btn"
        Me.EDIT_SUBPROD_btn.Size = New System.Drawing.Size(43, 33)
        Me.EDIT_SUBPROD_btn.TabIndex = 72
        '
        'REMOVE_PROD_btn
        '
        Me.REMOVE_PROD_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.REMOVE_PROD_btn.Image = CType(resources.GetObject("REMOVE_PROD_btn.Image"), System.Drawing.Image)
        Me.REMOVE_PROD_btn.Location = New System.Drawing.Point(126, 29)
        Me.REMOVE_PROD_btn.Name = "REMOVE_PROD_btn"
        Me.REMOVE_PROD_btn.Size = New System.Drawing.Size(43, 33)
        Me.REMOVE_PROD_btn.TabIndex = 74
        '
        'ADD_PRODUCTION_btn
        '
        Me.ADD_PRODUCTION_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ADD_PRODUCTION_btn.Image = CType(resources.GetObject("ADD_PRODUCTION_btn.Image"), System.Drawing.Image)
        Me.ADD_PRODUCTION_btn.Location = New System.Drawing.Point(28, 29)
        Me.ADD_PRODUCTION_btn.Name = "ADD_PRODUCTION_btn"
        Me.ADD_PRODUCTION_btn.Size = New System.Drawing.Size(43, 33)
        Me.ADD_PRODUCTION_btn.TabIndex = 73
        '
        'Ligne_Production_Grid
        '
        Me.Ligne_Production_Grid.AllowUserToAddRows = False
        Me.Ligne_Production_Grid.AllowUserToDeleteRows = False
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Ligne_Production_Grid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.Ligne_Production_Grid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Ligne_Production_Grid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.Ligne_Production_Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Ligne_Production_Grid.DefaultCellStyle = DataGridViewCellStyle19
        Me.Ligne_Production_Grid.EnableHeadersVisualStyles = False
        Me.Ligne_Production_Grid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.Ligne_Production_Grid.Location = New System.Drawing.Point(6, 73)
        Me.Ligne_Production_Grid.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Ligne_Production_Grid.MultiSelect = False
        Me.Ligne_Production_Grid.Name = "Ligne_Production_Grid"
        Me.Ligne_Production_Grid.ReadOnly = True
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Ligne_Production_Grid.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.Ligne_Production_Grid.RowHeadersWidth = 10
        Me.Ligne_Production_Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Ligne_Production_Grid.Size = New System.Drawing.Size(487, 290)
        Me.Ligne_Production_Grid.TabIndex = 5
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.SimpleButton3)
        Me.GroupBox3.Controls.Add(Me.Ligne_Consommation_Grid)
        Me.GroupBox3.Controls.Add(Me.SimpleButton1)
        Me.GroupBox3.Controls.Add(Me.SimpleButton2)
        Me.GroupBox3.Location = New System.Drawing.Point(517, 145)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(499, 376)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Consommations"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SimpleButton3.Image = CType(resources.GetObject("SimpleButton3.Image"), System.Drawing.Image)
        Me.SimpleButton3.Location = New System.Drawing.Point(76, 29)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(43, 33)
        Me.SimpleButton3.TabIndex = 72
        '
        'Ligne_Consommation_Grid
        '
        Me.Ligne_Consommation_Grid.AllowUserToAddRows = False
        Me.Ligne_Consommation_Grid.AllowUserToDeleteRows = False
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Ligne_Consommation_Grid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle21
        Me.Ligne_Consommation_Grid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Ligne_Consommation_Grid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.Ligne_Consommation_Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Ligne_Consommation_Grid.DefaultCellStyle = DataGridViewCellStyle23
        Me.Ligne_Consommation_Grid.EnableHeadersVisualStyles = False
        Me.Ligne_Consommation_Grid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.Ligne_Consommation_Grid.Location = New System.Drawing.Point(6, 73)
        Me.Ligne_Consommation_Grid.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Ligne_Consommation_Grid.MultiSelect = False
        Me.Ligne_Consommation_Grid.Name = "Ligne_Consommation_Grid"
        Me.Ligne_Consommation_Grid.ReadOnly = True
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Ligne_Consommation_Grid.RowHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.Ligne_Consommation_Grid.RowHeadersWidth = 10
        Me.Ligne_Consommation_Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Ligne_Consommation_Grid.Size = New System.Drawing.Size(487, 290)
        Me.Ligne_Consommation_Grid.TabIndex = 6
        '
        'SimpleButton1
        '
        Me.SimpleButton1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(27, 29)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(43, 33)
        Me.SimpleButton1.TabIndex = 73
        '
        'SimpleButton2
        '
        Me.SimpleButton2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(125, 29)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(43, 33)
        Me.SimpleButton2.TabIndex = 74
        '
        'ID_txt
        '
        Me.ID_txt.Enabled = False
        Me.ID_txt.Location = New System.Drawing.Point(517, 33)
        Me.ID_txt.Name = "ID_txt"
        Me.ID_txt.Size = New System.Drawing.Size(204, 20)
        Me.ID_txt.TabIndex = 33
        '
        'BonTravailForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1098, 533)
        Me.Controls.Add(Me.ID_txt)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BonTravailForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bon Travail"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Net_payerDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numero_txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.Ligne_Production_Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.Ligne_Consommation_Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ID_txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Numero_txt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Net_payerDoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents Date_effetDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Ligne_Production_Grid As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents Ligne_Consommation_Grid As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents ImprimerSide_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Enregistrer_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EDIT_SUBPROD_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents REMOVE_PROD_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ADD_PRODUCTION_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ID_txt As DevExpress.XtraEditors.TextEdit
End Class
