<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListeORs
    Inherits DevComponents.DotNetBar.OfficeForm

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
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ListeORs))
        Me.Valider = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Ligne_EffetDataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.CodeBarre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.marge_dbl = New DevComponents.Editors.DoubleInput()
        Me.Edit_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.Actualiser_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.LabelItem1 = New DevComponents.DotNetBar.LabelItem()
        Me.ExpandableSplitter1 = New DevComponents.DotNetBar.ExpandableSplitter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.TypeEffet_box = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.Date_Fin_Dt = New System.Windows.Forms.DateTimePicker()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.Date_Debut_Dt = New System.Windows.Forms.DateTimePicker()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.Client_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ControlContainerItem9 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.ControlContainerItem10 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.ControlContainerItem11 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.ControlContainerItem12 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.ControlContainerItem13 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.ControlContainerItem14 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.ControlContainerItem15 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.ControlContainerItem16 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.ControlContainerItem17 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.ControlContainerItem18 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.EffetDataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Panel2.SuspendLayout()
        CType(Me.Ligne_EffetDataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        CType(Me.marge_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.EffetDataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Valider
        '
        Me.Valider.DataPropertyName = "Valider"
        Me.Valider.HeaderText = "Valider"
        Me.Valider.Name = "Valider"
        Me.Valider.ReadOnly = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Ligne_EffetDataGridViewX)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 329)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel2.Size = New System.Drawing.Size(1047, 186)
        Me.Panel2.TabIndex = 7
        '
        'Ligne_EffetDataGridViewX
        '
        Me.Ligne_EffetDataGridViewX.AllowUserToAddRows = False
        Me.Ligne_EffetDataGridViewX.AllowUserToDeleteRows = False
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Info
        Me.Ligne_EffetDataGridViewX.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle22
        Me.Ligne_EffetDataGridViewX.BackgroundColor = System.Drawing.Color.White
        Me.Ligne_EffetDataGridViewX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Ligne_EffetDataGridViewX.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.Ligne_EffetDataGridViewX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ligne_EffetDataGridViewX.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodeBarre})
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Ligne_EffetDataGridViewX.DefaultCellStyle = DataGridViewCellStyle24
        Me.Ligne_EffetDataGridViewX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ligne_EffetDataGridViewX.EnableHeadersVisualStyles = False
        Me.Ligne_EffetDataGridViewX.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.Ligne_EffetDataGridViewX.Location = New System.Drawing.Point(5, 5)
        Me.Ligne_EffetDataGridViewX.Name = "Ligne_EffetDataGridViewX"
        Me.Ligne_EffetDataGridViewX.ReadOnly = True
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Ligne_EffetDataGridViewX.RowHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.Ligne_EffetDataGridViewX.RowHeadersWidth = 10
        Me.Ligne_EffetDataGridViewX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Ligne_EffetDataGridViewX.Size = New System.Drawing.Size(1037, 176)
        Me.Ligne_EffetDataGridViewX.TabIndex = 0
        '
        'CodeBarre
        '
        Me.CodeBarre.DataPropertyName = "CodeBarre"
        Me.CodeBarre.HeaderText = "Code Barre"
        Me.CodeBarre.Name = "CodeBarre"
        Me.CodeBarre.ReadOnly = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Bar1)
        Me.Panel3.Controls.Add(Me.ExpandableSplitter1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 515)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.Panel3.Size = New System.Drawing.Size(1047, 47)
        Me.Panel3.TabIndex = 5
        '
        'Bar1
        '
        Me.Bar1.Controls.Add(Me.marge_dbl)
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.DockSide = DevComponents.DotNetBar.eDockSide.Top
        Me.Bar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Edit_btn, Me.Actualiser_btn, Me.LabelItem1})
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.PaddingBottom = 4
        Me.Bar1.PaddingTop = 3
        Me.Bar1.Size = New System.Drawing.Size(1047, 29)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Bar1.TabIndex = 5
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        '
        'marge_dbl
        '
        Me.marge_dbl.AllowEmptyState = False
        '
        '
        '
        Me.marge_dbl.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.marge_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.marge_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.marge_dbl.ButtonCalculator.Tooltip = ""
        Me.marge_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.marge_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.marge_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.marge_dbl.ButtonDropDown.Tooltip = ""
        Me.marge_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.marge_dbl.ButtonFreeText.Tooltip = ""
        Me.marge_dbl.DisplayFormat = "N2"
        Me.marge_dbl.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.marge_dbl.ForeColor = System.Drawing.Color.Red
        Me.marge_dbl.Increment = 1.0R
        Me.marge_dbl.Location = New System.Drawing.Point(1244, 4)
        Me.marge_dbl.Name = "marge_dbl"
        Me.marge_dbl.Size = New System.Drawing.Size(107, 20)
        Me.marge_dbl.TabIndex = 51
        Me.marge_dbl.Visible = False
        '
        'Edit_btn
        '
        Me.Edit_btn.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.Edit_btn.Image = My.Resources.Resources.edit_16x16
        Me.Edit_btn.Name = "Edit_btn"
        Me.Edit_btn.Text = "Modifier"
        '
        'Actualiser_btn
        '
        Me.Actualiser_btn.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.Actualiser_btn.Image = My.Resources.Resources.convert_16x16
        Me.Actualiser_btn.Name = "Actualiser_btn"
        Me.Actualiser_btn.Text = "Actualiser"
        '
        'LabelItem1
        '
        Me.LabelItem1.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.LabelItem1.Name = "LabelItem1"
        Me.LabelItem1.Text = "  "
        '
        'ExpandableSplitter1
        '
        Me.ExpandableSplitter1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ExpandableSplitter1.BackColor2 = System.Drawing.Color.Empty
        Me.ExpandableSplitter1.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandableSplitter1.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandableSplitter1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ExpandableSplitter1.ExpandableControl = Me.Panel2
        Me.ExpandableSplitter1.ExpandFillColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.ExpandableSplitter1.ExpandFillColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarCaptionText
        Me.ExpandableSplitter1.ExpandLineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExpandableSplitter1.ExpandLineColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandableSplitter1.GripDarkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExpandableSplitter1.GripDarkColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandableSplitter1.GripLightColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.ExpandableSplitter1.GripLightColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandableSplitter1.HotBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.ExpandableSplitter1.HotBackColor2 = System.Drawing.Color.Empty
        Me.ExpandableSplitter1.HotBackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandableSplitter1.HotBackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ButtonPressedBorder
        Me.ExpandableSplitter1.HotExpandFillColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.ExpandableSplitter1.HotExpandFillColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarCaptionText
        Me.ExpandableSplitter1.HotExpandLineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExpandableSplitter1.HotExpandLineColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandableSplitter1.HotGripDarkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExpandableSplitter1.HotGripDarkColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandableSplitter1.HotGripLightColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.ExpandableSplitter1.HotGripLightColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandableSplitter1.Location = New System.Drawing.Point(0, 29)
        Me.ExpandableSplitter1.Name = "ExpandableSplitter1"
        Me.ExpandableSplitter1.Size = New System.Drawing.Size(1047, 13)
        Me.ExpandableSplitter1.Style = DevComponents.DotNetBar.eSplitterStyle.Office2010
        Me.ExpandableSplitter1.TabIndex = 61
        Me.ExpandableSplitter1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.LabelX9)
        Me.Panel1.Controls.Add(Me.TextBoxX1)
        Me.Panel1.Controls.Add(Me.LabelX1)
        Me.Panel1.Controls.Add(Me.TypeEffet_box)
        Me.Panel1.Controls.Add(Me.LabelX4)
        Me.Panel1.Controls.Add(Me.Date_Fin_Dt)
        Me.Panel1.Controls.Add(Me.LabelX2)
        Me.Panel1.Controls.Add(Me.Date_Debut_Dt)
        Me.Panel1.Controls.Add(Me.LabelX3)
        Me.Panel1.Controls.Add(Me.Client_txt)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1047, 48)
        Me.Panel1.TabIndex = 4
        '
        'LabelX9
        '
        Me.LabelX9.AutoSize = True
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(659, 17)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(15, 15)
        Me.LabelX9.TabIndex = 9
        Me.LabelX9.Text = "N°"
        Me.LabelX9.Visible = False
        '
        'TextBoxX1
        '
        '
        '
        '
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TextBoxX1.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.TextBoxX1.ButtonCustom2.Tooltip = ""
        Me.TextBoxX1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX1.Location = New System.Drawing.Point(680, 14)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.PreventEnterBeep = True
        Me.TextBoxX1.Size = New System.Drawing.Size(142, 20)
        Me.TextBoxX1.TabIndex = 8
        Me.TextBoxX1.Visible = False
        '
        'LabelX1
        '
        Me.LabelX1.AutoSize = True
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(8, 17)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(27, 15)
        Me.LabelX1.TabIndex = 3
        Me.LabelX1.Text = "Tiers"
        '
        'TypeEffet_box
        '
        Me.TypeEffet_box.DisplayMember = "Text"
        Me.TypeEffet_box.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.TypeEffet_box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypeEffet_box.FormattingEnabled = True
        Me.TypeEffet_box.ItemHeight = 14
        Me.TypeEffet_box.Location = New System.Drawing.Point(492, 14)
        Me.TypeEffet_box.Name = "TypeEffet_box"
        Me.TypeEffet_box.Size = New System.Drawing.Size(151, 20)
        Me.TypeEffet_box.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TypeEffet_box.TabIndex = 7
        '
        'LabelX4
        '
        Me.LabelX4.AutoSize = True
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(456, 17)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(30, 15)
        Me.LabelX4.TabIndex = 3
        Me.LabelX4.Text = "Type:"
        '
        'Date_Fin_Dt
        '
        Me.Date_Fin_Dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Date_Fin_Dt.Location = New System.Drawing.Point(347, 14)
        Me.Date_Fin_Dt.Name = "Date_Fin_Dt"
        Me.Date_Fin_Dt.Size = New System.Drawing.Size(103, 20)
        Me.Date_Fin_Dt.TabIndex = 6
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(322, 17)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(19, 15)
        Me.LabelX2.TabIndex = 3
        Me.LabelX2.Text = "Au:"
        '
        'Date_Debut_Dt
        '
        Me.Date_Debut_Dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Date_Debut_Dt.Location = New System.Drawing.Point(212, 14)
        Me.Date_Debut_Dt.Name = "Date_Debut_Dt"
        Me.Date_Debut_Dt.Size = New System.Drawing.Size(103, 20)
        Me.Date_Debut_Dt.TabIndex = 6
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(189, 17)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(17, 15)
        Me.LabelX3.TabIndex = 3
        Me.LabelX3.Text = "Du"
        '
        'Client_txt
        '
        '
        '
        '
        Me.Client_txt.Border.Class = "TextBoxBorder"
        Me.Client_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Client_txt.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Client_txt.ButtonCustom2.Tooltip = ""
        Me.Client_txt.DisabledBackColor = System.Drawing.Color.White
        Me.Client_txt.Location = New System.Drawing.Point(41, 14)
        Me.Client_txt.Name = "Client_txt"
        Me.Client_txt.PreventEnterBeep = True
        Me.Client_txt.Size = New System.Drawing.Size(142, 20)
        Me.Client_txt.TabIndex = 4
        '
        'ControlContainerItem9
        '
        Me.ControlContainerItem9.AllowItemResize = False
        Me.ControlContainerItem9.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem9.Name = "ControlContainerItem9"
        '
        'ControlContainerItem10
        '
        Me.ControlContainerItem10.AllowItemResize = False
        Me.ControlContainerItem10.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem10.Name = "ControlContainerItem10"
        '
        'ControlContainerItem11
        '
        Me.ControlContainerItem11.AllowItemResize = False
        Me.ControlContainerItem11.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem11.Name = "ControlContainerItem11"
        '
        'ControlContainerItem12
        '
        Me.ControlContainerItem12.AllowItemResize = False
        Me.ControlContainerItem12.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem12.Name = "ControlContainerItem12"
        '
        'ControlContainerItem13
        '
        Me.ControlContainerItem13.AllowItemResize = False
        Me.ControlContainerItem13.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem13.Name = "ControlContainerItem13"
        '
        'ControlContainerItem14
        '
        Me.ControlContainerItem14.AllowItemResize = False
        Me.ControlContainerItem14.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem14.Name = "ControlContainerItem14"
        '
        'ControlContainerItem15
        '
        Me.ControlContainerItem15.AllowItemResize = False
        Me.ControlContainerItem15.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem15.Name = "ControlContainerItem15"
        '
        'ControlContainerItem16
        '
        Me.ControlContainerItem16.AllowItemResize = False
        Me.ControlContainerItem16.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem16.Name = "ControlContainerItem16"
        '
        'ControlContainerItem17
        '
        Me.ControlContainerItem17.AllowItemResize = False
        Me.ControlContainerItem17.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem17.Name = "ControlContainerItem17"
        '
        'ControlContainerItem18
        '
        Me.ControlContainerItem18.AllowItemResize = False
        Me.ControlContainerItem18.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem18.Name = "ControlContainerItem18"
        '
        'EffetDataGridViewX
        '
        Me.EffetDataGridViewX.AllowUserToAddRows = False
        Me.EffetDataGridViewX.AllowUserToDeleteRows = False
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EffetDataGridViewX.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle26
        Me.EffetDataGridViewX.BackgroundColor = System.Drawing.Color.White
        Me.EffetDataGridViewX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EffetDataGridViewX.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.EffetDataGridViewX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EffetDataGridViewX.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Valider})
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.EffetDataGridViewX.DefaultCellStyle = DataGridViewCellStyle28
        Me.EffetDataGridViewX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EffetDataGridViewX.EnableHeadersVisualStyles = False
        Me.EffetDataGridViewX.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.EffetDataGridViewX.Location = New System.Drawing.Point(0, 48)
        Me.EffetDataGridViewX.MultiSelect = False
        Me.EffetDataGridViewX.Name = "EffetDataGridViewX"
        Me.EffetDataGridViewX.ReadOnly = True
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EffetDataGridViewX.RowHeadersDefaultCellStyle = DataGridViewCellStyle29
        Me.EffetDataGridViewX.RowHeadersWidth = 10
        Me.EffetDataGridViewX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.EffetDataGridViewX.Size = New System.Drawing.Size(1047, 514)
        Me.EffetDataGridViewX.TabIndex = 6
        '
        'ListeORs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1047, 562)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.EffetDataGridViewX)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ListeORs"
        Me.Text = "Liste des ORs"
        Me.Panel2.ResumeLayout(False)
        CType(Me.Ligne_EffetDataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        CType(Me.marge_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.EffetDataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Valider As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Ligne_EffetDataGridViewX As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents marge_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Edit_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Actualiser_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ExpandableSplitter1 As DevComponents.DotNetBar.ExpandableSplitter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TypeEffet_box As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Date_Fin_Dt As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Date_Debut_Dt As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Client_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ControlContainerItem9 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ControlContainerItem10 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ControlContainerItem11 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ControlContainerItem12 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ControlContainerItem13 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ControlContainerItem14 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ControlContainerItem15 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ControlContainerItem16 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ControlContainerItem17 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ControlContainerItem18 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents EffetDataGridViewX As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents CodeBarre As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
