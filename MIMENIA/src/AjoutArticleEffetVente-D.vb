Imports System.ComponentModel
Partial Public Class AjoutArticleEffetVente
    Inherits System.Windows.Forms.Form


    <DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReferenceLabel As System.Windows.Forms.Label
        Dim LibelleLabel As System.Windows.Forms.Label
        Dim Prix_venteLabel As System.Windows.Forms.Label
        Dim TvaLabel As System.Windows.Forms.Label
        Dim RIS As System.Windows.Forms.Label
        Dim Unite As System.Windows.Forms.Label
        Dim CartonLabel As System.Windows.Forms.Label
        Dim Prix_ttcLabel As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim UniteLabel As System.Windows.Forms.Label
        Dim SearchLabel As System.Windows.Forms.Label
        Dim ResourceLabel As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim mnt_tva_crete As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AjoutArticleEffetVente))
        Me.IDLabel = New System.Windows.Forms.Label()
        Me.StockDataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.ReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.LibelleTextBox = New System.Windows.Forms.TextBox()
        Me.Prix_venteDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.TvaDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Quantite_dbl = New DevComponents.Editors.DoubleInput()
        Me.RIS_dbl = New DevComponents.Editors.DoubleInput()
        Me.Ris_chifre_dbl = New DevComponents.Editors.DoubleInput()
        Me.Marge_lbl = New System.Windows.Forms.Label()
        Me.pourcentage_marge_double = New DevComponents.Editors.DoubleInput()
        Me.UniteTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TTC_Double = New DevComponents.Editors.DoubleInput()
        Me.Carton_Double = New DevComponents.Editors.DoubleInput()
        Me.Poids_Double = New DevComponents.Editors.DoubleInput()
        Me.Rechercher_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.BARCODETextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Palette_dbl = New DevComponents.Editors.DoubleInput()
        Me.PMP_lbl = New System.Windows.Forms.Label()
        Me.PMP_dbl = New DevComponents.Editors.DoubleInput()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.U_Carton_dbl = New DevComponents.Editors.DoubleInput()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Cart_Palet_dbl = New DevComponents.Editors.DoubleInput()
        Me.U_Poids_lbl = New System.Windows.Forms.Label()
        Me.U_Poids_dbl = New DevComponents.Editors.DoubleInput()
        Me.Annuler_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.AddPRODUCT_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Ajouter_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Mnt_tva_dbl = New DevComponents.Editors.DoubleInput()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Montant_ht_dbl = New DevComponents.Editors.DoubleInput()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Poids_net_dbl = New DevComponents.Editors.DoubleInput()
        Me.prix_u_remise_dbl = New DevComponents.Editors.DoubleInput()
        Me.U_Poids_Net_dbl = New DevComponents.Editors.DoubleInput()
        Me.Nrb_Unite_dbl = New DevComponents.Editors.DoubleInput()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CleanTaille_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.stockTailleId_txt = New DevExpress.XtraEditors.TextEdit()
        Me.Taille_libelle_txt = New DevExpress.XtraEditors.TextEdit()
        Me.SelectTaille_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.AlertLe_dt = New DevExpress.XtraEditors.DateEdit()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ExpireLe_dt = New DevExpress.XtraEditors.DateEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.AddLot_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.ClearLot_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.LOTID_txt = New DevExpress.XtraEditors.TextEdit()
        Me.CodeLot_txt = New DevExpress.XtraEditors.TextEdit()
        Me.SelectClient_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Edit_Product_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.IdLigne_txt = New System.Windows.Forms.TextBox()
        ReferenceLabel = New System.Windows.Forms.Label()
        LibelleLabel = New System.Windows.Forms.Label()
        Prix_venteLabel = New System.Windows.Forms.Label()
        TvaLabel = New System.Windows.Forms.Label()
        RIS = New System.Windows.Forms.Label()
        Unite = New System.Windows.Forms.Label()
        CartonLabel = New System.Windows.Forms.Label()
        Prix_ttcLabel = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        UniteLabel = New System.Windows.Forms.Label()
        SearchLabel = New System.Windows.Forms.Label()
        ResourceLabel = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        mnt_tva_crete = New System.Windows.Forms.Label()
        CType(Me.StockDataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Prix_venteDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TvaDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Quantite_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RIS_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ris_chifre_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pourcentage_marge_double, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTC_Double, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Carton_Double, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poids_Double, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Palette_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PMP_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.U_Carton_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cart_Palet_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.U_Poids_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Mnt_tva_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Montant_ht_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poids_net_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prix_u_remise_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.U_Poids_Net_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nrb_Unite_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stockTailleId_txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Taille_libelle_txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlertLe_dt.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlertLe_dt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpireLe_dt.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpireLe_dt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOTID_txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeLot_txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ReferenceLabel
        '
        ReferenceLabel.AutoSize = True
        ReferenceLabel.Location = New System.Drawing.Point(15, 21)
        ReferenceLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ReferenceLabel.Name = "ReferenceLabel"
        ReferenceLabel.Size = New System.Drawing.Size(73, 16)
        ReferenceLabel.TabIndex = 4
        ReferenceLabel.Text = "Référence:"
        '
        'LibelleLabel
        '
        LibelleLabel.AutoSize = True
        LibelleLabel.Location = New System.Drawing.Point(7, 84)
        LibelleLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        LibelleLabel.Name = "LibelleLabel"
        LibelleLabel.Size = New System.Drawing.Size(82, 16)
        LibelleLabel.TabIndex = 8
        LibelleLabel.Text = "Désignation:"
        '
        'Prix_venteLabel
        '
        Prix_venteLabel.AutoSize = True
        Prix_venteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Prix_venteLabel.Location = New System.Drawing.Point(32, 31)
        Prix_venteLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Prix_venteLabel.Name = "Prix_venteLabel"
        Prix_venteLabel.Size = New System.Drawing.Size(66, 17)
        Prix_venteLabel.TabIndex = 10
        Prix_venteLabel.Text = "Quantité:"
        '
        'TvaLabel
        '
        TvaLabel.AutoSize = True
        TvaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TvaLabel.Location = New System.Drawing.Point(275, 191)
        TvaLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        TvaLabel.Name = "TvaLabel"
        TvaLabel.Size = New System.Drawing.Size(35, 17)
        TvaLabel.TabIndex = 12
        TvaLabel.Text = "TVA"
        '
        'RIS
        '
        RIS.AutoSize = True
        RIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RIS.Location = New System.Drawing.Point(251, 31)
        RIS.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RIS.Name = "Label1"
        RIS.Size = New System.Drawing.Size(58, 17)
        RIS.TabIndex = 10
        RIS.Text = "Prix HT:"
        '
        'Unite
        '
        Unite.AutoSize = True
        Unite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Unite.Location = New System.Drawing.Point(20, 28)
        Unite.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Unite.Name = "Label2"
        Unite.Size = New System.Drawing.Size(86, 17)
        Unite.TabIndex = 10
        Unite.Text = "Rechercher:"
        '
        'CartonLabel
        '
        CartonLabel.AutoSize = True
        CartonLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CartonLabel.Location = New System.Drawing.Point(277, 63)
        CartonLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CartonLabel.Name = "Label3"
        CartonLabel.Size = New System.Drawing.Size(32, 17)
        CartonLabel.TabIndex = 12
        CartonLabel.Text = "Ris:"
        '
        'Prix_ttcLabel
        '
        Prix_ttcLabel.AutoSize = True
        Prix_ttcLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Prix_ttcLabel.Location = New System.Drawing.Point(460, 63)
        Prix_ttcLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Prix_ttcLabel.Name = "Label4"
        Prix_ttcLabel.Size = New System.Drawing.Size(24, 17)
        Prix_ttcLabel.TabIndex = 12
        Prix_ttcLabel.Text = "%:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(51, 128)
        Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(47, 17)
        Label6.TabIndex = 14
        Label6.Text = "Poids:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(44, 63)
        Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(54, 17)
        Label7.TabIndex = 16
        Label7.Text = "Carton:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.Location = New System.Drawing.Point(244, 255)
        Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(66, 17)
        Label8.TabIndex = 18
        Label8.Text = "Prix TTC:"
        '
        'UniteLabel
        '
        UniteLabel.AutoSize = True
        UniteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UniteLabel.Location = New System.Drawing.Point(336, 21)
        UniteLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        UniteLabel.Name = "UniteLabel"
        UniteLabel.Size = New System.Drawing.Size(43, 17)
        UniteLabel.TabIndex = 18
        UniteLabel.Text = "unite:"
        '
        'SearchLabel
        '
        SearchLabel.AutoSize = True
        SearchLabel.Location = New System.Drawing.Point(20, 53)
        SearchLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        SearchLabel.Name = "Label5"
        SearchLabel.Size = New System.Drawing.Size(66, 16)
        SearchLabel.TabIndex = 10
        SearchLabel.Text = "Cd. Barre:"
        '
        'ResourceLabel
        '
        ResourceLabel.AutoSize = True
        ResourceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ResourceLabel.Location = New System.Drawing.Point(41, 95)
        ResourceLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ResourceLabel.Name = "Label9"
        ResourceLabel.Size = New System.Drawing.Size(56, 17)
        ResourceLabel.TabIndex = 42
        ResourceLabel.Text = "Palette:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.Location = New System.Drawing.Point(16, 318)
        Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(73, 17)
        Label14.TabIndex = 56
        Label14.Text = "Poids Net:"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.Location = New System.Drawing.Point(13, 284)
        Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(70, 17)
        Label16.TabIndex = 65
        Label16.Text = "Nbr_unite"
        '
        'mnt_tva_crete
        '
        mnt_tva_crete.AutoSize = True
        mnt_tva_crete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        mnt_tva_crete.Location = New System.Drawing.Point(247, 223)
        mnt_tva_crete.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        mnt_tva_crete.Name = "Label21"
        mnt_tva_crete.Size = New System.Drawing.Size(62, 17)
        mnt_tva_crete.TabIndex = 69
        mnt_tva_crete.Text = "Mnt TVA"
        '
        'IDLabel
        '
        Me.IDLabel.AutoSize = True
        Me.IDLabel.Location = New System.Drawing.Point(28, 709)
        Me.IDLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.IDLabel.Name = "IDLabel"
        Me.IDLabel.Size = New System.Drawing.Size(23, 16)
        Me.IDLabel.TabIndex = 2
        Me.IDLabel.Text = "ID:"
        '
        'StockDataGridViewX
        '
        Me.StockDataGridViewX.AllowUserToAddRows = False
        Me.StockDataGridViewX.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StockDataGridViewX.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StockDataGridViewX.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.StockDataGridViewX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StockDataGridViewX.DefaultCellStyle = DataGridViewCellStyle3
        Me.StockDataGridViewX.EnableHeadersVisualStyles = False
        Me.StockDataGridViewX.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.StockDataGridViewX.Location = New System.Drawing.Point(13, 65)
        Me.StockDataGridViewX.Margin = New System.Windows.Forms.Padding(4)
        Me.StockDataGridViewX.MultiSelect = False
        Me.StockDataGridViewX.Name = "StockDataGridViewX"
        Me.StockDataGridViewX.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StockDataGridViewX.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.StockDataGridViewX.RowHeadersWidth = 10
        Me.StockDataGridViewX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.StockDataGridViewX.Size = New System.Drawing.Size(1255, 271)
        Me.StockDataGridViewX.TabIndex = 1
        Me.StockDataGridViewX.TabStop = False
        '
        'IDTextBox
        '
        Me.IDTextBox.Location = New System.Drawing.Point(388, 48)
        Me.IDTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.ReadOnly = True
        Me.IDTextBox.Size = New System.Drawing.Size(132, 22)
        Me.IDTextBox.TabIndex = 3
        '
        'ReferenceTextBox
        '
        Me.ReferenceTextBox.Location = New System.Drawing.Point(101, 16)
        Me.ReferenceTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ReferenceTextBox.Name = "ReferenceTextBox"
        Me.ReferenceTextBox.Size = New System.Drawing.Size(208, 22)
        Me.ReferenceTextBox.TabIndex = 11
        Me.ReferenceTextBox.TabStop = False
        '
        'LibelleTextBox
        '
        Me.LibelleTextBox.Location = New System.Drawing.Point(101, 80)
        Me.LibelleTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LibelleTextBox.Multiline = True
        Me.LibelleTextBox.Name = "LibelleTextBox"
        Me.LibelleTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.LibelleTextBox.Size = New System.Drawing.Size(488, 98)
        Me.LibelleTextBox.TabIndex = 13
        Me.LibelleTextBox.TabStop = False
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
        '
        '
        '
        Me.Prix_venteDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Prix_venteDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Prix_venteDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prix_venteDoubleInput.ForeColor = System.Drawing.Color.Red
        Me.Prix_venteDoubleInput.Increment = 1.0R
        Me.Prix_venteDoubleInput.Location = New System.Drawing.Point(319, 26)
        Me.Prix_venteDoubleInput.Margin = New System.Windows.Forms.Padding(4)
        Me.Prix_venteDoubleInput.Name = "Prix_venteDoubleInput"
        Me.Prix_venteDoubleInput.Size = New System.Drawing.Size(133, 26)
        Me.Prix_venteDoubleInput.TabIndex = 5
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
        '
        '
        '
        Me.TvaDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TvaDoubleInput.ButtonFreeText.Tooltip = ""
        Me.TvaDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TvaDoubleInput.Increment = 1.0R
        Me.TvaDoubleInput.Location = New System.Drawing.Point(319, 186)
        Me.TvaDoubleInput.Margin = New System.Windows.Forms.Padding(4)
        Me.TvaDoubleInput.Name = "TvaDoubleInput"
        Me.TvaDoubleInput.Size = New System.Drawing.Size(133, 23)
        Me.TvaDoubleInput.TabIndex = 7
        '
        'Quantite_dbl
        '
        Me.Quantite_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Quantite_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Quantite_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Quantite_dbl.ButtonCalculator.Tooltip = ""
        Me.Quantite_dbl.ButtonClear.Tooltip = ""
        Me.Quantite_dbl.ButtonCustom.Tooltip = ""
        Me.Quantite_dbl.ButtonCustom2.Tooltip = ""
        Me.Quantite_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Quantite_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Quantite_dbl.ButtonFreeText.Tooltip = ""
        Me.Quantite_dbl.DisplayFormat = "N3"
        Me.Quantite_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantite_dbl.Increment = 1.0R
        Me.Quantite_dbl.Location = New System.Drawing.Point(96, 26)
        Me.Quantite_dbl.Margin = New System.Windows.Forms.Padding(4)
        Me.Quantite_dbl.Name = "Quantite_dbl"
        Me.Quantite_dbl.Size = New System.Drawing.Size(133, 26)
        Me.Quantite_dbl.TabIndex = 2
        '
        'RIS_dbl
        '
        Me.RIS_dbl.AllowEmptyState = False
        '
        '
        '
        Me.RIS_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RIS_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RIS_dbl.ButtonCalculator.Tooltip = ""
        Me.RIS_dbl.ButtonClear.Tooltip = ""
        Me.RIS_dbl.ButtonCustom.Tooltip = ""
        Me.RIS_dbl.ButtonCustom2.Tooltip = ""
        Me.RIS_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.RIS_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RIS_dbl.ButtonFreeText.Tooltip = ""
        Me.RIS_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RIS_dbl.Increment = 1.0R
        Me.RIS_dbl.Location = New System.Drawing.Point(491, 58)
        Me.RIS_dbl.Margin = New System.Windows.Forms.Padding(4)
        Me.RIS_dbl.Name = "RIS_dbl"
        Me.RIS_dbl.Size = New System.Drawing.Size(71, 23)
        Me.RIS_dbl.TabIndex = 9
        '
        'Ris_chifre_dbl
        '
        Me.Ris_chifre_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Ris_chifre_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Ris_chifre_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Ris_chifre_dbl.ButtonCalculator.Tooltip = ""
        Me.Ris_chifre_dbl.ButtonClear.Tooltip = ""
        Me.Ris_chifre_dbl.ButtonCustom.Tooltip = ""
        Me.Ris_chifre_dbl.ButtonCustom2.Tooltip = ""
        Me.Ris_chifre_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Ris_chifre_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Ris_chifre_dbl.ButtonFreeText.Tooltip = ""
        Me.Ris_chifre_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ris_chifre_dbl.Increment = 1.0R
        Me.Ris_chifre_dbl.Location = New System.Drawing.Point(319, 58)
        Me.Ris_chifre_dbl.Margin = New System.Windows.Forms.Padding(4)
        Me.Ris_chifre_dbl.Name = "Ris_chifre_dbl"
        Me.Ris_chifre_dbl.Size = New System.Drawing.Size(133, 23)
        Me.Ris_chifre_dbl.TabIndex = 8
        '
        'Marge_lbl
        '
        Me.Marge_lbl.AutoSize = True
        Me.Marge_lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Marge_lbl.Location = New System.Drawing.Point(244, 319)
        Me.Marge_lbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Marge_lbl.Name = "Marge_lbl"
        Me.Marge_lbl.Size = New System.Drawing.Size(68, 17)
        Me.Marge_lbl.TabIndex = 40
        Me.Marge_lbl.Text = "Marge %:"
        '
        'pourcentage_marge_double
        '
        Me.pourcentage_marge_double.AllowEmptyState = False
        '
        '
        '
        Me.pourcentage_marge_double.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.pourcentage_marge_double.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.pourcentage_marge_double.ButtonCalculator.Tooltip = ""
        Me.pourcentage_marge_double.ButtonClear.Tooltip = ""
        Me.pourcentage_marge_double.ButtonCustom.Tooltip = ""
        Me.pourcentage_marge_double.ButtonCustom2.Tooltip = ""
        Me.pourcentage_marge_double.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.pourcentage_marge_double.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.pourcentage_marge_double.ButtonFreeText.Tooltip = ""
        Me.pourcentage_marge_double.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pourcentage_marge_double.Increment = 1.0R
        Me.pourcentage_marge_double.Location = New System.Drawing.Point(319, 314)
        Me.pourcentage_marge_double.Margin = New System.Windows.Forms.Padding(4)
        Me.pourcentage_marge_double.Name = "pourcentage_marge_double"
        Me.pourcentage_marge_double.Size = New System.Drawing.Size(133, 23)
        Me.pourcentage_marge_double.TabIndex = 10
        '
        'UniteTextBoxX
        '
        '
        '
        '
        Me.UniteTextBoxX.Border.Class = "TextBoxBorder"
        Me.UniteTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.UniteTextBoxX.ButtonCustom.Tooltip = ""
        Me.UniteTextBoxX.ButtonCustom2.Tooltip = ""
        Me.UniteTextBoxX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UniteTextBoxX.Location = New System.Drawing.Point(388, 16)
        Me.UniteTextBoxX.Margin = New System.Windows.Forms.Padding(4)
        Me.UniteTextBoxX.Name = "UniteTextBoxX"
        Me.UniteTextBoxX.PreventEnterBeep = True
        Me.UniteTextBoxX.ReadOnly = True
        Me.UniteTextBoxX.Size = New System.Drawing.Size(133, 23)
        Me.UniteTextBoxX.TabIndex = 19
        '
        'TTC_Double
        '
        Me.TTC_Double.AllowEmptyState = False
        '
        '
        '
        Me.TTC_Double.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TTC_Double.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TTC_Double.ButtonCalculator.Tooltip = ""
        Me.TTC_Double.ButtonClear.Tooltip = ""
        Me.TTC_Double.ButtonCustom.Tooltip = ""
        Me.TTC_Double.ButtonCustom2.Tooltip = ""
        Me.TTC_Double.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.TTC_Double.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TTC_Double.ButtonFreeText.Tooltip = ""
        Me.TTC_Double.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTC_Double.Increment = 1.0R
        Me.TTC_Double.Location = New System.Drawing.Point(319, 250)
        Me.TTC_Double.Margin = New System.Windows.Forms.Padding(4)
        Me.TTC_Double.Name = "TTC_Double"
        Me.TTC_Double.Size = New System.Drawing.Size(133, 23)
        Me.TTC_Double.TabIndex = 6
        '
        'Carton_Double
        '
        Me.Carton_Double.AllowEmptyState = False
        '
        '
        '
        Me.Carton_Double.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Carton_Double.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Carton_Double.ButtonCalculator.Tooltip = ""
        Me.Carton_Double.ButtonClear.Tooltip = ""
        Me.Carton_Double.ButtonCustom.Tooltip = ""
        Me.Carton_Double.ButtonCustom2.Tooltip = ""
        Me.Carton_Double.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Carton_Double.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Carton_Double.ButtonFreeText.Tooltip = ""
        Me.Carton_Double.DisplayFormat = "N2"
        Me.Carton_Double.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Carton_Double.Increment = 1.0R
        Me.Carton_Double.Location = New System.Drawing.Point(96, 58)
        Me.Carton_Double.Margin = New System.Windows.Forms.Padding(4)
        Me.Carton_Double.Name = "Carton_Double"
        Me.Carton_Double.Size = New System.Drawing.Size(133, 26)
        Me.Carton_Double.TabIndex = 3
        '
        'Poids_Double
        '
        Me.Poids_Double.AllowEmptyState = False
        '
        '
        '
        Me.Poids_Double.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Poids_Double.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Poids_Double.ButtonCalculator.Tooltip = ""
        Me.Poids_Double.ButtonClear.Tooltip = ""
        Me.Poids_Double.ButtonCustom.Tooltip = ""
        Me.Poids_Double.ButtonCustom2.Tooltip = ""
        Me.Poids_Double.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Poids_Double.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Poids_Double.ButtonFreeText.Tooltip = ""
        Me.Poids_Double.DisplayFormat = "N3"
        Me.Poids_Double.Enabled = False
        Me.Poids_Double.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Poids_Double.Increment = 1.0R
        Me.Poids_Double.Location = New System.Drawing.Point(96, 122)
        Me.Poids_Double.Margin = New System.Windows.Forms.Padding(4)
        Me.Poids_Double.Name = "Poids_Double"
        Me.Poids_Double.Size = New System.Drawing.Size(133, 23)
        Me.Poids_Double.TabIndex = 13
        '
        'Rechercher_txt
        '
        '
        '
        '
        Me.Rechercher_txt.Border.Class = "TextBoxBorder"
        Me.Rechercher_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Rechercher_txt.ButtonCustom.Tooltip = ""
        Me.Rechercher_txt.ButtonCustom2.Tooltip = ""
        Me.Rechercher_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rechercher_txt.Location = New System.Drawing.Point(116, 23)
        Me.Rechercher_txt.Margin = New System.Windows.Forms.Padding(4)
        Me.Rechercher_txt.Name = "Rechercher_txt"
        Me.Rechercher_txt.PreventEnterBeep = True
        Me.Rechercher_txt.Size = New System.Drawing.Size(543, 23)
        Me.Rechercher_txt.TabIndex = 1
        '
        'BARCODETextBoxX
        '
        '
        '
        '
        Me.BARCODETextBoxX.Border.Class = "TextBoxBorder"
        Me.BARCODETextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BARCODETextBoxX.ButtonCustom.Tooltip = ""
        Me.BARCODETextBoxX.ButtonCustom2.Tooltip = ""
        Me.BARCODETextBoxX.Location = New System.Drawing.Point(101, 48)
        Me.BARCODETextBoxX.Margin = New System.Windows.Forms.Padding(4)
        Me.BARCODETextBoxX.Name = "BARCODETextBoxX"
        Me.BARCODETextBoxX.PreventEnterBeep = True
        Me.BARCODETextBoxX.Size = New System.Drawing.Size(209, 22)
        Me.BARCODETextBoxX.TabIndex = 12
        '
        'Palette_dbl
        '
        Me.Palette_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Palette_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Palette_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Palette_dbl.ButtonCalculator.Tooltip = ""
        Me.Palette_dbl.ButtonClear.Tooltip = ""
        Me.Palette_dbl.ButtonCustom.Tooltip = ""
        Me.Palette_dbl.ButtonCustom2.Tooltip = ""
        Me.Palette_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Palette_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Palette_dbl.ButtonFreeText.Tooltip = ""
        Me.Palette_dbl.DisplayFormat = "N2"
        Me.Palette_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Palette_dbl.Increment = 1.0R
        Me.Palette_dbl.Location = New System.Drawing.Point(96, 90)
        Me.Palette_dbl.Margin = New System.Windows.Forms.Padding(4)
        Me.Palette_dbl.Name = "Palette_dbl"
        Me.Palette_dbl.Size = New System.Drawing.Size(133, 26)
        Me.Palette_dbl.TabIndex = 4
        '
        'PMP_lbl
        '
        Me.PMP_lbl.AutoSize = True
        Me.PMP_lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PMP_lbl.Location = New System.Drawing.Point(256, 287)
        Me.PMP_lbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PMP_lbl.Name = "PMP_lbl"
        Me.PMP_lbl.Size = New System.Drawing.Size(53, 17)
        Me.PMP_lbl.TabIndex = 44
        Me.PMP_lbl.Text = "P.M.P :"
        '
        'PMP_dbl
        '
        Me.PMP_dbl.AllowEmptyState = False
        '
        '
        '
        Me.PMP_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PMP_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PMP_dbl.ButtonCalculator.Tooltip = ""
        Me.PMP_dbl.ButtonClear.Tooltip = ""
        Me.PMP_dbl.ButtonCustom.Tooltip = ""
        Me.PMP_dbl.ButtonCustom2.Tooltip = ""
        Me.PMP_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.PMP_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PMP_dbl.ButtonFreeText.Tooltip = ""
        Me.PMP_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PMP_dbl.Increment = 1.0R
        Me.PMP_dbl.IsInputReadOnly = True
        Me.PMP_dbl.Location = New System.Drawing.Point(319, 282)
        Me.PMP_dbl.Margin = New System.Windows.Forms.Padding(4)
        Me.PMP_dbl.Name = "PMP_dbl"
        Me.PMP_dbl.Size = New System.Drawing.Size(133, 23)
        Me.PMP_dbl.TabIndex = 43
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(39, 159)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 17)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "U/Cart.:"
        '
        'U_Carton_dbl
        '
        Me.U_Carton_dbl.AllowEmptyState = False
        '
        '
        '
        Me.U_Carton_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.U_Carton_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.U_Carton_dbl.ButtonCalculator.Tooltip = ""
        Me.U_Carton_dbl.ButtonClear.Tooltip = ""
        Me.U_Carton_dbl.ButtonCustom.Tooltip = ""
        Me.U_Carton_dbl.ButtonCustom2.Tooltip = ""
        Me.U_Carton_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.U_Carton_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.U_Carton_dbl.ButtonFreeText.Tooltip = ""
        Me.U_Carton_dbl.Enabled = False
        Me.U_Carton_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.U_Carton_dbl.Increment = 1.0R
        Me.U_Carton_dbl.IsInputReadOnly = True
        Me.U_Carton_dbl.Location = New System.Drawing.Point(96, 154)
        Me.U_Carton_dbl.Margin = New System.Windows.Forms.Padding(4)
        Me.U_Carton_dbl.Name = "U_Carton_dbl"
        Me.U_Carton_dbl.Size = New System.Drawing.Size(133, 23)
        Me.U_Carton_dbl.TabIndex = 45
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(17, 191)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 17)
        Me.Label11.TabIndex = 48
        Me.Label11.Text = "Cart/Palet.:"
        '
        'Cart_Palet_dbl
        '
        Me.Cart_Palet_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Cart_Palet_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Cart_Palet_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Cart_Palet_dbl.ButtonCalculator.Tooltip = ""
        Me.Cart_Palet_dbl.ButtonClear.Tooltip = ""
        Me.Cart_Palet_dbl.ButtonCustom.Tooltip = ""
        Me.Cart_Palet_dbl.ButtonCustom2.Tooltip = ""
        Me.Cart_Palet_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Cart_Palet_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Cart_Palet_dbl.ButtonFreeText.Tooltip = ""
        Me.Cart_Palet_dbl.Enabled = False
        Me.Cart_Palet_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cart_Palet_dbl.Increment = 1.0R
        Me.Cart_Palet_dbl.IsInputReadOnly = True
        Me.Cart_Palet_dbl.Location = New System.Drawing.Point(96, 186)
        Me.Cart_Palet_dbl.Margin = New System.Windows.Forms.Padding(4)
        Me.Cart_Palet_dbl.Name = "Cart_Palet_dbl"
        Me.Cart_Palet_dbl.Size = New System.Drawing.Size(133, 23)
        Me.Cart_Palet_dbl.TabIndex = 47
        '
        'U_Poids_lbl
        '
        Me.U_Poids_lbl.AutoSize = True
        Me.U_Poids_lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.U_Poids_lbl.Location = New System.Drawing.Point(31, 223)
        Me.U_Poids_lbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.U_Poids_lbl.Name = "U_Poids_lbl"
        Me.U_Poids_lbl.Size = New System.Drawing.Size(65, 17)
        Me.U_Poids_lbl.TabIndex = 50
        Me.U_Poids_lbl.Text = "U. Poids:"
        '
        'U_Poids_dbl
        '
        Me.U_Poids_dbl.AllowEmptyState = False
        '
        '
        '
        Me.U_Poids_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.U_Poids_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.U_Poids_dbl.ButtonCalculator.Tooltip = ""
        Me.U_Poids_dbl.ButtonClear.Tooltip = ""
        Me.U_Poids_dbl.ButtonCustom.Tooltip = ""
        Me.U_Poids_dbl.ButtonCustom2.Tooltip = ""
        Me.U_Poids_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.U_Poids_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.U_Poids_dbl.ButtonFreeText.Tooltip = ""
        Me.U_Poids_dbl.Enabled = False
        Me.U_Poids_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.U_Poids_dbl.Increment = 1.0R
        Me.U_Poids_dbl.IsInputReadOnly = True
        Me.U_Poids_dbl.Location = New System.Drawing.Point(96, 218)
        Me.U_Poids_dbl.Margin = New System.Windows.Forms.Padding(4)
        Me.U_Poids_dbl.Name = "U_Poids_dbl"
        Me.U_Poids_dbl.Size = New System.Drawing.Size(101, 23)
        Me.U_Poids_dbl.TabIndex = 49
        '
        'Annuler_btn
        '
        Me.Annuler_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Annuler_btn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Annuler_btn.Appearance.Options.UseFont = True
        Me.Annuler_btn.Image = CType(resources.GetObject("Annuler_btn.Image"), System.Drawing.Image)
        Me.Annuler_btn.Location = New System.Drawing.Point(980, 700)
        Me.Annuler_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.Annuler_btn.Name = "Annuler_btn"
        Me.Annuler_btn.Size = New System.Drawing.Size(140, 34)
        Me.Annuler_btn.TabIndex = 51
        Me.Annuler_btn.Text = "Fermer"
        '
        'AddPRODUCT_btn
        '
        Me.AddPRODUCT_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AddPRODUCT_btn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddPRODUCT_btn.Appearance.Options.UseFont = True
        Me.AddPRODUCT_btn.Image = CType(resources.GetObject("AddPRODUCT_btn.Image"), System.Drawing.Image)
        Me.AddPRODUCT_btn.Location = New System.Drawing.Point(667, 21)
        Me.AddPRODUCT_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.AddPRODUCT_btn.Name = "AddPRODUCT_btn"
        Me.AddPRODUCT_btn.Size = New System.Drawing.Size(95, 30)
        Me.AddPRODUCT_btn.TabIndex = 38
        Me.AddPRODUCT_btn.TabStop = False
        Me.AddPRODUCT_btn.Text = "(F5)"
        '
        'Ajouter_btn
        '
        Me.Ajouter_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Ajouter_btn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ajouter_btn.Appearance.Options.UseFont = True
        Me.Ajouter_btn.Image = CType(resources.GetObject("Ajouter_btn.Image"), System.Drawing.Image)
        Me.Ajouter_btn.Location = New System.Drawing.Point(1128, 700)
        Me.Ajouter_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.Ajouter_btn.Name = "Ajouter_btn"
        Me.Ajouter_btn.Size = New System.Drawing.Size(140, 34)
        Me.Ajouter_btn.TabIndex = 7
        Me.Ajouter_btn.Text = "Inserer"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(ReferenceLabel)
        Me.GroupBox1.Controls.Add(Me.UniteTextBoxX)
        Me.GroupBox1.Controls.Add(Me.IDTextBox)
        Me.GroupBox1.Controls.Add(UniteLabel)
        Me.GroupBox1.Controls.Add(LibelleLabel)
        Me.GroupBox1.Controls.Add(Me.LibelleTextBox)
        Me.GroupBox1.Controls.Add(Me.ReferenceTextBox)
        Me.GroupBox1.Controls.Add(SearchLabel)
        Me.GroupBox1.Controls.Add(Me.BARCODETextBoxX)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 343)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(611, 207)
        Me.GroupBox1.TabIndex = 52
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(mnt_tva_crete)
        Me.GroupBox2.Controls.Add(Me.Mnt_tva_dbl)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Montant_ht_dbl)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Poids_net_dbl)
        Me.GroupBox2.Controls.Add(Label14)
        Me.GroupBox2.Controls.Add(Label16)
        Me.GroupBox2.Controls.Add(Me.prix_u_remise_dbl)
        Me.GroupBox2.Controls.Add(Me.U_Poids_Net_dbl)
        Me.GroupBox2.Controls.Add(Me.Nrb_Unite_dbl)
        Me.GroupBox2.Controls.Add(Me.RIS_dbl)
        Me.GroupBox2.Controls.Add(Prix_ttcLabel)
        Me.GroupBox2.Controls.Add(Me.Ris_chifre_dbl)
        Me.GroupBox2.Controls.Add(Me.U_Poids_dbl)
        Me.GroupBox2.Controls.Add(CartonLabel)
        Me.GroupBox2.Controls.Add(RIS)
        Me.GroupBox2.Controls.Add(Me.Cart_Palet_dbl)
        Me.GroupBox2.Controls.Add(TvaLabel)
        Me.GroupBox2.Controls.Add(Me.Prix_venteDoubleInput)
        Me.GroupBox2.Controls.Add(Me.U_Carton_dbl)
        Me.GroupBox2.Controls.Add(Me.Quantite_dbl)
        Me.GroupBox2.Controls.Add(Me.PMP_lbl)
        Me.GroupBox2.Controls.Add(Me.TvaDoubleInput)
        Me.GroupBox2.Controls.Add(Me.PMP_dbl)
        Me.GroupBox2.Controls.Add(Me.Poids_Double)
        Me.GroupBox2.Controls.Add(Me.Palette_dbl)
        Me.GroupBox2.Controls.Add(Me.Carton_Double)
        Me.GroupBox2.Controls.Add(Me.Marge_lbl)
        Me.GroupBox2.Controls.Add(Label8)
        Me.GroupBox2.Controls.Add(Me.TTC_Double)
        Me.GroupBox2.Controls.Add(Me.pourcentage_marge_double)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Prix_venteLabel)
        Me.GroupBox2.Controls.Add(Me.U_Poids_lbl)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Label6)
        Me.GroupBox2.Controls.Add(Label7)
        Me.GroupBox2.Controls.Add(ResourceLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(632, 343)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(636, 351)
        Me.GroupBox2.TabIndex = 53
        Me.GroupBox2.TabStop = False
        '
        'Mnt_tva_dbl
        '
        Me.Mnt_tva_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Mnt_tva_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Mnt_tva_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Mnt_tva_dbl.ButtonCalculator.Tooltip = ""
        Me.Mnt_tva_dbl.ButtonClear.Tooltip = ""
        Me.Mnt_tva_dbl.ButtonCustom.Tooltip = ""
        Me.Mnt_tva_dbl.ButtonCustom2.Tooltip = ""
        Me.Mnt_tva_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Mnt_tva_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Mnt_tva_dbl.ButtonFreeText.Tooltip = ""
        Me.Mnt_tva_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mnt_tva_dbl.Increment = 1.0R
        Me.Mnt_tva_dbl.IsInputReadOnly = True
        Me.Mnt_tva_dbl.Location = New System.Drawing.Point(319, 218)
        Me.Mnt_tva_dbl.Margin = New System.Windows.Forms.Padding(4)
        Me.Mnt_tva_dbl.Name = "Mnt_tva_dbl"
        Me.Mnt_tva_dbl.Size = New System.Drawing.Size(133, 23)
        Me.Mnt_tva_dbl.TabIndex = 68
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(249, 127)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(58, 17)
        Me.Label20.TabIndex = 67
        Me.Label20.Text = "Mnt H.T"
        '
        'Montant_ht_dbl
        '
        Me.Montant_ht_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Montant_ht_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Montant_ht_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Montant_ht_dbl.ButtonCalculator.Tooltip = ""
        Me.Montant_ht_dbl.ButtonClear.Tooltip = ""
        Me.Montant_ht_dbl.ButtonCustom.Tooltip = ""
        Me.Montant_ht_dbl.ButtonCustom2.Tooltip = ""
        Me.Montant_ht_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Montant_ht_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Montant_ht_dbl.ButtonFreeText.Tooltip = ""
        Me.Montant_ht_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Montant_ht_dbl.Increment = 1.0R
        Me.Montant_ht_dbl.IsInputReadOnly = True
        Me.Montant_ht_dbl.Location = New System.Drawing.Point(319, 122)
        Me.Montant_ht_dbl.Margin = New System.Windows.Forms.Padding(4)
        Me.Montant_ht_dbl.Name = "Montant_ht_dbl"
        Me.Montant_ht_dbl.Size = New System.Drawing.Size(133, 23)
        Me.Montant_ht_dbl.TabIndex = 66
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(260, 95)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(50, 17)
        Me.Label19.TabIndex = 65
        Me.Label19.Text = "P.U.ris"
        '
        'Poids_net_dbl
        '
        Me.Poids_net_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Poids_net_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Poids_net_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Poids_net_dbl.ButtonCalculator.Tooltip = ""
        Me.Poids_net_dbl.ButtonClear.Tooltip = ""
        Me.Poids_net_dbl.ButtonCustom.Tooltip = ""
        Me.Poids_net_dbl.ButtonCustom2.Tooltip = ""
        Me.Poids_net_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Poids_net_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Poids_net_dbl.ButtonFreeText.Tooltip = ""
        Me.Poids_net_dbl.DisplayFormat = "N3"
        Me.Poids_net_dbl.Enabled = False
        Me.Poids_net_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Poids_net_dbl.Increment = 1.0R
        Me.Poids_net_dbl.Location = New System.Drawing.Point(96, 314)
        Me.Poids_net_dbl.Margin = New System.Windows.Forms.Padding(4)
        Me.Poids_net_dbl.Name = "Poids_net_dbl"
        Me.Poids_net_dbl.Size = New System.Drawing.Size(133, 23)
        Me.Poids_net_dbl.TabIndex = 55
        '
        'prix_u_remise_dbl
        '
        Me.prix_u_remise_dbl.AllowEmptyState = False
        '
        '
        '
        Me.prix_u_remise_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.prix_u_remise_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.prix_u_remise_dbl.ButtonCalculator.Tooltip = ""
        Me.prix_u_remise_dbl.ButtonClear.Tooltip = ""
        Me.prix_u_remise_dbl.ButtonCustom.Tooltip = ""
        Me.prix_u_remise_dbl.ButtonCustom2.Tooltip = ""
        Me.prix_u_remise_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.prix_u_remise_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.prix_u_remise_dbl.ButtonFreeText.Tooltip = ""
        Me.prix_u_remise_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prix_u_remise_dbl.Increment = 1.0R
        Me.prix_u_remise_dbl.IsInputReadOnly = True
        Me.prix_u_remise_dbl.Location = New System.Drawing.Point(319, 90)
        Me.prix_u_remise_dbl.Margin = New System.Windows.Forms.Padding(4)
        Me.prix_u_remise_dbl.Name = "prix_u_remise_dbl"
        Me.prix_u_remise_dbl.Size = New System.Drawing.Size(133, 23)
        Me.prix_u_remise_dbl.TabIndex = 64
        '
        'U_Poids_Net_dbl
        '
        Me.U_Poids_Net_dbl.AllowEmptyState = False
        '
        '
        '
        Me.U_Poids_Net_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.U_Poids_Net_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.U_Poids_Net_dbl.ButtonCalculator.Tooltip = ""
        Me.U_Poids_Net_dbl.ButtonClear.Tooltip = ""
        Me.U_Poids_Net_dbl.ButtonCustom.Tooltip = ""
        Me.U_Poids_Net_dbl.ButtonCustom2.Tooltip = ""
        Me.U_Poids_Net_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.U_Poids_Net_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.U_Poids_Net_dbl.ButtonFreeText.Tooltip = ""
        Me.U_Poids_Net_dbl.Enabled = False
        Me.U_Poids_Net_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.U_Poids_Net_dbl.Increment = 1.0R
        Me.U_Poids_Net_dbl.IsInputReadOnly = True
        Me.U_Poids_Net_dbl.Location = New System.Drawing.Point(96, 250)
        Me.U_Poids_Net_dbl.Margin = New System.Windows.Forms.Padding(4)
        Me.U_Poids_Net_dbl.Name = "U_Poids_Net_dbl"
        Me.U_Poids_Net_dbl.Size = New System.Drawing.Size(101, 23)
        Me.U_Poids_Net_dbl.TabIndex = 62
        '
        'Nrb_Unite_dbl
        '
        Me.Nrb_Unite_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Nrb_Unite_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Nrb_Unite_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Nrb_Unite_dbl.ButtonCalculator.Tooltip = ""
        Me.Nrb_Unite_dbl.ButtonClear.Tooltip = ""
        Me.Nrb_Unite_dbl.ButtonCustom.Tooltip = ""
        Me.Nrb_Unite_dbl.ButtonCustom2.Tooltip = ""
        Me.Nrb_Unite_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Nrb_Unite_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Nrb_Unite_dbl.ButtonFreeText.Tooltip = ""
        Me.Nrb_Unite_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nrb_Unite_dbl.Increment = 1.0R
        Me.Nrb_Unite_dbl.Location = New System.Drawing.Point(96, 282)
        Me.Nrb_Unite_dbl.Margin = New System.Windows.Forms.Padding(4)
        Me.Nrb_Unite_dbl.Name = "Nrb_Unite_dbl"
        Me.Nrb_Unite_dbl.Size = New System.Drawing.Size(133, 23)
        Me.Nrb_Unite_dbl.TabIndex = 64
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(4, 255)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(91, 17)
        Me.Label15.TabIndex = 63
        Me.Label15.Text = "U. Poids Net:"
        Me.Label15.Visible = False
        '
        'CleanTaille_btn
        '
        Me.CleanTaille_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.CleanTaille_btn.Image = CType(resources.GetObject("CleanTaille_btn.Image"), System.Drawing.Image)
        Me.CleanTaille_btn.Location = New System.Drawing.Point(513, 95)
        Me.CleanTaille_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.CleanTaille_btn.Name = "CleanTaille_btn"
        Me.CleanTaille_btn.Size = New System.Drawing.Size(40, 30)
        Me.CleanTaille_btn.TabIndex = 70
        '
        'stockTailleId_txt
        '
        Me.stockTailleId_txt.Enabled = False
        Me.stockTailleId_txt.Location = New System.Drawing.Point(324, 98)
        Me.stockTailleId_txt.Margin = New System.Windows.Forms.Padding(4)
        Me.stockTailleId_txt.Name = "stockTailleId_txt"
        Me.stockTailleId_txt.Size = New System.Drawing.Size(133, 22)
        Me.stockTailleId_txt.TabIndex = 69
        '
        'Taille_libelle_txt
        '
        Me.Taille_libelle_txt.Enabled = False
        Me.Taille_libelle_txt.Location = New System.Drawing.Point(101, 98)
        Me.Taille_libelle_txt.Margin = New System.Windows.Forms.Padding(4)
        Me.Taille_libelle_txt.Name = "Taille_libelle_txt"
        Me.Taille_libelle_txt.Size = New System.Drawing.Size(216, 22)
        Me.Taille_libelle_txt.TabIndex = 68
        '
        'SelectTaille_btn
        '
        Me.SelectTaille_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectTaille_btn.Image = CType(resources.GetObject("SelectTaille_btn.Image"), System.Drawing.Image)
        Me.SelectTaille_btn.Location = New System.Drawing.Point(465, 96)
        Me.SelectTaille_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.SelectTaille_btn.Name = "SelectTaille_btn"
        Me.SelectTaille_btn.Size = New System.Drawing.Size(40, 30)
        Me.SelectTaille_btn.TabIndex = 67
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(60, 102)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(44, 16)
        Me.Label18.TabIndex = 66
        Me.Label18.Text = "Taille:"
        '
        'AlertLe_dt
        '
        Me.AlertLe_dt.EditValue = Nothing
        Me.AlertLe_dt.Location = New System.Drawing.Point(324, 54)
        Me.AlertLe_dt.Margin = New System.Windows.Forms.Padding(4)
        Me.AlertLe_dt.Name = "AlertLe_dt"
        Me.AlertLe_dt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.AlertLe_dt.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.AlertLe_dt.Size = New System.Drawing.Size(133, 22)
        Me.AlertLe_dt.TabIndex = 65
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(244, 59)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(55, 16)
        Me.Label17.TabIndex = 64
        Me.Label17.Text = "Alert Le:"
        '
        'ExpireLe_dt
        '
        Me.ExpireLe_dt.EditValue = Nothing
        Me.ExpireLe_dt.Location = New System.Drawing.Point(101, 54)
        Me.ExpireLe_dt.Margin = New System.Windows.Forms.Padding(4)
        Me.ExpireLe_dt.Name = "ExpireLe_dt"
        Me.ExpireLe_dt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ExpireLe_dt.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ExpireLe_dt.Size = New System.Drawing.Size(133, 22)
        Me.ExpireLe_dt.TabIndex = 61
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(21, 59)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(66, 16)
        Me.Label12.TabIndex = 60
        Me.Label12.Text = "Expire Le:"
        '
        'AddLot_btn
        '
        Me.AddLot_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AddLot_btn.Image = CType(resources.GetObject("AddLot_btn.Image"), System.Drawing.Image)
        Me.AddLot_btn.Location = New System.Drawing.Point(561, 20)
        Me.AddLot_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.AddLot_btn.Name = "AddLot_btn"
        Me.AddLot_btn.Size = New System.Drawing.Size(40, 30)
        Me.AddLot_btn.TabIndex = 59
        '
        'ClearLot_btn
        '
        Me.ClearLot_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ClearLot_btn.Image = CType(resources.GetObject("ClearLot_btn.Image"), System.Drawing.Image)
        Me.ClearLot_btn.Location = New System.Drawing.Point(513, 18)
        Me.ClearLot_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.ClearLot_btn.Name = "ClearLot_btn"
        Me.ClearLot_btn.Size = New System.Drawing.Size(40, 30)
        Me.ClearLot_btn.TabIndex = 58
        '
        'LOTID_txt
        '
        Me.LOTID_txt.Enabled = False
        Me.LOTID_txt.Location = New System.Drawing.Point(324, 22)
        Me.LOTID_txt.Margin = New System.Windows.Forms.Padding(4)
        Me.LOTID_txt.Name = "LOTID_txt"
        Me.LOTID_txt.Size = New System.Drawing.Size(133, 22)
        Me.LOTID_txt.TabIndex = 57
        '
        'CodeLot_txt
        '
        Me.CodeLot_txt.Enabled = False
        Me.CodeLot_txt.Location = New System.Drawing.Point(101, 22)
        Me.CodeLot_txt.Margin = New System.Windows.Forms.Padding(4)
        Me.CodeLot_txt.Name = "CodeLot_txt"
        Me.CodeLot_txt.Size = New System.Drawing.Size(216, 22)
        Me.CodeLot_txt.TabIndex = 56
        '
        'SelectClient_btn
        '
        Me.SelectClient_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectClient_btn.Image = CType(resources.GetObject("SelectClient_btn.Image"), System.Drawing.Image)
        Me.SelectClient_btn.Location = New System.Drawing.Point(465, 20)
        Me.SelectClient_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.SelectClient_btn.Name = "SelectClient_btn"
        Me.SelectClient_btn.Size = New System.Drawing.Size(40, 30)
        Me.SelectClient_btn.TabIndex = 55
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(60, 26)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(28, 16)
        Me.Label13.TabIndex = 53
        Me.Label13.Text = "Lot:"
        '
        'Edit_Product_btn
        '
        Me.Edit_Product_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Edit_Product_btn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Edit_Product_btn.Appearance.Options.UseFont = True
        Me.Edit_Product_btn.Image = CType(resources.GetObject("Edit_Product_btn.Image"), System.Drawing.Image)
        Me.Edit_Product_btn.Location = New System.Drawing.Point(1071, 18)
        Me.Edit_Product_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.Edit_Product_btn.Name = "Edit_Product_btn"
        Me.Edit_Product_btn.Size = New System.Drawing.Size(197, 30)
        Me.Edit_Product_btn.TabIndex = 54
        Me.Edit_Product_btn.TabStop = False
        Me.Edit_Product_btn.Text = "Modifier l'article actuel"
        '
        'Timer1
        '
        Me.Timer1.Interval = 300
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CleanTaille_btn)
        Me.GroupBox3.Controls.Add(Me.CodeLot_txt)
        Me.GroupBox3.Controls.Add(Me.stockTailleId_txt)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Taille_libelle_txt)
        Me.GroupBox3.Controls.Add(Me.SelectClient_btn)
        Me.GroupBox3.Controls.Add(Me.SelectTaille_btn)
        Me.GroupBox3.Controls.Add(Me.LOTID_txt)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.ClearLot_btn)
        Me.GroupBox3.Controls.Add(Me.AlertLe_dt)
        Me.GroupBox3.Controls.Add(Me.AddLot_btn)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.ExpireLe_dt)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 558)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(611, 137)
        Me.GroupBox3.TabIndex = 66
        Me.GroupBox3.TabStop = False
        '
        'IdLigne_txt
        '
        Me.IdLigne_txt.Location = New System.Drawing.Point(116, 721)
        Me.IdLigne_txt.Margin = New System.Windows.Forms.Padding(4)
        Me.IdLigne_txt.Name = "IdLigne_txt"
        Me.IdLigne_txt.ReadOnly = True
        Me.IdLigne_txt.Size = New System.Drawing.Size(132, 22)
        Me.IdLigne_txt.TabIndex = 67
        '
        'AjoutArticleEffetVente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1296, 756)
        Me.Controls.Add(Me.IdLigne_txt)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Edit_Product_btn)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Annuler_btn)
        Me.Controls.Add(Me.StockDataGridViewX)
        Me.Controls.Add(Me.AddPRODUCT_btn)
        Me.Controls.Add(Me.Rechercher_txt)
        Me.Controls.Add(Me.IDLabel)
        Me.Controls.Add(Me.Ajouter_btn)
        Me.Controls.Add(Unite)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AjoutArticleEffetVente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ajouter un produit"
        CType(Me.StockDataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Prix_venteDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TvaDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Quantite_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RIS_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ris_chifre_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pourcentage_marge_double, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTC_Double, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Carton_Double, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poids_Double, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Palette_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PMP_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.U_Carton_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cart_Palet_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.U_Poids_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Mnt_tva_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Montant_ht_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poids_net_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prix_u_remise_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.U_Poids_Net_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nrb_Unite_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stockTailleId_txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Taille_libelle_txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlertLe_dt.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlertLe_dt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpireLe_dt.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpireLe_dt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOTID_txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeLot_txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
