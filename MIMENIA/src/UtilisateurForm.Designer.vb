<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UtilisateurForm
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim IdLabel As System.Windows.Forms.Label
        Dim NomLabel As System.Windows.Forms.Label
        Dim MotdepasseLabel As System.Windows.Forms.Label
        Dim FonctionLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UtilisateurForm))
        Me.IdTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.NomTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.MotdepasseTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.FonctionTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Sortir_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Enregistrer_btn = New DevComponents.DotNetBar.ButtonX()
        Me.PEntrepriseCheckBox = New System.Windows.Forms.CheckBox()
        Me.PUsersListeCheckBox = New System.Windows.Forms.CheckBox()
        Me.PUsersCreateCheckBox = New System.Windows.Forms.CheckBox()
        Me.PUsersEditCheckBox = New System.Windows.Forms.CheckBox()
        Me.PUsersDeleteCheckBox = New System.Windows.Forms.CheckBox()
        Me.PArticlesListeCheckBox = New System.Windows.Forms.CheckBox()
        Me.PArticlesCreateCheckBox = New System.Windows.Forms.CheckBox()
        Me.PArticlesEditCheckBox = New System.Windows.Forms.CheckBox()
        Me.PArticlesDeleteCheckBox = New System.Windows.Forms.CheckBox()
        Me.PFournisseursListeCheckBox = New System.Windows.Forms.CheckBox()
        Me.PFournisseursCreateCheckBox = New System.Windows.Forms.CheckBox()
        Me.PFournisseursEditCheckBox = New System.Windows.Forms.CheckBox()
        Me.PFournisseursDeleteCheckBox = New System.Windows.Forms.CheckBox()
        Me.PClientsListeCheckBox = New System.Windows.Forms.CheckBox()
        Me.PClientsCreateCheckBox = New System.Windows.Forms.CheckBox()
        Me.PClientsEditCheckBox = New System.Windows.Forms.CheckBox()
        Me.PClientsDeleteCheckBox = New System.Windows.Forms.CheckBox()
        Me.PFournisseursEtatCheckBox = New System.Windows.Forms.CheckBox()
        Me.PClientsEtatCheckBox = New System.Windows.Forms.CheckBox()
        Me.PORsListeCheckBox = New System.Windows.Forms.CheckBox()
        Me.PORCreateCheckBox = New System.Windows.Forms.CheckBox()
        Me.PReglementsListeCheckBox = New System.Windows.Forms.CheckBox()
        Me.PReglementsCreateCheckBox = New System.Windows.Forms.CheckBox()
        Me.PReglementsDeleteCheckBox = New System.Windows.Forms.CheckBox()
        Me.PComptesListeCheckBox = New System.Windows.Forms.CheckBox()
        Me.PComptesCreateCheckBox = New System.Windows.Forms.CheckBox()
        Me.PComptesEditCheckBox = New System.Windows.Forms.CheckBox()
        Me.PComptesDeleteCheckBox = New System.Windows.Forms.CheckBox()
        Me.PAchatsListeCheckBox = New System.Windows.Forms.CheckBox()
        Me.PAchatsEtatCheckBox = New System.Windows.Forms.CheckBox()
        Me.PAchatsCreateCheckBox = New System.Windows.Forms.CheckBox()
        Me.PAchatsEditCheckBox = New System.Windows.Forms.CheckBox()
        Me.PAchatsDeleteCheckBox = New System.Windows.Forms.CheckBox()
        Me.PVentesListeCheckBox = New System.Windows.Forms.CheckBox()
        Me.PVentesEtatCheckBox = New System.Windows.Forms.CheckBox()
        Me.PVentesCreateCheckBox = New System.Windows.Forms.CheckBox()
        Me.PVentesEditCheckBox = New System.Windows.Forms.CheckBox()
        Me.PVentesDeleteCheckBox = New System.Windows.Forms.CheckBox()
        Me.PStatistiquesCheckBox = New System.Windows.Forms.CheckBox()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.PNumerotationCheckBox = New System.Windows.Forms.CheckBox()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.POREditCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.PSortieListeCheckBox = New System.Windows.Forms.CheckBox()
        Me.PSortieAddCheckBox = New System.Windows.Forms.CheckBox()
        Me.PCessionVenteListeCheckBox = New System.Windows.Forms.CheckBox()
        Me.PCessionVenteAddCheckBox = New System.Windows.Forms.CheckBox()
        Me.PFactureVenteListeCheckBox = New System.Windows.Forms.CheckBox()
        Me.PFactureVenteAddCheckBox = New System.Windows.Forms.CheckBox()
        Me.PBonLivraisonListeCheckBox = New System.Windows.Forms.CheckBox()
        Me.PBonLivraisonAddCheckBox = New System.Windows.Forms.CheckBox()
        Me.PProformaListeCheckBox = New System.Windows.Forms.CheckBox()
        Me.PProformaAddCheckBox = New System.Windows.Forms.CheckBox()
        Me.PBonCommandeListeCheckBox = New System.Windows.Forms.CheckBox()
        Me.PBonCommandeAddCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.PUnitesListeCheckBox = New System.Windows.Forms.CheckBox()
        Me.PUnitesCreateCheckBox = New System.Windows.Forms.CheckBox()
        Me.PUnitesEditCheckBox = New System.Windows.Forms.CheckBox()
        Me.PUnitesDeleteCheckBox = New System.Windows.Forms.CheckBox()
        Me.PUnitesEtatCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.PComptoirConsulte_Check = New System.Windows.Forms.CheckBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.PArticleInventaireAdd_check = New System.Windows.Forms.CheckBox()
        Me.PArticleInventaireConsulte_check = New System.Windows.Forms.CheckBox()
        Me.PTaille_check = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.PproductionEdit_Check = New System.Windows.Forms.CheckBox()
        Me.PproductionAdd_check = New System.Windows.Forms.CheckBox()
        Me.PproductionConsulte_check = New System.Windows.Forms.CheckBox()
        Me.PproductionProduire_Check = New System.Windows.Forms.CheckBox()
        Me.PproductionDelete_Check = New System.Windows.Forms.CheckBox()
        IdLabel = New System.Windows.Forms.Label()
        NomLabel = New System.Windows.Forms.Label()
        MotdepasseLabel = New System.Windows.Forms.Label()
        FonctionLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.SuspendLayout()
        '
        'IdLabel
        '
        IdLabel.AutoSize = True
        IdLabel.Location = New System.Drawing.Point(15, 13)
        IdLabel.Name = "IdLabel"
        IdLabel.Size = New System.Drawing.Size(22, 13)
        IdLabel.TabIndex = 1
        IdLabel.Text = "ID:"
        '
        'NomLabel
        '
        NomLabel.AutoSize = True
        NomLabel.Location = New System.Drawing.Point(15, 39)
        NomLabel.Name = "NomLabel"
        NomLabel.Size = New System.Drawing.Size(32, 13)
        NomLabel.TabIndex = 3
        NomLabel.Text = "Nom:"
        '
        'MotdepasseLabel
        '
        MotdepasseLabel.AutoSize = True
        MotdepasseLabel.Location = New System.Drawing.Point(15, 65)
        MotdepasseLabel.Name = "MotdepasseLabel"
        MotdepasseLabel.Size = New System.Drawing.Size(57, 13)
        MotdepasseLabel.TabIndex = 5
        MotdepasseLabel.Text = "Password:"
        '
        'FonctionLabel
        '
        FonctionLabel.AutoSize = True
        FonctionLabel.Location = New System.Drawing.Point(15, 91)
        FonctionLabel.Name = "FonctionLabel"
        FonctionLabel.Size = New System.Drawing.Size(52, 13)
        FonctionLabel.TabIndex = 7
        FonctionLabel.Text = "Fonction:"
        '
        'IdTextBoxX
        '
        '
        '
        '
        Me.IdTextBoxX.Border.Class = "TextBoxBorder"
        Me.IdTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IdTextBoxX.ButtonCustom.Tooltip = ""
        Me.IdTextBoxX.ButtonCustom2.Tooltip = ""
        Me.IdTextBoxX.Location = New System.Drawing.Point(88, 10)
        Me.IdTextBoxX.Name = "IdTextBoxX"
        Me.IdTextBoxX.PreventEnterBeep = True
        Me.IdTextBoxX.ReadOnly = True
        Me.IdTextBoxX.Size = New System.Drawing.Size(100, 21)
        Me.IdTextBoxX.TabIndex = 2
        Me.IdTextBoxX.Tag = "ID"
        '
        'NomTextBoxX
        '
        '
        '
        '
        Me.NomTextBoxX.Border.Class = "TextBoxBorder"
        Me.NomTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NomTextBoxX.ButtonCustom.Tooltip = ""
        Me.NomTextBoxX.ButtonCustom2.Tooltip = ""
        Me.NomTextBoxX.Location = New System.Drawing.Point(88, 36)
        Me.NomTextBoxX.Name = "NomTextBoxX"
        Me.NomTextBoxX.PreventEnterBeep = True
        Me.NomTextBoxX.Size = New System.Drawing.Size(342, 21)
        Me.NomTextBoxX.TabIndex = 4
        Me.NomTextBoxX.Tag = "Nom"
        '
        'MotdepasseTextBoxX
        '
        '
        '
        '
        Me.MotdepasseTextBoxX.Border.Class = "TextBoxBorder"
        Me.MotdepasseTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MotdepasseTextBoxX.ButtonCustom.Tooltip = ""
        Me.MotdepasseTextBoxX.ButtonCustom2.Tooltip = ""
        Me.MotdepasseTextBoxX.Location = New System.Drawing.Point(88, 62)
        Me.MotdepasseTextBoxX.Name = "MotdepasseTextBoxX"
        Me.MotdepasseTextBoxX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.MotdepasseTextBoxX.PreventEnterBeep = True
        Me.MotdepasseTextBoxX.Size = New System.Drawing.Size(183, 21)
        Me.MotdepasseTextBoxX.TabIndex = 6
        Me.MotdepasseTextBoxX.Tag = "motdepasse"
        Me.MotdepasseTextBoxX.UseSystemPasswordChar = True
        '
        'FonctionTextBoxX
        '
        '
        '
        '
        Me.FonctionTextBoxX.Border.Class = "TextBoxBorder"
        Me.FonctionTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FonctionTextBoxX.ButtonCustom.Tooltip = ""
        Me.FonctionTextBoxX.ButtonCustom2.Tooltip = ""
        Me.FonctionTextBoxX.Location = New System.Drawing.Point(88, 88)
        Me.FonctionTextBoxX.Name = "FonctionTextBoxX"
        Me.FonctionTextBoxX.PreventEnterBeep = True
        Me.FonctionTextBoxX.Size = New System.Drawing.Size(183, 21)
        Me.FonctionTextBoxX.TabIndex = 8
        Me.FonctionTextBoxX.Tag = "fonction"
        '
        'Sortir_btn
        '
        Me.Sortir_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Sortir_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Sortir_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Sortir_btn.Image = CType(resources.GetObject("Sortir_btn.Image"), System.Drawing.Image)
        Me.Sortir_btn.Location = New System.Drawing.Point(728, 13)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(99, 28)
        Me.Sortir_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.Sortir_btn.TabIndex = 32
        Me.Sortir_btn.Text = "Quitter"
        '
        'Enregistrer_btn
        '
        Me.Enregistrer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Enregistrer_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Enregistrer_btn.Image = CType(resources.GetObject("Enregistrer_btn.Image"), System.Drawing.Image)
        Me.Enregistrer_btn.Location = New System.Drawing.Point(623, 13)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(99, 28)
        Me.Enregistrer_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.Enregistrer_btn.TabIndex = 31
        Me.Enregistrer_btn.Text = "OK"
        '
        'PEntrepriseCheckBox
        '
        Me.PEntrepriseCheckBox.AutoSize = True
        Me.PEntrepriseCheckBox.Location = New System.Drawing.Point(6, 41)
        Me.PEntrepriseCheckBox.Name = "PEntrepriseCheckBox"
        Me.PEntrepriseCheckBox.Size = New System.Drawing.Size(75, 17)
        Me.PEntrepriseCheckBox.TabIndex = 33
        Me.PEntrepriseCheckBox.Tag = "PEntreprise"
        Me.PEntrepriseCheckBox.Text = "Entreprise"
        Me.PEntrepriseCheckBox.UseVisualStyleBackColor = True
        '
        'PUsersListeCheckBox
        '
        Me.PUsersListeCheckBox.AutoSize = True
        Me.PUsersListeCheckBox.Location = New System.Drawing.Point(16, 19)
        Me.PUsersListeCheckBox.Name = "PUsersListeCheckBox"
        Me.PUsersListeCheckBox.Size = New System.Drawing.Size(101, 17)
        Me.PUsersListeCheckBox.TabIndex = 34
        Me.PUsersListeCheckBox.Tag = "PUsersListe"
        Me.PUsersListeCheckBox.Text = "Consulter users"
        Me.PUsersListeCheckBox.UseVisualStyleBackColor = True
        '
        'PUsersCreateCheckBox
        '
        Me.PUsersCreateCheckBox.AutoSize = True
        Me.PUsersCreateCheckBox.Location = New System.Drawing.Point(16, 42)
        Me.PUsersCreateCheckBox.Name = "PUsersCreateCheckBox"
        Me.PUsersCreateCheckBox.Size = New System.Drawing.Size(86, 17)
        Me.PUsersCreateCheckBox.TabIndex = 35
        Me.PUsersCreateCheckBox.Tag = "PUsersCreate"
        Me.PUsersCreateCheckBox.Text = "Ajouter user"
        Me.PUsersCreateCheckBox.UseVisualStyleBackColor = True
        '
        'PUsersEditCheckBox
        '
        Me.PUsersEditCheckBox.AutoSize = True
        Me.PUsersEditCheckBox.Location = New System.Drawing.Point(16, 65)
        Me.PUsersEditCheckBox.Name = "PUsersEditCheckBox"
        Me.PUsersEditCheckBox.Size = New System.Drawing.Size(88, 17)
        Me.PUsersEditCheckBox.TabIndex = 36
        Me.PUsersEditCheckBox.Tag = "PUsersEdit"
        Me.PUsersEditCheckBox.Text = "Modifier user"
        Me.PUsersEditCheckBox.UseVisualStyleBackColor = True
        '
        'PUsersDeleteCheckBox
        '
        Me.PUsersDeleteCheckBox.AutoSize = True
        Me.PUsersDeleteCheckBox.Location = New System.Drawing.Point(16, 88)
        Me.PUsersDeleteCheckBox.Name = "PUsersDeleteCheckBox"
        Me.PUsersDeleteCheckBox.Size = New System.Drawing.Size(98, 17)
        Me.PUsersDeleteCheckBox.TabIndex = 37
        Me.PUsersDeleteCheckBox.Tag = "PUsersDelete"
        Me.PUsersDeleteCheckBox.Text = "Supprimer user"
        Me.PUsersDeleteCheckBox.UseVisualStyleBackColor = True
        '
        'PArticlesListeCheckBox
        '
        Me.PArticlesListeCheckBox.AutoSize = True
        Me.PArticlesListeCheckBox.Location = New System.Drawing.Point(11, 19)
        Me.PArticlesListeCheckBox.Name = "PArticlesListeCheckBox"
        Me.PArticlesListeCheckBox.Size = New System.Drawing.Size(110, 17)
        Me.PArticlesListeCheckBox.TabIndex = 38
        Me.PArticlesListeCheckBox.Tag = "PArticlesListe"
        Me.PArticlesListeCheckBox.Text = "Consulter Articles"
        Me.PArticlesListeCheckBox.UseVisualStyleBackColor = True
        '
        'PArticlesCreateCheckBox
        '
        Me.PArticlesCreateCheckBox.AutoSize = True
        Me.PArticlesCreateCheckBox.Location = New System.Drawing.Point(11, 42)
        Me.PArticlesCreateCheckBox.Name = "PArticlesCreateCheckBox"
        Me.PArticlesCreateCheckBox.Size = New System.Drawing.Size(94, 17)
        Me.PArticlesCreateCheckBox.TabIndex = 39
        Me.PArticlesCreateCheckBox.Tag = "PArticlesCreate"
        Me.PArticlesCreateCheckBox.Text = "Ajouter article"
        Me.PArticlesCreateCheckBox.UseVisualStyleBackColor = True
        '
        'PArticlesEditCheckBox
        '
        Me.PArticlesEditCheckBox.AutoSize = True
        Me.PArticlesEditCheckBox.Location = New System.Drawing.Point(11, 65)
        Me.PArticlesEditCheckBox.Name = "PArticlesEditCheckBox"
        Me.PArticlesEditCheckBox.Size = New System.Drawing.Size(96, 17)
        Me.PArticlesEditCheckBox.TabIndex = 40
        Me.PArticlesEditCheckBox.Tag = "PArticlesEdit"
        Me.PArticlesEditCheckBox.Text = "Modifier article"
        Me.PArticlesEditCheckBox.UseVisualStyleBackColor = True
        '
        'PArticlesDeleteCheckBox
        '
        Me.PArticlesDeleteCheckBox.AutoSize = True
        Me.PArticlesDeleteCheckBox.Location = New System.Drawing.Point(11, 88)
        Me.PArticlesDeleteCheckBox.Name = "PArticlesDeleteCheckBox"
        Me.PArticlesDeleteCheckBox.Size = New System.Drawing.Size(107, 17)
        Me.PArticlesDeleteCheckBox.TabIndex = 41
        Me.PArticlesDeleteCheckBox.Tag = "PArticlesDelete"
        Me.PArticlesDeleteCheckBox.Text = "Supprimer Article"
        Me.PArticlesDeleteCheckBox.UseVisualStyleBackColor = True
        '
        'PFournisseursListeCheckBox
        '
        Me.PFournisseursListeCheckBox.AutoSize = True
        Me.PFournisseursListeCheckBox.Location = New System.Drawing.Point(17, 22)
        Me.PFournisseursListeCheckBox.Name = "PFournisseursListeCheckBox"
        Me.PFournisseursListeCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.PFournisseursListeCheckBox.TabIndex = 42
        Me.PFournisseursListeCheckBox.Tag = "PFournisseursListe"
        Me.PFournisseursListeCheckBox.Text = "Consulter les fournisseurs"
        Me.PFournisseursListeCheckBox.UseVisualStyleBackColor = True
        '
        'PFournisseursCreateCheckBox
        '
        Me.PFournisseursCreateCheckBox.AutoSize = True
        Me.PFournisseursCreateCheckBox.Location = New System.Drawing.Point(17, 42)
        Me.PFournisseursCreateCheckBox.Name = "PFournisseursCreateCheckBox"
        Me.PFournisseursCreateCheckBox.Size = New System.Drawing.Size(134, 17)
        Me.PFournisseursCreateCheckBox.TabIndex = 43
        Me.PFournisseursCreateCheckBox.Tag = "PFournisseursCreate"
        Me.PFournisseursCreateCheckBox.Text = "Ajouter un fournisseur"
        Me.PFournisseursCreateCheckBox.UseVisualStyleBackColor = True
        '
        'PFournisseursEditCheckBox
        '
        Me.PFournisseursEditCheckBox.AutoSize = True
        Me.PFournisseursEditCheckBox.Location = New System.Drawing.Point(17, 62)
        Me.PFournisseursEditCheckBox.Name = "PFournisseursEditCheckBox"
        Me.PFournisseursEditCheckBox.Size = New System.Drawing.Size(136, 17)
        Me.PFournisseursEditCheckBox.TabIndex = 44
        Me.PFournisseursEditCheckBox.Tag = "PFournisseursEdit"
        Me.PFournisseursEditCheckBox.Text = "Modifier un fournisseur"
        Me.PFournisseursEditCheckBox.UseVisualStyleBackColor = True
        '
        'PFournisseursDeleteCheckBox
        '
        Me.PFournisseursDeleteCheckBox.AutoSize = True
        Me.PFournisseursDeleteCheckBox.Location = New System.Drawing.Point(17, 82)
        Me.PFournisseursDeleteCheckBox.Name = "PFournisseursDeleteCheckBox"
        Me.PFournisseursDeleteCheckBox.Size = New System.Drawing.Size(146, 17)
        Me.PFournisseursDeleteCheckBox.TabIndex = 45
        Me.PFournisseursDeleteCheckBox.Tag = "PFournisseursDelete"
        Me.PFournisseursDeleteCheckBox.Text = "Supprimer un fournisseur"
        Me.PFournisseursDeleteCheckBox.UseVisualStyleBackColor = True
        '
        'PClientsListeCheckBox
        '
        Me.PClientsListeCheckBox.AutoSize = True
        Me.PClientsListeCheckBox.Location = New System.Drawing.Point(15, 20)
        Me.PClientsListeCheckBox.Name = "PClientsListeCheckBox"
        Me.PClientsListeCheckBox.Size = New System.Drawing.Size(121, 17)
        Me.PClientsListeCheckBox.TabIndex = 46
        Me.PClientsListeCheckBox.Tag = "PClientsListe"
        Me.PClientsListeCheckBox.Text = "Consulter les clients"
        Me.PClientsListeCheckBox.UseVisualStyleBackColor = True
        '
        'PClientsCreateCheckBox
        '
        Me.PClientsCreateCheckBox.AutoSize = True
        Me.PClientsCreateCheckBox.Location = New System.Drawing.Point(15, 40)
        Me.PClientsCreateCheckBox.Name = "PClientsCreateCheckBox"
        Me.PClientsCreateCheckBox.Size = New System.Drawing.Size(105, 17)
        Me.PClientsCreateCheckBox.TabIndex = 47
        Me.PClientsCreateCheckBox.Tag = "PClientsCreate"
        Me.PClientsCreateCheckBox.Text = "Ajouter un client"
        Me.PClientsCreateCheckBox.UseVisualStyleBackColor = True
        '
        'PClientsEditCheckBox
        '
        Me.PClientsEditCheckBox.AutoSize = True
        Me.PClientsEditCheckBox.Location = New System.Drawing.Point(15, 60)
        Me.PClientsEditCheckBox.Name = "PClientsEditCheckBox"
        Me.PClientsEditCheckBox.Size = New System.Drawing.Size(107, 17)
        Me.PClientsEditCheckBox.TabIndex = 48
        Me.PClientsEditCheckBox.Tag = "PClientsEdit"
        Me.PClientsEditCheckBox.Text = "Modifier un client"
        Me.PClientsEditCheckBox.UseVisualStyleBackColor = True
        '
        'PClientsDeleteCheckBox
        '
        Me.PClientsDeleteCheckBox.AutoSize = True
        Me.PClientsDeleteCheckBox.Location = New System.Drawing.Point(15, 80)
        Me.PClientsDeleteCheckBox.Name = "PClientsDeleteCheckBox"
        Me.PClientsDeleteCheckBox.Size = New System.Drawing.Size(117, 17)
        Me.PClientsDeleteCheckBox.TabIndex = 49
        Me.PClientsDeleteCheckBox.Tag = "PClientsDelete"
        Me.PClientsDeleteCheckBox.Text = "Supprimer un client"
        Me.PClientsDeleteCheckBox.UseVisualStyleBackColor = True
        '
        'PFournisseursEtatCheckBox
        '
        Me.PFournisseursEtatCheckBox.AutoSize = True
        Me.PFournisseursEtatCheckBox.Location = New System.Drawing.Point(17, 102)
        Me.PFournisseursEtatCheckBox.Name = "PFournisseursEtatCheckBox"
        Me.PFournisseursEtatCheckBox.Size = New System.Drawing.Size(128, 17)
        Me.PFournisseursEtatCheckBox.TabIndex = 50
        Me.PFournisseursEtatCheckBox.Tag = "PFournisseursEtat"
        Me.PFournisseursEtatCheckBox.Text = "Etat des fournisseurs"
        Me.PFournisseursEtatCheckBox.UseVisualStyleBackColor = True
        '
        'PClientsEtatCheckBox
        '
        Me.PClientsEtatCheckBox.AutoSize = True
        Me.PClientsEtatCheckBox.Location = New System.Drawing.Point(15, 100)
        Me.PClientsEtatCheckBox.Name = "PClientsEtatCheckBox"
        Me.PClientsEtatCheckBox.Size = New System.Drawing.Size(99, 17)
        Me.PClientsEtatCheckBox.TabIndex = 51
        Me.PClientsEtatCheckBox.Tag = "PClientsEtat"
        Me.PClientsEtatCheckBox.Text = "Etat des clients"
        Me.PClientsEtatCheckBox.UseVisualStyleBackColor = True
        '
        'PORsListeCheckBox
        '
        Me.PORsListeCheckBox.AutoSize = True
        Me.PORsListeCheckBox.Location = New System.Drawing.Point(15, 21)
        Me.PORsListeCheckBox.Name = "PORsListeCheckBox"
        Me.PORsListeCheckBox.Size = New System.Drawing.Size(111, 17)
        Me.PORsListeCheckBox.TabIndex = 52
        Me.PORsListeCheckBox.Tag = "PORsListe"
        Me.PORsListeCheckBox.Text = "Consulter les ORs"
        Me.PORsListeCheckBox.UseVisualStyleBackColor = True
        '
        'PORCreateCheckBox
        '
        Me.PORCreateCheckBox.AutoSize = True
        Me.PORCreateCheckBox.Location = New System.Drawing.Point(15, 39)
        Me.PORCreateCheckBox.Name = "PORCreateCheckBox"
        Me.PORCreateCheckBox.Size = New System.Drawing.Size(100, 17)
        Me.PORCreateCheckBox.TabIndex = 53
        Me.PORCreateCheckBox.Tag = "PORCreate"
        Me.PORCreateCheckBox.Text = "Ajouter un ORs"
        Me.PORCreateCheckBox.UseVisualStyleBackColor = True
        '
        'PReglementsListeCheckBox
        '
        Me.PReglementsListeCheckBox.AutoSize = True
        Me.PReglementsListeCheckBox.Location = New System.Drawing.Point(15, 23)
        Me.PReglementsListeCheckBox.Name = "PReglementsListeCheckBox"
        Me.PReglementsListeCheckBox.Size = New System.Drawing.Size(147, 17)
        Me.PReglementsListeCheckBox.TabIndex = 54
        Me.PReglementsListeCheckBox.Tag = "PReglementsListe"
        Me.PReglementsListeCheckBox.Text = "Consulter les Règlements"
        Me.PReglementsListeCheckBox.UseVisualStyleBackColor = True
        '
        'PReglementsCreateCheckBox
        '
        Me.PReglementsCreateCheckBox.AutoSize = True
        Me.PReglementsCreateCheckBox.Location = New System.Drawing.Point(15, 46)
        Me.PReglementsCreateCheckBox.Name = "PReglementsCreateCheckBox"
        Me.PReglementsCreateCheckBox.Size = New System.Drawing.Size(116, 17)
        Me.PReglementsCreateCheckBox.TabIndex = 55
        Me.PReglementsCreateCheckBox.Tag = "PReglementsCreate"
        Me.PReglementsCreateCheckBox.Text = "Ajouter Règlement"
        Me.PReglementsCreateCheckBox.UseVisualStyleBackColor = True
        '
        'PReglementsDeleteCheckBox
        '
        Me.PReglementsDeleteCheckBox.AutoSize = True
        Me.PReglementsDeleteCheckBox.Location = New System.Drawing.Point(15, 69)
        Me.PReglementsDeleteCheckBox.Name = "PReglementsDeleteCheckBox"
        Me.PReglementsDeleteCheckBox.Size = New System.Drawing.Size(143, 17)
        Me.PReglementsDeleteCheckBox.TabIndex = 56
        Me.PReglementsDeleteCheckBox.Tag = "PReglementsDelete"
        Me.PReglementsDeleteCheckBox.Text = "Supprimer un Règlement"
        Me.PReglementsDeleteCheckBox.UseVisualStyleBackColor = True
        '
        'PComptesListeCheckBox
        '
        Me.PComptesListeCheckBox.AutoSize = True
        Me.PComptesListeCheckBox.Location = New System.Drawing.Point(17, 22)
        Me.PComptesListeCheckBox.Name = "PComptesListeCheckBox"
        Me.PComptesListeCheckBox.Size = New System.Drawing.Size(133, 17)
        Me.PComptesListeCheckBox.TabIndex = 57
        Me.PComptesListeCheckBox.Tag = "PComptesListe"
        Me.PComptesListeCheckBox.Text = "Consulter les Comptes"
        Me.PComptesListeCheckBox.UseVisualStyleBackColor = True
        '
        'PComptesCreateCheckBox
        '
        Me.PComptesCreateCheckBox.AutoSize = True
        Me.PComptesCreateCheckBox.Location = New System.Drawing.Point(17, 43)
        Me.PComptesCreateCheckBox.Name = "PComptesCreateCheckBox"
        Me.PComptesCreateCheckBox.Size = New System.Drawing.Size(117, 17)
        Me.PComptesCreateCheckBox.TabIndex = 58
        Me.PComptesCreateCheckBox.Tag = "PComptesCreate"
        Me.PComptesCreateCheckBox.Text = "Ajouter un Compte"
        Me.PComptesCreateCheckBox.UseVisualStyleBackColor = True
        '
        'PComptesEditCheckBox
        '
        Me.PComptesEditCheckBox.AutoSize = True
        Me.PComptesEditCheckBox.Location = New System.Drawing.Point(17, 64)
        Me.PComptesEditCheckBox.Name = "PComptesEditCheckBox"
        Me.PComptesEditCheckBox.Size = New System.Drawing.Size(117, 17)
        Me.PComptesEditCheckBox.TabIndex = 59
        Me.PComptesEditCheckBox.Tag = "PComptesEdit"
        Me.PComptesEditCheckBox.Text = "Modifier un compte"
        Me.PComptesEditCheckBox.UseVisualStyleBackColor = True
        '
        'PComptesDeleteCheckBox
        '
        Me.PComptesDeleteCheckBox.AutoSize = True
        Me.PComptesDeleteCheckBox.Location = New System.Drawing.Point(17, 85)
        Me.PComptesDeleteCheckBox.Name = "PComptesDeleteCheckBox"
        Me.PComptesDeleteCheckBox.Size = New System.Drawing.Size(129, 17)
        Me.PComptesDeleteCheckBox.TabIndex = 60
        Me.PComptesDeleteCheckBox.Tag = "PComptesDelete"
        Me.PComptesDeleteCheckBox.Text = "Supprimer un Compte"
        Me.PComptesDeleteCheckBox.UseVisualStyleBackColor = True
        '
        'PAchatsListeCheckBox
        '
        Me.PAchatsListeCheckBox.AutoSize = True
        Me.PAchatsListeCheckBox.Location = New System.Drawing.Point(12, 16)
        Me.PAchatsListeCheckBox.Name = "PAchatsListeCheckBox"
        Me.PAchatsListeCheckBox.Size = New System.Drawing.Size(123, 17)
        Me.PAchatsListeCheckBox.TabIndex = 61
        Me.PAchatsListeCheckBox.Tag = "PAchatsListe"
        Me.PAchatsListeCheckBox.Text = "Consulter les achats"
        Me.PAchatsListeCheckBox.UseVisualStyleBackColor = True
        '
        'PAchatsEtatCheckBox
        '
        Me.PAchatsEtatCheckBox.AutoSize = True
        Me.PAchatsEtatCheckBox.Location = New System.Drawing.Point(12, 36)
        Me.PAchatsEtatCheckBox.Name = "PAchatsEtatCheckBox"
        Me.PAchatsEtatCheckBox.Size = New System.Drawing.Size(101, 17)
        Me.PAchatsEtatCheckBox.TabIndex = 62
        Me.PAchatsEtatCheckBox.Tag = "PAchatsEtat"
        Me.PAchatsEtatCheckBox.Text = "Etat des achats"
        Me.PAchatsEtatCheckBox.UseVisualStyleBackColor = True
        '
        'PAchatsCreateCheckBox
        '
        Me.PAchatsCreateCheckBox.AutoSize = True
        Me.PAchatsCreateCheckBox.Location = New System.Drawing.Point(12, 56)
        Me.PAchatsCreateCheckBox.Name = "PAchatsCreateCheckBox"
        Me.PAchatsCreateCheckBox.Size = New System.Drawing.Size(107, 17)
        Me.PAchatsCreateCheckBox.TabIndex = 63
        Me.PAchatsCreateCheckBox.Tag = "PAchatsCreate"
        Me.PAchatsCreateCheckBox.Text = "Ajouter un achat"
        Me.PAchatsCreateCheckBox.UseVisualStyleBackColor = True
        '
        'PAchatsEditCheckBox
        '
        Me.PAchatsEditCheckBox.AutoSize = True
        Me.PAchatsEditCheckBox.Location = New System.Drawing.Point(12, 76)
        Me.PAchatsEditCheckBox.Name = "PAchatsEditCheckBox"
        Me.PAchatsEditCheckBox.Size = New System.Drawing.Size(109, 17)
        Me.PAchatsEditCheckBox.TabIndex = 64
        Me.PAchatsEditCheckBox.Tag = "PAchatsEdit"
        Me.PAchatsEditCheckBox.Text = "Modifier un achat"
        Me.PAchatsEditCheckBox.UseVisualStyleBackColor = True
        '
        'PAchatsDeleteCheckBox
        '
        Me.PAchatsDeleteCheckBox.AutoSize = True
        Me.PAchatsDeleteCheckBox.Location = New System.Drawing.Point(12, 96)
        Me.PAchatsDeleteCheckBox.Name = "PAchatsDeleteCheckBox"
        Me.PAchatsDeleteCheckBox.Size = New System.Drawing.Size(119, 17)
        Me.PAchatsDeleteCheckBox.TabIndex = 66
        Me.PAchatsDeleteCheckBox.Tag = "PAchatsDelete"
        Me.PAchatsDeleteCheckBox.Text = "Supprimer un achat"
        Me.PAchatsDeleteCheckBox.UseVisualStyleBackColor = True
        '
        'PVentesListeCheckBox
        '
        Me.PVentesListeCheckBox.AutoSize = True
        Me.PVentesListeCheckBox.Location = New System.Drawing.Point(17, 22)
        Me.PVentesListeCheckBox.Name = "PVentesListeCheckBox"
        Me.PVentesListeCheckBox.Size = New System.Drawing.Size(124, 17)
        Me.PVentesListeCheckBox.TabIndex = 68
        Me.PVentesListeCheckBox.Tag = "PVentesListe"
        Me.PVentesListeCheckBox.Text = "Consulter les ventes"
        Me.PVentesListeCheckBox.UseVisualStyleBackColor = True
        '
        'PVentesEtatCheckBox
        '
        Me.PVentesEtatCheckBox.AutoSize = True
        Me.PVentesEtatCheckBox.Location = New System.Drawing.Point(17, 42)
        Me.PVentesEtatCheckBox.Name = "PVentesEtatCheckBox"
        Me.PVentesEtatCheckBox.Size = New System.Drawing.Size(102, 17)
        Me.PVentesEtatCheckBox.TabIndex = 70
        Me.PVentesEtatCheckBox.Tag = "PVentesEtat"
        Me.PVentesEtatCheckBox.Text = "Etat des ventes"
        Me.PVentesEtatCheckBox.UseVisualStyleBackColor = True
        '
        'PVentesCreateCheckBox
        '
        Me.PVentesCreateCheckBox.AutoSize = True
        Me.PVentesCreateCheckBox.Location = New System.Drawing.Point(17, 62)
        Me.PVentesCreateCheckBox.Name = "PVentesCreateCheckBox"
        Me.PVentesCreateCheckBox.Size = New System.Drawing.Size(114, 17)
        Me.PVentesCreateCheckBox.TabIndex = 72
        Me.PVentesCreateCheckBox.Tag = "PVentesCreate"
        Me.PVentesCreateCheckBox.Text = "Ajouter une vente"
        Me.PVentesCreateCheckBox.UseVisualStyleBackColor = True
        '
        'PVentesEditCheckBox
        '
        Me.PVentesEditCheckBox.AutoSize = True
        Me.PVentesEditCheckBox.Location = New System.Drawing.Point(17, 82)
        Me.PVentesEditCheckBox.Name = "PVentesEditCheckBox"
        Me.PVentesEditCheckBox.Size = New System.Drawing.Size(116, 17)
        Me.PVentesEditCheckBox.TabIndex = 74
        Me.PVentesEditCheckBox.Tag = "PVentesEdit"
        Me.PVentesEditCheckBox.Text = "Modifier une vente"
        Me.PVentesEditCheckBox.UseVisualStyleBackColor = True
        '
        'PVentesDeleteCheckBox
        '
        Me.PVentesDeleteCheckBox.AutoSize = True
        Me.PVentesDeleteCheckBox.Location = New System.Drawing.Point(17, 102)
        Me.PVentesDeleteCheckBox.Name = "PVentesDeleteCheckBox"
        Me.PVentesDeleteCheckBox.Size = New System.Drawing.Size(126, 17)
        Me.PVentesDeleteCheckBox.TabIndex = 76
        Me.PVentesDeleteCheckBox.Tag = "PVentesDelete"
        Me.PVentesDeleteCheckBox.Text = "Supprimer une vente"
        Me.PVentesDeleteCheckBox.UseVisualStyleBackColor = True
        '
        'PStatistiquesCheckBox
        '
        Me.PStatistiquesCheckBox.AutoSize = True
        Me.PStatistiquesCheckBox.Location = New System.Drawing.Point(6, 21)
        Me.PStatistiquesCheckBox.Name = "PStatistiquesCheckBox"
        Me.PStatistiquesCheckBox.Size = New System.Drawing.Size(82, 17)
        Me.PStatistiquesCheckBox.TabIndex = 78
        Me.PStatistiquesCheckBox.Tag = "PStatistiques"
        Me.PStatistiquesCheckBox.Text = "Statistiques"
        Me.PStatistiquesCheckBox.UseVisualStyleBackColor = True
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(746, 65)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(115, 23)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX1.TabIndex = 79
        Me.ButtonX1.Text = "Déseléctionner tous"
        '
        'PNumerotationCheckBox
        '
        Me.PNumerotationCheckBox.AutoSize = True
        Me.PNumerotationCheckBox.Location = New System.Drawing.Point(6, 61)
        Me.PNumerotationCheckBox.Name = "PNumerotationCheckBox"
        Me.PNumerotationCheckBox.Size = New System.Drawing.Size(91, 17)
        Me.PNumerotationCheckBox.TabIndex = 81
        Me.PNumerotationCheckBox.Tag = "PNumerotation"
        Me.PNumerotationCheckBox.Text = "Numerotation"
        Me.PNumerotationCheckBox.UseVisualStyleBackColor = True
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Location = New System.Drawing.Point(625, 65)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(115, 23)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX2.TabIndex = 82
        Me.ButtonX2.Text = "Sélectionner tous"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PUsersListeCheckBox)
        Me.GroupBox1.Controls.Add(Me.PUsersCreateCheckBox)
        Me.GroupBox1.Controls.Add(Me.PUsersEditCheckBox)
        Me.GroupBox1.Controls.Add(Me.PUsersDeleteCheckBox)
        Me.GroupBox1.Location = New System.Drawing.Point(602, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(137, 124)
        Me.GroupBox1.TabIndex = 83
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Utilisateurs"
        '
        'POREditCheckBox
        '
        Me.POREditCheckBox.AutoSize = True
        Me.POREditCheckBox.Location = New System.Drawing.Point(15, 57)
        Me.POREditCheckBox.Name = "POREditCheckBox"
        Me.POREditCheckBox.Size = New System.Drawing.Size(97, 17)
        Me.POREditCheckBox.TabIndex = 82
        Me.POREditCheckBox.Tag = "POREdit"
        Me.POREditCheckBox.Text = "Modifier un OR"
        Me.POREditCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PStatistiquesCheckBox)
        Me.GroupBox2.Controls.Add(Me.PNumerotationCheckBox)
        Me.GroupBox2.Controls.Add(Me.PEntrepriseCheckBox)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(107, 125)
        Me.GroupBox2.TabIndex = 83
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Entreprise"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PAchatsListeCheckBox)
        Me.GroupBox3.Controls.Add(Me.PAchatsEtatCheckBox)
        Me.GroupBox3.Controls.Add(Me.PAchatsCreateCheckBox)
        Me.GroupBox3.Controls.Add(Me.PAchatsEditCheckBox)
        Me.GroupBox3.Controls.Add(Me.PAchatsDeleteCheckBox)
        Me.GroupBox3.Location = New System.Drawing.Point(116, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(138, 124)
        Me.GroupBox3.TabIndex = 83
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Achats"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PClientsListeCheckBox)
        Me.GroupBox4.Controls.Add(Me.PClientsEtatCheckBox)
        Me.GroupBox4.Controls.Add(Me.PClientsDeleteCheckBox)
        Me.GroupBox4.Controls.Add(Me.PClientsEditCheckBox)
        Me.GroupBox4.Controls.Add(Me.PClientsCreateCheckBox)
        Me.GroupBox4.Location = New System.Drawing.Point(260, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(155, 128)
        Me.GroupBox4.TabIndex = 83
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Clients"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.PFournisseursListeCheckBox)
        Me.GroupBox5.Controls.Add(Me.PFournisseursEtatCheckBox)
        Me.GroupBox5.Controls.Add(Me.PFournisseursDeleteCheckBox)
        Me.GroupBox5.Controls.Add(Me.PFournisseursEditCheckBox)
        Me.GroupBox5.Controls.Add(Me.PFournisseursCreateCheckBox)
        Me.GroupBox5.Location = New System.Drawing.Point(421, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(175, 128)
        Me.GroupBox5.TabIndex = 83
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Fournisseurs"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.PSortieListeCheckBox)
        Me.GroupBox6.Controls.Add(Me.PSortieAddCheckBox)
        Me.GroupBox6.Controls.Add(Me.PCessionVenteListeCheckBox)
        Me.GroupBox6.Controls.Add(Me.PCessionVenteAddCheckBox)
        Me.GroupBox6.Controls.Add(Me.PFactureVenteListeCheckBox)
        Me.GroupBox6.Controls.Add(Me.PFactureVenteAddCheckBox)
        Me.GroupBox6.Controls.Add(Me.PBonLivraisonListeCheckBox)
        Me.GroupBox6.Controls.Add(Me.PBonLivraisonAddCheckBox)
        Me.GroupBox6.Controls.Add(Me.PProformaListeCheckBox)
        Me.GroupBox6.Controls.Add(Me.PProformaAddCheckBox)
        Me.GroupBox6.Controls.Add(Me.PBonCommandeListeCheckBox)
        Me.GroupBox6.Controls.Add(Me.PBonCommandeAddCheckBox)
        Me.GroupBox6.Controls.Add(Me.PVentesListeCheckBox)
        Me.GroupBox6.Controls.Add(Me.PVentesEtatCheckBox)
        Me.GroupBox6.Controls.Add(Me.PVentesCreateCheckBox)
        Me.GroupBox6.Controls.Add(Me.PVentesEditCheckBox)
        Me.GroupBox6.Controls.Add(Me.PVentesDeleteCheckBox)
        Me.GroupBox6.Location = New System.Drawing.Point(217, 271)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(508, 163)
        Me.GroupBox6.TabIndex = 84
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Ventes"
        '
        'PSortieListeCheckBox
        '
        Me.PSortieListeCheckBox.AutoSize = True
        Me.PSortieListeCheckBox.Location = New System.Drawing.Point(342, 137)
        Me.PSortieListeCheckBox.Name = "PSortieListeCheckBox"
        Me.PSortieListeCheckBox.Size = New System.Drawing.Size(124, 17)
        Me.PSortieListeCheckBox.TabIndex = 88
        Me.PSortieListeCheckBox.Tag = "PSortieListe"
        Me.PSortieListeCheckBox.Text = "Consulter les Sorties"
        Me.PSortieListeCheckBox.UseVisualStyleBackColor = True
        '
        'PSortieAddCheckBox
        '
        Me.PSortieAddCheckBox.AutoSize = True
        Me.PSortieAddCheckBox.Location = New System.Drawing.Point(342, 114)
        Me.PSortieAddCheckBox.Name = "PSortieAddCheckBox"
        Me.PSortieAddCheckBox.Size = New System.Drawing.Size(114, 17)
        Me.PSortieAddCheckBox.TabIndex = 87
        Me.PSortieAddCheckBox.Tag = "PSortieAdd"
        Me.PSortieAddCheckBox.Text = "Ajouter une Sortie"
        Me.PSortieAddCheckBox.UseVisualStyleBackColor = True
        '
        'PCessionVenteListeCheckBox
        '
        Me.PCessionVenteListeCheckBox.AutoSize = True
        Me.PCessionVenteListeCheckBox.Location = New System.Drawing.Point(342, 91)
        Me.PCessionVenteListeCheckBox.Name = "PCessionVenteListeCheckBox"
        Me.PCessionVenteListeCheckBox.Size = New System.Drawing.Size(133, 17)
        Me.PCessionVenteListeCheckBox.TabIndex = 86
        Me.PCessionVenteListeCheckBox.Tag = "PCessionVenteListe"
        Me.PCessionVenteListeCheckBox.Text = "Consulter les Cessions"
        Me.PCessionVenteListeCheckBox.UseVisualStyleBackColor = True
        '
        'PCessionVenteAddCheckBox
        '
        Me.PCessionVenteAddCheckBox.AutoSize = True
        Me.PCessionVenteAddCheckBox.Location = New System.Drawing.Point(342, 68)
        Me.PCessionVenteAddCheckBox.Name = "PCessionVenteAddCheckBox"
        Me.PCessionVenteAddCheckBox.Size = New System.Drawing.Size(123, 17)
        Me.PCessionVenteAddCheckBox.TabIndex = 85
        Me.PCessionVenteAddCheckBox.Tag = "PCessionVenteAdd"
        Me.PCessionVenteAddCheckBox.Text = "Ajouter une Cession"
        Me.PCessionVenteAddCheckBox.UseVisualStyleBackColor = True
        '
        'PFactureVenteListeCheckBox
        '
        Me.PFactureVenteListeCheckBox.AutoSize = True
        Me.PFactureVenteListeCheckBox.Location = New System.Drawing.Point(342, 45)
        Me.PFactureVenteListeCheckBox.Name = "PFactureVenteListeCheckBox"
        Me.PFactureVenteListeCheckBox.Size = New System.Drawing.Size(164, 17)
        Me.PFactureVenteListeCheckBox.TabIndex = 84
        Me.PFactureVenteListeCheckBox.Tag = "PFactureVenteListe"
        Me.PFactureVenteListeCheckBox.Text = "Consulter les Factures Vente"
        Me.PFactureVenteListeCheckBox.UseVisualStyleBackColor = True
        '
        'PFactureVenteAddCheckBox
        '
        Me.PFactureVenteAddCheckBox.AutoSize = True
        Me.PFactureVenteAddCheckBox.Location = New System.Drawing.Point(342, 22)
        Me.PFactureVenteAddCheckBox.Name = "PFactureVenteAddCheckBox"
        Me.PFactureVenteAddCheckBox.Size = New System.Drawing.Size(154, 17)
        Me.PFactureVenteAddCheckBox.TabIndex = 83
        Me.PFactureVenteAddCheckBox.Tag = "PFactureVenteAdd"
        Me.PFactureVenteAddCheckBox.Text = "Ajouter une Facture Vente"
        Me.PFactureVenteAddCheckBox.UseVisualStyleBackColor = True
        '
        'PBonLivraisonListeCheckBox
        '
        Me.PBonLivraisonListeCheckBox.AutoSize = True
        Me.PBonLivraisonListeCheckBox.Location = New System.Drawing.Point(155, 122)
        Me.PBonLivraisonListeCheckBox.Name = "PBonLivraisonListeCheckBox"
        Me.PBonLivraisonListeCheckBox.Size = New System.Drawing.Size(107, 17)
        Me.PBonLivraisonListeCheckBox.TabIndex = 82
        Me.PBonLivraisonListeCheckBox.Tag = "PBonLivraisonListe"
        Me.PBonLivraisonListeCheckBox.Text = "Consulter les BLs"
        Me.PBonLivraisonListeCheckBox.UseVisualStyleBackColor = True
        '
        'PBonLivraisonAddCheckBox
        '
        Me.PBonLivraisonAddCheckBox.AutoSize = True
        Me.PBonLivraisonAddCheckBox.Location = New System.Drawing.Point(155, 102)
        Me.PBonLivraisonAddCheckBox.Name = "PBonLivraisonAddCheckBox"
        Me.PBonLivraisonAddCheckBox.Size = New System.Drawing.Size(91, 17)
        Me.PBonLivraisonAddCheckBox.TabIndex = 81
        Me.PBonLivraisonAddCheckBox.Tag = "PBonLivraisonAdd"
        Me.PBonLivraisonAddCheckBox.Text = "Ajouter un BL"
        Me.PBonLivraisonAddCheckBox.UseVisualStyleBackColor = True
        '
        'PProformaListeCheckBox
        '
        Me.PProformaListeCheckBox.AutoSize = True
        Me.PProformaListeCheckBox.Location = New System.Drawing.Point(155, 82)
        Me.PProformaListeCheckBox.Name = "PProformaListeCheckBox"
        Me.PProformaListeCheckBox.Size = New System.Drawing.Size(140, 17)
        Me.PProformaListeCheckBox.TabIndex = 80
        Me.PProformaListeCheckBox.Tag = "PProformaListe"
        Me.PProformaListeCheckBox.Text = "Consulter les Proformas"
        Me.PProformaListeCheckBox.UseVisualStyleBackColor = True
        '
        'PProformaAddCheckBox
        '
        Me.PProformaAddCheckBox.AutoSize = True
        Me.PProformaAddCheckBox.Location = New System.Drawing.Point(155, 62)
        Me.PProformaAddCheckBox.Name = "PProformaAddCheckBox"
        Me.PProformaAddCheckBox.Size = New System.Drawing.Size(130, 17)
        Me.PProformaAddCheckBox.TabIndex = 79
        Me.PProformaAddCheckBox.Tag = "PProformaAdd"
        Me.PProformaAddCheckBox.Text = "Ajouter une Proforma"
        Me.PProformaAddCheckBox.UseVisualStyleBackColor = True
        '
        'PBonCommandeListeCheckBox
        '
        Me.PBonCommandeListeCheckBox.AutoSize = True
        Me.PBonCommandeListeCheckBox.Location = New System.Drawing.Point(155, 42)
        Me.PBonCommandeListeCheckBox.Name = "PBonCommandeListeCheckBox"
        Me.PBonCommandeListeCheckBox.Size = New System.Drawing.Size(184, 17)
        Me.PBonCommandeListeCheckBox.TabIndex = 78
        Me.PBonCommandeListeCheckBox.Tag = "PBonCommandeListe"
        Me.PBonCommandeListeCheckBox.Text = "Consulter les Commandes Clients"
        Me.PBonCommandeListeCheckBox.UseVisualStyleBackColor = True
        '
        'PBonCommandeAddCheckBox
        '
        Me.PBonCommandeAddCheckBox.AutoSize = True
        Me.PBonCommandeAddCheckBox.Location = New System.Drawing.Point(155, 22)
        Me.PBonCommandeAddCheckBox.Name = "PBonCommandeAddCheckBox"
        Me.PBonCommandeAddCheckBox.Size = New System.Drawing.Size(169, 17)
        Me.PBonCommandeAddCheckBox.TabIndex = 77
        Me.PBonCommandeAddCheckBox.Tag = "PBonCommandeAdd"
        Me.PBonCommandeAddCheckBox.Text = "Ajouter une Commande Client"
        Me.PBonCommandeAddCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.PReglementsListeCheckBox)
        Me.GroupBox7.Controls.Add(Me.PReglementsCreateCheckBox)
        Me.GroupBox7.Controls.Add(Me.PReglementsDeleteCheckBox)
        Me.GroupBox7.Location = New System.Drawing.Point(3, 137)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(166, 128)
        Me.GroupBox7.TabIndex = 85
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Règlements"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.PComptesListeCheckBox)
        Me.GroupBox8.Controls.Add(Me.PComptesCreateCheckBox)
        Me.GroupBox8.Controls.Add(Me.PComptesEditCheckBox)
        Me.GroupBox8.Controls.Add(Me.PComptesDeleteCheckBox)
        Me.GroupBox8.Location = New System.Drawing.Point(899, 3)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(166, 124)
        Me.GroupBox8.TabIndex = 86
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Comptes"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.POREditCheckBox)
        Me.GroupBox9.Controls.Add(Me.PORsListeCheckBox)
        Me.GroupBox9.Controls.Add(Me.PORCreateCheckBox)
        Me.GroupBox9.Location = New System.Drawing.Point(175, 137)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(151, 124)
        Me.GroupBox9.TabIndex = 87
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Ordres de Réparation"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.PArticlesListeCheckBox)
        Me.GroupBox10.Controls.Add(Me.PArticlesDeleteCheckBox)
        Me.GroupBox10.Controls.Add(Me.PArticlesEditCheckBox)
        Me.GroupBox10.Controls.Add(Me.PArticlesCreateCheckBox)
        Me.GroupBox10.Location = New System.Drawing.Point(745, 3)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(148, 124)
        Me.GroupBox10.TabIndex = 88
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Articles"
        '
        'PUnitesListeCheckBox
        '
        Me.PUnitesListeCheckBox.AutoSize = True
        Me.PUnitesListeCheckBox.Location = New System.Drawing.Point(19, 22)
        Me.PUnitesListeCheckBox.Name = "PUnitesListeCheckBox"
        Me.PUnitesListeCheckBox.Size = New System.Drawing.Size(121, 17)
        Me.PUnitesListeCheckBox.TabIndex = 89
        Me.PUnitesListeCheckBox.Tag = "PUnitesListe"
        Me.PUnitesListeCheckBox.Text = "Consulter les Unités"
        Me.PUnitesListeCheckBox.UseVisualStyleBackColor = True
        '
        'PUnitesCreateCheckBox
        '
        Me.PUnitesCreateCheckBox.AutoSize = True
        Me.PUnitesCreateCheckBox.Location = New System.Drawing.Point(19, 39)
        Me.PUnitesCreateCheckBox.Name = "PUnitesCreateCheckBox"
        Me.PUnitesCreateCheckBox.Size = New System.Drawing.Size(111, 17)
        Me.PUnitesCreateCheckBox.TabIndex = 90
        Me.PUnitesCreateCheckBox.Tag = "PUnitesCreate"
        Me.PUnitesCreateCheckBox.Text = "Ajouter une Unité"
        Me.PUnitesCreateCheckBox.UseVisualStyleBackColor = True
        '
        'PUnitesEditCheckBox
        '
        Me.PUnitesEditCheckBox.AutoSize = True
        Me.PUnitesEditCheckBox.Location = New System.Drawing.Point(19, 56)
        Me.PUnitesEditCheckBox.Name = "PUnitesEditCheckBox"
        Me.PUnitesEditCheckBox.Size = New System.Drawing.Size(113, 17)
        Me.PUnitesEditCheckBox.TabIndex = 91
        Me.PUnitesEditCheckBox.Tag = "PUnitesEdit"
        Me.PUnitesEditCheckBox.Text = "Modifier une Unité"
        Me.PUnitesEditCheckBox.UseVisualStyleBackColor = True
        '
        'PUnitesDeleteCheckBox
        '
        Me.PUnitesDeleteCheckBox.AutoSize = True
        Me.PUnitesDeleteCheckBox.Location = New System.Drawing.Point(19, 73)
        Me.PUnitesDeleteCheckBox.Name = "PUnitesDeleteCheckBox"
        Me.PUnitesDeleteCheckBox.Size = New System.Drawing.Size(123, 17)
        Me.PUnitesDeleteCheckBox.TabIndex = 92
        Me.PUnitesDeleteCheckBox.Tag = "PUnitesDelete"
        Me.PUnitesDeleteCheckBox.Text = "Supprimer une Unité"
        Me.PUnitesDeleteCheckBox.UseVisualStyleBackColor = True
        '
        'PUnitesEtatCheckBox
        '
        Me.PUnitesEtatCheckBox.AutoSize = True
        Me.PUnitesEtatCheckBox.Location = New System.Drawing.Point(19, 90)
        Me.PUnitesEtatCheckBox.Name = "PUnitesEtatCheckBox"
        Me.PUnitesEtatCheckBox.Size = New System.Drawing.Size(99, 17)
        Me.PUnitesEtatCheckBox.TabIndex = 93
        Me.PUnitesEtatCheckBox.Tag = "PUnitesEtat"
        Me.PUnitesEtatCheckBox.Text = "Etat des Unités"
        Me.PUnitesEtatCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.PUnitesListeCheckBox)
        Me.GroupBox11.Controls.Add(Me.PUnitesEtatCheckBox)
        Me.GroupBox11.Controls.Add(Me.PUnitesCreateCheckBox)
        Me.GroupBox11.Controls.Add(Me.PUnitesDeleteCheckBox)
        Me.GroupBox11.Controls.Add(Me.PUnitesEditCheckBox)
        Me.GroupBox11.Location = New System.Drawing.Point(332, 137)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(208, 128)
        Me.GroupBox11.TabIndex = 94
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Unités"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.PComptoirConsulte_Check)
        Me.GroupBox12.Location = New System.Drawing.Point(546, 137)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(208, 128)
        Me.GroupBox12.TabIndex = 95
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "POS"
        '
        'PComptoirConsulte_Check
        '
        Me.PComptoirConsulte_Check.AutoSize = True
        Me.PComptoirConsulte_Check.Location = New System.Drawing.Point(19, 22)
        Me.PComptoirConsulte_Check.Name = "PComptoirConsulte_Check"
        Me.PComptoirConsulte_Check.Size = New System.Drawing.Size(69, 17)
        Me.PComptoirConsulte_Check.TabIndex = 89
        Me.PComptoirConsulte_Check.Tag = "PComptoirConsulte"
        Me.PComptoirConsulte_Check.Text = "Comptoir"
        Me.PComptoirConsulte_Check.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox2)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox3)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox4)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox5)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox1)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox10)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox8)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox7)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox9)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox11)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox12)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox13)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox14)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox6)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 127)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1094, 665)
        Me.FlowLayoutPanel1.TabIndex = 96
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.PArticleInventaireAdd_check)
        Me.GroupBox13.Controls.Add(Me.PArticleInventaireConsulte_check)
        Me.GroupBox13.Controls.Add(Me.PTaille_check)
        Me.GroupBox13.Location = New System.Drawing.Point(760, 137)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(208, 128)
        Me.GroupBox13.TabIndex = 96
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Options articles"
        '
        'PArticleInventaireAdd_check
        '
        Me.PArticleInventaireAdd_check.AutoSize = True
        Me.PArticleInventaireAdd_check.Location = New System.Drawing.Point(19, 69)
        Me.PArticleInventaireAdd_check.Name = "PArticleInventaireAdd_check"
        Me.PArticleInventaireAdd_check.Size = New System.Drawing.Size(104, 17)
        Me.PArticleInventaireAdd_check.TabIndex = 91
        Me.PArticleInventaireAdd_check.Tag = "PArticleInventaireAdd"
        Me.PArticleInventaireAdd_check.Text = "Créer inventaire"
        Me.PArticleInventaireAdd_check.UseVisualStyleBackColor = True
        '
        'PArticleInventaireConsulte_check
        '
        Me.PArticleInventaireConsulte_check.AutoSize = True
        Me.PArticleInventaireConsulte_check.Location = New System.Drawing.Point(19, 46)
        Me.PArticleInventaireConsulte_check.Name = "PArticleInventaireConsulte_check"
        Me.PArticleInventaireConsulte_check.Size = New System.Drawing.Size(123, 17)
        Me.PArticleInventaireConsulte_check.TabIndex = 90
        Me.PArticleInventaireConsulte_check.Tag = "PArticleInventaireConsulte"
        Me.PArticleInventaireConsulte_check.Text = "Consulter inventaire"
        Me.PArticleInventaireConsulte_check.UseVisualStyleBackColor = True
        '
        'PTaille_check
        '
        Me.PTaille_check.AutoSize = True
        Me.PTaille_check.Location = New System.Drawing.Point(19, 22)
        Me.PTaille_check.Name = "PTaille_check"
        Me.PTaille_check.Size = New System.Drawing.Size(55, 17)
        Me.PTaille_check.TabIndex = 89
        Me.PTaille_check.Tag = "PArticleTaille"
        Me.PTaille_check.Text = "Tailles"
        Me.PTaille_check.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(IdLabel)
        Me.Panel1.Controls.Add(Me.FonctionTextBoxX)
        Me.Panel1.Controls.Add(Me.ButtonX2)
        Me.Panel1.Controls.Add(FonctionLabel)
        Me.Panel1.Controls.Add(Me.ButtonX1)
        Me.Panel1.Controls.Add(Me.MotdepasseTextBoxX)
        Me.Panel1.Controls.Add(Me.Sortir_btn)
        Me.Panel1.Controls.Add(MotdepasseLabel)
        Me.Panel1.Controls.Add(Me.Enregistrer_btn)
        Me.Panel1.Controls.Add(Me.NomTextBoxX)
        Me.Panel1.Controls.Add(NomLabel)
        Me.Panel1.Controls.Add(Me.IdTextBoxX)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1094, 127)
        Me.Panel1.TabIndex = 97
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.PproductionProduire_Check)
        Me.GroupBox14.Controls.Add(Me.PproductionDelete_Check)
        Me.GroupBox14.Controls.Add(Me.PproductionEdit_Check)
        Me.GroupBox14.Controls.Add(Me.PproductionAdd_check)
        Me.GroupBox14.Controls.Add(Me.PproductionConsulte_check)
        Me.GroupBox14.Location = New System.Drawing.Point(3, 271)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(208, 163)
        Me.GroupBox14.TabIndex = 97
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Production"
        '
        'PproductionEdit_Check
        '
        Me.PproductionEdit_Check.AutoSize = True
        Me.PproductionEdit_Check.Location = New System.Drawing.Point(19, 69)
        Me.PproductionEdit_Check.Name = "PproductionEdit_Check"
        Me.PproductionEdit_Check.Size = New System.Drawing.Size(81, 17)
        Me.PproductionEdit_Check.TabIndex = 91
        Me.PproductionEdit_Check.Tag = "PproductionEdit"
        Me.PproductionEdit_Check.Text = "Modifier OF"
        Me.PproductionEdit_Check.UseVisualStyleBackColor = True
        '
        'PproductionAdd_check
        '
        Me.PproductionAdd_check.AutoSize = True
        Me.PproductionAdd_check.Location = New System.Drawing.Point(19, 46)
        Me.PproductionAdd_check.Name = "PproductionAdd_check"
        Me.PproductionAdd_check.Size = New System.Drawing.Size(70, 17)
        Me.PproductionAdd_check.TabIndex = 90
        Me.PproductionAdd_check.Tag = "PproductionAdd"
        Me.PproductionAdd_check.Text = "Créer OF"
        Me.PproductionAdd_check.UseVisualStyleBackColor = True
        '
        'PproductionConsulte_check
        '
        Me.PproductionConsulte_check.AutoSize = True
        Me.PproductionConsulte_check.Location = New System.Drawing.Point(19, 22)
        Me.PproductionConsulte_check.Name = "PproductionConsulte_check"
        Me.PproductionConsulte_check.Size = New System.Drawing.Size(131, 17)
        Me.PproductionConsulte_check.TabIndex = 89
        Me.PproductionConsulte_check.Tag = "PproductionConsulte"
        Me.PproductionConsulte_check.Text = "Consulter productions"
        Me.PproductionConsulte_check.UseVisualStyleBackColor = True
        '
        'PproductionProduire_Check
        '
        Me.PproductionProduire_Check.AutoSize = True
        Me.PproductionProduire_Check.Location = New System.Drawing.Point(19, 115)
        Me.PproductionProduire_Check.Name = "PproductionProduire_Check"
        Me.PproductionProduire_Check.Size = New System.Drawing.Size(127, 17)
        Me.PproductionProduire_Check.TabIndex = 93
        Me.PproductionProduire_Check.Tag = "PproductionProduire"
        Me.PproductionProduire_Check.Text = "Lancer un production"
        Me.PproductionProduire_Check.UseVisualStyleBackColor = True
        '
        'PproductionDelete_Check
        '
        Me.PproductionDelete_Check.AutoSize = True
        Me.PproductionDelete_Check.Location = New System.Drawing.Point(19, 92)
        Me.PproductionDelete_Check.Name = "PproductionDelete_Check"
        Me.PproductionDelete_Check.Size = New System.Drawing.Size(128, 17)
        Me.PproductionDelete_Check.TabIndex = 92
        Me.PproductionDelete_Check.Tag = "PproductionDelete"
        Me.PproductionDelete_Check.Text = "Supprimer production"
        Me.PproductionDelete_Check.UseVisualStyleBackColor = True
        '
        'UtilisateurForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1094, 792)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UtilisateurForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Utilisateur"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IdTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents NomTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents MotdepasseTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents FonctionTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Sortir_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Enregistrer_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PEntrepriseCheckBox As CheckBox
    Friend WithEvents PUsersListeCheckBox As CheckBox
    Friend WithEvents PUsersCreateCheckBox As CheckBox
    Friend WithEvents PUsersEditCheckBox As CheckBox
    Friend WithEvents PUsersDeleteCheckBox As CheckBox
    Friend WithEvents PArticlesListeCheckBox As CheckBox
    Friend WithEvents PArticlesCreateCheckBox As CheckBox
    Friend WithEvents PArticlesEditCheckBox As CheckBox
    Friend WithEvents PArticlesDeleteCheckBox As CheckBox
    Friend WithEvents PFournisseursListeCheckBox As CheckBox
    Friend WithEvents PFournisseursCreateCheckBox As CheckBox
    Friend WithEvents PFournisseursEditCheckBox As CheckBox
    Friend WithEvents PFournisseursDeleteCheckBox As CheckBox
    Friend WithEvents PClientsListeCheckBox As CheckBox
    Friend WithEvents PClientsCreateCheckBox As CheckBox
    Friend WithEvents PClientsEditCheckBox As CheckBox
    Friend WithEvents PClientsDeleteCheckBox As CheckBox
    Friend WithEvents PFournisseursEtatCheckBox As CheckBox
    Friend WithEvents PClientsEtatCheckBox As CheckBox
    Friend WithEvents PORsListeCheckBox As CheckBox
    Friend WithEvents PORCreateCheckBox As CheckBox
    Friend WithEvents PReglementsListeCheckBox As CheckBox
    Friend WithEvents PReglementsCreateCheckBox As CheckBox
    Friend WithEvents PReglementsDeleteCheckBox As CheckBox
    Friend WithEvents PComptesListeCheckBox As CheckBox
    Friend WithEvents PComptesCreateCheckBox As CheckBox
    Friend WithEvents PComptesEditCheckBox As CheckBox
    Friend WithEvents PComptesDeleteCheckBox As CheckBox
    Friend WithEvents PAchatsListeCheckBox As CheckBox
    Friend WithEvents PAchatsEtatCheckBox As CheckBox
    Friend WithEvents PAchatsCreateCheckBox As CheckBox
    Friend WithEvents PAchatsEditCheckBox As CheckBox
    Friend WithEvents PAchatsDeleteCheckBox As CheckBox
    Friend WithEvents PVentesListeCheckBox As CheckBox
    Friend WithEvents PVentesEtatCheckBox As CheckBox
    Friend WithEvents PVentesCreateCheckBox As CheckBox
    Friend WithEvents PVentesEditCheckBox As CheckBox
    Friend WithEvents PVentesDeleteCheckBox As CheckBox
    Friend WithEvents PStatistiquesCheckBox As CheckBox
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PNumerotationCheckBox As CheckBox
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents POREditCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents PBonLivraisonListeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PBonLivraisonAddCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PProformaListeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PProformaAddCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PBonCommandeListeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PBonCommandeAddCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents PSortieListeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PSortieAddCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PCessionVenteListeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PCessionVenteAddCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PFactureVenteListeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PFactureVenteAddCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PUnitesListeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PUnitesCreateCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PUnitesEditCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PUnitesDeleteCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PUnitesEtatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents PComptoirConsulte_Check As System.Windows.Forms.CheckBox
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents PArticleInventaireAdd_check As System.Windows.Forms.CheckBox
    Friend WithEvents PArticleInventaireConsulte_check As System.Windows.Forms.CheckBox
    Friend WithEvents PTaille_check As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents PproductionEdit_Check As System.Windows.Forms.CheckBox
    Friend WithEvents PproductionAdd_check As System.Windows.Forms.CheckBox
    Friend WithEvents PproductionConsulte_check As System.Windows.Forms.CheckBox
    Friend WithEvents PproductionProduire_Check As System.Windows.Forms.CheckBox
    Friend WithEvents PproductionDelete_Check As System.Windows.Forms.CheckBox
End Class
