<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class numeric_keyboard
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.BACKSPACE_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.div_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.multiple_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.minuce_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.seven_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.eight_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.nine_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.plus_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.four_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.five_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.six_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.one_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.two_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.three_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.enter_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.zero_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.point_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.NUM_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'BACKSPACE_btn
        '
        Me.BACKSPACE_btn.AllowFocus = False
        Me.BACKSPACE_btn.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BACKSPACE_btn.Appearance.ForeColor = System.Drawing.Color.Red
        Me.BACKSPACE_btn.Appearance.Options.UseFont = True
        Me.BACKSPACE_btn.Appearance.Options.UseForeColor = True
        Me.BACKSPACE_btn.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.BACKSPACE_btn.Location = New System.Drawing.Point(185, 106)
        Me.BACKSPACE_btn.Name = "BACKSPACE_btn"
        Me.BACKSPACE_btn.Size = New System.Drawing.Size(53, 43)
        Me.BACKSPACE_btn.TabIndex = 0
        Me.BACKSPACE_btn.TabStop = False
        Me.BACKSPACE_btn.Tag = "{BACKSPACE}"
        Me.BACKSPACE_btn.Text = "<--"
        '
        'div_btn
        '
        Me.div_btn.AllowFocus = False
        Me.div_btn.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.div_btn.Appearance.Options.UseFont = True
        Me.div_btn.Location = New System.Drawing.Point(67, 8)
        Me.div_btn.Name = "div_btn"
        Me.div_btn.Size = New System.Drawing.Size(53, 43)
        Me.div_btn.TabIndex = 0
        Me.div_btn.TabStop = False
        Me.div_btn.Tag = "/"
        Me.div_btn.Text = "/"
        '
        'multiple_btn
        '
        Me.multiple_btn.AllowFocus = False
        Me.multiple_btn.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.multiple_btn.Appearance.Options.UseFont = True
        Me.multiple_btn.Location = New System.Drawing.Point(126, 8)
        Me.multiple_btn.Name = "multiple_btn"
        Me.multiple_btn.Size = New System.Drawing.Size(53, 43)
        Me.multiple_btn.TabIndex = 0
        Me.multiple_btn.TabStop = False
        Me.multiple_btn.Tag = "*"
        Me.multiple_btn.Text = "*"
        '
        'minuce_btn
        '
        Me.minuce_btn.AllowFocus = False
        Me.minuce_btn.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minuce_btn.Appearance.Options.UseFont = True
        Me.minuce_btn.Location = New System.Drawing.Point(185, 8)
        Me.minuce_btn.Name = "minuce_btn"
        Me.minuce_btn.Size = New System.Drawing.Size(53, 43)
        Me.minuce_btn.TabIndex = 0
        Me.minuce_btn.TabStop = False
        Me.minuce_btn.Tag = "-"
        Me.minuce_btn.Text = "-"
        '
        'seven_btn
        '
        Me.seven_btn.AllowFocus = False
        Me.seven_btn.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.seven_btn.Appearance.Options.UseFont = True
        Me.seven_btn.Location = New System.Drawing.Point(8, 57)
        Me.seven_btn.Name = "seven_btn"
        Me.seven_btn.Size = New System.Drawing.Size(53, 43)
        Me.seven_btn.TabIndex = 0
        Me.seven_btn.TabStop = False
        Me.seven_btn.Tag = "7"
        Me.seven_btn.Text = "7"
        '
        'eight_btn
        '
        Me.eight_btn.AllowFocus = False
        Me.eight_btn.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eight_btn.Appearance.Options.UseFont = True
        Me.eight_btn.Location = New System.Drawing.Point(67, 57)
        Me.eight_btn.Name = "eight_btn"
        Me.eight_btn.Size = New System.Drawing.Size(53, 43)
        Me.eight_btn.TabIndex = 0
        Me.eight_btn.TabStop = False
        Me.eight_btn.Tag = "8"
        Me.eight_btn.Text = "8"
        '
        'nine_btn
        '
        Me.nine_btn.AllowFocus = False
        Me.nine_btn.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nine_btn.Appearance.Options.UseFont = True
        Me.nine_btn.Location = New System.Drawing.Point(126, 57)
        Me.nine_btn.Name = "nine_btn"
        Me.nine_btn.Size = New System.Drawing.Size(53, 43)
        Me.nine_btn.TabIndex = 0
        Me.nine_btn.TabStop = False
        Me.nine_btn.Tag = "9"
        Me.nine_btn.Text = "9"
        '
        'plus_btn
        '
        Me.plus_btn.AllowFocus = False
        Me.plus_btn.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plus_btn.Appearance.Options.UseFont = True
        Me.plus_btn.Location = New System.Drawing.Point(185, 57)
        Me.plus_btn.Name = "plus_btn"
        Me.plus_btn.Size = New System.Drawing.Size(53, 43)
        Me.plus_btn.TabIndex = 0
        Me.plus_btn.TabStop = False
        Me.plus_btn.Tag = "+"
        Me.plus_btn.Text = "+"
        '
        'four_btn
        '
        Me.four_btn.AllowFocus = False
        Me.four_btn.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.four_btn.Appearance.Options.UseFont = True
        Me.four_btn.Location = New System.Drawing.Point(8, 106)
        Me.four_btn.Name = "four_btn"
        Me.four_btn.Size = New System.Drawing.Size(53, 43)
        Me.four_btn.TabIndex = 0
        Me.four_btn.TabStop = False
        Me.four_btn.Tag = "4"
        Me.four_btn.Text = "4"
        '
        'five_btn
        '
        Me.five_btn.AllowFocus = False
        Me.five_btn.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.five_btn.Appearance.Options.UseFont = True
        Me.five_btn.Location = New System.Drawing.Point(67, 106)
        Me.five_btn.Name = "five_btn"
        Me.five_btn.Size = New System.Drawing.Size(53, 43)
        Me.five_btn.TabIndex = 0
        Me.five_btn.TabStop = False
        Me.five_btn.Tag = "5"
        Me.five_btn.Text = "5"
        '
        'six_btn
        '
        Me.six_btn.AllowFocus = False
        Me.six_btn.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.six_btn.Appearance.Options.UseFont = True
        Me.six_btn.Location = New System.Drawing.Point(126, 106)
        Me.six_btn.Name = "six_btn"
        Me.six_btn.Size = New System.Drawing.Size(53, 43)
        Me.six_btn.TabIndex = 0
        Me.six_btn.TabStop = False
        Me.six_btn.Tag = "6"
        Me.six_btn.Text = "6"
        '
        'one_btn
        '
        Me.one_btn.AllowFocus = False
        Me.one_btn.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.one_btn.Appearance.Options.UseFont = True
        Me.one_btn.Location = New System.Drawing.Point(8, 155)
        Me.one_btn.Name = "one_btn"
        Me.one_btn.Size = New System.Drawing.Size(53, 43)
        Me.one_btn.TabIndex = 0
        Me.one_btn.TabStop = False
        Me.one_btn.Tag = "1"
        Me.one_btn.Text = "1"
        '
        'two_btn
        '
        Me.two_btn.AllowFocus = False
        Me.two_btn.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.two_btn.Appearance.Options.UseFont = True
        Me.two_btn.Location = New System.Drawing.Point(67, 155)
        Me.two_btn.Name = "two_btn"
        Me.two_btn.Size = New System.Drawing.Size(53, 43)
        Me.two_btn.TabIndex = 0
        Me.two_btn.TabStop = False
        Me.two_btn.Tag = "2"
        Me.two_btn.Text = "2"
        '
        'three_btn
        '
        Me.three_btn.AllowFocus = False
        Me.three_btn.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.three_btn.Appearance.Options.UseFont = True
        Me.three_btn.Location = New System.Drawing.Point(126, 155)
        Me.three_btn.Name = "three_btn"
        Me.three_btn.Size = New System.Drawing.Size(53, 43)
        Me.three_btn.TabIndex = 0
        Me.three_btn.TabStop = False
        Me.three_btn.Tag = "3"
        Me.three_btn.Text = "3"
        '
        'enter_btn
        '
        Me.enter_btn.AllowFocus = False
        Me.enter_btn.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.enter_btn.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.enter_btn.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.enter_btn.Appearance.Options.UseBackColor = True
        Me.enter_btn.Appearance.Options.UseFont = True
        Me.enter_btn.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.enter_btn.Location = New System.Drawing.Point(185, 155)
        Me.enter_btn.Name = "enter_btn"
        Me.enter_btn.Size = New System.Drawing.Size(53, 92)
        Me.enter_btn.TabIndex = 0
        Me.enter_btn.TabStop = False
        Me.enter_btn.Tag = "{ENTER}"
        Me.enter_btn.Text = "Ok"
        '
        'zero_btn
        '
        Me.zero_btn.AllowFocus = False
        Me.zero_btn.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zero_btn.Appearance.Options.UseFont = True
        Me.zero_btn.Location = New System.Drawing.Point(8, 204)
        Me.zero_btn.Name = "zero_btn"
        Me.zero_btn.Size = New System.Drawing.Size(112, 43)
        Me.zero_btn.TabIndex = 0
        Me.zero_btn.TabStop = False
        Me.zero_btn.Tag = "0"
        Me.zero_btn.Text = "0"
        '
        'point_btn
        '
        Me.point_btn.AllowFocus = False
        Me.point_btn.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.point_btn.Appearance.Options.UseFont = True
        Me.point_btn.Location = New System.Drawing.Point(126, 204)
        Me.point_btn.Name = "point_btn"
        Me.point_btn.Size = New System.Drawing.Size(53, 43)
        Me.point_btn.TabIndex = 0
        Me.point_btn.TabStop = False
        Me.point_btn.Tag = "."
        Me.point_btn.Text = "."
        '
        'NUM_btn
        '
        Me.NUM_btn.AllowFocus = False
        Me.NUM_btn.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUM_btn.Appearance.Options.UseFont = True
        Me.NUM_btn.Location = New System.Drawing.Point(8, 8)
        Me.NUM_btn.Name = "NUM_btn"
        Me.NUM_btn.Size = New System.Drawing.Size(53, 43)
        Me.NUM_btn.TabIndex = 0
        Me.NUM_btn.TabStop = False
        Me.NUM_btn.Tag = "{CAPSLOCK}"
        Me.NUM_btn.Text = "CAPS"
        '
        'numeric_keyboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.NUM_btn)
        Me.Controls.Add(Me.plus_btn)
        Me.Controls.Add(Me.minuce_btn)
        Me.Controls.Add(Me.enter_btn)
        Me.Controls.Add(Me.point_btn)
        Me.Controls.Add(Me.three_btn)
        Me.Controls.Add(Me.six_btn)
        Me.Controls.Add(Me.nine_btn)
        Me.Controls.Add(Me.zero_btn)
        Me.Controls.Add(Me.two_btn)
        Me.Controls.Add(Me.five_btn)
        Me.Controls.Add(Me.multiple_btn)
        Me.Controls.Add(Me.one_btn)
        Me.Controls.Add(Me.eight_btn)
        Me.Controls.Add(Me.four_btn)
        Me.Controls.Add(Me.div_btn)
        Me.Controls.Add(Me.seven_btn)
        Me.Controls.Add(Me.BACKSPACE_btn)
        Me.DoubleBuffered = True
        Me.Name = "numeric_keyboard"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.Size = New System.Drawing.Size(250, 260)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BACKSPACE_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents div_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents multiple_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents minuce_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents seven_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents eight_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents nine_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents plus_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents four_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents five_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents six_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents one_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents two_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents three_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents enter_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents zero_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents point_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NUM_btn As DevExpress.XtraEditors.SimpleButton

End Class
