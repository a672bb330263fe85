<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectSellerForm
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelectSellerForm))
Me.Label2 = New System.Windows.Forms.Label()
Me.Password_txt = New System.Windows.Forms.TextBox()
Me.Label1 = New System.Windows.Forms.Label()
Me.Label3 = New System.Windows.Forms.Label()
Me.Numeric_keyboard1 = New numeric_keyboard.numeric_keyboard()
Me.Vendeurs_box = New System.Windows.Forms.ComboBox()
Me.SuspendLayout()
'
'Label2
'
Me.Label2.AutoSize = True
Me.Label2.BackColor = System.Drawing.Color.Transparent
Me.Label2.Font = New System.Drawing.Font("Impact", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label2.ForeColor = System.Drawing.Color.White
Me.Label2.Location = New System.Drawing.Point(31, 91)
Me.Label2.Name = "Label2"
Me.Label2.Size = New System.Drawing.Size(76, 23)
Me.Label2.TabIndex = 22
Me.Label2.Text = "VENDEUR"
'
'Password_txt
'
Me.Password_txt.Font = New System.Drawing.Font("Impact", 36.0!, System.Drawing.FontStyle.Bold)
Me.Password_txt.ForeColor = System.Drawing.Color.Silver
Me.Password_txt.Location = New System.Drawing.Point(162, 160)
Me.Password_txt.Name = "Password_txt"
Me.Password_txt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
Me.Password_txt.Size = New System.Drawing.Size(268, 66)
Me.Password_txt.TabIndex = 32
Me.Password_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'Label1
'
Me.Label1.AutoSize = True
Me.Label1.BackColor = System.Drawing.Color.Transparent
Me.Label1.Font = New System.Drawing.Font("Impact", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label1.ForeColor = System.Drawing.Color.White
Me.Label1.Location = New System.Drawing.Point(31, 181)
Me.Label1.Name = "Label1"
Me.Label1.Size = New System.Drawing.Size(115, 23)
Me.Label1.TabIndex = 33
Me.Label1.Text = "MOT DE PASSE"
'
'Label3
'
Me.Label3.AutoSize = True
Me.Label3.BackColor = System.Drawing.Color.Transparent
Me.Label3.Font = New System.Drawing.Font("Impact", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
Me.Label3.Location = New System.Drawing.Point(31, 22)
Me.Label3.Name = "Label3"
Me.Label3.Size = New System.Drawing.Size(183, 23)
Me.Label3.TabIndex = 34
Me.Label3.Text = "Connexion du vendeur"
'
'Numeric_keyboard1
'
Me.Numeric_keyboard1.BackColor = System.Drawing.SystemColors.Control
Me.Numeric_keyboard1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
Me.Numeric_keyboard1.Location = New System.Drawing.Point(162, 242)
Me.Numeric_keyboard1.Name = "Numeric_keyboard1"
Me.Numeric_keyboard1.Padding = New System.Windows.Forms.Padding(5)
Me.Numeric_keyboard1.Size = New System.Drawing.Size(268, 275)
Me.Numeric_keyboard1.TabIndex = 35
'
'Vendeurs_box
'
Me.Vendeurs_box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.Vendeurs_box.Font = New System.Drawing.Font("Impact", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Vendeurs_box.FormattingEnabled = True
Me.Vendeurs_box.Location = New System.Drawing.Point(162, 83)
Me.Vendeurs_box.Name = "Vendeurs_box"
Me.Vendeurs_box.Size = New System.Drawing.Size(268, 37)
Me.Vendeurs_box.TabIndex = 36
Me.Vendeurs_box.TabStop = False
'
'SelectSellerForm
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(183, Byte), Integer))
Me.ClientSize = New System.Drawing.Size(455, 534)
Me.ControlBox = False
Me.Controls.Add(Me.Vendeurs_box)
Me.Controls.Add(Me.Numeric_keyboard1)
Me.Controls.Add(Me.Label3)
Me.Controls.Add(Me.Label1)
Me.Controls.Add(Me.Password_txt)
Me.Controls.Add(Me.Label2)
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
Me.KeyPreview = True
Me.Name = "SelectSellerForm"
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Password_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Numeric_keyboard1 As numeric_keyboard.numeric_keyboard
    Friend WithEvents Vendeurs_box As System.Windows.Forms.ComboBox

End Class
