<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MsgBoxForm
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MsgBoxForm))
        Me.Button_Abort = New System.Windows.Forms.Button()
        Me.Button_OK = New System.Windows.Forms.Button()
        Me.Entete_lbl = New System.Windows.Forms.Label()
        Me.Close_btn = New System.Windows.Forms.Button()
        Me.Texte_lbl = New System.Windows.Forms.Label()
        Me.Image_lbl = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button_Abort
        '
        Me.Button_Abort.Location = New System.Drawing.Point(396, 190)
        Me.Button_Abort.Name = "Button_Abort"
        Me.Button_Abort.Size = New System.Drawing.Size(103, 32)
        Me.Button_Abort.TabIndex = 0
        Me.Button_Abort.Text = "Annuler"
        Me.Button_Abort.UseVisualStyleBackColor = True
        '
        'Button_OK
        '
        Me.Button_OK.Location = New System.Drawing.Point(301, 190)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(89, 32)
        Me.Button_OK.TabIndex = 1
        Me.Button_OK.Text = "OK"
        Me.Button_OK.UseVisualStyleBackColor = True
        '
        'Entete_lbl
        '
        Me.Entete_lbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.Entete_lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Entete_lbl.ForeColor = System.Drawing.Color.White
        Me.Entete_lbl.Location = New System.Drawing.Point(0, 0)
        Me.Entete_lbl.Name = "Entete_lbl"
        Me.Entete_lbl.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Entete_lbl.Size = New System.Drawing.Size(528, 39)
        Me.Entete_lbl.TabIndex = 2
        Me.Entete_lbl.Text = "Ferméture du comptoir"
        Me.Entete_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Close_btn
        '
        Me.Close_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Close_btn.Enabled = False
        Me.Close_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Close_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Close_btn.ForeColor = System.Drawing.Color.White
        Me.Close_btn.Location = New System.Drawing.Point(488, 0)
        Me.Close_btn.Name = "Close_btn"
        Me.Close_btn.Size = New System.Drawing.Size(44, 40)
        Me.Close_btn.TabIndex = 3
        Me.Close_btn.TabStop = False
        Me.Close_btn.Text = "X"
        Me.Close_btn.UseVisualStyleBackColor = False
        '
        'Texte_lbl
        '
        Me.Texte_lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texte_lbl.Location = New System.Drawing.Point(118, 67)
        Me.Texte_lbl.Name = "Texte_lbl"
        Me.Texte_lbl.Size = New System.Drawing.Size(395, 91)
        Me.Texte_lbl.TabIndex = 4
        Me.Texte_lbl.Text = "Label1"
        '
        'Image_lbl
        '
        Me.Image_lbl.Image = CType(resources.GetObject("Image_lbl.Image"), System.Drawing.Image)
        Me.Image_lbl.Location = New System.Drawing.Point(12, 57)
        Me.Image_lbl.Name = "Image_lbl"
        Me.Image_lbl.Size = New System.Drawing.Size(100, 81)
        Me.Image_lbl.TabIndex = 5
        '
        'MsgBoxForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(532, 246)
        Me.ControlBox = False
        Me.Controls.Add(Me.Texte_lbl)
        Me.Controls.Add(Me.Image_lbl)
        Me.Controls.Add(Me.Close_btn)
        Me.Controls.Add(Me.Entete_lbl)
        Me.Controls.Add(Me.Button_OK)
        Me.Controls.Add(Me.Button_Abort)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "MsgBoxForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button_Abort As System.Windows.Forms.Button
    Friend WithEvents Button_OK As System.Windows.Forms.Button
    Friend WithEvents Entete_lbl As Label
    Friend WithEvents Close_btn As Button
    Friend WithEvents Texte_lbl As Label
    Friend WithEvents Image_lbl As Label
End Class
