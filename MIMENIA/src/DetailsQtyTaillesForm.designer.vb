<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DetailsQtyTaillesForm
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
    'Peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListeTailles_Grid = New System.Windows.Forms.DataGridView()
        Me.annuler_btn = New System.Windows.Forms.Button()
        Me.valider_btn = New System.Windows.Forms.Button()
        CType(Me.ListeTailles_Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListeTailles_Grid
        '
        Me.ListeTailles_Grid.AllowUserToAddRows = False
        Me.ListeTailles_Grid.AllowUserToDeleteRows = False
        Me.ListeTailles_Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ListeTailles_Grid.Location = New System.Drawing.Point(12, 12)
        Me.ListeTailles_Grid.Name = "ListeTailles_Grid"
        Me.ListeTailles_Grid.Size = New System.Drawing.Size(747, 314)
        Me.ListeTailles_Grid.TabIndex = 0
        '
        'annuler_btn
        '
        Me.annuler_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.annuler_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.annuler_btn.Location = New System.Drawing.Point(650, 350)
        Me.annuler_btn.Name = "annuler_btn"
        Me.annuler_btn.Size = New System.Drawing.Size(99, 41)
        Me.annuler_btn.TabIndex = 13
        Me.annuler_btn.Text = "Annuler"
        Me.annuler_btn.UseVisualStyleBackColor = False
        '
        'valider_btn
        '
        Me.valider_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.valider_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valider_btn.Location = New System.Drawing.Point(545, 350)
        Me.valider_btn.Name = "valider_btn"
        Me.valider_btn.Size = New System.Drawing.Size(99, 41)
        Me.valider_btn.TabIndex = 14
        Me.valider_btn.Text = "Valider"
        Me.valider_btn.UseVisualStyleBackColor = False
        '
        'DetailsQtyTaillesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Ivory
        Me.ClientSize = New System.Drawing.Size(774, 403)
        Me.ControlBox = False
        Me.Controls.Add(Me.valider_btn)
        Me.Controls.Add(Me.annuler_btn)
        Me.Controls.Add(Me.ListeTailles_Grid)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "DetailsQtyTaillesForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.ListeTailles_Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListeTailles_Grid As System.Windows.Forms.DataGridView
    Friend WithEvents annuler_btn As System.Windows.Forms.Button
    Friend WithEvents valider_btn As System.Windows.Forms.Button
End Class
