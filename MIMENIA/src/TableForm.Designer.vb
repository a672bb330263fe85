<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TableForm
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
        Dim LibelleLabel As System.Windows.Forms.Label
        Dim CompteLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TableForm))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SALLEID_txt = New DevExpress.XtraEditors.TextEdit()
        Me.SalleLibelle_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SelectCompte_txt = New DevExpress.XtraEditors.SimpleButton()
        Me.LibelleTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ID_Txt = New DevExpress.XtraEditors.TextEdit()
        Me.Sortir_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Enregistrer_btn = New DevExpress.XtraEditors.SimpleButton()
        LibelleLabel = New System.Windows.Forms.Label()
        CompteLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SALLEID_txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ID_Txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LibelleLabel
        '
        LibelleLabel.AutoSize = True
        LibelleLabel.Location = New System.Drawing.Point(16, 55)
        LibelleLabel.Name = "LibelleLabel"
        LibelleLabel.Size = New System.Drawing.Size(40, 13)
        LibelleLabel.TabIndex = 4
        LibelleLabel.Text = "Libelle:"
        '
        'CompteLabel
        '
        CompteLabel.AutoSize = True
        CompteLabel.Location = New System.Drawing.Point(23, 24)
        CompteLabel.Name = "CompteLabel"
        CompteLabel.Size = New System.Drawing.Size(33, 13)
        CompteLabel.TabIndex = 0
        CompteLabel.Text = "Salle:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SALLEID_txt)
        Me.GroupBox1.Controls.Add(Me.SalleLibelle_txt)
        Me.GroupBox1.Controls.Add(Me.SelectCompte_txt)
        Me.GroupBox1.Controls.Add(LibelleLabel)
        Me.GroupBox1.Controls.Add(Me.LibelleTextBoxX)
        Me.GroupBox1.Controls.Add(CompteLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(464, 95)
        Me.GroupBox1.TabIndex = 54
        Me.GroupBox1.TabStop = False
        '
        'SALLEID_txt
        '
        Me.SALLEID_txt.Enabled = False
        Me.SALLEID_txt.Location = New System.Drawing.Point(340, 19)
        Me.SALLEID_txt.Name = "SALLEID_txt"
        Me.SALLEID_txt.Size = New System.Drawing.Size(100, 20)
        Me.SALLEID_txt.TabIndex = 48
        Me.SALLEID_txt.Tag = "SALLEID"
        '
        'SalleLibelle_txt
        '
        '
        '
        '
        Me.SalleLibelle_txt.Border.Class = "TextBoxBorder"
        Me.SalleLibelle_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SalleLibelle_txt.ButtonCustom.Tooltip = ""
        Me.SalleLibelle_txt.ButtonCustom2.Tooltip = ""
        Me.SalleLibelle_txt.Location = New System.Drawing.Point(60, 20)
        Me.SalleLibelle_txt.Name = "SalleLibelle_txt"
        Me.SalleLibelle_txt.PreventEnterBeep = True
        Me.SalleLibelle_txt.ReadOnly = True
        Me.SalleLibelle_txt.Size = New System.Drawing.Size(213, 21)
        Me.SalleLibelle_txt.TabIndex = 46
        '
        'SelectCompte_txt
        '
        Me.SelectCompte_txt.Image = CType(resources.GetObject("SelectCompte_txt.Image"), System.Drawing.Image)
        Me.SelectCompte_txt.Location = New System.Drawing.Point(280, 21)
        Me.SelectCompte_txt.Name = "SelectCompte_txt"
        Me.SelectCompte_txt.Size = New System.Drawing.Size(26, 19)
        Me.SelectCompte_txt.TabIndex = 45
        '
        'LibelleTextBoxX
        '
        '
        '
        '
        Me.LibelleTextBoxX.Border.Class = "TextBoxBorder"
        Me.LibelleTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LibelleTextBoxX.ButtonCustom.Tooltip = ""
        Me.LibelleTextBoxX.ButtonCustom2.Tooltip = ""
        Me.LibelleTextBoxX.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LibelleTextBoxX.Location = New System.Drawing.Point(60, 50)
        Me.LibelleTextBoxX.Name = "LibelleTextBoxX"
        Me.LibelleTextBoxX.PreventEnterBeep = True
        Me.LibelleTextBoxX.Size = New System.Drawing.Size(380, 24)
        Me.LibelleTextBoxX.TabIndex = 5
        Me.LibelleTextBoxX.Tag = "Libelle"
        '
        'ID_Txt
        '
        Me.ID_Txt.Enabled = False
        Me.ID_Txt.Location = New System.Drawing.Point(162, 116)
        Me.ID_Txt.Name = "ID_Txt"
        Me.ID_Txt.Size = New System.Drawing.Size(100, 20)
        Me.ID_Txt.TabIndex = 47
        Me.ID_Txt.Tag = "ID"
        '
        'Sortir_btn
        '
        Me.Sortir_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Sortir_btn.Image = CType(resources.GetObject("Sortir_btn.Image"), System.Drawing.Image)
        Me.Sortir_btn.Location = New System.Drawing.Point(268, 113)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(99, 26)
        Me.Sortir_btn.TabIndex = 56
        Me.Sortir_btn.Text = "Fermer"
        '
        'Enregistrer_btn
        '
        Me.Enregistrer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Enregistrer_btn.Image = CType(resources.GetObject("Enregistrer_btn.Image"), System.Drawing.Image)
        Me.Enregistrer_btn.Location = New System.Drawing.Point(373, 113)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(99, 26)
        Me.Enregistrer_btn.TabIndex = 55
        Me.Enregistrer_btn.Text = "Enregistrer"
        '
        'TableForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(492, 152)
        Me.Controls.Add(Me.ID_Txt)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Sortir_btn)
        Me.Controls.Add(Me.Enregistrer_btn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TableForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Table"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SALLEID_txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ID_Txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ID_Txt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SalleLibelle_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SelectCompte_txt As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LibelleTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Sortir_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Enregistrer_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SALLEID_txt As DevExpress.XtraEditors.TextEdit
End Class
