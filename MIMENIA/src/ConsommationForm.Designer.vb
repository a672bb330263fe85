<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConsommationForm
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.mrp_production_id_txt = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.datareceivedBrute_txt = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ModeBalance_box = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Famille_ar_txt = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Famille_txt = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Produit_ar_txt = New System.Windows.Forms.TextBox()
        Me.GTN13_txt = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DatePeremp_txt = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DateContionnement_txt = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DateProd_txt = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.DateAbattage_txt = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Connect_btn = New System.Windows.Forms.Button()
        Me.OF_product_id = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SerialPort_txt = New System.Windows.Forms.TextBox()
        Me.manufacturing_lot_txt = New System.Windows.Forms.TextBox()
        Me.produt_id_txt = New System.Windows.Forms.TextBox()
        Me.Valider_btn = New System.Windows.Forms.Button()
        Me.poids_dbl = New DevComponents.Editors.DoubleInput()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DateStart_dt = New System.Windows.Forms.DateTimePicker()
        Me.serial_txt = New System.Windows.Forms.TextBox()
        Me.produit_txt = New System.Windows.Forms.TextBox()
        Me.Fournisseur_txt = New System.Windows.Forms.TextBox()
        Me.OF_num_txt = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.BallanceTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Perte_dbl = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Poids_old_dbl = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ok_btn = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.poids_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Perte_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poids_old_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mrp_production_id_txt
        '
        Me.mrp_production_id_txt.Location = New System.Drawing.Point(107, 788)
        Me.mrp_production_id_txt.Name = "mrp_production_id_txt"
        Me.mrp_production_id_txt.ReadOnly = True
        Me.mrp_production_id_txt.Size = New System.Drawing.Size(100, 20)
        Me.mrp_production_id_txt.TabIndex = 13
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ok_btn)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Perte_dbl)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Poids_old_dbl)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.datareceivedBrute_txt)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.ModeBalance_box)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Famille_ar_txt)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Famille_txt)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Produit_ar_txt)
        Me.GroupBox1.Controls.Add(Me.GTN13_txt)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.DatePeremp_txt)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.DateContionnement_txt)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.DateProd_txt)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.DateAbattage_txt)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Connect_btn)
        Me.GroupBox1.Controls.Add(Me.OF_product_id)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.SerialPort_txt)
        Me.GroupBox1.Controls.Add(Me.manufacturing_lot_txt)
        Me.GroupBox1.Controls.Add(Me.produt_id_txt)
        Me.GroupBox1.Controls.Add(Me.Valider_btn)
        Me.GroupBox1.Controls.Add(Me.mrp_production_id_txt)
        Me.GroupBox1.Controls.Add(Me.poids_dbl)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.DateStart_dt)
        Me.GroupBox1.Controls.Add(Me.serial_txt)
        Me.GroupBox1.Controls.Add(Me.produit_txt)
        Me.GroupBox1.Controls.Add(Me.Fournisseur_txt)
        Me.GroupBox1.Controls.Add(Me.OF_num_txt)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox1.Location = New System.Drawing.Point(1323, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(601, 859)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        '
        'datareceivedBrute_txt
        '
        Me.datareceivedBrute_txt.Location = New System.Drawing.Point(213, 788)
        Me.datareceivedBrute_txt.Name = "datareceivedBrute_txt"
        Me.datareceivedBrute_txt.Size = New System.Drawing.Size(79, 20)
        Me.datareceivedBrute_txt.TabIndex = 51
        Me.datareceivedBrute_txt.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(211, 761)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(91, 13)
        Me.Label17.TabIndex = 50
        Me.Label17.Text = "MODE (ballance):"
        '
        'ModeBalance_box
        '
        Me.ModeBalance_box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ModeBalance_box.FormattingEnabled = True
        Me.ModeBalance_box.Items.AddRange(New Object() {"Mode01", "Mode02"})
        Me.ModeBalance_box.Location = New System.Drawing.Point(303, 757)
        Me.ModeBalance_box.Name = "ModeBalance_box"
        Me.ModeBalance_box.Size = New System.Drawing.Size(121, 21)
        Me.ModeBalance_box.TabIndex = 49
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(392, 187)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(55, 13)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "Famille Ar:"
        Me.Label16.Visible = False
        '
        'Famille_ar_txt
        '
        Me.Famille_ar_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Famille_ar_txt.Location = New System.Drawing.Point(491, 182)
        Me.Famille_ar_txt.Name = "Famille_ar_txt"
        Me.Famille_ar_txt.Size = New System.Drawing.Size(256, 22)
        Me.Famille_ar_txt.TabIndex = 34
        Me.Famille_ar_txt.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(392, 159)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 13)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "Famille:"
        Me.Label15.Visible = False
        '
        'Famille_txt
        '
        Me.Famille_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Famille_txt.Location = New System.Drawing.Point(491, 154)
        Me.Famille_txt.Name = "Famille_txt"
        Me.Famille_txt.Size = New System.Drawing.Size(256, 22)
        Me.Famille_txt.TabIndex = 32
        Me.Famille_txt.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(22, 142)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 13)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "Libelle AR"
        '
        'Produit_ar_txt
        '
        Me.Produit_ar_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Produit_ar_txt.Location = New System.Drawing.Point(121, 137)
        Me.Produit_ar_txt.Name = "Produit_ar_txt"
        Me.Produit_ar_txt.Size = New System.Drawing.Size(256, 22)
        Me.Produit_ar_txt.TabIndex = 30
        '
        'GTN13_txt
        '
        Me.GTN13_txt.Location = New System.Drawing.Point(491, 214)
        Me.GTN13_txt.Name = "GTN13_txt"
        Me.GTN13_txt.Size = New System.Drawing.Size(179, 20)
        Me.GTN13_txt.TabIndex = 29
        Me.GTN13_txt.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(443, 218)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 13)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "GTN13"
        Me.Label13.Visible = False
        '
        'DatePeremp_txt
        '
        Me.DatePeremp_txt.Location = New System.Drawing.Point(491, 121)
        Me.DatePeremp_txt.Name = "DatePeremp_txt"
        Me.DatePeremp_txt.Size = New System.Drawing.Size(166, 20)
        Me.DatePeremp_txt.TabIndex = 27
        Me.DatePeremp_txt.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(392, 128)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(89, 13)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "Date Peremption:"
        Me.Label12.Visible = False
        '
        'DateContionnement_txt
        '
        Me.DateContionnement_txt.Location = New System.Drawing.Point(491, 95)
        Me.DateContionnement_txt.Name = "DateContionnement_txt"
        Me.DateContionnement_txt.Size = New System.Drawing.Size(166, 20)
        Me.DateContionnement_txt.TabIndex = 25
        Me.DateContionnement_txt.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(392, 99)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 13)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Date condition.:"
        Me.Label11.Visible = False
        '
        'DateProd_txt
        '
        Me.DateProd_txt.Location = New System.Drawing.Point(491, 69)
        Me.DateProd_txt.Name = "DateProd_txt"
        Me.DateProd_txt.Size = New System.Drawing.Size(166, 20)
        Me.DateProd_txt.TabIndex = 23
        Me.DateProd_txt.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(392, 73)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 13)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Date Prod:"
        Me.Label10.Visible = False
        '
        'DateAbattage_txt
        '
        Me.DateAbattage_txt.Location = New System.Drawing.Point(491, 43)
        Me.DateAbattage_txt.Name = "DateAbattage_txt"
        Me.DateAbattage_txt.Size = New System.Drawing.Size(166, 20)
        Me.DateAbattage_txt.TabIndex = 21
        Me.DateAbattage_txt.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(392, 47)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 13)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Date abattage:"
        Me.Label9.Visible = False
        '
        'Connect_btn
        '
        Me.Connect_btn.Location = New System.Drawing.Point(21, 787)
        Me.Connect_btn.Name = "Connect_btn"
        Me.Connect_btn.Size = New System.Drawing.Size(80, 23)
        Me.Connect_btn.TabIndex = 19
        Me.Connect_btn.Tag = "0"
        Me.Connect_btn.Text = "Connect"
        Me.Connect_btn.UseVisualStyleBackColor = True
        '
        'OF_product_id
        '
        Me.OF_product_id.Location = New System.Drawing.Point(338, 26)
        Me.OF_product_id.Name = "OF_product_id"
        Me.OF_product_id.ReadOnly = True
        Me.OF_product_id.Size = New System.Drawing.Size(55, 20)
        Me.OF_product_id.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(18, 761)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 13)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "COM (ballance):"
        '
        'SerialPort_txt
        '
        Me.SerialPort_txt.Location = New System.Drawing.Point(107, 757)
        Me.SerialPort_txt.Name = "SerialPort_txt"
        Me.SerialPort_txt.Size = New System.Drawing.Size(100, 20)
        Me.SerialPort_txt.TabIndex = 15
        Me.SerialPort_txt.Text = "COM3"
        '
        'manufacturing_lot_txt
        '
        Me.manufacturing_lot_txt.Location = New System.Drawing.Point(121, 111)
        Me.manufacturing_lot_txt.Name = "manufacturing_lot_txt"
        Me.manufacturing_lot_txt.Size = New System.Drawing.Size(166, 20)
        Me.manufacturing_lot_txt.TabIndex = 16
        '
        'produt_id_txt
        '
        Me.produt_id_txt.Location = New System.Drawing.Point(131, 187)
        Me.produt_id_txt.Name = "produt_id_txt"
        Me.produt_id_txt.Size = New System.Drawing.Size(67, 20)
        Me.produt_id_txt.TabIndex = 15
        Me.produt_id_txt.Visible = False
        '
        'Valider_btn
        '
        Me.Valider_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Valider_btn.Location = New System.Drawing.Point(450, 754)
        Me.Valider_btn.Name = "Valider_btn"
        Me.Valider_btn.Size = New System.Drawing.Size(139, 86)
        Me.Valider_btn.TabIndex = 13
        Me.Valider_btn.Text = "Valider"
        Me.Valider_btn.UseVisualStyleBackColor = True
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
        Me.poids_dbl.Location = New System.Drawing.Point(121, 544)
        Me.poids_dbl.Name = "poids_dbl"
        Me.poids_dbl.Size = New System.Drawing.Size(256, 80)
        Me.poids_dbl.TabIndex = 12
        Me.poids_dbl.Value = 5.0R
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(17, 554)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 50)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Nouv. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poids"
        '
        'DateStart_dt
        '
        Me.DateStart_dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateStart_dt.Location = New System.Drawing.Point(121, 59)
        Me.DateStart_dt.Name = "DateStart_dt"
        Me.DateStart_dt.Size = New System.Drawing.Size(100, 20)
        Me.DateStart_dt.TabIndex = 10
        '
        'serial_txt
        '
        Me.serial_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.serial_txt.Location = New System.Drawing.Point(121, 256)
        Me.serial_txt.Name = "serial_txt"
        Me.serial_txt.Size = New System.Drawing.Size(326, 47)
        Me.serial_txt.TabIndex = 9
        '
        'produit_txt
        '
        Me.produit_txt.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.produit_txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.produit_txt.Location = New System.Drawing.Point(121, 182)
        Me.produit_txt.Multiline = True
        Me.produit_txt.Name = "produit_txt"
        Me.produit_txt.Size = New System.Drawing.Size(421, 52)
        Me.produit_txt.TabIndex = 8
        '
        'Fournisseur_txt
        '
        Me.Fournisseur_txt.Location = New System.Drawing.Point(121, 85)
        Me.Fournisseur_txt.Name = "Fournisseur_txt"
        Me.Fournisseur_txt.Size = New System.Drawing.Size(211, 20)
        Me.Fournisseur_txt.TabIndex = 6
        '
        'OF_num_txt
        '
        Me.OF_num_txt.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OF_num_txt.Location = New System.Drawing.Point(121, 26)
        Me.OF_num_txt.Name = "OF_num_txt"
        Me.OF_num_txt.ReadOnly = True
        Me.OF_num_txt.Size = New System.Drawing.Size(211, 27)
        Me.OF_num_txt.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(22, 184)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Produit:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(19, 280)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "N° Série :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(22, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Lot N°:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Fournisseur:"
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
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(15, 15)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 32
        Me.DataGridView1.Size = New System.Drawing.Size(1293, 288)
        Me.DataGridView1.TabIndex = 14
        '
        'BallanceTimer
        '
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DataGridView1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(15)
        Me.Panel1.Size = New System.Drawing.Size(1323, 318)
        Me.Panel1.TabIndex = 15
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.DataGridView2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 318)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(15)
        Me.Panel2.Size = New System.Drawing.Size(1323, 541)
        Me.Panel2.TabIndex = 16
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(15, 15)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowTemplate.Height = 32
        Me.DataGridView2.Size = New System.Drawing.Size(1293, 511)
        Me.DataGridView2.TabIndex = 14
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(395, 650)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(49, 29)
        Me.Label18.TabIndex = 58
        Me.Label18.Text = "KG"
        '
        'Perte_dbl
        '
        Me.Perte_dbl.DecimalPlaces = 2
        Me.Perte_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Perte_dbl.ForeColor = System.Drawing.Color.Silver
        Me.Perte_dbl.Location = New System.Drawing.Point(121, 633)
        Me.Perte_dbl.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.Perte_dbl.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.Perte_dbl.Name = "Perte_dbl"
        Me.Perte_dbl.ReadOnly = True
        Me.Perte_dbl.Size = New System.Drawing.Size(259, 62)
        Me.Perte_dbl.TabIndex = 57
        Me.Perte_dbl.TabStop = False
        Me.Perte_dbl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Perte_dbl.ThousandsSeparator = True
        Me.Perte_dbl.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(17, 652)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(68, 25)
        Me.Label19.TabIndex = 56
        Me.Label19.Text = "Perte"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(395, 491)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(49, 29)
        Me.Label20.TabIndex = 55
        Me.Label20.Text = "KG"
        '
        'Poids_old_dbl
        '
        Me.Poids_old_dbl.DecimalPlaces = 2
        Me.Poids_old_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Poids_old_dbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Poids_old_dbl.Location = New System.Drawing.Point(121, 474)
        Me.Poids_old_dbl.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.Poids_old_dbl.Minimum = New Decimal(New Integer() {3, 0, 0, -2147483648})
        Me.Poids_old_dbl.Name = "Poids_old_dbl"
        Me.Poids_old_dbl.ReadOnly = True
        Me.Poids_old_dbl.Size = New System.Drawing.Size(259, 62)
        Me.Poids_old_dbl.TabIndex = 54
        Me.Poids_old_dbl.TabStop = False
        Me.Poids_old_dbl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Poids_old_dbl.ThousandsSeparator = True
        Me.Poids_old_dbl.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(17, 480)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(84, 50)
        Me.Label21.TabIndex = 53
        Me.Label21.Text = "Ancien" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poids"
        '
        'ok_btn
        '
        Me.ok_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ok_btn.Location = New System.Drawing.Point(467, 256)
        Me.ok_btn.Name = "ok_btn"
        Me.ok_btn.Size = New System.Drawing.Size(75, 47)
        Me.ok_btn.TabIndex = 59
        Me.ok_btn.Text = "OK"
        Me.ok_btn.UseVisualStyleBackColor = True
        '
        'ConsommationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1924, 859)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "ConsommationForm"
        Me.Text = "Consommation des carcasses"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.poids_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Perte_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poids_old_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mrp_production_id_txt As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Valider_btn As Button
    Friend WithEvents poids_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Label7 As Label
    Friend WithEvents DateStart_dt As DateTimePicker
    Friend WithEvents serial_txt As TextBox
    Friend WithEvents produit_txt As TextBox
    Friend WithEvents Fournisseur_txt As TextBox
    Friend WithEvents OF_num_txt As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents produt_id_txt As TextBox
    Friend WithEvents manufacturing_lot_txt As TextBox
    Public WithEvents OF_product_id As TextBox
    Friend WithEvents SerialPort_txt As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Connect_btn As Button
    Friend WithEvents BallanceTimer As Timer
    Friend WithEvents DateAbattage_txt As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents DatePeremp_txt As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents DateContionnement_txt As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents DateProd_txt As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents GTN13_txt As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Produit_ar_txt As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Famille_ar_txt As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Famille_txt As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label17 As Label
    Friend WithEvents ModeBalance_box As ComboBox
    Friend WithEvents datareceivedBrute_txt As TextBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents Label18 As Label
    Friend WithEvents Perte_dbl As NumericUpDown
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Poids_old_dbl As NumericUpDown
    Friend WithEvents Label21 As Label
    Friend WithEvents ok_btn As Button
End Class
