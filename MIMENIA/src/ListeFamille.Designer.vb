<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListeFamille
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Select_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Sortir_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.Nouveau_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.Edit_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.Supprimer_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ID_txt = New System.Windows.Forms.TextBox()
        Me.LibelleLabel = New System.Windows.Forms.Label()
        Me.Libelle_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ShowInPOS_check = New System.Windows.Forms.CheckBox()
        Me.Image_pic = New System.Windows.Forms.PictureBox()
        Me.Charger_Image_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Enregistrer_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Familles_DataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Panel1.SuspendLayout()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Image_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Familles_DataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Select_btn)
        Me.Panel1.Controls.Add(Me.Sortir_btn)
        Me.Panel1.Controls.Add(Me.Bar1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(360, 78)
        Me.Panel1.TabIndex = 0
        '
        'Select_btn
        '
        Me.Select_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Select_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.Select_btn.Image = Global.MIMENIA.My.Resources.Resources._1417815076_save_24
        Me.Select_btn.Location = New System.Drawing.Point(23, 12)
        Me.Select_btn.Name = "Select_btn"
        Me.Select_btn.Size = New System.Drawing.Size(99, 32)
        Me.Select_btn.TabIndex = 1
        Me.Select_btn.Text = "Selectionner"
        Me.Select_btn.Visible = False
        '
        'Sortir_btn
        '
        Me.Sortir_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Sortir_btn.Location = New System.Drawing.Point(137, 12)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(99, 32)
        Me.Sortir_btn.TabIndex = 2
        Me.Sortir_btn.Text = "Sortir"
        '
        'Bar1
        '
        Me.Bar1.AntiAlias = True
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Bar1.DockSide = DevComponents.DotNetBar.eDockSide.Bottom
        Me.Bar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Nouveau_btn, Me.Edit_btn, Me.Supprimer_btn})
        Me.Bar1.Location = New System.Drawing.Point(0, 54)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(360, 24)
        Me.Bar1.Stretch = True
        Me.Bar1.TabIndex = 3
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        '
        'Nouveau_btn
        '
        Me.Nouveau_btn.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.Nouveau_btn.FontBold = True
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ID_txt)
        Me.GroupBox1.Controls.Add(Me.LibelleLabel)
        Me.GroupBox1.Controls.Add(Me.Libelle_txt)
        Me.GroupBox1.Controls.Add(Me.ShowInPOS_check)
        Me.GroupBox1.Controls.Add(Me.Image_pic)
        Me.GroupBox1.Controls.Add(Me.Charger_Image_btn)
        Me.GroupBox1.Controls.Add(Me.Enregistrer_btn)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 78)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(360, 96)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Famille"
        '
        'ID_txt
        '
        Me.ID_txt.Location = New System.Drawing.Point(300, 0)
        Me.ID_txt.Name = "ID_txt"
        Me.ID_txt.Size = New System.Drawing.Size(20, 20)
        Me.ID_txt.TabIndex = 0
        Me.ID_txt.Visible = False
        '
        'LibelleLabel
        '
        Me.LibelleLabel.AutoSize = True
        Me.LibelleLabel.Location = New System.Drawing.Point(10, 25)
        Me.LibelleLabel.Name = "LibelleLabel"
        Me.LibelleLabel.Text = "Libellé:"
        '
        'Libelle_txt
        '
        Me.Libelle_txt.Border.Class = "TextBoxBorder"
        Me.Libelle_txt.Location = New System.Drawing.Point(70, 22)
        Me.Libelle_txt.Name = "Libelle_txt"
        Me.Libelle_txt.Size = New System.Drawing.Size(170, 22)
        Me.Libelle_txt.TabIndex = 1
        '
        'ShowInPOS_check
        '
        Me.ShowInPOS_check.AutoSize = True
        Me.ShowInPOS_check.Location = New System.Drawing.Point(70, 52)
        Me.ShowInPOS_check.Name = "ShowInPOS_check"
        Me.ShowInPOS_check.TabIndex = 2
        Me.ShowInPOS_check.Text = "Afficher dans la caisse"
        Me.ShowInPOS_check.UseVisualStyleBackColor = True
        '
        'Image_pic
        '
        Me.Image_pic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Image_pic.Location = New System.Drawing.Point(250, 18)
        Me.Image_pic.Name = "Image_pic"
        Me.Image_pic.Size = New System.Drawing.Size(64, 64)
        Me.Image_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Image_pic.TabStop = False
        '
        'Charger_Image_btn
        '
        Me.Charger_Image_btn.Location = New System.Drawing.Point(318, 18)
        Me.Charger_Image_btn.Name = "Charger_Image_btn"
        Me.Charger_Image_btn.Size = New System.Drawing.Size(30, 23)
        Me.Charger_Image_btn.TabIndex = 3
        Me.Charger_Image_btn.Text = "..."
        '
        'Enregistrer_btn
        '
        Me.Enregistrer_btn.Location = New System.Drawing.Point(140, 66)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(100, 26)
        Me.Enregistrer_btn.TabIndex = 4
        Me.Enregistrer_btn.Text = "Enregistrer"
        '
        'Familles_DataGridViewX
        '
        Me.Familles_DataGridViewX.AllowUserToAddRows = False
        Me.Familles_DataGridViewX.AllowUserToDeleteRows = False
        Me.Familles_DataGridViewX.BackgroundColor = System.Drawing.Color.White
        Me.Familles_DataGridViewX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Familles_DataGridViewX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Familles_DataGridViewX.Location = New System.Drawing.Point(0, 174)
        Me.Familles_DataGridViewX.MultiSelect = False
        Me.Familles_DataGridViewX.Name = "Familles_DataGridViewX"
        Me.Familles_DataGridViewX.ReadOnly = True
        Me.Familles_DataGridViewX.RowHeadersWidth = 10
        Me.Familles_DataGridViewX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Familles_DataGridViewX.Size = New System.Drawing.Size(360, 300)
        Me.Familles_DataGridViewX.TabIndex = 5
        '
        'ListeFamille
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Sortir_btn
        Me.ClientSize = New System.Drawing.Size(360, 474)
        Me.Controls.Add(Me.Familles_DataGridViewX)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ListeFamille"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Familles de produits"
        Me.Panel1.ResumeLayout(False)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Image_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Familles_DataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Select_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Sortir_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents Nouveau_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Edit_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Supprimer_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ID_txt As System.Windows.Forms.TextBox
    Friend WithEvents LibelleLabel As System.Windows.Forms.Label
    Friend WithEvents Libelle_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ShowInPOS_check As System.Windows.Forms.CheckBox
    Friend WithEvents Image_pic As System.Windows.Forms.PictureBox
    Friend WithEvents Charger_Image_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Enregistrer_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Familles_DataGridViewX As DevComponents.DotNetBar.Controls.DataGridViewX
End Class
