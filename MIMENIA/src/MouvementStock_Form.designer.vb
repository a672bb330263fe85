<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MouvementStock_Form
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MouvementStock_Form))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ref_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.Client_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.Date_Fin_Dt = New System.Windows.Forms.DateTimePicker()
        Me.Date_Debut_Dt = New System.Windows.Forms.DateTimePicker()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.GET_MOUVEMENT_STOCKDataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Total_Qte_achat = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Total_montant_achat = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Total_Qte_vente = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Total_montant_vente = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Total_Qte = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.GET_MOUVEMENT_STOCKDataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.ref_txt)
        Me.Panel1.Controls.Add(Me.LabelX5)
        Me.Panel1.Controls.Add(Me.Client_txt)
        Me.Panel1.Controls.Add(Me.LabelX1)
        Me.Panel1.Controls.Add(Me.ButtonX2)
        Me.Panel1.Controls.Add(Me.Date_Fin_Dt)
        Me.Panel1.Controls.Add(Me.Date_Debut_Dt)
        Me.Panel1.Controls.Add(Me.LabelX3)
        Me.Panel1.Controls.Add(Me.LabelX2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.Panel1.Size = New System.Drawing.Size(1339, 71)
        Me.Panel1.TabIndex = 2
        '
        'ref_txt
        '
        '
        '
        '
        Me.ref_txt.Border.Class = "TextBoxBorder"
        Me.ref_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.ref_txt.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.ref_txt.ButtonCustom2.Tooltip = ""
        Me.ref_txt.Location = New System.Drawing.Point(266, 12)
        Me.ref_txt.Name = "ref_txt"
        Me.ref_txt.PreventEnterBeep = True
        Me.ref_txt.Size = New System.Drawing.Size(150, 20)
        Me.ref_txt.TabIndex = 49
        '
        'LabelX5
        '
        Me.LabelX5.AutoSize = True
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(237, 15)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(23, 15)
        Me.LabelX5.TabIndex = 48
        Me.LabelX5.Text = "Réf:"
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
        Me.Client_txt.Location = New System.Drawing.Point(86, 12)
        Me.Client_txt.Name = "Client_txt"
        Me.Client_txt.PreventEnterBeep = True
        Me.Client_txt.Size = New System.Drawing.Size(142, 20)
        Me.Client_txt.TabIndex = 47
        '
        'LabelX1
        '
        Me.LabelX1.AutoSize = True
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(17, 15)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(64, 15)
        Me.LabelX1.TabIndex = 46
        Me.LabelX1.Text = "Désignation:"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.Image = My.Resources.Resources._1421796941_print
        Me.ButtonX2.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonX2.Location = New System.Drawing.Point(14, 41)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(159, 21)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.ButtonX2.TabIndex = 44
        Me.ButtonX2.Text = "Imprimer l'etat"
        Me.ButtonX2.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'Date_Fin_Dt
        '
        Me.Date_Fin_Dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Date_Fin_Dt.Location = New System.Drawing.Point(606, 12)
        Me.Date_Fin_Dt.Name = "Date_Fin_Dt"
        Me.Date_Fin_Dt.Size = New System.Drawing.Size(103, 20)
        Me.Date_Fin_Dt.TabIndex = 6
        '
        'Date_Debut_Dt
        '
        Me.Date_Debut_Dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Date_Debut_Dt.Location = New System.Drawing.Point(472, 12)
        Me.Date_Debut_Dt.Name = "Date_Debut_Dt"
        Me.Date_Debut_Dt.Size = New System.Drawing.Size(103, 20)
        Me.Date_Debut_Dt.TabIndex = 6
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(449, 15)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(17, 15)
        Me.LabelX3.TabIndex = 3
        Me.LabelX3.Text = "Du"
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(581, 15)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(19, 15)
        Me.LabelX2.TabIndex = 3
        Me.LabelX2.Text = "Au:"
        '
        'GET_MOUVEMENT_STOCKDataGridViewX
        '
        Me.GET_MOUVEMENT_STOCKDataGridViewX.AllowUserToAddRows = False
        Me.GET_MOUVEMENT_STOCKDataGridViewX.AllowUserToDeleteRows = False
        Me.GET_MOUVEMENT_STOCKDataGridViewX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GET_MOUVEMENT_STOCKDataGridViewX.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GET_MOUVEMENT_STOCKDataGridViewX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GET_MOUVEMENT_STOCKDataGridViewX.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Total_Qte_achat, Me.Total_montant_achat, Me.Total_Qte_vente, Me.Total_montant_vente, Me.Total_Qte})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GET_MOUVEMENT_STOCKDataGridViewX.DefaultCellStyle = DataGridViewCellStyle2
        Me.GET_MOUVEMENT_STOCKDataGridViewX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GET_MOUVEMENT_STOCKDataGridViewX.EnableHeadersVisualStyles = False
        Me.GET_MOUVEMENT_STOCKDataGridViewX.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.GET_MOUVEMENT_STOCKDataGridViewX.Location = New System.Drawing.Point(0, 71)
        Me.GET_MOUVEMENT_STOCKDataGridViewX.Name = "GET_MOUVEMENT_STOCKDataGridViewX"
        Me.GET_MOUVEMENT_STOCKDataGridViewX.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GET_MOUVEMENT_STOCKDataGridViewX.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GET_MOUVEMENT_STOCKDataGridViewX.RowHeadersWidth = 10
        Me.GET_MOUVEMENT_STOCKDataGridViewX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GET_MOUVEMENT_STOCKDataGridViewX.Size = New System.Drawing.Size(1339, 411)
        Me.GET_MOUVEMENT_STOCKDataGridViewX.TabIndex = 2
        '
        'Total_Qte_achat
        '
        '
        '
        '
        Me.Total_Qte_achat.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.Total_Qte_achat.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Total_Qte_achat.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Total_Qte_achat.BackgroundStyle.TextColor = System.Drawing.SystemColors.ControlText
        '
        '
        '
        Me.Total_Qte_achat.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Total_Qte_achat.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Total_Qte_achat.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Total_Qte_achat.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Total_Qte_achat.ButtonFreeText.Tooltip = ""
        Me.Total_Qte_achat.DataPropertyName = "Total_Qte_achat"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N3"
        Me.Total_Qte_achat.DefaultCellStyle = DataGridViewCellStyle4
        Me.Total_Qte_achat.DisplayFormat = "N3"
        Me.Total_Qte_achat.HeaderText = "Total Qte"
        Me.Total_Qte_achat.Increment = 1.0R
        Me.Total_Qte_achat.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Left
        Me.Total_Qte_achat.Name = "Total_Qte_achat"
        Me.Total_Qte_achat.ReadOnly = True
        '
        'Total_montant_achat
        '
        '
        '
        '
        Me.Total_montant_achat.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.Total_montant_achat.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Total_montant_achat.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Total_montant_achat.BackgroundStyle.TextColor = System.Drawing.SystemColors.ControlText
        '
        '
        '
        Me.Total_montant_achat.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Total_montant_achat.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Total_montant_achat.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Total_montant_achat.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Total_montant_achat.ButtonFreeText.Tooltip = ""
        Me.Total_montant_achat.DataPropertyName = "Total_montant_achat"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Total_montant_achat.DefaultCellStyle = DataGridViewCellStyle5
        Me.Total_montant_achat.HeaderText = "Total M."
        Me.Total_montant_achat.Increment = 1.0R
        Me.Total_montant_achat.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Left
        Me.Total_montant_achat.Name = "Total_montant_achat"
        Me.Total_montant_achat.ReadOnly = True
        '
        'Total_Qte_vente
        '
        '
        '
        '
        Me.Total_Qte_vente.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Total_Qte_vente.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Total_Qte_vente.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Total_Qte_vente.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Total_Qte_vente.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Total_Qte_vente.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Total_Qte_vente.ButtonFreeText.Tooltip = ""
        Me.Total_Qte_vente.DataPropertyName = "Total_Qte_vente"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Total_Qte_vente.DefaultCellStyle = DataGridViewCellStyle6
        Me.Total_Qte_vente.DisplayFormat = "N3"
        Me.Total_Qte_vente.HeaderText = "Total Qte"
        Me.Total_Qte_vente.Increment = 1.0R
        Me.Total_Qte_vente.Name = "Total_Qte_vente"
        Me.Total_Qte_vente.ReadOnly = True
        '
        'Total_montant_vente
        '
        '
        '
        '
        Me.Total_montant_vente.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Total_montant_vente.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Total_montant_vente.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Total_montant_vente.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Total_montant_vente.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Total_montant_vente.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Total_montant_vente.ButtonFreeText.Tooltip = ""
        Me.Total_montant_vente.DataPropertyName = "Total_montant_vente"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Total_montant_vente.DefaultCellStyle = DataGridViewCellStyle7
        Me.Total_montant_vente.HeaderText = "Total M."
        Me.Total_montant_vente.Increment = 1.0R
        Me.Total_montant_vente.Name = "Total_montant_vente"
        Me.Total_montant_vente.ReadOnly = True
        '
        'Total_Qte
        '
        '
        '
        '
        Me.Total_Qte.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Total_Qte.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Total_Qte.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Total_Qte.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Total_Qte.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Total_Qte.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Total_Qte.ButtonFreeText.Tooltip = ""
        Me.Total_Qte.DataPropertyName = "Total_Qte"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Total_Qte.DefaultCellStyle = DataGridViewCellStyle8
        Me.Total_Qte.DisplayFormat = "N3"
        Me.Total_Qte.HeaderText = "Reste Stock"
        Me.Total_Qte.Increment = 1.0R
        Me.Total_Qte.Name = "Total_Qte"
        Me.Total_Qte.ReadOnly = True
        '
        'MouvementStock_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1339, 482)
        Me.Controls.Add(Me.GET_MOUVEMENT_STOCKDataGridViewX)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MouvementStock_Form"
        Me.Text = "MouvementStock_Form"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.GET_MOUVEMENT_STOCKDataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Date_Fin_Dt As System.Windows.Forms.DateTimePicker
    Friend WithEvents Date_Debut_Dt As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GET_MOUVEMENT_STOCKDataGridViewX As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents Total_Qte_achat As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents Total_montant_achat As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents Total_Qte_vente As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents Total_montant_vente As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents Total_Qte As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ref_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Client_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
End Class
