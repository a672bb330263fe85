Partial Class Principale
    Inherits DevExpress.XtraEditors.XtraForm

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principale))
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformationDeLentrepriseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ParametresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SallesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.VérrouillerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UtilisateursToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ValiderLesPiècesDeLaJournéeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator32 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImporterLesAnciennesDonnéesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UtilitairesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesignerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BDDMAJToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FenêtresOuvertesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComptoirF1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirComptoirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CaissesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SessionsDeCaisseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouvellePOSSessionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TiersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListeDesClientsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListeDesClientsNonRéglésToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParOrdreMontantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParOrdreAlphabétiqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator()
        Me.SituationDesClientsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.ListeDesFournisseursToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListeDesFournisseursNonRéglésToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParOrdreMontantToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParOrdreAlphabétiqueToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator()
        Me.SituationDesFournisseursToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.ListeDesUnitésToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator36 = New System.Windows.Forms.ToolStripSeparator()
        Me.ListeDesLivreurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListeDesProduitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FamillesDesProduitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.TailleDeProduitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CouleurDeProduitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator33 = New System.Windows.Forms.ToolStripSeparator()
        Me.BonDEntréeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SortieExceptionnelleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator35 = New System.Windows.Forms.ToolStripSeparator()
        Me.ListeDesMouvementsDeStockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.EntréeExceptionnelleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventairesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RéajustementDeStockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator34 = New System.Windows.Forms.ToolStripSeparator()
        Me.LotsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterUnLotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DépôtsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListeDesDépôtsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CréerUnDépôtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuantitésParTaillesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AchatsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauBonDeReceptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauBonDeRetourFournisseurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.NouvelleCessionRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.NouveauBonDeCommandeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.NouvelleFactureDachatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouvelAvoirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.DemandeDePrixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.JournalDesBonsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JournalDesAchatsParArticleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VentesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauBonDeLivraisonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauBonDeRetourClientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.NouvelleSessionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.NouvelleProformaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauBonDeCommandeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.NouvelleFactureDeVenteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouvelAvoirToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.JournalDesBonsDeVenteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JournalDesVentesParArticleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProductionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauBonDeConsommationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListeDesConsommationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauBonDeProductionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListeDesProductionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterUnOFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JournalDesOrdresDeFabricationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BonsDeTravailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterUnBTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrésorerieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EncaissementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DécaissementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.VirementDeFondToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.JournalRecettesDépencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.ListeDesComptesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator37 = New System.Windows.Forms.ToolStripSeparator()
        Me.ChargesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TypeDeChargesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AProposDeNousToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActiverMIMENIAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatistiquesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZALLEZAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OdooToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImpressionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacturationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EtatDeFacturationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EtatMouvementBLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EtiquettesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DésignCartonPrixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GarnotraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RéceptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouvelleRéceptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Line1 = New DevComponents.DotNetBar.Controls.Line()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Version_lbl = New System.Windows.Forms.ToolStripStatusLabel()
        Me.DateHeure_lbl = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Societe_lbl = New System.Windows.Forms.ToolStripStatusLabel()
        Me.user_lbl = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.EtablissementBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.UtilisateursBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.Parametres_Bar_btn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.FournisseursBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.ClientsBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.ListeUnite_Toolbar = New System.Windows.Forms.ToolStripButton()
        Me.ListeLivreurToolStrip = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.ArticlesBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.FamillesBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.MainOeuvreBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.AchatsBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.VentesBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.OrdreReparationsBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.CommandeAchatBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.ReceptionAchatBat_btn = New System.Windows.Forms.ToolStripButton()
        Me.RetourAchatBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.FactureAchatBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.AvoirAchatBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.CommandeVenteBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.ProformaVenteBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.LivraisonVenteBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.RetourClientBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.FatureVenteBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.AvoirVenteBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.OrdreReparationBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.AddClient_ToolBar = New System.Windows.Forms.ToolStripButton()
        Me.AddFournisseur_Toolbar = New System.Windows.Forms.ToolStripButton()
        Me.AddLivreur = New System.Windows.Forms.ToolStripButton()
        Me.AddUnite_Toobar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.ArticleBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.AddCompte_btn = New System.Windows.Forms.ToolStripButton()
        Me.MainOeuvre_Bar_btn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.CompteBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.RecettesDepencesBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.StatistiquesBar_btn = New System.Windows.Forms.ToolStripButton()
        Me.ActivationATCAUTO_btn = New System.Windows.Forms.ToolStripButton()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.Timer1 = New System.Windows.Forms.Timer()
        Me.CréerUneSauvegardeDeLaBDDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2007Blue
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer)))
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Menu
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.FenêtresOuvertesToolStripMenuItem, Me.ToolStripMenuItem1, Me.ComptoirF1ToolStripMenuItem, Me.ToolStripMenuItem3, Me.TiersToolStripMenuItem, Me.StockToolStripMenuItem, Me.AchatsToolStripMenuItem, Me.VentesToolStripMenuItem, Me.ProductionToolStripMenuItem, Me.TrésorerieToolStripMenuItem, Me.AideToolStripMenuItem, Me.StatistiquesToolStripMenuItem, Me.ZALLEZAToolStripMenuItem, Me.OdooToolStripMenuItem, Me.ToolStripMenuItem2, Me.ImpressionToolStripMenuItem, Me.GarnotraToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.MdiWindowListItem = Me.FenêtresOuvertesToolStripMenuItem
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 0, 0, 0)
        Me.MenuStrip1.Size = New System.Drawing.Size(1594, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InformationDeLentrepriseToolStripMenuItem, Me.ToolStripSeparator12, Me.ParametresToolStripMenuItem, Me.SallesToolStripMenuItem, Me.TablesToolStripMenuItem, Me.ToolStripSeparator13, Me.VérrouillerToolStripMenuItem, Me.UtilisateursToolStripMenuItem, Me.ToolStripSeparator6, Me.QuitterToolStripMenuItem, Me.ValiderLesPiècesDeLaJournéeToolStripMenuItem, Me.ToolStripSeparator32, Me.ImporterLesAnciennesDonnéesToolStripMenuItem, Me.UtilitairesToolStripMenuItem, Me.CréerUneSauvegardeDeLaBDDToolStripMenuItem})
        Me.FichierToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(75, 24)
        Me.FichierToolStripMenuItem.Text = "Dossier"
        '
        'InformationDeLentrepriseToolStripMenuItem
        '
        Me.InformationDeLentrepriseToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InformationDeLentrepriseToolStripMenuItem.Image = My.Resources.Resources.home_16x16
        Me.InformationDeLentrepriseToolStripMenuItem.Name = "InformationDeLentrepriseToolStripMenuItem"
        Me.InformationDeLentrepriseToolStripMenuItem.Size = New System.Drawing.Size(317, 26)
        Me.InformationDeLentrepriseToolStripMenuItem.Text = "Societé"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(314, 6)
        '
        'ParametresToolStripMenuItem
        '
        Me.ParametresToolStripMenuItem.Image = My.Resources.Resources._1417830270_gears_16
        Me.ParametresToolStripMenuItem.Name = "ParametresToolStripMenuItem"
        Me.ParametresToolStripMenuItem.Size = New System.Drawing.Size(317, 26)
        Me.ParametresToolStripMenuItem.Text = "Paramètres"
        '
        'SallesToolStripMenuItem
        '
        Me.SallesToolStripMenuItem.Name = "SallesToolStripMenuItem"
        Me.SallesToolStripMenuItem.Size = New System.Drawing.Size(317, 26)
        Me.SallesToolStripMenuItem.Text = "Salles"
        '
        'TablesToolStripMenuItem
        '
        Me.TablesToolStripMenuItem.Name = "TablesToolStripMenuItem"
        Me.TablesToolStripMenuItem.Size = New System.Drawing.Size(317, 26)
        Me.TablesToolStripMenuItem.Text = "Tables"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(314, 6)
        '
        'VérrouillerToolStripMenuItem
        '
        Me.VérrouillerToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VérrouillerToolStripMenuItem.Image = My.Resources.Resources.iconfinder_lock_285646__1_
        Me.VérrouillerToolStripMenuItem.Name = "VérrouillerToolStripMenuItem"
        Me.VérrouillerToolStripMenuItem.Size = New System.Drawing.Size(317, 26)
        Me.VérrouillerToolStripMenuItem.Text = "Vérrouiller"
        '
        'UtilisateursToolStripMenuItem
        '
        Me.UtilisateursToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilisateursToolStripMenuItem.Image = My.Resources.Resources.bouser_16x16
        Me.UtilisateursToolStripMenuItem.Name = "UtilisateursToolStripMenuItem"
        Me.UtilisateursToolStripMenuItem.Size = New System.Drawing.Size(317, 26)
        Me.UtilisateursToolStripMenuItem.Text = "Utilisateurs"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(314, 6)
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuitterToolStripMenuItem.Image = CType(resources.GetObject("QuitterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(317, 26)
        Me.QuitterToolStripMenuItem.Text = "Quitter"
        '
        'ValiderLesPiècesDeLaJournéeToolStripMenuItem
        '
        Me.ValiderLesPiècesDeLaJournéeToolStripMenuItem.Image = CType(resources.GetObject("ValiderLesPiècesDeLaJournéeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ValiderLesPiècesDeLaJournéeToolStripMenuItem.Name = "ValiderLesPiècesDeLaJournéeToolStripMenuItem"
        Me.ValiderLesPiècesDeLaJournéeToolStripMenuItem.Size = New System.Drawing.Size(317, 26)
        Me.ValiderLesPiècesDeLaJournéeToolStripMenuItem.Text = "Valider les Pièces de la journée"
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        Me.ToolStripSeparator32.Size = New System.Drawing.Size(314, 6)
        '
        'ImporterLesAnciennesDonnéesToolStripMenuItem
        '
        Me.ImporterLesAnciennesDonnéesToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImporterLesAnciennesDonnéesToolStripMenuItem.Name = "ImporterLesAnciennesDonnéesToolStripMenuItem"
        Me.ImporterLesAnciennesDonnéesToolStripMenuItem.Size = New System.Drawing.Size(317, 26)
        Me.ImporterLesAnciennesDonnéesToolStripMenuItem.Text = "Importer Les anciennes données"
        Me.ImporterLesAnciennesDonnéesToolStripMenuItem.Visible = False
        '
        'UtilitairesToolStripMenuItem
        '
        Me.UtilitairesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DesignerToolStripMenuItem1, Me.BDDMAJToolStripMenuItem})
        Me.UtilitairesToolStripMenuItem.Name = "UtilitairesToolStripMenuItem"
        Me.UtilitairesToolStripMenuItem.Size = New System.Drawing.Size(317, 26)
        Me.UtilitairesToolStripMenuItem.Text = "Utilitaires"
        '
        'DesignerToolStripMenuItem1
        '
        Me.DesignerToolStripMenuItem1.Name = "DesignerToolStripMenuItem1"
        Me.DesignerToolStripMenuItem1.Size = New System.Drawing.Size(161, 26)
        Me.DesignerToolStripMenuItem1.Text = "Designer"
        '
        'BDDMAJToolStripMenuItem
        '
        Me.BDDMAJToolStripMenuItem.Name = "BDDMAJToolStripMenuItem"
        Me.BDDMAJToolStripMenuItem.Size = New System.Drawing.Size(161, 26)
        Me.BDDMAJToolStripMenuItem.Text = "BDD MAJ"
        '
        'FenêtresOuvertesToolStripMenuItem
        '
        Me.FenêtresOuvertesToolStripMenuItem.Name = "FenêtresOuvertesToolStripMenuItem"
        Me.FenêtresOuvertesToolStripMenuItem.Size = New System.Drawing.Size(132, 24)
        Me.FenêtresOuvertesToolStripMenuItem.Text = "Fenêtres ouvertes"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(27, 24)
        Me.ToolStripMenuItem1.Text = "|"
        '
        'ComptoirF1ToolStripMenuItem
        '
        Me.ComptoirF1ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OuvrirComptoirToolStripMenuItem, Me.CaissesToolStripMenuItem, Me.SessionsDeCaisseToolStripMenuItem, Me.NouvellePOSSessionToolStripMenuItem})
        Me.ComptoirF1ToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComptoirF1ToolStripMenuItem.Name = "ComptoirF1ToolStripMenuItem"
        Me.ComptoirF1ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ComptoirF1ToolStripMenuItem.Size = New System.Drawing.Size(79, 24)
        Me.ComptoirF1ToolStripMenuItem.Text = "Comptoir"
        '
        'OuvrirComptoirToolStripMenuItem
        '
        Me.OuvrirComptoirToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OuvrirComptoirToolStripMenuItem.Image = My.Resources.Resources._1417834200_cashbox
        Me.OuvrirComptoirToolStripMenuItem.Name = "OuvrirComptoirToolStripMenuItem"
        Me.OuvrirComptoirToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.OuvrirComptoirToolStripMenuItem.Size = New System.Drawing.Size(218, 26)
        Me.OuvrirComptoirToolStripMenuItem.Text = "Ouvrir comptoir"
        '
        'CaissesToolStripMenuItem
        '
        Me.CaissesToolStripMenuItem.Name = "CaissesToolStripMenuItem"
        Me.CaissesToolStripMenuItem.Size = New System.Drawing.Size(218, 26)
        Me.CaissesToolStripMenuItem.Text = "Caisses"
        '
        'SessionsDeCaisseToolStripMenuItem
        '
        Me.SessionsDeCaisseToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SessionsDeCaisseToolStripMenuItem.Name = "SessionsDeCaisseToolStripMenuItem"
        Me.SessionsDeCaisseToolStripMenuItem.Size = New System.Drawing.Size(218, 26)
        Me.SessionsDeCaisseToolStripMenuItem.Text = "Sessions de caisse"
        '
        'NouvellePOSSessionToolStripMenuItem
        '
        Me.NouvellePOSSessionToolStripMenuItem.Name = "NouvellePOSSessionToolStripMenuItem"
        Me.NouvellePOSSessionToolStripMenuItem.Size = New System.Drawing.Size(218, 26)
        Me.NouvellePOSSessionToolStripMenuItem.Text = "Nouvelle POS session"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(27, 24)
        Me.ToolStripMenuItem3.Text = "|"
        '
        'TiersToolStripMenuItem
        '
        Me.TiersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListeDesClientsToolStripMenuItem, Me.ListeDesClientsNonRéglésToolStripMenuItem, Me.ToolStripSeparator30, Me.SituationDesClientsToolStripMenuItem, Me.ToolStripSeparator19, Me.ListeDesFournisseursToolStripMenuItem, Me.ListeDesFournisseursNonRéglésToolStripMenuItem, Me.ToolStripSeparator31, Me.SituationDesFournisseursToolStripMenuItem, Me.ToolStripSeparator25, Me.ListeDesUnitésToolStripMenuItem, Me.ToolStripMenuItem4, Me.ToolStripSeparator36, Me.ListeDesLivreurToolStripMenuItem})
        Me.TiersToolStripMenuItem.Name = "TiersToolStripMenuItem"
        Me.TiersToolStripMenuItem.Size = New System.Drawing.Size(50, 24)
        Me.TiersToolStripMenuItem.Text = "Tiers"
        '
        'ListeDesClientsToolStripMenuItem
        '
        Me.ListeDesClientsToolStripMenuItem.Image = CType(resources.GetObject("ListeDesClientsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ListeDesClientsToolStripMenuItem.Name = "ListeDesClientsToolStripMenuItem"
        Me.ListeDesClientsToolStripMenuItem.Size = New System.Drawing.Size(289, 26)
        Me.ListeDesClientsToolStripMenuItem.Text = "Liste des clients"
        '
        'ListeDesClientsNonRéglésToolStripMenuItem
        '
        Me.ListeDesClientsNonRéglésToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ParOrdreMontantToolStripMenuItem, Me.ParOrdreAlphabétiqueToolStripMenuItem})
        Me.ListeDesClientsNonRéglésToolStripMenuItem.Name = "ListeDesClientsNonRéglésToolStripMenuItem"
        Me.ListeDesClientsNonRéglésToolStripMenuItem.Size = New System.Drawing.Size(289, 26)
        Me.ListeDesClientsNonRéglésToolStripMenuItem.Text = "Liste des clients non réglés"
        '
        'ParOrdreMontantToolStripMenuItem
        '
        Me.ParOrdreMontantToolStripMenuItem.Name = "ParOrdreMontantToolStripMenuItem"
        Me.ParOrdreMontantToolStripMenuItem.Size = New System.Drawing.Size(228, 26)
        Me.ParOrdreMontantToolStripMenuItem.Text = "Par Ordre Montant"
        '
        'ParOrdreAlphabétiqueToolStripMenuItem
        '
        Me.ParOrdreAlphabétiqueToolStripMenuItem.Name = "ParOrdreAlphabétiqueToolStripMenuItem"
        Me.ParOrdreAlphabétiqueToolStripMenuItem.Size = New System.Drawing.Size(228, 26)
        Me.ParOrdreAlphabétiqueToolStripMenuItem.Text = "Par ordre alphabétique"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(286, 6)
        '
        'SituationDesClientsToolStripMenuItem
        '
        Me.SituationDesClientsToolStripMenuItem.Image = My.Resources.Resources._1421553332_Report1
        Me.SituationDesClientsToolStripMenuItem.Name = "SituationDesClientsToolStripMenuItem"
        Me.SituationDesClientsToolStripMenuItem.Size = New System.Drawing.Size(289, 26)
        Me.SituationDesClientsToolStripMenuItem.Text = "Situation des clients"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(286, 6)
        Me.ToolStripSeparator19.Visible = False
        '
        'ListeDesFournisseursToolStripMenuItem
        '
        Me.ListeDesFournisseursToolStripMenuItem.Image = CType(resources.GetObject("ListeDesFournisseursToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ListeDesFournisseursToolStripMenuItem.Name = "ListeDesFournisseursToolStripMenuItem"
        Me.ListeDesFournisseursToolStripMenuItem.Size = New System.Drawing.Size(289, 26)
        Me.ListeDesFournisseursToolStripMenuItem.Text = "Liste des Fournisseurs"
        '
        'ListeDesFournisseursNonRéglésToolStripMenuItem
        '
        Me.ListeDesFournisseursNonRéglésToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ParOrdreMontantToolStripMenuItem1, Me.ParOrdreAlphabétiqueToolStripMenuItem1})
        Me.ListeDesFournisseursNonRéglésToolStripMenuItem.Name = "ListeDesFournisseursNonRéglésToolStripMenuItem"
        Me.ListeDesFournisseursNonRéglésToolStripMenuItem.Size = New System.Drawing.Size(289, 26)
        Me.ListeDesFournisseursNonRéglésToolStripMenuItem.Text = "Liste des Fournisseurs non réglés"
        '
        'ParOrdreMontantToolStripMenuItem1
        '
        Me.ParOrdreMontantToolStripMenuItem1.Name = "ParOrdreMontantToolStripMenuItem1"
        Me.ParOrdreMontantToolStripMenuItem1.Size = New System.Drawing.Size(228, 26)
        Me.ParOrdreMontantToolStripMenuItem1.Text = "Par ordre montant"
        '
        'ParOrdreAlphabétiqueToolStripMenuItem1
        '
        Me.ParOrdreAlphabétiqueToolStripMenuItem1.Name = "ParOrdreAlphabétiqueToolStripMenuItem1"
        Me.ParOrdreAlphabétiqueToolStripMenuItem1.Size = New System.Drawing.Size(228, 26)
        Me.ParOrdreAlphabétiqueToolStripMenuItem1.Text = "Par ordre alphabétique"
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(286, 6)
        '
        'SituationDesFournisseursToolStripMenuItem
        '
        Me.SituationDesFournisseursToolStripMenuItem.Image = My.Resources.Resources._1421553332_Report
        Me.SituationDesFournisseursToolStripMenuItem.Name = "SituationDesFournisseursToolStripMenuItem"
        Me.SituationDesFournisseursToolStripMenuItem.Size = New System.Drawing.Size(289, 26)
        Me.SituationDesFournisseursToolStripMenuItem.Text = "Situation des Fournisseurs"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(286, 6)
        Me.ToolStripSeparator25.Visible = False
        '
        'ListeDesUnitésToolStripMenuItem
        '
        Me.ListeDesUnitésToolStripMenuItem.Image = My.Resources.Resources._1421797595_add_sub_task
        Me.ListeDesUnitésToolStripMenuItem.Name = "ListeDesUnitésToolStripMenuItem"
        Me.ListeDesUnitésToolStripMenuItem.Size = New System.Drawing.Size(289, 26)
        Me.ListeDesUnitésToolStripMenuItem.Text = "Liste des unités"
        Me.ListeDesUnitésToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = My.Resources.Resources._1421553332_Report
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(289, 26)
        Me.ToolStripMenuItem4.Text = "Sitation des unités"
        Me.ToolStripMenuItem4.Visible = False
        '
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        Me.ToolStripSeparator36.Size = New System.Drawing.Size(286, 6)
        '
        'ListeDesLivreurToolStripMenuItem
        '
        Me.ListeDesLivreurToolStripMenuItem.Name = "ListeDesLivreurToolStripMenuItem"
        Me.ListeDesLivreurToolStripMenuItem.Size = New System.Drawing.Size(289, 26)
        Me.ListeDesLivreurToolStripMenuItem.Text = "Liste des livreur"
        '
        'StockToolStripMenuItem
        '
        Me.StockToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListeDesProduitsToolStripMenuItem, Me.FamillesDesProduitsToolStripMenuItem, Me.ToolStripSeparator14, Me.TailleDeProduitsToolStripMenuItem, Me.CouleurDeProduitsToolStripMenuItem, Me.ToolStripSeparator33, Me.BonDEntréeToolStripMenuItem, Me.SortieExceptionnelleToolStripMenuItem, Me.ToolStripSeparator35, Me.ListeDesMouvementsDeStockToolStripMenuItem, Me.ToolStripSeparator5, Me.EntréeExceptionnelleToolStripMenuItem, Me.InventairesToolStripMenuItem, Me.RéajustementDeStockToolStripMenuItem, Me.ToolStripSeparator34, Me.LotsToolStripMenuItem, Me.DépôtsToolStripMenuItem, Me.QuantitésParTaillesToolStripMenuItem})
        Me.StockToolStripMenuItem.Name = "StockToolStripMenuItem"
        Me.StockToolStripMenuItem.Size = New System.Drawing.Size(72, 24)
        Me.StockToolStripMenuItem.Text = "Produits"
        '
        'ListeDesProduitsToolStripMenuItem
        '
        Me.ListeDesProduitsToolStripMenuItem.Image = My.Resources.Resources._1418582282_product_sales_report
        Me.ListeDesProduitsToolStripMenuItem.Name = "ListeDesProduitsToolStripMenuItem"
        Me.ListeDesProduitsToolStripMenuItem.Size = New System.Drawing.Size(231, 26)
        Me.ListeDesProduitsToolStripMenuItem.Text = "Liste des produits"
        '
        'FamillesDesProduitsToolStripMenuItem
        '
        Me.FamillesDesProduitsToolStripMenuItem.Image = My.Resources.Resources._1418587169_question_type_one_correct
        Me.FamillesDesProduitsToolStripMenuItem.Name = "FamillesDesProduitsToolStripMenuItem"
        Me.FamillesDesProduitsToolStripMenuItem.Size = New System.Drawing.Size(231, 26)
        Me.FamillesDesProduitsToolStripMenuItem.Text = "Famille de produit"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(228, 6)
        '
        'TailleDeProduitsToolStripMenuItem
        '
        Me.TailleDeProduitsToolStripMenuItem.Name = "TailleDeProduitsToolStripMenuItem"
        Me.TailleDeProduitsToolStripMenuItem.Size = New System.Drawing.Size(231, 26)
        Me.TailleDeProduitsToolStripMenuItem.Text = "Taille de produits"
        '
        'CouleurDeProduitsToolStripMenuItem
        '
        Me.CouleurDeProduitsToolStripMenuItem.Name = "CouleurDeProduitsToolStripMenuItem"
        Me.CouleurDeProduitsToolStripMenuItem.Size = New System.Drawing.Size(231, 26)
        Me.CouleurDeProduitsToolStripMenuItem.Text = "Couleur de produits"
        '
        'ToolStripSeparator33
        '
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        Me.ToolStripSeparator33.Size = New System.Drawing.Size(228, 6)
        '
        'BonDEntréeToolStripMenuItem
        '
        Me.BonDEntréeToolStripMenuItem.Name = "BonDEntréeToolStripMenuItem"
        Me.BonDEntréeToolStripMenuItem.Size = New System.Drawing.Size(231, 26)
        Me.BonDEntréeToolStripMenuItem.Text = "Bon d'Entrée"
        Me.BonDEntréeToolStripMenuItem.Visible = False
        '
        'SortieExceptionnelleToolStripMenuItem
        '
        Me.SortieExceptionnelleToolStripMenuItem.Name = "SortieExceptionnelleToolStripMenuItem"
        Me.SortieExceptionnelleToolStripMenuItem.Size = New System.Drawing.Size(231, 26)
        Me.SortieExceptionnelleToolStripMenuItem.Text = "Bon de sortie"
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        Me.ToolStripSeparator35.Size = New System.Drawing.Size(228, 6)
        '
        'ListeDesMouvementsDeStockToolStripMenuItem
        '
        Me.ListeDesMouvementsDeStockToolStripMenuItem.Name = "ListeDesMouvementsDeStockToolStripMenuItem"
        Me.ListeDesMouvementsDeStockToolStripMenuItem.Size = New System.Drawing.Size(231, 26)
        Me.ListeDesMouvementsDeStockToolStripMenuItem.Text = "Mouvements de stock"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(228, 6)
        Me.ToolStripSeparator5.Visible = False
        '
        'EntréeExceptionnelleToolStripMenuItem
        '
        Me.EntréeExceptionnelleToolStripMenuItem.Name = "EntréeExceptionnelleToolStripMenuItem"
        Me.EntréeExceptionnelleToolStripMenuItem.Size = New System.Drawing.Size(231, 26)
        Me.EntréeExceptionnelleToolStripMenuItem.Text = "Mouvement des stocks"
        Me.EntréeExceptionnelleToolStripMenuItem.Visible = False
        '
        'InventairesToolStripMenuItem
        '
        Me.InventairesToolStripMenuItem.Image = My.Resources.Resources._1483584292_list_accept
        Me.InventairesToolStripMenuItem.Name = "InventairesToolStripMenuItem"
        Me.InventairesToolStripMenuItem.Size = New System.Drawing.Size(231, 26)
        Me.InventairesToolStripMenuItem.Text = "Inventaires"
        '
        'RéajustementDeStockToolStripMenuItem
        '
        Me.RéajustementDeStockToolStripMenuItem.Name = "RéajustementDeStockToolStripMenuItem"
        Me.RéajustementDeStockToolStripMenuItem.Size = New System.Drawing.Size(231, 26)
        Me.RéajustementDeStockToolStripMenuItem.Text = "Réajustement de stock"
        '
        'ToolStripSeparator34
        '
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        Me.ToolStripSeparator34.Size = New System.Drawing.Size(228, 6)
        '
        'LotsToolStripMenuItem
        '
        Me.LotsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListeToolStripMenuItem, Me.AjouterUnLotToolStripMenuItem})
        Me.LotsToolStripMenuItem.Name = "LotsToolStripMenuItem"
        Me.LotsToolStripMenuItem.Size = New System.Drawing.Size(231, 26)
        Me.LotsToolStripMenuItem.Text = "Lots"
        '
        'ListeToolStripMenuItem
        '
        Me.ListeToolStripMenuItem.Name = "ListeToolStripMenuItem"
        Me.ListeToolStripMenuItem.Size = New System.Drawing.Size(179, 26)
        Me.ListeToolStripMenuItem.Text = "Liste des Lots"
        '
        'AjouterUnLotToolStripMenuItem
        '
        Me.AjouterUnLotToolStripMenuItem.Name = "AjouterUnLotToolStripMenuItem"
        Me.AjouterUnLotToolStripMenuItem.Size = New System.Drawing.Size(179, 26)
        Me.AjouterUnLotToolStripMenuItem.Text = "Ajouter un Lot"
        '
        'DépôtsToolStripMenuItem
        '
        Me.DépôtsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListeDesDépôtsToolStripMenuItem, Me.CréerUnDépôtToolStripMenuItem})
        Me.DépôtsToolStripMenuItem.Name = "DépôtsToolStripMenuItem"
        Me.DépôtsToolStripMenuItem.Size = New System.Drawing.Size(231, 26)
        Me.DépôtsToolStripMenuItem.Text = "Dépôts"
        '
        'ListeDesDépôtsToolStripMenuItem
        '
        Me.ListeDesDépôtsToolStripMenuItem.Name = "ListeDesDépôtsToolStripMenuItem"
        Me.ListeDesDépôtsToolStripMenuItem.Size = New System.Drawing.Size(188, 26)
        Me.ListeDesDépôtsToolStripMenuItem.Text = "Liste des dépôts"
        '
        'CréerUnDépôtToolStripMenuItem
        '
        Me.CréerUnDépôtToolStripMenuItem.Name = "CréerUnDépôtToolStripMenuItem"
        Me.CréerUnDépôtToolStripMenuItem.Size = New System.Drawing.Size(188, 26)
        Me.CréerUnDépôtToolStripMenuItem.Text = "Créer un dépôt"
        '
        'QuantitésParTaillesToolStripMenuItem
        '
        Me.QuantitésParTaillesToolStripMenuItem.Name = "QuantitésParTaillesToolStripMenuItem"
        Me.QuantitésParTaillesToolStripMenuItem.Size = New System.Drawing.Size(231, 26)
        Me.QuantitésParTaillesToolStripMenuItem.Text = "Quantités par Tailles"
        '
        'AchatsToolStripMenuItem
        '
        Me.AchatsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveauBonDeReceptionToolStripMenuItem, Me.NouveauBonDeRetourFournisseurToolStripMenuItem, Me.ToolStripSeparator20, Me.NouvelleCessionRToolStripMenuItem, Me.ToolStripSeparator4, Me.NouveauBonDeCommandeToolStripMenuItem, Me.ToolStripSeparator1, Me.NouvelleFactureDachatToolStripMenuItem, Me.NouvelAvoirToolStripMenuItem, Me.ToolStripSeparator2, Me.DemandeDePrixToolStripMenuItem, Me.ToolStripSeparator3, Me.JournalDesBonsToolStripMenuItem, Me.JournalDesAchatsParArticleToolStripMenuItem})
        Me.AchatsToolStripMenuItem.Name = "AchatsToolStripMenuItem"
        Me.AchatsToolStripMenuItem.Size = New System.Drawing.Size(63, 24)
        Me.AchatsToolStripMenuItem.Text = "Achats"
        '
        'NouveauBonDeReceptionToolStripMenuItem
        '
        Me.NouveauBonDeReceptionToolStripMenuItem.Image = CType(resources.GetObject("NouveauBonDeReceptionToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NouveauBonDeReceptionToolStripMenuItem.Name = "NouveauBonDeReceptionToolStripMenuItem"
        Me.NouveauBonDeReceptionToolStripMenuItem.Size = New System.Drawing.Size(246, 26)
        Me.NouveauBonDeReceptionToolStripMenuItem.Text = "Bon de reception"
        '
        'NouveauBonDeRetourFournisseurToolStripMenuItem
        '
        Me.NouveauBonDeRetourFournisseurToolStripMenuItem.Image = CType(resources.GetObject("NouveauBonDeRetourFournisseurToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NouveauBonDeRetourFournisseurToolStripMenuItem.Name = "NouveauBonDeRetourFournisseurToolStripMenuItem"
        Me.NouveauBonDeRetourFournisseurToolStripMenuItem.Size = New System.Drawing.Size(246, 26)
        Me.NouveauBonDeRetourFournisseurToolStripMenuItem.Text = "Bon de retour fournisseur"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(243, 6)
        '
        'NouvelleCessionRToolStripMenuItem
        '
        Me.NouvelleCessionRToolStripMenuItem.Image = My.Resources.Resources._1422054161_Import_Picture_Document
        Me.NouvelleCessionRToolStripMenuItem.Name = "NouvelleCessionRToolStripMenuItem"
        Me.NouvelleCessionRToolStripMenuItem.Size = New System.Drawing.Size(246, 26)
        Me.NouvelleCessionRToolStripMenuItem.Text = "Cession recue"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(243, 6)
        '
        'NouveauBonDeCommandeToolStripMenuItem
        '
        Me.NouveauBonDeCommandeToolStripMenuItem.Image = CType(resources.GetObject("NouveauBonDeCommandeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NouveauBonDeCommandeToolStripMenuItem.Name = "NouveauBonDeCommandeToolStripMenuItem"
        Me.NouveauBonDeCommandeToolStripMenuItem.Size = New System.Drawing.Size(246, 26)
        Me.NouveauBonDeCommandeToolStripMenuItem.Text = "Bon de commande"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(243, 6)
        '
        'NouvelleFactureDachatToolStripMenuItem
        '
        Me.NouvelleFactureDachatToolStripMenuItem.Image = CType(resources.GetObject("NouvelleFactureDachatToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NouvelleFactureDachatToolStripMenuItem.Name = "NouvelleFactureDachatToolStripMenuItem"
        Me.NouvelleFactureDachatToolStripMenuItem.Size = New System.Drawing.Size(246, 26)
        Me.NouvelleFactureDachatToolStripMenuItem.Text = "Facture d'achat"
        '
        'NouvelAvoirToolStripMenuItem
        '
        Me.NouvelAvoirToolStripMenuItem.Image = CType(resources.GetObject("NouvelAvoirToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NouvelAvoirToolStripMenuItem.Name = "NouvelAvoirToolStripMenuItem"
        Me.NouvelAvoirToolStripMenuItem.Size = New System.Drawing.Size(246, 26)
        Me.NouvelAvoirToolStripMenuItem.Text = "Avoir d'achat"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(243, 6)
        '
        'DemandeDePrixToolStripMenuItem
        '
        Me.DemandeDePrixToolStripMenuItem.Image = My.Resources.Resources.iconfinder_question_34965
        Me.DemandeDePrixToolStripMenuItem.Name = "DemandeDePrixToolStripMenuItem"
        Me.DemandeDePrixToolStripMenuItem.Size = New System.Drawing.Size(246, 26)
        Me.DemandeDePrixToolStripMenuItem.Text = "Demande de prix"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(243, 6)
        '
        'JournalDesBonsToolStripMenuItem
        '
        Me.JournalDesBonsToolStripMenuItem.BackColor = System.Drawing.SystemColors.Info
        Me.JournalDesBonsToolStripMenuItem.Image = CType(resources.GetObject("JournalDesBonsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.JournalDesBonsToolStripMenuItem.Name = "JournalDesBonsToolStripMenuItem"
        Me.JournalDesBonsToolStripMenuItem.Size = New System.Drawing.Size(246, 26)
        Me.JournalDesBonsToolStripMenuItem.Text = "Journal des achats"
        '
        'JournalDesAchatsParArticleToolStripMenuItem
        '
        Me.JournalDesAchatsParArticleToolStripMenuItem.BackColor = System.Drawing.SystemColors.Info
        Me.JournalDesAchatsParArticleToolStripMenuItem.Name = "JournalDesAchatsParArticleToolStripMenuItem"
        Me.JournalDesAchatsParArticleToolStripMenuItem.Size = New System.Drawing.Size(246, 26)
        Me.JournalDesAchatsParArticleToolStripMenuItem.Text = "Etat des achats"
        '
        'VentesToolStripMenuItem
        '
        Me.VentesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveauBonDeLivraisonToolStripMenuItem, Me.NouveauBonDeRetourClientToolStripMenuItem, Me.ToolStripSeparator18, Me.NouvelleSessionToolStripMenuItem, Me.ToolStripSeparator7, Me.NouvelleProformaToolStripMenuItem, Me.NouveauBonDeCommandeToolStripMenuItem1, Me.ToolStripSeparator8, Me.NouvelleFactureDeVenteToolStripMenuItem, Me.NouvelAvoirToolStripMenuItem1, Me.ToolStripSeparator9, Me.JournalDesBonsDeVenteToolStripMenuItem, Me.JournalDesVentesParArticleToolStripMenuItem, Me.ToolStripSeparator11})
        Me.VentesToolStripMenuItem.Name = "VentesToolStripMenuItem"
        Me.VentesToolStripMenuItem.Size = New System.Drawing.Size(63, 24)
        Me.VentesToolStripMenuItem.Text = "Ventes"
        '
        'NouveauBonDeLivraisonToolStripMenuItem
        '
        Me.NouveauBonDeLivraisonToolStripMenuItem.Image = CType(resources.GetObject("NouveauBonDeLivraisonToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NouveauBonDeLivraisonToolStripMenuItem.Name = "NouveauBonDeLivraisonToolStripMenuItem"
        Me.NouveauBonDeLivraisonToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.NouveauBonDeLivraisonToolStripMenuItem.Size = New System.Drawing.Size(210, 26)
        Me.NouveauBonDeLivraisonToolStripMenuItem.Text = "Bon de livraison"
        '
        'NouveauBonDeRetourClientToolStripMenuItem
        '
        Me.NouveauBonDeRetourClientToolStripMenuItem.Image = CType(resources.GetObject("NouveauBonDeRetourClientToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NouveauBonDeRetourClientToolStripMenuItem.Name = "NouveauBonDeRetourClientToolStripMenuItem"
        Me.NouveauBonDeRetourClientToolStripMenuItem.Size = New System.Drawing.Size(210, 26)
        Me.NouveauBonDeRetourClientToolStripMenuItem.Text = "Bon de retour client"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(207, 6)
        '
        'NouvelleSessionToolStripMenuItem
        '
        Me.NouvelleSessionToolStripMenuItem.Image = My.Resources.Resources._1421257869_list_go
        Me.NouvelleSessionToolStripMenuItem.Name = "NouvelleSessionToolStripMenuItem"
        Me.NouvelleSessionToolStripMenuItem.Size = New System.Drawing.Size(210, 26)
        Me.NouvelleSessionToolStripMenuItem.Text = "Cession fournie"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(207, 6)
        '
        'NouvelleProformaToolStripMenuItem
        '
        Me.NouvelleProformaToolStripMenuItem.Image = CType(resources.GetObject("NouvelleProformaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NouvelleProformaToolStripMenuItem.Name = "NouvelleProformaToolStripMenuItem"
        Me.NouvelleProformaToolStripMenuItem.Size = New System.Drawing.Size(210, 26)
        Me.NouvelleProformaToolStripMenuItem.Text = "Proforma"
        '
        'NouveauBonDeCommandeToolStripMenuItem1
        '
        Me.NouveauBonDeCommandeToolStripMenuItem1.Image = CType(resources.GetObject("NouveauBonDeCommandeToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.NouveauBonDeCommandeToolStripMenuItem1.Name = "NouveauBonDeCommandeToolStripMenuItem1"
        Me.NouveauBonDeCommandeToolStripMenuItem1.Size = New System.Drawing.Size(210, 26)
        Me.NouveauBonDeCommandeToolStripMenuItem1.Text = "Bon de commande"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(207, 6)
        '
        'NouvelleFactureDeVenteToolStripMenuItem
        '
        Me.NouvelleFactureDeVenteToolStripMenuItem.Image = CType(resources.GetObject("NouvelleFactureDeVenteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NouvelleFactureDeVenteToolStripMenuItem.Name = "NouvelleFactureDeVenteToolStripMenuItem"
        Me.NouvelleFactureDeVenteToolStripMenuItem.Size = New System.Drawing.Size(210, 26)
        Me.NouvelleFactureDeVenteToolStripMenuItem.Text = "Facture de vente"
        '
        'NouvelAvoirToolStripMenuItem1
        '
        Me.NouvelAvoirToolStripMenuItem1.Image = CType(resources.GetObject("NouvelAvoirToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.NouvelAvoirToolStripMenuItem1.Name = "NouvelAvoirToolStripMenuItem1"
        Me.NouvelAvoirToolStripMenuItem1.Size = New System.Drawing.Size(210, 26)
        Me.NouvelAvoirToolStripMenuItem1.Text = "Avoir de vente"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(207, 6)
        '
        'JournalDesBonsDeVenteToolStripMenuItem
        '
        Me.JournalDesBonsDeVenteToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JournalDesBonsDeVenteToolStripMenuItem.Image = CType(resources.GetObject("JournalDesBonsDeVenteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.JournalDesBonsDeVenteToolStripMenuItem.Name = "JournalDesBonsDeVenteToolStripMenuItem"
        Me.JournalDesBonsDeVenteToolStripMenuItem.Size = New System.Drawing.Size(210, 26)
        Me.JournalDesBonsDeVenteToolStripMenuItem.Text = "Journal des ventes"
        '
        'JournalDesVentesParArticleToolStripMenuItem
        '
        Me.JournalDesVentesParArticleToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JournalDesVentesParArticleToolStripMenuItem.Image = CType(resources.GetObject("JournalDesVentesParArticleToolStripMenuItem.Image"), System.Drawing.Image)
        Me.JournalDesVentesParArticleToolStripMenuItem.Name = "JournalDesVentesParArticleToolStripMenuItem"
        Me.JournalDesVentesParArticleToolStripMenuItem.Size = New System.Drawing.Size(210, 26)
        Me.JournalDesVentesParArticleToolStripMenuItem.Text = "Etat des ventes"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(207, 6)
        '
        'ProductionToolStripMenuItem
        '
        Me.ProductionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveauBonDeConsommationToolStripMenuItem, Me.ListeDesConsommationsToolStripMenuItem, Me.NouveauBonDeProductionToolStripMenuItem, Me.ListeDesProductionsToolStripMenuItem, Me.AjouterUnOFToolStripMenuItem, Me.JournalDesOrdresDeFabricationToolStripMenuItem, Me.BonsDeTravailToolStripMenuItem, Me.AjouterUnBTToolStripMenuItem})
        Me.ProductionToolStripMenuItem.Name = "ProductionToolStripMenuItem"
        Me.ProductionToolStripMenuItem.Size = New System.Drawing.Size(89, 24)
        Me.ProductionToolStripMenuItem.Text = "Production"
        '
        'NouveauBonDeConsommationToolStripMenuItem
        '
        Me.NouveauBonDeConsommationToolStripMenuItem.Name = "NouveauBonDeConsommationToolStripMenuItem"
        Me.NouveauBonDeConsommationToolStripMenuItem.Size = New System.Drawing.Size(266, 26)
        Me.NouveauBonDeConsommationToolStripMenuItem.Text = "Bon de consommation"
        Me.NouveauBonDeConsommationToolStripMenuItem.Visible = False
        '
        'ListeDesConsommationsToolStripMenuItem
        '
        Me.ListeDesConsommationsToolStripMenuItem.Name = "ListeDesConsommationsToolStripMenuItem"
        Me.ListeDesConsommationsToolStripMenuItem.Size = New System.Drawing.Size(266, 26)
        Me.ListeDesConsommationsToolStripMenuItem.Text = "Liste des consommations"
        Me.ListeDesConsommationsToolStripMenuItem.Visible = False
        '
        'NouveauBonDeProductionToolStripMenuItem
        '
        Me.NouveauBonDeProductionToolStripMenuItem.Name = "NouveauBonDeProductionToolStripMenuItem"
        Me.NouveauBonDeProductionToolStripMenuItem.Size = New System.Drawing.Size(266, 26)
        Me.NouveauBonDeProductionToolStripMenuItem.Text = "Créer Bon de production"
        '
        'ListeDesProductionsToolStripMenuItem
        '
        Me.ListeDesProductionsToolStripMenuItem.Name = "ListeDesProductionsToolStripMenuItem"
        Me.ListeDesProductionsToolStripMenuItem.Size = New System.Drawing.Size(266, 26)
        Me.ListeDesProductionsToolStripMenuItem.Text = "Liste des bons de production"
        '
        'AjouterUnOFToolStripMenuItem
        '
        Me.AjouterUnOFToolStripMenuItem.Name = "AjouterUnOFToolStripMenuItem"
        Me.AjouterUnOFToolStripMenuItem.Size = New System.Drawing.Size(266, 26)
        Me.AjouterUnOFToolStripMenuItem.Text = "Ajouter un OF"
        Me.AjouterUnOFToolStripMenuItem.Visible = False
        '
        'JournalDesOrdresDeFabricationToolStripMenuItem
        '
        Me.JournalDesOrdresDeFabricationToolStripMenuItem.Image = My.Resources.Resources._1421256550_order1
        Me.JournalDesOrdresDeFabricationToolStripMenuItem.Name = "JournalDesOrdresDeFabricationToolStripMenuItem"
        Me.JournalDesOrdresDeFabricationToolStripMenuItem.Size = New System.Drawing.Size(266, 26)
        Me.JournalDesOrdresDeFabricationToolStripMenuItem.Text = "Ordres de fabrication"
        Me.JournalDesOrdresDeFabricationToolStripMenuItem.Visible = False
        '
        'BonsDeTravailToolStripMenuItem
        '
        Me.BonsDeTravailToolStripMenuItem.Image = My.Resources.Resources._1421603263_configuration_edit1
        Me.BonsDeTravailToolStripMenuItem.Name = "BonsDeTravailToolStripMenuItem"
        Me.BonsDeTravailToolStripMenuItem.Size = New System.Drawing.Size(266, 26)
        Me.BonsDeTravailToolStripMenuItem.Text = "Bons de travail"
        Me.BonsDeTravailToolStripMenuItem.Visible = False
        '
        'AjouterUnBTToolStripMenuItem
        '
        Me.AjouterUnBTToolStripMenuItem.Name = "AjouterUnBTToolStripMenuItem"
        Me.AjouterUnBTToolStripMenuItem.Size = New System.Drawing.Size(266, 26)
        Me.AjouterUnBTToolStripMenuItem.Text = "Ajouter un BT"
        Me.AjouterUnBTToolStripMenuItem.Visible = False
        '
        'TrésorerieToolStripMenuItem
        '
        Me.TrésorerieToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EncaissementToolStripMenuItem, Me.DécaissementToolStripMenuItem, Me.ToolStripSeparator15, Me.VirementDeFondToolStripMenuItem, Me.ToolStripSeparator16, Me.JournalRecettesDépencesToolStripMenuItem, Me.ToolStripSeparator17, Me.ListeDesComptesToolStripMenuItem, Me.ToolStripSeparator37, Me.ChargesToolStripMenuItem, Me.TypeDeChargesToolStripMenuItem})
        Me.TrésorerieToolStripMenuItem.Name = "TrésorerieToolStripMenuItem"
        Me.TrésorerieToolStripMenuItem.Size = New System.Drawing.Size(82, 24)
        Me.TrésorerieToolStripMenuItem.Text = "Trésorerie"
        '
        'EncaissementToolStripMenuItem
        '
        Me.EncaissementToolStripMenuItem.Image = My.Resources.Resources._1421552881_pay__add__16x16
        Me.EncaissementToolStripMenuItem.Name = "EncaissementToolStripMenuItem"
        Me.EncaissementToolStripMenuItem.Size = New System.Drawing.Size(255, 26)
        Me.EncaissementToolStripMenuItem.Text = "Encaissement"
        '
        'DécaissementToolStripMenuItem
        '
        Me.DécaissementToolStripMenuItem.Image = My.Resources.Resources._1421552810_pay__delete__16x16
        Me.DécaissementToolStripMenuItem.Name = "DécaissementToolStripMenuItem"
        Me.DécaissementToolStripMenuItem.Size = New System.Drawing.Size(255, 26)
        Me.DécaissementToolStripMenuItem.Text = "Décaissement"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(252, 6)
        '
        'VirementDeFondToolStripMenuItem
        '
        Me.VirementDeFondToolStripMenuItem.Image = My.Resources.Resources._1421553060_exchange01
        Me.VirementDeFondToolStripMenuItem.Name = "VirementDeFondToolStripMenuItem"
        Me.VirementDeFondToolStripMenuItem.Size = New System.Drawing.Size(255, 26)
        Me.VirementDeFondToolStripMenuItem.Text = "Virement de fond..."
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(252, 6)
        '
        'JournalRecettesDépencesToolStripMenuItem
        '
        Me.JournalRecettesDépencesToolStripMenuItem.Image = My.Resources.Resources._1421553210_Emblem_Money_32
        Me.JournalRecettesDépencesToolStripMenuItem.Name = "JournalRecettesDépencesToolStripMenuItem"
        Me.JournalRecettesDépencesToolStripMenuItem.Size = New System.Drawing.Size(255, 26)
        Me.JournalRecettesDépencesToolStripMenuItem.Text = "Journal Recettes/Dépenses"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(252, 6)
        '
        'ListeDesComptesToolStripMenuItem
        '
        Me.ListeDesComptesToolStripMenuItem.Image = My.Resources.Resources._1421538093_bank
        Me.ListeDesComptesToolStripMenuItem.Name = "ListeDesComptesToolStripMenuItem"
        Me.ListeDesComptesToolStripMenuItem.Size = New System.Drawing.Size(255, 26)
        Me.ListeDesComptesToolStripMenuItem.Text = "Liste des comptes"
        '
        'ToolStripSeparator37
        '
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        Me.ToolStripSeparator37.Size = New System.Drawing.Size(252, 6)
        '
        'ChargesToolStripMenuItem
        '
        Me.ChargesToolStripMenuItem.Name = "ChargesToolStripMenuItem"
        Me.ChargesToolStripMenuItem.Size = New System.Drawing.Size(255, 26)
        Me.ChargesToolStripMenuItem.Text = "Charges"
        '
        'TypeDeChargesToolStripMenuItem
        '
        Me.TypeDeChargesToolStripMenuItem.Name = "TypeDeChargesToolStripMenuItem"
        Me.TypeDeChargesToolStripMenuItem.Size = New System.Drawing.Size(255, 26)
        Me.TypeDeChargesToolStripMenuItem.Text = "Type de charges"
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AProposDeNousToolStripMenuItem, Me.ActiverMIMENIAToolStripMenuItem})
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(47, 24)
        Me.AideToolStripMenuItem.Text = "Aide"
        '
        'AProposDeNousToolStripMenuItem
        '
        Me.AProposDeNousToolStripMenuItem.Name = "AProposDeNousToolStripMenuItem"
        Me.AProposDeNousToolStripMenuItem.Size = New System.Drawing.Size(206, 26)
        Me.AProposDeNousToolStripMenuItem.Text = "A propos de nous !"
        '
        'ActiverMIMENIAToolStripMenuItem
        '
        Me.ActiverMIMENIAToolStripMenuItem.Name = "ActiverMIMENIAToolStripMenuItem"
        Me.ActiverMIMENIAToolStripMenuItem.Size = New System.Drawing.Size(206, 26)
        Me.ActiverMIMENIAToolStripMenuItem.Text = "Activer DRADETO-GC"
        Me.ActiverMIMENIAToolStripMenuItem.Visible = False
        '
        'StatistiquesToolStripMenuItem
        '
        Me.StatistiquesToolStripMenuItem.Name = "StatistiquesToolStripMenuItem"
        Me.StatistiquesToolStripMenuItem.Size = New System.Drawing.Size(91, 24)
        Me.StatistiquesToolStripMenuItem.Text = "Statistiques"
        '
        'ZALLEZAToolStripMenuItem
        '
        Me.ZALLEZAToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ZALLEZAToolStripMenuItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZALLEZAToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.ZALLEZAToolStripMenuItem.Name = "ZALLEZAToolStripMenuItem"
        Me.ZALLEZAToolStripMenuItem.Size = New System.Drawing.Size(283, 24)
        Me.ZALLEZAToolStripMenuItem.Text = "SOCIETE EXEMPLE"
        '
        'OdooToolStripMenuItem
        '
        Me.OdooToolStripMenuItem.Name = "OdooToolStripMenuItem"
        Me.OdooToolStripMenuItem.Size = New System.Drawing.Size(56, 24)
        Me.OdooToolStripMenuItem.Text = "Odoo"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(14, 24)
        '
        'ImpressionToolStripMenuItem
        '
        Me.ImpressionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FacturationToolStripMenuItem, Me.StockToolStripMenuItem1, Me.EtiquettesToolStripMenuItem})
        Me.ImpressionToolStripMenuItem.Name = "ImpressionToolStripMenuItem"
        Me.ImpressionToolStripMenuItem.Size = New System.Drawing.Size(88, 24)
        Me.ImpressionToolStripMenuItem.Text = "Impression"
        '
        'FacturationToolStripMenuItem
        '
        Me.FacturationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EtatDeFacturationToolStripMenuItem})
        Me.FacturationToolStripMenuItem.Name = "FacturationToolStripMenuItem"
        Me.FacturationToolStripMenuItem.Size = New System.Drawing.Size(159, 26)
        Me.FacturationToolStripMenuItem.Text = "Facturation"
        '
        'EtatDeFacturationToolStripMenuItem
        '
        Me.EtatDeFacturationToolStripMenuItem.Name = "EtatDeFacturationToolStripMenuItem"
        Me.EtatDeFacturationToolStripMenuItem.Size = New System.Drawing.Size(204, 26)
        Me.EtatDeFacturationToolStripMenuItem.Text = "Etat de facturation"
        '
        'StockToolStripMenuItem1
        '
        Me.StockToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EtatMouvementBLToolStripMenuItem})
        Me.StockToolStripMenuItem1.Name = "StockToolStripMenuItem1"
        Me.StockToolStripMenuItem1.Size = New System.Drawing.Size(159, 26)
        Me.StockToolStripMenuItem1.Text = "Stock"
        '
        'EtatMouvementBLToolStripMenuItem
        '
        Me.EtatMouvementBLToolStripMenuItem.Name = "EtatMouvementBLToolStripMenuItem"
        Me.EtatMouvementBLToolStripMenuItem.Size = New System.Drawing.Size(211, 26)
        Me.EtatMouvementBLToolStripMenuItem.Text = "Etat Mouvement BL"
        '
        'EtiquettesToolStripMenuItem
        '
        Me.EtiquettesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DésignCartonPrixToolStripMenuItem})
        Me.EtiquettesToolStripMenuItem.Name = "EtiquettesToolStripMenuItem"
        Me.EtiquettesToolStripMenuItem.Size = New System.Drawing.Size(159, 26)
        Me.EtiquettesToolStripMenuItem.Text = "Etiquettes"
        Me.EtiquettesToolStripMenuItem.Visible = False
        '
        'DésignCartonPrixToolStripMenuItem
        '
        Me.DésignCartonPrixToolStripMenuItem.Name = "DésignCartonPrixToolStripMenuItem"
        Me.DésignCartonPrixToolStripMenuItem.Size = New System.Drawing.Size(206, 26)
        Me.DésignCartonPrixToolStripMenuItem.Text = "Désign-Carton-Prix"
        '
        'GarnotraToolStripMenuItem
        '
        Me.GarnotraToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RéceptionsToolStripMenuItem})
        Me.GarnotraToolStripMenuItem.Name = "GarnotraToolStripMenuItem"
        Me.GarnotraToolStripMenuItem.Size = New System.Drawing.Size(57, 24)
        Me.GarnotraToolStripMenuItem.Text = "Garnotra"
        '
        'RéceptionsToolStripMenuItem
        '
        Me.RéceptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouvelleRéceptionToolStripMenuItem})
        Me.RéceptionsToolStripMenuItem.Name = "RéceptionsToolStripMenuItem"
        Me.RéceptionsToolStripMenuItem.Size = New System.Drawing.Size(157, 26)
        Me.RéceptionsToolStripMenuItem.Text = "Réceptions"
        '
        'NouvelleRéceptionToolStripMenuItem
        '
        Me.NouvelleRéceptionToolStripMenuItem.Name = "NouvelleRéceptionToolStripMenuItem"
        Me.NouvelleRéceptionToolStripMenuItem.Size = New System.Drawing.Size(202, 26)
        Me.NouvelleRéceptionToolStripMenuItem.Text = "Nouvelle réception"
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.Transparent
        Me.Line1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Line1.Location = New System.Drawing.Point(0, 62)
        Me.Line1.Margin = New System.Windows.Forms.Padding(4)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(1594, 2)
        Me.Line1.TabIndex = 18
        Me.Line1.Text = "Line1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Version_lbl, Me.DateHeure_lbl, Me.Societe_lbl, Me.user_lbl})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 691)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1594, 30)
        Me.StatusStrip1.TabIndex = 26
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Version_lbl
        '
        Me.Version_lbl.BackColor = System.Drawing.Color.Transparent
        Me.Version_lbl.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.Version_lbl.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.Version_lbl.Name = "Version_lbl"
        Me.Version_lbl.Size = New System.Drawing.Size(109, 24)
        Me.Version_lbl.Text = "                        "
        '
        'DateHeure_lbl
        '
        Me.DateHeure_lbl.BackColor = System.Drawing.Color.Transparent
        Me.DateHeure_lbl.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.DateHeure_lbl.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.DateHeure_lbl.Name = "DateHeure_lbl"
        Me.DateHeure_lbl.Size = New System.Drawing.Size(109, 24)
        Me.DateHeure_lbl.Text = "                        "
        '
        'Societe_lbl
        '
        Me.Societe_lbl.BackColor = System.Drawing.Color.Transparent
        Me.Societe_lbl.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.Societe_lbl.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.Societe_lbl.Name = "Societe_lbl"
        Me.Societe_lbl.Size = New System.Drawing.Size(109, 24)
        Me.Societe_lbl.Text = "                        "
        '
        'user_lbl
        '
        Me.user_lbl.BackColor = System.Drawing.Color.Transparent
        Me.user_lbl.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.user_lbl.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.user_lbl.Name = "user_lbl"
        Me.user_lbl.Size = New System.Drawing.Size(109, 24)
        Me.user_lbl.Text = "                        "
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EtablissementBar_btn, Me.UtilisateursBar_btn, Me.Parametres_Bar_btn, Me.ToolStripSeparator21, Me.FournisseursBar_btn, Me.ClientsBar_btn, Me.ListeUnite_Toolbar, Me.ListeLivreurToolStrip, Me.ToolStripSeparator26, Me.ArticlesBar_btn, Me.FamillesBar_btn, Me.MainOeuvreBar_btn, Me.ToolStripSeparator23, Me.AchatsBar_btn, Me.VentesBar_btn, Me.OrdreReparationsBar_btn, Me.ToolStripSeparator10, Me.CommandeAchatBar_btn, Me.ReceptionAchatBat_btn, Me.RetourAchatBar_btn, Me.FactureAchatBar_btn, Me.AvoirAchatBar_btn, Me.ToolStripSeparator27, Me.CommandeVenteBar_btn, Me.ProformaVenteBar_btn, Me.LivraisonVenteBar_btn, Me.RetourClientBar_btn, Me.FatureVenteBar_btn, Me.AvoirVenteBar_btn, Me.ToolStripSeparator22, Me.OrdreReparationBar_btn, Me.AddClient_ToolBar, Me.AddFournisseur_Toolbar, Me.AddLivreur, Me.AddUnite_Toobar, Me.ToolStripSeparator28, Me.ArticleBar_btn, Me.AddCompte_btn, Me.MainOeuvre_Bar_btn, Me.ToolStripSeparator29, Me.CompteBar_btn, Me.RecettesDepencesBar_btn, Me.ToolStripSeparator24, Me.StatistiquesBar_btn, Me.ActivationATCAUTO_btn})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0, 6, 1, 1)
        Me.ToolStrip1.Size = New System.Drawing.Size(1594, 38)
        Me.ToolStrip1.TabIndex = 28
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'EtablissementBar_btn
        '
        Me.EtablissementBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EtablissementBar_btn.Image = CType(resources.GetObject("EtablissementBar_btn.Image"), System.Drawing.Image)
        Me.EtablissementBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EtablissementBar_btn.Name = "EtablissementBar_btn"
        Me.EtablissementBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.EtablissementBar_btn.Text = "ToolStripButton1"
        Me.EtablissementBar_btn.ToolTipText = "Etablissement"
        '
        'UtilisateursBar_btn
        '
        Me.UtilisateursBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UtilisateursBar_btn.Image = My.Resources.Resources.bouser_16x16
        Me.UtilisateursBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.UtilisateursBar_btn.Name = "UtilisateursBar_btn"
        Me.UtilisateursBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.UtilisateursBar_btn.Text = "ToolStripButton1"
        Me.UtilisateursBar_btn.ToolTipText = "Utilisateurs"
        '
        'Parametres_Bar_btn
        '
        Me.Parametres_Bar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Parametres_Bar_btn.Image = My.Resources.Resources.technology_16x16
        Me.Parametres_Bar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Parametres_Bar_btn.Name = "Parametres_Bar_btn"
        Me.Parametres_Bar_btn.Size = New System.Drawing.Size(29, 28)
        Me.Parametres_Bar_btn.Text = "ToolStripButton2"
        Me.Parametres_Bar_btn.ToolTipText = "Paramètres"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(6, 31)
        '
        'FournisseursBar_btn
        '
        Me.FournisseursBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FournisseursBar_btn.Image = My.Resources.Resources.groupbydate_16x16
        Me.FournisseursBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FournisseursBar_btn.Name = "FournisseursBar_btn"
        Me.FournisseursBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.FournisseursBar_btn.Text = "ToolStripButton3"
        Me.FournisseursBar_btn.ToolTipText = "Fournisseurs"
        '
        'ClientsBar_btn
        '
        Me.ClientsBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ClientsBar_btn.Image = My.Resources.Resources.allowuserstoeditranges_16x16
        Me.ClientsBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ClientsBar_btn.Name = "ClientsBar_btn"
        Me.ClientsBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.ClientsBar_btn.Text = "ToolStripButton7"
        Me.ClientsBar_btn.ToolTipText = "Clients"
        '
        'ListeUnite_Toolbar
        '
        Me.ListeUnite_Toolbar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ListeUnite_Toolbar.Image = My.Resources.Resources.documentmap_16x16
        Me.ListeUnite_Toolbar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ListeUnite_Toolbar.Name = "ListeUnite_Toolbar"
        Me.ListeUnite_Toolbar.Size = New System.Drawing.Size(29, 28)
        Me.ListeUnite_Toolbar.Text = "Liste des unités"
        Me.ListeUnite_Toolbar.ToolTipText = "Liste des unités"
        '
        'ListeLivreurToolStrip
        '
        Me.ListeLivreurToolStrip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ListeLivreurToolStrip.Image = My.Resources.Resources.additem_16x16
        Me.ListeLivreurToolStrip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ListeLivreurToolStrip.Name = "ListeLivreurToolStrip"
        Me.ListeLivreurToolStrip.Size = New System.Drawing.Size(29, 28)
        Me.ListeLivreurToolStrip.Text = "Liste des unités"
        Me.ListeLivreurToolStrip.ToolTipText = "Liste des livreurs"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(6, 31)
        '
        'ArticlesBar_btn
        '
        Me.ArticlesBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ArticlesBar_btn.Image = CType(resources.GetObject("ArticlesBar_btn.Image"), System.Drawing.Image)
        Me.ArticlesBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ArticlesBar_btn.Name = "ArticlesBar_btn"
        Me.ArticlesBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.ArticlesBar_btn.Text = "Articles"
        '
        'FamillesBar_btn
        '
        Me.FamillesBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FamillesBar_btn.Image = CType(resources.GetObject("FamillesBar_btn.Image"), System.Drawing.Image)
        Me.FamillesBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FamillesBar_btn.Name = "FamillesBar_btn"
        Me.FamillesBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.FamillesBar_btn.Text = "Familles"
        '
        'MainOeuvreBar_btn
        '
        Me.MainOeuvreBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MainOeuvreBar_btn.Image = My.Resources.Resources.productshipments_16x16
        Me.MainOeuvreBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MainOeuvreBar_btn.Name = "MainOeuvreBar_btn"
        Me.MainOeuvreBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.MainOeuvreBar_btn.Text = "Main d'oeuvre"
        Me.MainOeuvreBar_btn.Visible = False
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(6, 31)
        '
        'AchatsBar_btn
        '
        Me.AchatsBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AchatsBar_btn.Image = CType(resources.GetObject("AchatsBar_btn.Image"), System.Drawing.Image)
        Me.AchatsBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AchatsBar_btn.Name = "AchatsBar_btn"
        Me.AchatsBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.AchatsBar_btn.Text = "Liste des achats"
        '
        'VentesBar_btn
        '
        Me.VentesBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VentesBar_btn.Image = CType(resources.GetObject("VentesBar_btn.Image"), System.Drawing.Image)
        Me.VentesBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.VentesBar_btn.Name = "VentesBar_btn"
        Me.VentesBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.VentesBar_btn.Text = "Liste des ventes"
        '
        'OrdreReparationsBar_btn
        '
        Me.OrdreReparationsBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OrdreReparationsBar_btn.Image = My.Resources.Resources.pagesetup_16x16
        Me.OrdreReparationsBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OrdreReparationsBar_btn.Name = "OrdreReparationsBar_btn"
        Me.OrdreReparationsBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.OrdreReparationsBar_btn.Text = "ToolStripButton12"
        Me.OrdreReparationsBar_btn.ToolTipText = "Ordres de réparation"
        Me.OrdreReparationsBar_btn.Visible = False
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 31)
        '
        'CommandeAchatBar_btn
        '
        Me.CommandeAchatBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CommandeAchatBar_btn.Image = CType(resources.GetObject("CommandeAchatBar_btn.Image"), System.Drawing.Image)
        Me.CommandeAchatBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CommandeAchatBar_btn.Name = "CommandeAchatBar_btn"
        Me.CommandeAchatBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.CommandeAchatBar_btn.Text = "Ajouter une commande fournisseur"
        Me.CommandeAchatBar_btn.ToolTipText = "Ajouter une commande client"
        '
        'ReceptionAchatBat_btn
        '
        Me.ReceptionAchatBat_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ReceptionAchatBat_btn.Image = CType(resources.GetObject("ReceptionAchatBat_btn.Image"), System.Drawing.Image)
        Me.ReceptionAchatBat_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ReceptionAchatBat_btn.Name = "ReceptionAchatBat_btn"
        Me.ReceptionAchatBat_btn.Size = New System.Drawing.Size(29, 28)
        Me.ReceptionAchatBat_btn.Text = "Ajouter une réception "
        Me.ReceptionAchatBat_btn.ToolTipText = "Ajouter une réception "
        '
        'RetourAchatBar_btn
        '
        Me.RetourAchatBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.RetourAchatBar_btn.Image = CType(resources.GetObject("RetourAchatBar_btn.Image"), System.Drawing.Image)
        Me.RetourAchatBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RetourAchatBar_btn.Name = "RetourAchatBar_btn"
        Me.RetourAchatBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.RetourAchatBar_btn.Text = "Ajouter un bon de retour fournisseur"
        '
        'FactureAchatBar_btn
        '
        Me.FactureAchatBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FactureAchatBar_btn.Image = CType(resources.GetObject("FactureAchatBar_btn.Image"), System.Drawing.Image)
        Me.FactureAchatBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FactureAchatBar_btn.Name = "FactureAchatBar_btn"
        Me.FactureAchatBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.FactureAchatBar_btn.Text = "Ajouter une facture d'achat"
        '
        'AvoirAchatBar_btn
        '
        Me.AvoirAchatBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AvoirAchatBar_btn.Image = CType(resources.GetObject("AvoirAchatBar_btn.Image"), System.Drawing.Image)
        Me.AvoirAchatBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AvoirAchatBar_btn.Name = "AvoirAchatBar_btn"
        Me.AvoirAchatBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.AvoirAchatBar_btn.Text = "Ajouter une facture d'avoir"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(6, 31)
        '
        'CommandeVenteBar_btn
        '
        Me.CommandeVenteBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CommandeVenteBar_btn.Image = CType(resources.GetObject("CommandeVenteBar_btn.Image"), System.Drawing.Image)
        Me.CommandeVenteBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CommandeVenteBar_btn.Name = "CommandeVenteBar_btn"
        Me.CommandeVenteBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.CommandeVenteBar_btn.Text = "Nouvelle commande de vente"
        Me.CommandeVenteBar_btn.ToolTipText = "Nouvelle commande de vente"
        '
        'ProformaVenteBar_btn
        '
        Me.ProformaVenteBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ProformaVenteBar_btn.Image = CType(resources.GetObject("ProformaVenteBar_btn.Image"), System.Drawing.Image)
        Me.ProformaVenteBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ProformaVenteBar_btn.Name = "ProformaVenteBar_btn"
        Me.ProformaVenteBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.ProformaVenteBar_btn.Text = "Nouvelle proforma de vente"
        Me.ProformaVenteBar_btn.ToolTipText = "Nouvelle proforma de vente"
        '
        'LivraisonVenteBar_btn
        '
        Me.LivraisonVenteBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LivraisonVenteBar_btn.Image = CType(resources.GetObject("LivraisonVenteBar_btn.Image"), System.Drawing.Image)
        Me.LivraisonVenteBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.LivraisonVenteBar_btn.Name = "LivraisonVenteBar_btn"
        Me.LivraisonVenteBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.LivraisonVenteBar_btn.Text = "Nouveau bon de livraison"
        Me.LivraisonVenteBar_btn.ToolTipText = "Nouveau bon de livraison"
        '
        'RetourClientBar_btn
        '
        Me.RetourClientBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.RetourClientBar_btn.Image = CType(resources.GetObject("RetourClientBar_btn.Image"), System.Drawing.Image)
        Me.RetourClientBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RetourClientBar_btn.Name = "RetourClientBar_btn"
        Me.RetourClientBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.RetourClientBar_btn.Text = "Ajouter un retour client"
        '
        'FatureVenteBar_btn
        '
        Me.FatureVenteBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FatureVenteBar_btn.Image = CType(resources.GetObject("FatureVenteBar_btn.Image"), System.Drawing.Image)
        Me.FatureVenteBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FatureVenteBar_btn.Name = "FatureVenteBar_btn"
        Me.FatureVenteBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.FatureVenteBar_btn.Text = "Nouvelle facture de vente"
        Me.FatureVenteBar_btn.ToolTipText = "Nouvelle facture de vente"
        '
        'AvoirVenteBar_btn
        '
        Me.AvoirVenteBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AvoirVenteBar_btn.Image = CType(resources.GetObject("AvoirVenteBar_btn.Image"), System.Drawing.Image)
        Me.AvoirVenteBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AvoirVenteBar_btn.Name = "AvoirVenteBar_btn"
        Me.AvoirVenteBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.AvoirVenteBar_btn.Text = "Ajouter une facture d'avoir vente"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(6, 31)
        '
        'OrdreReparationBar_btn
        '
        Me.OrdreReparationBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OrdreReparationBar_btn.Image = CType(resources.GetObject("OrdreReparationBar_btn.Image"), System.Drawing.Image)
        Me.OrdreReparationBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OrdreReparationBar_btn.Name = "OrdreReparationBar_btn"
        Me.OrdreReparationBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.OrdreReparationBar_btn.Text = "Ajouter un ordre de réparation"
        Me.OrdreReparationBar_btn.Visible = False
        '
        'AddClient_ToolBar
        '
        Me.AddClient_ToolBar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddClient_ToolBar.Image = CType(resources.GetObject("AddClient_ToolBar.Image"), System.Drawing.Image)
        Me.AddClient_ToolBar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AddClient_ToolBar.Name = "AddClient_ToolBar"
        Me.AddClient_ToolBar.Size = New System.Drawing.Size(29, 28)
        Me.AddClient_ToolBar.Text = "Ajouter un client"
        '
        'AddFournisseur_Toolbar
        '
        Me.AddFournisseur_Toolbar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddFournisseur_Toolbar.Image = CType(resources.GetObject("AddFournisseur_Toolbar.Image"), System.Drawing.Image)
        Me.AddFournisseur_Toolbar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AddFournisseur_Toolbar.Name = "AddFournisseur_Toolbar"
        Me.AddFournisseur_Toolbar.Size = New System.Drawing.Size(29, 28)
        Me.AddFournisseur_Toolbar.Text = "Ajouter un fournisseur"
        '
        'AddLivreur
        '
        Me.AddLivreur.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddLivreur.Image = CType(resources.GetObject("AddLivreur.Image"), System.Drawing.Image)
        Me.AddLivreur.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AddLivreur.Name = "AddLivreur"
        Me.AddLivreur.Size = New System.Drawing.Size(29, 28)
        Me.AddLivreur.Text = "Ajouter une livreur"
        '
        'AddUnite_Toobar
        '
        Me.AddUnite_Toobar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddUnite_Toobar.Image = CType(resources.GetObject("AddUnite_Toobar.Image"), System.Drawing.Image)
        Me.AddUnite_Toobar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AddUnite_Toobar.Name = "AddUnite_Toobar"
        Me.AddUnite_Toobar.Size = New System.Drawing.Size(29, 28)
        Me.AddUnite_Toobar.Text = "Ajouter une Unité"
        Me.AddUnite_Toobar.Visible = False
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(6, 31)
        '
        'ArticleBar_btn
        '
        Me.ArticleBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ArticleBar_btn.Image = My.Resources.Resources._1421700921_Package_Add
        Me.ArticleBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ArticleBar_btn.Name = "ArticleBar_btn"
        Me.ArticleBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.ArticleBar_btn.Text = "Ajouter un nouvel article"
        '
        'AddCompte_btn
        '
        Me.AddCompte_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddCompte_btn.Image = My.Resources.Resources._1421538093_bank
        Me.AddCompte_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AddCompte_btn.Name = "AddCompte_btn"
        Me.AddCompte_btn.Size = New System.Drawing.Size(29, 28)
        Me.AddCompte_btn.Text = "Ajouter un compte"
        '
        'MainOeuvre_Bar_btn
        '
        Me.MainOeuvre_Bar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MainOeuvre_Bar_btn.Image = CType(resources.GetObject("MainOeuvre_Bar_btn.Image"), System.Drawing.Image)
        Me.MainOeuvre_Bar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MainOeuvre_Bar_btn.Name = "MainOeuvre_Bar_btn"
        Me.MainOeuvre_Bar_btn.Size = New System.Drawing.Size(29, 28)
        Me.MainOeuvre_Bar_btn.Text = "Ajouter une main d'oeuvre"
        Me.MainOeuvre_Bar_btn.Visible = False
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(6, 31)
        '
        'CompteBar_btn
        '
        Me.CompteBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CompteBar_btn.Image = CType(resources.GetObject("CompteBar_btn.Image"), System.Drawing.Image)
        Me.CompteBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CompteBar_btn.Name = "CompteBar_btn"
        Me.CompteBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.CompteBar_btn.Text = "Liste des comptes"
        '
        'RecettesDepencesBar_btn
        '
        Me.RecettesDepencesBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.RecettesDepencesBar_btn.Image = CType(resources.GetObject("RecettesDepencesBar_btn.Image"), System.Drawing.Image)
        Me.RecettesDepencesBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RecettesDepencesBar_btn.Name = "RecettesDepencesBar_btn"
        Me.RecettesDepencesBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.RecettesDepencesBar_btn.Text = "Recettes / Dépenses"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(6, 31)
        '
        'StatistiquesBar_btn
        '
        Me.StatistiquesBar_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StatistiquesBar_btn.Image = CType(resources.GetObject("StatistiquesBar_btn.Image"), System.Drawing.Image)
        Me.StatistiquesBar_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.StatistiquesBar_btn.Name = "StatistiquesBar_btn"
        Me.StatistiquesBar_btn.Size = New System.Drawing.Size(29, 28)
        Me.StatistiquesBar_btn.Text = "Tableau de bord"
        Me.StatistiquesBar_btn.ToolTipText = "Tableau de bord"
        '
        'ActivationATCAUTO_btn
        '
        Me.ActivationATCAUTO_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ActivationATCAUTO_btn.Image = CType(resources.GetObject("ActivationATCAUTO_btn.Image"), System.Drawing.Image)
        Me.ActivationATCAUTO_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ActivationATCAUTO_btn.Name = "ActivationATCAUTO_btn"
        Me.ActivationATCAUTO_btn.Size = New System.Drawing.Size(29, 28)
        Me.ActivationATCAUTO_btn.Text = "ToolStripButton1"
        Me.ActivationATCAUTO_btn.Visible = False
        '
        'ButtonItem4
        '
        Me.ButtonItem4.Icon = CType(resources.GetObject("ButtonItem4.Icon"), System.Drawing.Icon)
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "ButtonItem4"
        Me.ButtonItem4.Tooltip = "Journal des ventes"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'CréerUneSauvegardeDeLaBDDToolStripMenuItem
        '
        Me.CréerUneSauvegardeDeLaBDDToolStripMenuItem.Name = "CréerUneSauvegardeDeLaBDDToolStripMenuItem"
        Me.CréerUneSauvegardeDeLaBDDToolStripMenuItem.Size = New System.Drawing.Size(317, 26)
        Me.CréerUneSauvegardeDeLaBDDToolStripMenuItem.Text = "Créer une Sauvegarde de la BDD"
        '
        'Principale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayoutStore = System.Windows.Forms.ImageLayout.Center
        Me.BackgroundImageStore = My.Resources.Resources.logoDRADETO_250_X_250
        Me.ClientSize = New System.Drawing.Size(1594, 721)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Principale"
        Me.Text = "DRADETO Gestion"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
