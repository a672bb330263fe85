<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListeLotsForm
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.nom_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Disponible_check = New System.Windows.Forms.CheckBox()
        Me.Bloque_check = New System.Windows.Forms.CheckBox()
        Me.Nouveau_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.Edit_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.Supprimer_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.Actualiser_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.ControlContainerItem1 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.ControlContainerItem2 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.ControlContainerItem3 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.Lots_DataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Panel1.SuspendLayout()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        CType(Me.Lots_DataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Bar1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1000, 34)
        Me.Panel1.TabIndex = 3
        '
        'Bar1
        '
        Me.Bar1.AntiAlias = True
        Me.Bar1.BackColor = System.Drawing.Color.Lavender
        Me.Bar1.Controls.Add(Me.LabelX1)
        Me.Bar1.Controls.Add(Me.nom_txt)
        Me.Bar1.Controls.Add(Me.Disponible_check)
        Me.Bar1.Controls.Add(Me.Bloque_check)
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bar1.DockSide = DevComponents.DotNetBar.eDockSide.Top
        Me.Bar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Nouveau_btn, Me.Edit_btn, Me.Supprimer_btn, Me.Actualiser_btn, Me.ControlContainerItem1, Me.ControlContainerItem2, Me.ControlContainerItem3})
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(996, 30)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.Bar1.TabIndex = 2
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(500, 2)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(68, 23)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Recherche:"
        '
        'nom_txt
        '
        Me.nom_txt.BackColor = System.Drawing.Color.White
        Me.nom_txt.Border.Class = "TextBoxBorder"
        Me.nom_txt.ForeColor = System.Drawing.Color.Black
        Me.nom_txt.Location = New System.Drawing.Point(570, 2)
        Me.nom_txt.Name = "nom_txt"
        Me.nom_txt.Size = New System.Drawing.Size(180, 23)
        Me.nom_txt.TabIndex = 1
        '
        'Disponible_check
        '
        Me.Disponible_check.AutoSize = True
        Me.Disponible_check.Name = "Disponible_check"
        Me.Disponible_check.TabIndex = 3
        Me.Disponible_check.Text = "Disponible"
        Me.Disponible_check.UseVisualStyleBackColor = True
        '
        'Bloque_check
        '
        Me.Bloque_check.AutoSize = True
        Me.Bloque_check.Name = "Bloque_check"
        Me.Bloque_check.TabIndex = 4
        Me.Bloque_check.Text = "Avec bloqués"
        Me.Bloque_check.UseVisualStyleBackColor = True
        '
        'Nouveau_btn
        '
        Me.Nouveau_btn.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.Nouveau_btn.Image = Global.MIMENIA.My.Resources.Resources.additem_16x16
        Me.Nouveau_btn.Name = "Nouveau_btn"
        Me.Nouveau_btn.Text = "Nouveau"
        '
        'Edit_btn
        '
        Me.Edit_btn.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.Edit_btn.Image = Global.MIMENIA.My.Resources.Resources.edit_16x16
        Me.Edit_btn.Name = "Edit_btn"
        Me.Edit_btn.Text = "Modifier"
        '
        'Supprimer_btn
        '
        Me.Supprimer_btn.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.Supprimer_btn.Image = Global.MIMENIA.My.Resources.Resources.deletelist_16x16
        Me.Supprimer_btn.Name = "Supprimer_btn"
        Me.Supprimer_btn.Text = "Supprimer"
        '
        'Actualiser_btn
        '
        Me.Actualiser_btn.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.Actualiser_btn.Image = Global.MIMENIA.My.Resources.Resources.convert_16x16
        Me.Actualiser_btn.Name = "Actualiser_btn"
        Me.Actualiser_btn.Text = "Actualiser"
        '
        'ControlContainerItem1
        '
        Me.ControlContainerItem1.AllowItemResize = False
        Me.ControlContainerItem1.Control = Me.nom_txt
        Me.ControlContainerItem1.Name = "ControlContainerItem1"
        '
        'ControlContainerItem2
        '
        Me.ControlContainerItem2.AllowItemResize = False
        Me.ControlContainerItem2.Control = Me.Disponible_check
        Me.ControlContainerItem2.Name = "ControlContainerItem2"
        '
        'ControlContainerItem3
        '
        Me.ControlContainerItem3.AllowItemResize = False
        Me.ControlContainerItem3.Control = Me.Bloque_check
        Me.ControlContainerItem3.Name = "ControlContainerItem3"
        '
        'Lots_DataGridViewX
        '
        Me.Lots_DataGridViewX.AllowUserToAddRows = False
        Me.Lots_DataGridViewX.AllowUserToDeleteRows = False
        Me.Lots_DataGridViewX.BackgroundColor = System.Drawing.Color.White
        Me.Lots_DataGridViewX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lots_DataGridViewX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Lots_DataGridViewX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lots_DataGridViewX.Location = New System.Drawing.Point(0, 34)
        Me.Lots_DataGridViewX.MultiSelect = False
        Me.Lots_DataGridViewX.Name = "Lots_DataGridViewX"
        Me.Lots_DataGridViewX.ReadOnly = True
        Me.Lots_DataGridViewX.RowHeadersWidth = 10
        Me.Lots_DataGridViewX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Lots_DataGridViewX.Size = New System.Drawing.Size(1000, 466)
        Me.Lots_DataGridViewX.TabIndex = 4
        '
        'ListeLotsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 500)
        Me.Controls.Add(Me.Lots_DataGridViewX)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ListeLotsForm"
        Me.Text = "Liste des lots"
        Me.Panel1.ResumeLayout(False)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.Bar1.PerformLayout()
        CType(Me.Lots_DataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents nom_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Disponible_check As System.Windows.Forms.CheckBox
    Friend WithEvents Bloque_check As System.Windows.Forms.CheckBox
    Friend WithEvents Nouveau_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Edit_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Supprimer_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Actualiser_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ControlContainerItem1 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ControlContainerItem2 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ControlContainerItem3 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents Lots_DataGridViewX As DevComponents.DotNetBar.Controls.DataGridViewX
End Class
