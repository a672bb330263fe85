Imports System.Globalization
Partial Public Class POSFormbis2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the counter form opens. It reads the settings later used by sales, makes sure
    ''' a "Comptoir" client exists, starts on an empty ticket and fills the favourite buttons. Each
    ''' parameter lookup indexes row 0, so a missing parameter row throws here.
    ''' </summary>
    Private Sub POSFormbis2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        VenteStockNegatif = Parametre.GetByID(2)(0)("VALPAR_BIT")
        IsVenteTTC = Parametre.GetByDESIGPAR("VENTE TTC")(0)("VALPAR_BIT")
        QtePrecision = Parametre.GetByDESIGPAR("Qte precision")(0)("VALPAR")
        If Vendeur_name_lbl.Text = "" Then Vendeur_name_lbl.Text = My.Settings.UserName
        ' The client is created before ViderLeBon runs, because ViderLeBon looks this client up by
        ' name to fill id_tiers_lbl.
        If Tiers.GetBynom("Client", "Comptoir", "", "").Rows.Count = 0 Then
            Tiers.Creer("Client", "", "", "Comptoir", "", "", "", "", "", "", "", "", "", "", "", "", 0, 0, "", "", "", "", "", "", 0, "", "")
        End If
        ViderLeBon()
        If Parametre.GetByDESIGPAR("VIEW POS_FAV")(0)("VALPAR_BIT") Then
            Dim ListeFAV As DataTable = POS.Charger_FAVS
            Dim favs = {FAV_1_btn, FAV_2_btn, FAV_3_btn, FAV_4_btn, FAV_5_btn, FAV_6_btn, FAV_7_btn, FAV_8_btn, FAV_9_btN, FAV_10_btn, FAV_11_btn, FAV_12_btn}
            ' Only as many buttons are filled as there are favourites, up to the 12 buttons. With
            ' 5 favourites, buttons 1 to 5 get a label and an ID in Tag, and the other buttons
            ' keep their designer text.
            For i As Integer = 0 To Math.Min(favs.Length, ListeFAV.Rows.Count) - 1
                favs(i).Text = ListeFAV(i)("libelle")
                favs(i).Tag = ListeFAV(i)("FAVID")
            Next
            ' Calls the first button's click handler directly, passing the load event arguments.
            FAV_x_btn_Click(FAV_1_btn, e)
        End If
    End Sub

    ''' <summary>
    ''' Only a Cancel answer keeps the form open; any other dialog result lets it close.
    ''' </summary>
    Private Sub POSFormbis2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.Text <> "to_be_closed" Then
            Dim frm As New MsgBoxForm
            frm.Entete_lbl.Text = "Fermeture de comptoir"
            frm.Texte_lbl.Text = " Voulez vous vraiment fermer la fenetre de Comptoir ?"
            If frm.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                e.Cancel = True
                Exit Sub
            End If
        End If
        ' Reached on every close that is not cancelled, including the silent "to_be_closed" case,
        ' so the session lock is released once per close.
        CompteModule.UnLockSession(pos_session_id)
    End Sub

    ''' <summary>
    ''' Vide l'écran (le bon reste enregistré, en attente) et remet le client "Comptoir".
    ''' </summary>
    Private Sub ViderLeBon()
        ' Only the screen is reset; the stored order is not touched.
        LigneArticles_Grid.Rows.Clear()
        ' With the ID cleared, the next SauvegarderBon creates a new order instead of updating the
        ' previous one.
        IdTextBox.Text = ""
        Num_effet_lbl.Text = ""
        Observation_txt.Text = ""
        Recherche_txt.Text = ""
        Qte_Input.Value = 1
        Prix_Input.Value = 0
        Ebcaisser_btn.Enabled = True
        type_effet = ""
        Dim dt As DataTable = Tiers.GetBynom("Client", "Comptoir", "", "")
        ' If the "Comptoir" client cannot be found, id_tiers_lbl keeps its previous value.
        If dt.Rows.Count > 0 Then id_tiers_lbl.Text = dt(0)("id")
        ' On the now empty grid this sets every total to 0 and the line count to 0.
        CalculeTotale()
    End Sub

    ''' <summary>
    ''' Enregistre le ticket après chaque changement : créé en attente au premier article, puis mis à
    ''' jour (lignes nouvelles ou marquées to_update).
    ''' </summary>
    Private Sub SauvegarderBon()
        ' Nothing is saved for an empty ticket or when no client is set.
        If LigneArticles_Grid.RowCount = 0 Or id_tiers_lbl.Text = "" Then Exit Sub
        If IdTextBox.Text = "" Then
            Dim numEffet As String = ""
            LastOrder = Effet.Creer("", "Comptoir", numEffet, Now, Val(id_tiers_lbl.Text), Client_lbl.Text, Val(total_av_remise_dbl.Value), Total_ttc_dbl.Value, "", "A TERME", 0, Total_ttc_dbl.Value, Val(tiers_Solde_DBL.Value), 0, 0, 0, Double.Parse(Remise_dbl.Value), Observation_txt.Text, "", 0, Vendeur_name_lbl.Text, 0, False, False, False, False, False, "", "", "", "", "", "", False, False, False, False, False, False, False, False, False, False, False, "", False, "", "", LigneArticles_Grid, "", 0, "", "", "", "", SOURCE_DEPID, DEST_DEPID, "", "", "", 0, 0, pos_session_id, Nothing)
            ' A "-1" result leaves IdTextBox empty, so the next save tries to create the order
            ' again.
            If LastOrder = "-1" Then Exit Sub
            Effet.METTRE_ATTENTE(LastOrder, True)
            ' Keeping the returned ID makes every later call take the Modifier branch for this
            ' ticket.
            IdTextBox.Text = LastOrder
            Num_effet_lbl.Text = numEffet
        Else
            ' Passes the number currently shown in Num_effet_lbl back with the order.
            Effet.Modifier(IdTextBox.Text, "", "Comptoir", Num_effet_lbl.Text, Now, Val(id_tiers_lbl.Text), Client_lbl.Text, Val(total_av_remise_dbl.Value), Total_ttc_dbl.Value, "", "A TERME", 0, Total_ttc_dbl.Value, Val(tiers_Solde_DBL.Value), 0, 0, 0, Double.Parse(Remise_dbl.Value), Observation_txt.Text, "", 0, Vendeur_name_lbl.Text, 0, False, False, False, False, False, "", "", "", "", "", "", False, False, False, False, False, False, False, False, False, False, False, "", False, "", "", LigneArticles_Grid, "", 0, "", "", "", "", SOURCE_DEPID, DEST_DEPID, "", "", "", 0, 0, pos_session_id, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' The order's lines are not read here; RefreshLines fills the grid after the header fields are
    ''' set. An ID with no matching order gives an empty table, and dt(0) then throws.
    ''' </summary>
    Private Sub ChargerBon(ByVal EFFETID As String)
        ViderLeBon()
        Dim dt As DataTable = Effet.GetEffetByID(EFFETID)
        IdTextBox.Text = dt(0)("ID")
        Num_effet_lbl.Text = dt(0)("num_effet").ToString
        id_tiers_lbl.Text = dt(0)("id_tiers")
        RefreshLines()
    End Sub

    ''' <summary>
    ''' Ajoute l'article IDART (poids demandé pour les articles au Kg/gr, taille pour les articles
    ''' gérés par taille) ou cumule sur la ligne de même article, prix et taille, puis enregistre.
    ''' </summary>
    Private Sub Ajouter_Ligne(ByVal QTE As Double, ByVal PRICE As Double, ByVal IDART As String)
        Try
            ' OrElse skips the database count when the ID is empty; both cases show the same
            ' message and add nothing.
            If IDART = "" OrElse Article.GetArticleCount(IDART) = 0 Then
                MsgBox("Le boutton référence à un article qui n'existe pas !", vbCritical, "Erreur")
                Exit Sub
            End If
            Dim dt As DataTable = Article.GetArticleByID(IDART)
            ' For articles sold by Kg or gr, the weight typed in the dialog replaces QTE.
            If dt(0)("Unite") = "Kg" Or dt(0)("Unite") = "gr" Then
                Dim frm As New GetWeightForm
                frm.Article_lbl.Text = dt(0)("libelle")
                frm.Prix_Input_dbl.Value = PRICE
                frm.ShowDialog()
                If Not frm.Valide Then frm.Dispose() : Exit Sub
                QTE = frm.Poids_dbl.Value
                frm.Dispose()
            End If
            Dim TailleID As String = "", TailleLibelle As String = ""
            ' A sized article always gets quantity 1, even after a weight was entered.
            If CBool(dt(0)("manageTaille")) Then
                Dim frm As New SelectTailleForm
                frm.PRODID = dt(0)("ID")
                frm.ShowDialog()
                If Not frm.valide Then frm.Dispose() : Exit Sub
                QTE = 1
                TailleID = frm.TailleID
                TailleLibelle = " ( " & frm.TailleLibelle & " )"
                frm.Dispose()
            End If
            ' A zero quantity, or any negative other than -1, adds nothing and shows no message.
            If Not (QTE > 0 Or QTE = -1) Then Exit Sub
            Dim ligne As DataGridViewRow = Nothing
            If If(Not IsDBNull(dt(0)("BARCODE")), dt(0)("BARCODE"), "") <> "XXX" Then
                ' A line matches on article ID, unit price and size ID together. Appending ""
                ' turns an empty size cell into "", so unsized lines match each other. Articles
                ' whose barcode is "XXX" skip this search and always get a new line.
                ligne = LigneArticles_Grid.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) r.Cells("id_article").Value = dt(0)("ID") And r.Cells("prix_u").Value = PRICE And r.Cells("stockTailleID").Value & "" = TailleID)
            End If
            If ligne IsNot Nothing Then
                ' Adds to the existing line: 1.5 kg added to a line of 0.5 gives 2.
                ligne.Cells("quantite").Value += QTE
                ' Marks the merged line so the next save writes its new quantity.
                ligne.Cells("to_update").Value = "ok"
            Else
                ' Rows.Add returns the index of the new row, which is used to fetch it.
                ligne = LigneArticles_Grid.Rows(LigneArticles_Grid.Rows.Add())
                ligne.Cells("id_article").Value = dt(0)("ID")
                ligne.Cells("reference").Value = dt(0)("reference")
                ' The size label is shown only when a size ID was chosen.
                ligne.Cells("designation").Value = dt(0)("libelle") & If(TailleID = "", "", TailleLibelle)
                ligne.Cells("quantite").Value = QTE
                ligne.Cells("prix_u").Value = PRICE
                ' These cells start at 0 so that CalculeTotale works on numbers. A tva of 0 means
                ' the line carries no tax until it is changed.
                For Each c As String In {"Poids", "Carton", "Palette", "tva", "ris", "ris_chiffre", "montant_ht", "benefice", "pourcentage_marge"}
                    ligne.Cells(c).Value = 0
                Next
                ligne.Cells("unite").Value = dt(0)("UNITE").ToString
                ligne.Cells("CodeBarre").Value = dt(0)("barcode").ToString
                ' ToString turns a database null into "", and Val then turns it into 0.
                ligne.Cells("PMP").Value = Val(dt(0)("Prix_achat_moyen").ToString)
                ligne.Cells("U_Carton").Value = Val(dt(0)("Carton").ToString)
                ligne.Cells("Cart_Palet").Value = Val(dt(0)("Qt_Palette").ToString)
                ligne.Cells("U_Poids").Value = Val(dt(0)("Poids").ToString)
                ligne.Cells("stockTailleID").Value = TailleID
            End If
            Recherche_txt.Text = ""
            Qte_Input.Value = 1
            Prix_Input.Value = 0
            ' The quantity cell becomes current for both merged and new lines.
            LigneArticles_Grid.CurrentCell = ligne.Cells("quantite")
            CalculeTotale()
            ' Every addition is saved at once, so the first article creates the stored order.
            SauvegarderBon()
        Catch ex As Exception
            Beep()
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds every line and every total from the grid.
    ''' </summary>
    Private Sub CalculeTotale()
        Dim HT As Double = 0, RIS As Double = 0, TVA As Double = 0, QTE As Double = 0
        Dim precision_ttc As Integer = Parametre.GetByDESIGPAR("TTC precision")(0)("VALPAR")
        For Each r As DataGridViewRow In LigneArticles_Grid.Rows
            If IsNothing(r.Cells("preparer").Value) OrElse IsDBNull(r.Cells("preparer").Value) Then r.Cells("preparer").Value = False
            ' Take prix_u 10, Ris 5 and quantite 4: the discount per unit is 0.5, and the net
            ' amount on the next line is 9.5 x 4 = 38.
            r.Cells("RIS_CHIFFRE").Value = r.Cells("prix_u").Value * (r.Cells("Ris").Value / 100)
            r.Cells("Montant_ht").Value = (r.Cells("prix_u").Value - r.Cells("RIS_CHIFFRE").Value) * r.Cells("quantite").Value
            ' With tva 19, 38 x 19 / 100 gives 7.22, rounded to the number of decimals in the "TTC
            ' precision" parameter.
            r.Cells("montant_tva").Value = Math.Round(r.Cells("montant_ht").Value * r.Cells("tva").Value / 100, precision_ttc)
            ' With PMP 6, the margin is 38 - 24 = 14.
            r.Cells("benefice").Value = r.Cells("Montant_ht").Value - r.Cells("PMP").Value * r.Cells("quantite").Value
            r.Cells("TTC").Value = r.Cells("Montant_ht").Value + r.Cells("montant_tva").Value
            r.Cells("Num").Value = r.Index + 1
            HT += r.Cells("Montant_ht").Value
            RIS += r.Cells("RIS_CHIFFRE").Value * r.Cells("quantite").Value
            ' Tax is summed without the per-line rounding, so Total_ttc can differ from the sum of
            ' the line TTC values by a rounding step.
            TVA += r.Cells("Montant_ht").Value * (r.Cells("TVA").Value / 100)
            QTE += r.Cells("quantite").Value
        Next
        Nb_Ligne_lbl.Text = "Nbr Lignes: " & LigneArticles_Grid.RowCount
        Label18.Text = "Nbr articles: " & QTE
        ' Adding back the total discount of 0.5 x 4 = 2 gives 40, the gross amount 10 x 4.
        total_av_remise_dbl.Value = HT + RIS
        TotalTVA_dbl.Value = TVA
        Remise_dbl.Value = RIS
        Total_ttc_dbl.Value = HT + TVA
        Recherche_txt.Focus()
    End Sub

    ''' <summary>
    ''' Une ligne déjà enregistrée est supprimée en base (stock rendu) ; sinon la suppression est
    ''' confirmée ici.
    ''' </summary>
    Private Sub DeleteLigen_btn_Click(sender As Object, e As EventArgs) Handles DeleteLigen_btn.Click
        Dim r As DataGridViewRow = LigneArticles_Grid.CurrentRow
        If r Is Nothing Then Exit Sub
        ' A line with an IDLigne is already stored. SupprimerLigne decides whether it goes, and a
        ' False result leaves the line in the grid. An unsaved line needs a confirmation instead.
        If r.Cells("IDLigne").Value & "" <> "" Then
            If Not Effet.SupprimerLigne(r.Cells("IDLigne").Value, IdTextBox.Text, r.Cells("id_article").Value & "", r.Cells("stockTailleID").Value & "") Then Exit Sub
        Else
            Dim fmsg As New MsgBoxForm
            fmsg.Entete_lbl.Text = "Suppression de ligne"
            fmsg.Texte_lbl.Text = "Voulez-vous vraiment supprimer cette ligne ?"
            If fmsg.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        End If
        LigneArticles_Grid.Rows.Remove(r)
        CalculeTotale()
        ' The totals are recomputed and the order saved, so the stored order drops the removed
        ' line.
        SauvegarderBon()
    End Sub

    Private Sub POSFormbis2_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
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
            ' Unmapped keys leave the method before the key press is suppressed, so they reach the
            ' focused control as usual.
            Case Else : Exit Sub
        End Select
        ' Mapped keys are swallowed so the focused control does not also act on them.
        e.SuppressKeyPress = True
    End Sub

    Private Sub Recherche_txt_KeyUp(sender As Object, e As KeyEventArgs) Handles Recherche_txt.KeyUp
        ' Only Enter with some text starts a lookup.
        If e.KeyCode <> Keys.Enter Or Recherche_txt.Text = "" Then Exit Sub
        Dim dt As DataTable = Article.GetByBARCODE(Recherche_txt.Text, -1)
        ' An unknown barcode beeps and clears the search box without adding anything.
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            Beep()
            Recherche_txt.Text = ""
            Exit Sub
        End If
        ' A price typed above 0 wins; otherwise the promotion price for the mode held in
        ' ModePrix_btn.Tag is used. The quantity comes from Qte_Input.
        Ajouter_Ligne(Qte_Input.Value, If(Prix_Input.Value > 0, Prix_Input.Value, Article.GetProduitPromotionPrice(dt(0)("ID"), ModePrix_btn.Tag)), dt(0)("ID"))
    End Sub

    Private Sub Saisie_KeyUp(sender As Object, e As KeyEventArgs) Handles Qte_Input.KeyUp, Prix_Input.KeyUp
        ' Enter in the quantity or price box returns focus to the search box, so the next scan
        ' uses the values just typed.
        If e.KeyCode = Keys.Enter Then Recherche_txt.Focus()
    End Sub

    Private Sub DateHeureTimer_Tick(sender As Object, e As EventArgs) Handles DateHeureTimer.Tick
        ' Shows the date as day/month/year and the time on a 24-hour clock, both in the fr-FR
        ' culture.
        Date_lbl.Text = Now.ToString("dd/MM/yyyy", CultureInfo.CreateSpecificCulture("fr-FR"))
        Heure_lbl.Text = Now.ToString("HH:mm:ss", CultureInfo.CreateSpecificCulture("fr-FR"))
    End Sub

    Private Sub Vide_Event(sender As Object, e As EventArgs) Handles Recherche_txt.TextChanged, Qte_Input.ValueChanged, Prix_Input.ValueChanged

    End Sub
End Class
