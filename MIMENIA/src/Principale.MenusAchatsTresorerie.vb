' Menu and toolbar handlers of the main MDI window that open purchase, sales, stock, production,
' settlement, third-party and report forms. Most handlers first call Test_Previlege with the user
' name stored in My.Settings and a privilege key; when it returns False they show
' My.Settings.NonAutorise and open nothing. Document forms are created new on each click as
' FormEffet (or FormEffetProduction), made children of this window, maximized, and given a
' TYPEEFFET string plus a caption on Type_effetLabel1. Several kinds share the same TYPEEFFET, so
' the caption is the only thing set here that tells them apart. List and statistics windows such
' as ListeComptes or TBForm are reached by name without New, so repeated clicks reuse the same
' object rather than stacking copies.
Imports Microsoft.Office.Interop
Imports DevExpress.XtraEditors
Imports Pos_Butt
Imports System.Management
Imports System.Runtime.InteropServices.Marshal
Imports DevComponents.DotNetBar

Partial Public Class Principale
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Opens a blank purchase reception from either the menu item or the bar button. TYPEEFFET is
    ''' the literal "ACHAT" instead of a value from Effet_Type.Get_Type_Operation. The
    ''' supplier-return handler below sets the same "ACHAT", so here only the label text separates a
    ''' reception from a return.
    ''' </summary>
    Private Sub NouveauBonDeReceptionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NouveauBonDeReceptionToolStripMenuItem.Click, ReceptionAchatBat_btn.Click
        ' Every guarded handler follows this check: the key is a fixed privilege name, and a False
        ' result shows the configured refusal text and returns before any form exists.
        If Not Test_Previlege(My.Settings.UserName, "PAchatsCreate") Then
            MsgBox(My.Settings.NonAutorise)
            Return
        End If
        ' A new FormEffet on each click, so several documents of the same kind can be open at once
        ' as separate MDI children.
        Dim Frm_effet As New FormEffet
        ' MdiParent is set before Show so the form opens inside this window rather than as a free
        ' top-level window.
        Frm_effet.MdiParent = Me
        Frm_effet.WindowState = FormWindowState.Maximized
        Frm_effet.TYPEEFFET = "ACHAT"
        Frm_effet.Type_effetLabel1.Text = "Bon de reception"
        Frm_effet.Show()
    End Sub

    ''' <summary>
    ''' Supplier return: same privilege and same TYPEEFFET as the reception above; only the caption
    ''' "Bon de retour fournisseur" differs.
    ''' </summary>
    Private Sub NouveauBonDeRetourFournisseurToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NouveauBonDeRetourFournisseurToolStripMenuItem.Click, RetourAchatBar_btn.Click
        If Not Test_Previlege(My.Settings.UserName, "PAchatsCreate") Then
            MsgBox(My.Settings.NonAutorise)
            Return
        End If
        Dim Frm_effet As New FormEffet
        Frm_effet.MdiParent = Me
        Frm_effet.WindowState = FormWindowState.Maximized
        Frm_effet.TYPEEFFET = "ACHAT"
        Frm_effet.Type_effetLabel1.Text = "Bon de retour fournisseur"
        Frm_effet.Show()

    End Sub

    Private Sub NouveauBonDeCommandeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NouveauBonDeCommandeToolStripMenuItem.Click, CommandeAchatBar_btn.Click
        If Not Test_Previlege(My.Settings.UserName, "PAchatsCreate") Then
            MsgBox(My.Settings.NonAutorise)
            Return
        End If
        Dim Frm_effet As New FormEffet
        Frm_effet.MdiParent = Me
        Frm_effet.WindowState = FormWindowState.Maximized
        ' From here on, several purchase documents take TYPEEFFET from
        ' Effet_Type.Get_Type_Operation, keyed by the same text that is then written to the label,
        ' instead of a hard-coded "ACHAT".
        Frm_effet.TYPEEFFET = Effet_Type.Get_Type_Operation("Commande fournisseur")
        Frm_effet.Type_effetLabel1.Text = "Commande fournisseur"
        Frm_effet.Show()
    End Sub
    ''' <summary>
    ''' Client order, guarded by PBonCommandeAdd rather than the purchase privilege, with TYPEEFFET
    ''' "VENTE".
    ''' </summary>
    Private Sub NouveauBonDeCommandeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NouveauBonDeCommandeToolStripMenuItem1.Click, CommandeVenteBar_btn.Click
        If Not Test_Previlege(My.Settings.UserName, "PBonCommandeAdd") Then
            MsgBox(My.Settings.NonAutorise)
            Return
        End If
        Dim Frm_effet As New FormEffet
        Frm_effet.MdiParent = Me
        Frm_effet.WindowState = FormWindowState.Maximized
        Frm_effet.TYPEEFFET = "VENTE"
        Frm_effet.Type_effetLabel1.Text = "Commande client"
        Frm_effet.Show()
    End Sub

    ''' <summary>
    ''' Purchase invoice; the lookup key and the caption are the same string, "Facture achat".
    ''' </summary>
    Private Sub NouvelleFactureDachatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NouvelleFactureDachatToolStripMenuItem.Click, FactureAchatBar_btn.Click
        If Not Test_Previlege(My.Settings.UserName, "PAchatsCreate") Then
            MsgBox(My.Settings.NonAutorise)
            Return
        End If
        Dim Frm_effet As New FormEffet
        Frm_effet.MdiParent = Me
        Frm_effet.WindowState = FormWindowState.Maximized
        Frm_effet.TYPEEFFET = Effet_Type.Get_Type_Operation("Facture achat")
        Frm_effet.Type_effetLabel1.Text = "Facture achat"
        Frm_effet.Show()
    End Sub

    ''' <summary>
    ''' Purchase credit note; TYPEEFFET comes from the "Avoir sur achat" lookup.
    ''' </summary>
    Private Sub NouvelAvoirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NouvelAvoirToolStripMenuItem.Click, AvoirAchatBar_btn.Click
        If Not Test_Previlege(My.Settings.UserName, "PAchatsCreate") Then
            MsgBox(My.Settings.NonAutorise)
            Return
        End If
        Dim Frm_effet As New FormEffet
        Frm_effet.MdiParent = Me
        Frm_effet.WindowState = FormWindowState.Maximized
        Frm_effet.TYPEEFFET = Effet_Type.Get_Type_Operation("Avoir sur achat")
        Frm_effet.Type_effetLabel1.Text = "Avoir sur achat"
        Frm_effet.Show()
    End Sub

    ''' <summary>
    ''' Sales proforma, guarded by its own PProformaAdd key and typed as a plain "VENTE" like the
    ''' client order.
    ''' </summary>
    Private Sub NouvelleProformaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NouvelleProformaToolStripMenuItem.Click, ProformaVenteBar_btn.Click
        If Not Test_Previlege(My.Settings.UserName, "PProformaAdd") Then
            MsgBox(My.Settings.NonAutorise)
            Return
        End If
        Dim Frm_effet As New FormEffet
        Frm_effet.MdiParent = Me
        Frm_effet.WindowState = FormWindowState.Maximized
        Frm_effet.TYPEEFFET = "VENTE"
        Frm_effet.Type_effetLabel1.Text = "Proforma de vente"
        Frm_effet.Show()
    End Sub

    ''' <summary>
    ''' Outgoing transfer is guarded by the sales privilege PVentesCreate, while the incoming
    ''' transfer below uses the purchase privilege PAchatsCreate.
    ''' </summary>
    Private Sub NouvelleSessionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NouvelleSessionToolStripMenuItem.Click
        If Not Test_Previlege(My.Settings.UserName, "PVentesCreate") Then
            MsgBox(My.Settings.NonAutorise)
            Return
        End If
        Dim Frm_effet As New FormEffet
        Frm_effet.MdiParent = Me
        Frm_effet.WindowState = FormWindowState.Maximized
        Frm_effet.TYPEEFFET = Effet_Type.Get_Type_Operation("Cession fournie")
        Frm_effet.Type_effetLabel1.Text = "Cession fournie"
        Frm_effet.Show()
    End Sub
    Private Sub NouvelleCessionRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NouvelleCessionRToolStripMenuItem.Click
        If Not Test_Previlege(My.Settings.UserName, "PAchatsCreate") Then
            MsgBox(My.Settings.NonAutorise)
            Return
        End If
        Dim FRM_EFFET As New FormEffet
        FRM_EFFET.MdiParent = Me
        FRM_EFFET.WindowState = FormWindowState.Maximized
        FRM_EFFET.TYPEEFFET = Effet_Type.Get_Type_Operation("Cession recue")
        FRM_EFFET.Type_effetLabel1.Text = "Cession recue"
        FRM_EFFET.Show()
    End Sub
    ''' <summary>
    ''' Accounts list: the same ListeComptes object is maximized, shown and focused, so a second
    ''' click brings the existing window forward instead of opening another.
    ''' </summary>
    Private Sub ListeDesComptesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeDesComptesToolStripMenuItem.Click, CompteBar_btn.Click
        If Test_Previlege(My.Settings.UserName, "PComptesListe") Then
            ListeComptes.MdiParent = Me
            ListeComptes.WindowState = FormWindowState.Maximized
            ListeComptes.Show()
            ListeComptes.Focus()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If

    End Sub

    ''' <summary>
    ''' Settlement journal, handled the same way as the accounts list with its own PReglementsListe
    ''' key.
    ''' </summary>
    Private Sub JournalRecettesDépencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JournalRecettesDépencesToolStripMenuItem.Click, RecettesDepencesBar_btn.Click
        If Test_Previlege(My.Settings.UserName, "PReglementsListe") Then
            ListeReglements.MdiParent = Me
            ListeReglements.WindowState = FormWindowState.Maximized
            ListeReglements.Show()
            ListeReglements.Focus()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If

    End Sub

    ''' <summary>
    ''' EtatTiersForm is shared by the client, supplier and unit statements; TYPETIERS selects the
    ''' kind and both date pickers start at Now, so the initial range is the current day.
    ''' </summary>
    Private Sub SituationDesClientsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SituationDesClientsToolStripMenuItem.Click
        If Test_Previlege(My.Settings.UserName, "PClientsEtat") Then
            Dim FRM As New EtatTiersForm
            FRM.TYPETIERS = "CLIENT"
            FRM.Text = "Etat des clients"
            FRM.Date_Debut_Dt.Value = Now()
            FRM.Date_Fin_Dt.Value = Now()
            FRM.MdiParent = Me
            FRM.WindowState = FormWindowState.Maximized
            FRM.Show()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If

    End Sub

    ''' <summary>
    ''' Unit statement; unlike the client and supplier statements, no privilege is checked before
    ''' opening it.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Dim FRM As New EtatTiersForm
        FRM.TYPETIERS = "UNITE"
        FRM.Text = "Etat des unites"

        FRM.Date_Debut_Dt.Value = Now()
        FRM.Date_Fin_Dt.Value = Now()

        FRM.MdiParent = Me
        FRM.WindowState = FormWindowState.Maximized
        FRM.Show()
    End Sub

    ''' <summary>
    ''' Supplier statement: same form and date setup as the client one, with TYPETIERS "FOURNISSEUR"
    ''' and key PFournisseursEtat.
    ''' </summary>
    Private Sub SituationDesFournisseursToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SituationDesFournisseursToolStripMenuItem.Click
        If Test_Previlege(My.Settings.UserName, "PFournisseursEtat") Then
            Dim FRM As New EtatTiersForm
            FRM.TYPETIERS = "FOURNISSEUR"
            FRM.Text = "Etat des fournisseurs"
            FRM.Date_Debut_Dt.Value = Now()
            FRM.Date_Fin_Dt.Value = Now()
            FRM.MdiParent = Me
            FRM.WindowState = FormWindowState.Maximized
            FRM.Show()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If

    End Sub

    ''' <summary>
    ''' User list: the same ListeUtilisateurs object is reused, and it is shown but not explicitly
    ''' focused.
    ''' </summary>
    Private Sub UtilisateursToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UtilisateursToolStripMenuItem.Click, UtilisateursBar_btn.Click
        If Test_Previlege(My.Settings.UserName, "PUsersListe") Then

            ListeUtilisateurs.MdiParent = Me
            ListeUtilisateurs.WindowState = FormWindowState.Maximized
            ListeUtilisateurs.Show()
        Else
            MsgBox(My.Settings.NonAutorise)

        End If

    End Sub

    ''' <summary>
    ''' ETAT_VETE_FORM serves both the sales and the purchase journals; this one passes "VENTE", the
    ''' purchase handler further down passes "ACHAT".
    ''' </summary>
    Private Sub JournalDesVentesParArticleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JournalDesVentesParArticleToolStripMenuItem.Click
        If Test_Previlege(My.Settings.UserName, "PVentesEtat") Then
            Dim Frm As New ETAT_VETE_FORM
            Frm.MdiParent = Me
            Frm.TYPEEFFET = "VENTE"
            Frm.Text = "Etat des ventes"
            Frm.WindowState = FormWindowState.Maximized
            Frm.Show()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If

    End Sub

    ''' <summary>
    ''' Stock exit slip, guarded by PStockManagement; the lookup key is "Bon de Sortie" while the
    ''' label reads "Bon de sortie".
    ''' </summary>
    Private Sub SortieExceptionnelleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SortieExceptionnelleToolStripMenuItem.Click
        If Not Test_Previlege(My.Settings.UserName, "PStockManagement") Then
            MsgBox(My.Settings.NonAutorise)
            Return
        End If
        Dim Frm_effet As New FormEffet
        Frm_effet.MdiParent = Me
        Frm_effet.WindowState = FormWindowState.Maximized
        Frm_effet.TYPEEFFET = Effet_Type.Get_Type_Operation("Bon de Sortie")
        Frm_effet.Type_effetLabel1.Text = "Bon de sortie"
        Frm_effet.Show()
    End Sub


    ''' <summary>
    ''' About box opened modally with no privilege check.
    ''' </summary>
    Private Sub AProposDeNousToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AProposDeNousToolStripMenuItem.Click
        AboutBox1.ShowDialog()
    End Sub

    ''' <summary>
    ''' ReglementForm is shown modally, so the menu is blocked until it closes. TYPE_REGLEMENT gets
    ''' "Encaissement" here and "Decaissement" without the accent below, while the titles carry
    ''' accents.
    ''' </summary>
    Private Sub EncaissementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EncaissementToolStripMenuItem.Click
        If Test_Previlege(My.Settings.UserName, "PReglementsCreate") Then
            Dim Frm As New ReglementForm
            Frm.Text = "Nouvel encaissement"
            Frm.TYPE_REGLEMENT = "Encaissement"
            Frm.ShowDialog()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    ''' <summary>
    ''' Disbursement: same privilege and form as the receipt above, differing only in title and
    ''' TYPE_REGLEMENT.
    ''' </summary>
    Private Sub DécaissementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DécaissementToolStripMenuItem.Click
        If Test_Previlege(My.Settings.UserName, "PReglementsCreate") Then
            Dim Frm As New ReglementForm
            Frm.Text = "Nouveau décaissement"
            Frm.TYPE_REGLEMENT = "Decaissement"
            Frm.ShowDialog()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    ''' <summary>
    ''' Purchase journal, the ETAT_VETE_FORM counterpart of the sales journal, gated by PAchatsEtat.
    ''' </summary>
    Private Sub JournalDesAchatsParArticleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JournalDesAchatsParArticleToolStripMenuItem.Click
        If Test_Previlege(My.Settings.UserName, "PAchatsEtat") Then
            Dim Frm As New ETAT_VETE_FORM
            Frm.MdiParent = Me
            Frm.TYPEEFFET = "ACHAT"
            Frm.Text = "Etat des achats"
            Frm.WindowState = FormWindowState.Maximized
            Frm.Show()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    ''' <summary>
    ''' Public, unlike the other handlers. Tag is set to 0 before the product dialog opens.
    ''' ListeProduits.Actualiser runs once ShowDialog returns, whatever the dialog result, so the
    ''' product list is reloaded even if the user cancelled.
    ''' </summary>
    Public Sub AddArticleside_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArticleBar_btn.Click
        If Test_Previlege(My.Settings.UserName, "PArticlesCreate") Then

            Dim FRm As New ProduitForm
            FRm.Tag = 0
            FRm.ShowDialog()
            ListeProduits.Actualiser()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If

    End Sub

    ''' <summary>
    ''' ClientForm serves clients, units and suppliers; the three creation handlers differ only in
    ''' TypeTiersTextBoxX, caption and privilege key. Both balance inputs are zeroed before the
    ''' modal dialog opens.
    ''' </summary>
    Private Sub AddClient_side_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddClient_ToolBar.Click
        If Test_Previlege(My.Settings.UserName, "PClientsCreate") Then

            Dim FRm As New ClientForm
            FRm.SoldeDoubleInput.Value = 0
            FRm.SoldeInitialeDoubleInput.Value = 0
            FRm.TypeTiersTextBoxX.Text = "CLIENT"
            FRm.Text = "NOUVEAU CLIENT"
            FRm.ShowDialog()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If

    End Sub

    ''' <summary>
    ''' New unit: TypeTiersTextBoxX is set to "UNITE", under PUnitesCreate.
    ''' </summary>
    Private Sub AddUnite_side_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddUnite_Toobar.Click
        If Test_Previlege(My.Settings.UserName, "PUnitesCreate") Then

            Dim FRm As New ClientForm
            FRm.SoldeDoubleInput.Value = 0
            FRm.SoldeInitialeDoubleInput.Value = 0
            FRm.TypeTiersTextBoxX.Text = "UNITE"
            FRm.Text = "NOUVEAU UNITE"
            FRm.ShowDialog()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If

    End Sub

    ''' <summary>
    ''' New supplier: TypeTiersTextBoxX is set to "FOURNISSEUR", under PFournisseursCreate.
    ''' </summary>
    Private Sub AddFour_side_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddFournisseur_Toolbar.Click
        If Test_Previlege(My.Settings.UserName, "PFournisseursCreate") Then

            Dim FRm As New ClientForm
            FRm.SoldeDoubleInput.Value = 0
            FRm.SoldeInitialeDoubleInput.Value = 0
            FRm.TypeTiersTextBoxX.Text = "FOURNISSEUR"
            FRm.Text = "NOUVEAU FOURNISSEUR"
            FRm.ShowDialog()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If

    End Sub

    ''' <summary>
    ''' Activation dialog from the menu; the toolbar handler further down opens the same
    ''' ActivationForm. Neither checks a privilege.
    ''' </summary>
    Private Sub ActiverMIMENIAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActiverMIMENIAToolStripMenuItem.Click
        ActivationForm.ShowDialog()

    End Sub

    ''' <summary>
    ''' After the modal CompteForm2 closes, the shared ListeComptes object is refreshed so a newly
    ''' created account appears in an open list.
    ''' </summary>
    Private Sub AddCompte_side_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddCompte_btn.Click
        If Test_Previlege(My.Settings.UserName, "PComptesCreate") Then

            Dim FRm As New CompteForm2

            FRm.ShowDialog()
            ListeComptes.actualiser()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If

    End Sub
    ''' <summary>
    ''' Opens a new vehicle list each time it runs, as a maximized MDI child, with no privilege
    ''' check.
    ''' </summary>
    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ListeVeh As New ListeVehicules
        ListeVeh.MdiParent = Me
        ListeVeh.Text = "Liste des véhicules"
        ListeVeh.WindowState = FormWindowState.Maximized
        ListeVeh.Show()
    End Sub
    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    ''' <summary>
    ''' Vehicle reception sheet: a FormEffet typed "VENTE" whose caption alone marks it as this
    ''' kind, opened without a privilege check.
    ''' </summary>
    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Frm_effet As New FormEffet
        Frm_effet.MdiParent = Me
        Frm_effet.WindowState = FormWindowState.Maximized
        Frm_effet.TYPEEFFET = "VENTE"
        Frm_effet.Type_effetLabel1.Text = "fiche de reception vehicule"
        Frm_effet.Show()
    End Sub

    Private Sub ButtonItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainOeuvre_Bar_btn.Click

    End Sub

    ''' <summary>
    ''' Labour list is gated by the articles privilege PArticlesListe and, unlike most list windows,
    ''' is not maximized.
    ''' </summary>
    Private Sub ButtonItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainOeuvreBar_btn.Click

        If Test_Previlege(My.Settings.UserName, "PArticlesListe") Then

            ListeMainOeuvre.MdiParent = Me
            ListeMainOeuvre.Show()
            ListeMainOeuvre.Focus()
        Else
            MsgBox(My.Settings.NonAutorise)

        End If

    End Sub

    ''' <summary>
    ''' Vehicle reception sheet list: the single type is added to TypeEffet_box and selected by
    ''' setting Text to the same string.
    ''' </summary>
    Private Sub ButtonItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Liste As New ListeAchats
        Liste.MdiParent = Me
        Liste.TYPEEFFET = "VENTE"
        Liste.TypeEffet_box.Items.Add("fiche de reception vehicule")
        Liste.TypeEffet_box.Text = "fiche de reception vehicule"
        Liste.Text = "Liste des fiche de réception des véhicules"
        Liste.WindowState = FormWindowState.Maximized
        Liste.Show()
    End Sub

    ''' <summary>
    ''' Repair order; the privilege test here is written positively with an Else branch, unlike the
    ''' document handlers above that return early.
    ''' </summary>
    Private Sub ButtonItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrdreReparationBar_btn.Click
        If Test_Previlege(My.Settings.UserName, "PORCreate") Then
            Dim Frm_effet As New FormEffet
            Frm_effet.MdiParent = Me
            Frm_effet.WindowState = FormWindowState.Maximized
            Frm_effet.TYPEEFFET = "VENTE"
            Frm_effet.Type_effetLabel1.Text = "Ordre de reparation"
            Frm_effet.Show()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If

    End Sub

    ''' <summary>
    ''' Keeps only one repair-order list open. Example: the first click finds no ListeAchats named
    ''' "ListeORs", creates one and names it; a later click finds that form in
    ''' Application.OpenForms, focuses it and returns.
    ''' </summary>
    Private Sub ListeOR_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrdreReparationsBar_btn.Click
        If Test_Previlege(My.Settings.UserName, "PORsListe") Then
            For Each CFRM As ListeAchats In Application.OpenForms.OfType(Of ListeAchats)()
                If CFRM.Name = "ListeORs" Then
                    CFRM.Focus()
                    Return
                End If
            Next
            Dim Liste As New ListeAchats
            ' The lookup above matches on this Name, so the list stays single only as long as both
            ' strings are the same.
            Liste.Name = "ListeORs"
            Liste.MdiParent = Me
            Liste.TYPEEFFET = "vente"
            Liste.TypeEffet_box.Items.Add("Ordre de reparation")
            Liste.TypeEffet_box.Text = "Ordre de reparation"
            Liste.Text = "Liste des ordres de réparation"
            ' Sets the ListeOrOuverte setting to True before the list is shown.
            My.Settings.ListeOrOuverte = True
            Liste.Show()
        Else
            MsgBox(My.Settings.NonAutorise)

        End If

    End Sub

    ''' <summary>
    ''' Toolbar entry for the same activation dialog as the menu item.
    ''' </summary>
    Private Sub ActivationATCAUTO_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivationATCAUTO_btn.Click
        ActivationForm.ShowDialog()
    End Sub


    ''' <summary>
    ''' Writes the current date and time in the default string format to the status label on every
    ''' tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.DateHeure_lbl.Text = Now().ToString
    End Sub


    ''' <summary>
    ''' Dashboard: the shared TBForm object is reused, maximized and shown under PStatistiques.
    ''' </summary>
    Private Sub StatistiquesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatistiquesToolStripMenuItem.Click, StatistiquesBar_btn.Click
        If Test_Previlege(My.Settings.UserName, "PStatistiques") Then
            TBForm.MdiParent = Me
            TBForm.WindowState = FormWindowState.Maximized
            TBForm.Show()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    ''' <summary>
    ''' Consumption slip, guarded by the delivery privilege PBonLivraisonAdd and typed through the
    ''' "Bon de consommation" lookup.
    ''' </summary>
    Private Sub NouveauBonDeConsommationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NouveauBonDeConsommationToolStripMenuItem.Click
        If Not Test_Previlege(My.Settings.UserName, "PBonLivraisonAdd") Then
            MsgBox(My.Settings.NonAutorise)
            Return
        End If
        Dim Frm_effet As New FormEffet
        Frm_effet.MdiParent = Me
        Frm_effet.WindowState = FormWindowState.Maximized
        Frm_effet.TYPEEFFET = Effet_Type.Get_Type_Operation("Bon de consommation")
        Frm_effet.Type_effetLabel1.Text = "Bon de consommation"
        Frm_effet.Show()
    End Sub

    ''' <summary>
    ''' Production slips use FormEffetProduction instead of FormEffet, set up the same way and
    ''' guarded by PproductionAdd.
    ''' </summary>
    Private Sub NouveauBonDeProductionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NouveauBonDeProductionToolStripMenuItem.Click
        If Not Test_Previlege(My.Settings.UserName, "PproductionAdd") Then
            MsgBox(My.Settings.NonAutorise)
            Return
        End If
        Dim Frm_effet As New FormEffetProduction
        Frm_effet.MdiParent = Me
        Frm_effet.WindowState = FormWindowState.Maximized
        Frm_effet.TYPEEFFET = Effet_Type.Get_Type_Operation("Bon de production")
        Frm_effet.Type_effetLabel1.Text = "Bon de production"
        Frm_effet.Show()
    End Sub
    ''' <summary>
    ''' Consumption list: the type is appended to TypeEffet_box and chosen with SelectedIndex = 0.
    ''' That selects the appended entry only when the box starts empty. The window is not maximized.
    ''' </summary>
    Private Sub ListeDesConsommationsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeDesConsommationsToolStripMenuItem.Click
        If Test_Previlege(My.Settings.UserName, "PAchatsListe") Then
            Dim Liste As New ListeAchats
            Liste.MdiParent = Me
            Liste.TYPEEFFET = "ACHAT"
            Liste.TypeEffet_box.Items.Add("Bon de consommation")
            Liste.Text = "Liste des consommations"
            Liste.TypeEffet_box.SelectedIndex = 0
            Liste.Show()
        Else
            MsgBox(My.Settings.NonAutorise)

        End If


    End Sub

End Class
