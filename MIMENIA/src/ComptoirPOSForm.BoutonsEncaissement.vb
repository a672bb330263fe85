Partial Public Class ComptoirPOSForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Vide le bon en cours (lignes, saisie, totaux) et remet le client "Comptoir".
    ''' </summary>
    Private Sub ViderLeBon()
        ' Reset follows a fixed order: clear the grid and the saved-note ID, then the entry
        ' fields, then restore the default customer, and recalculate totals last so the totals
        ' reflect an empty grid.
        LigneArticles_Grid.Rows.Clear()
        IdTextBox.Text = ""
        Observation_txt.Text = ""
        ID_txt.Text = "" : Reference_txt.Text = "" : designation_txt.Text = "" : Recherche_txt.Text = ""
        Qte_Input.Value = 0 : Prix_Input.Value = 0 : Remise_Input.Value = 0 : TVA_dbl.Value = 0
        Carton_dbl.Value = 0 : Palette_dbl.Value = 0
        ' The default customer is looked up by the name "Comptoir". When no such row exists,
        ' id_tiers_lbl keeps whatever ID it held before.
        Dim dt As DataTable = Tiers.GetBynom("Client", "Comptoir", "", "")
        If dt.Rows.Count > 0 Then id_tiers_lbl.Text = dt(0)("id")
        CalculeTotale()
    End Sub

    ''' <summary>
    ''' Reprend l'article de la ligne courante de la recherche dans la saisie ; avec Ajouter, la
    ''' ligne est ajoutée au bon pour la quantité Qte.
    ''' </summary>
    Private Sub Change_article(ByVal Ajouter As Boolean, ByVal Qte As Double)
        If ListeArticle_Grid.RowCount = 0 Then Exit Sub
        ' When the search grid has no current row, the first row is used, so a barcode search with
        ' Enter still picks the single match.
        Dim AR As DataTable = Article.GetArticleByID(If(ListeArticle_Grid.CurrentRow, ListeArticle_Grid.Rows(0)).Cells("ID").Value)
        ' An ID that no longer exists in the database leaves the entry fields unchanged.
        If AR.Rows.Count = 0 Then Exit Sub
        ID_txt.Text = AR(0)("ID")
        Reference_txt.Text = AR(0)("reference").ToString
        designation_txt.Text = AR(0)("libelle").ToString
        ' ToString turns a DBNull into text before Val reads it, so a missing price, tax rate,
        ' carton or pallet value reads as 0.
        Prix_Input.Value = Val(AR(0)("prix_vente").ToString)
        TVA_dbl.Value = Val(AR(0)("TVA").ToString)
        ' Carto (units per carton) and Palet (cartons per pallet) stay on the form and drive the
        ' conversions in Saisie_ValueChanged and Colis_ValueChanged for this article.
        Carto = Val(AR(0)("carton").ToString)
        Palet = Val(AR(0)("Qt_Palette").ToString)
        If Ajouter Then
            Qte_Input.Value = Qte
            Ajouter_Ligne()
        End If
    End Sub

    ''' <summary>
    ''' Opens the customer list in selection-only mode. The three labels change only when a row was
    ''' selected, and the return value lets callers abort when the picker was closed without a
    ''' choice.
    ''' </summary>
    Private Function ChoisirClient() As Boolean
        Dim f As New ChoixClientForm
        f.Sortir_btn.Visible = False
        f.Supprimer_btn.Visible = False
        f.Edit_btn.Visible = False
        f.Select_btn.Visible = True
        f.TYPETIERS = "CLIENT"
        f.ShowDialog(Me)
        If f.selectionner Then
            id_tiers_lbl.Text = f.TiersDataGridViewX.CurrentRow.Cells("id").Value
            Client_lbl.Text = f.TiersDataGridViewX.CurrentRow.Cells("nom").Value
            ' This label is read back with Val when the note is saved, so the text written here
            ' feeds the balance stored with the note.
            tiers_Solde_lbl.Text = Format(f.TiersDataGridViewX.CurrentRow.Cells("Solde").Value, "# ##0.00")
        End If
        Return f.selectionner
    End Function

    Private Sub ListeClients_btn_Click(sender As Object, e As EventArgs) Handles ListeClients_btn.Click
        ChoisirClient()
    End Sub

    ''' <summary>
    ''' Checkout first takes the payment from the dialog, then saves the note, records the cash
    ''' payment, prints, and clears the screen for the next sale.
    ''' </summary>
    Private Sub Ebcaisser_btn_Click(sender As Object, e As EventArgs) Handles Ebcaisser_btn.Click
        If Total_ttc_dbl.Value <= 0 Then
            MsgBox("Le montant doit etre > 0", vbCritical)
            Exit Sub
        End If
        ' AndAlso opens the customer picker only when DIRECT_PAYEMENT is off, and in that case
        ' cancelling the picker stops checkout. Indexing (0) throws if the parameter row is
        ' missing.
        If Not Parametre.GetByDESIGPAR("DIRECT_PAYEMENT")(0)("VALPAR_BIT") AndAlso Not ChoisirClient() Then Exit Sub

        Dim f2 As New FormEncaisserTPV
        f2.Imprimer_Check.Checked = Parametre.GetByDESIGPAR("IMPRIMER TICKET")(0)("VALPAR_BIT")
        f2.Total_dbl.Value = Total_ttc_dbl.Value
        ' With GLOBAL_PAYEMENT on, the amount given is prefilled with the full total.
        If Parametre.GetByDESIGPAR("GLOBAL_PAYEMENT")(0)("VALPAR_BIT") Then f2.donne_dbl.Value = Total_ttc_dbl.Value
        ' A cancelled payment dialog leaves nothing saved.
        If f2.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        If id_tiers_lbl.Text = "" Then
            MsgBox("Vous devez choisir un Tiers", vbCritical)
            Exit Sub
        End If

        Dim num_effet As String = ""
        If IdTextBox.Text = "" Then
            ' The amounts given and returned from the payment dialog are stored with the note.
            LastOrder = Effet.Creer("", "Bon de livraison", num_effet, Now.Date, Val(id_tiers_lbl.Text), Client_lbl.Text, Val(total_av_remise_lbl.Text), Total_ttc_dbl.Value, "", "A TERME", 0, Total_ttc_dbl.Value, Val(tiers_Solde_lbl.Text), 0, 0, 0, LireMontant(Remise_lbl.Text), Observation_txt.Text, "", 0, My.Settings.UserName, 0, False, False, False, False, False, "", "", "", "", "", "", False, False, False, False, False, False, False, False, False, False, False, "", False, "", "", LigneArticles_Grid, "", 0, "", "", "", "", SOURCE_DEPID, DEST_DEPID, "", "", "", f2.donne_dbl.Value, f2.rendu_dbl.Value, pos_session_id, Nothing)
            Num_effet_lbl.Text = num_effet
        Else
            Effet.Modifier(IdTextBox.Text, "", "Bon de livraison", Num_effet_lbl.Text, Now.Date, Val(id_tiers_lbl.Text), Client_lbl.Text, Val(total_av_remise_lbl.Text), Total_ttc_dbl.Value, "", "A TERME", 0, Total_ttc_dbl.Value, Val(tiers_Solde_lbl.Text), 0, 0, 0, LireMontant(Remise_lbl.Text), Observation_txt.Text, "", 0, My.Settings.UserName, 0, False, False, False, False, False, "", "", "", "", "", "", False, False, False, False, False, False, False, False, False, False, False, "", False, "", "", LigneArticles_Grid, "", 0, "", "", "", "", SOURCE_DEPID, DEST_DEPID, "", "", "", f2.donne_dbl.Value, f2.rendu_dbl.Value, pos_session_id, Nothing)
            ' After an update, num_effet and LastOrder are taken from the existing note, so the
            ' payment label, the payment link and printing refer to it.
            num_effet = Num_effet_lbl.Text
            LastOrder = IdTextBox.Text
        End If

        ' Sans monnaie à rendre, le montant donné est encaissé ; sinon le total.
        Dim Bor As Double = If(f2.rendu_dbl.Value = 0, f2.donne_dbl.Value, f2.Total_dbl.Value)
        ' A zero amount creates no payment record.
        If Bor > 0 Then
            ReglementModule.Creer("Encaissement", Now.Date, "Caisse", "Encaissement Comptoir " & num_effet, num_effet, Client_lbl.Text, "ESPECE", "", id_tiers_lbl.Text, "", "", "", "", LastOrder, 1, Bor, My.Settings.UserName)
        End If
        ' Printing requires both the checkbox and a saved note ID.
        If f2.Imprimer_Check.Checked And LastOrder <> "" Then ImpressionModule.imprimer_Effet("Bon de livraison", LastOrder)
        ' ViderLeBon does not reset LastOrder, so Preview_btn can still show the note just checked
        ' out.
        ViderLeBon()
        Beep()
        ' Whenever any sales note is on hold, the handler of ButtonX11 is invoked with this
        ' click's arguments.
        If Effet.GetListEnAttente("VENTE", "").Rows.Count > 0 Then ButtonX11_Click(sender, e)
    End Sub

    Private Sub Preview_btn_Click(sender As Object, e As EventArgs) Handles Preview_btn.Click
        If LastOrder <> "" Then ImpressionModule.Apercu_Effete("Bon de livraison", LastOrder)
    End Sub

    Private Sub Quantite_btn_Click(sender As Object, e As EventArgs) Handles Quantite_btn.Click
        If LigneArticles_Grid.RowCount = 0 Then Exit Sub
        Dim f As New QuantiteForm
        ' Appending "" turns Nothing or DBNull into text, so Val reads empty cells as 0.
        f.Carto = Val(LigneArticles_Grid.CurrentRow.Cells("U_Carton").Value & "")
        f.Palet = Val(LigneArticles_Grid.CurrentRow.Cells("Cart_Palet").Value & "")
        f.Qte_Input.Value = Val(LigneArticles_Grid.CurrentRow.Cells("Quantite").Value & "")
        f.First_load = False
        f.ShowDialog()
        ' The line's quantity, cartons and pallets change only when the dialog was confirmed, and
        ' totals are then recalculated.
        If f.Valider Then
            LigneArticles_Grid.CurrentRow.Cells("Quantite").Value = f.Qte_Input.Value
            LigneArticles_Grid.CurrentRow.Cells("Carton").Value = f.Carton_dbl.Value
            LigneArticles_Grid.CurrentRow.Cells("Palette").Value = f.Palette_dbl.Value
            CalculeTotale()
        End If
    End Sub

    Private Sub Prix_btn_Click(sender As Object, e As EventArgs) Handles Prix_btn.Click
        If LigneArticles_Grid.RowCount = 0 Then Exit Sub
        Dim f As New PrixForm
        f.Prix_Input.Value = Val(LigneArticles_Grid.CurrentRow.Cells("Prix_u").Value & "")
        f.ShowDialog()
        ' The price dialog follows the same pattern as the quantity dialog: cancel leaves the line
        ' as it was.
        If f.Valider Then
            LigneArticles_Grid.CurrentRow.Cells("Prix_u").Value = f.Prix_Input.Value
            CalculeTotale()
        End If
    End Sub

    Private Sub UpDown_btn_Click(sender As Object, e As EventArgs) Handles UpLigne_btn.Click, DownLine_btn.Click
        If LigneArticles_Grid.RowCount = 0 Then Exit Sub
        ' One handler serves both buttons: Up moves by -1 and Down by +1.
        Dim i As Integer = LigneArticles_Grid.CurrentRow.Index + If(sender Is UpLigne_btn, -1, 1)
        ' Moves past the ends are ignored. For example, with 3 rows and row 2 current, Down gives
        ' 3, which fails i < 3.
        If i >= 0 And i < LigneArticles_Grid.RowCount Then LigneArticles_Grid.CurrentCell = LigneArticles_Grid.Rows(i).Cells(0)
    End Sub

    Private Sub Vider_btn_Click(sender As Object, e As EventArgs) Handles Vider_btn.Click
        If MsgBox("Voullez-vous vraiment annuler le bon en cours ?", MsgBoxStyle.YesNo, "Annuler le bon en cours") = MsgBoxResult.Yes Then ViderLeBon()
    End Sub

    Private Sub AddLigne_btn_Click(sender As Object, e As EventArgs) Handles AddLigne_btn.Click
        Ajouter_Ligne()
    End Sub

    Private Sub DeleteLigen_btn_Click(sender As Object, e As EventArgs) Handles DeleteLigen_btn.Click
        If LigneArticles_Grid.CurrentRow Is Nothing Then Exit Sub
        If MsgBox("Voulez-vous vraiment supprimer cette ligne ?", MsgBoxStyle.YesNo, "Suppression de ligne") = MsgBoxResult.Yes Then
            LigneArticles_Grid.Rows.Remove(LigneArticles_Grid.CurrentRow)
            CalculeTotale()
        End If
    End Sub

    Private Sub Mode_Radio_CheckedChanged(sender As Object, e As EventArgs) Handles CodeBarre_Radio.CheckedChanged, Designation_Radio.CheckedChanged, Prix_Radio.CheckedChanged
        ' CheckedChanged also fires on the radio being unchecked, and only the newly checked one
        ' restarts the search.
        If Not sender.Checked Then Exit Sub
        Timer1.Stop()
        ' Stop then Start resets the timer's interval, so the search runs once, after typing or
        ' mode changes pause.
        Timer1.Start()
        Recherche_txt.Focus()
    End Sub

    Private Sub Recherche_txt_TextChanged(sender As Object, e As EventArgs) Handles Recherche_txt.TextChanged
        Timer1.Stop()
        Timer1.Start()
    End Sub

    Private Sub Recherche_txt_KeyUp(sender As Object, e As KeyEventArgs) Handles Recherche_txt.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Enter runs the search at once instead of waiting for the timer.
            Timer1_Tick(sender, e)
            If ListeArticle_Grid.RowCount = 0 Then Exit Sub
            If CodeBarre_Radio.Checked Then
                ' In barcode mode the match is added straight to the note with quantity 1.
                Change_article(True, 1)
            Else
                ListeArticle_Grid.Focus()
            End If
        ElseIf e.KeyCode = Keys.Down Then
            ListeArticle_Grid.Focus()
        End If
    End Sub

    Private Sub ListeArticle_Grid_KeyUp(sender As Object, e As KeyEventArgs) Handles ListeArticle_Grid.KeyUp
        If e.KeyCode = Keys.Space And ListeArticle_Grid.RowCount > 0 Then
            Change_article(False, 0)
            ' Space only loads the article into the entry fields. The quantity defaults to 1 and
            ' gets focus so the entry can continue by keyboard.
            Qte_Input.Value = 1
            Qte_Input.Focus()
        End If
    End Sub

    Private Sub ListeArticle_Grid_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles ListeArticle_Grid.CellClick
        Change_article(False, 0)
    End Sub

    Private Sub Saisie_ValueChanged(sender As Object, e As EventArgs) Handles Qte_Input.ValueChanged, Prix_Input.ValueChanged, Remise_Input.ValueChanged
        ' For example, quantity 3, price 10 and discount 10 give 3 × 10 × 0.9 = 27.
        SousTo.Value = Qte_Input.Value * Prix_Input.Value * (1 - Remise_Input.Value / 100)
        ' Cartons and pallets are derived only when the user is typing in the quantity field. The
        ' quantity that Colis_ValueChanged writes does not convert back.
        If Qte_Input.Focused And sender Is Qte_Input Then
            ' For example, with Carto 12 and Palet 10, a quantity of 24 gives 2 cartons and 0.2
            ' pallets.
            Carton_dbl.Value = If(Carto <> 0, Qte_Input.Value / Carto, 0)
            Palette_dbl.Value = If(Palet <> 0, Carton_dbl.Value / Palet, 0)
        End If
    End Sub

    ''' <summary>
    ''' Cartons tapés : quantité = cartons × Carto, palettes = cartons / Palet ; palettes tapées :
    ''' cartons = palettes × Palet.
    ''' </summary>
    Private Sub Colis_ValueChanged(sender As Object, e As EventArgs) Handles Carton_dbl.ValueChanged, Palette_dbl.ValueChanged
        ' Values written from code land on unfocused controls and return here at once, which stops
        ' the two handlers from feeding each other.
        If Not sender.Focused Then Exit Sub
        ' With no carton size, or with pallets typed when no pallet size is known, all three
        ' fields are zeroed and a beep warns the user.
        If Carto = 0 Or (sender Is Palette_dbl And Palet = 0) Then
            Carton_dbl.Value = 0 : Palette_dbl.Value = 0 : Qte_Input.Value = 0
            Beep()
        ElseIf sender Is Palette_dbl Then
            ' For example, 2 pallets with Palet 10 and Carto 12 give 20 cartons and 240 units.
            Carton_dbl.Value = Palette_dbl.Value * Palet
            Qte_Input.Value = Carton_dbl.Value * Carto
        Else
            Qte_Input.Value = Carton_dbl.Value * Carto
            Palette_dbl.Value = If(Palet <> 0, Carton_dbl.Value / Palet, 0)
        End If
    End Sub

    Private Sub Saisie_KeyUp(sender As Object, e As KeyEventArgs) Handles Qte_Input.KeyUp, Carton_dbl.KeyUp, Prix_Input.KeyUp, Remise_Input.KeyUp
        ' Enter moves through the fields from quantity to cartons, price and discount. Enter on
        ' the discount field adds the line.
        If e.KeyCode <> Keys.Enter Then Exit Sub
        If sender Is Qte_Input Then
            Carton_dbl.Focus()
        ElseIf sender Is Carton_dbl Then
            Prix_Input.Focus()
        ElseIf sender Is Prix_Input Then
            Remise_Input.Focus()
        Else
            Ajouter_Ligne()
        End If
    End Sub

    Private Sub ListeDesArticlesVendusToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListeDesArticlesVendusToolStripMenuItem.Click
        ' The sales report opens as a modal dialog filtered to "VENTE" documents.
        Dim Frm As New ETAT_VETE_FORM
        Frm.TYPEEFFET = "VENTE"
        Frm.Text = "Etat des ventes"
        Frm.ShowDialog()
    End Sub

    Private Sub Vide_Event(sender As Object, e As EventArgs) Handles LigneArticles_Grid.CellClick, ListeArticle_Grid.CellContentClick, Reference_txt.TextChanged, Total_ttc_dbl.ValueChanged

    End Sub
End Class
