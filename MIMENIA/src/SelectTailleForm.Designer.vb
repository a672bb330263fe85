<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectTailleForm
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelectTailleForm))
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PosButt1 = New Pos_Butt.PosButt()
        Me.PosButt2 = New Pos_Butt.PosButt()
        Me.PosButt3 = New Pos_Butt.PosButt()
        Me.PosButt4 = New Pos_Butt.PosButt()
        Me.PosButt5 = New Pos_Butt.PosButt()
        Me.PosButt6 = New Pos_Butt.PosButt()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt1)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt2)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt3)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt4)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt5)
        Me.FlowLayoutPanel1.Controls.Add(Me.PosButt6)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(12, 12)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(512, 243)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'PosButt1
        '
        Me.PosButt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt1.BackgroundImage = CType(resources.GetObject("PosButt1.BackgroundImage"), System.Drawing.Image)
        Me.PosButt1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt1.Location = New System.Drawing.Point(0, 0)
        Me.PosButt1.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt1.Name = "PosButt1"
        Me.PosButt1.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt1.Size = New System.Drawing.Size(100, 100)
        Me.PosButt1.TabIndex = 6
        '
        'PosButt2
        '
        Me.PosButt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt2.BackgroundImage = CType(resources.GetObject("PosButt2.BackgroundImage"), System.Drawing.Image)
        Me.PosButt2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt2.Location = New System.Drawing.Point(100, 0)
        Me.PosButt2.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt2.Name = "PosButt2"
        Me.PosButt2.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt2.Size = New System.Drawing.Size(100, 100)
        Me.PosButt2.TabIndex = 7
        '
        'PosButt3
        '
        Me.PosButt3.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt3.BackgroundImage = CType(resources.GetObject("PosButt3.BackgroundImage"), System.Drawing.Image)
        Me.PosButt3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt3.Location = New System.Drawing.Point(200, 0)
        Me.PosButt3.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt3.Name = "PosButt3"
        Me.PosButt3.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt3.Size = New System.Drawing.Size(100, 100)
        Me.PosButt3.TabIndex = 8
        '
        'PosButt4
        '
        Me.PosButt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt4.BackgroundImage = CType(resources.GetObject("PosButt4.BackgroundImage"), System.Drawing.Image)
        Me.PosButt4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt4.Location = New System.Drawing.Point(300, 0)
        Me.PosButt4.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt4.Name = "PosButt4"
        Me.PosButt4.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt4.Size = New System.Drawing.Size(100, 100)
        Me.PosButt4.TabIndex = 9
        '
        'PosButt5
        '
        Me.PosButt5.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt5.BackgroundImage = CType(resources.GetObject("PosButt5.BackgroundImage"), System.Drawing.Image)
        Me.PosButt5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt5.Location = New System.Drawing.Point(400, 0)
        Me.PosButt5.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt5.Name = "PosButt5"
        Me.PosButt5.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt5.Size = New System.Drawing.Size(100, 100)
        Me.PosButt5.TabIndex = 10
        '
        'PosButt6
        '
        Me.PosButt6.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PosButt6.BackgroundImage = CType(resources.GetObject("PosButt6.BackgroundImage"), System.Drawing.Image)
        Me.PosButt6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosButt6.Location = New System.Drawing.Point(0, 100)
        Me.PosButt6.Margin = New System.Windows.Forms.Padding(0)
        Me.PosButt6.Name = "PosButt6"
        Me.PosButt6.Padding = New System.Windows.Forms.Padding(2)
        Me.PosButt6.Size = New System.Drawing.Size(100, 100)
        Me.PosButt6.TabIndex = 11
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(397, 274)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(99, 41)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Annuler"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'SelectTailleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(534, 338)
        Me.ControlBox = False
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "SelectTailleForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PosButt1 As Pos_Butt.PosButt
    Friend WithEvents PosButt2 As Pos_Butt.PosButt
    Friend WithEvents PosButt3 As Pos_Butt.PosButt
    Friend WithEvents PosButt4 As Pos_Butt.PosButt
    Friend WithEvents PosButt5 As Pos_Butt.PosButt
    Friend WithEvents PosButt6 As Pos_Butt.PosButt
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
