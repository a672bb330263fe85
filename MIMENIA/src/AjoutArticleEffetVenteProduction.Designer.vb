Partial Class AjoutArticleEffetVenteProduction
    Inherits DevExpress.XtraEditors.XtraForm

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim IDLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim ReferenceLabel As System.Windows.Forms.Label
        Dim UniteLabel As System.Windows.Forms.Label
        Dim LibelleLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim TvaLabel As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Prix_venteLabel As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label21 As Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AjoutArticleEffetVenteProduction))
        Dim StockDataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim StockDataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim StockDataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim StockDataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.StockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StockBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.StockBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.StockDataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Rechercher_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Annuler_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.AddPRODUCT_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Ajouter_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Edit_Product_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CleanTaille_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.CodeLot_txt = New DevExpress.XtraEditors.TextEdit()
        Me.stockTailleId_txt = New DevExpress.XtraEditors.TextEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Taille_libelle_txt = New DevExpress.XtraEditors.TextEdit()
        Me.SelectClient_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.SelectTaille_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.LOTID_txt = New DevExpress.XtraEditors.TextEdit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ClearLot_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.AlertLe_dt = New DevExpress.XtraEditors.DateEdit()
        Me.AddLot_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ExpireLe_dt = New DevExpress.XtraEditors.DateEdit()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Mnt_tva_dbl = New DevComponents.Editors.DoubleInput()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Montant_ht_dbl = New DevComponents.Editors.DoubleInput()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Poids_net_dbl = New DevComponents.Editors.DoubleInput()
        Me.prix_u_remise_dbl = New DevComponents.Editors.DoubleInput()
        Me.U_Poids_Net_dbl = New DevComponents.Editors.DoubleInput()
        Me.Nrb_Unite_dbl = New DevComponents.Editors.DoubleInput()
        Me.RIS_dbl = New DevComponents.Editors.DoubleInput()
        Me.Ris_chifre_dbl = New DevComponents.Editors.DoubleInput()
        Me.U_Poids_dbl = New DevComponents.Editors.DoubleInput()
        Me.Cart_Palet_dbl = New DevComponents.Editors.DoubleInput()
        Me.Prix_venteDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.U_Carton_dbl = New DevComponents.Editors.DoubleInput()
        Me.Quantite_dbl = New DevComponents.Editors.DoubleInput()
        Me.PMP_lbl = New System.Windows.Forms.Label()
        Me.TvaDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.PMP_dbl = New DevComponents.Editors.DoubleInput()
        Me.Poids_Double = New DevComponents.Editors.DoubleInput()
        Me.Palette_dbl = New DevComponents.Editors.DoubleInput()
        Me.Carton_Double = New DevComponents.Editors.DoubleInput()
        Me.Marge_lbl = New System.Windows.Forms.Label()
        Me.TTC_Double = New DevComponents.Editors.DoubleInput()
        Me.pourcentage_marge_double = New DevComponents.Editors.DoubleInput()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.U_Poids_lbl = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.UniteTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.LibelleTextBox = New System.Windows.Forms.TextBox()
        Me.ReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.BARCODETextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        IDLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        TvaLabel = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Prix_venteLabel = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        ReferenceLabel = New System.Windows.Forms.Label()
        UniteLabel = New System.Windows.Forms.Label()
        LibelleLabel = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        CType(Me.StockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StockBindingNavigator.SuspendLayout()
        CType(Me.StockDataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.CodeLot_txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stockTailleId_txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Taille_libelle_txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOTID_txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlertLe_dt.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlertLe_dt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpireLe_dt.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpireLe_dt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Mnt_tva_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Montant_ht_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poids_net_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prix_u_remise_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.U_Poids_Net_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nrb_Unite_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RIS_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ris_chifre_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.U_Poids_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cart_Palet_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Prix_venteDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.U_Carton_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Quantite_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TvaDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PMP_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poids_Double, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Palette_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Carton_Double, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTC_Double, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pourcentage_marge_double, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(15, 521)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(22, 13)
        IDLabel.TabIndex = 2
        IDLabel.Text = "ID:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(15, 23)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(66, 13)
        Label2.TabIndex = 10
        Label2.Text = "Rechercher:"
        '
        'StockBindingNavigator
        '
        Me.StockBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.StockBindingNavigator.BindingSource = Me.StockBindingSource
        Me.StockBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.StockBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.StockBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.StockBindingNavigatorSaveItem})
        Me.StockBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.StockBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.StockBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.StockBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.StockBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.StockBindingNavigator.Name = "StockBindingNavigator"
        Me.StockBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.StockBindingNavigator.Size = New System.Drawing.Size(726, 25)
        Me.StockBindingNavigator.TabIndex = 0
        Me.StockBindingNavigator.Text = "BindingNavigator1"
        Me.StockBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Ajouter nouveau"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Supprimer"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Déplacer vers le haut"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Position actuelle"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'StockBindingNavigatorSaveItem
        '
        Me.StockBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StockBindingNavigatorSaveItem.Image = CType(resources.GetObject("StockBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.StockBindingNavigatorSaveItem.Name = "StockBindingNavigatorSaveItem"
        Me.StockBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.StockBindingNavigatorSaveItem.Text = "Enregistrer les données"
        '
        'StockDataGridViewX
        '
        Me.StockDataGridViewX.AllowUserToAddRows = False
        Me.StockDataGridViewX.AllowUserToDeleteRows = False
        StockDataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StockDataGridViewX.AlternatingRowsDefaultCellStyle = StockDataGridViewCellStyle1
        StockDataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        StockDataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        StockDataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        StockDataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        StockDataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        StockDataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        StockDataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StockDataGridViewX.ColumnHeadersDefaultCellStyle = StockDataGridViewCellStyle2
        Me.StockDataGridViewX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        StockDataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        StockDataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        StockDataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        StockDataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        StockDataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        StockDataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        StockDataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StockDataGridViewX.DefaultCellStyle = StockDataGridViewCellStyle3
        Me.StockDataGridViewX.EnableHeadersVisualStyles = False
        Me.StockDataGridViewX.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.StockDataGridViewX.Location = New System.Drawing.Point(10, 53)
        Me.StockDataGridViewX.MultiSelect = False
        Me.StockDataGridViewX.Name = "StockDataGridViewX"
        Me.StockDataGridViewX.ReadOnly = True
        StockDataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        StockDataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        StockDataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        StockDataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        StockDataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        StockDataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
        StockDataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StockDataGridViewX.RowHeadersDefaultCellStyle = StockDataGridViewCellStyle4
        Me.StockDataGridViewX.RowHeadersWidth = 10
        Me.StockDataGridViewX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.StockDataGridViewX.Size = New System.Drawing.Size(941, 220)
        Me.StockDataGridViewX.TabIndex = 1
        Me.StockDataGridViewX.TabStop = False
        '
        'Rechercher_txt
        '
        Me.Rechercher_txt.Border.Class = "TextBoxBorder"
        Me.Rechercher_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Rechercher_txt.ButtonCustom.Tooltip = ""
        Me.Rechercher_txt.ButtonCustom2.Tooltip = ""
        Me.Rechercher_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rechercher_txt.Location = New System.Drawing.Point(87, 19)
        Me.Rechercher_txt.Name = "Rechercher_txt"
        Me.Rechercher_txt.PreventEnterBeep = True
        Me.Rechercher_txt.Size = New System.Drawing.Size(407, 20)
        Me.Rechercher_txt.TabIndex = 1
        '
        'Annuler_btn
        '
        Me.Annuler_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Annuler_btn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Annuler_btn.Appearance.Options.UseFont = True
        Me.Annuler_btn.Image = CType(resources.GetObject("Annuler_btn.Image"), System.Drawing.Image)
        Me.Annuler_btn.Location = New System.Drawing.Point(722, 570)
        Me.Annuler_btn.Name = "Annuler_btn"
        Me.Annuler_btn.Size = New System.Drawing.Size(105, 28)
        Me.Annuler_btn.TabIndex = 51
        Me.Annuler_btn.Text = "Fermer"
        '
        'AddPRODUCT_btn
        '
        Me.AddPRODUCT_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AddPRODUCT_btn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddPRODUCT_btn.Appearance.Options.UseFont = True
        Me.AddPRODUCT_btn.Image = CType(resources.GetObject("AddPRODUCT_btn.Image"), System.Drawing.Image)
        Me.AddPRODUCT_btn.Location = New System.Drawing.Point(500, 17)
        Me.AddPRODUCT_btn.Name = "AddPRODUCT_btn"
        Me.AddPRODUCT_btn.Size = New System.Drawing.Size(71, 24)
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
        Me.Ajouter_btn.Location = New System.Drawing.Point(833, 570)
        Me.Ajouter_btn.Name = "Ajouter_btn"
        Me.Ajouter_btn.Size = New System.Drawing.Size(105, 28)
        Me.Ajouter_btn.TabIndex = 7
        Me.Ajouter_btn.Text = "Inserer"
        '
        'Edit_Product_btn
        '
        Me.Edit_Product_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Edit_Product_btn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Edit_Product_btn.Appearance.Options.UseFont = True
        Me.Edit_Product_btn.Image = CType(resources.GetObject("Edit_Product_btn.Image"), System.Drawing.Image)
        Me.Edit_Product_btn.Location = New System.Drawing.Point(803, 15)
        Me.Edit_Product_btn.Name = "Edit_Product_btn"
        Me.Edit_Product_btn.Size = New System.Drawing.Size(148, 24)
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
        Me.GroupBox3.Location = New System.Drawing.Point(10, 453)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(458, 111)
        Me.GroupBox3.TabIndex = 69
        Me.GroupBox3.TabStop = False
        '
        'CleanTaille_btn
        '
        Me.CleanTaille_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.CleanTaille_btn.Image = CType(resources.GetObject("CleanTaille_btn.Image"), System.Drawing.Image)
        Me.CleanTaille_btn.Location = New System.Drawing.Point(385, 77)
        Me.CleanTaille_btn.Name = "CleanTaille_btn"
        Me.CleanTaille_btn.Size = New System.Drawing.Size(30, 24)
        Me.CleanTaille_btn.TabIndex = 70
        '
        'CodeLot_txt
        '
        Me.CodeLot_txt.Enabled = False
        Me.CodeLot_txt.Location = New System.Drawing.Point(76, 18)
        Me.CodeLot_txt.Name = "CodeLot_txt"
        Me.CodeLot_txt.Size = New System.Drawing.Size(162, 20)
        Me.CodeLot_txt.TabIndex = 56
        '
        'stockTailleId_txt
        '
        Me.stockTailleId_txt.Enabled = False
        Me.stockTailleId_txt.Location = New System.Drawing.Point(243, 80)
        Me.stockTailleId_txt.Name = "stockTailleId_txt"
        Me.stockTailleId_txt.Size = New System.Drawing.Size(100, 20)
        Me.stockTailleId_txt.TabIndex = 69
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(45, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(26, 13)
        Me.Label13.TabIndex = 53
        Me.Label13.Text = "Lot:"
        '
        'Taille_libelle_txt
        '
        Me.Taille_libelle_txt.Enabled = False
        Me.Taille_libelle_txt.Location = New System.Drawing.Point(76, 80)
        Me.Taille_libelle_txt.Name = "Taille_libelle_txt"
        Me.Taille_libelle_txt.Size = New System.Drawing.Size(162, 20)
        Me.Taille_libelle_txt.TabIndex = 68
        '
        'SelectClient_btn
        '
        Me.SelectClient_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectClient_btn.Image = CType(resources.GetObject("SelectClient_btn.Image"), System.Drawing.Image)
        Me.SelectClient_btn.Location = New System.Drawing.Point(349, 16)
        Me.SelectClient_btn.Name = "SelectClient_btn"
        Me.SelectClient_btn.Size = New System.Drawing.Size(30, 24)
        Me.SelectClient_btn.TabIndex = 55
        '
        'SelectTaille_btn
        '
        Me.SelectTaille_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectTaille_btn.Image = CType(resources.GetObject("SelectTaille_btn.Image"), System.Drawing.Image)
        Me.SelectTaille_btn.Location = New System.Drawing.Point(349, 78)
        Me.SelectTaille_btn.Name = "SelectTaille_btn"
        Me.SelectTaille_btn.Size = New System.Drawing.Size(30, 24)
        Me.SelectTaille_btn.TabIndex = 67
        '
        'LOTID_txt
        '
        Me.LOTID_txt.Enabled = False
        Me.LOTID_txt.Location = New System.Drawing.Point(243, 18)
        Me.LOTID_txt.Name = "LOTID_txt"
        Me.LOTID_txt.Size = New System.Drawing.Size(100, 20)
        Me.LOTID_txt.TabIndex = 57
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(45, 83)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 13)
        Me.Label18.TabIndex = 66
        Me.Label18.Text = "Taille:"
        '
        'ClearLot_btn
        '
        Me.ClearLot_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ClearLot_btn.Image = CType(resources.GetObject("ClearLot_btn.Image"), System.Drawing.Image)
        Me.ClearLot_btn.Location = New System.Drawing.Point(385, 15)
        Me.ClearLot_btn.Name = "ClearLot_btn"
        Me.ClearLot_btn.Size = New System.Drawing.Size(30, 24)
        Me.ClearLot_btn.TabIndex = 58
        '
        'AlertLe_dt
        '
        Me.AlertLe_dt.EditValue = Nothing
        Me.AlertLe_dt.Location = New System.Drawing.Point(243, 44)
        Me.AlertLe_dt.Name = "AlertLe_dt"
        Me.AlertLe_dt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.AlertLe_dt.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.AlertLe_dt.Size = New System.Drawing.Size(100, 20)
        Me.AlertLe_dt.TabIndex = 65
        '
        'AddLot_btn
        '
        Me.AddLot_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AddLot_btn.Image = CType(resources.GetObject("AddLot_btn.Image"), System.Drawing.Image)
        Me.AddLot_btn.Location = New System.Drawing.Point(421, 16)
        Me.AddLot_btn.Name = "AddLot_btn"
        Me.AddLot_btn.Size = New System.Drawing.Size(30, 24)
        Me.AddLot_btn.TabIndex = 59
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(183, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 13)
        Me.Label17.TabIndex = 64
        Me.Label17.Text = "Alert Le:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(16, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 13)
        Me.Label12.TabIndex = 60
        Me.Label12.Text = "Expire Le:"
        '
        'ExpireLe_dt
        '
        Me.ExpireLe_dt.EditValue = Nothing
        Me.ExpireLe_dt.Location = New System.Drawing.Point(76, 44)
        Me.ExpireLe_dt.Name = "ExpireLe_dt"
        Me.ExpireLe_dt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ExpireLe_dt.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ExpireLe_dt.Size = New System.Drawing.Size(100, 20)
        Me.ExpireLe_dt.TabIndex = 61
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Label21)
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
        Me.GroupBox2.Controls.Add(Label4)
        Me.GroupBox2.Controls.Add(Me.Ris_chifre_dbl)
        Me.GroupBox2.Controls.Add(Me.U_Poids_dbl)
        Me.GroupBox2.Controls.Add(Label3)
        Me.GroupBox2.Controls.Add(Label1)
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
        Me.GroupBox2.Controls.Add(Label9)
        Me.GroupBox2.Location = New System.Drawing.Point(474, 279)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(477, 285)
        Me.GroupBox2.TabIndex = 68
        Me.GroupBox2.TabStop = False
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label21.Location = New System.Drawing.Point(185, 181)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(49, 13)
        Label21.TabIndex = 69
        Label21.Text = "Mnt TVA"
        '
        'Mnt_tva_dbl
        '
        Me.Mnt_tva_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Mnt_tva_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Mnt_tva_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Mnt_tva_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Mnt_tva_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Mnt_tva_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Mnt_tva_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Mnt_tva_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Mnt_tva_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Mnt_tva_dbl.ButtonFreeText.Tooltip = ""
        Me.Mnt_tva_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mnt_tva_dbl.Increment = 1.0R
        Me.Mnt_tva_dbl.IsInputReadOnly = True
        Me.Mnt_tva_dbl.Location = New System.Drawing.Point(239, 177)
        Me.Mnt_tva_dbl.Name = "Mnt_tva_dbl"
        Me.Mnt_tva_dbl.Size = New System.Drawing.Size(100, 20)
        Me.Mnt_tva_dbl.TabIndex = 68
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(187, 103)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(46, 13)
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
        '
        '
        '
        Me.Montant_ht_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Montant_ht_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Montant_ht_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Montant_ht_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Montant_ht_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Montant_ht_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Montant_ht_dbl.ButtonFreeText.Tooltip = ""
        Me.Montant_ht_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Montant_ht_dbl.Increment = 1.0R
        Me.Montant_ht_dbl.IsInputReadOnly = True
        Me.Montant_ht_dbl.Location = New System.Drawing.Point(239, 99)
        Me.Montant_ht_dbl.Name = "Montant_ht_dbl"
        Me.Montant_ht_dbl.Size = New System.Drawing.Size(100, 20)
        Me.Montant_ht_dbl.TabIndex = 66
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(195, 77)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(38, 13)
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
        '
        '
        '
        Me.Poids_net_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Poids_net_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Poids_net_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Poids_net_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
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
        Me.Poids_net_dbl.Location = New System.Drawing.Point(72, 255)
        Me.Poids_net_dbl.Name = "Poids_net_dbl"
        Me.Poids_net_dbl.Size = New System.Drawing.Size(100, 20)
        Me.Poids_net_dbl.TabIndex = 55
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.Location = New System.Drawing.Point(12, 258)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(56, 13)
        Label14.TabIndex = 56
        Label14.Text = "Poids Net:"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.Location = New System.Drawing.Point(10, 231)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(53, 13)
        Label16.TabIndex = 65
        Label16.Text = "Nbr_unite"
        '
        'prix_u_remise_dbl
        '
        Me.prix_u_remise_dbl.AllowEmptyState = False
        '
        '
        '
        Me.prix_u_remise_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.prix_u_remise_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.prix_u_remise_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.prix_u_remise_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.prix_u_remise_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.prix_u_remise_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.prix_u_remise_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.prix_u_remise_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.prix_u_remise_dbl.ButtonFreeText.Tooltip = ""
        Me.prix_u_remise_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prix_u_remise_dbl.Increment = 1.0R
        Me.prix_u_remise_dbl.IsInputReadOnly = True
        Me.prix_u_remise_dbl.Location = New System.Drawing.Point(239, 73)
        Me.prix_u_remise_dbl.Name = "prix_u_remise_dbl"
        Me.prix_u_remise_dbl.Size = New System.Drawing.Size(100, 20)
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
        '
        '
        '
        Me.U_Poids_Net_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.U_Poids_Net_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.U_Poids_Net_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.U_Poids_Net_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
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
        Me.U_Poids_Net_dbl.Location = New System.Drawing.Point(72, 203)
        Me.U_Poids_Net_dbl.Name = "U_Poids_Net_dbl"
        Me.U_Poids_Net_dbl.Size = New System.Drawing.Size(76, 20)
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
        '
        '
        '
        Me.Nrb_Unite_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Nrb_Unite_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Nrb_Unite_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Nrb_Unite_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Nrb_Unite_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Nrb_Unite_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Nrb_Unite_dbl.ButtonFreeText.Tooltip = ""
        Me.Nrb_Unite_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nrb_Unite_dbl.Increment = 1.0R
        Me.Nrb_Unite_dbl.Location = New System.Drawing.Point(72, 229)
        Me.Nrb_Unite_dbl.Name = "Nrb_Unite_dbl"
        Me.Nrb_Unite_dbl.Size = New System.Drawing.Size(100, 20)
        Me.Nrb_Unite_dbl.TabIndex = 64
        '
        'RIS_dbl
        '
        Me.RIS_dbl.AllowEmptyState = False
        '
        '
        '
        Me.RIS_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RIS_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.RIS_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.RIS_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.RIS_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.RIS_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.RIS_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.RIS_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RIS_dbl.ButtonFreeText.Tooltip = ""
        Me.RIS_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RIS_dbl.Increment = 1.0R
        Me.RIS_dbl.Location = New System.Drawing.Point(368, 47)
        Me.RIS_dbl.Name = "RIS_dbl"
        Me.RIS_dbl.Size = New System.Drawing.Size(53, 20)
        Me.RIS_dbl.TabIndex = 9
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(345, 51)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(18, 13)
        Label4.TabIndex = 12
        Label4.Text = "%:"
        '
        'Ris_chifre_dbl
        '
        Me.Ris_chifre_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Ris_chifre_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Ris_chifre_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Ris_chifre_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Ris_chifre_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Ris_chifre_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Ris_chifre_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Ris_chifre_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Ris_chifre_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Ris_chifre_dbl.ButtonFreeText.Tooltip = ""
        Me.Ris_chifre_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ris_chifre_dbl.Increment = 1.0R
        Me.Ris_chifre_dbl.Location = New System.Drawing.Point(239, 47)
        Me.Ris_chifre_dbl.Name = "Ris_chifre_dbl"
        Me.Ris_chifre_dbl.Size = New System.Drawing.Size(100, 20)
        Me.Ris_chifre_dbl.TabIndex = 8
        '
        'U_Poids_dbl
        '
        Me.U_Poids_dbl.AllowEmptyState = False
        '
        '
        '
        Me.U_Poids_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.U_Poids_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.U_Poids_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.U_Poids_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.U_Poids_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.U_Poids_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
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
        Me.U_Poids_dbl.Location = New System.Drawing.Point(72, 177)
        Me.U_Poids_dbl.Name = "U_Poids_dbl"
        Me.U_Poids_dbl.Size = New System.Drawing.Size(76, 20)
        Me.U_Poids_dbl.TabIndex = 49
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(208, 51)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(25, 13)
        Label3.TabIndex = 12
        Label3.Text = "Ris:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(188, 25)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(45, 13)
        Label1.TabIndex = 10
        Label1.Text = "Prix HT:"
        '
        'Cart_Palet_dbl
        '
        Me.Cart_Palet_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Cart_Palet_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Cart_Palet_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Cart_Palet_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Cart_Palet_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Cart_Palet_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Cart_Palet_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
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
        Me.Cart_Palet_dbl.Location = New System.Drawing.Point(72, 151)
        Me.Cart_Palet_dbl.Name = "Cart_Palet_dbl"
        Me.Cart_Palet_dbl.Size = New System.Drawing.Size(100, 20)
        Me.Cart_Palet_dbl.TabIndex = 47
        '
        'TvaLabel
        '
        TvaLabel.AutoSize = True
        TvaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TvaLabel.Location = New System.Drawing.Point(206, 155)
        TvaLabel.Name = "TvaLabel"
        TvaLabel.Size = New System.Drawing.Size(28, 13)
        TvaLabel.TabIndex = 12
        TvaLabel.Text = "TVA"
        '
        'Prix_venteDoubleInput
        '
        Me.Prix_venteDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.Prix_venteDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Prix_venteDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Prix_venteDoubleInput.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Prix_venteDoubleInput.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Prix_venteDoubleInput.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Prix_venteDoubleInput.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Prix_venteDoubleInput.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Prix_venteDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Prix_venteDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Prix_venteDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prix_venteDoubleInput.ForeColor = System.Drawing.Color.Red
        Me.Prix_venteDoubleInput.Increment = 1.0R
        Me.Prix_venteDoubleInput.Location = New System.Drawing.Point(239, 21)
        Me.Prix_venteDoubleInput.Name = "Prix_venteDoubleInput"
        Me.Prix_venteDoubleInput.Size = New System.Drawing.Size(100, 22)
        Me.Prix_venteDoubleInput.TabIndex = 5
        '
        'U_Carton_dbl
        '
        Me.U_Carton_dbl.AllowEmptyState = False
        '
        '
        '
        Me.U_Carton_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.U_Carton_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.U_Carton_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.U_Carton_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.U_Carton_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.U_Carton_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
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
        Me.U_Carton_dbl.Location = New System.Drawing.Point(72, 125)
        Me.U_Carton_dbl.Name = "U_Carton_dbl"
        Me.U_Carton_dbl.Size = New System.Drawing.Size(100, 20)
        Me.U_Carton_dbl.TabIndex = 45
        '
        'Quantite_dbl
        '
        Me.Quantite_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Quantite_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Quantite_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Quantite_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Quantite_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Quantite_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Quantite_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Quantite_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Quantite_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Quantite_dbl.ButtonFreeText.Tooltip = ""
        Me.Quantite_dbl.DisplayFormat = "N3"
        Me.Quantite_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantite_dbl.Increment = 1.0R
        Me.Quantite_dbl.Location = New System.Drawing.Point(72, 21)
        Me.Quantite_dbl.Name = "Quantite_dbl"
        Me.Quantite_dbl.Size = New System.Drawing.Size(100, 22)
        Me.Quantite_dbl.TabIndex = 2
        '
        'PMP_lbl
        '
        Me.PMP_lbl.AutoSize = True
        Me.PMP_lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PMP_lbl.Location = New System.Drawing.Point(192, 233)
        Me.PMP_lbl.Name = "PMP_lbl"
        Me.PMP_lbl.Size = New System.Drawing.Size(42, 13)
        Me.PMP_lbl.TabIndex = 44
        Me.PMP_lbl.Text = "P.M.P :"
        '
        'TvaDoubleInput
        '
        Me.TvaDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.TvaDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TvaDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TvaDoubleInput.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.TvaDoubleInput.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.TvaDoubleInput.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.TvaDoubleInput.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.TvaDoubleInput.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.TvaDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TvaDoubleInput.ButtonFreeText.Tooltip = ""
        Me.TvaDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TvaDoubleInput.Increment = 1.0R
        Me.TvaDoubleInput.Location = New System.Drawing.Point(239, 151)
        Me.TvaDoubleInput.Name = "TvaDoubleInput"
        Me.TvaDoubleInput.Size = New System.Drawing.Size(100, 20)
        Me.TvaDoubleInput.TabIndex = 7
        '
        'PMP_dbl
        '
        Me.PMP_dbl.AllowEmptyState = False
        '
        '
        '
        Me.PMP_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PMP_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.PMP_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.PMP_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.PMP_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.PMP_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.PMP_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.PMP_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PMP_dbl.ButtonFreeText.Tooltip = ""
        Me.PMP_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PMP_dbl.Increment = 1.0R
        Me.PMP_dbl.IsInputReadOnly = True
        Me.PMP_dbl.Location = New System.Drawing.Point(239, 229)
        Me.PMP_dbl.Name = "PMP_dbl"
        Me.PMP_dbl.Size = New System.Drawing.Size(100, 20)
        Me.PMP_dbl.TabIndex = 43
        '
        'Poids_Double
        '
        Me.Poids_Double.AllowEmptyState = False
        '
        '
        '
        Me.Poids_Double.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Poids_Double.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Poids_Double.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Poids_Double.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Poids_Double.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Poids_Double.ButtonCustom2.Tooltip = ""
        '
        '
        '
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
        Me.Poids_Double.Location = New System.Drawing.Point(72, 99)
        Me.Poids_Double.Name = "Poids_Double"
        Me.Poids_Double.Size = New System.Drawing.Size(100, 20)
        Me.Poids_Double.TabIndex = 13
        '
        'Palette_dbl
        '
        Me.Palette_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Palette_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Palette_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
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
        Me.Palette_dbl.ButtonFreeText.Tooltip = ""
        Me.Palette_dbl.DisplayFormat = "N2"
        Me.Palette_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Palette_dbl.Increment = 1.0R
        Me.Palette_dbl.Location = New System.Drawing.Point(72, 73)
        Me.Palette_dbl.Name = "Palette_dbl"
        Me.Palette_dbl.Size = New System.Drawing.Size(100, 22)
        Me.Palette_dbl.TabIndex = 4
        '
        'Carton_Double
        '
        Me.Carton_Double.AllowEmptyState = False
        '
        '
        '
        Me.Carton_Double.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Carton_Double.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Carton_Double.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Carton_Double.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Carton_Double.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Carton_Double.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Carton_Double.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Carton_Double.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Carton_Double.ButtonFreeText.Tooltip = ""
        Me.Carton_Double.DisplayFormat = "N2"
        Me.Carton_Double.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Carton_Double.Increment = 1.0R
        Me.Carton_Double.Location = New System.Drawing.Point(72, 47)
        Me.Carton_Double.Name = "Carton_Double"
        Me.Carton_Double.Size = New System.Drawing.Size(100, 22)
        Me.Carton_Double.TabIndex = 3
        '
        'Marge_lbl
        '
        Me.Marge_lbl.AutoSize = True
        Me.Marge_lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Marge_lbl.Location = New System.Drawing.Point(183, 259)
        Me.Marge_lbl.Name = "Marge_lbl"
        Me.Marge_lbl.Size = New System.Drawing.Size(51, 13)
        Me.Marge_lbl.TabIndex = 40
        Me.Marge_lbl.Text = "Marge %:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.Location = New System.Drawing.Point(183, 207)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(51, 13)
        Label8.TabIndex = 18
        Label8.Text = "Prix TTC:"
        '
        'TTC_Double
        '
        Me.TTC_Double.AllowEmptyState = False
        '
        '
        '
        Me.TTC_Double.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TTC_Double.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TTC_Double.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.TTC_Double.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.TTC_Double.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.TTC_Double.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.TTC_Double.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.TTC_Double.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TTC_Double.ButtonFreeText.Tooltip = ""
        Me.TTC_Double.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTC_Double.Increment = 1.0R
        Me.TTC_Double.Location = New System.Drawing.Point(239, 203)
        Me.TTC_Double.Name = "TTC_Double"
        Me.TTC_Double.Size = New System.Drawing.Size(100, 20)
        Me.TTC_Double.TabIndex = 6
        '
        'pourcentage_marge_double
        '
        Me.pourcentage_marge_double.AllowEmptyState = False
        '
        '
        '
        Me.pourcentage_marge_double.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.pourcentage_marge_double.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.pourcentage_marge_double.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.pourcentage_marge_double.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.pourcentage_marge_double.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.pourcentage_marge_double.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.pourcentage_marge_double.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.pourcentage_marge_double.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.pourcentage_marge_double.ButtonFreeText.Tooltip = ""
        Me.pourcentage_marge_double.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pourcentage_marge_double.Increment = 1.0R
        Me.pourcentage_marge_double.Location = New System.Drawing.Point(239, 255)
        Me.pourcentage_marge_double.Name = "pourcentage_marge_double"
        Me.pourcentage_marge_double.Size = New System.Drawing.Size(100, 20)
        Me.pourcentage_marge_double.TabIndex = 10
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(3, 207)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 13)
        Me.Label15.TabIndex = 63
        Me.Label15.Text = "U. Poids Net:"
        Me.Label15.Visible = False
        '
        'Prix_venteLabel
        '
        Prix_venteLabel.AutoSize = True
        Prix_venteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Prix_venteLabel.Location = New System.Drawing.Point(24, 25)
        Prix_venteLabel.Name = "Prix_venteLabel"
        Prix_venteLabel.Size = New System.Drawing.Size(50, 13)
        Prix_venteLabel.TabIndex = 10
        Prix_venteLabel.Text = "Quantité:"
        '
        'U_Poids_lbl
        '
        Me.U_Poids_lbl.AutoSize = True
        Me.U_Poids_lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.U_Poids_lbl.Location = New System.Drawing.Point(23, 181)
        Me.U_Poids_lbl.Name = "U_Poids_lbl"
        Me.U_Poids_lbl.Size = New System.Drawing.Size(50, 13)
        Me.U_Poids_lbl.TabIndex = 50
        Me.U_Poids_lbl.Text = "U. Poids:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(13, 155)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 13)
        Me.Label11.TabIndex = 48
        Me.Label11.Text = "Cart/Palet.:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(29, 129)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "U/Cart.:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(38, 104)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(36, 13)
        Label6.TabIndex = 14
        Label6.Text = "Poids:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(33, 51)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(41, 13)
        Label7.TabIndex = 16
        Label7.Text = "Carton:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.Location = New System.Drawing.Point(31, 77)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(43, 13)
        Label9.TabIndex = 42
        Label9.Text = "Palette:"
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
        Me.GroupBox1.Controls.Add(Label5)
        Me.GroupBox1.Controls.Add(Me.BARCODETextBoxX)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 279)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(458, 168)
        Me.GroupBox1.TabIndex = 67
        Me.GroupBox1.TabStop = False
        '
        'ReferenceLabel
        '
        ReferenceLabel.AutoSize = True
        ReferenceLabel.Location = New System.Drawing.Point(11, 17)
        ReferenceLabel.Name = "ReferenceLabel"
        ReferenceLabel.Size = New System.Drawing.Size(61, 13)
        ReferenceLabel.TabIndex = 4
        ReferenceLabel.Text = "Référence:"
        '
        'UniteTextBoxX
        '
        Me.UniteTextBoxX.Border.Class = "TextBoxBorder"
        Me.UniteTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.UniteTextBoxX.ButtonCustom.Tooltip = ""
        Me.UniteTextBoxX.ButtonCustom2.Tooltip = ""
        Me.UniteTextBoxX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UniteTextBoxX.Location = New System.Drawing.Point(291, 13)
        Me.UniteTextBoxX.Name = "UniteTextBoxX"
        Me.UniteTextBoxX.PreventEnterBeep = True
        Me.UniteTextBoxX.ReadOnly = True
        Me.UniteTextBoxX.Size = New System.Drawing.Size(100, 20)
        Me.UniteTextBoxX.TabIndex = 19
        '
        'IDTextBox
        '
        Me.IDTextBox.Location = New System.Drawing.Point(291, 39)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.ReadOnly = True
        Me.IDTextBox.Size = New System.Drawing.Size(100, 21)
        Me.IDTextBox.TabIndex = 3
        '
        'UniteLabel
        '
        UniteLabel.AutoSize = True
        UniteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UniteLabel.Location = New System.Drawing.Point(252, 17)
        UniteLabel.Name = "UniteLabel"
        UniteLabel.Size = New System.Drawing.Size(33, 13)
        UniteLabel.TabIndex = 18
        UniteLabel.Text = "unite:"
        '
        'LibelleLabel
        '
        LibelleLabel.AutoSize = True
        LibelleLabel.Location = New System.Drawing.Point(5, 68)
        LibelleLabel.Name = "LibelleLabel"
        LibelleLabel.Size = New System.Drawing.Size(67, 13)
        LibelleLabel.TabIndex = 8
        LibelleLabel.Text = "Désignation:"
        '
        'LibelleTextBox
        '
        Me.LibelleTextBox.Location = New System.Drawing.Point(76, 65)
        Me.LibelleTextBox.Multiline = True
        Me.LibelleTextBox.Name = "LibelleTextBox"
        Me.LibelleTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.LibelleTextBox.Size = New System.Drawing.Size(367, 80)
        Me.LibelleTextBox.TabIndex = 13
        Me.LibelleTextBox.TabStop = False
        '
        'ReferenceTextBox
        '
        Me.ReferenceTextBox.Location = New System.Drawing.Point(76, 13)
        Me.ReferenceTextBox.Name = "ReferenceTextBox"
        Me.ReferenceTextBox.Size = New System.Drawing.Size(157, 21)
        Me.ReferenceTextBox.TabIndex = 11
        Me.ReferenceTextBox.TabStop = False
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(15, 43)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(57, 13)
        Label5.TabIndex = 10
        Label5.Text = "Cd. Barre:"
        '
        'BARCODETextBoxX
        '
        Me.BARCODETextBoxX.Border.Class = "TextBoxBorder"
        Me.BARCODETextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BARCODETextBoxX.ButtonCustom.Tooltip = ""
        Me.BARCODETextBoxX.ButtonCustom2.Tooltip = ""
        Me.BARCODETextBoxX.Location = New System.Drawing.Point(76, 39)
        Me.BARCODETextBoxX.Name = "BARCODETextBoxX"
        Me.BARCODETextBoxX.PreventEnterBeep = True
        Me.BARCODETextBoxX.Size = New System.Drawing.Size(157, 21)
        Me.BARCODETextBoxX.TabIndex = 12
        '
        'AjoutArticleEffetVenteProduction
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(972, 619)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Edit_Product_btn)
        Me.Controls.Add(Me.Annuler_btn)
        Me.Controls.Add(Me.StockDataGridViewX)
        Me.Controls.Add(Me.AddPRODUCT_btn)
        Me.Controls.Add(Me.Rechercher_txt)
        Me.Controls.Add(IDLabel)
        Me.Controls.Add(Me.Ajouter_btn)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.StockBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AjoutArticleEffetVenteProduction"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ajouter un produit"
        CType(Me.StockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StockBindingNavigator.ResumeLayout(False)
        Me.StockBindingNavigator.PerformLayout()
        CType(Me.StockDataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.CodeLot_txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stockTailleId_txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Taille_libelle_txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOTID_txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlertLe_dt.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlertLe_dt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpireLe_dt.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpireLe_dt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Mnt_tva_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Montant_ht_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poids_net_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prix_u_remise_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.U_Poids_Net_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nrb_Unite_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RIS_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ris_chifre_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.U_Poids_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cart_Palet_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Prix_venteDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.U_Carton_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Quantite_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TvaDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PMP_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poids_Double, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Palette_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Carton_Double, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTC_Double, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pourcentage_marge_double, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
