' These are the button handlers of a point-of-sale form for a counter sale: cashing out, editing
' the selected grid line, choosing a client and moving between parked tickets. Cashing out runs in
' a fixed order. It checks the lines, asks for a client unless DIRECT_PAYEMENT is set, and opens
' the payment dialog. It then creates or updates the Effet record, books a cash movement, prints,
' opens the drawer, clears the form and offers any parked tickets. The form's state is kept in
' id_tiers_lbl, IdTextBox, Num_effet_lbl and LastOrder. Most line edits set to_update to "ok",
' then call CalculeTotale and SauvegarderBon.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors

Partial Public Class POSFormbis2
    Inherits System.Windows.Forms.Form

#Region "Button Click"
    Private Sub Ebcaisser_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ebcaisser_btn.Click
        ' Returns at once when the button is disabled, so calling this handler directly while it
        ' is disabled does nothing.
        If Not Ebcaisser_btn.Enabled Then Exit Sub
        Dim stc_qte As Boolean = False
        ' Stops at the first line with a nonzero quantity. If every line has zero quantity, or the
        ' grid is empty, the flag stays False and checkout is refused.
        For Each R As DataGridViewRow In LigneArticles_Grid.Rows

            If R.Cells("quantite").Value <> 0 Then
                stc_qte = True
                Exit For
            End If
        Next
        If stc_qte = False Then

            Dim MsgBox As New MsgBoxForm
            MsgBox.Entete_lbl.Text = "Montant non accepté"
            MsgBox.Texte_lbl.Text = "Le montant doit etre >= 0"
            MsgBox.Button_Abort.Enabled = False
            MsgBox.ShowDialog()
            Exit Sub
        End If
        ' When the DIRECT_PAYEMENT bit is off, a client must be picked for each checkout, and
        ' closing the picker without a selection ends the checkout. When the bit is on, the client
        ' already in id_tiers_lbl is kept.
        If Not Parametre.GetByDESIGPAR("DIRECT_PAYEMENT")(0)("VALPAR_BIT") Then
            Dim CHOIX_Client As New ChoixClientForm
            CHOIX_Client.Sortir_btn.Visible = False
            CHOIX_Client.Supprimer_btn.Visible = False
            CHOIX_Client.Edit_btn.Visible = False
            CHOIX_Client.Select_btn.Visible = True
            CHOIX_Client.TYPETIERS = "CLIENT"
            CHOIX_Client.ShowDialog(Me)

            If CHOIX_Client.selectionner Then
                ' Setting this text raises id_tiers_lbl_TextChanged, which reloads the name and
                ' balance from Tiers. The next two lines then overwrite them with the picker's
                ' grid values.
                Me.id_tiers_lbl.Text = CHOIX_Client.TiersDataGridViewX.CurrentRow.Cells.Item("id").Value
                Me.Client_lbl.Text = CHOIX_Client.TiersDataGridViewX.CurrentRow.Cells.Item("nom").Value
                Me.tiers_Solde_DBL.Value = CHOIX_Client.TiersDataGridViewX.CurrentRow.Cells.Item("Solde").Value

            Else
                Exit Sub
            End If

        End If

        Dim encaisserform As New FormEncaisserTPV
        encaisserform.Imprimer_Check.Checked = Parametre.GetByDESIGPAR("IMPRIMER TICKET")(0)("VALPAR_BIT")
        encaisserform.Total_dbl.Value = Me.Total_ttc_dbl.Value
        ' The balance shown in the dialog is read again from Tiers by id, not taken from the
        ' label. The new balance is that balance plus the ticket total, e.g. 100 + 25 = 125.
        encaisserform.Solde_dbl.Value = Tiers.GetTiersByID(id_tiers_lbl.Text)(0)("solde")
        encaisserform.NouveauSolde_dbl.Value = Tiers.GetTiersByID(id_tiers_lbl.Text)(0)("solde") + Me.Total_ttc_dbl.Value
        ' With GLOBAL_PAYEMENT on, the amount given is prefilled with the exact total, so zero
        ' change is the default.
        If Parametre.GetByDESIGPAR("GLOBAL_PAYEMENT")(0)("VALPAR_BIT") Then
            encaisserform.donne_dbl.Value = Me.Total_ttc_dbl.Value
        End If
        ' Cancelling the payment dialog leaves the ticket unsaved and unchanged.
        If encaisserform.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        If id_tiers_lbl.Text = "" Then
            MsgBox("Vous devez choisir un Tiers", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim l_id As Integer = -1
        ' An empty IdTextBox means the ticket has no record yet. A new counter number is drawn,
        ' and the id returned by Effet.Creer becomes LastOrder. The record is written with the "A
        ' TERME" mode, the grid lines, the depots, the amounts given and returned, and the POS
        ' session.
        If Me.IdTextBox.Text = "" Then
            Dim NUM_EFFET As String = Numerotation.GetNumEffet("Comptoir")
            Me.Num_effet_lbl.Text = NUM_EFFET
            LastOrder = Effet.Creer("", "Comptoir", NUM_EFFET, Now, Val(id_tiers_lbl.Text), Client_lbl.Text, Val(total_av_remise_dbl.Value), Me.Total_ttc_dbl.Value, "", "A TERME", 0, Me.Total_ttc_dbl.Value, Val(Me.tiers_Solde_DBL.Value), 0, 0, 0, Double.Parse(Remise_dbl.Value), Me.Observation_txt.Text, "", 0, Me.Vendeur_name_lbl.Text, 0, False, False, False, False, False, "", "", "", "", "", "", False, False, False, False, False, False, False, False, False, False, False, "", False, "", "", Me.LigneArticles_Grid, "", 0, "", "", "", "", SOURCE_DEPID, DEST_DEPID, "", "", "", encaisserform.donne_dbl.Value, encaisserform.rendu_dbl.Value, pos_session_id, Nothing)
        Else
            ' For a ticket that already has a record, a missing number is assigned first. Modifier
            ' then rewrites the record, METTRE_ATTENTE with False takes it out of the waiting
            ' state, and the "Comptoir" numbering is advanced.
            If Me.Num_effet_lbl.Text = "" Then Me.Num_effet_lbl.Text = Numerotation.GetNumEffet("comptoir")
            Effet.Modifier(Me.IdTextBox.Text, "", "Comptoir", If(Me.Num_effet_lbl.Text = "", Numerotation.GetNumEffet("comptoir"), Me.Num_effet_lbl.Text), Now, Val(id_tiers_lbl.Text), Client_lbl.Text, Val(total_av_remise_dbl.Value), Total_ttc_dbl.Value, "", "A TERME", 0, Me.Total_ttc_dbl.Value, Val(tiers_Solde_DBL.Value), 0, 0, 0, Double.Parse(Remise_dbl.Value), Me.Observation_txt.Text, "", 0, Me.Vendeur_name_lbl.Text, 0, False, False, False, False, False, "", "", "", "", "", "", False, False, False, False, False, False, False, False, False, False, False, "", False, "", "", Me.LigneArticles_Grid, "", 0, "", "", "", "", SOURCE_DEPID, DEST_DEPID, "", "", "", encaisserform.donne_dbl.Value, encaisserform.rendu_dbl.Value, pos_session_id, Nothing)
            Effet.METTRE_ATTENTE(Me.IdTextBox.Text, False)
            Effet.IncrementeNumero("Comptoir")
            LastOrder = Me.IdTextBox.Text
        End If
        ' regl is the cash kept: the amount given minus the change. For example, 50 given with 8
        ' returned gives 42. With no change it is simply the amount given.
        Dim regl As Double = 0
        If encaisserform.rendu_dbl.Value = 0 Then
            regl = encaisserform.donne_dbl.Value
        Else
            regl = encaisserform.donne_dbl.Value - encaisserform.rendu_dbl.Value
        End If
        ' A positive regl is booked as an Encaissement with sign 1. A zero or negative regl is
        ' booked as a Décaissement with sign -1 and the amount negated, so -10 is stored as 10 and
        ' zero gives a Décaissement of 0.
        If regl > 0 Then
            ReglementModule.Creer("Encaissement", Now.Date, "Caisse", "Encaissement Comptoir " & Num_effet_lbl.Text, Num_effet_lbl.Text, Client_lbl.Text, "ESPECE", "", id_tiers_lbl.Text, "", "", "", "", LastOrder, 1, regl, Me.Vendeur_name_lbl.Text)
        Else
            ReglementModule.Creer("Décaissement", Now.Date, "Caisse", "Décaissement Comptoir " & Num_effet_lbl.Text, Num_effet_lbl.Text, Client_lbl.Text, "ESPECE", "", id_tiers_lbl.Text, "", "", "", "", LastOrder, -1, regl * -1, Me.Vendeur_name_lbl.Text)

        End If
        ' The checkbox starts from the IMPRIMER TICKET parameter but can be changed in the dialog.
        ' Printing also needs a record id in LastOrder.
        If (encaisserform.Imprimer_Check.Checked And LastOrder <> "") Then
            imprimer_Effet("TICKET", LastOrder)
        End If
        ' With OPEN_DRAWER set, the cash drawer button's own handler is reused.
        If Parametre.GetByDESIGPAR("OPEN_DRAWER")(0)("VALPAR_BIT") Then
            OpenCashdrawer_btn_Click(sender, e)
        End If
        ' The form is cleared before the waiting list is checked. If any VENTE ticket is still
        ' waiting, its list opens so the cashier can resume it.
        ViderLeBon()
        Beep()
        If Effet.GetListEnAttente("VENTE", "").Rows.Count > 0 Then
            BonEnAttente_btn_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' This is the same client picker as at checkout. Closing it without a selection keeps the
    ''' current client. Setting id_tiers_lbl again fires the TextChanged reload first.
    ''' </summary>
    Private Sub SelectTiers_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeClients_btn.Click
        Dim CHOIX_Client As New ChoixClientForm
        CHOIX_Client.Sortir_btn.Visible = False
        CHOIX_Client.Supprimer_btn.Visible = False
        CHOIX_Client.Edit_btn.Visible = False
        CHOIX_Client.Select_btn.Visible = True
        CHOIX_Client.TYPETIERS = "CLIENT"
        CHOIX_Client.ShowDialog(Me)

        If CHOIX_Client.selectionner Then
            Me.id_tiers_lbl.Text = CHOIX_Client.TiersDataGridViewX.CurrentRow.Cells.Item("id").Value
            Me.Client_lbl.Text = CHOIX_Client.TiersDataGridViewX.CurrentRow.Cells.Item("nom").Value
            Me.tiers_Solde_DBL.Value = CHOIX_Client.TiersDataGridViewX.CurrentRow.Cells.Item("Solde").Value

        End If

    End Sub
    Private Sub Preview_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Preview_btn.Click
        ' Only a ticket that already has a record id can be previewed.
        If IdTextBox.Text <> "" Then
            imprimer_Effet("TICKET", IdTextBox.Text)
        End If

    End Sub
    ''' <summary>
    ''' The dialog is seeded with the line's units per carton, cartons per pallet and quantity, each
    ''' DBNull read as 0. On validation, the quantity, carton and pallet counts are written back,
    ''' then totals are recomputed and the ticket is saved.
    ''' </summary>
    Private Sub Quantite_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Quantite_btn.Click
        If LigneArticles_Grid.RowCount > 0 Then
            Dim qtte_form As New QuantiteForm

            qtte_form.Qte_Input.Focus()
            qtte_form.Carto = If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("U_Carton").Value), LigneArticles_Grid.CurrentRow.Cells("U_Carton").Value, 0)

            qtte_form.Palet = If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("Cart_Palet").Value), LigneArticles_Grid.CurrentRow.Cells("Cart_Palet").Value, 0)
            qtte_form.Qte_Input.Value = If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("Quantite").Value), LigneArticles_Grid.CurrentRow.Cells("Quantite").Value, 0)

            qtte_form.First_load = False
            qtte_form.ShowDialog()
            If qtte_form.Valider Then
                LigneArticles_Grid.CurrentRow.Cells("Quantite").Value = qtte_form.Qte_Input.Value
                LigneArticles_Grid.CurrentRow.Cells("Carton").Value = qtte_form.Carton_dbl.Value
                LigneArticles_Grid.CurrentRow.Cells("Palette").Value = qtte_form.Palette_dbl.Value
                LigneArticles_Grid.CurrentRow.Cells("to_update").Value = "ok"

                CalculeTotale()
                SauvegarderBon()

            End If
        End If
    End Sub
    Private Sub UpLigne_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpLigne_btn.Click
        If LigneArticles_Grid.RowCount > 0 Then
            ' On the first row this does nothing. Otherwise the current cell moves to the quantite
            ' column of the previous row.
            If LigneArticles_Grid.CurrentRow.Index > 0 Then
                LigneArticles_Grid.CurrentCell = LigneArticles_Grid.Rows(LigneArticles_Grid.CurrentRow.Index - 1).Cells("quantite")
            End If
        End If
    End Sub
    Private Sub DownLine_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownLine_btn.Click
        If LigneArticles_Grid.RowCount > 0 Then
            ' On the last row this does nothing. Otherwise the current cell moves to the quantite
            ' column of the next row.
            If LigneArticles_Grid.CurrentRow.Index < LigneArticles_Grid.RowCount - 1 Then
                LigneArticles_Grid.CurrentCell = LigneArticles_Grid.Rows(LigneArticles_Grid.CurrentRow.Index + 1).Cells("quantite")
            End If
        End If
    End Sub
    ''' <summary>
    ''' The line amount is the quantity times the new price less the Ris percent, as CalculeTotale
    ''' reckons it. The profit is that amount minus PMP times the quantity, e.g. 3 at 10 with Ris 10
    ''' and PMP 6 gives an amount of 27 and a profit of 9.
    ''' </summary>
    Private Sub Prix_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prix_btn.Click
        If LigneArticles_Grid.RowCount > 0 Then
            Dim PRIX_FRM As New PrixForm
            PRIX_FRM.Prix_Input.Focus()
            ' A DBNull unit price opens the dialog at 0.
            PRIX_FRM.Prix_Input.Value = If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("Prix_u").Value), LigneArticles_Grid.CurrentRow.Cells("Prix_u").Value, 0)

            PRIX_FRM.ShowDialog()
            If PRIX_FRM.Valider Then
                LigneArticles_Grid.CurrentRow.Cells("Prix_u").Value = PRIX_FRM.Prix_Input.Value
                LigneArticles_Grid.CurrentRow.Cells("to_update").Value = "ok"

                Dim prixHT, marge As Object
                prixHT = LigneArticles_Grid.CurrentRow.Cells("Quantite").Value * PRIX_FRM.Prix_Input.Value * (1 - LigneArticles_Grid.CurrentRow.Cells("Ris").Value / 100)
                marge = prixHT - (LigneArticles_Grid.CurrentRow.Cells("PMP").Value * LigneArticles_Grid.CurrentRow.Cells("Quantite").Value)
                LigneArticles_Grid.CurrentRow.Cells("montant_ht").Value = prixHT
                LigneArticles_Grid.CurrentRow.Cells("benefice").Value = marge
                ' Totals are recomputed only after montant_ht and benefice have been written, and
                ' the ticket is saved afterwards.
                CalculeTotale()
                SauvegarderBon()

            End If
        End If
    End Sub
    Private Sub Vider_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Vider_btn.Click
        If Not Vider_btn.Enabled Then Exit Sub
        ' A ticket with a record is removed through Effet.Supprimer, and a False result stops here
        ' with the form left as it is. A ticket without a record asks for confirmation first.
        If IdTextBox.Text <> "" Then
            If Not Effet.Supprimer(IdTextBox.Text) Then
                Exit Sub
            End If
        Else
            Dim MsgBox As New MsgBoxForm
            MsgBox.Entete_lbl.Text = "Annuler le bon en cours"
            MsgBox.Texte_lbl.Text = "Voullez-vous vraiment annuler le bon en cours ?"
            MsgBox.ShowDialog()
            ' Only Cancel stops the clearing; OK and any other dialog result fall through to
            ' ViderLeBon.
            If MsgBox.DialogResult = DialogResult.OK Then
            ElseIf MsgBox.DialogResult = DialogResult.Cancel Then

                Exit Sub
            End If
        End If
        ViderLeBon()
        ' As after checkout, the waiting tickets are offered again if any VENTE ticket remains.
        If Effet.GetListEnAttente("VENTE", "").Rows.Count > 0 Then
            BonEnAttente_btn_Click(sender, e)
        End If
    End Sub
    Private Sub Designation_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Designation_btn.Click
        If LigneArticles_Grid.RowCount > 0 Then
            Dim Design As New DesignationForm
            ' A DBNull description is shown empty.
            Design.Designation_txt.Text = If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("designation").Value), LigneArticles_Grid.CurrentRow.Cells("designation").Value, "")
            Design.ShowDialog()

            ' A description change sets to_update but, unlike the other line edits here, neither
            ' recomputes totals nor saves the ticket.
            If Design.valider Then
                LigneArticles_Grid.CurrentRow.Cells("designation").Value = Design.Designation_txt.Text
                LigneArticles_Grid.CurrentRow.Cells("to_update").Value = "ok"

            End If
        End If

    End Sub
    Private Sub Remise_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Remise_btn.Click
        If LigneArticles_Grid.RowCount > 0 Then
            Dim REMISE_FRM As New RemiseForm
            ' The current unit price is both shown in the dialog and passed as prix_u. A DBNull
            ' price is read as 0, as are the percent and amount discounts below.
            REMISE_FRM.Prix_Input_dbl.Value = If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("prix_u").Value), LigneArticles_Grid.CurrentRow.Cells("prix_u").Value, 0)
            REMISE_FRM.prix_u = If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("prix_u").Value), LigneArticles_Grid.CurrentRow.Cells("prix_u").Value, 0)
            REMISE_FRM.Prix_Input_dbl.Focus()
            REMISE_FRM.Pourcentage_dbl.Focus()
            REMISE_FRM.Pourcentage_dbl.Value = If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("ris").Value), LigneArticles_Grid.CurrentRow.Cells("ris").Value, 0)
            REMISE_FRM.RemiseMontant_dbl.Focus()
            REMISE_FRM.RemiseMontant_dbl.Value = If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("RIS_CHIFFRE").Value), LigneArticles_Grid.CurrentRow.Cells("RIS_CHIFFRE").Value, 0)
            REMISE_FRM.ShowDialog()

            If REMISE_FRM.valider Then
                ' Both the percent discount and the fixed discount amount are taken from the
                ' dialog. Totals are then recomputed from the line and the ticket is saved.
                LigneArticles_Grid.CurrentRow.Cells("Ris").Value = REMISE_FRM.Pourcentage_dbl.Value
                LigneArticles_Grid.CurrentRow.Cells("RIS_CHIFFRE").Value = REMISE_FRM.RemiseMontant_dbl.Value
                LigneArticles_Grid.CurrentRow.Cells("to_update").Value = "ok"
                CalculeTotale()
                SauvegarderBon()

            End If
        End If


    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer does nothing but stop itself, so it ticks once per start.
        Timer1.Stop()

    End Sub
    ''' <summary>
    ''' The counter's search text is carried into the product list. The list is disposed at the end,
    ''' since a form shown with ShowDialog is not disposed on close.
    ''' </summary>
    Private Sub ListeArticle_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeArticle_btn.Click
        Dim liste_product As New ComptoirListProduct
        liste_product.Owner = Me
        liste_product.Recherche_txt.Text = Recherche_txt.Text
        liste_product.ShowDialog()
        If liste_product.sELECTIONNER Then
            If liste_product.ArticleGridView.RowCount > 0 Then
                ' The price column follows ModePrix_btn.Tag: Détail uses Prix 1, Demi-gros Prix 2
                ' and Gros Prix 3. Any other tag leaves Prix_Input as it was.
                If ModePrix_btn.Tag = "Détail" Then
                    Prix_Input.Value = liste_product.ArticleGridView.Rows.Item(liste_product.ArticleGridView.CurrentRow.Index).Cells.Item("Prix 1").Value
                ElseIf ModePrix_btn.Tag = "Demi-gros" Then
                    Prix_Input.Value = liste_product.ArticleGridView.Rows.Item(liste_product.ArticleGridView.CurrentRow.Index).Cells.Item("Prix 2").Value
                ElseIf ModePrix_btn.Tag = "Gros" Then
                    Prix_Input.Value = liste_product.ArticleGridView.Rows.Item(liste_product.ArticleGridView.CurrentRow.Index).Cells.Item("Prix 3").Value
                End If
                ' A product chosen from the list is always added with a quantity of 1.
                Qte_Input.Value = 1
                Ajouter_Ligne(Qte_Input.Value, Prix_Input.Value, liste_product.ArticleGridView.Rows.Item(liste_product.ArticleGridView.CurrentRow.Index).Cells.Item("ID").Value)
            End If

        End If
        liste_product.Dispose()

    End Sub
    Private Sub MettreAttente_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MettreAttente_btn.Click

        ' An empty form with a zero total only beeps. Otherwise ViderLeBon clears it; this handler
        ' makes no Effet call of its own.
        If Total_ttc_dbl.Value = 0 And LigneArticles_Grid.Rows.Count = 0 Then
            Beep()
        Else
            ViderLeBon()
            Beep()
        End If
    End Sub

    Private Sub BonEnAttente_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BonenAttente_btn.Click
        Dim BonAttente As New BonAttenteForm
        ' The id of the ticket in progress is passed to the list. The row chosen there is loaded
        ' through ChargerBon by its ID.
        BonAttente.current_preparation = IdTextBox.Text
        BonAttente.ShowDialog()
        If BonAttente.sELECTIONNER Then
            ChargerBon(BonAttente.ArticleGridView.CurrentRow.Cells.Item("ID").Value)
        End If
        BonAttente.Dispose()

    End Sub
    Private Sub id_tiers_lbl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles id_tiers_lbl.TextChanged
        ' Only numeric text is looked up, so clearing the label changes nothing, and an unknown id
        ' leaves the name and balance as they were.
        If IsNumeric(id_tiers_lbl.Text) Then
            Dim dt As DataTable = Tiers.GetTiersByID(id_tiers_lbl.Text)
            If dt.Rows.Count > 0 Then
                Me.Client_lbl.Text = dt(0)("nom")

                ' Only the exact names "comptoir" and "Comptoir" hide the balance; any other
                ' spelling or client shows it.
                If Me.Client_lbl.Text = "comptoir" Or Me.Client_lbl.Text = "Comptoir" Then
                    tiers_Solde_DBL.Visible = False
                    Me.Solde_lbl.Visible = False
                Else
                    tiers_Solde_DBL.Visible = True
                    Me.Solde_lbl.Visible = True
                End If
                Me.tiers_Solde_DBL.Value = dt(0)("Solde")
            End If
        End If

    End Sub
    Private Sub FAV_x_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FAV_1_btn.Click, FAV_10_btn.Click, FAV_11_btn.Click, FAV_12_btn.Click, FAV_2_btn.Click, FAV_3_btn.Click, FAV_4_btn.Click, FAV_5_btn.Click, FAV_6_btn.Click, FAV_7_btn.Click, FAV_8_btn.Click, FAV_9_btN.Click
        ' Tag is read late-bound. Favourite buttons whose Tag is zero or less do nothing.
        If sender.Tag > 0 Then
            CHARGER_BTNS(sender.Tag)
        End If
    End Sub


    Private Sub ButtonX12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A positive Tag is used as the article id. One unit is added at the promotion price for
        ' that article in the current price mode.
        If sender.Tag > 0 Then
            Dim prix_u As Double = 0
            Ajouter_Ligne(1, Article.GetProduitPromotionPrice(sender.Tag, ModePrix_btn.Tag), sender.Tag)
        End If

    End Sub
#End Region


End Class
