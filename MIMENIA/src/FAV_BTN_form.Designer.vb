<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FAV_BTN_form
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim FamilleLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FAV_BTN_form))
        Me.IDLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PRODID_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CLEAR_BTN_BTN = New DevComponents.DotNetBar.ButtonX()
        Me.SelectBYN_btn = New DevComponents.DotNetBar.ButtonX()
        Me.FAV_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.Select_Fav_btn = New DevComponents.DotNetBar.ButtonX()
        Me.BTNID_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.clean_btn = New DevComponents.DotNetBar.ButtonX()
        Me.AddPRod_btn = New DevComponents.DotNetBar.ButtonX()
        Me.FAVID_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PROD_LIBELLE_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Enregistrer_btn = New DevComponents.DotNetBar.ButtonX()
        Me.Sortir_btn = New DevComponents.DotNetBar.ButtonX()
        FamilleLabel = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        Me.IDLabel.AutoSize = True
        Me.IDLabel.Location = New System.Drawing.Point(19, 49)
        Me.IDLabel.Name = "IDLabel"
        Me.IDLabel.Size = New System.Drawing.Size(41, 13)
        Me.IDLabel.TabIndex = 1
        Me.IDLabel.Text = "FAVID:"
        Me.IDLabel.Visible = False
        '
        'FamilleLabel
        '
        FamilleLabel.AutoSize = True
        FamilleLabel.Location = New System.Drawing.Point(15, 24)
        FamilleLabel.Name = "FamilleLabel"
        FamilleLabel.Size = New System.Drawing.Size(45, 13)
        FamilleLabel.TabIndex = 5
        FamilleLabel.Text = "Produit:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "BTNID:"
        Me.Label1.Visible = False
        '
        'PRODID_txt
        '
        '
        '
        '
        Me.PRODID_txt.Border.Class = "TextBoxBorder"
        Me.PRODID_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PRODID_txt.ButtonCustom.Tooltip = ""
        Me.PRODID_txt.ButtonCustom2.Tooltip = ""
        Me.PRODID_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRODID_txt.Location = New System.Drawing.Point(288, 20)
        Me.PRODID_txt.Name = "PRODID_txt"
        Me.PRODID_txt.PreventEnterBeep = True
        Me.PRODID_txt.ReadOnly = True
        Me.PRODID_txt.Size = New System.Drawing.Size(77, 21)
        Me.PRODID_txt.TabIndex = 60
        Me.PRODID_txt.Tag = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CLEAR_BTN_BTN)
        Me.GroupBox2.Controls.Add(Me.SelectBYN_btn)
        Me.GroupBox2.Controls.Add(Me.FAV_txt)
        Me.GroupBox2.Controls.Add(Me.ButtonX1)
        Me.GroupBox2.Controls.Add(Me.Select_Fav_btn)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.BTNID_txt)
        Me.GroupBox2.Controls.Add(Me.PRODID_txt)
        Me.GroupBox2.Controls.Add(Me.clean_btn)
        Me.GroupBox2.Controls.Add(Me.IDLabel)
        Me.GroupBox2.Controls.Add(Me.AddPRod_btn)
        Me.GroupBox2.Controls.Add(Me.FAVID_txt)
        Me.GroupBox2.Controls.Add(Me.PROD_LIBELLE_txt)
        Me.GroupBox2.Controls.Add(FamilleLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(452, 113)
        Me.GroupBox2.TabIndex = 65
        Me.GroupBox2.TabStop = False
        '
        'CLEAR_BTN_BTN
        '
        Me.CLEAR_BTN_BTN.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.CLEAR_BTN_BTN.Image = My.Resources.Resources._1418875939_edit_clear
        Me.CLEAR_BTN_BTN.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.CLEAR_BTN_BTN.Location = New System.Drawing.Point(187, 74)
        Me.CLEAR_BTN_BTN.Name = "CLEAR_BTN_BTN"
        Me.CLEAR_BTN_BTN.Size = New System.Drawing.Size(25, 21)
        Me.CLEAR_BTN_BTN.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CLEAR_BTN_BTN.TabIndex = 68
        Me.CLEAR_BTN_BTN.Visible = False
        '
        'SelectBYN_btn
        '
        Me.SelectBYN_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectBYN_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.SelectBYN_btn.Image = CType(resources.GetObject("SelectBYN_btn.Image"), System.Drawing.Image)
        Me.SelectBYN_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.SelectBYN_btn.Location = New System.Drawing.Point(156, 74)
        Me.SelectBYN_btn.Name = "SelectBYN_btn"
        Me.SelectBYN_btn.Size = New System.Drawing.Size(25, 21)
        Me.SelectBYN_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SelectBYN_btn.TabIndex = 67
        Me.SelectBYN_btn.Visible = False
        '
        'FAV_txt
        '
        '
        '
        '
        Me.FAV_txt.Border.Class = "TextBoxBorder"
        Me.FAV_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FAV_txt.ButtonCustom.Tooltip = ""
        Me.FAV_txt.ButtonCustom2.Tooltip = ""
        Me.FAV_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FAV_txt.Location = New System.Drawing.Point(64, 47)
        Me.FAV_txt.Name = "FAV_txt"
        Me.FAV_txt.PreventEnterBeep = True
        Me.FAV_txt.ReadOnly = True
        Me.FAV_txt.Size = New System.Drawing.Size(148, 21)
        Me.FAV_txt.TabIndex = 65
        Me.FAV_txt.Tag = ""
        Me.FAV_txt.Visible = False
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.Image = My.Resources.Resources._1418875939_edit_clear
        Me.ButtonX1.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonX1.Location = New System.Drawing.Point(361, 47)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(25, 21)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 64
        Me.ButtonX1.Visible = False
        '
        'Select_Fav_btn
        '
        Me.Select_Fav_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Select_Fav_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.Select_Fav_btn.Image = CType(resources.GetObject("Select_Fav_btn.Image"), System.Drawing.Image)
        Me.Select_Fav_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.Select_Fav_btn.Location = New System.Drawing.Point(330, 47)
        Me.Select_Fav_btn.Name = "Select_Fav_btn"
        Me.Select_Fav_btn.Size = New System.Drawing.Size(25, 21)
        Me.Select_Fav_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Select_Fav_btn.TabIndex = 63
        Me.Select_Fav_btn.Visible = False
        '
        'BTNID_txt
        '
        '
        '
        '
        Me.BTNID_txt.Border.Class = "TextBoxBorder"
        Me.BTNID_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BTNID_txt.ButtonCustom.Tooltip = ""
        Me.BTNID_txt.ButtonCustom2.Tooltip = ""
        Me.BTNID_txt.Location = New System.Drawing.Point(64, 74)
        Me.BTNID_txt.Name = "BTNID_txt"
        Me.BTNID_txt.PreventEnterBeep = True
        Me.BTNID_txt.ReadOnly = True
        Me.BTNID_txt.Size = New System.Drawing.Size(87, 21)
        Me.BTNID_txt.TabIndex = 62
        Me.BTNID_txt.Tag = "ID"
        Me.BTNID_txt.Visible = False
        '
        'clean_btn
        '
        Me.clean_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.clean_btn.Image = My.Resources.Resources._1418875939_edit_clear
        Me.clean_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.clean_btn.Location = New System.Drawing.Point(408, 20)
        Me.clean_btn.Name = "clean_btn"
        Me.clean_btn.Size = New System.Drawing.Size(25, 21)
        Me.clean_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.clean_btn.TabIndex = 38
        '
        'AddPRod_btn
        '
        Me.AddPRod_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.AddPRod_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.AddPRod_btn.Image = CType(resources.GetObject("AddPRod_btn.Image"), System.Drawing.Image)
        Me.AddPRod_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.AddPRod_btn.Location = New System.Drawing.Point(377, 20)
        Me.AddPRod_btn.Name = "AddPRod_btn"
        Me.AddPRod_btn.Size = New System.Drawing.Size(25, 21)
        Me.AddPRod_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.AddPRod_btn.TabIndex = 37
        '
        'FAVID_txt
        '
        '
        '
        '
        Me.FAVID_txt.Border.Class = "TextBoxBorder"
        Me.FAVID_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FAVID_txt.ButtonCustom.Tooltip = ""
        Me.FAVID_txt.ButtonCustom2.Tooltip = ""
        Me.FAVID_txt.Location = New System.Drawing.Point(218, 47)
        Me.FAVID_txt.Name = "FAVID_txt"
        Me.FAVID_txt.PreventEnterBeep = True
        Me.FAVID_txt.ReadOnly = True
        Me.FAVID_txt.Size = New System.Drawing.Size(106, 21)
        Me.FAVID_txt.TabIndex = 2
        Me.FAVID_txt.Tag = ""
        Me.FAVID_txt.Visible = False
        '
        'PROD_LIBELLE_txt
        '
        '
        '
        '
        Me.PROD_LIBELLE_txt.Border.Class = "TextBoxBorder"
        Me.PROD_LIBELLE_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PROD_LIBELLE_txt.ButtonCustom.Tooltip = ""
        Me.PROD_LIBELLE_txt.ButtonCustom2.Tooltip = ""
        Me.PROD_LIBELLE_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROD_LIBELLE_txt.Location = New System.Drawing.Point(64, 20)
        Me.PROD_LIBELLE_txt.Name = "PROD_LIBELLE_txt"
        Me.PROD_LIBELLE_txt.Size = New System.Drawing.Size(218, 21)
        Me.PROD_LIBELLE_txt.TabIndex = 6
        Me.PROD_LIBELLE_txt.Tag = ""
        '
        'Enregistrer_btn
        '
        Me.Enregistrer_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Enregistrer_btn.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.Enregistrer_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enregistrer_btn.Image = CType(resources.GetObject("Enregistrer_btn.Image"), System.Drawing.Image)
        Me.Enregistrer_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.Enregistrer_btn.Location = New System.Drawing.Point(372, 131)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(83, 35)
        Me.Enregistrer_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Enregistrer_btn.TabIndex = 66
        Me.Enregistrer_btn.Text = "OK"
        '
        'Sortir_btn
        '
        Me.Sortir_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Sortir_btn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Sortir_btn.Image = CType(resources.GetObject("Sortir_btn.Image"), System.Drawing.Image)
        Me.Sortir_btn.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.Sortir_btn.Location = New System.Drawing.Point(283, 131)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(83, 35)
        Me.Sortir_btn.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Sortir_btn.TabIndex = 67
        Me.Sortir_btn.Text = "Quitter"
        '
        'FAV_BTN_form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(478, 180)
        Me.Controls.Add(Me.Enregistrer_btn)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Sortir_btn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FAV_BTN_form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bouton FAV"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Enregistrer_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PRODID_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BTNID_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents clean_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AddPRod_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents FAVID_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PROD_LIBELLE_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Sortir_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents FAV_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Select_Fav_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CLEAR_BTN_BTN As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SelectBYN_btn As DevComponents.DotNetBar.ButtonX
    Friend WithEvents IDLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
