<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecuperationForm
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RecuperationForm))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.NumBon_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ChargerDonnees_btn = New DevComponents.DotNetBar.ButtonX()
        Me.SelectClient_btn = New DevComponents.DotNetBar.ButtonX()
        Me.nom_client_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Id_clientTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.OrdresReparation_radio = New System.Windows.Forms.RadioButton()
        Me.Proforma_radio = New System.Windows.Forms.RadioButton()
        Me.CommandesClients_radio = New System.Windows.Forms.RadioButton()
        Me.FacturesVentes_radio = New System.Windows.Forms.RadioButton()
        Me.CommandeFournisseur_radio = New System.Windows.Forms.RadioButton()
        Me.AvoirVentes_radio = New System.Windows.Forms.RadioButton()
        Me.FacturesAchat_radio = New System.Windows.Forms.RadioButton()
        Me.BonLivraison_radio = New System.Windows.Forms.RadioButton()
        Me.AvoirAchat_radio = New System.Windows.Forms.RadioButton()
        Me.BonReception_radio = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.EffetDataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.num_effet = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Ligne_EffetDataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.DataGridViewTextBoxColumn10 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.DataGridViewTextBoxColumn9 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.DataGridViewTextBoxColumn8 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.EffetDataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.Ligne_EffetDataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.NumBon_txt)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ChargerDonnees_btn)
        Me.Panel1.Controls.Add(Me.SelectClient_btn)
        Me.Panel1.Controls.Add(Me.nom_client_txt)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Id_clientTextBox)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(440, 200)
        Me.Panel1.TabIndex = 0
        '
        'NumBon_txt
        '
        '
        '
        '
        Me.NumBon_txt.Border.Class = "TextBoxBorder"
        Me.NumBon_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NumBon_txt.ButtonCustom.Tooltip = ""
        Me.NumBon_txt.ButtonCustom2.Tooltip = ""
        Me.NumBon_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumBon_txt.Location = New System.Drawing.Point(77, 167)
        Me.NumBon_txt.Name = "NumBon_txt"
        Me.NumBon_txt.PreventEnterBeep = True
        Me.NumBon_txt.Size = New System.Drawing.Size(161, 24)
        Me.NumBon_txt.TabIndex = 46
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(12, 173)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 13)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "N° de Bon:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(12, 144)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 13)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "Nom:"
        '
        'ChargerDonnees_btn
        '
        Me.ChargerDonnees_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ChargerDonnees_btn.Image = CType(resources.GetObject("ChargerDonnees_btn.Image"), System.Drawing.Image)
        Me.ChargerDonnees_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ChargerDonnees_btn.Location = New System.Drawing.Point(244, 167)
        Me.ChargerDonnees_btn.Name = "ChargerDonnees_btn"
        Me.ChargerDonnees_btn.Size = New System.Drawing.Size(138, 24)
        Me.ChargerDonnees_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ChargerDonnees_btn.TabIndex = 44
        Me.ChargerDonnees_btn.Text = "Récupérer"
        '
        'SelectClient_btn
        '
        Me.SelectClient_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectClient_btn.Image = CType(resources.GetObject("SelectClient_btn.Image"), System.Drawing.Image)
        Me.SelectClient_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.SelectClient_btn.Location = New System.Drawing.Point(244, 140)
        Me.SelectClient_btn.Name = "SelectClient_btn"
        Me.SelectClient_btn.Size = New System.Drawing.Size(25, 21)
        Me.SelectClient_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SelectClient_btn.TabIndex = 44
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
        Me.nom_client_txt.Location = New System.Drawing.Point(50, 138)
        Me.nom_client_txt.Name = "nom_client_txt"
        Me.nom_client_txt.PreventEnterBeep = True
        Me.nom_client_txt.ReadOnly = True
        Me.nom_client_txt.Size = New System.Drawing.Size(188, 24)
        Me.nom_client_txt.TabIndex = 43
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(275, 144)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Code:"
        '
        'Id_clientTextBox
        '
        Me.Id_clientTextBox.Location = New System.Drawing.Point(312, 140)
        Me.Id_clientTextBox.Name = "Id_clientTextBox"
        Me.Id_clientTextBox.ReadOnly = True
        Me.Id_clientTextBox.Size = New System.Drawing.Size(70, 20)
        Me.Id_clientTextBox.TabIndex = 40
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.OrdresReparation_radio)
        Me.GroupBox1.Controls.Add(Me.Proforma_radio)
        Me.GroupBox1.Controls.Add(Me.CommandesClients_radio)
        Me.GroupBox1.Controls.Add(Me.FacturesVentes_radio)
        Me.GroupBox1.Controls.Add(Me.CommandeFournisseur_radio)
        Me.GroupBox1.Controls.Add(Me.AvoirVentes_radio)
        Me.GroupBox1.Controls.Add(Me.FacturesAchat_radio)
        Me.GroupBox1.Controls.Add(Me.BonLivraison_radio)
        Me.GroupBox1.Controls.Add(Me.AvoirAchat_radio)
        Me.GroupBox1.Controls.Add(Me.BonReception_radio)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(428, 131)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Récupération Données de ?"
        '
        'OrdresReparation_radio
        '
        Me.OrdresReparation_radio.AutoSize = True
        Me.OrdresReparation_radio.Location = New System.Drawing.Point(13, 97)
        Me.OrdresReparation_radio.Name = "OrdresReparation_radio"
        Me.OrdresReparation_radio.Size = New System.Drawing.Size(121, 17)
        Me.OrdresReparation_radio.TabIndex = 1
        Me.OrdresReparation_radio.TabStop = True
        Me.OrdresReparation_radio.Text = "Ordres de réparation"
        Me.OrdresReparation_radio.UseVisualStyleBackColor = True
        '
        'Proforma_radio
        '
        Me.Proforma_radio.AutoSize = True
        Me.Proforma_radio.Location = New System.Drawing.Point(229, 97)
        Me.Proforma_radio.Name = "Proforma_radio"
        Me.Proforma_radio.Size = New System.Drawing.Size(72, 17)
        Me.Proforma_radio.TabIndex = 0
        Me.Proforma_radio.TabStop = True
        Me.Proforma_radio.Text = "Proformas"
        Me.Proforma_radio.UseVisualStyleBackColor = True
        '
        'CommandesClients_radio
        '
        Me.CommandesClients_radio.AutoSize = True
        Me.CommandesClients_radio.Location = New System.Drawing.Point(229, 78)
        Me.CommandesClients_radio.Name = "CommandesClients_radio"
        Me.CommandesClients_radio.Size = New System.Drawing.Size(117, 17)
        Me.CommandesClients_radio.TabIndex = 0
        Me.CommandesClients_radio.TabStop = True
        Me.CommandesClients_radio.Text = "Commandes Clients"
        Me.CommandesClients_radio.UseVisualStyleBackColor = True
        '
        'FacturesVentes_radio
        '
        Me.FacturesVentes_radio.AutoSize = True
        Me.FacturesVentes_radio.Location = New System.Drawing.Point(229, 40)
        Me.FacturesVentes_radio.Name = "FacturesVentes_radio"
        Me.FacturesVentes_radio.Size = New System.Drawing.Size(111, 17)
        Me.FacturesVentes_radio.TabIndex = 0
        Me.FacturesVentes_radio.TabStop = True
        Me.FacturesVentes_radio.Text = "Factures de vente"
        Me.FacturesVentes_radio.UseVisualStyleBackColor = True
        '
        'CommandeFournisseur_radio
        '
        Me.CommandeFournisseur_radio.AutoSize = True
        Me.CommandeFournisseur_radio.Location = New System.Drawing.Point(13, 78)
        Me.CommandeFournisseur_radio.Name = "CommandeFournisseur_radio"
        Me.CommandeFournisseur_radio.Size = New System.Drawing.Size(137, 17)
        Me.CommandeFournisseur_radio.TabIndex = 0
        Me.CommandeFournisseur_radio.TabStop = True
        Me.CommandeFournisseur_radio.Text = "Commandes fournisseur"
        Me.CommandeFournisseur_radio.UseVisualStyleBackColor = True
        '
        'AvoirVentes_radio
        '
        Me.AvoirVentes_radio.AutoSize = True
        Me.AvoirVentes_radio.Location = New System.Drawing.Point(229, 59)
        Me.AvoirVentes_radio.Name = "AvoirVentes_radio"
        Me.AvoirVentes_radio.Size = New System.Drawing.Size(99, 17)
        Me.AvoirVentes_radio.TabIndex = 0
        Me.AvoirVentes_radio.TabStop = True
        Me.AvoirVentes_radio.Text = "Avoirs de vente"
        Me.AvoirVentes_radio.UseVisualStyleBackColor = True
        '
        'FacturesAchat_radio
        '
        Me.FacturesAchat_radio.AutoSize = True
        Me.FacturesAchat_radio.Location = New System.Drawing.Point(13, 40)
        Me.FacturesAchat_radio.Name = "FacturesAchat_radio"
        Me.FacturesAchat_radio.Size = New System.Drawing.Size(104, 17)
        Me.FacturesAchat_radio.TabIndex = 0
        Me.FacturesAchat_radio.TabStop = True
        Me.FacturesAchat_radio.Text = "Factures d'achat"
        Me.FacturesAchat_radio.UseVisualStyleBackColor = True
        '
        'BonLivraison_radio
        '
        Me.BonLivraison_radio.AutoSize = True
        Me.BonLivraison_radio.Location = New System.Drawing.Point(229, 21)
        Me.BonLivraison_radio.Name = "BonLivraison_radio"
        Me.BonLivraison_radio.Size = New System.Drawing.Size(100, 17)
        Me.BonLivraison_radio.TabIndex = 0
        Me.BonLivraison_radio.TabStop = True
        Me.BonLivraison_radio.Text = "Bon de livraison"
        Me.BonLivraison_radio.UseVisualStyleBackColor = True
        '
        'AvoirAchat_radio
        '
        Me.AvoirAchat_radio.AutoSize = True
        Me.AvoirAchat_radio.Location = New System.Drawing.Point(13, 59)
        Me.AvoirAchat_radio.Name = "AvoirAchat_radio"
        Me.AvoirAchat_radio.Size = New System.Drawing.Size(87, 17)
        Me.AvoirAchat_radio.TabIndex = 0
        Me.AvoirAchat_radio.TabStop = True
        Me.AvoirAchat_radio.Text = "Avoir d'achat"
        Me.AvoirAchat_radio.UseVisualStyleBackColor = True
        '
        'BonReception_radio
        '
        Me.BonReception_radio.AutoSize = True
        Me.BonReception_radio.Location = New System.Drawing.Point(13, 21)
        Me.BonReception_radio.Name = "BonReception_radio"
        Me.BonReception_radio.Size = New System.Drawing.Size(106, 17)
        Me.BonReception_radio.TabIndex = 0
        Me.BonReception_radio.TabStop = True
        Me.BonReception_radio.Text = "Bon de réception"
        Me.BonReception_radio.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.EffetDataGridViewX)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 200)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(440, 143)
        Me.Panel2.TabIndex = 1
        '
        'EffetDataGridViewX
        '
        Me.EffetDataGridViewX.AllowUserToAddRows = False
        Me.EffetDataGridViewX.AllowUserToDeleteRows = False
        Me.EffetDataGridViewX.BackgroundColor = System.Drawing.Color.White
        Me.EffetDataGridViewX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EffetDataGridViewX.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.EffetDataGridViewX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EffetDataGridViewX.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.num_effet, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.EffetDataGridViewX.DefaultCellStyle = DataGridViewCellStyle5
        Me.EffetDataGridViewX.EnableHeadersVisualStyles = False
        Me.EffetDataGridViewX.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.EffetDataGridViewX.Location = New System.Drawing.Point(5, 5)
        Me.EffetDataGridViewX.Name = "EffetDataGridViewX"
        Me.EffetDataGridViewX.ReadOnly = True
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EffetDataGridViewX.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.EffetDataGridViewX.RowHeadersWidth = 10
        Me.EffetDataGridViewX.Size = New System.Drawing.Size(428, 127)
        Me.EffetDataGridViewX.TabIndex = 0
        '
        'num_effet
        '
        Me.num_effet.DataPropertyName = "num_effet"
        Me.num_effet.HeaderText = "Pièce N°"
        Me.num_effet.Name = "num_effet"
        Me.num_effet.ReadOnly = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Ligne_EffetDataGridViewX)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 343)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(440, 134)
        Me.Panel3.TabIndex = 2
        '
        'Ligne_EffetDataGridViewX
        '
        Me.Ligne_EffetDataGridViewX.AllowUserToAddRows = False
        Me.Ligne_EffetDataGridViewX.AllowUserToDeleteRows = False
        Me.Ligne_EffetDataGridViewX.BackgroundColor = System.Drawing.Color.White
        Me.Ligne_EffetDataGridViewX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Ligne_EffetDataGridViewX.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Ligne_EffetDataGridViewX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ligne_EffetDataGridViewX.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Ligne_EffetDataGridViewX.DefaultCellStyle = DataGridViewCellStyle7
        Me.Ligne_EffetDataGridViewX.EnableHeadersVisualStyles = False
        Me.Ligne_EffetDataGridViewX.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.Ligne_EffetDataGridViewX.Location = New System.Drawing.Point(5, 5)
        Me.Ligne_EffetDataGridViewX.Name = "Ligne_EffetDataGridViewX"
        Me.Ligne_EffetDataGridViewX.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Ligne_EffetDataGridViewX.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Ligne_EffetDataGridViewX.RowHeadersWidth = 10
        Me.Ligne_EffetDataGridViewX.Size = New System.Drawing.Size(428, 123)
        Me.Ligne_EffetDataGridViewX.TabIndex = 0
        '
        'DataGridViewTextBoxColumn10
        '
        '
        '
        '
        Me.DataGridViewTextBoxColumn10.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.DataGridViewTextBoxColumn10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DataGridViewTextBoxColumn10.ButtonClear.Tooltip = ""
        Me.DataGridViewTextBoxColumn10.ButtonCustom.Tooltip = ""
        Me.DataGridViewTextBoxColumn10.ButtonCustom2.Tooltip = ""
        Me.DataGridViewTextBoxColumn10.ButtonDropDown.Tooltip = ""
        Me.DataGridViewTextBoxColumn10.ButtonFreeText.Tooltip = ""
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "tva"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn10.HeaderText = "TVA"
        Me.DataGridViewTextBoxColumn10.Increment = 1.0R
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn10.Width = 50
        '
        'DataGridViewTextBoxColumn9
        '
        '
        '
        '
        Me.DataGridViewTextBoxColumn9.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.DataGridViewTextBoxColumn9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DataGridViewTextBoxColumn9.ButtonClear.Tooltip = ""
        Me.DataGridViewTextBoxColumn9.ButtonCustom.Tooltip = ""
        Me.DataGridViewTextBoxColumn9.ButtonCustom2.Tooltip = ""
        Me.DataGridViewTextBoxColumn9.ButtonDropDown.Tooltip = ""
        Me.DataGridViewTextBoxColumn9.ButtonFreeText.Tooltip = ""
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "prix_u"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn9.HeaderText = "P.U HT"
        Me.DataGridViewTextBoxColumn9.Increment = 1.0R
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        '
        '
        '
        Me.DataGridViewTextBoxColumn8.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.DataGridViewTextBoxColumn8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DataGridViewTextBoxColumn8.ButtonClear.Tooltip = ""
        Me.DataGridViewTextBoxColumn8.ButtonCustom.Tooltip = ""
        Me.DataGridViewTextBoxColumn8.ButtonCustom2.Tooltip = ""
        Me.DataGridViewTextBoxColumn8.ButtonDropDown.Tooltip = ""
        Me.DataGridViewTextBoxColumn8.ButtonFreeText.Tooltip = ""
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Quantite"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn8.HeaderText = "Qte"
        Me.DataGridViewTextBoxColumn8.Increment = 1.0R
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn8.Width = 50
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Designation"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Designation"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "reference"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Ref"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 70
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "num"
        Me.DataGridViewTextBoxColumn2.HeaderText = "N°"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 25
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "tiers"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Tiers"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "date_effet"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'RecuperationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ClientSize = New System.Drawing.Size(440, 478)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RecuperationForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Récuperation de données"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.EffetDataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.Ligne_EffetDataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents EffetDataGridViewX As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents num_effet As DataGridViewTextBoxColumn
    Friend WithEvents Ligne_EffetDataGridViewX As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents BonReception_radio As RadioButton
    Friend WithEvents Proforma_radio As RadioButton
    Friend WithEvents CommandesClients_radio As RadioButton
    Friend WithEvents FacturesVentes_radio As RadioButton
    Friend WithEvents CommandeFournisseur_radio As RadioButton
    Friend WithEvents AvoirVentes_radio As RadioButton
    Friend WithEvents BonLivraison_radio As RadioButton
    Friend WithEvents AvoirAchat_radio As RadioButton
    Friend WithEvents Label1 As Label
    Friend WithEvents SelectClient_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents nom_client_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label2 As Label
    Friend WithEvents Id_clientTextBox As TextBox
    Friend WithEvents ChargerDonnees_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents OrdresReparation_radio As RadioButton
    Friend WithEvents FacturesAchat_radio As RadioButton
    Friend WithEvents NumBon_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label3 As Label
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
End Class
