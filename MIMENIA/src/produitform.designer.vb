Partial Class ProduitForm
    Inherits DevExpress.XtraEditors.XtraForm

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim IDLabel As System.Windows.Forms.Label
        Dim ReferenceLabel As System.Windows.Forms.Label
        Dim FamilleLabel As System.Windows.Forms.Label
        Dim LibelleLabel As System.Windows.Forms.Label
        Dim Qt_StockLabel As System.Windows.Forms.Label
        Dim Qt_Stock_facLabel As System.Windows.Forms.Label
        Dim UniteLabel As System.Windows.Forms.Label
        Dim CartonLabel As System.Windows.Forms.Label
        Dim Min_StockLabel As System.Windows.Forms.Label
        Dim TvaLabel As System.Windows.Forms.Label
        Dim Prix_achatLabel As System.Windows.Forms.Label
        Dim Prix_achat_moyenLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim EmplacementLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Prix_revendeurLabel As System.Windows.Forms.Label
        Dim PourcentageLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Prix_venteLabel As System.Windows.Forms.Label
        Dim TypeLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim PoidsLabel As System.Windows.Forms.Label
        Dim Prix_Par_PoidsLabel As System.Windows.Forms.Label
        Dim PIsActifLabel As System.Windows.Forms.Label
        Dim BARCODELabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProduitForm))
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.IDTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ReferenceTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.FamilleTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LibelleTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Qt_StockDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Qt_Stock_facDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.UniteTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.CartonDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Min_StockDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.TvaDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Prix_achatDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Prix_achat_moyenDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.DescriptionTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.EmplacementTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.clean_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.AddFamille_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Prix_carton_dbl = New DevComponents.Editors.DoubleInput()
        Me.QTE_POIDS_dbl = New DevComponents.Editors.DoubleInput()
        Me.PoidsNet_dbl = New DevComponents.Editors.DoubleInput()
        Me.PieceCarton_dbl = New DevComponents.Editors.DoubleInput()
        Me.SelectTVA_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Qt_Palette_dbl = New DevComponents.Editors.DoubleInput()
        Me.Prix_Par_PoidsCheckBox = New System.Windows.Forms.CheckBox()
        Me.PoidsDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.listeUnites_bnt = New DevExpress.XtraEditors.SimpleButton()
        Me.Pourcentage_revendeurDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.PourcentageDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PRIX_3_TTC_dbl = New DevComponents.Editors.DoubleInput()
        Me.PRIX_3_dbl = New DevComponents.Editors.DoubleInput()
        Me.TTC1_Double = New DevComponents.Editors.DoubleInput()
        Me.TTC2_Double = New DevComponents.Editors.DoubleInput()
        Me.Prix_venteDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Prix_revendeurDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Sortir_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Enregistrer_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.manageTaille_check = New System.Windows.Forms.CheckBox()
        Me.IsParLotCkeckBox = New System.Windows.Forms.CheckBox()
        Me.TypeComboBoxEx = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.PIsActifCheckBox = New System.Windows.Forms.CheckBox()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.EditLot_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.DeleteLot_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.AddLot_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.StockDataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.Nomenclature_Grid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.EDIT_SUBPROD_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.REMOVE_PROD_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.ADD_SUBPROD_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.TaillePage = New DevExpress.XtraTab.XtraTabPage()
        Me.Edit_Taille_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Delete_Taille_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Add_Taille_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.StockTaille_datagridview = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.BARCODETextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MultiBarCode_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.GenererBarCode_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Charger_Logo_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Logo_Picture = New System.Windows.Forms.PictureBox()
        Me.DesignBarcode_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintBarcode_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.clear_image_btn = New DevExpress.XtraEditors.SimpleButton()
        IDLabel = New System.Windows.Forms.Label()
        ReferenceLabel = New System.Windows.Forms.Label()
        FamilleLabel = New System.Windows.Forms.Label()
        LibelleLabel = New System.Windows.Forms.Label()
        Qt_StockLabel = New System.Windows.Forms.Label()
        Qt_Stock_facLabel = New System.Windows.Forms.Label()
        UniteLabel = New System.Windows.Forms.Label()
        CartonLabel = New System.Windows.Forms.Label()
        Min_StockLabel = New System.Windows.Forms.Label()
        TvaLabel = New System.Windows.Forms.Label()
        Prix_achatLabel = New System.Windows.Forms.Label()
        Prix_achat_moyenLabel = New System.Windows.Forms.Label()
        DescriptionLabel = New System.Windows.Forms.Label()
        EmplacementLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Prix_revendeurLabel = New System.Windows.Forms.Label()
        PourcentageLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Prix_venteLabel = New System.Windows.Forms.Label()
        TypeLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        PoidsLabel = New System.Windows.Forms.Label()
        Prix_Par_PoidsLabel = New System.Windows.Forms.Label()
        PIsActifLabel = New System.Windows.Forms.Label()
        BARCODELabel = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        CType(Me.Qt_StockDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qt_Stock_facDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CartonDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min_StockDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TvaDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Prix_achatDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Prix_achat_moyenDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Prix_carton_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QTE_POIDS_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PoidsNet_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PieceCarton_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qt_Palette_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PoidsDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pourcentage_revendeurDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PourcentageDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PRIX_3_TTC_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PRIX_3_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTC1_Double, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTC2_Double, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Prix_venteDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Prix_revendeurDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.StockDataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.Nomenclature_Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TaillePage.SuspendLayout()
        CType(Me.StockTaille_datagridview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Logo_Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(436, 30)
        IDLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(24, 16)
        IDLabel.TabIndex = 1
        IDLabel.Text = "ID:"
        IDLabel.Visible = False
        '
        'ReferenceLabel
        '
        ReferenceLabel.AutoSize = True
        ReferenceLabel.Location = New System.Drawing.Point(22, 20)
        ReferenceLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ReferenceLabel.Name = "ReferenceLabel"
        ReferenceLabel.Size = New System.Drawing.Size(70, 16)
        ReferenceLabel.TabIndex = 3
        ReferenceLabel.Text = "Référence:"
        '
        'FamilleLabel
        '
        FamilleLabel.AutoSize = True
        FamilleLabel.Location = New System.Drawing.Point(18, 30)
        FamilleLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FamilleLabel.Name = "FamilleLabel"
        FamilleLabel.Size = New System.Drawing.Size(53, 16)
        FamilleLabel.TabIndex = 5
        FamilleLabel.Text = "Famille:"
        '
        'LibelleLabel
        '
        LibelleLabel.AutoSize = True
        LibelleLabel.Location = New System.Drawing.Point(230, 20)
        LibelleLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        LibelleLabel.Name = "LibelleLabel"
        LibelleLabel.Size = New System.Drawing.Size(78, 16)
        LibelleLabel.TabIndex = 7
        LibelleLabel.Text = "Désignation:"
        '
        'Qt_StockLabel
        '
        Qt_StockLabel.AutoSize = True
        Qt_StockLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Qt_StockLabel.Location = New System.Drawing.Point(293, 151)
        Qt_StockLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Qt_StockLabel.Name = "Qt_StockLabel"
        Qt_StockLabel.Size = New System.Drawing.Size(89, 17)
        Qt_StockLabel.TabIndex = 9
        Qt_StockLabel.Text = "Qt Physique:"
        '
        'Qt_Stock_facLabel
        '
        Qt_Stock_facLabel.AutoSize = True
        Qt_Stock_facLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Qt_Stock_facLabel.Location = New System.Drawing.Point(287, 183)
        Qt_Stock_facLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Qt_Stock_facLabel.Name = "Qt_Stock_facLabel"
        Qt_Stock_facLabel.Size = New System.Drawing.Size(95, 17)
        Qt_Stock_facLabel.TabIndex = 11
        Qt_Stock_facLabel.Text = "Qte Facturée:"
        '
        'UniteLabel
        '
        UniteLabel.AutoSize = True
        UniteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UniteLabel.Location = New System.Drawing.Point(61, 55)
        UniteLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        UniteLabel.Name = "UniteLabel"
        UniteLabel.Size = New System.Drawing.Size(45, 17)
        UniteLabel.TabIndex = 13
        UniteLabel.Text = "Unité:"
        '
        'CartonLabel
        '
        CartonLabel.AutoSize = True
        CartonLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CartonLabel.Location = New System.Drawing.Point(26, 87)
        CartonLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CartonLabel.Name = "CartonLabel"
        CartonLabel.Size = New System.Drawing.Size(83, 17)
        CartonLabel.TabIndex = 15
        CartonLabel.Text = "Uni./Carton:"
        '
        'Min_StockLabel
        '
        Min_StockLabel.AutoSize = True
        Min_StockLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Min_StockLabel.Location = New System.Drawing.Point(34, 215)
        Min_StockLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Min_StockLabel.Name = "Min_StockLabel"
        Min_StockLabel.Size = New System.Drawing.Size(73, 17)
        Min_StockLabel.TabIndex = 19
        Min_StockLabel.Text = "Min Stock:"
        '
        'TvaLabel
        '
        TvaLabel.AutoSize = True
        TvaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TvaLabel.Location = New System.Drawing.Point(65, 183)
        TvaLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        TvaLabel.Name = "TvaLabel"
        TvaLabel.Size = New System.Drawing.Size(39, 17)
        TvaLabel.TabIndex = 21
        TvaLabel.Text = "TVA:"
        '
        'Prix_achatLabel
        '
        Prix_achatLabel.AutoSize = True
        Prix_achatLabel.Location = New System.Drawing.Point(12, 25)
        Prix_achatLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Prix_achatLabel.Name = "Prix_achatLabel"
        Prix_achatLabel.Size = New System.Drawing.Size(68, 16)
        Prix_achatLabel.TabIndex = 25
        Prix_achatLabel.Text = "Prix achat:"
        '
        'Prix_achat_moyenLabel
        '
        Prix_achat_moyenLabel.AutoSize = True
        Prix_achat_moyenLabel.Location = New System.Drawing.Point(294, 25)
        Prix_achat_moyenLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Prix_achat_moyenLabel.Name = "Prix_achat_moyenLabel"
        Prix_achat_moyenLabel.Size = New System.Drawing.Size(44, 16)
        Prix_achat_moyenLabel.TabIndex = 27
        Prix_achat_moyenLabel.Text = "PAMP:"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(206, 25)
        DescriptionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(75, 16)
        DescriptionLabel.TabIndex = 35
        DescriptionLabel.Text = "Description:"
        '
        'EmplacementLabel
        '
        EmplacementLabel.AutoSize = True
        EmplacementLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EmplacementLabel.Location = New System.Drawing.Point(15, 23)
        EmplacementLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        EmplacementLabel.Name = "EmplacementLabel"
        EmplacementLabel.Size = New System.Drawing.Size(97, 17)
        EmplacementLabel.TabIndex = 43
        EmplacementLabel.Text = "Emplacement:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ForeColor = System.Drawing.Color.Silver
        Label1.Location = New System.Drawing.Point(16, 39)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(567, 16)
        Label1.TabIndex = 33
        Label1.Text = "________________________________________________________________________________"
        '
        'Prix_revendeurLabel
        '
        Prix_revendeurLabel.AutoSize = True
        Prix_revendeurLabel.Location = New System.Drawing.Point(12, 101)
        Prix_revendeurLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Prix_revendeurLabel.Name = "Prix_revendeurLabel"
        Prix_revendeurLabel.Size = New System.Drawing.Size(79, 16)
        Prix_revendeurLabel.TabIndex = 23
        Prix_revendeurLabel.Text = "Prix vente 2:"
        '
        'PourcentageLabel
        '
        PourcentageLabel.AutoSize = True
        PourcentageLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PourcentageLabel.Location = New System.Drawing.Point(635, 74)
        PourcentageLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        PourcentageLabel.Name = "PourcentageLabel"
        PourcentageLabel.Size = New System.Drawing.Size(46, 17)
        PourcentageLabel.TabIndex = 29
        PourcentageLabel.Text = "= (%):"
        PourcentageLabel.Visible = False
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(635, 102)
        Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(46, 17)
        Label2.TabIndex = 29
        Label2.Text = "= (%):"
        Label2.Visible = False
        '
        'Prix_venteLabel
        '
        Prix_venteLabel.AutoSize = True
        Prix_venteLabel.Location = New System.Drawing.Point(12, 69)
        Prix_venteLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Prix_venteLabel.Name = "Prix_venteLabel"
        Prix_venteLabel.Size = New System.Drawing.Size(79, 16)
        Prix_venteLabel.TabIndex = 17
        Prix_venteLabel.Text = "Prix vente 1:"
        '
        'TypeLabel
        '
        TypeLabel.AutoSize = True
        TypeLabel.Location = New System.Drawing.Point(10, 27)
        TypeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        TypeLabel.Name = "TypeLabel"
        TypeLabel.Size = New System.Drawing.Size(40, 16)
        TypeLabel.TabIndex = 45
        TypeLabel.Text = "Type:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(294, 69)
        Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(36, 16)
        Label3.TabIndex = 34
        Label3.Text = "TTC:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(294, 101)
        Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(36, 16)
        Label4.TabIndex = 36
        Label4.Text = "TTC:"
        '
        'PoidsLabel
        '
        PoidsLabel.AutoSize = True
        PoidsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PoidsLabel.Location = New System.Drawing.Point(303, 90)
        PoidsLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        PoidsLabel.Name = "PoidsLabel"
        PoidsLabel.Size = New System.Drawing.Size(77, 17)
        PoidsLabel.TabIndex = 45
        PoidsLabel.Text = "Poids Brut:"
        '
        'Prix_Par_PoidsLabel
        '
        Prix_Par_PoidsLabel.AutoSize = True
        Prix_Par_PoidsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Prix_Par_PoidsLabel.Location = New System.Drawing.Point(411, 57)
        Prix_Par_PoidsLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Prix_Par_PoidsLabel.Name = "Prix_Par_PoidsLabel"
        Prix_Par_PoidsLabel.Size = New System.Drawing.Size(100, 17)
        Prix_Par_PoidsLabel.TabIndex = 46
        Prix_Par_PoidsLabel.Text = "Prix Par Poids:"
        '
        'PIsActifLabel
        '
        PIsActifLabel.AutoSize = True
        PIsActifLabel.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PIsActifLabel.Location = New System.Drawing.Point(79, 54)
        PIsActifLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        PIsActifLabel.Name = "PIsActifLabel"
        PIsActifLabel.Size = New System.Drawing.Size(92, 21)
        PIsActifLabel.TabIndex = 46
        PIsActifLabel.Text = "Article Actif"
        '
        'BARCODELabel
        '
        BARCODELabel.AutoSize = True
        BARCODELabel.Location = New System.Drawing.Point(7, 53)
        BARCODELabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        BARCODELabel.Name = "BARCODELabel"
        BARCODELabel.Size = New System.Drawing.Size(87, 16)
        BARCODELabel.TabIndex = 47
        BARCODELabel.Text = "Code à barre:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(16, 151)
        Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(94, 17)
        Label5.TabIndex = 48
        Label5.Text = "Cart / Palette:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(79, 82)
        Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(96, 21)
        Label6.TabIndex = 48
        Label6.Text = "Géré par Lot"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(294, 135)
        Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(36, 16)
        Label7.TabIndex = 40
        Label7.Text = "TTC:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(12, 135)
        Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(79, 16)
        Label8.TabIndex = 38
        Label8.Text = "Prix vente 3:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.Location = New System.Drawing.Point(282, 23)
        Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(97, 17)
        Label9.TabIndex = 51
        Label9.Text = "Pièce./Carton:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.Location = New System.Drawing.Point(303, 122)
        Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(73, 17)
        Label10.TabIndex = 53
        Label10.Text = "Poids Net:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.Location = New System.Drawing.Point(287, 215)
        Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(74, 17)
        Label11.TabIndex = 55
        Label11.Text = "Qte Poids:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.Location = New System.Drawing.Point(26, 122)
        Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(77, 17)
        Label12.TabIndex = 57
        Label12.Text = "Prix Carton"
        '
        'IDTextBoxX
        '
        Me.IDTextBoxX.Border.Class = "TextBoxBorder"
        Me.IDTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.IDTextBoxX.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.IDTextBoxX.ButtonCustom2.Tooltip = ""
        Me.IDTextBoxX.Location = New System.Drawing.Point(468, 25)
        Me.IDTextBoxX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.IDTextBoxX.Name = "IDTextBoxX"
        Me.IDTextBoxX.PreventEnterBeep = True
        Me.IDTextBoxX.Size = New System.Drawing.Size(117, 23)
        Me.IDTextBoxX.TabIndex = 2
        Me.IDTextBoxX.Tag = "ID"
        Me.IDTextBoxX.Visible = False
        '
        'ReferenceTextBoxX
        '
        Me.ReferenceTextBoxX.Border.Class = "TextBoxBorder"
        Me.ReferenceTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.ReferenceTextBoxX.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.ReferenceTextBoxX.ButtonCustom2.Tooltip = ""
        Me.ReferenceTextBoxX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferenceTextBoxX.Location = New System.Drawing.Point(91, 15)
        Me.ReferenceTextBoxX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ReferenceTextBoxX.Name = "ReferenceTextBoxX"
        Me.ReferenceTextBoxX.PreventEnterBeep = True
        Me.ReferenceTextBoxX.Size = New System.Drawing.Size(132, 24)
        Me.ReferenceTextBoxX.TabIndex = 2
        Me.ReferenceTextBoxX.Tag = "Reference"
        '
        'FamilleTextBoxX
        '
        Me.FamilleTextBoxX.Border.Class = "TextBoxBorder"
        Me.FamilleTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.FamilleTextBoxX.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.FamilleTextBoxX.ButtonCustom2.Tooltip = ""
        Me.FamilleTextBoxX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilleTextBoxX.Location = New System.Drawing.Point(97, 25)
        Me.FamilleTextBoxX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FamilleTextBoxX.Name = "FamilleTextBoxX"
        Me.FamilleTextBoxX.PreventEnterBeep = True
        Me.FamilleTextBoxX.ReadOnly = True
        Me.FamilleTextBoxX.Size = New System.Drawing.Size(247, 24)
        Me.FamilleTextBoxX.TabIndex = 6
        Me.FamilleTextBoxX.Tag = "Famille"
        '
        'LibelleTextBoxX
        '
        Me.LibelleTextBoxX.Border.Class = "TextBoxBorder"
        Me.LibelleTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.LibelleTextBoxX.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.LibelleTextBoxX.ButtonCustom2.Tooltip = ""
        Me.LibelleTextBoxX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LibelleTextBoxX.Location = New System.Drawing.Point(314, 15)
        Me.LibelleTextBoxX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LibelleTextBoxX.Name = "LibelleTextBoxX"
        Me.LibelleTextBoxX.PreventEnterBeep = True
        Me.LibelleTextBoxX.Size = New System.Drawing.Size(463, 24)
        Me.LibelleTextBoxX.TabIndex = 1
        Me.LibelleTextBoxX.Tag = "Libelle"
        '
        'Qt_StockDoubleInput
        '
        Me.Qt_StockDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.Qt_StockDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Qt_StockDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Qt_StockDoubleInput.ButtonCalculator.Tooltip = ""
        Me.Qt_StockDoubleInput.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Qt_StockDoubleInput.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Qt_StockDoubleInput.ButtonCustom2.Tooltip = ""
        Me.Qt_StockDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Qt_StockDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Qt_StockDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Qt_StockDoubleInput.DisplayFormat = "N3"
        Me.Qt_StockDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qt_StockDoubleInput.Increment = 1.0R
        Me.Qt_StockDoubleInput.Location = New System.Drawing.Point(376, 146)
        Me.Qt_StockDoubleInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Qt_StockDoubleInput.Name = "Qt_StockDoubleInput"
        Me.Qt_StockDoubleInput.Size = New System.Drawing.Size(149, 23)
        Me.Qt_StockDoubleInput.TabIndex = 10
        Me.Qt_StockDoubleInput.Tag = "Qt_Stock"
        '
        'Qt_Stock_facDoubleInput
        '
        Me.Qt_Stock_facDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.Qt_Stock_facDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Qt_Stock_facDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Qt_Stock_facDoubleInput.ButtonCalculator.Tooltip = ""
        Me.Qt_Stock_facDoubleInput.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Qt_Stock_facDoubleInput.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Qt_Stock_facDoubleInput.ButtonCustom2.Tooltip = ""
        Me.Qt_Stock_facDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Qt_Stock_facDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Qt_Stock_facDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Qt_Stock_facDoubleInput.DisplayFormat = "N3"
        Me.Qt_Stock_facDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qt_Stock_facDoubleInput.Increment = 1.0R
        Me.Qt_Stock_facDoubleInput.Location = New System.Drawing.Point(376, 178)
        Me.Qt_Stock_facDoubleInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Qt_Stock_facDoubleInput.Name = "Qt_Stock_facDoubleInput"
        Me.Qt_Stock_facDoubleInput.Size = New System.Drawing.Size(149, 23)
        Me.Qt_Stock_facDoubleInput.TabIndex = 12
        Me.Qt_Stock_facDoubleInput.Tag = "Qt_Stock_Fac"
        '
        'UniteTextBoxX
        '
        Me.UniteTextBoxX.Border.Class = "TextBoxBorder"
        Me.UniteTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.UniteTextBoxX.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.UniteTextBoxX.ButtonCustom2.Tooltip = ""
        Me.UniteTextBoxX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UniteTextBoxX.Location = New System.Drawing.Point(106, 50)
        Me.UniteTextBoxX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.UniteTextBoxX.Name = "UniteTextBoxX"
        Me.UniteTextBoxX.PreventEnterBeep = True
        Me.UniteTextBoxX.ReadOnly = True
        Me.UniteTextBoxX.Size = New System.Drawing.Size(136, 23)
        Me.UniteTextBoxX.TabIndex = 14
        Me.UniteTextBoxX.Tag = "Unite"
        '
        'CartonDoubleInput
        '
        Me.CartonDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.CartonDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CartonDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CartonDoubleInput.ButtonCalculator.Tooltip = ""
        Me.CartonDoubleInput.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.CartonDoubleInput.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.CartonDoubleInput.ButtonCustom2.Tooltip = ""
        Me.CartonDoubleInput.ButtonDropDown.Tooltip = ""
        Me.CartonDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CartonDoubleInput.ButtonFreeText.Tooltip = ""
        Me.CartonDoubleInput.DisplayFormat = "N3"
        Me.CartonDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CartonDoubleInput.Increment = 1.0R
        Me.CartonDoubleInput.Location = New System.Drawing.Point(106, 82)
        Me.CartonDoubleInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CartonDoubleInput.Name = "CartonDoubleInput"
        Me.CartonDoubleInput.Size = New System.Drawing.Size(136, 23)
        Me.CartonDoubleInput.TabIndex = 16
        Me.CartonDoubleInput.Tag = "Carton"
        '
        'Min_StockDoubleInput
        '
        Me.Min_StockDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.Min_StockDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Min_StockDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Min_StockDoubleInput.ButtonCalculator.Tooltip = ""
        Me.Min_StockDoubleInput.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Min_StockDoubleInput.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Min_StockDoubleInput.ButtonCustom2.Tooltip = ""
        Me.Min_StockDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Min_StockDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Min_StockDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Min_StockDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min_StockDoubleInput.Increment = 1.0R
        Me.Min_StockDoubleInput.Location = New System.Drawing.Point(106, 210)
        Me.Min_StockDoubleInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Min_StockDoubleInput.Name = "Min_StockDoubleInput"
        Me.Min_StockDoubleInput.Size = New System.Drawing.Size(136, 23)
        Me.Min_StockDoubleInput.TabIndex = 20
        Me.Min_StockDoubleInput.Tag = "Min_Stock"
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
        '
        '
        '
        Me.TvaDoubleInput.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.TvaDoubleInput.ButtonCustom2.Tooltip = ""
        Me.TvaDoubleInput.ButtonDropDown.Tooltip = ""
        Me.TvaDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TvaDoubleInput.ButtonFreeText.Tooltip = ""
        Me.TvaDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TvaDoubleInput.Increment = 1.0R
        Me.TvaDoubleInput.Location = New System.Drawing.Point(106, 178)
        Me.TvaDoubleInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TvaDoubleInput.Name = "TvaDoubleInput"
        Me.TvaDoubleInput.Size = New System.Drawing.Size(136, 23)
        Me.TvaDoubleInput.TabIndex = 22
        Me.TvaDoubleInput.Tag = "TVA"
        '
        'Prix_achatDoubleInput
        '
        Me.Prix_achatDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.Prix_achatDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Prix_achatDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Prix_achatDoubleInput.ButtonCalculator.Tooltip = ""
        Me.Prix_achatDoubleInput.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Prix_achatDoubleInput.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Prix_achatDoubleInput.ButtonCustom2.Tooltip = ""
        Me.Prix_achatDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Prix_achatDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Prix_achatDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Prix_achatDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prix_achatDoubleInput.Increment = 1.0R
        Me.Prix_achatDoubleInput.Location = New System.Drawing.Point(106, 20)
        Me.Prix_achatDoubleInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Prix_achatDoubleInput.Name = "Prix_achatDoubleInput"
        Me.Prix_achatDoubleInput.Size = New System.Drawing.Size(136, 26)
        Me.Prix_achatDoubleInput.TabIndex = 5
        Me.Prix_achatDoubleInput.Tag = "Prix_achat"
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
        '
        '
        '
        Me.Prix_achat_moyenDoubleInput.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Prix_achat_moyenDoubleInput.ButtonCustom2.Tooltip = ""
        Me.Prix_achat_moyenDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Prix_achat_moyenDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Prix_achat_moyenDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Prix_achat_moyenDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prix_achat_moyenDoubleInput.Increment = 1.0R
        Me.Prix_achat_moyenDoubleInput.IsInputReadOnly = True
        Me.Prix_achat_moyenDoubleInput.Location = New System.Drawing.Point(376, 20)
        Me.Prix_achat_moyenDoubleInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Prix_achat_moyenDoubleInput.Name = "Prix_achat_moyenDoubleInput"
        Me.Prix_achat_moyenDoubleInput.Size = New System.Drawing.Size(136, 26)
        Me.Prix_achat_moyenDoubleInput.TabIndex = 28
        Me.Prix_achat_moyenDoubleInput.Tag = "Prix_Achat_moyen"
        '
        'DescriptionTextBoxX
        '
        Me.DescriptionTextBoxX.Border.Class = "TextBoxBorder"
        Me.DescriptionTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.DescriptionTextBoxX.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.DescriptionTextBoxX.ButtonCustom2.Tooltip = ""
        Me.DescriptionTextBoxX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionTextBoxX.Location = New System.Drawing.Point(284, 20)
        Me.DescriptionTextBoxX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DescriptionTextBoxX.Multiline = True
        Me.DescriptionTextBoxX.Name = "DescriptionTextBoxX"
        Me.DescriptionTextBoxX.PreventEnterBeep = True
        Me.DescriptionTextBoxX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DescriptionTextBoxX.Size = New System.Drawing.Size(474, 110)
        Me.DescriptionTextBoxX.TabIndex = 4
        Me.DescriptionTextBoxX.Tag = "Description"
        '
        'EmplacementTextBoxX
        '
        Me.EmplacementTextBoxX.Border.Class = "TextBoxBorder"
        Me.EmplacementTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.EmplacementTextBoxX.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.EmplacementTextBoxX.ButtonCustom2.Tooltip = ""
        Me.EmplacementTextBoxX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmplacementTextBoxX.Location = New System.Drawing.Point(106, 18)
        Me.EmplacementTextBoxX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.EmplacementTextBoxX.Name = "EmplacementTextBoxX"
        Me.EmplacementTextBoxX.PreventEnterBeep = True
        Me.EmplacementTextBoxX.Size = New System.Drawing.Size(136, 23)
        Me.EmplacementTextBoxX.TabIndex = 44
        Me.EmplacementTextBoxX.Tag = "Emplacement"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.clean_btn)
        Me.GroupBox1.Controls.Add(Me.AddFamille_btn)
        Me.GroupBox1.Controls.Add(IDLabel)
        Me.GroupBox1.Controls.Add(Me.IDTextBoxX)
        Me.GroupBox1.Controls.Add(Me.FamilleTextBoxX)
        Me.GroupBox1.Controls.Add(FamilleLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 182)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(743, 71)
        Me.GroupBox1.TabIndex = 45
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "  Famille:"
        '
        'clean_btn
        '
        Me.clean_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.clean_btn.Image = CType(resources.GetObject("clean_btn.Image"), System.Drawing.Image)
        Me.clean_btn.Location = New System.Drawing.Point(384, 25)
        Me.clean_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.clean_btn.Name = "clean_btn"
        Me.clean_btn.Size = New System.Drawing.Size(29, 26)
        Me.clean_btn.TabIndex = 38
        '
        'AddFamille_btn
        '
        Me.AddFamille_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AddFamille_btn.Image = CType(resources.GetObject("AddFamille_btn.Image"), System.Drawing.Image)
        Me.AddFamille_btn.Location = New System.Drawing.Point(348, 25)
        Me.AddFamille_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.AddFamille_btn.Name = "AddFamille_btn"
        Me.AddFamille_btn.Size = New System.Drawing.Size(29, 26)
        Me.AddFamille_btn.TabIndex = 37
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Prix_carton_dbl)
        Me.GroupBox2.Controls.Add(Label12)
        Me.GroupBox2.Controls.Add(Me.QTE_POIDS_dbl)
        Me.GroupBox2.Controls.Add(Label11)
        Me.GroupBox2.Controls.Add(Label10)
        Me.GroupBox2.Controls.Add(Me.PoidsNet_dbl)
        Me.GroupBox2.Controls.Add(Me.PieceCarton_dbl)
        Me.GroupBox2.Controls.Add(Label9)
        Me.GroupBox2.Controls.Add(Me.SelectTVA_btn)
        Me.GroupBox2.Controls.Add(Me.Qt_Palette_dbl)
        Me.GroupBox2.Controls.Add(Label5)
        Me.GroupBox2.Controls.Add(Prix_Par_PoidsLabel)
        Me.GroupBox2.Controls.Add(Me.Prix_Par_PoidsCheckBox)
        Me.GroupBox2.Controls.Add(PoidsLabel)
        Me.GroupBox2.Controls.Add(Me.PoidsDoubleInput)
        Me.GroupBox2.Controls.Add(Me.listeUnites_bnt)
        Me.GroupBox2.Controls.Add(Me.EmplacementTextBoxX)
        Me.GroupBox2.Controls.Add(EmplacementLabel)
        Me.GroupBox2.Controls.Add(Me.Qt_StockDoubleInput)
        Me.GroupBox2.Controls.Add(Me.Qt_Stock_facDoubleInput)
        Me.GroupBox2.Controls.Add(UniteLabel)
        Me.GroupBox2.Controls.Add(Me.UniteTextBoxX)
        Me.GroupBox2.Controls.Add(Me.CartonDoubleInput)
        Me.GroupBox2.Controls.Add(CartonLabel)
        Me.GroupBox2.Controls.Add(Me.TvaDoubleInput)
        Me.GroupBox2.Controls.Add(Min_StockLabel)
        Me.GroupBox2.Controls.Add(TvaLabel)
        Me.GroupBox2.Controls.Add(Me.Min_StockDoubleInput)
        Me.GroupBox2.Controls.Add(Qt_Stock_facLabel)
        Me.GroupBox2.Controls.Add(Qt_StockLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(19, 7)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(589, 279)
        Me.GroupBox2.TabIndex = 46
        Me.GroupBox2.TabStop = False
        '
        'Prix_carton_dbl
        '
        Me.Prix_carton_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Prix_carton_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Prix_carton_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Prix_carton_dbl.ButtonCalculator.Tooltip = ""
        Me.Prix_carton_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Prix_carton_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Prix_carton_dbl.ButtonCustom2.Tooltip = ""
        Me.Prix_carton_dbl.ButtonDropDown.Tooltip = ""
        Me.Prix_carton_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Prix_carton_dbl.ButtonFreeText.Tooltip = ""
        Me.Prix_carton_dbl.DisplayFormat = "N3"
        Me.Prix_carton_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prix_carton_dbl.Increment = 1.0R
        Me.Prix_carton_dbl.Location = New System.Drawing.Point(106, 117)
        Me.Prix_carton_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Prix_carton_dbl.Name = "Prix_carton_dbl"
        Me.Prix_carton_dbl.Size = New System.Drawing.Size(136, 23)
        Me.Prix_carton_dbl.TabIndex = 58
        Me.Prix_carton_dbl.Tag = "prix_Carton"
        '
        'QTE_POIDS_dbl
        '
        Me.QTE_POIDS_dbl.AllowEmptyState = False
        '
        '
        '
        Me.QTE_POIDS_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.QTE_POIDS_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.QTE_POIDS_dbl.ButtonCalculator.Tooltip = ""
        Me.QTE_POIDS_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.QTE_POIDS_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.QTE_POIDS_dbl.ButtonCustom2.Tooltip = ""
        Me.QTE_POIDS_dbl.ButtonDropDown.Tooltip = ""
        Me.QTE_POIDS_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.QTE_POIDS_dbl.ButtonFreeText.Tooltip = ""
        Me.QTE_POIDS_dbl.DisplayFormat = "N3"
        Me.QTE_POIDS_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QTE_POIDS_dbl.Increment = 1.0R
        Me.QTE_POIDS_dbl.IsInputReadOnly = True
        Me.QTE_POIDS_dbl.Location = New System.Drawing.Point(376, 210)
        Me.QTE_POIDS_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.QTE_POIDS_dbl.Name = "QTE_POIDS_dbl"
        Me.QTE_POIDS_dbl.Size = New System.Drawing.Size(149, 23)
        Me.QTE_POIDS_dbl.TabIndex = 56
        Me.QTE_POIDS_dbl.Tag = "Qte_Poids"
        '
        'PoidsNet_dbl
        '
        Me.PoidsNet_dbl.AllowEmptyState = False
        '
        '
        '
        Me.PoidsNet_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PoidsNet_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PoidsNet_dbl.ButtonCalculator.Tooltip = ""
        Me.PoidsNet_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.PoidsNet_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.PoidsNet_dbl.ButtonCustom2.Tooltip = ""
        Me.PoidsNet_dbl.ButtonDropDown.Tooltip = ""
        Me.PoidsNet_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PoidsNet_dbl.ButtonFreeText.Tooltip = ""
        Me.PoidsNet_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoidsNet_dbl.Increment = 1.0R
        Me.PoidsNet_dbl.Location = New System.Drawing.Point(376, 117)
        Me.PoidsNet_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PoidsNet_dbl.Name = "PoidsNet_dbl"
        Me.PoidsNet_dbl.Size = New System.Drawing.Size(149, 23)
        Me.PoidsNet_dbl.TabIndex = 54
        Me.PoidsNet_dbl.Tag = "Poids_net"
        '
        'PieceCarton_dbl
        '
        Me.PieceCarton_dbl.AllowEmptyState = False
        '
        '
        '
        Me.PieceCarton_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PieceCarton_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PieceCarton_dbl.ButtonCalculator.Tooltip = ""
        Me.PieceCarton_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.PieceCarton_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.PieceCarton_dbl.ButtonCustom2.Tooltip = ""
        Me.PieceCarton_dbl.ButtonDropDown.Tooltip = ""
        Me.PieceCarton_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PieceCarton_dbl.ButtonFreeText.Tooltip = ""
        Me.PieceCarton_dbl.DisplayFormat = "N3"
        Me.PieceCarton_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PieceCarton_dbl.Increment = 1.0R
        Me.PieceCarton_dbl.Location = New System.Drawing.Point(376, 18)
        Me.PieceCarton_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PieceCarton_dbl.Name = "PieceCarton_dbl"
        Me.PieceCarton_dbl.Size = New System.Drawing.Size(149, 23)
        Me.PieceCarton_dbl.TabIndex = 52
        Me.PieceCarton_dbl.Tag = "Piece_Carton"
        '
        'SelectTVA_btn
        '
        Me.SelectTVA_btn.Image = CType(resources.GetObject("SelectTVA_btn.Image"), System.Drawing.Image)
        Me.SelectTVA_btn.Location = New System.Drawing.Point(247, 177)
        Me.SelectTVA_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SelectTVA_btn.Name = "SelectTVA_btn"
        Me.SelectTVA_btn.Size = New System.Drawing.Size(29, 25)
        Me.SelectTVA_btn.TabIndex = 50
        '
        'Qt_Palette_dbl
        '
        Me.Qt_Palette_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Qt_Palette_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Qt_Palette_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Qt_Palette_dbl.ButtonCalculator.Tooltip = ""
        Me.Qt_Palette_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Qt_Palette_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Qt_Palette_dbl.ButtonCustom2.Tooltip = ""
        Me.Qt_Palette_dbl.ButtonDropDown.Tooltip = ""
        Me.Qt_Palette_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Qt_Palette_dbl.ButtonFreeText.Tooltip = ""
        Me.Qt_Palette_dbl.DisplayFormat = "N3"
        Me.Qt_Palette_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qt_Palette_dbl.Increment = 1.0R
        Me.Qt_Palette_dbl.Location = New System.Drawing.Point(106, 146)
        Me.Qt_Palette_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Qt_Palette_dbl.Name = "Qt_Palette_dbl"
        Me.Qt_Palette_dbl.Size = New System.Drawing.Size(136, 23)
        Me.Qt_Palette_dbl.TabIndex = 49
        Me.Qt_Palette_dbl.Tag = "Qt_Palette"
        '
        'Prix_Par_PoidsCheckBox
        '
        Me.Prix_Par_PoidsCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prix_Par_PoidsCheckBox.Location = New System.Drawing.Point(505, 50)
        Me.Prix_Par_PoidsCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Prix_Par_PoidsCheckBox.Name = "Prix_Par_PoidsCheckBox"
        Me.Prix_Par_PoidsCheckBox.Size = New System.Drawing.Size(20, 30)
        Me.Prix_Par_PoidsCheckBox.TabIndex = 47
        Me.Prix_Par_PoidsCheckBox.Tag = "Prix_Par_Poids"
        Me.Prix_Par_PoidsCheckBox.UseVisualStyleBackColor = True
        '
        'PoidsDoubleInput
        '
        Me.PoidsDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.PoidsDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PoidsDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PoidsDoubleInput.ButtonCalculator.Tooltip = ""
        Me.PoidsDoubleInput.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.PoidsDoubleInput.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.PoidsDoubleInput.ButtonCustom2.Tooltip = ""
        Me.PoidsDoubleInput.ButtonDropDown.Tooltip = ""
        Me.PoidsDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PoidsDoubleInput.ButtonFreeText.Tooltip = ""
        Me.PoidsDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoidsDoubleInput.Increment = 1.0R
        Me.PoidsDoubleInput.Location = New System.Drawing.Point(376, 85)
        Me.PoidsDoubleInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PoidsDoubleInput.Name = "PoidsDoubleInput"
        Me.PoidsDoubleInput.Size = New System.Drawing.Size(149, 23)
        Me.PoidsDoubleInput.TabIndex = 46
        Me.PoidsDoubleInput.Tag = "Poids"
        '
        'listeUnites_bnt
        '
        Me.listeUnites_bnt.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.listeUnites_bnt.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listeUnites_bnt.Appearance.Options.UseFont = True
        Me.listeUnites_bnt.Image = CType(resources.GetObject("listeUnites_bnt.Image"), System.Drawing.Image)
        Me.listeUnites_bnt.Location = New System.Drawing.Point(247, 50)
        Me.listeUnites_bnt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.listeUnites_bnt.Name = "listeUnites_bnt"
        Me.listeUnites_bnt.Size = New System.Drawing.Size(29, 26)
        Me.listeUnites_bnt.TabIndex = 45
        '
        'Pourcentage_revendeurDoubleInput
        '
        Me.Pourcentage_revendeurDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.Pourcentage_revendeurDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Pourcentage_revendeurDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Pourcentage_revendeurDoubleInput.ButtonCalculator.Tooltip = ""
        Me.Pourcentage_revendeurDoubleInput.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Pourcentage_revendeurDoubleInput.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Pourcentage_revendeurDoubleInput.ButtonCustom2.Tooltip = ""
        Me.Pourcentage_revendeurDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Pourcentage_revendeurDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Pourcentage_revendeurDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Pourcentage_revendeurDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pourcentage_revendeurDoubleInput.Increment = 1.0R
        Me.Pourcentage_revendeurDoubleInput.Location = New System.Drawing.Point(680, 97)
        Me.Pourcentage_revendeurDoubleInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Pourcentage_revendeurDoubleInput.Name = "Pourcentage_revendeurDoubleInput"
        Me.Pourcentage_revendeurDoubleInput.Size = New System.Drawing.Size(82, 23)
        Me.Pourcentage_revendeurDoubleInput.TabIndex = 32
        Me.Pourcentage_revendeurDoubleInput.Tag = "Pourcentage_revendeur"
        Me.Pourcentage_revendeurDoubleInput.Visible = False
        '
        'PourcentageDoubleInput
        '
        Me.PourcentageDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.PourcentageDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PourcentageDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PourcentageDoubleInput.ButtonCalculator.Tooltip = ""
        Me.PourcentageDoubleInput.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.PourcentageDoubleInput.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.PourcentageDoubleInput.ButtonCustom2.Tooltip = ""
        Me.PourcentageDoubleInput.ButtonDropDown.Tooltip = ""
        Me.PourcentageDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PourcentageDoubleInput.ButtonFreeText.Tooltip = ""
        Me.PourcentageDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PourcentageDoubleInput.Increment = 1.0R
        Me.PourcentageDoubleInput.Location = New System.Drawing.Point(680, 65)
        Me.PourcentageDoubleInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PourcentageDoubleInput.Name = "PourcentageDoubleInput"
        Me.PourcentageDoubleInput.Size = New System.Drawing.Size(82, 23)
        Me.PourcentageDoubleInput.TabIndex = 31
        Me.PourcentageDoubleInput.Tag = "Pourcentage"
        Me.PourcentageDoubleInput.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Label7)
        Me.GroupBox3.Controls.Add(Me.PRIX_3_TTC_dbl)
        Me.GroupBox3.Controls.Add(Label8)
        Me.GroupBox3.Controls.Add(Me.PRIX_3_dbl)
        Me.GroupBox3.Controls.Add(Label3)
        Me.GroupBox3.Controls.Add(Me.TTC1_Double)
        Me.GroupBox3.Controls.Add(Label4)
        Me.GroupBox3.Controls.Add(Me.TTC2_Double)
        Me.GroupBox3.Controls.Add(Prix_venteLabel)
        Me.GroupBox3.Controls.Add(Me.Prix_venteDoubleInput)
        Me.GroupBox3.Controls.Add(Prix_achat_moyenLabel)
        Me.GroupBox3.Controls.Add(Prix_achatLabel)
        Me.GroupBox3.Controls.Add(Me.Prix_achat_moyenDoubleInput)
        Me.GroupBox3.Controls.Add(Prix_revendeurLabel)
        Me.GroupBox3.Controls.Add(Me.Prix_achatDoubleInput)
        Me.GroupBox3.Controls.Add(Me.Prix_revendeurDoubleInput)
        Me.GroupBox3.Controls.Add(Label1)
        Me.GroupBox3.Location = New System.Drawing.Point(19, 18)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(593, 191)
        Me.GroupBox3.TabIndex = 47
        Me.GroupBox3.TabStop = False
        '
        'PRIX_3_TTC_dbl
        '
        Me.PRIX_3_TTC_dbl.AllowEmptyState = False
        '
        '
        '
        Me.PRIX_3_TTC_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PRIX_3_TTC_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PRIX_3_TTC_dbl.ButtonCalculator.Tooltip = ""
        Me.PRIX_3_TTC_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.PRIX_3_TTC_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.PRIX_3_TTC_dbl.ButtonCustom2.Tooltip = ""
        Me.PRIX_3_TTC_dbl.ButtonDropDown.Tooltip = ""
        Me.PRIX_3_TTC_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PRIX_3_TTC_dbl.ButtonFreeText.Tooltip = ""
        Me.PRIX_3_TTC_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRIX_3_TTC_dbl.Increment = 1.0R
        Me.PRIX_3_TTC_dbl.Location = New System.Drawing.Point(376, 130)
        Me.PRIX_3_TTC_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PRIX_3_TTC_dbl.Name = "PRIX_3_TTC_dbl"
        Me.PRIX_3_TTC_dbl.Size = New System.Drawing.Size(136, 26)
        Me.PRIX_3_TTC_dbl.TabIndex = 41
        '
        'PRIX_3_dbl
        '
        Me.PRIX_3_dbl.AllowEmptyState = False
        '
        '
        '
        Me.PRIX_3_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PRIX_3_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PRIX_3_dbl.ButtonCalculator.Tooltip = ""
        Me.PRIX_3_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.PRIX_3_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.PRIX_3_dbl.ButtonCustom2.Tooltip = ""
        Me.PRIX_3_dbl.ButtonDropDown.Tooltip = ""
        Me.PRIX_3_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PRIX_3_dbl.ButtonFreeText.Tooltip = ""
        Me.PRIX_3_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRIX_3_dbl.Increment = 1.0R
        Me.PRIX_3_dbl.Location = New System.Drawing.Point(106, 130)
        Me.PRIX_3_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PRIX_3_dbl.Name = "PRIX_3_dbl"
        Me.PRIX_3_dbl.Size = New System.Drawing.Size(136, 26)
        Me.PRIX_3_dbl.TabIndex = 8
        Me.PRIX_3_dbl.Tag = "PRIX_3"
        '
        'TTC1_Double
        '
        Me.TTC1_Double.AllowEmptyState = False
        '
        '
        '
        Me.TTC1_Double.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TTC1_Double.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TTC1_Double.ButtonCalculator.Tooltip = ""
        Me.TTC1_Double.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.TTC1_Double.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.TTC1_Double.ButtonCustom2.Tooltip = ""
        Me.TTC1_Double.ButtonDropDown.Tooltip = ""
        Me.TTC1_Double.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TTC1_Double.ButtonFreeText.Tooltip = ""
        Me.TTC1_Double.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTC1_Double.Increment = 1.0R
        Me.TTC1_Double.Location = New System.Drawing.Point(376, 64)
        Me.TTC1_Double.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TTC1_Double.Name = "TTC1_Double"
        Me.TTC1_Double.Size = New System.Drawing.Size(136, 26)
        Me.TTC1_Double.TabIndex = 35
        '
        'TTC2_Double
        '
        Me.TTC2_Double.AllowEmptyState = False
        '
        '
        '
        Me.TTC2_Double.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TTC2_Double.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TTC2_Double.ButtonCalculator.Tooltip = ""
        Me.TTC2_Double.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.TTC2_Double.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.TTC2_Double.ButtonCustom2.Tooltip = ""
        Me.TTC2_Double.ButtonDropDown.Tooltip = ""
        Me.TTC2_Double.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TTC2_Double.ButtonFreeText.Tooltip = ""
        Me.TTC2_Double.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTC2_Double.Increment = 1.0R
        Me.TTC2_Double.Location = New System.Drawing.Point(376, 96)
        Me.TTC2_Double.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TTC2_Double.Name = "TTC2_Double"
        Me.TTC2_Double.Size = New System.Drawing.Size(136, 26)
        Me.TTC2_Double.TabIndex = 37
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
        '
        '
        '
        Me.Prix_venteDoubleInput.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Prix_venteDoubleInput.ButtonCustom2.Tooltip = ""
        Me.Prix_venteDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Prix_venteDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Prix_venteDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Prix_venteDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prix_venteDoubleInput.Increment = 1.0R
        Me.Prix_venteDoubleInput.Location = New System.Drawing.Point(106, 64)
        Me.Prix_venteDoubleInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Prix_venteDoubleInput.Name = "Prix_venteDoubleInput"
        Me.Prix_venteDoubleInput.Size = New System.Drawing.Size(136, 26)
        Me.Prix_venteDoubleInput.TabIndex = 6
        Me.Prix_venteDoubleInput.Tag = "Prix_vente"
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
        '
        '
        '
        Me.Prix_revendeurDoubleInput.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Prix_revendeurDoubleInput.ButtonCustom2.Tooltip = ""
        Me.Prix_revendeurDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Prix_revendeurDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Prix_revendeurDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Prix_revendeurDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prix_revendeurDoubleInput.Increment = 1.0R
        Me.Prix_revendeurDoubleInput.Location = New System.Drawing.Point(106, 96)
        Me.Prix_revendeurDoubleInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Prix_revendeurDoubleInput.Name = "Prix_revendeurDoubleInput"
        Me.Prix_revendeurDoubleInput.Size = New System.Drawing.Size(136, 26)
        Me.Prix_revendeurDoubleInput.TabIndex = 7
        Me.Prix_revendeurDoubleInput.Tag = "prix_revendeur"
        '
        'Sortir_btn
        '
        Me.Sortir_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Sortir_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Sortir_btn.Image = CType(resources.GetObject("Sortir_btn.Image"), System.Drawing.Image)
        Me.Sortir_btn.Location = New System.Drawing.Point(842, 66)
        Me.Sortir_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(122, 37)
        Me.Sortir_btn.TabIndex = 49
        Me.Sortir_btn.Text = "Sortir"
        '
        'Enregistrer_btn
        '
        Me.Enregistrer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Enregistrer_btn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enregistrer_btn.Appearance.Options.UseFont = True
        Me.Enregistrer_btn.Image = CType(resources.GetObject("Enregistrer_btn.Image"), System.Drawing.Image)
        Me.Enregistrer_btn.Location = New System.Drawing.Point(842, 16)
        Me.Enregistrer_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(122, 37)
        Me.Enregistrer_btn.TabIndex = 48
        Me.Enregistrer_btn.Text = "Enregistrer"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.XtraTabControl1.Appearance.Options.UseBackColor = True
        Me.XtraTabControl1.AppearancePage.Header.BackColor2 = System.Drawing.SystemColors.Control
        Me.XtraTabControl1.AppearancePage.HeaderActive.BackColor = System.Drawing.Color.White
        Me.XtraTabControl1.AppearancePage.HeaderActive.BackColor2 = System.Drawing.Color.White
        Me.XtraTabControl1.AppearancePage.HeaderActive.Options.UseBackColor = True
        Me.XtraTabControl1.Location = New System.Drawing.Point(16, 122)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.PaintStyleName = "Standard"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(798, 324)
        Me.XtraTabControl1.TabIndex = 50
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5, Me.TaillePage})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.XtraTabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage1.AutoScroll = True
        Me.XtraTabPage1.Controls.Add(Me.manageTaille_check)
        Me.XtraTabPage1.Controls.Add(Label6)
        Me.XtraTabPage1.Controls.Add(Me.IsParLotCkeckBox)
        Me.XtraTabPage1.Controls.Add(Me.TypeComboBoxEx)
        Me.XtraTabPage1.Controls.Add(TypeLabel)
        Me.XtraTabPage1.Controls.Add(PIsActifLabel)
        Me.XtraTabPage1.Controls.Add(Me.GroupBox1)
        Me.XtraTabPage1.Controls.Add(Me.PIsActifCheckBox)
        Me.XtraTabPage1.Controls.Add(DescriptionLabel)
        Me.XtraTabPage1.Controls.Add(Me.DescriptionTextBoxX)
        Me.XtraTabPage1.Image = My.Resources.Resources.defaultprinter_16x16
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(794, 297)
        Me.XtraTabPage1.Text = "Général"
        '
        'manageTaille_check
        '
        Me.manageTaille_check.AutoSize = True
        Me.manageTaille_check.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.manageTaille_check.ForeColor = System.Drawing.Color.Black
        Me.manageTaille_check.Location = New System.Drawing.Point(58, 110)
        Me.manageTaille_check.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.manageTaille_check.Name = "manageTaille_check"
        Me.manageTaille_check.Size = New System.Drawing.Size(72, 25)
        Me.manageTaille_check.TabIndex = 50
        Me.manageTaille_check.Tag = "manageTaille"
        Me.manageTaille_check.Text = "Taille"
        Me.manageTaille_check.UseVisualStyleBackColor = True
        '
        'IsParLotCkeckBox
        '
        Me.IsParLotCkeckBox.AutoSize = True
        Me.IsParLotCkeckBox.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IsParLotCkeckBox.ForeColor = System.Drawing.Color.Red
        Me.IsParLotCkeckBox.Location = New System.Drawing.Point(58, 85)
        Me.IsParLotCkeckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.IsParLotCkeckBox.Name = "IsParLotCkeckBox"
        Me.IsParLotCkeckBox.Size = New System.Drawing.Size(18, 17)
        Me.IsParLotCkeckBox.TabIndex = 49
        Me.IsParLotCkeckBox.Tag = "IsParLot"
        Me.IsParLotCkeckBox.UseVisualStyleBackColor = True
        '
        'TypeComboBoxEx
        '
        Me.TypeComboBoxEx.DisplayMember = "Text"
        Me.TypeComboBoxEx.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.TypeComboBoxEx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypeComboBoxEx.FormattingEnabled = True
        Me.TypeComboBoxEx.ItemHeight = 17
        Me.TypeComboBoxEx.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3})
        Me.TypeComboBoxEx.Location = New System.Drawing.Point(58, 20)
        Me.TypeComboBoxEx.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TypeComboBoxEx.Name = "TypeComboBoxEx"
        Me.TypeComboBoxEx.Size = New System.Drawing.Size(140, 23)
        Me.TypeComboBoxEx.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TypeComboBoxEx.TabIndex = 46
        Me.TypeComboBoxEx.Tag = "Type"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "Article"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "Service"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "Package"
        '
        'PIsActifCheckBox
        '
        Me.PIsActifCheckBox.AutoSize = True
        Me.PIsActifCheckBox.Checked = True
        Me.PIsActifCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PIsActifCheckBox.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIsActifCheckBox.ForeColor = System.Drawing.Color.Red
        Me.PIsActifCheckBox.Location = New System.Drawing.Point(58, 57)
        Me.PIsActifCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PIsActifCheckBox.Name = "PIsActifCheckBox"
        Me.PIsActifCheckBox.Size = New System.Drawing.Size(18, 17)
        Me.PIsActifCheckBox.TabIndex = 47
        Me.PIsActifCheckBox.Tag = "PIsActif"
        Me.PIsActifCheckBox.UseVisualStyleBackColor = True
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.XtraTabPage2.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage2.Controls.Add(Me.GroupBox2)
        Me.XtraTabPage2.Controls.Add(Me.PourcentageDoubleInput)
        Me.XtraTabPage2.Controls.Add(Label2)
        Me.XtraTabPage2.Controls.Add(PourcentageLabel)
        Me.XtraTabPage2.Controls.Add(Me.Pourcentage_revendeurDoubleInput)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(794, 297)
        Me.XtraTabPage2.Text = "Options"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.XtraTabPage3.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage3.Controls.Add(Me.GroupBox3)
        Me.XtraTabPage3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(794, 297)
        Me.XtraTabPage3.Text = "Prix"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.XtraTabPage4.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage4.Controls.Add(Me.EditLot_btn)
        Me.XtraTabPage4.Controls.Add(Me.DeleteLot_btn)
        Me.XtraTabPage4.Controls.Add(Me.AddLot_btn)
        Me.XtraTabPage4.Controls.Add(Me.StockDataGridViewX)
        Me.XtraTabPage4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(794, 297)
        Me.XtraTabPage4.Text = "Lots"
        '
        'EditLot_btn
        '
        Me.EditLot_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.EditLot_btn.Image = CType(resources.GetObject("EditLot_btn.Image"), System.Drawing.Image)
        Me.EditLot_btn.Location = New System.Drawing.Point(733, 57)
        Me.EditLot_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.EditLot_btn.Name = "EditLot_btn"
        Me.EditLot_btn.Size = New System.Drawing.Size(50, 41)
        Me.EditLot_btn.TabIndex = 72
        '
        'DeleteLot_btn
        '
        Me.DeleteLot_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DeleteLot_btn.Image = CType(resources.GetObject("DeleteLot_btn.Image"), System.Drawing.Image)
        Me.DeleteLot_btn.Location = New System.Drawing.Point(733, 105)
        Me.DeleteLot_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DeleteLot_btn.Name = "DeleteLot_btn"
        Me.DeleteLot_btn.Size = New System.Drawing.Size(50, 41)
        Me.DeleteLot_btn.TabIndex = 74
        '
        'AddLot_btn
        '
        Me.AddLot_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AddLot_btn.Image = CType(resources.GetObject("AddLot_btn.Image"), System.Drawing.Image)
        Me.AddLot_btn.Location = New System.Drawing.Point(733, 9)
        Me.AddLot_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.AddLot_btn.Name = "AddLot_btn"
        Me.AddLot_btn.Size = New System.Drawing.Size(50, 41)
        Me.AddLot_btn.TabIndex = 73
        '
        'StockDataGridViewX
        '
        Me.StockDataGridViewX.AllowUserToAddRows = False
        Me.StockDataGridViewX.AllowUserToDeleteRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StockDataGridViewX.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.StockDataGridViewX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StockDataGridViewX.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.StockDataGridViewX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StockDataGridViewX.DefaultCellStyle = DataGridViewCellStyle14
        Me.StockDataGridViewX.EnableHeadersVisualStyles = False
        Me.StockDataGridViewX.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.StockDataGridViewX.Location = New System.Drawing.Point(8, 9)
        Me.StockDataGridViewX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.StockDataGridViewX.MultiSelect = False
        Me.StockDataGridViewX.Name = "StockDataGridViewX"
        Me.StockDataGridViewX.ReadOnly = True
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StockDataGridViewX.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.StockDataGridViewX.RowHeadersWidth = 10
        Me.StockDataGridViewX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.StockDataGridViewX.Size = New System.Drawing.Size(718, 242)
        Me.StockDataGridViewX.TabIndex = 5
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.XtraTabPage5.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage5.Controls.Add(Me.Nomenclature_Grid)
        Me.XtraTabPage5.Controls.Add(Me.EDIT_SUBPROD_btn)
        Me.XtraTabPage5.Controls.Add(Me.REMOVE_PROD_btn)
        Me.XtraTabPage5.Controls.Add(Me.ADD_SUBPROD_btn)
        Me.XtraTabPage5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(794, 297)
        Me.XtraTabPage5.Text = "Nomenclature"
        '
        'Nomenclature_Grid
        '
        Me.Nomenclature_Grid.AllowUserToAddRows = False
        Me.Nomenclature_Grid.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Nomenclature_Grid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Nomenclature_Grid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Nomenclature_Grid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.Nomenclature_Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Nomenclature_Grid.DefaultCellStyle = DataGridViewCellStyle8
        Me.Nomenclature_Grid.EnableHeadersVisualStyles = False
        Me.Nomenclature_Grid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.Nomenclature_Grid.Location = New System.Drawing.Point(9, 16)
        Me.Nomenclature_Grid.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Nomenclature_Grid.MultiSelect = False
        Me.Nomenclature_Grid.Name = "Nomenclature_Grid"
        Me.Nomenclature_Grid.ReadOnly = True
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Nomenclature_Grid.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.Nomenclature_Grid.RowHeadersWidth = 10
        Me.Nomenclature_Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Nomenclature_Grid.Size = New System.Drawing.Size(656, 228)
        Me.Nomenclature_Grid.TabIndex = 72
        '
        'EDIT_SUBPROD_btn
        '
        Me.EDIT_SUBPROD_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.EDIT_SUBPROD_btn.Image = CType(resources.GetObject("EDIT_SUBPROD_btn.Image"), System.Drawing.Image)
        Me.EDIT_SUBPROD_btn.Location = New System.Drawing.Point(672, 64)
        Me.EDIT_SUBPROD_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.EDIT_SUBPROD_btn.Name = "EDIT_SUBPROD_btn"
        Me.EDIT_SUBPROD_btn.Size = New System.Drawing.Size(50, 41)
        Me.EDIT_SUBPROD_btn.TabIndex = 70
        '
        'REMOVE_PROD_btn
        '
        Me.REMOVE_PROD_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.REMOVE_PROD_btn.Image = CType(resources.GetObject("REMOVE_PROD_btn.Image"), System.Drawing.Image)
        Me.REMOVE_PROD_btn.Location = New System.Drawing.Point(672, 112)
        Me.REMOVE_PROD_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.REMOVE_PROD_btn.Name = "REMOVE_PROD_btn"
        Me.REMOVE_PROD_btn.Size = New System.Drawing.Size(50, 41)
        Me.REMOVE_PROD_btn.TabIndex = 71
        '
        'ADD_SUBPROD_btn
        '
        Me.ADD_SUBPROD_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ADD_SUBPROD_btn.Image = CType(resources.GetObject("ADD_SUBPROD_btn.Image"), System.Drawing.Image)
        Me.ADD_SUBPROD_btn.Location = New System.Drawing.Point(672, 16)
        Me.ADD_SUBPROD_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ADD_SUBPROD_btn.Name = "ADD_SUBPROD_btn"
        Me.ADD_SUBPROD_btn.Size = New System.Drawing.Size(50, 41)
        Me.ADD_SUBPROD_btn.TabIndex = 70
        '
        'TaillePage
        '
        Me.TaillePage.Controls.Add(Me.Edit_Taille_btn)
        Me.TaillePage.Controls.Add(Me.Delete_Taille_btn)
        Me.TaillePage.Controls.Add(Me.Add_Taille_btn)
        Me.TaillePage.Controls.Add(Me.StockTaille_datagridview)
        Me.TaillePage.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TaillePage.Name = "TaillePage"
        Me.TaillePage.Size = New System.Drawing.Size(794, 297)
        Me.TaillePage.Text = "Taille"
        '
        'Edit_Taille_btn
        '
        Me.Edit_Taille_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Edit_Taille_btn.Image = CType(resources.GetObject("Edit_Taille_btn.Image"), System.Drawing.Image)
        Me.Edit_Taille_btn.Location = New System.Drawing.Point(734, 73)
        Me.Edit_Taille_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Edit_Taille_btn.Name = "Edit_Taille_btn"
        Me.Edit_Taille_btn.Size = New System.Drawing.Size(50, 41)
        Me.Edit_Taille_btn.TabIndex = 76
        '
        'Delete_Taille_btn
        '
        Me.Delete_Taille_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Delete_Taille_btn.Image = CType(resources.GetObject("Delete_Taille_btn.Image"), System.Drawing.Image)
        Me.Delete_Taille_btn.Location = New System.Drawing.Point(734, 121)
        Me.Delete_Taille_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Delete_Taille_btn.Name = "Delete_Taille_btn"
        Me.Delete_Taille_btn.Size = New System.Drawing.Size(50, 41)
        Me.Delete_Taille_btn.TabIndex = 78
        '
        'Add_Taille_btn
        '
        Me.Add_Taille_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Add_Taille_btn.Image = CType(resources.GetObject("Add_Taille_btn.Image"), System.Drawing.Image)
        Me.Add_Taille_btn.Location = New System.Drawing.Point(734, 25)
        Me.Add_Taille_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Add_Taille_btn.Name = "Add_Taille_btn"
        Me.Add_Taille_btn.Size = New System.Drawing.Size(50, 41)
        Me.Add_Taille_btn.TabIndex = 77
        '
        'StockTaille_datagridview
        '
        Me.StockTaille_datagridview.AllowUserToAddRows = False
        Me.StockTaille_datagridview.AllowUserToDeleteRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StockTaille_datagridview.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.StockTaille_datagridview.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StockTaille_datagridview.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.StockTaille_datagridview.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StockTaille_datagridview.DefaultCellStyle = DataGridViewCellStyle5
        Me.StockTaille_datagridview.EnableHeadersVisualStyles = False
        Me.StockTaille_datagridview.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.StockTaille_datagridview.Location = New System.Drawing.Point(9, 25)
        Me.StockTaille_datagridview.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.StockTaille_datagridview.MultiSelect = False
        Me.StockTaille_datagridview.Name = "StockTaille_datagridview"
        Me.StockTaille_datagridview.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StockTaille_datagridview.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.StockTaille_datagridview.RowHeadersWidth = 10
        Me.StockTaille_datagridview.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.StockTaille_datagridview.Size = New System.Drawing.Size(718, 242)
        Me.StockTaille_datagridview.TabIndex = 75
        '
        'BARCODETextBoxX
        '
        Me.BARCODETextBoxX.Border.Class = "TextBoxBorder"
        Me.BARCODETextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.BARCODETextBoxX.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.BARCODETextBoxX.ButtonCustom2.Tooltip = ""
        Me.BARCODETextBoxX.Location = New System.Drawing.Point(91, 48)
        Me.BARCODETextBoxX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BARCODETextBoxX.Name = "BARCODETextBoxX"
        Me.BARCODETextBoxX.PreventEnterBeep = True
        Me.BARCODETextBoxX.Size = New System.Drawing.Size(254, 23)
        Me.BARCODETextBoxX.TabIndex = 3
        Me.BARCODETextBoxX.Tag = "BARCODE"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.MultiBarCode_btn)
        Me.Panel1.Controls.Add(Me.GenererBarCode_btn)
        Me.Panel1.Controls.Add(Me.BARCODETextBoxX)
        Me.Panel1.Controls.Add(Me.ReferenceTextBoxX)
        Me.Panel1.Controls.Add(BARCODELabel)
        Me.Panel1.Controls.Add(ReferenceLabel)
        Me.Panel1.Controls.Add(LibelleLabel)
        Me.Panel1.Controls.Add(Me.LibelleTextBoxX)
        Me.Panel1.Location = New System.Drawing.Point(16, 16)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(798, 87)
        Me.Panel1.TabIndex = 51
        '
        'MultiBarCode_btn
        '
        Me.MultiBarCode_btn.Image = CType(resources.GetObject("MultiBarCode_btn.Image"), System.Drawing.Image)
        Me.MultiBarCode_btn.Location = New System.Drawing.Point(424, 46)
        Me.MultiBarCode_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MultiBarCode_btn.Name = "MultiBarCode_btn"
        Me.MultiBarCode_btn.Size = New System.Drawing.Size(30, 28)
        Me.MultiBarCode_btn.TabIndex = 57
        '
        'GenererBarCode_btn
        '
        Me.GenererBarCode_btn.Image = CType(resources.GetObject("GenererBarCode_btn.Image"), System.Drawing.Image)
        Me.GenererBarCode_btn.Location = New System.Drawing.Point(352, 47)
        Me.GenererBarCode_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GenererBarCode_btn.Name = "GenererBarCode_btn"
        Me.GenererBarCode_btn.Size = New System.Drawing.Size(30, 28)
        Me.GenererBarCode_btn.TabIndex = 56
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(842, 122)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(41, 16)
        Me.LabelControl2.TabIndex = 52
        Me.LabelControl2.Text = "Image:"
        '
        'Charger_Logo_btn
        '
        Me.Charger_Logo_btn.Location = New System.Drawing.Point(901, 274)
        Me.Charger_Logo_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Charger_Logo_btn.Name = "Charger_Logo_btn"
        Me.Charger_Logo_btn.Size = New System.Drawing.Size(58, 28)
        Me.Charger_Logo_btn.TabIndex = 54
        Me.Charger_Logo_btn.Text = "..."
        '
        'Logo_Picture
        '
        Me.Logo_Picture.BackColor = System.Drawing.Color.White
        Me.Logo_Picture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Logo_Picture.Location = New System.Drawing.Point(842, 144)
        Me.Logo_Picture.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Logo_Picture.Name = "Logo_Picture"
        Me.Logo_Picture.Size = New System.Drawing.Size(116, 123)
        Me.Logo_Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Logo_Picture.TabIndex = 53
        Me.Logo_Picture.TabStop = False
        Me.Logo_Picture.Tag = "PRIMAGE"
        '
        'DesignBarcode_btn
        '
        Me.DesignBarcode_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DesignBarcode_btn.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DesignBarcode_btn.Image = CType(resources.GetObject("DesignBarcode_btn.Image"), System.Drawing.Image)
        Me.DesignBarcode_btn.Location = New System.Drawing.Point(842, 369)
        Me.DesignBarcode_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DesignBarcode_btn.Name = "DesignBarcode_btn"
        Me.DesignBarcode_btn.Size = New System.Drawing.Size(122, 37)
        Me.DesignBarcode_btn.TabIndex = 58
        Me.DesignBarcode_btn.Text = "Barcode"
        '
        'PrintBarcode_btn
        '
        Me.PrintBarcode_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PrintBarcode_btn.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintBarcode_btn.Image = CType(resources.GetObject("PrintBarcode_btn.Image"), System.Drawing.Image)
        Me.PrintBarcode_btn.Location = New System.Drawing.Point(842, 324)
        Me.PrintBarcode_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PrintBarcode_btn.Name = "PrintBarcode_btn"
        Me.PrintBarcode_btn.Size = New System.Drawing.Size(122, 37)
        Me.PrintBarcode_btn.TabIndex = 57
        Me.PrintBarcode_btn.Text = "Barcode"
        '
        'clear_image_btn
        '
        Me.clear_image_btn.Image = CType(resources.GetObject("clear_image_btn.Image"), System.Drawing.Image)
        Me.clear_image_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.clear_image_btn.Location = New System.Drawing.Point(834, 274)
        Me.clear_image_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.clear_image_btn.Name = "clear_image_btn"
        Me.clear_image_btn.Size = New System.Drawing.Size(59, 28)
        Me.clear_image_btn.TabIndex = 59
        '
        'ProduitForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(979, 460)
        Me.Controls.Add(Me.clear_image_btn)
        Me.Controls.Add(Me.DesignBarcode_btn)
        Me.Controls.Add(Me.PrintBarcode_btn)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.Charger_Logo_btn)
        Me.Controls.Add(Me.Logo_Picture)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.Sortir_btn)
        Me.Controls.Add(Me.Enregistrer_btn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ProduitForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Formulaire produit"
        CType(Me.Qt_StockDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qt_Stock_facDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CartonDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Min_StockDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TvaDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Prix_achatDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Prix_achat_moyenDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Prix_carton_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QTE_POIDS_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PoidsNet_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PieceCarton_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qt_Palette_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PoidsDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pourcentage_revendeurDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PourcentageDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PRIX_3_TTC_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PRIX_3_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTC1_Double, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTC2_Double, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Prix_venteDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Prix_revendeurDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.StockDataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.Nomenclature_Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TaillePage.ResumeLayout(False)
        CType(Me.StockTaille_datagridview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Logo_Picture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
