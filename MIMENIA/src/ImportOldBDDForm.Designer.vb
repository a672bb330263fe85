<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportOldBDDForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImportOldBDDForm))
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.BDD_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Importer_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Historique_txt = New System.Windows.Forms.RichTextBox()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.reindex_btn = New System.Windows.Forms.Button()
        Me.resutl_txt = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX2.Location = New System.Drawing.Point(728, 36)
        Me.ButtonX2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(158, 28)
        Me.ButtonX2.Style = CType(1, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX2.TabIndex = 33
        Me.ButtonX2.Text = "Parcourir..."
        Me.ButtonX2.Visible = False
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Enabled = False
        Me.LabelX3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX3.ForeColor = System.Drawing.Color.Black
        Me.LabelX3.Location = New System.Drawing.Point(30, 39)
        Me.LabelX3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(93, 19)
        Me.LabelX3.TabIndex = 39
        Me.LabelX3.Text = "Se connecter à"
        Me.LabelX3.Visible = False
        '
        'BDD_txt
        '
        Me.BDD_txt.Border.Class = "TextBoxBorder"
        Me.BDD_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.BDD_txt.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.BDD_txt.ButtonCustom2.Tooltip = ""
        Me.BDD_txt.DisabledBackColor = System.Drawing.Color.White
        Me.BDD_txt.Enabled = False
        Me.BDD_txt.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BDD_txt.Location = New System.Drawing.Point(122, 36)
        Me.BDD_txt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BDD_txt.Name = "BDD_txt"
        Me.BDD_txt.PreventEnterBeep = True
        Me.BDD_txt.Size = New System.Drawing.Size(589, 27)
        Me.BDD_txt.TabIndex = 38
        Me.BDD_txt.Visible = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(122, 446)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(132, 52)
        Me.SimpleButton1.TabIndex = 43
        Me.SimpleButton1.Text = "MAJ"
        '
        'Importer_btn
        '
        Me.Importer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Importer_btn.Image = CType(resources.GetObject("Importer_btn.Image"), System.Drawing.Image)
        Me.Importer_btn.Location = New System.Drawing.Point(728, 444)
        Me.Importer_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Importer_btn.Name = "Importer_btn"
        Me.Importer_btn.Size = New System.Drawing.Size(158, 53)
        Me.Importer_btn.TabIndex = 40
        Me.Importer_btn.Text = "Importer"
        Me.Importer_btn.Visible = False
        '
        'Historique_txt
        '
        Me.Historique_txt.Location = New System.Drawing.Point(122, 73)
        Me.Historique_txt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Historique_txt.Name = "Historique_txt"
        Me.Historique_txt.Size = New System.Drawing.Size(762, 171)
        Me.Historique_txt.TabIndex = 44
        Me.Historique_txt.Text = ""
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(368, 446)
        Me.SimpleButton2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(88, 28)
        Me.SimpleButton2.TabIndex = 45
        Me.SimpleButton2.Text = "SimpleButton2"
        Me.SimpleButton2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(14, 86)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(102, 53)
        Me.Button1.TabIndex = 46
        Me.Button1.Text = "Exécuter SQL"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'reindex_btn
        '
        Me.reindex_btn.Location = New System.Drawing.Point(14, 162)
        Me.reindex_btn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.reindex_btn.Name = "reindex_btn"
        Me.reindex_btn.Size = New System.Drawing.Size(102, 53)
        Me.reindex_btn.TabIndex = 47
        Me.reindex_btn.Text = "Ré-indexer les séquences"
        Me.reindex_btn.UseVisualStyleBackColor = True
        '
        'resutl_txt
        '
        Me.resutl_txt.Location = New System.Drawing.Point(124, 252)
        Me.resutl_txt.Margin = New System.Windows.Forms.Padding(4)
        Me.resutl_txt.Name = "resutl_txt"
        Me.resutl_txt.Size = New System.Drawing.Size(762, 171)
        Me.resutl_txt.TabIndex = 48
        Me.resutl_txt.Text = ""
        '
        'ImportOldBDDForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(925, 512)
        Me.Controls.Add(Me.resutl_txt)
        Me.Controls.Add(Me.reindex_btn)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.Historique_txt)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.Importer_btn)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.BDD_txt)
        Me.Controls.Add(Me.ButtonX2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "ImportOldBDDForm"
        Me.Text = "Importer les anciennes données"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents BDD_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Importer_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Historique_txt As System.Windows.Forms.RichTextBox
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents reindex_btn As System.Windows.Forms.Button
    Friend WithEvents resutl_txt As System.Windows.Forms.RichTextBox
End Class
