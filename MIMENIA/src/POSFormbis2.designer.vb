Partial Class POSFormbis2
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(POSFormbis2))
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
        RubriqueLigneArticel_Menu = New System.Windows.Forms.MenuStrip()
        ParamètresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        VendeurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        AnnulerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Panel2 = New System.Windows.Forms.Panel()
        Observation_txt = New System.Windows.Forms.TextBox()
        Clients_pnl = New System.Windows.Forms.Panel()
        Remise_dbl = New DevComponents.Editors.DoubleInput()
        echange_btn = New DevExpress.XtraEditors.SimpleButton()
        LigneArticles_Grid = New System.Windows.Forms.DataGridView()
        Panel9 = New System.Windows.Forms.Panel()
        Coulisage_btn = New DevExpress.XtraEditors.SimpleButton()
        Retour_btn = New DevExpress.XtraEditors.SimpleButton()
        Designation_btn = New DevExpress.XtraEditors.SimpleButton()
        Nb_Ligne_lbl = New System.Windows.Forms.Label()
        Recherche_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        DeleteLigen_btn = New DevExpress.XtraEditors.SimpleButton()
        Label18 = New System.Windows.Forms.Label()
        UpLigne_btn = New DevExpress.XtraEditors.SimpleButton()
        DownLine_btn = New DevExpress.XtraEditors.SimpleButton()
        Panel14 = New System.Windows.Forms.Panel()
        Label1 = New System.Windows.Forms.Label()
        Quantite_btn = New DevExpress.XtraEditors.SimpleButton()
        Ebcaisser_btn = New DevExpress.XtraEditors.SimpleButton()
        Preview_btn = New DevExpress.XtraEditors.SimpleButton()
        OpenCashdrawer_btn = New DevExpress.XtraEditors.SimpleButton()
        TotalTVA_dbl = New DevComponents.Editors.DoubleInput()
        Prix_btn = New DevExpress.XtraEditors.SimpleButton()
        Total_ttc_dbl = New DevComponents.Editors.DoubleInput()
        Label19 = New System.Windows.Forms.Label()
        Remise_btn = New DevExpress.XtraEditors.SimpleButton()
        Solde_lbl = New System.Windows.Forms.Label()
        Vider_btn = New DevExpress.XtraEditors.SimpleButton()
        Panel3 = New System.Windows.Forms.Panel()
        ListeClients_btn = New DevExpress.XtraEditors.SimpleButton()
        BonenAttente_btn = New DevExpress.XtraEditors.SimpleButton()
        tiers_Solde_DBL = New DevComponents.Editors.DoubleInput()
        NewProduct_btn = New DevExpress.XtraEditors.SimpleButton()
        ModePrix_btn = New DevExpress.XtraEditors.SimpleButton()
        Num_effet_lbl = New System.Windows.Forms.Label()
        Heure_lbl = New System.Windows.Forms.Label()
        id_tiers_lbl = New System.Windows.Forms.Label()
        Date_lbl = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Client_lbl = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        total_av_remise_dbl = New DevComponents.Editors.DoubleInput()
        DateHeureTimer = New System.Windows.Forms.Timer()
        ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip()
        ConfigurerLesColonnesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ListeDesArticlesVendusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Timer1 = New System.Windows.Forms.Timer()
        Panel11 = New System.Windows.Forms.Panel()
        FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        PosButt1 = New Pos_Butt.PosButt()
        FavContextMenuStrip = New System.Windows.Forms.ContextMenuStrip()
        LierÀUnProduitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        PosButt2 = New Pos_Butt.PosButt()
        PosButt3 = New Pos_Butt.PosButt()
        PosButt4 = New Pos_Butt.PosButt()
        PosButt5 = New Pos_Butt.PosButt()
        PosButt6 = New Pos_Butt.PosButt()
        PosButt7 = New Pos_Butt.PosButt()
        PosButt8 = New Pos_Butt.PosButt()
        PosButt9 = New Pos_Butt.PosButt()
        PosButt10 = New Pos_Butt.PosButt()
        PosButt11 = New Pos_Butt.PosButt()
        PosButt12 = New Pos_Butt.PosButt()
        PosButt13 = New Pos_Butt.PosButt()
        PosButt14 = New Pos_Butt.PosButt()
        PosButt15 = New Pos_Butt.PosButt()
        PosButt16 = New Pos_Butt.PosButt()
        PosButt17 = New Pos_Butt.PosButt()
        PosButt18 = New Pos_Butt.PosButt()
        PosButt19 = New Pos_Butt.PosButt()
        PosButt20 = New Pos_Butt.PosButt()
        PosButt21 = New Pos_Butt.PosButt()
        PosButt22 = New Pos_Butt.PosButt()
        PosButt23 = New Pos_Butt.PosButt()
        PosButt24 = New Pos_Butt.PosButt()
        PosButt25 = New Pos_Butt.PosButt()
        FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        FAV_1_btn = New System.Windows.Forms.Button()
        FAV_2_btn = New System.Windows.Forms.Button()
        FAV_3_btn = New System.Windows.Forms.Button()
        FAV_4_btn = New System.Windows.Forms.Button()
        FAV_5_btn = New System.Windows.Forms.Button()
        FAV_6_btn = New System.Windows.Forms.Button()
        FAV_7_btn = New System.Windows.Forms.Button()
        FAV_8_btn = New System.Windows.Forms.Button()
        FAV_9_btN = New System.Windows.Forms.Button()
        FAV_10_btn = New System.Windows.Forms.Button()
        FAV_11_btn = New System.Windows.Forms.Button()
        FAV_12_btn = New System.Windows.Forms.Button()
        Panel1 = New System.Windows.Forms.Panel()
        Vendeur_name_lbl = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Favoris_btn = New DevExpress.XtraEditors.SimpleButton()
        EditProduct_btn = New DevExpress.XtraEditors.SimpleButton()
        ListeArticle_btn = New DevExpress.XtraEditors.SimpleButton()
        MettreAttente_btn = New DevExpress.XtraEditors.SimpleButton()
        Button1 = New System.Windows.Forms.Button()
        Panel5 = New System.Windows.Forms.Panel()
        POSTiquetListe_btn = New DevExpress.XtraEditors.SimpleButton()
        IdTextBox = New System.Windows.Forms.TextBox()
        Label7 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Qte_Input = New DevComponents.Editors.DoubleInput()
        Label22 = New System.Windows.Forms.Label()
        Prix_Input = New DevComponents.Editors.DoubleInput()
        Exit_btn = New DevExpress.XtraEditors.SimpleButton()
        LigneID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        to_update = New System.Windows.Forms.DataGridViewTextBoxColumn()
        num = New System.Windows.Forms.DataGridViewTextBoxColumn()
        stockTailleID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        id_article = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CodeBarre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        reference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        designation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        quantite = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        UNITE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Poids = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        CARTON = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Palette = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        prix_u = New System.Windows.Forms.DataGridViewTextBoxColumn()
        tva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        ris = New System.Windows.Forms.DataGridViewTextBoxColumn()
        montant_ht = New System.Windows.Forms.DataGridViewTextBoxColumn()
        benefice = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        pourcentage_marge = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        PMP = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        U_Carton = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Cart_Palet = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        U_Poids = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        TTC = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        MONTANT_TVA = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        RIS_CHIFFRE = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        preparer = New System.Windows.Forms.DataGridViewComboBoxColumn()
        LOTID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        LOTCODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        DATEPEREMP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        DATEALERT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        RubriqueLigneArticel_Menu.SuspendLayout()
        Panel2.SuspendLayout()
        Clients_pnl.SuspendLayout()
        CType(Remise_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LigneArticles_Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Panel9.SuspendLayout()
        Panel14.SuspendLayout()
        CType(TotalTVA_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Total_ttc_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        Panel3.SuspendLayout()
        CType(tiers_Solde_DBL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(total_av_remise_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        ContextMenuStrip1.SuspendLayout()
        Panel11.SuspendLayout()
        FlowLayoutPanel1.SuspendLayout()
        FavContextMenuStrip.SuspendLayout()
        FlowLayoutPanel2.SuspendLayout()
        Panel1.SuspendLayout()
        Panel5.SuspendLayout()
        CType(Qte_Input, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Prix_Input, System.ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' RubriqueLigneArticel_Menu
        RubriqueLigneArticel_Menu.BackColor = Color.White
        RubriqueLigneArticel_Menu.Dock = DockStyle.Bottom
        RubriqueLigneArticel_Menu.ImageScalingSize = New Size(20, 20)
        RubriqueLigneArticel_Menu.Items.AddRange(New ToolStripItem() {ParamètresToolStripMenuItem, VendeurToolStripMenuItem, AnnulerToolStripMenuItem})
        RubriqueLigneArticel_Menu.Location = New Point(0, 988)
        RubriqueLigneArticel_Menu.Name = "RubriqueLigneArticel_Menu"
        RubriqueLigneArticel_Menu.Size = New Size(1505, 30)
        RubriqueLigneArticel_Menu.TabIndex = 0
        RubriqueLigneArticel_Menu.Text = "MenuStrip1"
        RubriqueLigneArticel_Menu.Visible = False
        ' ParamètresToolStripMenuItem
        ParamètresToolStripMenuItem.Name = "ParamètresToolStripMenuItem"
        ParamètresToolStripMenuItem.Size = New Size(96, 26)
        ParamètresToolStripMenuItem.Text = "Paramètres"
        ParamètresToolStripMenuItem.Visible = False
        ' VendeurToolStripMenuItem
        VendeurToolStripMenuItem.Name = "VendeurToolStripMenuItem"
        VendeurToolStripMenuItem.Size = New Size(77, 26)
        VendeurToolStripMenuItem.Text = "Vendeur"
        VendeurToolStripMenuItem.Visible = False
        ' AnnulerToolStripMenuItem
        AnnulerToolStripMenuItem.Name = "AnnulerToolStripMenuItem"
        AnnulerToolStripMenuItem.Size = New Size(74, 26)
        AnnulerToolStripMenuItem.Text = "Annuler"
        AnnulerToolStripMenuItem.Visible = False
        ' Panel2
        Panel2.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        Panel2.BackgroundImageLayout = ImageLayout.Stretch
        Panel2.Controls.Add(Observation_txt)
        Panel2.Controls.Add(Clients_pnl)
        Panel2.Controls.Add(echange_btn)
        Panel2.Controls.Add(LigneArticles_Grid)
        Panel2.Controls.Add(Panel9)
        Panel2.Controls.Add(Panel14)
        Panel2.Controls.Add(Panel3)
        Panel2.Dock = DockStyle.Left
        Panel2.Location = New Point(0, 0)
        Panel2.Margin = New Padding(4)
        Panel2.Name = "Panel2"
        Panel2.Padding = New Padding(3, 2, 3, 6)
        Panel2.Size = New Size(609, 1018)
        Panel2.TabIndex = 1
        ' Observation_txt
        Observation_txt.Location = New Point(315, 305)
        Observation_txt.Margin = New Padding(4)
        Observation_txt.Name = "Observation_txt"
        Observation_txt.Size = New Size(132, 22)
        Observation_txt.TabIndex = 33
        Observation_txt.Visible = False
        ' Clients_pnl
        Clients_pnl.BackColor = Color.Transparent
        Clients_pnl.Controls.Add(Remise_dbl)
        Clients_pnl.Location = New Point(117, 375)
        Clients_pnl.Margin = New Padding(4)
        Clients_pnl.Name = "Clients_pnl"
        Clients_pnl.Size = New Size(331, 60)
        Clients_pnl.TabIndex = 29
        Clients_pnl.Visible = False
        ' Remise_dbl
        Remise_dbl.AllowEmptyState = False
        Remise_dbl.BackgroundStyle.BackColor = Color.White
        Remise_dbl.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Remise_dbl.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Remise_dbl.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Remise_dbl.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Remise_dbl.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Remise_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Remise_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Remise_dbl.BackgroundStyle.PaddingRight = 10
        Remise_dbl.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Remise_dbl.ButtonCalculator.Tooltip = ""
        Remise_dbl.ButtonClear.Tooltip = ""
        Remise_dbl.ButtonCustom.Tooltip = ""
        Remise_dbl.ButtonCustom2.Tooltip = ""
        Remise_dbl.ButtonDropDown.Tooltip = ""
        Remise_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Remise_dbl.ButtonFreeText.Tooltip = ""
        Remise_dbl.Colors.Highlight = Color.FromArgb(CByte(255), CByte(255), CByte(128))
        Remise_dbl.Colors.HighlightText = Color.Red
        Remise_dbl.DisabledBackColor = Color.White
        Remise_dbl.Enabled = False
        Remise_dbl.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.None
        Remise_dbl.FocusHighlightColor = Color.FromArgb(CByte(255), CByte(255), CByte(128))
        Remise_dbl.FocusHighlightEnabled = True
        Remise_dbl.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Remise_dbl.ForeColor = Color.Black
        Remise_dbl.Increment = 1R
        Remise_dbl.IsInputReadOnly = True
        Remise_dbl.Location = New Point(787, 30)
        Remise_dbl.Margin = New Padding(4)
        Remise_dbl.Name = "Remise_dbl"
        Remise_dbl.Size = New Size(167, 27)
        Remise_dbl.TabIndex = 27
        Remise_dbl.TabStop = False
        Remise_dbl.Visible = False
        ' echange_btn
        echange_btn.AccessibleRole = AccessibleRole.PushButton
        echange_btn.AllowFocus = False
        echange_btn.Image = CType(resources.GetObject("echange_btn.Image"), Image)
        echange_btn.Location = New Point(277, 567)
        echange_btn.Margin = New Padding(4, 4, 13, 4)
        echange_btn.Name = "echange_btn"
        echange_btn.Size = New Size(53, 49)
        echange_btn.TabIndex = 26
        echange_btn.TabStop = False
        echange_btn.ToolTip = "Supprimer la ligne séléctionnée"
        echange_btn.Visible = False
        ' LigneArticles_Grid
        LigneArticles_Grid.AllowUserToAddRows = False
        LigneArticles_Grid.AllowUserToDeleteRows = False
        LigneArticles_Grid.BackgroundColor = Color.White
        LigneArticles_Grid.BorderStyle = BorderStyle.Fixed3D
        LigneArticles_Grid.CellBorderStyle = DataGridViewCellBorderStyle.SingleHorizontal
        LigneArticles_Grid.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = Color.FromArgb(CByte(228), CByte(228), CByte(228))
        DataGridViewCellStyle1.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle1.ForeColor = Color.FromArgb(CByte(127), CByte(127), CByte(127))
        DataGridViewCellStyle1.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = DataGridViewTriState.[True]
        LigneArticles_Grid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        LigneArticles_Grid.ColumnHeadersHeight = 29
        LigneArticles_Grid.Columns.AddRange(New DataGridViewColumn() {LigneID, to_update, num, stockTailleID, id_article, CodeBarre, reference, designation, quantite, UNITE, Poids, CARTON, Palette, prix_u, tva, ris, montant_ht, benefice, pourcentage_marge, PMP, U_Carton, Cart_Palet, U_Poids, TTC, MONTANT_TVA, RIS_CHIFFRE, preparer, LOTID, LOTCODE, DATEPEREMP, DATEALERT})
        DataGridViewCellStyle2.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = SystemColors.Window
        DataGridViewCellStyle2.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle2.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        DataGridViewCellStyle2.SelectionBackColor = Color.Gainsboro
        DataGridViewCellStyle2.SelectionForeColor = SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = DataGridViewTriState.[False]
        LigneArticles_Grid.DefaultCellStyle = DataGridViewCellStyle2
        LigneArticles_Grid.Dock = DockStyle.Fill
        LigneArticles_Grid.EnableHeadersVisualStyles = False
        LigneArticles_Grid.GridColor = Color.FromArgb(CByte(208), CByte(215), CByte(229))
        LigneArticles_Grid.Location = New Point(3, 84)
        LigneArticles_Grid.Margin = New Padding(4)
        LigneArticles_Grid.MultiSelect = False
        LigneArticles_Grid.Name = "LigneArticles_Grid"
        LigneArticles_Grid.ReadOnly = True
        LigneArticles_Grid.RowHeadersBorderStyle = DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle3.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.BackColor = SystemColors.Control
        DataGridViewCellStyle3.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle3.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        DataGridViewCellStyle3.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = DataGridViewTriState.[True]
        LigneArticles_Grid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        LigneArticles_Grid.RowHeadersVisible = False
        LigneArticles_Grid.RowHeadersWidth = 5
        DataGridViewCellStyle4.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LigneArticles_Grid.RowsDefaultCellStyle = DataGridViewCellStyle4
        LigneArticles_Grid.RowTemplate.DefaultCellStyle.Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LigneArticles_Grid.RowTemplate.Height = 30
        LigneArticles_Grid.ScrollBars = ScrollBars.Vertical
        LigneArticles_Grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        LigneArticles_Grid.Size = New Size(603, 533)
        LigneArticles_Grid.TabIndex = 2
        LigneArticles_Grid.TabStop = False
        ' Panel9
        Panel9.BackColor = Color.White
        Panel9.Controls.Add(Coulisage_btn)
        Panel9.Controls.Add(Retour_btn)
        Panel9.Controls.Add(Designation_btn)
        Panel9.Controls.Add(Nb_Ligne_lbl)
        Panel9.Controls.Add(Recherche_txt)
        Panel9.Controls.Add(DeleteLigen_btn)
        Panel9.Controls.Add(Label18)
        Panel9.Controls.Add(UpLigne_btn)
        Panel9.Controls.Add(DownLine_btn)
        Panel9.Dock = DockStyle.Bottom
        Panel9.Location = New Point(3, 617)
        Panel9.Margin = New Padding(4)
        Panel9.Name = "Panel9"
        Panel9.Padding = New Padding(0, 6, 0, 6)
        Panel9.Size = New Size(603, 97)
        Panel9.TabIndex = 2
        ' Coulisage_btn
        Coulisage_btn.AccessibleRole = AccessibleRole.PushButton
        Coulisage_btn.AllowFocus = False
        Coulisage_btn.Image = CType(resources.GetObject("Coulisage_btn.Image"), Image)
        Coulisage_btn.Location = New Point(337, 7)
        Coulisage_btn.Margin = New Padding(4, 4, 13, 4)
        Coulisage_btn.Name = "Coulisage_btn"
        Coulisage_btn.Size = New Size(53, 49)
        Coulisage_btn.TabIndex = 28
        Coulisage_btn.TabStop = False
        Coulisage_btn.ToolTip = "Incrimenter la quantité selon le carton"
        ' Retour_btn
        Retour_btn.AccessibleRole = AccessibleRole.PushButton
        Retour_btn.AllowFocus = False
        Retour_btn.Image = CType(resources.GetObject("Retour_btn.Image"), Image)
        Retour_btn.Location = New Point(408, 7)
        Retour_btn.Margin = New Padding(4, 4, 13, 4)
        Retour_btn.Name = "Retour_btn"
        Retour_btn.Size = New Size(53, 49)
        Retour_btn.TabIndex = 27
        Retour_btn.TabStop = False
        Retour_btn.ToolTip = "Retourner un article"
        ' Designation_btn
        Designation_btn.AccessibleRole = AccessibleRole.PushButton
        Designation_btn.AllowFocus = False
        Designation_btn.Image = CType(resources.GetObject("Designation_btn.Image"), Image)
        Designation_btn.Location = New Point(536, 7)
        Designation_btn.Margin = New Padding(0, 4, 4, 4)
        Designation_btn.Name = "Designation_btn"
        Designation_btn.Size = New Size(53, 49)
        Designation_btn.TabIndex = 17
        Designation_btn.TabStop = False
        Designation_btn.ToolTip = "Désignation"
        ' Nb_Ligne_lbl
        Nb_Ligne_lbl.AutoSize = True
        Nb_Ligne_lbl.BackColor = Color.Transparent
        Nb_Ligne_lbl.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Nb_Ligne_lbl.ForeColor = Color.DimGray
        Nb_Ligne_lbl.Location = New Point(148, 11)
        Nb_Ligne_lbl.Margin = New Padding(4, 0, 4, 0)
        Nb_Ligne_lbl.Name = "Nb_Ligne_lbl"
        Nb_Ligne_lbl.Size = New Size(76, 17)
        Nb_Ligne_lbl.TabIndex = 25
        Nb_Ligne_lbl.Text = "Nb Lignes :"
        ' Recherche_txt
        Recherche_txt.Border.Class = "TextBoxBorder"
        Recherche_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Recherche_txt.ButtonCustom.Tooltip = ""
        Recherche_txt.ButtonCustom2.Tooltip = ""
        Recherche_txt.BackColor = Color.WhiteSmoke
        Recherche_txt.Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Recherche_txt.Location = New Point(5, 63)
        Recherche_txt.Margin = New Padding(4)
        Recherche_txt.Name = "Recherche_txt"
        Recherche_txt.PreventEnterBeep = True
        Recherche_txt.Size = New Size(584, 26)
        Recherche_txt.TabIndex = 1
        Recherche_txt.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonFocused
        Recherche_txt.WatermarkColor = Color.DarkGray
        Recherche_txt.WatermarkText = "Article"
        ' DeleteLigen_btn
        DeleteLigen_btn.AccessibleRole = AccessibleRole.PushButton
        DeleteLigen_btn.AllowFocus = False
        DeleteLigen_btn.Image = CType(resources.GetObject("DeleteLigen_btn.Image"), Image)
        DeleteLigen_btn.Location = New Point(472, 7)
        DeleteLigen_btn.Margin = New Padding(4, 4, 13, 4)
        DeleteLigen_btn.Name = "DeleteLigen_btn"
        DeleteLigen_btn.Size = New Size(53, 49)
        DeleteLigen_btn.TabIndex = 13
        DeleteLigen_btn.TabStop = False
        DeleteLigen_btn.ToolTip = "Supprimer la ligne séléctionnée"
        ' Label18
        Label18.AutoSize = True
        Label18.BackColor = Color.Transparent
        Label18.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label18.ForeColor = Color.DimGray
        Label18.Location = New Point(148, 33)
        Label18.Margin = New Padding(4, 0, 4, 0)
        Label18.Name = "Label18"
        Label18.Size = New Size(79, 17)
        Label18.TabIndex = 25
        Label18.Text = "Nb articles :"
        ' UpLigne_btn
        UpLigne_btn.AccessibleRole = AccessibleRole.PushButton
        UpLigne_btn.AllowFocus = False
        UpLigne_btn.Image = CType(resources.GetObject("UpLigne_btn.Image"), Image)
        UpLigne_btn.Location = New Point(23, 7)
        UpLigne_btn.Margin = New Padding(0, 4, 4, 4)
        UpLigne_btn.Name = "UpLigne_btn"
        UpLigne_btn.Size = New Size(53, 49)
        UpLigne_btn.TabIndex = 18
        UpLigne_btn.TabStop = False
        ' DownLine_btn
        DownLine_btn.AccessibleRole = AccessibleRole.PushButton
        DownLine_btn.AllowFocus = False
        DownLine_btn.Image = CType(resources.GetObject("DownLine_btn.Image"), Image)
        DownLine_btn.Location = New Point(80, 7)
        DownLine_btn.Margin = New Padding(0, 4, 4, 4)
        DownLine_btn.Name = "DownLine_btn"
        DownLine_btn.Size = New Size(53, 49)
        DownLine_btn.TabIndex = 18
        DownLine_btn.TabStop = False
        ' Panel14
        Panel14.BackColor = Color.White
        Panel14.Controls.Add(Label1)
        Panel14.Controls.Add(Quantite_btn)
        Panel14.Controls.Add(Ebcaisser_btn)
        Panel14.Controls.Add(Preview_btn)
        Panel14.Controls.Add(OpenCashdrawer_btn)
        Panel14.Controls.Add(TotalTVA_dbl)
        Panel14.Controls.Add(Prix_btn)
        Panel14.Controls.Add(Total_ttc_dbl)
        Panel14.Controls.Add(Label19)
        Panel14.Controls.Add(Remise_btn)
        Panel14.Controls.Add(Solde_lbl)
        Panel14.Controls.Add(Vider_btn)
        Panel14.Dock = DockStyle.Bottom
        Panel14.Location = New Point(3, 714)
        Panel14.Margin = New Padding(4)
        Panel14.Name = "Panel14"
        Panel14.Size = New Size(603, 298)
        Panel14.TabIndex = 31
        ' Label1
        Label1.AutoSize = True
        Label1.BackColor = Color.White
        Label1.Font = New Font("Tahoma", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label1.ForeColor = Color.Black
        Label1.Location = New Point(19, 70)
        Label1.Margin = New Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New Size(36, 18)
        Label1.TabIndex = 25
        Label1.Text = "TVA"
        Label1.TextAlign = ContentAlignment.MiddleLeft
        ' Quantite_btn
        Quantite_btn.AccessibleRole = AccessibleRole.PushButton
        Quantite_btn.AllowFocus = False
        Quantite_btn.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Quantite_btn.Location = New Point(441, 98)
        Quantite_btn.Margin = New Padding(0, 4, 4, 4)
        Quantite_btn.Name = "Quantite_btn"
        Quantite_btn.Size = New Size(143, 96)
        Quantite_btn.TabIndex = 16
        Quantite_btn.TabStop = False
        Quantite_btn.Text = "Qte " & vbCrLf & "(F1)"
        ' Ebcaisser_btn
        Ebcaisser_btn.AccessibleRole = AccessibleRole.PushButton
        Ebcaisser_btn.AllowFocus = False
        Ebcaisser_btn.Appearance.BackColor = Color.FromArgb(CByte(2), CByte(175), CByte(94))
        Ebcaisser_btn.Appearance.Font = New Font("Tahoma", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Ebcaisser_btn.Appearance.ForeColor = Color.White
        Ebcaisser_btn.Appearance.Options.UseBackColor = True
        Ebcaisser_btn.Appearance.Options.UseFont = True
        Ebcaisser_btn.Appearance.Options.UseForeColor = True
        Ebcaisser_btn.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Ebcaisser_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Ebcaisser_btn.Location = New Point(293, 198)
        Ebcaisser_btn.Margin = New Padding(0)
        Ebcaisser_btn.Name = "Ebcaisser_btn"
        Ebcaisser_btn.Size = New Size(291, 96)
        Ebcaisser_btn.TabIndex = 6
        Ebcaisser_btn.TabStop = False
        Ebcaisser_btn.Text = "Régler" & vbCrLf & "F10"
        Ebcaisser_btn.ToolTip = "Encaisser l'argent et clôturer la vente"
        ' Preview_btn
        Preview_btn.AccessibleRole = AccessibleRole.PushButton
        Preview_btn.AllowFocus = False
        Preview_btn.Image = CType(resources.GetObject("Preview_btn.Image"), Image)
        Preview_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Preview_btn.Location = New Point(-1, 98)
        Preview_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Preview_btn.LookAndFeel.UseDefaultLookAndFeel = False
        Preview_btn.Margin = New Padding(0, 4, 4, 4)
        Preview_btn.Name = "Preview_btn"
        Preview_btn.Size = New Size(143, 96)
        Preview_btn.TabIndex = 14
        Preview_btn.TabStop = False
        Preview_btn.Text = "Tiquet"
        ' OpenCashdrawer_btn
        OpenCashdrawer_btn.AccessibleRole = AccessibleRole.PushButton
        OpenCashdrawer_btn.AllowFocus = False
        OpenCashdrawer_btn.Appearance.BackColor = Color.FromArgb(CByte(254), CByte(202), CByte(66))
        OpenCashdrawer_btn.Appearance.Options.UseBackColor = True
        OpenCashdrawer_btn.CausesValidation = False
        OpenCashdrawer_btn.Image = CType(resources.GetObject("OpenCashdrawer_btn.Image"), Image)
        OpenCashdrawer_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        OpenCashdrawer_btn.Location = New Point(145, 198)
        OpenCashdrawer_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        OpenCashdrawer_btn.LookAndFeel.UseDefaultLookAndFeel = False
        OpenCashdrawer_btn.Margin = New Padding(0, 4, 4, 4)
        OpenCashdrawer_btn.Name = "OpenCashdrawer_btn"
        OpenCashdrawer_btn.Size = New Size(143, 96)
        OpenCashdrawer_btn.TabIndex = 15
        OpenCashdrawer_btn.TabStop = False
        OpenCashdrawer_btn.Text = "Ouvrir tir." & vbCrLf & "Espace" & vbCrLf & "F6"
        OpenCashdrawer_btn.ToolTip = "Tiroir"
        ' TotalTVA_dbl
        TotalTVA_dbl.AllowEmptyState = False
        TotalTVA_dbl.BackgroundStyle.BackColor = Color.White
        TotalTVA_dbl.BackgroundStyle.BorderColor = Color.White
        TotalTVA_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        TotalTVA_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        TotalTVA_dbl.BackgroundStyle.PaddingRight = 10
        TotalTVA_dbl.ButtonCalculator.Tooltip = ""
        TotalTVA_dbl.ButtonClear.Tooltip = ""
        TotalTVA_dbl.ButtonCustom.Tooltip = ""
        TotalTVA_dbl.ButtonCustom2.Tooltip = ""
        TotalTVA_dbl.ButtonDropDown.Tooltip = ""
        TotalTVA_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        TotalTVA_dbl.ButtonFreeText.Tooltip = ""
        TotalTVA_dbl.DisabledBackColor = Color.White
        TotalTVA_dbl.DisabledForeColor = Color.White
        TotalTVA_dbl.Enabled = False
        TotalTVA_dbl.FocusHighlightColor = Color.Empty
        TotalTVA_dbl.Font = New Font("Tahoma", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TotalTVA_dbl.ForeColor = Color.Black
        TotalTVA_dbl.Increment = 1R
        TotalTVA_dbl.IsInputReadOnly = True
        TotalTVA_dbl.Location = New Point(5, 65)
        TotalTVA_dbl.Margin = New Padding(4)
        TotalTVA_dbl.Name = "TotalTVA_dbl"
        TotalTVA_dbl.Size = New Size(152, 26)
        TotalTVA_dbl.TabIndex = 26
        TotalTVA_dbl.TabStop = False
        ' Prix_btn
        Prix_btn.AccessibleRole = AccessibleRole.PushButton
        Prix_btn.AllowFocus = False
        Prix_btn.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Prix_btn.Image = CType(resources.GetObject("Prix_btn.Image"), Image)
        Prix_btn.Location = New Point(293, 98)
        Prix_btn.Margin = New Padding(0, 4, 4, 4)
        Prix_btn.Name = "Prix_btn"
        Prix_btn.Size = New Size(143, 96)
        Prix_btn.TabIndex = 14
        Prix_btn.TabStop = False
        Prix_btn.Text = "Prix " & vbCrLf & "F2"
        ' Total_ttc_dbl
        Total_ttc_dbl.AllowEmptyState = False
        Total_ttc_dbl.BackgroundStyle.BackColor = Color.White
        Total_ttc_dbl.BackgroundStyle.BorderColor = Color.White
        Total_ttc_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Total_ttc_dbl.BackgroundStyle.CornerDiameter = 18
        Total_ttc_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Total_ttc_dbl.BackgroundStyle.PaddingBottom = 5
        Total_ttc_dbl.BackgroundStyle.PaddingRight = 10
        Total_ttc_dbl.BackgroundStyle.PaddingTop = 5
        Total_ttc_dbl.ButtonCalculator.Tooltip = ""
        Total_ttc_dbl.ButtonClear.Tooltip = ""
        Total_ttc_dbl.ButtonCustom.Tooltip = ""
        Total_ttc_dbl.ButtonCustom2.Tooltip = ""
        Total_ttc_dbl.ButtonDropDown.Tooltip = ""
        Total_ttc_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Total_ttc_dbl.ButtonFreeText.Tooltip = ""
        Total_ttc_dbl.DisabledBackColor = Color.White
        Total_ttc_dbl.DisabledForeColor = Color.Red
        Total_ttc_dbl.Enabled = False
        Total_ttc_dbl.Font = New Font("Microsoft Tai Le", 36F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Total_ttc_dbl.ForeColor = Color.Red
        Total_ttc_dbl.Increment = 1R
        Total_ttc_dbl.Location = New Point(3, 2)
        Total_ttc_dbl.Margin = New Padding(4)
        Total_ttc_dbl.Name = "Total_ttc_dbl"
        Total_ttc_dbl.Size = New Size(587, 84)
        Total_ttc_dbl.TabIndex = 0
        Total_ttc_dbl.TabStop = False
        ' Label19
        Label19.AutoSize = True
        Label19.BackColor = Color.Transparent
        Label19.Font = New Font("Calibri", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label19.ForeColor = Color.FromArgb(CByte(6), CByte(61), CByte(117))
        Label19.Location = New Point(55, 432)
        Label19.Margin = New Padding(4, 0, 4, 0)
        Label19.Name = "Label19"
        Label19.Padding = New Padding(0, 6, 0, 0)
        Label19.Size = New Size(103, 27)
        Label19.TabIndex = 25
        Label19.Text = "Désignation :"
        Label19.Visible = False
        ' Remise_btn
        Remise_btn.AccessibleRole = AccessibleRole.PushButton
        Remise_btn.AllowFocus = False
        Remise_btn.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Remise_btn.Image = CType(resources.GetObject("Remise_btn.Image"), Image)
        Remise_btn.Location = New Point(145, 98)
        Remise_btn.Margin = New Padding(0, 4, 4, 4)
        Remise_btn.Name = "Remise_btn"
        Remise_btn.Size = New Size(143, 96)
        Remise_btn.TabIndex = 14
        Remise_btn.TabStop = False
        Remise_btn.Text = "Remis." & vbCrLf & "F3"
        ' Solde_lbl
        Solde_lbl.AutoSize = True
        Solde_lbl.BackColor = Color.Transparent
        Solde_lbl.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Solde_lbl.ForeColor = SystemColors.ActiveCaption
        Solde_lbl.Location = New Point(84, 331)
        Solde_lbl.Margin = New Padding(4, 0, 4, 0)
        Solde_lbl.Name = "Solde_lbl"
        Solde_lbl.Size = New Size(50, 17)
        Solde_lbl.TabIndex = 25
        Solde_lbl.Text = "Solde :"
        ' Vider_btn
        Vider_btn.AccessibleRole = AccessibleRole.PushButton
        Vider_btn.AllowFocus = False
        Vider_btn.Appearance.BackColor = Color.FromArgb(CByte(223), CByte(82), CByte(85))
        Vider_btn.Appearance.Options.UseBackColor = True
        Vider_btn.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Vider_btn.Image = CType(resources.GetObject("Vider_btn.Image"), Image)
        Vider_btn.Location = New Point(3, 198)
        Vider_btn.Margin = New Padding(0, 4, 4, 4)
        Vider_btn.Name = "Vider_btn"
        Vider_btn.Size = New Size(139, 96)
        Vider_btn.TabIndex = 14
        Vider_btn.TabStop = False
        Vider_btn.Text = "Annuler" & vbCrLf & "F7"
        Vider_btn.ToolTip = "Vider le bon"
        ' Panel3
        Panel3.BackColor = Color.FromArgb(CByte(218), CByte(218), CByte(218))
        Panel3.Controls.Add(ListeClients_btn)
        Panel3.Controls.Add(BonenAttente_btn)
        Panel3.Dock = DockStyle.Top
        Panel3.ForeColor = Color.FromArgb(CByte(227), CByte(227), CByte(227))
        Panel3.Location = New Point(3, 2)
        Panel3.Margin = New Padding(4)
        Panel3.Name = "Panel3"
        Panel3.Size = New Size(603, 82)
        Panel3.TabIndex = 32
        ' ListeClients_btn
        ListeClients_btn.AccessibleRole = AccessibleRole.PushButton
        ListeClients_btn.AllowFocus = False
        ListeClients_btn.Appearance.BackColor = Color.FromArgb(CByte(218), CByte(218), CByte(218))
        ListeClients_btn.Appearance.Font = New Font("Tahoma", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        ListeClients_btn.Appearance.ForeColor = Color.Black
        ListeClients_btn.Appearance.Options.UseBackColor = True
        ListeClients_btn.Appearance.Options.UseFont = True
        ListeClients_btn.Appearance.Options.UseForeColor = True
        ListeClients_btn.Image = CType(resources.GetObject("ListeClients_btn.Image"), Image)
        ListeClients_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        ListeClients_btn.Location = New Point(0, 2)
        ListeClients_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        ListeClients_btn.LookAndFeel.UseDefaultLookAndFeel = False
        ListeClients_btn.Margin = New Padding(0, 4, 4, 4)
        ListeClients_btn.Name = "ListeClients_btn"
        ListeClients_btn.Size = New Size(308, 80)
        ListeClients_btn.TabIndex = 15
        ListeClients_btn.TabStop = False
        ListeClients_btn.Text = "Clients (F9)"
        ' BonenAttente_btn
        BonenAttente_btn.AccessibleRole = AccessibleRole.PushButton
        BonenAttente_btn.AllowFocus = False
        BonenAttente_btn.Appearance.BackColor = Color.FromArgb(CByte(218), CByte(218), CByte(218))
        BonenAttente_btn.Appearance.Font = New Font("Tahoma", 11.25F, FontStyle.Bold)
        BonenAttente_btn.Appearance.ForeColor = Color.Black
        BonenAttente_btn.Appearance.Options.UseBackColor = True
        BonenAttente_btn.Appearance.Options.UseFont = True
        BonenAttente_btn.Appearance.Options.UseForeColor = True
        BonenAttente_btn.Image = CType(resources.GetObject("BonenAttente_btn.Image"), Image)
        BonenAttente_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        BonenAttente_btn.Location = New Point(312, 0)
        BonenAttente_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        BonenAttente_btn.LookAndFeel.UseDefaultLookAndFeel = False
        BonenAttente_btn.Margin = New Padding(0, 4, 4, 4)
        BonenAttente_btn.Name = "BonenAttente_btn"
        BonenAttente_btn.Size = New Size(332, 82)
        BonenAttente_btn.TabIndex = 14
        BonenAttente_btn.TabStop = False
        BonenAttente_btn.Text = "En attentes (F5)"
        ' tiers_Solde_DBL
        tiers_Solde_DBL.AllowEmptyState = False
        tiers_Solde_DBL.BackgroundStyle.BackColor = Color.FromArgb(CByte(255), CByte(255), CByte(255))
        tiers_Solde_DBL.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        tiers_Solde_DBL.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        tiers_Solde_DBL.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        tiers_Solde_DBL.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        tiers_Solde_DBL.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        tiers_Solde_DBL.BackgroundStyle.Class = "DateTimeInputBackground"
        tiers_Solde_DBL.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        tiers_Solde_DBL.BackgroundStyle.PaddingRight = 10
        tiers_Solde_DBL.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        tiers_Solde_DBL.ButtonCalculator.Tooltip = ""
        tiers_Solde_DBL.ButtonClear.Tooltip = ""
        tiers_Solde_DBL.ButtonCustom.Tooltip = ""
        tiers_Solde_DBL.ButtonCustom2.Tooltip = ""
        tiers_Solde_DBL.ButtonDropDown.Tooltip = ""
        tiers_Solde_DBL.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        tiers_Solde_DBL.ButtonFreeText.Tooltip = ""
        tiers_Solde_DBL.Colors.Highlight = Color.FromArgb(CByte(255), CByte(255), CByte(128))
        tiers_Solde_DBL.Colors.HighlightText = Color.Red
        tiers_Solde_DBL.FocusHighlightColor = Color.White
        tiers_Solde_DBL.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        tiers_Solde_DBL.ForeColor = Color.Black
        tiers_Solde_DBL.Increment = 1R
        tiers_Solde_DBL.IsInputReadOnly = True
        tiers_Solde_DBL.Location = New Point(15, 33)
        tiers_Solde_DBL.Margin = New Padding(4)
        tiers_Solde_DBL.Name = "tiers_Solde_DBL"
        tiers_Solde_DBL.Size = New Size(203, 27)
        tiers_Solde_DBL.TabIndex = 30
        tiers_Solde_DBL.TabStop = False
        ' NewProduct_btn
        NewProduct_btn.AccessibleRole = AccessibleRole.PushButton
        NewProduct_btn.AllowFocus = False
        NewProduct_btn.Appearance.BackColor = Color.FromArgb(CByte(0), CByte(138), CByte(196))
        NewProduct_btn.Appearance.Options.UseBackColor = True
        NewProduct_btn.Dock = DockStyle.Right
        NewProduct_btn.Image = CType(resources.GetObject("NewProduct_btn.Image"), Image)
        NewProduct_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.BottomCenter
        NewProduct_btn.Location = New Point(722, 0)
        NewProduct_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        NewProduct_btn.LookAndFeel.UseDefaultLookAndFeel = False
        NewProduct_btn.Margin = New Padding(0, 4, 13, 4)
        NewProduct_btn.Name = "NewProduct_btn"
        NewProduct_btn.Size = New Size(87, 90)
        NewProduct_btn.TabIndex = 28
        NewProduct_btn.TabStop = False
        NewProduct_btn.ToolTipTitle = "Nouveau produit"
        ' ModePrix_btn
        ModePrix_btn.AccessibleRole = AccessibleRole.PushButton
        ModePrix_btn.AllowFocus = False
        ModePrix_btn.Appearance.BackColor = Color.FromArgb(CByte(0), CByte(138), CByte(196))
        ModePrix_btn.Appearance.Options.UseBackColor = True
        ModePrix_btn.Dock = DockStyle.Right
        ModePrix_btn.Image = CType(resources.GetObject("ModePrix_btn.Image"), Image)
        ModePrix_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        ModePrix_btn.Location = New Point(528, 0)
        ModePrix_btn.LookAndFeel.SkinMaskColor = Color.FromArgb(CByte(255), CByte(192), CByte(255))
        ModePrix_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        ModePrix_btn.LookAndFeel.UseDefaultLookAndFeel = False
        ModePrix_btn.Margin = New Padding(0, 4, 4, 4)
        ModePrix_btn.Name = "ModePrix_btn"
        ModePrix_btn.Size = New Size(107, 90)
        ModePrix_btn.TabIndex = 34
        ModePrix_btn.TabStop = False
        ModePrix_btn.Tag = "Détail"
        ModePrix_btn.Text = "Mode de prix" & vbCrLf & "Détail"
        ' Num_effet_lbl
        Num_effet_lbl.BackColor = Color.Transparent
        Num_effet_lbl.Font = New Font("Tahoma", 11.25F)
        Num_effet_lbl.ForeColor = Color.White
        Num_effet_lbl.Location = New Point(109, 46)
        Num_effet_lbl.Margin = New Padding(4, 0, 4, 0)
        Num_effet_lbl.Name = "Num_effet_lbl"
        Num_effet_lbl.Size = New Size(156, 22)
        Num_effet_lbl.TabIndex = 24
        Num_effet_lbl.Text = "----"
        ' Heure_lbl
        Heure_lbl.BackColor = Color.Transparent
        Heure_lbl.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Heure_lbl.ForeColor = Color.White
        Heure_lbl.Location = New Point(407, 46)
        Heure_lbl.Margin = New Padding(4, 0, 4, 0)
        Heure_lbl.Name = "Heure_lbl"
        Heure_lbl.Size = New Size(92, 22)
        Heure_lbl.TabIndex = 23
        Heure_lbl.Text = "Heure:"
        ' id_tiers_lbl
        id_tiers_lbl.AutoSize = True
        id_tiers_lbl.BackColor = Color.Transparent
        id_tiers_lbl.Font = New Font("Arial", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        id_tiers_lbl.ForeColor = Color.Black
        id_tiers_lbl.Location = New Point(165, 12)
        id_tiers_lbl.Margin = New Padding(4, 0, 4, 0)
        id_tiers_lbl.Name = "id_tiers_lbl"
        id_tiers_lbl.Size = New Size(40, 22)
        id_tiers_lbl.TabIndex = 27
        id_tiers_lbl.Text = "-----"
        id_tiers_lbl.Visible = False
        ' Date_lbl
        Date_lbl.BackColor = Color.Transparent
        Date_lbl.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Date_lbl.ForeColor = Color.White
        Date_lbl.Location = New Point(273, 46)
        Date_lbl.Margin = New Padding(4, 0, 4, 0)
        Date_lbl.Name = "Date_lbl"
        Date_lbl.Size = New Size(119, 22)
        Date_lbl.TabIndex = 1
        Date_lbl.Text = "Date: 02/02/2016"
        ' Label6
        Label6.BackColor = Color.Transparent
        Label6.Font = New Font("Tahoma", 11.25F)
        Label6.ForeColor = Color.White
        Label6.Location = New Point(11, 46)
        Label6.Margin = New Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.Size = New Size(100, 22)
        Label6.TabIndex = 25
        Label6.Text = "TIQUET N° :"
        ' Client_lbl
        Client_lbl.AutoSize = True
        Client_lbl.BackColor = Color.Transparent
        Client_lbl.Font = New Font("Century Gothic", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Client_lbl.ForeColor = Color.White
        Client_lbl.Location = New Point(11, 7)
        Client_lbl.Margin = New Padding(4, 0, 4, 0)
        Client_lbl.Name = "Client_lbl"
        Client_lbl.Size = New Size(146, 23)
        Client_lbl.TabIndex = 26
        Client_lbl.Text = "-----------------"
        ' Label15
        Label15.AutoSize = True
        Label15.BackColor = Color.Transparent
        Label15.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label15.ForeColor = Color.DimGray
        Label15.Location = New Point(900, 886)
        Label15.Margin = New Padding(4, 0, 4, 0)
        Label15.Name = "Label15"
        Label15.Size = New Size(60, 17)
        Label15.TabIndex = 25
        Label15.Text = "Remise :"
        Label15.Visible = False
        ' Label13
        Label13.AutoSize = True
        Label13.BackColor = Color.Transparent
        Label13.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label13.ForeColor = Color.DimGray
        Label13.Location = New Point(911, 839)
        Label13.Margin = New Padding(4, 0, 4, 0)
        Label13.Name = "Label13"
        Label13.Size = New Size(80, 17)
        Label13.TabIndex = 25
        Label13.Text = "Av. remise :"
        Label13.Visible = False
        ' total_av_remise_dbl
        total_av_remise_dbl.AllowEmptyState = False
        total_av_remise_dbl.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.Item
        total_av_remise_dbl.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        total_av_remise_dbl.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        total_av_remise_dbl.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        total_av_remise_dbl.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        total_av_remise_dbl.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        total_av_remise_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        total_av_remise_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        total_av_remise_dbl.BackgroundStyle.PaddingRight = 10
        total_av_remise_dbl.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        total_av_remise_dbl.ButtonCalculator.Tooltip = ""
        total_av_remise_dbl.ButtonClear.Tooltip = ""
        total_av_remise_dbl.ButtonCustom.Tooltip = ""
        total_av_remise_dbl.ButtonCustom2.Tooltip = ""
        total_av_remise_dbl.ButtonDropDown.Tooltip = ""
        total_av_remise_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        total_av_remise_dbl.ButtonFreeText.Tooltip = ""
        total_av_remise_dbl.Colors.Highlight = Color.FromArgb(CByte(255), CByte(255), CByte(128))
        total_av_remise_dbl.Colors.HighlightText = Color.Red
        total_av_remise_dbl.DisabledBackColor = Color.White
        total_av_remise_dbl.Enabled = False
        total_av_remise_dbl.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.None
        total_av_remise_dbl.FocusHighlightColor = Color.FromArgb(CByte(255), CByte(255), CByte(128))
        total_av_remise_dbl.FocusHighlightEnabled = True
        total_av_remise_dbl.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        total_av_remise_dbl.ForeColor = Color.Black
        total_av_remise_dbl.Increment = 1R
        total_av_remise_dbl.IsInputReadOnly = True
        total_av_remise_dbl.Location = New Point(1005, 834)
        total_av_remise_dbl.Margin = New Padding(4)
        total_av_remise_dbl.Name = "total_av_remise_dbl"
        total_av_remise_dbl.Size = New Size(155, 27)
        total_av_remise_dbl.TabIndex = 26
        total_av_remise_dbl.TabStop = False
        total_av_remise_dbl.Visible = False
        ' DateHeureTimer
        DateHeureTimer.Enabled = True
        DateHeureTimer.Interval = 1000
        ' ContextMenuStrip1
        ContextMenuStrip1.ImageScalingSize = New Size(20, 20)
        ContextMenuStrip1.Items.AddRange(New ToolStripItem() {ConfigurerLesColonnesToolStripMenuItem})
        ContextMenuStrip1.Name = "ContextMenuStrip1"
        ContextMenuStrip1.Size = New Size(234, 28)
        ' ConfigurerLesColonnesToolStripMenuItem
        ConfigurerLesColonnesToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {ListeDesArticlesVendusToolStripMenuItem})
        ConfigurerLesColonnesToolStripMenuItem.Name = "ConfigurerLesColonnesToolStripMenuItem"
        ConfigurerLesColonnesToolStripMenuItem.Size = New Size(233, 24)
        ConfigurerLesColonnesToolStripMenuItem.Text = "Configurer les colonnes"
        ' ListeDesArticlesVendusToolStripMenuItem
        ListeDesArticlesVendusToolStripMenuItem.Name = "ListeDesArticlesVendusToolStripMenuItem"
        ListeDesArticlesVendusToolStripMenuItem.Size = New Size(250, 26)
        ListeDesArticlesVendusToolStripMenuItem.Text = "Liste des articles vendus"
        ' Timer1
        Timer1.Interval = 300
        ' Panel11
        Panel11.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        Panel11.Controls.Add(FlowLayoutPanel1)
        Panel11.Controls.Add(Label15)
        Panel11.Controls.Add(Label13)
        Panel11.Controls.Add(total_av_remise_dbl)
        Panel11.Controls.Add(FlowLayoutPanel2)
        Panel11.Dock = DockStyle.Fill
        Panel11.Location = New Point(609, 175)
        Panel11.Margin = New Padding(4)
        Panel11.Name = "Panel11"
        Panel11.Padding = New Padding(0, 0, 0, 6)
        Panel11.Size = New Size(896, 843)
        Panel11.TabIndex = 23
        ' FlowLayoutPanel1
        FlowLayoutPanel1.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        FlowLayoutPanel1.Controls.Add(PosButt1)
        FlowLayoutPanel1.Controls.Add(PosButt2)
        FlowLayoutPanel1.Controls.Add(PosButt3)
        FlowLayoutPanel1.Controls.Add(PosButt4)
        FlowLayoutPanel1.Controls.Add(PosButt5)
        FlowLayoutPanel1.Controls.Add(PosButt6)
        FlowLayoutPanel1.Controls.Add(PosButt7)
        FlowLayoutPanel1.Controls.Add(PosButt8)
        FlowLayoutPanel1.Controls.Add(PosButt9)
        FlowLayoutPanel1.Controls.Add(PosButt10)
        FlowLayoutPanel1.Controls.Add(PosButt11)
        FlowLayoutPanel1.Controls.Add(PosButt12)
        FlowLayoutPanel1.Controls.Add(PosButt13)
        FlowLayoutPanel1.Controls.Add(PosButt14)
        FlowLayoutPanel1.Controls.Add(PosButt15)
        FlowLayoutPanel1.Controls.Add(PosButt16)
        FlowLayoutPanel1.Controls.Add(PosButt17)
        FlowLayoutPanel1.Controls.Add(PosButt18)
        FlowLayoutPanel1.Controls.Add(PosButt19)
        FlowLayoutPanel1.Controls.Add(PosButt20)
        FlowLayoutPanel1.Controls.Add(PosButt21)
        FlowLayoutPanel1.Controls.Add(PosButt22)
        FlowLayoutPanel1.Controls.Add(PosButt23)
        FlowLayoutPanel1.Controls.Add(PosButt24)
        FlowLayoutPanel1.Controls.Add(PosButt25)
        FlowLayoutPanel1.Dock = DockStyle.Fill
        FlowLayoutPanel1.Location = New Point(0, 114)
        FlowLayoutPanel1.Margin = New Padding(0)
        FlowLayoutPanel1.MinimumSize = New Size(675, 625)
        FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        FlowLayoutPanel1.Padding = New Padding(7, 6, 7, 6)
        FlowLayoutPanel1.Size = New Size(896, 723)
        FlowLayoutPanel1.TabIndex = 26
        ' PosButt1
        PosButt1.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt1.BackgroundImage = CType(resources.GetObject("PosButt1.BackgroundImage"), Image)
        PosButt1.BackgroundImageLayout = ImageLayout.Stretch
        PosButt1.ContextMenuStrip = FavContextMenuStrip
        PosButt1.Location = New Point(7, 6)
        PosButt1.Margin = New Padding(0)
        PosButt1.Name = "PosButt1"
        PosButt1.Padding = New Padding(3, 2, 3, 2)
        PosButt1.Size = New Size(133, 123)
        PosButt1.TabIndex = 0
        ' FavContextMenuStrip
        FavContextMenuStrip.ImageScalingSize = New Size(20, 20)
        FavContextMenuStrip.Items.AddRange(New ToolStripItem() {LierÀUnProduitToolStripMenuItem})
        FavContextMenuStrip.Name = "FavContextMenuStrip"
        FavContextMenuStrip.Size = New Size(192, 30)
        ' LierÀUnProduitToolStripMenuItem
        LierÀUnProduitToolStripMenuItem.Image = My.Resources.Resources._1421553588_synaptic
        LierÀUnProduitToolStripMenuItem.Name = "LierÀUnProduitToolStripMenuItem"
        LierÀUnProduitToolStripMenuItem.Size = New Size(191, 26)
        LierÀUnProduitToolStripMenuItem.Text = "Lier à un produit"
        ' PosButt2
        PosButt2.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt2.BackgroundImage = CType(resources.GetObject("PosButt2.BackgroundImage"), Image)
        PosButt2.BackgroundImageLayout = ImageLayout.Stretch
        PosButt2.ContextMenuStrip = FavContextMenuStrip
        PosButt2.Location = New Point(140, 6)
        PosButt2.Margin = New Padding(0)
        PosButt2.Name = "PosButt2"
        PosButt2.Padding = New Padding(3, 2, 3, 2)
        PosButt2.Size = New Size(133, 123)
        PosButt2.TabIndex = 1
        ' PosButt3
        PosButt3.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt3.BackgroundImage = CType(resources.GetObject("PosButt3.BackgroundImage"), Image)
        PosButt3.BackgroundImageLayout = ImageLayout.Stretch
        PosButt3.ContextMenuStrip = FavContextMenuStrip
        PosButt3.Location = New Point(273, 6)
        PosButt3.Margin = New Padding(0)
        PosButt3.Name = "PosButt3"
        PosButt3.Padding = New Padding(3, 2, 3, 2)
        PosButt3.Size = New Size(133, 123)
        PosButt3.TabIndex = 2
        ' PosButt4
        PosButt4.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt4.BackgroundImage = CType(resources.GetObject("PosButt4.BackgroundImage"), Image)
        PosButt4.BackgroundImageLayout = ImageLayout.Stretch
        PosButt4.ContextMenuStrip = FavContextMenuStrip
        PosButt4.Location = New Point(406, 6)
        PosButt4.Margin = New Padding(0)
        PosButt4.Name = "PosButt4"
        PosButt4.Padding = New Padding(3, 2, 3, 2)
        PosButt4.Size = New Size(133, 123)
        PosButt4.TabIndex = 3
        ' PosButt5
        PosButt5.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt5.BackgroundImage = CType(resources.GetObject("PosButt5.BackgroundImage"), Image)
        PosButt5.BackgroundImageLayout = ImageLayout.Stretch
        PosButt5.ContextMenuStrip = FavContextMenuStrip
        PosButt5.Location = New Point(539, 6)
        PosButt5.Margin = New Padding(0)
        PosButt5.Name = "PosButt5"
        PosButt5.Padding = New Padding(3, 2, 3, 2)
        PosButt5.Size = New Size(133, 123)
        PosButt5.TabIndex = 4
        ' PosButt6
        PosButt6.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt6.BackgroundImage = CType(resources.GetObject("PosButt6.BackgroundImage"), Image)
        PosButt6.BackgroundImageLayout = ImageLayout.Stretch
        PosButt6.ContextMenuStrip = FavContextMenuStrip
        PosButt6.Location = New Point(672, 6)
        PosButt6.Margin = New Padding(0)
        PosButt6.Name = "PosButt6"
        PosButt6.Padding = New Padding(3, 2, 3, 2)
        PosButt6.Size = New Size(133, 123)
        PosButt6.TabIndex = 5
        ' PosButt7
        PosButt7.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt7.BackgroundImage = CType(resources.GetObject("PosButt7.BackgroundImage"), Image)
        PosButt7.BackgroundImageLayout = ImageLayout.Stretch
        PosButt7.ContextMenuStrip = FavContextMenuStrip
        PosButt7.Location = New Point(7, 129)
        PosButt7.Margin = New Padding(0)
        PosButt7.Name = "PosButt7"
        PosButt7.Padding = New Padding(3, 2, 3, 2)
        PosButt7.Size = New Size(133, 123)
        PosButt7.TabIndex = 6
        ' PosButt8
        PosButt8.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt8.BackgroundImage = CType(resources.GetObject("PosButt8.BackgroundImage"), Image)
        PosButt8.BackgroundImageLayout = ImageLayout.Stretch
        PosButt8.ContextMenuStrip = FavContextMenuStrip
        PosButt8.Location = New Point(140, 129)
        PosButt8.Margin = New Padding(0)
        PosButt8.Name = "PosButt8"
        PosButt8.Padding = New Padding(3, 2, 3, 2)
        PosButt8.Size = New Size(133, 123)
        PosButt8.TabIndex = 7
        ' PosButt9
        PosButt9.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt9.BackgroundImage = CType(resources.GetObject("PosButt9.BackgroundImage"), Image)
        PosButt9.BackgroundImageLayout = ImageLayout.Stretch
        PosButt9.ContextMenuStrip = FavContextMenuStrip
        PosButt9.Location = New Point(273, 129)
        PosButt9.Margin = New Padding(0)
        PosButt9.Name = "PosButt9"
        PosButt9.Padding = New Padding(3, 2, 3, 2)
        PosButt9.Size = New Size(133, 123)
        PosButt9.TabIndex = 8
        ' PosButt10
        PosButt10.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt10.BackgroundImage = CType(resources.GetObject("PosButt10.BackgroundImage"), Image)
        PosButt10.BackgroundImageLayout = ImageLayout.Stretch
        PosButt10.ContextMenuStrip = FavContextMenuStrip
        PosButt10.Location = New Point(406, 129)
        PosButt10.Margin = New Padding(0)
        PosButt10.Name = "PosButt10"
        PosButt10.Padding = New Padding(3, 2, 3, 2)
        PosButt10.Size = New Size(133, 123)
        PosButt10.TabIndex = 9
        ' PosButt11
        PosButt11.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt11.BackgroundImage = CType(resources.GetObject("PosButt11.BackgroundImage"), Image)
        PosButt11.BackgroundImageLayout = ImageLayout.Stretch
        PosButt11.ContextMenuStrip = FavContextMenuStrip
        PosButt11.Location = New Point(539, 129)
        PosButt11.Margin = New Padding(0)
        PosButt11.Name = "PosButt11"
        PosButt11.Padding = New Padding(3, 2, 3, 2)
        PosButt11.Size = New Size(133, 123)
        PosButt11.TabIndex = 10
        ' PosButt12
        PosButt12.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt12.BackgroundImage = CType(resources.GetObject("PosButt12.BackgroundImage"), Image)
        PosButt12.BackgroundImageLayout = ImageLayout.Stretch
        PosButt12.ContextMenuStrip = FavContextMenuStrip
        PosButt12.Location = New Point(672, 129)
        PosButt12.Margin = New Padding(0)
        PosButt12.Name = "PosButt12"
        PosButt12.Padding = New Padding(3, 2, 3, 2)
        PosButt12.Size = New Size(133, 123)
        PosButt12.TabIndex = 11
        ' PosButt13
        PosButt13.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt13.BackgroundImage = CType(resources.GetObject("PosButt13.BackgroundImage"), Image)
        PosButt13.BackgroundImageLayout = ImageLayout.Stretch
        PosButt13.ContextMenuStrip = FavContextMenuStrip
        PosButt13.Location = New Point(7, 252)
        PosButt13.Margin = New Padding(0)
        PosButt13.Name = "PosButt13"
        PosButt13.Padding = New Padding(3, 2, 3, 2)
        PosButt13.Size = New Size(133, 123)
        PosButt13.TabIndex = 12
        ' PosButt14
        PosButt14.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt14.BackgroundImage = CType(resources.GetObject("PosButt14.BackgroundImage"), Image)
        PosButt14.BackgroundImageLayout = ImageLayout.Stretch
        PosButt14.ContextMenuStrip = FavContextMenuStrip
        PosButt14.Location = New Point(140, 252)
        PosButt14.Margin = New Padding(0)
        PosButt14.Name = "PosButt14"
        PosButt14.Padding = New Padding(3, 2, 3, 2)
        PosButt14.Size = New Size(133, 123)
        PosButt14.TabIndex = 13
        ' PosButt15
        PosButt15.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt15.BackgroundImage = CType(resources.GetObject("PosButt15.BackgroundImage"), Image)
        PosButt15.BackgroundImageLayout = ImageLayout.Stretch
        PosButt15.ContextMenuStrip = FavContextMenuStrip
        PosButt15.Location = New Point(273, 252)
        PosButt15.Margin = New Padding(0)
        PosButt15.Name = "PosButt15"
        PosButt15.Padding = New Padding(3, 2, 3, 2)
        PosButt15.Size = New Size(133, 123)
        PosButt15.TabIndex = 14
        ' PosButt16
        PosButt16.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt16.BackgroundImage = CType(resources.GetObject("PosButt16.BackgroundImage"), Image)
        PosButt16.BackgroundImageLayout = ImageLayout.Stretch
        PosButt16.ContextMenuStrip = FavContextMenuStrip
        PosButt16.Location = New Point(406, 252)
        PosButt16.Margin = New Padding(0)
        PosButt16.Name = "PosButt16"
        PosButt16.Padding = New Padding(3, 2, 3, 2)
        PosButt16.Size = New Size(133, 123)
        PosButt16.TabIndex = 15
        ' PosButt17
        PosButt17.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt17.BackgroundImage = CType(resources.GetObject("PosButt17.BackgroundImage"), Image)
        PosButt17.BackgroundImageLayout = ImageLayout.Stretch
        PosButt17.ContextMenuStrip = FavContextMenuStrip
        PosButt17.Location = New Point(539, 252)
        PosButt17.Margin = New Padding(0)
        PosButt17.Name = "PosButt17"
        PosButt17.Padding = New Padding(3, 2, 3, 2)
        PosButt17.Size = New Size(133, 123)
        PosButt17.TabIndex = 16
        ' PosButt18
        PosButt18.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt18.BackgroundImage = CType(resources.GetObject("PosButt18.BackgroundImage"), Image)
        PosButt18.BackgroundImageLayout = ImageLayout.Stretch
        PosButt18.ContextMenuStrip = FavContextMenuStrip
        PosButt18.Location = New Point(672, 252)
        PosButt18.Margin = New Padding(0)
        PosButt18.Name = "PosButt18"
        PosButt18.Padding = New Padding(3, 2, 3, 2)
        PosButt18.Size = New Size(133, 123)
        PosButt18.TabIndex = 17
        ' PosButt19
        PosButt19.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt19.BackgroundImage = CType(resources.GetObject("PosButt19.BackgroundImage"), Image)
        PosButt19.BackgroundImageLayout = ImageLayout.Stretch
        PosButt19.ContextMenuStrip = FavContextMenuStrip
        PosButt19.Location = New Point(7, 375)
        PosButt19.Margin = New Padding(0)
        PosButt19.Name = "PosButt19"
        PosButt19.Padding = New Padding(3, 2, 3, 2)
        PosButt19.Size = New Size(133, 123)
        PosButt19.TabIndex = 18
        ' PosButt20
        PosButt20.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt20.BackgroundImage = CType(resources.GetObject("PosButt20.BackgroundImage"), Image)
        PosButt20.BackgroundImageLayout = ImageLayout.Stretch
        PosButt20.ContextMenuStrip = FavContextMenuStrip
        PosButt20.Location = New Point(140, 375)
        PosButt20.Margin = New Padding(0)
        PosButt20.Name = "PosButt20"
        PosButt20.Padding = New Padding(3, 2, 3, 2)
        PosButt20.Size = New Size(133, 123)
        PosButt20.TabIndex = 19
        ' PosButt21
        PosButt21.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt21.BackgroundImage = CType(resources.GetObject("PosButt21.BackgroundImage"), Image)
        PosButt21.BackgroundImageLayout = ImageLayout.Stretch
        PosButt21.ContextMenuStrip = FavContextMenuStrip
        PosButt21.Location = New Point(273, 375)
        PosButt21.Margin = New Padding(0)
        PosButt21.Name = "PosButt21"
        PosButt21.Padding = New Padding(3, 2, 3, 2)
        PosButt21.Size = New Size(133, 123)
        PosButt21.TabIndex = 20
        ' PosButt22
        PosButt22.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt22.BackgroundImage = CType(resources.GetObject("PosButt22.BackgroundImage"), Image)
        PosButt22.BackgroundImageLayout = ImageLayout.Stretch
        PosButt22.ContextMenuStrip = FavContextMenuStrip
        PosButt22.Location = New Point(406, 375)
        PosButt22.Margin = New Padding(0)
        PosButt22.Name = "PosButt22"
        PosButt22.Padding = New Padding(3, 2, 3, 2)
        PosButt22.Size = New Size(133, 123)
        PosButt22.TabIndex = 21
        ' PosButt23
        PosButt23.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt23.BackgroundImage = CType(resources.GetObject("PosButt23.BackgroundImage"), Image)
        PosButt23.BackgroundImageLayout = ImageLayout.Stretch
        PosButt23.ContextMenuStrip = FavContextMenuStrip
        PosButt23.Location = New Point(539, 375)
        PosButt23.Margin = New Padding(0)
        PosButt23.Name = "PosButt23"
        PosButt23.Padding = New Padding(3, 2, 3, 2)
        PosButt23.Size = New Size(133, 123)
        PosButt23.TabIndex = 22
        ' PosButt24
        PosButt24.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt24.BackgroundImage = CType(resources.GetObject("PosButt24.BackgroundImage"), Image)
        PosButt24.BackgroundImageLayout = ImageLayout.Stretch
        PosButt24.ContextMenuStrip = FavContextMenuStrip
        PosButt24.Location = New Point(672, 375)
        PosButt24.Margin = New Padding(0)
        PosButt24.Name = "PosButt24"
        PosButt24.Padding = New Padding(3, 2, 3, 2)
        PosButt24.Size = New Size(133, 123)
        PosButt24.TabIndex = 23
        ' PosButt25
        PosButt25.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        PosButt25.BackgroundImage = CType(resources.GetObject("PosButt25.BackgroundImage"), Image)
        PosButt25.BackgroundImageLayout = ImageLayout.Stretch
        PosButt25.ContextMenuStrip = FavContextMenuStrip
        PosButt25.Location = New Point(7, 498)
        PosButt25.Margin = New Padding(0)
        PosButt25.Name = "PosButt25"
        PosButt25.Padding = New Padding(3, 2, 3, 2)
        PosButt25.Size = New Size(133, 123)
        PosButt25.TabIndex = 24
        ' FlowLayoutPanel2
        FlowLayoutPanel2.BackColor = Color.FromArgb(CByte(242), CByte(242), CByte(242))
        FlowLayoutPanel2.Controls.Add(FAV_1_btn)
        FlowLayoutPanel2.Controls.Add(FAV_2_btn)
        FlowLayoutPanel2.Controls.Add(FAV_3_btn)
        FlowLayoutPanel2.Controls.Add(FAV_4_btn)
        FlowLayoutPanel2.Controls.Add(FAV_5_btn)
        FlowLayoutPanel2.Controls.Add(FAV_6_btn)
        FlowLayoutPanel2.Controls.Add(FAV_7_btn)
        FlowLayoutPanel2.Controls.Add(FAV_8_btn)
        FlowLayoutPanel2.Controls.Add(FAV_9_btN)
        FlowLayoutPanel2.Controls.Add(FAV_10_btn)
        FlowLayoutPanel2.Controls.Add(FAV_11_btn)
        FlowLayoutPanel2.Controls.Add(FAV_12_btn)
        FlowLayoutPanel2.Dock = DockStyle.Top
        FlowLayoutPanel2.Location = New Point(0, 0)
        FlowLayoutPanel2.Margin = New Padding(4, 4, 4, 0)
        FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        FlowLayoutPanel2.Padding = New Padding(7, 0, 7, 6)
        FlowLayoutPanel2.Size = New Size(896, 114)
        FlowLayoutPanel2.TabIndex = 27
        ' FAV_1_btn
        FAV_1_btn.AccessibleRole = AccessibleRole.PushButton
        FAV_1_btn.BackColor = Color.FromArgb(CByte(104), CByte(204), CByte(227))
        FAV_1_btn.Dock = DockStyle.Top
        FAV_1_btn.FlatStyle = FlatStyle.Flat
        FAV_1_btn.Font = New Font("Century Gothic", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        FAV_1_btn.ForeColor = Color.White
        FAV_1_btn.Location = New Point(7, 6)
        FAV_1_btn.Margin = New Padding(0, 6, 0, 0)
        FAV_1_btn.Name = "FAV_1_btn"
        FAV_1_btn.Size = New Size(133, 49)
        FAV_1_btn.TabIndex = 15
        FAV_1_btn.UseVisualStyleBackColor = False
        ' FAV_2_btn
        FAV_2_btn.AccessibleRole = AccessibleRole.PushButton
        FAV_2_btn.BackColor = Color.FromArgb(CByte(104), CByte(204), CByte(227))
        FAV_2_btn.Dock = DockStyle.Top
        FAV_2_btn.FlatStyle = FlatStyle.Flat
        FAV_2_btn.Font = New Font("Century Gothic", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        FAV_2_btn.ForeColor = Color.White
        FAV_2_btn.Location = New Point(140, 6)
        FAV_2_btn.Margin = New Padding(0, 6, 0, 0)
        FAV_2_btn.Name = "FAV_2_btn"
        FAV_2_btn.Size = New Size(133, 49)
        FAV_2_btn.TabIndex = 15
        FAV_2_btn.UseVisualStyleBackColor = False
        ' FAV_3_btn
        FAV_3_btn.AccessibleRole = AccessibleRole.PushButton
        FAV_3_btn.BackColor = Color.FromArgb(CByte(104), CByte(204), CByte(227))
        FAV_3_btn.Dock = DockStyle.Top
        FAV_3_btn.FlatStyle = FlatStyle.Flat
        FAV_3_btn.Font = New Font("Century Gothic", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        FAV_3_btn.ForeColor = Color.White
        FAV_3_btn.Location = New Point(273, 6)
        FAV_3_btn.Margin = New Padding(0, 6, 0, 0)
        FAV_3_btn.Name = "FAV_3_btn"
        FAV_3_btn.Size = New Size(133, 49)
        FAV_3_btn.TabIndex = 15
        FAV_3_btn.UseVisualStyleBackColor = False
        ' FAV_4_btn
        FAV_4_btn.AccessibleRole = AccessibleRole.PushButton
        FAV_4_btn.BackColor = Color.FromArgb(CByte(104), CByte(204), CByte(227))
        FAV_4_btn.Dock = DockStyle.Top
        FAV_4_btn.FlatStyle = FlatStyle.Flat
        FAV_4_btn.Font = New Font("Century Gothic", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        FAV_4_btn.ForeColor = Color.White
        FAV_4_btn.Location = New Point(406, 6)
        FAV_4_btn.Margin = New Padding(0, 6, 0, 0)
        FAV_4_btn.Name = "FAV_4_btn"
        FAV_4_btn.Size = New Size(133, 49)
        FAV_4_btn.TabIndex = 15
        FAV_4_btn.UseVisualStyleBackColor = False
        ' FAV_5_btn
        FAV_5_btn.AccessibleRole = AccessibleRole.PushButton
        FAV_5_btn.BackColor = Color.FromArgb(CByte(104), CByte(204), CByte(227))
        FAV_5_btn.Dock = DockStyle.Top
        FAV_5_btn.FlatStyle = FlatStyle.Flat
        FAV_5_btn.Font = New Font("Century Gothic", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        FAV_5_btn.ForeColor = Color.White
        FAV_5_btn.Location = New Point(539, 6)
        FAV_5_btn.Margin = New Padding(0, 6, 0, 0)
        FAV_5_btn.Name = "FAV_5_btn"
        FAV_5_btn.Size = New Size(133, 49)
        FAV_5_btn.TabIndex = 15
        FAV_5_btn.UseVisualStyleBackColor = False
        ' FAV_6_btn
        FAV_6_btn.AccessibleRole = AccessibleRole.PushButton
        FAV_6_btn.BackColor = Color.FromArgb(CByte(104), CByte(204), CByte(227))
        FAV_6_btn.Dock = DockStyle.Top
        FAV_6_btn.FlatStyle = FlatStyle.Flat
        FAV_6_btn.Font = New Font("Century Gothic", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        FAV_6_btn.ForeColor = Color.White
        FAV_6_btn.Location = New Point(672, 6)
        FAV_6_btn.Margin = New Padding(0, 6, 0, 0)
        FAV_6_btn.Name = "FAV_6_btn"
        FAV_6_btn.Size = New Size(133, 49)
        FAV_6_btn.TabIndex = 15
        FAV_6_btn.UseVisualStyleBackColor = False
        ' FAV_7_btn
        FAV_7_btn.AccessibleRole = AccessibleRole.PushButton
        FAV_7_btn.BackColor = Color.FromArgb(CByte(104), CByte(204), CByte(227))
        FAV_7_btn.Dock = DockStyle.Top
        FAV_7_btn.FlatStyle = FlatStyle.Flat
        FAV_7_btn.Font = New Font("Century Gothic", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        FAV_7_btn.ForeColor = Color.White
        FAV_7_btn.Location = New Point(7, 57)
        FAV_7_btn.Margin = New Padding(0, 2, 0, 0)
        FAV_7_btn.Name = "FAV_7_btn"
        FAV_7_btn.Size = New Size(133, 49)
        FAV_7_btn.TabIndex = 16
        FAV_7_btn.UseVisualStyleBackColor = False
        ' FAV_8_btn
        FAV_8_btn.AccessibleRole = AccessibleRole.PushButton
        FAV_8_btn.BackColor = Color.FromArgb(CByte(104), CByte(204), CByte(227))
        FAV_8_btn.Dock = DockStyle.Top
        FAV_8_btn.FlatStyle = FlatStyle.Flat
        FAV_8_btn.Font = New Font("Century Gothic", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        FAV_8_btn.ForeColor = Color.White
        FAV_8_btn.Location = New Point(140, 57)
        FAV_8_btn.Margin = New Padding(0, 2, 0, 0)
        FAV_8_btn.Name = "FAV_8_btn"
        FAV_8_btn.Size = New Size(133, 49)
        FAV_8_btn.TabIndex = 17
        FAV_8_btn.UseVisualStyleBackColor = False
        ' FAV_9_btN
        FAV_9_btN.AccessibleRole = AccessibleRole.PushButton
        FAV_9_btN.BackColor = Color.FromArgb(CByte(104), CByte(204), CByte(227))
        FAV_9_btN.Dock = DockStyle.Top
        FAV_9_btN.FlatStyle = FlatStyle.Flat
        FAV_9_btN.Font = New Font("Century Gothic", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        FAV_9_btN.ForeColor = Color.White
        FAV_9_btN.Location = New Point(273, 57)
        FAV_9_btN.Margin = New Padding(0, 2, 0, 0)
        FAV_9_btN.Name = "FAV_9_btN"
        FAV_9_btN.Size = New Size(133, 49)
        FAV_9_btN.TabIndex = 18
        FAV_9_btN.UseVisualStyleBackColor = False
        ' FAV_10_btn
        FAV_10_btn.AccessibleRole = AccessibleRole.PushButton
        FAV_10_btn.BackColor = Color.FromArgb(CByte(104), CByte(204), CByte(227))
        FAV_10_btn.Dock = DockStyle.Top
        FAV_10_btn.FlatStyle = FlatStyle.Flat
        FAV_10_btn.Font = New Font("Century Gothic", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        FAV_10_btn.ForeColor = Color.White
        FAV_10_btn.Location = New Point(406, 57)
        FAV_10_btn.Margin = New Padding(0, 2, 0, 0)
        FAV_10_btn.Name = "FAV_10_btn"
        FAV_10_btn.Size = New Size(133, 49)
        FAV_10_btn.TabIndex = 19
        FAV_10_btn.UseVisualStyleBackColor = False
        ' FAV_11_btn
        FAV_11_btn.AccessibleRole = AccessibleRole.PushButton
        FAV_11_btn.BackColor = Color.FromArgb(CByte(104), CByte(204), CByte(227))
        FAV_11_btn.Dock = DockStyle.Top
        FAV_11_btn.FlatStyle = FlatStyle.Flat
        FAV_11_btn.Font = New Font("Century Gothic", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        FAV_11_btn.ForeColor = Color.White
        FAV_11_btn.Location = New Point(539, 57)
        FAV_11_btn.Margin = New Padding(0, 2, 0, 0)
        FAV_11_btn.Name = "FAV_11_btn"
        FAV_11_btn.Size = New Size(133, 49)
        FAV_11_btn.TabIndex = 20
        FAV_11_btn.UseVisualStyleBackColor = False
        ' FAV_12_btn
        FAV_12_btn.AccessibleRole = AccessibleRole.PushButton
        FAV_12_btn.BackColor = Color.FromArgb(CByte(104), CByte(204), CByte(227))
        FAV_12_btn.Dock = DockStyle.Top
        FAV_12_btn.FlatStyle = FlatStyle.Flat
        FAV_12_btn.Font = New Font("Century Gothic", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        FAV_12_btn.ForeColor = Color.White
        FAV_12_btn.Location = New Point(672, 57)
        FAV_12_btn.Margin = New Padding(0, 2, 0, 0)
        FAV_12_btn.Name = "FAV_12_btn"
        FAV_12_btn.Size = New Size(133, 49)
        FAV_12_btn.TabIndex = 21
        FAV_12_btn.UseVisualStyleBackColor = False
        ' Panel1
        Panel1.BackColor = Color.FromArgb(CByte(0), CByte(138), CByte(196))
        Panel1.Controls.Add(Vendeur_name_lbl)
        Panel1.Controls.Add(Label2)
        Panel1.Controls.Add(Favoris_btn)
        Panel1.Controls.Add(id_tiers_lbl)
        Panel1.Controls.Add(Client_lbl)
        Panel1.Controls.Add(ModePrix_btn)
        Panel1.Controls.Add(EditProduct_btn)
        Panel1.Controls.Add(NewProduct_btn)
        Panel1.Controls.Add(ListeArticle_btn)
        Panel1.Controls.Add(tiers_Solde_DBL)
        Panel1.Dock = DockStyle.Top
        Panel1.Location = New Point(609, 85)
        Panel1.Margin = New Padding(4)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(896, 90)
        Panel1.TabIndex = 28
        ' Vendeur_name_lbl
        Vendeur_name_lbl.AutoSize = True
        Vendeur_name_lbl.BackColor = Color.Transparent
        Vendeur_name_lbl.Font = New Font("Century Gothic", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Vendeur_name_lbl.ForeColor = Color.White
        Vendeur_name_lbl.Location = New Point(120, 62)
        Vendeur_name_lbl.Margin = New Padding(4, 0, 4, 0)
        Vendeur_name_lbl.Name = "Vendeur_name_lbl"
        Vendeur_name_lbl.Size = New Size(146, 23)
        Vendeur_name_lbl.TabIndex = 37
        Vendeur_name_lbl.Text = "-----------------"
        ' Label2
        Label2.AutoSize = True
        Label2.BackColor = Color.Transparent
        Label2.Font = New Font("Century Gothic", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label2.ForeColor = Color.White
        Label2.Location = New Point(11, 62)
        Label2.Margin = New Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.Size = New Size(93, 23)
        Label2.TabIndex = 36
        Label2.Text = "Vendeur:"
        ' Favoris_btn
        Favoris_btn.AccessibleRole = AccessibleRole.PushButton
        Favoris_btn.AllowFocus = False
        Favoris_btn.Appearance.BackColor = Color.FromArgb(CByte(0), CByte(138), CByte(196))
        Favoris_btn.Appearance.Options.UseBackColor = True
        Favoris_btn.Dock = DockStyle.Right
        Favoris_btn.Image = CType(resources.GetObject("Favoris_btn.Image"), Image)
        Favoris_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.BottomCenter
        Favoris_btn.Location = New Point(421, 0)
        Favoris_btn.LookAndFeel.SkinMaskColor = Color.FromArgb(CByte(255), CByte(192), CByte(255))
        Favoris_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Favoris_btn.LookAndFeel.UseDefaultLookAndFeel = False
        Favoris_btn.Margin = New Padding(0, 4, 4, 4)
        Favoris_btn.Name = "Favoris_btn"
        Favoris_btn.Size = New Size(107, 90)
        Favoris_btn.TabIndex = 35
        Favoris_btn.TabStop = False
        Favoris_btn.Tag = "Détail"
        ' EditProduct_btn
        EditProduct_btn.AccessibleRole = AccessibleRole.PushButton
        EditProduct_btn.AllowFocus = False
        EditProduct_btn.Appearance.BackColor = Color.FromArgb(CByte(0), CByte(138), CByte(196))
        EditProduct_btn.Appearance.Options.UseBackColor = True
        EditProduct_btn.Dock = DockStyle.Right
        EditProduct_btn.Image = CType(resources.GetObject("EditProduct_btn.Image"), Image)
        EditProduct_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.BottomCenter
        EditProduct_btn.Location = New Point(635, 0)
        EditProduct_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        EditProduct_btn.LookAndFeel.UseDefaultLookAndFeel = False
        EditProduct_btn.Margin = New Padding(0, 4, 13, 4)
        EditProduct_btn.Name = "EditProduct_btn"
        EditProduct_btn.Size = New Size(87, 90)
        EditProduct_btn.TabIndex = 29
        EditProduct_btn.TabStop = False
        EditProduct_btn.ToolTipTitle = "Nouveau produit"
        ' ListeArticle_btn
        ListeArticle_btn.AccessibleRole = AccessibleRole.PushButton
        ListeArticle_btn.AllowFocus = False
        ListeArticle_btn.Appearance.BackColor = Color.FromArgb(CByte(0), CByte(138), CByte(196))
        ListeArticle_btn.Appearance.Options.UseBackColor = True
        ListeArticle_btn.Dock = DockStyle.Right
        ListeArticle_btn.Image = CType(resources.GetObject("ListeArticle_btn.Image"), Image)
        ListeArticle_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.BottomCenter
        ListeArticle_btn.Location = New Point(809, 0)
        ListeArticle_btn.LookAndFeel.SkinMaskColor = Color.FromArgb(CByte(0), CByte(158), CByte(225))
        ListeArticle_btn.LookAndFeel.SkinName = "Office 2013 Dark Gray"
        ListeArticle_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        ListeArticle_btn.LookAndFeel.UseDefaultLookAndFeel = False
        ListeArticle_btn.Margin = New Padding(0, 4, 13, 4)
        ListeArticle_btn.Name = "ListeArticle_btn"
        ListeArticle_btn.Size = New Size(87, 90)
        ListeArticle_btn.TabIndex = 14
        ListeArticle_btn.TabStop = False
        ' MettreAttente_btn
        MettreAttente_btn.AccessibleRole = AccessibleRole.PushButton
        MettreAttente_btn.AllowFocus = False
        MettreAttente_btn.Appearance.BackColor = Color.FromArgb(CByte(0), CByte(138), CByte(196))
        MettreAttente_btn.Appearance.Options.UseBackColor = True
        MettreAttente_btn.Dock = DockStyle.Right
        MettreAttente_btn.Image = CType(resources.GetObject("MettreAttente_btn.Image"), Image)
        MettreAttente_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        MettreAttente_btn.Location = New Point(726, 6)
        MettreAttente_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        MettreAttente_btn.LookAndFeel.UseDefaultLookAndFeel = False
        MettreAttente_btn.Margin = New Padding(0, 4, 4, 4)
        MettreAttente_btn.Name = "MettreAttente_btn"
        MettreAttente_btn.Size = New Size(87, 79)
        MettreAttente_btn.TabIndex = 14
        MettreAttente_btn.TabStop = False
        MettreAttente_btn.Text = "(F4)"
        MettreAttente_btn.ToolTip = "Nouveau Bon (F4)"
        ' Button1
        Button1.Location = New Point(8, 494)
        Button1.Name = "Button1"
        Button1.Size = New Size(75, 23)
        Button1.TabIndex = 27
        Button1.Text = "Button1"
        Button1.UseVisualStyleBackColor = True
        ' Panel5
        Panel5.BackColor = Color.FromArgb(CByte(0), CByte(158), CByte(225))
        Panel5.Controls.Add(POSTiquetListe_btn)
        Panel5.Controls.Add(IdTextBox)
        Panel5.Controls.Add(Num_effet_lbl)
        Panel5.Controls.Add(Label7)
        Panel5.Controls.Add(Label21)
        Panel5.Controls.Add(Heure_lbl)
        Panel5.Controls.Add(Label6)
        Panel5.Controls.Add(Qte_Input)
        Panel5.Controls.Add(Label22)
        Panel5.Controls.Add(Date_lbl)
        Panel5.Controls.Add(Prix_Input)
        Panel5.Controls.Add(MettreAttente_btn)
        Panel5.Controls.Add(Exit_btn)
        Panel5.Dock = DockStyle.Top
        Panel5.Location = New Point(609, 0)
        Panel5.Margin = New Padding(4, 4, 13, 4)
        Panel5.Name = "Panel5"
        Panel5.Padding = New Padding(0, 6, 0, 0)
        Panel5.Size = New Size(896, 85)
        Panel5.TabIndex = 19
        ' POSTiquetListe_btn
        POSTiquetListe_btn.AccessibleRole = AccessibleRole.PushButton
        POSTiquetListe_btn.AllowFocus = False
        POSTiquetListe_btn.Appearance.BackColor = Color.FromArgb(CByte(0), CByte(158), CByte(225))
        POSTiquetListe_btn.Appearance.Options.UseBackColor = True
        POSTiquetListe_btn.Dock = DockStyle.Right
        POSTiquetListe_btn.Image = CType(resources.GetObject("POSTiquetListe_btn.Image"), Image)
        POSTiquetListe_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.BottomCenter
        POSTiquetListe_btn.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        POSTiquetListe_btn.Location = New Point(639, 6)
        POSTiquetListe_btn.LookAndFeel.SkinMaskColor = Color.FromArgb(CByte(0), CByte(158), CByte(225))
        POSTiquetListe_btn.LookAndFeel.SkinName = "Office 2013 Dark Gray"
        POSTiquetListe_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        POSTiquetListe_btn.LookAndFeel.UseDefaultLookAndFeel = False
        POSTiquetListe_btn.Margin = New Padding(0, 4, 13, 4)
        POSTiquetListe_btn.Name = "POSTiquetListe_btn"
        POSTiquetListe_btn.Size = New Size(87, 79)
        POSTiquetListe_btn.TabIndex = 32
        POSTiquetListe_btn.TabStop = False
        POSTiquetListe_btn.Text = "(F8)"
        POSTiquetListe_btn.ToolTip = "Rechercher un bon"
        ' IdTextBox
        IdTextBox.Location = New Point(652, 182)
        IdTextBox.Margin = New Padding(4)
        IdTextBox.Name = "IdTextBox"
        IdTextBox.Size = New Size(379, 22)
        IdTextBox.TabIndex = 29
        ' Label7
        Label7.AutoSize = True
        Label7.BackColor = Color.Transparent
        Label7.Font = New Font("Microsoft Sans Serif", 15.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label7.ForeColor = Color.White
        Label7.Location = New Point(5, 0)
        Label7.Margin = New Padding(4, 0, 4, 0)
        Label7.Name = "Label7"
        Label7.Padding = New Padding(0, 6, 0, 0)
        Label7.Size = New Size(461, 37)
        Label7.TabIndex = 26
        Label7.Text = "SOCIETE EXEMPLE  "
        ' Label21
        Label21.AutoSize = True
        Label21.BackColor = Color.Transparent
        Label21.Font = New Font("Calibri", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label21.ForeColor = Color.DimGray
        Label21.Location = New Point(301, 185)
        Label21.Margin = New Padding(4, 0, 4, 0)
        Label21.Name = "Label21"
        Label21.Padding = New Padding(0, 6, 0, 0)
        Label21.Size = New Size(82, 27)
        Label21.TabIndex = 25
        Label21.Text = "Quantité :"
        ' Qte_Input
        Qte_Input.AllowEmptyState = False
        Qte_Input.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.Item
        Qte_Input.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Qte_Input.BackgroundStyle.Class = "DateTimeInputBackground"
        Qte_Input.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Qte_Input.BackgroundStyle.PaddingRight = 10
        Qte_Input.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Qte_Input.ButtonCalculator.Tooltip = ""
        Qte_Input.ButtonClear.Tooltip = ""
        Qte_Input.ButtonCustom.Tooltip = ""
        Qte_Input.ButtonCustom2.Tooltip = ""
        Qte_Input.ButtonDropDown.Tooltip = ""
        Qte_Input.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Qte_Input.ButtonFreeText.Tooltip = ""
        Qte_Input.Colors.Highlight = Color.FromArgb(CByte(255), CByte(255), CByte(128))
        Qte_Input.Colors.HighlightText = Color.Red
        Qte_Input.FocusHighlightColor = Color.FromArgb(CByte(255), CByte(255), CByte(128))
        Qte_Input.FocusHighlightEnabled = True
        Qte_Input.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Qte_Input.ForeColor = Color.Black
        Qte_Input.Increment = 1R
        Qte_Input.Location = New Point(1112, 199)
        Qte_Input.Margin = New Padding(4)
        Qte_Input.Name = "Qte_Input"
        Qte_Input.Size = New Size(152, 30)
        Qte_Input.TabIndex = 3
        Qte_Input.TabStop = False
        ' Label22
        Label22.AutoSize = True
        Label22.BackColor = Color.Transparent
        Label22.Font = New Font("Calibri", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label22.ForeColor = Color.DimGray
        Label22.Location = New Point(857, 196)
        Label22.Margin = New Padding(4, 0, 4, 0)
        Label22.Name = "Label22"
        Label22.Padding = New Padding(0, 6, 0, 0)
        Label22.Size = New Size(66, 27)
        Label22.TabIndex = 25
        Label22.Text = "Carton :"
        ' Prix_Input
        Prix_Input.AllowEmptyState = False
        Prix_Input.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.Item
        Prix_Input.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Prix_Input.BackgroundStyle.Class = "DateTimeInputBackground"
        Prix_Input.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Prix_Input.BackgroundStyle.PaddingRight = 10
        Prix_Input.ButtonCalculator.Tooltip = ""
        Prix_Input.ButtonClear.Tooltip = ""
        Prix_Input.ButtonCustom.Tooltip = ""
        Prix_Input.ButtonCustom2.Tooltip = ""
        Prix_Input.ButtonDropDown.Tooltip = ""
        Prix_Input.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Prix_Input.ButtonFreeText.Tooltip = ""
        Prix_Input.Colors.Highlight = Color.FromArgb(CByte(255), CByte(255), CByte(128))
        Prix_Input.Colors.HighlightText = Color.Red
        Prix_Input.FocusHighlightColor = Color.FromArgb(CByte(255), CByte(255), CByte(128))
        Prix_Input.FocusHighlightEnabled = True
        Prix_Input.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Prix_Input.ForeColor = Color.Black
        Prix_Input.Increment = 1R
        Prix_Input.Location = New Point(1415, 196)
        Prix_Input.Margin = New Padding(4)
        Prix_Input.Name = "Prix_Input"
        Prix_Input.Size = New Size(149, 30)
        Prix_Input.TabIndex = 4
        Prix_Input.TabStop = False
        ' Exit_btn
        Exit_btn.AccessibleRole = AccessibleRole.PushButton
        Exit_btn.AllowFocus = False
        Exit_btn.Appearance.BackColor = Color.FromArgb(CByte(0), CByte(158), CByte(225))
        Exit_btn.Appearance.ForeColor = Color.FromArgb(CByte(0), CByte(158), CByte(225))
        Exit_btn.Appearance.Options.UseBackColor = True
        Exit_btn.Appearance.Options.UseForeColor = True
        Exit_btn.Dock = DockStyle.Right
        Exit_btn.Image = CType(resources.GetObject("Exit_btn.Image"), Image)
        Exit_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.BottomCenter
        Exit_btn.Location = New Point(813, 6)
        Exit_btn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Exit_btn.LookAndFeel.UseDefaultLookAndFeel = False
        Exit_btn.Margin = New Padding(4)
        Exit_btn.Name = "Exit_btn"
        Exit_btn.Size = New Size(83, 79)
        Exit_btn.TabIndex = 31
        ' LigneID
        LigneID.HeaderText = "IDLigne"
        LigneID.MinimumWidth = 6
        LigneID.Name = "IDLigne"
        LigneID.ReadOnly = True
        LigneID.Width = 25
        ' to_update
        to_update.HeaderText = "ToUpdate"
        to_update.MinimumWidth = 6
        to_update.Name = "to_update"
        to_update.ReadOnly = True
        to_update.Width = 125
        ' num
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = Nothing
        num.DefaultCellStyle = DataGridViewCellStyle5
        num.FillWeight = 50F
        num.HeaderText = "N°"
        num.MinimumWidth = 30
        num.Name = "num"
        num.ReadOnly = True
        num.Visible = False
        num.Width = 30
        ' stockTailleID
        stockTailleID.HeaderText = "stockTailleID"
        stockTailleID.MinimumWidth = 6
        stockTailleID.Name = "stockTailleID"
        stockTailleID.ReadOnly = True
        stockTailleID.Visible = False
        stockTailleID.Width = 125
        ' id_article
        id_article.HeaderText = "ID"
        id_article.MinimumWidth = 6
        id_article.Name = "id_article"
        id_article.ReadOnly = True
        id_article.Resizable = DataGridViewTriState.[False]
        id_article.Visible = False
        id_article.Width = 50
        ' CodeBarre
        CodeBarre.HeaderText = "Code Barre"
        CodeBarre.MinimumWidth = 6
        CodeBarre.Name = "CodeBarre"
        CodeBarre.ReadOnly = True
        CodeBarre.Resizable = DataGridViewTriState.[False]
        CodeBarre.Visible = False
        CodeBarre.Width = 125
        ' reference
        DataGridViewCellStyle6.Alignment = DataGridViewContentAlignment.MiddleLeft
        reference.DefaultCellStyle = DataGridViewCellStyle6
        reference.HeaderText = "Référence"
        reference.MinimumWidth = 6
        reference.Name = "reference"
        reference.ReadOnly = True
        reference.Visible = False
        reference.Width = 125
        ' designation
        DataGridViewCellStyle7.Alignment = DataGridViewContentAlignment.MiddleLeft
        designation.DefaultCellStyle = DataGridViewCellStyle7
        designation.HeaderText = "Désignation"
        designation.MinimumWidth = 100
        designation.Name = "designation"
        designation.ReadOnly = True
        designation.Width = 150
        ' quantite
        quantite.BackgroundStyle.BackColor = SystemColors.Window
        quantite.BackgroundStyle.Class = "DataGridViewNumericBorder"
        quantite.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        quantite.BackgroundStyle.TextColor = SystemColors.WindowText
        quantite.ButtonClear.Tooltip = ""
        quantite.ButtonCustom.Tooltip = ""
        quantite.ButtonCustom2.Tooltip = ""
        quantite.ButtonDropDown.Tooltip = ""
        quantite.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle8.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        quantite.DefaultCellStyle = DataGridViewCellStyle8
        quantite.DisplayFormat = "N3"
        quantite.FillWeight = 70F
        quantite.HeaderText = "Qte"
        quantite.Increment = 1R
        quantite.MinimumWidth = 6
        quantite.Name = "quantite"
        quantite.ReadOnly = True
        quantite.Resizable = DataGridViewTriState.[True]
        quantite.Width = 50
        ' UNITE
        UNITE.FillWeight = 50F
        UNITE.HeaderText = "Unité"
        UNITE.MinimumWidth = 6
        UNITE.Name = "UNITE"
        UNITE.ReadOnly = True
        UNITE.Visible = False
        UNITE.Width = 50
        ' Poids
        Poids.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Poids.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Poids.ButtonClear.Tooltip = ""
        Poids.ButtonCustom.Tooltip = ""
        Poids.ButtonCustom2.Tooltip = ""
        Poids.ButtonDropDown.Tooltip = ""
        Poids.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle9.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.BackColor = SystemColors.Window
        DataGridViewCellStyle9.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle9.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        DataGridViewCellStyle9.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = SystemColors.WindowText
        DataGridViewCellStyle9.WrapMode = DataGridViewTriState.[False]
        Poids.DefaultCellStyle = DataGridViewCellStyle9
        Poids.HeaderText = "Poids"
        Poids.Increment = 1R
        Poids.MinimumWidth = 6
        Poids.Name = "Poids"
        Poids.ReadOnly = True
        Poids.Visible = False
        Poids.Width = 125
        ' CARTON
        CARTON.BackgroundStyle.BackColor = SystemColors.Control
        CARTON.BackgroundStyle.Class = "DataGridViewNumericBorder"
        CARTON.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        CARTON.BackgroundStyle.TextColor = SystemColors.WindowText
        CARTON.ButtonClear.Tooltip = ""
        CARTON.ButtonCustom.Tooltip = ""
        CARTON.ButtonCustom2.Tooltip = ""
        CARTON.ButtonDropDown.Tooltip = ""
        CARTON.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle10.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.BackColor = SystemColors.Control
        DataGridViewCellStyle10.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle10.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        DataGridViewCellStyle10.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = SystemColors.WindowText
        DataGridViewCellStyle10.WrapMode = DataGridViewTriState.[True]
        CARTON.DefaultCellStyle = DataGridViewCellStyle10
        CARTON.FillWeight = 70F
        CARTON.HeaderText = "Carton"
        CARTON.Increment = 1R
        CARTON.MinimumWidth = 6
        CARTON.Name = "CARTON"
        CARTON.ReadOnly = True
        CARTON.Visible = False
        CARTON.Width = 70
        ' Palette
        Palette.BackgroundStyle.BackColor = SystemColors.Window
        Palette.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Palette.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Palette.BackgroundStyle.TextColor = SystemColors.WindowText
        Palette.ButtonClear.Tooltip = ""
        Palette.ButtonCustom.Tooltip = ""
        Palette.ButtonCustom2.Tooltip = ""
        Palette.ButtonDropDown.Tooltip = ""
        Palette.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle11.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Palette.DefaultCellStyle = DataGridViewCellStyle11
        Palette.FillWeight = 70F
        Palette.HeaderText = "Palette"
        Palette.Increment = 1R
        Palette.MinimumWidth = 6
        Palette.Name = "Palette"
        Palette.ReadOnly = True
        Palette.Visible = False
        Palette.Width = 70
        ' prix_u
        DataGridViewCellStyle12.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N"
        prix_u.DefaultCellStyle = DataGridViewCellStyle12
        prix_u.HeaderText = "Prix U."
        prix_u.MinimumWidth = 6
        prix_u.Name = "prix_u"
        prix_u.ReadOnly = True
        prix_u.Resizable = DataGridViewTriState.[True]
        prix_u.Width = 85
        ' tva
        DataGridViewCellStyle13.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N"
        tva.DefaultCellStyle = DataGridViewCellStyle13
        tva.HeaderText = "TVA"
        tva.MinimumWidth = 6
        tva.Name = "tva"
        tva.ReadOnly = True
        tva.Resizable = DataGridViewTriState.[True]
        tva.Visible = False
        tva.Width = 125
        ' ris
        DataGridViewCellStyle14.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle14.ForeColor = Color.Red
        DataGridViewCellStyle14.Format = "N"
        ris.DefaultCellStyle = DataGridViewCellStyle14
        ris.HeaderText = "Ris%"
        ris.MinimumWidth = 6
        ris.Name = "ris"
        ris.ReadOnly = True
        ris.Resizable = DataGridViewTriState.[True]
        ris.Width = 50
        ' montant_ht
        DataGridViewCellStyle15.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N"
        montant_ht.DefaultCellStyle = DataGridViewCellStyle15
        montant_ht.HeaderText = "Montant HT"
        montant_ht.MinimumWidth = 100
        montant_ht.Name = "montant_ht"
        montant_ht.ReadOnly = True
        montant_ht.Resizable = DataGridViewTriState.[True]
        montant_ht.Visible = False
        montant_ht.Width = 125
        ' benefice
        benefice.BackgroundStyle.Class = "DataGridViewNumericBorder"
        benefice.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        benefice.ButtonClear.Tooltip = ""
        benefice.ButtonCustom.Tooltip = ""
        benefice.ButtonCustom2.Tooltip = ""
        benefice.ButtonDropDown.Tooltip = ""
        benefice.ButtonFreeText.Tooltip = ""
        benefice.HeaderText = "Bénéfice"
        benefice.Increment = 1R
        benefice.MinimumWidth = 6
        benefice.Name = "benefice"
        benefice.ReadOnly = True
        benefice.Resizable = DataGridViewTriState.[True]
        benefice.Visible = False
        benefice.Width = 125
        ' pourcentage_marge
        pourcentage_marge.BackgroundStyle.Class = "DataGridViewNumericBorder"
        pourcentage_marge.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        pourcentage_marge.ButtonClear.Tooltip = ""
        pourcentage_marge.ButtonCustom.Tooltip = ""
        pourcentage_marge.ButtonCustom2.Tooltip = ""
        pourcentage_marge.ButtonDropDown.Tooltip = ""
        pourcentage_marge.ButtonFreeText.Tooltip = ""
        pourcentage_marge.HeaderText = "pourcentage_marge"
        pourcentage_marge.Increment = 1R
        pourcentage_marge.MinimumWidth = 6
        pourcentage_marge.Name = "pourcentage_marge"
        pourcentage_marge.ReadOnly = True
        pourcentage_marge.Visible = False
        pourcentage_marge.Width = 125
        ' PMP
        PMP.BackgroundStyle.Class = "DataGridViewNumericBorder"
        PMP.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        PMP.ButtonClear.Tooltip = ""
        PMP.ButtonCustom.Tooltip = ""
        PMP.ButtonCustom2.Tooltip = ""
        PMP.ButtonDropDown.Tooltip = ""
        PMP.ButtonFreeText.Tooltip = ""
        PMP.HeaderText = "PMP"
        PMP.Increment = 1R
        PMP.MinimumWidth = 6
        PMP.Name = "PMP"
        PMP.ReadOnly = True
        PMP.Visible = False
        PMP.Width = 125
        ' U_Carton
        U_Carton.BackgroundStyle.Class = "DataGridViewNumericBorder"
        U_Carton.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        U_Carton.ButtonClear.Tooltip = ""
        U_Carton.ButtonCustom.Tooltip = ""
        U_Carton.ButtonCustom2.Tooltip = ""
        U_Carton.ButtonDropDown.Tooltip = ""
        U_Carton.ButtonFreeText.Tooltip = ""
        U_Carton.HeaderText = "U_carton"
        U_Carton.Increment = 1R
        U_Carton.MinimumWidth = 6
        U_Carton.Name = "U_Carton"
        U_Carton.ReadOnly = True
        U_Carton.Visible = False
        U_Carton.Width = 125
        ' Cart_Palet
        Cart_Palet.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Cart_Palet.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Cart_Palet.ButtonClear.Tooltip = ""
        Cart_Palet.ButtonCustom.Tooltip = ""
        Cart_Palet.ButtonCustom2.Tooltip = ""
        Cart_Palet.ButtonDropDown.Tooltip = ""
        Cart_Palet.ButtonFreeText.Tooltip = ""
        Cart_Palet.HeaderText = "Cart_Palet"
        Cart_Palet.Increment = 1R
        Cart_Palet.MinimumWidth = 6
        Cart_Palet.Name = "Cart_Palet"
        Cart_Palet.ReadOnly = True
        Cart_Palet.Visible = False
        Cart_Palet.Width = 125
        ' U_Poids
        U_Poids.BackgroundStyle.Class = "DataGridViewNumericBorder"
        U_Poids.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        U_Poids.ButtonClear.Tooltip = ""
        U_Poids.ButtonCustom.Tooltip = ""
        U_Poids.ButtonCustom2.Tooltip = ""
        U_Poids.ButtonDropDown.Tooltip = ""
        U_Poids.ButtonFreeText.Tooltip = ""
        U_Poids.HeaderText = "U_Poids"
        U_Poids.Increment = 1R
        U_Poids.MinimumWidth = 6
        U_Poids.Name = "U_Poids"
        U_Poids.ReadOnly = True
        U_Poids.Visible = False
        U_Poids.Width = 125
        ' TTC
        TTC.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        TTC.BackgroundStyle.BackColor = SystemColors.Window
        TTC.BackgroundStyle.Class = "DataGridViewNumericBorder"
        TTC.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        TTC.BackgroundStyle.TextColor = SystemColors.WindowText
        TTC.ButtonClear.Tooltip = ""
        TTC.ButtonCustom.Tooltip = ""
        TTC.ButtonCustom2.Tooltip = ""
        TTC.ButtonDropDown.Tooltip = ""
        TTC.ButtonFreeText.Tooltip = ""
        TTC.HeaderText = "TTC"
        TTC.Increment = 1R
        TTC.MinimumWidth = 95
        TTC.Name = "TTC"
        TTC.ReadOnly = True
        ' MONTANT_TVA
        MONTANT_TVA.BackgroundStyle.Class = "DataGridViewNumericBorder"
        MONTANT_TVA.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        MONTANT_TVA.ButtonClear.Tooltip = ""
        MONTANT_TVA.ButtonCustom.Tooltip = ""
        MONTANT_TVA.ButtonCustom2.Tooltip = ""
        MONTANT_TVA.ButtonDropDown.Tooltip = ""
        MONTANT_TVA.ButtonFreeText.Tooltip = ""
        MONTANT_TVA.HeaderText = "MONTANT_TVA"
        MONTANT_TVA.Increment = 1R
        MONTANT_TVA.MinimumWidth = 6
        MONTANT_TVA.Name = "MONTANT_TVA"
        MONTANT_TVA.ReadOnly = True
        MONTANT_TVA.Visible = False
        MONTANT_TVA.Width = 125
        ' RIS_CHIFFRE
        RIS_CHIFFRE.BackgroundStyle.Class = "DataGridViewNumericBorder"
        RIS_CHIFFRE.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        RIS_CHIFFRE.ButtonClear.Tooltip = ""
        RIS_CHIFFRE.ButtonCustom.Tooltip = ""
        RIS_CHIFFRE.ButtonCustom2.Tooltip = ""
        RIS_CHIFFRE.ButtonDropDown.Tooltip = ""
        RIS_CHIFFRE.ButtonFreeText.Tooltip = ""
        RIS_CHIFFRE.HeaderText = "RIS_CHIFFRE"
        RIS_CHIFFRE.Increment = 1R
        RIS_CHIFFRE.MinimumWidth = 6
        RIS_CHIFFRE.Name = "RIS_CHIFFRE"
        RIS_CHIFFRE.ReadOnly = True
        RIS_CHIFFRE.Visible = False
        RIS_CHIFFRE.Width = 125
        ' preparer
        preparer.HeaderText = "preparer"
        preparer.MinimumWidth = 6
        preparer.Name = "preparer"
        preparer.ReadOnly = True
        preparer.Visible = False
        preparer.Width = 125
        ' LOTID
        LOTID.HeaderText = "LOTID"
        LOTID.MinimumWidth = 6
        LOTID.Name = "LOTID"
        LOTID.ReadOnly = True
        LOTID.Visible = False
        LOTID.Width = 125
        ' LOTCODE
        LOTCODE.HeaderText = "LOTCODE"
        LOTCODE.MinimumWidth = 6
        LOTCODE.Name = "LOTCODE"
        LOTCODE.ReadOnly = True
        LOTCODE.Visible = False
        LOTCODE.Width = 125
        ' DATEPEREMP
        DataGridViewCellStyle16.Format = "d"
        DataGridViewCellStyle16.NullValue = Nothing
        DATEPEREMP.DefaultCellStyle = DataGridViewCellStyle16
        DATEPEREMP.HeaderText = "DATEPEREMP"
        DATEPEREMP.MinimumWidth = 6
        DATEPEREMP.Name = "DATEPEREMP"
        DATEPEREMP.ReadOnly = True
        DATEPEREMP.Visible = False
        DATEPEREMP.Width = 125
        ' DATEALERT
        DATEALERT.HeaderText = "DATEALERT"
        DATEALERT.MinimumWidth = 6
        DATEALERT.Name = "DATEALERT"
        DATEALERT.ReadOnly = True
        DATEALERT.Visible = False
        DATEALERT.Width = 125
        ' POSFormbis2
        AutoScaleDimensions = New SizeF(8F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.White
        ClientSize = New Size(1505, 1018)
        ContextMenuStrip = ContextMenuStrip1
        Controls.Add(Panel11)
        Controls.Add(Panel1)
        Controls.Add(Panel5)
        Controls.Add(Panel2)
        Controls.Add(RubriqueLigneArticel_Menu)
        FormBorderStyle = FormBorderStyle.None
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        KeyPreview = True
        MainMenuStrip = RubriqueLigneArticel_Menu
        Margin = New Padding(4)
        Name = "POSFormbis2"
        StartPosition = FormStartPosition.CenterScreen
        Text = "DRADETO-TPV"
        WindowState = FormWindowState.Maximized
        RubriqueLigneArticel_Menu.ResumeLayout(False)
        RubriqueLigneArticel_Menu.PerformLayout()
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        Clients_pnl.ResumeLayout(False)
        CType(Remise_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LigneArticles_Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Panel9.ResumeLayout(False)
        Panel9.PerformLayout()
        Panel14.ResumeLayout(False)
        Panel14.PerformLayout()
        CType(TotalTVA_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Total_ttc_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        Panel3.ResumeLayout(False)
        CType(tiers_Solde_DBL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(total_av_remise_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        ContextMenuStrip1.ResumeLayout(False)
        Panel11.ResumeLayout(False)
        Panel11.PerformLayout()
        FlowLayoutPanel1.ResumeLayout(False)
        FavContextMenuStrip.ResumeLayout(False)
        FlowLayoutPanel2.ResumeLayout(False)
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        Panel5.ResumeLayout(False)
        Panel5.PerformLayout()
        CType(Qte_Input, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Prix_Input, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub
End Class
