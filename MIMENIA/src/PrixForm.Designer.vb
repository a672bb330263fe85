<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PrixForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrixForm))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Prix_Input = New DevComponents.Editors.DoubleInput()
        Me.Numeric_keyboard1 = New numeric_keyboard.numeric_keyboard()
        Me.Annuler_btn = New DevComponents.DotNetBar.ButtonX()
        CType(Me.Prix_Input, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(33, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Prix U.:"
        '
        'Prix_Input
        '
        Me.Prix_Input.AllowEmptyState = False
        Me.Prix_Input.BackgroundStyle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Prix_Input.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.Prix_Input.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Prix_Input.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Prix_Input.BackgroundStyle.PaddingBottom = 5
        Me.Prix_Input.BackgroundStyle.PaddingRight = 10
        Me.Prix_Input.BackgroundStyle.PaddingTop = 5
        Me.Prix_Input.ButtonCalculator.Tooltip = ""
        Me.Prix_Input.ButtonClear.Tooltip = ""
        Me.Prix_Input.ButtonCustom.Tooltip = ""
        Me.Prix_Input.ButtonCustom2.Tooltip = ""
        Me.Prix_Input.ButtonDropDown.Tooltip = ""
        Me.Prix_Input.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Prix_Input.ButtonFreeText.Tooltip = ""
        Me.Prix_Input.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prix_Input.ForeColor = System.Drawing.Color.Black
        Me.Prix_Input.Increment = 1.0R
        Me.Prix_Input.Location = New System.Drawing.Point(24, 12)
        Me.Prix_Input.Name = "Prix_Input"
        Me.Prix_Input.Size = New System.Drawing.Size(303, 57)
        Me.Prix_Input.TabIndex = 1
        '
        'Numeric_keyboard1
        '
        Me.Numeric_keyboard1.BackColor = System.Drawing.Color.SteelBlue
        Me.Numeric_keyboard1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Numeric_keyboard1.Location = New System.Drawing.Point(12, 75)
        Me.Numeric_keyboard1.Name = "Numeric_keyboard1"
        Me.Numeric_keyboard1.Padding = New System.Windows.Forms.Padding(5)
        Me.Numeric_keyboard1.Size = New System.Drawing.Size(513, 394)
        Me.Numeric_keyboard1.TabIndex = 11
        '
        'Annuler_btn
        '
        Me.Annuler_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Annuler_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Annuler_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Annuler_btn.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Annuler_btn.Image = My.Resources.Resources._1421557741_DeleteRed
        Me.Annuler_btn.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.Annuler_btn.Location = New System.Drawing.Point(22, 370)
        Me.Annuler_btn.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Annuler_btn.Name = "Annuler_btn"
        Me.Annuler_btn.Size = New System.Drawing.Size(303, 43)
        Me.Annuler_btn.SymbolSize = 42.0!
        Me.Annuler_btn.TabIndex = 12
        Me.Annuler_btn.TabStop = False
        Me.Annuler_btn.Text = "Annuler"
        Me.Annuler_btn.TextColor = System.Drawing.Color.Black
        '
        'PrixForm
        '
        Me.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(348, 425)
        Me.ControlBox = False
        Me.Controls.Add(Me.Annuler_btn)
        Me.Controls.Add(Me.Numeric_keyboard1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Prix_Input)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PrixForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        CType(Me.Prix_Input, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Prix_Input As DevComponents.Editors.DoubleInput
    Friend WithEvents Numeric_keyboard1 As numeric_keyboard.numeric_keyboard
    Friend WithEvents Annuler_btn As DevComponents.DotNetBar.ButtonX
End Class
