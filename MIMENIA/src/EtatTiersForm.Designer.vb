<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EtatTiersForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form1 remplace la méthode Dispose pour nettoyer la liste des composants.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EtatTiersForm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SecondTiers_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.ClearTiersID_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Id_clientTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonX1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SelectClient_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.nom_client_txt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Date_Fin_Dt = New System.Windows.Forms.DateTimePicker()
        Me.Date_Debut_Dt = New System.Windows.Forms.DateTimePicker()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.GET_ETAT_TIERSDataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Secondtiers_id_txt = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.GET_ETAT_TIERSDataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Secondtiers_id_txt)
        Me.Panel1.Controls.Add(Me.SimpleButton2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.SimpleButton3)
        Me.Panel1.Controls.Add(Me.SecondTiers_txt)
        Me.Panel1.Controls.Add(Me.SimpleButton1)
        Me.Panel1.Controls.Add(Me.ClearTiersID_btn)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Id_clientTextBox)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ButtonX1)
        Me.Panel1.Controls.Add(Me.SelectClient_btn)
        Me.Panel1.Controls.Add(Me.nom_client_txt)
        Me.Panel1.Controls.Add(Me.Date_Fin_Dt)
        Me.Panel1.Controls.Add(Me.Date_Debut_Dt)
        Me.Panel1.Controls.Add(Me.LabelX3)
        Me.Panel1.Controls.Add(Me.LabelX2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.Panel1.Size = New System.Drawing.Size(1603, 78)
        Me.Panel1.TabIndex = 1
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(1211, 8)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(28, 24)
        Me.SimpleButton2.TabIndex = 50
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(761, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 13)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "Tiers(second):"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SimpleButton3.Image = CType(resources.GetObject("SimpleButton3.Image"), System.Drawing.Image)
        Me.SimpleButton3.Location = New System.Drawing.Point(1180, 8)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(25, 24)
        Me.SimpleButton3.TabIndex = 49
        '
        'SecondTiers_txt
        '
        '
        '
        '
        Me.SecondTiers_txt.Border.Class = "TextBoxBorder"
        Me.SecondTiers_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.SecondTiers_txt.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.SecondTiers_txt.ButtonCustom2.Tooltip = ""
        Me.SecondTiers_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondTiers_txt.Location = New System.Drawing.Point(843, 9)
        Me.SecondTiers_txt.Name = "SecondTiers_txt"
        Me.SecondTiers_txt.PreventEnterBeep = True
        Me.SecondTiers_txt.ReadOnly = True
        Me.SecondTiers_txt.Size = New System.Drawing.Size(326, 24)
        Me.SecondTiers_txt.TabIndex = 48
        '
        'SimpleButton1
        '
        Me.SimpleButton1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(427, 41)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(228, 22)
        Me.SimpleButton1.TabIndex = 46
        Me.SimpleButton1.Text = "Imprimer Détail"
        '
        'ClearTiersID_btn
        '
        Me.ClearTiersID_btn.Image = CType(resources.GetObject("ClearTiersID_btn.Image"), System.Drawing.Image)
        Me.ClearTiersID_btn.Location = New System.Drawing.Point(537, 10)
        Me.ClearTiersID_btn.Name = "ClearTiersID_btn"
        Me.ClearTiersID_btn.Size = New System.Drawing.Size(28, 24)
        Me.ClearTiersID_btn.TabIndex = 45
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(572, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "Code Tiers:"
        '
        'Id_clientTextBox
        '
        Me.Id_clientTextBox.Location = New System.Drawing.Point(639, 12)
        Me.Id_clientTextBox.Name = "Id_clientTextBox"
        Me.Id_clientTextBox.ReadOnly = True
        Me.Id_clientTextBox.Size = New System.Drawing.Size(100, 21)
        Me.Id_clientTextBox.TabIndex = 43
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(21, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 13)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Nom (Raison sociale):"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.Location = New System.Drawing.Point(290, 40)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(116, 22)
        Me.ButtonX1.TabIndex = 42
        Me.ButtonX1.Text = "Imprimer l'etat"
        '
        'SelectClient_btn
        '
        Me.SelectClient_btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectClient_btn.Image = CType(resources.GetObject("SelectClient_btn.Image"), System.Drawing.Image)
        Me.SelectClient_btn.Location = New System.Drawing.Point(506, 10)
        Me.SelectClient_btn.Name = "SelectClient_btn"
        Me.SelectClient_btn.Size = New System.Drawing.Size(25, 24)
        Me.SelectClient_btn.TabIndex = 42
        '
        'nom_client_txt
        '
        '
        '
        '
        Me.nom_client_txt.Border.Class = "TextBoxBorder"
        Me.nom_client_txt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.nom_client_txt.ButtonCustom.Tooltip = ""
        '
        '
        '
        Me.nom_client_txt.ButtonCustom2.Tooltip = ""
        Me.nom_client_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_client_txt.Location = New System.Drawing.Point(144, 10)
        Me.nom_client_txt.Name = "nom_client_txt"
        Me.nom_client_txt.PreventEnterBeep = True
        Me.nom_client_txt.ReadOnly = True
        Me.nom_client_txt.Size = New System.Drawing.Size(356, 24)
        Me.nom_client_txt.TabIndex = 41
        '
        'Date_Fin_Dt
        '
        Me.Date_Fin_Dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Date_Fin_Dt.Location = New System.Drawing.Point(181, 41)
        Me.Date_Fin_Dt.Name = "Date_Fin_Dt"
        Me.Date_Fin_Dt.Size = New System.Drawing.Size(103, 21)
        Me.Date_Fin_Dt.TabIndex = 6
        '
        'Date_Debut_Dt
        '
        Me.Date_Debut_Dt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Date_Debut_Dt.Location = New System.Drawing.Point(47, 41)
        Me.Date_Debut_Dt.Name = "Date_Debut_Dt"
        Me.Date_Debut_Dt.Size = New System.Drawing.Size(103, 21)
        Me.Date_Debut_Dt.TabIndex = 6
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(24, 44)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(16, 16)
        Me.LabelX3.TabIndex = 3
        Me.LabelX3.Text = "Du"
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(156, 44)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(19, 16)
        Me.LabelX2.TabIndex = 3
        Me.LabelX2.Text = "Au:"
        '
        'GET_ETAT_TIERSDataGridViewX
        '
        Me.GET_ETAT_TIERSDataGridViewX.AllowUserToAddRows = False
        Me.GET_ETAT_TIERSDataGridViewX.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Gainsboro
        Me.GET_ETAT_TIERSDataGridViewX.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GET_ETAT_TIERSDataGridViewX.BackgroundColor = System.Drawing.Color.White
        Me.GET_ETAT_TIERSDataGridViewX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GET_ETAT_TIERSDataGridViewX.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.GET_ETAT_TIERSDataGridViewX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GET_ETAT_TIERSDataGridViewX.DefaultCellStyle = DataGridViewCellStyle2
        Me.GET_ETAT_TIERSDataGridViewX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GET_ETAT_TIERSDataGridViewX.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.GET_ETAT_TIERSDataGridViewX.HighlightSelectedColumnHeaders = False
        Me.GET_ETAT_TIERSDataGridViewX.Location = New System.Drawing.Point(0, 78)
        Me.GET_ETAT_TIERSDataGridViewX.MultiSelect = False
        Me.GET_ETAT_TIERSDataGridViewX.Name = "GET_ETAT_TIERSDataGridViewX"
        Me.GET_ETAT_TIERSDataGridViewX.ReadOnly = True
        Me.GET_ETAT_TIERSDataGridViewX.RowHeadersWidth = 10
        Me.GET_ETAT_TIERSDataGridViewX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GET_ETAT_TIERSDataGridViewX.Size = New System.Drawing.Size(1603, 525)
        Me.GET_ETAT_TIERSDataGridViewX.TabIndex = 3
        '
        'Secondtiers_id_txt
        '
        Me.Secondtiers_id_txt.Location = New System.Drawing.Point(1256, 9)
        Me.Secondtiers_id_txt.Name = "Secondtiers_id_txt"
        Me.Secondtiers_id_txt.ReadOnly = True
        Me.Secondtiers_id_txt.Size = New System.Drawing.Size(100, 21)
        Me.Secondtiers_id_txt.TabIndex = 51
        '
        'EtatTiersForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1603, 603)
        Me.Controls.Add(Me.GET_ETAT_TIERSDataGridViewX)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "EtatTiersForm"
        Me.Text = "EtatTiersForm"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.GET_ETAT_TIERSDataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Date_Fin_Dt As System.Windows.Forms.DateTimePicker
    Friend WithEvents Date_Debut_Dt As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GET_ETAT_TIERSDataGridViewX As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SelectClient_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents nom_client_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Id_clientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonX1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ClearTiersID_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SecondTiers_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Secondtiers_id_txt As System.Windows.Forms.TextBox
End Class
