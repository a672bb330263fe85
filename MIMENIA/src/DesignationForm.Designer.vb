<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DesignationForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DesignationForm))
        Me.Annuler_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Ebcaisser_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Designation_txt = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Annuler_btn
        '
        Me.Annuler_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Annuler_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Annuler_btn.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Annuler_btn.Image = CType(resources.GetObject("Annuler_btn.Image"), System.Drawing.Image)
        Me.Annuler_btn.ImageFixedSize = New System.Drawing.Size(70, 70)
        Me.Annuler_btn.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.Annuler_btn.Location = New System.Drawing.Point(286, 164)
        Me.Annuler_btn.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Annuler_btn.Name = "Annuler_btn"
        Me.Annuler_btn.Size = New System.Drawing.Size(147, 97)
        Me.Annuler_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.Annuler_btn.Symbol = ChrW(&HF00D)
        Me.Annuler_btn.SymbolSize = 42.0!
        Me.Annuler_btn.TabIndex = 10
        Me.Annuler_btn.TabStop = False
        Me.Annuler_btn.Text = "Annuler"
        Me.Annuler_btn.TextColor = System.Drawing.Color.Red
        '
        'Ebcaisser_btn
        '
        Me.Ebcaisser_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Ebcaisser_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Ebcaisser_btn.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ebcaisser_btn.Image = CType(resources.GetObject("Ebcaisser_btn.Image"), System.Drawing.Image)
        Me.Ebcaisser_btn.ImageFixedSize = New System.Drawing.Size(70, 70)
        Me.Ebcaisser_btn.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.Ebcaisser_btn.Location = New System.Drawing.Point(448, 164)
        Me.Ebcaisser_btn.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Ebcaisser_btn.Name = "Ebcaisser_btn"
        Me.Ebcaisser_btn.Size = New System.Drawing.Size(147, 97)
        Me.Ebcaisser_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.Ebcaisser_btn.Symbol = ChrW(&HF00C)
        Me.Ebcaisser_btn.SymbolSize = 42.0!
        Me.Ebcaisser_btn.TabIndex = 11
        Me.Ebcaisser_btn.TabStop = False
        Me.Ebcaisser_btn.Text = "Valider"
        Me.Ebcaisser_btn.TextColor = System.Drawing.Color.DimGray
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 16)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Désignation:"
        '
        'Designation_txt
        '
        Me.Designation_txt.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Designation_txt.Location = New System.Drawing.Point(107, 34)
        Me.Designation_txt.Multiline = True
        Me.Designation_txt.Name = "Designation_txt"
        Me.Designation_txt.Size = New System.Drawing.Size(488, 110)
        Me.Designation_txt.TabIndex = 1
        '
        'DesignationForm
        '
        Me.Appearance.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(611, 273)
        Me.ControlBox = False
        Me.Controls.Add(Me.Designation_txt)
        Me.Controls.Add(Me.Annuler_btn)
        Me.Controls.Add(Me.Ebcaisser_btn)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DesignationForm"
        Me.ShowInTaskbar = False
        Me.Text = "Chnager la désignation"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Annuler_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Ebcaisser_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Designation_txt As System.Windows.Forms.TextBox
End Class
