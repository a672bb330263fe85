<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TBForm
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim Column1Label As System.Windows.Forms.Label
        Dim Column2Label As System.Windows.Forms.Label
        Dim Column3Label As System.Windows.Forms.Label
        Dim Column4Label As System.Windows.Forms.Label
        Dim Column5Label As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim REMISELabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim NomLabel As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TBForm))
        Me.HT_dbl = New DevComponents.Editors.DoubleInput()
        Me.TVA_dbl = New DevComponents.Editors.DoubleInput()
        Me.TIMBRE_dbl = New DevComponents.Editors.DoubleInput()
        Me.TTC_dbl = New DevComponents.Editors.DoubleInput()
        Me.Marge_dbl = New DevComponents.Editors.DoubleInput()
        Me.Du_Date = New System.Windows.Forms.DateTimePicker()
        Me.Au_Date = New System.Windows.Forms.DateTimePicker()
        Me.REMISEDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Encaissement_dbl = New DevComponents.Editors.DoubleInput()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.HT_Achat_dbl = New DevComponents.Editors.DoubleInput()
        Me.TVA_Achat_dbl = New DevComponents.Editors.DoubleInput()
        Me.Timbre_Achat_dbl = New DevComponents.Editors.DoubleInput()
        Me.TTC_Achat_dbl = New DevComponents.Editors.DoubleInput()
        Me.Actualiser_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SoldeFournisseur_lbl = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.SoldeClient_lbl = New DevExpress.XtraEditors.LabelControl()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ProchePeremption_lbl = New DevExpress.XtraEditors.LabelControl()
        Me.Premption_lbl = New DevExpress.XtraEditors.LabelControl()
        Me.StockMin_lbl = New DevExpress.XtraEditors.LabelControl()
        Me.ProduitBloque_lbl = New DevExpress.XtraEditors.LabelControl()
        Me.RuptureStock_lbl = New DevExpress.XtraEditors.LabelControl()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.ToDay_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Week_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Month_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Year_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Clear_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.SelectFournisseur_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.SelectClient_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Type_Tiers_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Code_Tiers_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.NomTiers_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.REcalculerBenefice_btn = New DevExpress.XtraEditors.SimpleButton()
        Column1Label = New System.Windows.Forms.Label()
        Column2Label = New System.Windows.Forms.Label()
        Column3Label = New System.Windows.Forms.Label()
        Column4Label = New System.Windows.Forms.Label()
        Column5Label = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        REMISELabel = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        NomLabel = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        CType(Me.HT_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TVA_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TIMBRE_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTC_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Marge_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REMISEDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Encaissement_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.HT_Achat_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TVA_Achat_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Timbre_Achat_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTC_Achat_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Column1Label
        '
        Column1Label.AutoSize = True
        Column1Label.Location = New System.Drawing.Point(28, 24)
        Column1Label.Name = "Column1Label"
        Column1Label.Size = New System.Drawing.Size(24, 13)
        Column1Label.TabIndex = 2
        Column1Label.Text = "HT:"
        '
        'Column2Label
        '
        Column2Label.AutoSize = True
        Column2Label.Location = New System.Drawing.Point(22, 50)
        Column2Label.Name = "Column2Label"
        Column2Label.Size = New System.Drawing.Size(30, 13)
        Column2Label.TabIndex = 4
        Column2Label.Text = "TVA:"
        '
        'Column3Label
        '
        Column3Label.AutoSize = True
        Column3Label.Location = New System.Drawing.Point(9, 76)
        Column3Label.Name = "Column3Label"
        Column3Label.Size = New System.Drawing.Size(43, 13)
        Column3Label.TabIndex = 6
        Column3Label.Text = "Timbre:"
        '
        'Column4Label
        '
        Column4Label.AutoSize = True
        Column4Label.Location = New System.Drawing.Point(26, 102)
        Column4Label.Name = "Column4Label"
        Column4Label.Size = New System.Drawing.Size(26, 13)
        Column4Label.TabIndex = 8
        Column4Label.Text = "TTC"
        '
        'Column5Label
        '
        Column5Label.AutoSize = True
        Column5Label.Location = New System.Drawing.Point(11, 180)
        Column5Label.Name = "Column5Label"
        Column5Label.Size = New System.Drawing.Size(41, 13)
        Column5Label.TabIndex = 10
        Column5Label.Text = "Marge:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(484, 42)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(25, 13)
        Label1.TabIndex = 13
        Label1.Text = "DU:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(656, 42)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(25, 13)
        Label2.TabIndex = 15
        Label2.Text = "AU:"
        '
        'REMISELabel
        '
        REMISELabel.AutoSize = True
        REMISELabel.Location = New System.Drawing.Point(7, 125)
        REMISELabel.Name = "REMISELabel"
        REMISELabel.Size = New System.Drawing.Size(45, 13)
        REMISELabel.TabIndex = 15
        REMISELabel.Text = "Remise:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(22, 102)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(26, 13)
        Label5.TabIndex = 23
        Label5.Text = "TTC"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(5, 76)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(43, 13)
        Label6.TabIndex = 21
        Label6.Text = "Timbre:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(18, 50)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(30, 13)
        Label7.TabIndex = 19
        Label7.Text = "TVA:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(24, 24)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(24, 13)
        Label8.TabIndex = 17
        Label8.Text = "HT:"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(484, 102)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(61, 13)
        Label19.TabIndex = 41
        Label19.Text = "Type Tiers:"
        Label19.Visible = False
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(889, 76)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(62, 13)
        Label21.TabIndex = 42
        Label21.Text = "Code Tiers:"
        Label21.Visible = False
        '
        'NomLabel
        '
        NomLabel.AutoSize = True
        NomLabel.Location = New System.Drawing.Point(484, 74)
        NomLabel.Name = "NomLabel"
        NomLabel.Size = New System.Drawing.Size(34, 13)
        NomLabel.TabIndex = 43
        NomLabel.Text = "Tiers:"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(11, 154)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(45, 13)
        Label22.TabIndex = 17
        Label22.Text = "Encais.:"
        '
        'HT_dbl
        '
        Me.HT_dbl.AllowEmptyState = False
        '
        '
        '
        Me.HT_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.HT_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.HT_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.HT_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.HT_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.HT_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.HT_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.HT_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.HT_dbl.ButtonFreeText.Tooltip = ""
        Me.HT_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HT_dbl.Increment = 1.0R
        Me.HT_dbl.IsInputReadOnly = True
        Me.HT_dbl.Location = New System.Drawing.Point(57, 19)
        Me.HT_dbl.Name = "HT_dbl"
        Me.HT_dbl.Size = New System.Drawing.Size(161, 24)
        Me.HT_dbl.TabIndex = 3
        '
        'TVA_dbl
        '
        Me.TVA_dbl.AllowEmptyState = False
        '
        '
        '
        Me.TVA_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TVA_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TVA_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.TVA_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.TVA_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.TVA_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.TVA_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.TVA_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TVA_dbl.ButtonFreeText.Tooltip = ""
        Me.TVA_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TVA_dbl.Increment = 1.0R
        Me.TVA_dbl.IsInputReadOnly = True
        Me.TVA_dbl.Location = New System.Drawing.Point(57, 45)
        Me.TVA_dbl.Name = "TVA_dbl"
        Me.TVA_dbl.Size = New System.Drawing.Size(161, 24)
        Me.TVA_dbl.TabIndex = 5
        '
        'TIMBRE_dbl
        '
        Me.TIMBRE_dbl.AllowEmptyState = False
        '
        '
        '
        Me.TIMBRE_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TIMBRE_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TIMBRE_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.TIMBRE_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.TIMBRE_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.TIMBRE_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.TIMBRE_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.TIMBRE_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TIMBRE_dbl.ButtonFreeText.Tooltip = ""
        Me.TIMBRE_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TIMBRE_dbl.Increment = 1.0R
        Me.TIMBRE_dbl.IsInputReadOnly = True
        Me.TIMBRE_dbl.Location = New System.Drawing.Point(57, 71)
        Me.TIMBRE_dbl.Name = "TIMBRE_dbl"
        Me.TIMBRE_dbl.Size = New System.Drawing.Size(161, 24)
        Me.TIMBRE_dbl.TabIndex = 7
        '
        'TTC_dbl
        '
        Me.TTC_dbl.AllowEmptyState = False
        '
        '
        '
        Me.TTC_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TTC_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TTC_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.TTC_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.TTC_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.TTC_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.TTC_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.TTC_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TTC_dbl.ButtonFreeText.Tooltip = ""
        Me.TTC_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTC_dbl.Increment = 1.0R
        Me.TTC_dbl.IsInputReadOnly = True
        Me.TTC_dbl.Location = New System.Drawing.Point(57, 97)
        Me.TTC_dbl.Name = "TTC_dbl"
        Me.TTC_dbl.Size = New System.Drawing.Size(161, 24)
        Me.TTC_dbl.TabIndex = 9
        '
        'Marge_dbl
        '
        Me.Marge_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Marge_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Marge_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Marge_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Marge_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Marge_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Marge_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Marge_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Marge_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Marge_dbl.ButtonFreeText.Tooltip = ""
        Me.Marge_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Marge_dbl.Increment = 1.0R
        Me.Marge_dbl.IsInputReadOnly = True
        Me.Marge_dbl.Location = New System.Drawing.Point(57, 175)
        Me.Marge_dbl.Name = "Marge_dbl"
        Me.Marge_dbl.Size = New System.Drawing.Size(161, 24)
        Me.Marge_dbl.TabIndex = 11
        '
        'Du_Date
        '
        Me.Du_Date.CustomFormat = "dd/MM/yyyy"
        Me.Du_Date.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Du_Date.Location = New System.Drawing.Point(513, 38)
        Me.Du_Date.Name = "Du_Date"
        Me.Du_Date.Size = New System.Drawing.Size(129, 21)
        Me.Du_Date.TabIndex = 12
        Me.Du_Date.Value = New Date(2024, 12, 24, 0, 17, 0, 0)
        '
        'Au_Date
        '
        Me.Au_Date.CustomFormat = "dd/MM/yyyy"
        Me.Au_Date.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Au_Date.Location = New System.Drawing.Point(685, 38)
        Me.Au_Date.Name = "Au_Date"
        Me.Au_Date.Size = New System.Drawing.Size(138, 21)
        Me.Au_Date.TabIndex = 14
        '
        'REMISEDoubleInput
        '
        Me.REMISEDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.REMISEDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.REMISEDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.REMISEDoubleInput.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.REMISEDoubleInput.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.REMISEDoubleInput.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.REMISEDoubleInput.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.REMISEDoubleInput.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.REMISEDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.REMISEDoubleInput.ButtonFreeText.Tooltip = ""
        Me.REMISEDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.REMISEDoubleInput.Increment = 1.0R
        Me.REMISEDoubleInput.IsInputReadOnly = True
        Me.REMISEDoubleInput.Location = New System.Drawing.Point(57, 123)
        Me.REMISEDoubleInput.Name = "REMISEDoubleInput"
        Me.REMISEDoubleInput.Size = New System.Drawing.Size(161, 24)
        Me.REMISEDoubleInput.TabIndex = 16
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Encaissement_dbl)
        Me.GroupBox2.Controls.Add(Label22)
        Me.GroupBox2.Controls.Add(Column1Label)
        Me.GroupBox2.Controls.Add(Me.Marge_dbl)
        Me.GroupBox2.Controls.Add(REMISELabel)
        Me.GroupBox2.Controls.Add(Column4Label)
        Me.GroupBox2.Controls.Add(Me.HT_dbl)
        Me.GroupBox2.Controls.Add(Column5Label)
        Me.GroupBox2.Controls.Add(Me.REMISEDoubleInput)
        Me.GroupBox2.Controls.Add(Me.TTC_dbl)
        Me.GroupBox2.Controls.Add(Me.TVA_dbl)
        Me.GroupBox2.Controls.Add(Column3Label)
        Me.GroupBox2.Controls.Add(Column2Label)
        Me.GroupBox2.Controls.Add(Me.TIMBRE_dbl)
        Me.GroupBox2.Location = New System.Drawing.Point(484, 125)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(231, 223)
        Me.GroupBox2.TabIndex = 17
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ventes"
        '
        'Encaissement_dbl
        '
        Me.Encaissement_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Encaissement_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Encaissement_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Encaissement_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Encaissement_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Encaissement_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Encaissement_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Encaissement_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Encaissement_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Encaissement_dbl.ButtonFreeText.Tooltip = ""
        Me.Encaissement_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Encaissement_dbl.Increment = 1.0R
        Me.Encaissement_dbl.IsInputReadOnly = True
        Me.Encaissement_dbl.Location = New System.Drawing.Point(57, 149)
        Me.Encaissement_dbl.Name = "Encaissement_dbl"
        Me.Encaissement_dbl.Size = New System.Drawing.Size(161, 24)
        Me.Encaissement_dbl.TabIndex = 18
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.HT_Achat_dbl)
        Me.GroupBox1.Controls.Add(Label8)
        Me.GroupBox1.Controls.Add(Me.TVA_Achat_dbl)
        Me.GroupBox1.Controls.Add(Label7)
        Me.GroupBox1.Controls.Add(Me.Timbre_Achat_dbl)
        Me.GroupBox1.Controls.Add(Label5)
        Me.GroupBox1.Controls.Add(Label6)
        Me.GroupBox1.Controls.Add(Me.TTC_Achat_dbl)
        Me.GroupBox1.Location = New System.Drawing.Point(721, 125)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(225, 186)
        Me.GroupBox1.TabIndex = 29
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Achats"
        '
        'HT_Achat_dbl
        '
        Me.HT_Achat_dbl.AllowEmptyState = False
        '
        '
        '
        Me.HT_Achat_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.HT_Achat_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.HT_Achat_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.HT_Achat_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.HT_Achat_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.HT_Achat_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.HT_Achat_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.HT_Achat_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.HT_Achat_dbl.ButtonFreeText.Tooltip = ""
        Me.HT_Achat_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HT_Achat_dbl.Increment = 1.0R
        Me.HT_Achat_dbl.IsInputReadOnly = True
        Me.HT_Achat_dbl.Location = New System.Drawing.Point(53, 19)
        Me.HT_Achat_dbl.Name = "HT_Achat_dbl"
        Me.HT_Achat_dbl.Size = New System.Drawing.Size(161, 24)
        Me.HT_Achat_dbl.TabIndex = 18
        '
        'TVA_Achat_dbl
        '
        Me.TVA_Achat_dbl.AllowEmptyState = False
        '
        '
        '
        Me.TVA_Achat_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TVA_Achat_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TVA_Achat_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.TVA_Achat_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.TVA_Achat_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.TVA_Achat_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.TVA_Achat_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.TVA_Achat_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TVA_Achat_dbl.ButtonFreeText.Tooltip = ""
        Me.TVA_Achat_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TVA_Achat_dbl.Increment = 1.0R
        Me.TVA_Achat_dbl.IsInputReadOnly = True
        Me.TVA_Achat_dbl.Location = New System.Drawing.Point(53, 45)
        Me.TVA_Achat_dbl.Name = "TVA_Achat_dbl"
        Me.TVA_Achat_dbl.Size = New System.Drawing.Size(161, 24)
        Me.TVA_Achat_dbl.TabIndex = 20
        '
        'Timbre_Achat_dbl
        '
        Me.Timbre_Achat_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Timbre_Achat_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Timbre_Achat_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Timbre_Achat_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Timbre_Achat_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Timbre_Achat_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Timbre_Achat_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Timbre_Achat_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Timbre_Achat_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Timbre_Achat_dbl.ButtonFreeText.Tooltip = ""
        Me.Timbre_Achat_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Timbre_Achat_dbl.Increment = 1.0R
        Me.Timbre_Achat_dbl.IsInputReadOnly = True
        Me.Timbre_Achat_dbl.Location = New System.Drawing.Point(53, 71)
        Me.Timbre_Achat_dbl.Name = "Timbre_Achat_dbl"
        Me.Timbre_Achat_dbl.Size = New System.Drawing.Size(161, 24)
        Me.Timbre_Achat_dbl.TabIndex = 22
        '
        'TTC_Achat_dbl
        '
        Me.TTC_Achat_dbl.AllowEmptyState = False
        '
        '
        '
        Me.TTC_Achat_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TTC_Achat_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TTC_Achat_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.TTC_Achat_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.TTC_Achat_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.TTC_Achat_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.TTC_Achat_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.TTC_Achat_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TTC_Achat_dbl.ButtonFreeText.Tooltip = ""
        Me.TTC_Achat_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTC_Achat_dbl.Increment = 1.0R
        Me.TTC_Achat_dbl.IsInputReadOnly = True
        Me.TTC_Achat_dbl.Location = New System.Drawing.Point(53, 97)
        Me.TTC_Achat_dbl.Name = "TTC_Achat_dbl"
        Me.TTC_Achat_dbl.Size = New System.Drawing.Size(161, 24)
        Me.TTC_Achat_dbl.TabIndex = 24
        '
        'Actualiser_btn
        '
        Me.Actualiser_btn.Image = CType(resources.GetObject("Actualiser_btn.Image"), System.Drawing.Image)
        Me.Actualiser_btn.Location = New System.Drawing.Point(783, 9)
        Me.Actualiser_btn.Name = "Actualiser_btn"
        Me.Actualiser_btn.Size = New System.Drawing.Size(102, 23)
        Me.Actualiser_btn.TabIndex = 18
        Me.Actualiser_btn.Text = "Actualiser"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.SimpleButton1)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.SoldeFournisseur_lbl)
        Me.Panel1.Controls.Add(Me.LabelControl8)
        Me.Panel1.Controls.Add(Me.LabelControl10)
        Me.Panel1.Controls.Add(Me.SoldeClient_lbl)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.ProchePeremption_lbl)
        Me.Panel1.Controls.Add(Me.Premption_lbl)
        Me.Panel1.Controls.Add(Me.StockMin_lbl)
        Me.Panel1.Controls.Add(Me.ProduitBloque_lbl)
        Me.Panel1.Controls.Add(Me.RuptureStock_lbl)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(467, 636)
        Me.Panel1.TabIndex = 19
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = My.Resources.Resources._1421707249_table_refresh
        Me.SimpleButton1.Location = New System.Drawing.Point(360, 10)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(96, 23)
        Me.SimpleButton1.TabIndex = 17
        Me.SimpleButton1.Text = "Actualiser"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label10.Location = New System.Drawing.Point(21, 33)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(137, 29)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Statistiques"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.ForeColor = System.Drawing.Color.Yellow
        Me.Label9.Location = New System.Drawing.Point(260, 96)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(5, 304)
        Me.Label9.TabIndex = 15
        '
        'SoldeFournisseur_lbl
        '
        Me.SoldeFournisseur_lbl.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoldeFournisseur_lbl.Appearance.ForeColor = System.Drawing.Color.Red
        Me.SoldeFournisseur_lbl.Location = New System.Drawing.Point(278, 252)
        Me.SoldeFournisseur_lbl.Name = "SoldeFournisseur_lbl"
        Me.SoldeFournisseur_lbl.Size = New System.Drawing.Size(84, 16)
        Me.SoldeFournisseur_lbl.TabIndex = 10
        Me.SoldeFournisseur_lbl.Text = "1 003 000 DZD"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl8.Location = New System.Drawing.Point(278, 196)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl8.TabIndex = 11
        Me.LabelControl8.Text = "0 Transaction(s)"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl10.Location = New System.Drawing.Point(278, 307)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl10.TabIndex = 13
        Me.LabelControl10.Text = "0 Transaction(s)"
        '
        'SoldeClient_lbl
        '
        Me.SoldeClient_lbl.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoldeClient_lbl.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.SoldeClient_lbl.Location = New System.Drawing.Point(278, 142)
        Me.SoldeClient_lbl.Name = "SoldeClient_lbl"
        Me.SoldeClient_lbl.Size = New System.Drawing.Size(84, 16)
        Me.SoldeClient_lbl.TabIndex = 14
        Me.SoldeClient_lbl.Text = "2 000 000 DZD"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(278, 285)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(150, 19)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Transactions à terme"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(278, 229)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(134, 19)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Solde fournisseurs"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(278, 174)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(150, 19)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Transactions à terme"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(278, 120)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 19)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "Solde Clients"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Gold
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(23, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(5, 304)
        Me.Label3.TabIndex = 4
        '
        'ProchePeremption_lbl
        '
        Me.ProchePeremption_lbl.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProchePeremption_lbl.Appearance.ForeColor = System.Drawing.Color.Red
        Me.ProchePeremption_lbl.Location = New System.Drawing.Point(41, 252)
        Me.ProchePeremption_lbl.Name = "ProchePeremption_lbl"
        Me.ProchePeremption_lbl.Size = New System.Drawing.Size(67, 16)
        Me.ProchePeremption_lbl.TabIndex = 3
        Me.ProchePeremption_lbl.Text = "5 Produit(s)"
        '
        'Premption_lbl
        '
        Me.Premption_lbl.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Premption_lbl.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Premption_lbl.Location = New System.Drawing.Point(41, 196)
        Me.Premption_lbl.Name = "Premption_lbl"
        Me.Premption_lbl.Size = New System.Drawing.Size(67, 16)
        Me.Premption_lbl.TabIndex = 3
        Me.Premption_lbl.Text = "5 Produit(s)"
        '
        'StockMin_lbl
        '
        Me.StockMin_lbl.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StockMin_lbl.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.StockMin_lbl.Location = New System.Drawing.Point(41, 361)
        Me.StockMin_lbl.Name = "StockMin_lbl"
        Me.StockMin_lbl.Size = New System.Drawing.Size(67, 16)
        Me.StockMin_lbl.TabIndex = 3
        Me.StockMin_lbl.Text = "0 Produit(s)"
        '
        'ProduitBloque_lbl
        '
        Me.ProduitBloque_lbl.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProduitBloque_lbl.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.ProduitBloque_lbl.Location = New System.Drawing.Point(41, 307)
        Me.ProduitBloque_lbl.Name = "ProduitBloque_lbl"
        Me.ProduitBloque_lbl.Size = New System.Drawing.Size(67, 16)
        Me.ProduitBloque_lbl.TabIndex = 3
        Me.ProduitBloque_lbl.Text = "0 Produit(s)"
        '
        'RuptureStock_lbl
        '
        Me.RuptureStock_lbl.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RuptureStock_lbl.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.RuptureStock_lbl.Location = New System.Drawing.Point(41, 142)
        Me.RuptureStock_lbl.Name = "RuptureStock_lbl"
        Me.RuptureStock_lbl.Size = New System.Drawing.Size(67, 16)
        Me.RuptureStock_lbl.TabIndex = 3
        Me.RuptureStock_lbl.Text = "0 Produit(s)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(41, 339)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 19)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Stock Minimum"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(41, 285)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(125, 19)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Produits bloqués"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(41, 229)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(162, 19)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Proche de péremption"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(41, 174)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(125, 19)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "Produits périmés"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(41, 120)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(128, 19)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "Rupture de Stock"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.LabelControl2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 581)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(467, 55)
        Me.Panel2.TabIndex = 0
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.DodgerBlue
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Yellow
        Me.Label20.Location = New System.Drawing.Point(331, 7)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(97, 39)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "2020"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(320, 29)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "CyneRen Commerciale"
        '
        'ToDay_btn
        '
        Me.ToDay_btn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToDay_btn.Appearance.BackColor2 = System.Drawing.Color.White
        Me.ToDay_btn.Appearance.BorderColor = System.Drawing.Color.White
        Me.ToDay_btn.Appearance.Options.UseBackColor = True
        Me.ToDay_btn.Appearance.Options.UseBorderColor = True
        Me.ToDay_btn.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.ToDay_btn.Location = New System.Drawing.Point(484, 9)
        Me.ToDay_btn.Name = "ToDay_btn"
        Me.ToDay_btn.Size = New System.Drawing.Size(74, 23)
        Me.ToDay_btn.TabIndex = 30
        Me.ToDay_btn.Text = "Aujourd'hui"
        '
        'Week_btn
        '
        Me.Week_btn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Week_btn.Appearance.BackColor2 = System.Drawing.Color.White
        Me.Week_btn.Appearance.BorderColor = System.Drawing.Color.White
        Me.Week_btn.Appearance.Options.UseBackColor = True
        Me.Week_btn.Appearance.Options.UseBorderColor = True
        Me.Week_btn.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.Week_btn.Location = New System.Drawing.Point(557, 9)
        Me.Week_btn.Name = "Week_btn"
        Me.Week_btn.Size = New System.Drawing.Size(74, 23)
        Me.Week_btn.TabIndex = 31
        Me.Week_btn.Text = "Semaine"
        '
        'Month_btn
        '
        Me.Month_btn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Month_btn.Appearance.BackColor2 = System.Drawing.Color.White
        Me.Month_btn.Appearance.BorderColor = System.Drawing.Color.White
        Me.Month_btn.Appearance.Options.UseBackColor = True
        Me.Month_btn.Appearance.Options.UseBorderColor = True
        Me.Month_btn.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.Month_btn.Location = New System.Drawing.Point(630, 9)
        Me.Month_btn.Name = "Month_btn"
        Me.Month_btn.Size = New System.Drawing.Size(74, 23)
        Me.Month_btn.TabIndex = 32
        Me.Month_btn.Text = "Mois"
        '
        'Year_btn
        '
        Me.Year_btn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Year_btn.Appearance.BackColor2 = System.Drawing.Color.White
        Me.Year_btn.Appearance.BorderColor = System.Drawing.Color.White
        Me.Year_btn.Appearance.Options.UseBackColor = True
        Me.Year_btn.Appearance.Options.UseBorderColor = True
        Me.Year_btn.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.Year_btn.Location = New System.Drawing.Point(703, 9)
        Me.Year_btn.Name = "Year_btn"
        Me.Year_btn.Size = New System.Drawing.Size(74, 23)
        Me.Year_btn.TabIndex = 33
        Me.Year_btn.Text = "Année"
        '
        'Clear_btn
        '
        Me.Clear_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Clear_btn.Image = CType(resources.GetObject("Clear_btn.Image"), System.Drawing.Image)
        Me.Clear_btn.Location = New System.Drawing.Point(828, 71)
        Me.Clear_btn.Name = "Clear_btn"
        Me.Clear_btn.Size = New System.Drawing.Size(25, 21)
        Me.Clear_btn.TabIndex = 47
        '
        'SelectFournisseur_btn
        '
        Me.SelectFournisseur_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectFournisseur_btn.Location = New System.Drawing.Point(797, 71)
        Me.SelectFournisseur_btn.Name = "SelectFournisseur_btn"
        Me.SelectFournisseur_btn.Size = New System.Drawing.Size(25, 21)
        Me.SelectFournisseur_btn.TabIndex = 49
        Me.SelectFournisseur_btn.Text = "FR"
        '
        'SelectClient_btn
        '
        Me.SelectClient_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectClient_btn.Location = New System.Drawing.Point(766, 71)
        Me.SelectClient_btn.Name = "SelectClient_btn"
        Me.SelectClient_btn.Size = New System.Drawing.Size(25, 21)
        Me.SelectClient_btn.TabIndex = 50
        Me.SelectClient_btn.Text = "CL"
        '
        'Type_Tiers_txt
        '
        '
        '
        '
        Me.Type_Tiers_txt.Border.Class = "TextBoxBorder"
        Me.Type_Tiers_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Type_Tiers_txt.ButtonCustom.Tooltip = ""
        Me.Type_Tiers_txt.ButtonCustom2.Tooltip = ""
        Me.Type_Tiers_txt.Location = New System.Drawing.Point(551, 98)
        Me.Type_Tiers_txt.Name = "Type_Tiers_txt"
        Me.Type_Tiers_txt.PreventEnterBeep = True
        Me.Type_Tiers_txt.ReadOnly = True
        Me.Type_Tiers_txt.Size = New System.Drawing.Size(209, 21)
        Me.Type_Tiers_txt.TabIndex = 44
        Me.Type_Tiers_txt.Visible = False
        '
        'Code_Tiers_txt
        '
        '
        '
        '
        Me.Code_Tiers_txt.Border.Class = "TextBoxBorder"
        Me.Code_Tiers_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Code_Tiers_txt.ButtonCustom.Tooltip = ""
        Me.Code_Tiers_txt.ButtonCustom2.Tooltip = ""
        Me.Code_Tiers_txt.Location = New System.Drawing.Point(955, 72)
        Me.Code_Tiers_txt.Name = "Code_Tiers_txt"
        Me.Code_Tiers_txt.PreventEnterBeep = True
        Me.Code_Tiers_txt.ReadOnly = True
        Me.Code_Tiers_txt.Size = New System.Drawing.Size(103, 21)
        Me.Code_Tiers_txt.TabIndex = 45
        Me.Code_Tiers_txt.Visible = False
        '
        'NomTiers_txt
        '
        '
        '
        '
        Me.NomTiers_txt.Border.Class = "TextBoxBorder"
        Me.NomTiers_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NomTiers_txt.ButtonCustom.Tooltip = ""
        Me.NomTiers_txt.ButtonCustom2.Tooltip = ""
        Me.NomTiers_txt.Location = New System.Drawing.Point(522, 71)
        Me.NomTiers_txt.Name = "NomTiers_txt"
        Me.NomTiers_txt.PreventEnterBeep = True
        Me.NomTiers_txt.ReadOnly = True
        Me.NomTiers_txt.Size = New System.Drawing.Size(238, 21)
        Me.NomTiers_txt.TabIndex = 46
        '
        'REcalculerBenefice_btn
        '
        Me.REcalculerBenefice_btn.Image = CType(resources.GetObject("REcalculerBenefice_btn.Image"), System.Drawing.Image)
        Me.REcalculerBenefice_btn.Location = New System.Drawing.Point(484, 405)
        Me.REcalculerBenefice_btn.Name = "REcalculerBenefice_btn"
        Me.REcalculerBenefice_btn.Size = New System.Drawing.Size(231, 23)
        Me.REcalculerBenefice_btn.TabIndex = 51
        Me.REcalculerBenefice_btn.Text = "Recalculer le bénéfice"
        Me.REcalculerBenefice_btn.Visible = False
        '
        'TBForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(999, 636)
        Me.Controls.Add(Me.REcalculerBenefice_btn)
        Me.Controls.Add(Me.Clear_btn)
        Me.Controls.Add(Me.SelectFournisseur_btn)
        Me.Controls.Add(Me.SelectClient_btn)
        Me.Controls.Add(Me.Type_Tiers_txt)
        Me.Controls.Add(Me.Code_Tiers_txt)
        Me.Controls.Add(Me.NomTiers_txt)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Label21)
        Me.Controls.Add(NomLabel)
        Me.Controls.Add(Me.Year_btn)
        Me.Controls.Add(Me.Month_btn)
        Me.Controls.Add(Me.Week_btn)
        Me.Controls.Add(Me.ToDay_btn)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Actualiser_btn)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.Au_Date)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.Du_Date)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "TBForm"
        Me.Text = "Statistiques"
        CType(Me.HT_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TVA_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TIMBRE_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTC_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Marge_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REMISEDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Encaissement_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.HT_Achat_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TVA_Achat_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Timbre_Achat_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTC_Achat_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HT_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents TVA_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents TIMBRE_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents TTC_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Marge_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Du_Date As System.Windows.Forms.DateTimePicker
    Friend WithEvents Au_Date As System.Windows.Forms.DateTimePicker
    Friend WithEvents REMISEDoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents HT_Achat_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents TVA_Achat_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Timbre_Achat_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents TTC_Achat_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Actualiser_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SoldeFournisseur_lbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SoldeClient_lbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ProchePeremption_lbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Premption_lbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StockMin_lbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProduitBloque_lbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RuptureStock_lbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToDay_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Week_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Month_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Year_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Clear_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SelectFournisseur_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SelectClient_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Type_Tiers_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Code_Tiers_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents NomTiers_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents REcalculerBenefice_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Encaissement_dbl As DevComponents.Editors.DoubleInput
End Class
