<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListeTypesMarque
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
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Select_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Sortir_btn = New DevComponents.DotNetBar.ButtonX()
        Me.nom_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.TypeDataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Panel1.SuspendLayout()
        CType(Me.TypeDataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Select_btn)
        Me.Panel1.Controls.Add(Me.Sortir_btn)
        Me.Panel1.Controls.Add(Me.nom_txt)
        Me.Panel1.Controls.Add(Me.LabelX1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(365, 90)
        Me.Panel1.TabIndex = 2
        '
        'Select_btn
        '
        Me.Select_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Select_btn.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.Select_btn.Image = My.Resources.Resources._1417815076_save_24
        Me.Select_btn.Location = New System.Drawing.Point(115, 44)
        Me.Select_btn.Name = "Select_btn"
        Me.Select_btn.Size = New System.Drawing.Size(99, 32)
        Me.Select_btn.Style = CType(2, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.Select_btn.Symbol = ChrW(61452)
        Me.Select_btn.TabIndex = 49
        Me.Select_btn.Text = "Selectionner"
        Me.Select_btn.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        Me.Select_btn.Visible = False
        '
        'Sortir_btn
        '
        Me.Sortir_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Sortir_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Sortir_btn.Image = My.Resources.Resources._1417820028_logout_24
        Me.Sortir_btn.Location = New System.Drawing.Point(220, 44)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(99, 32)
        Me.Sortir_btn.Style = CType(2, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.Sortir_btn.TabIndex = 39
        Me.Sortir_btn.Text = "Sortir"
        Me.Sortir_btn.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'nom_txt
        '
        Me.nom_txt.Border.Class = "TextBoxBorder"
        Me.nom_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.nom_txt.ButtonCustom.Tooltip = ""
        Me.nom_txt.ButtonCustom2.Tooltip = ""
        Me.nom_txt.Location = New System.Drawing.Point(51, 18)
        Me.nom_txt.Name = "nom_txt"
        Me.nom_txt.PreventEnterBeep = True
        Me.nom_txt.Size = New System.Drawing.Size(268, 20)
        Me.nom_txt.TabIndex = 3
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
        'TypeDataGridViewX
        '
        Me.TypeDataGridViewX.BackgroundColor = System.Drawing.Color.White
        Me.TypeDataGridViewX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TypeDataGridViewX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TypeDataGridViewX.DefaultCellStyle = DataGridViewCellStyle1
        Me.TypeDataGridViewX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TypeDataGridViewX.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.TypeDataGridViewX.Location = New System.Drawing.Point(0, 90)
        Me.TypeDataGridViewX.Name = "TypeDataGridViewX"
        Me.TypeDataGridViewX.Size = New System.Drawing.Size(365, 312)
        Me.TypeDataGridViewX.TabIndex = 3
        '
        'ListeTypesMarque
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(365, 402)
        Me.Controls.Add(Me.TypeDataGridViewX)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Name = "ListeTypesMarque"
        Me.Text = "ListeTypesMarque"
        Me.Panel1.ResumeLayout(False)
        CType(Me.TypeDataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Select_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Sortir_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents nom_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TypeDataGridViewX As DevComponents.DotNetBar.Controls.DataGridViewX
End Class
