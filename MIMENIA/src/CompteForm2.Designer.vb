<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CompteForm2
    Inherits DevExpress.XtraEditors.XtraForm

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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim LibelleLabel As System.Windows.Forms.Label
        Dim SoldeLabel As System.Windows.Forms.Label
        Dim DateLabel As System.Windows.Forms.Label
        Me.LibelleTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.OldLibelle_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SoldeDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Date_creationDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.IsCashdrawerCheckBox = New System.Windows.Forms.CheckBox()
        Me.Enregistrer_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Sortir_btn = New DevExpress.XtraEditors.SimpleButton()
        LibelleLabel = New System.Windows.Forms.Label()
        SoldeLabel = New System.Windows.Forms.Label()
        DateLabel = New System.Windows.Forms.Label()
        CType(Me.SoldeDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LibelleLabel
        '
        LibelleLabel.AutoSize = True
        LibelleLabel.Location = New System.Drawing.Point(12, 19)
        LibelleLabel.Name = "LibelleLabel"
        LibelleLabel.Size = New System.Drawing.Size(40, 13)
        LibelleLabel.TabIndex = 0
        LibelleLabel.Text = "Libellé:"
        '
        'SoldeLabel
        '
        SoldeLabel.AutoSize = True
        SoldeLabel.Location = New System.Drawing.Point(12, 48)
        SoldeLabel.Name = "SoldeLabel"
        SoldeLabel.Size = New System.Drawing.Size(37, 13)
        SoldeLabel.TabIndex = 2
        SoldeLabel.Text = "Solde:"
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.Location = New System.Drawing.Point(12, 77)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(89, 13)
        DateLabel.TabIndex = 4
        DateLabel.Text = "Date ouverture:"
        '
        'LibelleTextBoxX
        '
        Me.LibelleTextBoxX.Border.Class = "TextBoxBorder"
        Me.LibelleTextBoxX.Location = New System.Drawing.Point(107, 16)
        Me.LibelleTextBoxX.Name = "LibelleTextBoxX"
        Me.LibelleTextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.LibelleTextBoxX.TabIndex = 1
        Me.LibelleTextBoxX.Tag = "Libelle"
        '
        'OldLibelle_txt
        '
        Me.OldLibelle_txt.Border.Class = "TextBoxBorder"
        Me.OldLibelle_txt.Location = New System.Drawing.Point(313, 16)
        Me.OldLibelle_txt.Name = "OldLibelle_txt"
        Me.OldLibelle_txt.Size = New System.Drawing.Size(20, 20)
        Me.OldLibelle_txt.TabIndex = 9
        Me.OldLibelle_txt.Tag = "Libelle"
        Me.OldLibelle_txt.Visible = False
        '
        'SoldeDoubleInput
        '
        Me.SoldeDoubleInput.AllowEmptyState = False
        Me.SoldeDoubleInput.Increment = 1.0R
        Me.SoldeDoubleInput.Location = New System.Drawing.Point(107, 45)
        Me.SoldeDoubleInput.Name = "SoldeDoubleInput"
        Me.SoldeDoubleInput.Size = New System.Drawing.Size(128, 21)
        Me.SoldeDoubleInput.TabIndex = 3
        Me.SoldeDoubleInput.Tag = "Solde"
        '
        'Date_creationDateTimePicker
        '
        Me.Date_creationDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.Date_creationDateTimePicker.Location = New System.Drawing.Point(107, 73)
        Me.Date_creationDateTimePicker.Name = "Date_creationDateTimePicker"
        Me.Date_creationDateTimePicker.Size = New System.Drawing.Size(128, 20)
        Me.Date_creationDateTimePicker.TabIndex = 5
        Me.Date_creationDateTimePicker.Tag = "date_creation"
        '
        'IsCashdrawerCheckBox
        '
        Me.IsCashdrawerCheckBox.AutoSize = True
        Me.IsCashdrawerCheckBox.Location = New System.Drawing.Point(107, 102)
        Me.IsCashdrawerCheckBox.Name = "IsCashdrawerCheckBox"
        Me.IsCashdrawerCheckBox.Size = New System.Drawing.Size(56, 17)
        Me.IsCashdrawerCheckBox.TabIndex = 6
        Me.IsCashdrawerCheckBox.Tag = "IsCashdrawer"
        Me.IsCashdrawerCheckBox.Text = "Caisse"
        '
        'Enregistrer_btn
        '
        Me.Enregistrer_btn.Location = New System.Drawing.Point(107, 135)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(107, 28)
        Me.Enregistrer_btn.TabIndex = 7
        Me.Enregistrer_btn.Text = "Enregistrer"
        '
        'Sortir_btn
        '
        Me.Sortir_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Sortir_btn.Location = New System.Drawing.Point(220, 135)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(107, 28)
        Me.Sortir_btn.TabIndex = 8
        Me.Sortir_btn.Text = "Fermer"
        '
        'CompteForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Sortir_btn
        Me.ClientSize = New System.Drawing.Size(345, 178)
        Me.Controls.Add(LibelleLabel)
        Me.Controls.Add(Me.LibelleTextBoxX)
        Me.Controls.Add(Me.OldLibelle_txt)
        Me.Controls.Add(SoldeLabel)
        Me.Controls.Add(Me.SoldeDoubleInput)
        Me.Controls.Add(DateLabel)
        Me.Controls.Add(Me.Date_creationDateTimePicker)
        Me.Controls.Add(Me.IsCashdrawerCheckBox)
        Me.Controls.Add(Me.Enregistrer_btn)
        Me.Controls.Add(Me.Sortir_btn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CompteForm2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Compte"
        CType(Me.SoldeDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LibelleTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents OldLibelle_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SoldeDoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents Date_creationDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents IsCashdrawerCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Enregistrer_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Sortir_btn As DevExpress.XtraEditors.SimpleButton
End Class
