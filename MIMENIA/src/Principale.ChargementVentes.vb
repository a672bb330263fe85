' Main MDI window: the load handler sets the title and the white MDI background, then checks
' activation, resets two saved list-open flags, shows the login dialog and hides menu entries the
' logged-in user lacks rights for. Afterwards each menu item and its matching toolbar button share
' one Click handler. That handler checks the privilege again through Test_Previlege before opening
' a list or document form. HideMenus must run after LoginForm closes, because it and every handler
' read the user name from My.Settings.UserName.
Imports System.Windows.Forms
Partial Public Class Principale
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Closes the shared connection Con as the main window closes; nothing in this class reopens
    ''' it.
    ''' </summary>
    Private Sub Principale_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Con.Close()
    End Sub
    ''' <summary>
    ''' Each privilege key sets a menu item and its toolbar button to the same state, so both routes
    ''' to a form appear or disappear together. An empty name skips everything, and controls not
    ''' named here keep their designer visibility.
    ''' </summary>
    Private Sub HideMenus(ByVal UserName As String)
        If UserName <> "" Then
            Dim dt As DataTable = UserClass.GetList(UserName)
            ' GetList matches names containing UserName ("Admin" also finds "Admin2"), so only
            ' the row with exactly this name counts. With none, every item keeps its visibility.
            If dt.Select("Nom = '" & UserName.Replace("'", "''") & "'").Length = 1 Then
                ' Hiding is only cosmetic for the current session; every Click handler below tests
                ' the same key again before opening anything.
                If Test_Previlege(UserName, "PEntreprise") = True Then
                    InformationDeLentrepriseToolStripMenuItem.Visible = True
                    EtablissementBar_btn.Visible = True
                Else
                    InformationDeLentrepriseToolStripMenuItem.Visible = False
                    EtablissementBar_btn.Visible = False
                End If
                If Test_Previlege(UserName, "PNumerotation") = True Then
                    ParametresToolStripMenuItem.Visible = True
                    Parametres_Bar_btn.Visible = True
                Else
                    ParametresToolStripMenuItem.Visible = False
                    Parametres_Bar_btn.Visible = False
                End If
                If Test_Previlege(UserName, "PUsersListe") = True Then
                    UtilisateursBar_btn.Visible = True
                    UtilisateursToolStripMenuItem.Visible = True
                Else
                    UtilisateursBar_btn.Visible = False
                    UtilisateursToolStripMenuItem.Visible = False
                End If

                ' One key governs the product list, the product families entries and the product
                ' button on the Accueil home form; the families handler tests this same key.
                If Test_Previlege(UserName, "PArticlesListe") = True Then
                    ListeDesProduitsToolStripMenuItem.Visible = True
                    ArticlesBar_btn.Visible = True
                    Accueil.Accueil_Produit_btn.Visible = True
                    FamillesDesProduitsToolStripMenuItem.Visible = True
                    FamillesBar_btn.Visible = True
                Else
                    ListeDesProduitsToolStripMenuItem.Visible = False
                    ArticlesBar_btn.Visible = False
                    Accueil.Accueil_Produit_btn.Visible = False
                    FamillesDesProduitsToolStripMenuItem.Visible = False
                    FamillesBar_btn.Visible = False
                End If
                ' Creation is checked separately from listing, so a user may see the product list
                ' without the create button.
                If Test_Previlege(UserName, "PArticlesCreate") = True Then
                    ArticleBar_btn.Visible = True
                Else
                    ArticleBar_btn.Visible = False
                End If


                If Test_Previlege(UserName, "PFournisseursListe") = True Then
                    FournisseursBar_btn.Visible = True
                    ListeDesFournisseursToolStripMenuItem.Visible = True
                Else
                    FournisseursBar_btn.Visible = False
                    ListeDesFournisseursToolStripMenuItem.Visible = False
                End If

                If Test_Previlege(UserName, "PFournisseursCreate") = True Then
                    AddFournisseur_Toolbar.Visible = True
                Else
                    AddFournisseur_Toolbar.Visible = False
                End If

                ' Only the menu entry for unpaid suppliers depends on this key; it has no toolbar
                ' counterpart.
                If Test_Previlege(UserName, "PFournisseursEtat") = True Then
                    ListeDesFournisseursNonRéglésToolStripMenuItem.Visible = True
                Else
                    ListeDesFournisseursNonRéglésToolStripMenuItem.Visible = False
                End If

                If Test_Previlege(UserName, "PClientsListe") = True Then
                    ClientsBar_btn.Visible = True
                    ListeDesClientsToolStripMenuItem.Visible = True
                Else
                    ClientsBar_btn.Visible = False
                    ListeDesClientsToolStripMenuItem.Visible = False
                End If

                If Test_Previlege(UserName, "PClientsCreate") = True Then
                    AddClient_ToolBar.Visible = True
                Else
                    AddClient_ToolBar.Visible = False
                End If

                If Test_Previlege(UserName, "PClientsEtat") = True Then
                    ListeDesClientsNonRéglésToolStripMenuItem.Visible = True
                Else
                    ListeDesClientsNonRéglésToolStripMenuItem.Visible = False
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Startup order: set up the window, check activation, reset settings, then log in, apply
    ''' privileges and show the home form.
    ''' </summary>
    Private Sub Principale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            My.Application.Log.WriteEntry("exemple")
            Me.Text = "DRADETO Gestion " & My.Application.Info.Version.ToString

            ' The MDI area is a child MdiClient control of the form; colouring it changes the
            ' background behind child windows, and the loop stops at the first one found.
            Dim dd As Control
            For Each dd In Me.Controls
                If TypeOf (dd) Is MdiClient Then
                    dd.BackColor = Color.White
                    Exit For
                End If
            Next
            rc2.btnApplicationStatus()
            ' When not fully activated, the menu and toolbar are disabled and ActivationForm runs
            ' modally. The flag is tested again afterwards, so the bars come back only if it
            ' became True while the dialog was open.
            If mblnFullVersion = False Then
                ToolStrip1.Enabled = False
                MenuStrip1.Enabled = False
                Dim ActivationForm As ActivationForm = New ActivationForm
                ActivationForm.Owner = Me
                ActivationForm.ShowDialog()

            End If
            If mblnFullVersion = True Then
                ToolStrip1.Enabled = True
                MenuStrip1.Enabled = True
            End If

            ' Both open-list flags are forced to False and saved on every start, so a value left
            ' from an earlier session never carries over; Reload then rereads the stored values.
            My.Settings.ListeClientsOuverte = False
            My.Settings.ListeFournisseursOuverte = False
            My.Settings.Save()
            My.Settings.Reload()
        Catch ex As Exception
            ' Any startup exception shows its message and End terminates the whole application at
            ' once, so the login dialog is never reached.
            MsgBox(ex.Message)
            End
        End Try
        ' The login is modal; menus are filtered only after it closes, using whatever UserName
        ' holds at that moment.
        LoginForm.ShowDialog()
        HideMenus(My.Settings.UserName)
        ' The Accueil default instance becomes a maximized MDI child and serves as the home page.
        Accueil.MdiParent = Me
        Accueil.WindowState = FormWindowState.Maximized
        Accueil.Show()

    End Sub

    Private Sub InformationDeLentrepriseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InformationDeLentrepriseToolStripMenuItem.Click, EtablissementBar_btn.Click
        If Test_Previlege(My.Settings.UserName, "PEntreprise") = True Then
            ' The new form is passed to LoadForm together with the result of Entreprise.GetTop_1,
            ' then shown modally.
            Dim frm As nis_2_txt = New nis_2_txt
            LoadForm(frm, Entreprise.GetTop_1())
            frm.ShowDialog()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    Private Sub NumérotationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ParametresToolStripMenuItem.Click, Parametres_Bar_btn.Click
        If Test_Previlege(My.Settings.UserName, "PNumerotation") = True Then
            Dim frm As ParametresForm = New ParametresForm
            frm.ShowDialog()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub


    ''' <summary>
    ''' The ListeClients default instance is reused, so repeated clicks bring back the same window;
    ''' TYPEEFFET "CLIENT" selects what it lists.
    ''' </summary>
    Private Sub ListeDesClientsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListeDesClientsToolStripMenuItem.Click, ClientsBar_btn.Click
        If Test_Previlege(My.Settings.UserName, "PClientsListe") = True Then
            ListeClients.MdiParent = Me
            ListeClients.TYPEEFFET = "CLIENT"
            ListeClients.Text = "Liste des clients"
            ListeClients.Show()
            ListeClients.Focus()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    ''' <summary>
    ''' Units reuse the ListeClients form with TYPEEFFET "UNITE". The Name "ListeUnites" marks that
    ''' instance so a second click focuses it instead of opening another.
    ''' </summary>
    Private Sub ListeDesUnitésToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListeDesUnitésToolStripMenuItem.Click, ListeUnite_Toolbar.Click

        If Test_Previlege(My.Settings.UserName, "PUnitesListe") = True Then

            For Each frm As ListeClients In Application.OpenForms.OfType(Of ListeClients)()
                If frm.Name = "ListeUnites" Then frm.Focus() : Exit Sub
            Next
            Dim frmListeUnites As ListeClients = New ListeClients
            frmListeUnites.MdiParent = Me
            frmListeUnites.TYPEEFFET = "UNITE"
            frmListeUnites.Name = "ListeUnites"
            frmListeUnites.Text = "Liste des unités"
            frmListeUnites.WindowState = FormWindowState.Maximized
            frmListeUnites.Show()
            frmListeUnites.Focus()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If

    End Sub

    Private Sub ListeDesFournisseursToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListeDesFournisseursToolStripMenuItem.Click, FournisseursBar_btn.Click
        If Test_Previlege(My.Settings.UserName, "PFournisseursListe") = True Then
            ' A new instance on every click, with no duplicate check, so several supplier lists
            ' can be open at once.
            Dim FrmListeFourniisseur As ListeClients = New ListeClients
            FrmListeFourniisseur.MdiParent = Me
            FrmListeFourniisseur.TYPEEFFET = "FOURNISSEUR"
            FrmListeFourniisseur.Text = "Liste des fournisseurs"
            FrmListeFourniisseur.Show()
            FrmListeFourniisseur.Focus()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    Private Sub ListeDesProduitsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListeDesProduitsToolStripMenuItem.Click, ArticlesBar_btn.Click
        If Test_Previlege(My.Settings.UserName, "PArticlesListe") = True Then
            ' ex.ToString shows the full exception with its stack trace, not just the message.
            Try
                ListeProduits.MdiParent = Me
                ListeProduits.WindowState = FormWindowState.Maximized
                ListeProduits.Show()
                ListeProduits.Focus()
            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    Private Sub FamillesDesProduitsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FamillesDesProduitsToolStripMenuItem.Click, FamillesBar_btn.Click
        ' Product families are gated by the product-list privilege, matching how HideMenus groups
        ' them.
        If Test_Previlege(My.Settings.UserName, "PArticlesListe") = False Then
            MsgBox(My.Settings.NonAutorise)
            Exit Sub
        Else
            Dim FrmFamille As ListeFamille = New ListeFamille()
            FrmFamille.ShowDialog()
        End If
    End Sub

    Private Sub NouveauBonDeLivraisonToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NouveauBonDeLivraisonToolStripMenuItem.Click, LivraisonVenteBar_btn.Click
        If Not Test_Previlege(My.Settings.UserName, "PBonLivraisonAdd") Then
            MsgBox(My.Settings.NonAutorise)
        Else

            ' Each click opens a separate document form. The kind of sales document is chosen by
            ' the label text together with TYPEEFFET "VENTE".
            Dim FormeEffet As New FormEffet()
            FormeEffet.MdiParent = Me
            FormeEffet.WindowState = FormWindowState.Maximized
            FormeEffet.TYPEEFFET = "VENTE"
            FormeEffet.Type_effetLabel1.Text = "Bon de livraison"
            FormeEffet.Show()
        End If
    End Sub

    Private Sub JournalDesBonsDeVenteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JournalDesBonsDeVenteToolStripMenuItem.Click, VentesBar_btn.Click
        ' The sales journal is a single window: an open ListeAchats named "ListeVentes" is focused
        ' instead of reopened.
        If Not Test_Previlege(My.Settings.UserName, "PVentesListe") Then
            MsgBox(My.Settings.NonAutorise)
        Else

            For Each frm As ListeAchats In Application.OpenForms.OfType(Of ListeAchats)()
                If frm.Name = "ListeVentes" Then
                    frm.Focus()
                    Exit Sub
                End If
            Next
            Dim ListeVente As New ListeAchats
            ListeVente.MdiParent = Me
            ListeVente.Name = "ListeVentes"
            ListeVente.TYPEEFFET = "VENTE"
            ListeVente.WindowState = FormWindowState.Maximized

            ListeVente.Show()
            ListeVente.Focus()

            Dim Table As DataTable = Effet_Type.Get_By_Type("vente")
            ' The kind box lists only document kinds whose list privilege the user holds. For
            ' example, a user with just PProformaListe and PSortieListe gets "Proforma de vente"
            ' and "Bon de sortie", and index 0 selects the proforma.
            ListeVente.TypeEffet_box.Items.Clear()
            With ListeVente.TypeEffet_box.Items

                If Test_Previlege(My.Settings.UserName, "PBonLivraisonListe") Then
                    .Add("Bon de livraison")
                    .Add("Bon de retour client")
                    .Add("Comptoir")
                End If
                If Test_Previlege(My.Settings.UserName, "PCessionVenteListe") Then
                    .Add("Cession fournie")
                End If
                If Test_Previlege(My.Settings.UserName, "PBonCommandeListe") Then
                    .Add("Commande client")
                End If
                If Test_Previlege(My.Settings.UserName, "PProformaListe") Then
                    .Add("Proforma de vente")
                End If
                If Test_Previlege(My.Settings.UserName, "PFactureVenteListe") Then
                    .Add("Facture de vente")
                    .Add("Avoir sur vente")
                End If
                If Test_Previlege(My.Settings.UserName, "PSortieListe") Then
                    .Add("Bon de sortie")
                End If

            End With
            ListeVente.Text = "Liste des ventes"
            ' With no permitted kind, a message is shown but the already displayed window stays
            ' open with an empty box.
            If ListeVente.TypeEffet_box.Items.Count = 0 Then
                MsgBox("vous ne pouvez pas acceder à cette liste ", MsgBoxStyle.Critical)
            Else
                ListeVente.TypeEffet_box.SelectedIndex = 0
            End If

        End If

    End Sub

    Private Sub NouveauBonDeRetourClientToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NouveauBonDeRetourClientToolStripMenuItem.Click, RetourClientBar_btn.Click
        ' Return notes are gated by the same add privilege as delivery notes.
        If Not Test_Previlege(My.Settings.UserName, "PBonLivraisonAdd") Then
            MsgBox(My.Settings.NonAutorise)
        Else
            Dim FormeEffet = New FormEffet
            FormeEffet.MdiParent = Me
            FormeEffet.WindowState = FormWindowState.Maximized
            FormeEffet.TYPEEFFET = "VENTE"

            FormeEffet.Type_effetLabel1.Text = "Bon de retour client"
            FormeEffet.Show()
        End If
    End Sub

    Private Sub NouvelleFactureDeVenteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NouvelleFactureDeVenteToolStripMenuItem.Click, FatureVenteBar_btn.Click
        If Not Test_Previlege(My.Settings.UserName, "PFactureVenteAdd") = True Then
            MsgBox(My.Settings.NonAutorise)
        Else
            Dim FormeEffet = New FormEffet
            FormeEffet.MdiParent = Me
            FormeEffet.WindowState = FormWindowState.Maximized
            FormeEffet.TYPEEFFET = "VENTE"

            FormeEffet.Type_effetLabel1.Text = "Facture de vente"
            FormeEffet.Show()

        End If
    End Sub
    Private Sub NouvelAvoirToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles NouvelAvoirToolStripMenuItem1.Click, AvoirVenteBar_btn.Click
        ' Sales credit notes share the invoice-creation privilege.
        If Not Test_Previlege(My.Settings.UserName, "PFactureVenteAdd") = True Then
            MsgBox(My.Settings.NonAutorise)
        Else
            Dim FormeEffet = New FormEffet
            FormeEffet.MdiParent = Me
            FormeEffet.WindowState = FormWindowState.Maximized
            FormeEffet.TYPEEFFET = "VENTE"
            FormeEffet.Type_effetLabel1.Text = "Avoir sur vente"
            FormeEffet.Show()

        End If
    End Sub
    Private Sub JournalDesBonsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JournalDesBonsToolStripMenuItem.Click, AchatsBar_btn.Click
        If Test_Previlege(My.Settings.UserName, "PAchatsListe") Then
            ' My.Settings.formeReception chooses which purchase list opens. Any value other than
            ' the three tested opens nothing and shows no message.
            If My.Settings.formeReception = "forme01" Or My.Settings.formeReception = "formereceptionGS1" Then


                ' The purchase window is identified by the name "ListeAchats", distinct from
                ' "ListeVentes", so the two lists can be open together.
                For Each frm As ListeAchats In Application.OpenForms.OfType(Of ListeAchats)()
                    If frm.Name = "ListeAchats" Then
                        frm.Focus()
                        Exit Sub
                    End If
                Next
                ListeAchats.MdiParent = Me
                ListeAchats.TYPEEFFET = "ACHAT"
                ' An empty first entry precedes six purchase document kinds; unlike sales, these
                ' entries are not filtered by per-kind privileges.
                With ListeAchats.TypeEffet_box.Items
                    .Add("")
                    .Add("Bon de reception")
                    .Add("Bon de retour fournisseur")
                    .Add("Commande fournisseur")
                    .Add("Cession recue")
                    .Add("Facture achat")
                    .Add("Avoir sur achat")
                End With
                ListeAchats.Text = "Liste des achats"
                ListeAchats.Show()
                ListeAchats.Focus()
            ElseIf My.Settings.formeReception = "formereceptionCarcasse" Then
                Liste_Reception.TYPEEFFET = "ACHAT"
                With Liste_Reception.TypeEffet_box.Items
                    ' The Contains check keeps the single entry from being added twice when the
                    ' Liste_Reception default instance is reused, and index 0 then selects it.
                    If Not .Contains("Bon de reception") Then .Add("Bon de reception")
                End With
                Liste_Reception.TypeEffet_box.SelectedIndex = 0
                Liste_Reception.MdiParent = Me
                Liste_Reception.Show()
            End If


        Else
            ' The purchases list has one privilege for both reception layouts.
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    End Class
