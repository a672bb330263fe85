<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListeReglements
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ListeReglements))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateFin_Dte = New System.Windows.Forms.DateTimePicker()
        Me.DateDebut_Dte = New System.Windows.Forms.DateTimePicker()
        Me.Refresh_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Print_list_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Delete_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Print_Bon_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.ReglementsGridControl = New DevExpress.XtraGrid.GridControl()
        Me.ReglementsGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Panel1.SuspendLayout()
        CType(Me.ReglementsGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReglementsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.DateFin_Dte)
        Me.Panel1.Controls.Add(Me.DateDebut_Dte)
        Me.Panel1.Controls.Add(Me.Refresh_btn)
        Me.Panel1.Controls.Add(Me.Print_list_btn)
        Me.Panel1.Controls.Add(Me.Delete_btn)
        Me.Panel1.Controls.Add(Me.Print_Bon_btn)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(5, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(772, 65)
        Me.Panel1.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Du:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(134, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Au"
        '
        'DateFin_Dte
        '
        Me.DateFin_Dte.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateFin_Dte.Location = New System.Drawing.Point(160, 38)
        Me.DateFin_Dte.Name = "DateFin_Dte"
        Me.DateFin_Dte.Size = New System.Drawing.Size(89, 21)
        Me.DateFin_Dte.TabIndex = 8
        '
        'DateDebut_Dte
        '
        Me.DateDebut_Dte.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDebut_Dte.Location = New System.Drawing.Point(39, 38)
        Me.DateDebut_Dte.Name = "DateDebut_Dte"
        Me.DateDebut_Dte.Size = New System.Drawing.Size(89, 21)
        Me.DateDebut_Dte.TabIndex = 7
        '
        'Refresh_btn
        '
        Me.Refresh_btn.Image = CType(resources.GetObject("Refresh_btn.Image"), System.Drawing.Image)
        Me.Refresh_btn.Location = New System.Drawing.Point(107, 9)
        Me.Refresh_btn.Name = "Refresh_btn"
        Me.Refresh_btn.Size = New System.Drawing.Size(89, 23)
        Me.Refresh_btn.TabIndex = 6
        Me.Refresh_btn.Text = "Actualiser"
        '
        'Print_list_btn
        '
        Me.Print_list_btn.Image = CType(resources.GetObject("Print_list_btn.Image"), System.Drawing.Image)
        Me.Print_list_btn.Location = New System.Drawing.Point(217, 9)
        Me.Print_list_btn.Name = "Print_list_btn"
        Me.Print_list_btn.Size = New System.Drawing.Size(112, 23)
        Me.Print_list_btn.TabIndex = 5
        Me.Print_list_btn.Text = "Imprimer la liste"
        '
        'Delete_btn
        '
        Me.Delete_btn.Image = CType(resources.GetObject("Delete_btn.Image"), System.Drawing.Image)
        Me.Delete_btn.Location = New System.Drawing.Point(12, 9)
        Me.Delete_btn.Name = "Delete_btn"
        Me.Delete_btn.Size = New System.Drawing.Size(89, 23)
        Me.Delete_btn.TabIndex = 4
        Me.Delete_btn.Text = "Supprimer"
        '
        'Print_Bon_btn
        '
        Me.Print_Bon_btn.Image = CType(resources.GetObject("Print_Bon_btn.Image"), System.Drawing.Image)
        Me.Print_Bon_btn.Location = New System.Drawing.Point(335, 9)
        Me.Print_Bon_btn.Name = "Print_Bon_btn"
        Me.Print_Bon_btn.Size = New System.Drawing.Size(112, 23)
        Me.Print_Bon_btn.TabIndex = 3
        Me.Print_Bon_btn.Text = "Imprimer le bon"
        '
        'ReglementsGridControl
        '
        Me.ReglementsGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReglementsGridControl.Location = New System.Drawing.Point(5, 70)
        Me.ReglementsGridControl.MainView = Me.ReglementsGridView
        Me.ReglementsGridControl.Name = "ReglementsGridControl"
        Me.ReglementsGridControl.Size = New System.Drawing.Size(772, 417)
        Me.ReglementsGridControl.TabIndex = 3
        Me.ReglementsGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ReglementsGridView})
        '
        'ReglementsGridView
        '
        Me.ReglementsGridView.GridControl = Me.ReglementsGridControl
        Me.ReglementsGridView.Name = "ReglementsGridView"
        Me.ReglementsGridView.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.ReglementsGridView.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.ReglementsGridView.OptionsBehavior.Editable = False
        Me.ReglementsGridView.OptionsFind.AlwaysVisible = True
        '
        'ListeReglements
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(782, 492)
        Me.Controls.Add(Me.ReglementsGridControl)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ListeReglements"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.Text = "Journal des Recettes/Dépences"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ReglementsGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReglementsGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ReglementsGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents ReglementsGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Refresh_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Print_list_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Delete_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Print_Bon_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateFin_Dte As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateDebut_Dte As System.Windows.Forms.DateTimePicker
End Class
