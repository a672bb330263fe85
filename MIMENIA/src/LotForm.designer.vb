<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LotForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Codelbl As System.Windows.Forms.Label
        Dim LibelleLabel As System.Windows.Forms.Label
        Dim PIsActifLabel As System.Windows.Forms.Label
        Dim IDLabel As System.Windows.Forms.Label
        Dim FamilleLabel As System.Windows.Forms.Label
        Dim Qt_LotLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LotForm))
        Me.CODELOT_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LibelleTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.IDTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PROD_LIBELLE_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PIsActifCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DateAlerte_dt = New System.Windows.Forms.DateTimePicker()
        Me.DatePeremp_dt = New System.Windows.Forms.DateTimePicker()
        Me.DateConditionnement_dt = New System.Windows.Forms.DateTimePicker()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DateCongelation_dt = New System.Windows.Forms.DateTimePicker()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DateProduction_dt = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PRODID_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Qt_LotDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.clean_btn = New DevComponents.DotNetBar.ButtonX()
        Me.AddPRod_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Sortir_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Enregistrer_btn = New DevComponents.DotNetBar.ButtonX()
        Me.fournisseur_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.adresse_fournisseur_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.pays_fournisseur_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.pays_fournisseur_ar_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.adresse_fournisseur_ar_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.fournisseur_ar_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Codelbl = New System.Windows.Forms.Label()
        LibelleLabel = New System.Windows.Forms.Label()
        PIsActifLabel = New System.Windows.Forms.Label()
        IDLabel = New System.Windows.Forms.Label()
        FamilleLabel = New System.Windows.Forms.Label()
        Qt_LotLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Dim Label3 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label4 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label5 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label6 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label7 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label8 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Qt_LotDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Codelbl
        '
        Codelbl.AutoSize = True
        Codelbl.Location = New System.Drawing.Point(61, 78)
        Codelbl.Name = "Codelbl"
        Codelbl.Size = New System.Drawing.Size(36, 13)
        Codelbl.TabIndex = 3
        Codelbl.Text = "Code:"
        '
        'LibelleLabel
        '
        LibelleLabel.AutoSize = True
        LibelleLabel.Location = New System.Drawing.Point(30, 51)
        LibelleLabel.Name = "LibelleLabel"
        LibelleLabel.Size = New System.Drawing.Size(67, 13)
        LibelleLabel.TabIndex = 7
        LibelleLabel.Text = "Désignation:"
        '
        'PIsActifLabel
        '
        PIsActifLabel.AutoSize = True
        PIsActifLabel.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PIsActifLabel.Location = New System.Drawing.Point(257, 77)
        PIsActifLabel.Name = "PIsActifLabel"
        PIsActifLabel.Size = New System.Drawing.Size(45, 15)
        PIsActifLabel.TabIndex = 58
        PIsActifLabel.Text = "Bloqué"
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(17, 485)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(22, 13)
        IDLabel.TabIndex = 1
        IDLabel.Text = "ID:"
        IDLabel.Visible = False
        '
        'FamilleLabel
        '
        FamilleLabel.AutoSize = True
        FamilleLabel.Location = New System.Drawing.Point(52, 24)
        FamilleLabel.Name = "FamilleLabel"
        FamilleLabel.Size = New System.Drawing.Size(45, 13)
        FamilleLabel.TabIndex = 5
        FamilleLabel.Text = "Produit:"
        '
        'Qt_LotLabel
        '
        Qt_LotLabel.AutoSize = True
        Qt_LotLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Qt_LotLabel.Location = New System.Drawing.Point(52, 105)
        Qt_LotLabel.Name = "Qt_LotLabel"
        Qt_LotLabel.Size = New System.Drawing.Size(45, 13)
        Qt_LotLabel.TabIndex = 39
        Qt_LotLabel.Text = "Qte Lot:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(281, 174)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(89, 13)
        Label1.TabIndex = 61
        Label1.Text = "Date de péremp.:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(300, 200)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(70, 13)
        Label2.TabIndex = 61
        Label2.Text = "Date d'alerte:"
        '
        'CODELOT_txt
        '
        '
        '
        '
        Me.CODELOT_txt.Border.Class = "TextBoxBorder"
        Me.CODELOT_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CODELOT_txt.ButtonCustom.Tooltip = ""
        Me.CODELOT_txt.ButtonCustom2.Tooltip = ""
        Me.CODELOT_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CODELOT_txt.Location = New System.Drawing.Point(101, 74)
        Me.CODELOT_txt.Name = "CODELOT_txt"
        Me.CODELOT_txt.PreventEnterBeep = True
        Me.CODELOT_txt.Size = New System.Drawing.Size(113, 21)
        Me.CODELOT_txt.TabIndex = 4
        Me.CODELOT_txt.Tag = "CODELOT"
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
        Me.LibelleTextBoxX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LibelleTextBoxX.Location = New System.Drawing.Point(101, 47)
        Me.LibelleTextBoxX.Name = "LibelleTextBoxX"
        Me.LibelleTextBoxX.PreventEnterBeep = True
        Me.LibelleTextBoxX.Size = New System.Drawing.Size(311, 21)
        Me.LibelleTextBoxX.TabIndex = 8
        Me.LibelleTextBoxX.Tag = "Libelle"
        '
        'IDTextBoxX
        '
        '
        '
        '
        Me.IDTextBoxX.Border.Class = "TextBoxBorder"
        Me.IDTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IDTextBoxX.ButtonCustom.Tooltip = ""
        Me.IDTextBoxX.ButtonCustom2.Tooltip = ""
        Me.IDTextBoxX.Location = New System.Drawing.Point(45, 481)
        Me.IDTextBoxX.Name = "IDTextBoxX"
        Me.IDTextBoxX.PreventEnterBeep = True
        Me.IDTextBoxX.Size = New System.Drawing.Size(100, 21)
        Me.IDTextBoxX.TabIndex = 2
        Me.IDTextBoxX.Tag = "ID"
        Me.IDTextBoxX.Visible = False
        '
        'PROD_LIBELLE_txt
        '
        '
        '
        '
        Me.PROD_LIBELLE_txt.Border.Class = "TextBoxBorder"
        Me.PROD_LIBELLE_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PROD_LIBELLE_txt.ButtonCustom.Tooltip = ""
        Me.PROD_LIBELLE_txt.ButtonCustom2.Tooltip = ""
        Me.PROD_LIBELLE_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_LIBELLE_txt.Location = New System.Drawing.Point(101, 20)
        Me.PROD_LIBELLE_txt.Name = "PROD_LIBELLE_txt"
        Me.PROD_LIBELLE_txt.PreventEnterBeep = True
        Me.PROD_LIBELLE_txt.ReadOnly = True
        Me.PROD_LIBELLE_txt.Size = New System.Drawing.Size(218, 21)
        Me.PROD_LIBELLE_txt.TabIndex = 6
        Me.PROD_LIBELLE_txt.Tag = ""
        '
        'PIsActifCheckBox
        '
        Me.PIsActifCheckBox.AutoSize = True
        Me.PIsActifCheckBox.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PIsActifCheckBox.ForeColor = System.Drawing.Color.Red
        Me.PIsActifCheckBox.Location = New System.Drawing.Point(239, 79)
        Me.PIsActifCheckBox.Name = "PIsActifCheckBox"
        Me.PIsActifCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.PIsActifCheckBox.TabIndex = 59
        Me.PIsActifCheckBox.Tag = "BLOQUE"
        Me.PIsActifCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Label6)
        Me.GroupBox2.Controls.Add(Me.pays_fournisseur_ar_txt)
        Me.GroupBox2.Controls.Add(Label7)
        Me.GroupBox2.Controls.Add(Me.adresse_fournisseur_ar_txt)
        Me.GroupBox2.Controls.Add(Label8)
        Me.GroupBox2.Controls.Add(Me.fournisseur_ar_txt)
        Me.GroupBox2.Controls.Add(Label5)
        Me.GroupBox2.Controls.Add(Me.pays_fournisseur_txt)
        Me.GroupBox2.Controls.Add(Label4)
        Me.GroupBox2.Controls.Add(Me.adresse_fournisseur_txt)
        Me.GroupBox2.Controls.Add(Label3)
        Me.GroupBox2.Controls.Add(Me.fournisseur_txt)
        Me.GroupBox2.Controls.Add(Me.DateAlerte_dt)
        Me.GroupBox2.Controls.Add(Me.DatePeremp_dt)
        Me.GroupBox2.Controls.Add(Me.DateConditionnement_dt)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.DateCongelation_dt)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.DateProduction_dt)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Label2)
        Me.GroupBox2.Controls.Add(Label1)
        Me.GroupBox2.Controls.Add(Me.PRODID_txt)
        Me.GroupBox2.Controls.Add(Me.Qt_LotDoubleInput)
        Me.GroupBox2.Controls.Add(Me.CODELOT_txt)
        Me.GroupBox2.Controls.Add(LibelleLabel)
        Me.GroupBox2.Controls.Add(Qt_LotLabel)
        Me.GroupBox2.Controls.Add(Me.LibelleTextBoxX)
        Me.GroupBox2.Controls.Add(PIsActifLabel)
        Me.GroupBox2.Controls.Add(Codelbl)
        Me.GroupBox2.Controls.Add(Me.PIsActifCheckBox)
        Me.GroupBox2.Controls.Add(Me.clean_btn)
        Me.GroupBox2.Controls.Add(Me.AddPRod_btn)
        Me.GroupBox2.Controls.Add(Me.PROD_LIBELLE_txt)
        Me.GroupBox2.Controls.Add(FamilleLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(482, 470)
        Me.GroupBox2.TabIndex = 62
        Me.GroupBox2.TabStop = False
        '
        'DateAlerte_dt
        '
        Me.DateAlerte_dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateAlerte_dt.Location = New System.Drawing.Point(374, 195)
        Me.DateAlerte_dt.Name = "DateAlerte_dt"
        Me.DateAlerte_dt.Size = New System.Drawing.Size(100, 21)
        Me.DateAlerte_dt.TabIndex = 91
        Me.DateAlerte_dt.Tag = "DATEALERT"
        '
        'DatePeremp_dt
        '
        Me.DatePeremp_dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DatePeremp_dt.Location = New System.Drawing.Point(374, 169)
        Me.DatePeremp_dt.Name = "DatePeremp_dt"
        Me.DatePeremp_dt.Size = New System.Drawing.Size(100, 21)
        Me.DatePeremp_dt.TabIndex = 90
        Me.DatePeremp_dt.Tag = "DatePeremp"
        '
        'DateConditionnement_dt
        '
        Me.DateConditionnement_dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateConditionnement_dt.Location = New System.Drawing.Point(374, 142)
        Me.DateConditionnement_dt.Name = "DateConditionnement_dt"
        Me.DateConditionnement_dt.Size = New System.Drawing.Size(100, 21)
        Me.DateConditionnement_dt.TabIndex = 89
        Me.DateConditionnement_dt.Tag = "Date_conditionnement"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(221, 146)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(131, 13)
        Me.Label12.TabIndex = 88
        Me.Label12.Text = "Date de conditionnement:"
        '
        'DateCongelation_dt
        '
        Me.DateCongelation_dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateCongelation_dt.Location = New System.Drawing.Point(101, 168)
        Me.DateCongelation_dt.Name = "DateCongelation_dt"
        Me.DateCongelation_dt.Size = New System.Drawing.Size(100, 21)
        Me.DateCongelation_dt.TabIndex = 87
        Me.DateCongelation_dt.Tag = "Date_congel"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(2, 174)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(92, 13)
        Me.Label13.TabIndex = 86
        Me.Label13.Text = "Date congélation:"
        '
        'DateProduction_dt
        '
        Me.DateProduction_dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateProduction_dt.Location = New System.Drawing.Point(101, 142)
        Me.DateProduction_dt.Name = "DateProduction_dt"
        Me.DateProduction_dt.Size = New System.Drawing.Size(100, 21)
        Me.DateProduction_dt.TabIndex = 85
        Me.DateProduction_dt.Tag = "Date_prod"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(2, 148)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 13)
        Me.Label14.TabIndex = 84
        Me.Label14.Text = "Date production:"
        '
        'PRODID_txt
        '
        '
        '
        '
        Me.PRODID_txt.Border.Class = "TextBoxBorder"
        Me.PRODID_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PRODID_txt.ButtonCustom.Tooltip = ""
        Me.PRODID_txt.ButtonCustom2.Tooltip = ""
        Me.PRODID_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRODID_txt.Location = New System.Drawing.Point(325, 20)
        Me.PRODID_txt.Name = "PRODID_txt"
        Me.PRODID_txt.PreventEnterBeep = True
        Me.PRODID_txt.ReadOnly = True
        Me.PRODID_txt.Size = New System.Drawing.Size(77, 21)
        Me.PRODID_txt.TabIndex = 60
        Me.PRODID_txt.Tag = "PRODID"
        '
        'Qt_LotDoubleInput
        '
        Me.Qt_LotDoubleInput.AllowEmptyState = False
        '
        '
        '
        Me.Qt_LotDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Qt_LotDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Qt_LotDoubleInput.ButtonCalculator.Tooltip = ""
        Me.Qt_LotDoubleInput.ButtonClear.Tooltip = ""
        Me.Qt_LotDoubleInput.ButtonCustom.Tooltip = ""
        Me.Qt_LotDoubleInput.ButtonCustom2.Tooltip = ""
        Me.Qt_LotDoubleInput.ButtonDropDown.Tooltip = ""
        Me.Qt_LotDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Qt_LotDoubleInput.ButtonFreeText.Tooltip = ""
        Me.Qt_LotDoubleInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qt_LotDoubleInput.Increment = 1.0R
        Me.Qt_LotDoubleInput.IsInputReadOnly = True
        Me.Qt_LotDoubleInput.Location = New System.Drawing.Point(101, 101)
        Me.Qt_LotDoubleInput.Name = "Qt_LotDoubleInput"
        Me.Qt_LotDoubleInput.Size = New System.Drawing.Size(113, 20)
        Me.Qt_LotDoubleInput.TabIndex = 40
        Me.Qt_LotDoubleInput.Tag = "Qte"
        '
        'clean_btn
        '
        Me.clean_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.clean_btn.Image = My.Resources.Resources._1418875939_edit_clear
        Me.clean_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.clean_btn.Location = New System.Drawing.Point(445, 20)
        Me.clean_btn.Name = "clean_btn"
        Me.clean_btn.Size = New System.Drawing.Size(25, 21)
        Me.clean_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.clean_btn.TabIndex = 38
        '
        'AddPRod_btn
        '
        Me.AddPRod_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AddPRod_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.AddPRod_btn.Image = CType(resources.GetObject("AddPRod_btn.Image"), System.Drawing.Image)
        Me.AddPRod_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.AddPRod_btn.Location = New System.Drawing.Point(414, 20)
        Me.AddPRod_btn.Name = "AddPRod_btn"
        Me.AddPRod_btn.Size = New System.Drawing.Size(25, 21)
        Me.AddPRod_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.AddPRod_btn.TabIndex = 37
        '
        'Sortir_btn
        '
        Me.Sortir_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Sortir_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Sortir_btn.Image = CType(resources.GetObject("Sortir_btn.Image"), System.Drawing.Image)
        Me.Sortir_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.Sortir_btn.Location = New System.Drawing.Point(513, 59)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(83, 35)
        Me.Sortir_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Sortir_btn.TabIndex = 64
        Me.Sortir_btn.Text = "Quitter"
        '
        'Enregistrer_btn
        '
        Me.Enregistrer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Enregistrer_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.Enregistrer_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enregistrer_btn.Image = CType(resources.GetObject("Enregistrer_btn.Image"), System.Drawing.Image)
        Me.Enregistrer_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.Enregistrer_btn.Location = New System.Drawing.Point(513, 18)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(83, 35)
        Me.Enregistrer_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Enregistrer_btn.TabIndex = 63
        Me.Enregistrer_btn.Text = "OK"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(30, 269)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(67, 13)
        Label3.TabIndex = 92
        Label3.Text = "Fournisseur:"
        '
        'fournisseur_txt
        '
        '
        '
        '
        Me.fournisseur_txt.Border.Class = "TextBoxBorder"
        Me.fournisseur_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.fournisseur_txt.ButtonCustom.Tooltip = ""
        Me.fournisseur_txt.ButtonCustom2.Tooltip = ""
        Me.fournisseur_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fournisseur_txt.Location = New System.Drawing.Point(101, 265)
        Me.fournisseur_txt.Name = "fournisseur_txt"
        Me.fournisseur_txt.PreventEnterBeep = True
        Me.fournisseur_txt.Size = New System.Drawing.Size(311, 21)
        Me.fournisseur_txt.TabIndex = 93
        Me.fournisseur_txt.Tag = "fournisseur"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(30, 296)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(50, 13)
        Label4.TabIndex = 94
        Label4.Text = "Adresse:"
        '
        'adresse_fournisseur_txt
        '
        '
        '
        '
        Me.adresse_fournisseur_txt.Border.Class = "TextBoxBorder"
        Me.adresse_fournisseur_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.adresse_fournisseur_txt.ButtonCustom.Tooltip = ""
        Me.adresse_fournisseur_txt.ButtonCustom2.Tooltip = ""
        Me.adresse_fournisseur_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.adresse_fournisseur_txt.Location = New System.Drawing.Point(101, 292)
        Me.adresse_fournisseur_txt.Name = "adresse_fournisseur_txt"
        Me.adresse_fournisseur_txt.PreventEnterBeep = True
        Me.adresse_fournisseur_txt.Size = New System.Drawing.Size(311, 21)
        Me.adresse_fournisseur_txt.TabIndex = 95
        Me.adresse_fournisseur_txt.Tag = "adresse_fournisseur"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(30, 323)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(34, 13)
        Label5.TabIndex = 96
        Label5.Text = "Pays:"
        '
        'pays_fournisseur_txt
        '
        '
        '
        '
        Me.pays_fournisseur_txt.Border.Class = "TextBoxBorder"
        Me.pays_fournisseur_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.pays_fournisseur_txt.ButtonCustom.Tooltip = ""
        Me.pays_fournisseur_txt.ButtonCustom2.Tooltip = ""
        Me.pays_fournisseur_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pays_fournisseur_txt.Location = New System.Drawing.Point(101, 319)
        Me.pays_fournisseur_txt.Name = "pays_fournisseur_txt"
        Me.pays_fournisseur_txt.PreventEnterBeep = True
        Me.pays_fournisseur_txt.Size = New System.Drawing.Size(311, 21)
        Me.pays_fournisseur_txt.TabIndex = 97
        Me.pays_fournisseur_txt.Tag = "pays_fournisseur"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(30, 421)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(56, 13)
        Label6.TabIndex = 102
        Label6.Text = "Pays (Ar):"
        '
        'pays_fournisseur_ar_txt
        '
        '
        '
        '
        Me.pays_fournisseur_ar_txt.Border.Class = "TextBoxBorder"
        Me.pays_fournisseur_ar_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.pays_fournisseur_ar_txt.ButtonCustom.Tooltip = ""
        Me.pays_fournisseur_ar_txt.ButtonCustom2.Tooltip = ""
        Me.pays_fournisseur_ar_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pays_fournisseur_ar_txt.Location = New System.Drawing.Point(133, 417)
        Me.pays_fournisseur_ar_txt.Name = "pays_fournisseur_ar_txt"
        Me.pays_fournisseur_ar_txt.PreventEnterBeep = True
        Me.pays_fournisseur_ar_txt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.pays_fournisseur_ar_txt.Size = New System.Drawing.Size(279, 21)
        Me.pays_fournisseur_ar_txt.TabIndex = 103
        Me.pays_fournisseur_ar_txt.Tag = "pays_fournisseur_ar"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(30, 394)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(72, 13)
        Label7.TabIndex = 100
        Label7.Text = "Adresse (Ar):"
        '
        'adresse_fournisseur_ar_txt
        '
        '
        '
        '
        Me.adresse_fournisseur_ar_txt.Border.Class = "TextBoxBorder"
        Me.adresse_fournisseur_ar_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.adresse_fournisseur_ar_txt.ButtonCustom.Tooltip = ""
        Me.adresse_fournisseur_ar_txt.ButtonCustom2.Tooltip = ""
        Me.adresse_fournisseur_ar_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.adresse_fournisseur_ar_txt.Location = New System.Drawing.Point(133, 390)
        Me.adresse_fournisseur_ar_txt.Name = "adresse_fournisseur_ar_txt"
        Me.adresse_fournisseur_ar_txt.PreventEnterBeep = True
        Me.adresse_fournisseur_ar_txt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.adresse_fournisseur_ar_txt.Size = New System.Drawing.Size(279, 21)
        Me.adresse_fournisseur_ar_txt.TabIndex = 101
        Me.adresse_fournisseur_ar_txt.Tag = "adresse_fournisseur_ar"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(30, 367)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(89, 13)
        Label8.TabIndex = 98
        Label8.Text = "Fournisseur (Ar):"
        '
        'fournisseur_ar_txt
        '
        '
        '
        '
        Me.fournisseur_ar_txt.Border.Class = "TextBoxBorder"
        Me.fournisseur_ar_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.fournisseur_ar_txt.ButtonCustom.Tooltip = ""
        Me.fournisseur_ar_txt.ButtonCustom2.Tooltip = ""
        Me.fournisseur_ar_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fournisseur_ar_txt.Location = New System.Drawing.Point(133, 363)
        Me.fournisseur_ar_txt.Name = "fournisseur_ar_txt"
        Me.fournisseur_ar_txt.PreventEnterBeep = True
        Me.fournisseur_ar_txt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fournisseur_ar_txt.Size = New System.Drawing.Size(279, 21)
        Me.fournisseur_ar_txt.TabIndex = 99
        Me.fournisseur_ar_txt.Tag = "fournisseur_ar"
        '
        'LotForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(608, 560)
        Me.Controls.Add(Me.Sortir_btn)
        Me.Controls.Add(Me.Enregistrer_btn)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.IDTextBoxX)
        Me.Controls.Add(IDLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LotForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LotForm"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Qt_LotDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CODELOT_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LibelleTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents clean_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AddPRod_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents IDTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PROD_LIBELLE_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PIsActifCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Qt_LotDoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents PRODID_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Sortir_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Enregistrer_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DateConditionnement_dt As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DateCongelation_dt As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents DateProduction_dt As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents DateAlerte_dt As System.Windows.Forms.DateTimePicker
    Friend WithEvents DatePeremp_dt As System.Windows.Forms.DateTimePicker
    Friend WithEvents pays_fournisseur_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents adresse_fournisseur_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents fournisseur_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents pays_fournisseur_ar_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents adresse_fournisseur_ar_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents fournisseur_ar_txt As DevComponents.DotNetBar.Controls.TextBoxX

End Class
