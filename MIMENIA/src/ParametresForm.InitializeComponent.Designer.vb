Partial Class ParametresForm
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

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Sortir_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Enregistrer_btn = New DevComponents.DotNetBar.ButtonX()
        Me.NumerotationDataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.XtraTabControl1 = New System.Windows.Forms.TabControl()
        Me.Numérotations = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Vente = New System.Windows.Forms.TabPage()
        Me.ParametresDataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Autoriser_vente_zero_check = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Marge_Achat_dbl = New DevComponents.Editors.DoubleInput()
        Me.BoteBl_txt = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TTC_Numric = New System.Windows.Forms.NumericUpDown()
        Me.VenteTTC_Check = New System.Windows.Forms.CheckBox()
        Me.Tresorerie_txt = New DevExpress.XtraEditors.TextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SelectTresorerie_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Clear_Tresorerie_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Clear_DefaultModePAiement_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Select_DefaultModePAiement_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.DefaultModePAiement_txt = New DevExpress.XtraEditors.TextEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Comptoir = New System.Windows.Forms.TabPage()
        Me.Imprimer_ticket_check = New System.Windows.Forms.CheckBox()
        Me.BARCODE_DEFAULT_Check = New System.Windows.Forms.CheckBox()
        Me.TOCKETPRINTER_Box = New System.Windows.Forms.ComboBox()
        Me.CUISINEPRIBTER_box = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LargeurColComptoir_txt = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.VisibileColComptoir_txt = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.HeaderColComptoir_txt = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ColonnesComptoir_txt = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.POS_FAV_Check = New System.Windows.Forms.CheckBox()
        Me.DirectPayement_check = New System.Windows.Forms.CheckBox()
        Me.numero_bon_modifiable_check = New System.Windows.Forms.CheckBox()
        Me.XtraTabPage2 = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PROD_BTN_1_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_7_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_3_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_12_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_5_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_18_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_14_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_4_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_11_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_16_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_17_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_10_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_2_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_6_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_8_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_13_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_9_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_15_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_20_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_19_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.FAV_1_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.FAV_2_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.FAV_3_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.FAV_4_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.FAV_5_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.FAV_6_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.fav_selected_txt = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Savz_fav_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.fav_id_txt = New System.Windows.Forms.TextBox()
        Me.FAV_BTN_ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ModifierProduitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnnulerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Reinitialiser_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_21_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_22_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_23_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_24_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.PROD_BTN_25_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.TiroirCaisse_tab = New System.Windows.Forms.TabPage()
        Me.OpenDrawer_check = New DevExpress.XtraEditors.ToggleSwitch()
        Me.EnregistrerTiroirCaisse_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.SerialPortDrawer_txt = New DevExpress.XtraEditors.TextEdit()
        Me.CaisseCOM_lbl = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.CaisseCOM_check = New System.Windows.Forms.CheckBox()
        Me.CaisseImprimante_combo = New System.Windows.Forms.ComboBox()
        Me.CausseR11_check = New System.Windows.Forms.CheckBox()
        Me.RJ11_lbl = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GlobalPayment_check = New System.Windows.Forms.CheckBox()
        Me.ModifierNumerotation_btn = New System.Windows.Forms.Button()
        Me.direct_print_bon_versement_check = New System.Windows.Forms.CheckBox()
        Me.PrecisionQte_Numeric = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.XtraTabPage1 = New System.Windows.Forms.TabPage()
        Me.formeReception_box = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.accepte_credit_tpv_check = New System.Windows.Forms.CheckBox()
        Me.Divers_products_check = New System.Windows.Forms.CheckBox()
        Me.FAV_7_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.FAV_8_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.FAV_9_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.FAV_10_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.FAV_11_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.FAV_12_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1.SuspendLayout()
        Me.Numérotations.SuspendLayout()
        Me.Vente.SuspendLayout()
        Me.Comptoir.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.TiroirCaisse_tab.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.FAV_BTN_ContextMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Controls.Add(Me.Numérotations)
        Me.XtraTabControl1.Controls.Add(Me.Vente)
        Me.XtraTabControl1.Controls.Add(Me.Comptoir)
        Me.XtraTabControl1.Controls.Add(Me.XtraTabPage2)
        Me.XtraTabControl1.Controls.Add(Me.TiroirCaisse_tab)
        Me.XtraTabControl1.Controls.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedIndex = 0
        Me.XtraTabControl1.Size = New System.Drawing.Size(900, 550)
        Me.XtraTabControl1.TabIndex = 0
        '
        'Numérotations
        '
        Me.Numérotations.Controls.Add(Me.NumerotationDataGridViewX)
        Me.Numérotations.Controls.Add(Me.ModifierNumerotation_btn)
        Me.Numérotations.Location = New System.Drawing.Point(4, 22)
        Me.Numérotations.Name = "Numérotations"
        Me.Numérotations.Size = New System.Drawing.Size(892, 524)
        Me.Numérotations.TabIndex = 0
        Me.Numérotations.Text = "Numérotations"
        Me.Numérotations.UseVisualStyleBackColor = True
        '
        'NumerotationDataGridViewX
        '
        Me.NumerotationDataGridViewX.AllowUserToAddRows = False
        Me.NumerotationDataGridViewX.AllowUserToDeleteRows = False
        Me.NumerotationDataGridViewX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumerotationDataGridViewX.ReadOnly = True
        Me.NumerotationDataGridViewX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.NumerotationDataGridViewX.Location = New System.Drawing.Point(0, 0)
        Me.NumerotationDataGridViewX.Name = "NumerotationDataGridViewX"
        Me.NumerotationDataGridViewX.Size = New System.Drawing.Size(892, 490)
        Me.NumerotationDataGridViewX.TabIndex = 0
        '
        'ModifierNumerotation_btn
        '
        Me.ModifierNumerotation_btn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ModifierNumerotation_btn.Location = New System.Drawing.Point(0, 490)
        Me.ModifierNumerotation_btn.Name = "ModifierNumerotation_btn"
        Me.ModifierNumerotation_btn.Size = New System.Drawing.Size(892, 34)
        Me.ModifierNumerotation_btn.TabIndex = 1
        Me.ModifierNumerotation_btn.Text = "Modifier la numérotation"
        '
        'Vente
        '
        Me.Vente.Controls.Add(Me.Autoriser_vente_zero_check)
        Me.Vente.Controls.Add(Me.VenteTTC_Check)
        Me.Vente.Controls.Add(Me.Label7)
        Me.Vente.Controls.Add(Me.TTC_Numric)
        Me.Vente.Controls.Add(Me.Label9)
        Me.Vente.Controls.Add(Me.PrecisionQte_Numeric)
        Me.Vente.Controls.Add(Me.Label12)
        Me.Vente.Controls.Add(Me.Tresorerie_txt)
        Me.Vente.Controls.Add(Me.SelectTresorerie_btn)
        Me.Vente.Controls.Add(Me.Clear_Tresorerie_btn)
        Me.Vente.Controls.Add(Me.Label13)
        Me.Vente.Controls.Add(Me.DefaultModePAiement_txt)
        Me.Vente.Controls.Add(Me.Select_DefaultModePAiement_btn)
        Me.Vente.Controls.Add(Me.Clear_DefaultModePAiement_btn)
        Me.Vente.Controls.Add(Me.Label1)
        Me.Vente.Controls.Add(Me.Marge_Achat_dbl)
        Me.Vente.Controls.Add(Me.Label2)
        Me.Vente.Controls.Add(Me.BoteBl_txt)
        Me.Vente.Controls.Add(Me.numero_bon_modifiable_check)
        Me.Vente.Controls.Add(Me.direct_print_bon_versement_check)
        Me.Vente.Controls.Add(Me.accepte_credit_tpv_check)
        Me.Vente.Controls.Add(Me.Divers_products_check)
        Me.Vente.Controls.Add(Me.ParametresDataGridViewX)
        Me.Vente.Location = New System.Drawing.Point(4, 22)
        Me.Vente.Name = "Vente"
        Me.Vente.Size = New System.Drawing.Size(892, 524)
        Me.Vente.TabIndex = 1
        Me.Vente.Text = "Vente"
        Me.Vente.UseVisualStyleBackColor = True
        '
        'Autoriser_vente_zero_check
        '
        Me.Autoriser_vente_zero_check.Location = New System.Drawing.Point(20, 20)
        Me.Autoriser_vente_zero_check.Name = "Autoriser_vente_zero_check"
        Me.Autoriser_vente_zero_check.Size = New System.Drawing.Size(420, 22)
        Me.Autoriser_vente_zero_check.TabIndex = 0
        Me.Autoriser_vente_zero_check.Text = "Autoriser la vente avec un stock à zéro"
        '
        'VenteTTC_Check
        '
        Me.VenteTTC_Check.Location = New System.Drawing.Point(20, 50)
        Me.VenteTTC_Check.Name = "VenteTTC_Check"
        Me.VenteTTC_Check.Size = New System.Drawing.Size(420, 22)
        Me.VenteTTC_Check.TabIndex = 1
        Me.VenteTTC_Check.Text = "Vente en TTC"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 83)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Précision des montants TTC (décimales)"
        '
        'TTC_Numric
        '
        Me.TTC_Numric.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.TTC_Numric.Location = New System.Drawing.Point(300, 80)
        Me.TTC_Numric.Name = "TTC_Numric"
        Me.TTC_Numric.Size = New System.Drawing.Size(80, 20)
        Me.TTC_Numric.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(20, 113)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Précision des quantités (décimales)"
        '
        'PrecisionQte_Numeric
        '
        Me.PrecisionQte_Numeric.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.PrecisionQte_Numeric.Location = New System.Drawing.Point(300, 110)
        Me.PrecisionQte_Numeric.Name = "PrecisionQte_Numeric"
        Me.PrecisionQte_Numeric.Size = New System.Drawing.Size(80, 20)
        Me.PrecisionQte_Numeric.TabIndex = 3
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(20, 143)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Compte de trésorerie par défaut"
        '
        'Tresorerie_txt
        '
        Me.Tresorerie_txt.Location = New System.Drawing.Point(300, 140)
        Me.Tresorerie_txt.Name = "Tresorerie_txt"
        Me.Tresorerie_txt.Size = New System.Drawing.Size(250, 20)
        Me.Tresorerie_txt.TabIndex = 4
        '
        'SelectTresorerie_btn
        '
        Me.SelectTresorerie_btn.Location = New System.Drawing.Point(555, 138)
        Me.SelectTresorerie_btn.Name = "SelectTresorerie_btn"
        Me.SelectTresorerie_btn.Size = New System.Drawing.Size(30, 24)
        Me.SelectTresorerie_btn.TabIndex = 5
        Me.SelectTresorerie_btn.Text = "..."
        '
        'Clear_Tresorerie_btn
        '
        Me.Clear_Tresorerie_btn.Location = New System.Drawing.Point(590, 138)
        Me.Clear_Tresorerie_btn.Name = "Clear_Tresorerie_btn"
        Me.Clear_Tresorerie_btn.Size = New System.Drawing.Size(30, 24)
        Me.Clear_Tresorerie_btn.TabIndex = 6
        Me.Clear_Tresorerie_btn.Text = "X"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(20, 173)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Mode de paiement par défaut"
        '
        'DefaultModePAiement_txt
        '
        Me.DefaultModePAiement_txt.Location = New System.Drawing.Point(300, 170)
        Me.DefaultModePAiement_txt.Name = "DefaultModePAiement_txt"
        Me.DefaultModePAiement_txt.Size = New System.Drawing.Size(250, 20)
        Me.DefaultModePAiement_txt.TabIndex = 7
        '
        'Select_DefaultModePAiement_btn
        '
        Me.Select_DefaultModePAiement_btn.Location = New System.Drawing.Point(555, 168)
        Me.Select_DefaultModePAiement_btn.Name = "Select_DefaultModePAiement_btn"
        Me.Select_DefaultModePAiement_btn.Size = New System.Drawing.Size(30, 24)
        Me.Select_DefaultModePAiement_btn.TabIndex = 8
        Me.Select_DefaultModePAiement_btn.Text = "..."
        '
        'Clear_DefaultModePAiement_btn
        '
        Me.Clear_DefaultModePAiement_btn.Location = New System.Drawing.Point(590, 168)
        Me.Clear_DefaultModePAiement_btn.Name = "Clear_DefaultModePAiement_btn"
        Me.Clear_DefaultModePAiement_btn.Size = New System.Drawing.Size(30, 24)
        Me.Clear_DefaultModePAiement_btn.TabIndex = 9
        Me.Clear_DefaultModePAiement_btn.Text = "X"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 203)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Marge sur achat (%)"
        '
        'Marge_Achat_dbl
        '
        Me.Marge_Achat_dbl.Location = New System.Drawing.Point(300, 200)
        Me.Marge_Achat_dbl.Name = "Marge_Achat_dbl"
        Me.Marge_Achat_dbl.Size = New System.Drawing.Size(120, 20)
        Me.Marge_Achat_dbl.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 233)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Pied de page des bons de livraison"
        '
        'BoteBl_txt
        '
        Me.BoteBl_txt.Location = New System.Drawing.Point(300, 230)
        Me.BoteBl_txt.Name = "BoteBl_txt"
        Me.BoteBl_txt.Size = New System.Drawing.Size(320, 20)
        Me.BoteBl_txt.TabIndex = 11
        '
        'numero_bon_modifiable_check
        '
        Me.numero_bon_modifiable_check.Location = New System.Drawing.Point(20, 260)
        Me.numero_bon_modifiable_check.Name = "numero_bon_modifiable_check"
        Me.numero_bon_modifiable_check.Size = New System.Drawing.Size(420, 22)
        Me.numero_bon_modifiable_check.TabIndex = 12
        Me.numero_bon_modifiable_check.Text = "Numéro de bon modifiable"
        '
        'direct_print_bon_versement_check
        '
        Me.direct_print_bon_versement_check.Location = New System.Drawing.Point(20, 290)
        Me.direct_print_bon_versement_check.Name = "direct_print_bon_versement_check"
        Me.direct_print_bon_versement_check.Size = New System.Drawing.Size(420, 22)
        Me.direct_print_bon_versement_check.TabIndex = 13
        Me.direct_print_bon_versement_check.Text = "Imprimer directement le bon de versement"
        '
        'accepte_credit_tpv_check
        '
        Me.accepte_credit_tpv_check.Location = New System.Drawing.Point(20, 320)
        Me.accepte_credit_tpv_check.Name = "accepte_credit_tpv_check"
        Me.accepte_credit_tpv_check.Size = New System.Drawing.Size(420, 22)
        Me.accepte_credit_tpv_check.TabIndex = 14
        Me.accepte_credit_tpv_check.Text = "Accepter le crédit au point de vente"
        '
        'Divers_products_check
        '
        Me.Divers_products_check.Location = New System.Drawing.Point(20, 350)
        Me.Divers_products_check.Name = "Divers_products_check"
        Me.Divers_products_check.Size = New System.Drawing.Size(420, 22)
        Me.Divers_products_check.TabIndex = 15
        Me.Divers_products_check.Text = "Produits divers"
        '
        'ParametresDataGridViewX
        '
        Me.ParametresDataGridViewX.Visible = False
        Me.ParametresDataGridViewX.Location = New System.Drawing.Point(640, 20)
        Me.ParametresDataGridViewX.Name = "ParametresDataGridViewX"
        Me.ParametresDataGridViewX.Size = New System.Drawing.Size(230, 150)
        Me.ParametresDataGridViewX.TabIndex = 16
        '
        'Comptoir
        '
        Me.Comptoir.Controls.Add(Me.Imprimer_ticket_check)
        Me.Comptoir.Controls.Add(Me.BARCODE_DEFAULT_Check)
        Me.Comptoir.Controls.Add(Me.POS_FAV_Check)
        Me.Comptoir.Controls.Add(Me.DirectPayement_check)
        Me.Comptoir.Controls.Add(Me.GlobalPayment_check)
        Me.Comptoir.Controls.Add(Me.Label10)
        Me.Comptoir.Controls.Add(Me.TOCKETPRINTER_Box)
        Me.Comptoir.Controls.Add(Me.Label11)
        Me.Comptoir.Controls.Add(Me.CUISINEPRIBTER_box)
        Me.Comptoir.Controls.Add(Me.Label3)
        Me.Comptoir.Controls.Add(Me.ColonnesComptoir_txt)
        Me.Comptoir.Controls.Add(Me.Label4)
        Me.Comptoir.Controls.Add(Me.HeaderColComptoir_txt)
        Me.Comptoir.Controls.Add(Me.Label5)
        Me.Comptoir.Controls.Add(Me.VisibileColComptoir_txt)
        Me.Comptoir.Controls.Add(Me.Label6)
        Me.Comptoir.Controls.Add(Me.LargeurColComptoir_txt)
        Me.Comptoir.Location = New System.Drawing.Point(4, 22)
        Me.Comptoir.Name = "Comptoir"
        Me.Comptoir.Size = New System.Drawing.Size(892, 524)
        Me.Comptoir.TabIndex = 2
        Me.Comptoir.Text = "Comptoir"
        Me.Comptoir.UseVisualStyleBackColor = True
        '
        'Imprimer_ticket_check
        '
        Me.Imprimer_ticket_check.Location = New System.Drawing.Point(20, 20)
        Me.Imprimer_ticket_check.Name = "Imprimer_ticket_check"
        Me.Imprimer_ticket_check.Size = New System.Drawing.Size(420, 22)
        Me.Imprimer_ticket_check.TabIndex = 0
        Me.Imprimer_ticket_check.Text = "Imprimer le ticket"
        '
        'BARCODE_DEFAULT_Check
        '
        Me.BARCODE_DEFAULT_Check.Location = New System.Drawing.Point(20, 50)
        Me.BARCODE_DEFAULT_Check.Name = "BARCODE_DEFAULT_Check"
        Me.BARCODE_DEFAULT_Check.Size = New System.Drawing.Size(420, 22)
        Me.BARCODE_DEFAULT_Check.TabIndex = 1
        Me.BARCODE_DEFAULT_Check.Text = "Saisie par code-barres par défaut"
        '
        'POS_FAV_Check
        '
        Me.POS_FAV_Check.Location = New System.Drawing.Point(20, 80)
        Me.POS_FAV_Check.Name = "POS_FAV_Check"
        Me.POS_FAV_Check.Size = New System.Drawing.Size(420, 22)
        Me.POS_FAV_Check.TabIndex = 2
        Me.POS_FAV_Check.Text = "Afficher les favoris au point de vente"
        '
        'DirectPayement_check
        '
        Me.DirectPayement_check.Location = New System.Drawing.Point(20, 110)
        Me.DirectPayement_check.Name = "DirectPayement_check"
        Me.DirectPayement_check.Size = New System.Drawing.Size(420, 22)
        Me.DirectPayement_check.TabIndex = 3
        Me.DirectPayement_check.Text = "Paiement direct"
        '
        'GlobalPayment_check
        '
        Me.GlobalPayment_check.Location = New System.Drawing.Point(20, 140)
        Me.GlobalPayment_check.Name = "GlobalPayment_check"
        Me.GlobalPayment_check.Size = New System.Drawing.Size(420, 22)
        Me.GlobalPayment_check.TabIndex = 4
        Me.GlobalPayment_check.Text = "Paiement global"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(20, 173)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Imprimante des tickets"
        '
        'TOCKETPRINTER_Box
        '
        Me.TOCKETPRINTER_Box.Location = New System.Drawing.Point(300, 170)
        Me.TOCKETPRINTER_Box.Name = "TOCKETPRINTER_Box"
        Me.TOCKETPRINTER_Box.Size = New System.Drawing.Size(320, 21)
        Me.TOCKETPRINTER_Box.TabIndex = 5
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(20, 203)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Imprimante de la cuisine"
        '
        'CUISINEPRIBTER_box
        '
        Me.CUISINEPRIBTER_box.Location = New System.Drawing.Point(300, 200)
        Me.CUISINEPRIBTER_box.Name = "CUISINEPRIBTER_box"
        Me.CUISINEPRIBTER_box.Size = New System.Drawing.Size(320, 21)
        Me.CUISINEPRIBTER_box.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 243)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Colonnes de la liste des produits"
        '
        'ColonnesComptoir_txt
        '
        Me.ColonnesComptoir_txt.Location = New System.Drawing.Point(300, 240)
        Me.ColonnesComptoir_txt.Name = "ColonnesComptoir_txt"
        Me.ColonnesComptoir_txt.Size = New System.Drawing.Size(560, 20)
        Me.ColonnesComptoir_txt.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 273)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Décimales par colonne"
        '
        'HeaderColComptoir_txt
        '
        Me.HeaderColComptoir_txt.Location = New System.Drawing.Point(300, 270)
        Me.HeaderColComptoir_txt.Name = "HeaderColComptoir_txt"
        Me.HeaderColComptoir_txt.Size = New System.Drawing.Size(560, 20)
        Me.HeaderColComptoir_txt.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 303)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Colonnes visibles (1 / 0)"
        '
        'VisibileColComptoir_txt
        '
        Me.VisibileColComptoir_txt.Location = New System.Drawing.Point(300, 300)
        Me.VisibileColComptoir_txt.Name = "VisibileColComptoir_txt"
        Me.VisibileColComptoir_txt.Size = New System.Drawing.Size(560, 20)
        Me.VisibileColComptoir_txt.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 333)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Largeur des colonnes"
        '
        'LargeurColComptoir_txt
        '
        Me.LargeurColComptoir_txt.Location = New System.Drawing.Point(300, 330)
        Me.LargeurColComptoir_txt.Name = "LargeurColComptoir_txt"
        Me.LargeurColComptoir_txt.Size = New System.Drawing.Size(560, 20)
        Me.LargeurColComptoir_txt.TabIndex = 10
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.FlowLayoutPanel2)
        Me.XtraTabPage2.Controls.Add(Me.Label8)
        Me.XtraTabPage2.Controls.Add(Me.fav_selected_txt)
        Me.XtraTabPage2.Controls.Add(Me.Savz_fav_btn)
        Me.XtraTabPage2.Controls.Add(Me.fav_id_txt)
        Me.XtraTabPage2.Controls.Add(Me.Reinitialiser_btn)
        Me.XtraTabPage2.Controls.Add(Me.FlowLayoutPanel1)
        Me.XtraTabPage2.Location = New System.Drawing.Point(4, 22)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(892, 524)
        Me.XtraTabPage2.TabIndex = 3
        Me.XtraTabPage2.Text = "Favoris"
        Me.XtraTabPage2.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.FAV_1_btn)
        Me.FlowLayoutPanel2.Controls.Add(Me.FAV_2_btn)
        Me.FlowLayoutPanel2.Controls.Add(Me.FAV_3_btn)
        Me.FlowLayoutPanel2.Controls.Add(Me.FAV_4_btn)
        Me.FlowLayoutPanel2.Controls.Add(Me.FAV_5_btn)
        Me.FlowLayoutPanel2.Controls.Add(Me.FAV_6_btn)
        Me.FlowLayoutPanel2.Controls.Add(Me.FAV_7_btn)
        Me.FlowLayoutPanel2.Controls.Add(Me.FAV_8_btn)
        Me.FlowLayoutPanel2.Controls.Add(Me.FAV_9_btn)
        Me.FlowLayoutPanel2.Controls.Add(Me.FAV_10_btn)
        Me.FlowLayoutPanel2.Controls.Add(Me.FAV_11_btn)
        Me.FlowLayoutPanel2.Controls.Add(Me.FAV_12_btn)
        Me.FlowLayoutPanel2.AutoScroll = True
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(160, 524)
        Me.FlowLayoutPanel2.TabIndex = 0
        '
        'FAV_1_btn
        '
        Me.FAV_1_btn.Location = New System.Drawing.Point(3, 3)
        Me.FAV_1_btn.Name = "FAV_1_btn"
        Me.FAV_1_btn.Size = New System.Drawing.Size(135, 36)
        Me.FAV_1_btn.TabIndex = 0
        Me.FAV_1_btn.Text = "FAV1"
        '
        'FAV_2_btn
        '
        Me.FAV_2_btn.Location = New System.Drawing.Point(3, 3)
        Me.FAV_2_btn.Name = "FAV_2_btn"
        Me.FAV_2_btn.Size = New System.Drawing.Size(135, 36)
        Me.FAV_2_btn.TabIndex = 1
        Me.FAV_2_btn.Text = "FAV2"
        '
        'FAV_3_btn
        '
        Me.FAV_3_btn.Location = New System.Drawing.Point(3, 3)
        Me.FAV_3_btn.Name = "FAV_3_btn"
        Me.FAV_3_btn.Size = New System.Drawing.Size(135, 36)
        Me.FAV_3_btn.TabIndex = 2
        Me.FAV_3_btn.Text = "FAV3"
        '
        'FAV_4_btn
        '
        Me.FAV_4_btn.Location = New System.Drawing.Point(3, 3)
        Me.FAV_4_btn.Name = "FAV_4_btn"
        Me.FAV_4_btn.Size = New System.Drawing.Size(135, 36)
        Me.FAV_4_btn.TabIndex = 3
        Me.FAV_4_btn.Text = "FAV4"
        '
        'FAV_5_btn
        '
        Me.FAV_5_btn.Location = New System.Drawing.Point(3, 3)
        Me.FAV_5_btn.Name = "FAV_5_btn"
        Me.FAV_5_btn.Size = New System.Drawing.Size(135, 36)
        Me.FAV_5_btn.TabIndex = 4
        Me.FAV_5_btn.Text = "FAV5"
        '
        'FAV_6_btn
        '
        Me.FAV_6_btn.Location = New System.Drawing.Point(3, 3)
        Me.FAV_6_btn.Name = "FAV_6_btn"
        Me.FAV_6_btn.Size = New System.Drawing.Size(135, 36)
        Me.FAV_6_btn.TabIndex = 5
        Me.FAV_6_btn.Text = "FAV6"
        '
        'FAV_7_btn
        '
        Me.FAV_7_btn.Location = New System.Drawing.Point(3, 3)
        Me.FAV_7_btn.Name = "FAV_7_btn"
        Me.FAV_7_btn.Size = New System.Drawing.Size(135, 36)
        Me.FAV_7_btn.TabIndex = 6
        Me.FAV_7_btn.Text = "FAV7"
        '
        'FAV_8_btn
        '
        Me.FAV_8_btn.Location = New System.Drawing.Point(3, 3)
        Me.FAV_8_btn.Name = "FAV_8_btn"
        Me.FAV_8_btn.Size = New System.Drawing.Size(135, 36)
        Me.FAV_8_btn.TabIndex = 7
        Me.FAV_8_btn.Text = "FAV8"
        '
        'FAV_9_btn
        '
        Me.FAV_9_btn.Location = New System.Drawing.Point(3, 3)
        Me.FAV_9_btn.Name = "FAV_9_btn"
        Me.FAV_9_btn.Size = New System.Drawing.Size(135, 36)
        Me.FAV_9_btn.TabIndex = 8
        Me.FAV_9_btn.Text = "FAV9"
        '
        'FAV_10_btn
        '
        Me.FAV_10_btn.Location = New System.Drawing.Point(3, 3)
        Me.FAV_10_btn.Name = "FAV_10_btn"
        Me.FAV_10_btn.Size = New System.Drawing.Size(135, 36)
        Me.FAV_10_btn.TabIndex = 9
        Me.FAV_10_btn.Text = "FAV10"
        '
        'FAV_11_btn
        '
        Me.FAV_11_btn.Location = New System.Drawing.Point(3, 3)
        Me.FAV_11_btn.Name = "FAV_11_btn"
        Me.FAV_11_btn.Size = New System.Drawing.Size(135, 36)
        Me.FAV_11_btn.TabIndex = 10
        Me.FAV_11_btn.Text = "FAV11"
        '
        'FAV_12_btn
        '
        Me.FAV_12_btn.Location = New System.Drawing.Point(3, 3)
        Me.FAV_12_btn.Name = "FAV_12_btn"
        Me.FAV_12_btn.Size = New System.Drawing.Size(135, 36)
        Me.FAV_12_btn.TabIndex = 11
        Me.FAV_12_btn.Text = "FAV12"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(170, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Favori"
        '
        'fav_selected_txt
        '
        Me.fav_selected_txt.Location = New System.Drawing.Point(220, 15)
        Me.fav_selected_txt.Name = "fav_selected_txt"
        Me.fav_selected_txt.Size = New System.Drawing.Size(250, 20)
        Me.fav_selected_txt.TabIndex = 1
        '
        'Savz_fav_btn
        '
        Me.Savz_fav_btn.Location = New System.Drawing.Point(480, 12)
        Me.Savz_fav_btn.Name = "Savz_fav_btn"
        Me.Savz_fav_btn.Size = New System.Drawing.Size(150, 26)
        Me.Savz_fav_btn.TabIndex = 2
        Me.Savz_fav_btn.Text = "Enregistrer le nom"
        '
        'fav_id_txt
        '
        Me.fav_id_txt.Visible = False
        Me.fav_id_txt.Location = New System.Drawing.Point(640, 15)
        Me.fav_id_txt.Name = "fav_id_txt"
        Me.fav_id_txt.Size = New System.Drawing.Size(40, 20)
        Me.fav_id_txt.TabIndex = 3
        '
        'Reinitialiser_btn
        '
        Me.Reinitialiser_btn.Location = New System.Drawing.Point(720, 12)
        Me.Reinitialiser_btn.Name = "Reinitialiser_btn"
        Me.Reinitialiser_btn.Size = New System.Drawing.Size(150, 26)
        Me.Reinitialiser_btn.TabIndex = 4
        Me.Reinitialiser_btn.Text = "Réinitialiser"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_1_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_2_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_3_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_4_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_5_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_6_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_7_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_8_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_9_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_10_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_11_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_12_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_13_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_14_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_15_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_16_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_17_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_18_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_19_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_20_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_21_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_22_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_23_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_24_btn)
        Me.FlowLayoutPanel1.Controls.Add(Me.PROD_BTN_25_btn)
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(170, 50)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(710, 465)
        Me.FlowLayoutPanel1.TabIndex = 5
        '
        'PROD_BTN_1_btn
        '
        Me.PROD_BTN_1_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_1_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_1_btn.Name = "PROD_BTN_1_btn"
        Me.PROD_BTN_1_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_1_btn.TabIndex = 0
        '
        'PROD_BTN_2_btn
        '
        Me.PROD_BTN_2_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_2_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_2_btn.Name = "PROD_BTN_2_btn"
        Me.PROD_BTN_2_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_2_btn.TabIndex = 1
        '
        'PROD_BTN_3_btn
        '
        Me.PROD_BTN_3_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_3_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_3_btn.Name = "PROD_BTN_3_btn"
        Me.PROD_BTN_3_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_3_btn.TabIndex = 2
        '
        'PROD_BTN_4_btn
        '
        Me.PROD_BTN_4_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_4_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_4_btn.Name = "PROD_BTN_4_btn"
        Me.PROD_BTN_4_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_4_btn.TabIndex = 3
        '
        'PROD_BTN_5_btn
        '
        Me.PROD_BTN_5_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_5_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_5_btn.Name = "PROD_BTN_5_btn"
        Me.PROD_BTN_5_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_5_btn.TabIndex = 4
        '
        'PROD_BTN_6_btn
        '
        Me.PROD_BTN_6_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_6_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_6_btn.Name = "PROD_BTN_6_btn"
        Me.PROD_BTN_6_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_6_btn.TabIndex = 5
        '
        'PROD_BTN_7_btn
        '
        Me.PROD_BTN_7_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_7_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_7_btn.Name = "PROD_BTN_7_btn"
        Me.PROD_BTN_7_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_7_btn.TabIndex = 6
        '
        'PROD_BTN_8_btn
        '
        Me.PROD_BTN_8_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_8_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_8_btn.Name = "PROD_BTN_8_btn"
        Me.PROD_BTN_8_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_8_btn.TabIndex = 7
        '
        'PROD_BTN_9_btn
        '
        Me.PROD_BTN_9_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_9_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_9_btn.Name = "PROD_BTN_9_btn"
        Me.PROD_BTN_9_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_9_btn.TabIndex = 8
        '
        'PROD_BTN_10_btn
        '
        Me.PROD_BTN_10_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_10_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_10_btn.Name = "PROD_BTN_10_btn"
        Me.PROD_BTN_10_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_10_btn.TabIndex = 9
        '
        'PROD_BTN_11_btn
        '
        Me.PROD_BTN_11_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_11_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_11_btn.Name = "PROD_BTN_11_btn"
        Me.PROD_BTN_11_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_11_btn.TabIndex = 10
        '
        'PROD_BTN_12_btn
        '
        Me.PROD_BTN_12_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_12_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_12_btn.Name = "PROD_BTN_12_btn"
        Me.PROD_BTN_12_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_12_btn.TabIndex = 11
        '
        'PROD_BTN_13_btn
        '
        Me.PROD_BTN_13_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_13_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_13_btn.Name = "PROD_BTN_13_btn"
        Me.PROD_BTN_13_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_13_btn.TabIndex = 12
        '
        'PROD_BTN_14_btn
        '
        Me.PROD_BTN_14_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_14_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_14_btn.Name = "PROD_BTN_14_btn"
        Me.PROD_BTN_14_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_14_btn.TabIndex = 13
        '
        'PROD_BTN_15_btn
        '
        Me.PROD_BTN_15_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_15_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_15_btn.Name = "PROD_BTN_15_btn"
        Me.PROD_BTN_15_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_15_btn.TabIndex = 14
        '
        'PROD_BTN_16_btn
        '
        Me.PROD_BTN_16_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_16_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_16_btn.Name = "PROD_BTN_16_btn"
        Me.PROD_BTN_16_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_16_btn.TabIndex = 15
        '
        'PROD_BTN_17_btn
        '
        Me.PROD_BTN_17_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_17_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_17_btn.Name = "PROD_BTN_17_btn"
        Me.PROD_BTN_17_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_17_btn.TabIndex = 16
        '
        'PROD_BTN_18_btn
        '
        Me.PROD_BTN_18_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_18_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_18_btn.Name = "PROD_BTN_18_btn"
        Me.PROD_BTN_18_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_18_btn.TabIndex = 17
        '
        'PROD_BTN_19_btn
        '
        Me.PROD_BTN_19_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_19_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_19_btn.Name = "PROD_BTN_19_btn"
        Me.PROD_BTN_19_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_19_btn.TabIndex = 18
        '
        'PROD_BTN_20_btn
        '
        Me.PROD_BTN_20_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_20_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_20_btn.Name = "PROD_BTN_20_btn"
        Me.PROD_BTN_20_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_20_btn.TabIndex = 19
        '
        'PROD_BTN_21_btn
        '
        Me.PROD_BTN_21_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_21_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_21_btn.Name = "PROD_BTN_21_btn"
        Me.PROD_BTN_21_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_21_btn.TabIndex = 20
        '
        'PROD_BTN_22_btn
        '
        Me.PROD_BTN_22_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_22_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_22_btn.Name = "PROD_BTN_22_btn"
        Me.PROD_BTN_22_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_22_btn.TabIndex = 21
        '
        'PROD_BTN_23_btn
        '
        Me.PROD_BTN_23_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_23_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_23_btn.Name = "PROD_BTN_23_btn"
        Me.PROD_BTN_23_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_23_btn.TabIndex = 22
        '
        'PROD_BTN_24_btn
        '
        Me.PROD_BTN_24_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_24_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_24_btn.Name = "PROD_BTN_24_btn"
        Me.PROD_BTN_24_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_24_btn.TabIndex = 23
        '
        'PROD_BTN_25_btn
        '
        Me.PROD_BTN_25_btn.ContextMenuStrip = Me.FAV_BTN_ContextMenuStrip
        Me.PROD_BTN_25_btn.Location = New System.Drawing.Point(3, 3)
        Me.PROD_BTN_25_btn.Name = "PROD_BTN_25_btn"
        Me.PROD_BTN_25_btn.Size = New System.Drawing.Size(130, 80)
        Me.PROD_BTN_25_btn.TabIndex = 24
        '
        'FAV_BTN_ContextMenuStrip
        '
        Me.FAV_BTN_ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ModifierProduitToolStripMenuItem, Me.AnnulerToolStripMenuItem})
        Me.FAV_BTN_ContextMenuStrip.Name = "FAV_BTN_ContextMenuStrip"
        Me.FAV_BTN_ContextMenuStrip.Size = New System.Drawing.Size(180, 48)
        '
        'ModifierProduitToolStripMenuItem
        '
        Me.ModifierProduitToolStripMenuItem.Name = "ModifierProduitToolStripMenuItem"
        Me.ModifierProduitToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.ModifierProduitToolStripMenuItem.Text = "Modifier le produit"
        '
        'AnnulerToolStripMenuItem
        '
        Me.AnnulerToolStripMenuItem.Name = "AnnulerToolStripMenuItem"
        Me.AnnulerToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.AnnulerToolStripMenuItem.Text = "Annuler"
        '
        'TiroirCaisse_tab
        '
        Me.TiroirCaisse_tab.Controls.Add(Me.Label20)
        Me.TiroirCaisse_tab.Controls.Add(Me.OpenDrawer_check)
        Me.TiroirCaisse_tab.Controls.Add(Me.CausseR11_check)
        Me.TiroirCaisse_tab.Controls.Add(Me.RJ11_lbl)
        Me.TiroirCaisse_tab.Controls.Add(Me.CaisseImprimante_combo)
        Me.TiroirCaisse_tab.Controls.Add(Me.CaisseCOM_check)
        Me.TiroirCaisse_tab.Controls.Add(Me.CaisseCOM_lbl)
        Me.TiroirCaisse_tab.Controls.Add(Me.SerialPortDrawer_txt)
        Me.TiroirCaisse_tab.Controls.Add(Me.EnregistrerTiroirCaisse_btn)
        Me.TiroirCaisse_tab.Controls.Add(Me.SimpleButton1)
        Me.TiroirCaisse_tab.Controls.Add(Me.PictureBox1)
        Me.TiroirCaisse_tab.Location = New System.Drawing.Point(4, 22)
        Me.TiroirCaisse_tab.Name = "TiroirCaisse_tab"
        Me.TiroirCaisse_tab.Size = New System.Drawing.Size(892, 524)
        Me.TiroirCaisse_tab.TabIndex = 4
        Me.TiroirCaisse_tab.Text = "Tiroir caisse"
        Me.TiroirCaisse_tab.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(20, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Ouvrir le tiroir caisse après l'encaissement"
        '
        'OpenDrawer_check
        '
        Me.OpenDrawer_check.Location = New System.Drawing.Point(300, 18)
        Me.OpenDrawer_check.Name = "OpenDrawer_check"
        Me.OpenDrawer_check.Size = New System.Drawing.Size(120, 24)
        Me.OpenDrawer_check.TabIndex = 0
        '
        'CausseR11_check
        '
        Me.CausseR11_check.Location = New System.Drawing.Point(20, 60)
        Me.CausseR11_check.Name = "CausseR11_check"
        Me.CausseR11_check.Size = New System.Drawing.Size(420, 22)
        Me.CausseR11_check.TabIndex = 1
        Me.CausseR11_check.Text = "Tiroir branché sur l'imprimante (RJ11)"
        '
        'RJ11_lbl
        '
        Me.RJ11_lbl.AutoSize = True
        Me.RJ11_lbl.Enabled = False
        Me.RJ11_lbl.Location = New System.Drawing.Point(40, 93)
        Me.RJ11_lbl.Name = "RJ11_lbl"
        Me.RJ11_lbl.Text = "Imprimante"
        '
        'CaisseImprimante_combo
        '
        Me.CaisseImprimante_combo.Enabled = False
        Me.CaisseImprimante_combo.Location = New System.Drawing.Point(300, 90)
        Me.CaisseImprimante_combo.Name = "CaisseImprimante_combo"
        Me.CaisseImprimante_combo.Size = New System.Drawing.Size(320, 21)
        Me.CaisseImprimante_combo.TabIndex = 2
        '
        'CaisseCOM_check
        '
        Me.CaisseCOM_check.Location = New System.Drawing.Point(20, 130)
        Me.CaisseCOM_check.Name = "CaisseCOM_check"
        Me.CaisseCOM_check.Size = New System.Drawing.Size(420, 22)
        Me.CaisseCOM_check.TabIndex = 3
        Me.CaisseCOM_check.Text = "Tiroir branché sur un port série"
        '
        'CaisseCOM_lbl
        '
        Me.CaisseCOM_lbl.AutoSize = True
        Me.CaisseCOM_lbl.Enabled = False
        Me.CaisseCOM_lbl.Location = New System.Drawing.Point(40, 163)
        Me.CaisseCOM_lbl.Name = "CaisseCOM_lbl"
        Me.CaisseCOM_lbl.Text = "Port série"
        '
        'SerialPortDrawer_txt
        '
        Me.SerialPortDrawer_txt.Enabled = False
        Me.SerialPortDrawer_txt.Location = New System.Drawing.Point(300, 160)
        Me.SerialPortDrawer_txt.Name = "SerialPortDrawer_txt"
        Me.SerialPortDrawer_txt.Size = New System.Drawing.Size(120, 20)
        Me.SerialPortDrawer_txt.TabIndex = 4
        '
        'EnregistrerTiroirCaisse_btn
        '
        Me.EnregistrerTiroirCaisse_btn.Location = New System.Drawing.Point(300, 200)
        Me.EnregistrerTiroirCaisse_btn.Name = "EnregistrerTiroirCaisse_btn"
        Me.EnregistrerTiroirCaisse_btn.Size = New System.Drawing.Size(150, 30)
        Me.EnregistrerTiroirCaisse_btn.TabIndex = 5
        Me.EnregistrerTiroirCaisse_btn.Text = "Enregistrer"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Visible = False
        Me.SimpleButton1.Location = New System.Drawing.Point(460, 200)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(150, 30)
        Me.SimpleButton1.TabIndex = 6
        Me.SimpleButton1.Text = "SimpleButton1"
        '
        'PictureBox1
        '
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Location = New System.Drawing.Point(660, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(200, 200)
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.Label14)
        Me.XtraTabPage1.Controls.Add(Me.formeReception_box)
        Me.XtraTabPage1.Location = New System.Drawing.Point(4, 22)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(892, 524)
        Me.XtraTabPage1.TabIndex = 5
        Me.XtraTabPage1.Text = "Réception"
        Me.XtraTabPage1.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(20, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Forme de réception des achats"
        '
        'formeReception_box
        '
        Me.formeReception_box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.formeReception_box.Items.AddRange(New Object() {"forme01", "formereceptionGS1", "formereceptionCarcasse"})
        Me.formeReception_box.Location = New System.Drawing.Point(300, 20)
        Me.formeReception_box.Name = "formeReception_box"
        Me.formeReception_box.Size = New System.Drawing.Size(250, 21)
        Me.formeReception_box.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Enregistrer_btn)
        Me.Panel1.Controls.Add(Me.Sortir_btn)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 550)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(900, 50)
        Me.Panel1.TabIndex = 1
        '
        'Enregistrer_btn
        '
        Me.Enregistrer_btn.Location = New System.Drawing.Point(650, 10)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(115, 30)
        Me.Enregistrer_btn.TabIndex = 0
        Me.Enregistrer_btn.Text = "Enregistrer"
        '
        'Sortir_btn
        '
        Me.Sortir_btn.Location = New System.Drawing.Point(775, 10)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(115, 30)
        Me.Sortir_btn.TabIndex = 1
        Me.Sortir_btn.Text = "Sortir"
        '
        'ParametresForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ParametresForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Paramètres"
        Me.XtraTabControl1.ResumeLayout(False)
        Me.Numérotations.ResumeLayout(False)
        Me.Vente.ResumeLayout(False)
        Me.Vente.PerformLayout()
        Me.Comptoir.ResumeLayout(False)
        Me.Comptoir.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        Me.TiroirCaisse_tab.ResumeLayout(False)
        Me.TiroirCaisse_tab.PerformLayout()
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.FAV_BTN_ContextMenuStrip.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
