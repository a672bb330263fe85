<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ValiderPieceJourForm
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
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AjouterLigne_btn = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(63, 18)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(105, 20)
        Me.DateTimePicker1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Date:"
        '
        'AjouterLigne_btn
        '
        Me.AjouterLigne_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AjouterLigne_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.AjouterLigne_btn.Image = My.Resources.Resources.additem_16x16
        Me.AjouterLigne_btn.Location = New System.Drawing.Point(198, 65)
        Me.AjouterLigne_btn.Name = "AjouterLigne_btn"
        Me.AjouterLigne_btn.Size = New System.Drawing.Size(89, 31)
        Me.AjouterLigne_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.AjouterLigne_btn.TabIndex = 2
        Me.AjouterLigne_btn.Text = "Valider"
        Me.AjouterLigne_btn.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'ValiderPieceJourForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(299, 108)
        Me.Controls.Add(Me.AjouterLigne_btn)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.DoubleBuffered = True
        Me.Name = "ValiderPieceJourForm"
        Me.Text = "ValiderPieceJourForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AjouterLigne_btn As DevComponents.DotNetBar.ButtonX
End Class
