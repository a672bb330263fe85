<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RemiseClientProductForm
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

    'Requise par le concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim TOSFIDLabel As System.Windows.Forms.Label
        Dim NOMLabel As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RemiseClientProductForm))
        Me.Sortir_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Enregistrer_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TIERSID_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SelectClient_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.ID_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.StockDesignation_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.STOCKID_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.NomTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Remise_dbl = New DevComponents.Editors.DoubleInput()
        Me.TIERSCODE_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        TOSFIDLabel = New System.Windows.Forms.Label()
        NOMLabel = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Remise_dbl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TOSFIDLabel
        '
        TOSFIDLabel.AutoSize = True
        TOSFIDLabel.Location = New System.Drawing.Point(57, 23)
        TOSFIDLabel.Name = "IdLabel"
        TOSFIDLabel.Size = New System.Drawing.Size(36, 13)
        TOSFIDLabel.TabIndex = 0
        TOSFIDLabel.Text = "Code:"
        '
        'NOMLabel
        '
        NOMLabel.AutoSize = True
        NOMLabel.Location = New System.Drawing.Point(61, 53)
        NOMLabel.Name = "NomLabel"
        NOMLabel.Size = New System.Drawing.Size(32, 13)
        NOMLabel.TabIndex = 8
        NOMLabel.Text = "&Nom:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.Location = New System.Drawing.Point(11, 142)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(82, 13)
        Label9.TabIndex = 53
        Label9.Text = "Remise globale:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(55, 80)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(38, 13)
        Label1.TabIndex = 55
        Label1.Text = "ARTID"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(53, 110)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(40, 13)
        Label2.TabIndex = 57
        Label2.Text = "Libellé:"
        '
        'Sortir_btn
        '
        Me.Sortir_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Sortir_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Sortir_btn.Image = CType(resources.GetObject("Sortir_btn.Image"), System.Drawing.Image)
        Me.Sortir_btn.Location = New System.Drawing.Point(242, 201)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(107, 28)
        Me.Sortir_btn.TabIndex = 35
        Me.Sortir_btn.Text = "Fermer"
        '
        'Enregistrer_btn
        '
        Me.Enregistrer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Enregistrer_btn.Image = CType(resources.GetObject("Enregistrer_btn.Image"), System.Drawing.Image)
        Me.Enregistrer_btn.Location = New System.Drawing.Point(355, 201)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(107, 28)
        Me.Enregistrer_btn.TabIndex = 34
        Me.Enregistrer_btn.Text = "Enregistrer"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TIERSCODE_txt)
        Me.GroupBox2.Controls.Add(Me.TIERSID_txt)
        Me.GroupBox2.Controls.Add(Me.SelectClient_btn)
        Me.GroupBox2.Controls.Add(Me.ID_txt)
        Me.GroupBox2.Controls.Add(Label2)
        Me.GroupBox2.Controls.Add(Me.StockDesignation_txt)
        Me.GroupBox2.Controls.Add(Label1)
        Me.GroupBox2.Controls.Add(Me.STOCKID_txt)
        Me.GroupBox2.Controls.Add(NOMLabel)
        Me.GroupBox2.Controls.Add(Me.NomTextBoxX)
        Me.GroupBox2.Controls.Add(TOSFIDLabel)
        Me.GroupBox2.Controls.Add(Me.Remise_dbl)
        Me.GroupBox2.Controls.Add(Label9)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(467, 175)
        Me.GroupBox2.TabIndex = 37
        Me.GroupBox2.TabStop = False
        '
        'TIERSID_txt
        '
        '
        '
        '
        Me.TIERSID_txt.Border.Class = "TextBoxBorder"
        Me.TIERSID_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TIERSID_txt.ButtonCustom.Tooltip = ""
        Me.TIERSID_txt.ButtonCustom2.Tooltip = ""
        Me.TIERSID_txt.Location = New System.Drawing.Point(298, 21)
        Me.TIERSID_txt.Name = "TIERSID_txt"
        Me.TIERSID_txt.PreventEnterBeep = True
        Me.TIERSID_txt.ReadOnly = True
        Me.TIERSID_txt.Size = New System.Drawing.Size(44, 21)
        Me.TIERSID_txt.TabIndex = 60
        Me.TIERSID_txt.Tag = "TIERSID"
        Me.TIERSID_txt.Visible = False
        '
        'SelectClient_btn
        '
        Me.SelectClient_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectClient_btn.Location = New System.Drawing.Point(224, 77)
        Me.SelectClient_btn.Name = "SelectClient_btn"
        Me.SelectClient_btn.Size = New System.Drawing.Size(34, 21)
        Me.SelectClient_btn.TabIndex = 41
        Me.SelectClient_btn.Text = "PR.."
        '
        'ID_txt
        '
        '
        '
        '
        Me.ID_txt.Border.Class = "TextBoxBorder"
        Me.ID_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ID_txt.ButtonCustom.Tooltip = ""
        Me.ID_txt.ButtonCustom2.Tooltip = ""
        Me.ID_txt.Location = New System.Drawing.Point(411, 20)
        Me.ID_txt.Name = "ID_txt"
        Me.ID_txt.PreventEnterBeep = True
        Me.ID_txt.ReadOnly = True
        Me.ID_txt.Size = New System.Drawing.Size(44, 21)
        Me.ID_txt.TabIndex = 59
        Me.ID_txt.Tag = "ID"
        Me.ID_txt.Visible = False
        '
        'StockDesignation_txt
        '
        '
        '
        '
        Me.StockDesignation_txt.Border.Class = "TextBoxBorder"
        Me.StockDesignation_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StockDesignation_txt.ButtonCustom.Tooltip = ""
        Me.StockDesignation_txt.ButtonCustom2.Tooltip = ""
        Me.StockDesignation_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StockDesignation_txt.ForeColor = System.Drawing.Color.Red
        Me.StockDesignation_txt.Location = New System.Drawing.Point(98, 104)
        Me.StockDesignation_txt.Name = "StockDesignation_txt"
        Me.StockDesignation_txt.PreventEnterBeep = True
        Me.StockDesignation_txt.ReadOnly = True
        Me.StockDesignation_txt.Size = New System.Drawing.Size(357, 24)
        Me.StockDesignation_txt.TabIndex = 58
        Me.StockDesignation_txt.Tag = ""
        '
        'STOCKID_txt
        '
        '
        '
        '
        Me.STOCKID_txt.Border.Class = "TextBoxBorder"
        Me.STOCKID_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.STOCKID_txt.ButtonCustom.Tooltip = ""
        Me.STOCKID_txt.ButtonCustom2.Tooltip = ""
        Me.STOCKID_txt.Location = New System.Drawing.Point(98, 77)
        Me.STOCKID_txt.Name = "STOCKID_txt"
        Me.STOCKID_txt.PreventEnterBeep = True
        Me.STOCKID_txt.ReadOnly = True
        Me.STOCKID_txt.Size = New System.Drawing.Size(120, 21)
        Me.STOCKID_txt.TabIndex = 56
        Me.STOCKID_txt.Tag = "STOCKID"
        '
        'NomTextBoxX
        '
        '
        '
        '
        Me.NomTextBoxX.Border.Class = "TextBoxBorder"
        Me.NomTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NomTextBoxX.ButtonCustom.Tooltip = ""
        Me.NomTextBoxX.ButtonCustom2.Tooltip = ""
        Me.NomTextBoxX.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomTextBoxX.ForeColor = System.Drawing.Color.Red
        Me.NomTextBoxX.Location = New System.Drawing.Point(98, 47)
        Me.NomTextBoxX.Name = "NomTextBoxX"
        Me.NomTextBoxX.PreventEnterBeep = True
        Me.NomTextBoxX.ReadOnly = True
        Me.NomTextBoxX.Size = New System.Drawing.Size(357, 24)
        Me.NomTextBoxX.TabIndex = 9
        Me.NomTextBoxX.Tag = ""
        '
        'Remise_dbl
        '
        Me.Remise_dbl.AllowEmptyState = False
        '
        '
        '
        Me.Remise_dbl.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Remise_dbl.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Remise_dbl.ButtonCalculator.Tooltip = ""
        Me.Remise_dbl.ButtonClear.Tooltip = ""
        Me.Remise_dbl.ButtonCustom.Tooltip = ""
        Me.Remise_dbl.ButtonCustom2.Tooltip = ""
        Me.Remise_dbl.ButtonDropDown.Tooltip = ""
        Me.Remise_dbl.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Remise_dbl.ButtonFreeText.Tooltip = ""
        Me.Remise_dbl.DisplayFormat = "N2"
        Me.Remise_dbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remise_dbl.Increment = 1.0R
        Me.Remise_dbl.Location = New System.Drawing.Point(98, 134)
        Me.Remise_dbl.MaxValue = 100.0R
        Me.Remise_dbl.MinValue = 0R
        Me.Remise_dbl.Name = "Remise_dbl"
        Me.Remise_dbl.Size = New System.Drawing.Size(128, 22)
        Me.Remise_dbl.TabIndex = 54
        Me.Remise_dbl.Tag = "REMISE"
        '
        'TIERSCODE_txt
        '
        '
        '
        '
        Me.TIERSCODE_txt.Border.Class = "TextBoxBorder"
        Me.TIERSCODE_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TIERSCODE_txt.ButtonCustom.Tooltip = ""
        Me.TIERSCODE_txt.ButtonCustom2.Tooltip = ""
        Me.TIERSCODE_txt.Location = New System.Drawing.Point(98, 20)
        Me.TIERSCODE_txt.Name = "TIERSCODE_txt"
        Me.TIERSCODE_txt.PreventEnterBeep = True
        Me.TIERSCODE_txt.ReadOnly = True
        Me.TIERSCODE_txt.Size = New System.Drawing.Size(119, 21)
        Me.TIERSCODE_txt.TabIndex = 61
        Me.TIERSCODE_txt.Tag = ""
        '
        'RemiseClientProductForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(486, 241)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Sortir_btn)
        Me.Controls.Add(Me.Enregistrer_btn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RemiseClientProductForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Remise Prix produit"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Remise_dbl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Sortir_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Enregistrer_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents NomTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Remise_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents STOCKID_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents StockDesignation_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ID_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TIERSID_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SelectClient_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TIERSCODE_txt As DevComponents.DotNetBar.Controls.TextBoxX
End Class
