Partial Class ComptoirPOSForm
    Inherits DevExpress.XtraEditors.XtraForm

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ComptoirPOSForm))
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TotalTVA_dbl = New DevComponents.Editors.DoubleInput()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LigneArticles_Grid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.num = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Nb_Articles_lbl = New System.Windows.Forms.Label()
        Me.Nb_Ligne_lbl = New System.Windows.Forms.Label()
        Me.total_av_remise_lbl = New System.Windows.Forms.Label()
        Me.Remise_lbl = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.tiers_Solde_lbl = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Client_lbl = New System.Windows.Forms.Label()
        Me.id_tiers_lbl = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Total_ttc_dbl = New DevComponents.Editors.DoubleInput()
        Me.Remise_Input = New DevComponents.Editors.DoubleInput()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Prix_Input = New DevComponents.Editors.DoubleInput()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Palette_dbl = New DevComponents.Editors.DoubleInput()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Carton_dbl = New DevComponents.Editors.DoubleInput()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Qte_Input = New DevComponents.Editors.DoubleInput()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.designation_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.IdTextBox = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TVA_dbl = New DevComponents.Editors.DoubleInput()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Observation_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Designation_Radio = New System.Windows.Forms.RadioButton()
        Me.Prix_Radio = New System.Windows.Forms.RadioButton()
        Me.CodeBarre_Radio = New System.Windows.Forms.RadioButton()
        Me.ButtonX11 = New DevComponents.DotNetBar.ButtonX()
        Me.Ebcaisser_btn = New DevComponents.DotNetBar.ButtonX()
        Me.SousTo = New DevComponents.Editors.DoubleInput()
        Me.DownLine_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Recherche_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.UpLigne_btn = New DevComponents.DotNetBar.ButtonX()
        Me.AddLigne_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Preview_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Designation_btn = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.Quantite_btn = New DevComponents.DotNetBar.ButtonX()
        Me.ListeArticle_btn = New DevComponents.DotNetBar.ButtonX()
        Me.ListeClients_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Remise_btn = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.MettreAttente_btn = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.Prix_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Vider_btn = New DevComponents.DotNetBar.ButtonX()
        Me.DeleteLigen_btn = New DevComponents.DotNetBar.ButtonX()
        Me.ID_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Reference_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PMP_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PAR_POid_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ListeArticle_Grid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Heure_lbl = New System.Windows.Forms.Label()
        Me.Date_lbl = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ListeDesArticlesVendusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurerLesColonnesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DateHeureTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Num_effet_lbl = New System.Windows.Forms.Label()
        Me.RubriqueLigneArticel_Menu = New System.Windows.Forms.MenuStrip()
        Me.ParamètresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VendeurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnnulerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Familles_btn = New System.Windows.Forms.Panel()
        Me.StockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel3.SuspendLayout()
        CType(Me.TotalTVA_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LigneArticles_Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.Total_ttc_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Remise_Input, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Prix_Input, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Palette_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Carton_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qte_Input, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TVA_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SousTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListeArticle_Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.RubriqueLigneArticel_Menu.SuspendLayout()
        Me.Familles_btn.SuspendLayout()
        CType(Me.StockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Panel3.Controls.Add(Me.TotalTVA_dbl)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.LigneArticles_Grid)
        Me.Panel3.Controls.Add(Me.Panel7)
        Me.Panel3.Controls.Add(Me.Total_ttc_dbl)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(6, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.Panel3.Size = New System.Drawing.Size(597, 506)
        Me.Panel3.TabIndex = 28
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
        Me.TotalTVA_dbl.ButtonCalculator.Tooltip = ""
        Me.TotalTVA_dbl.ButtonClear.Tooltip = ""
        Me.TotalTVA_dbl.ButtonCustom.Tooltip = ""
        Me.TotalTVA_dbl.ButtonCustom2.Tooltip = ""
        Me.TotalTVA_dbl.ButtonDropDown.Tooltip = ""
        Me.TotalTVA_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TotalTVA_dbl.ButtonFreeText.Tooltip = ""
        Me.TotalTVA_dbl.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.TotalTVA_dbl.DisabledForeColor = System.Drawing.Color.Black
        Me.TotalTVA_dbl.FocusHighlightColor = System.Drawing.Color.Empty
        Me.TotalTVA_dbl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalTVA_dbl.ForeColor = System.Drawing.Color.Black
        Me.TotalTVA_dbl.Increment = 1.0R
        Me.TotalTVA_dbl.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Left
        Me.TotalTVA_dbl.IsInputReadOnly = True
        Me.TotalTVA_dbl.Location = New System.Drawing.Point(16, 38)
        Me.TotalTVA_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TotalTVA_dbl.Name = "TotalTVA_dbl"
        Me.TotalTVA_dbl.Size = New System.Drawing.Size(169, 30)
        Me.TotalTVA_dbl.TabIndex = 26
        Me.TotalTVA_dbl.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(13, 12)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 23)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "TVA"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LigneArticles_Grid
        '
        Me.LigneArticles_Grid.AllowUserToAddRows = False
        Me.LigneArticles_Grid.AllowUserToDeleteRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LigneArticles_Grid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.LigneArticles_Grid.BackgroundColor = System.Drawing.Color.White
        Me.LigneArticles_Grid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LigneArticles_Grid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.LigneArticles_Grid.ColumnHeadersHeight = 29
        Me.LigneArticles_Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.num, Me.id_article, Me.CodeBarre, Me.reference, Me.designation, Me.quantite, Me.UNITE, Me.Poids, Me.CARTON, Me.Palette, Me.prix_u, Me.tva, Me.ris, Me.montant_ht, Me.benefice, Me.pourcentage_marge, Me.PMP, Me.U_Carton, Me.Cart_Palet, Me.U_Poids, Me.TTC, Me.MONTANT_TVA, Me.RIS_CHIFFRE, Me.preparer})
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(160, Byte), Integer))
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LigneArticles_Grid.DefaultCellStyle = DataGridViewCellStyle13
        Me.LigneArticles_Grid.Dock = System.Windows.Forms.DockStyle.Top
        Me.LigneArticles_Grid.EnableHeadersVisualStyles = False
        Me.LigneArticles_Grid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.LigneArticles_Grid.Location = New System.Drawing.Point(6, 208)
        Me.LigneArticles_Grid.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LigneArticles_Grid.MultiSelect = False
        Me.LigneArticles_Grid.Name = "LigneArticles_Grid"
        Me.LigneArticles_Grid.ReadOnly = True
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LigneArticles_Grid.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.LigneArticles_Grid.RowHeadersWidth = 5
        Me.LigneArticles_Grid.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LigneArticles_Grid.ScrollBarAppearance = DevComponents.DotNetBar.eScrollBarAppearance.Default
        Me.LigneArticles_Grid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.LigneArticles_Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LigneArticles_Grid.Size = New System.Drawing.Size(585, 294)
        Me.LigneArticles_Grid.TabIndex = 2
        Me.LigneArticles_Grid.TabStop = False
        '
        'num
        '
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.num.DefaultCellStyle = DataGridViewCellStyle1
        Me.num.FillWeight = 50.0!
        Me.num.HeaderText = "N°"
        Me.num.MinimumWidth = 30
        Me.num.Name = "num"
        Me.num.ReadOnly = True
        Me.num.Width = 30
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
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.reference.DefaultCellStyle = DataGridViewCellStyle2
        Me.reference.HeaderText = "Référence"
        Me.reference.MinimumWidth = 6
        Me.reference.Name = "reference"
        Me.reference.ReadOnly = True
        Me.reference.Visible = False
        Me.reference.Width = 125
        '
        'designation
        '
        Me.designation.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.designation.DefaultCellStyle = DataGridViewCellStyle3
        Me.designation.HeaderText = "Désignation"
        Me.designation.MinimumWidth = 100
        Me.designation.Name = "designation"
        Me.designation.ReadOnly = True
        '
        'quantite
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
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.quantite.DefaultCellStyle = DataGridViewCellStyle4
        Me.quantite.DisplayFormat = "N2"
        Me.quantite.FillWeight = 70.0!
        Me.quantite.HeaderText = "Qte"
        Me.quantite.Increment = 1.0R
        Me.quantite.MinimumWidth = 6
        Me.quantite.Name = "quantite"
        Me.quantite.ReadOnly = True
        Me.quantite.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.quantite.Width = 60
        '
        'UNITE
        '
        Me.UNITE.FillWeight = 50.0!
        Me.UNITE.HeaderText = "Unité"
        Me.UNITE.MinimumWidth = 6
        Me.UNITE.Name = "UNITE"
        Me.UNITE.ReadOnly = True
        Me.UNITE.Visible = False
        Me.UNITE.Width = 50
        '
        'Poids
        '
        Me.Poids.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Poids.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Poids.ButtonClear.Tooltip = ""
        Me.Poids.ButtonCustom.Tooltip = ""
        Me.Poids.ButtonCustom2.Tooltip = ""
        Me.Poids.ButtonDropDown.Tooltip = ""
        Me.Poids.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Poids.DefaultCellStyle = DataGridViewCellStyle5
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
        Me.CARTON.BackgroundStyle.BackColor = System.Drawing.SystemColors.Control
        Me.CARTON.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.CARTON.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CARTON.BackgroundStyle.TextColor = System.Drawing.SystemColors.WindowText
        Me.CARTON.ButtonClear.Tooltip = ""
        Me.CARTON.ButtonCustom.Tooltip = ""
        Me.CARTON.ButtonCustom2.Tooltip = ""
        Me.CARTON.ButtonDropDown.Tooltip = ""
        Me.CARTON.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CARTON.DefaultCellStyle = DataGridViewCellStyle6
        Me.CARTON.FillWeight = 70.0!
        Me.CARTON.HeaderText = "Carton"
        Me.CARTON.Increment = 1.0R
        Me.CARTON.MinimumWidth = 6
        Me.CARTON.Name = "CARTON"
        Me.CARTON.ReadOnly = True
        Me.CARTON.Visible = False
        Me.CARTON.Width = 70
        '
        'Palette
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
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Palette.DefaultCellStyle = DataGridViewCellStyle7
        Me.Palette.FillWeight = 70.0!
        Me.Palette.HeaderText = "Palette"
        Me.Palette.Increment = 1.0R
        Me.Palette.MinimumWidth = 6
        Me.Palette.Name = "Palette"
        Me.Palette.ReadOnly = True
        Me.Palette.Visible = False
        Me.Palette.Width = 70
        '
        'prix_u
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N"
        Me.prix_u.DefaultCellStyle = DataGridViewCellStyle8
        Me.prix_u.HeaderText = "Prix U."
        Me.prix_u.MinimumWidth = 6
        Me.prix_u.Name = "prix_u"
        Me.prix_u.ReadOnly = True
        Me.prix_u.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.prix_u.Width = 60
        '
        'tva
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N"
        Me.tva.DefaultCellStyle = DataGridViewCellStyle9
        Me.tva.HeaderText = "TVA"
        Me.tva.MinimumWidth = 6
        Me.tva.Name = "tva"
        Me.tva.ReadOnly = True
        Me.tva.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tva.Visible = False
        Me.tva.Width = 125
        '
        'ris
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle10.Format = "N0"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.ris.DefaultCellStyle = DataGridViewCellStyle10
        Me.ris.HeaderText = "Ris%"
        Me.ris.MinimumWidth = 6
        Me.ris.Name = "ris"
        Me.ris.ReadOnly = True
        Me.ris.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ris.Width = 37
        '
        'montant_ht
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N"
        Me.montant_ht.DefaultCellStyle = DataGridViewCellStyle15
        Me.montant_ht.HeaderText = "Montant HT"
        Me.montant_ht.MinimumWidth = 70
        Me.montant_ht.Name = "montant_ht"
        Me.montant_ht.ReadOnly = True
        Me.montant_ht.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.montant_ht.Width = 70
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
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Panel7.Controls.Add(Me.Nb_Articles_lbl)
        Me.Panel7.Controls.Add(Me.Nb_Ligne_lbl)
        Me.Panel7.Controls.Add(Me.total_av_remise_lbl)
        Me.Panel7.Controls.Add(Me.Remise_lbl)
        Me.Panel7.Controls.Add(Me.Label13)
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Controls.Add(Me.tiers_Solde_lbl)
        Me.Panel7.Controls.Add(Me.Label11)
        Me.Panel7.Controls.Add(Me.Client_lbl)
        Me.Panel7.Controls.Add(Me.id_tiers_lbl)
        Me.Panel7.Controls.Add(Me.Label10)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(6, 100)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.Panel7.Size = New System.Drawing.Size(585, 108)
        Me.Panel7.TabIndex = 27
        '
        'Nb_Articles_lbl
        '
        Me.Nb_Articles_lbl.BackColor = System.Drawing.Color.Gainsboro
        Me.Nb_Articles_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Nb_Articles_lbl.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nb_Articles_lbl.ForeColor = System.Drawing.Color.Black
        Me.Nb_Articles_lbl.Location = New System.Drawing.Point(454, 70)
        Me.Nb_Articles_lbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Nb_Articles_lbl.Name = "Nb_Articles_lbl"
        Me.Nb_Articles_lbl.Size = New System.Drawing.Size(89, 22)
        Me.Nb_Articles_lbl.TabIndex = 25
        Me.Nb_Articles_lbl.Text = "0"
        Me.Nb_Articles_lbl.Visible = False
        '
        'Nb_Ligne_lbl
        '
        Me.Nb_Ligne_lbl.BackColor = System.Drawing.Color.Gainsboro
        Me.Nb_Ligne_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Nb_Ligne_lbl.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nb_Ligne_lbl.ForeColor = System.Drawing.Color.Black
        Me.Nb_Ligne_lbl.Location = New System.Drawing.Point(155, 70)
        Me.Nb_Ligne_lbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Nb_Ligne_lbl.Name = "Nb_Ligne_lbl"
        Me.Nb_Ligne_lbl.Size = New System.Drawing.Size(90, 22)
        Me.Nb_Ligne_lbl.TabIndex = 25
        Me.Nb_Ligne_lbl.Text = "0"
        '
        'total_av_remise_lbl
        '
        Me.total_av_remise_lbl.BackColor = System.Drawing.Color.Gainsboro
        Me.total_av_remise_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.total_av_remise_lbl.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total_av_remise_lbl.ForeColor = System.Drawing.Color.Black
        Me.total_av_remise_lbl.Location = New System.Drawing.Point(155, 39)
        Me.total_av_remise_lbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.total_av_remise_lbl.Name = "total_av_remise_lbl"
        Me.total_av_remise_lbl.Size = New System.Drawing.Size(159, 22)
        Me.total_av_remise_lbl.TabIndex = 25
        Me.total_av_remise_lbl.Text = "-----"
        '
        'Remise_lbl
        '
        Me.Remise_lbl.BackColor = System.Drawing.Color.Gainsboro
        Me.Remise_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Remise_lbl.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remise_lbl.ForeColor = System.Drawing.Color.Black
        Me.Remise_lbl.Location = New System.Drawing.Point(454, 41)
        Me.Remise_lbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Remise_lbl.Name = "Remise_lbl"
        Me.Remise_lbl.Size = New System.Drawing.Size(111, 22)
        Me.Remise_lbl.TabIndex = 25
        Me.Remise_lbl.Text = "-----"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(8, 39)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(158, 23)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Total avant remise :"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(418, 42)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 23)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = "Ris :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(70, 70)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(93, 23)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Nb Lignes :"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(363, 70)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(101, 23)
        Me.Label18.TabIndex = 25
        Me.Label18.Text = "Nb articles :"
        Me.Label18.Visible = False
        '
        'tiers_Solde_lbl
        '
        Me.tiers_Solde_lbl.BackColor = System.Drawing.Color.Gainsboro
        Me.tiers_Solde_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tiers_Solde_lbl.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tiers_Solde_lbl.ForeColor = System.Drawing.Color.Red
        Me.tiers_Solde_lbl.Location = New System.Drawing.Point(454, 10)
        Me.tiers_Solde_lbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.tiers_Solde_lbl.Name = "tiers_Solde_lbl"
        Me.tiers_Solde_lbl.Size = New System.Drawing.Size(111, 22)
        Me.tiers_Solde_lbl.TabIndex = 27
        Me.tiers_Solde_lbl.Text = "-----"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(399, 10)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 23)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Solde :"
        '
        'Client_lbl
        '
        Me.Client_lbl.BackColor = System.Drawing.Color.Gainsboro
        Me.Client_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Client_lbl.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Client_lbl.ForeColor = System.Drawing.Color.Red
        Me.Client_lbl.Location = New System.Drawing.Point(74, 10)
        Me.Client_lbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Client_lbl.Name = "Client_lbl"
        Me.Client_lbl.Size = New System.Drawing.Size(318, 22)
        Me.Client_lbl.TabIndex = 26
        Me.Client_lbl.Text = "-----"
        '
        'id_tiers_lbl
        '
        Me.id_tiers_lbl.AutoSize = True
        Me.id_tiers_lbl.BackColor = System.Drawing.Color.Transparent
        Me.id_tiers_lbl.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.id_tiers_lbl.ForeColor = System.Drawing.Color.White
        Me.id_tiers_lbl.Location = New System.Drawing.Point(152, 10)
        Me.id_tiers_lbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.id_tiers_lbl.Name = "id_tiers_lbl"
        Me.id_tiers_lbl.Size = New System.Drawing.Size(40, 22)
        Me.id_tiers_lbl.TabIndex = 27
        Me.id_tiers_lbl.Text = "-----"
        Me.id_tiers_lbl.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(6, 10)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 23)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Client :"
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
        Me.Total_ttc_dbl.ButtonCalculator.Tooltip = ""
        Me.Total_ttc_dbl.ButtonClear.Tooltip = ""
        Me.Total_ttc_dbl.ButtonCustom.Tooltip = ""
        Me.Total_ttc_dbl.ButtonCustom2.Tooltip = ""
        Me.Total_ttc_dbl.ButtonDropDown.Tooltip = ""
        Me.Total_ttc_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Total_ttc_dbl.ButtonFreeText.Tooltip = ""
        Me.Total_ttc_dbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.Total_ttc_dbl.Font = New System.Drawing.Font("Times New Roman", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_ttc_dbl.ForeColor = System.Drawing.Color.Black
        Me.Total_ttc_dbl.Increment = 1.0R
        Me.Total_ttc_dbl.Location = New System.Drawing.Point(6, 6)
        Me.Total_ttc_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Total_ttc_dbl.Name = "Total_ttc_dbl"
        Me.Total_ttc_dbl.Size = New System.Drawing.Size(585, 94)
        Me.Total_ttc_dbl.TabIndex = 0
        Me.Total_ttc_dbl.TabStop = False
        Me.Total_ttc_dbl.Value = 213456789.0R
        '
        'Remise_Input
        '
        Me.Remise_Input.AllowEmptyState = False
        '
        '
        '
        Me.Remise_Input.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.Remise_Input.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Remise_Input.BackgroundStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Remise_Input.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Remise_Input.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Remise_Input.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Remise_Input.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Remise_Input.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Remise_Input.BackgroundStyle.PaddingRight = 10
        Me.Remise_Input.ButtonCalculator.Tooltip = ""
        Me.Remise_Input.ButtonClear.Tooltip = ""
        Me.Remise_Input.ButtonCustom.Tooltip = ""
        Me.Remise_Input.ButtonCustom2.Tooltip = ""
        Me.Remise_Input.ButtonDropDown.Tooltip = ""
        Me.Remise_Input.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Remise_Input.ButtonFreeText.Tooltip = ""
        Me.Remise_Input.Colors.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Remise_Input.Colors.HighlightText = System.Drawing.Color.Red
        Me.Remise_Input.DisabledBackColor = System.Drawing.Color.Black
        Me.Remise_Input.DisabledForeColor = System.Drawing.Color.Yellow
        Me.Remise_Input.FocusHighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Remise_Input.FocusHighlightEnabled = True
        Me.Remise_Input.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Remise_Input.ForeColor = System.Drawing.Color.Black
        Me.Remise_Input.Increment = 1.0R
        Me.Remise_Input.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.Remise_Input.Location = New System.Drawing.Point(610, 217)
        Me.Remise_Input.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Remise_Input.Name = "Remise_Input"
        Me.Remise_Input.Size = New System.Drawing.Size(142, 35)
        Me.Remise_Input.TabIndex = 10
        Me.Remise_Input.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(540, 217)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.Label2.Size = New System.Drawing.Size(72, 27)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Remise :"
        '
        'Prix_Input
        '
        Me.Prix_Input.AllowEmptyState = False
        '
        '
        '
        Me.Prix_Input.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.Prix_Input.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Prix_Input.BackgroundStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Prix_Input.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Prix_Input.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Prix_Input.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Prix_Input.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Prix_Input.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Prix_Input.BackgroundStyle.PaddingRight = 10
        Me.Prix_Input.ButtonCalculator.Tooltip = ""
        Me.Prix_Input.ButtonClear.Tooltip = ""
        Me.Prix_Input.ButtonCustom.Tooltip = ""
        Me.Prix_Input.ButtonCustom2.Tooltip = ""
        Me.Prix_Input.ButtonDropDown.Tooltip = ""
        Me.Prix_Input.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Prix_Input.ButtonFreeText.Tooltip = ""
        Me.Prix_Input.Colors.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Prix_Input.Colors.HighlightText = System.Drawing.Color.Red
        Me.Prix_Input.FocusHighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Prix_Input.FocusHighlightEnabled = True
        Me.Prix_Input.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Prix_Input.ForeColor = System.Drawing.Color.Black
        Me.Prix_Input.Increment = 1.0R
        Me.Prix_Input.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.Prix_Input.Location = New System.Drawing.Point(610, 255)
        Me.Prix_Input.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Prix_Input.Name = "Prix_Input"
        Me.Prix_Input.Size = New System.Drawing.Size(142, 35)
        Me.Prix_Input.TabIndex = 4
        Me.Prix_Input.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(507, 257)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.Label20.Size = New System.Drawing.Size(107, 27)
        Me.Label20.TabIndex = 25
        Me.Label20.Text = "Prix Unitaire :"
        '
        'Palette_dbl
        '
        Me.Palette_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Palette_dbl.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.Palette_dbl.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Palette_dbl.BackgroundStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Palette_dbl.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Palette_dbl.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Palette_dbl.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Palette_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Palette_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Palette_dbl.BackgroundStyle.PaddingRight = 10
        Me.Palette_dbl.ButtonCalculator.Tooltip = ""
        Me.Palette_dbl.ButtonClear.Tooltip = ""
        Me.Palette_dbl.ButtonCustom.Tooltip = ""
        Me.Palette_dbl.ButtonCustom2.Tooltip = ""
        Me.Palette_dbl.ButtonDropDown.Tooltip = ""
        Me.Palette_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Palette_dbl.ButtonFreeText.Tooltip = ""
        Me.Palette_dbl.Colors.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Palette_dbl.Colors.HighlightText = System.Drawing.Color.Red
        Me.Palette_dbl.FocusHighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Palette_dbl.FocusHighlightEnabled = True
        Me.Palette_dbl.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Palette_dbl.ForeColor = System.Drawing.Color.Black
        Me.Palette_dbl.Increment = 1.0R
        Me.Palette_dbl.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.Palette_dbl.Location = New System.Drawing.Point(610, 294)
        Me.Palette_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Palette_dbl.Name = "Palette_dbl"
        Me.Palette_dbl.Size = New System.Drawing.Size(144, 35)
        Me.Palette_dbl.TabIndex = 21
        Me.Palette_dbl.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(540, 299)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.Label23.Size = New System.Drawing.Size(69, 27)
        Me.Label23.TabIndex = 25
        Me.Label23.Text = "Palette :"
        '
        'Carton_dbl
        '
        Me.Carton_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Carton_dbl.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.Carton_dbl.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Carton_dbl.BackgroundStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Carton_dbl.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Carton_dbl.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Carton_dbl.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Carton_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Carton_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Carton_dbl.BackgroundStyle.PaddingRight = 10
        Me.Carton_dbl.ButtonCalculator.Tooltip = ""
        Me.Carton_dbl.ButtonClear.Tooltip = ""
        Me.Carton_dbl.ButtonCustom.Tooltip = ""
        Me.Carton_dbl.ButtonCustom2.Tooltip = ""
        Me.Carton_dbl.ButtonDropDown.Tooltip = ""
        Me.Carton_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Carton_dbl.ButtonFreeText.Tooltip = ""
        Me.Carton_dbl.Colors.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Carton_dbl.Colors.HighlightText = System.Drawing.Color.Red
        Me.Carton_dbl.FocusHighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Carton_dbl.FocusHighlightEnabled = True
        Me.Carton_dbl.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Carton_dbl.ForeColor = System.Drawing.Color.Black
        Me.Carton_dbl.Increment = 1.0R
        Me.Carton_dbl.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.Carton_dbl.Location = New System.Drawing.Point(611, 335)
        Me.Carton_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Carton_dbl.Name = "Carton_dbl"
        Me.Carton_dbl.Size = New System.Drawing.Size(142, 35)
        Me.Carton_dbl.TabIndex = 19
        Me.Carton_dbl.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(545, 337)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.Label22.Size = New System.Drawing.Size(66, 27)
        Me.Label22.TabIndex = 25
        Me.Label22.Text = "Carton :"
        '
        'Qte_Input
        '
        Me.Qte_Input.AllowEmptyState = False
        '
        '
        '
        Me.Qte_Input.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.Qte_Input.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Qte_Input.BackgroundStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Qte_Input.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Qte_Input.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Qte_Input.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Qte_Input.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Qte_Input.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Qte_Input.BackgroundStyle.PaddingRight = 10
        Me.Qte_Input.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.Qte_Input.ButtonCalculator.Tooltip = ""
        Me.Qte_Input.ButtonClear.Tooltip = ""
        Me.Qte_Input.ButtonCustom.Tooltip = ""
        Me.Qte_Input.ButtonCustom2.Tooltip = ""
        Me.Qte_Input.ButtonDropDown.Tooltip = ""
        Me.Qte_Input.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Qte_Input.ButtonFreeText.Tooltip = ""
        Me.Qte_Input.Colors.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Qte_Input.Colors.HighlightText = System.Drawing.Color.Red
        Me.Qte_Input.FocusHighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Qte_Input.FocusHighlightEnabled = True
        Me.Qte_Input.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qte_Input.ForeColor = System.Drawing.Color.Black
        Me.Qte_Input.Increment = 1.0R
        Me.Qte_Input.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.Qte_Input.Location = New System.Drawing.Point(610, 174)
        Me.Qte_Input.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Qte_Input.Name = "Qte_Input"
        Me.Qte_Input.Size = New System.Drawing.Size(148, 35)
        Me.Qte_Input.TabIndex = 3
        Me.Qte_Input.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(531, 185)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.Label21.Size = New System.Drawing.Size(82, 27)
        Me.Label21.TabIndex = 25
        Me.Label21.Text = "Quantité :"
        '
        'designation_txt
        '
        Me.designation_txt.BackColor = System.Drawing.Color.Red
        '
        '
        '
        Me.designation_txt.Border.BackColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.designation_txt.Border.BorderColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.designation_txt.Border.Class = "TextBoxBorder"
        Me.designation_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.designation_txt.ButtonCustom.Tooltip = ""
        Me.designation_txt.ButtonCustom2.Tooltip = ""
        Me.designation_txt.DisabledBackColor = System.Drawing.Color.AliceBlue
        Me.designation_txt.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.designation_txt.ForeColor = System.Drawing.Color.Lime
        Me.designation_txt.Location = New System.Drawing.Point(611, 145)
        Me.designation_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.designation_txt.Name = "designation_txt"
        Me.designation_txt.PreventEnterBeep = True
        Me.designation_txt.ReadOnly = True
        Me.designation_txt.Size = New System.Drawing.Size(144, 27)
        Me.designation_txt.TabIndex = 14
        Me.designation_txt.TabStop = False
        Me.designation_txt.WatermarkColor = System.Drawing.Color.White
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(513, 148)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.Label19.Size = New System.Drawing.Size(103, 27)
        Me.Label19.TabIndex = 25
        Me.Label19.Text = "Désignation :"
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
        Me.IdTextBox.Location = New System.Drawing.Point(188, 434)
        Me.IdTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.PreventEnterBeep = True
        Me.IdTextBox.ReadOnly = True
        Me.IdTextBox.Size = New System.Drawing.Size(140, 30)
        Me.IdTextBox.TabIndex = 32
        Me.IdTextBox.Visible = False
        '
        'TVA_dbl
        '
        Me.TVA_dbl.AllowEmptyState = False
        '
        '
        '
        Me.TVA_dbl.BackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.TVA_dbl.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.TVA_dbl.BackgroundStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.TVA_dbl.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.TVA_dbl.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.TVA_dbl.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.TVA_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TVA_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TVA_dbl.BackgroundStyle.PaddingRight = 10
        Me.TVA_dbl.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.TVA_dbl.ButtonCalculator.Tooltip = ""
        Me.TVA_dbl.ButtonClear.Tooltip = ""
        Me.TVA_dbl.ButtonCustom.Tooltip = ""
        Me.TVA_dbl.ButtonCustom2.Tooltip = ""
        Me.TVA_dbl.ButtonDropDown.Tooltip = ""
        Me.TVA_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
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
        Me.TVA_dbl.Location = New System.Drawing.Point(20, 431)
        Me.TVA_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TVA_dbl.Name = "TVA_dbl"
        Me.TVA_dbl.Size = New System.Drawing.Size(148, 35)
        Me.TVA_dbl.TabIndex = 19
        Me.TVA_dbl.TabStop = False
        Me.TVA_dbl.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Controls.Add(Me.Panel3)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 33)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(6, 0, 6, 6)
        Me.Panel4.Size = New System.Drawing.Size(1199, 512)
        Me.Panel4.TabIndex = 25
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel10)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(603, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.Panel1.Size = New System.Drawing.Size(590, 506)
        Me.Panel1.TabIndex = 29
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Lavender
        Me.Panel10.Controls.Add(Me.Observation_txt)
        Me.Panel10.Controls.Add(Me.IdTextBox)
        Me.Panel10.Controls.Add(Me.TVA_dbl)
        Me.Panel10.Controls.Add(Me.GroupBox1)
        Me.Panel10.Controls.Add(Me.ButtonX11)
        Me.Panel10.Controls.Add(Me.Ebcaisser_btn)
        Me.Panel10.Controls.Add(Me.SousTo)
        Me.Panel10.Controls.Add(Me.DownLine_btn)
        Me.Panel10.Controls.Add(Me.Recherche_txt)
        Me.Panel10.Controls.Add(Me.UpLigne_btn)
        Me.Panel10.Controls.Add(Me.AddLigne_btn)
        Me.Panel10.Controls.Add(Me.Preview_btn)
        Me.Panel10.Controls.Add(Me.Designation_btn)
        Me.Panel10.Controls.Add(Me.ButtonX3)
        Me.Panel10.Controls.Add(Me.Quantite_btn)
        Me.Panel10.Controls.Add(Me.ListeArticle_btn)
        Me.Panel10.Controls.Add(Me.ListeClients_btn)
        Me.Panel10.Controls.Add(Me.Remise_btn)
        Me.Panel10.Controls.Add(Me.ButtonX1)
        Me.Panel10.Controls.Add(Me.ButtonX7)
        Me.Panel10.Controls.Add(Me.MettreAttente_btn)
        Me.Panel10.Controls.Add(Me.ButtonX6)
        Me.Panel10.Controls.Add(Me.Prix_btn)
        Me.Panel10.Controls.Add(Me.Vider_btn)
        Me.Panel10.Controls.Add(Me.DeleteLigen_btn)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(6, 6)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Padding = New System.Windows.Forms.Padding(6, 2, 6, 12)
        Me.Panel10.Size = New System.Drawing.Size(578, 494)
        Me.Panel10.TabIndex = 27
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
        Me.Observation_txt.Location = New System.Drawing.Point(479, 434)
        Me.Observation_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Observation_txt.Multiline = True
        Me.Observation_txt.Name = "Observation_txt"
        Me.Observation_txt.PreventEnterBeep = True
        Me.Observation_txt.Size = New System.Drawing.Size(153, 46)
        Me.Observation_txt.TabIndex = 17
        Me.Observation_txt.TabStop = False
        Me.Observation_txt.Visible = False
        Me.Observation_txt.WatermarkText = "Observation"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Designation_Radio)
        Me.GroupBox1.Controls.Add(Me.Prix_Radio)
        Me.GroupBox1.Controls.Add(Me.CodeBarre_Radio)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox1.Location = New System.Drawing.Point(93, 354)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(550, 34)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 8.25!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(7, 12)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 17)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Mode de Recherche :"
        '
        'Designation_Radio
        '
        Me.Designation_Radio.AutoSize = True
        Me.Designation_Radio.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Designation_Radio.Location = New System.Drawing.Point(345, 12)
        Me.Designation_Radio.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Designation_Radio.Name = "Designation_Radio"
        Me.Designation_Radio.Size = New System.Drawing.Size(100, 21)
        Me.Designation_Radio.TabIndex = 11
        Me.Designation_Radio.Text = "Designation"
        Me.Designation_Radio.UseVisualStyleBackColor = True
        '
        'Prix_Radio
        '
        Me.Prix_Radio.AutoSize = True
        Me.Prix_Radio.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prix_Radio.Location = New System.Drawing.Point(266, 12)
        Me.Prix_Radio.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Prix_Radio.Name = "Prix_Radio"
        Me.Prix_Radio.Size = New System.Drawing.Size(53, 21)
        Me.Prix_Radio.TabIndex = 10
        Me.Prix_Radio.Text = "Prix "
        Me.Prix_Radio.UseVisualStyleBackColor = True
        '
        'CodeBarre_Radio
        '
        Me.CodeBarre_Radio.AutoSize = True
        Me.CodeBarre_Radio.Checked = True
        Me.CodeBarre_Radio.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeBarre_Radio.Location = New System.Drawing.Point(138, 12)
        Me.CodeBarre_Radio.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CodeBarre_Radio.Name = "CodeBarre_Radio"
        Me.CodeBarre_Radio.Size = New System.Drawing.Size(104, 21)
        Me.CodeBarre_Radio.TabIndex = 9
        Me.CodeBarre_Radio.TabStop = True
        Me.CodeBarre_Radio.Text = "Code à barre"
        Me.CodeBarre_Radio.UseVisualStyleBackColor = True
        '
        'ButtonX11
        '
        Me.ButtonX11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX11.BackColor = System.Drawing.Color.SandyBrown
        Me.ButtonX11.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX11.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonX11.Location = New System.Drawing.Point(276, 178)
        Me.ButtonX11.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.ButtonX11.Name = "ButtonX11"
        Me.ButtonX11.Size = New System.Drawing.Size(78, 169)
        Me.ButtonX11.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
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
        Me.Ebcaisser_btn.Location = New System.Drawing.Point(544, 146)
        Me.Ebcaisser_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.Ebcaisser_btn.Name = "Ebcaisser_btn"
        Me.Ebcaisser_btn.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F10)
        Me.Ebcaisser_btn.Size = New System.Drawing.Size(99, 201)
        Me.Ebcaisser_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Ebcaisser_btn.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61779)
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
        Me.SousTo.ButtonCalculator.Tooltip = ""
        Me.SousTo.ButtonClear.Tooltip = ""
        Me.SousTo.ButtonCustom.Tooltip = ""
        Me.SousTo.ButtonCustom2.Tooltip = ""
        Me.SousTo.ButtonDropDown.Tooltip = ""
        Me.SousTo.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.SousTo.ButtonFreeText.Tooltip = ""
        Me.SousTo.DisabledBackColor = System.Drawing.Color.Black
        Me.SousTo.DisabledForeColor = System.Drawing.Color.Yellow
        Me.SousTo.FocusHighlightColor = System.Drawing.Color.Empty
        Me.SousTo.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SousTo.ForeColor = System.Drawing.Color.Black
        Me.SousTo.Increment = 1.0R
        Me.SousTo.IsInputReadOnly = True
        Me.SousTo.Location = New System.Drawing.Point(365, 431)
        Me.SousTo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SousTo.Name = "SousTo"
        Me.SousTo.Size = New System.Drawing.Size(98, 35)
        Me.SousTo.TabIndex = 12
        Me.SousTo.TabStop = False
        Me.SousTo.Visible = False
        '
        'DownLine_btn
        '
        Me.DownLine_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DownLine_btn.BackColor = System.Drawing.Color.SandyBrown
        Me.DownLine_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.DownLine_btn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownLine_btn.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.DownLine_btn.Location = New System.Drawing.Point(20, 240)
        Me.DownLine_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.DownLine_btn.Name = "DownLine_btn"
        Me.DownLine_btn.Size = New System.Drawing.Size(58, 62)
        Me.DownLine_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.DownLine_btn.Symbol = Global.Microsoft.VisualBasic.ChrW(61655)
        Me.DownLine_btn.SymbolSize = 38.0!
        Me.DownLine_btn.TabIndex = 18
        Me.DownLine_btn.TabStop = False
        Me.DownLine_btn.TextColor = System.Drawing.Color.Purple
        '
        'Recherche_txt
        '
        '
        '
        '
        Me.Recherche_txt.Border.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Recherche_txt.Border.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Recherche_txt.Border.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Recherche_txt.Border.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Dotted
        Me.Recherche_txt.Border.Class = "TextBoxBorder"
        Me.Recherche_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Recherche_txt.ButtonCustom.Tooltip = ""
        Me.Recherche_txt.ButtonCustom2.Tooltip = ""
        Me.Recherche_txt.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Recherche_txt.Location = New System.Drawing.Point(20, 14)
        Me.Recherche_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Recherche_txt.Name = "Recherche_txt"
        Me.Recherche_txt.PreventEnterBeep = True
        Me.Recherche_txt.Size = New System.Drawing.Size(623, 29)
        Me.Recherche_txt.TabIndex = 1
        Me.Recherche_txt.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        Me.Recherche_txt.WatermarkColor = System.Drawing.Color.Silver
        Me.Recherche_txt.WatermarkText = "Rechercher"
        '
        'UpLigne_btn
        '
        Me.UpLigne_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.UpLigne_btn.BackColor = System.Drawing.Color.SandyBrown
        Me.UpLigne_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.UpLigne_btn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpLigne_btn.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.UpLigne_btn.Location = New System.Drawing.Point(20, 177)
        Me.UpLigne_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.UpLigne_btn.Name = "UpLigne_btn"
        Me.UpLigne_btn.Size = New System.Drawing.Size(58, 62)
        Me.UpLigne_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.UpLigne_btn.Symbol = Global.Microsoft.VisualBasic.ChrW(61656)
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
        Me.AddLigne_btn.Location = New System.Drawing.Point(20, 52)
        Me.AddLigne_btn.Margin = New System.Windows.Forms.Padding(4, 4, 12, 4)
        Me.AddLigne_btn.Name = "AddLigne_btn"
        Me.AddLigne_btn.Size = New System.Drawing.Size(58, 62)
        Me.AddLigne_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.AddLigne_btn.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61452)
        Me.AddLigne_btn.TabIndex = 12
        Me.AddLigne_btn.TabStop = False
        Me.AddLigne_btn.TextColor = System.Drawing.Color.DarkGreen
        Me.AddLigne_btn.Tooltip = "Ajouter une ligne"
        '
        'Preview_btn
        '
        Me.Preview_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Preview_btn.BackColor = System.Drawing.Color.SandyBrown
        Me.Preview_btn.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Preview_btn.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.Preview_btn.Location = New System.Drawing.Point(251, 52)
        Me.Preview_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.Preview_btn.Name = "Preview_btn"
        Me.Preview_btn.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F11)
        Me.Preview_btn.Size = New System.Drawing.Size(187, 62)
        Me.Preview_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Preview_btn.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61487)
        Me.Preview_btn.SymbolSize = 28.0!
        Me.Preview_btn.TabIndex = 14
        Me.Preview_btn.TabStop = False
        Me.Preview_btn.Text = "Imprimer (F11)"
        Me.Preview_btn.TextColor = System.Drawing.SystemColors.Desktop
        '
        'Designation_btn
        '
        Me.Designation_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Designation_btn.BackColor = System.Drawing.Color.SandyBrown
        Me.Designation_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.Designation_btn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Designation_btn.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.Designation_btn.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.Designation_btn.Location = New System.Drawing.Point(93, 242)
        Me.Designation_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.Designation_btn.Name = "Designation_btn"
        Me.Designation_btn.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlD)
        Me.Designation_btn.Size = New System.Drawing.Size(180, 105)
        Me.Designation_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.Designation_btn.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61493)
        Me.Designation_btn.SymbolSize = 20.0!
        Me.Designation_btn.TabIndex = 17
        Me.Designation_btn.TabStop = False
        Me.Designation_btn.Text = "Désignation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Crtl+D)"
        Me.Designation_btn.TextColor = System.Drawing.Color.Gray
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.BackColor = System.Drawing.Color.SandyBrown
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.Fuchsia
        Me.ButtonX3.Enabled = False
        Me.ButtonX3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX3.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonX3.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX3.Location = New System.Drawing.Point(93, 52)
        Me.ButtonX3.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(78, 124)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.ButtonX3.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61831)
        Me.ButtonX3.SymbolSize = 35.0!
        Me.ButtonX3.TabIndex = 14
        Me.ButtonX3.TabStop = False
        Me.ButtonX3.Text = "Stock"
        Me.ButtonX3.TextColor = System.Drawing.Color.White
        '
        'Quantite_btn
        '
        Me.Quantite_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Quantite_btn.BackColor = System.Drawing.Color.Transparent
        Me.Quantite_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Quantite_btn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantite_btn.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.Quantite_btn.Location = New System.Drawing.Point(441, 242)
        Me.Quantite_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.Quantite_btn.Name = "Quantite_btn"
        Me.Quantite_btn.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F1)
        Me.Quantite_btn.Size = New System.Drawing.Size(99, 105)
        Me.Quantite_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Quantite_btn.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61875)
        Me.Quantite_btn.SymbolSize = 30.0!
        Me.Quantite_btn.TabIndex = 16
        Me.Quantite_btn.TabStop = False
        Me.Quantite_btn.Text = "Quantité" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F1)"
        Me.Quantite_btn.TextColor = System.Drawing.Color.Black
        '
        'ListeArticle_btn
        '
        Me.ListeArticle_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ListeArticle_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ListeArticle_btn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeArticle_btn.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ListeArticle_btn.Location = New System.Drawing.Point(251, 116)
        Me.ListeArticle_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.ListeArticle_btn.Name = "ListeArticle_btn"
        Me.ListeArticle_btn.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F3)
        Me.ListeArticle_btn.Size = New System.Drawing.Size(187, 60)
        Me.ListeArticle_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.ListeArticle_btn.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61482)
        Me.ListeArticle_btn.SymbolSize = 25.0!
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
        Me.ListeClients_btn.Location = New System.Drawing.Point(441, 52)
        Me.ListeClients_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.ListeClients_btn.Name = "ListeClients_btn"
        Me.ListeClients_btn.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F9)
        Me.ListeClients_btn.Size = New System.Drawing.Size(99, 91)
        Me.ListeClients_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ListeClients_btn.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61632)
        Me.ListeClients_btn.SymbolSize = 25.0!
        Me.ListeClients_btn.TabIndex = 15
        Me.ListeClients_btn.TabStop = False
        Me.ListeClients_btn.Text = "Clients" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F9)"
        Me.ListeClients_btn.TextColor = System.Drawing.Color.Black
        '
        'Remise_btn
        '
        Me.Remise_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Remise_btn.BackColor = System.Drawing.Color.SandyBrown
        Me.Remise_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.Remise_btn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remise_btn.Location = New System.Drawing.Point(358, 178)
        Me.Remise_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.Remise_btn.Name = "Remise_btn"
        Me.Remise_btn.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F4)
        Me.Remise_btn.Size = New System.Drawing.Size(79, 62)
        Me.Remise_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Remise_btn.TabIndex = 14
        Me.Remise_btn.TabStop = False
        Me.Remise_btn.Text = "Remise" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F4)"
        Me.Remise_btn.TextColor = System.Drawing.Color.Firebrick
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.BackColor = System.Drawing.Color.SandyBrown
        Me.ButtonX1.Enabled = False
        Me.ButtonX1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonX1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX1.Location = New System.Drawing.Point(544, 52)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(99, 91)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX1.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61447)
        Me.ButtonX1.SymbolSize = 30.0!
        Me.ButtonX1.TabIndex = 15
        Me.ButtonX1.TabStop = False
        Me.ButtonX1.Text = "Vendeurs"
        Me.ButtonX1.TextColor = System.Drawing.Color.Black
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.BackColor = System.Drawing.Color.SandyBrown
        Me.ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX7.Enabled = False
        Me.ButtonX7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX7.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonX7.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX7.Location = New System.Drawing.Point(93, 178)
        Me.ButtonX7.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(78, 62)
        Me.ButtonX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX7.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61500)
        Me.ButtonX7.TabIndex = 14
        Me.ButtonX7.TabStop = False
        Me.ButtonX7.Text = "Sous-Total"
        Me.ButtonX7.TextColor = System.Drawing.Color.Gray
        '
        'MettreAttente_btn
        '
        Me.MettreAttente_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.MettreAttente_btn.BackColor = System.Drawing.Color.SandyBrown
        Me.MettreAttente_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.MettreAttente_btn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MettreAttente_btn.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.MettreAttente_btn.Location = New System.Drawing.Point(358, 245)
        Me.MettreAttente_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.MettreAttente_btn.Name = "MettreAttente_btn"
        Me.MettreAttente_btn.Size = New System.Drawing.Size(79, 102)
        Me.MettreAttente_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.MettreAttente_btn.TabIndex = 14
        Me.MettreAttente_btn.TabStop = False
        Me.MettreAttente_btn.Text = "Mettre en attente"
        Me.MettreAttente_btn.TextColor = System.Drawing.Color.DimGray
        Me.MettreAttente_btn.Tooltip = "Mettre en attente"
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.BackColor = System.Drawing.Color.SandyBrown
        Me.ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX6.Enabled = False
        Me.ButtonX6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX6.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonX6.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX6.Location = New System.Drawing.Point(174, 178)
        Me.ButtonX6.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(99, 62)
        Me.ButtonX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.ButtonX6.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61669)
        Me.ButtonX6.TabIndex = 14
        Me.ButtonX6.TabStop = False
        Me.ButtonX6.Text = "Commentaire"
        Me.ButtonX6.TextColor = System.Drawing.Color.DimGray
        '
        'Prix_btn
        '
        Me.Prix_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Prix_btn.BackColor = System.Drawing.Color.SandyBrown
        Me.Prix_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Prix_btn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prix_btn.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.Prix_btn.Location = New System.Drawing.Point(441, 146)
        Me.Prix_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.Prix_btn.Name = "Prix_btn"
        Me.Prix_btn.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F2)
        Me.Prix_btn.Size = New System.Drawing.Size(99, 92)
        Me.Prix_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Prix_btn.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61933)
        Me.Prix_btn.TabIndex = 14
        Me.Prix_btn.TabStop = False
        Me.Prix_btn.Text = "Prix" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F2)"
        Me.Prix_btn.TextColor = System.Drawing.Color.Black
        '
        'Vider_btn
        '
        Me.Vider_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Vider_btn.BackColor = System.Drawing.Color.SandyBrown
        Me.Vider_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Vider_btn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vider_btn.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.Vider_btn.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.Vider_btn.Location = New System.Drawing.Point(175, 52)
        Me.Vider_btn.Margin = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.Vider_btn.Name = "Vider_btn"
        Me.Vider_btn.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F7)
        Me.Vider_btn.Size = New System.Drawing.Size(72, 126)
        Me.Vider_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.Vider_btn.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61460)
        Me.Vider_btn.TabIndex = 14
        Me.Vider_btn.TabStop = False
        Me.Vider_btn.Text = "Vider" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F7)"
        Me.Vider_btn.TextColor = System.Drawing.Color.Red
        Me.Vider_btn.Tooltip = "Vider le bon"
        '
        'DeleteLigen_btn
        '
        Me.DeleteLigen_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DeleteLigen_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DeleteLigen_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.DeleteLigen_btn.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.DeleteLigen_btn.Location = New System.Drawing.Point(20, 114)
        Me.DeleteLigen_btn.Margin = New System.Windows.Forms.Padding(4, 4, 12, 4)
        Me.DeleteLigen_btn.Name = "DeleteLigen_btn"
        Me.DeleteLigen_btn.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.Del)
        Me.DeleteLigen_btn.Size = New System.Drawing.Size(58, 62)
        Me.DeleteLigen_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.DeleteLigen_btn.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61453)
        Me.DeleteLigen_btn.TabIndex = 13
        Me.DeleteLigen_btn.TabStop = False
        Me.DeleteLigen_btn.TextColor = System.Drawing.Color.Red
        Me.DeleteLigen_btn.Tooltip = "Supprimer la ligne séléctionnée"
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
        Me.ID_txt.Location = New System.Drawing.Point(774, 148)
        Me.ID_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ID_txt.Name = "ID_txt"
        Me.ID_txt.PreventEnterBeep = True
        Me.ID_txt.Size = New System.Drawing.Size(158, 30)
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
        Me.Reference_txt.Location = New System.Drawing.Point(611, 388)
        Me.Reference_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Reference_txt.Name = "Reference_txt"
        Me.Reference_txt.PreventEnterBeep = True
        Me.Reference_txt.Size = New System.Drawing.Size(74, 30)
        Me.Reference_txt.TabIndex = 15
        Me.Reference_txt.Visible = False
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
        Me.PMP_txt.Location = New System.Drawing.Point(575, 464)
        Me.PMP_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PMP_txt.Name = "PMP_txt"
        Me.PMP_txt.PreventEnterBeep = True
        Me.PMP_txt.Size = New System.Drawing.Size(128, 30)
        Me.PMP_txt.TabIndex = 17
        Me.PMP_txt.Visible = False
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
        Me.PAR_POid_txt.Location = New System.Drawing.Point(573, 425)
        Me.PAR_POid_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PAR_POid_txt.Name = "PAR_POid_txt"
        Me.PAR_POid_txt.PreventEnterBeep = True
        Me.PAR_POid_txt.Size = New System.Drawing.Size(128, 30)
        Me.PAR_POid_txt.TabIndex = 18
        Me.PAR_POid_txt.Visible = False
        '
        'ListeArticle_Grid
        '
        Me.ListeArticle_Grid.AllowUserToAddRows = False
        Me.ListeArticle_Grid.AllowUserToDeleteRows = False
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ListeArticle_Grid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle16
        Me.ListeArticle_Grid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ListeArticle_Grid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.ListeArticle_Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ListeArticle_Grid.DefaultCellStyle = DataGridViewCellStyle18
        Me.ListeArticle_Grid.EnableHeadersVisualStyles = False
        Me.ListeArticle_Grid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.ListeArticle_Grid.Location = New System.Drawing.Point(46, 452)
        Me.ListeArticle_Grid.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ListeArticle_Grid.Name = "ListeArticle_Grid"
        Me.ListeArticle_Grid.ReadOnly = True
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ListeArticle_Grid.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.ListeArticle_Grid.RowHeadersWidth = 5
        Me.ListeArticle_Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ListeArticle_Grid.Size = New System.Drawing.Size(266, 107)
        Me.ListeArticle_Grid.StandardTab = True
        Me.ListeArticle_Grid.TabIndex = 2
        Me.ListeArticle_Grid.TabStop = False
        '
        'Heure_lbl
        '
        Me.Heure_lbl.AutoSize = True
        Me.Heure_lbl.Dock = System.Windows.Forms.DockStyle.Left
        Me.Heure_lbl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Heure_lbl.ForeColor = System.Drawing.Color.White
        Me.Heure_lbl.Location = New System.Drawing.Point(273, 6)
        Me.Heure_lbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Heure_lbl.Name = "Heure_lbl"
        Me.Heure_lbl.Size = New System.Drawing.Size(123, 17)
        Me.Heure_lbl.TabIndex = 2
        Me.Heure_lbl.Text = "HEURE: 23:32:33"
        '
        'Date_lbl
        '
        Me.Date_lbl.AutoSize = True
        Me.Date_lbl.Dock = System.Windows.Forms.DockStyle.Left
        Me.Date_lbl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Date_lbl.ForeColor = System.Drawing.Color.White
        Me.Date_lbl.Location = New System.Drawing.Point(103, 6)
        Me.Date_lbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Date_lbl.Name = "Date_lbl"
        Me.Date_lbl.Size = New System.Drawing.Size(119, 17)
        Me.Date_lbl.TabIndex = 1
        Me.Date_lbl.Text = "Date: 02/02/2016"
        '
        'Timer1
        '
        Me.Timer1.Interval = 300
        '
        'ListeDesArticlesVendusToolStripMenuItem
        '
        Me.ListeDesArticlesVendusToolStripMenuItem.Name = "ListeDesArticlesVendusToolStripMenuItem"
        Me.ListeDesArticlesVendusToolStripMenuItem.Size = New System.Drawing.Size(250, 26)
        Me.ListeDesArticlesVendusToolStripMenuItem.Text = "Liste des articles vendus"
        '
        'ConfigurerLesColonnesToolStripMenuItem
        '
        Me.ConfigurerLesColonnesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListeDesArticlesVendusToolStripMenuItem})
        Me.ConfigurerLesColonnesToolStripMenuItem.Name = "ConfigurerLesColonnesToolStripMenuItem"
        Me.ConfigurerLesColonnesToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.ConfigurerLesColonnesToolStripMenuItem.Text = "Configurer les colonnes"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigurerLesColonnesToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(234, 28)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(0, 6)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 17)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "N° :"
        '
        'DateHeureTimer
        '
        Me.DateHeureTimer.Enabled = True
        Me.DateHeureTimer.Interval = 1000
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.Heure_lbl)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.Date_lbl)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.Num_effet_lbl)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.Panel5.Size = New System.Drawing.Size(1199, 33)
        Me.Panel5.TabIndex = 26
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(930, 6)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(269, 18)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "NORDIS INFORMATIQUE"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(222, 6)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(51, 17)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Heure:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(60, 6)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 17)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Date:"
        '
        'Num_effet_lbl
        '
        Me.Num_effet_lbl.AutoSize = True
        Me.Num_effet_lbl.Dock = System.Windows.Forms.DockStyle.Left
        Me.Num_effet_lbl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_effet_lbl.ForeColor = System.Drawing.Color.White
        Me.Num_effet_lbl.Location = New System.Drawing.Point(32, 6)
        Me.Num_effet_lbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Num_effet_lbl.Name = "Num_effet_lbl"
        Me.Num_effet_lbl.Size = New System.Drawing.Size(28, 17)
        Me.Num_effet_lbl.TabIndex = 24
        Me.Num_effet_lbl.Text = "----"
        '
        'RubriqueLigneArticel_Menu
        '
        Me.RubriqueLigneArticel_Menu.BackColor = System.Drawing.Color.White
        Me.RubriqueLigneArticel_Menu.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RubriqueLigneArticel_Menu.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.RubriqueLigneArticel_Menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ParamètresToolStripMenuItem, Me.VendeurToolStripMenuItem, Me.AnnulerToolStripMenuItem})
        Me.RubriqueLigneArticel_Menu.Location = New System.Drawing.Point(0, 654)
        Me.RubriqueLigneArticel_Menu.Name = "RubriqueLigneArticel_Menu"
        Me.RubriqueLigneArticel_Menu.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.RubriqueLigneArticel_Menu.Size = New System.Drawing.Size(769, 30)
        Me.RubriqueLigneArticel_Menu.TabIndex = 23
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
        'Familles_btn
        '
        Me.Familles_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Familles_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Familles_btn.Controls.Add(Me.ListeArticle_Grid)
        Me.Familles_btn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Familles_btn.Location = New System.Drawing.Point(0, 545)
        Me.Familles_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Familles_btn.Name = "Familles_btn"
        Me.Familles_btn.Padding = New System.Windows.Forms.Padding(6, 0, 6, 6)
        Me.Familles_btn.Size = New System.Drawing.Size(1199, 282)
        Me.Familles_btn.TabIndex = 24
        '
        'ComptoirPOSForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1199, 827)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.ID_txt)
        Me.Controls.Add(Me.Remise_Input)
        Me.Controls.Add(Me.Reference_txt)
        Me.Controls.Add(Me.PMP_txt)
        Me.Controls.Add(Me.RubriqueLigneArticel_Menu)
        Me.Controls.Add(Me.Familles_btn)
        Me.Controls.Add(Me.PAR_POid_txt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Prix_Input)
        Me.Controls.Add(Me.designation_txt)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Qte_Input)
        Me.Controls.Add(Me.Palette_dbl)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Carton_dbl)
        Me.Controls.Add(Me.Label23)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "ComptoirPOSForm"
        Me.Text = "ComptoirPOSForm"
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.TotalTVA_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LigneArticles_Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.Total_ttc_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Remise_Input, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Prix_Input, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Palette_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Carton_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qte_Input, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TVA_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SousTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListeArticle_Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.RubriqueLigneArticel_Menu.ResumeLayout(False)
        Me.RubriqueLigneArticel_Menu.PerformLayout()
        Me.Familles_btn.ResumeLayout(False)
        CType(Me.StockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
