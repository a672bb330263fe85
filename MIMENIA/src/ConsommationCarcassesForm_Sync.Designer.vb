<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConsommationCarcassesForm_Sync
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConsommationCarcassesForm_Sync))
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.id_of_txt = New System.Windows.Forms.TextBox()
    Me.GroupBox3 = New System.Windows.Forms.GroupBox()
    Me.delete_btn = New System.Windows.Forms.Button()
    Me.MP_DETAILS_Grid = New System.Windows.Forms.DataGridView()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.date_heure_txt = New System.Windows.Forms.TextBox()
    Me.abattage_lot_id_txt = New System.Windows.Forms.TextBox()
    Me.lot_abattage_txt = New System.Windows.Forms.TextBox()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.GroupBox2 = New System.Windows.Forms.GroupBox()
    Me.refresh_btn = New System.Windows.Forms.Button()
    Me.MP_Grid = New System.Windows.Forms.DataGridView()
    Me.Clear_OF_btn = New System.Windows.Forms.Button()
    Me.select_OF_btn = New System.Windows.Forms.Button()
    Me.num_of_txt = New System.Windows.Forms.TextBox()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.user_txt = New System.Windows.Forms.TextBox()
    Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
    Me.GroupBox4 = New System.Windows.Forms.GroupBox()
    Me.ProductReference_txt = New System.Windows.Forms.TextBox()
    Me.Label13 = New System.Windows.Forms.Label()
    Me.datareceivedBrute_txt = New System.Windows.Forms.TextBox()
    Me.ModeBalance_box = New System.Windows.Forms.ComboBox()
    Me.ok_btn = New System.Windows.Forms.Button()
    Me.Connect_btn = New System.Windows.Forms.Button()
    Me.LOTCODE_CONSOMME_txt = New System.Windows.Forms.TextBox()
    Me.Label14 = New System.Windows.Forms.Label()
    Me.ProductScanned_id_txt = New System.Windows.Forms.TextBox()
    Me.SerialPort_txt = New System.Windows.Forms.TextBox()
    Me.Label12 = New System.Windows.Forms.Label()
    Me.Label11 = New System.Windows.Forms.Label()
    Me.Perte_dbl = New System.Windows.Forms.NumericUpDown()
    Me.Label10 = New System.Windows.Forms.Label()
    Me.Ajouter_btn = New System.Windows.Forms.Button()
    Me.Poids_new_dbl = New System.Windows.Forms.NumericUpDown()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.Poids_old_dbl = New System.Windows.Forms.NumericUpDown()
    Me.Label9 = New System.Windows.Forms.Label()
    Me.BarCode_txt = New System.Windows.Forms.TextBox()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.ProductSCanned_txt = New System.Windows.Forms.TextBox()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.BallanceTimer = New System.Windows.Forms.Timer(Me.components)
    Me.GroupBox1.SuspendLayout()
    Me.GroupBox3.SuspendLayout()
    CType(Me.MP_DETAILS_Grid, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox2.SuspendLayout()
    CType(Me.MP_Grid, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox4.SuspendLayout()
    CType(Me.Perte_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Poids_new_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Poids_old_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'GroupBox1
    '
    Me.GroupBox1.Controls.Add(Me.id_of_txt)
    Me.GroupBox1.Controls.Add(Me.GroupBox3)
    Me.GroupBox1.Controls.Add(Me.Label2)
    Me.GroupBox1.Controls.Add(Me.date_heure_txt)
    Me.GroupBox1.Controls.Add(Me.abattage_lot_id_txt)
    Me.GroupBox1.Controls.Add(Me.lot_abattage_txt)
    Me.GroupBox1.Controls.Add(Me.Label5)
    Me.GroupBox1.Controls.Add(Me.GroupBox2)
    Me.GroupBox1.Controls.Add(Me.Clear_OF_btn)
    Me.GroupBox1.Controls.Add(Me.select_OF_btn)
    Me.GroupBox1.Controls.Add(Me.num_of_txt)
    Me.GroupBox1.Controls.Add(Me.Label4)
    Me.GroupBox1.Controls.Add(Me.Label1)
    Me.GroupBox1.Controls.Add(Me.user_txt)
    Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(819, 834)
    Me.GroupBox1.TabIndex = 0
    Me.GroupBox1.TabStop = False
    Me.GroupBox1.Text = "Consommation des carcasse"
    '
    'id_of_txt
    '
    Me.id_of_txt.Location = New System.Drawing.Point(259, 30)
    Me.id_of_txt.Name = "id_of_txt"
    Me.id_of_txt.ReadOnly = True
    Me.id_of_txt.Size = New System.Drawing.Size(71, 20)
    Me.id_of_txt.TabIndex = 21
    Me.id_of_txt.Tag = "abattage_lot_id"
    '
    'GroupBox3
    '
    Me.GroupBox3.Controls.Add(Me.delete_btn)
    Me.GroupBox3.Controls.Add(Me.MP_DETAILS_Grid)
    Me.GroupBox3.Location = New System.Drawing.Point(31, 395)
    Me.GroupBox3.Name = "GroupBox3"
    Me.GroupBox3.Size = New System.Drawing.Size(761, 426)
    Me.GroupBox3.TabIndex = 31
    Me.GroupBox3.TabStop = False
    Me.GroupBox3.Text = "Produit à consomer"
    '
    'delete_btn
    '
    Me.delete_btn.Location = New System.Drawing.Point(19, 34)
    Me.delete_btn.Name = "delete_btn"
    Me.delete_btn.Size = New System.Drawing.Size(41, 40)
    Me.delete_btn.TabIndex = 16
    Me.delete_btn.UseVisualStyleBackColor = True
    '
    'MP_DETAILS_Grid
    '
    Me.MP_DETAILS_Grid.AllowUserToAddRows = False
    Me.MP_DETAILS_Grid.AllowUserToDeleteRows = False
    Me.MP_DETAILS_Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
    DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
    DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.MP_DETAILS_Grid.DefaultCellStyle = DataGridViewCellStyle1
    Me.MP_DETAILS_Grid.Location = New System.Drawing.Point(19, 34)
    Me.MP_DETAILS_Grid.Name = "MP_DETAILS_Grid"
    Me.MP_DETAILS_Grid.ReadOnly = True
    Me.MP_DETAILS_Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.MP_DETAILS_Grid.Size = New System.Drawing.Size(723, 358)
    Me.MP_DETAILS_Grid.TabIndex = 0
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Location = New System.Drawing.Point(488, 64)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(64, 13)
    Me.Label2.TabIndex = 30
    Me.Label2.Text = "Date/Heure"
    '
    'date_heure_txt
    '
    Me.date_heure_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.date_heure_txt.Location = New System.Drawing.Point(556, 57)
    Me.date_heure_txt.Name = "date_heure_txt"
    Me.date_heure_txt.ReadOnly = True
    Me.date_heure_txt.Size = New System.Drawing.Size(236, 26)
    Me.date_heure_txt.TabIndex = 29
    Me.date_heure_txt.Tag = "num_effet"
    '
    'abattage_lot_id_txt
    '
    Me.abattage_lot_id_txt.Location = New System.Drawing.Point(259, 69)
    Me.abattage_lot_id_txt.Name = "abattage_lot_id_txt"
    Me.abattage_lot_id_txt.ReadOnly = True
    Me.abattage_lot_id_txt.Size = New System.Drawing.Size(71, 20)
    Me.abattage_lot_id_txt.TabIndex = 28
    Me.abattage_lot_id_txt.Tag = "abattage_lot_id"
    '
    'lot_abattage_txt
    '
    Me.lot_abattage_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lot_abattage_txt.Location = New System.Drawing.Point(103, 63)
    Me.lot_abattage_txt.Name = "lot_abattage_txt"
    Me.lot_abattage_txt.ReadOnly = True
    Me.lot_abattage_txt.Size = New System.Drawing.Size(250, 31)
    Me.lot_abattage_txt.TabIndex = 27
    Me.lot_abattage_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Location = New System.Drawing.Point(28, 72)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(68, 13)
    Me.Label5.TabIndex = 26
    Me.Label5.Text = "Lot Abattage"
    '
    'GroupBox2
    '
    Me.GroupBox2.Controls.Add(Me.refresh_btn)
    Me.GroupBox2.Controls.Add(Me.MP_Grid)
    Me.GroupBox2.Location = New System.Drawing.Point(31, 111)
    Me.GroupBox2.Name = "GroupBox2"
    Me.GroupBox2.Size = New System.Drawing.Size(761, 260)
    Me.GroupBox2.TabIndex = 24
    Me.GroupBox2.TabStop = False
    Me.GroupBox2.Text = "Produit à consomer"
    '
    'refresh_btn
    '
    Me.refresh_btn.Location = New System.Drawing.Point(19, 34)
    Me.refresh_btn.Name = "refresh_btn"
    Me.refresh_btn.Size = New System.Drawing.Size(41, 40)
    Me.refresh_btn.TabIndex = 15
    Me.refresh_btn.UseVisualStyleBackColor = True
    '
    'MP_Grid
    '
    Me.MP_Grid.AllowUserToAddRows = False
    Me.MP_Grid.AllowUserToDeleteRows = False
    Me.MP_Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
    DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
    DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.MP_Grid.DefaultCellStyle = DataGridViewCellStyle2
    Me.MP_Grid.Enabled = False
    Me.MP_Grid.Location = New System.Drawing.Point(19, 34)
    Me.MP_Grid.Name = "MP_Grid"
    Me.MP_Grid.ReadOnly = True
    Me.MP_Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.MP_Grid.Size = New System.Drawing.Size(723, 200)
    Me.MP_Grid.TabIndex = 0
    '
    'Clear_OF_btn
    '
    Me.Clear_OF_btn.Image = My.Resources.Resources._1418875939_edit_clear
    Me.Clear_OF_btn.Location = New System.Drawing.Point(409, 30)
    Me.Clear_OF_btn.Name = "Clear_OF_btn"
    Me.Clear_OF_btn.Size = New System.Drawing.Size(36, 23)
    Me.Clear_OF_btn.TabIndex = 23
    Me.Clear_OF_btn.UseVisualStyleBackColor = True
    '
    'select_OF_btn
    '
    Me.select_OF_btn.Location = New System.Drawing.Point(367, 30)
    Me.select_OF_btn.Name = "select_OF_btn"
    Me.select_OF_btn.Size = New System.Drawing.Size(36, 23)
    Me.select_OF_btn.TabIndex = 22
    Me.select_OF_btn.Text = "..."
    Me.select_OF_btn.UseVisualStyleBackColor = True
    '
    'num_of_txt
    '
    Me.num_of_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.num_of_txt.Location = New System.Drawing.Point(103, 26)
    Me.num_of_txt.Name = "num_of_txt"
    Me.num_of_txt.ReadOnly = True
    Me.num_of_txt.Size = New System.Drawing.Size(250, 31)
    Me.num_of_txt.TabIndex = 20
    Me.num_of_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Location = New System.Drawing.Point(28, 35)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(39, 13)
    Me.Label4.TabIndex = 19
    Me.Label4.Text = "OF N°:"
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(492, 29)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(53, 13)
    Me.Label1.TabIndex = 14
    Me.Label1.Text = "Utilisateur"
    '
    'user_txt
    '
    Me.user_txt.Location = New System.Drawing.Point(556, 26)
    Me.user_txt.Name = "user_txt"
    Me.user_txt.ReadOnly = True
    Me.user_txt.Size = New System.Drawing.Size(236, 20)
    Me.user_txt.TabIndex = 13
    Me.user_txt.Tag = "num_effet"
    '
    'Timer1
    '
    Me.Timer1.Enabled = True
    Me.Timer1.Interval = 5000
    '
    'GroupBox4
    '
    Me.GroupBox4.Controls.Add(Me.ProductReference_txt)
    Me.GroupBox4.Controls.Add(Me.Label13)
    Me.GroupBox4.Controls.Add(Me.datareceivedBrute_txt)
    Me.GroupBox4.Controls.Add(Me.ModeBalance_box)
    Me.GroupBox4.Controls.Add(Me.ok_btn)
    Me.GroupBox4.Controls.Add(Me.Connect_btn)
    Me.GroupBox4.Controls.Add(Me.LOTCODE_CONSOMME_txt)
    Me.GroupBox4.Controls.Add(Me.Label14)
    Me.GroupBox4.Controls.Add(Me.ProductScanned_id_txt)
    Me.GroupBox4.Controls.Add(Me.SerialPort_txt)
    Me.GroupBox4.Controls.Add(Me.Label12)
    Me.GroupBox4.Controls.Add(Me.Label11)
    Me.GroupBox4.Controls.Add(Me.Perte_dbl)
    Me.GroupBox4.Controls.Add(Me.Label10)
    Me.GroupBox4.Controls.Add(Me.Ajouter_btn)
    Me.GroupBox4.Controls.Add(Me.Poids_new_dbl)
    Me.GroupBox4.Controls.Add(Me.Label7)
    Me.GroupBox4.Controls.Add(Me.Label8)
    Me.GroupBox4.Controls.Add(Me.Poids_old_dbl)
    Me.GroupBox4.Controls.Add(Me.Label9)
    Me.GroupBox4.Controls.Add(Me.BarCode_txt)
    Me.GroupBox4.Controls.Add(Me.Label6)
    Me.GroupBox4.Controls.Add(Me.ProductSCanned_txt)
    Me.GroupBox4.Controls.Add(Me.Label3)
    Me.GroupBox4.Location = New System.Drawing.Point(849, 12)
    Me.GroupBox4.Name = "GroupBox4"
    Me.GroupBox4.Size = New System.Drawing.Size(606, 680)
    Me.GroupBox4.TabIndex = 1
    Me.GroupBox4.TabStop = False
    Me.GroupBox4.Text = "Consomer"
    '
    'ProductReference_txt
    '
    Me.ProductReference_txt.Location = New System.Drawing.Point(417, 126)
    Me.ProductReference_txt.Name = "ProductReference_txt"
    Me.ProductReference_txt.ReadOnly = True
    Me.ProductReference_txt.Size = New System.Drawing.Size(172, 20)
    Me.ProductReference_txt.TabIndex = 44
    Me.ProductReference_txt.Tag = "reference"
    '
    'Label13
    '
    Me.Label13.AutoSize = True
    Me.Label13.Location = New System.Drawing.Point(116, 585)
    Me.Label13.Name = "Label13"
    Me.Label13.Size = New System.Drawing.Size(91, 13)
    Me.Label13.TabIndex = 43
    Me.Label13.Text = "MODE (ballance):"
    '
    'datareceivedBrute_txt
    '
    Me.datareceivedBrute_txt.Location = New System.Drawing.Point(16, 266)
    Me.datareceivedBrute_txt.Name = "datareceivedBrute_txt"
    Me.datareceivedBrute_txt.Size = New System.Drawing.Size(464, 20)
    Me.datareceivedBrute_txt.TabIndex = 42
    Me.datareceivedBrute_txt.TabStop = False
    '
    'ModeBalance_box
    '
    Me.ModeBalance_box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.ModeBalance_box.FormattingEnabled = True
    Me.ModeBalance_box.Items.AddRange(New Object() {"Mode01", "Mode02"})
    Me.ModeBalance_box.Location = New System.Drawing.Point(119, 610)
    Me.ModeBalance_box.Name = "ModeBalance_box"
    Me.ModeBalance_box.Size = New System.Drawing.Size(121, 21)
    Me.ModeBalance_box.TabIndex = 42
    '
    'ok_btn
    '
    Me.ok_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ok_btn.Location = New System.Drawing.Point(503, 192)
    Me.ok_btn.Name = "ok_btn"
    Me.ok_btn.Size = New System.Drawing.Size(75, 49)
    Me.ok_btn.TabIndex = 41
    Me.ok_btn.Text = "OK"
    Me.ok_btn.UseVisualStyleBackColor = True
    '
    'Connect_btn
    '
    Me.Connect_btn.Location = New System.Drawing.Point(13, 637)
    Me.Connect_btn.Name = "Connect_btn"
    Me.Connect_btn.Size = New System.Drawing.Size(80, 23)
    Me.Connect_btn.TabIndex = 41
    Me.Connect_btn.TabStop = False
    Me.Connect_btn.Tag = "0"
    Me.Connect_btn.Text = "Connect"
    Me.Connect_btn.UseVisualStyleBackColor = True
    '
    'LOTCODE_CONSOMME_txt
    '
    Me.LOTCODE_CONSOMME_txt.Location = New System.Drawing.Point(115, 152)
    Me.LOTCODE_CONSOMME_txt.Name = "LOTCODE_CONSOMME_txt"
    Me.LOTCODE_CONSOMME_txt.ReadOnly = True
    Me.LOTCODE_CONSOMME_txt.Size = New System.Drawing.Size(172, 20)
    Me.LOTCODE_CONSOMME_txt.TabIndex = 40
    Me.LOTCODE_CONSOMME_txt.Tag = ""
    '
    'Label14
    '
    Me.Label14.AutoSize = True
    Me.Label14.Location = New System.Drawing.Point(12, 585)
    Me.Label14.Name = "Label14"
    Me.Label14.Size = New System.Drawing.Size(83, 13)
    Me.Label14.TabIndex = 40
    Me.Label14.Text = "COM (ballance):"
    '
    'ProductScanned_id_txt
    '
    Me.ProductScanned_id_txt.Location = New System.Drawing.Point(115, 126)
    Me.ProductScanned_id_txt.Name = "ProductScanned_id_txt"
    Me.ProductScanned_id_txt.ReadOnly = True
    Me.ProductScanned_id_txt.Size = New System.Drawing.Size(172, 20)
    Me.ProductScanned_id_txt.TabIndex = 32
    Me.ProductScanned_id_txt.Tag = "num_effet"
    '
    'SerialPort_txt
    '
    Me.SerialPort_txt.Location = New System.Drawing.Point(13, 611)
    Me.SerialPort_txt.Name = "SerialPort_txt"
    Me.SerialPort_txt.Size = New System.Drawing.Size(82, 20)
    Me.SerialPort_txt.TabIndex = 39
    Me.SerialPort_txt.TabStop = False
    Me.SerialPort_txt.Text = "COM3"
    '
    'Label12
    '
    Me.Label12.AutoSize = True
    Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label12.Location = New System.Drawing.Point(389, 486)
    Me.Label12.Name = "Label12"
    Me.Label12.Size = New System.Drawing.Size(49, 29)
    Me.Label12.TabIndex = 39
    Me.Label12.Text = "KG"
    '
    'Label11
    '
    Me.Label11.AutoSize = True
    Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label11.Location = New System.Drawing.Point(389, 406)
    Me.Label11.Name = "Label11"
    Me.Label11.Size = New System.Drawing.Size(49, 29)
    Me.Label11.TabIndex = 38
    Me.Label11.Text = "KG"
    '
    'Perte_dbl
    '
    Me.Perte_dbl.DecimalPlaces = 2
    Me.Perte_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Perte_dbl.ForeColor = System.Drawing.Color.Silver
    Me.Perte_dbl.Location = New System.Drawing.Point(115, 469)
    Me.Perte_dbl.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
    Me.Perte_dbl.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
    Me.Perte_dbl.Name = "Perte_dbl"
    Me.Perte_dbl.Size = New System.Drawing.Size(259, 62)
    Me.Perte_dbl.TabIndex = 37
    Me.Perte_dbl.TabStop = False
    Me.Perte_dbl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.Perte_dbl.ThousandsSeparator = True
    Me.Perte_dbl.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
    '
    'Label10
    '
    Me.Label10.AutoSize = True
    Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label10.Location = New System.Drawing.Point(11, 488)
    Me.Label10.Name = "Label10"
    Me.Label10.Size = New System.Drawing.Size(68, 25)
    Me.Label10.TabIndex = 36
    Me.Label10.Text = "Perte"
    '
    'Ajouter_btn
    '
    Me.Ajouter_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Ajouter_btn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.Ajouter_btn.Location = New System.Drawing.Point(256, 580)
    Me.Ajouter_btn.Name = "Ajouter_btn"
    Me.Ajouter_btn.Size = New System.Drawing.Size(224, 74)
    Me.Ajouter_btn.TabIndex = 35
    Me.Ajouter_btn.Text = "Consommer"
    Me.Ajouter_btn.UseVisualStyleBackColor = True
    '
    'Poids_new_dbl
    '
    Me.Poids_new_dbl.DecimalPlaces = 2
    Me.Poids_new_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Poids_new_dbl.ForeColor = System.Drawing.Color.Red
    Me.Poids_new_dbl.Location = New System.Drawing.Point(115, 389)
    Me.Poids_new_dbl.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
    Me.Poids_new_dbl.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
    Me.Poids_new_dbl.Name = "Poids_new_dbl"
    Me.Poids_new_dbl.Size = New System.Drawing.Size(259, 62)
    Me.Poids_new_dbl.TabIndex = 34
    Me.Poids_new_dbl.TabStop = False
    Me.Poids_new_dbl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.Poids_new_dbl.ThousandsSeparator = True
    Me.Poids_new_dbl.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
    '
    'Label7
    '
    Me.Label7.AutoSize = True
    Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label7.Location = New System.Drawing.Point(11, 395)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(105, 50)
    Me.Label7.TabIndex = 33
    Me.Label7.Text = "Nouveau" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poids"
    '
    'Label8
    '
    Me.Label8.AutoSize = True
    Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8.Location = New System.Drawing.Point(389, 328)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(49, 29)
    Me.Label8.TabIndex = 32
    Me.Label8.Text = "KG"
    '
    'Poids_old_dbl
    '
    Me.Poids_old_dbl.DecimalPlaces = 2
    Me.Poids_old_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Poids_old_dbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.Poids_old_dbl.Location = New System.Drawing.Point(115, 311)
    Me.Poids_old_dbl.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
    Me.Poids_old_dbl.Minimum = New Decimal(New Integer() {3, 0, 0, -2147483648})
    Me.Poids_old_dbl.Name = "Poids_old_dbl"
    Me.Poids_old_dbl.Size = New System.Drawing.Size(259, 62)
    Me.Poids_old_dbl.TabIndex = 31
    Me.Poids_old_dbl.TabStop = False
    Me.Poids_old_dbl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.Poids_old_dbl.ThousandsSeparator = True
    Me.Poids_old_dbl.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
    '
    'Label9
    '
    Me.Label9.AutoSize = True
    Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label9.Location = New System.Drawing.Point(11, 317)
    Me.Label9.Name = "Label9"
    Me.Label9.Size = New System.Drawing.Size(84, 50)
    Me.Label9.TabIndex = 30
    Me.Label9.Text = "Ancien" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poids"
    '
    'BarCode_txt
    '
    Me.BarCode_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BarCode_txt.Location = New System.Drawing.Point(115, 192)
    Me.BarCode_txt.Name = "BarCode_txt"
    Me.BarCode_txt.Size = New System.Drawing.Size(365, 49)
    Me.BarCode_txt.TabIndex = 29
    Me.BarCode_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label6
    '
    Me.Label6.AutoSize = True
    Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label6.Location = New System.Drawing.Point(11, 204)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(76, 25)
    Me.Label6.TabIndex = 28
    Me.Label6.Text = "CODE"
    '
    'ProductSCanned_txt
    '
    Me.ProductSCanned_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ProductSCanned_txt.Location = New System.Drawing.Point(115, 36)
    Me.ProductSCanned_txt.Multiline = True
    Me.ProductSCanned_txt.Name = "ProductSCanned_txt"
    Me.ProductSCanned_txt.ReadOnly = True
    Me.ProductSCanned_txt.Size = New System.Drawing.Size(474, 84)
    Me.ProductSCanned_txt.TabIndex = 25
    Me.ProductSCanned_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
    Me.Label3.Location = New System.Drawing.Point(11, 66)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(87, 25)
    Me.Label3.TabIndex = 24
    Me.Label3.Text = "Produit"
    '
    'BallanceTimer
    '
    '
    'ConsommationCarcassesForm_Sync
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1480, 851)
    Me.Controls.Add(Me.GroupBox4)
    Me.Controls.Add(Me.GroupBox1)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "ConsommationCarcassesForm_Sync"
    Me.Text = "Consommation des Carcasses"
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    Me.GroupBox3.ResumeLayout(False)
    CType(Me.MP_DETAILS_Grid, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox2.ResumeLayout(False)
    CType(Me.MP_Grid, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox4.ResumeLayout(False)
    Me.GroupBox4.PerformLayout()
    CType(Me.Perte_dbl, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Poids_new_dbl, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Poids_old_dbl, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
  Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
  Friend WithEvents refresh_btn As System.Windows.Forms.Button
  Friend WithEvents MP_Grid As System.Windows.Forms.DataGridView
  Friend WithEvents Clear_OF_btn As System.Windows.Forms.Button
  Friend WithEvents select_OF_btn As System.Windows.Forms.Button
  Friend WithEvents id_of_txt As System.Windows.Forms.TextBox
  Friend WithEvents num_of_txt As System.Windows.Forms.TextBox
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents user_txt As System.Windows.Forms.TextBox
  Friend WithEvents abattage_lot_id_txt As System.Windows.Forms.TextBox
  Friend WithEvents lot_abattage_txt As System.Windows.Forms.TextBox
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
  Friend WithEvents MP_DETAILS_Grid As System.Windows.Forms.DataGridView
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents date_heure_txt As System.Windows.Forms.TextBox
  Friend WithEvents Timer1 As System.Windows.Forms.Timer
  Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
  Friend WithEvents BarCode_txt As System.Windows.Forms.TextBox
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents ProductSCanned_txt As System.Windows.Forms.TextBox
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents Label12 As System.Windows.Forms.Label
  Friend WithEvents Label11 As System.Windows.Forms.Label
  Friend WithEvents Perte_dbl As System.Windows.Forms.NumericUpDown
  Friend WithEvents Label10 As System.Windows.Forms.Label
  Friend WithEvents Ajouter_btn As System.Windows.Forms.Button
  Friend WithEvents Poids_new_dbl As System.Windows.Forms.NumericUpDown
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents Label8 As System.Windows.Forms.Label
  Friend WithEvents Poids_old_dbl As System.Windows.Forms.NumericUpDown
  Friend WithEvents Label9 As System.Windows.Forms.Label
  Friend WithEvents ProductScanned_id_txt As System.Windows.Forms.TextBox
  Friend WithEvents LOTCODE_CONSOMME_txt As System.Windows.Forms.TextBox
  Friend WithEvents delete_btn As System.Windows.Forms.Button
  Friend WithEvents ok_btn As System.Windows.Forms.Button
  Friend WithEvents BallanceTimer As System.Windows.Forms.Timer
  Friend WithEvents datareceivedBrute_txt As System.Windows.Forms.TextBox
  Friend WithEvents Label13 As System.Windows.Forms.Label
  Friend WithEvents ModeBalance_box As System.Windows.Forms.ComboBox
  Friend WithEvents Connect_btn As System.Windows.Forms.Button
  Friend WithEvents Label14 As System.Windows.Forms.Label
  Friend WithEvents SerialPort_txt As System.Windows.Forms.TextBox
  Friend WithEvents ProductReference_txt As System.Windows.Forms.TextBox
End Class
