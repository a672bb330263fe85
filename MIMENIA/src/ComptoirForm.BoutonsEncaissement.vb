' Handles the counter form's checkout, line-editing and article-search buttons. Checkout validates
' the total, makes sure a client is chosen, opens the payment dialog, then creates or updates the
' delivery note through Effet, records a cash settlement through ReglementModule, and optionally
' prints and opens the drawer before clearing the note. The line-editing handlers change the
' current row of LigneArticles_Grid through small dialogs and then call CalculeTotale so the
' totals follow the grid. A timer-driven search fills SearchListeArticle_Grid and formats its
' columns from stored parameters. LastOrder carries the saved note's id from checkout to the
' preview button.
Imports DevComponents.DotNetBar
Imports System.Management
Imports DevComponents.DotNetBar.Controls
Imports System.Drawing.Text
Partial Public Class ComptoirForm
    Inherits System.Windows.Forms.Form

    Private Sub Ebcaisser_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ebcaisser_btn.Click

        ' A zero or negative total is rejected before any dialog opens or anything is written.
        If Total_ttc_dbl.Value <= 0 Then
            MsgBox("Le montant doit etre > 0", vbCritical)
            Exit Sub
        End If

        ' When DIRECT_PAYEMENT is off, a client must be picked now, and closing the picker without
        ' selecting aborts the whole checkout. When it is on, the client already on the form is
        ' kept and is only checked further down.
        If Not Parametre.GetByDESIGPAR("DIRECT_PAYEMENT")(0)("VALPAR_BIT") Then
            Dim f As New ChoixClientForm
            f.Sortir_btn.Visible = False
            f.Supprimer_btn.Visible = False
            f.Edit_btn.Visible = False
            f.Select_btn.Visible = True
            f.TYPETIERS = "CLIENT"
            f.ShowDialog(Me)
            If f.selectionner = True Then
                ' The picker's current row supplies the id, name and balance; the balance is later
                ' passed to Effet with the note.
                Me.id_tiers_lbl.Text = f.TiersDataGridViewX.CurrentRow.Cells("id").Value
                Client_lbl.Text = f.TiersDataGridViewX.CurrentRow.Cells("nom").Value
                Me.tiers_Solde_DBL.Value = f.TiersDataGridViewX.CurrentRow.Cells("Solde").Value

            Else
                Exit Sub
            End If
        End If

        Dim f2 As New FormEncaisserTPV
        ' The print box starts from the IMPRIMER TICKET parameter, but the cashier can change it
        ' in the dialog, and its final state decides printing below.
        f2.Imprimer_Check.Checked = Parametre.GetByDESIGPAR("IMPRIMER TICKET")(0)("VALPAR_BIT")


        f2.Total_dbl.Value = Total_ttc_dbl.Value

        ' If GLOBAL_PAYEMENT exists and is true, the given amount is prefilled with the full
        ' total. If the row is absent, it is created through Parametre.Inserer and this checkout
        ' goes on without prefilling.
        If Parametre.GetByDESIGPAR("GLOBAL_PAYEMENT").Rows.Count > 0 Then
            If Parametre.GetByDESIGPAR("GLOBAL_PAYEMENT")(0)("VALPAR_BIT") Then
                f2.donne_dbl.Value = Me.Total_ttc_dbl.Value
            End If
        Else
            Parametre.Inserer("GLOBAL_PAYEMENT", 0, False, "")
        End If

        ' Cancelling the payment dialog leaves the current note untouched on the form.
        If f2.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        ' The total is checked again just before anything is saved.
        If Total_ttc_dbl.Value <= 0 Then
            MsgBox("Le montant doit etre > 0", vbCritical)
            Exit Sub
        End If

        ' An empty id is reached when DIRECT_PAYEMENT skipped the picker and no client was chosen
        ' earlier with SelectTiers_btn.
        If Me.id_tiers_lbl.Text = "" Then
            MsgBox("Vous devez choisir un Tiers", vbCritical)
            Exit Sub
        End If
        Dim depid_source As Integer = -1
        Dim num_effet As String = ""
        ' An empty IdTextBox marks a new note. Effet.Creer's result becomes LastOrder, and the
        ' number shown on the form is read from num_effet after the call. The given and change
        ' amounts from the payment dialog and the POS session id go in with the lines grid.
        If Me.IdTextBox.Text = "" Then
            LastOrder = Effet.Creer("", "Bon de livraison", num_effet, Now.Date, Val(id_tiers_lbl.Text), Client_lbl.Text, Val(total_av_remise_dbl.Value), Me.Total_ttc_dbl.Value, "", "A TERME", 0, Total_ttc_dbl.Value, Val(tiers_Solde_DBL.Value), 0, 0, 0, Double.Parse(Me.Remise_dbl.Value), Me.Observation_txt.Text, "", 0, My.Settings.UserName, 0, False, False, False, False, False, "", "", "", "", "", "", False, False, False, False, False, False, False, False, False, False, False, "", False, "", "", LigneArticles_Grid, "", 0, "", "", "", "", SOURCE_DEPID, DEST_DEPID, "", "", "", f2.donne_dbl.Value, f2.rendu_dbl.Value, Me.pos_session_id, Nothing)
            Me.Num_effet_lbl.Text = num_effet
        Else
            ' For a note that already has an id, Modifier is called with the same values and the
            ' existing number. LastOrder is then overwritten with the id text, so the settlement
            ' and printing use that id whatever Modifier returns.
            LastOrder = Effet.Modifier(Me.IdTextBox.Text, "", "Bon de livraison", Me.Num_effet_lbl.Text, Now.Date, Val(id_tiers_lbl.Text), Client_lbl.Text, Val(total_av_remise_dbl.Value), Me.Total_ttc_dbl.Value, "", "A TERME", 0, Total_ttc_dbl.Value, Val(tiers_Solde_DBL.Value), 0, 0, 0, Double.Parse(Me.Remise_dbl.Value), Me.Observation_txt.Text, "", 0, My.Settings.UserName, 0, False, False, False, False, False, "", "", "", "", "", "", False, False, False, False, False, False, False, False, False, False, False, "", False, "", "", LigneArticles_Grid, "", 0, "", "", "", "", SOURCE_DEPID, DEST_DEPID, "", "", "", f2.donne_dbl.Value, f2.rendu_dbl.Value, Me.pos_session_id, Nothing)
            num_effet = Num_effet_lbl.Text
            LastOrder = Me.IdTextBox.Text

        End If

        ' The settlement amount is the given amount when the dialog leaves the change at 0, and
        ' the total otherwise, so returned change is not counted. For example, total 80, given
        ' 100, change 20 gives 80; given 50 with change 0 gives 50.
        Dim Bor As Double = 0
        If f2.rendu_dbl.Value = 0 Then
            Bor = f2.donne_dbl.Value
        Else
            Bor = f2.Total_dbl.Value
        End If

        ' Nothing is recorded when the amount is 0, so the note stays entirely on account.
        If Bor > 0 Then
            ' A cash settlement into Caisse is recorded, tied to the note through LastOrder and
            ' labelled with its number.
            ReglementModule.Creer("Encaissement", Now.Date, "Caisse", "Encaissement Comptoir " & num_effet, num_effet, Client_lbl.Text, "ESPECE", "", id_tiers_lbl.Text, "", "", "", "", LastOrder, 1, Bor, My.Settings.UserName)
        End If


        ' Printing needs both the checkbox and a non-empty LastOrder.
        If f2.Imprimer_Check.Checked And LastOrder <> "" Then
            ImpressionModule.imprimer_Effet("Bon de livraison", LastOrder)
        End If

        ' The drawer is opened by reusing ButtonX1's click handler.
        If Parametre.GetByDESIGPAR("OPEN_DRAWER")(0)("VALPAR_BIT") Then
            ButtonX1_Click(sender, e)
        End If
        ' The form is cleared only after saving and printing, which read its fields and LastOrder.
        ViderLeBon()
        Beep()

        ' If sale notes are still pending, control passes to ButtonX11's click handler.
        If Effet.GetListEnAttente("VENTE", "").Rows.Count > 0 Then
            ButtonX11_Click(sender, e)
        End If

    End Sub

    ''' <summary>
    ''' Space in the search grid picks the highlighted article, the same way a double-click does.
    ''' Focus ends on Qte_Input with quantity 1. The unit handlers in this file only recompute when
    ''' their own control has focus.
    ''' </summary>
    Private Sub ListeArticle_Grid_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchListeArticle_Grid.KeyUp
        If e.KeyCode = Keys.Space And SearchListeArticle_Grid.RowCount > 0 Then
            Change_article(False, 0)
            Qte_Input.Focus()
            Qte_Input.Value = 1
            Carton_dbl.Focus()

            Qte_Input.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter in the carton field moves on to the price field.
    ''' </summary>
    Private Sub Carton_dbl_KeyUp(sender As Object, e As KeyEventArgs) Handles Carton_dbl.KeyUp
        If e.KeyCode = Keys.Enter Then

            Prix_Input.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Only a change the user makes in the focused carton field converts units, so values set by
    ''' the palette handler don't loop back here. Quantity = cartons × Carto, palettes = cartons /
    ''' Palet, pieces = cartons × Piece. For example, Carto 12, Palet 40, Piece 6 and 2 cartons give
    ''' 24, 0.05 and 12.
    ''' </summary>
    Private Sub Carton_dbl_ValueChanged(sender As Object, e As EventArgs) Handles Carton_dbl.ValueChanged
        If Carton_dbl.Focused Then

            If Carto <> 0 Then

                Qte_Input.Value = Carton_dbl.Value * Carto
                If Palet <> 0 Then
                    Palette_dbl.Value = Carton_dbl.Value / Palet
                Else
                    Palette_dbl.Value = 0
                End If

                If Piece <> 0 Then
                    Piece_dbl.Value = Carton_dbl.Value * Piece
                Else
                    Piece_dbl.Value = 0
                End If


            Else
                ' With Carto at 0, no conversion is possible, so every unit field is reset and a
                ' beep warns the user.
                Piece_dbl.Value = 0
                Carton_dbl.Value = 0
                Palette_dbl.Value = 0
                Qte_Input.Value = 0

                Beep()
            End If
        End If
    End Sub

    Private Sub Parametres_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Reference_txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reference_txt.TextChanged

    End Sub

    ''' <summary>
    ''' Toggles the search grid between a collapsed height of 8 and a full height of 242.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If SearchListeArticle_Grid.Height > 20 Then
            SearchListeArticle_Grid.Height = 8
        Else
            SearchListeArticle_Grid.Height = 242
        End If

    End Sub

    ''' <summary>
    ''' Shared by two buttons. Closing the picker without selecting leaves the current client in
    ''' place.
    ''' </summary>
    Private Sub SelectTiers_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectTiers_btn.Click, ListeClients_btn.Click
        Dim f As New ChoixClientForm
        f.Sortir_btn.Visible = False
        f.Supprimer_btn.Visible = False
        f.Edit_btn.Visible = False
        f.Select_btn.Visible = True
        f.TYPETIERS = "CLIENT"
        f.ShowDialog(Me)
        If f.selectionner = True Then
            Me.id_tiers_lbl.Text = f.TiersDataGridViewX.CurrentRow.Cells("id").Value
            Me.Client_lbl.Text = f.TiersDataGridViewX.CurrentRow.Cells("nom").Value
            Me.tiers_Solde_DBL.Value = f.TiersDataGridViewX.CurrentRow.Cells("Solde").Value
        End If
    End Sub

    Private Sub LigneArticles_Grid_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LigneArticles_Grid.CellClick
        If Me.LigneArticles_Grid.RowCount > 0 Then
            ' Shows the last price at which the clicked line's article was sold to the current
            ' client id, which may still be empty.
            DernierPrix_lbl.Text = Article.GetLastSalesPrice(LigneArticles_Grid.CurrentRow.Cells("id_article").Value.ToString, id_tiers_lbl.Text)

        End If
    End Sub

    Private Sub ListeArticle_Grid_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles SearchListeArticle_Grid.CellContentClick

    End Sub

    ''' <summary>
    ''' The palette field drives the others. Cartons = palettes × Palet, then pieces and quantity
    ''' are worked out from the new carton count. For example, Palet 40, Piece 6, Carto 12 and 1
    ''' palette give 40 cartons, 240 pieces and quantity 480. Carton_dbl is not focused here, so its
    ''' own handler does not recompute.
    ''' </summary>
    Private Sub Palette_dbl_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Palette_dbl.ValueChanged

        If Palette_dbl.Focused Then

            If Palet <> 0 Then

                Carton_dbl.Value = Palette_dbl.Value * Palet
                If Piece <> 0 Then
                    Piece_dbl.Value = Carton_dbl.Value * Piece
                Else
                    Piece_dbl.Value = 0
                End If

                If Carto <> 0 Then
                    Qte_Input.Value = Carton_dbl.Value * Carto

                Else
                    ' With Carto at 0, cartons, palettes and quantity are cleared, but the piece
                    ' count just computed stays.
                    Carton_dbl.Value = 0
                    Palette_dbl.Value = 0
                    Qte_Input.Value = 0

                    Beep()
                End If
            Else
                ' With Palet at 0, no conversion is possible, so every unit field is reset.
                Piece_dbl.Value = 0
                Carton_dbl.Value = 0
                Palette_dbl.Value = 0
                Qte_Input.Value = 0
                Beep()
            End If


        End If

    End Sub

    Private Sub ListeDesArticlesVendusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeDesArticlesVendusToolStripMenuItem.Click
        Dim Frm As New ETAT_VETE_FORM
        Frm.TYPEEFFET = "VENTE"
        Frm.Text = "Etat des ventes"
        Frm.ShowDialog()
    End Sub

    Private Sub Preview_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Preview_btn.Click
        ' Does nothing while LastOrder is empty; otherwise it previews the last note saved at
        ' checkout.
        If LastOrder <> "" Then
            ImpressionModule.Apercu_Effete("Bon de livraison", LastOrder)
        End If
    End Sub

    Private Sub Quantite_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Quantite_btn.Click
        If LigneArticles_Grid.RowCount > 0 Then
            Dim f As New QuantiteForm
            f.Qte_Input.Focus()
            ' Null cells become 0 before the per-carton and per-palette factors and the quantity
            ' are handed to QuantiteForm.
            f.Carto = IIf(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("U_Carton").Value), LigneArticles_Grid.CurrentRow.Cells("U_Carton").Value, 0)
            f.Palet = IIf(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("Cart_Palet").Value), LigneArticles_Grid.CurrentRow.Cells("Cart_Palet").Value, 0)
            f.Qte_Input.Value = IIf(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("Quantite").Value), LigneArticles_Grid.CurrentRow.Cells("Quantite").Value, 0)
            f.First_load = False
            f.ShowDialog()
            ' Only quantity, cartons and palettes are written back; the line's amounts are then
            ' recomputed by CalculeTotale.
            If f.Valider Then
                LigneArticles_Grid.CurrentRow.Cells("Quantite").Value = f.Qte_Input.Value
                LigneArticles_Grid.CurrentRow.Cells("Carton").Value = f.Carton_dbl.Value
                LigneArticles_Grid.CurrentRow.Cells("Palette").Value = f.Palette_dbl.Value
                CalculeTotale()
            End If
        End If
    End Sub

    Private Sub UpLigne_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpLigne_btn.Click
        If LigneArticles_Grid.RowCount > 0 Then
            ' Moves the selection up a row; on the first row it stays put.
            If LigneArticles_Grid.CurrentRow.Index > 0 Then
                LigneArticles_Grid.CurrentCell = LigneArticles_Grid.Rows(LigneArticles_Grid.CurrentRow.Index - 1).Cells(0)
            End If
        End If
    End Sub

    Private Sub DownLine_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownLine_btn.Click
        If LigneArticles_Grid.RowCount > 0 Then
            ' Moves the selection down a row; on the last row it stays put.
            If LigneArticles_Grid.CurrentRow.Index < LigneArticles_Grid.RowCount - 1 Then
                LigneArticles_Grid.CurrentCell = LigneArticles_Grid.Rows(LigneArticles_Grid.CurrentRow.Index + 1).Cells(0)
            End If
        End If
    End Sub

    Private Sub Prix_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prix_btn.Click
        If LigneArticles_Grid.RowCount > 0 Then
            Dim f As New PrixForm
            f.Prix_Input.Focus()
            ' A null unit price starts the dialog at 0.
            f.Prix_Input.Value = IIf(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("Prix_u").Value), LigneArticles_Grid.CurrentRow.Cells("Prix_u").Value, 0)
            f.ShowDialog()
            If f.Valider Then
                Me.LigneArticles_Grid.CurrentRow.Cells("Prix_u").Value = f.Prix_Input.Value
                ' Line amount = quantity × new price less Ris percent, as CalculeTotale reckons it.
                ' Profit = that amount − PMP × quantity,
                ' e.g. qty 3, price 10, Ris 0, PMP 6 gives 30 and 12.
                Dim MontantHT As Object = (Me.LigneArticles_Grid.CurrentRow.Cells("Quantite").Value * f.Prix_Input.Value) * (1 - IIf(Not IsDBNull(Me.LigneArticles_Grid.CurrentRow.Cells("Ris").Value), Me.LigneArticles_Grid.CurrentRow.Cells("Ris").Value, 0) / 100)
                Dim Benefice As Object = MontantHT - LigneArticles_Grid.CurrentRow.Cells("PMP").Value * LigneArticles_Grid.CurrentRow.Cells("Quantite").Value
                Me.LigneArticles_Grid.CurrentRow.Cells("montant_ht").Value = MontantHT
                Me.LigneArticles_Grid.CurrentRow.Cells("benefice").Value = Benefice
                CalculeTotale()
            End If
        End If
    End Sub

    Private Sub Total_ttc_dbl_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Total_ttc_dbl.ValueChanged

    End Sub

    Private Sub Vider_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Vider_btn.Click
        ' Clearing needs a Yes in the confirmation, because the lines are dropped unsaved.
        If MsgBox("Voullez-vous vraiment annuler le bon en cours ?", MsgBoxStyle.YesNo, "Annuler le bon en cours") = MsgBoxResult.Yes Then

            ViderLeBon()
        End If
    End Sub

    Private Sub Designation_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Designation_btn.Click
        If LigneArticles_Grid.RowCount > 0 Then
            Dim f As New DesignationForm
            ' A null designation opens the dialog with empty text.
            f.Designation_txt.Text = IIf(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("designation").Value), LigneArticles_Grid.CurrentRow.Cells("designation").Value, "")
            f.ShowDialog()
            If f.valider Then

                LigneArticles_Grid.CurrentRow.Cells("designation").Value = f.Designation_txt.Text

            End If
        End If
    End Sub

    Private Sub Remise_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Remise_btn.Click
        If LigneArticles_Grid.RowCount > 0 Then
            Dim f As New RemiseForm
            ' The unit price is given both as the displayed value and as prix_u. Each field gets
            ' focus before its value is set, so the values are set in the order price, percentage,
            ' amount.
            f.Prix_Input_dbl.Value = IIf(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("prix_u").Value), LigneArticles_Grid.CurrentRow.Cells("prix_u").Value, 0)
            f.prix_u = IIf(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("prix_u").Value), LigneArticles_Grid.CurrentRow.Cells("prix_u").Value, 0)
            f.Prix_Input_dbl.Focus()
            f.Pourcentage_dbl.Focus()

            f.Pourcentage_dbl.Value = IIf(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("ris").Value), LigneArticles_Grid.CurrentRow.Cells("ris").Value, 0)
            f.RemiseMontant_dbl.Focus()
            f.RemiseMontant_dbl.Value = IIf(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("RIS_CHIFFRE").Value), LigneArticles_Grid.CurrentRow.Cells("RIS_CHIFFRE").Value, 0)
            f.ShowDialog()
            ' Both the percentage and the fixed discount amount are written back, and
            ' CalculeTotale then reckons the totals from them.
            If f.valider Then
                LigneArticles_Grid.CurrentRow.Cells("Ris").Value = f.Pourcentage_dbl.Value
                LigneArticles_Grid.CurrentRow.Cells("RIS_CHIFFRE").Value = f.RemiseMontant_dbl.Value
                CalculeTotale()
            End If
        End If
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' The timer stops itself, so each start gives a single search.
        Timer1.Stop()

        ' The grid is emptied first, so a failed or skipped search leaves no stale results.
        SearchListeArticle_Grid.DataSource = ""

        Try


            ' Empty search text clears the selected article's id, designation and reference
            ' instead of searching.
            If Recherche_txt.Text <> "" Then

                If Me.Designation_Radio.Checked Then
                    SearchListeArticle_Grid.DataSource = Article.GetArticleByLibelle(Recherche_txt.Text)
                ElseIf Me.CodeBarre_Radio.Checked Then
                    ' Barcode search passes -1 as the second argument.
                    SearchListeArticle_Grid.DataSource = Article.GetByBARCODE(Recherche_txt.Text, -1)
                ElseIf Me.Prix_Radio.Checked Then
                    ' Price mode accepts only numeric text; anything else shows an error and
                    ' clears the box.
                    If IsNumeric(Recherche_txt.Text) Then
                        Dim where As String = ""


                        ' As in the simplified counter: the price with "." as decimal mark filters the
                        ' whole article list, read as the designation search reads it with an empty text.
                        where = " Prix_vente = " & CDbl(Recherche_txt.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & " "
                        SearchListeArticle_Grid.DataSource = New DataView(Article.GetArticleByLibelle(""), where, "", DataViewRowState.CurrentRows)

                    Else
                        MsgBox("Veuillez introduire une valeur numérique", vbCritical + vbOKOnly, "Erreur (Valeur numérique obligatoire)")
                        Recherche_txt.Text = ""
                        Recherche_txt.Focus()

                    End If
                End If


            Else
                ID_txt.Text = ""
                designation_txt.Text = ""

                Me.Reference_txt.Text = ""
            End If

            ' Stored parameters 4 to 7 each hold a comma-separated list with one entry per column:
            ' an integer list, decimals, visibility and width. count is clamped to the shortest
            ' list and to the grid's column count, so no index runs past either.
            If SearchListeArticle_Grid.Columns.Count > 0 Then
                Dim tEntier As New DataTable
                Dim tdecimal As New DataTable
                Dim tvisible As New DataTable
                Dim twidth As New DataTable
                tEntier = Parametre.GetByID(4)
                tdecimal = Parametre.GetByID(5)
                tvisible = Parametre.GetByID(6)
                twidth = Parametre.GetByID(7)
                ' The integer list is used only for its length in the clamping.
                Dim Entier As String() = Split(tEntier(0)("VALPAR_STRING"), ",")
                Dim decimal_ As String() = Split(tdecimal(0)("VALPAR_STRING"), ",")
                Dim visible As String() = Split(tvisible(0)("VALPAR_STRING"), ",")
                Dim width As String() = Split(twidth(0)("VALPAR_STRING"), ",")
                Dim count As Integer = Entier.Length


                If count > decimal_.Length Then
                    count = decimal_.Length
                End If
                If count > visible.Length Then
                    count = visible.Length

                End If
                If count > width.Length Then
                    count = width.Length
                End If

                If count > SearchListeArticle_Grid.Columns.Count Then
                    count = SearchListeArticle_Grid.Columns.Count
                End If
                Dim Nbrdecimal As String = ""

                For i As Integer = 0 To count - 1
                    ' Each column has its own Try, so a malformed entry skips only that column.
                    Try
                        SearchListeArticle_Grid.Columns(i).Visible = IIf(Integer.Parse(visible(i)) = 0, False, True)

                        SearchListeArticle_Grid.Columns(i).Width = Integer.Parse(width(i))
                        Nbrdecimal = ""
                        ' A decimal count d of 0 or more builds a right-aligned format. 0 gives "#
                        ' ##0"; 2 gives "# ##0." at n=0 and a "0" each at n=1 and n=2, making "#
                        ' ##0.00". A negative count leaves the column's format and alignment as
                        ' they were.
                        If Integer.Parse(decimal_(i)) >= 0 Then
                            For n As Integer = 0 To Integer.Parse(decimal_(i))
                                If Integer.Parse(decimal_(i)) = 0 Then
                                    Nbrdecimal = "# ##0"
                                Else
                                    If n = 0 Then
                                        Nbrdecimal = "# ##0."
                                    Else
                                        Nbrdecimal &= "0"
                                    End If
                                End If
                            Next
                            SearchListeArticle_Grid.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            SearchListeArticle_Grid.Columns(i).DefaultCellStyle.Format = Nbrdecimal
                        End If
                    Catch ex As Exception
                    End Try
                Next
            End If
        Catch ex As Exception
            ' Any failure during the search or formatting clears the search text.
            Recherche_txt.Text = ""
        End Try
    End Sub

    Private Sub ListeArticle_Grid_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles SearchListeArticle_Grid.CellDoubleClick
        ' Double-clicking a result picks that article, as the Space key does.
        Change_article(False, 0)
        Qte_Input.Focus()
        Qte_Input.Value = 1
        Carton_dbl.Focus()

        Qte_Input.Focus()
    End Sub
End Class
