<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EchangeProduitForm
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LigneArticles_Grid = New System.Windows.Forms.DataGridView()
        Me.DATEPEREMP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOTCODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOTID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.preparer = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.RIS_CHIFFRE = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.MONTANT_TVA = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.TTC = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.U_Poids = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Cart_Palet = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.U_Carton = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.PMP = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.pourcentage_marge = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.benefice = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.montant_ht = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ris = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prix_u = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Palette = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.CARTON = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Poids = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.UNITE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.quantite = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.designation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.reference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodeBarre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_article = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.num = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.selectionner = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewDoubleInputColumn1 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewDoubleInputColumn2 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.DataGridViewDoubleInputColumn3 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.DataGridViewDoubleInputColumn4 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewDoubleInputColumn5 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.DataGridViewDoubleInputColumn6 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.DataGridViewDoubleInputColumn7 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.DataGridViewDoubleInputColumn8 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.DataGridViewDoubleInputColumn9 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.DataGridViewDoubleInputColumn10 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.DataGridViewDoubleInputColumn11 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.DataGridViewDoubleInputColumn12 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.DataGridViewDoubleInputColumn13 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.DataGridViewComboBoxColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.LigneArticles_Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(27, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Produits à échanger:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(621, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Nouveaux produits"
        '
        'LigneArticles_Grid
        '
        Me.LigneArticles_Grid.AllowUserToAddRows = False
        Me.LigneArticles_Grid.AllowUserToDeleteRows = False
        Me.LigneArticles_Grid.BackgroundColor = System.Drawing.Color.White
        Me.LigneArticles_Grid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LigneArticles_Grid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.LigneArticles_Grid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LigneArticles_Grid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.LigneArticles_Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.selectionner, Me.num, Me.id_article, Me.CodeBarre, Me.reference, Me.designation, Me.quantite, Me.UNITE, Me.Poids, Me.CARTON, Me.Palette, Me.prix_u, Me.tva, Me.ris, Me.montant_ht, Me.benefice, Me.pourcentage_marge, Me.PMP, Me.U_Carton, Me.Cart_Palet, Me.U_Poids, Me.TTC, Me.MONTANT_TVA, Me.RIS_CHIFFRE, Me.preparer, Me.LOTID, Me.LOTCODE, Me.DATEPEREMP})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LigneArticles_Grid.DefaultCellStyle = DataGridViewCellStyle2
        Me.LigneArticles_Grid.EnableHeadersVisualStyles = False
        Me.LigneArticles_Grid.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.LigneArticles_Grid.Location = New System.Drawing.Point(30, 60)
        Me.LigneArticles_Grid.MultiSelect = False
        Me.LigneArticles_Grid.Name = "LigneArticles_Grid"
        Me.LigneArticles_Grid.ReadOnly = True
        Me.LigneArticles_Grid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LigneArticles_Grid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.LigneArticles_Grid.RowHeadersVisible = False
        Me.LigneArticles_Grid.RowHeadersWidth = 5
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LigneArticles_Grid.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.LigneArticles_Grid.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LigneArticles_Grid.RowTemplate.Height = 30
        Me.LigneArticles_Grid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.LigneArticles_Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LigneArticles_Grid.Size = New System.Drawing.Size(483, 531)
        Me.LigneArticles_Grid.TabIndex = 3
        Me.LigneArticles_Grid.TabStop = False
        '
        'DATEPEREMP
        '
        DataGridViewCellStyle5.Format = "d"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DATEPEREMP.DefaultCellStyle = DataGridViewCellStyle5
        Me.DATEPEREMP.HeaderText = "DATEPEREMP"
        Me.DATEPEREMP.Name = "DATEPEREMP"
        Me.DATEPEREMP.ReadOnly = True
        Me.DATEPEREMP.Visible = False
        '
        'LOTCODE
        '
        Me.LOTCODE.HeaderText = "LOTCODE"
        Me.LOTCODE.Name = "LOTCODE"
        Me.LOTCODE.ReadOnly = True
        Me.LOTCODE.Visible = False
        '
        'LOTID
        '
        Me.LOTID.HeaderText = "LOTID"
        Me.LOTID.Name = "LOTID"
        Me.LOTID.ReadOnly = True
        Me.LOTID.Visible = False
        '
        'preparer
        '
        Me.preparer.HeaderText = "preparer"
        Me.preparer.Name = "preparer"
        Me.preparer.ReadOnly = True
        Me.preparer.Visible = False
        '
        'RIS_CHIFFRE
        '
        Me.RIS_CHIFFRE.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.RIS_CHIFFRE.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RIS_CHIFFRE.ButtonClear.Tooltip = ""
        Me.RIS_CHIFFRE.ButtonCustom.Tooltip = ""
        Me.RIS_CHIFFRE.ButtonCustom2.Tooltip = ""
        Me.RIS_CHIFFRE.ButtonDropDown.Tooltip = ""
        Me.RIS_CHIFFRE.ButtonFreeText.Tooltip = ""
        Me.RIS_CHIFFRE.HeaderText = "RIS_CHIFFRE"
        Me.RIS_CHIFFRE.Increment = 1.0R
        Me.RIS_CHIFFRE.Name = "RIS_CHIFFRE"
        Me.RIS_CHIFFRE.ReadOnly = True
        Me.RIS_CHIFFRE.Visible = False
        '
        'MONTANT_TVA
        '
        Me.MONTANT_TVA.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.MONTANT_TVA.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MONTANT_TVA.ButtonClear.Tooltip = ""
        Me.MONTANT_TVA.ButtonCustom.Tooltip = ""
        Me.MONTANT_TVA.ButtonCustom2.Tooltip = ""
        Me.MONTANT_TVA.ButtonDropDown.Tooltip = ""
        Me.MONTANT_TVA.ButtonFreeText.Tooltip = ""
        Me.MONTANT_TVA.HeaderText = "MONTANT_TVA"
        Me.MONTANT_TVA.Increment = 1.0R
        Me.MONTANT_TVA.Name = "MONTANT_TVA"
        Me.MONTANT_TVA.ReadOnly = True
        Me.MONTANT_TVA.Visible = False
        '
        'TTC
        '
        Me.TTC.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TTC.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.TTC.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.TTC.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TTC.BackgroundStyle.TextColor = System.Drawing.SystemColors.WindowText
        Me.TTC.ButtonClear.Tooltip = ""
        Me.TTC.ButtonCustom.Tooltip = ""
        Me.TTC.ButtonCustom2.Tooltip = ""
        Me.TTC.ButtonDropDown.Tooltip = ""
        Me.TTC.ButtonFreeText.Tooltip = ""
        Me.TTC.HeaderText = "TTC"
        Me.TTC.Increment = 1.0R
        Me.TTC.MinimumWidth = 95
        Me.TTC.Name = "TTC"
        Me.TTC.ReadOnly = True
        '
        'U_Poids
        '
        Me.U_Poids.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.U_Poids.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.U_Poids.ButtonClear.Tooltip = ""
        Me.U_Poids.ButtonCustom.Tooltip = ""
        Me.U_Poids.ButtonCustom2.Tooltip = ""
        Me.U_Poids.ButtonDropDown.Tooltip = ""
        Me.U_Poids.ButtonFreeText.Tooltip = ""
        Me.U_Poids.HeaderText = "U_Poids"
        Me.U_Poids.Increment = 1.0R
        Me.U_Poids.Name = "U_Poids"
        Me.U_Poids.ReadOnly = True
        Me.U_Poids.Visible = False
        '
        'Cart_Palet
        '
        Me.Cart_Palet.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Cart_Palet.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Cart_Palet.ButtonClear.Tooltip = ""
        Me.Cart_Palet.ButtonCustom.Tooltip = ""
        Me.Cart_Palet.ButtonCustom2.Tooltip = ""
        Me.Cart_Palet.ButtonDropDown.Tooltip = ""
        Me.Cart_Palet.ButtonFreeText.Tooltip = ""
        Me.Cart_Palet.HeaderText = "Cart_Palet"
        Me.Cart_Palet.Increment = 1.0R
        Me.Cart_Palet.Name = "Cart_Palet"
        Me.Cart_Palet.ReadOnly = True
        Me.Cart_Palet.Visible = False
        '
        'U_Carton
        '
        Me.U_Carton.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.U_Carton.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.U_Carton.ButtonClear.Tooltip = ""
        Me.U_Carton.ButtonCustom.Tooltip = ""
        Me.U_Carton.ButtonCustom2.Tooltip = ""
        Me.U_Carton.ButtonDropDown.Tooltip = ""
        Me.U_Carton.ButtonFreeText.Tooltip = ""
        Me.U_Carton.HeaderText = "U_carton"
        Me.U_Carton.Increment = 1.0R
        Me.U_Carton.Name = "U_Carton"
        Me.U_Carton.ReadOnly = True
        Me.U_Carton.Visible = False
        '
        'PMP
        '
        Me.PMP.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.PMP.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PMP.ButtonClear.Tooltip = ""
        Me.PMP.ButtonCustom.Tooltip = ""
        Me.PMP.ButtonCustom2.Tooltip = ""
        Me.PMP.ButtonDropDown.Tooltip = ""
        Me.PMP.ButtonFreeText.Tooltip = ""
        Me.PMP.HeaderText = "PMP"
        Me.PMP.Increment = 1.0R
        Me.PMP.Name = "PMP"
        Me.PMP.ReadOnly = True
        Me.PMP.Visible = False
        '
        'pourcentage_marge
        '
        Me.pourcentage_marge.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.pourcentage_marge.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.pourcentage_marge.ButtonClear.Tooltip = ""
        Me.pourcentage_marge.ButtonCustom.Tooltip = ""
        Me.pourcentage_marge.ButtonCustom2.Tooltip = ""
        Me.pourcentage_marge.ButtonDropDown.Tooltip = ""
        Me.pourcentage_marge.ButtonFreeText.Tooltip = ""
        Me.pourcentage_marge.HeaderText = "pourcentage_marge"
        Me.pourcentage_marge.Increment = 1.0R
        Me.pourcentage_marge.Name = "pourcentage_marge"
        Me.pourcentage_marge.ReadOnly = True
        Me.pourcentage_marge.Visible = False
        '
        'benefice
        '
        Me.benefice.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.benefice.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.benefice.ButtonClear.Tooltip = ""
        Me.benefice.ButtonCustom.Tooltip = ""
        Me.benefice.ButtonCustom2.Tooltip = ""
        Me.benefice.ButtonDropDown.Tooltip = ""
        Me.benefice.ButtonFreeText.Tooltip = ""
        Me.benefice.HeaderText = "Bénéfice"
        Me.benefice.Increment = 1.0R
        Me.benefice.Name = "benefice"
        Me.benefice.ReadOnly = True
        Me.benefice.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.benefice.Visible = False
        '
        'montant_ht
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N"
        Me.montant_ht.DefaultCellStyle = DataGridViewCellStyle6
        Me.montant_ht.HeaderText = "Montant HT"
        Me.montant_ht.MinimumWidth = 100
        Me.montant_ht.Name = "montant_ht"
        Me.montant_ht.ReadOnly = True
        Me.montant_ht.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.montant_ht.Visible = False
        '
        'ris
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle7.Format = "N"
        Me.ris.DefaultCellStyle = DataGridViewCellStyle7
        Me.ris.HeaderText = "Ris%"
        Me.ris.Name = "ris"
        Me.ris.ReadOnly = True
        Me.ris.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ris.Width = 50
        '
        'tva
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N"
        Me.tva.DefaultCellStyle = DataGridViewCellStyle8
        Me.tva.HeaderText = "TVA"
        Me.tva.Name = "tva"
        Me.tva.ReadOnly = True
        Me.tva.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tva.Visible = False
        '
        'prix_u
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N"
        Me.prix_u.DefaultCellStyle = DataGridViewCellStyle9
        Me.prix_u.HeaderText = "Prix U."
        Me.prix_u.Name = "prix_u"
        Me.prix_u.ReadOnly = True
        Me.prix_u.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.prix_u.Width = 85
        '
        'Palette
        '
        Me.Palette.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.Palette.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Palette.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Palette.BackgroundStyle.TextColor = System.Drawing.SystemColors.WindowText
        Me.Palette.ButtonClear.Tooltip = ""
        Me.Palette.ButtonCustom.Tooltip = ""
        Me.Palette.ButtonCustom2.Tooltip = ""
        Me.Palette.ButtonDropDown.Tooltip = ""
        Me.Palette.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Palette.DefaultCellStyle = DataGridViewCellStyle10
        Me.Palette.FillWeight = 70.0!
        Me.Palette.HeaderText = "Palette"
        Me.Palette.Increment = 1.0R
        Me.Palette.Name = "Palette"
        Me.Palette.ReadOnly = True
        Me.Palette.Visible = False
        Me.Palette.Width = 70
        '
        'CARTON
        '
        Me.CARTON.BackgroundStyle.BackColor = System.Drawing.SystemColors.Control
        Me.CARTON.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.CARTON.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CARTON.BackgroundStyle.TextColor = System.Drawing.SystemColors.WindowText
        Me.CARTON.ButtonClear.Tooltip = ""
        Me.CARTON.ButtonCustom.Tooltip = ""
        Me.CARTON.ButtonCustom2.Tooltip = ""
        Me.CARTON.ButtonDropDown.Tooltip = ""
        Me.CARTON.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CARTON.DefaultCellStyle = DataGridViewCellStyle11
        Me.CARTON.FillWeight = 70.0!
        Me.CARTON.HeaderText = "Carton"
        Me.CARTON.Increment = 1.0R
        Me.CARTON.Name = "CARTON"
        Me.CARTON.ReadOnly = True
        Me.CARTON.Visible = False
        Me.CARTON.Width = 70
        '
        'Poids
        '
        Me.Poids.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Poids.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Poids.ButtonClear.Tooltip = ""
        Me.Poids.ButtonCustom.Tooltip = ""
        Me.Poids.ButtonCustom2.Tooltip = ""
        Me.Poids.ButtonDropDown.Tooltip = ""
        Me.Poids.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Poids.DefaultCellStyle = DataGridViewCellStyle12
        Me.Poids.HeaderText = "Poids"
        Me.Poids.Increment = 1.0R
        Me.Poids.Name = "Poids"
        Me.Poids.ReadOnly = True
        Me.Poids.Visible = False
        '
        'UNITE
        '
        Me.UNITE.FillWeight = 50.0!
        Me.UNITE.HeaderText = "Unité"
        Me.UNITE.Name = "UNITE"
        Me.UNITE.ReadOnly = True
        Me.UNITE.Visible = False
        Me.UNITE.Width = 50
        '
        'quantite
        '
        Me.quantite.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.quantite.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.quantite.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.quantite.BackgroundStyle.TextColor = System.Drawing.SystemColors.WindowText
        Me.quantite.ButtonClear.Tooltip = ""
        Me.quantite.ButtonCustom.Tooltip = ""
        Me.quantite.ButtonCustom2.Tooltip = ""
        Me.quantite.ButtonDropDown.Tooltip = ""
        Me.quantite.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.quantite.DefaultCellStyle = DataGridViewCellStyle13
        Me.quantite.DisplayFormat = "N2"
        Me.quantite.FillWeight = 70.0!
        Me.quantite.HeaderText = "Qte"
        Me.quantite.Increment = 1.0R
        Me.quantite.Name = "quantite"
        Me.quantite.ReadOnly = True
        Me.quantite.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.quantite.Width = 50
        '
        'designation
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.designation.DefaultCellStyle = DataGridViewCellStyle14
        Me.designation.HeaderText = "Désignation"
        Me.designation.MinimumWidth = 100
        Me.designation.Name = "designation"
        Me.designation.ReadOnly = True
        Me.designation.Width = 150
        '
        'reference
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.reference.DefaultCellStyle = DataGridViewCellStyle15
        Me.reference.HeaderText = "Référence"
        Me.reference.Name = "reference"
        Me.reference.ReadOnly = True
        Me.reference.Visible = False
        '
        'CodeBarre
        '
        Me.CodeBarre.HeaderText = "Code Barre"
        Me.CodeBarre.Name = "CodeBarre"
        Me.CodeBarre.ReadOnly = True
        Me.CodeBarre.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CodeBarre.Visible = False
        '
        'id_article
        '
        Me.id_article.HeaderText = "ID"
        Me.id_article.Name = "id_article"
        Me.id_article.ReadOnly = True
        Me.id_article.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.id_article.Visible = False
        Me.id_article.Width = 50
        '
        'num
        '
        DataGridViewCellStyle16.Format = "N0"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.num.DefaultCellStyle = DataGridViewCellStyle16
        Me.num.FillWeight = 50.0!
        Me.num.HeaderText = "N°"
        Me.num.MinimumWidth = 30
        Me.num.Name = "num"
        Me.num.ReadOnly = True
        Me.num.Visible = False
        Me.num.Width = 30
        '
        'selectionner
        '
        Me.selectionner.HeaderText = ""
        Me.selectionner.Name = "selectionner"
        Me.selectionner.ReadOnly = True
        Me.selectionner.Width = 35
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer))
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(127, Byte), Integer))
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewDoubleInputColumn1, Me.DataGridViewTextBoxColumn6, Me.DataGridViewDoubleInputColumn2, Me.DataGridViewDoubleInputColumn3, Me.DataGridViewDoubleInputColumn4, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewDoubleInputColumn5, Me.DataGridViewDoubleInputColumn6, Me.DataGridViewDoubleInputColumn7, Me.DataGridViewDoubleInputColumn8, Me.DataGridViewDoubleInputColumn9, Me.DataGridViewDoubleInputColumn10, Me.DataGridViewDoubleInputColumn11, Me.DataGridViewDoubleInputColumn12, Me.DataGridViewDoubleInputColumn13, Me.DataGridViewComboBoxColumn1, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGridView1.Location = New System.Drawing.Point(624, 60)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.Format = "N2"
        DataGridViewCellStyle19.NullValue = Nothing
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 5
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridView1.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.RowTemplate.Height = 30
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(483, 531)
        Me.DataGridView1.TabIndex = 4
        Me.DataGridView1.TabStop = False
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.HeaderText = ""
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Width = 35
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle21.Format = "N0"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn1.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "N°"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 30
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 30
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Code Barre"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn4.HeaderText = "Référence"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn5.HeaderText = "Désignation"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 150
        '
        'DataGridViewDoubleInputColumn1
        '
        Me.DataGridViewDoubleInputColumn1.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.DataGridViewDoubleInputColumn1.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.DataGridViewDoubleInputColumn1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DataGridViewDoubleInputColumn1.BackgroundStyle.TextColor = System.Drawing.SystemColors.WindowText
        Me.DataGridViewDoubleInputColumn1.ButtonClear.Tooltip = ""
        Me.DataGridViewDoubleInputColumn1.ButtonCustom.Tooltip = ""
        Me.DataGridViewDoubleInputColumn1.ButtonCustom2.Tooltip = ""
        Me.DataGridViewDoubleInputColumn1.ButtonDropDown.Tooltip = ""
        Me.DataGridViewDoubleInputColumn1.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N2"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.DataGridViewDoubleInputColumn1.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewDoubleInputColumn1.DisplayFormat = "N2"
        Me.DataGridViewDoubleInputColumn1.FillWeight = 70.0!
        Me.DataGridViewDoubleInputColumn1.HeaderText = "Qte"
        Me.DataGridViewDoubleInputColumn1.Increment = 1.0R
        Me.DataGridViewDoubleInputColumn1.Name = "DataGridViewDoubleInputColumn1"
        Me.DataGridViewDoubleInputColumn1.ReadOnly = True
        Me.DataGridViewDoubleInputColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewDoubleInputColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "Unité"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'DataGridViewDoubleInputColumn2
        '
        Me.DataGridViewDoubleInputColumn2.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.DataGridViewDoubleInputColumn2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DataGridViewDoubleInputColumn2.ButtonClear.Tooltip = ""
        Me.DataGridViewDoubleInputColumn2.ButtonCustom.Tooltip = ""
        Me.DataGridViewDoubleInputColumn2.ButtonCustom2.Tooltip = ""
        Me.DataGridViewDoubleInputColumn2.ButtonDropDown.Tooltip = ""
        Me.DataGridViewDoubleInputColumn2.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.Format = "N2"
        DataGridViewCellStyle25.NullValue = Nothing
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewDoubleInputColumn2.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewDoubleInputColumn2.HeaderText = "Poids"
        Me.DataGridViewDoubleInputColumn2.Increment = 1.0R
        Me.DataGridViewDoubleInputColumn2.Name = "DataGridViewDoubleInputColumn2"
        Me.DataGridViewDoubleInputColumn2.ReadOnly = True
        Me.DataGridViewDoubleInputColumn2.Visible = False
        '
        'DataGridViewDoubleInputColumn3
        '
        Me.DataGridViewDoubleInputColumn3.BackgroundStyle.BackColor = System.Drawing.SystemColors.Control
        Me.DataGridViewDoubleInputColumn3.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.DataGridViewDoubleInputColumn3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DataGridViewDoubleInputColumn3.BackgroundStyle.TextColor = System.Drawing.SystemColors.WindowText
        Me.DataGridViewDoubleInputColumn3.ButtonClear.Tooltip = ""
        Me.DataGridViewDoubleInputColumn3.ButtonCustom.Tooltip = ""
        Me.DataGridViewDoubleInputColumn3.ButtonCustom2.Tooltip = ""
        Me.DataGridViewDoubleInputColumn3.ButtonDropDown.Tooltip = ""
        Me.DataGridViewDoubleInputColumn3.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.Format = "N2"
        DataGridViewCellStyle26.NullValue = Nothing
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewDoubleInputColumn3.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewDoubleInputColumn3.FillWeight = 70.0!
        Me.DataGridViewDoubleInputColumn3.HeaderText = "Carton"
        Me.DataGridViewDoubleInputColumn3.Increment = 1.0R
        Me.DataGridViewDoubleInputColumn3.Name = "DataGridViewDoubleInputColumn3"
        Me.DataGridViewDoubleInputColumn3.ReadOnly = True
        Me.DataGridViewDoubleInputColumn3.Visible = False
        Me.DataGridViewDoubleInputColumn3.Width = 70
        '
        'DataGridViewDoubleInputColumn4
        '
        Me.DataGridViewDoubleInputColumn4.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.DataGridViewDoubleInputColumn4.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.DataGridViewDoubleInputColumn4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DataGridViewDoubleInputColumn4.BackgroundStyle.TextColor = System.Drawing.SystemColors.WindowText
        Me.DataGridViewDoubleInputColumn4.ButtonClear.Tooltip = ""
        Me.DataGridViewDoubleInputColumn4.ButtonCustom.Tooltip = ""
        Me.DataGridViewDoubleInputColumn4.ButtonCustom2.Tooltip = ""
        Me.DataGridViewDoubleInputColumn4.ButtonDropDown.Tooltip = ""
        Me.DataGridViewDoubleInputColumn4.ButtonFreeText.Tooltip = ""
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "N2"
        DataGridViewCellStyle27.NullValue = Nothing
        Me.DataGridViewDoubleInputColumn4.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewDoubleInputColumn4.FillWeight = 70.0!
        Me.DataGridViewDoubleInputColumn4.HeaderText = "Palette"
        Me.DataGridViewDoubleInputColumn4.Increment = 1.0R
        Me.DataGridViewDoubleInputColumn4.Name = "DataGridViewDoubleInputColumn4"
        Me.DataGridViewDoubleInputColumn4.ReadOnly = True
        Me.DataGridViewDoubleInputColumn4.Visible = False
        Me.DataGridViewDoubleInputColumn4.Width = 70
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Format = "N"
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn7.HeaderText = "Prix U."
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn7.Width = 85
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Format = "N"
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn8.HeaderText = "TVA"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle30.Format = "N"
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn9.HeaderText = "Ris%"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn9.Width = 50
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "N"
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn10.HeaderText = "Montant HT"
        Me.DataGridViewTextBoxColumn10.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewDoubleInputColumn5
        '
        Me.DataGridViewDoubleInputColumn5.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.DataGridViewDoubleInputColumn5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DataGridViewDoubleInputColumn5.ButtonClear.Tooltip = ""
        Me.DataGridViewDoubleInputColumn5.ButtonCustom.Tooltip = ""
        Me.DataGridViewDoubleInputColumn5.ButtonCustom2.Tooltip = ""
        Me.DataGridViewDoubleInputColumn5.ButtonDropDown.Tooltip = ""
        Me.DataGridViewDoubleInputColumn5.ButtonFreeText.Tooltip = ""
        Me.DataGridViewDoubleInputColumn5.HeaderText = "Bénéfice"
        Me.DataGridViewDoubleInputColumn5.Increment = 1.0R
        Me.DataGridViewDoubleInputColumn5.Name = "DataGridViewDoubleInputColumn5"
        Me.DataGridViewDoubleInputColumn5.ReadOnly = True
        Me.DataGridViewDoubleInputColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewDoubleInputColumn5.Visible = False
        '
        'DataGridViewDoubleInputColumn6
        '
        Me.DataGridViewDoubleInputColumn6.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.DataGridViewDoubleInputColumn6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DataGridViewDoubleInputColumn6.ButtonClear.Tooltip = ""
        Me.DataGridViewDoubleInputColumn6.ButtonCustom.Tooltip = ""
        Me.DataGridViewDoubleInputColumn6.ButtonCustom2.Tooltip = ""
        Me.DataGridViewDoubleInputColumn6.ButtonDropDown.Tooltip = ""
        Me.DataGridViewDoubleInputColumn6.ButtonFreeText.Tooltip = ""
        Me.DataGridViewDoubleInputColumn6.HeaderText = "pourcentage_marge"
        Me.DataGridViewDoubleInputColumn6.Increment = 1.0R
        Me.DataGridViewDoubleInputColumn6.Name = "DataGridViewDoubleInputColumn6"
        Me.DataGridViewDoubleInputColumn6.ReadOnly = True
        Me.DataGridViewDoubleInputColumn6.Visible = False
        '
        'DataGridViewDoubleInputColumn7
        '
        Me.DataGridViewDoubleInputColumn7.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.DataGridViewDoubleInputColumn7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DataGridViewDoubleInputColumn7.ButtonClear.Tooltip = ""
        Me.DataGridViewDoubleInputColumn7.ButtonCustom.Tooltip = ""
        Me.DataGridViewDoubleInputColumn7.ButtonCustom2.Tooltip = ""
        Me.DataGridViewDoubleInputColumn7.ButtonDropDown.Tooltip = ""
        Me.DataGridViewDoubleInputColumn7.ButtonFreeText.Tooltip = ""
        Me.DataGridViewDoubleInputColumn7.HeaderText = "PMP"
        Me.DataGridViewDoubleInputColumn7.Increment = 1.0R
        Me.DataGridViewDoubleInputColumn7.Name = "DataGridViewDoubleInputColumn7"
        Me.DataGridViewDoubleInputColumn7.ReadOnly = True
        Me.DataGridViewDoubleInputColumn7.Visible = False
        '
        'DataGridViewDoubleInputColumn8
        '
        Me.DataGridViewDoubleInputColumn8.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.DataGridViewDoubleInputColumn8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DataGridViewDoubleInputColumn8.ButtonClear.Tooltip = ""
        Me.DataGridViewDoubleInputColumn8.ButtonCustom.Tooltip = ""
        Me.DataGridViewDoubleInputColumn8.ButtonCustom2.Tooltip = ""
        Me.DataGridViewDoubleInputColumn8.ButtonDropDown.Tooltip = ""
        Me.DataGridViewDoubleInputColumn8.ButtonFreeText.Tooltip = ""
        Me.DataGridViewDoubleInputColumn8.HeaderText = "U_carton"
        Me.DataGridViewDoubleInputColumn8.Increment = 1.0R
        Me.DataGridViewDoubleInputColumn8.Name = "DataGridViewDoubleInputColumn8"
        Me.DataGridViewDoubleInputColumn8.ReadOnly = True
        Me.DataGridViewDoubleInputColumn8.Visible = False
        '
        'DataGridViewDoubleInputColumn9
        '
        Me.DataGridViewDoubleInputColumn9.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.DataGridViewDoubleInputColumn9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DataGridViewDoubleInputColumn9.ButtonClear.Tooltip = ""
        Me.DataGridViewDoubleInputColumn9.ButtonCustom.Tooltip = ""
        Me.DataGridViewDoubleInputColumn9.ButtonCustom2.Tooltip = ""
        Me.DataGridViewDoubleInputColumn9.ButtonDropDown.Tooltip = ""
        Me.DataGridViewDoubleInputColumn9.ButtonFreeText.Tooltip = ""
        Me.DataGridViewDoubleInputColumn9.HeaderText = "Cart_Palet"
        Me.DataGridViewDoubleInputColumn9.Increment = 1.0R
        Me.DataGridViewDoubleInputColumn9.Name = "DataGridViewDoubleInputColumn9"
        Me.DataGridViewDoubleInputColumn9.ReadOnly = True
        Me.DataGridViewDoubleInputColumn9.Visible = False
        '
        'DataGridViewDoubleInputColumn10
        '
        Me.DataGridViewDoubleInputColumn10.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.DataGridViewDoubleInputColumn10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DataGridViewDoubleInputColumn10.ButtonClear.Tooltip = ""
        Me.DataGridViewDoubleInputColumn10.ButtonCustom.Tooltip = ""
        Me.DataGridViewDoubleInputColumn10.ButtonCustom2.Tooltip = ""
        Me.DataGridViewDoubleInputColumn10.ButtonDropDown.Tooltip = ""
        Me.DataGridViewDoubleInputColumn10.ButtonFreeText.Tooltip = ""
        Me.DataGridViewDoubleInputColumn10.HeaderText = "U_Poids"
        Me.DataGridViewDoubleInputColumn10.Increment = 1.0R
        Me.DataGridViewDoubleInputColumn10.Name = "DataGridViewDoubleInputColumn10"
        Me.DataGridViewDoubleInputColumn10.ReadOnly = True
        Me.DataGridViewDoubleInputColumn10.Visible = False
        '
        'DataGridViewDoubleInputColumn11
        '
        Me.DataGridViewDoubleInputColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewDoubleInputColumn11.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.DataGridViewDoubleInputColumn11.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.DataGridViewDoubleInputColumn11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DataGridViewDoubleInputColumn11.BackgroundStyle.TextColor = System.Drawing.SystemColors.WindowText
        Me.DataGridViewDoubleInputColumn11.ButtonClear.Tooltip = ""
        Me.DataGridViewDoubleInputColumn11.ButtonCustom.Tooltip = ""
        Me.DataGridViewDoubleInputColumn11.ButtonCustom2.Tooltip = ""
        Me.DataGridViewDoubleInputColumn11.ButtonDropDown.Tooltip = ""
        Me.DataGridViewDoubleInputColumn11.ButtonFreeText.Tooltip = ""
        Me.DataGridViewDoubleInputColumn11.HeaderText = "TTC"
        Me.DataGridViewDoubleInputColumn11.Increment = 1.0R
        Me.DataGridViewDoubleInputColumn11.MinimumWidth = 95
        Me.DataGridViewDoubleInputColumn11.Name = "DataGridViewDoubleInputColumn11"
        Me.DataGridViewDoubleInputColumn11.ReadOnly = True
        '
        'DataGridViewDoubleInputColumn12
        '
        Me.DataGridViewDoubleInputColumn12.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.DataGridViewDoubleInputColumn12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DataGridViewDoubleInputColumn12.ButtonClear.Tooltip = ""
        Me.DataGridViewDoubleInputColumn12.ButtonCustom.Tooltip = ""
        Me.DataGridViewDoubleInputColumn12.ButtonCustom2.Tooltip = ""
        Me.DataGridViewDoubleInputColumn12.ButtonDropDown.Tooltip = ""
        Me.DataGridViewDoubleInputColumn12.ButtonFreeText.Tooltip = ""
        Me.DataGridViewDoubleInputColumn12.HeaderText = "MONTANT_TVA"
        Me.DataGridViewDoubleInputColumn12.Increment = 1.0R
        Me.DataGridViewDoubleInputColumn12.Name = "DataGridViewDoubleInputColumn12"
        Me.DataGridViewDoubleInputColumn12.ReadOnly = True
        Me.DataGridViewDoubleInputColumn12.Visible = False
        '
        'DataGridViewDoubleInputColumn13
        '
        Me.DataGridViewDoubleInputColumn13.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.DataGridViewDoubleInputColumn13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DataGridViewDoubleInputColumn13.ButtonClear.Tooltip = ""
        Me.DataGridViewDoubleInputColumn13.ButtonCustom.Tooltip = ""
        Me.DataGridViewDoubleInputColumn13.ButtonCustom2.Tooltip = ""
        Me.DataGridViewDoubleInputColumn13.ButtonDropDown.Tooltip = ""
        Me.DataGridViewDoubleInputColumn13.ButtonFreeText.Tooltip = ""
        Me.DataGridViewDoubleInputColumn13.HeaderText = "RIS_CHIFFRE"
        Me.DataGridViewDoubleInputColumn13.Increment = 1.0R
        Me.DataGridViewDoubleInputColumn13.Name = "DataGridViewDoubleInputColumn13"
        Me.DataGridViewDoubleInputColumn13.ReadOnly = True
        Me.DataGridViewDoubleInputColumn13.Visible = False
        '
        'DataGridViewComboBoxColumn1
        '
        Me.DataGridViewComboBoxColumn1.HeaderText = "preparer"
        Me.DataGridViewComboBoxColumn1.Name = "DataGridViewComboBoxColumn1"
        Me.DataGridViewComboBoxColumn1.ReadOnly = True
        Me.DataGridViewComboBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "LOTID"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "LOTCODE"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle32.Format = "d"
        DataGridViewCellStyle32.NullValue = Nothing
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn13.HeaderText = "DATEPEREMP"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'EchangeProduitForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1134, 653)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.LigneArticles_Grid)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "EchangeProduitForm"
        Me.Text = "EchangeProduitForm"
        CType(Me.LigneArticles_Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LigneArticles_Grid As System.Windows.Forms.DataGridView
    Friend WithEvents selectionner As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents num As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_article As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeBarre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents reference As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents designation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents quantite As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents UNITE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Poids As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents CARTON As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents Palette As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents prix_u As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ris As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents montant_ht As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents benefice As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents pourcentage_marge As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents PMP As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents U_Carton As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents Cart_Palet As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents U_Poids As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents TTC As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents MONTANT_TVA As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents RIS_CHIFFRE As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents preparer As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents LOTID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOTCODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATEPEREMP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewDoubleInputColumn1 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewDoubleInputColumn2 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents DataGridViewDoubleInputColumn3 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents DataGridViewDoubleInputColumn4 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewDoubleInputColumn5 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents DataGridViewDoubleInputColumn6 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents DataGridViewDoubleInputColumn7 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents DataGridViewDoubleInputColumn8 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents DataGridViewDoubleInputColumn9 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents DataGridViewDoubleInputColumn10 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents DataGridViewDoubleInputColumn11 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents DataGridViewDoubleInputColumn12 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents DataGridViewDoubleInputColumn13 As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents DataGridViewComboBoxColumn1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
