<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClientForm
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
        Dim TypeTiersLabel As System.Windows.Forms.Label
        Dim CodeAnalytiqueLabel As System.Windows.Forms.Label
        Dim CodeComptaLabel As System.Windows.Forms.Label
        Dim NomLabel As System.Windows.Forms.Label
        Dim AdresseLabel As System.Windows.Forms.Label
        Dim PaysLabel As System.Windows.Forms.Label
        Dim Code_postalLabel As System.Windows.Forms.Label
        Dim VilleLabel As System.Windows.Forms.Label
        Dim Nom_contactLabel As System.Windows.Forms.Label
        Dim MobileLabel As System.Windows.Forms.Label
        Dim TelephoneLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim Site_webLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim ObservationLabel As System.Windows.Forms.Label
        Dim AdresseLivraisonLabel As System.Windows.Forms.Label
        Dim RcLabel As System.Windows.Forms.Label
        Dim NifLabel As System.Windows.Forms.Label
        Dim AiLabel As System.Windows.Forms.Label
        Dim ComptBanLabel As System.Windows.Forms.Label
        Dim RIBLabel As System.Windows.Forms.Label
        Dim SoldeLabel As System.Windows.Forms.Label
        Dim SoldeInitialeLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ClientForm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Sortir_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Enregistrer_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.VilleTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Code_postalTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PaysTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.AdresseTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.NomTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.CodeComptaTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.MobileTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.CodeAnalytiqueTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TypeTiersTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.IdTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.AdresseLivraisonTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ObservationTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.EmailTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Site_webTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.FaxTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TelephoneTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Nom_contactTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.NIS_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SoldeInitialeDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.SoldeDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.RIBTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ComptBanTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.AiTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.NifTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.RcTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.REcherRemise_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.STOCK_REMISE_Grid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.EDIT_SUBPROD_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.REMOVE_PROD_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.ADD_SUBPROD_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.RemiseGlobale_dbl = New DevComponents.Editors.DoubleInput()
        IdLabel = New System.Windows.Forms.Label()
        TypeTiersLabel = New System.Windows.Forms.Label()
        CodeAnalytiqueLabel = New System.Windows.Forms.Label()
        CodeComptaLabel = New System.Windows.Forms.Label()
        NomLabel = New System.Windows.Forms.Label()
        AdresseLabel = New System.Windows.Forms.Label()
        PaysLabel = New System.Windows.Forms.Label()
        Code_postalLabel = New System.Windows.Forms.Label()
        VilleLabel = New System.Windows.Forms.Label()
        Nom_contactLabel = New System.Windows.Forms.Label()
        MobileLabel = New System.Windows.Forms.Label()
        TelephoneLabel = New System.Windows.Forms.Label()
        FaxLabel = New System.Windows.Forms.Label()
        Site_webLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        ObservationLabel = New System.Windows.Forms.Label()
        AdresseLivraisonLabel = New System.Windows.Forms.Label()
        RcLabel = New System.Windows.Forms.Label()
        NifLabel = New System.Windows.Forms.Label()
        AiLabel = New System.Windows.Forms.Label()
        ComptBanLabel = New System.Windows.Forms.Label()
        RIBLabel = New System.Windows.Forms.Label()
        SoldeLabel = New System.Windows.Forms.Label()
        SoldeInitialeLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SoldeInitialeDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoldeDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.STOCK_REMISE_Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RemiseGlobale_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'IdLabel
        IdLabel.AutoSize = True
        IdLabel.Location = New System.Drawing.Point(10, 29)
        IdLabel.Name = "IdLabel"
        IdLabel.Size = New System.Drawing.Size(36, 13)
        IdLabel.TabIndex = 0
        IdLabel.Text = "Code:"
        'TypeTiersLabel
        TypeTiersLabel.AutoSize = True
        TypeTiersLabel.Location = New System.Drawing.Point(221, 29)
        TypeTiersLabel.Name = "TypeTiersLabel"
        TypeTiersLabel.Size = New System.Drawing.Size(61, 13)
        TypeTiersLabel.TabIndex = 2
        TypeTiersLabel.Text = "Type Tiers:"
        TypeTiersLabel.Visible = False
        'CodeAnalytiqueLabel
        CodeAnalytiqueLabel.AutoSize = True
        CodeAnalytiqueLabel.Location = New System.Drawing.Point(234, 55)
        CodeAnalytiqueLabel.Name = "CodeAnalytiqueLabel"
        CodeAnalytiqueLabel.Size = New System.Drawing.Size(66, 13)
        CodeAnalytiqueLabel.TabIndex = 4
        CodeAnalytiqueLabel.Text = "Code Analy:"
        'CodeComptaLabel
        CodeComptaLabel.AutoSize = True
        CodeComptaLabel.Location = New System.Drawing.Point(10, 55)
        CodeComptaLabel.Name = "CodeComptaLabel"
        CodeComptaLabel.Size = New System.Drawing.Size(70, 13)
        CodeComptaLabel.TabIndex = 6
        CodeComptaLabel.Text = "Code Cmpta:"
        'NomLabel
        NomLabel.AutoSize = True
        NomLabel.Location = New System.Drawing.Point(10, 82)
        NomLabel.Name = "NomLabel"
        NomLabel.Size = New System.Drawing.Size(32, 13)
        NomLabel.TabIndex = 8
        NomLabel.Text = "&Nom:"
        'AdresseLabel
        AdresseLabel.AutoSize = True
        AdresseLabel.Location = New System.Drawing.Point(10, 136)
        AdresseLabel.Name = "AdresseLabel"
        AdresseLabel.Size = New System.Drawing.Size(50, 13)
        AdresseLabel.TabIndex = 10
        AdresseLabel.Text = "&Adresse:"
        'PaysLabel
        PaysLabel.AutoSize = True
        PaysLabel.Location = New System.Drawing.Point(10, 184)
        PaysLabel.Name = "PaysLabel"
        PaysLabel.Size = New System.Drawing.Size(34, 13)
        PaysLabel.TabIndex = 12
        PaysLabel.Text = "&Pays:"
        'Code_postalLabel
        Code_postalLabel.AutoSize = True
        Code_postalLabel.Location = New System.Drawing.Point(10, 210)
        Code_postalLabel.Name = "Code_postalLabel"
        Code_postalLabel.Size = New System.Drawing.Size(68, 13)
        Code_postalLabel.TabIndex = 16
        Code_postalLabel.Text = "&Code postal:"
        'VilleLabel
        VilleLabel.AutoSize = True
        VilleLabel.Location = New System.Drawing.Point(203, 184)
        VilleLabel.Name = "VilleLabel"
        VilleLabel.Size = New System.Drawing.Size(29, 13)
        VilleLabel.TabIndex = 17
        VilleLabel.Text = "&Ville:"
        'Nom_contactLabel
        Nom_contactLabel.AutoSize = True
        Nom_contactLabel.Location = New System.Drawing.Point(14, 25)
        Nom_contactLabel.Name = "Nom_contactLabel"
        Nom_contactLabel.Size = New System.Drawing.Size(71, 13)
        Nom_contactLabel.TabIndex = 0
        Nom_contactLabel.Text = "Nom contact:"
        'MobileLabel
        MobileLabel.AutoSize = True
        MobileLabel.Location = New System.Drawing.Point(8, 111)
        MobileLabel.Name = "MobileLabel"
        MobileLabel.Size = New System.Drawing.Size(41, 13)
        MobileLabel.TabIndex = 2
        MobileLabel.Text = "mobile:"
        'TelephoneLabel
        TelephoneLabel.AutoSize = True
        TelephoneLabel.Location = New System.Drawing.Point(14, 77)
        TelephoneLabel.Name = "TelephoneLabel"
        TelephoneLabel.Size = New System.Drawing.Size(59, 13)
        TelephoneLabel.TabIndex = 4
        TelephoneLabel.Text = "telephone:"
        'FaxLabel
        FaxLabel.AutoSize = True
        FaxLabel.Location = New System.Drawing.Point(14, 103)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(27, 13)
        FaxLabel.TabIndex = 6
        FaxLabel.Text = "fax:"
        'Site_webLabel
        Site_webLabel.AutoSize = True
        Site_webLabel.Location = New System.Drawing.Point(14, 129)
        Site_webLabel.Name = "Site_webLabel"
        Site_webLabel.Size = New System.Drawing.Size(51, 13)
        Site_webLabel.TabIndex = 8
        Site_webLabel.Text = "site web:"
        'EmailLabel
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(14, 155)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(35, 13)
        EmailLabel.TabIndex = 10
        EmailLabel.Text = "email:"
        'ObservationLabel
        ObservationLabel.AutoSize = True
        ObservationLabel.Location = New System.Drawing.Point(338, 28)
        ObservationLabel.Name = "ObservationLabel"
        ObservationLabel.Size = New System.Drawing.Size(68, 13)
        ObservationLabel.TabIndex = 12
        ObservationLabel.Text = "observation:"
        'AdresseLivraisonLabel
        AdresseLivraisonLabel.Location = New System.Drawing.Point(338, 80)
        AdresseLivraisonLabel.Name = "AdresseLivraisonLabel"
        AdresseLivraisonLabel.Size = New System.Drawing.Size(65, 33)
        AdresseLivraisonLabel.TabIndex = 14
        AdresseLivraisonLabel.Text = "Adrèsse de livraison"
        'RcLabel
        RcLabel.AutoSize = True
        RcLabel.Location = New System.Drawing.Point(9, 25)
        RcLabel.Name = "RcLabel"
        RcLabel.Size = New System.Drawing.Size(25, 13)
        RcLabel.TabIndex = 0
        RcLabel.Text = "RC:"
        'NifLabel
        NifLabel.AutoSize = True
        NifLabel.Location = New System.Drawing.Point(248, 25)
        NifLabel.Name = "NifLabel"
        NifLabel.Size = New System.Drawing.Size(36, 13)
        NifLabel.TabIndex = 2
        NifLabel.Text = "N° IF:"
        'AiLabel
        AiLabel.AutoSize = True
        AiLabel.Location = New System.Drawing.Point(9, 51)
        AiLabel.Name = "AiLabel"
        AiLabel.Size = New System.Drawing.Size(22, 13)
        AiLabel.TabIndex = 4
        AiLabel.Text = "AI:"
        'ComptBanLabel
        ComptBanLabel.AutoSize = True
        ComptBanLabel.Location = New System.Drawing.Point(9, 77)
        ComptBanLabel.Name = "ComptBanLabel"
        ComptBanLabel.Size = New System.Drawing.Size(90, 13)
        ComptBanLabel.TabIndex = 6
        ComptBanLabel.Text = "Compt. Bancaire:"
        'RIBLabel
        RIBLabel.AutoSize = True
        RIBLabel.Location = New System.Drawing.Point(9, 103)
        RIBLabel.Name = "RIBLabel"
        RIBLabel.Size = New System.Drawing.Size(28, 13)
        RIBLabel.TabIndex = 8
        RIBLabel.Text = "RIB:"
        'SoldeLabel
        SoldeLabel.AutoSize = True
        SoldeLabel.Location = New System.Drawing.Point(9, 126)
        SoldeLabel.Name = "SoldeLabel"
        SoldeLabel.Size = New System.Drawing.Size(37, 13)
        SoldeLabel.TabIndex = 10
        SoldeLabel.Text = "Solde:"
        'SoldeInitialeLabel
        SoldeInitialeLabel.AutoSize = True
        SoldeInitialeLabel.Location = New System.Drawing.Point(232, 130)
        SoldeInitialeLabel.Name = "SoldeInitialeLabel"
        SoldeInitialeLabel.Size = New System.Drawing.Size(66, 13)
        SoldeInitialeLabel.TabIndex = 12
        SoldeInitialeLabel.Text = "Solde Initial:"
        'Label1
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(248, 51)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(28, 13)
        Label1.TabIndex = 14
        Label1.Text = "NIS:"
        'Label9
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.Location = New System.Drawing.Point(16, 19)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(82, 13)
        Label9.TabIndex = 53
        Label9.Text = "Remise globale:"
        'Label2
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(363, 31)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(66, 13)
        Label2.TabIndex = 77
        Label2.Text = "Rechercher:"
        'Sortir_btn
        Me.Sortir_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Sortir_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Sortir_btn.Image = CType(resources.GetObject("Sortir_btn.Image"), System.Drawing.Image)
        Me.Sortir_btn.Location = New System.Drawing.Point(575, 60)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(107, 28)
        Me.Sortir_btn.TabIndex = 35
        Me.Sortir_btn.Text = "Fermer"
        'Enregistrer_btn
        Me.Enregistrer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Enregistrer_btn.Image = CType(resources.GetObject("Enregistrer_btn.Image"), System.Drawing.Image)
        Me.Enregistrer_btn.Location = New System.Drawing.Point(575, 26)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(107, 28)
        Me.Enregistrer_btn.TabIndex = 34
        Me.Enregistrer_btn.Text = "Enregistrer"
        'GroupBox2
        Me.GroupBox2.Controls.Add(VilleLabel)
        Me.GroupBox2.Controls.Add(Me.VilleTextBoxX)
        Me.GroupBox2.Controls.Add(Code_postalLabel)
        Me.GroupBox2.Controls.Add(Me.Code_postalTextBoxX)
        Me.GroupBox2.Controls.Add(PaysLabel)
        Me.GroupBox2.Controls.Add(Me.PaysTextBoxX)
        Me.GroupBox2.Controls.Add(AdresseLabel)
        Me.GroupBox2.Controls.Add(Me.AdresseTextBoxX)
        Me.GroupBox2.Controls.Add(NomLabel)
        Me.GroupBox2.Controls.Add(Me.NomTextBoxX)
        Me.GroupBox2.Controls.Add(CodeComptaLabel)
        Me.GroupBox2.Controls.Add(Me.CodeComptaTextBoxX)
        Me.GroupBox2.Controls.Add(MobileLabel)
        Me.GroupBox2.Controls.Add(CodeAnalytiqueLabel)
        Me.GroupBox2.Controls.Add(Me.MobileTextBoxX)
        Me.GroupBox2.Controls.Add(Me.CodeAnalytiqueTextBoxX)
        Me.GroupBox2.Controls.Add(TypeTiersLabel)
        Me.GroupBox2.Controls.Add(Me.TypeTiersTextBoxX)
        Me.GroupBox2.Controls.Add(IdLabel)
        Me.GroupBox2.Controls.Add(Me.IdTextBoxX)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(562, 236)
        Me.GroupBox2.TabIndex = 37
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Général"
        'VilleTextBoxX
        Me.VilleTextBoxX.Border.Class = "TextBoxBorder"
        Me.VilleTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VilleTextBoxX.ButtonCustom.Tooltip = ""
        Me.VilleTextBoxX.ButtonCustom2.Tooltip = ""
        Me.VilleTextBoxX.Location = New System.Drawing.Point(237, 181)
        Me.VilleTextBoxX.Name = "VilleTextBoxX"
        Me.VilleTextBoxX.PreventEnterBeep = True
        Me.VilleTextBoxX.Size = New System.Drawing.Size(100, 21)
        Me.VilleTextBoxX.TabIndex = 18
        Me.VilleTextBoxX.Tag = "Ville"
        'Code_postalTextBoxX
        Me.Code_postalTextBoxX.Border.Class = "TextBoxBorder"
        Me.Code_postalTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Code_postalTextBoxX.ButtonCustom.Tooltip = ""
        Me.Code_postalTextBoxX.ButtonCustom2.Tooltip = ""
        Me.Code_postalTextBoxX.Location = New System.Drawing.Point(81, 207)
        Me.Code_postalTextBoxX.Name = "Code_postalTextBoxX"
        Me.Code_postalTextBoxX.PreventEnterBeep = True
        Me.Code_postalTextBoxX.Size = New System.Drawing.Size(100, 21)
        Me.Code_postalTextBoxX.TabIndex = 17
        Me.Code_postalTextBoxX.Tag = "Code_Postal"
        'PaysTextBoxX
        Me.PaysTextBoxX.Border.Class = "TextBoxBorder"
        Me.PaysTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PaysTextBoxX.ButtonCustom.Tooltip = ""
        Me.PaysTextBoxX.ButtonCustom2.Tooltip = ""
        Me.PaysTextBoxX.Location = New System.Drawing.Point(81, 181)
        Me.PaysTextBoxX.Name = "PaysTextBoxX"
        Me.PaysTextBoxX.PreventEnterBeep = True
        Me.PaysTextBoxX.Size = New System.Drawing.Size(100, 21)
        Me.PaysTextBoxX.TabIndex = 13
        Me.PaysTextBoxX.Tag = "Pays"
        'AdresseTextBoxX
        Me.AdresseTextBoxX.Border.Class = "TextBoxBorder"
        Me.AdresseTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AdresseTextBoxX.ButtonCustom.Tooltip = ""
        Me.AdresseTextBoxX.ButtonCustom2.Tooltip = ""
        Me.AdresseTextBoxX.Location = New System.Drawing.Point(81, 133)
        Me.AdresseTextBoxX.Multiline = True
        Me.AdresseTextBoxX.Name = "AdresseTextBoxX"
        Me.AdresseTextBoxX.PreventEnterBeep = True
        Me.AdresseTextBoxX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.AdresseTextBoxX.Size = New System.Drawing.Size(465, 45)
        Me.AdresseTextBoxX.TabIndex = 11
        Me.AdresseTextBoxX.Tag = "adresse"
        'NomTextBoxX
        Me.NomTextBoxX.Border.Class = "TextBoxBorder"
        Me.NomTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NomTextBoxX.ButtonCustom.Tooltip = ""
        Me.NomTextBoxX.ButtonCustom2.Tooltip = ""
        Me.NomTextBoxX.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomTextBoxX.ForeColor = System.Drawing.Color.Red
        Me.NomTextBoxX.Location = New System.Drawing.Point(81, 76)
        Me.NomTextBoxX.Name = "NomTextBoxX"
        Me.NomTextBoxX.PreventEnterBeep = True
        Me.NomTextBoxX.Size = New System.Drawing.Size(357, 26)
        Me.NomTextBoxX.TabIndex = 9
        Me.NomTextBoxX.Tag = "nom"
        'CodeComptaTextBoxX
        Me.CodeComptaTextBoxX.Border.Class = "TextBoxBorder"
        Me.CodeComptaTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CodeComptaTextBoxX.ButtonCustom.Tooltip = ""
        Me.CodeComptaTextBoxX.ButtonCustom2.Tooltip = ""
        Me.CodeComptaTextBoxX.Location = New System.Drawing.Point(81, 52)
        Me.CodeComptaTextBoxX.Name = "CodeComptaTextBoxX"
        Me.CodeComptaTextBoxX.PreventEnterBeep = True
        Me.CodeComptaTextBoxX.Size = New System.Drawing.Size(147, 21)
        Me.CodeComptaTextBoxX.TabIndex = 7
        Me.CodeComptaTextBoxX.Tag = "CodeCompta"
        'MobileTextBoxX
        Me.MobileTextBoxX.Border.Class = "TextBoxBorder"
        Me.MobileTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MobileTextBoxX.ButtonCustom.Tooltip = ""
        Me.MobileTextBoxX.ButtonCustom2.Tooltip = ""
        Me.MobileTextBoxX.Location = New System.Drawing.Point(81, 108)
        Me.MobileTextBoxX.Name = "MobileTextBoxX"
        Me.MobileTextBoxX.PreventEnterBeep = True
        Me.MobileTextBoxX.Size = New System.Drawing.Size(139, 21)
        Me.MobileTextBoxX.TabIndex = 3
        Me.MobileTextBoxX.Tag = "mobile"
        'CodeAnalytiqueTextBoxX
        Me.CodeAnalytiqueTextBoxX.Border.Class = "TextBoxBorder"
        Me.CodeAnalytiqueTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CodeAnalytiqueTextBoxX.ButtonCustom.Tooltip = ""
        Me.CodeAnalytiqueTextBoxX.ButtonCustom2.Tooltip = ""
        Me.CodeAnalytiqueTextBoxX.Location = New System.Drawing.Point(302, 52)
        Me.CodeAnalytiqueTextBoxX.Name = "CodeAnalytiqueTextBoxX"
        Me.CodeAnalytiqueTextBoxX.PreventEnterBeep = True
        Me.CodeAnalytiqueTextBoxX.Size = New System.Drawing.Size(136, 21)
        Me.CodeAnalytiqueTextBoxX.TabIndex = 5
        Me.CodeAnalytiqueTextBoxX.Tag = "CodeAnalytique"
        'TypeTiersTextBoxX
        Me.TypeTiersTextBoxX.Border.Class = "TextBoxBorder"
        Me.TypeTiersTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TypeTiersTextBoxX.ButtonCustom.Tooltip = ""
        Me.TypeTiersTextBoxX.ButtonCustom2.Tooltip = ""
        Me.TypeTiersTextBoxX.Location = New System.Drawing.Point(287, 26)
        Me.TypeTiersTextBoxX.Name = "TypeTiersTextBoxX"
        Me.TypeTiersTextBoxX.PreventEnterBeep = True
        Me.TypeTiersTextBoxX.Size = New System.Drawing.Size(100, 21)
        Me.TypeTiersTextBoxX.TabIndex = 3
        Me.TypeTiersTextBoxX.Tag = "TypeTiers"
        Me.TypeTiersTextBoxX.Visible = False
        'IdTextBoxX
        Me.IdTextBoxX.Border.Class = "TextBoxBorder"
        Me.IdTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IdTextBoxX.ButtonCustom.Tooltip = ""
        Me.IdTextBoxX.ButtonCustom2.Tooltip = ""
        Me.IdTextBoxX.Location = New System.Drawing.Point(81, 26)
        Me.IdTextBoxX.Name = "IdTextBoxX"
        Me.IdTextBoxX.PreventEnterBeep = True
        Me.IdTextBoxX.ReadOnly = True
        Me.IdTextBoxX.Size = New System.Drawing.Size(120, 21)
        Me.IdTextBoxX.TabIndex = 1
        Me.IdTextBoxX.Tag = "id"
        'GroupBox3
        Me.GroupBox3.Controls.Add(AdresseLivraisonLabel)
        Me.GroupBox3.Controls.Add(Me.AdresseLivraisonTextBoxX)
        Me.GroupBox3.Controls.Add(ObservationLabel)
        Me.GroupBox3.Controls.Add(Me.ObservationTextBoxX)
        Me.GroupBox3.Controls.Add(EmailLabel)
        Me.GroupBox3.Controls.Add(Me.EmailTextBoxX)
        Me.GroupBox3.Controls.Add(Site_webLabel)
        Me.GroupBox3.Controls.Add(Me.Site_webTextBoxX)
        Me.GroupBox3.Controls.Add(FaxLabel)
        Me.GroupBox3.Controls.Add(Me.FaxTextBoxX)
        Me.GroupBox3.Controls.Add(TelephoneLabel)
        Me.GroupBox3.Controls.Add(Me.TelephoneTextBoxX)
        Me.GroupBox3.Controls.Add(Nom_contactLabel)
        Me.GroupBox3.Controls.Add(Me.Nom_contactTextBoxX)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(677, 197)
        Me.GroupBox3.TabIndex = 38
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Contact et Numéro"
        'AdresseLivraisonTextBoxX
        Me.AdresseLivraisonTextBoxX.Border.Class = "TextBoxBorder"
        Me.AdresseLivraisonTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AdresseLivraisonTextBoxX.ButtonCustom.Tooltip = ""
        Me.AdresseLivraisonTextBoxX.ButtonCustom2.Tooltip = ""
        Me.AdresseLivraisonTextBoxX.Location = New System.Drawing.Point(411, 78)
        Me.AdresseLivraisonTextBoxX.Multiline = True
        Me.AdresseLivraisonTextBoxX.Name = "AdresseLivraisonTextBoxX"
        Me.AdresseLivraisonTextBoxX.PreventEnterBeep = True
        Me.AdresseLivraisonTextBoxX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.AdresseLivraisonTextBoxX.Size = New System.Drawing.Size(243, 48)
        Me.AdresseLivraisonTextBoxX.TabIndex = 15
        Me.AdresseLivraisonTextBoxX.Tag = "adresseLivraison"
        'ObservationTextBoxX
        Me.ObservationTextBoxX.Border.Class = "TextBoxBorder"
        Me.ObservationTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ObservationTextBoxX.ButtonCustom.Tooltip = ""
        Me.ObservationTextBoxX.ButtonCustom2.Tooltip = ""
        Me.ObservationTextBoxX.Location = New System.Drawing.Point(411, 25)
        Me.ObservationTextBoxX.Multiline = True
        Me.ObservationTextBoxX.Name = "ObservationTextBoxX"
        Me.ObservationTextBoxX.PreventEnterBeep = True
        Me.ObservationTextBoxX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ObservationTextBoxX.Size = New System.Drawing.Size(243, 47)
        Me.ObservationTextBoxX.TabIndex = 13
        Me.ObservationTextBoxX.Tag = "observation"
        'EmailTextBoxX
        Me.EmailTextBoxX.Border.Class = "TextBoxBorder"
        Me.EmailTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EmailTextBoxX.ButtonCustom.Tooltip = ""
        Me.EmailTextBoxX.ButtonCustom2.Tooltip = ""
        Me.EmailTextBoxX.Location = New System.Drawing.Point(87, 152)
        Me.EmailTextBoxX.Name = "EmailTextBoxX"
        Me.EmailTextBoxX.PreventEnterBeep = True
        Me.EmailTextBoxX.Size = New System.Drawing.Size(196, 21)
        Me.EmailTextBoxX.TabIndex = 11
        Me.EmailTextBoxX.Tag = "email"
        'Site_webTextBoxX
        Me.Site_webTextBoxX.Border.Class = "TextBoxBorder"
        Me.Site_webTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Site_webTextBoxX.ButtonCustom.Tooltip = ""
        Me.Site_webTextBoxX.ButtonCustom2.Tooltip = ""
        Me.Site_webTextBoxX.Location = New System.Drawing.Point(87, 126)
        Me.Site_webTextBoxX.Name = "Site_webTextBoxX"
        Me.Site_webTextBoxX.PreventEnterBeep = True
        Me.Site_webTextBoxX.Size = New System.Drawing.Size(196, 21)
        Me.Site_webTextBoxX.TabIndex = 9
        Me.Site_webTextBoxX.Tag = "site_web"
        'FaxTextBoxX
        Me.FaxTextBoxX.Border.Class = "TextBoxBorder"
        Me.FaxTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FaxTextBoxX.ButtonCustom.Tooltip = ""
        Me.FaxTextBoxX.ButtonCustom2.Tooltip = ""
        Me.FaxTextBoxX.Location = New System.Drawing.Point(87, 100)
        Me.FaxTextBoxX.Name = "FaxTextBoxX"
        Me.FaxTextBoxX.PreventEnterBeep = True
        Me.FaxTextBoxX.Size = New System.Drawing.Size(139, 21)
        Me.FaxTextBoxX.TabIndex = 7
        Me.FaxTextBoxX.Tag = "fax"
        'TelephoneTextBoxX
        Me.TelephoneTextBoxX.Border.Class = "TextBoxBorder"
        Me.TelephoneTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TelephoneTextBoxX.ButtonCustom.Tooltip = ""
        Me.TelephoneTextBoxX.ButtonCustom2.Tooltip = ""
        Me.TelephoneTextBoxX.Location = New System.Drawing.Point(87, 74)
        Me.TelephoneTextBoxX.Name = "TelephoneTextBoxX"
        Me.TelephoneTextBoxX.PreventEnterBeep = True
        Me.TelephoneTextBoxX.Size = New System.Drawing.Size(139, 21)
        Me.TelephoneTextBoxX.TabIndex = 5
        Me.TelephoneTextBoxX.Tag = "telephone"
        'Nom_contactTextBoxX
        Me.Nom_contactTextBoxX.Border.Class = "TextBoxBorder"
        Me.Nom_contactTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Nom_contactTextBoxX.ButtonCustom.Tooltip = ""
        Me.Nom_contactTextBoxX.ButtonCustom2.Tooltip = ""
        Me.Nom_contactTextBoxX.Location = New System.Drawing.Point(87, 22)
        Me.Nom_contactTextBoxX.Name = "Nom_contactTextBoxX"
        Me.Nom_contactTextBoxX.PreventEnterBeep = True
        Me.Nom_contactTextBoxX.Size = New System.Drawing.Size(196, 21)
        Me.Nom_contactTextBoxX.TabIndex = 1
        Me.Nom_contactTextBoxX.Tag = "nom_contact"
        'GroupBox1
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.NIS_txt)
        Me.GroupBox1.Controls.Add(SoldeInitialeLabel)
        Me.GroupBox1.Controls.Add(Me.SoldeInitialeDoubleInput)
        Me.GroupBox1.Controls.Add(SoldeLabel)
        Me.GroupBox1.Controls.Add(Me.SoldeDoubleInput)
        Me.GroupBox1.Controls.Add(RIBLabel)
        Me.GroupBox1.Controls.Add(Me.RIBTextBoxX)
        Me.GroupBox1.Controls.Add(ComptBanLabel)
        Me.GroupBox1.Controls.Add(Me.ComptBanTextBoxX)
        Me.GroupBox1.Controls.Add(AiLabel)
        Me.GroupBox1.Controls.Add(Me.AiTextBoxX)
        Me.GroupBox1.Controls.Add(NifLabel)
        Me.GroupBox1.Controls.Add(Me.NifTextBoxX)
        Me.GroupBox1.Controls.Add(RcLabel)
        Me.GroupBox1.Controls.Add(Me.RcTextBoxX)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(445, 160)
        Me.GroupBox1.TabIndex = 39
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Informations fiscales"
        'NIS_txt
        Me.NIS_txt.Border.Class = "TextBoxBorder"
        Me.NIS_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NIS_txt.ButtonCustom.Tooltip = ""
        Me.NIS_txt.ButtonCustom2.Tooltip = ""
        Me.NIS_txt.Location = New System.Drawing.Point(287, 48)
        Me.NIS_txt.Name = "NIS_txt"
        Me.NIS_txt.PreventEnterBeep = True
        Me.NIS_txt.Size = New System.Drawing.Size(143, 21)
        Me.NIS_txt.TabIndex = 15
        Me.NIS_txt.Tag = "Nis"
        'SoldeInitialeDoubleInput
        Me.SoldeInitialeDoubleInput.AllowEmptyState = False
        Me.SoldeInitialeDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SoldeInitialeDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SoldeInitialeDoubleInput.ButtonCalculator.Tooltip = ""
        Me.SoldeInitialeDoubleInput.ButtonClear.Tooltip = ""
        Me.SoldeInitialeDoubleInput.ButtonCustom.Tooltip = ""
        Me.SoldeInitialeDoubleInput.ButtonCustom2.Tooltip = ""
        Me.SoldeInitialeDoubleInput.ButtonDropDown.Tooltip = ""
        Me.SoldeInitialeDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.SoldeInitialeDoubleInput.ButtonFreeText.Tooltip = ""
        Me.SoldeInitialeDoubleInput.Increment = 1.0R
        Me.SoldeInitialeDoubleInput.IsInputReadOnly = True
        Me.SoldeInitialeDoubleInput.Location = New System.Drawing.Point(302, 126)
        Me.SoldeInitialeDoubleInput.Name = "SoldeInitialeDoubleInput"
        Me.SoldeInitialeDoubleInput.Size = New System.Drawing.Size(128, 21)
        Me.SoldeInitialeDoubleInput.TabIndex = 13
        Me.SoldeInitialeDoubleInput.Tag = "SoldeInitiale"
        'SoldeDoubleInput
        Me.SoldeDoubleInput.AllowEmptyState = False
        Me.SoldeDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SoldeDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SoldeDoubleInput.ButtonCalculator.Tooltip = ""
        Me.SoldeDoubleInput.ButtonClear.Tooltip = ""
        Me.SoldeDoubleInput.ButtonCustom.Tooltip = ""
        Me.SoldeDoubleInput.ButtonCustom2.Tooltip = ""
        Me.SoldeDoubleInput.ButtonDropDown.Tooltip = ""
        Me.SoldeDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.SoldeDoubleInput.ButtonFreeText.Tooltip = ""
        Me.SoldeDoubleInput.Increment = 1.0R
        Me.SoldeDoubleInput.Location = New System.Drawing.Point(101, 126)
        Me.SoldeDoubleInput.Name = "SoldeDoubleInput"
        Me.SoldeDoubleInput.Size = New System.Drawing.Size(127, 21)
        Me.SoldeDoubleInput.TabIndex = 11
        Me.SoldeDoubleInput.Tag = "Solde"
        'RIBTextBoxX
        Me.RIBTextBoxX.Border.Class = "TextBoxBorder"
        Me.RIBTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RIBTextBoxX.ButtonCustom.Tooltip = ""
        Me.RIBTextBoxX.ButtonCustom2.Tooltip = ""
        Me.RIBTextBoxX.Location = New System.Drawing.Point(101, 100)
        Me.RIBTextBoxX.Name = "RIBTextBoxX"
        Me.RIBTextBoxX.PreventEnterBeep = True
        Me.RIBTextBoxX.Size = New System.Drawing.Size(329, 21)
        Me.RIBTextBoxX.TabIndex = 9
        Me.RIBTextBoxX.Tag = "RIB"
        'ComptBanTextBoxX
        Me.ComptBanTextBoxX.Border.Class = "TextBoxBorder"
        Me.ComptBanTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ComptBanTextBoxX.ButtonCustom.Tooltip = ""
        Me.ComptBanTextBoxX.ButtonCustom2.Tooltip = ""
        Me.ComptBanTextBoxX.Location = New System.Drawing.Point(101, 74)
        Me.ComptBanTextBoxX.Name = "ComptBanTextBoxX"
        Me.ComptBanTextBoxX.PreventEnterBeep = True
        Me.ComptBanTextBoxX.Size = New System.Drawing.Size(329, 21)
        Me.ComptBanTextBoxX.TabIndex = 7
        Me.ComptBanTextBoxX.Tag = "ComptBan"
        'AiTextBoxX
        Me.AiTextBoxX.Border.Class = "TextBoxBorder"
        Me.AiTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AiTextBoxX.ButtonCustom.Tooltip = ""
        Me.AiTextBoxX.ButtonCustom2.Tooltip = ""
        Me.AiTextBoxX.Location = New System.Drawing.Point(101, 48)
        Me.AiTextBoxX.Name = "AiTextBoxX"
        Me.AiTextBoxX.PreventEnterBeep = True
        Me.AiTextBoxX.Size = New System.Drawing.Size(143, 21)
        Me.AiTextBoxX.TabIndex = 5
        Me.AiTextBoxX.Tag = "ai"
        'NifTextBoxX
        Me.NifTextBoxX.Border.Class = "TextBoxBorder"
        Me.NifTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NifTextBoxX.ButtonCustom.Tooltip = ""
        Me.NifTextBoxX.ButtonCustom2.Tooltip = ""
        Me.NifTextBoxX.Location = New System.Drawing.Point(287, 22)
        Me.NifTextBoxX.Name = "NifTextBoxX"
        Me.NifTextBoxX.PreventEnterBeep = True
        Me.NifTextBoxX.Size = New System.Drawing.Size(143, 21)
        Me.NifTextBoxX.TabIndex = 3
        Me.NifTextBoxX.Tag = "nif"
        'RcTextBoxX
        Me.RcTextBoxX.Border.Class = "TextBoxBorder"
        Me.RcTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RcTextBoxX.ButtonCustom.Tooltip = ""
        Me.RcTextBoxX.ButtonCustom2.Tooltip = ""
        Me.RcTextBoxX.Location = New System.Drawing.Point(101, 22)
        Me.RcTextBoxX.Name = "RcTextBoxX"
        Me.RcTextBoxX.PreventEnterBeep = True
        Me.RcTextBoxX.Size = New System.Drawing.Size(143, 21)
        Me.RcTextBoxX.TabIndex = 1
        Me.RcTextBoxX.Tag = "rc"
        'TabControl1
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(7, 254)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(711, 282)
        Me.TabControl1.TabIndex = 40
        'TabPage1
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(703, 253)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Informations fiscales"
        Me.TabPage1.UseVisualStyleBackColor = True
        'TabPage2
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(703, 253)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Contacts"
        Me.TabPage2.UseVisualStyleBackColor = True
        'TabPage3
        Me.TabPage3.Controls.Add(Label2)
        Me.TabPage3.Controls.Add(Me.REcherRemise_txt)
        Me.TabPage3.Controls.Add(Me.STOCK_REMISE_Grid)
        Me.TabPage3.Controls.Add(Me.EDIT_SUBPROD_btn)
        Me.TabPage3.Controls.Add(Me.REMOVE_PROD_btn)
        Me.TabPage3.Controls.Add(Me.ADD_SUBPROD_btn)
        Me.TabPage3.Controls.Add(Me.RemiseGlobale_dbl)
        Me.TabPage3.Controls.Add(Label9)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(703, 253)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Remises"
        Me.TabPage3.UseVisualStyleBackColor = True
        'REcherRemise_txt
        Me.REcherRemise_txt.Border.Class = "TextBoxBorder"
        Me.REcherRemise_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.REcherRemise_txt.ButtonCustom.Tooltip = ""
        Me.REcherRemise_txt.ButtonCustom2.Tooltip = ""
        Me.REcherRemise_txt.Location = New System.Drawing.Point(434, 28)
        Me.REcherRemise_txt.Name = "REcherRemise_txt"
        Me.REcherRemise_txt.PreventEnterBeep = True
        Me.REcherRemise_txt.Size = New System.Drawing.Size(147, 21)
        Me.REcherRemise_txt.TabIndex = 78
        Me.REcherRemise_txt.Tag = ""
        'STOCK_REMISE_Grid
        Me.STOCK_REMISE_Grid.AllowUserToAddRows = False
        Me.STOCK_REMISE_Grid.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.STOCK_REMISE_Grid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.STOCK_REMISE_Grid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.STOCK_REMISE_Grid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.STOCK_REMISE_Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.STOCK_REMISE_Grid.DefaultCellStyle = DataGridViewCellStyle3
        Me.STOCK_REMISE_Grid.EnableHeadersVisualStyles = False
        Me.STOCK_REMISE_Grid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.STOCK_REMISE_Grid.Location = New System.Drawing.Point(19, 55)
        Me.STOCK_REMISE_Grid.MultiSelect = False
        Me.STOCK_REMISE_Grid.Name = "STOCK_REMISE_Grid"
        Me.STOCK_REMISE_Grid.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.STOCK_REMISE_Grid.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.STOCK_REMISE_Grid.RowHeadersWidth = 10
        Me.STOCK_REMISE_Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.STOCK_REMISE_Grid.Size = New System.Drawing.Size(562, 185)
        Me.STOCK_REMISE_Grid.TabIndex = 76
        'EDIT_SUBPROD_btn
        Me.EDIT_SUBPROD_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.EDIT_SUBPROD_btn.Image = CType(resources.GetObject("EDIT_SUBPROD_btn.Image"), System.Drawing.Image)
        Me.EDIT_SUBPROD_btn.Location = New System.Drawing.Point(587, 94)
        Me.EDIT_SUBPROD_btn.Name = "EDIT_SUBPROD_btn"
        Me.EDIT_SUBPROD_btn.Size = New System.Drawing.Size(43, 33)
        Me.EDIT_SUBPROD_btn.TabIndex = 73
        'REMOVE_PROD_btn
        Me.REMOVE_PROD_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.REMOVE_PROD_btn.Image = CType(resources.GetObject("REMOVE_PROD_btn.Image"), System.Drawing.Image)
        Me.REMOVE_PROD_btn.Location = New System.Drawing.Point(587, 133)
        Me.REMOVE_PROD_btn.Name = "REMOVE_PROD_btn"
        Me.REMOVE_PROD_btn.Size = New System.Drawing.Size(43, 33)
        Me.REMOVE_PROD_btn.TabIndex = 75
        'ADD_SUBPROD_btn
        Me.ADD_SUBPROD_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ADD_SUBPROD_btn.Image = CType(resources.GetObject("ADD_SUBPROD_btn.Image"), System.Drawing.Image)
        Me.ADD_SUBPROD_btn.Location = New System.Drawing.Point(587, 55)
        Me.ADD_SUBPROD_btn.Name = "ADD_SUBPROD_btn"
        Me.ADD_SUBPROD_btn.Size = New System.Drawing.Size(43, 33)
        Me.ADD_SUBPROD_btn.TabIndex = 74
        'RemiseGlobale_dbl
        Me.RemiseGlobale_dbl.AllowEmptyState = False
        Me.RemiseGlobale_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RemiseGlobale_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemiseGlobale_dbl.ButtonCalculator.Tooltip = ""
        Me.RemiseGlobale_dbl.ButtonClear.Tooltip = ""
        Me.RemiseGlobale_dbl.ButtonCustom.Tooltip = ""
        Me.RemiseGlobale_dbl.ButtonCustom2.Tooltip = ""
        Me.RemiseGlobale_dbl.ButtonDropDown.Tooltip = ""
        Me.RemiseGlobale_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RemiseGlobale_dbl.ButtonFreeText.Tooltip = ""
        Me.RemiseGlobale_dbl.DisplayFormat = "N2"
        Me.RemiseGlobale_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemiseGlobale_dbl.Increment = 1.0R
        Me.RemiseGlobale_dbl.Location = New System.Drawing.Point(102, 15)
        Me.RemiseGlobale_dbl.MaxValue = 100.0R
        Me.RemiseGlobale_dbl.MinValue = 0R
        Me.RemiseGlobale_dbl.Name = "RemiseGlobale_dbl"
        Me.RemiseGlobale_dbl.Size = New System.Drawing.Size(128, 20)
        Me.RemiseGlobale_dbl.TabIndex = 54
        Me.RemiseGlobale_dbl.Tag = "remise_globale"
        'ClientForm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(750, 546)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Sortir_btn)
        Me.Controls.Add(Me.Enregistrer_btn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ClientForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Formulaire client"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SoldeInitialeDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoldeDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.STOCK_REMISE_Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RemiseGlobale_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Sortir_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Enregistrer_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents VilleTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Code_postalTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PaysTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents AdresseTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents NomTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents CodeComptaTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents CodeAnalytiqueTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TypeTiersTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents IdTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ObservationTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents EmailTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Site_webTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents FaxTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TelephoneTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents MobileTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Nom_contactTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents AdresseLivraisonTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SoldeInitialeDoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents SoldeDoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents RIBTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ComptBanTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents AiTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents NifTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents RcTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents NIS_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents RemiseGlobale_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents STOCK_REMISE_Grid As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents EDIT_SUBPROD_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents REMOVE_PROD_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ADD_SUBPROD_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents REcherRemise_txt As DevComponents.DotNetBar.Controls.TextBoxX
End Class
