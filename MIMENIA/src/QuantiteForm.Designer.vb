<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QuantiteForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QuantiteForm))
        Me.Qte_Input = New DevComponents.Editors.DoubleInput()
        Me.Carton_dbl = New DevComponents.Editors.DoubleInput()
        Me.Palette_dbl = New DevComponents.Editors.DoubleInput()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Annuler_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Numeric_keyboard1 = New numeric_keyboard.numeric_keyboard()
        CType(Me.Qte_Input, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Carton_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Palette_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Qte_Input
        '
        Me.Qte_Input.AllowEmptyState = False
        '
        '
        '
        Me.Qte_Input.BackgroundStyle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Qte_Input.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.Qte_Input.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Qte_Input.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Qte_Input.BackgroundStyle.PaddingBottom = 5
        Me.Qte_Input.BackgroundStyle.PaddingRight = 10
        Me.Qte_Input.BackgroundStyle.PaddingTop = 5
        '
        '
        '
        Me.Qte_Input.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Qte_Input.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Qte_Input.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Qte_Input.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Qte_Input.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Qte_Input.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Qte_Input.ButtonFreeText.Tooltip = ""
        Me.Qte_Input.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qte_Input.ForeColor = System.Drawing.Color.Black
        Me.Qte_Input.Increment = 1.0R
        Me.Qte_Input.Location = New System.Drawing.Point(349, 34)
        Me.Qte_Input.Name = "Qte_Input"
        Me.Qte_Input.Size = New System.Drawing.Size(239, 44)
        Me.Qte_Input.TabIndex = 1
        '
        'Carton_dbl
        '
        Me.Carton_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Carton_dbl.BackgroundStyle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Carton_dbl.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.Carton_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Carton_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Carton_dbl.BackgroundStyle.PaddingBottom = 5
        Me.Carton_dbl.BackgroundStyle.PaddingRight = 10
        Me.Carton_dbl.BackgroundStyle.PaddingTop = 5
        '
        '
        '
        Me.Carton_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Carton_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Carton_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Carton_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Carton_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Carton_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Carton_dbl.ButtonFreeText.Tooltip = ""
        Me.Carton_dbl.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Carton_dbl.ForeColor = System.Drawing.Color.Black
        Me.Carton_dbl.Increment = 1.0R
        Me.Carton_dbl.Location = New System.Drawing.Point(349, 86)
        Me.Carton_dbl.Name = "Carton_dbl"
        Me.Carton_dbl.Size = New System.Drawing.Size(239, 44)
        Me.Carton_dbl.TabIndex = 2
        '
        'Palette_dbl
        '
        Me.Palette_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Palette_dbl.BackgroundStyle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Palette_dbl.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.Palette_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Palette_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Palette_dbl.BackgroundStyle.PaddingBottom = 5
        Me.Palette_dbl.BackgroundStyle.PaddingRight = 10
        Me.Palette_dbl.BackgroundStyle.PaddingTop = 5
        '
        '
        '
        Me.Palette_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Palette_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Palette_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Palette_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Palette_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Palette_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Palette_dbl.ButtonFreeText.Tooltip = ""
        Me.Palette_dbl.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Palette_dbl.ForeColor = System.Drawing.Color.Black
        Me.Palette_dbl.Increment = 1.0R
        Me.Palette_dbl.Location = New System.Drawing.Point(349, 138)
        Me.Palette_dbl.Name = "Palette_dbl"
        Me.Palette_dbl.Size = New System.Drawing.Size(239, 44)
        Me.Palette_dbl.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(277, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Quantité:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(277, 103)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Cartons:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(277, 156)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Palettes:"
        '
        'Annuler_btn
        '
        Me.Annuler_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Annuler_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Annuler_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Annuler_btn.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Annuler_btn.Image = My.Resources.Resources._1421557741_DeleteRed
        Me.Annuler_btn.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.Annuler_btn.Location = New System.Drawing.Point(35, 277)
        Me.Annuler_btn.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Annuler_btn.Name = "Annuler_btn"
        Me.Annuler_btn.Size = New System.Drawing.Size(228, 43)
        Me.Annuler_btn.SymbolSize = 42.0!
        Me.Annuler_btn.TabIndex = 8
        Me.Annuler_btn.TabStop = False
        Me.Annuler_btn.Text = "Annuler"
        Me.Annuler_btn.TextColor = System.Drawing.Color.Black
        '
        'Numeric_keyboard1
        '
        Me.Numeric_keyboard1.BackColor = System.Drawing.Color.SteelBlue
        Me.Numeric_keyboard1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Numeric_keyboard1.Location = New System.Drawing.Point(26, 23)
        Me.Numeric_keyboard1.Name = "Numeric_keyboard1"
        Me.Numeric_keyboard1.Padding = New System.Windows.Forms.Padding(5)
        Me.Numeric_keyboard1.Size = New System.Drawing.Size(674, 316)
        Me.Numeric_keyboard1.TabIndex = 9
        '
        'QuantiteForm
        '
        Me.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Annuler_btn
        Me.ClientSize = New System.Drawing.Size(608, 359)
        Me.ControlBox = False
        Me.Controls.Add(Me.Annuler_btn)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Palette_dbl)
        Me.Controls.Add(Me.Carton_dbl)
        Me.Controls.Add(Me.Qte_Input)
        Me.Controls.Add(Me.Numeric_keyboard1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "QuantiteForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        CType(Me.Qte_Input, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Carton_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Palette_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Qte_Input As DevComponents.Editors.DoubleInput
    Friend WithEvents Carton_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Palette_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Annuler_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Numeric_keyboard1 As numeric_keyboard.numeric_keyboard
End Class
