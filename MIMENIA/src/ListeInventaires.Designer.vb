<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListeInventaires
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ListeInventaires))
        Me.InventaireGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ListeInventaire_Grid = New DevExpress.XtraGrid.GridControl()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateFin_Dte = New System.Windows.Forms.DateTimePicker()
        Me.DateDebut_Dte = New System.Windows.Forms.DateTimePicker()
        Me.Refresh_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Delete_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Edit_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Nouveau_btn = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.InventaireGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListeInventaire_Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'InventaireGridView
        '
        Me.InventaireGridView.GridControl = Me.ListeInventaire_Grid
        Me.InventaireGridView.Name = "InventaireGridView"
        Me.InventaireGridView.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.InventaireGridView.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.InventaireGridView.OptionsBehavior.Editable = False
        Me.InventaireGridView.OptionsFind.AlwaysVisible = True
        '
        'ListeInventaire_Grid
        '
        Me.ListeInventaire_Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListeInventaire_Grid.Location = New System.Drawing.Point(0, 47)
        Me.ListeInventaire_Grid.MainView = Me.InventaireGridView
        Me.ListeInventaire_Grid.Name = "ListeInventaire_Grid"
        Me.ListeInventaire_Grid.Size = New System.Drawing.Size(908, 482)
        Me.ListeInventaire_Grid.TabIndex = 5
        Me.ListeInventaire_Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.InventaireGridView})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Du:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(135, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Au"
        '
        'DateFin_Dte
        '
        Me.DateFin_Dte.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateFin_Dte.Location = New System.Drawing.Point(161, 12)
        Me.DateFin_Dte.Name = "DateFin_Dte"
        Me.DateFin_Dte.Size = New System.Drawing.Size(89, 21)
        Me.DateFin_Dte.TabIndex = 8
        '
        'DateDebut_Dte
        '
        Me.DateDebut_Dte.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDebut_Dte.Location = New System.Drawing.Point(40, 12)
        Me.DateDebut_Dte.Name = "DateDebut_Dte"
        Me.DateDebut_Dte.Size = New System.Drawing.Size(89, 21)
        Me.DateDebut_Dte.TabIndex = 7
        '
        'Refresh_btn
        '
        Me.Refresh_btn.Image = CType(resources.GetObject("Refresh_btn.Image"), System.Drawing.Image)
        Me.Refresh_btn.Location = New System.Drawing.Point(256, 11)
        Me.Refresh_btn.Name = "Refresh_btn"
        Me.Refresh_btn.Size = New System.Drawing.Size(89, 23)
        Me.Refresh_btn.TabIndex = 6
        Me.Refresh_btn.Text = "Actualiser"
        '
        'Delete_btn
        '
        Me.Delete_btn.Image = CType(resources.GetObject("Delete_btn.Image"), System.Drawing.Image)
        Me.Delete_btn.Location = New System.Drawing.Point(587, 11)
        Me.Delete_btn.Name = "Delete_btn"
        Me.Delete_btn.Size = New System.Drawing.Size(89, 23)
        Me.Delete_btn.TabIndex = 4
        Me.Delete_btn.Text = "Supprimer"
        Me.Delete_btn.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Edit_btn)
        Me.Panel1.Controls.Add(Me.Nouveau_btn)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.DateFin_Dte)
        Me.Panel1.Controls.Add(Me.DateDebut_Dte)
        Me.Panel1.Controls.Add(Me.Refresh_btn)
        Me.Panel1.Controls.Add(Me.Delete_btn)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(908, 47)
        Me.Panel1.TabIndex = 4
        '
        'Edit_btn
        '
        Me.Edit_btn.Image = CType(resources.GetObject("Edit_btn.Image"), System.Drawing.Image)
        Me.Edit_btn.Location = New System.Drawing.Point(492, 11)
        Me.Edit_btn.Name = "Edit_btn"
        Me.Edit_btn.Size = New System.Drawing.Size(89, 23)
        Me.Edit_btn.TabIndex = 12
        Me.Edit_btn.Text = "Visualiser"
        '
        'Nouveau_btn
        '
        Me.Nouveau_btn.Image = CType(resources.GetObject("Nouveau_btn.Image"), System.Drawing.Image)
        Me.Nouveau_btn.Location = New System.Drawing.Point(397, 11)
        Me.Nouveau_btn.Name = "Nouveau_btn"
        Me.Nouveau_btn.Size = New System.Drawing.Size(89, 23)
        Me.Nouveau_btn.TabIndex = 11
        Me.Nouveau_btn.Text = "Nouveau"
        '
        'ListeInventaires
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(908, 529)
        Me.Controls.Add(Me.ListeInventaire_Grid)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ListeInventaires"
        Me.Text = "Liste des Inventaires"
        CType(Me.InventaireGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListeInventaire_Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents InventaireGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ListeInventaire_Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateFin_Dte As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateDebut_Dte As System.Windows.Forms.DateTimePicker
    Friend WithEvents Refresh_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Delete_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Nouveau_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Edit_btn As DevExpress.XtraEditors.SimpleButton
End Class
