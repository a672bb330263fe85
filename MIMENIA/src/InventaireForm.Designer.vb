<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InventaireForm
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
        Me.components = New System.ComponentModel.Container
        Dim RemarqueLabel As System.Windows.Forms.Label
        Dim ModeLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim NomLabel As System.Windows.Forms.Label
        Dim PieceLabel As System.Windows.Forms.Label
        Dim Type_depenceLabel As System.Windows.Forms.Label
        Dim Date_RLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InventaireForm))
        Me.Libelle_txt = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Qte_Fact_new_db = New DevComponents.Editors.DoubleInput
        Me.Qte_Fact_act_db = New DevComponents.Editors.DoubleInput
        Me.Qte_Stock_new_db = New DevComponents.Editors.DoubleInput
        Me.Qte_Stock_act_db = New DevComponents.Editors.DoubleInput
        Me.Observation_txt = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.ID_article_txt = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TAILLEID_txt = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TAILLECODE8TXT = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.CUMP_dbl = New DevComponents.Editors.DoubleInput
        Me.LOTID_txt = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LOTCODE_txt = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.SelectLOT_btn = New DevExpress.XtraEditors.SimpleButton
        Me.SelectProduct_btn = New DevExpress.XtraEditors.SimpleButton
        Me.Date_i_Dte = New System.Windows.Forms.DateTimePicker
        Me.Sortir_btn = New DevExpress.XtraEditors.SimpleButton
        Me.Enregistrer_btn = New DevExpress.XtraEditors.SimpleButton
        Me.DepenceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ModepayementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        RemarqueLabel = New System.Windows.Forms.Label
        ModeLabel = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        NomLabel = New System.Windows.Forms.Label
        PieceLabel = New System.Windows.Forms.Label
        Type_depenceLabel = New System.Windows.Forms.Label
        Date_RLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        CType(Me.Qte_Fact_new_db, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qte_Fact_act_db, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qte_Stock_new_db, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qte_Stock_act_db, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CUMP_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepenceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModepayementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'RemarqueLabel
        RemarqueLabel.AutoSize = True
        RemarqueLabel.Location = New System.Drawing.Point(8, 175)
        RemarqueLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RemarqueLabel.Name = "RemarqueLabel"
        RemarqueLabel.Size = New System.Drawing.Size(71, 16)
        RemarqueLabel.TabIndex = 13
        RemarqueLabel.Text = "Remarque:"
        'ModeLabel
        ModeLabel.AutoSize = True
        ModeLabel.Location = New System.Drawing.Point(314, 38)
        ModeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ModeLabel.Name = "ModeLabel"
        ModeLabel.Size = New System.Drawing.Size(55, 16)
        ModeLabel.TabIndex = 9
        ModeLabel.Text = "Nouvelle"
        'Label2
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(120, 38)
        Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(52, 16)
        Label2.TabIndex = 6
        Label2.Text = "Actuelle"
        'NomLabel
        NomLabel.AutoSize = True
        NomLabel.Location = New System.Drawing.Point(10, 146)
        NomLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        NomLabel.Name = "NomLabel"
        NomLabel.Size = New System.Drawing.Size(100, 16)
        NomLabel.TabIndex = 6
        NomLabel.Text = "Qte Facturation:"
        'PieceLabel
        PieceLabel.AutoSize = True
        PieceLabel.Location = New System.Drawing.Point(44, 64)
        PieceLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        PieceLabel.Name = "PieceLabel"
        PieceLabel.Size = New System.Drawing.Size(67, 16)
        PieceLabel.TabIndex = 4
        PieceLabel.Text = "Qte Stock:"
        'Type_depenceLabel
        Type_depenceLabel.AutoSize = True
        Type_depenceLabel.Location = New System.Drawing.Point(24, 37)
        Type_depenceLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Type_depenceLabel.Name = "Type_depenceLabel"
        Type_depenceLabel.Size = New System.Drawing.Size(48, 16)
        Type_depenceLabel.TabIndex = 6
        Type_depenceLabel.Text = "Article:"
        'Date_RLabel
        Date_RLabel.AutoSize = True
        Date_RLabel.Location = New System.Drawing.Point(35, 139)
        Date_RLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Date_RLabel.Name = "Date_RLabel"
        Date_RLabel.Size = New System.Drawing.Size(42, 16)
        Date_RLabel.TabIndex = 2
        Date_RLabel.Text = "Date :"
        Date_RLabel.Visible = False
        'Label1
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(314, 122)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(55, 16)
        Label1.TabIndex = 12
        Label1.Text = "Nouvelle"
        'Label3
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(120, 122)
        Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(52, 16)
        Label3.TabIndex = 11
        Label3.Text = "Actuelle"
        'Label4
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(42, 70)
        Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(29, 16)
        Label4.TabIndex = 45
        Label4.Text = "Lot:"
        'Label5
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(307, 139)
        Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(40, 16)
        Label5.TabIndex = 49
        Label5.Text = "CUMP"
        'Label6
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(31, 100)
        Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(43, 16)
        Label6.TabIndex = 51
        Label6.Text = "Taille:"
        'Libelle_txt
        Me.Libelle_txt.Border.Class = "TextBoxBorder"
        Me.Libelle_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Libelle_txt.ButtonCustom.Tooltip = ""
        Me.Libelle_txt.ButtonCustom2.Tooltip = ""
        Me.Libelle_txt.Location = New System.Drawing.Point(78, 32)
        Me.Libelle_txt.Margin = New System.Windows.Forms.Padding(4)
        Me.Libelle_txt.Name = "Libelle_txt"
        Me.Libelle_txt.PreventEnterBeep = True
        Me.Libelle_txt.ReadOnly = True
        Me.Libelle_txt.Size = New System.Drawing.Size(387, 23)
        Me.Libelle_txt.TabIndex = 43
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.Qte_Fact_new_db)
        Me.GroupBox2.Controls.Add(Label1)
        Me.GroupBox2.Controls.Add(Label3)
        Me.GroupBox2.Controls.Add(Me.Qte_Fact_act_db)
        Me.GroupBox2.Controls.Add(Me.Qte_Stock_new_db)
        Me.GroupBox2.Controls.Add(ModeLabel)
        Me.GroupBox2.Controls.Add(Label2)
        Me.GroupBox2.Controls.Add(NomLabel)
        Me.GroupBox2.Controls.Add(PieceLabel)
        Me.GroupBox2.Controls.Add(Me.Qte_Stock_act_db)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 304)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(579, 204)
        Me.GroupBox2.TabIndex = 52
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Quantités"
        'Qte_Fact_new_db
        Me.Qte_Fact_new_db.AllowEmptyState = False
        Me.Qte_Fact_new_db.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Qte_Fact_new_db.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Qte_Fact_new_db.ButtonCalculator.Tooltip = ""
        Me.Qte_Fact_new_db.ButtonClear.Tooltip = ""
        Me.Qte_Fact_new_db.ButtonCustom.Tooltip = ""
        Me.Qte_Fact_new_db.ButtonCustom2.Tooltip = ""
        Me.Qte_Fact_new_db.ButtonDropDown.Tooltip = ""
        Me.Qte_Fact_new_db.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Qte_Fact_new_db.ButtonFreeText.Tooltip = ""
        Me.Qte_Fact_new_db.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qte_Fact_new_db.ForeColor = System.Drawing.Color.Red
        Me.Qte_Fact_new_db.Increment = 1
        Me.Qte_Fact_new_db.Location = New System.Drawing.Point(310, 142)
        Me.Qte_Fact_new_db.Margin = New System.Windows.Forms.Padding(4)
        Me.Qte_Fact_new_db.Name = "Qte_Fact_new_db"
        Me.Qte_Fact_new_db.Size = New System.Drawing.Size(156, 34)
        Me.Qte_Fact_new_db.TabIndex = 14
        'Qte_Fact_act_db
        Me.Qte_Fact_act_db.AllowEmptyState = False
        Me.Qte_Fact_act_db.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Qte_Fact_act_db.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Qte_Fact_act_db.ButtonCalculator.Tooltip = ""
        Me.Qte_Fact_act_db.ButtonClear.Tooltip = ""
        Me.Qte_Fact_act_db.ButtonCustom.Tooltip = ""
        Me.Qte_Fact_act_db.ButtonCustom2.Tooltip = ""
        Me.Qte_Fact_act_db.ButtonDropDown.Tooltip = ""
        Me.Qte_Fact_act_db.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Qte_Fact_act_db.ButtonFreeText.Tooltip = ""
        Me.Qte_Fact_act_db.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qte_Fact_act_db.ForeColor = System.Drawing.Color.Red
        Me.Qte_Fact_act_db.Increment = 1
        Me.Qte_Fact_act_db.IsInputReadOnly = True
        Me.Qte_Fact_act_db.Location = New System.Drawing.Point(117, 142)
        Me.Qte_Fact_act_db.Margin = New System.Windows.Forms.Padding(4)
        Me.Qte_Fact_act_db.Name = "Qte_Fact_act_db"
        Me.Qte_Fact_act_db.Size = New System.Drawing.Size(156, 34)
        Me.Qte_Fact_act_db.TabIndex = 13
        'Qte_Stock_new_db
        Me.Qte_Stock_new_db.AllowEmptyState = False
        Me.Qte_Stock_new_db.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Qte_Stock_new_db.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Qte_Stock_new_db.ButtonCalculator.Tooltip = ""
        Me.Qte_Stock_new_db.ButtonClear.Tooltip = ""
        Me.Qte_Stock_new_db.ButtonCustom.Tooltip = ""
        Me.Qte_Stock_new_db.ButtonCustom2.Tooltip = ""
        Me.Qte_Stock_new_db.ButtonDropDown.Tooltip = ""
        Me.Qte_Stock_new_db.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Qte_Stock_new_db.ButtonFreeText.Tooltip = ""
        Me.Qte_Stock_new_db.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qte_Stock_new_db.ForeColor = System.Drawing.Color.Red
        Me.Qte_Stock_new_db.Increment = 1
        Me.Qte_Stock_new_db.Location = New System.Drawing.Point(310, 58)
        Me.Qte_Stock_new_db.Margin = New System.Windows.Forms.Padding(4)
        Me.Qte_Stock_new_db.Name = "Qte_Stock_new_db"
        Me.Qte_Stock_new_db.Size = New System.Drawing.Size(156, 34)
        Me.Qte_Stock_new_db.TabIndex = 10
        'Qte_Stock_act_db
        Me.Qte_Stock_act_db.AllowEmptyState = False
        Me.Qte_Stock_act_db.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Qte_Stock_act_db.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Qte_Stock_act_db.ButtonCalculator.Tooltip = ""
        Me.Qte_Stock_act_db.ButtonClear.Tooltip = ""
        Me.Qte_Stock_act_db.ButtonCustom.Tooltip = ""
        Me.Qte_Stock_act_db.ButtonCustom2.Tooltip = ""
        Me.Qte_Stock_act_db.ButtonDropDown.Tooltip = ""
        Me.Qte_Stock_act_db.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Qte_Stock_act_db.ButtonFreeText.Tooltip = ""
        Me.Qte_Stock_act_db.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qte_Stock_act_db.ForeColor = System.Drawing.Color.Red
        Me.Qte_Stock_act_db.Increment = 1
        Me.Qte_Stock_act_db.IsInputReadOnly = True
        Me.Qte_Stock_act_db.Location = New System.Drawing.Point(117, 58)
        Me.Qte_Stock_act_db.Margin = New System.Windows.Forms.Padding(4)
        Me.Qte_Stock_act_db.Name = "Qte_Stock_act_db"
        Me.Qte_Stock_act_db.Size = New System.Drawing.Size(156, 34)
        Me.Qte_Stock_act_db.TabIndex = 9
        'Observation_txt
        Me.Observation_txt.Border.Class = "TextBoxBorder"
        Me.Observation_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Observation_txt.ButtonCustom.Tooltip = ""
        Me.Observation_txt.ButtonCustom2.Tooltip = ""
        Me.Observation_txt.Location = New System.Drawing.Point(78, 171)
        Me.Observation_txt.Margin = New System.Windows.Forms.Padding(4)
        Me.Observation_txt.Multiline = True
        Me.Observation_txt.Name = "Observation_txt"
        Me.Observation_txt.PreventEnterBeep = True
        Me.Observation_txt.Size = New System.Drawing.Size(451, 90)
        Me.Observation_txt.TabIndex = 14
        'ID_article_txt
        Me.ID_article_txt.Border.Class = "TextBoxBorder"
        Me.ID_article_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ID_article_txt.ButtonCustom.Tooltip = ""
        Me.ID_article_txt.ButtonCustom2.Tooltip = ""
        Me.ID_article_txt.Location = New System.Drawing.Point(472, 32)
        Me.ID_article_txt.Margin = New System.Windows.Forms.Padding(4)
        Me.ID_article_txt.Name = "ID_article_txt"
        Me.ID_article_txt.PreventEnterBeep = True
        Me.ID_article_txt.ReadOnly = True
        Me.ID_article_txt.Size = New System.Drawing.Size(57, 23)
        Me.ID_article_txt.TabIndex = 44
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.TAILLEID_txt)
        Me.GroupBox1.Controls.Add(Me.TAILLECODE8TXT)
        Me.GroupBox1.Controls.Add(Me.SimpleButton1)
        Me.GroupBox1.Controls.Add(Label6)
        Me.GroupBox1.Controls.Add(Me.CUMP_dbl)
        Me.GroupBox1.Controls.Add(Label5)
        Me.GroupBox1.Controls.Add(Me.LOTID_txt)
        Me.GroupBox1.Controls.Add(Me.LOTCODE_txt)
        Me.GroupBox1.Controls.Add(Me.SelectLOT_btn)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(RemarqueLabel)
        Me.GroupBox1.Controls.Add(Me.ID_article_txt)
        Me.GroupBox1.Controls.Add(Me.Observation_txt)
        Me.GroupBox1.Controls.Add(Me.Libelle_txt)
        Me.GroupBox1.Controls.Add(Me.SelectProduct_btn)
        Me.GroupBox1.Controls.Add(Type_depenceLabel)
        Me.GroupBox1.Controls.Add(Me.Date_i_Dte)
        Me.GroupBox1.Controls.Add(Date_RLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 15)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(579, 282)
        Me.GroupBox1.TabIndex = 53
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Informations"
        'TAILLEID_txt
        Me.TAILLEID_txt.Border.Class = "TextBoxBorder"
        Me.TAILLEID_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TAILLEID_txt.ButtonCustom.Tooltip = ""
        Me.TAILLEID_txt.ButtonCustom2.Tooltip = ""
        Me.TAILLEID_txt.Location = New System.Drawing.Point(472, 96)
        Me.TAILLEID_txt.Margin = New System.Windows.Forms.Padding(4)
        Me.TAILLEID_txt.Name = "TAILLEID_txt"
        Me.TAILLEID_txt.PreventEnterBeep = True
        Me.TAILLEID_txt.ReadOnly = True
        Me.TAILLEID_txt.Size = New System.Drawing.Size(57, 23)
        Me.TAILLEID_txt.TabIndex = 54
        Me.TAILLEID_txt.Tag = "TAILLEID"
        'TAILLECODE8TXT
        Me.TAILLECODE8TXT.Border.Class = "TextBoxBorder"
        Me.TAILLECODE8TXT.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TAILLECODE8TXT.ButtonCustom.Tooltip = ""
        Me.TAILLECODE8TXT.ButtonCustom2.Tooltip = ""
        Me.TAILLECODE8TXT.Location = New System.Drawing.Point(78, 96)
        Me.TAILLECODE8TXT.Margin = New System.Windows.Forms.Padding(4)
        Me.TAILLECODE8TXT.Name = "TAILLECODE8TXT"
        Me.TAILLECODE8TXT.PreventEnterBeep = True
        Me.TAILLECODE8TXT.ReadOnly = True
        Me.TAILLECODE8TXT.Size = New System.Drawing.Size(387, 23)
        Me.TAILLECODE8TXT.TabIndex = 53
        Me.TAILLECODE8TXT.Tag = "TAILLECODE"
        'SimpleButton1
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(537, 97)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(30, 23)
        Me.SimpleButton1.TabIndex = 52
        'CUMP_dbl
        Me.CUMP_dbl.AllowEmptyState = False
        Me.CUMP_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CUMP_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CUMP_dbl.ButtonCalculator.Tooltip = ""
        Me.CUMP_dbl.ButtonClear.Tooltip = ""
        Me.CUMP_dbl.ButtonCustom.Tooltip = ""
        Me.CUMP_dbl.ButtonCustom2.Tooltip = ""
        Me.CUMP_dbl.ButtonDropDown.Tooltip = ""
        Me.CUMP_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CUMP_dbl.ButtonFreeText.Tooltip = ""
        Me.CUMP_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CUMP_dbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CUMP_dbl.Increment = 1
        Me.CUMP_dbl.IsInputReadOnly = True
        Me.CUMP_dbl.Location = New System.Drawing.Point(373, 128)
        Me.CUMP_dbl.Margin = New System.Windows.Forms.Padding(4)
        Me.CUMP_dbl.Name = "CUMP_dbl"
        Me.CUMP_dbl.Size = New System.Drawing.Size(156, 34)
        Me.CUMP_dbl.TabIndex = 50
        'LOTID_txt
        Me.LOTID_txt.Border.Class = "TextBoxBorder"
        Me.LOTID_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LOTID_txt.ButtonCustom.Tooltip = ""
        Me.LOTID_txt.ButtonCustom2.Tooltip = ""
        Me.LOTID_txt.Location = New System.Drawing.Point(472, 65)
        Me.LOTID_txt.Margin = New System.Windows.Forms.Padding(4)
        Me.LOTID_txt.Name = "LOTID_txt"
        Me.LOTID_txt.PreventEnterBeep = True
        Me.LOTID_txt.ReadOnly = True
        Me.LOTID_txt.Size = New System.Drawing.Size(57, 23)
        Me.LOTID_txt.TabIndex = 48
        Me.LOTID_txt.Tag = "LOTID"
        'LOTCODE_txt
        Me.LOTCODE_txt.Border.Class = "TextBoxBorder"
        Me.LOTCODE_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LOTCODE_txt.ButtonCustom.Tooltip = ""
        Me.LOTCODE_txt.ButtonCustom2.Tooltip = ""
        Me.LOTCODE_txt.Location = New System.Drawing.Point(78, 65)
        Me.LOTCODE_txt.Margin = New System.Windows.Forms.Padding(4)
        Me.LOTCODE_txt.Name = "LOTCODE_txt"
        Me.LOTCODE_txt.PreventEnterBeep = True
        Me.LOTCODE_txt.ReadOnly = True
        Me.LOTCODE_txt.Size = New System.Drawing.Size(387, 23)
        Me.LOTCODE_txt.TabIndex = 47
        Me.LOTCODE_txt.Tag = "LOTCODE"
        'SelectLOT_btn
        Me.SelectLOT_btn.Image = CType(resources.GetObject("SelectLOT_btn.Image"), System.Drawing.Image)
        Me.SelectLOT_btn.Location = New System.Drawing.Point(537, 66)
        Me.SelectLOT_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.SelectLOT_btn.Name = "SelectLOT_btn"
        Me.SelectLOT_btn.Size = New System.Drawing.Size(30, 23)
        Me.SelectLOT_btn.TabIndex = 46
        'SelectProduct_btn
        Me.SelectProduct_btn.Image = CType(resources.GetObject("SelectProduct_btn.Image"), System.Drawing.Image)
        Me.SelectProduct_btn.Location = New System.Drawing.Point(537, 33)
        Me.SelectProduct_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.SelectProduct_btn.Name = "SelectProduct_btn"
        Me.SelectProduct_btn.Size = New System.Drawing.Size(30, 23)
        Me.SelectProduct_btn.TabIndex = 42
        'Date_i_Dte
        Me.Date_i_Dte.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Date_i_Dte.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Date_i_Dte.Location = New System.Drawing.Point(78, 133)
        Me.Date_i_Dte.Margin = New System.Windows.Forms.Padding(4)
        Me.Date_i_Dte.Name = "Date_i_Dte"
        Me.Date_i_Dte.Size = New System.Drawing.Size(149, 34)
        Me.Date_i_Dte.TabIndex = 3
        Me.Date_i_Dte.Visible = False
        'Sortir_btn
        Me.Sortir_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Sortir_btn.Image = CType(resources.GetObject("Sortir_btn.Image"), System.Drawing.Image)
        Me.Sortir_btn.Location = New System.Drawing.Point(343, 516)
        Me.Sortir_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(115, 32)
        Me.Sortir_btn.TabIndex = 58
        Me.Sortir_btn.Text = "Fermer"
        'Enregistrer_btn
        Me.Enregistrer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Enregistrer_btn.Image = My.Resources.Resources.apply_16x16
        Me.Enregistrer_btn.Location = New System.Drawing.Point(465, 516)
        Me.Enregistrer_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(115, 32)
        Me.Enregistrer_btn.TabIndex = 57
        Me.Enregistrer_btn.Text = "Valider"
        'InventaireForm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(610, 564)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Sortir_btn)
        Me.Controls.Add(Me.Enregistrer_btn)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InventaireForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventaire"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Qte_Fact_new_db, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qte_Fact_act_db, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qte_Stock_new_db, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qte_Stock_act_db, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.CUMP_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepenceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModepayementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Libelle_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DepenceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Qte_Fact_new_db As DevComponents.Editors.DoubleInput
    Friend WithEvents Qte_Fact_act_db As DevComponents.Editors.DoubleInput
    Friend WithEvents Qte_Stock_new_db As DevComponents.Editors.DoubleInput
    Friend WithEvents Qte_Stock_act_db As DevComponents.Editors.DoubleInput
    Friend WithEvents Observation_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ModepayementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sortir_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ID_article_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SelectProduct_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Enregistrer_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Date_i_Dte As System.Windows.Forms.DateTimePicker
    Friend WithEvents LOTID_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LOTCODE_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SelectLOT_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CUMP_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents TAILLEID_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TAILLECODE8TXT As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
