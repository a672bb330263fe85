' Handles the touch buttons of a point-of-sale form that builds a sale in LigneArticles_Grid and
' turns it into a "Bon de livraison". The line buttons (quantity, price, discount, designation)
' open small dialogs seeded from the current row, write the result back, and then call
' CalculeTotale where amounts change. Checkout works in this order: pick a client if needed, show
' FormEncaisserTPV, create or rewrite the effet, record the cash movement, optionally print and
' open the drawer, then clear the sale through ViderLeBon. Holding and recalling sales go through
' SauvegarderBon, Effet.METTRE_ATTENTE and ChargerBon. IdTextBox carries the id of a sale already
' stored, and is empty for a new one.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar.Keyboard
Imports DevComponents.Editors
Imports DevComponents.Editors.DateTimeAdv
Imports DevComponents.AdvTree

Partial Public Class POSFormbis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Enabled test matters when this handler is called directly rather than by a click,
    ''' because a disabled button raises no Click on its own.
    ''' </summary>
    Private Sub Ebcaisser_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Ebcaisser_btn.Click
        If Not Ebcaisser_btn.Enabled Then
            Exit Sub
        End If
        ' A sale goes through only if at least one line has a nonzero quantity. A grid whose lines
        ' are all zero stops here with a message and saves nothing.
        Dim export As Boolean = False
        For Each _myrow As DataGridViewRow In LigneArticles_Grid.Rows
            If _myrow.Cells("quantite").Value <> 0 Then
                export = True
                Exit For
            End If
        Next
        If export = False Then
            Dim fmsg As New MsgBoxForm
            fmsg.Entete_lbl.Text = "Montant non accepté"
            fmsg.Texte_lbl.Text = "Le montant doit etre >= 0"
            fmsg.Button_Abort.Enabled = False
            fmsg.ShowDialog()
            Exit Sub
        End If

        ' When the DIRECT_PAYEMENT bit is off, a client must be chosen at every checkout, and
        ' closing the dialog without selecting aborts with nothing saved. When it is on, the
        ' client already in id_tiers_lbl is used as is.
        If Not Parametre.GetByDESIGPAR("DIRECT_PAYEMENT")(0)("VALPAR_BIT") Then
            Dim ChoixClientForm As New ChoixClientForm
            ChoixClientForm.Sortir_btn.Visible = False
            ChoixClientForm.Supprimer_btn.Visible = False
            ChoixClientForm.Edit_btn.Visible = False
            ChoixClientForm.Select_btn.Visible = True
            ChoixClientForm.TYPETIERS = "CLIENT"
            ChoixClientForm.ShowDialog(Me)

            If ChoixClientForm.selectionner Then
                ' When the id changes, id_tiers_lbl_TextChanged runs and reloads name and balance
                ' from Tiers. The next two lines then overwrite them with the values from the
                ' chosen grid row.
                id_tiers_lbl.Text = ChoixClientForm.TiersDataGridViewX.CurrentRow.Cells("id").Value
                Client_lbl.Text = ChoixClientForm.TiersDataGridViewX.CurrentRow.Cells("nom").Value

                tiers_Solde_DBL.Value = ChoixClientForm.TiersDataGridViewX.CurrentRow.Cells("Solde").Value
            Else
                Exit Sub
            End If
        End If

        ' With direct payment on and no client ever chosen, the label is still empty, so checkout
        ' stops before the payment dialog.
        If id_tiers_lbl.Text = "" Then
            MsgBox("Vous devez choisir un Tiers", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim Form As New FormEncaisserTPV
        ' The payment dialog is seeded with the print choice from IMPRIMER TICKET and the sale
        ' total. The client balance is read fresh from Tiers rather than from the label. The new
        ' balance is that balance plus the total; for example, a balance of 50 and a total of 120
        ' give 170.
        Form.Imprimer_Check.Checked = Parametre.GetByDESIGPAR("IMPRIMER TICKET")(0)("VALPAR_BIT")
        Form.Total_dbl.Value = Total_ttc_dbl.Value

        Form.Solde_dbl.Value = Tiers.GetTiersByID(id_tiers_lbl.Text)(0)("solde")
        Form.NouveauSolde_dbl.Value = Tiers.GetTiersByID(id_tiers_lbl.Text)(0)("solde") + Total_ttc_dbl.Value

        ' With GLOBAL_PAYEMENT on, the amount given is prefilled with the full total, so an exact
        ' payment only needs confirming.
        If Parametre.GetByDESIGPAR("GLOBAL_PAYEMENT")(0)("VALPAR_BIT") Then Form.donne_dbl.Value = Total_ttc_dbl.Value
        ' Cancelling here leaves the grid and client as they were, so the cashier can keep editing
        ' the sale.
        If Form.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub

        If id_tiers_lbl.Text = "" Then
            MsgBox("Vous devez choisir un Tiers", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim IdEffet As Integer = -1
        ' A new sale takes a fresh number from Numerotation and shows it, then Effet.Creer stores
        ' the header and the grid lines along with the amount given, the change, both depot ids
        ' and the POS session. Its return value becomes LastOrder, which later feeds printing and
        ' the payment record.
        If IdTextBox.Text = "" Then
            Dim N As String = Numerotation.GetNumEffet("Bon de livraison")
            Num_effet_lbl.Text = N
            LastOrder = Effet.Creer("", _
                              "Bon de livraison", _
                              N, _
                              Now, _
                              Val(id_tiers_lbl.Text), _
                              Client_lbl.Text, _
                              Val(total_av_remise_dbl.Value), _
                              Total_ttc_dbl.Value, _
                              "", _
                              "A TERME", _
                              0, _
                              Total_ttc_dbl.Value, _
                              Val(tiers_Solde_DBL.Value), _
                              0, _
                              0, _
                              0, Double.Parse(Remise_dbl.Value), _
                              Observation_txt.Text, _
                              "", _
                              0, _
                              Vendeur_name_lbl.Text, 0, False, False, False, False, False, "", "", "", "", "", "", False, False, _
                              False, False, False, False, False, False, False, False, False, "", _
                              False, "", "", LigneArticles_Grid, "", 0, "", "", "", "", SOURCE_DEPID, DEST_DEPID, "", "", "", Form.donne_dbl.Value, Form.rendu_dbl.Value, pos_session_id, Nothing)

        Else

            ' A sale already stored (for example a recalled held sale) is first switched to the
            ' "Bon de livraison" type. It is then rewritten with the same arguments Creer
            ' receives, keeping the number already shown in Num_effet_lbl.
            Effet.ChangeEffetType(IdTextBox.Text, "Bon de livraison")
            Effet.Modifier(CInt(IdTextBox.Text), _
                                            "", _
                                              "Bon de livraison", _
                                              Num_effet_lbl.Text, _
                                              Now, _
                                              Val(id_tiers_lbl.Text), _
                                              Client_lbl.Text, _
                                              Val(total_av_remise_dbl.Value), _
                                              Total_ttc_dbl.Value, _
                                              "", _
                                              "A TERME", _
                                              0, _
                                              Total_ttc_dbl.Value, _
                                              Val(tiers_Solde_DBL.Value), _
                                              0, _
                                              0, _
                                              0, Double.Parse(Remise_dbl.Value), _
                                              Observation_txt.Text, _
                                              "", _
                                              0, _
                                              Vendeur_name_lbl.Text, 0, False, False, False, False, False, "", "", "", "", "", "", False, False, _
                                              False, False, False, False, False, False, False, False, False, "", _
                                              False, "", "", LigneArticles_Grid, "", 0, "", "", "", "", SOURCE_DEPID, DEST_DEPID, "", "", "", Form.donne_dbl.Value, Form.rendu_dbl.Value, pos_session_id, Nothing)

            ' In this branch the "Bon de livraison" counter is advanced after the rewrite, and
            ' LastOrder takes the existing id.
            Effet.IncrementeNumero("Bon de livraison")
            LastOrder = IdTextBox.Text
        End If

        ' Both branches below give the net cash kept, that is amount given minus change. For
        ' example, 200 given with 30 returned gives 170, and with no change the amount given is
        ' taken whole.
        Dim paiment As Double = 0

        If Form.rendu_dbl.Value = 0 Then
            paiment = Form.donne_dbl.Value
        Else
            paiment = Form.donne_dbl.Value - Form.rendu_dbl.Value
        End If

        ' A positive net is booked as an Encaissement with sign 1. Zero or a negative net is
        ' booked as a Décaissement with sign -1 and the amount negated, so -40 is recorded as 40
        ' leaving the till and zero as a 0 Décaissement. Both are linked to LastOrder and the
        ' client id.
        If paiment > 0 Then
            ReglementModule.Creer("Encaissement", Now.Date, "Caisse", "Encaissement Comptoir " & Num_effet_lbl.Text, Num_effet_lbl.Text, Client_lbl.Text, "ESPECE", "", id_tiers_lbl.Text, "", "", "", "", LastOrder, 1, paiment, Vendeur_name_lbl.Text)
        Else
            ReglementModule.Creer("Décaissement", Now.Date, "Caisse", "Encaissement Comptoir " & Num_effet_lbl.Text, Num_effet_lbl.Text, Client_lbl.Text, "ESPECE", "", id_tiers_lbl.Text, "", "", "", "", LastOrder, -1, paiment * -1, Vendeur_name_lbl.Text)
        End If


        ' The ticket prints only if the box is still ticked after the dialog and an order id
        ' exists.
        If Form.Imprimer_Check.Checked And LastOrder <> "" Then
            ImpressionModule.imprimer_Effet("TICKET", LastOrder)
        End If

        ' The OPEN_DRAWER bit reuses the drawer button's handler with the same sender and event
        ' arguments.
        If Parametre.GetByDESIGPAR("OPEN_DRAWER")(0)("VALPAR_BIT") Then OpenCashdrawer_btn_Click(sender, e)

        ' The form is cleared for the next sale. If any sales are on hold, the held-sales dialog
        ' opens straight away.
        ViderLeBon()

        Beep()

        If Effet.GetListEnAttente("VENTE", "").Rows.Count > 0 Then BonEnAttente_btn_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Uses the same client dialog setup as checkout. Closing without selecting keeps the current
    ''' client.
    ''' </summary>
    Private Sub SelectTiers_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ListeClients_btn.Click
        Dim ChoixClientForm As New ChoixClientForm
        ChoixClientForm.Sortir_btn.Visible = False
        ChoixClientForm.Supprimer_btn.Visible = False
        ChoixClientForm.Edit_btn.Visible = False
        ChoixClientForm.Select_btn.Visible = True
        ChoixClientForm.TYPETIERS = "CLIENT"
        ChoixClientForm.ShowDialog(Me)
        If ChoixClientForm.selectionner Then
            id_tiers_lbl.Text = ChoixClientForm.TiersDataGridViewX.CurrentRow.Cells("id").Value
            Client_lbl.Text = ChoixClientForm.TiersDataGridViewX.CurrentRow.Cells("nom").Value
            tiers_Solde_DBL.Value = ChoixClientForm.TiersDataGridViewX.CurrentRow.Cells("Solde").Value

        End If
    End Sub
    ''' <summary>
    ''' Reprints the ticket of the stored sale only; a sale not yet saved (empty IdTextBox) does
    ''' nothing.
    ''' </summary>
    Private Sub Preview_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Preview_btn.Click
        If IdTextBox.Text <> "" Then
            ImpressionModule.imprimer_Effet("TICKET", IdTextBox.Text)
        End If

    End Sub
    ''' <summary>
    ''' Seeds the quantity dialog with units per carton, cartons per pallet and the current
    ''' quantity, reading DBNull as 0. First_load is set false before showing. On validation it
    ''' writes back the quantity plus the carton and pallet counts, then recomputes totals.
    ''' </summary>
    Private Sub Quantite_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Quantite_btn.Click
        If LigneArticles_Grid.RowCount = 0 Then Exit Sub
        Dim Form As New QuantiteForm
        Form.Qte_Input.Focus()
        Form.Carto = CDbl(If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("U_Carton").Value), LigneArticles_Grid.CurrentRow.Cells("U_Carton").Value, 0))
        Form.Palet = CDbl((If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("Cart_Palet").Value), LigneArticles_Grid.CurrentRow.Cells("Cart_Palet").Value, 0)))
        Form.Qte_Input.Value = CDbl((If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("Quantite").Value), LigneArticles_Grid.CurrentRow.Cells("Quantite").Value, 0)))
        Form.First_load = False

        Form.ShowDialog()
        If Form.Valider Then
            LigneArticles_Grid.CurrentRow.Cells("Quantite").Value = Form.Qte_Input.Value
            LigneArticles_Grid.CurrentRow.Cells("Carton").Value = Form.Carton_dbl.Value
            LigneArticles_Grid.CurrentRow.Cells("Palette").Value = Form.Palette_dbl.Value
            CalculeTotale()
        End If
    End Sub
    ''' <summary>
    ''' Moves the current cell to the quantite cell of the row above, which also moves CurrentRow,
    ''' the row that the other line buttons edit. On the first row nothing happens.
    ''' </summary>
    Private Sub UpLigne_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UpLigne_btn.Click
        If LigneArticles_Grid.RowCount = 0 Then Exit Sub

        If LigneArticles_Grid.CurrentRow.Index > 0 Then
            LigneArticles_Grid.CurrentCell = LigneArticles_Grid.Rows(LigneArticles_Grid.CurrentRow.Index - 1).Cells("quantite")
        End If

    End Sub
    ''' <summary>
    ''' Mirror of the up button; on the last row it does nothing.
    ''' </summary>
    Private Sub DownLine_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DownLine_btn.Click
        If LigneArticles_Grid.RowCount = 0 Then Exit Sub

        If LigneArticles_Grid.CurrentRow.Index < LigneArticles_Grid.RowCount - 1 Then
            LigneArticles_Grid.CurrentCell = LigneArticles_Grid.Rows(LigneArticles_Grid.CurrentRow.Index + 1).Cells("quantite")
        End If
    End Sub
    ''' <summary>
    ''' Of the line buttons here, only the price button fills montant_ht and benefice on the row
    ''' itself before recomputing totals. A DBNull price is shown as 0.
    ''' </summary>
    Private Sub Prix_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Prix_btn.Click
        If LigneArticles_Grid.RowCount = 0 Then Exit Sub
        Dim Form As New PrixForm
        Form.Prix_Input.Focus()
        Form.Prix_Input.Value = CDbl(If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("Prix_u").Value), LigneArticles_Grid.CurrentRow.Cells("Prix_u").Value, 0))
        Form.ShowDialog()
        If Form.Valider Then
            LigneArticles_Grid.CurrentRow.Cells("Prix_u").Value = Form.Prix_Input.Value

            ' montant_ht is quantity times the new price less the Ris percent, as CalculeTotale
            ' reckons it, and benefice is that amount minus PMP times quantity. For example,
            ' quantity 3, price 10 and Ris 10 give 27, and with a PMP of 7 the profit is 27 - 21 = 6.
            Dim mon As Object = LigneArticles_Grid.CurrentRow.Cells("Quantite").Value * Form.Prix_Input.Value * (1 - LigneArticles_Grid.CurrentRow.Cells("Ris").Value / 100)
            Dim bef As Object = mon - (LigneArticles_Grid.CurrentRow.Cells("PMP").Value * LigneArticles_Grid.CurrentRow.Cells("Quantite").Value)
            LigneArticles_Grid.CurrentRow.Cells("montant_ht").Value = mon
            LigneArticles_Grid.CurrentRow.Cells("benefice").Value = bef
            CalculeTotale()
        End If
    End Sub
    ''' <summary>
    ''' Cancels the current sale. A stored sale is removed through Effet.Supprimer, and if that
    ''' returns False the sale stays on screen.
    ''' </summary>
    Private Sub Vider_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Vider_btn.Click
        If Not Vider_btn.Enabled Then
            Exit Sub
        End If
        If IdTextBox.Text <> "" Then
            If Not Effet.Supprimer(IdTextBox.Text) Then
                Exit Sub
            End If
        Else
            ' An unsaved sale needs confirmation. Cancel keeps it, and any other result goes on to
            ' clear the grid.
            Dim fmsg As New MsgBoxForm
            fmsg.Entete_lbl.Text = "Annuler le bon en cours"
            fmsg.Texte_lbl.Text = "Voullez-vous vraiment annuler le bon en cours ?"
            fmsg.ShowDialog()
            If fmsg.DialogResult = Windows.Forms.DialogResult.OK Then

            ElseIf fmsg.DialogResult = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If
        ' After clearing, held sales are offered the same way as after checkout.
        ViderLeBon()
        If Effet.GetListEnAttente("VENTE", "").Rows.Count > 0 Then BonEnAttente_btn_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Edits only the line's text, with DBNull shown as empty. Totals are not recomputed because no
    ''' amount changes.
    ''' </summary>
    Private Sub Designation_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Designation_btn.Click
        If LigneArticles_Grid.RowCount = 0 Then Exit Sub

        Dim Form As New DesignationForm
        Form.Designation_txt.Text = CStr(If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("designation").Value), LigneArticles_Grid.CurrentRow.Cells("designation").Value, ""))
        Form.ShowDialog()
        If Form.valider Then
            LigneArticles_Grid.CurrentRow.Cells("designation").Value = Form.Designation_txt.Text
        End If

    End Sub
    ''' <summary>
    ''' Seeds the discount dialog with the unit price, both as the input and as prix_u, along with
    ''' the percent (Ris) and the amount (RIS_CHIFFRE), each DBNull read as 0. On validation both
    ''' the percent and the amount are stored before totals are recomputed.
    ''' </summary>
    Private Sub Remise_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Remise_btn.Click
        If LigneArticles_Grid.RowCount = 0 Then Exit Sub
        Dim Form As New RemiseForm
        Form.Prix_Input_dbl.Value = CDbl(If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("prix_u").Value), LigneArticles_Grid.CurrentRow.Cells("prix_u").Value, 0))
        Form.prix_u = CDbl(If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("prix_u").Value), LigneArticles_Grid.CurrentRow.Cells("prix_u").Value, 0))
        Form.Prix_Input_dbl.Focus()
        Form.Pourcentage_dbl.Focus()
        Form.Pourcentage_dbl.Value = CDbl(If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("ris").Value), LigneArticles_Grid.CurrentRow.Cells("ris").Value, 0))

        Form.RemiseMontant_dbl.Focus()
        Form.RemiseMontant_dbl.Value = CDbl(If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("RIS_CHIFFRE").Value), LigneArticles_Grid.CurrentRow.Cells("RIS_CHIFFRE").Value, 0))

        Form.ShowDialog()
        If Form.valider Then

            LigneArticles_Grid.CurrentRow.Cells("Ris").Value = Form.Pourcentage_dbl.Value
            LigneArticles_Grid.CurrentRow.Cells("RIS_CHIFFRE").Value = Form.RemiseMontant_dbl.Value
            CalculeTotale()
        End If
    End Sub
    ''' <summary>
    ''' The timer acts once, because it stops itself on its first tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        Timer1.Stop()
    End Sub
    ''' <summary>
    ''' The product search dialog is owned by this form and opens with the current search text. The
    ''' price column follows ModePrix_btn.Tag: Détail uses Prix 1, Demi-gros uses Prix 2 and Gros
    ''' uses Prix 3. Any other tag leaves Prix_Input unchanged, and the line is added with whatever
    ''' value it already holds.
    ''' </summary>
    Private Sub ListeArticle_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ListeArticle_btn.Click
        Dim ComptoirListPro As New ComptoirListProduct()

        ComptoirListPro.Owner = Me
        ComptoirListPro.Recherche_txt.Text = Recherche_txt.Text
        ComptoirListPro.ShowDialog()
        If ComptoirListPro.sELECTIONNER Then

            If ComptoirListPro.ArticleGridView.RowCount > 0 Then


                If ModePrix_btn.Tag = "Détail" Then
                    Prix_Input.Value = CDbl(ComptoirListPro.ArticleGridView.Rows(ComptoirListPro.ArticleGridView.CurrentRow.Index).Cells("Prix 1").Value)
                ElseIf ModePrix_btn.Tag = "Demi-gros" Then
                    Prix_Input.Value = CDbl(ComptoirListPro.ArticleGridView.Rows(ComptoirListPro.ArticleGridView.CurrentRow.Index).Cells("Prix 2").Value)
                ElseIf ModePrix_btn.Tag = "Gros" Then
                    Prix_Input.Value = CDbl(ComptoirListPro.ArticleGridView.Rows(ComptoirListPro.ArticleGridView.CurrentRow.Index).Cells("Prix 3").Value)
                End If

                ' Every product picked from the list is added as one unit with its ID, and the
                ' quantity can be changed afterwards with the quantity button.
                Qte_Input.Value = 1


                Ajouter_Ligne(Qte_Input.Value, Prix_Input.Value, ComptoirListPro.ArticleGridView.Rows(ComptoirListPro.ArticleGridView.CurrentRow.Index).Cells("ID").Value)
            End If
        End If
        ' The dialog is disposed explicitly, since a form shown with ShowDialog is not disposed
        ' when it closes.
        ComptoirListPro.Dispose()

    End Sub
    ''' <summary>
    ''' Unless the current type is "Bon de livraison", the sale is saved and flagged as on hold once
    ''' it has an id. The grid is cleared in every case.
    ''' </summary>
    Private Sub MettreAttente_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MettreAttente_btn.Click
        If type_effet <> "Bon de livraison" Then
            SauvegarderBon()
            If IdTextBox.Text <> "" Then Effet.METTRE_ATTENTE(IdTextBox.Text, True)
        End If
        ViderLeBon()
        Beep()

    End Sub
    ''' <summary>
    ''' current_preparation passes the id of the sale now open to the held-sales dialog.
    ''' </summary>
    Private Sub BonEnAttente_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BonenAttente_btn.Click
        Dim form As New BonAttenteForm
        form.current_preparation = IdTextBox.Text
        form.ShowDialog()
        If form.sELECTIONNER Then
            ' If the grid holds lines, the current sale is saved and cleared before the chosen
            ' held sale is loaded, so nothing on screen is lost.
            If LigneArticles_Grid.RowCount > 0 Then
                SauvegarderBon()
                ViderLeBon()

            End If
            ChargerBon(form.ArticleGridView.CurrentRow.Cells("ID").Value)
        End If
        form.Dispose()
    End Sub
    ''' <summary>
    ''' Runs for any numeric id, including ones set in code. Name and balance come from Tiers, and
    ''' the balance is hidden for the client named comptoir or Comptoir. A non-numeric or unknown id
    ''' leaves the labels as they are.
    ''' </summary>
    Private Sub id_tiers_lbl_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles id_tiers_lbl.TextChanged
        If IsNumeric(id_tiers_lbl.Text) Then

            Dim t As DataTable = Tiers.GetTiersByID(id_tiers_lbl.Text)
            If t.Rows.Count > 0 Then
                Client_lbl.Text = t(0)("nom")
                If Client_lbl.Text = "comptoir" Or Client_lbl.Text = "Comptoir" Then
                    tiers_Solde_DBL.Visible = False
                    Solde_lbl.Visible = False
                Else
                    tiers_Solde_DBL.Visible = True
                    Solde_lbl.Visible = True
                End If
                tiers_Solde_DBL.Value = t(0)("Solde")
            End If
        End If
    End Sub
    ''' <summary>
    ''' All six favourite buttons share this handler. A Tag above 0 is passed to CHARGER_BTNS, while
    ''' 0 or less does nothing.
    ''' </summary>
    Private Sub FAV_x_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FAV_6_btn.Click, FAV_4_btn.Click, FAV_5_btn.Click, FAV_3_btn.Click, FAV_2_btn.Click, FAV_1_btn.Click
        If sender.Tag > 0 Then
            CHARGER_BTNS(sender.Tag)
        End If
    End Sub
    ''' <summary>
    ''' Adds one unit of the product whose id is in Tag, priced by Article.GetProduitPromotionPrice
    ''' for the current price mode in ModePrix_btn.Tag.
    ''' </summary>
    Private Sub ButtonX12_Click(ByVal sender As Object, ByVal e As EventArgs)
        If sender.Tag > 0 Then
            Dim remiseLigne As Double = 0
            Ajouter_Ligne(1, Article.GetProduitPromotionPrice(sender.Tag, ModePrix_btn.Tag), sender.Tag)
        End If
    End Sub

End Class
