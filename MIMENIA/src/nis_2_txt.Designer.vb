<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class nis_2_txt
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
        Me.id_txt = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Nom_txt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.adresse_txt = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RC_txt = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.IF_txt = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.AI_txt = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NIS_txt = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CB_txt = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.capital_txt = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.activite_txt = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.rib_txt = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.email_txt = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.siteweb_txt = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tel_txt = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.fax_txt = New System.Windows.Forms.TextBox()
        Me.logo_pic = New System.Windows.Forms.PictureBox()
        Me.logo_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.raison_2_txt = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.adresse_2_txt = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.RC_2_txt = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.IF_2_txt = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.AI_2_txt = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.NIS2_txt = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CB_2_txt = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.capital_2_txt = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.activite_2_txt = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.rib_2_txt = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.email_2_txt = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.siteweb_2_txt = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.tel_2_txt = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.fax_2_txt = New System.Windows.Forms.TextBox()
        Me.logo_2_pic = New System.Windows.Forms.PictureBox()
        Me.logo_2_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Enregistrer_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.Sortir_btn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Raison sociale"
        '
        'Nom_txt
        '
        Me.Nom_txt.Location = New System.Drawing.Point(110, 22)
        Me.Nom_txt.Name = "Nom_txt"
        Me.Nom_txt.Size = New System.Drawing.Size(260, 20)
        Me.Nom_txt.TabIndex = 0
        Me.Nom_txt.Tag = "Nom"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Adresse"
        '
        'adresse_txt
        '
        Me.adresse_txt.Location = New System.Drawing.Point(110, 48)
        Me.adresse_txt.Name = "adresse_txt"
        Me.adresse_txt.Size = New System.Drawing.Size(260, 20)
        Me.adresse_txt.TabIndex = 1
        Me.adresse_txt.Tag = "adresse"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "RC"
        '
        'RC_txt
        '
        Me.RC_txt.Location = New System.Drawing.Point(110, 74)
        Me.RC_txt.Name = "RC_txt"
        Me.RC_txt.Size = New System.Drawing.Size(260, 20)
        Me.RC_txt.TabIndex = 2
        Me.RC_txt.Tag = "RC"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "NIF"
        '
        'IF_txt
        '
        Me.IF_txt.Location = New System.Drawing.Point(110, 100)
        Me.IF_txt.Name = "IF_txt"
        Me.IF_txt.Size = New System.Drawing.Size(260, 20)
        Me.IF_txt.TabIndex = 3
        Me.IF_txt.Tag = "IF"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 129)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "AI"
        '
        'AI_txt
        '
        Me.AI_txt.Location = New System.Drawing.Point(110, 126)
        Me.AI_txt.Name = "AI_txt"
        Me.AI_txt.Size = New System.Drawing.Size(260, 20)
        Me.AI_txt.TabIndex = 4
        Me.AI_txt.Tag = "AI"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 155)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "NIS"
        '
        'NIS_txt
        '
        Me.NIS_txt.Location = New System.Drawing.Point(110, 152)
        Me.NIS_txt.Name = "NIS_txt"
        Me.NIS_txt.Size = New System.Drawing.Size(260, 20)
        Me.NIS_txt.TabIndex = 5
        Me.NIS_txt.Tag = "NIS"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 181)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Compte bancaire"
        '
        'CB_txt
        '
        Me.CB_txt.Location = New System.Drawing.Point(110, 178)
        Me.CB_txt.Name = "CB_txt"
        Me.CB_txt.Size = New System.Drawing.Size(260, 20)
        Me.CB_txt.TabIndex = 6
        Me.CB_txt.Tag = "CB"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 207)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Capital"
        '
        'capital_txt
        '
        Me.capital_txt.Location = New System.Drawing.Point(110, 204)
        Me.capital_txt.Name = "capital_txt"
        Me.capital_txt.Size = New System.Drawing.Size(260, 20)
        Me.capital_txt.TabIndex = 7
        Me.capital_txt.Tag = "capital"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 233)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Activité"
        '
        'activite_txt
        '
        Me.activite_txt.Location = New System.Drawing.Point(110, 230)
        Me.activite_txt.Name = "activite_txt"
        Me.activite_txt.Size = New System.Drawing.Size(260, 20)
        Me.activite_txt.TabIndex = 8
        Me.activite_txt.Tag = "activite"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 259)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "RIB"
        '
        'rib_txt
        '
        Me.rib_txt.Location = New System.Drawing.Point(110, 256)
        Me.rib_txt.Name = "rib_txt"
        Me.rib_txt.Size = New System.Drawing.Size(260, 20)
        Me.rib_txt.TabIndex = 9
        Me.rib_txt.Tag = "rib"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 285)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "E-mail"
        '
        'email_txt
        '
        Me.email_txt.Location = New System.Drawing.Point(110, 282)
        Me.email_txt.Name = "email_txt"
        Me.email_txt.Size = New System.Drawing.Size(260, 20)
        Me.email_txt.TabIndex = 10
        Me.email_txt.Tag = "email"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 311)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Site web"
        '
        'siteweb_txt
        '
        Me.siteweb_txt.Location = New System.Drawing.Point(110, 308)
        Me.siteweb_txt.Name = "siteweb_txt"
        Me.siteweb_txt.Size = New System.Drawing.Size(260, 20)
        Me.siteweb_txt.TabIndex = 11
        Me.siteweb_txt.Tag = "siteweb"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(10, 337)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Téléphone"
        '
        'tel_txt
        '
        Me.tel_txt.Location = New System.Drawing.Point(110, 334)
        Me.tel_txt.Name = "tel_txt"
        Me.tel_txt.Size = New System.Drawing.Size(260, 20)
        Me.tel_txt.TabIndex = 12
        Me.tel_txt.Tag = "tel"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 363)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Fax"
        '
        'fax_txt
        '
        Me.fax_txt.Location = New System.Drawing.Point(110, 360)
        Me.fax_txt.Name = "fax_txt"
        Me.fax_txt.Size = New System.Drawing.Size(260, 20)
        Me.fax_txt.TabIndex = 13
        Me.fax_txt.Tag = "fax"
        '
        'logo_pic
        '
        Me.logo_pic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.logo_pic.Location = New System.Drawing.Point(110, 386)
        Me.logo_pic.Name = "logo_pic"
        Me.logo_pic.Size = New System.Drawing.Size(120, 80)
        Me.logo_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.logo_pic.TabStop = False
        Me.logo_pic.Tag = "logo"
        '
        'logo_btn
        '
        Me.logo_btn.Location = New System.Drawing.Point(240, 386)
        Me.logo_btn.Name = "logo_btn"
        Me.logo_btn.Size = New System.Drawing.Size(130, 25)
        Me.logo_btn.TabIndex = 14
        Me.logo_btn.Text = "Charger le logo"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Nom_txt)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.adresse_txt)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.RC_txt)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.IF_txt)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.AI_txt)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.NIS_txt)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.CB_txt)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.capital_txt)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.activite_txt)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.rib_txt)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.email_txt)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.siteweb_txt)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.tel_txt)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.fax_txt)
        Me.GroupBox1.Controls.Add(Me.logo_pic)
        Me.GroupBox1.Controls.Add(Me.logo_btn)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(385, 481)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Raison sociale 1"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(10, 25)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Raison sociale"
        '
        'raison_2_txt
        '
        Me.raison_2_txt.Location = New System.Drawing.Point(110, 22)
        Me.raison_2_txt.Name = "raison_2_txt"
        Me.raison_2_txt.Size = New System.Drawing.Size(260, 20)
        Me.raison_2_txt.TabIndex = 15
        Me.raison_2_txt.Tag = "raison_2"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(10, 51)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Adresse"
        '
        'adresse_2_txt
        '
        Me.adresse_2_txt.Location = New System.Drawing.Point(110, 48)
        Me.adresse_2_txt.Name = "adresse_2_txt"
        Me.adresse_2_txt.Size = New System.Drawing.Size(260, 20)
        Me.adresse_2_txt.TabIndex = 16
        Me.adresse_2_txt.Tag = "adresse_2"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(10, 77)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "RC"
        '
        'RC_2_txt
        '
        Me.RC_2_txt.Location = New System.Drawing.Point(110, 74)
        Me.RC_2_txt.Name = "RC_2_txt"
        Me.RC_2_txt.Size = New System.Drawing.Size(260, 20)
        Me.RC_2_txt.TabIndex = 17
        Me.RC_2_txt.Tag = "RC_2"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(10, 103)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "NIF"
        '
        'IF_2_txt
        '
        Me.IF_2_txt.Location = New System.Drawing.Point(110, 100)
        Me.IF_2_txt.Name = "IF_2_txt"
        Me.IF_2_txt.Size = New System.Drawing.Size(260, 20)
        Me.IF_2_txt.TabIndex = 18
        Me.IF_2_txt.Tag = "IF_2"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(10, 129)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "AI"
        '
        'AI_2_txt
        '
        Me.AI_2_txt.Location = New System.Drawing.Point(110, 126)
        Me.AI_2_txt.Name = "AI_2_txt"
        Me.AI_2_txt.Size = New System.Drawing.Size(260, 20)
        Me.AI_2_txt.TabIndex = 19
        Me.AI_2_txt.Tag = "AI_2"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(10, 155)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "NIS"
        '
        'NIS2_txt
        '
        Me.NIS2_txt.Location = New System.Drawing.Point(110, 152)
        Me.NIS2_txt.Name = "NIS2_txt"
        Me.NIS2_txt.Size = New System.Drawing.Size(260, 20)
        Me.NIS2_txt.TabIndex = 20
        Me.NIS2_txt.Tag = "NIS_2"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(10, 181)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Compte bancaire"
        '
        'CB_2_txt
        '
        Me.CB_2_txt.Location = New System.Drawing.Point(110, 178)
        Me.CB_2_txt.Name = "CB_2_txt"
        Me.CB_2_txt.Size = New System.Drawing.Size(260, 20)
        Me.CB_2_txt.TabIndex = 21
        Me.CB_2_txt.Tag = "CB_2"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 207)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Capital"
        '
        'capital_2_txt
        '
        Me.capital_2_txt.Location = New System.Drawing.Point(110, 204)
        Me.capital_2_txt.Name = "capital_2_txt"
        Me.capital_2_txt.Size = New System.Drawing.Size(260, 20)
        Me.capital_2_txt.TabIndex = 22
        Me.capital_2_txt.Tag = "capital_2"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(10, 233)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "Activité"
        '
        'activite_2_txt
        '
        Me.activite_2_txt.Location = New System.Drawing.Point(110, 230)
        Me.activite_2_txt.Name = "activite_2_txt"
        Me.activite_2_txt.Size = New System.Drawing.Size(260, 20)
        Me.activite_2_txt.TabIndex = 23
        Me.activite_2_txt.Tag = "activite_2"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(10, 259)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "RIB"
        '
        'rib_2_txt
        '
        Me.rib_2_txt.Location = New System.Drawing.Point(110, 256)
        Me.rib_2_txt.Name = "rib_2_txt"
        Me.rib_2_txt.Size = New System.Drawing.Size(260, 20)
        Me.rib_2_txt.TabIndex = 24
        Me.rib_2_txt.Tag = "rib_2"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(10, 285)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "E-mail"
        '
        'email_2_txt
        '
        Me.email_2_txt.Location = New System.Drawing.Point(110, 282)
        Me.email_2_txt.Name = "email_2_txt"
        Me.email_2_txt.Size = New System.Drawing.Size(260, 20)
        Me.email_2_txt.TabIndex = 25
        Me.email_2_txt.Tag = "email_2"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(10, 311)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "Site web"
        '
        'siteweb_2_txt
        '
        Me.siteweb_2_txt.Location = New System.Drawing.Point(110, 308)
        Me.siteweb_2_txt.Name = "siteweb_2_txt"
        Me.siteweb_2_txt.Size = New System.Drawing.Size(260, 20)
        Me.siteweb_2_txt.TabIndex = 26
        Me.siteweb_2_txt.Tag = "siteweb_2"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(10, 337)
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "Téléphone"
        '
        'tel_2_txt
        '
        Me.tel_2_txt.Location = New System.Drawing.Point(110, 334)
        Me.tel_2_txt.Name = "tel_2_txt"
        Me.tel_2_txt.Size = New System.Drawing.Size(260, 20)
        Me.tel_2_txt.TabIndex = 27
        Me.tel_2_txt.Tag = "tel_2"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(10, 363)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "Fax"
        '
        'fax_2_txt
        '
        Me.fax_2_txt.Location = New System.Drawing.Point(110, 360)
        Me.fax_2_txt.Name = "fax_2_txt"
        Me.fax_2_txt.Size = New System.Drawing.Size(260, 20)
        Me.fax_2_txt.TabIndex = 28
        Me.fax_2_txt.Tag = "fax_2"
        '
        'logo_2_pic
        '
        Me.logo_2_pic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.logo_2_pic.Location = New System.Drawing.Point(110, 386)
        Me.logo_2_pic.Name = "logo_2_pic"
        Me.logo_2_pic.Size = New System.Drawing.Size(120, 80)
        Me.logo_2_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.logo_2_pic.TabStop = False
        Me.logo_2_pic.Tag = "logo_2"
        '
        'logo_2_btn
        '
        Me.logo_2_btn.Location = New System.Drawing.Point(240, 386)
        Me.logo_2_btn.Name = "logo_2_btn"
        Me.logo_2_btn.Size = New System.Drawing.Size(130, 25)
        Me.logo_2_btn.TabIndex = 29
        Me.logo_2_btn.Text = "Charger le logo"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.raison_2_txt)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.adresse_2_txt)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.RC_2_txt)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.IF_2_txt)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.AI_2_txt)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.NIS2_txt)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.CB_2_txt)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.capital_2_txt)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.activite_2_txt)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.rib_2_txt)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.email_2_txt)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.siteweb_2_txt)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.tel_2_txt)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.fax_2_txt)
        Me.GroupBox2.Controls.Add(Me.logo_2_pic)
        Me.GroupBox2.Controls.Add(Me.logo_2_btn)
        Me.GroupBox2.Location = New System.Drawing.Point(407, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(385, 481)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Raison sociale 2"
        '
        'id_txt
        '
        Me.id_txt.Location = New System.Drawing.Point(12, 503)
        Me.id_txt.Name = "id_txt"
        Me.id_txt.Size = New System.Drawing.Size(50, 20)
        Me.id_txt.Tag = "id"
        Me.id_txt.Visible = False
        '
        'Enregistrer_btn
        '
        Me.Enregistrer_btn.Location = New System.Drawing.Point(560, 503)
        Me.Enregistrer_btn.Name = "Enregistrer_btn"
        Me.Enregistrer_btn.Size = New System.Drawing.Size(110, 30)
        Me.Enregistrer_btn.TabIndex = 30
        Me.Enregistrer_btn.Text = "Enregistrer"
        '
        'Sortir_btn
        '
        Me.Sortir_btn.Location = New System.Drawing.Point(680, 503)
        Me.Sortir_btn.Name = "Sortir_btn"
        Me.Sortir_btn.Size = New System.Drawing.Size(110, 30)
        Me.Sortir_btn.TabIndex = 31
        Me.Sortir_btn.Text = "Sortir"
        '
        'nis_2_txt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(805, 548)
        Me.Controls.Add(Me.id_txt)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Enregistrer_btn)
        Me.Controls.Add(Me.Sortir_btn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "nis_2_txt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Information de l'entreprise"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents id_txt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Nom_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents adresse_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RC_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents IF_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents AI_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NIS_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CB_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents capital_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents activite_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents rib_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents email_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents siteweb_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents tel_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents fax_txt As System.Windows.Forms.TextBox
    Friend WithEvents logo_pic As System.Windows.Forms.PictureBox
    Friend WithEvents logo_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents raison_2_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents adresse_2_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents RC_2_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents IF_2_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents AI_2_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents NIS2_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CB_2_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents capital_2_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents activite_2_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents rib_2_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents email_2_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents siteweb_2_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents tel_2_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents fax_2_txt As System.Windows.Forms.TextBox
    Friend WithEvents logo_2_pic As System.Windows.Forms.PictureBox
    Friend WithEvents logo_2_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Enregistrer_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Sortir_btn As DevExpress.XtraEditors.SimpleButton
End Class
