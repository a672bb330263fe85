<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Accueil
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Accueil))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Actualiser_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SoldeFournisseur_lbl = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.SoldeClient_lbl = New DevExpress.XtraEditors.LabelControl()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ProchePeremption_lbl = New DevExpress.XtraEditors.LabelControl()
        Me.Premption_lbl = New DevExpress.XtraEditors.LabelControl()
        Me.StockMin_lbl = New DevExpress.XtraEditors.LabelControl()
        Me.ProduitBloque_lbl = New DevExpress.XtraEditors.LabelControl()
        Me.RuptureStock_lbl = New DevExpress.XtraEditors.LabelControl()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.receptionsBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Promotions_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Accueil_Produit_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Accueil_vente_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Accueil_reception_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Actualiser_btn)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.SoldeFournisseur_lbl)
        Me.Panel1.Controls.Add(Me.LabelControl8)
        Me.Panel1.Controls.Add(Me.LabelControl10)
        Me.Panel1.Controls.Add(Me.SoldeClient_lbl)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.ProchePeremption_lbl)
        Me.Panel1.Controls.Add(Me.Premption_lbl)
        Me.Panel1.Controls.Add(Me.StockMin_lbl)
        Me.Panel1.Controls.Add(Me.ProduitBloque_lbl)
        Me.Panel1.Controls.Add(Me.RuptureStock_lbl)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 86)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(661, 710)
        Me.Panel1.TabIndex = 0
        '
        'Actualiser_btn
        '
        Me.Actualiser_btn.Image = My.Resources.Resources._1421707249_table_refresh
        Me.Actualiser_btn.Location = New System.Drawing.Point(468, 48)
        Me.Actualiser_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.Actualiser_btn.Name = "Actualiser_btn"
        Me.Actualiser_btn.Size = New System.Drawing.Size(128, 28)
        Me.Actualiser_btn.TabIndex = 17
        Me.Actualiser_btn.Text = "Actualiser"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label10.Location = New System.Drawing.Point(28, 41)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(169, 36)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Statistiques"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.ForeColor = System.Drawing.Color.Yellow
        Me.Label9.Location = New System.Drawing.Point(347, 118)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(7, 374)
        Me.Label9.TabIndex = 15
        Me.Label9.Visible = False
        '
        'SoldeFournisseur_lbl
        '
        Me.SoldeFournisseur_lbl.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoldeFournisseur_lbl.Appearance.ForeColor = System.Drawing.Color.Red
        Me.SoldeFournisseur_lbl.Location = New System.Drawing.Point(371, 310)
        Me.SoldeFournisseur_lbl.Margin = New System.Windows.Forms.Padding(4)
        Me.SoldeFournisseur_lbl.Name = "SoldeFournisseur_lbl"
        Me.SoldeFournisseur_lbl.Size = New System.Drawing.Size(109, 19)
        Me.SoldeFournisseur_lbl.TabIndex = 10
        Me.SoldeFournisseur_lbl.Text = "1 003 000 DZD"
        Me.SoldeFournisseur_lbl.Visible = False
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl8.Location = New System.Drawing.Point(371, 241)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(115, 19)
        Me.LabelControl8.TabIndex = 11
        Me.LabelControl8.Text = "0 Transaction(s)"
        Me.LabelControl8.Visible = False
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl10.Location = New System.Drawing.Point(371, 378)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(115, 19)
        Me.LabelControl10.TabIndex = 13
        Me.LabelControl10.Text = "0 Transaction(s)"
        Me.LabelControl10.Visible = False
        '
        'SoldeClient_lbl
        '
        Me.SoldeClient_lbl.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoldeClient_lbl.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.SoldeClient_lbl.Location = New System.Drawing.Point(371, 175)
        Me.SoldeClient_lbl.Margin = New System.Windows.Forms.Padding(4)
        Me.SoldeClient_lbl.Name = "SoldeClient_lbl"
        Me.SoldeClient_lbl.Size = New System.Drawing.Size(109, 19)
        Me.SoldeClient_lbl.TabIndex = 14
        Me.SoldeClient_lbl.Text = "2 000 000 DZD"
        Me.SoldeClient_lbl.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(371, 351)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(185, 24)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Transactions à terme"
        Me.Label11.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(371, 282)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(164, 24)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Solde fournisseurs"
        Me.Label12.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(371, 214)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(185, 24)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Transactions à terme"
        Me.Label13.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(371, 148)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(118, 24)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "Solde Clients"
        Me.Label14.Visible = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Gold
        Me.Label8.ForeColor = System.Drawing.Color.Yellow
        Me.Label8.Location = New System.Drawing.Point(31, 118)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(7, 374)
        Me.Label8.TabIndex = 4
        '
        'ProchePeremption_lbl
        '
        Me.ProchePeremption_lbl.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProchePeremption_lbl.Appearance.ForeColor = System.Drawing.Color.Red
        Me.ProchePeremption_lbl.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProchePeremption_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ProchePeremption_lbl.Location = New System.Drawing.Point(55, 310)
        Me.ProchePeremption_lbl.Margin = New System.Windows.Forms.Padding(4)
        Me.ProchePeremption_lbl.Name = "ProchePeremption_lbl"
        Me.ProchePeremption_lbl.Size = New System.Drawing.Size(84, 19)
        Me.ProchePeremption_lbl.TabIndex = 3
        Me.ProchePeremption_lbl.Text = "5 Produit(s)"
        '
        'Premption_lbl
        '
        Me.Premption_lbl.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Premption_lbl.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Premption_lbl.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Premption_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Premption_lbl.Location = New System.Drawing.Point(55, 241)
        Me.Premption_lbl.Margin = New System.Windows.Forms.Padding(4)
        Me.Premption_lbl.Name = "Premption_lbl"
        Me.Premption_lbl.Size = New System.Drawing.Size(84, 19)
        Me.Premption_lbl.TabIndex = 3
        Me.Premption_lbl.Text = "5 Produit(s)"
        '
        'StockMin_lbl
        '
        Me.StockMin_lbl.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StockMin_lbl.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.StockMin_lbl.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StockMin_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StockMin_lbl.Location = New System.Drawing.Point(55, 444)
        Me.StockMin_lbl.Margin = New System.Windows.Forms.Padding(4)
        Me.StockMin_lbl.Name = "StockMin_lbl"
        Me.StockMin_lbl.Size = New System.Drawing.Size(84, 19)
        Me.StockMin_lbl.TabIndex = 3
        Me.StockMin_lbl.Text = "0 Produit(s)"
        '
        'ProduitBloque_lbl
        '
        Me.ProduitBloque_lbl.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProduitBloque_lbl.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.ProduitBloque_lbl.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProduitBloque_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ProduitBloque_lbl.Location = New System.Drawing.Point(55, 378)
        Me.ProduitBloque_lbl.Margin = New System.Windows.Forms.Padding(4)
        Me.ProduitBloque_lbl.Name = "ProduitBloque_lbl"
        Me.ProduitBloque_lbl.Size = New System.Drawing.Size(84, 19)
        Me.ProduitBloque_lbl.TabIndex = 3
        Me.ProduitBloque_lbl.Text = "0 Produit(s)"
        '
        'RuptureStock_lbl
        '
        Me.RuptureStock_lbl.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RuptureStock_lbl.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.RuptureStock_lbl.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RuptureStock_lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RuptureStock_lbl.Location = New System.Drawing.Point(55, 175)
        Me.RuptureStock_lbl.Margin = New System.Windows.Forms.Padding(4)
        Me.RuptureStock_lbl.Name = "RuptureStock_lbl"
        Me.RuptureStock_lbl.Size = New System.Drawing.Size(84, 19)
        Me.RuptureStock_lbl.TabIndex = 3
        Me.RuptureStock_lbl.Text = "0 Produit(s)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(55, 417)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(141, 24)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Stock Minimum"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(55, 351)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(153, 24)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Produits bloqués"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(55, 282)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(198, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Proche de péremption"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(55, 214)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(153, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Produits périmés"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(55, 148)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(154, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Rupture de Stock"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.LabelControl2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 447)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(661, 263)
        Me.Panel2.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(285, 164)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(217, 90)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Exemple Informatique" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "www.exemple-info.example" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "contact@exemple-info.example" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mob: +000 000 00 00 00"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.DodgerBlue
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(329, 117)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 48)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "2025"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.logoDRADETO_250_X_250
        Me.PictureBox1.Location = New System.Drawing.Point(21, 32)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(245, 222)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Location = New System.Drawing.Point(233, 32)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(321, 86)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "DRADETO Gestion Commerciale"
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(1079, 268)
        Me.LogoPictureBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(308, 224)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPictureBox.TabIndex = 4
        Me.LogoPictureBox.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.receptionsBtn)
        Me.Panel3.Controls.Add(Me.Promotions_btn)
        Me.Panel3.Controls.Add(Me.Accueil_Produit_btn)
        Me.Panel3.Controls.Add(Me.Accueil_vente_btn)
        Me.Panel3.Controls.Add(Me.Accueil_reception_btn)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1529, 86)
        Me.Panel3.TabIndex = 5
        '
        'receptionsBtn
        '
        Me.receptionsBtn.AllowFocus = False
        Me.receptionsBtn.Image = CType(resources.GetObject("receptionsBtn.Image"), System.Drawing.Image)
        Me.receptionsBtn.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.receptionsBtn.Location = New System.Drawing.Point(597, 11)
        Me.receptionsBtn.LookAndFeel.SkinMaskColor = System.Drawing.Color.DodgerBlue
        Me.receptionsBtn.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Maroon
        Me.receptionsBtn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.receptionsBtn.Margin = New System.Windows.Forms.Padding(4)
        Me.receptionsBtn.Name = "receptionsBtn"
        Me.receptionsBtn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.receptionsBtn.Size = New System.Drawing.Size(100, 63)
        Me.receptionsBtn.TabIndex = 2
        Me.receptionsBtn.Text = "Réceptions"
        '
        'Promotions_btn
        '
        Me.Promotions_btn.AllowFocus = False
        Me.Promotions_btn.Image = CType(resources.GetObject("Promotions_btn.Image"), System.Drawing.Image)
        Me.Promotions_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Promotions_btn.Location = New System.Drawing.Point(337, 11)
        Me.Promotions_btn.LookAndFeel.SkinMaskColor = System.Drawing.Color.DodgerBlue
        Me.Promotions_btn.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Maroon
        Me.Promotions_btn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Promotions_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.Promotions_btn.Name = "Promotions_btn"
        Me.Promotions_btn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.Promotions_btn.Size = New System.Drawing.Size(100, 63)
        Me.Promotions_btn.TabIndex = 1
        Me.Promotions_btn.Text = "Promotions"
        Me.Promotions_btn.Visible = False
        '
        'Accueil_Produit_btn
        '
        Me.Accueil_Produit_btn.AllowFocus = False
        Me.Accueil_Produit_btn.Image = CType(resources.GetObject("Accueil_Produit_btn.Image"), System.Drawing.Image)
        Me.Accueil_Produit_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Accueil_Produit_btn.Location = New System.Drawing.Point(229, 11)
        Me.Accueil_Produit_btn.LookAndFeel.SkinMaskColor = System.Drawing.Color.DodgerBlue
        Me.Accueil_Produit_btn.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Maroon
        Me.Accueil_Produit_btn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Accueil_Produit_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.Accueil_Produit_btn.Name = "Accueil_Produit_btn"
        Me.Accueil_Produit_btn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.Accueil_Produit_btn.Size = New System.Drawing.Size(100, 63)
        Me.Accueil_Produit_btn.TabIndex = 0
        Me.Accueil_Produit_btn.Text = "Produits"
        '
        'Accueil_vente_btn
        '
        Me.Accueil_vente_btn.AllowFocus = False
        Me.Accueil_vente_btn.Image = CType(resources.GetObject("Accueil_vente_btn.Image"), System.Drawing.Image)
        Me.Accueil_vente_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Accueil_vente_btn.Location = New System.Drawing.Point(125, 11)
        Me.Accueil_vente_btn.LookAndFeel.SkinMaskColor = System.Drawing.Color.DodgerBlue
        Me.Accueil_vente_btn.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Maroon
        Me.Accueil_vente_btn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Accueil_vente_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.Accueil_vente_btn.Name = "Accueil_vente_btn"
        Me.Accueil_vente_btn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.Accueil_vente_btn.Size = New System.Drawing.Size(100, 63)
        Me.Accueil_vente_btn.TabIndex = 0
        Me.Accueil_vente_btn.Text = "Vente"
        '
        'Accueil_reception_btn
        '
        Me.Accueil_reception_btn.AllowFocus = False
        Me.Accueil_reception_btn.Image = CType(resources.GetObject("Accueil_reception_btn.Image"), System.Drawing.Image)
        Me.Accueil_reception_btn.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.Accueil_reception_btn.Location = New System.Drawing.Point(21, 11)
        Me.Accueil_reception_btn.LookAndFeel.SkinMaskColor = System.Drawing.Color.DodgerBlue
        Me.Accueil_reception_btn.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Maroon
        Me.Accueil_reception_btn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Accueil_reception_btn.Margin = New System.Windows.Forms.Padding(4)
        Me.Accueil_reception_btn.Name = "Accueil_reception_btn"
        Me.Accueil_reception_btn.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.Accueil_reception_btn.Size = New System.Drawing.Size(100, 63)
        Me.Accueil_reception_btn.TabIndex = 0
        Me.Accueil_reception_btn.Text = "Achats"
        '
        'Accueil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1529, 796)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Accueil"
        Me.Text = "Accueil"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RuptureStock_lbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ProchePeremption_lbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Premption_lbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StockMin_lbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProduitBloque_lbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SoldeFournisseur_lbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SoldeClient_lbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Actualiser_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Accueil_Produit_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Accueil_vente_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Accueil_reception_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Promotions_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents receptionsBtn As DevExpress.XtraEditors.SimpleButton
End Class
