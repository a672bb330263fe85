Partial Class FormEffet2
    Inherits DevExpress.XtraEditors.XtraForm

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Num_venteLabel As System.Windows.Forms.Label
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormEffet2))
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SelectLivreur_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.nom_livreur_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.idLivreur_txt = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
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
        Me.MouvementStock_tab = New System.Windows.Forms.TabControl()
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
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Select_DestDEP_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.DEST_DEPCODE_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DEST_DEPID_txt = New System.Windows.Forms.TextBox()
        Me.SelectSourceDep_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.SOURCE_DEPCODE_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SOURCE_DEPID_txt = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Ligne_VenteDataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.num = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stockTailleID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_article = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodeBarre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.reference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.designation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.quantite = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Nbr_Unite = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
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
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GenererBL_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Apercu_btn = New DevExpress.XtraEditors.SimpleButton()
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
        Me.pos_session_id_txt = New System.Windows.Forms.TextBox()
        Num_venteLabel = New System.Windows.Forms.Label()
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
        CType(Me.Net_payerDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ancien_soldeDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Net_payerDoubleInput1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.MouvementStock_tab.SuspendLayout()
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
        Me.TabPage9.SuspendLayout()
        CType(Me.Ligne_VenteDataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Num_venteLabel
        '
        Num_venteLabel.AutoSize = True
        Num_venteLabel.BackColor = System.Drawing.Color.Black
        Num_venteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Num_venteLabel.ForeColor = System.Drawing.Color.White
        Num_venteLabel.Location = New System.Drawing.Point(205, 12)
        Num_venteLabel.Name = "Num_venteLabel"
        Num_venteLabel.Size = New System.Drawing.Size(23, 15)
        Num_venteLabel.TabIndex = 0
        Num_venteLabel.Text = "N°"
        '
        'Date_effetLabel
        '
        Date_effetLabel.AutoSize = True
        Date_effetLabel.Location = New System.Drawing.Point(400, 14)
        Date_effetLabel.Name = "Date_effetLabel"
        Date_effetLabel.Size = New System.Drawing.Size(34, 13)
        Date_effetLabel.TabIndex = 2
        Date_effetLabel.Text = "Date:"
        '
        'Montant_htLabel
        '
        Montant_htLabel.AutoSize = True
        Montant_htLabel.Location = New System.Drawing.Point(7, 48)
        Montant_htLabel.Name = "Montant_htLabel"
        Montant_htLabel.Size = New System.Drawing.Size(67, 13)
        Montant_htLabel.TabIndex = 4
        Montant_htLabel.Text = "Montant HT:"
        '
        'ModeLabel
        '
        ModeLabel.AutoSize = True
        ModeLabel.Location = New System.Drawing.Point(37, 24)
        ModeLabel.Name = "ModeLabel"
        ModeLabel.Size = New System.Drawing.Size(37, 13)
        ModeLabel.TabIndex = 8
        ModeLabel.Text = "Mode:"
        '
        'PayementLabel
        '
        PayementLabel.AutoSize = True
        PayementLabel.Location = New System.Drawing.Point(6, 19)
        PayementLabel.Name = "PayementLabel"
        PayementLabel.Size = New System.Drawing.Size(67, 13)
        PayementLabel.TabIndex = 10
        PayementLabel.Text = "Verssement:"
        '
        'ResteLabel
        '
        ResteLabel.AutoSize = True
        ResteLabel.Location = New System.Drawing.Point(6, 57)
        ResteLabel.Name = "ResteLabel"
        ResteLabel.Size = New System.Drawing.Size(79, 13)
        ResteLabel.TabIndex = 12
        ResteLabel.Text = "Reste à payer:"
        '
        'Ancien_soldeLabel
        '
        Ancien_soldeLabel.AutoSize = True
        Ancien_soldeLabel.Location = New System.Drawing.Point(608, 38)
        Ancien_soldeLabel.Name = "Ancien_soldeLabel"
        Ancien_soldeLabel.Size = New System.Drawing.Size(71, 13)
        Ancien_soldeLabel.TabIndex = 14
        Ancien_soldeLabel.Text = "Ancien solde:"
        '
        'TimbreLabel
        '
        TimbreLabel.AutoSize = True
        TimbreLabel.Location = New System.Drawing.Point(32, 97)
        TimbreLabel.Name = "TimbreLabel"
        TimbreLabel.Size = New System.Drawing.Size(43, 13)
        TimbreLabel.TabIndex = 16
        TimbreLabel.Text = "Timbre:"
        '
        'TVALabel
        '
        TVALabel.AutoSize = True
        TVALabel.Location = New System.Drawing.Point(43, 74)
        TVALabel.Name = "TVALabel"
        TVALabel.Size = New System.Drawing.Size(30, 13)
        TVALabel.TabIndex = 18
        TVALabel.Text = "TVA:"
        '
        'Ris_pourcentageLabel
        '
        Ris_pourcentageLabel.AutoSize = True
        Ris_pourcentageLabel.Location = New System.Drawing.Point(326, 75)
        Ris_pourcentageLabel.Name = "Ris_pourcentageLabel"
        Ris_pourcentageLabel.Size = New System.Drawing.Size(26, 13)
        Ris_pourcentageLabel.TabIndex = 20
        Ris_pourcentageLabel.Text = "=%"
        Ris_pourcentageLabel.Visible = False
        '
        'Ris_chiffreLabel
        '
        Ris_chiffreLabel.AutoSize = True
        Ris_chiffreLabel.Location = New System.Drawing.Point(239, 48)
        Ris_chiffreLabel.Name = "Ris_chiffreLabel"
        Ris_chiffreLabel.Size = New System.Drawing.Size(45, 13)
        Ris_chiffreLabel.TabIndex = 22
        Ris_chiffreLabel.Text = "Remise:"
        '
        'ObservationLabel
        '
        ObservationLabel.AutoSize = True
        ObservationLabel.Location = New System.Drawing.Point(9, 18)
        ObservationLabel.Name = "ObservationLabel"
        ObservationLabel.Size = New System.Drawing.Size(68, 13)
        ObservationLabel.TabIndex = 0
        ObservationLabel.Text = "observation:"
        '
        'Num_chequeLabel
        '
        Num_chequeLabel.AutoSize = True
        Num_chequeLabel.Location = New System.Drawing.Point(12, 123)
        Num_chequeLabel.Name = "Num_chequeLabel"
        Num_chequeLabel.Size = New System.Drawing.Size(63, 13)
        Num_chequeLabel.TabIndex = 24
        Num_chequeLabel.Text = "Chèque N°:"
        '
        'IdLabel
        '
        IdLabel.AutoSize = True
        IdLabel.Location = New System.Drawing.Point(774, 75)
        IdLabel.Name = "IdLabel"
        IdLabel.Size = New System.Drawing.Size(19, 13)
        IdLabel.TabIndex = 25
        IdLabel.Text = "id:"
        IdLabel.Visible = False
        '
        'BeneficeLabel
        '
        BeneficeLabel.AutoSize = True
        BeneficeLabel.Location = New System.Drawing.Point(787, 144)
        BeneficeLabel.Name = "BeneficeLabel"
        BeneficeLabel.Size = New System.Drawing.Size(52, 13)
        BeneficeLabel.TabIndex = 26
        BeneficeLabel.Text = "benefice:"
        BeneficeLabel.Visible = False
        '
        'Net_lettresLabel
        '
        Net_lettresLabel.AutoSize = True
        Net_lettresLabel.Location = New System.Drawing.Point(824, 57)
        Net_lettresLabel.Name = "Net_lettresLabel"
        Net_lettresLabel.Size = New System.Drawing.Size(77, 13)
        Net_lettresLabel.TabIndex = 28
        Net_lettresLabel.Text = "Net en lettres:"
        Net_lettresLabel.Visible = False
        '
        'Libelle_TypeLabel
        '
        Libelle_TypeLabel.AutoSize = True
        Libelle_TypeLabel.Location = New System.Drawing.Point(20, 71)
        Libelle_TypeLabel.Name = "Libelle_TypeLabel"
        Libelle_TypeLabel.Size = New System.Drawing.Size(35, 13)
        Libelle_TypeLabel.TabIndex = 48
        Libelle_TypeLabel.Text = "Type:"
        '
        'MatriculeLabel
        '
        MatriculeLabel.AutoSize = True
        MatriculeLabel.Location = New System.Drawing.Point(20, 19)
        MatriculeLabel.Name = "MatriculeLabel"
        MatriculeLabel.Size = New System.Drawing.Size(54, 13)
        MatriculeLabel.TabIndex = 40
        MatriculeLabel.Text = "Matricule:"
        '
        'LibelleLabel
        '
        LibelleLabel.AutoSize = True
        LibelleLabel.Location = New System.Drawing.Point(20, 45)
        LibelleLabel.Name = "LibelleLabel"
        LibelleLabel.Size = New System.Drawing.Size(47, 13)
        LibelleLabel.TabIndex = 46
        LibelleLabel.Text = "Marque:"
        '
        'KilometrageLabel
        '
        KilometrageLabel.AutoSize = True
        KilometrageLabel.Location = New System.Drawing.Point(20, 120)
        KilometrageLabel.Name = "KilometrageLabel"
        KilometrageLabel.Size = New System.Drawing.Size(67, 13)
        KilometrageLabel.TabIndex = 42
        KilometrageLabel.Text = "Kilometrage:"
        '
        'SerieLabel
        '
        SerieLabel.AutoSize = True
        SerieLabel.Location = New System.Drawing.Point(20, 97)
        SerieLabel.Name = "SerieLabel"
        SerieLabel.Size = New System.Drawing.Size(35, 13)
        SerieLabel.TabIndex = 44
        SerieLabel.Text = "Serie:"
        '
        'RoueSecoursLabel
        '
        RoueSecoursLabel.AutoSize = True
        RoueSecoursLabel.Location = New System.Drawing.Point(14, 11)
        RoueSecoursLabel.Name = "RoueSecoursLabel"
        RoueSecoursLabel.Size = New System.Drawing.Size(77, 13)
        RoueSecoursLabel.TabIndex = 0
        RoueSecoursLabel.Text = "Roue Secours:"
        '
        'CricLabel
        '
        CricLabel.AutoSize = True
        CricLabel.Location = New System.Drawing.Point(14, 31)
        CricLabel.Name = "CricLabel"
        CricLabel.Size = New System.Drawing.Size(27, 13)
        CricLabel.TabIndex = 2
        CricLabel.Text = "cric:"
        '
        'ManivelleLabel
        '
        ManivelleLabel.AutoSize = True
        ManivelleLabel.Location = New System.Drawing.Point(14, 51)
        ManivelleLabel.Name = "ManivelleLabel"
        ManivelleLabel.Size = New System.Drawing.Size(55, 13)
        ManivelleLabel.TabIndex = 4
        ManivelleLabel.Text = "manivelle:"
        '
        'PosteRadioLabel
        '
        PosteRadioLabel.AutoSize = True
        PosteRadioLabel.Location = New System.Drawing.Point(14, 71)
        PosteRadioLabel.Name = "PosteRadioLabel"
        PosteRadioLabel.Size = New System.Drawing.Size(68, 13)
        PosteRadioLabel.TabIndex = 6
        PosteRadioLabel.Text = "poste Radio:"
        '
        'AntenneLabel
        '
        AntenneLabel.AutoSize = True
        AntenneLabel.Location = New System.Drawing.Point(14, 91)
        AntenneLabel.Name = "AntenneLabel"
        AntenneLabel.Size = New System.Drawing.Size(51, 13)
        AntenneLabel.TabIndex = 8
        AntenneLabel.Text = "antenne:"
        '
        'DiversEquipementLabel
        '
        DiversEquipementLabel.AutoSize = True
        DiversEquipementLabel.Location = New System.Drawing.Point(144, 11)
        DiversEquipementLabel.Name = "DiversEquipementLabel"
        DiversEquipementLabel.Size = New System.Drawing.Size(100, 13)
        DiversEquipementLabel.TabIndex = 10
        DiversEquipementLabel.Text = "Divers Equipement:"
        '
        'EtatCarosserieLabel
        '
        EtatCarosserieLabel.AutoSize = True
        EtatCarosserieLabel.Location = New System.Drawing.Point(19, 19)
        EtatCarosserieLabel.Name = "EtatCarosserieLabel"
        EtatCarosserieLabel.Size = New System.Drawing.Size(85, 13)
        EtatCarosserieLabel.TabIndex = 0
        EtatCarosserieLabel.Text = "Etat Carosserie:"
        '
        'AssocieLabel
        '
        AssocieLabel.AutoSize = True
        AssocieLabel.Location = New System.Drawing.Point(579, 10)
        AssocieLabel.Name = "AssocieLabel"
        AssocieLabel.Size = New System.Drawing.Size(46, 13)
        AssocieLabel.TabIndex = 32
        AssocieLabel.Text = "associe:"
        '
        'VidangeMoteurLabel
        '
        VidangeMoteurLabel.AutoSize = True
        VidangeMoteurLabel.Location = New System.Drawing.Point(10, 11)
        VidangeMoteurLabel.Name = "VidangeMoteurLabel"
        VidangeMoteurLabel.Size = New System.Drawing.Size(86, 13)
        VidangeMoteurLabel.TabIndex = 0
        VidangeMoteurLabel.Text = "Vidange Moteur:"
        '
        'Vidange_BoiteLabel
        '
        Vidange_BoiteLabel.AutoSize = True
        Vidange_BoiteLabel.Location = New System.Drawing.Point(19, 31)
        Vidange_BoiteLabel.Name = "Vidange_BoiteLabel"
        Vidange_BoiteLabel.Size = New System.Drawing.Size(76, 13)
        Vidange_BoiteLabel.TabIndex = 2
        Vidange_BoiteLabel.Text = "Vidange Boite:"
        '
        'FiltreAirLabel
        '
        FiltreAirLabel.AutoSize = True
        FiltreAirLabel.Location = New System.Drawing.Point(48, 51)
        FiltreAirLabel.Name = "FiltreAirLabel"
        FiltreAirLabel.Size = New System.Drawing.Size(51, 13)
        FiltreAirLabel.TabIndex = 4
        FiltreAirLabel.Text = "Filtre Air:"
        '
        'FiltreGasLabel
        '
        FiltreGasLabel.AutoSize = True
        FiltreGasLabel.Location = New System.Drawing.Point(41, 71)
        FiltreGasLabel.Name = "FiltreGasLabel"
        FiltreGasLabel.Size = New System.Drawing.Size(56, 13)
        FiltreGasLabel.TabIndex = 6
        FiltreGasLabel.Text = "Filtre Gas:"
        '
        'FiltreHuileLabel
        '
        FiltreHuileLabel.AutoSize = True
        FiltreHuileLabel.Location = New System.Drawing.Point(36, 91)
        FiltreHuileLabel.Name = "FiltreHuileLabel"
        FiltreHuileLabel.Size = New System.Drawing.Size(61, 13)
        FiltreHuileLabel.TabIndex = 8
        FiltreHuileLabel.Text = "Filtre Huile:"
        '
        'PlaquettesLabel
        '
        PlaquettesLabel.AutoSize = True
        PlaquettesLabel.Location = New System.Drawing.Point(35, 111)
        PlaquettesLabel.Name = "PlaquettesLabel"
        PlaquettesLabel.Size = New System.Drawing.Size(62, 13)
        PlaquettesLabel.TabIndex = 10
        PlaquettesLabel.Text = "Plaquettes:"
        '
        'KitEmbrayageLabel
        '
        KitEmbrayageLabel.AutoSize = True
        KitEmbrayageLabel.Location = New System.Drawing.Point(151, 11)
        KitEmbrayageLabel.Name = "KitEmbrayageLabel"
        KitEmbrayageLabel.Size = New System.Drawing.Size(80, 13)
        KitEmbrayageLabel.TabIndex = 12
        KitEmbrayageLabel.Text = "Kit Embrayage:"
        '
        'KitDistributionLabel
        '
        KitDistributionLabel.AutoSize = True
        KitDistributionLabel.Location = New System.Drawing.Point(152, 31)
        KitDistributionLabel.Name = "KitDistributionLabel"
        KitDistributionLabel.Size = New System.Drawing.Size(80, 13)
        KitDistributionLabel.TabIndex = 14
        KitDistributionLabel.Text = "Kit Distribution:"
        '
        'BougiesLabel
        '
        BougiesLabel.AutoSize = True
        BougiesLabel.Location = New System.Drawing.Point(181, 51)
        BougiesLabel.Name = "BougiesLabel"
        BougiesLabel.Size = New System.Drawing.Size(48, 13)
        BougiesLabel.TabIndex = 16
        BougiesLabel.Text = "Bougies:"
        '
        'ScannerLabel
        '
        ScannerLabel.AutoSize = True
        ScannerLabel.Location = New System.Drawing.Point(179, 71)
        ScannerLabel.Name = "ScannerLabel"
        ScannerLabel.Size = New System.Drawing.Size(50, 13)
        ScannerLabel.TabIndex = 18
        ScannerLabel.Text = "Scanner:"
        '
        'Filtre_ClimLabel
        '
        Filtre_ClimLabel.AutoSize = True
        Filtre_ClimLabel.Location = New System.Drawing.Point(175, 91)
        Filtre_ClimLabel.Name = "Filtre_ClimLabel"
        Filtre_ClimLabel.Size = New System.Drawing.Size(57, 13)
        Filtre_ClimLabel.TabIndex = 20
        Filtre_ClimLabel.Text = "Filtre Clim:"
        '
        'AutreServicesLabel
        '
        AutreServicesLabel.AutoSize = True
        AutreServicesLabel.Location = New System.Drawing.Point(285, 14)
        AutreServicesLabel.Name = "AutreServicesLabel"
        AutreServicesLabel.Size = New System.Drawing.Size(81, 13)
        AutreServicesLabel.TabIndex = 22
        AutreServicesLabel.Text = "Autre Services:"
        '
        'TravauxUtilesLabel
        '
        TravauxUtilesLabel.Location = New System.Drawing.Point(37, 134)
        TravauxUtilesLabel.Name = "TravauxUtilesLabel"
        TravauxUtilesLabel.Size = New System.Drawing.Size(192, 41)
        TravauxUtilesLabel.TabIndex = 24
        TravauxUtilesLabel.Text = "En sus des interventions demandées" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Faire tous travaux jugés utiles "
        '
        'MecanicienLabel
        '
        MecanicienLabel.AutoSize = True
        MecanicienLabel.Location = New System.Drawing.Point(299, 103)
        MecanicienLabel.Name = "MecanicienLabel"
        MecanicienLabel.Size = New System.Drawing.Size(63, 13)
        MecanicienLabel.TabIndex = 26
        MecanicienLabel.Text = "Mecanicien:"
        '
        'TypeHuileLabel
        '
        TypeHuileLabel.AutoSize = True
        TypeHuileLabel.Location = New System.Drawing.Point(303, 77)
        TypeHuileLabel.Name = "TypeHuileLabel"
        TypeHuileLabel.Size = New System.Drawing.Size(61, 13)
        TypeHuileLabel.TabIndex = 28
        TypeHuileLabel.Text = "Type Huile:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(23, 70)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(93, 13)
        Label3.TabIndex = 28
        Label3.Text = "NET A PAYER:"
        '
        'ValiderLabel
        '
        ValiderLabel.AutoSize = True
        ValiderLabel.Location = New System.Drawing.Point(803, 38)
        ValiderLabel.Name = "ValiderLabel"
        ValiderLabel.Size = New System.Drawing.Size(43, 13)
        ValiderLabel.TabIndex = 39
        ValiderLabel.Text = "Valider:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(239, 23)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(76, 13)
        Label4.TabIndex = 33
        Label4.Text = "Date Echéan.:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(37, 51)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(75, 13)
        Label1.TabIndex = 54
        Label1.Text = "N° conteneur:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(37, 25)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(85, 13)
        Label5.TabIndex = 50
        Label5.Text = "Nbr conteneurs:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(37, 78)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(55, 13)
        Label6.TabIndex = 52
        Label6.Text = "N° Sceau:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.pos_session_id_txt)
        Me.Panel1.Controls.Add(Me.SelectLivreur_btn)
        Me.Panel1.Controls.Add(Me.nom_livreur_txt)
        Me.Panel1.Controls.Add(Me.idLivreur_txt)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.TTCCheckBox)
        Me.Panel1.Controls.Add(ValiderLabel)
        Me.Panel1.Controls.Add(Me.ValiderCheckBox)
        Me.Panel1.Controls.Add(AssocieLabel)
        Me.Panel1.Controls.Add(Me.AssocieTextBoxX)
        Me.Panel1.Controls.Add(Me.Net_payerDoubleInput)
        Me.Panel1.Controls.Add(Me.SelectClient_btn)
        Me.Panel1.Controls.Add(Me.nom_client_txt)
        Me.Panel1.Controls.Add(Me.Type_effetLabel1)
        Me.Panel1.Controls.Add(Num_venteLabel)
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
        Me.Panel1.Location = New System.Drawing.Point(5, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.Panel1.Size = New System.Drawing.Size(1214, 104)
        Me.Panel1.TabIndex = 0
        '
        'SelectLivreur_btn
        '
        Me.SelectLivreur_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectLivreur_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SelectLivreur_btn.Location = New System.Drawing.Point(672, 65)
        Me.SelectLivreur_btn.Name = "SelectLivreur_btn"
        Me.SelectLivreur_btn.Size = New System.Drawing.Size(30, 24)
        Me.SelectLivreur_btn.TabIndex = 47
        Me.SelectLivreur_btn.ToolTip = "Sélectionner un livreur Ctrl+L"
        '
        'nom_livreur_txt
        '
        '
        '
        '
        Me.nom_livreur_txt.Border.Class = "TextBoxBorder"
        Me.nom_livreur_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nom_livreur_txt.ButtonCustom.Tooltip = ""
        Me.nom_livreur_txt.ButtonCustom2.Tooltip = ""
        Me.nom_livreur_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_livreur_txt.Location = New System.Drawing.Point(385, 65)
        Me.nom_livreur_txt.Name = "nom_livreur_txt"
        Me.nom_livreur_txt.PreventEnterBeep = True
        Me.nom_livreur_txt.ReadOnly = True
        Me.nom_livreur_txt.Size = New System.Drawing.Size(281, 24)
        Me.nom_livreur_txt.TabIndex = 46
        Me.nom_livreur_txt.Tag = "livreur"
        '
        'idLivreur_txt
        '
        Me.idLivreur_txt.Location = New System.Drawing.Point(708, 67)
        Me.idLivreur_txt.Name = "idLivreur_txt"
        Me.idLivreur_txt.ReadOnly = True
        Me.idLivreur_txt.Size = New System.Drawing.Size(100, 21)
        Me.idLivreur_txt.TabIndex = 43
        Me.idLivreur_txt.Tag = "id_livreur"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(342, 71)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 13)
        Me.Label8.TabIndex = 45
        Me.Label8.Text = "Livreur:"
        '
        'TTCCheckBox
        '
        Me.TTCCheckBox.AutoSize = True
        Me.TTCCheckBox.Location = New System.Drawing.Point(825, 8)
        Me.TTCCheckBox.Name = "TTCCheckBox"
        Me.TTCCheckBox.Size = New System.Drawing.Size(66, 17)
        Me.TTCCheckBox.TabIndex = 42
        Me.TTCCheckBox.Text = "Prix TTC"
        Me.TTCCheckBox.UseVisualStyleBackColor = True
        Me.TTCCheckBox.Visible = False
        '
        'ValiderCheckBox
        '
        Me.ValiderCheckBox.AutoSize = True
        Me.ValiderCheckBox.Enabled = False
        Me.ValiderCheckBox.Location = New System.Drawing.Point(849, 39)
        Me.ValiderCheckBox.Name = "ValiderCheckBox"
        Me.ValiderCheckBox.Size = New System.Drawing.Size(15, 14)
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
        Me.AssocieTextBoxX.Location = New System.Drawing.Point(631, 8)
        Me.AssocieTextBoxX.Name = "AssocieTextBoxX"
        Me.AssocieTextBoxX.PreventEnterBeep = True
        Me.AssocieTextBoxX.ReadOnly = True
        Me.AssocieTextBoxX.Size = New System.Drawing.Size(166, 21)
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
        '
        '
        '
        Me.Net_payerDoubleInput.ButtonCalculator.Tooltip = ""
        Me.Net_payerDoubleInput.ButtonClear.Tooltip = ""
        Me.Net_payerDoubleInput.ButtonCustom.Tooltip = ""
        Me.Net_payerDoubleInput.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Net_payerDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Net_payerDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Net_payerDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Net_payerDoubleInput.FocusHighlightColor = System.Drawing.Color.White
        Me.Net_payerDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Net_payerDoubleInput.ForeColor = System.Drawing.Color.Red
        Me.Net_payerDoubleInput.Increment = 1.0R
        Me.Net_payerDoubleInput.IsInputReadOnly = True
        Me.Net_payerDoubleInput.Location = New System.Drawing.Point(116, 64)
        Me.Net_payerDoubleInput.Name = "Net_payerDoubleInput"
        Me.Net_payerDoubleInput.Size = New System.Drawing.Size(218, 26)
        Me.Net_payerDoubleInput.TabIndex = 7
        Me.Net_payerDoubleInput.Tag = "Net_payer"
        '
        'SelectClient_btn
        '
        Me.SelectClient_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectClient_btn.Image = CType(resources.GetObject("SelectClient_btn.Image"), System.Drawing.Image)
        Me.SelectClient_btn.Location = New System.Drawing.Point(403, 34)
        Me.SelectClient_btn.Name = "SelectClient_btn"
        Me.SelectClient_btn.Size = New System.Drawing.Size(30, 24)
        Me.SelectClient_btn.TabIndex = 39
        Me.SelectClient_btn.ToolTip = "Sélectioner un tiers (Ctrl+T)"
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
        Me.nom_client_txt.Location = New System.Drawing.Point(116, 34)
        Me.nom_client_txt.Name = "nom_client_txt"
        Me.nom_client_txt.PreventEnterBeep = True
        Me.nom_client_txt.ReadOnly = True
        Me.nom_client_txt.Size = New System.Drawing.Size(281, 24)
        Me.nom_client_txt.TabIndex = 7
        Me.nom_client_txt.Tag = "tiers"
        '
        'Type_effetLabel1
        '
        Me.Type_effetLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Type_effetLabel1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Type_effetLabel1.ForeColor = System.Drawing.Color.Black
        Me.Type_effetLabel1.Location = New System.Drawing.Point(3, 7)
        Me.Type_effetLabel1.Name = "Type_effetLabel1"
        Me.Type_effetLabel1.Size = New System.Drawing.Size(197, 24)
        Me.Type_effetLabel1.TabIndex = 1
        Me.Type_effetLabel1.Tag = "Type_effet"
        Me.Type_effetLabel1.Text = "Bon de retour fournisseur"
        Me.Type_effetLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Date_effetDateTimePicker
        '
        Me.Date_effetDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Date_effetDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Date_effetDateTimePicker.Location = New System.Drawing.Point(446, 10)
        Me.Date_effetDateTimePicker.Name = "Date_effetDateTimePicker"
        Me.Date_effetDateTimePicker.Size = New System.Drawing.Size(123, 21)
        Me.Date_effetDateTimePicker.TabIndex = 3
        Me.Date_effetDateTimePicker.Tag = "Date_effet"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(434, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Code Tiers:"
        '
        'Id_clientTextBox
        '
        Me.Id_clientTextBox.Location = New System.Drawing.Point(501, 36)
        Me.Id_clientTextBox.Name = "Id_clientTextBox"
        Me.Id_clientTextBox.ReadOnly = True
        Me.Id_clientTextBox.Size = New System.Drawing.Size(100, 21)
        Me.Id_clientTextBox.TabIndex = 3
        Me.Id_clientTextBox.Tag = "id_tiers"
        '
        'Num_venteTextBox
        '
        Me.Num_venteTextBox.BackColor = System.Drawing.Color.Black
        Me.Num_venteTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num_venteTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_venteTextBox.ForeColor = System.Drawing.Color.Lime
        Me.Num_venteTextBox.Location = New System.Drawing.Point(202, 9)
        Me.Num_venteTextBox.Name = "Num_venteTextBox"
        Me.Num_venteTextBox.ReadOnly = True
        Me.Num_venteTextBox.Size = New System.Drawing.Size(195, 21)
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
        '
        '
        '
        Me.Ancien_soldeDoubleInput.ButtonCalculator.Tooltip = ""
        Me.Ancien_soldeDoubleInput.ButtonClear.Tooltip = ""
        Me.Ancien_soldeDoubleInput.ButtonCustom.Tooltip = ""
        Me.Ancien_soldeDoubleInput.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Ancien_soldeDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Ancien_soldeDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Ancien_soldeDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Ancien_soldeDoubleInput.Increment = 1.0R
        Me.Ancien_soldeDoubleInput.IsInputReadOnly = True
        Me.Ancien_soldeDoubleInput.Location = New System.Drawing.Point(688, 34)
        Me.Ancien_soldeDoubleInput.Name = "Ancien_soldeDoubleInput"
        Me.Ancien_soldeDoubleInput.Size = New System.Drawing.Size(109, 21)
        Me.Ancien_soldeDoubleInput.TabIndex = 15
        Me.Ancien_soldeDoubleInput.Tag = "Ancien_Solde"
        '
        'Tiers_lbl
        '
        Me.Tiers_lbl.AutoSize = True
        Me.Tiers_lbl.BackColor = System.Drawing.Color.Transparent
        Me.Tiers_lbl.Location = New System.Drawing.Point(6, 40)
        Me.Tiers_lbl.Name = "Tiers_lbl"
        Me.Tiers_lbl.Size = New System.Drawing.Size(110, 13)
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
        '
        '
        '
        Me.Net_payerDoubleInput1.ButtonCalculator.Tooltip = ""
        Me.Net_payerDoubleInput1.ButtonClear.Tooltip = ""
        Me.Net_payerDoubleInput1.ButtonCustom.Tooltip = ""
        Me.Net_payerDoubleInput1.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Net_payerDoubleInput1.ButtonDropDown.Tooltip = ""
        Me.Net_payerDoubleInput1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Net_payerDoubleInput1.ButtonFreeText.Tooltip = ""
        Me.Net_payerDoubleInput1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Net_payerDoubleInput1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Net_payerDoubleInput1.Increment = 1.0R
        Me.Net_payerDoubleInput1.IsInputReadOnly = True
        Me.Net_payerDoubleInput1.Location = New System.Drawing.Point(450, 126)
        Me.Net_payerDoubleInput1.Name = "Net_payerDoubleInput1"
        Me.Net_payerDoubleInput1.Size = New System.Drawing.Size(355, 31)
        Me.Net_payerDoubleInput1.TabIndex = 5
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.MouvementStock_tab)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(5, 387)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.Panel2.Size = New System.Drawing.Size(1084, 212)
        Me.Panel2.TabIndex = 1
        '
        'MouvementStock_tab
        '
        Me.MouvementStock_tab.Controls.Add(Me.TabPage1)
        Me.MouvementStock_tab.Controls.Add(Me.TabPage3)
        Me.MouvementStock_tab.Controls.Add(Me.TabPage2)
        Me.MouvementStock_tab.Controls.Add(Me.TabPage8)
        Me.MouvementStock_tab.Controls.Add(Me.TabPage6)
        Me.MouvementStock_tab.Controls.Add(Me.TabPage4)
        Me.MouvementStock_tab.Controls.Add(Me.TabPage5)
        Me.MouvementStock_tab.Controls.Add(Me.TabPage7)
        Me.MouvementStock_tab.Controls.Add(Me.TabPage9)
        Me.MouvementStock_tab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MouvementStock_tab.Location = New System.Drawing.Point(0, 10)
        Me.MouvementStock_tab.Name = "MouvementStock_tab"
        Me.MouvementStock_tab.SelectedIndex = 0
        Me.MouvementStock_tab.Size = New System.Drawing.Size(1084, 202)
        Me.MouvementStock_tab.TabIndex = 0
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
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1076, 176)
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
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(428, 150)
        Me.GroupBox2.TabIndex = 33
        Me.GroupBox2.TabStop = False
        '
        'Date_echeance_dte
        '
        Me.Date_echeance_dte.EditValue = Nothing
        Me.Date_echeance_dte.Location = New System.Drawing.Point(318, 20)
        Me.Date_echeance_dte.Name = "Date_echeance_dte"
        Me.Date_echeance_dte.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Date_echeance_dte.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Date_echeance_dte.Size = New System.Drawing.Size(100, 20)
        Me.Date_echeance_dte.TabIndex = 34
        Me.Date_echeance_dte.Tag = "DATE_ECHEANCE"
        '
        'ModePaiement_txt
        '
        Me.ModePaiement_txt.Enabled = False
        Me.ModePaiement_txt.Location = New System.Drawing.Point(79, 20)
        Me.ModePaiement_txt.Name = "ModePaiement_txt"
        Me.ModePaiement_txt.Size = New System.Drawing.Size(128, 20)
        Me.ModePaiement_txt.TabIndex = 31
        Me.ModePaiement_txt.Tag = "Mode"
        '
        'SelectModePaiement_btn
        '
        Me.SelectModePaiement_btn.Image = CType(resources.GetObject("SelectModePaiement_btn.Image"), System.Drawing.Image)
        Me.SelectModePaiement_btn.Location = New System.Drawing.Point(208, 19)
        Me.SelectModePaiement_btn.Name = "SelectModePaiement_btn"
        Me.SelectModePaiement_btn.Size = New System.Drawing.Size(22, 21)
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
        '
        '
        '
        Me.Montant_htDoubleInput.ButtonCalculator.Tooltip = ""
        Me.Montant_htDoubleInput.ButtonClear.Tooltip = ""
        Me.Montant_htDoubleInput.ButtonCustom.Tooltip = ""
        Me.Montant_htDoubleInput.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Montant_htDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Montant_htDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Montant_htDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Montant_htDoubleInput.Increment = 1.0R
        Me.Montant_htDoubleInput.IsInputReadOnly = True
        Me.Montant_htDoubleInput.Location = New System.Drawing.Point(79, 44)
        Me.Montant_htDoubleInput.Name = "Montant_htDoubleInput"
        Me.Montant_htDoubleInput.Size = New System.Drawing.Size(128, 21)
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
        '
        '
        '
        Me.TimbreDoubleInput.ButtonCalculator.Tooltip = ""
        Me.TimbreDoubleInput.ButtonClear.Tooltip = ""
        Me.TimbreDoubleInput.ButtonCustom.Tooltip = ""
        Me.TimbreDoubleInput.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.TimbreDoubleInput.ButtonDropDown.Tooltip = ""
        Me.TimbreDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TimbreDoubleInput.ButtonFreeText.Tooltip = ""
        Me.TimbreDoubleInput.Increment = 1.0R
        Me.TimbreDoubleInput.IsInputReadOnly = True
        Me.TimbreDoubleInput.Location = New System.Drawing.Point(79, 93)
        Me.TimbreDoubleInput.Name = "TimbreDoubleInput"
        Me.TimbreDoubleInput.Size = New System.Drawing.Size(128, 21)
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
        '
        '
        '
        Me.TVADoubleInput.ButtonCalculator.Tooltip = ""
        Me.TVADoubleInput.ButtonClear.Tooltip = ""
        Me.TVADoubleInput.ButtonCustom.Tooltip = ""
        Me.TVADoubleInput.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.TVADoubleInput.ButtonDropDown.Tooltip = ""
        Me.TVADoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.TVADoubleInput.ButtonFreeText.Tooltip = ""
        Me.TVADoubleInput.Increment = 1.0R
        Me.TVADoubleInput.IsInputReadOnly = True
        Me.TVADoubleInput.Location = New System.Drawing.Point(79, 70)
        Me.TVADoubleInput.Name = "TVADoubleInput"
        Me.TVADoubleInput.Size = New System.Drawing.Size(128, 21)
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
        '
        '
        '
        Me.Ris_pourcentageDoubleInput.ButtonCalculator.Tooltip = ""
        Me.Ris_pourcentageDoubleInput.ButtonClear.Tooltip = ""
        Me.Ris_pourcentageDoubleInput.ButtonCustom.Tooltip = ""
        Me.Ris_pourcentageDoubleInput.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Ris_pourcentageDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Ris_pourcentageDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Ris_pourcentageDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Ris_pourcentageDoubleInput.Enabled = False
        Me.Ris_pourcentageDoubleInput.Increment = 1.0R
        Me.Ris_pourcentageDoubleInput.Location = New System.Drawing.Point(359, 71)
        Me.Ris_pourcentageDoubleInput.Name = "Ris_pourcentageDoubleInput"
        Me.Ris_pourcentageDoubleInput.Size = New System.Drawing.Size(59, 21)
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
        '
        '
        '
        Me.Ris_chiffreDoubleInput.ButtonCalculator.Tooltip = ""
        Me.Ris_chiffreDoubleInput.ButtonClear.Tooltip = ""
        Me.Ris_chiffreDoubleInput.ButtonCustom.Tooltip = ""
        Me.Ris_chiffreDoubleInput.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Ris_chiffreDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Ris_chiffreDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Ris_chiffreDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Ris_chiffreDoubleInput.Enabled = False
        Me.Ris_chiffreDoubleInput.Increment = 1.0R
        Me.Ris_chiffreDoubleInput.Location = New System.Drawing.Point(290, 44)
        Me.Ris_chiffreDoubleInput.Name = "Ris_chiffreDoubleInput"
        Me.Ris_chiffreDoubleInput.Size = New System.Drawing.Size(128, 21)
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
        Me.Num_chequeTextBoxX.Location = New System.Drawing.Point(79, 119)
        Me.Num_chequeTextBoxX.Name = "Num_chequeTextBoxX"
        Me.Num_chequeTextBoxX.PreventEnterBeep = True
        Me.Num_chequeTextBoxX.Size = New System.Drawing.Size(128, 21)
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
        Me.GroupBox1.Location = New System.Drawing.Point(439, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(290, 150)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Reglement"
        '
        'AjouterReg_btn
        '
        Me.AjouterReg_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AjouterReg_btn.Image = CType(resources.GetObject("AjouterReg_btn.Image"), System.Drawing.Image)
        Me.AjouterReg_btn.Location = New System.Drawing.Point(182, 18)
        Me.AjouterReg_btn.Name = "AjouterReg_btn"
        Me.AjouterReg_btn.Size = New System.Drawing.Size(89, 73)
        Me.AjouterReg_btn.TabIndex = 14
        Me.AjouterReg_btn.Text = "Ctrl+V"
        Me.AjouterReg_btn.ToolTip = "Ajouter un règlement"
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX4.Image = CType(resources.GetObject("ButtonX4.Image"), System.Drawing.Image)
        Me.ButtonX4.Location = New System.Drawing.Point(69, 109)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(89, 25)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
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
        '
        '
        '
        Me.ResteDoubleInput.ButtonCalculator.Tooltip = ""
        Me.ResteDoubleInput.ButtonClear.Tooltip = ""
        Me.ResteDoubleInput.ButtonCustom.Tooltip = ""
        Me.ResteDoubleInput.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.ResteDoubleInput.ButtonDropDown.Tooltip = ""
        Me.ResteDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.ResteDoubleInput.ButtonFreeText.Tooltip = ""
        Me.ResteDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResteDoubleInput.Increment = 1.0R
        Me.ResteDoubleInput.IsInputReadOnly = True
        Me.ResteDoubleInput.Location = New System.Drawing.Point(7, 72)
        Me.ResteDoubleInput.Name = "ResteDoubleInput"
        Me.ResteDoubleInput.Size = New System.Drawing.Size(158, 20)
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
        '
        '
        '
        Me.PayementDoubleInput.ButtonCalculator.Tooltip = ""
        Me.PayementDoubleInput.ButtonClear.Tooltip = ""
        Me.PayementDoubleInput.ButtonCustom.Tooltip = ""
        Me.PayementDoubleInput.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.PayementDoubleInput.ButtonDropDown.Tooltip = ""
        Me.PayementDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.PayementDoubleInput.ButtonFreeText.Tooltip = ""
        Me.PayementDoubleInput.Increment = 1.0R
        Me.PayementDoubleInput.IsInputReadOnly = True
        Me.PayementDoubleInput.Location = New System.Drawing.Point(7, 34)
        Me.PayementDoubleInput.Name = "PayementDoubleInput"
        Me.PayementDoubleInput.Size = New System.Drawing.Size(158, 21)
        Me.PayementDoubleInput.TabIndex = 11
        Me.PayementDoubleInput.Tag = "Payement"
        '
        'Net_lettresLabel1
        '
        Me.Net_lettresLabel1.BackColor = System.Drawing.Color.White
        Me.Net_lettresLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Net_lettresLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Net_lettresLabel1.Location = New System.Drawing.Point(821, 77)
        Me.Net_lettresLabel1.Name = "Net_lettresLabel1"
        Me.Net_lettresLabel1.Size = New System.Drawing.Size(106, 53)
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
        '
        '
        '
        Me.BeneficeDoubleInput.ButtonCalculator.Tooltip = ""
        Me.BeneficeDoubleInput.ButtonClear.Tooltip = ""
        Me.BeneficeDoubleInput.ButtonCustom.Tooltip = ""
        Me.BeneficeDoubleInput.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.BeneficeDoubleInput.ButtonDropDown.Tooltip = ""
        Me.BeneficeDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.BeneficeDoubleInput.ButtonFreeText.Tooltip = ""
        Me.BeneficeDoubleInput.Increment = 1.0R
        Me.BeneficeDoubleInput.Location = New System.Drawing.Point(844, 144)
        Me.BeneficeDoubleInput.Name = "BeneficeDoubleInput"
        Me.BeneficeDoubleInput.ShowUpDown = True
        Me.BeneficeDoubleInput.Size = New System.Drawing.Size(80, 21)
        Me.BeneficeDoubleInput.TabIndex = 27
        Me.BeneficeDoubleInput.Tag = "marge"
        Me.BeneficeDoubleInput.UseWaitCursor = True
        Me.BeneficeDoubleInput.Visible = False
        '
        'IdTextBox
        '
        Me.IdTextBox.Location = New System.Drawing.Point(738, 15)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.Size = New System.Drawing.Size(100, 21)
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
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1076, 176)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Règlements"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.Image = Global.MIMENIA.My.Resources.Resources.convert_16x16
        Me.ButtonX2.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonX2.Location = New System.Drawing.Point(553, 46)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(134, 27)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.TabIndex = 40
        Me.ButtonX2.Text = "Actualiser"
        Me.ButtonX2.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'DeleteReg_btn
        '
        Me.DeleteReg_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DeleteReg_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.DeleteReg_btn.Location = New System.Drawing.Point(553, 17)
        Me.DeleteReg_btn.Name = "DeleteReg_btn"
        Me.DeleteReg_btn.Size = New System.Drawing.Size(134, 27)
        Me.DeleteReg_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DeleteReg_btn.TabIndex = 40
        Me.DeleteReg_btn.Text = "Supp. Règlement"
        Me.DeleteReg_btn.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'ReglementDataGridViewX
        '
        Me.ReglementDataGridViewX.AllowUserToAddRows = False
        Me.ReglementDataGridViewX.AllowUserToDeleteRows = False
        Me.ReglementDataGridViewX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ReglementDataGridViewX.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ReglementDataGridViewX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ReglementDataGridViewX.DefaultCellStyle = DataGridViewCellStyle2
        Me.ReglementDataGridViewX.EnableHeadersVisualStyles = False
        Me.ReglementDataGridViewX.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.ReglementDataGridViewX.Location = New System.Drawing.Point(12, 17)
        Me.ReglementDataGridViewX.MultiSelect = False
        Me.ReglementDataGridViewX.Name = "ReglementDataGridViewX"
        Me.ReglementDataGridViewX.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ReglementDataGridViewX.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.ReglementDataGridViewX.RowHeadersWidth = 10
        Me.ReglementDataGridViewX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ReglementDataGridViewX.Size = New System.Drawing.Size(513, 150)
        Me.ReglementDataGridViewX.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TabPage2.Controls.Add(ObservationLabel)
        Me.TabPage2.Controls.Add(Me.ObservationTextBoxX)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1076, 176)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Observation"
        '
        'ObservationTextBoxX
        '
        Me.ObservationTextBoxX.Border.Class = "TextBoxBorder"
        Me.ObservationTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ObservationTextBoxX.ButtonCustom.Tooltip = ""
        Me.ObservationTextBoxX.ButtonCustom2.Tooltip = ""
        Me.ObservationTextBoxX.Location = New System.Drawing.Point(80, 16)
        Me.ObservationTextBoxX.Multiline = True
        Me.ObservationTextBoxX.Name = "ObservationTextBoxX"
        Me.ObservationTextBoxX.PreventEnterBeep = True
        Me.ObservationTextBoxX.Size = New System.Drawing.Size(434, 150)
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
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(1076, 176)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Port"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'numero_conteneur_txt
        '
        Me.numero_conteneur_txt.Border.Class = "TextBoxBorder"
        Me.numero_conteneur_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.numero_conteneur_txt.ButtonCustom.Tooltip = ""
        Me.numero_conteneur_txt.ButtonCustom2.Tooltip = ""
        Me.numero_conteneur_txt.Location = New System.Drawing.Point(131, 48)
        Me.numero_conteneur_txt.Name = "numero_conteneur_txt"
        Me.numero_conteneur_txt.PreventEnterBeep = True
        Me.numero_conteneur_txt.Size = New System.Drawing.Size(226, 21)
        Me.numero_conteneur_txt.TabIndex = 55
        Me.numero_conteneur_txt.Tag = "numero_conteneur"
        '
        'numero_sceau_txt
        '
        Me.numero_sceau_txt.Border.Class = "TextBoxBorder"
        Me.numero_sceau_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.numero_sceau_txt.ButtonCustom.Tooltip = ""
        Me.numero_sceau_txt.ButtonCustom2.Tooltip = ""
        Me.numero_sceau_txt.Location = New System.Drawing.Point(131, 75)
        Me.numero_sceau_txt.Name = "numero_sceau_txt"
        Me.numero_sceau_txt.PreventEnterBeep = True
        Me.numero_sceau_txt.Size = New System.Drawing.Size(226, 21)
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
        '
        '
        '
        Me.nombre_conteneur_dbl.ButtonCalculator.Tooltip = ""
        Me.nombre_conteneur_dbl.ButtonClear.Tooltip = ""
        Me.nombre_conteneur_dbl.ButtonCustom.Tooltip = ""
        Me.nombre_conteneur_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.nombre_conteneur_dbl.ButtonDropDown.Tooltip = ""
        Me.nombre_conteneur_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.nombre_conteneur_dbl.ButtonFreeText.Tooltip = ""
        Me.nombre_conteneur_dbl.Location = New System.Drawing.Point(131, 21)
        Me.nombre_conteneur_dbl.Name = "nombre_conteneur_dbl"
        Me.nombre_conteneur_dbl.Size = New System.Drawing.Size(95, 21)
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
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1076, 176)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Véhicule"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'MatriculeTextBoxX
        '
        Me.MatriculeTextBoxX.Border.Class = "TextBoxBorder"
        Me.MatriculeTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MatriculeTextBoxX.ButtonCustom.Tooltip = ""
        Me.MatriculeTextBoxX.ButtonCustom2.Tooltip = ""
        Me.MatriculeTextBoxX.Location = New System.Drawing.Point(93, 16)
        Me.MatriculeTextBoxX.Name = "MatriculeTextBoxX"
        Me.MatriculeTextBoxX.PreventEnterBeep = True
        Me.MatriculeTextBoxX.Size = New System.Drawing.Size(146, 21)
        Me.MatriculeTextBoxX.TabIndex = 41
        Me.MatriculeTextBoxX.Tag = "Matricule"
        '
        'Libelle_TypeTextBoxX
        '
        Me.Libelle_TypeTextBoxX.Border.Class = "TextBoxBorder"
        Me.Libelle_TypeTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Libelle_TypeTextBoxX.ButtonCustom.Tooltip = ""
        Me.Libelle_TypeTextBoxX.ButtonCustom2.Tooltip = ""
        Me.Libelle_TypeTextBoxX.Location = New System.Drawing.Point(93, 68)
        Me.Libelle_TypeTextBoxX.Name = "Libelle_TypeTextBoxX"
        Me.Libelle_TypeTextBoxX.PreventEnterBeep = True
        Me.Libelle_TypeTextBoxX.Size = New System.Drawing.Size(146, 21)
        Me.Libelle_TypeTextBoxX.TabIndex = 49
        Me.Libelle_TypeTextBoxX.Tag = "Type"
        '
        'LibelleTextBoxX
        '
        Me.LibelleTextBoxX.Border.Class = "TextBoxBorder"
        Me.LibelleTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LibelleTextBoxX.ButtonCustom.Tooltip = ""
        Me.LibelleTextBoxX.ButtonCustom2.Tooltip = ""
        Me.LibelleTextBoxX.Location = New System.Drawing.Point(93, 42)
        Me.LibelleTextBoxX.Name = "LibelleTextBoxX"
        Me.LibelleTextBoxX.PreventEnterBeep = True
        Me.LibelleTextBoxX.Size = New System.Drawing.Size(146, 21)
        Me.LibelleTextBoxX.TabIndex = 47
        Me.LibelleTextBoxX.Tag = "Marque"
        '
        'SerieTextBoxX
        '
        Me.SerieTextBoxX.Border.Class = "TextBoxBorder"
        Me.SerieTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SerieTextBoxX.ButtonCustom.Tooltip = ""
        Me.SerieTextBoxX.ButtonCustom2.Tooltip = ""
        Me.SerieTextBoxX.Location = New System.Drawing.Point(93, 94)
        Me.SerieTextBoxX.Name = "SerieTextBoxX"
        Me.SerieTextBoxX.PreventEnterBeep = True
        Me.SerieTextBoxX.Size = New System.Drawing.Size(146, 21)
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
        '
        '
        '
        Me.KilometrageIntegerInput.ButtonCalculator.Tooltip = ""
        Me.KilometrageIntegerInput.ButtonClear.Tooltip = ""
        Me.KilometrageIntegerInput.ButtonCustom.Tooltip = ""
        Me.KilometrageIntegerInput.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.KilometrageIntegerInput.ButtonDropDown.Tooltip = ""
        Me.KilometrageIntegerInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.KilometrageIntegerInput.ButtonFreeText.Tooltip = ""
        Me.KilometrageIntegerInput.Location = New System.Drawing.Point(93, 120)
        Me.KilometrageIntegerInput.Name = "KilometrageIntegerInput"
        Me.KilometrageIntegerInput.Size = New System.Drawing.Size(146, 21)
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
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1076, 176)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Equipement du véhicule"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DiversEquipementTextBoxX
        '
        Me.DiversEquipementTextBoxX.Border.Class = "TextBoxBorder"
        Me.DiversEquipementTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DiversEquipementTextBoxX.ButtonCustom.Tooltip = ""
        Me.DiversEquipementTextBoxX.ButtonCustom2.Tooltip = ""
        Me.DiversEquipementTextBoxX.Location = New System.Drawing.Point(249, 11)
        Me.DiversEquipementTextBoxX.Multiline = True
        Me.DiversEquipementTextBoxX.Name = "DiversEquipementTextBoxX"
        Me.DiversEquipementTextBoxX.PreventEnterBeep = True
        Me.DiversEquipementTextBoxX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DiversEquipementTextBoxX.Size = New System.Drawing.Size(342, 74)
        Me.DiversEquipementTextBoxX.TabIndex = 11
        Me.DiversEquipementTextBoxX.Tag = "DiversEquipement"
        '
        'AntenneCheckBox
        '
        Me.AntenneCheckBox.AutoSize = True
        Me.AntenneCheckBox.Location = New System.Drawing.Point(99, 91)
        Me.AntenneCheckBox.Name = "AntenneCheckBox"
        Me.AntenneCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.AntenneCheckBox.TabIndex = 9
        Me.AntenneCheckBox.Tag = "Antenne"
        Me.AntenneCheckBox.UseVisualStyleBackColor = True
        '
        'PosteRadioCheckBox
        '
        Me.PosteRadioCheckBox.AutoSize = True
        Me.PosteRadioCheckBox.Location = New System.Drawing.Point(99, 71)
        Me.PosteRadioCheckBox.Name = "PosteRadioCheckBox"
        Me.PosteRadioCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.PosteRadioCheckBox.TabIndex = 7
        Me.PosteRadioCheckBox.Tag = "PosteRadio"
        Me.PosteRadioCheckBox.UseVisualStyleBackColor = True
        '
        'ManivelleCheckBox
        '
        Me.ManivelleCheckBox.AutoSize = True
        Me.ManivelleCheckBox.Location = New System.Drawing.Point(99, 51)
        Me.ManivelleCheckBox.Name = "ManivelleCheckBox"
        Me.ManivelleCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.ManivelleCheckBox.TabIndex = 5
        Me.ManivelleCheckBox.Tag = "Manivelle"
        Me.ManivelleCheckBox.UseVisualStyleBackColor = True
        '
        'CricCheckBox
        '
        Me.CricCheckBox.AutoSize = True
        Me.CricCheckBox.Location = New System.Drawing.Point(99, 31)
        Me.CricCheckBox.Name = "CricCheckBox"
        Me.CricCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.CricCheckBox.TabIndex = 3
        Me.CricCheckBox.Tag = "Cric"
        Me.CricCheckBox.UseVisualStyleBackColor = True
        '
        'RoueSecoursCheckBox
        '
        Me.RoueSecoursCheckBox.AutoSize = True
        Me.RoueSecoursCheckBox.Location = New System.Drawing.Point(99, 11)
        Me.RoueSecoursCheckBox.Name = "RoueSecoursCheckBox"
        Me.RoueSecoursCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.RoueSecoursCheckBox.TabIndex = 1
        Me.RoueSecoursCheckBox.Tag = "RoueSecours"
        Me.RoueSecoursCheckBox.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(EtatCarosserieLabel)
        Me.TabPage5.Controls.Add(Me.EtatCarosserieTextBoxX)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1076, 176)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Etat du véhicule"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'EtatCarosserieTextBoxX
        '
        Me.EtatCarosserieTextBoxX.Border.Class = "TextBoxBorder"
        Me.EtatCarosserieTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EtatCarosserieTextBoxX.ButtonCustom.Tooltip = ""
        Me.EtatCarosserieTextBoxX.ButtonCustom2.Tooltip = ""
        Me.EtatCarosserieTextBoxX.Location = New System.Drawing.Point(106, 16)
        Me.EtatCarosserieTextBoxX.Multiline = True
        Me.EtatCarosserieTextBoxX.Name = "EtatCarosserieTextBoxX"
        Me.EtatCarosserieTextBoxX.PreventEnterBeep = True
        Me.EtatCarosserieTextBoxX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EtatCarosserieTextBoxX.Size = New System.Drawing.Size(346, 141)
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
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1076, 176)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Services rapides"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TypeHuileTextBoxX
        '
        Me.TypeHuileTextBoxX.Border.Class = "TextBoxBorder"
        Me.TypeHuileTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TypeHuileTextBoxX.ButtonCustom.Tooltip = ""
        Me.TypeHuileTextBoxX.ButtonCustom2.Tooltip = ""
        Me.TypeHuileTextBoxX.Location = New System.Drawing.Point(370, 74)
        Me.TypeHuileTextBoxX.Name = "TypeHuileTextBoxX"
        Me.TypeHuileTextBoxX.PreventEnterBeep = True
        Me.TypeHuileTextBoxX.Size = New System.Drawing.Size(266, 21)
        Me.TypeHuileTextBoxX.TabIndex = 29
        Me.TypeHuileTextBoxX.Tag = "TypeHuile"
        '
        'MecanicienTextBoxX
        '
        Me.MecanicienTextBoxX.Border.Class = "TextBoxBorder"
        Me.MecanicienTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MecanicienTextBoxX.ButtonCustom.Tooltip = ""
        Me.MecanicienTextBoxX.ButtonCustom2.Tooltip = ""
        Me.MecanicienTextBoxX.Location = New System.Drawing.Point(370, 100)
        Me.MecanicienTextBoxX.Name = "MecanicienTextBoxX"
        Me.MecanicienTextBoxX.PreventEnterBeep = True
        Me.MecanicienTextBoxX.Size = New System.Drawing.Size(266, 21)
        Me.MecanicienTextBoxX.TabIndex = 27
        Me.MecanicienTextBoxX.Tag = "Mecanicien"
        '
        'TravauxUtilesCheckBox
        '
        Me.TravauxUtilesCheckBox.AutoSize = True
        Me.TravauxUtilesCheckBox.Location = New System.Drawing.Point(235, 137)
        Me.TravauxUtilesCheckBox.Name = "TravauxUtilesCheckBox"
        Me.TravauxUtilesCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.TravauxUtilesCheckBox.TabIndex = 25
        Me.TravauxUtilesCheckBox.Tag = "TravauxUtiles"
        Me.TravauxUtilesCheckBox.UseVisualStyleBackColor = True
        '
        'AutreServicesTextBoxX
        '
        Me.AutreServicesTextBoxX.Border.Class = "TextBoxBorder"
        Me.AutreServicesTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AutreServicesTextBoxX.ButtonCustom.Tooltip = ""
        Me.AutreServicesTextBoxX.ButtonCustom2.Tooltip = ""
        Me.AutreServicesTextBoxX.Location = New System.Drawing.Point(370, 11)
        Me.AutreServicesTextBoxX.Multiline = True
        Me.AutreServicesTextBoxX.Name = "AutreServicesTextBoxX"
        Me.AutreServicesTextBoxX.PreventEnterBeep = True
        Me.AutreServicesTextBoxX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.AutreServicesTextBoxX.Size = New System.Drawing.Size(266, 57)
        Me.AutreServicesTextBoxX.TabIndex = 23
        Me.AutreServicesTextBoxX.Tag = "AutreServices"
        '
        'Filtre_ClimCheckBox
        '
        Me.Filtre_ClimCheckBox.AutoSize = True
        Me.Filtre_ClimCheckBox.Location = New System.Drawing.Point(235, 90)
        Me.Filtre_ClimCheckBox.Name = "Filtre_ClimCheckBox"
        Me.Filtre_ClimCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.Filtre_ClimCheckBox.TabIndex = 21
        Me.Filtre_ClimCheckBox.Tag = "Filtre Clim"
        Me.Filtre_ClimCheckBox.UseVisualStyleBackColor = True
        '
        'ScannerCheckBox
        '
        Me.ScannerCheckBox.AutoSize = True
        Me.ScannerCheckBox.Location = New System.Drawing.Point(235, 70)
        Me.ScannerCheckBox.Name = "ScannerCheckBox"
        Me.ScannerCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.ScannerCheckBox.TabIndex = 19
        Me.ScannerCheckBox.Tag = "Scanner"
        Me.ScannerCheckBox.UseVisualStyleBackColor = True
        '
        'BougiesCheckBox
        '
        Me.BougiesCheckBox.AutoSize = True
        Me.BougiesCheckBox.Location = New System.Drawing.Point(235, 50)
        Me.BougiesCheckBox.Name = "BougiesCheckBox"
        Me.BougiesCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.BougiesCheckBox.TabIndex = 17
        Me.BougiesCheckBox.Tag = "Bougies"
        Me.BougiesCheckBox.UseVisualStyleBackColor = True
        '
        'KitDistributionCheckBox
        '
        Me.KitDistributionCheckBox.AutoSize = True
        Me.KitDistributionCheckBox.Location = New System.Drawing.Point(235, 30)
        Me.KitDistributionCheckBox.Name = "KitDistributionCheckBox"
        Me.KitDistributionCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.KitDistributionCheckBox.TabIndex = 15
        Me.KitDistributionCheckBox.Tag = "KitDistribution"
        Me.KitDistributionCheckBox.UseVisualStyleBackColor = True
        '
        'KitEmbrayageCheckBox
        '
        Me.KitEmbrayageCheckBox.AutoSize = True
        Me.KitEmbrayageCheckBox.Location = New System.Drawing.Point(235, 10)
        Me.KitEmbrayageCheckBox.Name = "KitEmbrayageCheckBox"
        Me.KitEmbrayageCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.KitEmbrayageCheckBox.TabIndex = 13
        Me.KitEmbrayageCheckBox.Tag = "KitEmbrayage"
        Me.KitEmbrayageCheckBox.UseVisualStyleBackColor = True
        '
        'PlaquettesCheckBox
        '
        Me.PlaquettesCheckBox.AutoSize = True
        Me.PlaquettesCheckBox.Location = New System.Drawing.Point(101, 110)
        Me.PlaquettesCheckBox.Name = "PlaquettesCheckBox"
        Me.PlaquettesCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.PlaquettesCheckBox.TabIndex = 11
        Me.PlaquettesCheckBox.Tag = "Plaquettes"
        Me.PlaquettesCheckBox.UseVisualStyleBackColor = True
        '
        'FiltreHuileCheckBox
        '
        Me.FiltreHuileCheckBox.AutoSize = True
        Me.FiltreHuileCheckBox.Location = New System.Drawing.Point(101, 90)
        Me.FiltreHuileCheckBox.Name = "FiltreHuileCheckBox"
        Me.FiltreHuileCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.FiltreHuileCheckBox.TabIndex = 9
        Me.FiltreHuileCheckBox.Tag = "FiltreHuile"
        Me.FiltreHuileCheckBox.UseVisualStyleBackColor = True
        '
        'FiltreGasCheckBox
        '
        Me.FiltreGasCheckBox.AutoSize = True
        Me.FiltreGasCheckBox.Location = New System.Drawing.Point(101, 70)
        Me.FiltreGasCheckBox.Name = "FiltreGasCheckBox"
        Me.FiltreGasCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.FiltreGasCheckBox.TabIndex = 7
        Me.FiltreGasCheckBox.Tag = "FiltreGas"
        Me.FiltreGasCheckBox.UseVisualStyleBackColor = True
        '
        'FiltreAirCheckBox
        '
        Me.FiltreAirCheckBox.AutoSize = True
        Me.FiltreAirCheckBox.Location = New System.Drawing.Point(101, 50)
        Me.FiltreAirCheckBox.Name = "FiltreAirCheckBox"
        Me.FiltreAirCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.FiltreAirCheckBox.TabIndex = 5
        Me.FiltreAirCheckBox.Tag = "FiltreAir"
        Me.FiltreAirCheckBox.UseVisualStyleBackColor = True
        '
        'Vidange_BoiteCheckBox
        '
        Me.Vidange_BoiteCheckBox.AutoSize = True
        Me.Vidange_BoiteCheckBox.Location = New System.Drawing.Point(101, 30)
        Me.Vidange_BoiteCheckBox.Name = "Vidange_BoiteCheckBox"
        Me.Vidange_BoiteCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.Vidange_BoiteCheckBox.TabIndex = 3
        Me.Vidange_BoiteCheckBox.Tag = "Vidange Boite"
        Me.Vidange_BoiteCheckBox.UseVisualStyleBackColor = True
        '
        'VidangeMoteurCheckBox
        '
        Me.VidangeMoteurCheckBox.AutoSize = True
        Me.VidangeMoteurCheckBox.Location = New System.Drawing.Point(101, 10)
        Me.VidangeMoteurCheckBox.Name = "VidangeMoteurCheckBox"
        Me.VidangeMoteurCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.VidangeMoteurCheckBox.TabIndex = 1
        Me.VidangeMoteurCheckBox.Tag = "VidangeMoteur"
        Me.VidangeMoteurCheckBox.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Select_DestDEP_btn)
        Me.TabPage9.Controls.Add(Me.DEST_DEPCODE_txt)
        Me.TabPage9.Controls.Add(Me.DEST_DEPID_txt)
        Me.TabPage9.Controls.Add(Me.SelectSourceDep_btn)
        Me.TabPage9.Controls.Add(Me.SOURCE_DEPCODE_txt)
        Me.TabPage9.Controls.Add(Me.SOURCE_DEPID_txt)
        Me.TabPage9.Controls.Add(Me.Label9)
        Me.TabPage9.Controls.Add(Me.Label7)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(1076, 176)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Emplacements"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Select_DestDEP_btn
        '
        Me.Select_DestDEP_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Select_DestDEP_btn.Image = CType(resources.GetObject("Select_DestDEP_btn.Image"), System.Drawing.Image)
        Me.Select_DestDEP_btn.Location = New System.Drawing.Point(400, 41)
        Me.Select_DestDEP_btn.Name = "Select_DestDEP_btn"
        Me.Select_DestDEP_btn.Size = New System.Drawing.Size(30, 24)
        Me.Select_DestDEP_btn.TabIndex = 46
        Me.Select_DestDEP_btn.ToolTip = "Sélectioner un tiers (Ctrl+T)"
        '
        'DEST_DEPCODE_txt
        '
        Me.DEST_DEPCODE_txt.Border.Class = "TextBoxBorder"
        Me.DEST_DEPCODE_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DEST_DEPCODE_txt.ButtonCustom.Tooltip = ""
        Me.DEST_DEPCODE_txt.ButtonCustom2.Tooltip = ""
        Me.DEST_DEPCODE_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DEST_DEPCODE_txt.Location = New System.Drawing.Point(162, 41)
        Me.DEST_DEPCODE_txt.Name = "DEST_DEPCODE_txt"
        Me.DEST_DEPCODE_txt.PreventEnterBeep = True
        Me.DEST_DEPCODE_txt.ReadOnly = True
        Me.DEST_DEPCODE_txt.Size = New System.Drawing.Size(232, 24)
        Me.DEST_DEPCODE_txt.TabIndex = 45
        Me.DEST_DEPCODE_txt.Tag = ""
        '
        'DEST_DEPID_txt
        '
        Me.DEST_DEPID_txt.AllowDrop = True
        Me.DEST_DEPID_txt.Location = New System.Drawing.Point(433, 43)
        Me.DEST_DEPID_txt.Name = "DEST_DEPID_txt"
        Me.DEST_DEPID_txt.ReadOnly = True
        Me.DEST_DEPID_txt.Size = New System.Drawing.Size(100, 21)
        Me.DEST_DEPID_txt.TabIndex = 44
        Me.DEST_DEPID_txt.Tag = "DEST_DEPID"
        Me.DEST_DEPID_txt.Visible = False
        '
        'SelectSourceDep_btn
        '
        Me.SelectSourceDep_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectSourceDep_btn.Image = CType(resources.GetObject("SelectSourceDep_btn.Image"), System.Drawing.Image)
        Me.SelectSourceDep_btn.Location = New System.Drawing.Point(400, 11)
        Me.SelectSourceDep_btn.Name = "SelectSourceDep_btn"
        Me.SelectSourceDep_btn.Size = New System.Drawing.Size(30, 24)
        Me.SelectSourceDep_btn.TabIndex = 43
        Me.SelectSourceDep_btn.ToolTip = "Sélectioner un tiers (Ctrl+T)"
        '
        'SOURCE_DEPCODE_txt
        '
        Me.SOURCE_DEPCODE_txt.Border.Class = "TextBoxBorder"
        Me.SOURCE_DEPCODE_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SOURCE_DEPCODE_txt.ButtonCustom.Tooltip = ""
        Me.SOURCE_DEPCODE_txt.ButtonCustom2.Tooltip = ""
        Me.SOURCE_DEPCODE_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SOURCE_DEPCODE_txt.Location = New System.Drawing.Point(162, 11)
        Me.SOURCE_DEPCODE_txt.Name = "SOURCE_DEPCODE_txt"
        Me.SOURCE_DEPCODE_txt.PreventEnterBeep = True
        Me.SOURCE_DEPCODE_txt.ReadOnly = True
        Me.SOURCE_DEPCODE_txt.Size = New System.Drawing.Size(232, 24)
        Me.SOURCE_DEPCODE_txt.TabIndex = 42
        Me.SOURCE_DEPCODE_txt.Tag = ""
        '
        'SOURCE_DEPID_txt
        '
        Me.SOURCE_DEPID_txt.Location = New System.Drawing.Point(433, 13)
        Me.SOURCE_DEPID_txt.Name = "SOURCE_DEPID_txt"
        Me.SOURCE_DEPID_txt.ReadOnly = True
        Me.SOURCE_DEPID_txt.Size = New System.Drawing.Size(100, 21)
        Me.SOURCE_DEPID_txt.TabIndex = 40
        Me.SOURCE_DEPID_txt.Tag = "SOURCE_DEPID"
        Me.SOURCE_DEPID_txt.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(19, 51)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(130, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Emplacement destination:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(19, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(109, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Emplacement source:"
        '
        'Ligne_VenteDataGridViewX
        '
        Me.Ligne_VenteDataGridViewX.AllowUserToAddRows = False
        Me.Ligne_VenteDataGridViewX.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Ligne_VenteDataGridViewX.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Ligne_VenteDataGridViewX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Ligne_VenteDataGridViewX.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.Ligne_VenteDataGridViewX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ligne_VenteDataGridViewX.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.num, Me.stockTailleID, Me.id_article, Me.CodeBarre, Me.reference, Me.designation, Me.quantite, Me.Nbr_Unite, Me.QT_DELIVERED, Me.QT_INVOICED, Me.UNITE, Me.Poids, Me.CARTON, Me.Palette, Me.prix_u, Me.tva, Me.ris, Me.montant_ht, Me.benefice, Me.pourcentage_marge, Me.PMP, Me.U_Carton, Me.Cart_Palet, Me.U_Poids, Me.U_Poids_net, Me.Poids_net, Me.TTC, Me.MONTANT_TVA, Me.RIS_CHIFFRE, Me.preparer, Me.LOTID, Me.LOTCODE, Me.DATEPEREMP, Me.DATEALERT})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Ligne_VenteDataGridViewX.DefaultCellStyle = DataGridViewCellStyle6
        Me.Ligne_VenteDataGridViewX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ligne_VenteDataGridViewX.EnableHeadersVisualStyles = False
        Me.Ligne_VenteDataGridViewX.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.Ligne_VenteDataGridViewX.Location = New System.Drawing.Point(5, 109)
        Me.Ligne_VenteDataGridViewX.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Ligne_VenteDataGridViewX.MultiSelect = False
        Me.Ligne_VenteDataGridViewX.Name = "Ligne_VenteDataGridViewX"
        Me.Ligne_VenteDataGridViewX.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Ligne_VenteDataGridViewX.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.Ligne_VenteDataGridViewX.RowHeadersWidth = 10
        Me.Ligne_VenteDataGridViewX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Ligne_VenteDataGridViewX.Size = New System.Drawing.Size(1084, 278)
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
        Me.id_article.Width = 50
        '
        'CodeBarre
        '
        Me.CodeBarre.HeaderText = "Code Barre"
        Me.CodeBarre.Name = "CodeBarre"
        Me.CodeBarre.ReadOnly = True
        '
        'reference
        '
        Me.reference.HeaderText = "Référence"
        Me.reference.Name = "reference"
        Me.reference.ReadOnly = True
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
        '
        '
        '
        Me.quantite.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.quantite.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.quantite.ButtonClear.Tooltip = ""
        Me.quantite.ButtonCustom.Tooltip = ""
        Me.quantite.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.quantite.ButtonDropDown.Tooltip = ""
        Me.quantite.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.quantite.DefaultCellStyle = DataGridViewCellStyle8
        Me.quantite.DisplayFormat = "N3"
        Me.quantite.HeaderText = "Qte"
        Me.quantite.Increment = 1.0R
        Me.quantite.Name = "quantite"
        Me.quantite.ReadOnly = True
        Me.quantite.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Nbr_Unite
        '
        '
        '
        '
        Me.Nbr_Unite.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Nbr_Unite.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Nbr_Unite.ButtonClear.Tooltip = ""
        Me.Nbr_Unite.ButtonCustom.Tooltip = ""
        Me.Nbr_Unite.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Nbr_Unite.ButtonDropDown.Tooltip = ""
        Me.Nbr_Unite.ButtonFreeText.Tooltip = ""
        Me.Nbr_Unite.HeaderText = "Nb. Unités"
        Me.Nbr_Unite.Increment = 1.0R
        Me.Nbr_Unite.Name = "Nbr_Unite"
        Me.Nbr_Unite.ReadOnly = True
        '
        'QT_DELIVERED
        '
        '
        '
        '
        Me.QT_DELIVERED.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.QT_DELIVERED.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.QT_DELIVERED.ButtonClear.Tooltip = ""
        Me.QT_DELIVERED.ButtonCustom.Tooltip = ""
        Me.QT_DELIVERED.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.QT_DELIVERED.ButtonDropDown.Tooltip = ""
        Me.QT_DELIVERED.ButtonFreeText.Tooltip = ""
        Me.QT_DELIVERED.HeaderText = "Qte Livrée"
        Me.QT_DELIVERED.Increment = 1.0R
        Me.QT_DELIVERED.Name = "QT_DELIVERED"
        Me.QT_DELIVERED.ReadOnly = True
        Me.QT_DELIVERED.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'QT_INVOICED
        '
        '
        '
        '
        Me.QT_INVOICED.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.QT_INVOICED.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.QT_INVOICED.ButtonClear.Tooltip = ""
        Me.QT_INVOICED.ButtonCustom.Tooltip = ""
        Me.QT_INVOICED.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.QT_INVOICED.ButtonDropDown.Tooltip = ""
        Me.QT_INVOICED.ButtonFreeText.Tooltip = ""
        Me.QT_INVOICED.HeaderText = "Qte Facturée"
        Me.QT_INVOICED.Increment = 1.0R
        Me.QT_INVOICED.Name = "QT_INVOICED"
        Me.QT_INVOICED.ReadOnly = True
        Me.QT_INVOICED.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'UNITE
        '
        Me.UNITE.HeaderText = "UNITE"
        Me.UNITE.Name = "UNITE"
        Me.UNITE.ReadOnly = True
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
        '
        '
        '
        Me.Poids.ButtonDropDown.Tooltip = ""
        Me.Poids.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Poids.DefaultCellStyle = DataGridViewCellStyle9
        Me.Poids.HeaderText = "Poids"
        Me.Poids.Increment = 1.0R
        Me.Poids.Name = "Poids"
        Me.Poids.ReadOnly = True
        '
        'CARTON
        '
        '
        '
        '
        Me.CARTON.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.CARTON.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CARTON.ButtonClear.Tooltip = ""
        Me.CARTON.ButtonCustom.Tooltip = ""
        Me.CARTON.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.CARTON.ButtonDropDown.Tooltip = ""
        Me.CARTON.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.CARTON.DefaultCellStyle = DataGridViewCellStyle10
        Me.CARTON.HeaderText = "Carton"
        Me.CARTON.Increment = 1.0R
        Me.CARTON.Name = "CARTON"
        Me.CARTON.ReadOnly = True
        '
        'Palette
        '
        '
        '
        '
        Me.Palette.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Palette.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Palette.ButtonClear.Tooltip = ""
        Me.Palette.ButtonCustom.Tooltip = ""
        Me.Palette.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Palette.ButtonDropDown.Tooltip = ""
        Me.Palette.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.Palette.DefaultCellStyle = DataGridViewCellStyle11
        Me.Palette.HeaderText = "Palette"
        Me.Palette.Increment = 1.0R
        Me.Palette.Name = "Palette"
        Me.Palette.ReadOnly = True
        '
        'prix_u
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N"
        Me.prix_u.DefaultCellStyle = DataGridViewCellStyle12
        Me.prix_u.HeaderText = "Prix U."
        Me.prix_u.Name = "prix_u"
        Me.prix_u.ReadOnly = True
        Me.prix_u.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'tva
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N"
        Me.tva.DefaultCellStyle = DataGridViewCellStyle13
        Me.tva.HeaderText = "TVA"
        Me.tva.Name = "tva"
        Me.tva.ReadOnly = True
        Me.tva.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'ris
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N"
        Me.ris.DefaultCellStyle = DataGridViewCellStyle14
        Me.ris.HeaderText = "RIS%"
        Me.ris.Name = "ris"
        Me.ris.ReadOnly = True
        Me.ris.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ris.Width = 50
        '
        'montant_ht
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N"
        Me.montant_ht.DefaultCellStyle = DataGridViewCellStyle15
        Me.montant_ht.HeaderText = "Montant HT"
        Me.montant_ht.MinimumWidth = 150
        Me.montant_ht.Name = "montant_ht"
        Me.montant_ht.ReadOnly = True
        Me.montant_ht.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.montant_ht.Width = 150
        '
        'benefice
        '
        '
        '
        '
        Me.benefice.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.benefice.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.benefice.ButtonClear.Tooltip = ""
        Me.benefice.ButtonCustom.Tooltip = ""
        Me.benefice.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.benefice.ButtonDropDown.Tooltip = ""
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
        Me.pourcentage_marge.ButtonClear.Tooltip = ""
        Me.pourcentage_marge.ButtonCustom.Tooltip = ""
        Me.pourcentage_marge.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.pourcentage_marge.ButtonDropDown.Tooltip = ""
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
        Me.PMP.ButtonClear.Tooltip = ""
        Me.PMP.ButtonCustom.Tooltip = ""
        Me.PMP.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.PMP.ButtonDropDown.Tooltip = ""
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
        Me.U_Carton.ButtonClear.Tooltip = ""
        Me.U_Carton.ButtonCustom.Tooltip = ""
        Me.U_Carton.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.U_Carton.ButtonDropDown.Tooltip = ""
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
        Me.Cart_Palet.ButtonClear.Tooltip = ""
        Me.Cart_Palet.ButtonCustom.Tooltip = ""
        Me.Cart_Palet.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Cart_Palet.ButtonDropDown.Tooltip = ""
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
        Me.U_Poids.ButtonClear.Tooltip = ""
        Me.U_Poids.ButtonCustom.Tooltip = ""
        Me.U_Poids.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.U_Poids.ButtonDropDown.Tooltip = ""
        Me.U_Poids.ButtonFreeText.Tooltip = ""
        Me.U_Poids.HeaderText = "U_Poids"
        Me.U_Poids.Increment = 1.0R
        Me.U_Poids.Name = "U_Poids"
        Me.U_Poids.ReadOnly = True
        Me.U_Poids.Visible = False
        '
        'U_Poids_net
        '
        '
        '
        '
        Me.U_Poids_net.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.U_Poids_net.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.U_Poids_net.ButtonClear.Tooltip = ""
        Me.U_Poids_net.ButtonCustom.Tooltip = ""
        Me.U_Poids_net.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.U_Poids_net.ButtonDropDown.Tooltip = ""
        Me.U_Poids_net.ButtonFreeText.Tooltip = ""
        Me.U_Poids_net.HeaderText = "U_Poids_net"
        Me.U_Poids_net.Increment = 1.0R
        Me.U_Poids_net.Name = "U_Poids_net"
        Me.U_Poids_net.ReadOnly = True
        Me.U_Poids_net.Visible = False
        '
        'Poids_net
        '
        '
        '
        '
        Me.Poids_net.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Poids_net.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Poids_net.ButtonClear.Tooltip = ""
        Me.Poids_net.ButtonCustom.Tooltip = ""
        Me.Poids_net.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Poids_net.ButtonDropDown.Tooltip = ""
        Me.Poids_net.ButtonFreeText.Tooltip = ""
        Me.Poids_net.HeaderText = "Poids_net"
        Me.Poids_net.Increment = 1.0R
        Me.Poids_net.Name = "Poids_net"
        Me.Poids_net.ReadOnly = True
        Me.Poids_net.Visible = False
        '
        'TTC
        '
        '
        '
        '
        Me.TTC.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.TTC.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TTC.ButtonClear.Tooltip = ""
        Me.TTC.ButtonCustom.Tooltip = ""
        Me.TTC.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.TTC.ButtonDropDown.Tooltip = ""
        Me.TTC.ButtonFreeText.Tooltip = ""
        Me.TTC.HeaderText = "TTC"
        Me.TTC.Increment = 1.0R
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
        Me.MONTANT_TVA.ButtonClear.Tooltip = ""
        Me.MONTANT_TVA.ButtonCustom.Tooltip = ""
        Me.MONTANT_TVA.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.MONTANT_TVA.ButtonDropDown.Tooltip = ""
        Me.MONTANT_TVA.ButtonFreeText.Tooltip = ""
        Me.MONTANT_TVA.HeaderText = "MONTANT TVA"
        Me.MONTANT_TVA.Increment = 1.0R
        Me.MONTANT_TVA.Name = "MONTANT_TVA"
        Me.MONTANT_TVA.ReadOnly = True
        '
        'RIS_CHIFFRE
        '
        '
        '
        '
        Me.RIS_CHIFFRE.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.RIS_CHIFFRE.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RIS_CHIFFRE.ButtonClear.Tooltip = ""
        Me.RIS_CHIFFRE.ButtonCustom.Tooltip = ""
        Me.RIS_CHIFFRE.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.RIS_CHIFFRE.ButtonDropDown.Tooltip = ""
        Me.RIS_CHIFFRE.ButtonFreeText.Tooltip = ""
        Me.RIS_CHIFFRE.HeaderText = "RIS CHIF."
        Me.RIS_CHIFFRE.Increment = 1.0R
        Me.RIS_CHIFFRE.Name = "RIS_CHIFFRE"
        Me.RIS_CHIFFRE.ReadOnly = True
        '
        'preparer
        '
        Me.preparer.HeaderText = "preparer"
        Me.preparer.Name = "preparer"
        Me.preparer.ReadOnly = True
        '
        'LOTID
        '
        Me.LOTID.HeaderText = "LOTID"
        Me.LOTID.Name = "LOTID"
        Me.LOTID.ReadOnly = True
        '
        'LOTCODE
        '
        Me.LOTCODE.HeaderText = "CODE LOT"
        Me.LOTCODE.Name = "LOTCODE"
        Me.LOTCODE.ReadOnly = True
        '
        'DATEPEREMP
        '
        DataGridViewCellStyle16.Format = "d"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.DATEPEREMP.DefaultCellStyle = DataGridViewCellStyle16
        Me.DATEPEREMP.HeaderText = "DATE EXPIR."
        Me.DATEPEREMP.Name = "DATEPEREMP"
        Me.DATEPEREMP.ReadOnly = True
        '
        'DATEALERT
        '
        DataGridViewCellStyle17.Format = "d"
        Me.DATEALERT.DefaultCellStyle = DataGridViewCellStyle17
        Me.DATEALERT.HeaderText = "DATE ALERT"
        Me.DATEALERT.Name = "DATEALERT"
        Me.DATEALERT.ReadOnly = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GenererBL_btn)
        Me.Panel3.Controls.Add(Me.Apercu_btn)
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
        Me.Panel3.Location = New System.Drawing.Point(1089, 109)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(130, 490)
        Me.Panel3.TabIndex = 5
        '
        'GenererBL_btn
        '
        Me.GenererBL_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.GenererBL_btn.Image = CType(resources.GetObject("GenererBL_btn.Image"), System.Drawing.Image)
        Me.GenererBL_btn.Location = New System.Drawing.Point(17, 234)
        Me.GenererBL_btn.Name = "GenererBL_btn"
        Me.GenererBL_btn.Size = New System.Drawing.Size(100, 31)
        Me.GenererBL_btn.TabIndex = 2
        Me.GenererBL_btn.Text = "Générer BL."
        Me.GenererBL_btn.ToolTip = "Générer un Bon de livraison"
        Me.GenererBL_btn.Visible = False
        '
        'Apercu_btn
        '
        Me.Apercu_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Apercu_btn.Image = CType(resources.GetObject("Apercu_btn.Image"), System.Drawing.Image)
        Me.Apercu_btn.Location = New System.Drawing.Point(6, 142)
        Me.Apercu_btn.Name = "Apercu_btn"
        Me.Apercu_btn.Size = New System.Drawing.Size(121, 31)
        Me.Apercu_btn.TabIndex = 1
        Me.Apercu_btn.Text = "  Aperçu Ctrl+A"
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.Image = CType(resources.GetObject("ButtonX7.Image"), System.Drawing.Image)
        Me.ButtonX7.Location = New System.Drawing.Point(69, 429)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(46, 31)
        Me.ButtonX7.TabIndex = 0
        Me.ButtonX7.Visible = False
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.Image = CType(resources.GetObject("ButtonX6.Image"), System.Drawing.Image)
        Me.ButtonX6.Location = New System.Drawing.Point(17, 429)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(46, 31)
        Me.ButtonX6.TabIndex = 0
        Me.ButtonX6.Visible = False
        '
        'GenererFact_btn
        '
        Me.GenererFact_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.GenererFact_btn.Image = CType(resources.GetObject("GenererFact_btn.Image"), System.Drawing.Image)
        Me.GenererFact_btn.Location = New System.Drawing.Point(17, 270)
        Me.GenererFact_btn.Name = "GenererFact_btn"
        Me.GenererFact_btn.Size = New System.Drawing.Size(100, 31)
        Me.GenererFact_btn.TabIndex = 0
        Me.GenererFact_btn.Text = "Générer Fact."
        Me.GenererFact_btn.ToolTip = "Générer une facture"
        Me.GenererFact_btn.Visible = False
        '
        'Recuperer_btn
        '
        Me.Recuperer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Recuperer_btn.Image = CType(resources.GetObject("Recuperer_btn.Image"), System.Drawing.Image)
        Me.Recuperer_btn.Location = New System.Drawing.Point(17, 193)
        Me.Recuperer_btn.Name = "Recuperer_btn"
        Me.Recuperer_btn.Size = New System.Drawing.Size(100, 31)
        Me.Recuperer_btn.TabIndex = 0
        Me.Recuperer_btn.Text = "Récupère"
        Me.Recuperer_btn.ToolTip = "Récupérer des données à partir d'une autres pièce"
        Me.Recuperer_btn.Visible = False
        '
        'ImprimerSide_btn
        '
        Me.ImprimerSide_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ImprimerSide_btn.Image = CType(resources.GetObject("ImprimerSide_btn.Image"), System.Drawing.Image)
        Me.ImprimerSide_btn.Location = New System.Drawing.Point(6, 105)
        Me.ImprimerSide_btn.Name = "ImprimerSide_btn"
        Me.ImprimerSide_btn.Size = New System.Drawing.Size(121, 31)
        Me.ImprimerSide_btn.TabIndex = 0
        Me.ImprimerSide_btn.Text = "Imprimer Ctrl+P"
        '
        'Devalider_btn
        '
        Me.Devalider_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Devalider_btn.Enabled = False
        Me.Devalider_btn.Image = CType(resources.GetObject("Devalider_btn.Image"), System.Drawing.Image)
        Me.Devalider_btn.Location = New System.Drawing.Point(6, 71)
        Me.Devalider_btn.Name = "Devalider_btn"
        Me.Devalider_btn.Size = New System.Drawing.Size(121, 31)
        Me.Devalider_btn.TabIndex = 0
        Me.Devalider_btn.Text = "Dévalider"
        '
        'SupprimerLigne_btn
        '
        Me.SupprimerLigne_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SupprimerLigne_btn.Location = New System.Drawing.Point(10, 395)
        Me.SupprimerLigne_btn.Name = "SupprimerLigne_btn"
        Me.SupprimerLigne_btn.Size = New System.Drawing.Size(111, 31)
        Me.SupprimerLigne_btn.TabIndex = 0
        Me.SupprimerLigne_btn.Text = "Supprimer Crtl+D"
        '
        'ModifierLigne_btn
        '
        Me.ModifierLigne_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ModifierLigne_btn.Image = Global.MIMENIA.My.Resources.Resources.edit_16x16
        Me.ModifierLigne_btn.Location = New System.Drawing.Point(10, 361)
        Me.ModifierLigne_btn.Name = "ModifierLigne_btn"
        Me.ModifierLigne_btn.Size = New System.Drawing.Size(111, 31)
        Me.ModifierLigne_btn.TabIndex = 0
        Me.ModifierLigne_btn.Text = "Modifier Ctrl+M"
        '
        'AjouterLigne_btn
        '
        Me.AjouterLigne_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AjouterLigne_btn.Image = Global.MIMENIA.My.Resources.Resources.additem_16x16
        Me.AjouterLigne_btn.Location = New System.Drawing.Point(10, 327)
        Me.AjouterLigne_btn.Name = "AjouterLigne_btn"
        Me.AjouterLigne_btn.Size = New System.Drawing.Size(111, 31)
        Me.AjouterLigne_btn.TabIndex = 0
        Me.AjouterLigne_btn.Text = "Ajouter Ctrl+N"
        '
        'Enregistrer_btn
        '
        Me.Enregistrer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Enregistrer_btn.Image = CType(resources.GetObject("Enregistrer_btn.Image"), System.Drawing.Image)
        Me.Enregistrer_btn.Location = New System.Drawing.Point(6, 3)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(121, 31)
        Me.Enregistrer_btn.TabIndex = 0
        Me.Enregistrer_btn.Text = "Enregistrer Ctrl+S"
        '
        'ValiderSide_btn
        '
        Me.ValiderSide_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ValiderSide_btn.Image = CType(resources.GetObject("ValiderSide_btn.Image"), System.Drawing.Image)
        Me.ValiderSide_btn.Location = New System.Drawing.Point(6, 37)
        Me.ValiderSide_btn.Name = "ValiderSide_btn"
        Me.ValiderSide_btn.Size = New System.Drawing.Size(121, 31)
        Me.ValiderSide_btn.TabIndex = 0
        Me.ValiderSide_btn.Text = "Valider"
        '
        'pos_session_id_txt
        '
        Me.pos_session_id_txt.Location = New System.Drawing.Point(953, 14)
        Me.pos_session_id_txt.Name = "pos_session_id_txt"
        Me.pos_session_id_txt.ReadOnly = True
        Me.pos_session_id_txt.Size = New System.Drawing.Size(100, 21)
        Me.pos_session_id_txt.TabIndex = 48
        Me.pos_session_id_txt.Tag = "pos_session_id"
        '
        'FormEffet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1224, 604)
        Me.Controls.Add(Me.Ligne_VenteDataGridViewX)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "FormEffet"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.Text = "FormEffet"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Net_payerDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ancien_soldeDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Net_payerDoubleInput1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.MouvementStock_tab.ResumeLayout(False)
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
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        CType(Me.Ligne_VenteDataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
