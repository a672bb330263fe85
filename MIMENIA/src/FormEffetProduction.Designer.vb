Partial Class FormEffetProduction
    Inherits DevExpress.XtraEditors.XtraForm

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim num_venteLabel As System.Windows.Forms.Label
        Dim Date_effetLabel As System.Windows.Forms.Label
        Dim Montant_htLabel As System.Windows.Forms.Label
        Dim ModeLabel As System.Windows.Forms.Label
        Dim PayementLabel As System.Windows.Forms.Label
        Dim ResteLabel As System.Windows.Forms.Label
        Dim Ancien_soldeLabel As System.Windows.Forms.Label
        Dim TimbreLabel As System.Windows.Forms.Label
        Dim TVALabel As System.Windows.Forms.Label
        Dim Ris_pourcentageLabel As System.Windows.Forms.Label
        Dim Ris_chiffreLabel As System.Windows.Forms.Label
        Dim ObservationLabel As System.Windows.Forms.Label
        Dim Num_chequeLabel As System.Windows.Forms.Label
        Dim IdLabel As System.Windows.Forms.Label
        Dim BeneficeLabel As System.Windows.Forms.Label
        Dim Net_lettresLabel As System.Windows.Forms.Label
        Dim Libelle_TypeLabel As System.Windows.Forms.Label
        Dim MatriculeLabel As System.Windows.Forms.Label
        Dim LibelleLabel As System.Windows.Forms.Label
        Dim KilometrageLabel As System.Windows.Forms.Label
        Dim SerieLabel As System.Windows.Forms.Label
        Dim RoueSecoursLabel As System.Windows.Forms.Label
        Dim CricLabel As System.Windows.Forms.Label
        Dim ManivelleLabel As System.Windows.Forms.Label
        Dim PosteRadioLabel As System.Windows.Forms.Label
        Dim AntenneLabel As System.Windows.Forms.Label
        Dim DiversEquipementLabel As System.Windows.Forms.Label
        Dim EtatCarosserieLabel As System.Windows.Forms.Label
        Dim AssocieLabel As System.Windows.Forms.Label
        Dim VidangeMoteurLabel As System.Windows.Forms.Label
        Dim Vidange_BoiteLabel As System.Windows.Forms.Label
        Dim FiltreAirLabel As System.Windows.Forms.Label
        Dim FiltreGasLabel As System.Windows.Forms.Label
        Dim FiltreHuileLabel As System.Windows.Forms.Label
        Dim PlaquettesLabel As System.Windows.Forms.Label
        Dim KitEmbrayageLabel As System.Windows.Forms.Label
        Dim KitDistributionLabel As System.Windows.Forms.Label
        Dim BougiesLabel As System.Windows.Forms.Label
        Dim ScannerLabel As System.Windows.Forms.Label
        Dim Filtre_ClimLabel As System.Windows.Forms.Label
        Dim AutreServicesLabel As System.Windows.Forms.Label
        Dim TravauxUtilesLabel As System.Windows.Forms.Label
        Dim MecanicienLabel As System.Windows.Forms.Label
        Dim TypeHuileLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim ValiderLabel As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormEffetProduction))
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
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SelectOrigin_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.doc_origin_numero_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.origin_id_txt = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Select_DestDEP_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.DateConsommation_dt = New System.Windows.Forms.DateTimePicker()
        Me.DEST_DEPCODE_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DEST_DEPID_txt = New System.Windows.Forms.TextBox()
        Me.DateConditionnement_dt = New System.Windows.Forms.DateTimePicker()
        Me.SelectSourceDep_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SOURCE_DEPCODE_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SOURCE_DEPID_txt = New System.Windows.Forms.TextBox()
        Me.DateCongelation_dt = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DateProduction_dt = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.AddLot_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.ClearLot_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.LOTID_txt = New DevExpress.XtraEditors.TextEdit()
        Me.CodeLot_txt = New DevExpress.XtraEditors.TextEdit()
        Me.SelectLot_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.SelectProd_btn = New System.Windows.Forms.Button()
        Me.produt_id_txt = New System.Windows.Forms.TextBox()
        Me.produit_txt = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TTCCheckBox = New System.Windows.Forms.CheckBox()
        Me.ValiderCheckBox = New System.Windows.Forms.CheckBox()
        Me.AssocieTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Net_payerDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.SelectClient_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.nom_client_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Type_effetLabel1 = New System.Windows.Forms.Label()
        Me.Date_effetDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Id_clientTextBox = New System.Windows.Forms.TextBox()
        Me.Num_venteTextBox = New System.Windows.Forms.TextBox()
        Me.Ancien_soldeDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Tiers_lbl = New System.Windows.Forms.Label()
        Me.Net_payerDoubleInput1 = New DevComponents.Editors.DoubleInput()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Consommations = New System.Windows.Forms.TabPage()
        Me.Consommations_Grid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.numero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LIGNE_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LIGNE_INDEX = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDArticleConsommation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Referenceconsommation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.designationConsommation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QteConsommation = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.PMPConsommation = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.TotalConsommation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Date_echeance_dte = New DevExpress.XtraEditors.DateEdit()
        Me.ModePaiement_txt = New DevExpress.XtraEditors.TextEdit()
        Me.SelectModePaiement_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Montant_htDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.TimbreDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.TVADoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Ris_pourcentageDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Ris_chiffreDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Num_chequeTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.AjouterReg_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.ResteDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.PayementDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Net_lettresLabel1 = New System.Windows.Forms.Label()
        Me.BeneficeDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.IdTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.DeleteReg_btn = New DevComponents.DotNetBar.ButtonX()
        Me.ReglementDataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ObservationTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.numero_conteneur_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.numero_sceau_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.nombre_conteneur_dbl = New DevComponents.Editors.IntegerInput()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.MatriculeTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Libelle_TypeTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LibelleTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SerieTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.KilometrageIntegerInput = New DevComponents.Editors.IntegerInput()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.DiversEquipementTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.AntenneCheckBox = New System.Windows.Forms.CheckBox()
        Me.PosteRadioCheckBox = New System.Windows.Forms.CheckBox()
        Me.ManivelleCheckBox = New System.Windows.Forms.CheckBox()
        Me.CricCheckBox = New System.Windows.Forms.CheckBox()
        Me.RoueSecoursCheckBox = New System.Windows.Forms.CheckBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.EtatCarosserieTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TypeHuileTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.MecanicienTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TravauxUtilesCheckBox = New System.Windows.Forms.CheckBox()
        Me.AutreServicesTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Filtre_ClimCheckBox = New System.Windows.Forms.CheckBox()
        Me.ScannerCheckBox = New System.Windows.Forms.CheckBox()
        Me.BougiesCheckBox = New System.Windows.Forms.CheckBox()
        Me.KitDistributionCheckBox = New System.Windows.Forms.CheckBox()
        Me.KitEmbrayageCheckBox = New System.Windows.Forms.CheckBox()
        Me.PlaquettesCheckBox = New System.Windows.Forms.CheckBox()
        Me.FiltreHuileCheckBox = New System.Windows.Forms.CheckBox()
        Me.FiltreGasCheckBox = New System.Windows.Forms.CheckBox()
        Me.FiltreAirCheckBox = New System.Windows.Forms.CheckBox()
        Me.Vidange_BoiteCheckBox = New System.Windows.Forms.CheckBox()
        Me.VidangeMoteurCheckBox = New System.Windows.Forms.CheckBox()
        Me.Ligne_VenteDataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.num = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_article = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodeBarre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.reference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.designation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.quantite = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.QT_DELIVERED = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.QT_INVOICED = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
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
        Me.U_Poids_net = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Poids_net = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.TTC = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.MONTANT_TVA = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.RIS_CHIFFRE = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.preparer = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.LOTID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOTCODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATEPEREMP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATEALERT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NBR_UNITE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.to_update = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDLigne = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GenererBL_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.ButtonX1 = New DevExpress.XtraEditors.SimpleButton()
        Me.ButtonX7 = New DevExpress.XtraEditors.SimpleButton()
        Me.ButtonX6 = New DevExpress.XtraEditors.SimpleButton()
        Me.GenererFact_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Recuperer_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.ImprimerSide_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Devalider_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.SupprimerLigne_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.ModifierLigne_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.AjouterLigne_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Enregistrer_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.ValiderSide_btn = New DevExpress.XtraEditors.SimpleButton()
        num_venteLabel = New System.Windows.Forms.Label()
        Date_effetLabel = New System.Windows.Forms.Label()
        Montant_htLabel = New System.Windows.Forms.Label()
        ModeLabel = New System.Windows.Forms.Label()
        PayementLabel = New System.Windows.Forms.Label()
        ResteLabel = New System.Windows.Forms.Label()
        Ancien_soldeLabel = New System.Windows.Forms.Label()
        TimbreLabel = New System.Windows.Forms.Label()
        TVALabel = New System.Windows.Forms.Label()
        Ris_pourcentageLabel = New System.Windows.Forms.Label()
        Ris_chiffreLabel = New System.Windows.Forms.Label()
        ObservationLabel = New System.Windows.Forms.Label()
        Num_chequeLabel = New System.Windows.Forms.Label()
        IdLabel = New System.Windows.Forms.Label()
        BeneficeLabel = New System.Windows.Forms.Label()
        Net_lettresLabel = New System.Windows.Forms.Label()
        Libelle_TypeLabel = New System.Windows.Forms.Label()
        MatriculeLabel = New System.Windows.Forms.Label()
        LibelleLabel = New System.Windows.Forms.Label()
        KilometrageLabel = New System.Windows.Forms.Label()
        SerieLabel = New System.Windows.Forms.Label()
        RoueSecoursLabel = New System.Windows.Forms.Label()
        CricLabel = New System.Windows.Forms.Label()
        ManivelleLabel = New System.Windows.Forms.Label()
        PosteRadioLabel = New System.Windows.Forms.Label()
        AntenneLabel = New System.Windows.Forms.Label()
        DiversEquipementLabel = New System.Windows.Forms.Label()
        EtatCarosserieLabel = New System.Windows.Forms.Label()
        AssocieLabel = New System.Windows.Forms.Label()
        VidangeMoteurLabel = New System.Windows.Forms.Label()
        Vidange_BoiteLabel = New System.Windows.Forms.Label()
        FiltreAirLabel = New System.Windows.Forms.Label()
        FiltreGasLabel = New System.Windows.Forms.Label()
        FiltreHuileLabel = New System.Windows.Forms.Label()
        PlaquettesLabel = New System.Windows.Forms.Label()
        KitEmbrayageLabel = New System.Windows.Forms.Label()
        KitDistributionLabel = New System.Windows.Forms.Label()
        BougiesLabel = New System.Windows.Forms.Label()
        ScannerLabel = New System.Windows.Forms.Label()
        Filtre_ClimLabel = New System.Windows.Forms.Label()
        AutreServicesLabel = New System.Windows.Forms.Label()
        TravauxUtilesLabel = New System.Windows.Forms.Label()
        MecanicienLabel = New System.Windows.Forms.Label()
        TypeHuileLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        ValiderLabel = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.LOTID_txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeLot_txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Net_payerDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ancien_soldeDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Net_payerDoubleInput1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Consommations.SuspendLayout()
        CType(Me.Consommations_Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Date_echeance_dte.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date_echeance_dte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModePaiement_txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Montant_htDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimbreDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TVADoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ris_pourcentageDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ris_chiffreDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ResteDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayementDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BeneficeDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.ReglementDataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.nombre_conteneur_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.KilometrageIntegerInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.Ligne_VenteDataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'num_venteLabel
        '
        num_venteLabel.AutoSize = True
        num_venteLabel.BackColor = System.Drawing.Color.Black
        num_venteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        num_venteLabel.ForeColor = System.Drawing.Color.White
        num_venteLabel.Location = New System.Drawing.Point(239, 15)
        num_venteLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        num_venteLabel.Name = "Num_venteLabel"
        num_venteLabel.Size = New System.Drawing.Size(27, 18)
        num_venteLabel.TabIndex = 0
        num_venteLabel.Text = "N°"
        '
        'Date_effetLabel
        '
        Date_effetLabel.AutoSize = True
        Date_effetLabel.Location = New System.Drawing.Point(467, 17)
        Date_effetLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Date_effetLabel.Name = "Date_effetLabel"
        Date_effetLabel.Size = New System.Drawing.Size(38, 16)
        Date_effetLabel.TabIndex = 2
        Date_effetLabel.Text = "Date:"
        '
        'Montant_htLabel
        '
        Montant_htLabel.AutoSize = True
        Montant_htLabel.Location = New System.Drawing.Point(8, 59)
        Montant_htLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Montant_htLabel.Name = "Montant_htLabel"
        Montant_htLabel.Size = New System.Drawing.Size(78, 16)
        Montant_htLabel.TabIndex = 4
        Montant_htLabel.Text = "Montant HT:"
        '
        'ModeLabel
        '
        ModeLabel.AutoSize = True
        ModeLabel.Location = New System.Drawing.Point(43, 30)
        ModeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ModeLabel.Name = "ModeLabel"
        ModeLabel.Size = New System.Drawing.Size(43, 16)
        ModeLabel.TabIndex = 8
        ModeLabel.Text = "Mode:"
        '
        'PayementLabel
        '
        PayementLabel.AutoSize = True
        PayementLabel.Location = New System.Drawing.Point(7, 23)
        PayementLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        PayementLabel.Name = "PayementLabel"
        PayementLabel.Size = New System.Drawing.Size(80, 16)
        PayementLabel.TabIndex = 10
        PayementLabel.Text = "Verssement:"
        '
        'ResteLabel
        '
        ResteLabel.AutoSize = True
        ResteLabel.Location = New System.Drawing.Point(7, 70)
        ResteLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ResteLabel.Name = "ResteLabel"
        ResteLabel.Size = New System.Drawing.Size(91, 16)
        ResteLabel.TabIndex = 12
        ResteLabel.Text = "Reste à payer:"
        '
        'Ancien_soldeLabel
        '
        Ancien_soldeLabel.AutoSize = True
        Ancien_soldeLabel.Location = New System.Drawing.Point(709, 47)
        Ancien_soldeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Ancien_soldeLabel.Name = "Ancien_soldeLabel"
        Ancien_soldeLabel.Size = New System.Drawing.Size(84, 16)
        Ancien_soldeLabel.TabIndex = 14
        Ancien_soldeLabel.Text = "Ancien solde:"
        '
        'TimbreLabel
        '
        TimbreLabel.AutoSize = True
        TimbreLabel.Location = New System.Drawing.Point(37, 119)
        TimbreLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        TimbreLabel.Name = "TimbreLabel"
        TimbreLabel.Size = New System.Drawing.Size(53, 16)
        TimbreLabel.TabIndex = 16
        TimbreLabel.Text = "Timbre:"
        '
        'TVALabel
        '
        TVALabel.AutoSize = True
        TVALabel.Location = New System.Drawing.Point(50, 91)
        TVALabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        TVALabel.Name = "TVALabel"
        TVALabel.Size = New System.Drawing.Size(36, 16)
        TVALabel.TabIndex = 18
        TVALabel.Text = "TVA:"
        '
        'Ris_pourcentageLabel
        '
        Ris_pourcentageLabel.AutoSize = True
        Ris_pourcentageLabel.Location = New System.Drawing.Point(380, 92)
        Ris_pourcentageLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Ris_pourcentageLabel.Name = "Ris_pourcentageLabel"
        Ris_pourcentageLabel.Size = New System.Drawing.Size(28, 16)
        Ris_pourcentageLabel.TabIndex = 20
        Ris_pourcentageLabel.Text = "=%"
        Ris_pourcentageLabel.Visible = False
        '
        'Ris_chiffreLabel
        '
        Ris_chiffreLabel.AutoSize = True
        Ris_chiffreLabel.Location = New System.Drawing.Point(279, 59)
        Ris_chiffreLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Ris_chiffreLabel.Name = "Ris_chiffreLabel"
        Ris_chiffreLabel.Size = New System.Drawing.Size(54, 16)
        Ris_chiffreLabel.TabIndex = 22
        Ris_chiffreLabel.Text = "Remise:"
        '
        'ObservationLabel
        '
        ObservationLabel.AutoSize = True
        ObservationLabel.Location = New System.Drawing.Point(10, 22)
        ObservationLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ObservationLabel.Name = "ObservationLabel"
        ObservationLabel.Size = New System.Drawing.Size(78, 16)
        ObservationLabel.TabIndex = 0
        ObservationLabel.Text = "observation:"
        '
        'Num_chequeLabel
        '
        Num_chequeLabel.AutoSize = True
        Num_chequeLabel.Location = New System.Drawing.Point(14, 151)
        Num_chequeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Num_chequeLabel.Name = "Num_chequeLabel"
        Num_chequeLabel.Size = New System.Drawing.Size(73, 16)
        Num_chequeLabel.TabIndex = 24
        Num_chequeLabel.Text = "Chèque N°:"
        '
        'IdLabel
        '
        IdLabel.AutoSize = True
        IdLabel.Location = New System.Drawing.Point(903, 92)
        IdLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        IdLabel.Name = "IdLabel"
        IdLabel.Size = New System.Drawing.Size(22, 16)
        IdLabel.TabIndex = 25
        IdLabel.Text = "id:"
        IdLabel.Visible = False
        '
        'BeneficeLabel
        '
        BeneficeLabel.AutoSize = True
        BeneficeLabel.Location = New System.Drawing.Point(918, 177)
        BeneficeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        BeneficeLabel.Name = "BeneficeLabel"
        BeneficeLabel.Size = New System.Drawing.Size(60, 16)
        BeneficeLabel.TabIndex = 26
        BeneficeLabel.Text = "benefice:"
        BeneficeLabel.Visible = False
        '
        'Net_lettresLabel
        '
        Net_lettresLabel.AutoSize = True
        Net_lettresLabel.Location = New System.Drawing.Point(961, 70)
        Net_lettresLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Net_lettresLabel.Name = "Net_lettresLabel"
        Net_lettresLabel.Size = New System.Drawing.Size(89, 16)
        Net_lettresLabel.TabIndex = 28
        Net_lettresLabel.Text = "Net en lettres:"
        Net_lettresLabel.Visible = False
        '
        'Libelle_TypeLabel
        '
        Libelle_TypeLabel.AutoSize = True
        Libelle_TypeLabel.Location = New System.Drawing.Point(23, 87)
        Libelle_TypeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Libelle_TypeLabel.Name = "Libelle_TypeLabel"
        Libelle_TypeLabel.Size = New System.Drawing.Size(40, 16)
        Libelle_TypeLabel.TabIndex = 48
        Libelle_TypeLabel.Text = "Type:"
        '
        'MatriculeLabel
        '
        MatriculeLabel.AutoSize = True
        MatriculeLabel.Location = New System.Drawing.Point(23, 23)
        MatriculeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        MatriculeLabel.Name = "MatriculeLabel"
        MatriculeLabel.Size = New System.Drawing.Size(64, 16)
        MatriculeLabel.TabIndex = 40
        MatriculeLabel.Text = "Matricule:"
        '
        'LibelleLabel
        '
        LibelleLabel.AutoSize = True
        LibelleLabel.Location = New System.Drawing.Point(23, 55)
        LibelleLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        LibelleLabel.Name = "LibelleLabel"
        LibelleLabel.Size = New System.Drawing.Size(55, 16)
        LibelleLabel.TabIndex = 46
        LibelleLabel.Text = "Marque:"
        '
        'KilometrageLabel
        '
        KilometrageLabel.AutoSize = True
        KilometrageLabel.Location = New System.Drawing.Point(23, 148)
        KilometrageLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        KilometrageLabel.Name = "KilometrageLabel"
        KilometrageLabel.Size = New System.Drawing.Size(80, 16)
        KilometrageLabel.TabIndex = 42
        KilometrageLabel.Text = "Kilometrage:"
        '
        'SerieLabel
        '
        SerieLabel.AutoSize = True
        SerieLabel.Location = New System.Drawing.Point(23, 119)
        SerieLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        SerieLabel.Name = "SerieLabel"
        SerieLabel.Size = New System.Drawing.Size(42, 16)
        SerieLabel.TabIndex = 44
        SerieLabel.Text = "Serie:"
        '
        'RoueSecoursLabel
        '
        RoueSecoursLabel.AutoSize = True
        RoueSecoursLabel.Location = New System.Drawing.Point(16, 14)
        RoueSecoursLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RoueSecoursLabel.Name = "RoueSecoursLabel"
        RoueSecoursLabel.Size = New System.Drawing.Size(91, 16)
        RoueSecoursLabel.TabIndex = 0
        RoueSecoursLabel.Text = "Roue Secours:"
        '
        'CricLabel
        '
        CricLabel.AutoSize = True
        CricLabel.Location = New System.Drawing.Point(16, 38)
        CricLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CricLabel.Name = "CricLabel"
        CricLabel.Size = New System.Drawing.Size(32, 16)
        CricLabel.TabIndex = 2
        CricLabel.Text = "cric:"
        '
        'ManivelleLabel
        '
        ManivelleLabel.AutoSize = True
        ManivelleLabel.Location = New System.Drawing.Point(16, 63)
        ManivelleLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ManivelleLabel.Name = "ManivelleLabel"
        ManivelleLabel.Size = New System.Drawing.Size(66, 16)
        ManivelleLabel.TabIndex = 4
        ManivelleLabel.Text = "manivelle:"
        '
        'PosteRadioLabel
        '
        PosteRadioLabel.AutoSize = True
        PosteRadioLabel.Location = New System.Drawing.Point(16, 87)
        PosteRadioLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        PosteRadioLabel.Name = "PosteRadioLabel"
        PosteRadioLabel.Size = New System.Drawing.Size(79, 16)
        PosteRadioLabel.TabIndex = 6
        PosteRadioLabel.Text = "poste Radio:"
        '
        'AntenneLabel
        '
        AntenneLabel.AutoSize = True
        AntenneLabel.Location = New System.Drawing.Point(16, 112)
        AntenneLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AntenneLabel.Name = "AntenneLabel"
        AntenneLabel.Size = New System.Drawing.Size(58, 16)
        AntenneLabel.TabIndex = 8
        AntenneLabel.Text = "antenne:"
        '
        'DiversEquipementLabel
        '
        DiversEquipementLabel.AutoSize = True
        DiversEquipementLabel.Location = New System.Drawing.Point(168, 14)
        DiversEquipementLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        DiversEquipementLabel.Name = "DiversEquipementLabel"
        DiversEquipementLabel.Size = New System.Drawing.Size(118, 16)
        DiversEquipementLabel.TabIndex = 10
        DiversEquipementLabel.Text = "Divers Equipement:"
        '
        'EtatCarosserieLabel
        '
        EtatCarosserieLabel.AutoSize = True
        EtatCarosserieLabel.Location = New System.Drawing.Point(22, 23)
        EtatCarosserieLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        EtatCarosserieLabel.Name = "EtatCarosserieLabel"
        EtatCarosserieLabel.Size = New System.Drawing.Size(99, 16)
        EtatCarosserieLabel.TabIndex = 0
        EtatCarosserieLabel.Text = "Etat Carosserie:"
        '
        'AssocieLabel
        '
        AssocieLabel.AutoSize = True
        AssocieLabel.Location = New System.Drawing.Point(676, 12)
        AssocieLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AssocieLabel.Name = "AssocieLabel"
        AssocieLabel.Size = New System.Drawing.Size(54, 16)
        AssocieLabel.TabIndex = 32
        AssocieLabel.Text = "associe:"
        '
        'VidangeMoteurLabel
        '
        VidangeMoteurLabel.AutoSize = True
        VidangeMoteurLabel.Location = New System.Drawing.Point(12, 14)
        VidangeMoteurLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        VidangeMoteurLabel.Name = "VidangeMoteurLabel"
        VidangeMoteurLabel.Size = New System.Drawing.Size(102, 16)
        VidangeMoteurLabel.TabIndex = 0
        VidangeMoteurLabel.Text = "Vidange Moteur:"
        '
        'Vidange_BoiteLabel
        '
        Vidange_BoiteLabel.AutoSize = True
        Vidange_BoiteLabel.Location = New System.Drawing.Point(22, 38)
        Vidange_BoiteLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Vidange_BoiteLabel.Name = "Vidange_BoiteLabel"
        Vidange_BoiteLabel.Size = New System.Drawing.Size(90, 16)
        Vidange_BoiteLabel.TabIndex = 2
        Vidange_BoiteLabel.Text = "Vidange Boite:"
        '
        'FiltreAirLabel
        '
        FiltreAirLabel.AutoSize = True
        FiltreAirLabel.Location = New System.Drawing.Point(56, 63)
        FiltreAirLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FiltreAirLabel.Name = "FiltreAirLabel"
        FiltreAirLabel.Size = New System.Drawing.Size(61, 16)
        FiltreAirLabel.TabIndex = 4
        FiltreAirLabel.Text = "Filtre Air:"
        '
        'FiltreGasLabel
        '
        FiltreGasLabel.AutoSize = True
        FiltreGasLabel.Location = New System.Drawing.Point(48, 87)
        FiltreGasLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FiltreGasLabel.Name = "FiltreGasLabel"
        FiltreGasLabel.Size = New System.Drawing.Size(66, 16)
        FiltreGasLabel.TabIndex = 6
        FiltreGasLabel.Text = "Filtre Gas:"
        '
        'FiltreHuileLabel
        '
        FiltreHuileLabel.AutoSize = True
        FiltreHuileLabel.Location = New System.Drawing.Point(42, 112)
        FiltreHuileLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FiltreHuileLabel.Name = "FiltreHuileLabel"
        FiltreHuileLabel.Size = New System.Drawing.Size(73, 16)
        FiltreHuileLabel.TabIndex = 8
        FiltreHuileLabel.Text = "Filtre Huile:"
        '
        'PlaquettesLabel
        '
        PlaquettesLabel.AutoSize = True
        PlaquettesLabel.Location = New System.Drawing.Point(41, 137)
        PlaquettesLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        PlaquettesLabel.Name = "PlaquettesLabel"
        PlaquettesLabel.Size = New System.Drawing.Size(71, 16)
        PlaquettesLabel.TabIndex = 10
        PlaquettesLabel.Text = "Plaquettes:"
        '
        'KitEmbrayageLabel
        '
        KitEmbrayageLabel.AutoSize = True
        KitEmbrayageLabel.Location = New System.Drawing.Point(176, 14)
        KitEmbrayageLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        KitEmbrayageLabel.Name = "KitEmbrayageLabel"
        KitEmbrayageLabel.Size = New System.Drawing.Size(94, 16)
        KitEmbrayageLabel.TabIndex = 12
        KitEmbrayageLabel.Text = "Kit Embrayage:"
        '
        'KitDistributionLabel
        '
        KitDistributionLabel.AutoSize = True
        KitDistributionLabel.Location = New System.Drawing.Point(177, 38)
        KitDistributionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        KitDistributionLabel.Name = "KitDistributionLabel"
        KitDistributionLabel.Size = New System.Drawing.Size(94, 16)
        KitDistributionLabel.TabIndex = 14
        KitDistributionLabel.Text = "Kit Distribution:"
        '
        'BougiesLabel
        '
        BougiesLabel.AutoSize = True
        BougiesLabel.Location = New System.Drawing.Point(211, 63)
        BougiesLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        BougiesLabel.Name = "BougiesLabel"
        BougiesLabel.Size = New System.Drawing.Size(56, 16)
        BougiesLabel.TabIndex = 16
        BougiesLabel.Text = "Bougies:"
        '
        'ScannerLabel
        '
        ScannerLabel.AutoSize = True
        ScannerLabel.Location = New System.Drawing.Point(209, 87)
        ScannerLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ScannerLabel.Name = "ScannerLabel"
        ScannerLabel.Size = New System.Drawing.Size(59, 16)
        ScannerLabel.TabIndex = 18
        ScannerLabel.Text = "Scanner:"
        '
        'Filtre_ClimLabel
        '
        Filtre_ClimLabel.AutoSize = True
        Filtre_ClimLabel.Location = New System.Drawing.Point(204, 112)
        Filtre_ClimLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Filtre_ClimLabel.Name = "Filtre_ClimLabel"
        Filtre_ClimLabel.Size = New System.Drawing.Size(70, 16)
        Filtre_ClimLabel.TabIndex = 20
        Filtre_ClimLabel.Text = "Filtre Clim:"
        '
        'AutreServicesLabel
        '
        AutreServicesLabel.AutoSize = True
        AutreServicesLabel.Location = New System.Drawing.Point(332, 17)
        AutreServicesLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AutreServicesLabel.Name = "AutreServicesLabel"
        AutreServicesLabel.Size = New System.Drawing.Size(95, 16)
        AutreServicesLabel.TabIndex = 22
        AutreServicesLabel.Text = "Autre Services:"
        '
        'TravauxUtilesLabel
        '
        TravauxUtilesLabel.Location = New System.Drawing.Point(43, 165)
        TravauxUtilesLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        TravauxUtilesLabel.Name = "TravauxUtilesLabel"
        TravauxUtilesLabel.Size = New System.Drawing.Size(224, 50)
        TravauxUtilesLabel.TabIndex = 24
        TravauxUtilesLabel.Text = "En sus des interventions demandées" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Faire tous travaux jugés utiles "
        '
        'MecanicienLabel
        '
        MecanicienLabel.AutoSize = True
        MecanicienLabel.Location = New System.Drawing.Point(349, 127)
        MecanicienLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        MecanicienLabel.Name = "MecanicienLabel"
        MecanicienLabel.Size = New System.Drawing.Size(75, 16)
        MecanicienLabel.TabIndex = 26
        MecanicienLabel.Text = "Mecanicien:"
        '
        'TypeHuileLabel
        '
        TypeHuileLabel.AutoSize = True
        TypeHuileLabel.Location = New System.Drawing.Point(354, 95)
        TypeHuileLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        TypeHuileLabel.Name = "TypeHuileLabel"
        TypeHuileLabel.Size = New System.Drawing.Size(72, 16)
        TypeHuileLabel.TabIndex = 28
        TypeHuileLabel.Text = "Type Huile:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(1062, 17)
        Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(115, 17)
        Label3.TabIndex = 28
        Label3.Text = "NET A PAYER:"
        '
        'ValiderLabel
        '
        ValiderLabel.AutoSize = True
        ValiderLabel.Location = New System.Drawing.Point(937, 47)
        ValiderLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ValiderLabel.Name = "ValiderLabel"
        ValiderLabel.Size = New System.Drawing.Size(52, 16)
        ValiderLabel.TabIndex = 39
        ValiderLabel.Text = "Valider:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(279, 28)
        Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(87, 16)
        Label4.TabIndex = 33
        Label4.Text = "Date Echéan.:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(43, 63)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(87, 16)
        Label1.TabIndex = 54
        Label1.Text = "N° conteneur:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(43, 31)
        Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(99, 16)
        Label5.TabIndex = 50
        Label5.Text = "Nbr conteneurs:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(43, 96)
        Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(65, 16)
        Label6.TabIndex = 52
        Label6.Text = "N° Sceau:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.SelectOrigin_btn)
        Me.Panel1.Controls.Add(Me.doc_origin_numero_txt)
        Me.Panel1.Controls.Add(Me.origin_id_txt)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Select_DestDEP_btn)
        Me.Panel1.Controls.Add(Me.DateConsommation_dt)
        Me.Panel1.Controls.Add(Me.DEST_DEPCODE_txt)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.DEST_DEPID_txt)
        Me.Panel1.Controls.Add(Me.DateConditionnement_dt)
        Me.Panel1.Controls.Add(Me.SelectSourceDep_btn)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.SOURCE_DEPCODE_txt)
        Me.Panel1.Controls.Add(Me.SOURCE_DEPID_txt)
        Me.Panel1.Controls.Add(Me.DateCongelation_dt)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.DateProduction_dt)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.AddLot_btn)
        Me.Panel1.Controls.Add(Me.ClearLot_btn)
        Me.Panel1.Controls.Add(Me.LOTID_txt)
        Me.Panel1.Controls.Add(Me.CodeLot_txt)
        Me.Panel1.Controls.Add(Me.SelectLot_btn)
        Me.Panel1.Controls.Add(Me.SelectProd_btn)
        Me.Panel1.Controls.Add(Me.produt_id_txt)
        Me.Panel1.Controls.Add(Me.produit_txt)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.TTCCheckBox)
        Me.Panel1.Controls.Add(ValiderLabel)
        Me.Panel1.Controls.Add(Me.ValiderCheckBox)
        Me.Panel1.Controls.Add(AssocieLabel)
        Me.Panel1.Controls.Add(Me.AssocieTextBoxX)
        Me.Panel1.Controls.Add(Me.Net_payerDoubleInput)
        Me.Panel1.Controls.Add(Me.SelectClient_btn)
        Me.Panel1.Controls.Add(Me.nom_client_txt)
        Me.Panel1.Controls.Add(Me.Type_effetLabel1)
        Me.Panel1.Controls.Add(num_venteLabel)
        Me.Panel1.Controls.Add(Me.Date_effetDateTimePicker)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Id_clientTextBox)
        Me.Panel1.Controls.Add(Date_effetLabel)
        Me.Panel1.Controls.Add(Me.Num_venteTextBox)
        Me.Panel1.Controls.Add(Me.Ancien_soldeDoubleInput)
        Me.Panel1.Controls.Add(Ancien_soldeLabel)
        Me.Panel1.Controls.Add(Label3)
        Me.Panel1.Controls.Add(Me.Tiers_lbl)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.Panel1.Size = New System.Drawing.Size(1416, 273)
        Me.Panel1.TabIndex = 0
        '
        'SelectOrigin_btn
        '
        Me.SelectOrigin_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectOrigin_btn.Image = CType(resources.GetObject("SelectOrigin_btn.Image"), System.Drawing.Image)
        Me.SelectOrigin_btn.Location = New System.Drawing.Point(429, 203)
        Me.SelectOrigin_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SelectOrigin_btn.Name = "SelectOrigin_btn"
        Me.SelectOrigin_btn.Size = New System.Drawing.Size(35, 30)
        Me.SelectOrigin_btn.TabIndex = 87
        Me.SelectOrigin_btn.ToolTip = "Sélectioner un tiers (Ctrl+T)"
        '
        'doc_origin_numero_txt
        '
        '
        '
        '
        Me.doc_origin_numero_txt.Border.Class = "TextBoxBorder"
        Me.doc_origin_numero_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.doc_origin_numero_txt.ButtonCustom.Tooltip = ""
        Me.doc_origin_numero_txt.ButtonCustom2.Tooltip = ""
        Me.doc_origin_numero_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doc_origin_numero_txt.Location = New System.Drawing.Point(152, 203)
        Me.doc_origin_numero_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.doc_origin_numero_txt.Name = "doc_origin_numero_txt"
        Me.doc_origin_numero_txt.PreventEnterBeep = True
        Me.doc_origin_numero_txt.ReadOnly = True
        Me.doc_origin_numero_txt.Size = New System.Drawing.Size(271, 29)
        Me.doc_origin_numero_txt.TabIndex = 86
        Me.doc_origin_numero_txt.Tag = ""
        '
        'origin_id_txt
        '
        Me.origin_id_txt.AllowDrop = True
        Me.origin_id_txt.Location = New System.Drawing.Point(468, 206)
        Me.origin_id_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.origin_id_txt.Name = "origin_id_txt"
        Me.origin_id_txt.ReadOnly = True
        Me.origin_id_txt.Size = New System.Drawing.Size(116, 23)
        Me.origin_id_txt.TabIndex = 85
        Me.origin_id_txt.Tag = "origin_id"
        Me.origin_id_txt.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(26, 217)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(122, 16)
        Me.Label15.TabIndex = 84
        Me.Label15.Text = "Document d'origine:"
        '
        'Select_DestDEP_btn
        '
        Me.Select_DestDEP_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Select_DestDEP_btn.Image = CType(resources.GetObject("Select_DestDEP_btn.Image"), System.Drawing.Image)
        Me.Select_DestDEP_btn.Location = New System.Drawing.Point(1027, 158)
        Me.Select_DestDEP_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Select_DestDEP_btn.Name = "Select_DestDEP_btn"
        Me.Select_DestDEP_btn.Size = New System.Drawing.Size(35, 30)
        Me.Select_DestDEP_btn.TabIndex = 54
        Me.Select_DestDEP_btn.ToolTip = "Sélectioner un tiers (Ctrl+T)"
        '
        'DateConsommation_dt
        '
        Me.DateConsommation_dt.Enabled = False
        Me.DateConsommation_dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateConsommation_dt.Location = New System.Drawing.Point(451, 148)
        Me.DateConsommation_dt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DateConsommation_dt.Name = "DateConsommation_dt"
        Me.DateConsommation_dt.Size = New System.Drawing.Size(116, 23)
        Me.DateConsommation_dt.TabIndex = 83
        Me.DateConsommation_dt.TabStop = False
        '
        'DEST_DEPCODE_txt
        '
        '
        '
        '
        Me.DEST_DEPCODE_txt.Border.Class = "TextBoxBorder"
        Me.DEST_DEPCODE_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DEST_DEPCODE_txt.ButtonCustom.Tooltip = ""
        Me.DEST_DEPCODE_txt.ButtonCustom2.Tooltip = ""
        Me.DEST_DEPCODE_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DEST_DEPCODE_txt.Location = New System.Drawing.Point(749, 158)
        Me.DEST_DEPCODE_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DEST_DEPCODE_txt.Name = "DEST_DEPCODE_txt"
        Me.DEST_DEPCODE_txt.PreventEnterBeep = True
        Me.DEST_DEPCODE_txt.ReadOnly = True
        Me.DEST_DEPCODE_txt.Size = New System.Drawing.Size(271, 29)
        Me.DEST_DEPCODE_txt.TabIndex = 53
        Me.DEST_DEPCODE_txt.Tag = ""
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(273, 153)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(178, 16)
        Me.Label11.TabIndex = 82
        Me.Label11.Text = "Date limite de consommation:"
        '
        'DEST_DEPID_txt
        '
        Me.DEST_DEPID_txt.AllowDrop = True
        Me.DEST_DEPID_txt.Location = New System.Drawing.Point(1065, 160)
        Me.DEST_DEPID_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DEST_DEPID_txt.Name = "DEST_DEPID_txt"
        Me.DEST_DEPID_txt.ReadOnly = True
        Me.DEST_DEPID_txt.Size = New System.Drawing.Size(116, 23)
        Me.DEST_DEPID_txt.TabIndex = 52
        Me.DEST_DEPID_txt.Tag = "DEST_DEPID"
        Me.DEST_DEPID_txt.Visible = False
        '
        'DateConditionnement_dt
        '
        Me.DateConditionnement_dt.Enabled = False
        Me.DateConditionnement_dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateConditionnement_dt.Location = New System.Drawing.Point(451, 116)
        Me.DateConditionnement_dt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DateConditionnement_dt.Name = "DateConditionnement_dt"
        Me.DateConditionnement_dt.Size = New System.Drawing.Size(116, 23)
        Me.DateConditionnement_dt.TabIndex = 81
        Me.DateConditionnement_dt.TabStop = False
        '
        'SelectSourceDep_btn
        '
        Me.SelectSourceDep_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectSourceDep_btn.Image = CType(resources.GetObject("SelectSourceDep_btn.Image"), System.Drawing.Image)
        Me.SelectSourceDep_btn.Location = New System.Drawing.Point(1027, 121)
        Me.SelectSourceDep_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SelectSourceDep_btn.Name = "SelectSourceDep_btn"
        Me.SelectSourceDep_btn.Size = New System.Drawing.Size(35, 30)
        Me.SelectSourceDep_btn.TabIndex = 51
        Me.SelectSourceDep_btn.ToolTip = "Sélectioner un tiers (Ctrl+T)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(273, 121)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(154, 16)
        Me.Label12.TabIndex = 80
        Me.Label12.Text = "Date de conditionnement:"
        '
        'SOURCE_DEPCODE_txt
        '
        '
        '
        '
        Me.SOURCE_DEPCODE_txt.Border.Class = "TextBoxBorder"
        Me.SOURCE_DEPCODE_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SOURCE_DEPCODE_txt.ButtonCustom.Tooltip = ""
        Me.SOURCE_DEPCODE_txt.ButtonCustom2.Tooltip = ""
        Me.SOURCE_DEPCODE_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SOURCE_DEPCODE_txt.Location = New System.Drawing.Point(749, 121)
        Me.SOURCE_DEPCODE_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SOURCE_DEPCODE_txt.Name = "SOURCE_DEPCODE_txt"
        Me.SOURCE_DEPCODE_txt.PreventEnterBeep = True
        Me.SOURCE_DEPCODE_txt.ReadOnly = True
        Me.SOURCE_DEPCODE_txt.Size = New System.Drawing.Size(271, 29)
        Me.SOURCE_DEPCODE_txt.TabIndex = 50
        Me.SOURCE_DEPCODE_txt.Tag = ""
        '
        'SOURCE_DEPID_txt
        '
        Me.SOURCE_DEPID_txt.Location = New System.Drawing.Point(1065, 123)
        Me.SOURCE_DEPID_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SOURCE_DEPID_txt.Name = "SOURCE_DEPID_txt"
        Me.SOURCE_DEPID_txt.ReadOnly = True
        Me.SOURCE_DEPID_txt.Size = New System.Drawing.Size(116, 23)
        Me.SOURCE_DEPID_txt.TabIndex = 49
        Me.SOURCE_DEPID_txt.Tag = "SOURCE_DEPID"
        Me.SOURCE_DEPID_txt.Visible = False
        '
        'DateCongelation_dt
        '
        Me.DateCongelation_dt.Enabled = False
        Me.DateCongelation_dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateCongelation_dt.Location = New System.Drawing.Point(133, 148)
        Me.DateCongelation_dt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DateCongelation_dt.Name = "DateCongelation_dt"
        Me.DateCongelation_dt.Size = New System.Drawing.Size(116, 23)
        Me.DateCongelation_dt.TabIndex = 79
        Me.DateCongelation_dt.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(582, 170)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(155, 16)
        Me.Label9.TabIndex = 48
        Me.Label9.Text = "Emplacement destination:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(18, 155)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(107, 16)
        Me.Label13.TabIndex = 78
        Me.Label13.Text = "Date congélation:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(582, 128)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(131, 16)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "Emplacement source:"
        '
        'DateProduction_dt
        '
        Me.DateProduction_dt.Enabled = False
        Me.DateProduction_dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateProduction_dt.Location = New System.Drawing.Point(133, 116)
        Me.DateProduction_dt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DateProduction_dt.Name = "DateProduction_dt"
        Me.DateProduction_dt.Size = New System.Drawing.Size(116, 23)
        Me.DateProduction_dt.TabIndex = 77
        Me.DateProduction_dt.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(18, 123)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(102, 16)
        Me.Label14.TabIndex = 76
        Me.Label14.Text = "Date production:"
        '
        'AddLot_btn
        '
        Me.AddLot_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AddLot_btn.Image = CType(resources.GetObject("AddLot_btn.Image"), System.Drawing.Image)
        Me.AddLot_btn.Location = New System.Drawing.Point(1111, 82)
        Me.AddLot_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.AddLot_btn.Name = "AddLot_btn"
        Me.AddLot_btn.Size = New System.Drawing.Size(35, 30)
        Me.AddLot_btn.TabIndex = 75
        Me.AddLot_btn.TabStop = False
        '
        'ClearLot_btn
        '
        Me.ClearLot_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ClearLot_btn.Image = CType(resources.GetObject("ClearLot_btn.Image"), System.Drawing.Image)
        Me.ClearLot_btn.Location = New System.Drawing.Point(1069, 81)
        Me.ClearLot_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ClearLot_btn.Name = "ClearLot_btn"
        Me.ClearLot_btn.Size = New System.Drawing.Size(35, 30)
        Me.ClearLot_btn.TabIndex = 74
        Me.ClearLot_btn.TabStop = False
        Me.ClearLot_btn.Visible = False
        '
        'LOTID_txt
        '
        Me.LOTID_txt.Enabled = False
        Me.LOTID_txt.Location = New System.Drawing.Point(903, 85)
        Me.LOTID_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LOTID_txt.Name = "LOTID_txt"
        Me.LOTID_txt.Size = New System.Drawing.Size(117, 22)
        Me.LOTID_txt.TabIndex = 73
        Me.LOTID_txt.TabStop = False
        Me.LOTID_txt.Tag = "PRODUCTIONLOT_ID"
        '
        'CodeLot_txt
        '
        Me.CodeLot_txt.Enabled = False
        Me.CodeLot_txt.Location = New System.Drawing.Point(708, 85)
        Me.CodeLot_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CodeLot_txt.Name = "CodeLot_txt"
        Me.CodeLot_txt.Size = New System.Drawing.Size(189, 22)
        Me.CodeLot_txt.TabIndex = 72
        Me.CodeLot_txt.TabStop = False
        '
        'SelectLot_btn
        '
        Me.SelectLot_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectLot_btn.Image = CType(resources.GetObject("SelectLot_btn.Image"), System.Drawing.Image)
        Me.SelectLot_btn.Location = New System.Drawing.Point(1027, 82)
        Me.SelectLot_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SelectLot_btn.Name = "SelectLot_btn"
        Me.SelectLot_btn.Size = New System.Drawing.Size(35, 30)
        Me.SelectLot_btn.TabIndex = 71
        Me.SelectLot_btn.TabStop = False
        '
        'SelectProd_btn
        '
        Me.SelectProd_btn.Location = New System.Drawing.Point(524, 79)
        Me.SelectProd_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SelectProd_btn.Name = "SelectProd_btn"
        Me.SelectProd_btn.Size = New System.Drawing.Size(88, 28)
        Me.SelectProd_btn.TabIndex = 70
        Me.SelectProd_btn.TabStop = False
        Me.SelectProd_btn.Text = "..."
        Me.SelectProd_btn.UseVisualStyleBackColor = True
        '
        'produt_id_txt
        '
        Me.produt_id_txt.Location = New System.Drawing.Point(439, 80)
        Me.produt_id_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.produt_id_txt.Name = "produt_id_txt"
        Me.produt_id_txt.Size = New System.Drawing.Size(78, 23)
        Me.produt_id_txt.TabIndex = 69
        Me.produt_id_txt.TabStop = False
        Me.produt_id_txt.Tag = "PRODUCTIONPROD_ID"
        Me.produt_id_txt.Visible = False
        '
        'produit_txt
        '
        Me.produit_txt.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.produit_txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.produit_txt.Location = New System.Drawing.Point(133, 79)
        Me.produit_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.produit_txt.Multiline = True
        Me.produit_txt.Name = "produit_txt"
        Me.produit_txt.Size = New System.Drawing.Size(298, 26)
        Me.produit_txt.TabIndex = 68
        Me.produit_txt.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(18, 85)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 16)
        Me.Label8.TabIndex = 67
        Me.Label8.Text = "Produit:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(653, 89)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 16)
        Me.Label10.TabIndex = 66
        Me.Label10.Text = "Lot N°:"
        '
        'TTCCheckBox
        '
        Me.TTCCheckBox.AutoSize = True
        Me.TTCCheckBox.Location = New System.Drawing.Point(962, 10)
        Me.TTCCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TTCCheckBox.Name = "TTCCheckBox"
        Me.TTCCheckBox.Size = New System.Drawing.Size(78, 20)
        Me.TTCCheckBox.TabIndex = 42
        Me.TTCCheckBox.Text = "Prix TTC"
        Me.TTCCheckBox.UseVisualStyleBackColor = True
        Me.TTCCheckBox.Visible = False
        '
        'ValiderCheckBox
        '
        Me.ValiderCheckBox.AutoSize = True
        Me.ValiderCheckBox.Enabled = False
        Me.ValiderCheckBox.Location = New System.Drawing.Point(990, 48)
        Me.ValiderCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ValiderCheckBox.Name = "ValiderCheckBox"
        Me.ValiderCheckBox.Size = New System.Drawing.Size(18, 17)
        Me.ValiderCheckBox.TabIndex = 40
        Me.ValiderCheckBox.Tag = "Valider"
        Me.ValiderCheckBox.UseVisualStyleBackColor = True
        '
        'AssocieTextBoxX
        '
        '
        '
        '
        Me.AssocieTextBoxX.Border.Class = "TextBoxBorder"
        Me.AssocieTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AssocieTextBoxX.ButtonCustom.Tooltip = ""
        Me.AssocieTextBoxX.ButtonCustom2.Tooltip = ""
        Me.AssocieTextBoxX.Location = New System.Drawing.Point(736, 10)
        Me.AssocieTextBoxX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.AssocieTextBoxX.Name = "AssocieTextBoxX"
        Me.AssocieTextBoxX.PreventEnterBeep = True
        Me.AssocieTextBoxX.ReadOnly = True
        Me.AssocieTextBoxX.Size = New System.Drawing.Size(194, 23)
        Me.AssocieTextBoxX.TabIndex = 33
        Me.AssocieTextBoxX.Tag = "associe"
        '
        'Net_payerDoubleInput
        '
        Me.Net_payerDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.Net_payerDoubleInput.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Net_payerDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Net_payerDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Net_payerDoubleInput.BackgroundStyle.PaddingRight = 5
        Me.Net_payerDoubleInput.ButtonCalculator.Tooltip = ""
        Me.Net_payerDoubleInput.ButtonClear.Tooltip = ""
        Me.Net_payerDoubleInput.ButtonCustom.Tooltip = ""
        Me.Net_payerDoubleInput.ButtonCustom2.Tooltip = ""
        Me.Net_payerDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Net_payerDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Net_payerDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Net_payerDoubleInput.FocusHighlightColor = System.Drawing.Color.White
        Me.Net_payerDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Net_payerDoubleInput.ForeColor = System.Drawing.Color.Red
        Me.Net_payerDoubleInput.Increment = 1.0R
        Me.Net_payerDoubleInput.IsInputReadOnly = True
        Me.Net_payerDoubleInput.Location = New System.Drawing.Point(1170, 10)
        Me.Net_payerDoubleInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Net_payerDoubleInput.Name = "Net_payerDoubleInput"
        Me.Net_payerDoubleInput.Size = New System.Drawing.Size(254, 30)
        Me.Net_payerDoubleInput.TabIndex = 7
        Me.Net_payerDoubleInput.Tag = "Net_payer"
        '
        'SelectClient_btn
        '
        Me.SelectClient_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectClient_btn.Image = CType(resources.GetObject("SelectClient_btn.Image"), System.Drawing.Image)
        Me.SelectClient_btn.Location = New System.Drawing.Point(470, 42)
        Me.SelectClient_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SelectClient_btn.Name = "SelectClient_btn"
        Me.SelectClient_btn.Size = New System.Drawing.Size(35, 30)
        Me.SelectClient_btn.TabIndex = 39
        '
        'nom_client_txt
        '
        '
        '
        '
        Me.nom_client_txt.Border.Class = "TextBoxBorder"
        Me.nom_client_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nom_client_txt.ButtonCustom.Tooltip = ""
        Me.nom_client_txt.ButtonCustom2.Tooltip = ""
        Me.nom_client_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_client_txt.Location = New System.Drawing.Point(135, 42)
        Me.nom_client_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.nom_client_txt.Name = "nom_client_txt"
        Me.nom_client_txt.PreventEnterBeep = True
        Me.nom_client_txt.ReadOnly = True
        Me.nom_client_txt.Size = New System.Drawing.Size(328, 29)
        Me.nom_client_txt.TabIndex = 7
        Me.nom_client_txt.Tag = "tiers"
        '
        'Type_effetLabel1
        '
        Me.Type_effetLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Type_effetLabel1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Type_effetLabel1.ForeColor = System.Drawing.Color.Black
        Me.Type_effetLabel1.Location = New System.Drawing.Point(4, 9)
        Me.Type_effetLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Type_effetLabel1.Name = "Type_effetLabel1"
        Me.Type_effetLabel1.Size = New System.Drawing.Size(230, 30)
        Me.Type_effetLabel1.TabIndex = 1
        Me.Type_effetLabel1.Tag = "Type_effet"
        Me.Type_effetLabel1.Text = "Bon de retour fournisseur"
        Me.Type_effetLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Date_effetDateTimePicker
        '
        Me.Date_effetDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Date_effetDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Date_effetDateTimePicker.Location = New System.Drawing.Point(520, 12)
        Me.Date_effetDateTimePicker.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Date_effetDateTimePicker.Name = "Date_effetDateTimePicker"
        Me.Date_effetDateTimePicker.Size = New System.Drawing.Size(143, 24)
        Me.Date_effetDateTimePicker.TabIndex = 3
        Me.Date_effetDateTimePicker.Tag = "Date_effet"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(506, 49)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Code Tiers:"
        '
        'Id_clientTextBox
        '
        Me.Id_clientTextBox.Location = New System.Drawing.Point(584, 44)
        Me.Id_clientTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Id_clientTextBox.Name = "Id_clientTextBox"
        Me.Id_clientTextBox.ReadOnly = True
        Me.Id_clientTextBox.Size = New System.Drawing.Size(116, 23)
        Me.Id_clientTextBox.TabIndex = 3
        Me.Id_clientTextBox.Tag = "id_tiers"
        '
        'Num_venteTextBox
        '
        Me.Num_venteTextBox.BackColor = System.Drawing.Color.Black
        Me.Num_venteTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num_venteTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_venteTextBox.ForeColor = System.Drawing.Color.Lime
        Me.Num_venteTextBox.Location = New System.Drawing.Point(236, 11)
        Me.Num_venteTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Num_venteTextBox.Name = "Num_venteTextBox"
        Me.Num_venteTextBox.ReadOnly = True
        Me.Num_venteTextBox.Size = New System.Drawing.Size(227, 24)
        Me.Num_venteTextBox.TabIndex = 10
        Me.Num_venteTextBox.Tag = "Num_effet"
        Me.Num_venteTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ancien_soldeDoubleInput
        '
        Me.Ancien_soldeDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.Ancien_soldeDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Ancien_soldeDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Ancien_soldeDoubleInput.ButtonCalculator.Tooltip = ""
        Me.Ancien_soldeDoubleInput.ButtonClear.Tooltip = ""
        Me.Ancien_soldeDoubleInput.ButtonCustom.Tooltip = ""
        Me.Ancien_soldeDoubleInput.ButtonCustom2.Tooltip = ""
        Me.Ancien_soldeDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Ancien_soldeDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Ancien_soldeDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Ancien_soldeDoubleInput.Increment = 1.0R
        Me.Ancien_soldeDoubleInput.IsInputReadOnly = True
        Me.Ancien_soldeDoubleInput.Location = New System.Drawing.Point(803, 42)
        Me.Ancien_soldeDoubleInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Ancien_soldeDoubleInput.Name = "Ancien_soldeDoubleInput"
        Me.Ancien_soldeDoubleInput.Size = New System.Drawing.Size(127, 23)
        Me.Ancien_soldeDoubleInput.TabIndex = 15
        Me.Ancien_soldeDoubleInput.Tag = "Ancien_Solde"
        '
        'Tiers_lbl
        '
        Me.Tiers_lbl.AutoSize = True
        Me.Tiers_lbl.BackColor = System.Drawing.Color.Transparent
        Me.Tiers_lbl.Location = New System.Drawing.Point(7, 49)
        Me.Tiers_lbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Tiers_lbl.Name = "Tiers_lbl"
        Me.Tiers_lbl.Size = New System.Drawing.Size(133, 16)
        Me.Tiers_lbl.TabIndex = 6
        Me.Tiers_lbl.Text = "Nom (Raison sociale):"
        '
        'Net_payerDoubleInput1
        '
        Me.Net_payerDoubleInput1.AllowEmptyState = False
        '
        '
        '
        Me.Net_payerDoubleInput1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Net_payerDoubleInput1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Net_payerDoubleInput1.ButtonCalculator.Tooltip = ""
        Me.Net_payerDoubleInput1.ButtonClear.Tooltip = ""
        Me.Net_payerDoubleInput1.ButtonCustom.Tooltip = ""
        Me.Net_payerDoubleInput1.ButtonCustom2.Tooltip = ""
        Me.Net_payerDoubleInput1.ButtonDropDown.Tooltip = ""
        Me.Net_payerDoubleInput1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Net_payerDoubleInput1.ButtonFreeText.Tooltip = ""
        Me.Net_payerDoubleInput1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Net_payerDoubleInput1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Net_payerDoubleInput1.Increment = 1.0R
        Me.Net_payerDoubleInput1.IsInputReadOnly = True
        Me.Net_payerDoubleInput1.Location = New System.Drawing.Point(450, 126)
        Me.Net_payerDoubleInput1.Name = "Net_payerDoubleInput1"
        Me.Net_payerDoubleInput1.Size = New System.Drawing.Size(355, 37)
        Me.Net_payerDoubleInput1.TabIndex = 5
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TabControl1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(6, 371)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(0, 12, 0, 0)
        Me.Panel2.Size = New System.Drawing.Size(1264, 366)
        Me.Panel2.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Consommations)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 12)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1264, 354)
        Me.TabControl1.TabIndex = 0
        '
        'Consommations
        '
        Me.Consommations.Controls.Add(Me.Consommations_Grid)
        Me.Consommations.Location = New System.Drawing.Point(4, 25)
        Me.Consommations.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Consommations.Name = "Consommations"
        Me.Consommations.Size = New System.Drawing.Size(1256, 325)
        Me.Consommations.TabIndex = 8
        Me.Consommations.Text = "Consommations"
        Me.Consommations.UseVisualStyleBackColor = True
        '
        'Consommations_Grid
        '
        Me.Consommations_Grid.AllowUserToAddRows = False
        Me.Consommations_Grid.AllowUserToDeleteRows = False
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Consommations_Grid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle21
        Me.Consommations_Grid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Consommations_Grid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.Consommations_Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Consommations_Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numero, Me.LIGNE_ID, Me.LIGNE_INDEX, Me.IDArticleConsommation, Me.Referenceconsommation, Me.designationConsommation, Me.QteConsommation, Me.PMPConsommation, Me.TotalConsommation})
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Consommations_Grid.DefaultCellStyle = DataGridViewCellStyle23
        Me.Consommations_Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Consommations_Grid.EnableHeadersVisualStyles = False
        Me.Consommations_Grid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.Consommations_Grid.Location = New System.Drawing.Point(0, 0)
        Me.Consommations_Grid.Margin = New System.Windows.Forms.Padding(4, 4, 4, 12)
        Me.Consommations_Grid.MultiSelect = False
        Me.Consommations_Grid.Name = "Consommations_Grid"
        Me.Consommations_Grid.ReadOnly = True
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Consommations_Grid.RowHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.Consommations_Grid.RowHeadersWidth = 10
        Me.Consommations_Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Consommations_Grid.Size = New System.Drawing.Size(1256, 325)
        Me.Consommations_Grid.TabIndex = 5
        '
        'numero
        '
        Me.numero.HeaderText = "N°"
        Me.numero.MinimumWidth = 50
        Me.numero.Name = "numero"
        Me.numero.ReadOnly = True
        Me.numero.Width = 50
        '
        'LIGNE_ID
        '
        Me.LIGNE_ID.HeaderText = "LIGNE_ID"
        Me.LIGNE_ID.MinimumWidth = 6
        Me.LIGNE_ID.Name = "LIGNE_ID"
        Me.LIGNE_ID.ReadOnly = True
        Me.LIGNE_ID.Width = 125
        '
        'LIGNE_INDEX
        '
        Me.LIGNE_INDEX.HeaderText = "LIGNE_INDEX"
        Me.LIGNE_INDEX.MinimumWidth = 6
        Me.LIGNE_INDEX.Name = "LIGNE_INDEX"
        Me.LIGNE_INDEX.ReadOnly = True
        Me.LIGNE_INDEX.Width = 125
        '
        'IDArticleConsommation
        '
        Me.IDArticleConsommation.HeaderText = "ID"
        Me.IDArticleConsommation.MinimumWidth = 6
        Me.IDArticleConsommation.Name = "IDArticleConsommation"
        Me.IDArticleConsommation.ReadOnly = True
        Me.IDArticleConsommation.Width = 50
        '
        'Referenceconsommation
        '
        Me.Referenceconsommation.HeaderText = "Référence"
        Me.Referenceconsommation.MinimumWidth = 6
        Me.Referenceconsommation.Name = "referenceConsommation"
        Me.Referenceconsommation.ReadOnly = True
        Me.Referenceconsommation.Width = 125
        '
        'designationConsommation
        '
        Me.designationConsommation.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.designationConsommation.HeaderText = "Désignation"
        Me.designationConsommation.MinimumWidth = 200
        Me.designationConsommation.Name = "designationConsommation"
        Me.designationConsommation.ReadOnly = True
        '
        'QteConsommation
        '
        Me.QteConsommation.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.QteConsommation.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.QteConsommation.ButtonClear.Tooltip = ""
        Me.QteConsommation.ButtonCustom.Tooltip = ""
        Me.QteConsommation.ButtonCustom2.Tooltip = ""
        Me.QteConsommation.ButtonDropDown.Tooltip = ""
        Me.QteConsommation.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N2"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.QteConsommation.DefaultCellStyle = DataGridViewCellStyle25
        Me.QteConsommation.DisplayFormat = "N2"
        Me.QteConsommation.HeaderText = "Qte"
        Me.QteConsommation.Increment = 1.0R
        Me.QteConsommation.MinimumWidth = 6
        Me.QteConsommation.Name = "QteConsommation"
        Me.QteConsommation.ReadOnly = True
        Me.QteConsommation.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QteConsommation.Width = 125
        '
        'PMPConsommation
        '
        Me.PMPConsommation.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.PMPConsommation.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PMPConsommation.ButtonClear.Tooltip = ""
        Me.PMPConsommation.ButtonCustom.Tooltip = ""
        Me.PMPConsommation.ButtonCustom2.Tooltip = ""
        Me.PMPConsommation.ButtonDropDown.Tooltip = ""
        Me.PMPConsommation.ButtonFreeText.Tooltip = ""
        Me.PMPConsommation.HeaderText = "PMP"
        Me.PMPConsommation.Increment = 1.0R
        Me.PMPConsommation.MinimumWidth = 6
        Me.PMPConsommation.Name = "PMPConsommation"
        Me.PMPConsommation.ReadOnly = True
        Me.PMPConsommation.Visible = False
        Me.PMPConsommation.Width = 125
        '
        'TotalConsommation
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N"
        Me.TotalConsommation.DefaultCellStyle = DataGridViewCellStyle26
        Me.TotalConsommation.HeaderText = "Total"
        Me.TotalConsommation.MinimumWidth = 150
        Me.TotalConsommation.Name = "TotalConsommation"
        Me.TotalConsommation.ReadOnly = True
        Me.TotalConsommation.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TotalConsommation.Width = 150
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Net_lettresLabel)
        Me.TabPage1.Controls.Add(Me.Net_lettresLabel1)
        Me.TabPage1.Controls.Add(BeneficeLabel)
        Me.TabPage1.Controls.Add(Me.BeneficeDoubleInput)
        Me.TabPage1.Controls.Add(IdLabel)
        Me.TabPage1.Controls.Add(Me.IdTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Size = New System.Drawing.Size(1257, 324)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Détails"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Date_echeance_dte)
        Me.GroupBox2.Controls.Add(Label4)
        Me.GroupBox2.Controls.Add(Me.ModePaiement_txt)
        Me.GroupBox2.Controls.Add(Me.SelectModePaiement_btn)
        Me.GroupBox2.Controls.Add(Montant_htLabel)
        Me.GroupBox2.Controls.Add(ModeLabel)
        Me.GroupBox2.Controls.Add(TimbreLabel)
        Me.GroupBox2.Controls.Add(TVALabel)
        Me.GroupBox2.Controls.Add(Ris_chiffreLabel)
        Me.GroupBox2.Controls.Add(Me.Montant_htDoubleInput)
        Me.GroupBox2.Controls.Add(Me.TimbreDoubleInput)
        Me.GroupBox2.Controls.Add(Ris_pourcentageLabel)
        Me.GroupBox2.Controls.Add(Me.TVADoubleInput)
        Me.GroupBox2.Controls.Add(Me.Ris_pourcentageDoubleInput)
        Me.GroupBox2.Controls.Add(Me.Ris_chiffreDoubleInput)
        Me.GroupBox2.Controls.Add(Me.Num_chequeTextBoxX)
        Me.GroupBox2.Controls.Add(Num_chequeLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(499, 185)
        Me.GroupBox2.TabIndex = 33
        Me.GroupBox2.TabStop = False
        '
        'Date_echeance_dte
        '
        '
        '
        '
        Me.Date_echeance_dte.EditValue = Nothing
        Me.Date_echeance_dte.Location = New System.Drawing.Point(371, 25)
        Me.Date_echeance_dte.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Date_echeance_dte.Name = "Date_echeance_dte"
        Me.Date_echeance_dte.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Date_echeance_dte.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Date_echeance_dte.Size = New System.Drawing.Size(117, 22)
        Me.Date_echeance_dte.TabIndex = 34
        Me.Date_echeance_dte.Tag = "DATE_ECHEANCE"
        '
        'ModePaiement_txt
        '
        Me.ModePaiement_txt.Enabled = False
        Me.ModePaiement_txt.Location = New System.Drawing.Point(92, 25)
        Me.ModePaiement_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ModePaiement_txt.Name = "ModePaiement_txt"
        Me.ModePaiement_txt.Size = New System.Drawing.Size(149, 22)
        Me.ModePaiement_txt.TabIndex = 31
        Me.ModePaiement_txt.Tag = "Mode"
        '
        'SelectModePaiement_btn
        '
        Me.SelectModePaiement_btn.Image = CType(resources.GetObject("SelectModePaiement_btn.Image"), System.Drawing.Image)
        Me.SelectModePaiement_btn.Location = New System.Drawing.Point(243, 23)
        Me.SelectModePaiement_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SelectModePaiement_btn.Name = "SelectModePaiement_btn"
        Me.SelectModePaiement_btn.Size = New System.Drawing.Size(26, 26)
        Me.SelectModePaiement_btn.TabIndex = 32
        '
        'Montant_htDoubleInput
        '
        Me.Montant_htDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.Montant_htDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Montant_htDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Montant_htDoubleInput.ButtonCalculator.Tooltip = ""
        Me.Montant_htDoubleInput.ButtonClear.Tooltip = ""
        Me.Montant_htDoubleInput.ButtonCustom.Tooltip = ""
        Me.Montant_htDoubleInput.ButtonCustom2.Tooltip = ""
        Me.Montant_htDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Montant_htDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Montant_htDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Montant_htDoubleInput.Increment = 1.0R
        Me.Montant_htDoubleInput.IsInputReadOnly = True
        Me.Montant_htDoubleInput.Location = New System.Drawing.Point(92, 54)
        Me.Montant_htDoubleInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Montant_htDoubleInput.Name = "Montant_htDoubleInput"
        Me.Montant_htDoubleInput.Size = New System.Drawing.Size(149, 23)
        Me.Montant_htDoubleInput.TabIndex = 5
        Me.Montant_htDoubleInput.Tag = "Montant_ht"
        '
        'TimbreDoubleInput
        '
        Me.TimbreDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.TimbreDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TimbreDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TimbreDoubleInput.ButtonCalculator.Tooltip = ""
        Me.TimbreDoubleInput.ButtonClear.Tooltip = ""
        Me.TimbreDoubleInput.ButtonCustom.Tooltip = ""
        Me.TimbreDoubleInput.ButtonCustom2.Tooltip = ""
        Me.TimbreDoubleInput.ButtonDropDown.Tooltip = ""
        Me.TimbreDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TimbreDoubleInput.ButtonFreeText.Tooltip = ""
        Me.TimbreDoubleInput.Increment = 1.0R
        Me.TimbreDoubleInput.IsInputReadOnly = True
        Me.TimbreDoubleInput.Location = New System.Drawing.Point(92, 114)
        Me.TimbreDoubleInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TimbreDoubleInput.Name = "TimbreDoubleInput"
        Me.TimbreDoubleInput.Size = New System.Drawing.Size(149, 23)
        Me.TimbreDoubleInput.TabIndex = 17
        '
        'TVADoubleInput
        '
        Me.TVADoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.TVADoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TVADoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TVADoubleInput.ButtonCalculator.Tooltip = ""
        Me.TVADoubleInput.ButtonClear.Tooltip = ""
        Me.TVADoubleInput.ButtonCustom.Tooltip = ""
        Me.TVADoubleInput.ButtonCustom2.Tooltip = ""
        Me.TVADoubleInput.ButtonDropDown.Tooltip = ""
        Me.TVADoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TVADoubleInput.ButtonFreeText.Tooltip = ""
        Me.TVADoubleInput.Increment = 1.0R
        Me.TVADoubleInput.IsInputReadOnly = True
        Me.TVADoubleInput.Location = New System.Drawing.Point(92, 86)
        Me.TVADoubleInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TVADoubleInput.Name = "TVADoubleInput"
        Me.TVADoubleInput.Size = New System.Drawing.Size(149, 23)
        Me.TVADoubleInput.TabIndex = 19
        Me.TVADoubleInput.Tag = "tva"
        '
        'Ris_pourcentageDoubleInput
        '
        Me.Ris_pourcentageDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.Ris_pourcentageDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Ris_pourcentageDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Ris_pourcentageDoubleInput.ButtonCalculator.Tooltip = ""
        Me.Ris_pourcentageDoubleInput.ButtonClear.Tooltip = ""
        Me.Ris_pourcentageDoubleInput.ButtonCustom.Tooltip = ""
        Me.Ris_pourcentageDoubleInput.ButtonCustom2.Tooltip = ""
        Me.Ris_pourcentageDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Ris_pourcentageDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Ris_pourcentageDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Ris_pourcentageDoubleInput.Enabled = False
        Me.Ris_pourcentageDoubleInput.Increment = 1.0R
        Me.Ris_pourcentageDoubleInput.Location = New System.Drawing.Point(419, 87)
        Me.Ris_pourcentageDoubleInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Ris_pourcentageDoubleInput.Name = "Ris_pourcentageDoubleInput"
        Me.Ris_pourcentageDoubleInput.Size = New System.Drawing.Size(69, 23)
        Me.Ris_pourcentageDoubleInput.TabIndex = 21
        Me.Ris_pourcentageDoubleInput.Tag = "Ris_pourcentage"
        Me.Ris_pourcentageDoubleInput.Visible = False
        '
        'Ris_chiffreDoubleInput
        '
        Me.Ris_chiffreDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.Ris_chiffreDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Ris_chiffreDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Ris_chiffreDoubleInput.ButtonCalculator.Tooltip = ""
        Me.Ris_chiffreDoubleInput.ButtonClear.Tooltip = ""
        Me.Ris_chiffreDoubleInput.ButtonCustom.Tooltip = ""
        Me.Ris_chiffreDoubleInput.ButtonCustom2.Tooltip = ""
        Me.Ris_chiffreDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Ris_chiffreDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Ris_chiffreDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Ris_chiffreDoubleInput.Enabled = False
        Me.Ris_chiffreDoubleInput.Increment = 1.0R
        Me.Ris_chiffreDoubleInput.Location = New System.Drawing.Point(338, 54)
        Me.Ris_chiffreDoubleInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Ris_chiffreDoubleInput.Name = "Ris_chiffreDoubleInput"
        Me.Ris_chiffreDoubleInput.Size = New System.Drawing.Size(149, 23)
        Me.Ris_chiffreDoubleInput.TabIndex = 23
        Me.Ris_chiffreDoubleInput.Tag = "Ris_chiffre"
        '
        'Num_chequeTextBoxX
        '
        '
        '
        '
        Me.Num_chequeTextBoxX.Border.Class = "TextBoxBorder"
        Me.Num_chequeTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Num_chequeTextBoxX.ButtonCustom.Tooltip = ""
        Me.Num_chequeTextBoxX.ButtonCustom2.Tooltip = ""
        Me.Num_chequeTextBoxX.Enabled = False
        Me.Num_chequeTextBoxX.Location = New System.Drawing.Point(92, 146)
        Me.Num_chequeTextBoxX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Num_chequeTextBoxX.Name = "Num_chequeTextBoxX"
        Me.Num_chequeTextBoxX.PreventEnterBeep = True
        Me.Num_chequeTextBoxX.Size = New System.Drawing.Size(149, 23)
        Me.Num_chequeTextBoxX.TabIndex = 25
        Me.Num_chequeTextBoxX.Tag = "Num_cheque"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.AjouterReg_btn)
        Me.GroupBox1.Controls.Add(Me.ButtonX4)
        Me.GroupBox1.Controls.Add(ResteLabel)
        Me.GroupBox1.Controls.Add(Me.ResteDoubleInput)
        Me.GroupBox1.Controls.Add(PayementLabel)
        Me.GroupBox1.Controls.Add(Me.PayementDoubleInput)
        Me.GroupBox1.Location = New System.Drawing.Point(512, 7)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(338, 185)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Reglement"
        '
        'AjouterReg_btn
        '
        Me.AjouterReg_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AjouterReg_btn.Image = CType(resources.GetObject("AjouterReg_btn.Image"), System.Drawing.Image)
        Me.AjouterReg_btn.Location = New System.Drawing.Point(212, 22)
        Me.AjouterReg_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.AjouterReg_btn.Name = "AjouterReg_btn"
        Me.AjouterReg_btn.Size = New System.Drawing.Size(104, 90)
        Me.AjouterReg_btn.TabIndex = 14
        Me.AjouterReg_btn.Text = "Ctrl+V"
        Me.AjouterReg_btn.ToolTip = "Ajouter un règlement"
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX4.Image = CType(resources.GetObject("ButtonX4.Image"), System.Drawing.Image)
        Me.ButtonX4.Location = New System.Drawing.Point(80, 134)
        Me.ButtonX4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(104, 31)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX4.TabIndex = 14
        Me.ButtonX4.Visible = False
        '
        'ResteDoubleInput
        '
        Me.ResteDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.ResteDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.ResteDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ResteDoubleInput.ButtonCalculator.Tooltip = ""
        Me.ResteDoubleInput.ButtonClear.Tooltip = ""
        Me.ResteDoubleInput.ButtonCustom.Tooltip = ""
        Me.ResteDoubleInput.ButtonCustom2.Tooltip = ""
        Me.ResteDoubleInput.ButtonDropDown.Tooltip = ""
        Me.ResteDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ResteDoubleInput.ButtonFreeText.Tooltip = ""
        Me.ResteDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResteDoubleInput.Increment = 1.0R
        Me.ResteDoubleInput.IsInputReadOnly = True
        Me.ResteDoubleInput.Location = New System.Drawing.Point(8, 89)
        Me.ResteDoubleInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ResteDoubleInput.Name = "ResteDoubleInput"
        Me.ResteDoubleInput.Size = New System.Drawing.Size(184, 23)
        Me.ResteDoubleInput.TabIndex = 13
        Me.ResteDoubleInput.Tag = "Reste"
        '
        'PayementDoubleInput
        '
        Me.PayementDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.PayementDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.PayementDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PayementDoubleInput.ButtonCalculator.Tooltip = ""
        Me.PayementDoubleInput.ButtonClear.Tooltip = ""
        Me.PayementDoubleInput.ButtonCustom.Tooltip = ""
        Me.PayementDoubleInput.ButtonCustom2.Tooltip = ""
        Me.PayementDoubleInput.ButtonDropDown.Tooltip = ""
        Me.PayementDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PayementDoubleInput.ButtonFreeText.Tooltip = ""
        Me.PayementDoubleInput.Increment = 1.0R
        Me.PayementDoubleInput.IsInputReadOnly = True
        Me.PayementDoubleInput.Location = New System.Drawing.Point(8, 42)
        Me.PayementDoubleInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PayementDoubleInput.Name = "PayementDoubleInput"
        Me.PayementDoubleInput.Size = New System.Drawing.Size(184, 23)
        Me.PayementDoubleInput.TabIndex = 11
        Me.PayementDoubleInput.Tag = "Payement"
        '
        'Net_lettresLabel1
        '
        Me.Net_lettresLabel1.BackColor = System.Drawing.Color.White
        Me.Net_lettresLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Net_lettresLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Net_lettresLabel1.Location = New System.Drawing.Point(958, 95)
        Me.Net_lettresLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Net_lettresLabel1.Name = "Net_lettresLabel1"
        Me.Net_lettresLabel1.Size = New System.Drawing.Size(124, 65)
        Me.Net_lettresLabel1.TabIndex = 29
        Me.Net_lettresLabel1.Tag = "Net_lettres"
        Me.Net_lettresLabel1.Text = "Zero dinar"
        Me.Net_lettresLabel1.Visible = False
        '
        'BeneficeDoubleInput
        '
        '
        '
        '
        Me.BeneficeDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BeneficeDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BeneficeDoubleInput.ButtonCalculator.Tooltip = ""
        Me.BeneficeDoubleInput.ButtonClear.Tooltip = ""
        Me.BeneficeDoubleInput.ButtonCustom.Tooltip = ""
        Me.BeneficeDoubleInput.ButtonCustom2.Tooltip = ""
        Me.BeneficeDoubleInput.ButtonDropDown.Tooltip = ""
        Me.BeneficeDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.BeneficeDoubleInput.ButtonFreeText.Tooltip = ""
        Me.BeneficeDoubleInput.Increment = 1.0R
        Me.BeneficeDoubleInput.Location = New System.Drawing.Point(985, 177)
        Me.BeneficeDoubleInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BeneficeDoubleInput.Name = "BeneficeDoubleInput"
        Me.BeneficeDoubleInput.ShowUpDown = True
        Me.BeneficeDoubleInput.Size = New System.Drawing.Size(93, 23)
        Me.BeneficeDoubleInput.TabIndex = 27
        Me.BeneficeDoubleInput.Tag = "marge"
        Me.BeneficeDoubleInput.UseWaitCursor = True
        Me.BeneficeDoubleInput.Visible = False
        '
        'IdTextBox
        '
        Me.IdTextBox.Location = New System.Drawing.Point(861, 18)
        Me.IdTextBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.Size = New System.Drawing.Size(116, 23)
        Me.IdTextBox.TabIndex = 26
        Me.IdTextBox.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.ButtonX2)
        Me.TabPage3.Controls.Add(Me.DeleteReg_btn)
        Me.TabPage3.Controls.Add(Me.ReglementDataGridViewX)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage3.Size = New System.Drawing.Size(1257, 324)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Règlements"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.Image = My.Resources.Resources.convert_16x16
        Me.ButtonX2.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonX2.Location = New System.Drawing.Point(645, 57)
        Me.ButtonX2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(156, 33)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.ButtonX2.TabIndex = 40
        Me.ButtonX2.Text = "Actualiser"
        Me.ButtonX2.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'DeleteReg_btn
        '
        Me.DeleteReg_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DeleteReg_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.DeleteReg_btn.Location = New System.Drawing.Point(645, 21)
        Me.DeleteReg_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DeleteReg_btn.Name = "DeleteReg_btn"
        Me.DeleteReg_btn.Size = New System.Drawing.Size(156, 33)
        Me.DeleteReg_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.DeleteReg_btn.TabIndex = 40
        Me.DeleteReg_btn.Text = "Supp. Règlement"
        Me.DeleteReg_btn.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'ReglementDataGridViewX
        '
        Me.ReglementDataGridViewX.AllowUserToAddRows = False
        Me.ReglementDataGridViewX.AllowUserToDeleteRows = False
        Me.ReglementDataGridViewX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ReglementDataGridViewX.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.ReglementDataGridViewX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ReglementDataGridViewX.DefaultCellStyle = DataGridViewCellStyle28
        Me.ReglementDataGridViewX.EnableHeadersVisualStyles = False
        Me.ReglementDataGridViewX.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.ReglementDataGridViewX.Location = New System.Drawing.Point(14, 21)
        Me.ReglementDataGridViewX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ReglementDataGridViewX.MultiSelect = False
        Me.ReglementDataGridViewX.Name = "ReglementDataGridViewX"
        Me.ReglementDataGridViewX.ReadOnly = True
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ReglementDataGridViewX.RowHeadersDefaultCellStyle = DataGridViewCellStyle29
        Me.ReglementDataGridViewX.RowHeadersWidth = 10
        Me.ReglementDataGridViewX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ReglementDataGridViewX.Size = New System.Drawing.Size(598, 185)
        Me.ReglementDataGridViewX.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TabPage2.Controls.Add(ObservationLabel)
        Me.TabPage2.Controls.Add(Me.ObservationTextBoxX)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage2.Size = New System.Drawing.Size(1257, 324)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Observation"
        '
        'ObservationTextBoxX
        '
        '
        '
        '
        Me.ObservationTextBoxX.Border.Class = "TextBoxBorder"
        Me.ObservationTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ObservationTextBoxX.ButtonCustom.Tooltip = ""
        Me.ObservationTextBoxX.ButtonCustom2.Tooltip = ""
        Me.ObservationTextBoxX.Location = New System.Drawing.Point(93, 20)
        Me.ObservationTextBoxX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ObservationTextBoxX.Multiline = True
        Me.ObservationTextBoxX.Name = "ObservationTextBoxX"
        Me.ObservationTextBoxX.PreventEnterBeep = True
        Me.ObservationTextBoxX.Size = New System.Drawing.Size(506, 185)
        Me.ObservationTextBoxX.TabIndex = 1
        Me.ObservationTextBoxX.Tag = "Observation"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.numero_conteneur_txt)
        Me.TabPage8.Controls.Add(Label1)
        Me.TabPage8.Controls.Add(Me.numero_sceau_txt)
        Me.TabPage8.Controls.Add(Label5)
        Me.TabPage8.Controls.Add(Label6)
        Me.TabPage8.Controls.Add(Me.nombre_conteneur_dbl)
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage8.Size = New System.Drawing.Size(1257, 324)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Port"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'numero_conteneur_txt
        '
        '
        '
        '
        Me.numero_conteneur_txt.Border.Class = "TextBoxBorder"
        Me.numero_conteneur_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.numero_conteneur_txt.ButtonCustom.Tooltip = ""
        Me.numero_conteneur_txt.ButtonCustom2.Tooltip = ""
        Me.numero_conteneur_txt.Location = New System.Drawing.Point(153, 59)
        Me.numero_conteneur_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.numero_conteneur_txt.Name = "numero_conteneur_txt"
        Me.numero_conteneur_txt.PreventEnterBeep = True
        Me.numero_conteneur_txt.Size = New System.Drawing.Size(264, 23)
        Me.numero_conteneur_txt.TabIndex = 55
        Me.numero_conteneur_txt.Tag = "numero_conteneur"
        '
        'numero_sceau_txt
        '
        '
        '
        '
        Me.numero_sceau_txt.Border.Class = "TextBoxBorder"
        Me.numero_sceau_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.numero_sceau_txt.ButtonCustom.Tooltip = ""
        Me.numero_sceau_txt.ButtonCustom2.Tooltip = ""
        Me.numero_sceau_txt.Location = New System.Drawing.Point(153, 92)
        Me.numero_sceau_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.numero_sceau_txt.Name = "numero_sceau_txt"
        Me.numero_sceau_txt.PreventEnterBeep = True
        Me.numero_sceau_txt.Size = New System.Drawing.Size(264, 23)
        Me.numero_sceau_txt.TabIndex = 53
        Me.numero_sceau_txt.Tag = "numero_sceau"
        '
        'nombre_conteneur_dbl
        '
        Me.nombre_conteneur_dbl.AllowEmptyState = False
        '
        '
        '
        Me.nombre_conteneur_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.nombre_conteneur_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nombre_conteneur_dbl.ButtonCalculator.Tooltip = ""
        Me.nombre_conteneur_dbl.ButtonClear.Tooltip = ""
        Me.nombre_conteneur_dbl.ButtonCustom.Tooltip = ""
        Me.nombre_conteneur_dbl.ButtonCustom2.Tooltip = ""
        Me.nombre_conteneur_dbl.ButtonDropDown.Tooltip = ""
        Me.nombre_conteneur_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.nombre_conteneur_dbl.ButtonFreeText.Tooltip = ""
        Me.nombre_conteneur_dbl.Location = New System.Drawing.Point(153, 26)
        Me.nombre_conteneur_dbl.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.nombre_conteneur_dbl.Name = "nombre_conteneur_dbl"
        Me.nombre_conteneur_dbl.Size = New System.Drawing.Size(111, 23)
        Me.nombre_conteneur_dbl.TabIndex = 51
        Me.nombre_conteneur_dbl.Tag = "nombre_conteneur"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.MatriculeTextBoxX)
        Me.TabPage6.Controls.Add(Me.Libelle_TypeTextBoxX)
        Me.TabPage6.Controls.Add(Libelle_TypeLabel)
        Me.TabPage6.Controls.Add(Me.LibelleTextBoxX)
        Me.TabPage6.Controls.Add(MatriculeLabel)
        Me.TabPage6.Controls.Add(LibelleLabel)
        Me.TabPage6.Controls.Add(Me.SerieTextBoxX)
        Me.TabPage6.Controls.Add(KilometrageLabel)
        Me.TabPage6.Controls.Add(SerieLabel)
        Me.TabPage6.Controls.Add(Me.KilometrageIntegerInput)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage6.Size = New System.Drawing.Size(1257, 324)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Véhicule"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'MatriculeTextBoxX
        '
        '
        '
        '
        Me.MatriculeTextBoxX.Border.Class = "TextBoxBorder"
        Me.MatriculeTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MatriculeTextBoxX.ButtonCustom.Tooltip = ""
        Me.MatriculeTextBoxX.ButtonCustom2.Tooltip = ""
        Me.MatriculeTextBoxX.Location = New System.Drawing.Point(108, 20)
        Me.MatriculeTextBoxX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MatriculeTextBoxX.Name = "MatriculeTextBoxX"
        Me.MatriculeTextBoxX.PreventEnterBeep = True
        Me.MatriculeTextBoxX.Size = New System.Drawing.Size(170, 23)
        Me.MatriculeTextBoxX.TabIndex = 41
        Me.MatriculeTextBoxX.Tag = "Matricule"
        '
        'Libelle_TypeTextBoxX
        '
        '
        '
        '
        Me.Libelle_TypeTextBoxX.Border.Class = "TextBoxBorder"
        Me.Libelle_TypeTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Libelle_TypeTextBoxX.ButtonCustom.Tooltip = ""
        Me.Libelle_TypeTextBoxX.ButtonCustom2.Tooltip = ""
        Me.Libelle_TypeTextBoxX.Location = New System.Drawing.Point(108, 84)
        Me.Libelle_TypeTextBoxX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Libelle_TypeTextBoxX.Name = "Libelle_TypeTextBoxX"
        Me.Libelle_TypeTextBoxX.PreventEnterBeep = True
        Me.Libelle_TypeTextBoxX.Size = New System.Drawing.Size(170, 23)
        Me.Libelle_TypeTextBoxX.TabIndex = 49
        Me.Libelle_TypeTextBoxX.Tag = "Type"
        '
        'LibelleTextBoxX
        '
        '
        '
        '
        Me.LibelleTextBoxX.Border.Class = "TextBoxBorder"
        Me.LibelleTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LibelleTextBoxX.ButtonCustom.Tooltip = ""
        Me.LibelleTextBoxX.ButtonCustom2.Tooltip = ""
        Me.LibelleTextBoxX.Location = New System.Drawing.Point(108, 52)
        Me.LibelleTextBoxX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LibelleTextBoxX.Name = "LibelleTextBoxX"
        Me.LibelleTextBoxX.PreventEnterBeep = True
        Me.LibelleTextBoxX.Size = New System.Drawing.Size(170, 23)
        Me.LibelleTextBoxX.TabIndex = 47
        Me.LibelleTextBoxX.Tag = "Marque"
        '
        'SerieTextBoxX
        '
        '
        '
        '
        Me.SerieTextBoxX.Border.Class = "TextBoxBorder"
        Me.SerieTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SerieTextBoxX.ButtonCustom.Tooltip = ""
        Me.SerieTextBoxX.ButtonCustom2.Tooltip = ""
        Me.SerieTextBoxX.Location = New System.Drawing.Point(108, 116)
        Me.SerieTextBoxX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SerieTextBoxX.Name = "SerieTextBoxX"
        Me.SerieTextBoxX.PreventEnterBeep = True
        Me.SerieTextBoxX.Size = New System.Drawing.Size(170, 23)
        Me.SerieTextBoxX.TabIndex = 45
        Me.SerieTextBoxX.Tag = "Serie"
        '
        'KilometrageIntegerInput
        '
        Me.KilometrageIntegerInput.AllowEmptyState = False
        '
        '
        '
        Me.KilometrageIntegerInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.KilometrageIntegerInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.KilometrageIntegerInput.ButtonCalculator.Tooltip = ""
        Me.KilometrageIntegerInput.ButtonClear.Tooltip = ""
        Me.KilometrageIntegerInput.ButtonCustom.Tooltip = ""
        Me.KilometrageIntegerInput.ButtonCustom2.Tooltip = ""
        Me.KilometrageIntegerInput.ButtonDropDown.Tooltip = ""
        Me.KilometrageIntegerInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.KilometrageIntegerInput.ButtonFreeText.Tooltip = ""
        Me.KilometrageIntegerInput.Location = New System.Drawing.Point(108, 148)
        Me.KilometrageIntegerInput.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.KilometrageIntegerInput.Name = "KilometrageIntegerInput"
        Me.KilometrageIntegerInput.Size = New System.Drawing.Size(170, 23)
        Me.KilometrageIntegerInput.TabIndex = 43
        Me.KilometrageIntegerInput.Tag = "Kilometrage"
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(DiversEquipementLabel)
        Me.TabPage4.Controls.Add(Me.DiversEquipementTextBoxX)
        Me.TabPage4.Controls.Add(AntenneLabel)
        Me.TabPage4.Controls.Add(Me.AntenneCheckBox)
        Me.TabPage4.Controls.Add(PosteRadioLabel)
        Me.TabPage4.Controls.Add(Me.PosteRadioCheckBox)
        Me.TabPage4.Controls.Add(ManivelleLabel)
        Me.TabPage4.Controls.Add(Me.ManivelleCheckBox)
        Me.TabPage4.Controls.Add(CricLabel)
        Me.TabPage4.Controls.Add(Me.CricCheckBox)
        Me.TabPage4.Controls.Add(RoueSecoursLabel)
        Me.TabPage4.Controls.Add(Me.RoueSecoursCheckBox)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage4.Size = New System.Drawing.Size(1257, 324)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Equipement du véhicule"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DiversEquipementTextBoxX
        '
        '
        '
        '
        Me.DiversEquipementTextBoxX.Border.Class = "TextBoxBorder"
        Me.DiversEquipementTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DiversEquipementTextBoxX.ButtonCustom.Tooltip = ""
        Me.DiversEquipementTextBoxX.ButtonCustom2.Tooltip = ""
        Me.DiversEquipementTextBoxX.Location = New System.Drawing.Point(290, 14)
        Me.DiversEquipementTextBoxX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DiversEquipementTextBoxX.Multiline = True
        Me.DiversEquipementTextBoxX.Name = "DiversEquipementTextBoxX"
        Me.DiversEquipementTextBoxX.PreventEnterBeep = True
        Me.DiversEquipementTextBoxX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DiversEquipementTextBoxX.Size = New System.Drawing.Size(399, 91)
        Me.DiversEquipementTextBoxX.TabIndex = 11
        Me.DiversEquipementTextBoxX.Tag = "DiversEquipement"
        '
        'AntenneCheckBox
        '
        Me.AntenneCheckBox.AutoSize = True
        Me.AntenneCheckBox.Location = New System.Drawing.Point(115, 112)
        Me.AntenneCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.AntenneCheckBox.Name = "AntenneCheckBox"
        Me.AntenneCheckBox.Size = New System.Drawing.Size(18, 17)
        Me.AntenneCheckBox.TabIndex = 9
        Me.AntenneCheckBox.Tag = "Antenne"
        Me.AntenneCheckBox.UseVisualStyleBackColor = True
        '
        'PosteRadioCheckBox
        '
        Me.PosteRadioCheckBox.AutoSize = True
        Me.PosteRadioCheckBox.Location = New System.Drawing.Point(115, 87)
        Me.PosteRadioCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PosteRadioCheckBox.Name = "PosteRadioCheckBox"
        Me.PosteRadioCheckBox.Size = New System.Drawing.Size(18, 17)
        Me.PosteRadioCheckBox.TabIndex = 7
        Me.PosteRadioCheckBox.Tag = "PosteRadio"
        Me.PosteRadioCheckBox.UseVisualStyleBackColor = True
        '
        'ManivelleCheckBox
        '
        Me.ManivelleCheckBox.AutoSize = True
        Me.ManivelleCheckBox.Location = New System.Drawing.Point(115, 63)
        Me.ManivelleCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ManivelleCheckBox.Name = "ManivelleCheckBox"
        Me.ManivelleCheckBox.Size = New System.Drawing.Size(18, 17)
        Me.ManivelleCheckBox.TabIndex = 5
        Me.ManivelleCheckBox.Tag = "Manivelle"
        Me.ManivelleCheckBox.UseVisualStyleBackColor = True
        '
        'CricCheckBox
        '
        Me.CricCheckBox.AutoSize = True
        Me.CricCheckBox.Location = New System.Drawing.Point(115, 38)
        Me.CricCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CricCheckBox.Name = "CricCheckBox"
        Me.CricCheckBox.Size = New System.Drawing.Size(18, 17)
        Me.CricCheckBox.TabIndex = 3
        Me.CricCheckBox.Tag = "Cric"
        Me.CricCheckBox.UseVisualStyleBackColor = True
        '
        'RoueSecoursCheckBox
        '
        Me.RoueSecoursCheckBox.AutoSize = True
        Me.RoueSecoursCheckBox.Location = New System.Drawing.Point(115, 14)
        Me.RoueSecoursCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RoueSecoursCheckBox.Name = "RoueSecoursCheckBox"
        Me.RoueSecoursCheckBox.Size = New System.Drawing.Size(18, 17)
        Me.RoueSecoursCheckBox.TabIndex = 1
        Me.RoueSecoursCheckBox.Tag = "RoueSecours"
        Me.RoueSecoursCheckBox.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(EtatCarosserieLabel)
        Me.TabPage5.Controls.Add(Me.EtatCarosserieTextBoxX)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage5.Size = New System.Drawing.Size(1257, 324)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Etat du véhicule"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'EtatCarosserieTextBoxX
        '
        '
        '
        '
        Me.EtatCarosserieTextBoxX.Border.Class = "TextBoxBorder"
        Me.EtatCarosserieTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EtatCarosserieTextBoxX.ButtonCustom.Tooltip = ""
        Me.EtatCarosserieTextBoxX.ButtonCustom2.Tooltip = ""
        Me.EtatCarosserieTextBoxX.Location = New System.Drawing.Point(124, 20)
        Me.EtatCarosserieTextBoxX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.EtatCarosserieTextBoxX.Multiline = True
        Me.EtatCarosserieTextBoxX.Name = "EtatCarosserieTextBoxX"
        Me.EtatCarosserieTextBoxX.PreventEnterBeep = True
        Me.EtatCarosserieTextBoxX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EtatCarosserieTextBoxX.Size = New System.Drawing.Size(404, 174)
        Me.EtatCarosserieTextBoxX.TabIndex = 1
        Me.EtatCarosserieTextBoxX.Tag = "EtatCarosserie"
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.Controls.Add(TypeHuileLabel)
        Me.TabPage7.Controls.Add(Me.TypeHuileTextBoxX)
        Me.TabPage7.Controls.Add(MecanicienLabel)
        Me.TabPage7.Controls.Add(Me.MecanicienTextBoxX)
        Me.TabPage7.Controls.Add(TravauxUtilesLabel)
        Me.TabPage7.Controls.Add(Me.TravauxUtilesCheckBox)
        Me.TabPage7.Controls.Add(AutreServicesLabel)
        Me.TabPage7.Controls.Add(Me.AutreServicesTextBoxX)
        Me.TabPage7.Controls.Add(Filtre_ClimLabel)
        Me.TabPage7.Controls.Add(Me.Filtre_ClimCheckBox)
        Me.TabPage7.Controls.Add(ScannerLabel)
        Me.TabPage7.Controls.Add(Me.ScannerCheckBox)
        Me.TabPage7.Controls.Add(BougiesLabel)
        Me.TabPage7.Controls.Add(Me.BougiesCheckBox)
        Me.TabPage7.Controls.Add(KitDistributionLabel)
        Me.TabPage7.Controls.Add(Me.KitDistributionCheckBox)
        Me.TabPage7.Controls.Add(KitEmbrayageLabel)
        Me.TabPage7.Controls.Add(Me.KitEmbrayageCheckBox)
        Me.TabPage7.Controls.Add(PlaquettesLabel)
        Me.TabPage7.Controls.Add(Me.PlaquettesCheckBox)
        Me.TabPage7.Controls.Add(FiltreHuileLabel)
        Me.TabPage7.Controls.Add(Me.FiltreHuileCheckBox)
        Me.TabPage7.Controls.Add(FiltreGasLabel)
        Me.TabPage7.Controls.Add(Me.FiltreGasCheckBox)
        Me.TabPage7.Controls.Add(FiltreAirLabel)
        Me.TabPage7.Controls.Add(Me.FiltreAirCheckBox)
        Me.TabPage7.Controls.Add(Vidange_BoiteLabel)
        Me.TabPage7.Controls.Add(Me.Vidange_BoiteCheckBox)
        Me.TabPage7.Controls.Add(VidangeMoteurLabel)
        Me.TabPage7.Controls.Add(Me.VidangeMoteurCheckBox)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage7.Size = New System.Drawing.Size(1257, 324)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Services rapides"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TypeHuileTextBoxX
        '
        '
        '
        '
        Me.TypeHuileTextBoxX.Border.Class = "TextBoxBorder"
        Me.TypeHuileTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TypeHuileTextBoxX.ButtonCustom.Tooltip = ""
        Me.TypeHuileTextBoxX.ButtonCustom2.Tooltip = ""
        Me.TypeHuileTextBoxX.Location = New System.Drawing.Point(432, 91)
        Me.TypeHuileTextBoxX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TypeHuileTextBoxX.Name = "TypeHuileTextBoxX"
        Me.TypeHuileTextBoxX.PreventEnterBeep = True
        Me.TypeHuileTextBoxX.Size = New System.Drawing.Size(310, 23)
        Me.TypeHuileTextBoxX.TabIndex = 29
        Me.TypeHuileTextBoxX.Tag = "TypeHuile"
        '
        'MecanicienTextBoxX
        '
        '
        '
        '
        Me.MecanicienTextBoxX.Border.Class = "TextBoxBorder"
        Me.MecanicienTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MecanicienTextBoxX.ButtonCustom.Tooltip = ""
        Me.MecanicienTextBoxX.ButtonCustom2.Tooltip = ""
        Me.MecanicienTextBoxX.Location = New System.Drawing.Point(432, 123)
        Me.MecanicienTextBoxX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MecanicienTextBoxX.Name = "MecanicienTextBoxX"
        Me.MecanicienTextBoxX.PreventEnterBeep = True
        Me.MecanicienTextBoxX.Size = New System.Drawing.Size(310, 23)
        Me.MecanicienTextBoxX.TabIndex = 27
        Me.MecanicienTextBoxX.Tag = "Mecanicien"
        '
        'TravauxUtilesCheckBox
        '
        Me.TravauxUtilesCheckBox.AutoSize = True
        Me.TravauxUtilesCheckBox.Location = New System.Drawing.Point(274, 169)
        Me.TravauxUtilesCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TravauxUtilesCheckBox.Name = "TravauxUtilesCheckBox"
        Me.TravauxUtilesCheckBox.Size = New System.Drawing.Size(18, 17)
        Me.TravauxUtilesCheckBox.TabIndex = 25
        Me.TravauxUtilesCheckBox.Tag = "TravauxUtiles"
        Me.TravauxUtilesCheckBox.UseVisualStyleBackColor = True
        '
        'AutreServicesTextBoxX
        '
        '
        '
        '
        Me.AutreServicesTextBoxX.Border.Class = "TextBoxBorder"
        Me.AutreServicesTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AutreServicesTextBoxX.ButtonCustom.Tooltip = ""
        Me.AutreServicesTextBoxX.ButtonCustom2.Tooltip = ""
        Me.AutreServicesTextBoxX.Location = New System.Drawing.Point(432, 14)
        Me.AutreServicesTextBoxX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.AutreServicesTextBoxX.Multiline = True
        Me.AutreServicesTextBoxX.Name = "AutreServicesTextBoxX"
        Me.AutreServicesTextBoxX.PreventEnterBeep = True
        Me.AutreServicesTextBoxX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.AutreServicesTextBoxX.Size = New System.Drawing.Size(310, 70)
        Me.AutreServicesTextBoxX.TabIndex = 23
        Me.AutreServicesTextBoxX.Tag = "AutreServices"
        '
        'Filtre_ClimCheckBox
        '
        Me.Filtre_ClimCheckBox.AutoSize = True
        Me.Filtre_ClimCheckBox.Location = New System.Drawing.Point(274, 111)
        Me.Filtre_ClimCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Filtre_ClimCheckBox.Name = "Filtre_ClimCheckBox"
        Me.Filtre_ClimCheckBox.Size = New System.Drawing.Size(18, 17)
        Me.Filtre_ClimCheckBox.TabIndex = 21
        Me.Filtre_ClimCheckBox.Tag = "Filtre Clim"
        Me.Filtre_ClimCheckBox.UseVisualStyleBackColor = True
        '
        'ScannerCheckBox
        '
        Me.ScannerCheckBox.AutoSize = True
        Me.ScannerCheckBox.Location = New System.Drawing.Point(274, 86)
        Me.ScannerCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ScannerCheckBox.Name = "ScannerCheckBox"
        Me.ScannerCheckBox.Size = New System.Drawing.Size(18, 17)
        Me.ScannerCheckBox.TabIndex = 19
        Me.ScannerCheckBox.Tag = "Scanner"
        Me.ScannerCheckBox.UseVisualStyleBackColor = True
        '
        'BougiesCheckBox
        '
        Me.BougiesCheckBox.AutoSize = True
        Me.BougiesCheckBox.Location = New System.Drawing.Point(274, 62)
        Me.BougiesCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BougiesCheckBox.Name = "BougiesCheckBox"
        Me.BougiesCheckBox.Size = New System.Drawing.Size(18, 17)
        Me.BougiesCheckBox.TabIndex = 17
        Me.BougiesCheckBox.Tag = "Bougies"
        Me.BougiesCheckBox.UseVisualStyleBackColor = True
        '
        'KitDistributionCheckBox
        '
        Me.KitDistributionCheckBox.AutoSize = True
        Me.KitDistributionCheckBox.Location = New System.Drawing.Point(274, 37)
        Me.KitDistributionCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.KitDistributionCheckBox.Name = "KitDistributionCheckBox"
        Me.KitDistributionCheckBox.Size = New System.Drawing.Size(18, 17)
        Me.KitDistributionCheckBox.TabIndex = 15
        Me.KitDistributionCheckBox.Tag = "KitDistribution"
        Me.KitDistributionCheckBox.UseVisualStyleBackColor = True
        '
        'KitEmbrayageCheckBox
        '
        Me.KitEmbrayageCheckBox.AutoSize = True
        Me.KitEmbrayageCheckBox.Location = New System.Drawing.Point(274, 12)
        Me.KitEmbrayageCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.KitEmbrayageCheckBox.Name = "KitEmbrayageCheckBox"
        Me.KitEmbrayageCheckBox.Size = New System.Drawing.Size(18, 17)
        Me.KitEmbrayageCheckBox.TabIndex = 13
        Me.KitEmbrayageCheckBox.Tag = "KitEmbrayage"
        Me.KitEmbrayageCheckBox.UseVisualStyleBackColor = True
        '
        'PlaquettesCheckBox
        '
        Me.PlaquettesCheckBox.AutoSize = True
        Me.PlaquettesCheckBox.Location = New System.Drawing.Point(118, 135)
        Me.PlaquettesCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PlaquettesCheckBox.Name = "PlaquettesCheckBox"
        Me.PlaquettesCheckBox.Size = New System.Drawing.Size(18, 17)
        Me.PlaquettesCheckBox.TabIndex = 11
        Me.PlaquettesCheckBox.Tag = "Plaquettes"
        Me.PlaquettesCheckBox.UseVisualStyleBackColor = True
        '
        'FiltreHuileCheckBox
        '
        Me.FiltreHuileCheckBox.AutoSize = True
        Me.FiltreHuileCheckBox.Location = New System.Drawing.Point(118, 111)
        Me.FiltreHuileCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FiltreHuileCheckBox.Name = "FiltreHuileCheckBox"
        Me.FiltreHuileCheckBox.Size = New System.Drawing.Size(18, 17)
        Me.FiltreHuileCheckBox.TabIndex = 9
        Me.FiltreHuileCheckBox.Tag = "FiltreHuile"
        Me.FiltreHuileCheckBox.UseVisualStyleBackColor = True
        '
        'FiltreGasCheckBox
        '
        Me.FiltreGasCheckBox.AutoSize = True
        Me.FiltreGasCheckBox.Location = New System.Drawing.Point(118, 86)
        Me.FiltreGasCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FiltreGasCheckBox.Name = "FiltreGasCheckBox"
        Me.FiltreGasCheckBox.Size = New System.Drawing.Size(18, 17)
        Me.FiltreGasCheckBox.TabIndex = 7
        Me.FiltreGasCheckBox.Tag = "FiltreGas"
        Me.FiltreGasCheckBox.UseVisualStyleBackColor = True
        '
        'FiltreAirCheckBox
        '
        Me.FiltreAirCheckBox.AutoSize = True
        Me.FiltreAirCheckBox.Location = New System.Drawing.Point(118, 62)
        Me.FiltreAirCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FiltreAirCheckBox.Name = "FiltreAirCheckBox"
        Me.FiltreAirCheckBox.Size = New System.Drawing.Size(18, 17)
        Me.FiltreAirCheckBox.TabIndex = 5
        Me.FiltreAirCheckBox.Tag = "FiltreAir"
        Me.FiltreAirCheckBox.UseVisualStyleBackColor = True
        '
        'Vidange_BoiteCheckBox
        '
        Me.Vidange_BoiteCheckBox.AutoSize = True
        Me.Vidange_BoiteCheckBox.Location = New System.Drawing.Point(118, 37)
        Me.Vidange_BoiteCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Vidange_BoiteCheckBox.Name = "Vidange_BoiteCheckBox"
        Me.Vidange_BoiteCheckBox.Size = New System.Drawing.Size(18, 17)
        Me.Vidange_BoiteCheckBox.TabIndex = 3
        Me.Vidange_BoiteCheckBox.Tag = "Vidange Boite"
        Me.Vidange_BoiteCheckBox.UseVisualStyleBackColor = True
        '
        'VidangeMoteurCheckBox
        '
        Me.VidangeMoteurCheckBox.AutoSize = True
        Me.VidangeMoteurCheckBox.Location = New System.Drawing.Point(118, 12)
        Me.VidangeMoteurCheckBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.VidangeMoteurCheckBox.Name = "VidangeMoteurCheckBox"
        Me.VidangeMoteurCheckBox.Size = New System.Drawing.Size(18, 17)
        Me.VidangeMoteurCheckBox.TabIndex = 1
        Me.VidangeMoteurCheckBox.Tag = "VidangeMoteur"
        Me.VidangeMoteurCheckBox.UseVisualStyleBackColor = True
        '
        'Ligne_VenteDataGridViewX
        '
        Me.Ligne_VenteDataGridViewX.AllowUserToAddRows = False
        Me.Ligne_VenteDataGridViewX.AllowUserToDeleteRows = False
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Ligne_VenteDataGridViewX.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle30
        Me.Ligne_VenteDataGridViewX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Ligne_VenteDataGridViewX.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.Ligne_VenteDataGridViewX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ligne_VenteDataGridViewX.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.num, Me.id_article, Me.CodeBarre, Me.reference, Me.designation, Me.quantite, Me.QT_DELIVERED, Me.QT_INVOICED, Me.UNITE, Me.Poids, Me.CARTON, Me.Palette, Me.prix_u, Me.tva, Me.ris, Me.montant_ht, Me.benefice, Me.pourcentage_marge, Me.PMP, Me.U_Carton, Me.Cart_Palet, Me.U_Poids, Me.U_Poids_net, Me.Poids_net, Me.TTC, Me.MONTANT_TVA, Me.RIS_CHIFFRE, Me.preparer, Me.LOTID, Me.LOTCODE, Me.DATEPEREMP, Me.DATEALERT, Me.NBR_UNITE, Me.to_update, Me.IDLigne})
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle43.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Ligne_VenteDataGridViewX.DefaultCellStyle = DataGridViewCellStyle43
        Me.Ligne_VenteDataGridViewX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ligne_VenteDataGridViewX.EnableHeadersVisualStyles = False
        Me.Ligne_VenteDataGridViewX.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.Ligne_VenteDataGridViewX.Location = New System.Drawing.Point(6, 279)
        Me.Ligne_VenteDataGridViewX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 12)
        Me.Ligne_VenteDataGridViewX.MultiSelect = False
        Me.Ligne_VenteDataGridViewX.Name = "Ligne_VenteDataGridViewX"
        Me.Ligne_VenteDataGridViewX.ReadOnly = True
        DataGridViewCellStyle76.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle76.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle76.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle76.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle76.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle76.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle76.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Ligne_VenteDataGridViewX.RowHeadersDefaultCellStyle = DataGridViewCellStyle76
        Me.Ligne_VenteDataGridViewX.RowHeadersWidth = 10
        Me.Ligne_VenteDataGridViewX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Ligne_VenteDataGridViewX.Size = New System.Drawing.Size(1264, 92)
        Me.Ligne_VenteDataGridViewX.TabIndex = 4
        '
        'num
        '
        Me.num.HeaderText = "N°"
        Me.num.MinimumWidth = 50
        Me.num.Name = "num"
        Me.num.ReadOnly = True
        Me.num.Width = 50
        '
        'id_article
        '
        Me.id_article.HeaderText = "ID"
        Me.id_article.MinimumWidth = 6
        Me.id_article.Name = "id_article"
        Me.id_article.ReadOnly = True
        Me.id_article.Width = 50
        '
        'CodeBarre
        '
        Me.CodeBarre.HeaderText = "Code Barre"
        Me.CodeBarre.MinimumWidth = 6
        Me.CodeBarre.Name = "CodeBarre"
        Me.CodeBarre.ReadOnly = True
        Me.CodeBarre.Width = 125
        '
        'reference
        '
        Me.reference.HeaderText = "Référence"
        Me.reference.MinimumWidth = 6
        Me.reference.Name = "reference"
        Me.reference.ReadOnly = True
        Me.reference.Width = 125
        '
        'designation
        '
        Me.designation.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.designation.HeaderText = "Désignation"
        Me.designation.MinimumWidth = 200
        Me.designation.Name = "designation"
        Me.designation.ReadOnly = True
        '
        'quantite
        '
        Me.quantite.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.quantite.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.quantite.ButtonClear.Tooltip = ""
        Me.quantite.ButtonCustom.Tooltip = ""
        Me.quantite.ButtonCustom2.Tooltip = ""
        Me.quantite.ButtonDropDown.Tooltip = ""
        Me.quantite.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Format = "N2"
        DataGridViewCellStyle32.NullValue = Nothing
        Me.quantite.DefaultCellStyle = DataGridViewCellStyle32
        Me.quantite.DisplayFormat = "N2"
        Me.quantite.HeaderText = "Qte"
        Me.quantite.Increment = 1.0R
        Me.quantite.MinimumWidth = 6
        Me.quantite.Name = "quantite"
        Me.quantite.ReadOnly = True
        Me.quantite.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.quantite.Width = 125
        '
        'QT_DELIVERED
        '
        Me.QT_DELIVERED.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.QT_DELIVERED.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.QT_DELIVERED.ButtonClear.Tooltip = ""
        Me.QT_DELIVERED.ButtonCustom.Tooltip = ""
        Me.QT_DELIVERED.ButtonCustom2.Tooltip = ""
        Me.QT_DELIVERED.ButtonDropDown.Tooltip = ""
        Me.QT_DELIVERED.ButtonFreeText.Tooltip = ""
        Me.QT_DELIVERED.HeaderText = "Qte Livrée"
        Me.QT_DELIVERED.Increment = 1.0R
        Me.QT_DELIVERED.MinimumWidth = 6
        Me.QT_DELIVERED.Name = "QT_DELIVERED"
        Me.QT_DELIVERED.ReadOnly = True
        Me.QT_DELIVERED.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QT_DELIVERED.Width = 125
        '
        'QT_INVOICED
        '
        Me.QT_INVOICED.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.QT_INVOICED.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.QT_INVOICED.ButtonClear.Tooltip = ""
        Me.QT_INVOICED.ButtonCustom.Tooltip = ""
        Me.QT_INVOICED.ButtonCustom2.Tooltip = ""
        Me.QT_INVOICED.ButtonDropDown.Tooltip = ""
        Me.QT_INVOICED.ButtonFreeText.Tooltip = ""
        Me.QT_INVOICED.HeaderText = "Qte Facturée"
        Me.QT_INVOICED.Increment = 1.0R
        Me.QT_INVOICED.MinimumWidth = 6
        Me.QT_INVOICED.Name = "QT_INVOICED"
        Me.QT_INVOICED.ReadOnly = True
        Me.QT_INVOICED.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QT_INVOICED.Width = 125
        '
        'UNITE
        '
        Me.UNITE.HeaderText = "UNITE"
        Me.UNITE.MinimumWidth = 6
        Me.UNITE.Name = "UNITE"
        Me.UNITE.ReadOnly = True
        Me.UNITE.Width = 125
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
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle44.Format = "N2"
        DataGridViewCellStyle44.NullValue = Nothing
        Me.Poids.DefaultCellStyle = DataGridViewCellStyle44
        Me.Poids.HeaderText = "Poids"
        Me.Poids.Increment = 1.0R
        Me.Poids.MinimumWidth = 6
        Me.Poids.Name = "Poids"
        Me.Poids.ReadOnly = True
        Me.Poids.Width = 125
        '
        'CARTON
        '
        Me.CARTON.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.CARTON.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CARTON.ButtonClear.Tooltip = ""
        Me.CARTON.ButtonCustom.Tooltip = ""
        Me.CARTON.ButtonCustom2.Tooltip = ""
        Me.CARTON.ButtonDropDown.Tooltip = ""
        Me.CARTON.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle45.Format = "N2"
        DataGridViewCellStyle45.NullValue = Nothing
        Me.CARTON.DefaultCellStyle = DataGridViewCellStyle45
        Me.CARTON.HeaderText = "Carton"
        Me.CARTON.Increment = 1.0R
        Me.CARTON.MinimumWidth = 6
        Me.CARTON.Name = "CARTON"
        Me.CARTON.ReadOnly = True
        Me.CARTON.Width = 125
        '
        'Palette
        '
        Me.Palette.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Palette.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Palette.ButtonClear.Tooltip = ""
        Me.Palette.ButtonCustom.Tooltip = ""
        Me.Palette.ButtonCustom2.Tooltip = ""
        Me.Palette.ButtonDropDown.Tooltip = ""
        Me.Palette.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle46.Format = "N2"
        DataGridViewCellStyle46.NullValue = Nothing
        Me.Palette.DefaultCellStyle = DataGridViewCellStyle46
        Me.Palette.HeaderText = "Palette"
        Me.Palette.Increment = 1.0R
        Me.Palette.MinimumWidth = 6
        Me.Palette.Name = "Palette"
        Me.Palette.ReadOnly = True
        Me.Palette.Width = 125
        '
        'prix_u
        '
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle47.Format = "N"
        Me.prix_u.DefaultCellStyle = DataGridViewCellStyle47
        Me.prix_u.HeaderText = "Prix U."
        Me.prix_u.MinimumWidth = 6
        Me.prix_u.Name = "prix_u"
        Me.prix_u.ReadOnly = True
        Me.prix_u.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.prix_u.Width = 125
        '
        'tva
        '
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle48.Format = "N"
        Me.tva.DefaultCellStyle = DataGridViewCellStyle48
        Me.tva.HeaderText = "TVA"
        Me.tva.MinimumWidth = 6
        Me.tva.Name = "tva"
        Me.tva.ReadOnly = True
        Me.tva.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tva.Width = 125
        '
        'ris
        '
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle49.Format = "N"
        Me.ris.DefaultCellStyle = DataGridViewCellStyle49
        Me.ris.HeaderText = "RIS%"
        Me.ris.MinimumWidth = 6
        Me.ris.Name = "ris"
        Me.ris.ReadOnly = True
        Me.ris.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ris.Width = 50
        '
        'montant_ht
        '
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle50.Format = "N"
        Me.montant_ht.DefaultCellStyle = DataGridViewCellStyle50
        Me.montant_ht.HeaderText = "Montant HT"
        Me.montant_ht.MinimumWidth = 150
        Me.montant_ht.Name = "montant_ht"
        Me.montant_ht.ReadOnly = True
        Me.montant_ht.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.montant_ht.Width = 150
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
        Me.MONTANT_TVA.HeaderText = "MONTANT TVA"
        Me.MONTANT_TVA.Increment = 1.0R
        Me.MONTANT_TVA.MinimumWidth = 6
        Me.MONTANT_TVA.Name = "MONTANT_TVA"
        Me.MONTANT_TVA.ReadOnly = True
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
        Me.RIS_CHIFFRE.HeaderText = "RIS CHIF."
        Me.RIS_CHIFFRE.Increment = 1.0R
        Me.RIS_CHIFFRE.MinimumWidth = 6
        Me.RIS_CHIFFRE.Name = "RIS_CHIFFRE"
        Me.RIS_CHIFFRE.ReadOnly = True
        Me.RIS_CHIFFRE.Width = 125
        '
        'preparer
        '
        Me.preparer.HeaderText = "preparer"
        Me.preparer.MinimumWidth = 6
        Me.preparer.Name = "preparer"
        Me.preparer.ReadOnly = True
        Me.preparer.Width = 125
        '
        'LOTID
        '
        Me.LOTID.HeaderText = "LOTID"
        Me.LOTID.MinimumWidth = 6
        Me.LOTID.Name = "LOTID"
        Me.LOTID.ReadOnly = True
        Me.LOTID.Width = 125
        '
        'LOTCODE
        '
        Me.LOTCODE.HeaderText = "CODE LOT"
        Me.LOTCODE.MinimumWidth = 6
        Me.LOTCODE.Name = "LOTCODE"
        Me.LOTCODE.ReadOnly = True
        Me.LOTCODE.Width = 125
        '
        'DATEPEREMP
        '
        DataGridViewCellStyle81.Format = "d"
        DataGridViewCellStyle81.NullValue = Nothing
        Me.DATEPEREMP.DefaultCellStyle = DataGridViewCellStyle81
        Me.DATEPEREMP.HeaderText = "DATE EXPIR."
        Me.DATEPEREMP.MinimumWidth = 6
        Me.DATEPEREMP.Name = "DATEPEREMP"
        Me.DATEPEREMP.ReadOnly = True
        Me.DATEPEREMP.Width = 125
        '
        'DATEALERT
        '
        Me.DATEALERT.HeaderText = "DATEALERT"
        Me.DATEALERT.MinimumWidth = 6
        Me.DATEALERT.Name = "DATEALERT"
        Me.DATEALERT.ReadOnly = True
        Me.DATEALERT.Width = 125
        '
        'NBR_UNITE
        '
        Me.NBR_UNITE.HeaderText = "NBR_UNITE"
        Me.NBR_UNITE.MinimumWidth = 6
        Me.NBR_UNITE.Name = "NBR_UNITE"
        Me.NBR_UNITE.ReadOnly = True
        Me.NBR_UNITE.Width = 125
        '
        'to_update
        '
        Me.to_update.HeaderText = "ToUpdate"
        Me.to_update.Name = "to_update"
        Me.to_update.ReadOnly = True
        Me.to_update.Visible = False
        '
        'IDLigne
        '
        Me.IDLigne.HeaderText = "IDLigne"
        Me.IDLigne.Name = "IDLigne"
        Me.IDLigne.ReadOnly = True
        Me.IDLigne.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GenererBL_btn)
        Me.Panel3.Controls.Add(Me.ButtonX1)
        Me.Panel3.Controls.Add(Me.ButtonX7)
        Me.Panel3.Controls.Add(Me.ButtonX6)
        Me.Panel3.Controls.Add(Me.GenererFact_btn)
        Me.Panel3.Controls.Add(Me.Recuperer_btn)
        Me.Panel3.Controls.Add(Me.ImprimerSide_btn)
        Me.Panel3.Controls.Add(Me.Devalider_btn)
        Me.Panel3.Controls.Add(Me.SupprimerLigne_btn)
        Me.Panel3.Controls.Add(Me.ModifierLigne_btn)
        Me.Panel3.Controls.Add(Me.AjouterLigne_btn)
        Me.Panel3.Controls.Add(Me.Enregistrer_btn)
        Me.Panel3.Controls.Add(Me.ValiderSide_btn)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel3.Location = New System.Drawing.Point(1270, 279)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(152, 458)
        Me.Panel3.TabIndex = 5
        '
        'GenererBL_btn
        '
        Me.GenererBL_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.GenererBL_btn.Image = CType(resources.GetObject("GenererBL_btn.Image"), System.Drawing.Image)
        Me.GenererBL_btn.Location = New System.Drawing.Point(20, 288)
        Me.GenererBL_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GenererBL_btn.Name = "GenererBL_btn"
        Me.GenererBL_btn.Size = New System.Drawing.Size(117, 38)
        Me.GenererBL_btn.TabIndex = 2
        Me.GenererBL_btn.Text = "Générer BL."
        Me.GenererBL_btn.ToolTip = "Générer un Bon de livraison"
        Me.GenererBL_btn.Visible = False
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.Location = New System.Drawing.Point(7, 175)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(141, 38)
        Me.ButtonX1.TabIndex = 1
        Me.ButtonX1.Text = "  Aperçu Ctrl+A"
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.Image = CType(resources.GetObject("ButtonX7.Image"), System.Drawing.Image)
        Me.ButtonX7.Location = New System.Drawing.Point(80, 528)
        Me.ButtonX7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(54, 38)
        Me.ButtonX7.TabIndex = 0
        Me.ButtonX7.Visible = False
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.Image = CType(resources.GetObject("ButtonX6.Image"), System.Drawing.Image)
        Me.ButtonX6.Location = New System.Drawing.Point(20, 528)
        Me.ButtonX6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(54, 38)
        Me.ButtonX6.TabIndex = 0
        Me.ButtonX6.Visible = False
        '
        'GenererFact_btn
        '
        Me.GenererFact_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.GenererFact_btn.Image = CType(resources.GetObject("GenererFact_btn.Image"), System.Drawing.Image)
        Me.GenererFact_btn.Location = New System.Drawing.Point(20, 332)
        Me.GenererFact_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GenererFact_btn.Name = "GenererFact_btn"
        Me.GenererFact_btn.Size = New System.Drawing.Size(117, 38)
        Me.GenererFact_btn.TabIndex = 0
        Me.GenererFact_btn.Text = "Générer Fact."
        Me.GenererFact_btn.ToolTip = "Générer une facture"
        Me.GenererFact_btn.Visible = False
        '
        'Recuperer_btn
        '
        Me.Recuperer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Recuperer_btn.Image = CType(resources.GetObject("Recuperer_btn.Image"), System.Drawing.Image)
        Me.Recuperer_btn.Location = New System.Drawing.Point(20, 238)
        Me.Recuperer_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Recuperer_btn.Name = "Recuperer_btn"
        Me.Recuperer_btn.Size = New System.Drawing.Size(117, 38)
        Me.Recuperer_btn.TabIndex = 0
        Me.Recuperer_btn.Text = "Récupère"
        Me.Recuperer_btn.ToolTip = "Récupérer des données à partir d'une autres pièce"
        Me.Recuperer_btn.Visible = False
        '
        'ImprimerSide_btn
        '
        Me.ImprimerSide_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ImprimerSide_btn.Image = CType(resources.GetObject("ImprimerSide_btn.Image"), System.Drawing.Image)
        Me.ImprimerSide_btn.Location = New System.Drawing.Point(7, 129)
        Me.ImprimerSide_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ImprimerSide_btn.Name = "ImprimerSide_btn"
        Me.ImprimerSide_btn.Size = New System.Drawing.Size(141, 38)
        Me.ImprimerSide_btn.TabIndex = 0
        Me.ImprimerSide_btn.Text = "Imprimer Ctrl+P"
        '
        'Devalider_btn
        '
        Me.Devalider_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Devalider_btn.Enabled = False
        Me.Devalider_btn.Image = CType(resources.GetObject("Devalider_btn.Image"), System.Drawing.Image)
        Me.Devalider_btn.Location = New System.Drawing.Point(7, 87)
        Me.Devalider_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Devalider_btn.Name = "Devalider_btn"
        Me.Devalider_btn.Size = New System.Drawing.Size(141, 38)
        Me.Devalider_btn.TabIndex = 0
        Me.Devalider_btn.Text = "Dévalider"
        '
        'SupprimerLigne_btn
        '
        Me.SupprimerLigne_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SupprimerLigne_btn.Location = New System.Drawing.Point(20, 486)
        Me.SupprimerLigne_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SupprimerLigne_btn.Name = "SupprimerLigne_btn"
        Me.SupprimerLigne_btn.Size = New System.Drawing.Size(117, 38)
        Me.SupprimerLigne_btn.TabIndex = 0
        Me.SupprimerLigne_btn.Text = "Supprimer"
        '
        'ModifierLigne_btn
        '
        Me.ModifierLigne_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ModifierLigne_btn.Image = My.Resources.Resources.edit_16x16
        Me.ModifierLigne_btn.Location = New System.Drawing.Point(20, 444)
        Me.ModifierLigne_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ModifierLigne_btn.Name = "ModifierLigne_btn"
        Me.ModifierLigne_btn.Size = New System.Drawing.Size(117, 38)
        Me.ModifierLigne_btn.TabIndex = 0
        Me.ModifierLigne_btn.Text = "Modifier"
        '
        'AjouterLigne_btn
        '
        Me.AjouterLigne_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AjouterLigne_btn.Image = My.Resources.Resources.additem_16x16
        Me.AjouterLigne_btn.Location = New System.Drawing.Point(20, 402)
        Me.AjouterLigne_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.AjouterLigne_btn.Name = "AjouterLigne_btn"
        Me.AjouterLigne_btn.Size = New System.Drawing.Size(117, 38)
        Me.AjouterLigne_btn.TabIndex = 0
        Me.AjouterLigne_btn.Text = "Ajouter Ctrl+N"
        '
        'Enregistrer_btn
        '
        Me.Enregistrer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Enregistrer_btn.Image = CType(resources.GetObject("Enregistrer_btn.Image"), System.Drawing.Image)
        Me.Enregistrer_btn.Location = New System.Drawing.Point(7, 4)
        Me.Enregistrer_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(141, 38)
        Me.Enregistrer_btn.TabIndex = 0
        Me.Enregistrer_btn.Text = "Enregistrer Ctrl+S"
        '
        'ValiderSide_btn
        '
        Me.ValiderSide_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ValiderSide_btn.Image = CType(resources.GetObject("ValiderSide_btn.Image"), System.Drawing.Image)
        Me.ValiderSide_btn.Location = New System.Drawing.Point(7, 46)
        Me.ValiderSide_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ValiderSide_btn.Name = "ValiderSide_btn"
        Me.ValiderSide_btn.Size = New System.Drawing.Size(141, 38)
        Me.ValiderSide_btn.TabIndex = 0
        Me.ValiderSide_btn.Text = "Valider"
        '
        'FormEffetProduction
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1428, 743)
        Me.Controls.Add(Me.Ligne_VenteDataGridViewX)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "FormEffetProduction"
        Me.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.Text = "FormEffetProduction"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.LOTID_txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeLot_txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Net_payerDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ancien_soldeDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Net_payerDoubleInput1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.Consommations.ResumeLayout(False)
        CType(Me.Consommations_Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Date_echeance_dte.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date_echeance_dte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModePaiement_txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Montant_htDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimbreDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TVADoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ris_pourcentageDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ris_chiffreDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ResteDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayementDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BeneficeDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.ReglementDataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.nombre_conteneur_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.KilometrageIntegerInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.Ligne_VenteDataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
