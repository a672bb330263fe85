<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InventaireEnteteForm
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
        Dim Date_effetLabel As System.Windows.Forms.Label
        Dim RemarqueLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InventaireEnteteForm))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Ligne_VenteDataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Panel3 = New System.Windows.Forms.Panel()
        Importer_btn = New DevExpress.XtraEditors.SimpleButton()
        ButtonX1 = New DevExpress.XtraEditors.SimpleButton()
        ButtonX7 = New DevExpress.XtraEditors.SimpleButton()
        ButtonX6 = New DevExpress.XtraEditors.SimpleButton()
        ImprimerSide_btn = New DevExpress.XtraEditors.SimpleButton()
        Devalider_btn = New DevExpress.XtraEditors.SimpleButton()
        SupprimerLigne_btn = New DevExpress.XtraEditors.SimpleButton()
        ModifierLigne_btn = New DevExpress.XtraEditors.SimpleButton()
        AjouterLigne_btn = New DevExpress.XtraEditors.SimpleButton()
        Enregistrer_btn = New DevExpress.XtraEditors.SimpleButton()
        ValiderSide_btn = New DevExpress.XtraEditors.SimpleButton()
        Panel1 = New System.Windows.Forms.Panel()
        Observation_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        IsValide_check = New System.Windows.Forms.CheckBox()
        Type_effetLabel1 = New System.Windows.Forms.Label()
        Date_dte = New System.Windows.Forms.DateTimePicker()
        INVID_txt = New System.Windows.Forms.TextBox()
        ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        ARTID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        ARTDESIGNATION = New System.Windows.Forms.DataGridViewTextBoxColumn()
        QTETHEORIQUES = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        QTEPHYSIQUES = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        QTEECARTS = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        QTETHEORIQUEF = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        QTEPHYSIQUEF = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        QTEECARTF = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        CUMP = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        AMOUNTS = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        AMOUNTF = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        LOTID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        TAILLEID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        LOTCODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        TAILLECODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        INVID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        NOTE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Date_effetLabel = New System.Windows.Forms.Label()
        RemarqueLabel = New System.Windows.Forms.Label()
        CType(Ligne_VenteDataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        Panel3.SuspendLayout()
        Panel1.SuspendLayout()
        SuspendLayout()
        ' Date_effetLabel
        Date_effetLabel.AutoSize = True
        Date_effetLabel.Location = New System.Drawing.Point(48, 53)
        Date_effetLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Date_effetLabel.Name = "Date_effetLabel"
        Date_effetLabel.Size = New System.Drawing.Size(38, 16)
        Date_effetLabel.TabIndex = 2
        Date_effetLabel.Text = "Date:"
        ' RemarqueLabel
        RemarqueLabel.AutoSize = True
        RemarqueLabel.Location = New System.Drawing.Point(443, 20)
        RemarqueLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RemarqueLabel.Name = "RemarqueLabel"
        RemarqueLabel.Size = New System.Drawing.Size(71, 16)
        RemarqueLabel.TabIndex = 41
        RemarqueLabel.Text = "Remarque:"
        ' Ligne_VenteDataGridViewX
        Ligne_VenteDataGridViewX.AllowUserToAddRows = False
        Ligne_VenteDataGridViewX.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = Color.WhiteSmoke
        Ligne_VenteDataGridViewX.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Ligne_VenteDataGridViewX.BorderStyle = BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = Color.AliceBlue
        DataGridViewCellStyle2.Font = New Font("Tahoma", 7.8F)
        DataGridViewCellStyle2.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = DataGridViewTriState.True
        Ligne_VenteDataGridViewX.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Ligne_VenteDataGridViewX.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Ligne_VenteDataGridViewX.Columns.AddRange(New DataGridViewColumn() {ID, ARTID, ARTDESIGNATION, QTETHEORIQUES, QTEPHYSIQUES, QTEECARTS, QTETHEORIQUEF, QTEPHYSIQUEF, QTEECARTF, CUMP, AMOUNTS, AMOUNTF, LOTID, TAILLEID, LOTCODE, TAILLECODE, INVID, NOTE})
        DataGridViewCellStyle3.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = SystemColors.Window
        DataGridViewCellStyle3.Font = New Font("Tahoma", 7.8F)
        DataGridViewCellStyle3.ForeColor = Color.FromArgb(CByte(32), CByte(31), CByte(53))
        DataGridViewCellStyle3.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = Color.FromArgb(CByte(32), CByte(31), CByte(53))
        DataGridViewCellStyle3.WrapMode = DataGridViewTriState.False
        Ligne_VenteDataGridViewX.DefaultCellStyle = DataGridViewCellStyle3
        Ligne_VenteDataGridViewX.Dock = DockStyle.Fill
        Ligne_VenteDataGridViewX.EnableHeadersVisualStyles = False
        Ligne_VenteDataGridViewX.GridColor = Color.FromArgb(CByte(208), CByte(215), CByte(229))
        Ligne_VenteDataGridViewX.Location = New System.Drawing.Point(0, 128)
        Ligne_VenteDataGridViewX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 12)
        Ligne_VenteDataGridViewX.MultiSelect = False
        Ligne_VenteDataGridViewX.Name = "Ligne_VenteDataGridViewX"
        Ligne_VenteDataGridViewX.ReadOnly = True
        DataGridViewCellStyle4.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = SystemColors.Control
        DataGridViewCellStyle4.Font = New Font("Tahoma", 7.8F)
        DataGridViewCellStyle4.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = SystemColors.WindowText
        DataGridViewCellStyle4.WrapMode = DataGridViewTriState.True
        Ligne_VenteDataGridViewX.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Ligne_VenteDataGridViewX.RowHeadersWidth = 10
        Ligne_VenteDataGridViewX.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Ligne_VenteDataGridViewX.Size = New System.Drawing.Size(1765, 853)
        Ligne_VenteDataGridViewX.TabIndex = 7
        ' Panel3
        Panel3.Controls.Add(Importer_btn)
        Panel3.Controls.Add(ButtonX1)
        Panel3.Controls.Add(ButtonX7)
        Panel3.Controls.Add(ButtonX6)
        Panel3.Controls.Add(ImprimerSide_btn)
        Panel3.Controls.Add(Devalider_btn)
        Panel3.Controls.Add(SupprimerLigne_btn)
        Panel3.Controls.Add(ModifierLigne_btn)
        Panel3.Controls.Add(AjouterLigne_btn)
        Panel3.Controls.Add(Enregistrer_btn)
        Panel3.Controls.Add(ValiderSide_btn)
        Panel3.Dock = DockStyle.Right
        Panel3.Location = New System.Drawing.Point(1765, 128)
        Panel3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Panel3.Name = "Panel3"
        Panel3.Size = New System.Drawing.Size(152, 853)
        Panel3.TabIndex = 8
        ' Importer_btn
        Importer_btn.AccessibleRole = AccessibleRole.PushButton
        Importer_btn.Image = CType(resources.GetObject("Importer_btn.Image"), Image)
        Importer_btn.Location = New System.Drawing.Point(20, 322)
        Importer_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Importer_btn.Name = "Importer_btn"
        Importer_btn.Size = New System.Drawing.Size(117, 38)
        Importer_btn.TabIndex = 2
        Importer_btn.Text = "Importer Ctrl+I"
        ' ButtonX1
        ButtonX1.AccessibleRole = AccessibleRole.PushButton
        ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), Image)
        ButtonX1.Location = New System.Drawing.Point(7, 175)
        ButtonX1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        ButtonX1.Name = "ButtonX1"
        ButtonX1.Size = New System.Drawing.Size(141, 38)
        ButtonX1.TabIndex = 1
        ButtonX1.Text = "  Aperçu Ctrl+A"
        ' ButtonX7
        ButtonX7.AccessibleRole = AccessibleRole.PushButton
        ButtonX7.Image = CType(resources.GetObject("ButtonX7.Image"), Image)
        ButtonX7.Location = New System.Drawing.Point(80, 528)
        ButtonX7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        ButtonX7.Name = "ButtonX7"
        ButtonX7.Size = New System.Drawing.Size(54, 38)
        ButtonX7.TabIndex = 0
        ButtonX7.Visible = False
        ' ButtonX6
        ButtonX6.AccessibleRole = AccessibleRole.PushButton
        ButtonX6.Image = CType(resources.GetObject("ButtonX6.Image"), Image)
        ButtonX6.Location = New System.Drawing.Point(20, 528)
        ButtonX6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        ButtonX6.Name = "ButtonX6"
        ButtonX6.Size = New System.Drawing.Size(54, 38)
        ButtonX6.TabIndex = 0
        ButtonX6.Visible = False
        ' ImprimerSide_btn
        ImprimerSide_btn.AccessibleRole = AccessibleRole.PushButton
        ImprimerSide_btn.Image = CType(resources.GetObject("ImprimerSide_btn.Image"), Image)
        ImprimerSide_btn.Location = New System.Drawing.Point(7, 129)
        ImprimerSide_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        ImprimerSide_btn.Name = "ImprimerSide_btn"
        ImprimerSide_btn.Size = New System.Drawing.Size(141, 38)
        ImprimerSide_btn.TabIndex = 0
        ImprimerSide_btn.Text = "Imprimer Ctrl+P"
        ' Devalider_btn
        Devalider_btn.AccessibleRole = AccessibleRole.PushButton
        Devalider_btn.Enabled = False
        Devalider_btn.Image = CType(resources.GetObject("Devalider_btn.Image"), Image)
        Devalider_btn.Location = New System.Drawing.Point(7, 87)
        Devalider_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Devalider_btn.Name = "Devalider_btn"
        Devalider_btn.Size = New System.Drawing.Size(141, 38)
        Devalider_btn.TabIndex = 0
        Devalider_btn.Text = "Dévalider"
        ' SupprimerLigne_btn
        SupprimerLigne_btn.AccessibleRole = AccessibleRole.PushButton
        SupprimerLigne_btn.Location = New System.Drawing.Point(20, 486)
        SupprimerLigne_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        SupprimerLigne_btn.Name = "SupprimerLigne_btn"
        SupprimerLigne_btn.Size = New System.Drawing.Size(117, 38)
        SupprimerLigne_btn.TabIndex = 0
        SupprimerLigne_btn.Text = "Supprimer"
        ' ModifierLigne_btn
        ModifierLigne_btn.AccessibleRole = AccessibleRole.PushButton
        ModifierLigne_btn.Image = My.Resources.Resources.edit_16x16
        ModifierLigne_btn.Location = New System.Drawing.Point(20, 444)
        ModifierLigne_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        ModifierLigne_btn.Name = "ModifierLigne_btn"
        ModifierLigne_btn.Size = New System.Drawing.Size(117, 38)
        ModifierLigne_btn.TabIndex = 0
        ModifierLigne_btn.Text = "Modifier"
        ' AjouterLigne_btn
        AjouterLigne_btn.AccessibleRole = AccessibleRole.PushButton
        AjouterLigne_btn.Image = My.Resources.Resources.additem_16x16
        AjouterLigne_btn.Location = New System.Drawing.Point(20, 402)
        AjouterLigne_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        AjouterLigne_btn.Name = "AjouterLigne_btn"
        AjouterLigne_btn.Size = New System.Drawing.Size(117, 38)
        AjouterLigne_btn.TabIndex = 0
        AjouterLigne_btn.Text = "Ajouter Ctrl+N"
        ' Enregistrer_btn
        Enregistrer_btn.AccessibleRole = AccessibleRole.PushButton
        Enregistrer_btn.Image = CType(resources.GetObject("Enregistrer_btn.Image"), Image)
        Enregistrer_btn.Location = New System.Drawing.Point(7, 4)
        Enregistrer_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Enregistrer_btn.Name = "Enregistrer_btn"
        Enregistrer_btn.Size = New System.Drawing.Size(141, 38)
        Enregistrer_btn.TabIndex = 0
        Enregistrer_btn.Text = "Enregistrer Ctrl+S"
        ' ValiderSide_btn
        ValiderSide_btn.AccessibleRole = AccessibleRole.PushButton
        ValiderSide_btn.Image = CType(resources.GetObject("ValiderSide_btn.Image"), Image)
        ValiderSide_btn.Location = New System.Drawing.Point(7, 46)
        ValiderSide_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        ValiderSide_btn.Name = "ValiderSide_btn"
        ValiderSide_btn.Size = New System.Drawing.Size(141, 38)
        ValiderSide_btn.TabIndex = 0
        ValiderSide_btn.Text = "Valider"
        ' Panel1
        Panel1.Controls.Add(RemarqueLabel)
        Panel1.Controls.Add(Observation_txt)
        Panel1.Controls.Add(IsValide_check)
        Panel1.Controls.Add(Type_effetLabel1)
        Panel1.Controls.Add(Date_dte)
        Panel1.Controls.Add(Date_effetLabel)
        Panel1.Controls.Add(INVID_txt)
        Panel1.Dock = DockStyle.Top
        Panel1.Location = New System.Drawing.Point(0, 0)
        Panel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Panel1.Name = "Panel1"
        Panel1.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Panel1.Size = New System.Drawing.Size(1917, 128)
        Panel1.TabIndex = 6
        ' Observation_txt
        Observation_txt.Border.Class = "TextBoxBorder"
        Observation_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Rectangular
        Observation_txt.ButtonCustom.Tooltip = ""
        Observation_txt.ButtonCustom2.Tooltip = ""
        Observation_txt.Location = New System.Drawing.Point(513, 16)
        Observation_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Observation_txt.Multiline = True
        Observation_txt.Name = "Observation_txt"
        Observation_txt.PreventEnterBeep = True
        Observation_txt.Size = New System.Drawing.Size(451, 90)
        Observation_txt.TabIndex = 42
        Observation_txt.Tag = "OBSERVATION"
        ' IsValide_check
        IsValide_check.AutoSize = True
        IsValide_check.Enabled = False
        IsValide_check.Location = New System.Drawing.Point(350, 16)
        IsValide_check.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        IsValide_check.Name = "IsValide_check"
        IsValide_check.Size = New System.Drawing.Size(64, 20)
        IsValide_check.TabIndex = 40
        IsValide_check.Tag = "ISVALIDE"
        IsValide_check.Text = "Validé"
        IsValide_check.UseVisualStyleBackColor = True
        ' Type_effetLabel1
        Type_effetLabel1.BackColor = Color.Transparent
        Type_effetLabel1.Font = New Font("Arial Rounded MT Bold", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Type_effetLabel1.ForeColor = Color.Black
        Type_effetLabel1.Location = New System.Drawing.Point(4, 9)
        Type_effetLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Type_effetLabel1.Name = "Type_effetLabel1"
        Type_effetLabel1.Size = New System.Drawing.Size(91, 30)
        Type_effetLabel1.TabIndex = 1
        Type_effetLabel1.Tag = ""
        Type_effetLabel1.Text = "Inventaire"
        Type_effetLabel1.TextAlign = ContentAlignment.MiddleLeft
        ' Date_dte
        Date_dte.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Date_dte.Format = DateTimePickerFormat.Custom
        Date_dte.Location = New System.Drawing.Point(102, 48)
        Date_dte.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Date_dte.Name = "Date_dte"
        Date_dte.Size = New System.Drawing.Size(143, 24)
        Date_dte.TabIndex = 3
        Date_dte.Tag = "Date"
        ' INVID_txt
        INVID_txt.BackColor = Color.Black
        INVID_txt.BorderStyle = BorderStyle.FixedSingle
        INVID_txt.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        INVID_txt.ForeColor = Color.Lime
        INVID_txt.Location = New System.Drawing.Point(102, 11)
        INVID_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        INVID_txt.Name = "INVID_txt"
        INVID_txt.ReadOnly = True
        INVID_txt.Size = New System.Drawing.Size(227, 24)
        INVID_txt.TabIndex = 10
        INVID_txt.Tag = "ID"
        INVID_txt.TextAlign = HorizontalAlignment.Center
        ' ID
        ID.HeaderText = "ID"
        ID.MinimumWidth = 6
        ID.Name = "ID"
        ID.ReadOnly = True
        ID.Visible = False
        ID.Width = 125
        ' ARTID
        ARTID.HeaderText = "ARTID"
        ARTID.MinimumWidth = 6
        ARTID.Name = "ARTID"
        ARTID.ReadOnly = True
        ARTID.Visible = False
        ARTID.Width = 50
        ' ARTDESIGNATION
        ARTDESIGNATION.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        ARTDESIGNATION.HeaderText = "Désignation"
        ARTDESIGNATION.MinimumWidth = 200
        ARTDESIGNATION.Name = "ARTDESIGNATION"
        ARTDESIGNATION.ReadOnly = True
        ' QTETHEORIQUES
        QTETHEORIQUES.BackgroundStyle.Class = "DataGridViewNumericBorder"
        QTETHEORIQUES.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rectangular
        QTETHEORIQUES.ButtonClear.Tooltip = ""
        QTETHEORIQUES.ButtonCustom.Tooltip = ""
        QTETHEORIQUES.ButtonCustom2.Tooltip = ""
        QTETHEORIQUES.ButtonDropDown.Tooltip = ""
        QTETHEORIQUES.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle5.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        QTETHEORIQUES.DefaultCellStyle = DataGridViewCellStyle5
        QTETHEORIQUES.DisplayFormat = "N2"
        QTETHEORIQUES.HeaderText = "Qte Théorique (S)"
        QTETHEORIQUES.Increment = 1R
        QTETHEORIQUES.MinimumWidth = 6
        QTETHEORIQUES.Name = "QTETHEORIQUES"
        QTETHEORIQUES.ReadOnly = True
        QTETHEORIQUES.Resizable = DataGridViewTriState.True
        QTETHEORIQUES.Width = 125
        ' QTEPHYSIQUES
        QTEPHYSIQUES.BackgroundStyle.Class = "DataGridViewNumericBorder"
        QTEPHYSIQUES.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rectangular
        QTEPHYSIQUES.ButtonClear.Tooltip = ""
        QTEPHYSIQUES.ButtonCustom.Tooltip = ""
        QTEPHYSIQUES.ButtonCustom2.Tooltip = ""
        QTEPHYSIQUES.ButtonDropDown.Tooltip = ""
        QTEPHYSIQUES.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle6.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        QTEPHYSIQUES.DefaultCellStyle = DataGridViewCellStyle6
        QTEPHYSIQUES.DisplayFormat = "N2"
        QTEPHYSIQUES.HeaderText = "Qte Physique (S)"
        QTEPHYSIQUES.Increment = 1R
        QTEPHYSIQUES.MinimumWidth = 6
        QTEPHYSIQUES.Name = "QTEPHYSIQUES"
        QTEPHYSIQUES.ReadOnly = True
        QTEPHYSIQUES.Width = 125
        ' QTEECARTS
        QTEECARTS.BackgroundStyle.Class = "DataGridViewNumericBorder"
        QTEECARTS.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rectangular
        QTEECARTS.ButtonClear.Tooltip = ""
        QTEECARTS.ButtonCustom.Tooltip = ""
        QTEECARTS.ButtonCustom2.Tooltip = ""
        QTEECARTS.ButtonDropDown.Tooltip = ""
        QTEECARTS.ButtonFreeText.Tooltip = ""
        QTEECARTS.DisplayFormat = "N2"
        QTEECARTS.HeaderText = "QTEECARTS"
        QTEECARTS.Increment = 1R
        QTEECARTS.MinimumWidth = 6
        QTEECARTS.Name = "QTEECARTS"
        QTEECARTS.ReadOnly = True
        QTEECARTS.Width = 125
        ' QTETHEORIQUEF
        QTETHEORIQUEF.BackgroundStyle.Class = "DataGridViewNumericBorder"
        QTETHEORIQUEF.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rectangular
        QTETHEORIQUEF.ButtonClear.Tooltip = ""
        QTETHEORIQUEF.ButtonCustom.Tooltip = ""
        QTETHEORIQUEF.ButtonCustom2.Tooltip = ""
        QTETHEORIQUEF.ButtonDropDown.Tooltip = ""
        QTETHEORIQUEF.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle7.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        QTETHEORIQUEF.DefaultCellStyle = DataGridViewCellStyle7
        QTETHEORIQUEF.DisplayFormat = "N2"
        QTETHEORIQUEF.HeaderText = "Qte Théorique (F)"
        QTETHEORIQUEF.Increment = 1R
        QTETHEORIQUEF.MinimumWidth = 6
        QTETHEORIQUEF.Name = "QTETHEORIQUEF"
        QTETHEORIQUEF.ReadOnly = True
        QTETHEORIQUEF.Width = 125
        ' QTEPHYSIQUEF
        QTEPHYSIQUEF.BackgroundStyle.Class = "DataGridViewNumericBorder"
        QTEPHYSIQUEF.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rectangular
        QTEPHYSIQUEF.ButtonClear.Tooltip = ""
        QTEPHYSIQUEF.ButtonCustom.Tooltip = ""
        QTEPHYSIQUEF.ButtonCustom2.Tooltip = ""
        QTEPHYSIQUEF.ButtonDropDown.Tooltip = ""
        QTEPHYSIQUEF.ButtonFreeText.Tooltip = ""
        QTEPHYSIQUEF.DisplayFormat = "N2"
        QTEPHYSIQUEF.HeaderText = "Qte Physique (F)"
        QTEPHYSIQUEF.Increment = 1R
        QTEPHYSIQUEF.MinimumWidth = 6
        QTEPHYSIQUEF.Name = "QTEPHYSIQUEF"
        QTEPHYSIQUEF.ReadOnly = True
        QTEPHYSIQUEF.Resizable = DataGridViewTriState.True
        QTEPHYSIQUEF.Width = 125
        ' QTEECARTF
        QTEECARTF.BackgroundStyle.Class = "DataGridViewNumericBorder"
        QTEECARTF.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rectangular
        QTEECARTF.ButtonClear.Tooltip = ""
        QTEECARTF.ButtonCustom.Tooltip = ""
        QTEECARTF.ButtonCustom2.Tooltip = ""
        QTEECARTF.ButtonDropDown.Tooltip = ""
        QTEECARTF.ButtonFreeText.Tooltip = ""
        QTEECARTF.DisplayFormat = "N2"
        QTEECARTF.HeaderText = "QTEECARTF"
        QTEECARTF.Increment = 1R
        QTEECARTF.MinimumWidth = 6
        QTEECARTF.Name = "QTEECARTF"
        QTEECARTF.ReadOnly = True
        QTEECARTF.Width = 125
        ' CUMP
        CUMP.BackgroundStyle.Class = "DataGridViewNumericBorder"
        CUMP.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rectangular
        CUMP.ButtonClear.Tooltip = ""
        CUMP.ButtonCustom.Tooltip = ""
        CUMP.ButtonCustom2.Tooltip = ""
        CUMP.ButtonDropDown.Tooltip = ""
        CUMP.ButtonFreeText.Tooltip = ""
        CUMP.DisplayFormat = "N2"
        CUMP.HeaderText = "CUMP"
        CUMP.Increment = 1R
        CUMP.MinimumWidth = 6
        CUMP.Name = "CUMP"
        CUMP.ReadOnly = True
        CUMP.Width = 125
        ' AMOUNTS
        AMOUNTS.BackgroundStyle.Class = "DataGridViewNumericBorder"
        AMOUNTS.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rectangular
        AMOUNTS.ButtonClear.Tooltip = ""
        AMOUNTS.ButtonCustom.Tooltip = ""
        AMOUNTS.ButtonCustom2.Tooltip = ""
        AMOUNTS.ButtonDropDown.Tooltip = ""
        AMOUNTS.ButtonFreeText.Tooltip = ""
        AMOUNTS.DisplayFormat = "N2"
        AMOUNTS.HeaderText = "Montant (S)"
        AMOUNTS.Increment = 1R
        AMOUNTS.MinimumWidth = 6
        AMOUNTS.Name = "AMOUNTS"
        AMOUNTS.ReadOnly = True
        AMOUNTS.Width = 125
        ' AMOUNTF
        AMOUNTF.BackgroundStyle.Class = "DataGridViewNumericBorder"
        AMOUNTF.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rectangular
        AMOUNTF.ButtonClear.Tooltip = ""
        AMOUNTF.ButtonCustom.Tooltip = ""
        AMOUNTF.ButtonCustom2.Tooltip = ""
        AMOUNTF.ButtonDropDown.Tooltip = ""
        AMOUNTF.ButtonFreeText.Tooltip = ""
        AMOUNTF.DisplayFormat = "N2"
        AMOUNTF.HeaderText = "Montant (F)"
        AMOUNTF.Increment = 1R
        AMOUNTF.MinimumWidth = 6
        AMOUNTF.Name = "AMOUNTF"
        AMOUNTF.ReadOnly = True
        AMOUNTF.Width = 125
        ' LOTID
        LOTID.HeaderText = "LOTID"
        LOTID.MinimumWidth = 6
        LOTID.Name = "LOTID"
        LOTID.ReadOnly = True
        LOTID.Visible = False
        LOTID.Width = 125
        ' TAILLEID
        TAILLEID.HeaderText = "TAILLEID"
        TAILLEID.MinimumWidth = 6
        TAILLEID.Name = "TAILLEID"
        TAILLEID.ReadOnly = True
        TAILLEID.Visible = False
        TAILLEID.Width = 125
        ' LOTCODE
        LOTCODE.HeaderText = "LOT CODE"
        LOTCODE.MinimumWidth = 6
        LOTCODE.Name = "LOTCODE"
        LOTCODE.ReadOnly = True
        LOTCODE.Width = 125
        ' TAILLECODE
        TAILLECODE.HeaderText = "Taille"
        TAILLECODE.MinimumWidth = 6
        TAILLECODE.Name = "TAILLECODE"
        TAILLECODE.ReadOnly = True
        TAILLECODE.Width = 125
        ' INVID
        INVID.HeaderText = "INVID"
        INVID.MinimumWidth = 6
        INVID.Name = "INVID"
        INVID.ReadOnly = True
        INVID.Visible = False
        INVID.Width = 125
        ' NOTE
        NOTE.HeaderText = "NOTE"
        NOTE.MinimumWidth = 6
        NOTE.Name = "NOTE"
        NOTE.ReadOnly = True
        NOTE.Width = 125
        ' InventaireEnteteForm
        AutoScaleDimensions = New System.Drawing.SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New System.Drawing.Size(1917, 981)
        Controls.Add(Ligne_VenteDataGridViewX)
        Controls.Add(Panel3)
        Controls.Add(Panel1)
        Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Name = "InventaireEnteteForm"
        Text = "Inventaire"
        CType(Ligne_VenteDataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        Panel3.ResumeLayout(False)
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        ResumeLayout(False)
    End Sub
    Friend WithEvents Ligne_VenteDataGridViewX As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ButtonX1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ButtonX7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ButtonX6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ImprimerSide_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Devalider_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SupprimerLigne_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ModifierLigne_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents AjouterLigne_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Enregistrer_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ValiderSide_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents IsValide_check As System.Windows.Forms.CheckBox
    Friend WithEvents Type_effetLabel1 As System.Windows.Forms.Label
    Friend WithEvents Date_dte As System.Windows.Forms.DateTimePicker
    Friend WithEvents INVID_txt As System.Windows.Forms.TextBox
    Friend WithEvents Observation_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Importer_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ARTID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ARTDESIGNATION As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QTETHEORIQUES As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents QTEPHYSIQUES As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents QTEECARTS As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents QTETHEORIQUEF As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents QTEPHYSIQUEF As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents QTEECARTF As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents CUMP As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents AMOUNTS As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents AMOUNTF As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents LOTID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TAILLEID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOTCODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TAILLECODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INVID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NOTE As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
