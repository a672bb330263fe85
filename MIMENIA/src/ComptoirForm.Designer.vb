Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevComponents.Editors

Partial Class ComptoirForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ComptoirForm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RubriqueLigneArticel_Menu = New System.Windows.Forms.MenuStrip()
        Me.ParamètresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VendeurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnnulerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Observation_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Designation_Radio = New System.Windows.Forms.RadioButton()
        Me.CodeBarre_Radio = New System.Windows.Forms.RadioButton()
        Me.Prix_Radio = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ButtonX11 = New DevComponents.DotNetBar.ButtonX()
        Me.Ebcaisser_btn = New DevComponents.DotNetBar.ButtonX()
        Me.SousTo = New DevComponents.Editors.DoubleInput()
        Me.Recherche_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Vider_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Prix_btn = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.Preview_btn = New DevComponents.DotNetBar.ButtonX()
        Me.MettreAttente_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Designation_btn = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.Quantite_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Remise_btn = New DevComponents.DotNetBar.ButtonX()
        Me.ListeArticle_btn = New DevComponents.DotNetBar.ButtonX()
        Me.ListeClients_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TotalTVA_dbl = New DevComponents.Editors.DoubleInput()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Total_ttc_dbl = New DevComponents.Editors.DoubleInput()
        Me.DownLine_btn = New DevComponents.DotNetBar.ButtonX()
        Me.DeleteLigen_btn = New DevComponents.DotNetBar.ButtonX()
        Me.UpLigne_btn = New DevComponents.DotNetBar.ButtonX()
        Me.AddLigne_btn = New DevComponents.DotNetBar.ButtonX()
        Me.IdTextBox = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Prix_Input = New DevComponents.Editors.DoubleInput()
        Me.Remise_Input = New DevComponents.Editors.DoubleInput()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Palette_dbl = New DevComponents.Editors.DoubleInput()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.designation_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Qte_Input = New DevComponents.Editors.DoubleInput()
        Me.Carton_dbl = New DevComponents.Editors.DoubleInput()
        Me.SearchListeArticle_Grid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.PAR_POid_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PMP_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ID_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Reference_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Heure_lbl = New System.Windows.Forms.Label()
        Me.Date_lbl = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LigneArticles_Grid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.num = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.U_Poids_net = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Poids_net = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.id_article = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodeBarre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.reference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.designation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.quantite = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.UNITE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Poids = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.CARTON = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Palette = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.prix_u = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ris = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.montant_ht = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.benefice = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.pourcentage_marge = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.PMP = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.U_Carton = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Cart_Palet = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.U_Poids = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.TTC = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.MONTANT_TVA = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.RIS_CHIFFRE = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.preparer = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.LOTID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOTCODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATEPEREMP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TVA_dbl = New DevComponents.Editors.DoubleInput()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.ListePrix_box = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.SelectTiers_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Remise_dbl = New DevComponents.Editors.DoubleInput()
        Me.id_tiers_lbl = New System.Windows.Forms.Label()
        Me.Client_lbl = New System.Windows.Forms.Label()
        Me.Nb_Articles_dbl = New DevComponents.Editors.DoubleInput()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Solde_lbl = New System.Windows.Forms.Label()
        Me.total_av_remise_dbl = New DevComponents.Editors.DoubleInput()
        Me.Nb_Ligne_dbl = New DevComponents.Editors.DoubleInput()
        Me.tiers_Solde_DBL = New DevComponents.Editors.DoubleInput()
        Me.DateHeureTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Num_effet_lbl = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BAR_pnl = New System.Windows.Forms.Panel()
        Me.DernierPrix_lbl = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Piece_dbl = New DevComponents.Editors.DoubleInput()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ConfigurerLesColonnesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListeDesArticlesVendusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.FAV_pnl = New System.Windows.Forms.Panel()
        Me.PROD_BTN_14_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_18_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_12_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_16_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_10_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_13_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_6_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_4_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_17_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_11_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.FAV_6_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_5_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_15_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_9_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.FAV_4_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_3_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_8_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.FAV_5_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_2_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_7_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.FAV_3_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_1_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.FAV_2_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.FAV_1_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.RubriqueLigneArticel_Menu.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.SousTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.TotalTVA_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Total_ttc_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Prix_Input, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Remise_Input, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Palette_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qte_Input, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Carton_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchListeArticle_Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.LigneArticles_Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TVA_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel14.SuspendLayout()
        CType(Me.Remise_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nb_Articles_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.total_av_remise_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nb_Ligne_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tiers_Solde_DBL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.BAR_pnl.SuspendLayout()
        CType(Me.Piece_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.FAV_pnl.SuspendLayout()
        Me.SuspendLayout()
        '
        'RubriqueLigneArticel_Menu
        '
        Me.RubriqueLigneArticel_Menu.BackColor = System.Drawing.Color.White
        Me.RubriqueLigneArticel_Menu.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RubriqueLigneArticel_Menu.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.RubriqueLigneArticel_Menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ParamètresToolStripMenuItem, Me.VendeurToolStripMenuItem, Me.AnnulerToolStripMenuItem})
        Me.RubriqueLigneArticel_Menu.Location = New System.Drawing.Point(0, 892)
        Me.RubriqueLigneArticel_Menu.Name = "RubriqueLigneArticel_Menu"
        Me.RubriqueLigneArticel_Menu.Size = New System.Drawing.Size(1827, 30)
        Me.RubriqueLigneArticel_Menu.TabIndex = 0
        Me.RubriqueLigneArticel_Menu.Text = "MenuStrip1"
        Me.RubriqueLigneArticel_Menu.Visible = False
        '
        'ParamètresToolStripMenuItem
        '
        Me.ParamètresToolStripMenuItem.Name = "ParamètresToolStripMenuItem"
        Me.ParamètresToolStripMenuItem.Size = New System.Drawing.Size(96, 26)
        Me.ParamètresToolStripMenuItem.Text = "Paramètres"
        Me.ParamètresToolStripMenuItem.Visible = False
        '
        'VendeurToolStripMenuItem
        '
        Me.VendeurToolStripMenuItem.Name = "VendeurToolStripMenuItem"
        Me.VendeurToolStripMenuItem.Size = New System.Drawing.Size(77, 26)
        Me.VendeurToolStripMenuItem.Text = "Vendeur"
        Me.VendeurToolStripMenuItem.Visible = False
        '
        'AnnulerToolStripMenuItem
        '
        Me.AnnulerToolStripMenuItem.Name = "AnnulerToolStripMenuItem"
        Me.AnnulerToolStripMenuItem.Size = New System.Drawing.Size(74, 26)
        Me.AnnulerToolStripMenuItem.Text = "Annuler"
        Me.AnnulerToolStripMenuItem.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.Panel10)
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(879, 68)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(0, 2, 4, 0)
        Me.Panel2.Size = New System.Drawing.Size(492, 849)
        Me.Panel2.TabIndex = 1
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Lavender
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.GroupBox1)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel10.Location = New System.Drawing.Point(1, 2)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Padding = New System.Windows.Forms.Padding(7, 2, 7, 12)
        Me.Panel10.Size = New System.Drawing.Size(487, 698)
        Me.Panel10.TabIndex = 27
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Observation_txt)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.ButtonX11)
        Me.GroupBox1.Controls.Add(Me.Ebcaisser_btn)
        Me.GroupBox1.Controls.Add(Me.SousTo)
        Me.GroupBox1.Controls.Add(Me.Recherche_txt)
        Me.GroupBox1.Controls.Add(Me.Vider_btn)
        Me.GroupBox1.Controls.Add(Me.Prix_btn)
        Me.GroupBox1.Controls.Add(Me.ButtonX6)
        Me.GroupBox1.Controls.Add(Me.Preview_btn)
        Me.GroupBox1.Controls.Add(Me.MettreAttente_btn)
        Me.GroupBox1.Controls.Add(Me.Designation_btn)
        Me.GroupBox1.Controls.Add(Me.ButtonX7)
        Me.GroupBox1.Controls.Add(Me.ButtonX3)
        Me.GroupBox1.Controls.Add(Me.ButtonX1)
        Me.GroupBox1.Controls.Add(Me.Quantite_btn)
        Me.GroupBox1.Controls.Add(Me.Remise_btn)
        Me.GroupBox1.Controls.Add(Me.ListeArticle_btn)
        Me.GroupBox1.Controls.Add(Me.ListeClients_btn)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox1.Location = New System.Drawing.Point(7, 2)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(471, 682)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'Observation_txt
        '
        '
        '
        '
        Me.Observation_txt.Border.Class = "TextBoxBorder"
        Me.Observation_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Observation_txt.ButtonCustom.Tooltip = ""
        Me.Observation_txt.ButtonCustom2.Tooltip = ""
        Me.Observation_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Observation_txt.Location = New System.Drawing.Point(41, 388)
        Me.Observation_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Observation_txt.Multiline = True
        Me.Observation_txt.Name = "Observation_txt"
        Me.Observation_txt.PreventEnterBeep = True
        Me.Observation_txt.Size = New System.Drawing.Size(368, 91)
        Me.Observation_txt.TabIndex = 17
        Me.Observation_txt.TabStop = False
        Me.Observation_txt.WatermarkText = "Observation"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Designation_Radio)
        Me.GroupBox3.Controls.Add(Me.CodeBarre_Radio)
        Me.GroupBox3.Controls.Add(Me.Prix_Radio)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox3.Location = New System.Drawing.Point(4, 644)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(463, 34)
        Me.GroupBox3.TabIndex = 27
        Me.GroupBox3.TabStop = False
        '
        'Designation_Radio
        '
        Me.Designation_Radio.AutoSize = True
        Me.Designation_Radio.Checked = True
        Me.Designation_Radio.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Designation_Radio.ForeColor = System.Drawing.Color.Gray
        Me.Designation_Radio.Location = New System.Drawing.Point(248, 11)
        Me.Designation_Radio.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Designation_Radio.Name = "Designation_Radio"
        Me.Designation_Radio.Size = New System.Drawing.Size(100, 21)
        Me.Designation_Radio.TabIndex = 11
        Me.Designation_Radio.TabStop = True
        Me.Designation_Radio.Text = "Designation"
        Me.Designation_Radio.UseVisualStyleBackColor = True
        '
        'CodeBarre_Radio
        '
        Me.CodeBarre_Radio.AutoSize = True
        Me.CodeBarre_Radio.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeBarre_Radio.ForeColor = System.Drawing.Color.Gray
        Me.CodeBarre_Radio.Location = New System.Drawing.Point(65, 11)
        Me.CodeBarre_Radio.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CodeBarre_Radio.Name = "CodeBarre_Radio"
        Me.CodeBarre_Radio.Size = New System.Drawing.Size(104, 21)
        Me.CodeBarre_Radio.TabIndex = 9
        Me.CodeBarre_Radio.Text = "Code à barre"
        Me.CodeBarre_Radio.UseVisualStyleBackColor = True
        '
        'Prix_Radio
        '
        Me.Prix_Radio.AutoSize = True
        Me.Prix_Radio.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prix_Radio.ForeColor = System.Drawing.Color.Gray
        Me.Prix_Radio.Location = New System.Drawing.Point(184, 11)
        Me.Prix_Radio.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Prix_Radio.Name = "Prix_Radio"
        Me.Prix_Radio.Size = New System.Drawing.Size(53, 21)
        Me.Prix_Radio.TabIndex = 10
        Me.Prix_Radio.Text = "Prix "
        Me.Prix_Radio.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 8.25!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(8, 14)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 17)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Mode:"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(8, 511)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 22)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Sous-total"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Visible = False
        '
        'ButtonX11
        '
        Me.ButtonX11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX11.BackColor = System.Drawing.Color.SandyBrown
        Me.ButtonX11.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX11.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonX11.Location = New System.Drawing.Point(245, 314)
        Me.ButtonX11.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.ButtonX11.Name = "ButtonX11"
        Me.ButtonX11.Size = New System.Drawing.Size(91, 66)
        Me.ButtonX11.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX11.TabIndex = 14
        Me.ButtonX11.TabStop = False
        Me.ButtonX11.Text = "Reprendre"
        Me.ButtonX11.TextColor = System.Drawing.Color.DimGray
        '
        'Ebcaisser_btn
        '
        Me.Ebcaisser_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Ebcaisser_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Ebcaisser_btn.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ebcaisser_btn.Image = CType(resources.GetObject("Ebcaisser_btn.Image"), System.Drawing.Image)
        Me.Ebcaisser_btn.ImageFixedSize = New System.Drawing.Size(70, 70)
        Me.Ebcaisser_btn.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.Ebcaisser_btn.Location = New System.Drawing.Point(340, 220)
        Me.Ebcaisser_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.Ebcaisser_btn.Name = "Ebcaisser_btn"
        Me.Ebcaisser_btn.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F10)
        Me.Ebcaisser_btn.Size = New System.Drawing.Size(95, 160)
        Me.Ebcaisser_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.Ebcaisser_btn.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF153)
        Me.Ebcaisser_btn.SymbolSize = 42.0!
        Me.Ebcaisser_btn.TabIndex = 6
        Me.Ebcaisser_btn.TabStop = False
        Me.Ebcaisser_btn.Text = "Régler" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F10)"
        Me.Ebcaisser_btn.TextColor = System.Drawing.Color.DarkGreen
        Me.Ebcaisser_btn.Tooltip = "Encaisser l'argent et clôturer la vente"
        '
        'SousTo
        '
        Me.SousTo.AllowEmptyState = False
        '
        '
        '
        Me.SousTo.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SousTo.BackgroundStyle.BorderColor = System.Drawing.Color.White
        Me.SousTo.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SousTo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SousTo.BackgroundStyle.PaddingRight = 10
        '
        '
        '
        Me.SousTo.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.SousTo.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.SousTo.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.SousTo.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.SousTo.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.SousTo.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        '
        '
        '
        Me.SousTo.ButtonFreeText.Tooltip = ""
        Me.SousTo.DisabledBackColor = System.Drawing.Color.Black
        Me.SousTo.DisabledForeColor = System.Drawing.Color.Yellow
        Me.SousTo.FocusHighlightColor = System.Drawing.Color.Empty
        Me.SousTo.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SousTo.ForeColor = System.Drawing.Color.Black
        Me.SousTo.Increment = 1.0R
        Me.SousTo.IsInputReadOnly = True
        Me.SousTo.Location = New System.Drawing.Point(72, 482)
        Me.SousTo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SousTo.Name = "SousTo"
        Me.SousTo.Size = New System.Drawing.Size(140, 35)
        Me.SousTo.TabIndex = 12
        Me.SousTo.TabStop = False
        Me.SousTo.Visible = False
        '
        'Recherche_txt
        '
        '
        '
        '
        Me.Recherche_txt.Border.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Double
        Me.Recherche_txt.Border.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Double
        Me.Recherche_txt.Border.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Double
        Me.Recherche_txt.Border.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Double
        Me.Recherche_txt.Border.Class = "TextBoxBorder"
        Me.Recherche_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Recherche_txt.ButtonCustom.Tooltip = ""
        Me.Recherche_txt.ButtonCustom2.Tooltip = ""
        Me.Recherche_txt.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Recherche_txt.Location = New System.Drawing.Point(41, 21)
        Me.Recherche_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Recherche_txt.Name = "Recherche_txt"
        Me.Recherche_txt.PreventEnterBeep = True
        Me.Recherche_txt.Size = New System.Drawing.Size(393, 29)
        Me.Recherche_txt.TabIndex = 1
        Me.Recherche_txt.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        Me.Recherche_txt.WatermarkColor = System.Drawing.Color.Silver
        Me.Recherche_txt.WatermarkText = "Rechercher"
        '
        'Vider_btn
        '
        Me.Vider_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Vider_btn.BackColor = System.Drawing.Color.SandyBrown
        Me.Vider_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.Vider_btn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vider_btn.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.Vider_btn.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.Vider_btn.Location = New System.Drawing.Point(41, 166)
        Me.Vider_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.Vider_btn.Name = "Vider_btn"
        Me.Vider_btn.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F7)
        Me.Vider_btn.Size = New System.Drawing.Size(77, 117)
        Me.Vider_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Vider_btn.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF014)
        Me.Vider_btn.SymbolSize = 14.0!
        Me.Vider_btn.TabIndex = 14
        Me.Vider_btn.TabStop = False
        Me.Vider_btn.Text = "Vider" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F7)"
        Me.Vider_btn.TextColor = System.Drawing.Color.Red
        Me.Vider_btn.Tooltip = "Vider le bon"
        '
        'Prix_btn
        '
        Me.Prix_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Prix_btn.BackColor = System.Drawing.Color.SandyBrown
        Me.Prix_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.Prix_btn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prix_btn.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.Prix_btn.Location = New System.Drawing.Point(123, 222)
        Me.Prix_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.Prix_btn.Name = "Prix_btn"
        Me.Prix_btn.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F2)
        Me.Prix_btn.Size = New System.Drawing.Size(119, 62)
        Me.Prix_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.Prix_btn.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF1ED)
        Me.Prix_btn.TabIndex = 14
        Me.Prix_btn.TabStop = False
        Me.Prix_btn.Text = "Prix" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F2)"
        Me.Prix_btn.TextColor = System.Drawing.Color.Black
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.BackColor = System.Drawing.Color.SandyBrown
        Me.ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX6.Enabled = False
        Me.ButtonX6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX6.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonX6.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX6.Location = New System.Drawing.Point(123, 166)
        Me.ButtonX6.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(119, 52)
        Me.ButtonX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX6.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0E5)
        Me.ButtonX6.TabIndex = 14
        Me.ButtonX6.TabStop = False
        Me.ButtonX6.Text = "Commentaire"
        Me.ButtonX6.TextColor = System.Drawing.Color.DimGray
        '
        'Preview_btn
        '
        Me.Preview_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Preview_btn.BackColor = System.Drawing.Color.SandyBrown
        Me.Preview_btn.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Preview_btn.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.Preview_btn.Location = New System.Drawing.Point(165, 59)
        Me.Preview_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.Preview_btn.Name = "Preview_btn"
        Me.Preview_btn.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F11)
        Me.Preview_btn.Size = New System.Drawing.Size(171, 52)
        Me.Preview_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.Preview_btn.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF02F)
        Me.Preview_btn.SymbolSize = 20.0!
        Me.Preview_btn.TabIndex = 14
        Me.Preview_btn.TabStop = False
        Me.Preview_btn.Text = "Imprimer (F11)"
        Me.Preview_btn.TextColor = System.Drawing.SystemColors.Desktop
        '
        'MettreAttente_btn
        '
        Me.MettreAttente_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.MettreAttente_btn.BackColor = System.Drawing.Color.SandyBrown
        Me.MettreAttente_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.MettreAttente_btn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MettreAttente_btn.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.MettreAttente_btn.Location = New System.Drawing.Point(245, 222)
        Me.MettreAttente_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.MettreAttente_btn.Name = "MettreAttente_btn"
        Me.MettreAttente_btn.Size = New System.Drawing.Size(91, 90)
        Me.MettreAttente_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.MettreAttente_btn.TabIndex = 14
        Me.MettreAttente_btn.TabStop = False
        Me.MettreAttente_btn.Text = "Mettre en attente"
        Me.MettreAttente_btn.TextColor = System.Drawing.Color.DimGray
        Me.MettreAttente_btn.Tooltip = "Mettre en attente"
        '
        'Designation_btn
        '
        Me.Designation_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Designation_btn.BackColor = System.Drawing.Color.SandyBrown
        Me.Designation_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Designation_btn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Designation_btn.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.Designation_btn.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.Designation_btn.Location = New System.Drawing.Point(41, 59)
        Me.Designation_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.Designation_btn.Name = "Designation_btn"
        Me.Designation_btn.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlD)
        Me.Designation_btn.Size = New System.Drawing.Size(120, 105)
        Me.Designation_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Designation_btn.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF035)
        Me.Designation_btn.SymbolSize = 20.0!
        Me.Designation_btn.TabIndex = 17
        Me.Designation_btn.TabStop = False
        Me.Designation_btn.Text = "Désignation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Crtl+D)"
        Me.Designation_btn.TextColor = System.Drawing.Color.Gray
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.BackColor = System.Drawing.Color.SandyBrown
        Me.ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX7.Enabled = False
        Me.ButtonX7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX7.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonX7.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX7.Location = New System.Drawing.Point(381, 442)
        Me.ButtonX7.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(89, 52)
        Me.ButtonX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.ButtonX7.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF03C)
        Me.ButtonX7.TabIndex = 14
        Me.ButtonX7.TabStop = False
        Me.ButtonX7.Text = "Sous-Total"
        Me.ButtonX7.TextColor = System.Drawing.Color.Gray
        Me.ButtonX7.Visible = False
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.BackColor = System.Drawing.Color.SandyBrown
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX3.Enabled = False
        Me.ButtonX3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX3.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonX3.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX3.Location = New System.Drawing.Point(281, 439)
        Me.ButtonX3.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(89, 105)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX3.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF187)
        Me.ButtonX3.SymbolSize = 35.0!
        Me.ButtonX3.TabIndex = 14
        Me.ButtonX3.TabStop = False
        Me.ButtonX3.Text = "Stock"
        Me.ButtonX3.TextColor = System.Drawing.Color.White
        Me.ButtonX3.Visible = False
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.BackColor = System.Drawing.Color.SandyBrown
        Me.ButtonX1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonX1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX1.Location = New System.Drawing.Point(340, 59)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F5)
        Me.ButtonX1.Size = New System.Drawing.Size(95, 75)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.ButtonX1.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF1CB)
        Me.ButtonX1.SymbolSize = 20.0!
        Me.ButtonX1.TabIndex = 15
        Me.ButtonX1.TabStop = False
        Me.ButtonX1.Text = "Tiroir" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F5"
        Me.ButtonX1.TextColor = System.Drawing.Color.Black
        '
        'Quantite_btn
        '
        Me.Quantite_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Quantite_btn.BackColor = System.Drawing.Color.Transparent
        Me.Quantite_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.Quantite_btn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantite_btn.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.Quantite_btn.Location = New System.Drawing.Point(41, 286)
        Me.Quantite_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.Quantite_btn.Name = "Quantite_btn"
        Me.Quantite_btn.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F1)
        Me.Quantite_btn.Size = New System.Drawing.Size(200, 95)
        Me.Quantite_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.Quantite_btn.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF1B3)
        Me.Quantite_btn.SymbolSize = 30.0!
        Me.Quantite_btn.TabIndex = 16
        Me.Quantite_btn.TabStop = False
        Me.Quantite_btn.Text = "Quantité" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F1)"
        Me.Quantite_btn.TextColor = System.Drawing.Color.Black
        '
        'Remise_btn
        '
        Me.Remise_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Remise_btn.BackColor = System.Drawing.Color.SandyBrown
        Me.Remise_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Remise_btn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remise_btn.Location = New System.Drawing.Point(245, 166)
        Me.Remise_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.Remise_btn.Name = "Remise_btn"
        Me.Remise_btn.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F4)
        Me.Remise_btn.Size = New System.Drawing.Size(91, 52)
        Me.Remise_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.Remise_btn.TabIndex = 14
        Me.Remise_btn.TabStop = False
        Me.Remise_btn.Text = "Remise" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F4)"
        Me.Remise_btn.TextColor = System.Drawing.Color.Firebrick
        '
        'ListeArticle_btn
        '
        Me.ListeArticle_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ListeArticle_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ListeArticle_btn.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeArticle_btn.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ListeArticle_btn.Location = New System.Drawing.Point(165, 113)
        Me.ListeArticle_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.ListeArticle_btn.Name = "ListeArticle_btn"
        Me.ListeArticle_btn.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F3)
        Me.ListeArticle_btn.Size = New System.Drawing.Size(171, 50)
        Me.ListeArticle_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ListeArticle_btn.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF02A)
        Me.ListeArticle_btn.SymbolSize = 20.0!
        Me.ListeArticle_btn.TabIndex = 14
        Me.ListeArticle_btn.TabStop = False
        Me.ListeArticle_btn.Text = "Articles (F3)"
        Me.ListeArticle_btn.TextColor = System.Drawing.Color.Black
        '
        'ListeClients_btn
        '
        Me.ListeClients_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ListeClients_btn.BackColor = System.Drawing.Color.SandyBrown
        Me.ListeClients_btn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeClients_btn.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ListeClients_btn.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ListeClients_btn.Location = New System.Drawing.Point(340, 137)
        Me.ListeClients_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.ListeClients_btn.Name = "ListeClients_btn"
        Me.ListeClients_btn.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F9)
        Me.ListeClients_btn.Size = New System.Drawing.Size(95, 81)
        Me.ListeClients_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.ListeClients_btn.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0C0)
        Me.ListeClients_btn.SymbolSize = 20.0!
        Me.ListeClients_btn.TabIndex = 15
        Me.ListeClients_btn.TabStop = False
        Me.ListeClients_btn.Text = "Clients" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F9)"
        Me.ListeClients_btn.TextColor = System.Drawing.Color.Black
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Panel6.Controls.Add(Me.Panel9)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel6.Location = New System.Drawing.Point(0, 700)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(3, 2, 0, 0)
        Me.Panel6.Size = New System.Drawing.Size(488, 149)
        Me.Panel6.TabIndex = 20
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label1)
        Me.Panel9.Controls.Add(Me.TotalTVA_dbl)
        Me.Panel9.Controls.Add(Me.Label12)
        Me.Panel9.Controls.Add(Me.Total_ttc_dbl)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(3, 2)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Padding = New System.Windows.Forms.Padding(13, 0, 13, 12)
        Me.Panel9.Size = New System.Drawing.Size(485, 147)
        Me.Panel9.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(221, 12)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 23)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "TVA"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalTVA_dbl
        '
        Me.TotalTVA_dbl.AllowEmptyState = False
        '
        '
        '
        Me.TotalTVA_dbl.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.TotalTVA_dbl.BackgroundStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.TotalTVA_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TotalTVA_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TotalTVA_dbl.BackgroundStyle.PaddingRight = 10
        '
        '
        '
        Me.TotalTVA_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.TotalTVA_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.TotalTVA_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.TotalTVA_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.TotalTVA_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.TotalTVA_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        '
        '
        '
        Me.TotalTVA_dbl.ButtonFreeText.Tooltip = ""
        Me.TotalTVA_dbl.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.TotalTVA_dbl.DisabledForeColor = System.Drawing.Color.Black
        Me.TotalTVA_dbl.FocusHighlightColor = System.Drawing.Color.Empty
        Me.TotalTVA_dbl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalTVA_dbl.ForeColor = System.Drawing.Color.Black
        Me.TotalTVA_dbl.Increment = 1.0R
        Me.TotalTVA_dbl.IsInputReadOnly = True
        Me.TotalTVA_dbl.Location = New System.Drawing.Point(272, 11)
        Me.TotalTVA_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalTVA_dbl.Name = "TotalTVA_dbl"
        Me.TotalTVA_dbl.Size = New System.Drawing.Size(141, 30)
        Me.TotalTVA_dbl.TabIndex = 26
        Me.TotalTVA_dbl.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(20, 11)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(118, 24)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Total à payer"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Total_ttc_dbl
        '
        Me.Total_ttc_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Total_ttc_dbl.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Total_ttc_dbl.BackgroundStyle.BorderColor = System.Drawing.Color.White
        Me.Total_ttc_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Total_ttc_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Total_ttc_dbl.BackgroundStyle.PaddingBottom = 5
        Me.Total_ttc_dbl.BackgroundStyle.PaddingRight = 10
        Me.Total_ttc_dbl.BackgroundStyle.PaddingTop = 5
        '
        '
        '
        Me.Total_ttc_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Total_ttc_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Total_ttc_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Total_ttc_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Total_ttc_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Total_ttc_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        '
        '
        '
        Me.Total_ttc_dbl.ButtonFreeText.Tooltip = ""
        Me.Total_ttc_dbl.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Total_ttc_dbl.Font = New System.Drawing.Font("Times New Roman", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_ttc_dbl.ForeColor = System.Drawing.Color.Black
        Me.Total_ttc_dbl.Increment = 1.0R
        Me.Total_ttc_dbl.Location = New System.Drawing.Point(13, 49)
        Me.Total_ttc_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_ttc_dbl.Name = "Total_ttc_dbl"
        Me.Total_ttc_dbl.Size = New System.Drawing.Size(457, 84)
        Me.Total_ttc_dbl.TabIndex = 0
        Me.Total_ttc_dbl.TabStop = False
        Me.Total_ttc_dbl.Value = 213456789.0R
        '
        'DownLine_btn
        '
        Me.DownLine_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DownLine_btn.BackColor = System.Drawing.Color.SandyBrown
        Me.DownLine_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.DownLine_btn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownLine_btn.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.DownLine_btn.Location = New System.Drawing.Point(3, 192)
        Me.DownLine_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.DownLine_btn.Name = "DownLine_btn"
        Me.DownLine_btn.Size = New System.Drawing.Size(55, 62)
        Me.DownLine_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.DownLine_btn.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0D7)
        Me.DownLine_btn.SymbolSize = 38.0!
        Me.DownLine_btn.TabIndex = 18
        Me.DownLine_btn.TabStop = False
        Me.DownLine_btn.TextColor = System.Drawing.Color.Purple
        '
        'DeleteLigen_btn
        '
        Me.DeleteLigen_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DeleteLigen_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DeleteLigen_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.DeleteLigen_btn.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.DeleteLigen_btn.Location = New System.Drawing.Point(3, 66)
        Me.DeleteLigen_btn.Margin = New System.Windows.Forms.Padding(4, 4, 13, 4)
        Me.DeleteLigen_btn.Name = "DeleteLigen_btn"
        Me.DeleteLigen_btn.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.Del)
        Me.DeleteLigen_btn.Size = New System.Drawing.Size(55, 62)
        Me.DeleteLigen_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.DeleteLigen_btn.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF00D)
        Me.DeleteLigen_btn.TabIndex = 13
        Me.DeleteLigen_btn.TabStop = False
        Me.DeleteLigen_btn.TextColor = System.Drawing.Color.Red
        Me.DeleteLigen_btn.Tooltip = "Supprimer la ligne séléctionnée"
        '
        'UpLigne_btn
        '
        Me.UpLigne_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.UpLigne_btn.BackColor = System.Drawing.Color.SandyBrown
        Me.UpLigne_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.UpLigne_btn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpLigne_btn.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.UpLigne_btn.Location = New System.Drawing.Point(3, 129)
        Me.UpLigne_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.UpLigne_btn.Name = "UpLigne_btn"
        Me.UpLigne_btn.Size = New System.Drawing.Size(55, 62)
        Me.UpLigne_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.UpLigne_btn.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF0D8)
        Me.UpLigne_btn.SymbolSize = 38.0!
        Me.UpLigne_btn.TabIndex = 18
        Me.UpLigne_btn.TabStop = False
        Me.UpLigne_btn.TextColor = System.Drawing.Color.Purple
        '
        'AddLigne_btn
        '
        Me.AddLigne_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AddLigne_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.AddLigne_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.AddLigne_btn.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.AddLigne_btn.Location = New System.Drawing.Point(3, 4)
        Me.AddLigne_btn.Margin = New System.Windows.Forms.Padding(4, 4, 13, 4)
        Me.AddLigne_btn.Name = "AddLigne_btn"
        Me.AddLigne_btn.Size = New System.Drawing.Size(55, 62)
        Me.AddLigne_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.AddLigne_btn.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF00C)
        Me.AddLigne_btn.TabIndex = 12
        Me.AddLigne_btn.TabStop = False
        Me.AddLigne_btn.TextColor = System.Drawing.Color.DarkGreen
        Me.AddLigne_btn.Tooltip = "Ajouter une ligne"
        '
        'IdTextBox
        '
        '
        '
        '
        Me.IdTextBox.Border.Class = "TextBoxBorder"
        Me.IdTextBox.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IdTextBox.ButtonCustom.Tooltip = ""
        Me.IdTextBox.ButtonCustom2.Tooltip = ""
        Me.IdTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdTextBox.Location = New System.Drawing.Point(957, 316)
        Me.IdTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.PreventEnterBeep = True
        Me.IdTextBox.ReadOnly = True
        Me.IdTextBox.Size = New System.Drawing.Size(160, 30)
        Me.IdTextBox.TabIndex = 32
        Me.IdTextBox.Visible = False
        '
        'Prix_Input
        '
        Me.Prix_Input.AllowEmptyState = False
        '
        '
        '
        Me.Prix_Input.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.Prix_Input.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.Prix_Input.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Prix_Input.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Prix_Input.BackgroundStyle.PaddingRight = 10
        '
        '
        '
        Me.Prix_Input.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Prix_Input.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Prix_Input.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Prix_Input.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Prix_Input.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Prix_Input.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        '
        '
        '
        Me.Prix_Input.ButtonFreeText.Tooltip = ""
        Me.Prix_Input.Colors.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Prix_Input.Colors.HighlightText = System.Drawing.Color.Red
        Me.Prix_Input.Dock = System.Windows.Forms.DockStyle.Right
        Me.Prix_Input.FocusHighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Prix_Input.FocusHighlightEnabled = True
        Me.Prix_Input.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prix_Input.ForeColor = System.Drawing.Color.Black
        Me.Prix_Input.Increment = 1.0R
        Me.Prix_Input.Location = New System.Drawing.Point(1000, 4)
        Me.Prix_Input.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Prix_Input.Name = "Prix_Input"
        Me.Prix_Input.Size = New System.Drawing.Size(149, 30)
        Me.Prix_Input.TabIndex = 4
        Me.Prix_Input.TabStop = False
        '
        'Remise_Input
        '
        Me.Remise_Input.AllowEmptyState = False
        '
        '
        '
        Me.Remise_Input.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.Remise_Input.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.Remise_Input.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Remise_Input.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Remise_Input.BackgroundStyle.PaddingRight = 10
        '
        '
        '
        Me.Remise_Input.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Remise_Input.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Remise_Input.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Remise_Input.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Remise_Input.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Remise_Input.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        '
        '
        '
        Me.Remise_Input.ButtonFreeText.Tooltip = ""
        Me.Remise_Input.Colors.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Remise_Input.Colors.HighlightText = System.Drawing.Color.Red
        Me.Remise_Input.DisabledBackColor = System.Drawing.Color.Black
        Me.Remise_Input.DisabledForeColor = System.Drawing.Color.Yellow
        Me.Remise_Input.Dock = System.Windows.Forms.DockStyle.Right
        Me.Remise_Input.FocusHighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Remise_Input.FocusHighlightEnabled = True
        Me.Remise_Input.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remise_Input.ForeColor = System.Drawing.Color.Black
        Me.Remise_Input.Increment = 1.0R
        Me.Remise_Input.Location = New System.Drawing.Point(1221, 4)
        Me.Remise_Input.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Remise_Input.Name = "Remise_Input"
        Me.Remise_Input.Size = New System.Drawing.Size(141, 30)
        Me.Remise_Input.TabIndex = 10
        Me.Remise_Input.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label23.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DimGray
        Me.Label23.Location = New System.Drawing.Point(673, 4)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.Label23.Size = New System.Drawing.Size(69, 27)
        Me.Label23.TabIndex = 25
        Me.Label23.Text = "Palette :"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label22.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.Location = New System.Drawing.Point(448, 4)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.Label22.Size = New System.Drawing.Size(66, 27)
        Me.Label22.TabIndex = 25
        Me.Label22.Text = "Carton :"
        '
        'Palette_dbl
        '
        Me.Palette_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Palette_dbl.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.Palette_dbl.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.Palette_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Palette_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Palette_dbl.BackgroundStyle.PaddingRight = 10
        '
        '
        '
        Me.Palette_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Palette_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Palette_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Palette_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Palette_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Palette_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        '
        '
        '
        Me.Palette_dbl.ButtonFreeText.Tooltip = ""
        Me.Palette_dbl.Colors.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Palette_dbl.Colors.HighlightText = System.Drawing.Color.Red
        Me.Palette_dbl.Dock = System.Windows.Forms.DockStyle.Right
        Me.Palette_dbl.FocusHighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Palette_dbl.FocusHighlightEnabled = True
        Me.Palette_dbl.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Palette_dbl.ForeColor = System.Drawing.Color.Black
        Me.Palette_dbl.Increment = 1.0R
        Me.Palette_dbl.Location = New System.Drawing.Point(742, 4)
        Me.Palette_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Palette_dbl.Name = "Palette_dbl"
        Me.Palette_dbl.Size = New System.Drawing.Size(151, 30)
        Me.Palette_dbl.TabIndex = 21
        Me.Palette_dbl.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label21.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.Location = New System.Drawing.Point(2, 4)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.Label21.Size = New System.Drawing.Size(82, 27)
        Me.Label21.TabIndex = 25
        Me.Label21.Text = "Quantité :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(1149, 4)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.Label2.Size = New System.Drawing.Size(72, 27)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Remise :"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label20.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.Location = New System.Drawing.Point(893, 4)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.Label20.Size = New System.Drawing.Size(107, 27)
        Me.Label20.TabIndex = 25
        Me.Label20.Text = "Prix Unitaire :"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(11, 400)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.Label19.Size = New System.Drawing.Size(103, 27)
        Me.Label19.TabIndex = 25
        Me.Label19.Text = "Désignation :"
        Me.Label19.Visible = False
        '
        'designation_txt
        '
        Me.designation_txt.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.designation_txt.Border.BorderColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.designation_txt.Border.Class = "TextBoxBorder"
        Me.designation_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.designation_txt.ButtonCustom.Tooltip = ""
        Me.designation_txt.ButtonCustom2.Tooltip = ""
        Me.designation_txt.DisabledBackColor = System.Drawing.Color.AliceBlue
        Me.designation_txt.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.designation_txt.ForeColor = System.Drawing.Color.Lime
        Me.designation_txt.Location = New System.Drawing.Point(59, 400)
        Me.designation_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.designation_txt.Name = "designation_txt"
        Me.designation_txt.PreventEnterBeep = True
        Me.designation_txt.ReadOnly = True
        Me.designation_txt.Size = New System.Drawing.Size(149, 27)
        Me.designation_txt.TabIndex = 14
        Me.designation_txt.TabStop = False
        Me.designation_txt.Visible = False
        Me.designation_txt.WatermarkColor = System.Drawing.Color.White
        '
        'Qte_Input
        '
        Me.Qte_Input.AllowEmptyState = False
        '
        '
        '
        Me.Qte_Input.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.Qte_Input.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.Qte_Input.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Qte_Input.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Qte_Input.BackgroundStyle.PaddingRight = 10
        Me.Qte_Input.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        '
        '
        Me.Qte_Input.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Qte_Input.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Qte_Input.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Qte_Input.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Qte_Input.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Qte_Input.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        '
        '
        '
        Me.Qte_Input.ButtonFreeText.Tooltip = ""
        Me.Qte_Input.Colors.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Qte_Input.Colors.HighlightText = System.Drawing.Color.Red
        Me.Qte_Input.Dock = System.Windows.Forms.DockStyle.Right
        Me.Qte_Input.FocusHighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Qte_Input.FocusHighlightEnabled = True
        Me.Qte_Input.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qte_Input.ForeColor = System.Drawing.Color.Black
        Me.Qte_Input.Increment = 1.0R
        Me.Qte_Input.Location = New System.Drawing.Point(84, 4)
        Me.Qte_Input.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Qte_Input.Name = "Qte_Input"
        Me.Qte_Input.Size = New System.Drawing.Size(152, 30)
        Me.Qte_Input.TabIndex = 3
        Me.Qte_Input.TabStop = False
        '
        'Carton_dbl
        '
        Me.Carton_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Carton_dbl.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.Carton_dbl.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.Carton_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Carton_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Carton_dbl.BackgroundStyle.PaddingRight = 10
        '
        '
        '
        Me.Carton_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Carton_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Carton_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Carton_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Carton_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Carton_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        '
        '
        '
        Me.Carton_dbl.ButtonFreeText.Tooltip = ""
        Me.Carton_dbl.Colors.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Carton_dbl.Colors.HighlightText = System.Drawing.Color.Red
        Me.Carton_dbl.Dock = System.Windows.Forms.DockStyle.Right
        Me.Carton_dbl.FocusHighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Carton_dbl.FocusHighlightEnabled = True
        Me.Carton_dbl.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Carton_dbl.ForeColor = System.Drawing.Color.Black
        Me.Carton_dbl.Increment = 1.0R
        Me.Carton_dbl.Location = New System.Drawing.Point(514, 4)
        Me.Carton_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Carton_dbl.Name = "Carton_dbl"
        Me.Carton_dbl.Size = New System.Drawing.Size(159, 30)
        Me.Carton_dbl.TabIndex = 19
        Me.Carton_dbl.TabStop = False
        '
        'SearchListeArticle_Grid
        '
        Me.SearchListeArticle_Grid.AllowUserToAddRows = False
        Me.SearchListeArticle_Grid.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SearchListeArticle_Grid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.SearchListeArticle_Grid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SearchListeArticle_Grid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.SearchListeArticle_Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SearchListeArticle_Grid.DefaultCellStyle = DataGridViewCellStyle3
        Me.SearchListeArticle_Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SearchListeArticle_Grid.EnableHeadersVisualStyles = False
        Me.SearchListeArticle_Grid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.SearchListeArticle_Grid.Location = New System.Drawing.Point(13, 6)
        Me.SearchListeArticle_Grid.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SearchListeArticle_Grid.Name = "SearchListeArticle_Grid"
        Me.SearchListeArticle_Grid.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SearchListeArticle_Grid.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.SearchListeArticle_Grid.RowHeadersWidth = 5
        Me.SearchListeArticle_Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SearchListeArticle_Grid.Size = New System.Drawing.Size(859, 361)
        Me.SearchListeArticle_Grid.StandardTab = True
        Me.SearchListeArticle_Grid.TabIndex = 2
        Me.SearchListeArticle_Grid.TabStop = False
        '
        'PAR_POid_txt
        '
        '
        '
        '
        Me.PAR_POid_txt.Border.Class = "TextBoxBorder"
        Me.PAR_POid_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PAR_POid_txt.ButtonCustom.Tooltip = ""
        Me.PAR_POid_txt.ButtonCustom2.Tooltip = ""
        Me.PAR_POid_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PAR_POid_txt.Location = New System.Drawing.Point(561, 92)
        Me.PAR_POid_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PAR_POid_txt.Name = "PAR_POid_txt"
        Me.PAR_POid_txt.PreventEnterBeep = True
        Me.PAR_POid_txt.Size = New System.Drawing.Size(147, 30)
        Me.PAR_POid_txt.TabIndex = 18
        Me.PAR_POid_txt.Visible = False
        '
        'PMP_txt
        '
        '
        '
        '
        Me.PMP_txt.Border.Class = "TextBoxBorder"
        Me.PMP_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PMP_txt.ButtonCustom.Tooltip = ""
        Me.PMP_txt.ButtonCustom2.Tooltip = ""
        Me.PMP_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PMP_txt.Location = New System.Drawing.Point(841, 257)
        Me.PMP_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PMP_txt.Name = "PMP_txt"
        Me.PMP_txt.PreventEnterBeep = True
        Me.PMP_txt.Size = New System.Drawing.Size(147, 30)
        Me.PMP_txt.TabIndex = 17
        Me.PMP_txt.Visible = False
        '
        'ID_txt
        '
        '
        '
        '
        Me.ID_txt.Border.Class = "TextBoxBorder"
        Me.ID_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ID_txt.ButtonCustom.Tooltip = ""
        Me.ID_txt.ButtonCustom2.Tooltip = ""
        Me.ID_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ID_txt.Location = New System.Drawing.Point(716, 92)
        Me.ID_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ID_txt.Name = "ID_txt"
        Me.ID_txt.PreventEnterBeep = True
        Me.ID_txt.Size = New System.Drawing.Size(180, 30)
        Me.ID_txt.TabIndex = 16
        Me.ID_txt.Visible = False
        '
        'Reference_txt
        '
        '
        '
        '
        Me.Reference_txt.Border.Class = "TextBoxBorder"
        Me.Reference_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Reference_txt.ButtonCustom.Tooltip = ""
        Me.Reference_txt.ButtonCustom2.Tooltip = ""
        Me.Reference_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reference_txt.Location = New System.Drawing.Point(561, 162)
        Me.Reference_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Reference_txt.Name = "Reference_txt"
        Me.Reference_txt.PreventEnterBeep = True
        Me.Reference_txt.Size = New System.Drawing.Size(180, 30)
        Me.Reference_txt.TabIndex = 15
        Me.Reference_txt.Visible = False
        '
        'Heure_lbl
        '
        Me.Heure_lbl.AutoSize = True
        Me.Heure_lbl.Dock = System.Windows.Forms.DockStyle.Left
        Me.Heure_lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Heure_lbl.ForeColor = System.Drawing.Color.White
        Me.Heure_lbl.Location = New System.Drawing.Point(279, 0)
        Me.Heure_lbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Heure_lbl.Name = "Heure_lbl"
        Me.Heure_lbl.Size = New System.Drawing.Size(118, 17)
        Me.Heure_lbl.TabIndex = 2
        Me.Heure_lbl.Text = "HEURE: 23:32:33"
        '
        'Date_lbl
        '
        Me.Date_lbl.AutoSize = True
        Me.Date_lbl.Dock = System.Windows.Forms.DockStyle.Left
        Me.Date_lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Date_lbl.ForeColor = System.Drawing.Color.White
        Me.Date_lbl.Location = New System.Drawing.Point(110, 0)
        Me.Date_lbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Date_lbl.Name = "Date_lbl"
        Me.Date_lbl.Size = New System.Drawing.Size(120, 17)
        Me.Date_lbl.TabIndex = 1
        Me.Date_lbl.Text = "Date: 02/02/2016"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Panel4.Controls.Add(Me.LigneArticles_Grid)
        Me.Panel4.Controls.Add(Me.IdTextBox)
        Me.Panel4.Controls.Add(Me.TVA_dbl)
        Me.Panel4.Controls.Add(Me.ID_txt)
        Me.Panel4.Controls.Add(Me.Reference_txt)
        Me.Panel4.Controls.Add(Me.PMP_txt)
        Me.Panel4.Controls.Add(Me.PAR_POid_txt)
        Me.Panel4.Controls.Add(Me.Panel8)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(241, 68)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(7, 4, 0, 4)
        Me.Panel4.Size = New System.Drawing.Size(638, 476)
        Me.Panel4.TabIndex = 8
        '
        'LigneArticles_Grid
        '
        Me.LigneArticles_Grid.AllowUserToAddRows = False
        Me.LigneArticles_Grid.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LigneArticles_Grid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LigneArticles_Grid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.LigneArticles_Grid.ColumnHeadersHeight = 29
        Me.LigneArticles_Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.num, Me.U_Poids_net, Me.Poids_net, Me.id_article, Me.CodeBarre, Me.reference, Me.designation, Me.quantite, Me.UNITE, Me.Poids, Me.CARTON, Me.Palette, Me.prix_u, Me.tva, Me.ris, Me.montant_ht, Me.benefice, Me.pourcentage_marge, Me.PMP, Me.U_Carton, Me.Cart_Palet, Me.U_Poids, Me.TTC, Me.MONTANT_TVA, Me.RIS_CHIFFRE, Me.preparer, Me.LOTID, Me.LOTCODE, Me.DATEPEREMP})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(160, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LigneArticles_Grid.DefaultCellStyle = DataGridViewCellStyle7
        Me.LigneArticles_Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LigneArticles_Grid.EnableHeadersVisualStyles = False
        Me.LigneArticles_Grid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.LigneArticles_Grid.Location = New System.Drawing.Point(71, 4)
        Me.LigneArticles_Grid.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LigneArticles_Grid.MultiSelect = False
        Me.LigneArticles_Grid.Name = "LigneArticles_Grid"
        Me.LigneArticles_Grid.ReadOnly = True
        Me.LigneArticles_Grid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LigneArticles_Grid.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.LigneArticles_Grid.RowHeadersWidth = 5
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LigneArticles_Grid.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.LigneArticles_Grid.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LigneArticles_Grid.ScrollBarAppearance = DevComponents.DotNetBar.eScrollBarAppearance.[Default]
        Me.LigneArticles_Grid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.LigneArticles_Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LigneArticles_Grid.Size = New System.Drawing.Size(567, 468)
        Me.LigneArticles_Grid.TabIndex = 2
        Me.LigneArticles_Grid.TabStop = False
        '
        'num
        '
        DataGridViewCellStyle10.Format = "N0"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.num.DefaultCellStyle = DataGridViewCellStyle10
        Me.num.FillWeight = 50.0!
        Me.num.HeaderText = "N°"
        Me.num.MinimumWidth = 30
        Me.num.Name = "num"
        Me.num.ReadOnly = True
        Me.num.Width = 30
        '
        'U_Poids_net
        '
        Me.U_Poids_net.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.U_Poids_net.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.U_Poids_net.ButtonClear.Tooltip = ""
        Me.U_Poids_net.ButtonCustom.Tooltip = ""
        Me.U_Poids_net.ButtonCustom2.Tooltip = ""
        Me.U_Poids_net.ButtonDropDown.Tooltip = ""
        Me.U_Poids_net.ButtonFreeText.Tooltip = ""
        Me.U_Poids_net.HeaderText = "U_Poids_net"
        Me.U_Poids_net.Increment = 1.0R
        Me.U_Poids_net.MinimumWidth = 6
        Me.U_Poids_net.Name = "U_Poids_net"
        Me.U_Poids_net.ReadOnly = True
        Me.U_Poids_net.Visible = False
        Me.U_Poids_net.Width = 125
        '
        'Poids_net
        '
        Me.Poids_net.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Poids_net.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Poids_net.ButtonClear.Tooltip = ""
        Me.Poids_net.ButtonCustom.Tooltip = ""
        Me.Poids_net.ButtonCustom2.Tooltip = ""
        Me.Poids_net.ButtonDropDown.Tooltip = ""
        Me.Poids_net.ButtonFreeText.Tooltip = ""
        Me.Poids_net.HeaderText = "Poids_net"
        Me.Poids_net.Increment = 1.0R
        Me.Poids_net.MinimumWidth = 6
        Me.Poids_net.Name = "Poids_net"
        Me.Poids_net.ReadOnly = True
        Me.Poids_net.Visible = False
        Me.Poids_net.Width = 125
        '
        'id_article
        '
        Me.id_article.HeaderText = "ID"
        Me.id_article.MinimumWidth = 6
        Me.id_article.Name = "id_article"
        Me.id_article.ReadOnly = True
        Me.id_article.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.id_article.Visible = False
        Me.id_article.Width = 50
        '
        'CodeBarre
        '
        Me.CodeBarre.HeaderText = "Code Barre"
        Me.CodeBarre.MinimumWidth = 6
        Me.CodeBarre.Name = "CodeBarre"
        Me.CodeBarre.ReadOnly = True
        Me.CodeBarre.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CodeBarre.Visible = False
        Me.CodeBarre.Width = 125
        '
        'reference
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.reference.DefaultCellStyle = DataGridViewCellStyle11
        Me.reference.HeaderText = "Référence"
        Me.reference.MinimumWidth = 6
        Me.reference.Name = "reference"
        Me.reference.ReadOnly = True
        Me.reference.Width = 125
        '
        'designation
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.designation.DefaultCellStyle = DataGridViewCellStyle12
        Me.designation.HeaderText = "Désignation"
        Me.designation.MinimumWidth = 200
        Me.designation.Name = "designation"
        Me.designation.ReadOnly = True
        Me.designation.Width = 200
        '
        'quantite
        '
        '
        '
        '
        Me.quantite.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.quantite.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.quantite.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.quantite.BackgroundStyle.TextColor = System.Drawing.SystemColors.WindowText
        Me.quantite.ButtonClear.Tooltip = ""
        Me.quantite.ButtonCustom.Tooltip = ""
        Me.quantite.ButtonCustom2.Tooltip = ""
        Me.quantite.ButtonDropDown.Tooltip = ""
        Me.quantite.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.quantite.DefaultCellStyle = DataGridViewCellStyle13
        Me.quantite.DisplayFormat = "N2"
        Me.quantite.FillWeight = 70.0!
        Me.quantite.HeaderText = "Qte"
        Me.quantite.Increment = 1.0R
        Me.quantite.MinimumWidth = 6
        Me.quantite.Name = "quantite"
        Me.quantite.ReadOnly = True
        Me.quantite.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.quantite.Width = 70
        '
        'UNITE
        '
        Me.UNITE.FillWeight = 50.0!
        Me.UNITE.HeaderText = "Unité"
        Me.UNITE.MinimumWidth = 6
        Me.UNITE.Name = "UNITE"
        Me.UNITE.ReadOnly = True
        Me.UNITE.Width = 50
        '
        'Poids
        '
        '
        '
        '
        Me.Poids.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Poids.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Poids.ButtonClear.Tooltip = ""
        Me.Poids.ButtonCustom.Tooltip = ""
        Me.Poids.ButtonCustom2.Tooltip = ""
        Me.Poids.ButtonDropDown.Tooltip = ""
        Me.Poids.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Poids.DefaultCellStyle = DataGridViewCellStyle14
        Me.Poids.HeaderText = "Poids"
        Me.Poids.Increment = 1.0R
        Me.Poids.MinimumWidth = 6
        Me.Poids.Name = "Poids"
        Me.Poids.ReadOnly = True
        Me.Poids.Visible = False
        Me.Poids.Width = 125
        '
        'CARTON
        '
        '
        '
        '
        Me.CARTON.BackgroundStyle.BackColor = System.Drawing.SystemColors.Control
        Me.CARTON.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.CARTON.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CARTON.BackgroundStyle.TextColor = System.Drawing.SystemColors.WindowText
        Me.CARTON.ButtonClear.Tooltip = ""
        Me.CARTON.ButtonCustom.Tooltip = ""
        Me.CARTON.ButtonCustom2.Tooltip = ""
        Me.CARTON.ButtonDropDown.Tooltip = ""
        Me.CARTON.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CARTON.DefaultCellStyle = DataGridViewCellStyle15
        Me.CARTON.FillWeight = 70.0!
        Me.CARTON.HeaderText = "Carton"
        Me.CARTON.Increment = 1.0R
        Me.CARTON.MinimumWidth = 6
        Me.CARTON.Name = "CARTON"
        Me.CARTON.ReadOnly = True
        Me.CARTON.Width = 70
        '
        'Palette
        '
        '
        '
        '
        Me.Palette.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.Palette.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Palette.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Palette.BackgroundStyle.TextColor = System.Drawing.SystemColors.WindowText
        Me.Palette.ButtonClear.Tooltip = ""
        Me.Palette.ButtonCustom.Tooltip = ""
        Me.Palette.ButtonCustom2.Tooltip = ""
        Me.Palette.ButtonDropDown.Tooltip = ""
        Me.Palette.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.Palette.DefaultCellStyle = DataGridViewCellStyle16
        Me.Palette.FillWeight = 70.0!
        Me.Palette.HeaderText = "Palette"
        Me.Palette.Increment = 1.0R
        Me.Palette.MinimumWidth = 6
        Me.Palette.Name = "Palette"
        Me.Palette.ReadOnly = True
        Me.Palette.Width = 70
        '
        'prix_u
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N"
        Me.prix_u.DefaultCellStyle = DataGridViewCellStyle17
        Me.prix_u.HeaderText = "Prix U."
        Me.prix_u.MinimumWidth = 6
        Me.prix_u.Name = "prix_u"
        Me.prix_u.ReadOnly = True
        Me.prix_u.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.prix_u.Width = 90
        '
        'tva
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N"
        Me.tva.DefaultCellStyle = DataGridViewCellStyle18
        Me.tva.HeaderText = "TVA"
        Me.tva.MinimumWidth = 6
        Me.tva.Name = "tva"
        Me.tva.ReadOnly = True
        Me.tva.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tva.Width = 125
        '
        'ris
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle19.Format = "N"
        Me.ris.DefaultCellStyle = DataGridViewCellStyle19
        Me.ris.HeaderText = "Ris%"
        Me.ris.MinimumWidth = 6
        Me.ris.Name = "ris"
        Me.ris.ReadOnly = True
        Me.ris.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ris.Width = 50
        '
        'montant_ht
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N"
        Me.montant_ht.DefaultCellStyle = DataGridViewCellStyle20
        Me.montant_ht.HeaderText = "Montant HT"
        Me.montant_ht.MinimumWidth = 100
        Me.montant_ht.Name = "montant_ht"
        Me.montant_ht.ReadOnly = True
        Me.montant_ht.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.montant_ht.Width = 125
        '
        'benefice
        '
        Me.benefice.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.benefice.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.benefice.ButtonClear.Tooltip = ""
        Me.benefice.ButtonCustom.Tooltip = ""
        Me.benefice.ButtonCustom2.Tooltip = ""
        Me.benefice.ButtonDropDown.Tooltip = ""
        Me.benefice.ButtonFreeText.Tooltip = ""
        Me.benefice.HeaderText = "Bénéfice"
        Me.benefice.Increment = 1.0R
        Me.benefice.MinimumWidth = 6
        Me.benefice.Name = "benefice"
        Me.benefice.ReadOnly = True
        Me.benefice.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.benefice.Visible = False
        Me.benefice.Width = 125
        '
        'pourcentage_marge
        '
        Me.pourcentage_marge.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.pourcentage_marge.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.pourcentage_marge.ButtonClear.Tooltip = ""
        Me.pourcentage_marge.ButtonCustom.Tooltip = ""
        Me.pourcentage_marge.ButtonCustom2.Tooltip = ""
        Me.pourcentage_marge.ButtonDropDown.Tooltip = ""
        Me.pourcentage_marge.ButtonFreeText.Tooltip = ""
        Me.pourcentage_marge.HeaderText = "pourcentage_marge"
        Me.pourcentage_marge.Increment = 1.0R
        Me.pourcentage_marge.MinimumWidth = 6
        Me.pourcentage_marge.Name = "pourcentage_marge"
        Me.pourcentage_marge.ReadOnly = True
        Me.pourcentage_marge.Visible = False
        Me.pourcentage_marge.Width = 125
        '
        'PMP
        '
        Me.PMP.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.PMP.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PMP.ButtonClear.Tooltip = ""
        Me.PMP.ButtonCustom.Tooltip = ""
        Me.PMP.ButtonCustom2.Tooltip = ""
        Me.PMP.ButtonDropDown.Tooltip = ""
        Me.PMP.ButtonFreeText.Tooltip = ""
        Me.PMP.HeaderText = "PMP"
        Me.PMP.Increment = 1.0R
        Me.PMP.MinimumWidth = 6
        Me.PMP.Name = "PMP"
        Me.PMP.ReadOnly = True
        Me.PMP.Visible = False
        Me.PMP.Width = 125
        '
        'U_Carton
        '
        Me.U_Carton.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.U_Carton.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.U_Carton.ButtonClear.Tooltip = ""
        Me.U_Carton.ButtonCustom.Tooltip = ""
        Me.U_Carton.ButtonCustom2.Tooltip = ""
        Me.U_Carton.ButtonDropDown.Tooltip = ""
        Me.U_Carton.ButtonFreeText.Tooltip = ""
        Me.U_Carton.HeaderText = "U_carton"
        Me.U_Carton.Increment = 1.0R
        Me.U_Carton.MinimumWidth = 6
        Me.U_Carton.Name = "U_Carton"
        Me.U_Carton.ReadOnly = True
        Me.U_Carton.Visible = False
        Me.U_Carton.Width = 125
        '
        'Cart_Palet
        '
        Me.Cart_Palet.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Cart_Palet.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Cart_Palet.ButtonClear.Tooltip = ""
        Me.Cart_Palet.ButtonCustom.Tooltip = ""
        Me.Cart_Palet.ButtonCustom2.Tooltip = ""
        Me.Cart_Palet.ButtonDropDown.Tooltip = ""
        Me.Cart_Palet.ButtonFreeText.Tooltip = ""
        Me.Cart_Palet.HeaderText = "Cart_Palet"
        Me.Cart_Palet.Increment = 1.0R
        Me.Cart_Palet.MinimumWidth = 6
        Me.Cart_Palet.Name = "Cart_Palet"
        Me.Cart_Palet.ReadOnly = True
        Me.Cart_Palet.Visible = False
        Me.Cart_Palet.Width = 125
        '
        'U_Poids
        '
        Me.U_Poids.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.U_Poids.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.U_Poids.ButtonClear.Tooltip = ""
        Me.U_Poids.ButtonCustom.Tooltip = ""
        Me.U_Poids.ButtonCustom2.Tooltip = ""
        Me.U_Poids.ButtonDropDown.Tooltip = ""
        Me.U_Poids.ButtonFreeText.Tooltip = ""
        Me.U_Poids.HeaderText = "U_Poids"
        Me.U_Poids.Increment = 1.0R
        Me.U_Poids.MinimumWidth = 6
        Me.U_Poids.Name = "U_Poids"
        Me.U_Poids.ReadOnly = True
        Me.U_Poids.Visible = False
        Me.U_Poids.Width = 125
        '
        'TTC
        '
        Me.TTC.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.TTC.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TTC.ButtonClear.Tooltip = ""
        Me.TTC.ButtonCustom.Tooltip = ""
        Me.TTC.ButtonCustom2.Tooltip = ""
        Me.TTC.ButtonDropDown.Tooltip = ""
        Me.TTC.ButtonFreeText.Tooltip = ""
        Me.TTC.HeaderText = "TTC"
        Me.TTC.Increment = 1.0R
        Me.TTC.MinimumWidth = 6
        Me.TTC.Name = "TTC"
        Me.TTC.ReadOnly = True
        Me.TTC.Visible = False
        Me.TTC.Width = 125
        '
        'MONTANT_TVA
        '
        Me.MONTANT_TVA.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.MONTANT_TVA.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MONTANT_TVA.ButtonClear.Tooltip = ""
        Me.MONTANT_TVA.ButtonCustom.Tooltip = ""
        Me.MONTANT_TVA.ButtonCustom2.Tooltip = ""
        Me.MONTANT_TVA.ButtonDropDown.Tooltip = ""
        Me.MONTANT_TVA.ButtonFreeText.Tooltip = ""
        Me.MONTANT_TVA.HeaderText = "MONTANT_TVA"
        Me.MONTANT_TVA.Increment = 1.0R
        Me.MONTANT_TVA.MinimumWidth = 6
        Me.MONTANT_TVA.Name = "MONTANT_TVA"
        Me.MONTANT_TVA.ReadOnly = True
        Me.MONTANT_TVA.Visible = False
        Me.MONTANT_TVA.Width = 125
        '
        'RIS_CHIFFRE
        '
        Me.RIS_CHIFFRE.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.RIS_CHIFFRE.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RIS_CHIFFRE.ButtonClear.Tooltip = ""
        Me.RIS_CHIFFRE.ButtonCustom.Tooltip = ""
        Me.RIS_CHIFFRE.ButtonCustom2.Tooltip = ""
        Me.RIS_CHIFFRE.ButtonDropDown.Tooltip = ""
        Me.RIS_CHIFFRE.ButtonFreeText.Tooltip = ""
        Me.RIS_CHIFFRE.HeaderText = "RIS_CHIFFRE"
        Me.RIS_CHIFFRE.Increment = 1.0R
        Me.RIS_CHIFFRE.MinimumWidth = 6
        Me.RIS_CHIFFRE.Name = "RIS_CHIFFRE"
        Me.RIS_CHIFFRE.ReadOnly = True
        Me.RIS_CHIFFRE.Visible = False
        Me.RIS_CHIFFRE.Width = 125
        '
        'preparer
        '
        Me.preparer.HeaderText = "preparer"
        Me.preparer.MinimumWidth = 6
        Me.preparer.Name = "preparer"
        Me.preparer.ReadOnly = True
        Me.preparer.Visible = False
        Me.preparer.Width = 125
        '
        'LOTID
        '
        Me.LOTID.HeaderText = "LOTID"
        Me.LOTID.MinimumWidth = 6
        Me.LOTID.Name = "LOTID"
        Me.LOTID.ReadOnly = True
        Me.LOTID.Visible = False
        Me.LOTID.Width = 125
        '
        'LOTCODE
        '
        Me.LOTCODE.HeaderText = "LOTCODE"
        Me.LOTCODE.MinimumWidth = 6
        Me.LOTCODE.Name = "LOTCODE"
        Me.LOTCODE.ReadOnly = True
        Me.LOTCODE.Visible = False
        Me.LOTCODE.Width = 125
        '
        'DATEPEREMP
        '
        DataGridViewCellStyle21.Format = "d"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.DATEPEREMP.DefaultCellStyle = DataGridViewCellStyle21
        Me.DATEPEREMP.HeaderText = "DATEPEREMP"
        Me.DATEPEREMP.MinimumWidth = 6
        Me.DATEPEREMP.Name = "DATEPEREMP"
        Me.DATEPEREMP.ReadOnly = True
        Me.DATEPEREMP.Visible = False
        Me.DATEPEREMP.Width = 125
        '
        'TVA_dbl
        '
        Me.TVA_dbl.AllowEmptyState = False
        '
        '
        '
        Me.TVA_dbl.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.TVA_dbl.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Double
        Me.TVA_dbl.BackgroundStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.TVA_dbl.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Double
        Me.TVA_dbl.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Double
        Me.TVA_dbl.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Double
        Me.TVA_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TVA_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TVA_dbl.BackgroundStyle.PaddingRight = 10
        Me.TVA_dbl.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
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
        '
        '
        '
        Me.TVA_dbl.ButtonFreeText.Tooltip = ""
        Me.TVA_dbl.Colors.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TVA_dbl.Colors.HighlightText = System.Drawing.Color.Red
        Me.TVA_dbl.FocusHighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TVA_dbl.FocusHighlightEnabled = True
        Me.TVA_dbl.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TVA_dbl.ForeColor = System.Drawing.Color.Black
        Me.TVA_dbl.Increment = 1.0R
        Me.TVA_dbl.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.TVA_dbl.IsInputReadOnly = True
        Me.TVA_dbl.Location = New System.Drawing.Point(716, 316)
        Me.TVA_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TVA_dbl.Name = "TVA_dbl"
        Me.TVA_dbl.Size = New System.Drawing.Size(169, 35)
        Me.TVA_dbl.TabIndex = 19
        Me.TVA_dbl.TabStop = False
        Me.TVA_dbl.Visible = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Controls.Add(Me.AddLigne_btn)
        Me.Panel8.Controls.Add(Me.UpLigne_btn)
        Me.Panel8.Controls.Add(Me.DeleteLigen_btn)
        Me.Panel8.Controls.Add(Me.DownLine_btn)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel8.Location = New System.Drawing.Point(7, 4)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Padding = New System.Windows.Forms.Padding(7, 0, 3, 0)
        Me.Panel8.Size = New System.Drawing.Size(64, 468)
        Me.Panel8.TabIndex = 33
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Transparent
        Me.Panel12.Controls.Add(Me.Panel14)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel12.Location = New System.Drawing.Point(0, 68)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Padding = New System.Windows.Forms.Padding(4, 4, 0, 4)
        Me.Panel12.Size = New System.Drawing.Size(241, 476)
        Me.Panel12.TabIndex = 32
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Lavender
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.ListePrix_box)
        Me.Panel14.Controls.Add(Me.Label4)
        Me.Panel14.Controls.Add(Me.designation_txt)
        Me.Panel14.Controls.Add(Me.Label19)
        Me.Panel14.Controls.Add(Me.Label18)
        Me.Panel14.Controls.Add(Me.Label13)
        Me.Panel14.Controls.Add(Me.SelectTiers_btn)
        Me.Panel14.Controls.Add(Me.Label10)
        Me.Panel14.Controls.Add(Me.Label15)
        Me.Panel14.Controls.Add(Me.Remise_dbl)
        Me.Panel14.Controls.Add(Me.id_tiers_lbl)
        Me.Panel14.Controls.Add(Me.Client_lbl)
        Me.Panel14.Controls.Add(Me.Nb_Articles_dbl)
        Me.Panel14.Controls.Add(Me.Label14)
        Me.Panel14.Controls.Add(Me.Solde_lbl)
        Me.Panel14.Controls.Add(Me.total_av_remise_dbl)
        Me.Panel14.Controls.Add(Me.Nb_Ligne_dbl)
        Me.Panel14.Controls.Add(Me.tiers_Solde_DBL)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(4, 4)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(237, 468)
        Me.Panel14.TabIndex = 31
        '
        'ListePrix_box
        '
        Me.ListePrix_box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ListePrix_box.FormattingEnabled = True
        Me.ListePrix_box.Items.AddRange(New Object() {"Détail", "Demi-gros", "Gros"})
        Me.ListePrix_box.Location = New System.Drawing.Point(59, 367)
        Me.ListePrix_box.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ListePrix_box.Name = "ListePrix_box"
        Me.ListePrix_box.Size = New System.Drawing.Size(169, 24)
        Me.ListePrix_box.TabIndex = 32
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(8, 363)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.Label4.Size = New System.Drawing.Size(42, 27)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "Prix:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label18.Location = New System.Drawing.Point(13, 149)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(79, 17)
        Me.Label18.TabIndex = 25
        Me.Label18.Text = "Nb articles :"
        Me.Label18.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label13.Location = New System.Drawing.Point(13, 1)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 17)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Av. remise :"
        '
        'SelectTiers_btn
        '
        Me.SelectTiers_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectTiers_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.SelectTiers_btn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectTiers_btn.Image = My.Resources.Resources._1429530419_User_group
        Me.SelectTiers_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.SelectTiers_btn.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.SelectTiers_btn.Location = New System.Drawing.Point(139, 206)
        Me.SelectTiers_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.SelectTiers_btn.Name = "SelectTiers_btn"
        Me.SelectTiers_btn.Size = New System.Drawing.Size(31, 28)
        Me.SelectTiers_btn.TabIndex = 14
        Me.SelectTiers_btn.TextColor = System.Drawing.Color.Black
        Me.SelectTiers_btn.Tooltip = "Encaisser l'argent et clôturer la vente"
        Me.SelectTiers_btn.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(15, 219)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 21)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Client :"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label15.Location = New System.Drawing.Point(13, 52)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 17)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = "Remise :"
        '
        'Remise_dbl
        '
        Me.Remise_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Remise_dbl.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.Remise_dbl.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Remise_dbl.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.Remise_dbl.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Remise_dbl.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Remise_dbl.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Remise_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Remise_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Remise_dbl.BackgroundStyle.PaddingRight = 10
        Me.Remise_dbl.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        '
        '
        Me.Remise_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Remise_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Remise_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Remise_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Remise_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Remise_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        '
        '
        '
        Me.Remise_dbl.ButtonFreeText.Tooltip = ""
        Me.Remise_dbl.Colors.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Remise_dbl.Colors.HighlightText = System.Drawing.Color.Red
        Me.Remise_dbl.FocusHighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Remise_dbl.FocusHighlightEnabled = True
        Me.Remise_dbl.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remise_dbl.ForeColor = System.Drawing.Color.Black
        Me.Remise_dbl.Increment = 1.0R
        Me.Remise_dbl.IsInputReadOnly = True
        Me.Remise_dbl.Location = New System.Drawing.Point(12, 71)
        Me.Remise_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Remise_dbl.Name = "Remise_dbl"
        Me.Remise_dbl.Size = New System.Drawing.Size(203, 27)
        Me.Remise_dbl.TabIndex = 27
        Me.Remise_dbl.TabStop = False
        '
        'id_tiers_lbl
        '
        Me.id_tiers_lbl.AutoSize = True
        Me.id_tiers_lbl.BackColor = System.Drawing.Color.Transparent
        Me.id_tiers_lbl.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.id_tiers_lbl.ForeColor = System.Drawing.Color.White
        Me.id_tiers_lbl.Location = New System.Drawing.Point(152, 220)
        Me.id_tiers_lbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.id_tiers_lbl.Name = "id_tiers_lbl"
        Me.id_tiers_lbl.Size = New System.Drawing.Size(40, 22)
        Me.id_tiers_lbl.TabIndex = 27
        Me.id_tiers_lbl.Text = "-----"
        Me.id_tiers_lbl.Visible = False
        '
        'Client_lbl
        '
        Me.Client_lbl.BackColor = System.Drawing.Color.White
        Me.Client_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Client_lbl.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Client_lbl.ForeColor = System.Drawing.Color.Black
        Me.Client_lbl.Location = New System.Drawing.Point(12, 244)
        Me.Client_lbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Client_lbl.Name = "Client_lbl"
        Me.Client_lbl.Size = New System.Drawing.Size(203, 63)
        Me.Client_lbl.TabIndex = 26
        Me.Client_lbl.Text = "-----"
        '
        'Nb_Articles_dbl
        '
        Me.Nb_Articles_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Nb_Articles_dbl.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.Nb_Articles_dbl.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Nb_Articles_dbl.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.Nb_Articles_dbl.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Nb_Articles_dbl.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Nb_Articles_dbl.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Nb_Articles_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Nb_Articles_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Nb_Articles_dbl.BackgroundStyle.PaddingRight = 10
        Me.Nb_Articles_dbl.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        '
        '
        Me.Nb_Articles_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Nb_Articles_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Nb_Articles_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Nb_Articles_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Nb_Articles_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Nb_Articles_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        '
        '
        '
        Me.Nb_Articles_dbl.ButtonFreeText.Tooltip = ""
        Me.Nb_Articles_dbl.Colors.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Nb_Articles_dbl.Colors.HighlightText = System.Drawing.Color.Red
        Me.Nb_Articles_dbl.DisplayFormat = "N0"
        Me.Nb_Articles_dbl.FocusHighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Nb_Articles_dbl.FocusHighlightEnabled = True
        Me.Nb_Articles_dbl.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nb_Articles_dbl.ForeColor = System.Drawing.Color.Black
        Me.Nb_Articles_dbl.Increment = 1.0R
        Me.Nb_Articles_dbl.IsInputReadOnly = True
        Me.Nb_Articles_dbl.Location = New System.Drawing.Point(12, 170)
        Me.Nb_Articles_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Nb_Articles_dbl.Name = "Nb_Articles_dbl"
        Me.Nb_Articles_dbl.Size = New System.Drawing.Size(203, 27)
        Me.Nb_Articles_dbl.TabIndex = 29
        Me.Nb_Articles_dbl.TabStop = False
        Me.Nb_Articles_dbl.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label14.Location = New System.Drawing.Point(13, 100)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 17)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Nb Lignes :"
        '
        'Solde_lbl
        '
        Me.Solde_lbl.AutoSize = True
        Me.Solde_lbl.BackColor = System.Drawing.Color.Transparent
        Me.Solde_lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Solde_lbl.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Solde_lbl.Location = New System.Drawing.Point(13, 310)
        Me.Solde_lbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Solde_lbl.Name = "Solde_lbl"
        Me.Solde_lbl.Size = New System.Drawing.Size(50, 17)
        Me.Solde_lbl.TabIndex = 25
        Me.Solde_lbl.Text = "Solde :"
        '
        'total_av_remise_dbl
        '
        Me.total_av_remise_dbl.AllowEmptyState = False
        '
        '
        '
        Me.total_av_remise_dbl.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.total_av_remise_dbl.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.total_av_remise_dbl.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.total_av_remise_dbl.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.total_av_remise_dbl.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.total_av_remise_dbl.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.total_av_remise_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.total_av_remise_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.total_av_remise_dbl.BackgroundStyle.PaddingRight = 10
        Me.total_av_remise_dbl.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        '
        '
        Me.total_av_remise_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.total_av_remise_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.total_av_remise_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.total_av_remise_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.total_av_remise_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.total_av_remise_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        '
        '
        '
        Me.total_av_remise_dbl.ButtonFreeText.Tooltip = ""
        Me.total_av_remise_dbl.Colors.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.total_av_remise_dbl.Colors.HighlightText = System.Drawing.Color.Red
        Me.total_av_remise_dbl.FocusHighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.total_av_remise_dbl.FocusHighlightEnabled = True
        Me.total_av_remise_dbl.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total_av_remise_dbl.ForeColor = System.Drawing.Color.Black
        Me.total_av_remise_dbl.Increment = 1.0R
        Me.total_av_remise_dbl.IsInputReadOnly = True
        Me.total_av_remise_dbl.Location = New System.Drawing.Point(12, 21)
        Me.total_av_remise_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.total_av_remise_dbl.Name = "total_av_remise_dbl"
        Me.total_av_remise_dbl.Size = New System.Drawing.Size(203, 27)
        Me.total_av_remise_dbl.TabIndex = 26
        Me.total_av_remise_dbl.TabStop = False
        '
        'Nb_Ligne_dbl
        '
        Me.Nb_Ligne_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Nb_Ligne_dbl.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.Nb_Ligne_dbl.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Nb_Ligne_dbl.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.Nb_Ligne_dbl.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Nb_Ligne_dbl.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Nb_Ligne_dbl.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Nb_Ligne_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Nb_Ligne_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Nb_Ligne_dbl.BackgroundStyle.PaddingRight = 10
        Me.Nb_Ligne_dbl.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        '
        '
        Me.Nb_Ligne_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Nb_Ligne_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Nb_Ligne_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Nb_Ligne_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Nb_Ligne_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Nb_Ligne_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        '
        '
        '
        Me.Nb_Ligne_dbl.ButtonFreeText.Tooltip = ""
        Me.Nb_Ligne_dbl.Colors.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Nb_Ligne_dbl.Colors.HighlightText = System.Drawing.Color.Red
        Me.Nb_Ligne_dbl.DisplayFormat = "N0"
        Me.Nb_Ligne_dbl.FocusHighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Nb_Ligne_dbl.FocusHighlightEnabled = True
        Me.Nb_Ligne_dbl.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nb_Ligne_dbl.ForeColor = System.Drawing.Color.Black
        Me.Nb_Ligne_dbl.Increment = 1.0R
        Me.Nb_Ligne_dbl.IsInputReadOnly = True
        Me.Nb_Ligne_dbl.Location = New System.Drawing.Point(12, 119)
        Me.Nb_Ligne_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Nb_Ligne_dbl.Name = "Nb_Ligne_dbl"
        Me.Nb_Ligne_dbl.Size = New System.Drawing.Size(203, 27)
        Me.Nb_Ligne_dbl.TabIndex = 28
        Me.Nb_Ligne_dbl.TabStop = False
        '
        'tiers_Solde_DBL
        '
        Me.tiers_Solde_DBL.AllowEmptyState = False
        '
        '
        '
        Me.tiers_Solde_DBL.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tiers_Solde_DBL.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.tiers_Solde_DBL.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.tiers_Solde_DBL.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.tiers_Solde_DBL.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.tiers_Solde_DBL.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.tiers_Solde_DBL.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tiers_Solde_DBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tiers_Solde_DBL.BackgroundStyle.PaddingRight = 10
        Me.tiers_Solde_DBL.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        '
        '
        Me.tiers_Solde_DBL.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.tiers_Solde_DBL.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.tiers_Solde_DBL.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.tiers_Solde_DBL.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.tiers_Solde_DBL.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.tiers_Solde_DBL.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        '
        '
        '
        Me.tiers_Solde_DBL.ButtonFreeText.Tooltip = ""
        Me.tiers_Solde_DBL.Colors.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tiers_Solde_DBL.Colors.HighlightText = System.Drawing.Color.Red
        Me.tiers_Solde_DBL.FocusHighlightColor = System.Drawing.Color.White
        Me.tiers_Solde_DBL.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tiers_Solde_DBL.ForeColor = System.Drawing.Color.Black
        Me.tiers_Solde_DBL.Increment = 1.0R
        Me.tiers_Solde_DBL.IsInputReadOnly = True
        Me.tiers_Solde_DBL.Location = New System.Drawing.Point(12, 331)
        Me.tiers_Solde_DBL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tiers_Solde_DBL.Name = "tiers_Solde_DBL"
        Me.tiers_Solde_DBL.Size = New System.Drawing.Size(203, 27)
        Me.tiers_Solde_DBL.TabIndex = 30
        Me.tiers_Solde_DBL.TabStop = False
        '
        'DateHeureTimer
        '
        Me.DateHeureTimer.Enabled = True
        Me.DateHeureTimer.Interval = 1000
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Panel5.Controls.Add(Me.Panel1)
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.Panel5.Size = New System.Drawing.Size(1371, 28)
        Me.Panel5.TabIndex = 19
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Heure_lbl)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Date_lbl)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Num_effet_lbl)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 6)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(7, 0, 0, 0)
        Me.Panel1.Size = New System.Drawing.Size(659, 22)
        Me.Panel1.TabIndex = 28
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(230, 0)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 17)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Heure:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(68, 0)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 17)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Date:"
        '
        'Num_effet_lbl
        '
        Me.Num_effet_lbl.AutoSize = True
        Me.Num_effet_lbl.Dock = System.Windows.Forms.DockStyle.Left
        Me.Num_effet_lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_effet_lbl.ForeColor = System.Drawing.Color.White
        Me.Num_effet_lbl.Location = New System.Drawing.Point(40, 0)
        Me.Num_effet_lbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Num_effet_lbl.Name = "Num_effet_lbl"
        Me.Num_effet_lbl.Size = New System.Drawing.Size(28, 17)
        Me.Num_effet_lbl.TabIndex = 24
        Me.Num_effet_lbl.Text = "----"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(7, 0)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 17)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "N° :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(1102, 6)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(269, 18)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "NORTHWIND RETAIL SYSTEMS"
        '
        'BAR_pnl
        '
        Me.BAR_pnl.BackColor = System.Drawing.Color.Lavender
        Me.BAR_pnl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BAR_pnl.Controls.Add(Me.DernierPrix_lbl)
        Me.BAR_pnl.Controls.Add(Me.Label21)
        Me.BAR_pnl.Controls.Add(Me.Qte_Input)
        Me.BAR_pnl.Controls.Add(Me.Label11)
        Me.BAR_pnl.Controls.Add(Me.Piece_dbl)
        Me.BAR_pnl.Controls.Add(Me.Label22)
        Me.BAR_pnl.Controls.Add(Me.Carton_dbl)
        Me.BAR_pnl.Controls.Add(Me.Label23)
        Me.BAR_pnl.Controls.Add(Me.Palette_dbl)
        Me.BAR_pnl.Controls.Add(Me.Label20)
        Me.BAR_pnl.Controls.Add(Me.Prix_Input)
        Me.BAR_pnl.Controls.Add(Me.Label2)
        Me.BAR_pnl.Controls.Add(Me.Remise_Input)
        Me.BAR_pnl.Dock = System.Windows.Forms.DockStyle.Top
        Me.BAR_pnl.Location = New System.Drawing.Point(0, 28)
        Me.BAR_pnl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BAR_pnl.Name = "BAR_pnl"
        Me.BAR_pnl.Padding = New System.Windows.Forms.Padding(0, 4, 7, 6)
        Me.BAR_pnl.Size = New System.Drawing.Size(1371, 40)
        Me.BAR_pnl.TabIndex = 21
        '
        'DernierPrix_lbl
        '
        Me.DernierPrix_lbl.AutoSize = True
        Me.DernierPrix_lbl.BackColor = System.Drawing.Color.Transparent
        Me.DernierPrix_lbl.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DernierPrix_lbl.ForeColor = System.Drawing.Color.DimGray
        Me.DernierPrix_lbl.Location = New System.Drawing.Point(12, 6)
        Me.DernierPrix_lbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DernierPrix_lbl.Name = "DernierPrix_lbl"
        Me.DernierPrix_lbl.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.DernierPrix_lbl.Size = New System.Drawing.Size(100, 27)
        Me.DernierPrix_lbl.TabIndex = 26
        Me.DernierPrix_lbl.Text = "Dernier prix:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label11.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.Location = New System.Drawing.Point(236, 4)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.Label11.Size = New System.Drawing.Size(60, 27)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "Pièces:"
        '
        'Piece_dbl
        '
        Me.Piece_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Piece_dbl.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.Piece_dbl.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.Piece_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Piece_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Piece_dbl.BackgroundStyle.PaddingRight = 10
        Me.Piece_dbl.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        '
        '
        '
        Me.Piece_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Piece_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Piece_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Piece_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Piece_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Piece_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        '
        '
        '
        Me.Piece_dbl.ButtonFreeText.Tooltip = ""
        Me.Piece_dbl.Colors.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Piece_dbl.Colors.HighlightText = System.Drawing.Color.Red
        Me.Piece_dbl.Dock = System.Windows.Forms.DockStyle.Right
        Me.Piece_dbl.FocusHighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Piece_dbl.FocusHighlightEnabled = True
        Me.Piece_dbl.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Piece_dbl.ForeColor = System.Drawing.Color.Black
        Me.Piece_dbl.Increment = 1.0R
        Me.Piece_dbl.Location = New System.Drawing.Point(296, 4)
        Me.Piece_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Piece_dbl.Name = "Piece_dbl"
        Me.Piece_dbl.Size = New System.Drawing.Size(152, 30)
        Me.Piece_dbl.TabIndex = 27
        Me.Piece_dbl.TabStop = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigurerLesColonnesToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(234, 28)
        '
        'ConfigurerLesColonnesToolStripMenuItem
        '
        Me.ConfigurerLesColonnesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListeDesArticlesVendusToolStripMenuItem})
        Me.ConfigurerLesColonnesToolStripMenuItem.Name = "ConfigurerLesColonnesToolStripMenuItem"
        Me.ConfigurerLesColonnesToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.ConfigurerLesColonnesToolStripMenuItem.Text = "Configurer les colonnes"
        '
        'ListeDesArticlesVendusToolStripMenuItem
        '
        Me.ListeDesArticlesVendusToolStripMenuItem.Name = "ListeDesArticlesVendusToolStripMenuItem"
        Me.ListeDesArticlesVendusToolStripMenuItem.Size = New System.Drawing.Size(250, 26)
        Me.ListeDesArticlesVendusToolStripMenuItem.Text = "Liste des articles vendus"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Panel3.Location = New System.Drawing.Point(0, 80)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(7, 6, 0, 0)
        Me.Panel3.Size = New System.Drawing.Size(1823, 6)
        Me.Panel3.TabIndex = 22
        '
        'Timer1
        '
        Me.Timer1.Interval = 300
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Lavender
        Me.Panel11.Controls.Add(Me.SearchListeArticle_Grid)
        Me.Panel11.Controls.Add(Me.FAV_pnl)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel11.Location = New System.Drawing.Point(0, 544)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Padding = New System.Windows.Forms.Padding(13, 6, 7, 6)
        Me.Panel11.Size = New System.Drawing.Size(879, 373)
        Me.Panel11.TabIndex = 23
        '
        'FAV_pnl
        '
        Me.FAV_pnl.BackColor = System.Drawing.Color.GhostWhite
        Me.FAV_pnl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FAV_pnl.Controls.Add(Me.PROD_BTN_14_btn)
        Me.FAV_pnl.Controls.Add(Me.PROD_BTN_18_btn)
        Me.FAV_pnl.Controls.Add(Me.PROD_BTN_12_btn)
        Me.FAV_pnl.Controls.Add(Me.PROD_BTN_16_btn)
        Me.FAV_pnl.Controls.Add(Me.PROD_BTN_10_btn)
        Me.FAV_pnl.Controls.Add(Me.PROD_BTN_13_btn)
        Me.FAV_pnl.Controls.Add(Me.PROD_BTN_6_btn)
        Me.FAV_pnl.Controls.Add(Me.PROD_BTN_4_btn)
        Me.FAV_pnl.Controls.Add(Me.PROD_BTN_17_btn)
        Me.FAV_pnl.Controls.Add(Me.PROD_BTN_11_btn)
        Me.FAV_pnl.Controls.Add(Me.FAV_6_btn)
        Me.FAV_pnl.Controls.Add(Me.PROD_BTN_5_btn)
        Me.FAV_pnl.Controls.Add(Me.PROD_BTN_15_btn)
        Me.FAV_pnl.Controls.Add(Me.PROD_BTN_9_btn)
        Me.FAV_pnl.Controls.Add(Me.FAV_4_btn)
        Me.FAV_pnl.Controls.Add(Me.PROD_BTN_3_btn)
        Me.FAV_pnl.Controls.Add(Me.PROD_BTN_8_btn)
        Me.FAV_pnl.Controls.Add(Me.FAV_5_btn)
        Me.FAV_pnl.Controls.Add(Me.PROD_BTN_2_btn)
        Me.FAV_pnl.Controls.Add(Me.PROD_BTN_7_btn)
        Me.FAV_pnl.Controls.Add(Me.FAV_3_btn)
        Me.FAV_pnl.Controls.Add(Me.PROD_BTN_1_btn)
        Me.FAV_pnl.Controls.Add(Me.FAV_2_btn)
        Me.FAV_pnl.Controls.Add(Me.FAV_1_btn)
        Me.FAV_pnl.Location = New System.Drawing.Point(13, 6)
        Me.FAV_pnl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FAV_pnl.Name = "FAV_pnl"
        Me.FAV_pnl.Size = New System.Drawing.Size(1182, 360)
        Me.FAV_pnl.TabIndex = 3
        Me.FAV_pnl.Visible = False
        '
        'PROD_BTN_14_btn
        '
        Me.PROD_BTN_14_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PROD_BTN_14_btn.Appearance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_BTN_14_btn.Appearance.Options.UseFont = True
        Me.PROD_BTN_14_btn.Location = New System.Drawing.Point(193, 262)
        Me.PROD_BTN_14_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.PROD_BTN_14_btn.Name = "PROD_BTN_14_btn"
        Me.PROD_BTN_14_btn.Size = New System.Drawing.Size(176, 74)
        Me.PROD_BTN_14_btn.TabIndex = 15
        '
        'PROD_BTN_18_btn
        '
        Me.PROD_BTN_18_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PROD_BTN_18_btn.Appearance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_BTN_18_btn.Appearance.Options.UseFont = True
        Me.PROD_BTN_18_btn.Location = New System.Drawing.Point(923, 262)
        Me.PROD_BTN_18_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.PROD_BTN_18_btn.Name = "PROD_BTN_18_btn"
        Me.PROD_BTN_18_btn.Size = New System.Drawing.Size(176, 74)
        Me.PROD_BTN_18_btn.TabIndex = 15
        '
        'PROD_BTN_12_btn
        '
        Me.PROD_BTN_12_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PROD_BTN_12_btn.Appearance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_BTN_12_btn.Appearance.Options.UseFont = True
        Me.PROD_BTN_12_btn.Location = New System.Drawing.Point(923, 182)
        Me.PROD_BTN_12_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.PROD_BTN_12_btn.Name = "PROD_BTN_12_btn"
        Me.PROD_BTN_12_btn.Size = New System.Drawing.Size(176, 74)
        Me.PROD_BTN_12_btn.TabIndex = 15
        '
        'PROD_BTN_16_btn
        '
        Me.PROD_BTN_16_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PROD_BTN_16_btn.Appearance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_BTN_16_btn.Appearance.Options.UseFont = True
        Me.PROD_BTN_16_btn.Location = New System.Drawing.Point(557, 262)
        Me.PROD_BTN_16_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.PROD_BTN_16_btn.Name = "PROD_BTN_16_btn"
        Me.PROD_BTN_16_btn.Size = New System.Drawing.Size(176, 74)
        Me.PROD_BTN_16_btn.TabIndex = 15
        '
        'PROD_BTN_10_btn
        '
        Me.PROD_BTN_10_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PROD_BTN_10_btn.Appearance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_BTN_10_btn.Appearance.Options.UseFont = True
        Me.PROD_BTN_10_btn.Location = New System.Drawing.Point(557, 182)
        Me.PROD_BTN_10_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.PROD_BTN_10_btn.Name = "PROD_BTN_10_btn"
        Me.PROD_BTN_10_btn.Size = New System.Drawing.Size(176, 74)
        Me.PROD_BTN_10_btn.TabIndex = 15
        '
        'PROD_BTN_13_btn
        '
        Me.PROD_BTN_13_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PROD_BTN_13_btn.Appearance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_BTN_13_btn.Appearance.Options.UseFont = True
        Me.PROD_BTN_13_btn.Location = New System.Drawing.Point(12, 262)
        Me.PROD_BTN_13_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.PROD_BTN_13_btn.Name = "PROD_BTN_13_btn"
        Me.PROD_BTN_13_btn.Size = New System.Drawing.Size(176, 74)
        Me.PROD_BTN_13_btn.TabIndex = 15
        '
        'PROD_BTN_6_btn
        '
        Me.PROD_BTN_6_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PROD_BTN_6_btn.Appearance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_BTN_6_btn.Appearance.Options.UseFont = True
        Me.PROD_BTN_6_btn.Location = New System.Drawing.Point(923, 103)
        Me.PROD_BTN_6_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.PROD_BTN_6_btn.Name = "PROD_BTN_6_btn"
        Me.PROD_BTN_6_btn.Size = New System.Drawing.Size(176, 74)
        Me.PROD_BTN_6_btn.TabIndex = 15
        '
        'PROD_BTN_4_btn
        '
        Me.PROD_BTN_4_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PROD_BTN_4_btn.Appearance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_BTN_4_btn.Appearance.Options.UseFont = True
        Me.PROD_BTN_4_btn.Location = New System.Drawing.Point(557, 103)
        Me.PROD_BTN_4_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.PROD_BTN_4_btn.Name = "PROD_BTN_4_btn"
        Me.PROD_BTN_4_btn.Size = New System.Drawing.Size(176, 74)
        Me.PROD_BTN_4_btn.TabIndex = 15
        '
        'PROD_BTN_17_btn
        '
        Me.PROD_BTN_17_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PROD_BTN_17_btn.Appearance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_BTN_17_btn.Appearance.Options.UseFont = True
        Me.PROD_BTN_17_btn.Location = New System.Drawing.Point(740, 262)
        Me.PROD_BTN_17_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.PROD_BTN_17_btn.Name = "PROD_BTN_17_btn"
        Me.PROD_BTN_17_btn.Size = New System.Drawing.Size(176, 74)
        Me.PROD_BTN_17_btn.TabIndex = 15
        '
        'PROD_BTN_11_btn
        '
        Me.PROD_BTN_11_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PROD_BTN_11_btn.Appearance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_BTN_11_btn.Appearance.Options.UseFont = True
        Me.PROD_BTN_11_btn.Location = New System.Drawing.Point(740, 182)
        Me.PROD_BTN_11_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.PROD_BTN_11_btn.Name = "PROD_BTN_11_btn"
        Me.PROD_BTN_11_btn.Size = New System.Drawing.Size(176, 74)
        Me.PROD_BTN_11_btn.TabIndex = 15
        '
        'FAV_6_btn
        '
        Me.FAV_6_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.FAV_6_btn.Appearance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FAV_6_btn.Appearance.Options.UseFont = True
        Me.FAV_6_btn.Location = New System.Drawing.Point(923, 12)
        Me.FAV_6_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.FAV_6_btn.Name = "FAV_6_btn"
        Me.FAV_6_btn.Size = New System.Drawing.Size(176, 74)
        Me.FAV_6_btn.TabIndex = 15
        '
        'PROD_BTN_5_btn
        '
        Me.PROD_BTN_5_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PROD_BTN_5_btn.Appearance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_BTN_5_btn.Appearance.Options.UseFont = True
        Me.PROD_BTN_5_btn.Location = New System.Drawing.Point(740, 103)
        Me.PROD_BTN_5_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.PROD_BTN_5_btn.Name = "PROD_BTN_5_btn"
        Me.PROD_BTN_5_btn.Size = New System.Drawing.Size(176, 74)
        Me.PROD_BTN_5_btn.TabIndex = 15
        '
        'PROD_BTN_15_btn
        '
        Me.PROD_BTN_15_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PROD_BTN_15_btn.Appearance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_BTN_15_btn.Appearance.Options.UseFont = True
        Me.PROD_BTN_15_btn.Location = New System.Drawing.Point(375, 262)
        Me.PROD_BTN_15_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.PROD_BTN_15_btn.Name = "PROD_BTN_15_btn"
        Me.PROD_BTN_15_btn.Size = New System.Drawing.Size(176, 74)
        Me.PROD_BTN_15_btn.TabIndex = 15
        '
        'PROD_BTN_9_btn
        '
        Me.PROD_BTN_9_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PROD_BTN_9_btn.Appearance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_BTN_9_btn.Appearance.Options.UseFont = True
        Me.PROD_BTN_9_btn.Location = New System.Drawing.Point(375, 182)
        Me.PROD_BTN_9_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.PROD_BTN_9_btn.Name = "PROD_BTN_9_btn"
        Me.PROD_BTN_9_btn.Size = New System.Drawing.Size(176, 74)
        Me.PROD_BTN_9_btn.TabIndex = 15
        '
        'FAV_4_btn
        '
        Me.FAV_4_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.FAV_4_btn.Appearance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FAV_4_btn.Appearance.Options.UseFont = True
        Me.FAV_4_btn.Location = New System.Drawing.Point(557, 12)
        Me.FAV_4_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.FAV_4_btn.Name = "FAV_4_btn"
        Me.FAV_4_btn.Size = New System.Drawing.Size(176, 74)
        Me.FAV_4_btn.TabIndex = 15
        '
        'PROD_BTN_3_btn
        '
        Me.PROD_BTN_3_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PROD_BTN_3_btn.Appearance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_BTN_3_btn.Appearance.Options.UseFont = True
        Me.PROD_BTN_3_btn.Location = New System.Drawing.Point(375, 103)
        Me.PROD_BTN_3_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.PROD_BTN_3_btn.Name = "PROD_BTN_3_btn"
        Me.PROD_BTN_3_btn.Size = New System.Drawing.Size(176, 74)
        Me.PROD_BTN_3_btn.TabIndex = 15
        '
        'PROD_BTN_8_btn
        '
        Me.PROD_BTN_8_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PROD_BTN_8_btn.Appearance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_BTN_8_btn.Appearance.Options.UseFont = True
        Me.PROD_BTN_8_btn.Location = New System.Drawing.Point(193, 182)
        Me.PROD_BTN_8_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.PROD_BTN_8_btn.Name = "PROD_BTN_8_btn"
        Me.PROD_BTN_8_btn.Size = New System.Drawing.Size(176, 74)
        Me.PROD_BTN_8_btn.TabIndex = 15
        '
        'FAV_5_btn
        '
        Me.FAV_5_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.FAV_5_btn.Appearance.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FAV_5_btn.Appearance.Options.UseFont = True
        Me.FAV_5_btn.Location = New System.Drawing.Point(740, 12)
        Me.FAV_5_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.FAV_5_btn.Name = "FAV_5_btn"
        Me.FAV_5_btn.Size = New System.Drawing.Size(176, 74)
        Me.FAV_5_btn.TabIndex = 15
        '
        'PROD_BTN_2_btn
        '
        Me.PROD_BTN_2_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PROD_BTN_2_btn.Appearance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_BTN_2_btn.Appearance.Options.UseFont = True
        Me.PROD_BTN_2_btn.Location = New System.Drawing.Point(193, 103)
        Me.PROD_BTN_2_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.PROD_BTN_2_btn.Name = "PROD_BTN_2_btn"
        Me.PROD_BTN_2_btn.Size = New System.Drawing.Size(176, 74)
        Me.PROD_BTN_2_btn.TabIndex = 15
        '
        'PROD_BTN_7_btn
        '
        Me.PROD_BTN_7_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PROD_BTN_7_btn.Appearance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_BTN_7_btn.Appearance.Options.UseFont = True
        Me.PROD_BTN_7_btn.Location = New System.Drawing.Point(12, 182)
        Me.PROD_BTN_7_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.PROD_BTN_7_btn.Name = "PROD_BTN_7_btn"
        Me.PROD_BTN_7_btn.Size = New System.Drawing.Size(176, 74)
        Me.PROD_BTN_7_btn.TabIndex = 15
        '
        'FAV_3_btn
        '
        Me.FAV_3_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.FAV_3_btn.Appearance.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FAV_3_btn.Appearance.Options.UseFont = True
        Me.FAV_3_btn.Location = New System.Drawing.Point(375, 12)
        Me.FAV_3_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.FAV_3_btn.Name = "FAV_3_btn"
        Me.FAV_3_btn.Size = New System.Drawing.Size(176, 74)
        Me.FAV_3_btn.TabIndex = 15
        '
        'PROD_BTN_1_btn
        '
        Me.PROD_BTN_1_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PROD_BTN_1_btn.Appearance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_BTN_1_btn.Appearance.Options.UseFont = True
        Me.PROD_BTN_1_btn.Location = New System.Drawing.Point(12, 103)
        Me.PROD_BTN_1_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.PROD_BTN_1_btn.Name = "PROD_BTN_1_btn"
        Me.PROD_BTN_1_btn.Size = New System.Drawing.Size(176, 74)
        Me.PROD_BTN_1_btn.TabIndex = 15
        Me.PROD_BTN_1_btn.Tag = "500"
        '
        'FAV_2_btn
        '
        Me.FAV_2_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.FAV_2_btn.Appearance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FAV_2_btn.Appearance.Options.UseFont = True
        Me.FAV_2_btn.Location = New System.Drawing.Point(193, 12)
        Me.FAV_2_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.FAV_2_btn.Name = "FAV_2_btn"
        Me.FAV_2_btn.Size = New System.Drawing.Size(176, 74)
        Me.FAV_2_btn.TabIndex = 15
        '
        'FAV_1_btn
        '
        Me.FAV_1_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.FAV_1_btn.Appearance.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FAV_1_btn.Appearance.Options.UseFont = True
        Me.FAV_1_btn.Location = New System.Drawing.Point(12, 12)
        Me.FAV_1_btn.Margin = New System.Windows.Forms.Padding(13, 4, 4, 4)
        Me.FAV_1_btn.Name = "FAV_1_btn"
        Me.FAV_1_btn.Size = New System.Drawing.Size(176, 74)
        Me.FAV_1_btn.TabIndex = 15
        '
        'ComptoirForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1371, 922)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.BAR_pnl)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.RubriqueLigneArticel_Menu)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.RubriqueLigneArticel_Menu
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "ComptoirForm"
        Me.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.Text = "DRADETO-TPV"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.RubriqueLigneArticel_Menu.ResumeLayout(False)
        Me.RubriqueLigneArticel_Menu.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.SousTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.TotalTVA_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Total_ttc_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Prix_Input, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Remise_Input, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Palette_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qte_Input, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Carton_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchListeArticle_Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.LigneArticles_Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TVA_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.Remise_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nb_Articles_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.total_av_remise_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nb_Ligne_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tiers_Solde_DBL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.BAR_pnl.ResumeLayout(False)
        Me.BAR_pnl.PerformLayout()
        CType(Me.Piece_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.FAV_pnl.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
