Partial Class POSFormbis
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(POSFormbis))
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RubriqueLigneArticel_Menu = New System.Windows.Forms.MenuStrip()
        Me.ParamètresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VendeurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnnulerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Observation_txt = New System.Windows.Forms.TextBox()
        Me.Clients_pnl = New System.Windows.Forms.Panel()
        Me.Remise_dbl = New DevComponents.Editors.DoubleInput()
        Me.echange_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.LigneArticles_Grid = New System.Windows.Forms.DataGridView()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Coulisage_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Retour_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Designation_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Nb_Ligne_lbl = New System.Windows.Forms.Label()
        Me.Recherche_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DeleteLigen_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.UpLigne_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.DownLine_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Quantite_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Ebcaisser_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Preview_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenCashdrawer_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.TotalTVA_dbl = New DevComponents.Editors.DoubleInput()
        Me.Prix_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Total_ttc_dbl = New DevComponents.Editors.DoubleInput()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Remise_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Solde_lbl = New System.Windows.Forms.Label()
        Me.Vider_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ListeClients_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.BonenAttente_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.tiers_Solde_DBL = New DevComponents.Editors.DoubleInput()
        Me.NewProduct_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.ModePrix_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Num_effet_lbl = New System.Windows.Forms.Label()
        Me.Heure_lbl = New System.Windows.Forms.Label()
        Me.id_tiers_lbl = New System.Windows.Forms.Label()
        Me.Date_lbl = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Client_lbl = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.total_av_remise_dbl = New DevComponents.Editors.DoubleInput()
        Me.DateHeureTimer = New System.Windows.Forms.Timer()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip()
        Me.ConfigurerLesColonnesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListeDesArticlesVendusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PosButt1 = New Pos_Butt.PosButt()
        Me.FavContextMenuStrip = New System.Windows.Forms.ContextMenuStrip()
        Me.LierÀUnProduitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PosButt2 = New Pos_Butt.PosButt()
        Me.PosButt3 = New Pos_Butt.PosButt()
        Me.PosButt4 = New Pos_Butt.PosButt()
        Me.PosButt5 = New Pos_Butt.PosButt()
        Me.PosButt6 = New Pos_Butt.PosButt()
        Me.PosButt7 = New Pos_Butt.PosButt()
        Me.PosButt8 = New Pos_Butt.PosButt()
        Me.PosButt9 = New Pos_Butt.PosButt()
        Me.PosButt10 = New Pos_Butt.PosButt()
        Me.PosButt11 = New Pos_Butt.PosButt()
        Me.PosButt12 = New Pos_Butt.PosButt()
        Me.PosButt13 = New Pos_Butt.PosButt()
        Me.PosButt14 = New Pos_Butt.PosButt()
        Me.PosButt15 = New Pos_Butt.PosButt()
        Me.PosButt16 = New Pos_Butt.PosButt()
        Me.PosButt17 = New Pos_Butt.PosButt()
        Me.PosButt18 = New Pos_Butt.PosButt()
        Me.PosButt19 = New Pos_Butt.PosButt()
        Me.PosButt20 = New Pos_Butt.PosButt()
        Me.PosButt21 = New Pos_Butt.PosButt()
        Me.PosButt22 = New Pos_Butt.PosButt()
        Me.PosButt23 = New Pos_Butt.PosButt()
        Me.PosButt24 = New Pos_Butt.PosButt()
        Me.PosButt25 = New Pos_Butt.PosButt()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.FAV_1_btn = New System.Windows.Forms.Button()
        Me.FAV_2_btn = New System.Windows.Forms.Button()
        Me.FAV_3_btn = New System.Windows.Forms.Button()
        Me.FAV_4_btn = New System.Windows.Forms.Button()
        Me.FAV_5_btn = New System.Windows.Forms.Button()
        Me.FAV_6_btn = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Vendeur_name_lbl = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Favoris_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.EditProduct_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.ListeArticle_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.MettreAttente_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.POSTiquetListe_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.IdTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Qte_Input = New DevComponents.Editors.DoubleInput()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Prix_Input = New DevComponents.Editors.DoubleInput()
        Me.Exit_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.num = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stockTailleID = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DATEALERT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RubriqueLigneArticel_Menu.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Clients_pnl.SuspendLayout()
        CType(Me.Remise_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LigneArticles_Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.Panel14.SuspendLayout()
        CType(Me.TotalTVA_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Total_ttc_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.tiers_Solde_DBL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.total_av_remise_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.FavContextMenuStrip.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.Qte_Input, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Prix_Input, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RubriqueLigneArticel_Menu
        '
        Me.RubriqueLigneArticel_Menu.BackColor = System.Drawing.Color.White
        Me.RubriqueLigneArticel_Menu.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RubriqueLigneArticel_Menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ParamètresToolStripMenuItem, Me.VendeurToolStripMenuItem, Me.AnnulerToolStripMenuItem})
        Me.RubriqueLigneArticel_Menu.Location = New System.Drawing.Point(0, 803)
        Me.RubriqueLigneArticel_Menu.Name = "RubriqueLigneArticel_Menu"
        Me.RubriqueLigneArticel_Menu.Size = New System.Drawing.Size(1129, 24)
        Me.RubriqueLigneArticel_Menu.TabIndex = 0
        Me.RubriqueLigneArticel_Menu.Text = "MenuStrip1"
        Me.RubriqueLigneArticel_Menu.Visible = False
        '
        'ParamètresToolStripMenuItem
        '
        Me.ParamètresToolStripMenuItem.Name = "ParamètresToolStripMenuItem"
        Me.ParamètresToolStripMenuItem.Size = New System.Drawing.Size(78, 20)
        Me.ParamètresToolStripMenuItem.Text = "Paramètres"
        Me.ParamètresToolStripMenuItem.Visible = False
        '
        'VendeurToolStripMenuItem
        '
        Me.VendeurToolStripMenuItem.Name = "VendeurToolStripMenuItem"
        Me.VendeurToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.VendeurToolStripMenuItem.Text = "Vendeur"
        Me.VendeurToolStripMenuItem.Visible = False
        '
        'AnnulerToolStripMenuItem
        '
        Me.AnnulerToolStripMenuItem.Name = "AnnulerToolStripMenuItem"
        Me.AnnulerToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.AnnulerToolStripMenuItem.Text = "Annuler"
        Me.AnnulerToolStripMenuItem.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.Observation_txt)
        Me.Panel2.Controls.Add(Me.Clients_pnl)
        Me.Panel2.Controls.Add(Me.echange_btn)
        Me.Panel2.Controls.Add(Me.LigneArticles_Grid)
        Me.Panel2.Controls.Add(Me.Panel9)
        Me.Panel2.Controls.Add(Me.Panel14)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(2, 2, 2, 5)
        Me.Panel2.Size = New System.Drawing.Size(457, 827)
        Me.Panel2.TabIndex = 1
        '
        'Observation_txt
        '
        Me.Observation_txt.Location = New System.Drawing.Point(236, 248)
        Me.Observation_txt.Name = "Observation_txt"
        Me.Observation_txt.Size = New System.Drawing.Size(100, 20)
        Me.Observation_txt.TabIndex = 33
        Me.Observation_txt.Visible = False
        '
        'Clients_pnl
        '
        Me.Clients_pnl.BackColor = System.Drawing.Color.Transparent
        Me.Clients_pnl.Controls.Add(Me.Remise_dbl)
        Me.Clients_pnl.Location = New System.Drawing.Point(88, 305)
        Me.Clients_pnl.Name = "Clients_pnl"
        Me.Clients_pnl.Size = New System.Drawing.Size(248, 49)
        Me.Clients_pnl.TabIndex = 29
        Me.Clients_pnl.Visible = False
        '
        'Remise_dbl
        '
        Me.Remise_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Remise_dbl.BackgroundStyle.BackColor = System.Drawing.Color.White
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
        Me.Remise_dbl.ButtonFreeText.Tooltip = ""
        Me.Remise_dbl.Colors.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Remise_dbl.Colors.HighlightText = System.Drawing.Color.Red
        Me.Remise_dbl.DisabledBackColor = System.Drawing.Color.White
        Me.Remise_dbl.Enabled = False
        Me.Remise_dbl.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.None
        Me.Remise_dbl.FocusHighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Remise_dbl.FocusHighlightEnabled = True
        Me.Remise_dbl.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remise_dbl.ForeColor = System.Drawing.Color.Black
        Me.Remise_dbl.Increment = 1.0R
        Me.Remise_dbl.IsInputReadOnly = True
        Me.Remise_dbl.Location = New System.Drawing.Point(590, 24)
        Me.Remise_dbl.Name = "Remise_dbl"
        Me.Remise_dbl.Size = New System.Drawing.Size(125, 23)
        Me.Remise_dbl.TabIndex = 27
        Me.Remise_dbl.TabStop = False
        Me.Remise_dbl.Visible = False
        '
        'echange_btn
        '
        Me.echange_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.echange_btn.AllowFocus = False
        Me.echange_btn.Image = CType(resources.GetObject("echange_btn.Image"), System.Drawing.Image)
        Me.echange_btn.Location = New System.Drawing.Point(208, 461)
        Me.echange_btn.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.echange_btn.Name = "echange_btn"
        Me.echange_btn.Size = New System.Drawing.Size(40, 40)
        Me.echange_btn.TabIndex = 26
        Me.echange_btn.TabStop = False
        Me.echange_btn.ToolTip = "Supprimer la ligne séléctionnée"
        Me.echange_btn.Visible = False
        '
        'LigneArticles_Grid
        '
        Me.LigneArticles_Grid.AllowUserToAddRows = False
        Me.LigneArticles_Grid.AllowUserToDeleteRows = False
        Me.LigneArticles_Grid.BackgroundColor = System.Drawing.Color.White
        Me.LigneArticles_Grid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LigneArticles_Grid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.LigneArticles_Grid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LigneArticles_Grid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.LigneArticles_Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.num, Me.stockTailleID, Me.id_article, Me.CodeBarre, Me.reference, Me.designation, Me.quantite, Me.UNITE, Me.Poids, Me.CARTON, Me.Palette, Me.prix_u, Me.tva, Me.ris, Me.montant_ht, Me.benefice, Me.pourcentage_marge, Me.PMP, Me.U_Carton, Me.Cart_Palet, Me.U_Poids, Me.TTC, Me.MONTANT_TVA, Me.RIS_CHIFFRE, Me.preparer, Me.LOTID, Me.LOTCODE, Me.DATEPEREMP, Me.DATEALERT})
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.NullValue = Nothing
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LigneArticles_Grid.DefaultCellStyle = DataGridViewCellStyle21
        Me.LigneArticles_Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LigneArticles_Grid.EnableHeadersVisualStyles = False
        Me.LigneArticles_Grid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.LigneArticles_Grid.Location = New System.Drawing.Point(2, 69)
        Me.LigneArticles_Grid.MultiSelect = False
        Me.LigneArticles_Grid.Name = "LigneArticles_Grid"
        Me.LigneArticles_Grid.ReadOnly = True
        Me.LigneArticles_Grid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.Format = "N2"
        DataGridViewCellStyle22.NullValue = Nothing
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LigneArticles_Grid.RowHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.LigneArticles_Grid.RowHeadersVisible = False
        Me.LigneArticles_Grid.RowHeadersWidth = 5
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LigneArticles_Grid.RowsDefaultCellStyle = DataGridViewCellStyle23
        Me.LigneArticles_Grid.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LigneArticles_Grid.RowTemplate.Height = 30
        Me.LigneArticles_Grid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.LigneArticles_Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LigneArticles_Grid.Size = New System.Drawing.Size(453, 432)
        Me.LigneArticles_Grid.TabIndex = 2
        Me.LigneArticles_Grid.TabStop = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.Controls.Add(Me.Coulisage_btn)
        Me.Panel9.Controls.Add(Me.Retour_btn)
        Me.Panel9.Controls.Add(Me.Designation_btn)
        Me.Panel9.Controls.Add(Me.Nb_Ligne_lbl)
        Me.Panel9.Controls.Add(Me.Recherche_txt)
        Me.Panel9.Controls.Add(Me.DeleteLigen_btn)
        Me.Panel9.Controls.Add(Me.Label18)
        Me.Panel9.Controls.Add(Me.UpLigne_btn)
        Me.Panel9.Controls.Add(Me.DownLine_btn)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel9.Location = New System.Drawing.Point(2, 501)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Panel9.Size = New System.Drawing.Size(453, 79)
        Me.Panel9.TabIndex = 2
        '
        'Coulisage_btn
        '
        Me.Coulisage_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Coulisage_btn.AllowFocus = False
        Me.Coulisage_btn.Image = CType(resources.GetObject("Coulisage_btn.Image"), System.Drawing.Image)
        Me.Coulisage_btn.Location = New System.Drawing.Point(253, 6)
        Me.Coulisage_btn.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.Coulisage_btn.Name = "Coulisage_btn"
        Me.Coulisage_btn.Size = New System.Drawing.Size(40, 40)
        Me.Coulisage_btn.TabIndex = 28
        Me.Coulisage_btn.TabStop = False
        Me.Coulisage_btn.ToolTip = "Incrimenter la quantité selon le carton"
        '
        'Retour_btn
        '
        Me.Retour_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Retour_btn.AllowFocus = False
        Me.Retour_btn.Image = CType(resources.GetObject("Retour_btn.Image"), System.Drawing.Image)
        Me.Retour_btn.Location = New System.Drawing.Point(306, 6)
        Me.Retour_btn.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.Retour_btn.Name = "Retour_btn"
        Me.Retour_btn.Size = New System.Drawing.Size(40, 40)
        Me.Retour_btn.TabIndex = 27
        Me.Retour_btn.TabStop = False
        Me.Retour_btn.ToolTip = "Retourner un article"
        '
        'Designation_btn
        '
        Me.Designation_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Designation_btn.AllowFocus = False
        Me.Designation_btn.Image = CType(resources.GetObject("Designation_btn.Image"), System.Drawing.Image)
        Me.Designation_btn.Location = New System.Drawing.Point(402, 6)
        Me.Designation_btn.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Designation_btn.Name = "Designation_btn"
        Me.Designation_btn.Size = New System.Drawing.Size(40, 40)
        Me.Designation_btn.TabIndex = 17
        Me.Designation_btn.TabStop = False
        Me.Designation_btn.ToolTip = "Désignation"
        '
        'Nb_Ligne_lbl
        '
        Me.Nb_Ligne_lbl.AutoSize = True
        Me.Nb_Ligne_lbl.BackColor = System.Drawing.Color.Transparent
        Me.Nb_Ligne_lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nb_Ligne_lbl.ForeColor = System.Drawing.Color.DimGray
        Me.Nb_Ligne_lbl.Location = New System.Drawing.Point(111, 9)
        Me.Nb_Ligne_lbl.Name = "Nb_Ligne_lbl"
        Me.Nb_Ligne_lbl.Size = New System.Drawing.Size(60, 13)
        Me.Nb_Ligne_lbl.TabIndex = 25
        Me.Nb_Ligne_lbl.Text = "Nb Lignes :"
        '
        'Recherche_txt
        '
        Me.Recherche_txt.BackColor = System.Drawing.Color.WhiteSmoke
        '
        '
        '
        Me.Recherche_txt.Border.Class = "TextBoxBorder"
        Me.Recherche_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Recherche_txt.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Recherche_txt.ButtonCustom2.Tooltip = ""
        Me.Recherche_txt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Recherche_txt.Location = New System.Drawing.Point(4, 51)
        Me.Recherche_txt.Name = "Recherche_txt"
        Me.Recherche_txt.PreventEnterBeep = True
        Me.Recherche_txt.Size = New System.Drawing.Size(438, 22)
        Me.Recherche_txt.TabIndex = 1
        Me.Recherche_txt.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        Me.Recherche_txt.WatermarkColor = System.Drawing.Color.DarkGray
        Me.Recherche_txt.WatermarkText = "Article"
        '
        'DeleteLigen_btn
        '
        Me.DeleteLigen_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DeleteLigen_btn.AllowFocus = False
        Me.DeleteLigen_btn.Image = CType(resources.GetObject("DeleteLigen_btn.Image"), System.Drawing.Image)
        Me.DeleteLigen_btn.Location = New System.Drawing.Point(354, 6)
        Me.DeleteLigen_btn.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.DeleteLigen_btn.Name = "DeleteLigen_btn"
        Me.DeleteLigen_btn.Size = New System.Drawing.Size(40, 40)
        Me.DeleteLigen_btn.TabIndex = 13
        Me.DeleteLigen_btn.TabStop = False
        Me.DeleteLigen_btn.ToolTip = "Supprimer la ligne séléctionnée"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.Location = New System.Drawing.Point(111, 27)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 13)
        Me.Label18.TabIndex = 25
        Me.Label18.Text = "Nb articles :"
        '
        'UpLigne_btn
        '
        Me.UpLigne_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.UpLigne_btn.AllowFocus = False
        Me.UpLigne_btn.Image = CType(resources.GetObject("UpLigne_btn.Image"), System.Drawing.Image)
        Me.UpLigne_btn.Location = New System.Drawing.Point(17, 6)
        Me.UpLigne_btn.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.UpLigne_btn.Name = "UpLigne_btn"
        Me.UpLigne_btn.Size = New System.Drawing.Size(40, 40)
        Me.UpLigne_btn.TabIndex = 18
        Me.UpLigne_btn.TabStop = False
        '
        'DownLine_btn
        '
        Me.DownLine_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DownLine_btn.AllowFocus = False
        Me.DownLine_btn.Image = CType(resources.GetObject("DownLine_btn.Image"), System.Drawing.Image)
        Me.DownLine_btn.Location = New System.Drawing.Point(60, 6)
        Me.DownLine_btn.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.DownLine_btn.Name = "DownLine_btn"
        Me.DownLine_btn.Size = New System.Drawing.Size(40, 40)
        Me.DownLine_btn.TabIndex = 18
        Me.DownLine_btn.TabStop = False
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.White
        Me.Panel14.Controls.Add(Me.Label1)
        Me.Panel14.Controls.Add(Me.Quantite_btn)
        Me.Panel14.Controls.Add(Me.Ebcaisser_btn)
        Me.Panel14.Controls.Add(Me.Preview_btn)
        Me.Panel14.Controls.Add(Me.OpenCashdrawer_btn)
        Me.Panel14.Controls.Add(Me.TotalTVA_dbl)
        Me.Panel14.Controls.Add(Me.Prix_btn)
        Me.Panel14.Controls.Add(Me.Total_ttc_dbl)
        Me.Panel14.Controls.Add(Me.Label19)
        Me.Panel14.Controls.Add(Me.Remise_btn)
        Me.Panel14.Controls.Add(Me.Solde_lbl)
        Me.Panel14.Controls.Add(Me.Vider_btn)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel14.Location = New System.Drawing.Point(2, 580)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(453, 242)
        Me.Panel14.TabIndex = 31
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(14, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 14)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "TVA"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Quantite_btn
        '
        Me.Quantite_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Quantite_btn.AllowFocus = False
        Me.Quantite_btn.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.Quantite_btn.Location = New System.Drawing.Point(331, 80)
        Me.Quantite_btn.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Quantite_btn.Name = "Quantite_btn"
        Me.Quantite_btn.Size = New System.Drawing.Size(107, 78)
        Me.Quantite_btn.TabIndex = 16
        Me.Quantite_btn.TabStop = False
        Me.Quantite_btn.Text = "Qte " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F1)"
        '
        'Ebcaisser_btn
        '
        Me.Ebcaisser_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Ebcaisser_btn.AllowFocus = False
        Me.Ebcaisser_btn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Ebcaisser_btn.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ebcaisser_btn.Appearance.ForeColor = System.Drawing.Color.White
        Me.Ebcaisser_btn.Appearance.Options.UseBackColor = True
        Me.Ebcaisser_btn.Appearance.Options.UseFont = True
        Me.Ebcaisser_btn.Appearance.Options.UseForeColor = True
        Me.Ebcaisser_btn.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.Ebcaisser_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.Ebcaisser_btn.Location = New System.Drawing.Point(220, 161)
        Me.Ebcaisser_btn.Margin = New System.Windows.Forms.Padding(0)
        Me.Ebcaisser_btn.Name = "Ebcaisser_btn"
        Me.Ebcaisser_btn.Size = New System.Drawing.Size(218, 78)
        Me.Ebcaisser_btn.TabIndex = 6
        Me.Ebcaisser_btn.TabStop = False
        Me.Ebcaisser_btn.Text = "Régler" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F10"
        Me.Ebcaisser_btn.ToolTip = "Encaisser l'argent et clôturer la vente"
        '
        'Preview_btn
        '
        Me.Preview_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Preview_btn.AllowFocus = False
        Me.Preview_btn.Image = CType(resources.GetObject("Preview_btn.Image"), System.Drawing.Image)
        Me.Preview_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.Preview_btn.Location = New System.Drawing.Point(-1, 80)
        Me.Preview_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.Preview_btn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Preview_btn.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Preview_btn.Name = "Preview_btn"
        Me.Preview_btn.Size = New System.Drawing.Size(107, 78)
        Me.Preview_btn.TabIndex = 14
        Me.Preview_btn.TabStop = False
        Me.Preview_btn.Text = "Tiquet"
        '
        'OpenCashdrawer_btn
        '
        Me.OpenCashdrawer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.OpenCashdrawer_btn.AllowFocus = False
        Me.OpenCashdrawer_btn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.OpenCashdrawer_btn.Appearance.Options.UseBackColor = True
        Me.OpenCashdrawer_btn.CausesValidation = False
        Me.OpenCashdrawer_btn.Image = CType(resources.GetObject("OpenCashdrawer_btn.Image"), System.Drawing.Image)
        Me.OpenCashdrawer_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.OpenCashdrawer_btn.Location = New System.Drawing.Point(109, 161)
        Me.OpenCashdrawer_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.OpenCashdrawer_btn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.OpenCashdrawer_btn.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.OpenCashdrawer_btn.Name = "OpenCashdrawer_btn"
        Me.OpenCashdrawer_btn.Size = New System.Drawing.Size(107, 78)
        Me.OpenCashdrawer_btn.TabIndex = 15
        Me.OpenCashdrawer_btn.TabStop = False
        Me.OpenCashdrawer_btn.Text = "Ouvrir tir." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Espace" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F6"
        Me.OpenCashdrawer_btn.ToolTip = "Tiroir"
        '
        'TotalTVA_dbl
        '
        Me.TotalTVA_dbl.AllowEmptyState = False
        '
        '
        '
        Me.TotalTVA_dbl.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.TotalTVA_dbl.BackgroundStyle.BorderColor = System.Drawing.Color.White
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
        Me.TotalTVA_dbl.ButtonFreeText.Tooltip = ""
        Me.TotalTVA_dbl.DisabledBackColor = System.Drawing.Color.White
        Me.TotalTVA_dbl.DisabledForeColor = System.Drawing.Color.White
        Me.TotalTVA_dbl.Enabled = False
        Me.TotalTVA_dbl.FocusHighlightColor = System.Drawing.Color.Empty
        Me.TotalTVA_dbl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalTVA_dbl.ForeColor = System.Drawing.Color.Black
        Me.TotalTVA_dbl.Increment = 1.0R
        Me.TotalTVA_dbl.IsInputReadOnly = True
        Me.TotalTVA_dbl.Location = New System.Drawing.Point(4, 53)
        Me.TotalTVA_dbl.Name = "TotalTVA_dbl"
        Me.TotalTVA_dbl.Size = New System.Drawing.Size(114, 22)
        Me.TotalTVA_dbl.TabIndex = 26
        Me.TotalTVA_dbl.TabStop = False
        '
        'Prix_btn
        '
        Me.Prix_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Prix_btn.AllowFocus = False
        Me.Prix_btn.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.Prix_btn.Image = CType(resources.GetObject("Prix_btn.Image"), System.Drawing.Image)
        Me.Prix_btn.Location = New System.Drawing.Point(220, 80)
        Me.Prix_btn.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Prix_btn.Name = "Prix_btn"
        Me.Prix_btn.Size = New System.Drawing.Size(107, 78)
        Me.Prix_btn.TabIndex = 14
        Me.Prix_btn.TabStop = False
        Me.Prix_btn.Text = "Prix " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F2"
        '
        'Total_ttc_dbl
        '
        Me.Total_ttc_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Total_ttc_dbl.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.Total_ttc_dbl.BackgroundStyle.BorderColor = System.Drawing.Color.White
        Me.Total_ttc_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Total_ttc_dbl.BackgroundStyle.CornerDiameter = 18
        Me.Total_ttc_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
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
        Me.Total_ttc_dbl.ButtonFreeText.Tooltip = ""
        Me.Total_ttc_dbl.DisabledBackColor = System.Drawing.Color.White
        Me.Total_ttc_dbl.DisabledForeColor = System.Drawing.Color.Red
        Me.Total_ttc_dbl.Enabled = False
        Me.Total_ttc_dbl.Font = New System.Drawing.Font("Microsoft Tai Le", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_ttc_dbl.ForeColor = System.Drawing.Color.Red
        Me.Total_ttc_dbl.Increment = 1.0R
        Me.Total_ttc_dbl.Location = New System.Drawing.Point(2, 2)
        Me.Total_ttc_dbl.Name = "Total_ttc_dbl"
        Me.Total_ttc_dbl.Size = New System.Drawing.Size(440, 69)
        Me.Total_ttc_dbl.TabIndex = 0
        Me.Total_ttc_dbl.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(41, 351)
        Me.Label19.Name = "Label19"
        Me.Label19.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.Label19.Size = New System.Drawing.Size(78, 20)
        Me.Label19.TabIndex = 25
        Me.Label19.Text = "Désignation :"
        Me.Label19.Visible = False
        '
        'Remise_btn
        '
        Me.Remise_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Remise_btn.AllowFocus = False
        Me.Remise_btn.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.Remise_btn.Image = CType(resources.GetObject("Remise_btn.Image"), System.Drawing.Image)
        Me.Remise_btn.Location = New System.Drawing.Point(109, 80)
        Me.Remise_btn.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Remise_btn.Name = "Remise_btn"
        Me.Remise_btn.Size = New System.Drawing.Size(107, 78)
        Me.Remise_btn.TabIndex = 14
        Me.Remise_btn.TabStop = False
        Me.Remise_btn.Text = "Remis." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F3"
        '
        'Solde_lbl
        '
        Me.Solde_lbl.AutoSize = True
        Me.Solde_lbl.BackColor = System.Drawing.Color.Transparent
        Me.Solde_lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Solde_lbl.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Solde_lbl.Location = New System.Drawing.Point(63, 269)
        Me.Solde_lbl.Name = "Solde_lbl"
        Me.Solde_lbl.Size = New System.Drawing.Size(40, 13)
        Me.Solde_lbl.TabIndex = 25
        Me.Solde_lbl.Text = "Solde :"
        '
        'Vider_btn
        '
        Me.Vider_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Vider_btn.AllowFocus = False
        Me.Vider_btn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Vider_btn.Appearance.Options.UseBackColor = True
        Me.Vider_btn.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.Vider_btn.Image = CType(resources.GetObject("Vider_btn.Image"), System.Drawing.Image)
        Me.Vider_btn.Location = New System.Drawing.Point(2, 161)
        Me.Vider_btn.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Vider_btn.Name = "Vider_btn"
        Me.Vider_btn.Size = New System.Drawing.Size(104, 78)
        Me.Vider_btn.TabIndex = 14
        Me.Vider_btn.TabStop = False
        Me.Vider_btn.Text = "Annuler" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F7"
        Me.Vider_btn.ToolTip = "Vider le bon"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Panel3.Controls.Add(Me.ListeClients_btn)
        Me.Panel3.Controls.Add(Me.BonenAttente_btn)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.Panel3.Location = New System.Drawing.Point(2, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(453, 67)
        Me.Panel3.TabIndex = 32
        '
        'ListeClients_btn
        '
        Me.ListeClients_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ListeClients_btn.AllowFocus = False
        Me.ListeClients_btn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.ListeClients_btn.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeClients_btn.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ListeClients_btn.Appearance.Options.UseBackColor = True
        Me.ListeClients_btn.Appearance.Options.UseFont = True
        Me.ListeClients_btn.Appearance.Options.UseForeColor = True
        Me.ListeClients_btn.Image = CType(resources.GetObject("ListeClients_btn.Image"), System.Drawing.Image)
        Me.ListeClients_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.ListeClients_btn.Location = New System.Drawing.Point(0, 2)
        Me.ListeClients_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.ListeClients_btn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ListeClients_btn.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ListeClients_btn.Name = "ListeClients_btn"
        Me.ListeClients_btn.Size = New System.Drawing.Size(231, 65)
        Me.ListeClients_btn.TabIndex = 15
        Me.ListeClients_btn.TabStop = False
        Me.ListeClients_btn.Text = "Clients (F9)"
        '
        'BonenAttente_btn
        '
        Me.BonenAttente_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BonenAttente_btn.AllowFocus = False
        Me.BonenAttente_btn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.BonenAttente_btn.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BonenAttente_btn.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BonenAttente_btn.Appearance.Options.UseBackColor = True
        Me.BonenAttente_btn.Appearance.Options.UseFont = True
        Me.BonenAttente_btn.Appearance.Options.UseForeColor = True
        Me.BonenAttente_btn.Image = CType(resources.GetObject("BonenAttente_btn.Image"), System.Drawing.Image)
        Me.BonenAttente_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.BonenAttente_btn.Location = New System.Drawing.Point(234, 0)
        Me.BonenAttente_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BonenAttente_btn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BonenAttente_btn.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.BonenAttente_btn.Name = "BonenAttente_btn"
        Me.BonenAttente_btn.Size = New System.Drawing.Size(249, 67)
        Me.BonenAttente_btn.TabIndex = 14
        Me.BonenAttente_btn.TabStop = False
        Me.BonenAttente_btn.Text = "En attentes (F5)"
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
        Me.tiers_Solde_DBL.ButtonFreeText.Tooltip = ""
        Me.tiers_Solde_DBL.Colors.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tiers_Solde_DBL.Colors.HighlightText = System.Drawing.Color.Red
        Me.tiers_Solde_DBL.FocusHighlightColor = System.Drawing.Color.White
        Me.tiers_Solde_DBL.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tiers_Solde_DBL.ForeColor = System.Drawing.Color.Black
        Me.tiers_Solde_DBL.Increment = 1.0R
        Me.tiers_Solde_DBL.IsInputReadOnly = True
        Me.tiers_Solde_DBL.Location = New System.Drawing.Point(11, 27)
        Me.tiers_Solde_DBL.Name = "tiers_Solde_DBL"
        Me.tiers_Solde_DBL.Size = New System.Drawing.Size(152, 23)
        Me.tiers_Solde_DBL.TabIndex = 30
        Me.tiers_Solde_DBL.TabStop = False
        '
        'NewProduct_btn
        '
        Me.NewProduct_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.NewProduct_btn.AllowFocus = False
        Me.NewProduct_btn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.NewProduct_btn.Appearance.Options.UseBackColor = True
        Me.NewProduct_btn.Dock = System.Windows.Forms.DockStyle.Right
        Me.NewProduct_btn.Image = CType(resources.GetObject("NewProduct_btn.Image"), System.Drawing.Image)
        Me.NewProduct_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.BottomCenter
        Me.NewProduct_btn.Location = New System.Drawing.Point(542, 0)
        Me.NewProduct_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.NewProduct_btn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.NewProduct_btn.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.NewProduct_btn.Name = "NewProduct_btn"
        Me.NewProduct_btn.Size = New System.Drawing.Size(65, 73)
        Me.NewProduct_btn.TabIndex = 28
        Me.NewProduct_btn.TabStop = False
        Me.NewProduct_btn.ToolTipTitle = "Nouveau produit"
        '
        'ModePrix_btn
        '
        Me.ModePrix_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ModePrix_btn.AllowFocus = False
        Me.ModePrix_btn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.ModePrix_btn.Appearance.Options.UseBackColor = True
        Me.ModePrix_btn.Dock = System.Windows.Forms.DockStyle.Right
        Me.ModePrix_btn.Image = CType(resources.GetObject("ModePrix_btn.Image"), System.Drawing.Image)
        Me.ModePrix_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.ModePrix_btn.Location = New System.Drawing.Point(397, 0)
        Me.ModePrix_btn.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ModePrix_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.ModePrix_btn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ModePrix_btn.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.ModePrix_btn.Name = "ModePrix_btn"
        Me.ModePrix_btn.Size = New System.Drawing.Size(80, 73)
        Me.ModePrix_btn.TabIndex = 34
        Me.ModePrix_btn.TabStop = False
        Me.ModePrix_btn.Tag = "Détail"
        Me.ModePrix_btn.Text = "Mode de prix" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Détail"
        '
        'Num_effet_lbl
        '
        Me.Num_effet_lbl.BackColor = System.Drawing.Color.Transparent
        Me.Num_effet_lbl.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Num_effet_lbl.ForeColor = System.Drawing.Color.White
        Me.Num_effet_lbl.Location = New System.Drawing.Point(82, 37)
        Me.Num_effet_lbl.Name = "Num_effet_lbl"
        Me.Num_effet_lbl.Size = New System.Drawing.Size(117, 18)
        Me.Num_effet_lbl.TabIndex = 24
        Me.Num_effet_lbl.Text = "----"
        '
        'Heure_lbl
        '
        Me.Heure_lbl.BackColor = System.Drawing.Color.Transparent
        Me.Heure_lbl.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Heure_lbl.ForeColor = System.Drawing.Color.White
        Me.Heure_lbl.Location = New System.Drawing.Point(305, 37)
        Me.Heure_lbl.Name = "Heure_lbl"
        Me.Heure_lbl.Size = New System.Drawing.Size(69, 18)
        Me.Heure_lbl.TabIndex = 23
        Me.Heure_lbl.Text = "Heure:"
        '
        'id_tiers_lbl
        '
        Me.id_tiers_lbl.AutoSize = True
        Me.id_tiers_lbl.BackColor = System.Drawing.Color.Transparent
        Me.id_tiers_lbl.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.id_tiers_lbl.ForeColor = System.Drawing.Color.Black
        Me.id_tiers_lbl.Location = New System.Drawing.Point(124, 10)
        Me.id_tiers_lbl.Name = "id_tiers_lbl"
        Me.id_tiers_lbl.Size = New System.Drawing.Size(33, 18)
        Me.id_tiers_lbl.TabIndex = 27
        Me.id_tiers_lbl.Text = "-----"
        Me.id_tiers_lbl.Visible = False
        '
        'Date_lbl
        '
        Me.Date_lbl.BackColor = System.Drawing.Color.Transparent
        Me.Date_lbl.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Date_lbl.ForeColor = System.Drawing.Color.White
        Me.Date_lbl.Location = New System.Drawing.Point(205, 37)
        Me.Date_lbl.Name = "Date_lbl"
        Me.Date_lbl.Size = New System.Drawing.Size(89, 18)
        Me.Date_lbl.TabIndex = 1
        Me.Date_lbl.Text = "Date: 02/02/2016"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(8, 37)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 18)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "TIQUET N° :"
        '
        'Client_lbl
        '
        Me.Client_lbl.AutoSize = True
        Me.Client_lbl.BackColor = System.Drawing.Color.Transparent
        Me.Client_lbl.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Client_lbl.ForeColor = System.Drawing.Color.White
        Me.Client_lbl.Location = New System.Drawing.Point(8, 6)
        Me.Client_lbl.Name = "Client_lbl"
        Me.Client_lbl.Size = New System.Drawing.Size(110, 18)
        Me.Client_lbl.TabIndex = 26
        Me.Client_lbl.Text = "-----------------"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.Location = New System.Drawing.Point(675, 720)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 13)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = "Remise :"
        Me.Label15.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.Location = New System.Drawing.Point(683, 682)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 13)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Av. remise :"
        Me.Label13.Visible = False
        '
        'total_av_remise_dbl
        '
        Me.total_av_remise_dbl.AllowEmptyState = False
        '
        '
        '
        Me.total_av_remise_dbl.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ProgressBarText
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
        Me.total_av_remise_dbl.ButtonFreeText.Tooltip = ""
        Me.total_av_remise_dbl.Colors.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.total_av_remise_dbl.Colors.HighlightText = System.Drawing.Color.Red
        Me.total_av_remise_dbl.DisabledBackColor = System.Drawing.Color.White
        Me.total_av_remise_dbl.Enabled = False
        Me.total_av_remise_dbl.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.None
        Me.total_av_remise_dbl.FocusHighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.total_av_remise_dbl.FocusHighlightEnabled = True
        Me.total_av_remise_dbl.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total_av_remise_dbl.ForeColor = System.Drawing.Color.Black
        Me.total_av_remise_dbl.Increment = 1.0R
        Me.total_av_remise_dbl.IsInputReadOnly = True
        Me.total_av_remise_dbl.Location = New System.Drawing.Point(754, 678)
        Me.total_av_remise_dbl.Name = "total_av_remise_dbl"
        Me.total_av_remise_dbl.Size = New System.Drawing.Size(116, 23)
        Me.total_av_remise_dbl.TabIndex = 26
        Me.total_av_remise_dbl.TabStop = False
        Me.total_av_remise_dbl.Visible = False
        '
        'DateHeureTimer
        '
        Me.DateHeureTimer.Enabled = True
        Me.DateHeureTimer.Interval = 1000
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigurerLesColonnesToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(200, 26)
        '
        'ConfigurerLesColonnesToolStripMenuItem
        '
        Me.ConfigurerLesColonnesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListeDesArticlesVendusToolStripMenuItem})
        Me.ConfigurerLesColonnesToolStripMenuItem.Name = "ConfigurerLesColonnesToolStripMenuItem"
        Me.ConfigurerLesColonnesToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ConfigurerLesColonnesToolStripMenuItem.Text = "Configurer les colonnes"
        '
        'ListeDesArticlesVendusToolStripMenuItem
        '
        Me.ListeDesArticlesVendusToolStripMenuItem.Name = "ListeDesArticlesVendusToolStripMenuItem"
        Me.ListeDesArticlesVendusToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ListeDesArticlesVendusToolStripMenuItem.Text = "Liste des articles vendus"
        '
        'Timer1
        '
        Me.Timer1.Interval = 300
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Panel11.Controls.Add(Me.FlowLayoutPanel1)
        Me.Panel11.Controls.Add(Me.Label15)
        Me.Panel11.Controls.Add(Me.Label13)
        Me.Panel11.Controls.Add(Me.total_av_remise_dbl)
        Me.Panel11.Controls.Add(Me.FlowLayoutPanel2)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(457, 142)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.Panel11.Size = New System.Drawing.Size(672, 685)
        Me.Panel11.TabIndex = 23
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt1)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt2)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt3)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt4)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt5)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt6)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt7)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt8)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt9)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt10)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt11)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt12)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt13)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt14)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt15)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt16)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt17)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt18)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt19)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt20)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt21)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt22)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt23)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt24)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt25)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 89)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.MinimumSize = New System.Drawing.Size(506, 508)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(5)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(672, 591)
        Me.FlowLayoutPanel1.TabIndex = 26
        '
        'PosButt1
        '
        Me.PosButt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt1.BackgroundImage = CType(resources.GetObject("PosButt1.BackgroundImage"), System.Drawing.Image)
        Me.PosButt1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt1.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt1.Location = New System.Drawing.Point(5, 5)
        Me.PosButt1.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt1.Name = "PosButt1"
        Me.PosButt1.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt1.Size = New System.Drawing.Size(100, 100)
        Me.PosButt1.TabIndex = 0
        '
        'FavContextMenuStrip
        '
        Me.FavContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LierÀUnProduitToolStripMenuItem})
        Me.FavContextMenuStrip.Name = "FavContextMenuStrip"
        Me.FavContextMenuStrip.Size = New System.Drawing.Size(162, 26)
        '
        'LierÀUnProduitToolStripMenuItem
        '
        Me.LierÀUnProduitToolStripMenuItem.Image = My.Resources.Resources._1421553588_synaptic
        Me.LierÀUnProduitToolStripMenuItem.Name = "LierÀUnProduitToolStripMenuItem"
        Me.LierÀUnProduitToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.LierÀUnProduitToolStripMenuItem.Text = "Lier à un produit"
        '
        'PosButt2
        '
        Me.PosButt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt2.BackgroundImage = CType(resources.GetObject("PosButt2.BackgroundImage"), System.Drawing.Image)
        Me.PosButt2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt2.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt2.Location = New System.Drawing.Point(105, 5)
        Me.PosButt2.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt2.Name = "PosButt2"
        Me.PosButt2.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt2.Size = New System.Drawing.Size(100, 100)
        Me.PosButt2.TabIndex = 1
        '
        'PosButt3
        '
        Me.PosButt3.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt3.BackgroundImage = CType(resources.GetObject("PosButt3.BackgroundImage"), System.Drawing.Image)
        Me.PosButt3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt3.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt3.Location = New System.Drawing.Point(205, 5)
        Me.PosButt3.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt3.Name = "PosButt3"
        Me.PosButt3.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt3.Size = New System.Drawing.Size(100, 100)
        Me.PosButt3.TabIndex = 2
        '
        'PosButt4
        '
        Me.PosButt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt4.BackgroundImage = CType(resources.GetObject("PosButt4.BackgroundImage"), System.Drawing.Image)
        Me.PosButt4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt4.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt4.Location = New System.Drawing.Point(305, 5)
        Me.PosButt4.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt4.Name = "PosButt4"
        Me.PosButt4.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt4.Size = New System.Drawing.Size(100, 100)
        Me.PosButt4.TabIndex = 3
        '
        'PosButt5
        '
        Me.PosButt5.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt5.BackgroundImage = CType(resources.GetObject("PosButt5.BackgroundImage"), System.Drawing.Image)
        Me.PosButt5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt5.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt5.Location = New System.Drawing.Point(405, 5)
        Me.PosButt5.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt5.Name = "PosButt5"
        Me.PosButt5.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt5.Size = New System.Drawing.Size(100, 100)
        Me.PosButt5.TabIndex = 4
        '
        'PosButt6
        '
        Me.PosButt6.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt6.BackgroundImage = CType(resources.GetObject("PosButt6.BackgroundImage"), System.Drawing.Image)
        Me.PosButt6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt6.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt6.Location = New System.Drawing.Point(505, 5)
        Me.PosButt6.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt6.Name = "PosButt6"
        Me.PosButt6.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt6.Size = New System.Drawing.Size(100, 100)
        Me.PosButt6.TabIndex = 5
        '
        'PosButt7
        '
        Me.PosButt7.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt7.BackgroundImage = CType(resources.GetObject("PosButt7.BackgroundImage"), System.Drawing.Image)
        Me.PosButt7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt7.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt7.Location = New System.Drawing.Point(5, 105)
        Me.PosButt7.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt7.Name = "PosButt7"
        Me.PosButt7.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt7.Size = New System.Drawing.Size(100, 100)
        Me.PosButt7.TabIndex = 6
        '
        'PosButt8
        '
        Me.PosButt8.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt8.BackgroundImage = CType(resources.GetObject("PosButt8.BackgroundImage"), System.Drawing.Image)
        Me.PosButt8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt8.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt8.Location = New System.Drawing.Point(105, 105)
        Me.PosButt8.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt8.Name = "PosButt8"
        Me.PosButt8.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt8.Size = New System.Drawing.Size(100, 100)
        Me.PosButt8.TabIndex = 7
        '
        'PosButt9
        '
        Me.PosButt9.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt9.BackgroundImage = CType(resources.GetObject("PosButt9.BackgroundImage"), System.Drawing.Image)
        Me.PosButt9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt9.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt9.Location = New System.Drawing.Point(205, 105)
        Me.PosButt9.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt9.Name = "PosButt9"
        Me.PosButt9.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt9.Size = New System.Drawing.Size(100, 100)
        Me.PosButt9.TabIndex = 8
        '
        'PosButt10
        '
        Me.PosButt10.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt10.BackgroundImage = CType(resources.GetObject("PosButt10.BackgroundImage"), System.Drawing.Image)
        Me.PosButt10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt10.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt10.Location = New System.Drawing.Point(305, 105)
        Me.PosButt10.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt10.Name = "PosButt10"
        Me.PosButt10.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt10.Size = New System.Drawing.Size(100, 100)
        Me.PosButt10.TabIndex = 9
        '
        'PosButt11
        '
        Me.PosButt11.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt11.BackgroundImage = CType(resources.GetObject("PosButt11.BackgroundImage"), System.Drawing.Image)
        Me.PosButt11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt11.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt11.Location = New System.Drawing.Point(405, 105)
        Me.PosButt11.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt11.Name = "PosButt11"
        Me.PosButt11.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt11.Size = New System.Drawing.Size(100, 100)
        Me.PosButt11.TabIndex = 10
        '
        'PosButt12
        '
        Me.PosButt12.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt12.BackgroundImage = CType(resources.GetObject("PosButt12.BackgroundImage"), System.Drawing.Image)
        Me.PosButt12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt12.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt12.Location = New System.Drawing.Point(505, 105)
        Me.PosButt12.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt12.Name = "PosButt12"
        Me.PosButt12.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt12.Size = New System.Drawing.Size(100, 100)
        Me.PosButt12.TabIndex = 11
        '
        'PosButt13
        '
        Me.PosButt13.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt13.BackgroundImage = CType(resources.GetObject("PosButt13.BackgroundImage"), System.Drawing.Image)
        Me.PosButt13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt13.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt13.Location = New System.Drawing.Point(5, 205)
        Me.PosButt13.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt13.Name = "PosButt13"
        Me.PosButt13.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt13.Size = New System.Drawing.Size(100, 100)
        Me.PosButt13.TabIndex = 12
        '
        'PosButt14
        '
        Me.PosButt14.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt14.BackgroundImage = CType(resources.GetObject("PosButt14.BackgroundImage"), System.Drawing.Image)
        Me.PosButt14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt14.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt14.Location = New System.Drawing.Point(105, 205)
        Me.PosButt14.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt14.Name = "PosButt14"
        Me.PosButt14.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt14.Size = New System.Drawing.Size(100, 100)
        Me.PosButt14.TabIndex = 13
        '
        'PosButt15
        '
        Me.PosButt15.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt15.BackgroundImage = CType(resources.GetObject("PosButt15.BackgroundImage"), System.Drawing.Image)
        Me.PosButt15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt15.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt15.Location = New System.Drawing.Point(205, 205)
        Me.PosButt15.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt15.Name = "PosButt15"
        Me.PosButt15.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt15.Size = New System.Drawing.Size(100, 100)
        Me.PosButt15.TabIndex = 14
        '
        'PosButt16
        '
        Me.PosButt16.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt16.BackgroundImage = CType(resources.GetObject("PosButt16.BackgroundImage"), System.Drawing.Image)
        Me.PosButt16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt16.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt16.Location = New System.Drawing.Point(305, 205)
        Me.PosButt16.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt16.Name = "PosButt16"
        Me.PosButt16.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt16.Size = New System.Drawing.Size(100, 100)
        Me.PosButt16.TabIndex = 15
        '
        'PosButt17
        '
        Me.PosButt17.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt17.BackgroundImage = CType(resources.GetObject("PosButt17.BackgroundImage"), System.Drawing.Image)
        Me.PosButt17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt17.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt17.Location = New System.Drawing.Point(405, 205)
        Me.PosButt17.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt17.Name = "PosButt17"
        Me.PosButt17.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt17.Size = New System.Drawing.Size(100, 100)
        Me.PosButt17.TabIndex = 16
        '
        'PosButt18
        '
        Me.PosButt18.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt18.BackgroundImage = CType(resources.GetObject("PosButt18.BackgroundImage"), System.Drawing.Image)
        Me.PosButt18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt18.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt18.Location = New System.Drawing.Point(505, 205)
        Me.PosButt18.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt18.Name = "PosButt18"
        Me.PosButt18.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt18.Size = New System.Drawing.Size(100, 100)
        Me.PosButt18.TabIndex = 17
        '
        'PosButt19
        '
        Me.PosButt19.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt19.BackgroundImage = CType(resources.GetObject("PosButt19.BackgroundImage"), System.Drawing.Image)
        Me.PosButt19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt19.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt19.Location = New System.Drawing.Point(5, 305)
        Me.PosButt19.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt19.Name = "PosButt19"
        Me.PosButt19.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt19.Size = New System.Drawing.Size(100, 100)
        Me.PosButt19.TabIndex = 18
        '
        'PosButt20
        '
        Me.PosButt20.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt20.BackgroundImage = CType(resources.GetObject("PosButt20.BackgroundImage"), System.Drawing.Image)
        Me.PosButt20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt20.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt20.Location = New System.Drawing.Point(105, 305)
        Me.PosButt20.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt20.Name = "PosButt20"
        Me.PosButt20.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt20.Size = New System.Drawing.Size(100, 100)
        Me.PosButt20.TabIndex = 19
        '
        'PosButt21
        '
        Me.PosButt21.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt21.BackgroundImage = CType(resources.GetObject("PosButt21.BackgroundImage"), System.Drawing.Image)
        Me.PosButt21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt21.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt21.Location = New System.Drawing.Point(205, 305)
        Me.PosButt21.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt21.Name = "PosButt21"
        Me.PosButt21.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt21.Size = New System.Drawing.Size(100, 100)
        Me.PosButt21.TabIndex = 20
        '
        'PosButt22
        '
        Me.PosButt22.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt22.BackgroundImage = CType(resources.GetObject("PosButt22.BackgroundImage"), System.Drawing.Image)
        Me.PosButt22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt22.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt22.Location = New System.Drawing.Point(305, 305)
        Me.PosButt22.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt22.Name = "PosButt22"
        Me.PosButt22.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt22.Size = New System.Drawing.Size(100, 100)
        Me.PosButt22.TabIndex = 21
        '
        'PosButt23
        '
        Me.PosButt23.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt23.BackgroundImage = CType(resources.GetObject("PosButt23.BackgroundImage"), System.Drawing.Image)
        Me.PosButt23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt23.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt23.Location = New System.Drawing.Point(405, 305)
        Me.PosButt23.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt23.Name = "PosButt23"
        Me.PosButt23.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt23.Size = New System.Drawing.Size(100, 100)
        Me.PosButt23.TabIndex = 22
        '
        'PosButt24
        '
        Me.PosButt24.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt24.BackgroundImage = CType(resources.GetObject("PosButt24.BackgroundImage"), System.Drawing.Image)
        Me.PosButt24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt24.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt24.Location = New System.Drawing.Point(505, 305)
        Me.PosButt24.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt24.Name = "PosButt24"
        Me.PosButt24.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt24.Size = New System.Drawing.Size(100, 100)
        Me.PosButt24.TabIndex = 23
        '
        'PosButt25
        '
        Me.PosButt25.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt25.BackgroundImage = CType(resources.GetObject("PosButt25.BackgroundImage"), System.Drawing.Image)
        Me.PosButt25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt25.ContextMenuStrip = Me.FavContextMenuStrip
        Me.PosButt25.Location = New System.Drawing.Point(5, 405)
        Me.PosButt25.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt25.Name = "PosButt25"
        Me.PosButt25.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt25.Size = New System.Drawing.Size(100, 100)
        Me.PosButt25.TabIndex = 24
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FlowLayoutPanel2.Controls.Add(Me.FAV_1_btn)
        Me.FlowLayoutPanel2.Controls.Add(Me.FAV_2_btn)
        Me.FlowLayoutPanel2.Controls.Add(Me.FAV_3_btn)
        Me.FlowLayoutPanel2.Controls.Add(Me.FAV_4_btn)
        Me.FlowLayoutPanel2.Controls.Add(Me.FAV_5_btn)
        Me.FlowLayoutPanel2.Controls.Add(Me.FAV_6_btn)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Padding = New System.Windows.Forms.Padding(5, 0, 5, 5)
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(672, 89)
        Me.FlowLayoutPanel2.TabIndex = 27
        '
        'FAV_1_btn
        '
        Me.FAV_1_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.FAV_1_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.FAV_1_btn.Dock = System.Windows.Forms.DockStyle.Top
        Me.FAV_1_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FAV_1_btn.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FAV_1_btn.ForeColor = System.Drawing.Color.White
        Me.FAV_1_btn.Location = New System.Drawing.Point(5, 5)
        Me.FAV_1_btn.Margin = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.FAV_1_btn.Name = "FAV_1_btn"
        Me.FAV_1_btn.Size = New System.Drawing.Size(100, 80)
        Me.FAV_1_btn.TabIndex = 15
        Me.FAV_1_btn.UseVisualStyleBackColor = False
        '
        'FAV_2_btn
        '
        Me.FAV_2_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.FAV_2_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.FAV_2_btn.Dock = System.Windows.Forms.DockStyle.Top
        Me.FAV_2_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FAV_2_btn.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FAV_2_btn.ForeColor = System.Drawing.Color.White
        Me.FAV_2_btn.Location = New System.Drawing.Point(105, 5)
        Me.FAV_2_btn.Margin = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.FAV_2_btn.Name = "FAV_2_btn"
        Me.FAV_2_btn.Size = New System.Drawing.Size(100, 80)
        Me.FAV_2_btn.TabIndex = 15
        Me.FAV_2_btn.UseVisualStyleBackColor = False
        '
        'FAV_3_btn
        '
        Me.FAV_3_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.FAV_3_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.FAV_3_btn.Dock = System.Windows.Forms.DockStyle.Top
        Me.FAV_3_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FAV_3_btn.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FAV_3_btn.ForeColor = System.Drawing.Color.White
        Me.FAV_3_btn.Location = New System.Drawing.Point(205, 5)
        Me.FAV_3_btn.Margin = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.FAV_3_btn.Name = "FAV_3_btn"
        Me.FAV_3_btn.Size = New System.Drawing.Size(100, 80)
        Me.FAV_3_btn.TabIndex = 15
        Me.FAV_3_btn.UseVisualStyleBackColor = False
        '
        'FAV_4_btn
        '
        Me.FAV_4_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.FAV_4_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.FAV_4_btn.Dock = System.Windows.Forms.DockStyle.Top
        Me.FAV_4_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FAV_4_btn.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FAV_4_btn.ForeColor = System.Drawing.Color.White
        Me.FAV_4_btn.Location = New System.Drawing.Point(305, 5)
        Me.FAV_4_btn.Margin = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.FAV_4_btn.Name = "FAV_4_btn"
        Me.FAV_4_btn.Size = New System.Drawing.Size(100, 80)
        Me.FAV_4_btn.TabIndex = 15
        Me.FAV_4_btn.UseVisualStyleBackColor = False
        '
        'FAV_5_btn
        '
        Me.FAV_5_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.FAV_5_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.FAV_5_btn.Dock = System.Windows.Forms.DockStyle.Top
        Me.FAV_5_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FAV_5_btn.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FAV_5_btn.ForeColor = System.Drawing.Color.White
        Me.FAV_5_btn.Location = New System.Drawing.Point(405, 5)
        Me.FAV_5_btn.Margin = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.FAV_5_btn.Name = "FAV_5_btn"
        Me.FAV_5_btn.Size = New System.Drawing.Size(100, 80)
        Me.FAV_5_btn.TabIndex = 15
        Me.FAV_5_btn.UseVisualStyleBackColor = False
        '
        'FAV_6_btn
        '
        Me.FAV_6_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.FAV_6_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.FAV_6_btn.Dock = System.Windows.Forms.DockStyle.Top
        Me.FAV_6_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FAV_6_btn.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FAV_6_btn.ForeColor = System.Drawing.Color.White
        Me.FAV_6_btn.Location = New System.Drawing.Point(505, 5)
        Me.FAV_6_btn.Margin = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.FAV_6_btn.Name = "FAV_6_btn"
        Me.FAV_6_btn.Size = New System.Drawing.Size(100, 80)
        Me.FAV_6_btn.TabIndex = 15
        Me.FAV_6_btn.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Vendeur_name_lbl)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Favoris_btn)
        Me.Panel1.Controls.Add(Me.id_tiers_lbl)
        Me.Panel1.Controls.Add(Me.Client_lbl)
        Me.Panel1.Controls.Add(Me.ModePrix_btn)
        Me.Panel1.Controls.Add(Me.EditProduct_btn)
        Me.Panel1.Controls.Add(Me.NewProduct_btn)
        Me.Panel1.Controls.Add(Me.ListeArticle_btn)
        Me.Panel1.Controls.Add(Me.tiers_Solde_DBL)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(457, 69)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(672, 73)
        Me.Panel1.TabIndex = 28
        '
        'Vendeur_name_lbl
        '
        Me.Vendeur_name_lbl.AutoSize = True
        Me.Vendeur_name_lbl.BackColor = System.Drawing.Color.Transparent
        Me.Vendeur_name_lbl.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vendeur_name_lbl.ForeColor = System.Drawing.Color.White
        Me.Vendeur_name_lbl.Location = New System.Drawing.Point(90, 50)
        Me.Vendeur_name_lbl.Name = "Vendeur_name_lbl"
        Me.Vendeur_name_lbl.Size = New System.Drawing.Size(110, 18)
        Me.Vendeur_name_lbl.TabIndex = 37
        Me.Vendeur_name_lbl.Text = "-----------------"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(8, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 18)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "Vendeur:"
        '
        'Favoris_btn
        '
        Me.Favoris_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Favoris_btn.AllowFocus = False
        Me.Favoris_btn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.Favoris_btn.Appearance.Options.UseBackColor = True
        Me.Favoris_btn.Dock = System.Windows.Forms.DockStyle.Right
        Me.Favoris_btn.Image = CType(resources.GetObject("Favoris_btn.Image"), System.Drawing.Image)
        Me.Favoris_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.BottomCenter
        Me.Favoris_btn.Location = New System.Drawing.Point(317, 0)
        Me.Favoris_btn.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Favoris_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.Favoris_btn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Favoris_btn.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Favoris_btn.Name = "Favoris_btn"
        Me.Favoris_btn.Size = New System.Drawing.Size(80, 73)
        Me.Favoris_btn.TabIndex = 35
        Me.Favoris_btn.TabStop = False
        Me.Favoris_btn.Tag = "Détail"
        '
        'EditProduct_btn
        '
        Me.EditProduct_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.EditProduct_btn.AllowFocus = False
        Me.EditProduct_btn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.EditProduct_btn.Appearance.Options.UseBackColor = True
        Me.EditProduct_btn.Dock = System.Windows.Forms.DockStyle.Right
        Me.EditProduct_btn.Image = CType(resources.GetObject("EditProduct_btn.Image"), System.Drawing.Image)
        Me.EditProduct_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.BottomCenter
        Me.EditProduct_btn.Location = New System.Drawing.Point(477, 0)
        Me.EditProduct_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.EditProduct_btn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.EditProduct_btn.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.EditProduct_btn.Name = "EditProduct_btn"
        Me.EditProduct_btn.Size = New System.Drawing.Size(65, 73)
        Me.EditProduct_btn.TabIndex = 29
        Me.EditProduct_btn.TabStop = False
        Me.EditProduct_btn.ToolTipTitle = "Nouveau produit"
        '
        'ListeArticle_btn
        '
        Me.ListeArticle_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ListeArticle_btn.AllowFocus = False
        Me.ListeArticle_btn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.ListeArticle_btn.Appearance.Options.UseBackColor = True
        Me.ListeArticle_btn.Dock = System.Windows.Forms.DockStyle.Right
        Me.ListeArticle_btn.Image = CType(resources.GetObject("ListeArticle_btn.Image"), System.Drawing.Image)
        Me.ListeArticle_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.BottomCenter
        Me.ListeArticle_btn.Location = New System.Drawing.Point(607, 0)
        Me.ListeArticle_btn.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ListeArticle_btn.LookAndFeel.SkinName = "Office 2013 Dark Gray"
        Me.ListeArticle_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.ListeArticle_btn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ListeArticle_btn.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.ListeArticle_btn.Name = "ListeArticle_btn"
        Me.ListeArticle_btn.Size = New System.Drawing.Size(65, 73)
        Me.ListeArticle_btn.TabIndex = 14
        Me.ListeArticle_btn.TabStop = False
        '
        'MettreAttente_btn
        '
        Me.MettreAttente_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.MettreAttente_btn.AllowFocus = False
        Me.MettreAttente_btn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.MettreAttente_btn.Appearance.Options.UseBackColor = True
        Me.MettreAttente_btn.Dock = System.Windows.Forms.DockStyle.Right
        Me.MettreAttente_btn.Image = CType(resources.GetObject("MettreAttente_btn.Image"), System.Drawing.Image)
        Me.MettreAttente_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.MettreAttente_btn.Location = New System.Drawing.Point(545, 5)
        Me.MettreAttente_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.MettreAttente_btn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MettreAttente_btn.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.MettreAttente_btn.Name = "MettreAttente_btn"
        Me.MettreAttente_btn.Size = New System.Drawing.Size(65, 64)
        Me.MettreAttente_btn.TabIndex = 14
        Me.MettreAttente_btn.TabStop = False
        Me.MettreAttente_btn.Text = "(F4)"
        Me.MettreAttente_btn.ToolTip = "Nouveau Bon (F4)"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 494)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Panel5.Controls.Add(Me.POSTiquetListe_btn)
        Me.Panel5.Controls.Add(Me.IdTextBox)
        Me.Panel5.Controls.Add(Me.Num_effet_lbl)
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.Label21)
        Me.Panel5.Controls.Add(Me.Heure_lbl)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.Qte_Input)
        Me.Panel5.Controls.Add(Me.Label22)
        Me.Panel5.Controls.Add(Me.Date_lbl)
        Me.Panel5.Controls.Add(Me.Prix_Input)
        Me.Panel5.Controls.Add(Me.MettreAttente_btn)
        Me.Panel5.Controls.Add(Me.Exit_btn)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(457, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.Panel5.Size = New System.Drawing.Size(672, 69)
        Me.Panel5.TabIndex = 19
        '
        'POSTiquetListe_btn
        '
        Me.POSTiquetListe_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.POSTiquetListe_btn.AllowFocus = False
        Me.POSTiquetListe_btn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.POSTiquetListe_btn.Appearance.Options.UseBackColor = True
        Me.POSTiquetListe_btn.Dock = System.Windows.Forms.DockStyle.Right
        Me.POSTiquetListe_btn.Image = CType(resources.GetObject("POSTiquetListe_btn.Image"), System.Drawing.Image)
        Me.POSTiquetListe_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.BottomCenter
        Me.POSTiquetListe_btn.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.POSTiquetListe_btn.Location = New System.Drawing.Point(480, 5)
        Me.POSTiquetListe_btn.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.POSTiquetListe_btn.LookAndFeel.SkinName = "Office 2013 Dark Gray"
        Me.POSTiquetListe_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.POSTiquetListe_btn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.POSTiquetListe_btn.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.POSTiquetListe_btn.Name = "POSTiquetListe_btn"
        Me.POSTiquetListe_btn.Size = New System.Drawing.Size(65, 64)
        Me.POSTiquetListe_btn.TabIndex = 32
        Me.POSTiquetListe_btn.TabStop = False
        Me.POSTiquetListe_btn.Text = "(F8)"
        Me.POSTiquetListe_btn.ToolTip = "Rechercher un bon"
        '
        'IdTextBox
        '
        Me.IdTextBox.Location = New System.Drawing.Point(489, 148)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.Size = New System.Drawing.Size(285, 20)
        Me.IdTextBox.TabIndex = 29
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Faster One", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.Label7.Size = New System.Drawing.Size(381, 27)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "NORDWAVE SOLUTIONS  "
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.Location = New System.Drawing.Point(226, 150)
        Me.Label21.Name = "Label21"
        Me.Label21.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.Label21.Size = New System.Drawing.Size(63, 20)
        Me.Label21.TabIndex = 25
        Me.Label21.Text = "Quantité :"
        '
        'Qte_Input
        '
        Me.Qte_Input.AllowEmptyState = False
        '
        '
        '
        Me.Qte_Input.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ProgressBarText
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
        Me.Qte_Input.ButtonFreeText.Tooltip = ""
        Me.Qte_Input.Colors.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Qte_Input.Colors.HighlightText = System.Drawing.Color.Red
        Me.Qte_Input.FocusHighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Qte_Input.FocusHighlightEnabled = True
        Me.Qte_Input.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qte_Input.ForeColor = System.Drawing.Color.Black
        Me.Qte_Input.Increment = 1.0R
        Me.Qte_Input.Location = New System.Drawing.Point(834, 162)
        Me.Qte_Input.Name = "Qte_Input"
        Me.Qte_Input.Size = New System.Drawing.Size(114, 26)
        Me.Qte_Input.TabIndex = 3
        Me.Qte_Input.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.Location = New System.Drawing.Point(643, 159)
        Me.Label22.Name = "Label22"
        Me.Label22.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.Label22.Size = New System.Drawing.Size(51, 20)
        Me.Label22.TabIndex = 25
        Me.Label22.Text = "Carton :"
        '
        'Prix_Input
        '
        Me.Prix_Input.AllowEmptyState = False
        '
        '
        '
        Me.Prix_Input.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ProgressBarText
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
        Me.Prix_Input.ButtonFreeText.Tooltip = ""
        Me.Prix_Input.Colors.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Prix_Input.Colors.HighlightText = System.Drawing.Color.Red
        Me.Prix_Input.FocusHighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Prix_Input.FocusHighlightEnabled = True
        Me.Prix_Input.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prix_Input.ForeColor = System.Drawing.Color.Black
        Me.Prix_Input.Increment = 1.0R
        Me.Prix_Input.Location = New System.Drawing.Point(1061, 159)
        Me.Prix_Input.Name = "Prix_Input"
        Me.Prix_Input.Size = New System.Drawing.Size(112, 26)
        Me.Prix_Input.TabIndex = 4
        Me.Prix_Input.TabStop = False
        '
        'Exit_btn
        '
        Me.Exit_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Exit_btn.AllowFocus = False
        Me.Exit_btn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Exit_btn.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Exit_btn.Appearance.Options.UseBackColor = True
        Me.Exit_btn.Appearance.Options.UseForeColor = True
        Me.Exit_btn.Dock = System.Windows.Forms.DockStyle.Right
        Me.Exit_btn.Image = CType(resources.GetObject("Exit_btn.Image"), System.Drawing.Image)
        Me.Exit_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.BottomCenter
        Me.Exit_btn.Location = New System.Drawing.Point(610, 5)
        Me.Exit_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.Exit_btn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Exit_btn.Name = "Exit_btn"
        Me.Exit_btn.Size = New System.Drawing.Size(62, 64)
        Me.Exit_btn.TabIndex = 31
        '
        'num
        '
        DataGridViewCellStyle24.Format = "N0"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.num.DefaultCellStyle = DataGridViewCellStyle24
        Me.num.FillWeight = 50.0!
        Me.num.HeaderText = "N°"
        Me.num.MinimumWidth = 30
        Me.num.Name = "num"
        Me.num.ReadOnly = True
        Me.num.Visible = False
        Me.num.Width = 30
        '
        'stockTailleID
        '
        Me.stockTailleID.HeaderText = "stockTailleID"
        Me.stockTailleID.Name = "stockTailleID"
        Me.stockTailleID.ReadOnly = True
        Me.stockTailleID.Visible = False
        '
        'id_article
        '
        Me.id_article.HeaderText = "ID"
        Me.id_article.Name = "id_article"
        Me.id_article.ReadOnly = True
        Me.id_article.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.id_article.Visible = False
        Me.id_article.Width = 50
        '
        'CodeBarre
        '
        Me.CodeBarre.HeaderText = "Code Barre"
        Me.CodeBarre.Name = "CodeBarre"
        Me.CodeBarre.ReadOnly = True
        Me.CodeBarre.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CodeBarre.Visible = False
        '
        'reference
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.reference.DefaultCellStyle = DataGridViewCellStyle25
        Me.reference.HeaderText = "Référence"
        Me.reference.Name = "reference"
        Me.reference.ReadOnly = True
        Me.reference.Visible = False
        '
        'designation
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.designation.DefaultCellStyle = DataGridViewCellStyle26
        Me.designation.HeaderText = "Désignation"
        Me.designation.MinimumWidth = 100
        Me.designation.Name = "designation"
        Me.designation.ReadOnly = True
        Me.designation.Width = 150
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
        '
        '
        '
        Me.quantite.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.quantite.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.quantite.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.quantite.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.quantite.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "N2"
        DataGridViewCellStyle27.NullValue = Nothing
        Me.quantite.DefaultCellStyle = DataGridViewCellStyle27
        Me.quantite.DisplayFormat = "N3"
        Me.quantite.FillWeight = 70.0!
        Me.quantite.HeaderText = "Qte"
        Me.quantite.Increment = 1.0R
        Me.quantite.Name = "quantite"
        Me.quantite.ReadOnly = True
        Me.quantite.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.quantite.Width = 50
        '
        'UNITE
        '
        Me.UNITE.FillWeight = 50.0!
        Me.UNITE.HeaderText = "Unité"
        Me.UNITE.Name = "UNITE"
        Me.UNITE.ReadOnly = True
        Me.UNITE.Visible = False
        Me.UNITE.Width = 50
        '
        'Poids
        '
        '
        '
        '
        Me.Poids.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Poids.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Poids.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Poids.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Poids.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Poids.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Poids.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.Format = "N2"
        DataGridViewCellStyle28.NullValue = Nothing
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Poids.DefaultCellStyle = DataGridViewCellStyle28
        Me.Poids.HeaderText = "Poids"
        Me.Poids.Increment = 1.0R
        Me.Poids.Name = "Poids"
        Me.Poids.ReadOnly = True
        Me.Poids.Visible = False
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
        '
        '
        '
        Me.CARTON.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.CARTON.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.CARTON.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.CARTON.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.CARTON.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.Format = "N2"
        DataGridViewCellStyle29.NullValue = Nothing
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CARTON.DefaultCellStyle = DataGridViewCellStyle29
        Me.CARTON.FillWeight = 70.0!
        Me.CARTON.HeaderText = "Carton"
        Me.CARTON.Increment = 1.0R
        Me.CARTON.Name = "CARTON"
        Me.CARTON.ReadOnly = True
        Me.CARTON.Visible = False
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
        '
        '
        '
        Me.Palette.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Palette.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Palette.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Palette.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Palette.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Format = "N2"
        DataGridViewCellStyle30.NullValue = Nothing
        Me.Palette.DefaultCellStyle = DataGridViewCellStyle30
        Me.Palette.FillWeight = 70.0!
        Me.Palette.HeaderText = "Palette"
        Me.Palette.Increment = 1.0R
        Me.Palette.Name = "Palette"
        Me.Palette.ReadOnly = True
        Me.Palette.Visible = False
        Me.Palette.Width = 70
        '
        'prix_u
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "N"
        Me.prix_u.DefaultCellStyle = DataGridViewCellStyle31
        Me.prix_u.HeaderText = "Prix U."
        Me.prix_u.Name = "prix_u"
        Me.prix_u.ReadOnly = True
        Me.prix_u.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.prix_u.Width = 85
        '
        'tva
        '
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Format = "N"
        Me.tva.DefaultCellStyle = DataGridViewCellStyle32
        Me.tva.HeaderText = "TVA"
        Me.tva.Name = "tva"
        Me.tva.ReadOnly = True
        Me.tva.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tva.Visible = False
        '
        'ris
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle33.Format = "N"
        Me.ris.DefaultCellStyle = DataGridViewCellStyle33
        Me.ris.HeaderText = "Ris%"
        Me.ris.Name = "ris"
        Me.ris.ReadOnly = True
        Me.ris.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ris.Width = 50
        '
        'montant_ht
        '
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle34.Format = "N"
        Me.montant_ht.DefaultCellStyle = DataGridViewCellStyle34
        Me.montant_ht.HeaderText = "Montant HT"
        Me.montant_ht.MinimumWidth = 100
        Me.montant_ht.Name = "montant_ht"
        Me.montant_ht.ReadOnly = True
        Me.montant_ht.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.montant_ht.Visible = False
        '
        'benefice
        '
        '
        '
        '
        Me.benefice.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.benefice.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.benefice.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.benefice.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.benefice.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.benefice.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.benefice.ButtonFreeText.Tooltip = ""
        Me.benefice.HeaderText = "Bénéfice"
        Me.benefice.Increment = 1.0R
        Me.benefice.Name = "benefice"
        Me.benefice.ReadOnly = True
        Me.benefice.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.benefice.Visible = False
        '
        'pourcentage_marge
        '
        '
        '
        '
        Me.pourcentage_marge.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.pourcentage_marge.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.pourcentage_marge.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.pourcentage_marge.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.pourcentage_marge.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.pourcentage_marge.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.pourcentage_marge.ButtonFreeText.Tooltip = ""
        Me.pourcentage_marge.HeaderText = "pourcentage_marge"
        Me.pourcentage_marge.Increment = 1.0R
        Me.pourcentage_marge.Name = "pourcentage_marge"
        Me.pourcentage_marge.ReadOnly = True
        Me.pourcentage_marge.Visible = False
        '
        'PMP
        '
        '
        '
        '
        Me.PMP.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.PMP.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PMP.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.PMP.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.PMP.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.PMP.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.PMP.ButtonFreeText.Tooltip = ""
        Me.PMP.HeaderText = "PMP"
        Me.PMP.Increment = 1.0R
        Me.PMP.Name = "PMP"
        Me.PMP.ReadOnly = True
        Me.PMP.Visible = False
        '
        'U_Carton
        '
        '
        '
        '
        Me.U_Carton.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.U_Carton.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.U_Carton.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.U_Carton.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.U_Carton.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.U_Carton.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.U_Carton.ButtonFreeText.Tooltip = ""
        Me.U_Carton.HeaderText = "U_carton"
        Me.U_Carton.Increment = 1.0R
        Me.U_Carton.Name = "U_Carton"
        Me.U_Carton.ReadOnly = True
        Me.U_Carton.Visible = False
        '
        'Cart_Palet
        '
        '
        '
        '
        Me.Cart_Palet.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Cart_Palet.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Cart_Palet.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Cart_Palet.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Cart_Palet.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Cart_Palet.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Cart_Palet.ButtonFreeText.Tooltip = ""
        Me.Cart_Palet.HeaderText = "Cart_Palet"
        Me.Cart_Palet.Increment = 1.0R
        Me.Cart_Palet.Name = "Cart_Palet"
        Me.Cart_Palet.ReadOnly = True
        Me.Cart_Palet.Visible = False
        '
        'U_Poids
        '
        '
        '
        '
        Me.U_Poids.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.U_Poids.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.U_Poids.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.U_Poids.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.U_Poids.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.U_Poids.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.U_Poids.ButtonFreeText.Tooltip = ""
        Me.U_Poids.HeaderText = "U_Poids"
        Me.U_Poids.Increment = 1.0R
        Me.U_Poids.Name = "U_Poids"
        Me.U_Poids.ReadOnly = True
        Me.U_Poids.Visible = False
        '
        'TTC
        '
        Me.TTC.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        '
        '
        '
        Me.TTC.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.TTC.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.TTC.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TTC.BackgroundStyle.TextColor = System.Drawing.SystemColors.WindowText
        '
        '
        '
        Me.TTC.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.TTC.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.TTC.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.TTC.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.TTC.ButtonFreeText.Tooltip = ""
        Me.TTC.HeaderText = "TTC"
        Me.TTC.Increment = 1.0R
        Me.TTC.MinimumWidth = 95
        Me.TTC.Name = "TTC"
        Me.TTC.ReadOnly = True
        '
        'MONTANT_TVA
        '
        '
        '
        '
        Me.MONTANT_TVA.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.MONTANT_TVA.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.MONTANT_TVA.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.MONTANT_TVA.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.MONTANT_TVA.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.MONTANT_TVA.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.MONTANT_TVA.ButtonFreeText.Tooltip = ""
        Me.MONTANT_TVA.HeaderText = "MONTANT_TVA"
        Me.MONTANT_TVA.Increment = 1.0R
        Me.MONTANT_TVA.Name = "MONTANT_TVA"
        Me.MONTANT_TVA.ReadOnly = True
        Me.MONTANT_TVA.Visible = False
        '
        'RIS_CHIFFRE
        '
        '
        '
        '
        Me.RIS_CHIFFRE.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.RIS_CHIFFRE.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RIS_CHIFFRE.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.RIS_CHIFFRE.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.RIS_CHIFFRE.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.RIS_CHIFFRE.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.RIS_CHIFFRE.ButtonFreeText.Tooltip = ""
        Me.RIS_CHIFFRE.HeaderText = "RIS_CHIFFRE"
        Me.RIS_CHIFFRE.Increment = 1.0R
        Me.RIS_CHIFFRE.Name = "RIS_CHIFFRE"
        Me.RIS_CHIFFRE.ReadOnly = True
        Me.RIS_CHIFFRE.Visible = False
        '
        'preparer
        '
        Me.preparer.HeaderText = "preparer"
        Me.preparer.Name = "preparer"
        Me.preparer.ReadOnly = True
        Me.preparer.Visible = False
        '
        'LOTID
        '
        Me.LOTID.HeaderText = "LOTID"
        Me.LOTID.Name = "LOTID"
        Me.LOTID.ReadOnly = True
        Me.LOTID.Visible = False
        '
        'LOTCODE
        '
        Me.LOTCODE.HeaderText = "LOTCODE"
        Me.LOTCODE.Name = "LOTCODE"
        Me.LOTCODE.ReadOnly = True
        Me.LOTCODE.Visible = False
        '
        'DATEPEREMP
        '
        DataGridViewCellStyle35.Format = "d"
        DataGridViewCellStyle35.NullValue = Nothing
        Me.DATEPEREMP.DefaultCellStyle = DataGridViewCellStyle35
        Me.DATEPEREMP.HeaderText = "DATEPEREMP"
        Me.DATEPEREMP.Name = "DATEPEREMP"
        Me.DATEPEREMP.ReadOnly = True
        Me.DATEPEREMP.Visible = False
        '
        'DATEALERT
        '
        Me.DATEALERT.HeaderText = "DATEALERT"
        Me.DATEALERT.Name = "DATEALERT"
        Me.DATEALERT.ReadOnly = True
        Me.DATEALERT.Visible = False
        '
        'POSFormbis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1129, 827)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.RubriqueLigneArticel_Menu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.RubriqueLigneArticel_Menu
        Me.Name = "POSFormbis"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DRADETO-TPV"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.RubriqueLigneArticel_Menu.ResumeLayout(False)
        Me.RubriqueLigneArticel_Menu.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Clients_pnl.ResumeLayout(False)
        CType(Me.Remise_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LigneArticles_Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.TotalTVA_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Total_ttc_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.tiers_Solde_DBL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.total_av_remise_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FavContextMenuStrip.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.Qte_Input, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Prix_Input, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
