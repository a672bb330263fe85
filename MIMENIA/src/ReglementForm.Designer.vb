<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReglementForm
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
        Dim Date_RLabel As System.Windows.Forms.Label
        Dim CompteLabel As System.Windows.Forms.Label
        Dim LibelleLabel As System.Windows.Forms.Label
        Dim PieceLabel As System.Windows.Forms.Label
        Dim NomLabel As System.Windows.Forms.Label
        Dim ModeLabel As System.Windows.Forms.Label
        Dim RefLabel As System.Windows.Forms.Label
        Dim RemarqueLabel As System.Windows.Forms.Label
        Dim Type_depenceLabel As System.Windows.Forms.Label
        Dim DebitLabel As System.Windows.Forms.Label
        Dim CreditLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReglementForm))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CompteVers_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SelectCompteVers_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.CompteComboBoxEx = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SelectCompte_txt = New DevExpress.XtraEditors.SimpleButton()
        Me.TypeDepence_ID_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Type_Depence_Libelle_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SelectTypeDepence_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.DoubleInput1 = New DevComponents.Editors.DoubleInput()
        Me.LibelleTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Date_RDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DebitDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SelectModePaiement_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Clear_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.SelectUnite_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.SelectFournisseur_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.SelectClient_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Type_Tiers_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ModeComboBoxEx = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Code_Tiers_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.NomTiers_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.RemarqueTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.RefTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PieceTextBox = New System.Windows.Forms.TextBox()
        Me.Sortir_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Enregistrer_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.CreditDoubleInput = New DevComponents.Editors.DoubleInput()
        Date_RLabel = New System.Windows.Forms.Label()
        CompteLabel = New System.Windows.Forms.Label()
        LibelleLabel = New System.Windows.Forms.Label()
        PieceLabel = New System.Windows.Forms.Label()
        NomLabel = New System.Windows.Forms.Label()
        ModeLabel = New System.Windows.Forms.Label()
        RefLabel = New System.Windows.Forms.Label()
        RemarqueLabel = New System.Windows.Forms.Label()
        Type_depenceLabel = New System.Windows.Forms.Label()
        DebitLabel = New System.Windows.Forms.Label()
        CreditLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DoubleInput1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DebitDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.CreditDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Date_RLabel
        '
        Date_RLabel.AutoSize = True
        Date_RLabel.Location = New System.Drawing.Point(57, 178)
        Date_RLabel.Name = "Date_RLabel"
        Date_RLabel.Size = New System.Drawing.Size(37, 13)
        Date_RLabel.TabIndex = 2
        Date_RLabel.Text = "Date :"
        '
        'CompteLabel
        '
        CompteLabel.AutoSize = True
        CompteLabel.Location = New System.Drawing.Point(47, 27)
        CompteLabel.Name = "CompteLabel"
        CompteLabel.Size = New System.Drawing.Size(48, 13)
        CompteLabel.TabIndex = 0
        CompteLabel.Text = "Compte:"
        '
        'LibelleLabel
        '
        LibelleLabel.AutoSize = True
        LibelleLabel.Location = New System.Drawing.Point(53, 86)
        LibelleLabel.Name = "LibelleLabel"
        LibelleLabel.Size = New System.Drawing.Size(40, 13)
        LibelleLabel.TabIndex = 4
        LibelleLabel.Text = "Libelle:"
        '
        'PieceLabel
        '
        PieceLabel.AutoSize = True
        PieceLabel.Location = New System.Drawing.Point(57, 28)
        PieceLabel.Name = "PieceLabel"
        PieceLabel.Size = New System.Drawing.Size(36, 13)
        PieceLabel.TabIndex = 4
        PieceLabel.Text = "Piece:"
        '
        'NomLabel
        '
        NomLabel.AutoSize = True
        NomLabel.Location = New System.Drawing.Point(61, 54)
        NomLabel.Name = "NomLabel"
        NomLabel.Size = New System.Drawing.Size(34, 13)
        NomLabel.TabIndex = 6
        NomLabel.Text = "Tiers:"
        '
        'ModeLabel
        '
        ModeLabel.AutoSize = True
        ModeLabel.Location = New System.Drawing.Point(55, 107)
        ModeLabel.Name = "ModeLabel"
        ModeLabel.Size = New System.Drawing.Size(37, 13)
        ModeLabel.TabIndex = 9
        ModeLabel.Text = "Mode:"
        '
        'RefLabel
        '
        RefLabel.AutoSize = True
        RefLabel.Location = New System.Drawing.Point(230, 107)
        RefLabel.Name = "RefLabel"
        RefLabel.Size = New System.Drawing.Size(28, 13)
        RefLabel.TabIndex = 11
        RefLabel.Text = "Ref:"
        '
        'RemarqueLabel
        '
        RemarqueLabel.AutoSize = True
        RemarqueLabel.Location = New System.Drawing.Point(35, 133)
        RemarqueLabel.Name = "RemarqueLabel"
        RemarqueLabel.Size = New System.Drawing.Size(60, 13)
        RemarqueLabel.TabIndex = 13
        RemarqueLabel.Text = "Remarque:"
        '
        'Type_depenceLabel
        '
        Type_depenceLabel.AutoSize = True
        Type_depenceLabel.Location = New System.Drawing.Point(14, 115)
        Type_depenceLabel.Name = "Type_depenceLabel"
        Type_depenceLabel.Size = New System.Drawing.Size(79, 13)
        Type_depenceLabel.TabIndex = 6
        Type_depenceLabel.Text = "Type dépence:"
        '
        'DebitLabel
        '
        DebitLabel.AutoSize = True
        DebitLabel.Location = New System.Drawing.Point(44, 147)
        DebitLabel.Name = "DebitLabel"
        DebitLabel.Size = New System.Drawing.Size(51, 13)
        DebitLabel.TabIndex = 8
        DebitLabel.Text = "Montant:"
        '
        'CreditLabel
        '
        CreditLabel.AutoSize = True
        CreditLabel.Location = New System.Drawing.Point(551, 144)
        CreditLabel.Name = "CreditLabel"
        CreditLabel.Size = New System.Drawing.Size(40, 13)
        CreditLabel.TabIndex = 10
        CreditLabel.Text = "Credit:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(31, 81)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(62, 13)
        Label2.TabIndex = 6
        Label2.Text = "Code Tiers:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(205, 81)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(61, 13)
        Label3.TabIndex = 6
        Label3.Text = "Type Tiers:"
        Label3.Visible = False
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(62, 54)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(32, 13)
        Label4.TabIndex = 47
        Label4.Text = "Vers:"
        Label4.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CompteVers_txt)
        Me.GroupBox1.Controls.Add(Me.SelectCompteVers_btn)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(Me.CompteComboBoxEx)
        Me.GroupBox1.Controls.Add(Me.SelectCompte_txt)
        Me.GroupBox1.Controls.Add(Me.TypeDepence_ID_txt)
        Me.GroupBox1.Controls.Add(Me.Type_Depence_Libelle_txt)
        Me.GroupBox1.Controls.Add(Me.SelectTypeDepence_btn)
        Me.GroupBox1.Controls.Add(DebitLabel)
        Me.GroupBox1.Controls.Add(Me.DoubleInput1)
        Me.GroupBox1.Controls.Add(Type_depenceLabel)
        Me.GroupBox1.Controls.Add(LibelleLabel)
        Me.GroupBox1.Controls.Add(Me.LibelleTextBoxX)
        Me.GroupBox1.Controls.Add(CompteLabel)
        Me.GroupBox1.Controls.Add(Me.Date_RDateTimePicker)
        Me.GroupBox1.Controls.Add(Date_RLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(488, 212)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Comptes"
        '
        'CompteVers_txt
        '
        '
        '
        '
        Me.CompteVers_txt.Border.Class = "TextBoxBorder"
        Me.CompteVers_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CompteVers_txt.ButtonCustom.Tooltip = ""
        Me.CompteVers_txt.ButtonCustom2.Tooltip = ""
        Me.CompteVers_txt.Location = New System.Drawing.Point(97, 50)
        Me.CompteVers_txt.Name = "CompteVers_txt"
        Me.CompteVers_txt.PreventEnterBeep = True
        Me.CompteVers_txt.ReadOnly = True
        Me.CompteVers_txt.Size = New System.Drawing.Size(213, 21)
        Me.CompteVers_txt.TabIndex = 49
        Me.CompteVers_txt.Visible = False
        '
        'SelectCompteVers_btn
        '
        Me.SelectCompteVers_btn.Image = CType(resources.GetObject("SelectCompteVers_btn.Image"), System.Drawing.Image)
        Me.SelectCompteVers_btn.Location = New System.Drawing.Point(317, 51)
        Me.SelectCompteVers_btn.Name = "SelectCompteVers_btn"
        Me.SelectCompteVers_btn.Size = New System.Drawing.Size(26, 19)
        Me.SelectCompteVers_btn.TabIndex = 48
        Me.SelectCompteVers_btn.Visible = False
        '
        'CompteComboBoxEx
        '
        '
        '
        '
        Me.CompteComboBoxEx.Border.Class = "TextBoxBorder"
        Me.CompteComboBoxEx.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CompteComboBoxEx.ButtonCustom.Tooltip = ""
        Me.CompteComboBoxEx.ButtonCustom2.Tooltip = ""
        Me.CompteComboBoxEx.Location = New System.Drawing.Point(97, 23)
        Me.CompteComboBoxEx.Name = "CompteComboBoxEx"
        Me.CompteComboBoxEx.PreventEnterBeep = True
        Me.CompteComboBoxEx.ReadOnly = True
        Me.CompteComboBoxEx.Size = New System.Drawing.Size(213, 21)
        Me.CompteComboBoxEx.TabIndex = 46
        '
        'SelectCompte_txt
        '
        Me.SelectCompte_txt.Image = CType(resources.GetObject("SelectCompte_txt.Image"), System.Drawing.Image)
        Me.SelectCompte_txt.Location = New System.Drawing.Point(317, 24)
        Me.SelectCompte_txt.Name = "SelectCompte_txt"
        Me.SelectCompte_txt.Size = New System.Drawing.Size(26, 19)
        Me.SelectCompte_txt.TabIndex = 45
        '
        'TypeDepence_ID_txt
        '
        '
        '
        '
        Me.TypeDepence_ID_txt.Border.Class = "TextBoxBorder"
        Me.TypeDepence_ID_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TypeDepence_ID_txt.ButtonCustom.Tooltip = ""
        Me.TypeDepence_ID_txt.ButtonCustom2.Tooltip = ""
        Me.TypeDepence_ID_txt.Location = New System.Drawing.Point(317, 111)
        Me.TypeDepence_ID_txt.Name = "TypeDepence_ID_txt"
        Me.TypeDepence_ID_txt.PreventEnterBeep = True
        Me.TypeDepence_ID_txt.ReadOnly = True
        Me.TypeDepence_ID_txt.Size = New System.Drawing.Size(49, 21)
        Me.TypeDepence_ID_txt.TabIndex = 44
        '
        'Type_Depence_Libelle_txt
        '
        '
        '
        '
        Me.Type_Depence_Libelle_txt.Border.Class = "TextBoxBorder"
        Me.Type_Depence_Libelle_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Type_Depence_Libelle_txt.ButtonCustom.Tooltip = ""
        Me.Type_Depence_Libelle_txt.ButtonCustom2.Tooltip = ""
        Me.Type_Depence_Libelle_txt.Location = New System.Drawing.Point(99, 111)
        Me.Type_Depence_Libelle_txt.Name = "Type_Depence_Libelle_txt"
        Me.Type_Depence_Libelle_txt.PreventEnterBeep = True
        Me.Type_Depence_Libelle_txt.ReadOnly = True
        Me.Type_Depence_Libelle_txt.Size = New System.Drawing.Size(213, 21)
        Me.Type_Depence_Libelle_txt.TabIndex = 43
        '
        'SelectTypeDepence_btn
        '
        Me.SelectTypeDepence_btn.Image = CType(resources.GetObject("SelectTypeDepence_btn.Image"), System.Drawing.Image)
        Me.SelectTypeDepence_btn.Location = New System.Drawing.Point(372, 112)
        Me.SelectTypeDepence_btn.Name = "SelectTypeDepence_btn"
        Me.SelectTypeDepence_btn.Size = New System.Drawing.Size(26, 19)
        Me.SelectTypeDepence_btn.TabIndex = 42
        '
        'DoubleInput1
        '
        Me.DoubleInput1.AllowEmptyState = False
        '
        '
        '
        Me.DoubleInput1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DoubleInput1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.DoubleInput1.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.DoubleInput1.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.DoubleInput1.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.DoubleInput1.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.DoubleInput1.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.DoubleInput1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.DoubleInput1.ButtonFreeText.Tooltip = ""
        Me.DoubleInput1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoubleInput1.ForeColor = System.Drawing.Color.Red
        Me.DoubleInput1.Increment = 1.0R
        Me.DoubleInput1.Location = New System.Drawing.Point(97, 138)
        Me.DoubleInput1.Name = "DoubleInput1"
        Me.DoubleInput1.Size = New System.Drawing.Size(240, 29)
        Me.DoubleInput1.TabIndex = 9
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
        Me.LibelleTextBoxX.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LibelleTextBoxX.Location = New System.Drawing.Point(97, 81)
        Me.LibelleTextBoxX.Name = "LibelleTextBoxX"
        Me.LibelleTextBoxX.PreventEnterBeep = True
        Me.LibelleTextBoxX.Size = New System.Drawing.Size(380, 24)
        Me.LibelleTextBoxX.TabIndex = 5
        '
        'Date_RDateTimePicker
        '
        Me.Date_RDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Date_RDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Date_RDateTimePicker.Location = New System.Drawing.Point(99, 173)
        Me.Date_RDateTimePicker.Name = "Date_RDateTimePicker"
        Me.Date_RDateTimePicker.Size = New System.Drawing.Size(128, 29)
        Me.Date_RDateTimePicker.TabIndex = 3
        '
        'DebitDoubleInput
        '
        Me.DebitDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.DebitDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DebitDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.DebitDoubleInput.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.DebitDoubleInput.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.DebitDoubleInput.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.DebitDoubleInput.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.DebitDoubleInput.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.DebitDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.DebitDoubleInput.ButtonFreeText.Tooltip = ""
        Me.DebitDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DebitDoubleInput.ForeColor = System.Drawing.Color.Red
        Me.DebitDoubleInput.Increment = 1.0R
        Me.DebitDoubleInput.Location = New System.Drawing.Point(572, 170)
        Me.DebitDoubleInput.Name = "DebitDoubleInput"
        Me.DebitDoubleInput.Size = New System.Drawing.Size(161, 29)
        Me.DebitDoubleInput.TabIndex = 9
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SelectModePaiement_btn)
        Me.GroupBox2.Controls.Add(Me.Clear_btn)
        Me.GroupBox2.Controls.Add(Me.SelectUnite_btn)
        Me.GroupBox2.Controls.Add(Me.SelectFournisseur_btn)
        Me.GroupBox2.Controls.Add(Me.SelectClient_btn)
        Me.GroupBox2.Controls.Add(Me.Type_Tiers_txt)
        Me.GroupBox2.Controls.Add(Me.ModeComboBoxEx)
        Me.GroupBox2.Controls.Add(Me.Code_Tiers_txt)
        Me.GroupBox2.Controls.Add(Me.NomTiers_txt)
        Me.GroupBox2.Controls.Add(RemarqueLabel)
        Me.GroupBox2.Controls.Add(Me.RemarqueTextBoxX)
        Me.GroupBox2.Controls.Add(RefLabel)
        Me.GroupBox2.Controls.Add(Me.RefTextBoxX)
        Me.GroupBox2.Controls.Add(ModeLabel)
        Me.GroupBox2.Controls.Add(Label3)
        Me.GroupBox2.Controls.Add(Label2)
        Me.GroupBox2.Controls.Add(NomLabel)
        Me.GroupBox2.Controls.Add(PieceLabel)
        Me.GroupBox2.Controls.Add(Me.PieceTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 230)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(486, 184)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Informations"
        '
        'SelectModePaiement_btn
        '
        Me.SelectModePaiement_btn.Image = CType(resources.GetObject("SelectModePaiement_btn.Image"), System.Drawing.Image)
        Me.SelectModePaiement_btn.Location = New System.Drawing.Point(204, 104)
        Me.SelectModePaiement_btn.Name = "SelectModePaiement_btn"
        Me.SelectModePaiement_btn.Size = New System.Drawing.Size(26, 19)
        Me.SelectModePaiement_btn.TabIndex = 41
        '
        'Clear_btn
        '
        Me.Clear_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Clear_btn.Image = CType(resources.GetObject("Clear_btn.Image"), System.Drawing.Image)
        Me.Clear_btn.Location = New System.Drawing.Point(436, 51)
        Me.Clear_btn.Name = "Clear_btn"
        Me.Clear_btn.Size = New System.Drawing.Size(25, 21)
        Me.Clear_btn.TabIndex = 40
        '
        'SelectUnite_btn
        '
        Me.SelectUnite_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectUnite_btn.Location = New System.Drawing.Point(405, 51)
        Me.SelectUnite_btn.Name = "SelectUnite_btn"
        Me.SelectUnite_btn.Size = New System.Drawing.Size(25, 21)
        Me.SelectUnite_btn.TabIndex = 40
        Me.SelectUnite_btn.Text = "UN"
        '
        'SelectFournisseur_btn
        '
        Me.SelectFournisseur_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectFournisseur_btn.Location = New System.Drawing.Point(374, 51)
        Me.SelectFournisseur_btn.Name = "SelectFournisseur_btn"
        Me.SelectFournisseur_btn.Size = New System.Drawing.Size(25, 21)
        Me.SelectFournisseur_btn.TabIndex = 40
        Me.SelectFournisseur_btn.Text = "FR"
        '
        'SelectClient_btn
        '
        Me.SelectClient_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectClient_btn.Location = New System.Drawing.Point(343, 51)
        Me.SelectClient_btn.Name = "SelectClient_btn"
        Me.SelectClient_btn.Size = New System.Drawing.Size(25, 21)
        Me.SelectClient_btn.TabIndex = 40
        Me.SelectClient_btn.Text = "CL"
        '
        'Type_Tiers_txt
        '
        '
        '
        '
        Me.Type_Tiers_txt.Border.Class = "TextBoxBorder"
        Me.Type_Tiers_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Type_Tiers_txt.ButtonCustom.Tooltip = ""
        Me.Type_Tiers_txt.ButtonCustom2.Tooltip = ""
        Me.Type_Tiers_txt.Location = New System.Drawing.Point(263, 77)
        Me.Type_Tiers_txt.Name = "Type_Tiers_txt"
        Me.Type_Tiers_txt.PreventEnterBeep = True
        Me.Type_Tiers_txt.ReadOnly = True
        Me.Type_Tiers_txt.Size = New System.Drawing.Size(181, 21)
        Me.Type_Tiers_txt.TabIndex = 15
        Me.Type_Tiers_txt.Visible = False
        '
        'ModeComboBoxEx
        '
        '
        '
        '
        Me.ModeComboBoxEx.Border.Class = "TextBoxBorder"
        Me.ModeComboBoxEx.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ModeComboBoxEx.ButtonCustom.Tooltip = ""
        Me.ModeComboBoxEx.ButtonCustom2.Tooltip = ""
        Me.ModeComboBoxEx.Location = New System.Drawing.Point(97, 103)
        Me.ModeComboBoxEx.Name = "ModeComboBoxEx"
        Me.ModeComboBoxEx.PreventEnterBeep = True
        Me.ModeComboBoxEx.ReadOnly = True
        Me.ModeComboBoxEx.Size = New System.Drawing.Size(103, 21)
        Me.ModeComboBoxEx.TabIndex = 15
        '
        'Code_Tiers_txt
        '
        '
        '
        '
        Me.Code_Tiers_txt.Border.Class = "TextBoxBorder"
        Me.Code_Tiers_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Code_Tiers_txt.ButtonCustom.Tooltip = ""
        Me.Code_Tiers_txt.ButtonCustom2.Tooltip = ""
        Me.Code_Tiers_txt.Location = New System.Drawing.Point(97, 77)
        Me.Code_Tiers_txt.Name = "Code_Tiers_txt"
        Me.Code_Tiers_txt.PreventEnterBeep = True
        Me.Code_Tiers_txt.ReadOnly = True
        Me.Code_Tiers_txt.Size = New System.Drawing.Size(103, 21)
        Me.Code_Tiers_txt.TabIndex = 15
        '
        'NomTiers_txt
        '
        '
        '
        '
        Me.NomTiers_txt.Border.Class = "TextBoxBorder"
        Me.NomTiers_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NomTiers_txt.ButtonCustom.Tooltip = ""
        Me.NomTiers_txt.ButtonCustom2.Tooltip = ""
        Me.NomTiers_txt.Location = New System.Drawing.Point(99, 51)
        Me.NomTiers_txt.Name = "NomTiers_txt"
        Me.NomTiers_txt.PreventEnterBeep = True
        Me.NomTiers_txt.ReadOnly = True
        Me.NomTiers_txt.Size = New System.Drawing.Size(238, 21)
        Me.NomTiers_txt.TabIndex = 15
        '
        'RemarqueTextBoxX
        '
        '
        '
        '
        Me.RemarqueTextBoxX.Border.Class = "TextBoxBorder"
        Me.RemarqueTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemarqueTextBoxX.ButtonCustom.Tooltip = ""
        Me.RemarqueTextBoxX.ButtonCustom2.Tooltip = ""
        Me.RemarqueTextBoxX.Location = New System.Drawing.Point(99, 130)
        Me.RemarqueTextBoxX.Multiline = True
        Me.RemarqueTextBoxX.Name = "RemarqueTextBoxX"
        Me.RemarqueTextBoxX.PreventEnterBeep = True
        Me.RemarqueTextBoxX.Size = New System.Drawing.Size(345, 41)
        Me.RemarqueTextBoxX.TabIndex = 14
        '
        'RefTextBoxX
        '
        '
        '
        '
        Me.RefTextBoxX.Border.Class = "TextBoxBorder"
        Me.RefTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RefTextBoxX.ButtonCustom.Tooltip = ""
        Me.RefTextBoxX.ButtonCustom2.Tooltip = ""
        Me.RefTextBoxX.Location = New System.Drawing.Point(263, 103)
        Me.RefTextBoxX.Name = "RefTextBoxX"
        Me.RefTextBoxX.PreventEnterBeep = True
        Me.RefTextBoxX.Size = New System.Drawing.Size(181, 21)
        Me.RefTextBoxX.TabIndex = 12
        '
        'PieceTextBox
        '
        Me.PieceTextBox.Location = New System.Drawing.Point(99, 25)
        Me.PieceTextBox.Name = "PieceTextBox"
        Me.PieceTextBox.ReadOnly = True
        Me.PieceTextBox.Size = New System.Drawing.Size(100, 21)
        Me.PieceTextBox.TabIndex = 5
        '
        'Sortir_btn
        '
        Me.Sortir_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Sortir_btn.Image = CType(resources.GetObject("Sortir_btn.Image"), System.Drawing.Image)
        Me.Sortir_btn.Location = New System.Drawing.Point(296, 420)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(99, 26)
        Me.Sortir_btn.TabIndex = 51
        Me.Sortir_btn.Text = "Fermer"
        '
        'Enregistrer_btn
        '
        Me.Enregistrer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Enregistrer_btn.Image = CType(resources.GetObject("Enregistrer_btn.Image"), System.Drawing.Image)
        Me.Enregistrer_btn.Location = New System.Drawing.Point(401, 420)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(99, 26)
        Me.Enregistrer_btn.TabIndex = 50
        Me.Enregistrer_btn.Text = "Enregistrer"
        '
        'CreditDoubleInput
        '
        '
        '
        '
        Me.CreditDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.CreditDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.CreditDoubleInput.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.CreditDoubleInput.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.CreditDoubleInput.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.CreditDoubleInput.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.CreditDoubleInput.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.CreditDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.CreditDoubleInput.ButtonFreeText.Tooltip = ""
        Me.CreditDoubleInput.Increment = 1.0R
        Me.CreditDoubleInput.Location = New System.Drawing.Point(594, 144)
        Me.CreditDoubleInput.Name = "CreditDoubleInput"
        Me.CreditDoubleInput.ShowUpDown = True
        Me.CreditDoubleInput.Size = New System.Drawing.Size(80, 21)
        Me.CreditDoubleInput.TabIndex = 11
        '
        'ReglementForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(510, 463)
        Me.Controls.Add(CreditLabel)
        Me.Controls.Add(Me.Sortir_btn)
        Me.Controls.Add(Me.DebitDoubleInput)
        Me.Controls.Add(Me.CreditDoubleInput)
        Me.Controls.Add(Me.Enregistrer_btn)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ReglementForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Formulaire Règlement"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DoubleInput1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DebitDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.CreditDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Date_RDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents LibelleTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PieceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RemarqueTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents RefTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DebitDoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents Sortir_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Enregistrer_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DoubleInput1 As DevComponents.Editors.DoubleInput
    Friend WithEvents CreditDoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents Code_Tiers_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents NomTiers_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Clear_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SelectClient_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SelectUnite_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SelectFournisseur_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Type_Tiers_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SelectModePaiement_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ModeComboBoxEx As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TypeDepence_ID_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Type_Depence_Libelle_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SelectTypeDepence_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CompteComboBoxEx As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SelectCompte_txt As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CompteVers_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SelectCompteVers_btn As DevExpress.XtraEditors.SimpleButton
End Class
