<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListeClients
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.Add_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.Edit_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.Supprimer_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.Actualiser_btn = New DevComponents.DotNetBar.ButtonItem()
        Me.nom_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.TiersDataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Panel1.SuspendLayout()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiersDataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Bar1)
        Me.Panel1.Controls.Add(Me.nom_txt)
        Me.Panel1.Controls.Add(Me.LabelX1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(796, 71)
        Me.Panel1.TabIndex = 1
        '
        'Bar1
        '
        Me.Bar1.AntiAlias = True
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Bar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Add_btn, Me.Edit_btn, Me.Supprimer_btn, Me.Actualiser_btn})
        Me.Bar1.Location = New System.Drawing.Point(0, 47)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(796, 24)
        Me.Bar1.Stretch = True
        Me.Bar1.TabIndex = 5
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        '
        'Add_btn
        '
        Me.Add_btn.Name = "Add_btn"
        Me.Add_btn.Text = "Nouveau"
        '
        'Edit_btn
        '
        Me.Edit_btn.Name = "Edit_btn"
        Me.Edit_btn.Text = "Modifier"
        '
        'Supprimer_btn
        '
        Me.Supprimer_btn.Name = "Supprimer_btn"
        Me.Supprimer_btn.Text = "Supprimer"
        '
        'Actualiser_btn
        '
        Me.Actualiser_btn.Name = "Actualiser_btn"
        Me.Actualiser_btn.Text = "Actualiser"
        '
        'nom_txt
        '
        Me.nom_txt.Border.Class = "TextBoxBorder"
        Me.nom_txt.Location = New System.Drawing.Point(65, 15)
        Me.nom_txt.Name = "nom_txt"
        Me.nom_txt.Size = New System.Drawing.Size(270, 20)
        Me.nom_txt.TabIndex = 4
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(14, 14)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(45, 23)
        Me.LabelX1.TabIndex = 3
        Me.LabelX1.Text = "NOM"
        '
        'TiersDataGridViewX
        '
        Me.TiersDataGridViewX.AllowUserToAddRows = False
        Me.TiersDataGridViewX.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TiersDataGridViewX.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.TiersDataGridViewX.BackgroundColor = System.Drawing.Color.White
        Me.TiersDataGridViewX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TiersDataGridViewX.Location = New System.Drawing.Point(0, 71)
        Me.TiersDataGridViewX.MultiSelect = False
        Me.TiersDataGridViewX.Name = "TiersDataGridViewX"
        Me.TiersDataGridViewX.ReadOnly = True
        Me.TiersDataGridViewX.RowHeadersWidth = 10
        Me.TiersDataGridViewX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TiersDataGridViewX.Size = New System.Drawing.Size(796, 413)
        Me.TiersDataGridViewX.TabIndex = 2
        '
        'ListeClients
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(796, 484)
        Me.Controls.Add(Me.TiersDataGridViewX)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Name = "ListeClients"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Liste des clients"
        Me.Panel1.ResumeLayout(False)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiersDataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents Add_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Edit_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Supprimer_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Actualiser_btn As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents nom_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TiersDataGridViewX As DevComponents.DotNetBar.Controls.DataGridViewX
End Class
