<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PtPoisOperateurForm
    Inherits System.Windows.Forms.Form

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
        Me.components = New System.ComponentModel.Container()
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PtPoisOperateurForm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.mrp_production_id_txt = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.CodeLot_txt = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DateProduction_dt = New System.Windows.Forms.DateTimePicker()
        Me.AddLot_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ClearLot_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.DateCongelation_dt = New System.Windows.Forms.DateTimePicker()
        Me.LOTID_txt = New DevExpress.XtraEditors.TextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DateConditionnement_dt = New System.Windows.Forms.DateTimePicker()
        Me.SelectClient_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Barcode_txt = New System.Windows.Forms.TextBox()
        Me.DateConsommation_dt = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.pays_fournisseur_ar_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.adresse_fournisseur_ar_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.fournisseur_ar_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.pays_fournisseur_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.adresse_fournisseur_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.fournisseur_origine_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.colisage_txt = New System.Windows.Forms.TextBox()
        Me.Compteur_dbl = New DevComponents.Editors.DoubleInput()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.SelectProdEmbal_btn = New System.Windows.Forms.Button()
        Me.ProduitEmballe_id_txt = New System.Windows.Forms.TextBox()
        Me.ProduitEmballe_libelle_txt = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.QteUnite_dbl = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.SelectProd_btn = New System.Windows.Forms.Button()
        Me.Connect_btn = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SerialPort_txt = New System.Windows.Forms.TextBox()
        Me.produt_id_txt = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.poids_dbl = New DevComponents.Editors.DoubleInput()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DateStart_dt = New System.Windows.Forms.DateTimePicker()
        Me.produit_txt = New System.Windows.Forms.TextBox()
        Me.Fournisseur_txt = New System.Windows.Forms.TextBox()
        Me.OF_num_txt = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.BallanceTimer = New System.Windows.Forms.Timer(Me.components)
        Label16 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.CodeLot_txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOTID_txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.Compteur_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.poids_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(274, 91)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(52, 13)
        Label16.TabIndex = 113
        Label16.Text = "Pays (Ar):"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(274, 64)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(67, 13)
        Label17.TabIndex = 111
        Label17.Text = "Adresse (Ar):"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(274, 37)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(83, 13)
        Label18.TabIndex = 109
        Label18.Text = "Fournisseur (Ar):"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(24, 64)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(48, 13)
        Label19.TabIndex = 106
        Label19.Text = "Adresse:"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(24, 37)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(64, 13)
        Label20.TabIndex = 104
        Label20.Text = "Fournisseur:"
        '
        'mrp_production_id_txt
        '
        Me.mrp_production_id_txt.Location = New System.Drawing.Point(349, 31)
        Me.mrp_production_id_txt.Name = "mrp_production_id_txt"
        Me.mrp_production_id_txt.ReadOnly = True
        Me.mrp_production_id_txt.Size = New System.Drawing.Size(100, 20)
        Me.mrp_production_id_txt.TabIndex = 13
        Me.mrp_production_id_txt.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TabControl1)
        Me.GroupBox1.Controls.Add(Me.colisage_txt)
        Me.GroupBox1.Controls.Add(Me.Compteur_dbl)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.SelectProdEmbal_btn)
        Me.GroupBox1.Controls.Add(Me.ProduitEmballe_id_txt)
        Me.GroupBox1.Controls.Add(Me.ProduitEmballe_libelle_txt)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.QteUnite_dbl)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.SelectProd_btn)
        Me.GroupBox1.Controls.Add(Me.Connect_btn)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.SerialPort_txt)
        Me.GroupBox1.Controls.Add(Me.produt_id_txt)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.mrp_production_id_txt)
        Me.GroupBox1.Controls.Add(Me.poids_dbl)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.DateStart_dt)
        Me.GroupBox1.Controls.Add(Me.produit_txt)
        Me.GroupBox1.Controls.Add(Me.Fournisseur_txt)
        Me.GroupBox1.Controls.Add(Me.OF_num_txt)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox1.Location = New System.Drawing.Point(376, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1123, 840)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(24, 141)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(598, 172)
        Me.TabControl1.TabIndex = 69
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.CodeLot_txt)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.DateProduction_dt)
        Me.TabPage1.Controls.Add(Me.AddLot_btn)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.ClearLot_btn)
        Me.TabPage1.Controls.Add(Me.DateCongelation_dt)
        Me.TabPage1.Controls.Add(Me.LOTID_txt)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.DateConditionnement_dt)
        Me.TabPage1.Controls.Add(Me.SelectClient_btn)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Barcode_txt)
        Me.TabPage1.Controls.Add(Me.DateConsommation_dt)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(590, 146)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'CodeLot_txt
        '
        Me.CodeLot_txt.Enabled = False
        Me.CodeLot_txt.Location = New System.Drawing.Point(108, 25)
        Me.CodeLot_txt.Name = "CodeLot_txt"
        Me.CodeLot_txt.Size = New System.Drawing.Size(162, 20)
        Me.CodeLot_txt.TabIndex = 62
        Me.CodeLot_txt.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Lot N°:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 91)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 13)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Date production:"
        '
        'DateProduction_dt
        '
        Me.DateProduction_dt.Enabled = False
        Me.DateProduction_dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateProduction_dt.Location = New System.Drawing.Point(161, 87)
        Me.DateProduction_dt.Name = "DateProduction_dt"
        Me.DateProduction_dt.Size = New System.Drawing.Size(100, 20)
        Me.DateProduction_dt.TabIndex = 22
        Me.DateProduction_dt.TabStop = False
        '
        'AddLot_btn
        '
        Me.AddLot_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AddLot_btn.Enabled = False
        Me.AddLot_btn.Image = CType(resources.GetObject("AddLot_btn.Image"), System.Drawing.Image)
        Me.AddLot_btn.Location = New System.Drawing.Point(453, 23)
        Me.AddLot_btn.Name = "AddLot_btn"
        Me.AddLot_btn.Size = New System.Drawing.Size(30, 24)
        Me.AddLot_btn.TabIndex = 65
        Me.AddLot_btn.TabStop = False
        Me.AddLot_btn.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 117)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 13)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Date congélation:"
        '
        'ClearLot_btn
        '
        Me.ClearLot_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ClearLot_btn.Enabled = False
        Me.ClearLot_btn.Image = CType(resources.GetObject("ClearLot_btn.Image"), System.Drawing.Image)
        Me.ClearLot_btn.Location = New System.Drawing.Point(417, 22)
        Me.ClearLot_btn.Name = "ClearLot_btn"
        Me.ClearLot_btn.Size = New System.Drawing.Size(30, 24)
        Me.ClearLot_btn.TabIndex = 64
        Me.ClearLot_btn.TabStop = False
        Me.ClearLot_btn.Visible = False
        '
        'DateCongelation_dt
        '
        Me.DateCongelation_dt.Enabled = False
        Me.DateCongelation_dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateCongelation_dt.Location = New System.Drawing.Point(161, 113)
        Me.DateCongelation_dt.Name = "DateCongelation_dt"
        Me.DateCongelation_dt.Size = New System.Drawing.Size(100, 20)
        Me.DateCongelation_dt.TabIndex = 24
        Me.DateCongelation_dt.TabStop = False
        '
        'LOTID_txt
        '
        Me.LOTID_txt.Enabled = False
        Me.LOTID_txt.Location = New System.Drawing.Point(275, 25)
        Me.LOTID_txt.Name = "LOTID_txt"
        Me.LOTID_txt.Size = New System.Drawing.Size(100, 20)
        Me.LOTID_txt.TabIndex = 63
        Me.LOTID_txt.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(281, 91)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(129, 13)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Date de conditionnement:"
        '
        'DateConditionnement_dt
        '
        Me.DateConditionnement_dt.Enabled = False
        Me.DateConditionnement_dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateConditionnement_dt.Location = New System.Drawing.Point(434, 87)
        Me.DateConditionnement_dt.Name = "DateConditionnement_dt"
        Me.DateConditionnement_dt.Size = New System.Drawing.Size(100, 20)
        Me.DateConditionnement_dt.TabIndex = 26
        Me.DateConditionnement_dt.TabStop = False
        '
        'SelectClient_btn
        '
        Me.SelectClient_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectClient_btn.Enabled = False
        Me.SelectClient_btn.Image = CType(resources.GetObject("SelectClient_btn.Image"), System.Drawing.Image)
        Me.SelectClient_btn.Location = New System.Drawing.Point(381, 23)
        Me.SelectClient_btn.Name = "SelectClient_btn"
        Me.SelectClient_btn.Size = New System.Drawing.Size(30, 24)
        Me.SelectClient_btn.TabIndex = 61
        Me.SelectClient_btn.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(281, 117)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(145, 13)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "Date limite de consommation:"
        '
        'Barcode_txt
        '
        Me.Barcode_txt.Enabled = False
        Me.Barcode_txt.Location = New System.Drawing.Point(108, 50)
        Me.Barcode_txt.Name = "Barcode_txt"
        Me.Barcode_txt.Size = New System.Drawing.Size(166, 20)
        Me.Barcode_txt.TabIndex = 36
        Me.Barcode_txt.TabStop = False
        '
        'DateConsommation_dt
        '
        Me.DateConsommation_dt.Enabled = False
        Me.DateConsommation_dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateConsommation_dt.Location = New System.Drawing.Point(434, 113)
        Me.DateConsommation_dt.Name = "DateConsommation_dt"
        Me.DateConsommation_dt.Size = New System.Drawing.Size(100, 20)
        Me.DateConsommation_dt.TabIndex = 28
        Me.DateConsommation_dt.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 54)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 13)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "Barcode:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Label16)
        Me.TabPage2.Controls.Add(Me.pays_fournisseur_ar_txt)
        Me.TabPage2.Controls.Add(Label17)
        Me.TabPage2.Controls.Add(Me.adresse_fournisseur_ar_txt)
        Me.TabPage2.Controls.Add(Label18)
        Me.TabPage2.Controls.Add(Me.fournisseur_ar_txt)
        Me.TabPage2.Controls.Add(Me.pays_fournisseur_txt)
        Me.TabPage2.Controls.Add(Label19)
        Me.TabPage2.Controls.Add(Me.adresse_fournisseur_txt)
        Me.TabPage2.Controls.Add(Label20)
        Me.TabPage2.Controls.Add(Me.fournisseur_origine_txt)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(590, 146)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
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
        Me.pays_fournisseur_ar_txt.Location = New System.Drawing.Point(371, 87)
        Me.pays_fournisseur_ar_txt.Name = "pays_fournisseur_ar_txt"
        Me.pays_fournisseur_ar_txt.PreventEnterBeep = True
        Me.pays_fournisseur_ar_txt.ReadOnly = True
        Me.pays_fournisseur_ar_txt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.pays_fournisseur_ar_txt.Size = New System.Drawing.Size(207, 21)
        Me.pays_fournisseur_ar_txt.TabIndex = 114
        Me.pays_fournisseur_ar_txt.Tag = "pays_fournisseur_ar"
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
        Me.adresse_fournisseur_ar_txt.Location = New System.Drawing.Point(371, 60)
        Me.adresse_fournisseur_ar_txt.Name = "adresse_fournisseur_ar_txt"
        Me.adresse_fournisseur_ar_txt.PreventEnterBeep = True
        Me.adresse_fournisseur_ar_txt.ReadOnly = True
        Me.adresse_fournisseur_ar_txt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.adresse_fournisseur_ar_txt.Size = New System.Drawing.Size(207, 21)
        Me.adresse_fournisseur_ar_txt.TabIndex = 112
        Me.adresse_fournisseur_ar_txt.Tag = "adresse_fournisseur_ar"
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
        Me.fournisseur_ar_txt.Location = New System.Drawing.Point(371, 33)
        Me.fournisseur_ar_txt.Name = "fournisseur_ar_txt"
        Me.fournisseur_ar_txt.PreventEnterBeep = True
        Me.fournisseur_ar_txt.ReadOnly = True
        Me.fournisseur_ar_txt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fournisseur_ar_txt.Size = New System.Drawing.Size(207, 21)
        Me.fournisseur_ar_txt.TabIndex = 110
        Me.fournisseur_ar_txt.Tag = "fournisseur_ar"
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
        Me.pays_fournisseur_txt.Location = New System.Drawing.Point(95, 87)
        Me.pays_fournisseur_txt.Name = "pays_fournisseur_txt"
        Me.pays_fournisseur_txt.PreventEnterBeep = True
        Me.pays_fournisseur_txt.ReadOnly = True
        Me.pays_fournisseur_txt.Size = New System.Drawing.Size(172, 21)
        Me.pays_fournisseur_txt.TabIndex = 108
        Me.pays_fournisseur_txt.Tag = "pays_fournisseur"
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
        Me.adresse_fournisseur_txt.Location = New System.Drawing.Point(95, 60)
        Me.adresse_fournisseur_txt.Name = "adresse_fournisseur_txt"
        Me.adresse_fournisseur_txt.PreventEnterBeep = True
        Me.adresse_fournisseur_txt.ReadOnly = True
        Me.adresse_fournisseur_txt.Size = New System.Drawing.Size(172, 21)
        Me.adresse_fournisseur_txt.TabIndex = 107
        Me.adresse_fournisseur_txt.Tag = "adresse_fournisseur"
        '
        'fournisseur_origine_txt
        '
        '
        '
        '
        Me.fournisseur_origine_txt.Border.Class = "TextBoxBorder"
        Me.fournisseur_origine_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.fournisseur_origine_txt.ButtonCustom.Tooltip = ""
        Me.fournisseur_origine_txt.ButtonCustom2.Tooltip = ""
        Me.fournisseur_origine_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fournisseur_origine_txt.Location = New System.Drawing.Point(95, 33)
        Me.fournisseur_origine_txt.Name = "fournisseur_origine_txt"
        Me.fournisseur_origine_txt.PreventEnterBeep = True
        Me.fournisseur_origine_txt.ReadOnly = True
        Me.fournisseur_origine_txt.Size = New System.Drawing.Size(172, 21)
        Me.fournisseur_origine_txt.TabIndex = 105
        Me.fournisseur_origine_txt.Tag = "fournisseur"
        '
        'colisage_txt
        '
        Me.colisage_txt.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colisage_txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colisage_txt.Location = New System.Drawing.Point(120, 113)
        Me.colisage_txt.Multiline = True
        Me.colisage_txt.Name = "colisage_txt"
        Me.colisage_txt.ReadOnly = True
        Me.colisage_txt.Size = New System.Drawing.Size(329, 22)
        Me.colisage_txt.TabIndex = 68
        Me.colisage_txt.TabStop = False
        '
        'Compteur_dbl
        '
        '
        '
        '
        Me.Compteur_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Compteur_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Compteur_dbl.ButtonCalculator.Tooltip = ""
        Me.Compteur_dbl.ButtonClear.Tooltip = ""
        Me.Compteur_dbl.ButtonCustom.Tooltip = ""
        Me.Compteur_dbl.ButtonCustom2.Tooltip = ""
        Me.Compteur_dbl.ButtonDropDown.Tooltip = ""
        Me.Compteur_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Compteur_dbl.ButtonFreeText.Tooltip = ""
        Me.Compteur_dbl.DisplayFormat = "N0"
        Me.Compteur_dbl.Enabled = False
        Me.Compteur_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Compteur_dbl.ForeColor = System.Drawing.Color.Red
        Me.Compteur_dbl.Increment = 1.0R
        Me.Compteur_dbl.IsInputReadOnly = True
        Me.Compteur_dbl.Location = New System.Drawing.Point(230, 393)
        Me.Compteur_dbl.Name = "Compteur_dbl"
        Me.Compteur_dbl.Size = New System.Drawing.Size(318, 80)
        Me.Compteur_dbl.TabIndex = 67
        Me.Compteur_dbl.TabStop = False
        Me.Compteur_dbl.Value = 5.0R
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(154, 429)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(55, 13)
        Me.Label15.TabIndex = 66
        Me.Label15.Text = "Compteur:"
        '
        'SelectProdEmbal_btn
        '
        Me.SelectProdEmbal_btn.Location = New System.Drawing.Point(1036, 322)
        Me.SelectProdEmbal_btn.Name = "SelectProdEmbal_btn"
        Me.SelectProdEmbal_btn.Size = New System.Drawing.Size(75, 23)
        Me.SelectProdEmbal_btn.TabIndex = 34
        Me.SelectProdEmbal_btn.Text = "..."
        Me.SelectProdEmbal_btn.UseVisualStyleBackColor = True
        Me.SelectProdEmbal_btn.Visible = False
        '
        'ProduitEmballe_id_txt
        '
        Me.ProduitEmballe_id_txt.Location = New System.Drawing.Point(963, 323)
        Me.ProduitEmballe_id_txt.Name = "ProduitEmballe_id_txt"
        Me.ProduitEmballe_id_txt.Size = New System.Drawing.Size(67, 20)
        Me.ProduitEmballe_id_txt.TabIndex = 33
        Me.ProduitEmballe_id_txt.Visible = False
        '
        'ProduitEmballe_libelle_txt
        '
        Me.ProduitEmballe_libelle_txt.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ProduitEmballe_libelle_txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ProduitEmballe_libelle_txt.Location = New System.Drawing.Point(701, 322)
        Me.ProduitEmballe_libelle_txt.Multiline = True
        Me.ProduitEmballe_libelle_txt.Name = "ProduitEmballe_libelle_txt"
        Me.ProduitEmballe_libelle_txt.Size = New System.Drawing.Size(256, 22)
        Me.ProduitEmballe_libelle_txt.TabIndex = 32
        Me.ProduitEmballe_libelle_txt.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(602, 327)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(82, 13)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "Produit emballé:"
        Me.Label14.Visible = False
        '
        'QteUnite_dbl
        '
        Me.QteUnite_dbl.Location = New System.Drawing.Point(701, 350)
        Me.QteUnite_dbl.Name = "QteUnite_dbl"
        Me.QteUnite_dbl.Size = New System.Drawing.Size(85, 20)
        Me.QteUnite_dbl.TabIndex = 30
        Me.QteUnite_dbl.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(602, 354)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 13)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "Qte Unité:"
        Me.Label13.Visible = False
        '
        'SelectProd_btn
        '
        Me.SelectProd_btn.Enabled = False
        Me.SelectProd_btn.Location = New System.Drawing.Point(455, 85)
        Me.SelectProd_btn.Name = "SelectProd_btn"
        Me.SelectProd_btn.Size = New System.Drawing.Size(75, 23)
        Me.SelectProd_btn.TabIndex = 20
        Me.SelectProd_btn.TabStop = False
        Me.SelectProd_btn.Text = "..."
        Me.SelectProd_btn.UseVisualStyleBackColor = True
        '
        'Connect_btn
        '
        Me.Connect_btn.Location = New System.Drawing.Point(25, 543)
        Me.Connect_btn.Name = "Connect_btn"
        Me.Connect_btn.Size = New System.Drawing.Size(80, 23)
        Me.Connect_btn.TabIndex = 19
        Me.Connect_btn.Tag = "0"
        Me.Connect_btn.Text = "Connect"
        Me.Connect_btn.UseVisualStyleBackColor = True
        Me.Connect_btn.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(22, 514)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 13)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "COM (ballance):"
        Me.Label8.Visible = False
        '
        'SerialPort_txt
        '
        Me.SerialPort_txt.Location = New System.Drawing.Point(121, 511)
        Me.SerialPort_txt.Name = "SerialPort_txt"
        Me.SerialPort_txt.Size = New System.Drawing.Size(100, 20)
        Me.SerialPort_txt.TabIndex = 15
        Me.SerialPort_txt.Text = "COM3"
        Me.SerialPort_txt.Visible = False
        '
        'produt_id_txt
        '
        Me.produt_id_txt.Location = New System.Drawing.Point(382, 86)
        Me.produt_id_txt.Name = "produt_id_txt"
        Me.produt_id_txt.Size = New System.Drawing.Size(67, 20)
        Me.produt_id_txt.TabIndex = 15
        Me.produt_id_txt.TabStop = False
        Me.produt_id_txt.Visible = False
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Image = My.Resources.Resources.defaultprinter_16x16
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(25, 315)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(523, 72)
        Me.Button4.TabIndex = 13
        Me.Button4.Text = "Imprimer"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'poids_dbl
        '
        '
        '
        '
        Me.poids_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.poids_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.poids_dbl.ButtonCalculator.Tooltip = ""
        Me.poids_dbl.ButtonClear.Tooltip = ""
        Me.poids_dbl.ButtonCustom.Tooltip = ""
        Me.poids_dbl.ButtonCustom2.Tooltip = ""
        Me.poids_dbl.ButtonDropDown.Tooltip = ""
        Me.poids_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.poids_dbl.ButtonFreeText.Tooltip = ""
        Me.poids_dbl.DisplayFormat = "N2"
        Me.poids_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.poids_dbl.ForeColor = System.Drawing.Color.Red
        Me.poids_dbl.Increment = 1.0R
        Me.poids_dbl.Location = New System.Drawing.Point(701, 376)
        Me.poids_dbl.Name = "poids_dbl"
        Me.poids_dbl.Size = New System.Drawing.Size(256, 80)
        Me.poids_dbl.TabIndex = 12
        Me.poids_dbl.Value = 1.0R
        Me.poids_dbl.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(602, 386)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Poids Net:"
        Me.Label7.Visible = False
        '
        'DateStart_dt
        '
        Me.DateStart_dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateStart_dt.Location = New System.Drawing.Point(121, 59)
        Me.DateStart_dt.Name = "DateStart_dt"
        Me.DateStart_dt.Size = New System.Drawing.Size(100, 20)
        Me.DateStart_dt.TabIndex = 10
        Me.DateStart_dt.TabStop = False
        '
        'produit_txt
        '
        Me.produit_txt.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.produit_txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.produit_txt.Location = New System.Drawing.Point(120, 85)
        Me.produit_txt.Multiline = True
        Me.produit_txt.Name = "produit_txt"
        Me.produit_txt.ReadOnly = True
        Me.produit_txt.Size = New System.Drawing.Size(256, 22)
        Me.produit_txt.TabIndex = 8
        Me.produit_txt.TabStop = False
        '
        'Fournisseur_txt
        '
        Me.Fournisseur_txt.Location = New System.Drawing.Point(1190, 429)
        Me.Fournisseur_txt.Name = "Fournisseur_txt"
        Me.Fournisseur_txt.Size = New System.Drawing.Size(211, 20)
        Me.Fournisseur_txt.TabIndex = 6
        Me.Fournisseur_txt.Visible = False
        '
        'OF_num_txt
        '
        Me.OF_num_txt.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OF_num_txt.Location = New System.Drawing.Point(121, 26)
        Me.OF_num_txt.Name = "OF_num_txt"
        Me.OF_num_txt.ReadOnly = True
        Me.OF_num_txt.Size = New System.Drawing.Size(211, 27)
        Me.OF_num_txt.TabIndex = 5
        Me.OF_num_txt.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(21, 90)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Produit:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1120, 432)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Fournisseur:"
        Me.Label3.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Date:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "OF N°"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.RowTemplate.Height = 32
        Me.DataGridView1.Size = New System.Drawing.Size(376, 840)
        Me.DataGridView1.TabIndex = 14
        Me.DataGridView1.TabStop = False
        '
        'BallanceTimer
        '
        '
        'PtPoisOperateurForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1499, 840)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox1)
        Me.KeyPreview = True
        Me.Name = "PtPoisOperateurForm"
        Me.Text = "Amballage"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.CodeLot_txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOTID_txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.Compteur_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.poids_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mrp_production_id_txt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents poids_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DateStart_dt As System.Windows.Forms.DateTimePicker
    Friend WithEvents produit_txt As System.Windows.Forms.TextBox
    Friend WithEvents Fournisseur_txt As System.Windows.Forms.TextBox
    Friend WithEvents OF_num_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents produt_id_txt As System.Windows.Forms.TextBox
    Friend WithEvents SerialPort_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Connect_btn As System.Windows.Forms.Button
    Friend WithEvents BallanceTimer As System.Windows.Forms.Timer
    Friend WithEvents SelectProd_btn As System.Windows.Forms.Button
    Friend WithEvents SelectProdEmbal_btn As System.Windows.Forms.Button
    Friend WithEvents ProduitEmballe_id_txt As System.Windows.Forms.TextBox
    Friend WithEvents ProduitEmballe_libelle_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents QteUnite_dbl As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents DateConsommation_dt As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DateConditionnement_dt As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DateCongelation_dt As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DateProduction_dt As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Barcode_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents AddLot_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ClearLot_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LOTID_txt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CodeLot_txt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SelectClient_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Compteur_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents colisage_txt As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents pays_fournisseur_ar_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents adresse_fournisseur_ar_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents fournisseur_ar_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents pays_fournisseur_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents adresse_fournisseur_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents fournisseur_origine_txt As DevComponents.DotNetBar.Controls.TextBoxX
End Class
