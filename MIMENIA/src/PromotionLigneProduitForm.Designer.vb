<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PromotionLigneProduitForm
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
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim BARCODELabel As System.Windows.Forms.Label
        Dim LibelleLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PromotionLigneProduitForm))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ID_txt = New System.Windows.Forms.TextBox()
        Me.Tauxremise_dbl = New DevComponents.Editors.DoubleInput()
        Me.Titre_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DateFin_dt = New System.Windows.Forms.DateTimePicker()
        Me.DateDebut_dt = New System.Windows.Forms.DateTimePicker()
        Me.Sortir_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Enregistrer_btn = New DevExpress.XtraEditors.SimpleButton()
        BARCODELabel = New System.Windows.Forms.Label()
        LibelleLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.Tauxremise_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BARCODELabel
        '
        BARCODELabel.AutoSize = True
        BARCODELabel.Location = New System.Drawing.Point(493, 15)
        BARCODELabel.Name = "BARCODELabel"
        BARCODELabel.Size = New System.Drawing.Size(84, 13)
        BARCODELabel.TabIndex = 47
        BARCODELabel.Text = "Taux de remise:"
        '
        'LibelleLabel
        '
        LibelleLabel.AutoSize = True
        LibelleLabel.Location = New System.Drawing.Point(6, 15)
        LibelleLabel.Name = "LibelleLabel"
        LibelleLabel.Size = New System.Drawing.Size(33, 13)
        LibelleLabel.TabIndex = 7
        LibelleLabel.Text = "Titre:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(6, 46)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(40, 13)
        Label1.TabIndex = 58
        Label1.Text = "Debut:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(192, 46)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(21, 13)
        Label2.TabIndex = 58
        Label2.Text = "Fin"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ID_txt)
        Me.Panel1.Controls.Add(Me.Tauxremise_dbl)
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(BARCODELabel)
        Me.Panel1.Controls.Add(LibelleLabel)
        Me.Panel1.Controls.Add(Me.Titre_txt)
        Me.Panel1.Controls.Add(Me.DateFin_dt)
        Me.Panel1.Controls.Add(Me.DateDebut_dt)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(684, 88)
        Me.Panel1.TabIndex = 62
        '
        'ID_txt
        '
        Me.ID_txt.Location = New System.Drawing.Point(550, 49)
        Me.ID_txt.Name = "ID_txt"
        Me.ID_txt.ReadOnly = True
        Me.ID_txt.Size = New System.Drawing.Size(100, 21)
        Me.ID_txt.TabIndex = 83
        Me.ID_txt.Tag = "ID"
        '
        'Tauxremise_dbl
        '
        Me.Tauxremise_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Tauxremise_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Tauxremise_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Tauxremise_dbl.ButtonCalculator.Tooltip = ""
        '
        '
        '
        Me.Tauxremise_dbl.ButtonClear.Tooltip = ""
        '
        '
        '
        Me.Tauxremise_dbl.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.Tauxremise_dbl.ButtonCustom2.Tooltip = ""
        '
        '
        '
        Me.Tauxremise_dbl.ButtonDropDown.Tooltip = ""
        '
        '
        '
        Me.Tauxremise_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Tauxremise_dbl.ButtonFreeText.Tooltip = ""
        Me.Tauxremise_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tauxremise_dbl.Increment = 1.0R
        Me.Tauxremise_dbl.Location = New System.Drawing.Point(581, 11)
        Me.Tauxremise_dbl.MaxValue = 100.0R
        Me.Tauxremise_dbl.MinValue = 0R
        Me.Tauxremise_dbl.Name = "Tauxremise_dbl"
        Me.Tauxremise_dbl.Size = New System.Drawing.Size(69, 20)
        Me.Tauxremise_dbl.TabIndex = 60
        Me.Tauxremise_dbl.Tag = "TAUX_REMISE"
        '
        'Titre_txt
        '
        '
        '
        '
        Me.Titre_txt.Border.Class = "TextBoxBorder"
        Me.Titre_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Titre_txt.ButtonCustom.Tooltip = ""
        Me.Titre_txt.ButtonCustom2.Tooltip = ""
        Me.Titre_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titre_txt.Location = New System.Drawing.Point(78, 11)
        Me.Titre_txt.Name = "Titre_txt"
        Me.Titre_txt.PreventEnterBeep = True
        Me.Titre_txt.Size = New System.Drawing.Size(397, 21)
        Me.Titre_txt.TabIndex = 1
        Me.Titre_txt.Tag = "Titre"
        '
        'DateFin_dt
        '
        Me.DateFin_dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateFin_dt.Location = New System.Drawing.Point(225, 42)
        Me.DateFin_dt.Name = "DateFin_dt"
        Me.DateFin_dt.Size = New System.Drawing.Size(101, 21)
        Me.DateFin_dt.TabIndex = 59
        Me.DateFin_dt.Tag = "DATEFIN"
        '
        'DateDebut_dt
        '
        Me.DateDebut_dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDebut_dt.Location = New System.Drawing.Point(78, 42)
        Me.DateDebut_dt.Name = "DateDebut_dt"
        Me.DateDebut_dt.Size = New System.Drawing.Size(101, 21)
        Me.DateDebut_dt.TabIndex = 59
        Me.DateDebut_dt.Tag = "DATEDEBUT"
        '
        'Sortir_btn
        '
        Me.Sortir_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Sortir_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Sortir_btn.Image = CType(resources.GetObject("Sortir_btn.Image"), System.Drawing.Image)
        Me.Sortir_btn.Location = New System.Drawing.Point(720, 53)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(105, 30)
        Me.Sortir_btn.TabIndex = 61
        Me.Sortir_btn.Text = "Sortir"
        '
        'Enregistrer_btn
        '
        Me.Enregistrer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Enregistrer_btn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enregistrer_btn.Appearance.Options.UseFont = True
        Me.Enregistrer_btn.Image = CType(resources.GetObject("Enregistrer_btn.Image"), System.Drawing.Image)
        Me.Enregistrer_btn.Location = New System.Drawing.Point(720, 12)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(105, 30)
        Me.Enregistrer_btn.TabIndex = 60
        Me.Enregistrer_btn.Text = "Enregistrer"
        '
        'PromotionLigneProduitForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(844, 139)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Sortir_btn)
        Me.Controls.Add(Me.Enregistrer_btn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PromotionLigneProduitForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Promotion Produit"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Tauxremise_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Titre_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Sortir_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Enregistrer_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DateFin_dt As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateDebut_dt As System.Windows.Forms.DateTimePicker
    Friend WithEvents Tauxremise_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents ID_txt As System.Windows.Forms.TextBox
End Class
