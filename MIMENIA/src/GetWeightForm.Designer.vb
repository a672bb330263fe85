<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GetWeightForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Annuler_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Ebcaisser_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Prix_Input_dbl = New DevComponents.Editors.DoubleInput()
        Me.sous_total_dbl = New DevComponents.Editors.DoubleInput()
        Me.Poids_dbl = New DevComponents.Editors.DoubleInput()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Article_lbl = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TouchKeyboard1 = New DevComponents.DotNetBar.Keyboard.TouchKeyboard()
        Me.Numeric_keyboard1 = New numeric_keyboard.numeric_keyboard()
        CType(Me.Prix_Input_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sous_total_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poids_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Annuler_btn
        '
        Me.Annuler_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Annuler_btn.Appearance.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Annuler_btn.Appearance.Options.UseFont = True
        Me.Annuler_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Annuler_btn.Location = New System.Drawing.Point(20, 196)
        Me.Annuler_btn.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Annuler_btn.Name = "Annuler_btn"
        Me.Annuler_btn.Size = New System.Drawing.Size(122, 249)
        Me.Annuler_btn.TabIndex = 21
        Me.Annuler_btn.TabStop = False
        Me.Annuler_btn.Text = "Annuler"
        '
        'Ebcaisser_btn
        '
        Me.Ebcaisser_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Ebcaisser_btn.Appearance.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ebcaisser_btn.Appearance.Options.UseFont = True
        Me.Ebcaisser_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Ebcaisser_btn.Location = New System.Drawing.Point(501, 196)
        Me.Ebcaisser_btn.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Ebcaisser_btn.Name = "Ebcaisser_btn"
        Me.Ebcaisser_btn.Size = New System.Drawing.Size(122, 249)
        Me.Ebcaisser_btn.TabIndex = 22
        Me.Ebcaisser_btn.TabStop = False
        Me.Ebcaisser_btn.Text = "Valider"
        '
        'Prix_Input_dbl
        '
        Me.Prix_Input_dbl.AllowEmptyState = False
        Me.Prix_Input_dbl.BackgroundStyle.BackColor = System.Drawing.Color.Black
        Me.Prix_Input_dbl.BackgroundStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Prix_Input_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Prix_Input_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Prix_Input_dbl.BackgroundStyle.PaddingBottom = 5
        Me.Prix_Input_dbl.BackgroundStyle.PaddingRight = 10
        Me.Prix_Input_dbl.BackgroundStyle.PaddingTop = 5
        Me.Prix_Input_dbl.ButtonCalculator.Tooltip = ""
        Me.Prix_Input_dbl.ButtonClear.Tooltip = ""
        Me.Prix_Input_dbl.ButtonCustom.Tooltip = ""
        Me.Prix_Input_dbl.ButtonCustom2.Tooltip = ""
        Me.Prix_Input_dbl.ButtonDropDown.Tooltip = ""
        Me.Prix_Input_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Prix_Input_dbl.ButtonFreeText.Tooltip = ""
        Me.Prix_Input_dbl.DisabledBackColor = System.Drawing.Color.Black
        Me.Prix_Input_dbl.DisabledForeColor = System.Drawing.Color.Lime
        Me.Prix_Input_dbl.Enabled = False
        Me.Prix_Input_dbl.Font = New System.Drawing.Font("Arial Narrow", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prix_Input_dbl.ForeColor = System.Drawing.Color.Lime
        Me.Prix_Input_dbl.Increment = 1.0R
        Me.Prix_Input_dbl.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.Prix_Input_dbl.IsInputReadOnly = True
        Me.Prix_Input_dbl.Location = New System.Drawing.Point(37, 49)
        Me.Prix_Input_dbl.Name = "Prix_Input_dbl"
        Me.Prix_Input_dbl.Size = New System.Drawing.Size(176, 48)
        Me.Prix_Input_dbl.TabIndex = 15
        Me.Prix_Input_dbl.TabStop = False
        '
        'sous_total_dbl
        '
        Me.sous_total_dbl.AllowEmptyState = False
        Me.sous_total_dbl.BackgroundStyle.BackColor = System.Drawing.Color.Black
        Me.sous_total_dbl.BackgroundStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.sous_total_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.sous_total_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sous_total_dbl.BackgroundStyle.PaddingBottom = 5
        Me.sous_total_dbl.BackgroundStyle.PaddingRight = 10
        Me.sous_total_dbl.BackgroundStyle.PaddingTop = 5
        Me.sous_total_dbl.ButtonCalculator.Tooltip = ""
        Me.sous_total_dbl.ButtonClear.Tooltip = ""
        Me.sous_total_dbl.ButtonCustom.Tooltip = ""
        Me.sous_total_dbl.ButtonCustom2.Tooltip = ""
        Me.sous_total_dbl.ButtonDropDown.Tooltip = ""
        Me.sous_total_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.sous_total_dbl.ButtonFreeText.Tooltip = ""
        Me.sous_total_dbl.DisabledBackColor = System.Drawing.Color.Black
        Me.sous_total_dbl.DisabledForeColor = System.Drawing.Color.Lime
        Me.sous_total_dbl.Enabled = False
        Me.sous_total_dbl.Font = New System.Drawing.Font("Arial Narrow", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sous_total_dbl.ForeColor = System.Drawing.Color.Lime
        Me.sous_total_dbl.Increment = 1.0R
        Me.sous_total_dbl.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.sous_total_dbl.IsInputReadOnly = True
        Me.sous_total_dbl.Location = New System.Drawing.Point(401, 49)
        Me.sous_total_dbl.Name = "sous_total_dbl"
        Me.sous_total_dbl.Size = New System.Drawing.Size(176, 48)
        Me.sous_total_dbl.TabIndex = 16
        Me.sous_total_dbl.TabStop = False
        '
        'Poids_dbl
        '
        Me.Poids_dbl.AllowEmptyState = False
        Me.Poids_dbl.BackgroundStyle.BackColor = System.Drawing.Color.Black
        Me.Poids_dbl.BackgroundStyle.BorderColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Poids_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Poids_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Poids_dbl.BackgroundStyle.PaddingBottom = 5
        Me.Poids_dbl.BackgroundStyle.PaddingRight = 10
        Me.Poids_dbl.BackgroundStyle.PaddingTop = 5
        Me.Poids_dbl.ButtonCalculator.Tooltip = ""
        Me.Poids_dbl.ButtonClear.Tooltip = ""
        Me.Poids_dbl.ButtonCustom.Tooltip = ""
        Me.Poids_dbl.ButtonCustom2.Tooltip = ""
        Me.Poids_dbl.ButtonDropDown.Tooltip = ""
        Me.Poids_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Poids_dbl.ButtonFreeText.Tooltip = ""
        Me.Poids_dbl.Colors.Highlight = System.Drawing.Color.Black
        Me.Poids_dbl.Colors.HighlightText = System.Drawing.Color.Lime
        Me.Poids_dbl.DisplayFormat = "N3"
        Me.Poids_dbl.FocusHighlightColor = System.Drawing.Color.Black
        Me.Poids_dbl.Font = New System.Drawing.Font("Arial Narrow", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Poids_dbl.ForeColor = System.Drawing.Color.Lime
        Me.Poids_dbl.Increment = 1.0R
        Me.Poids_dbl.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.Poids_dbl.Location = New System.Drawing.Point(219, 49)
        Me.Poids_dbl.Name = "Poids_dbl"
        Me.Poids_dbl.Size = New System.Drawing.Size(176, 48)
        Me.Poids_dbl.TabIndex = 13
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(93, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 23)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Prix U."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(282, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 23)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Poids"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(460, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 23)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Montant"
        '
        'Article_lbl
        '
        Me.Article_lbl.AutoSize = True
        Me.Article_lbl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Article_lbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Article_lbl.Location = New System.Drawing.Point(55, 39)
        Me.Article_lbl.Name = "Article_lbl"
        Me.Article_lbl.Size = New System.Drawing.Size(59, 19)
        Me.Article_lbl.TabIndex = 24
        Me.Article_lbl.Text = "Prix U."
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = Global.MIMENIA.My.Resources.Resources.GryWeight_bg
        Me.Panel1.Controls.Add(Me.sous_total_dbl)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Prix_Input_dbl)
        Me.Panel1.Controls.Add(Me.Poids_dbl)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(20, 74)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(603, 116)
        Me.Panel1.TabIndex = 25
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Elephant", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(213, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(191, 45)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "_________"
        '
        'TouchKeyboard1
        '
        Me.TouchKeyboard1.FloatingLocation = New System.Drawing.Point(0, 0)
        Me.TouchKeyboard1.FloatingSize = New System.Drawing.Size(740, 250)
        Me.TouchKeyboard1.Location = New System.Drawing.Point(0, 0)
        Me.TouchKeyboard1.Size = New System.Drawing.Size(740, 250)
        Me.TouchKeyboard1.Text = ""
        '
        'Numeric_keyboard1
        '
        Me.Numeric_keyboard1.BackColor = System.Drawing.SystemColors.Control
        Me.Numeric_keyboard1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Numeric_keyboard1.Location = New System.Drawing.Point(148, 196)
        Me.Numeric_keyboard1.Name = "Numeric_keyboard1"
        Me.Numeric_keyboard1.Padding = New System.Windows.Forms.Padding(5)
        Me.Numeric_keyboard1.Size = New System.Drawing.Size(350, 249)
        Me.Numeric_keyboard1.TabIndex = 26
        '
        'GetWeightForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.Annuler_btn
        Me.ClientSize = New System.Drawing.Size(646, 471)
        Me.ControlBox = False
        Me.Controls.Add(Me.Numeric_keyboard1)
        Me.Controls.Add(Me.Article_lbl)
        Me.Controls.Add(Me.Annuler_btn)
        Me.Controls.Add(Me.Ebcaisser_btn)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GetWeightForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Balance"
        CType(Me.Prix_Input_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sous_total_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poids_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Annuler_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Ebcaisser_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Prix_Input_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents sous_total_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Poids_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Article_lbl As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TouchKeyboard1 As DevComponents.DotNetBar.Keyboard.TouchKeyboard
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Numeric_keyboard1 As numeric_keyboard.numeric_keyboard
End Class
