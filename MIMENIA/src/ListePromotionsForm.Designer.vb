<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListePromotionsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ListePromotionsForm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Select_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.Nouveau_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.Edit_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.Supprimer_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.Sortir_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.titre_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.Promotions_grid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Panel1.SuspendLayout()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Promotions_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Select_btn)
        Me.Panel1.Controls.Add(Me.Bar1)
        Me.Panel1.Controls.Add(Me.Sortir_btn)
        Me.Panel1.Controls.Add(Me.titre_txt)
        Me.Panel1.Controls.Add(Me.LabelX1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(762, 82)
        Me.Panel1.TabIndex = 3
        '
        'Select_btn
        '
        Me.Select_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Select_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.Select_btn.Image = My.Resources.Resources._1417815076_save_24
        Me.Select_btn.Location = New System.Drawing.Point(656, 12)
        Me.Select_btn.Name = "Select_btn"
        Me.Select_btn.Size = New System.Drawing.Size(99, 32)
        Me.Select_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.Select_btn.Symbol = ChrW(&HF00C)
        Me.Select_btn.TabIndex = 49
        Me.Select_btn.Text = "Selectionner"
        Me.Select_btn.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        Me.Select_btn.Visible = False
        '
        'Bar1
        '
        Me.Bar1.AntiAlias = True
        Me.Bar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Bar1.DockSide = DevComponents.DotNetBar.eDockSide.Top
        Me.Bar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Nouveau_btn, Me.Edit_btn, Me.Supprimer_btn})
        Me.Bar1.Location = New System.Drawing.Point(0, 58)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(762, 24)
        Me.Bar1.Stretch = True
        Me.Bar1.TabIndex = 40
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        '
        'Nouveau_btn
        '
        Me.Nouveau_btn.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.Nouveau_btn.FontBold = True
        Me.Nouveau_btn.Icon = CType(resources.GetObject("Nouveau_btn.Icon"), System.Drawing.Icon)
        Me.Nouveau_btn.Name = "Nouveau_btn"
        Me.Nouveau_btn.Text = "Nouveau"
        '
        'Edit_btn
        '
        Me.Edit_btn.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.Edit_btn.Icon = CType(resources.GetObject("Edit_btn.Icon"), System.Drawing.Icon)
        Me.Edit_btn.Name = "Edit_btn"
        Me.Edit_btn.Text = "Modifier"
        '
        'Supprimer_btn
        '
        Me.Supprimer_btn.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.Supprimer_btn.Icon = CType(resources.GetObject("Supprimer_btn.Icon"), System.Drawing.Icon)
        Me.Supprimer_btn.Name = "Supprimer_btn"
        Me.Supprimer_btn.Text = "Supprimer"
        '
        'Sortir_btn
        '
        Me.Sortir_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Sortir_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Sortir_btn.Image = CType(resources.GetObject("Sortir_btn.Image"), System.Drawing.Image)
        Me.Sortir_btn.Location = New System.Drawing.Point(472, 12)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(99, 32)
        Me.Sortir_btn.TabIndex = 39
        Me.Sortir_btn.Text = "Fermer"
        '
        'titre_txt
        '
        '
        '
        '
        Me.titre_txt.Border.Class = "TextBoxBorder"
        Me.titre_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.titre_txt.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.titre_txt.ButtonCustom2.Tooltip = ""
        Me.titre_txt.Location = New System.Drawing.Point(51, 18)
        Me.titre_txt.Name = "titre_txt"
        Me.titre_txt.PreventEnterBeep = True
        Me.titre_txt.Size = New System.Drawing.Size(415, 20)
        Me.titre_txt.TabIndex = 3
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(11, 17)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(42, 23)
        Me.LabelX1.TabIndex = 2
        Me.LabelX1.Text = "Libelle:"
        '
        'Promotions_grid
        '
        Me.Promotions_grid.AllowUserToAddRows = False
        Me.Promotions_grid.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Promotions_grid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Promotions_grid.BackgroundColor = System.Drawing.Color.White
        Me.Promotions_grid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Promotions_grid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Promotions_grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Promotions_grid.DefaultCellStyle = DataGridViewCellStyle3
        Me.Promotions_grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Promotions_grid.EnableHeadersVisualStyles = False
        Me.Promotions_grid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.Promotions_grid.Location = New System.Drawing.Point(0, 82)
        Me.Promotions_grid.MultiSelect = False
        Me.Promotions_grid.Name = "Promotions_grid"
        Me.Promotions_grid.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Promotions_grid.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Promotions_grid.RowHeadersWidth = 10
        Me.Promotions_grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Promotions_grid.Size = New System.Drawing.Size(762, 557)
        Me.Promotions_grid.TabIndex = 4
        '
        'PromotionsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(762, 639)
        Me.Controls.Add(Me.Promotions_grid)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PromotionsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Promotions"
        Me.Panel1.ResumeLayout(False)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Promotions_grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Select_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents Nouveau_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Edit_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Supprimer_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Sortir_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents titre_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Promotions_grid As DevComponents.DotNetBar.Controls.DataGridViewX
End Class
