<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListeDepotsForm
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
        Me.Nouveau_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.Edit_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.Supprimer_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.Actualiser_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.Depots_DataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Panel1.SuspendLayout()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        CType(Me.Depots_DataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bar1.DockSide = DevComponents.DotNetBar.eDockSide.Top
        Me.Bar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Nouveau_btn, Me.Edit_btn, Me.Supprimer_btn, Me.Actualiser_btn})
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(996, 30)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.Bar1.TabIndex = 2
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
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
        'Depots_DataGridViewX
        '
        Me.Depots_DataGridViewX.AllowUserToAddRows = False
        Me.Depots_DataGridViewX.AllowUserToDeleteRows = False
        Me.Depots_DataGridViewX.BackgroundColor = System.Drawing.Color.White
        Me.Depots_DataGridViewX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Depots_DataGridViewX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Depots_DataGridViewX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Depots_DataGridViewX.Location = New System.Drawing.Point(0, 34)
        Me.Depots_DataGridViewX.MultiSelect = False
        Me.Depots_DataGridViewX.Name = "Depots_DataGridViewX"
        Me.Depots_DataGridViewX.ReadOnly = True
        Me.Depots_DataGridViewX.RowHeadersWidth = 10
        Me.Depots_DataGridViewX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Depots_DataGridViewX.Size = New System.Drawing.Size(1000, 466)
        Me.Depots_DataGridViewX.TabIndex = 4
        '
        'ListeDepotsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 500)
        Me.Controls.Add(Me.Depots_DataGridViewX)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ListeDepotsForm"
        Me.Text = "Liste des dépôts"
        Me.Panel1.ResumeLayout(False)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.Bar1.PerformLayout()
        CType(Me.Depots_DataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents Nouveau_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Edit_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Supprimer_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Actualiser_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Depots_DataGridViewX As DevComponents.DotNetBar.Controls.DataGridViewX
End Class
