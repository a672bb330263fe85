<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListeStockTailleForm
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ListeStockTailleForm))
        Me.ControlContainerItem4 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.ControlContainerItem1 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.nom_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.Nbre_Produit_lbl = New DevComponents.DotNetBar.LabelItem()
        Me.Actualiser_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.ListeProduit_Val_Btn = New DevComponents.DotNetBar.ButtonItem()
        Me.imp_LISTEPRIX_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.Print_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.Supprimer_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.Edit_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.Disponible_check = New System.Windows.Forms.CheckBox()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.Actif_Check = New System.Windows.Forms.CheckBox()
        Me.ControlContainerItem2 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.ControlContainerItem3 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.StockDataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.StockDataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ControlContainerItem4
        '
        Me.ControlContainerItem4.AllowItemResize = False
        Me.ControlContainerItem4.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem4.Name = "ControlContainerItem4"
        '
        'ControlContainerItem1
        '
        Me.ControlContainerItem1.AllowItemResize = False
        Me.ControlContainerItem1.Control = Me.nom_txt
        Me.ControlContainerItem1.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem1.Name = "ControlContainerItem1"
        '
        'nom_txt
        '
        Me.nom_txt.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.nom_txt.Border.Class = "TextBoxBorder"
        Me.nom_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nom_txt.ButtonCustom.Tooltip = ""
        Me.nom_txt.ButtonCustom2.Tooltip = ""
        Me.nom_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_txt.ForeColor = System.Drawing.Color.Black
        Me.nom_txt.Location = New System.Drawing.Point(1247, 2)
        Me.nom_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.nom_txt.Name = "nom_txt"
        Me.nom_txt.PreventEnterBeep = True
        Me.nom_txt.Size = New System.Drawing.Size(155, 23)
        Me.nom_txt.TabIndex = 1
        Me.nom_txt.Visible = False
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(954, 2)
        Me.LabelX1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(68, 28)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Recherche:"
        '
        'Nbre_Produit_lbl
        '
        Me.Nbre_Produit_lbl.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.Nbre_Produit_lbl.Name = "Nbre_Produit_lbl"
        Me.Nbre_Produit_lbl.Text = "Nombre des produits = 0"
        '
        'Actualiser_btn
        '
        Me.Actualiser_btn.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.Actualiser_btn.Image = My.Resources.Resources.convert_16x16
        Me.Actualiser_btn.Name = "Actualiser_btn"
        Me.Actualiser_btn.Text = "Actualiser"
        '
        'ListeProduit_Val_Btn
        '
        Me.ListeProduit_Val_Btn.Name = "ListeProduit_Val_Btn"
        Me.ListeProduit_Val_Btn.Text = "Catalogue Produits valorisé"
        '
        'imp_LISTEPRIX_btn
        '
        Me.imp_LISTEPRIX_btn.Name = "imp_LISTEPRIX_btn"
        Me.imp_LISTEPRIX_btn.Text = "Liste des prix"
        '
        'Print_btn
        '
        Me.Print_btn.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.Print_btn.Image = My.Resources.Resources.defaultprinter_16x16
        Me.Print_btn.Name = "Print_btn"
        Me.Print_btn.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.imp_LISTEPRIX_btn, Me.ListeProduit_Val_Btn})
        Me.Print_btn.Text = "Imprimer"
        Me.Print_btn.Visible = False
        '
        'Supprimer_btn
        '
        Me.Supprimer_btn.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.Supprimer_btn.Image = My.Resources.Resources.deletelist_16x16
        Me.Supprimer_btn.Name = "Supprimer_btn"
        Me.Supprimer_btn.Text = "Supprimer"
        Me.Supprimer_btn.Visible = False
        '
        'Edit_btn
        '
        Me.Edit_btn.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.Edit_btn.Image = My.Resources.Resources.edit_16x16
        Me.Edit_btn.Name = "Edit_btn"
        Me.Edit_btn.Text = "Modifier"
        Me.Edit_btn.Visible = False
        '
        'Disponible_check
        '
        Me.Disponible_check.AutoSize = True
        Me.Disponible_check.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Disponible_check.ForeColor = System.Drawing.Color.Black
        Me.Disponible_check.Location = New System.Drawing.Point(1407, 4)
        Me.Disponible_check.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Disponible_check.Name = "Disponible_check"
        Me.Disponible_check.Size = New System.Drawing.Size(96, 21)
        Me.Disponible_check.TabIndex = 7
        Me.Disponible_check.Text = "Disponible"
        Me.Disponible_check.UseVisualStyleBackColor = True
        '
        'Bar1
        '
        Me.Bar1.AntiAlias = True
        Me.Bar1.BackColor = System.Drawing.Color.Lavender
        Me.Bar1.Controls.Add(Me.LabelX1)
        Me.Bar1.Controls.Add(Me.nom_txt)
        Me.Bar1.Controls.Add(Me.Disponible_check)
        Me.Bar1.Controls.Add(Me.Actif_Check)
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Bar1.DockSide = DevComponents.DotNetBar.eDockSide.Top
        Me.Bar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Edit_btn, Me.Supprimer_btn, Me.Print_btn, Me.Actualiser_btn, Me.Nbre_Produit_lbl, Me.ControlContainerItem1, Me.ControlContainerItem2, Me.ControlContainerItem3})
        Me.Bar1.Location = New System.Drawing.Point(0, 7)
        Me.Bar1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(1572, 29)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.Bar1.TabIndex = 2
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        '
        'Actif_Check
        '
        Me.Actif_Check.AutoSize = True
        Me.Actif_Check.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actif_Check.ForeColor = System.Drawing.Color.Black
        Me.Actif_Check.Location = New System.Drawing.Point(1499, 4)
        Me.Actif_Check.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Actif_Check.Name = "Actif_Check"
        Me.Actif_Check.Size = New System.Drawing.Size(74, 21)
        Me.Actif_Check.TabIndex = 8
        Me.Actif_Check.Text = "Bloqué"
        Me.Actif_Check.UseVisualStyleBackColor = True
        '
        'ControlContainerItem2
        '
        Me.ControlContainerItem2.AllowItemResize = False
        Me.ControlContainerItem2.Control = Me.Disponible_check
        Me.ControlContainerItem2.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem2.Name = "ControlContainerItem2"
        '
        'ControlContainerItem3
        '
        Me.ControlContainerItem3.AllowItemResize = False
        Me.ControlContainerItem3.Control = Me.Actif_Check
        Me.ControlContainerItem3.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem3.Name = "ControlContainerItem3"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Bar1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1576, 40)
        Me.Panel1.TabIndex = 3
        '
        'StockDataGridViewX
        '
        Me.StockDataGridViewX.AllowUserToAddRows = False
        Me.StockDataGridViewX.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StockDataGridViewX.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.StockDataGridViewX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StockDataGridViewX.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.StockDataGridViewX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StockDataGridViewX.DefaultCellStyle = DataGridViewCellStyle3
        Me.StockDataGridViewX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StockDataGridViewX.EnableHeadersVisualStyles = False
        Me.StockDataGridViewX.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.StockDataGridViewX.Location = New System.Drawing.Point(0, 40)
        Me.StockDataGridViewX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.StockDataGridViewX.MultiSelect = False
        Me.StockDataGridViewX.Name = "StockDataGridViewX"
        Me.StockDataGridViewX.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 7.8!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StockDataGridViewX.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.StockDataGridViewX.RowHeadersWidth = 10
        Me.StockDataGridViewX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.StockDataGridViewX.Size = New System.Drawing.Size(1576, 724)
        Me.StockDataGridViewX.TabIndex = 4
        '
        'ListeStockTailleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1576, 764)
        Me.Controls.Add(Me.StockDataGridViewX)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "ListeStockTailleForm"
        Me.Text = "Liste Quantités des tailles"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.Bar1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.StockDataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ControlContainerItem4 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ControlContainerItem1 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents nom_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Nbre_Produit_lbl As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Actualiser_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ListeProduit_Val_Btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents imp_LISTEPRIX_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Print_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Supprimer_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Edit_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Disponible_check As System.Windows.Forms.CheckBox
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents StockDataGridViewX As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents Actif_Check As System.Windows.Forms.CheckBox
    Friend WithEvents ControlContainerItem2 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ControlContainerItem3 As DevComponents.DotNetBar.ControlContainerItem
End Class
