<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PeriodeStatistiqueForm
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
        Me.Date_Fin_Dt = New System.Windows.Forms.DateTimePicker()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.Date_Debut_Dt = New System.Windows.Forms.DateTimePicker()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.Etat_txt = New System.Windows.Forms.TextBox()
        Me.Imprimer_btn = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'Date_Fin_Dt
        '
        Me.Date_Fin_Dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Date_Fin_Dt.Location = New System.Drawing.Point(166, 46)
        Me.Date_Fin_Dt.Name = "Date_Fin_Dt"
        Me.Date_Fin_Dt.Size = New System.Drawing.Size(103, 20)
        Me.Date_Fin_Dt.TabIndex = 9
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(141, 49)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(19, 15)
        Me.LabelX2.TabIndex = 7
        Me.LabelX2.Text = "Au:"
        '
        'Date_Debut_Dt
        '
        Me.Date_Debut_Dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Date_Debut_Dt.Location = New System.Drawing.Point(31, 46)
        Me.Date_Debut_Dt.Name = "Date_Debut_Dt"
        Me.Date_Debut_Dt.Size = New System.Drawing.Size(103, 20)
        Me.Date_Debut_Dt.TabIndex = 10
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(8, 49)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(17, 15)
        Me.LabelX3.TabIndex = 8
        Me.LabelX3.Text = "Du"
        '
        'LabelX1
        '
        Me.LabelX1.AutoSize = True
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(8, 12)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(25, 15)
        Me.LabelX1.TabIndex = 11
        Me.LabelX1.Text = "Etat:"
        '
        'Etat_txt
        '
        Me.Etat_txt.Location = New System.Drawing.Point(31, 12)
        Me.Etat_txt.Name = "Etat_txt"
        Me.Etat_txt.ReadOnly = True
        Me.Etat_txt.Size = New System.Drawing.Size(238, 20)
        Me.Etat_txt.TabIndex = 12
        '
        'Imprimer_btn
        '
        Me.Imprimer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Imprimer_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.Imprimer_btn.Image = My.Resources.Resources.additem_16x16
        Me.Imprimer_btn.Location = New System.Drawing.Point(169, 97)
        Me.Imprimer_btn.Name = "Imprimer_btn"
        Me.Imprimer_btn.Size = New System.Drawing.Size(100, 31)
        Me.Imprimer_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Imprimer_btn.TabIndex = 13
        Me.Imprimer_btn.Text = "Imprimer"
        '
        'PeriodeStatistiqueForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(301, 145)
        Me.Controls.Add(Me.Imprimer_btn)
        Me.Controls.Add(Me.Etat_txt)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.Date_Fin_Dt)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.Date_Debut_Dt)
        Me.Controls.Add(Me.LabelX3)
        Me.DoubleBuffered = True
        Me.Name = "PeriodeStatistiqueForm"
        Me.Text = "PeriodeStatistiqueForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Date_Fin_Dt As DateTimePicker
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Date_Debut_Dt As DateTimePicker
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Etat_txt As TextBox
    Friend WithEvents Imprimer_btn As DevComponents.DotNetBar.ButtonX
End Class
