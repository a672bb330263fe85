Imports System.Globalization
Partial Public Class POSFormbis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the sale settings, then creates the "Comptoir" client if it is missing. That creation
    ''' must come before ViderLeBon, which sets id_tiers_lbl only when the lookup finds that client.
    ''' </summary>
    Private Sub POSFormbis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        VenteStockNegatif = Parametre.GetByID(2)(0)("VALPAR_BIT")
        IsVenteTTC = Parametre.GetByDESIGPAR("VENTE TTC")(0)("VALPAR_BIT")
        QtePrecision = Parametre.GetByDESIGPAR("Qte precision")(0)("VALPAR")
        If Vendeur_name_lbl.Text = "" Then Vendeur_name_lbl.Text = My.Settings.UserName
        If Tiers.GetBynom("Client", "Comptoir", "", "").Rows.Count = 0 Then
            Tiers.Creer("Client", "", "", "Comptoir", "", "", "", "", "", "", "", "", "", "", "", "", 0, 0, "", "", "", "", "", "", 0, "", "")
        End If
        AjouterColonnesEffet(LigneArticles_Grid)
        ViderLeBon()
        If Parametre.GetByDESIGPAR("VIEW POS_FAV")(0)("VALPAR_BIT") Then
            Dim ListeFAV As DataTable = POS.Charger_FAVS
            Dim favs = {FAV_1_btn, FAV_2_btn, FAV_3_btn, FAV_4_btn, FAV_5_btn, FAV_6_btn}
            ' Math.Min fills at most six buttons. With four favourite rows, i runs from 0 to 3,
            ' and FAV_5_btn and FAV_6_btn keep their designer text and tag.
            For i As Integer = 0 To Math.Min(favs.Length, ListeFAV.Rows.Count) - 1
                favs(i).Text = ListeFAV(i)("libelle")
                favs(i).Tag = ListeFAV(i)("FAVID")
            Next
            ' Passing FAV_1_btn as sender makes the first favourite set load as if that button had
            ' been clicked.
            FAV_x_btn_Click(FAV_1_btn, e)
        End If
        Num_effet_lbl.Text = Numerotation.GetNumEffet("Bon de livraison")
    End Sub

    ''' <summary>
    ''' Vide le bon en cours, remet le client "Comptoir" et rend la main à l'encaissement.
    ''' </summary>
    Private Sub ViderLeBon()
        ' Clearing IdTextBox raises IdTextBox_TextChanged, which disables Preview_btn and
        ' Vider_btn. Re-enabling Ebcaisser_btn undoes the lock set by POSTiquetListe_btn_Click.
        LigneArticles_Grid.Rows.Clear()
        IdTextBox.Text = ""
        Observation_txt.Text = ""
        Recherche_txt.Text = ""
        Qte_Input.Value = 1
        Prix_Input.Value = 0
        Ebcaisser_btn.Enabled = True
        ' An empty type_effet makes POSTiquetListe_btn_Click save the next ticket before another
        ' one is loaded.
        type_effet = ""
        Dim dt As DataTable = Tiers.GetBynom("Client", "Comptoir", "", "")
        If dt.Rows.Count > 0 Then id_tiers_lbl.Text = dt(0)("id")
        ' Totals are recomputed last, so the display matches the emptied grid.
        CalculeTotale()
    End Sub

    ''' <summary>
    ''' Ouvre le tiroir-caisse par la commande ESC p envoyée à l'imprimante ticket.
    ''' </summary>
    Public Sub OpenCashdrawer()
        ' The printer name comes from the TICKETPRINTER setting, which OpenCashdrawer_btn_Click
        ' checks is non-empty before calling here.
        RawPrinter.PrintRaw(Parametre.GetByDESIGPAR("TICKETPRINTER")(0)("VALPAR_STRING"), Chr(27) & "p0@@")
    End Sub

    ''' <summary>
    ''' Raccourcis des boutons (libellés F1 à F10, Espace, Suppr, flèches).
    ''' </summary>
    Private Sub POSFormbis_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F1 : Quantite_btn_Click(sender, e)
            Case Keys.F2 : Prix_btn_Click(sender, e)
            Case Keys.F3 : Remise_btn_Click(sender, e)
            Case Keys.F4 : MettreAttente_btn_Click(sender, e)
            Case Keys.F5 : BonEnAttente_btn_Click(sender, e)
            Case Keys.F6, Keys.Space : OpenCashdrawer_btn_Click(sender, e)
            Case Keys.F7 : Vider_btn_Click(sender, e)
            Case Keys.F8 : POSTiquetListe_btn_Click(sender, e)
            Case Keys.F9 : SelectTiers_btn_Click(sender, e)
            Case Keys.F10 : Ebcaisser_btn_Click(sender, e)
            Case Keys.Delete : DeleteLigen_btn_Click(sender, e)
            Case Keys.Up : UpLigne_btn_Click(sender, e)
            Case Keys.Down : DownLine_btn_Click(sender, e)
            ' Unlisted keys leave before SuppressKeyPress, so they still reach the focused
            ' control, such as typing in the search box.
            Case Else : Exit Sub
        End Select
        ' Handled keys are swallowed, so Space opens the drawer without also typing a space.
        e.SuppressKeyPress = True
    End Sub

    Private Sub DeleteLigen_btn_Click(sender As Object, e As EventArgs) Handles DeleteLigen_btn.Click
        If LigneArticles_Grid.CurrentRow Is Nothing Then Exit Sub
        Dim fmsg As New MsgBoxForm
        fmsg.Entete_lbl.Text = "Suppression de ligne"
        fmsg.Texte_lbl.Text = "Voulez-vous vraiment supprimer cette ligne ?"
        ' Only Cancel aborts; any other dialog result deletes the line.
        If fmsg.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        LigneArticles_Grid.Rows.Remove(LigneArticles_Grid.CurrentRow)
        CalculeTotale()
    End Sub

    ''' <summary>
    ''' Code-barres scanné (Entrée) : l'article est ajouté avec la quantité et le prix saisis, ou son
    ''' prix du mode courant.
    ''' </summary>
    Private Sub Recherche_txt_KeyUp(sender As Object, e As KeyEventArgs) Handles Recherche_txt.KeyUp
        ' Only Enter with some text triggers a lookup; the other keystrokes are part of the code
        ' being typed or scanned.
        If e.KeyCode <> Keys.Enter Or Recherche_txt.Text = "" Then Exit Sub
        Dim dt As DataTable = Article.GetByBARCODE(Recherche_txt.Text, -1)
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            Beep()
            Recherche_txt.Text = ""
            Exit Sub
        End If
        ' A positive Prix_Input overrides the catalogue price. At 0, the value ViderLeBon sets,
        ' the promotional price for the current mode is used; with mode "Gros" that is
        ' GetProduitPromotionPrice(id, "Gros").
        Ajouter_Ligne(Qte_Input.Value, If(Prix_Input.Value > 0, Prix_Input.Value, Article.GetProduitPromotionPrice(dt(0)("ID"), ModePrix_btn.Tag)), dt(0)("ID"))
    End Sub

    Private Sub Saisie_KeyUp(sender As Object, e As KeyEventArgs) Handles Qte_Input.KeyUp, Prix_Input.KeyUp
        ' Enter sends focus back to the search box, so the next scan lands there.
        If e.KeyCode = Keys.Enter Then Recherche_txt.Focus()
    End Sub

    Private Sub DateHeureTimer_Tick(sender As Object, e As EventArgs) Handles DateHeureTimer.Tick
        ' A fixed fr-FR culture keeps the display as dd/MM/yyyy and 24-hour HH:mm:ss whatever the
        ' machine's regional settings.
        Date_lbl.Text = Now.ToString("dd/MM/yyyy", CultureInfo.CreateSpecificCulture("fr-FR"))
        Heure_lbl.Text = Now.ToString("HH:mm:ss", CultureInfo.CreateSpecificCulture("fr-FR"))
    End Sub

    Private Sub Vide_Event(sender As Object, e As EventArgs) Handles Recherche_txt.TextChanged, Qte_Input.ValueChanged, Prix_Input.ValueChanged

    End Sub
End Class
