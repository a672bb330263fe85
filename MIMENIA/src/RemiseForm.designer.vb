<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RemiseForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RemiseForm))
        Me.Annuler_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Pourcentage_dbl = New DevComponents.Editors.DoubleInput()
        Me.RemiseMontant_dbl = New DevComponents.Editors.DoubleInput()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sous_total_dbl = New DevComponents.Editors.DoubleInput()
        Me.Prix_Input_dbl = New DevComponents.Editors.DoubleInput()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Numeric_keyboard1 = New numeric_keyboard.numeric_keyboard()
        CType(Me.Pourcentage_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RemiseMontant_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sous_total_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Prix_Input_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Annuler_btn
        '
        Me.Annuler_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Annuler_btn.Appearance.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Annuler_btn.Appearance.Options.UseFont = True
        Me.Annuler_btn.Image = CType(resources.GetObject("Annuler_btn.Image"), System.Drawing.Image)
        Me.Annuler_btn.Location = New System.Drawing.Point(434, 313)
        Me.Annuler_btn.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Annuler_btn.Name = "Annuler_btn"
        Me.Annuler_btn.Size = New System.Drawing.Size(286, 50)
        Me.Annuler_btn.TabIndex = 10
        Me.Annuler_btn.TabStop = False
        Me.Annuler_btn.Text = "Annuler"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Impact", 14.25!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(79, 148)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 23)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "% :"
        '
        'Pourcentage_dbl
        '
        Me.Pourcentage_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Pourcentage_dbl.BackgroundStyle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pourcentage_dbl.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.Pourcentage_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Pourcentage_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Pourcentage_dbl.BackgroundStyle.PaddingRight = 10
        '
        '
        '
        Me.Pourcentage_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Pourcentage_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Pourcentage_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Pourcentage_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Pourcentage_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Pourcentage_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Pourcentage_dbl.ButtonFreeText.Tooltip = ""
        Me.Pourcentage_dbl.Colors.Highlight = System.Drawing.Color.Yellow
        Me.Pourcentage_dbl.Colors.HighlightText = System.Drawing.Color.Blue
        Me.Pourcentage_dbl.FieldNavigation = DevComponents.Editors.eInputFieldNavigation.[Default]
        Me.Pourcentage_dbl.Font = New System.Drawing.Font("Impact", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pourcentage_dbl.ForeColor = System.Drawing.Color.Black
        Me.Pourcentage_dbl.Increment = 1.0R
        Me.Pourcentage_dbl.Location = New System.Drawing.Point(112, 125)
        Me.Pourcentage_dbl.Name = "Pourcentage_dbl"
        Me.Pourcentage_dbl.Size = New System.Drawing.Size(305, 66)
        Me.Pourcentage_dbl.TabIndex = 2
        '
        'RemiseMontant_dbl
        '
        Me.RemiseMontant_dbl.AllowEmptyState = False
        '
        '
        '
        Me.RemiseMontant_dbl.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.RemiseMontant_dbl.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.RemiseMontant_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.RemiseMontant_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RemiseMontant_dbl.BackgroundStyle.PaddingBottom = 5
        Me.RemiseMontant_dbl.BackgroundStyle.PaddingRight = 10
        Me.RemiseMontant_dbl.BackgroundStyle.PaddingTop = 5
        '
        '
        '
        Me.RemiseMontant_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.RemiseMontant_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.RemiseMontant_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.RemiseMontant_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.RemiseMontant_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.RemiseMontant_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.RemiseMontant_dbl.ButtonFreeText.Tooltip = ""
        Me.RemiseMontant_dbl.Colors.Highlight = System.Drawing.Color.Yellow
        Me.RemiseMontant_dbl.Colors.HighlightText = System.Drawing.Color.Blue
        Me.RemiseMontant_dbl.Font = New System.Drawing.Font("Impact", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemiseMontant_dbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RemiseMontant_dbl.Increment = 1.0R
        Me.RemiseMontant_dbl.Location = New System.Drawing.Point(112, 38)
        Me.RemiseMontant_dbl.Name = "RemiseMontant_dbl"
        Me.RemiseMontant_dbl.Size = New System.Drawing.Size(305, 66)
        Me.RemiseMontant_dbl.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Impact", 14.25!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(36, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 23)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Remise:"
        '
        'sous_total_dbl
        '
        Me.sous_total_dbl.AllowEmptyState = False
        '
        '
        '
        Me.sous_total_dbl.BackgroundStyle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.sous_total_dbl.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.sous_total_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.sous_total_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sous_total_dbl.BackgroundStyle.PaddingBottom = 5
        Me.sous_total_dbl.BackgroundStyle.PaddingRight = 10
        Me.sous_total_dbl.BackgroundStyle.PaddingTop = 5
        '
        '
        '
        Me.sous_total_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.sous_total_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.sous_total_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.sous_total_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.sous_total_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.sous_total_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.sous_total_dbl.ButtonFreeText.Tooltip = ""
        Me.sous_total_dbl.DisabledBackColor = System.Drawing.Color.White
        Me.sous_total_dbl.DisabledForeColor = System.Drawing.Color.Red
        Me.sous_total_dbl.Enabled = False
        Me.sous_total_dbl.Font = New System.Drawing.Font("Impact", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sous_total_dbl.ForeColor = System.Drawing.Color.Red
        Me.sous_total_dbl.Increment = 1.0R
        Me.sous_total_dbl.IsInputReadOnly = True
        Me.sous_total_dbl.Location = New System.Drawing.Point(112, 302)
        Me.sous_total_dbl.Name = "sous_total_dbl"
        Me.sous_total_dbl.Size = New System.Drawing.Size(305, 66)
        Me.sous_total_dbl.TabIndex = 8
        Me.sous_total_dbl.TabStop = False
        '
        'Prix_Input_dbl
        '
        Me.Prix_Input_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Prix_Input_dbl.BackgroundStyle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Prix_Input_dbl.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.Prix_Input_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Prix_Input_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Prix_Input_dbl.BackgroundStyle.PaddingBottom = 5
        Me.Prix_Input_dbl.BackgroundStyle.PaddingRight = 10
        Me.Prix_Input_dbl.BackgroundStyle.PaddingTop = 5
        '
        '
        '
        Me.Prix_Input_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Prix_Input_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Prix_Input_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Prix_Input_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Prix_Input_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Prix_Input_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Prix_Input_dbl.ButtonFreeText.Tooltip = ""
        Me.Prix_Input_dbl.DisabledBackColor = System.Drawing.Color.White
        Me.Prix_Input_dbl.DisabledForeColor = System.Drawing.Color.Gray
        Me.Prix_Input_dbl.Enabled = False
        Me.Prix_Input_dbl.Font = New System.Drawing.Font("Impact", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prix_Input_dbl.ForeColor = System.Drawing.Color.Gray
        Me.Prix_Input_dbl.Increment = 1.0R
        Me.Prix_Input_dbl.IsInputReadOnly = True
        Me.Prix_Input_dbl.Location = New System.Drawing.Point(112, 212)
        Me.Prix_Input_dbl.Name = "Prix_Input_dbl"
        Me.Prix_Input_dbl.Size = New System.Drawing.Size(305, 66)
        Me.Prix_Input_dbl.TabIndex = 8
        Me.Prix_Input_dbl.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Impact", 14.25!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(10, 325)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 23)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Sous-Total:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Impact", 14.25!)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(27, 235)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 23)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Prix Unit.:"
        '
        'Numeric_keyboard1
        '
        Me.Numeric_keyboard1.BackColor = System.Drawing.Color.SteelBlue
        Me.Numeric_keyboard1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Numeric_keyboard1.Location = New System.Drawing.Point(425, 38)
        Me.Numeric_keyboard1.Name = "Numeric_keyboard1"
        Me.Numeric_keyboard1.Padding = New System.Windows.Forms.Padding(5)
        Me.Numeric_keyboard1.Size = New System.Drawing.Size(431, 356)
        Me.Numeric_keyboard1.TabIndex = 12
        '
        'RemiseForm
        '
        Me.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(796, 406)
        Me.ControlBox = False
        Me.Controls.Add(Me.Annuler_btn)
        Me.Controls.Add(Me.Prix_Input_dbl)
        Me.Controls.Add(Me.sous_total_dbl)
        Me.Controls.Add(Me.RemiseMontant_dbl)
        Me.Controls.Add(Me.Pourcentage_dbl)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Numeric_keyboard1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RemiseForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        CType(Me.Pourcentage_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RemiseMontant_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sous_total_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Prix_Input_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Annuler_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Pourcentage_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents RemiseMontant_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sous_total_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Prix_Input_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Numeric_keyboard1 As numeric_keyboard.numeric_keyboard
End Class
