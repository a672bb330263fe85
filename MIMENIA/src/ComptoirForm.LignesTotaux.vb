' Builds the line items of a counter sale in LigneArticles_Grid and keeps its footer totals up to
' date. Ajouter_Ligne checks the article chosen in ID_txt against its stock, a parameter and its
' price. In barcode mode it may add the quantity to an existing unprepared row; otherwise it
' appends a new row. It then clears the entry controls and calls CalculeTotale, which recomputes
' every row's amounts and numbering and fills the totals. Closing the form first asks for
' confirmation.
Partial Public Class ComptoirForm
    Inherits System.Windows.Forms.Form

#Region "Function"
    Private Sub Ajouter_Ligne()
        ' Any exception, including an article lookup that returns no row so AR(0) fails, ends in
        ' the Catch with only a beep. A row already added is not removed.
        Try
            If ID_txt.Text <> "" Then
                '************************Verification du stock**************************
                Dim AR As New DataTable
                AR = Article.GetArticleByID(ID_txt.Text)

                ' A quantity of zero or less adds nothing; only the designation field is cleared
                ' below.
                If Qte_Input.Value > 0 Then

                    Dim Valpar As DataTable
                    ' When parameter 2's VALPAR_BIT is true, the stock checks are skipped, so
                    ' stock may go negative.
                    Valpar = Parametre.GetByID(2)

                    '****************Article stockable ***********************
                    If (((AR(0).Item("Qt_stock") - Qte_Input.Value < 0) And AR(0).Item("Type") = "Article")) And Not Valpar(0).Item("VALPAR_BIT") Then
                        MsgBox("La quantite est <= 0")
                        Exit Sub
                    ElseIf (((AR(0).Item("Qt_stock") - Qte_Input.Value = 0 And AR(0).Item("Qt_stock") <= 0)) And AR(0).Item("Type") = "Article") And Not Valpar(0).Item("VALPAR_BIT") Then
                        MsgBox("La quantite est <= 0")
                        Exit Sub
                    ElseIf (Prix_Input.Value <= 0 And CodeBarre_Radio.Checked = False) Then
                        Dim reponse As MsgBoxResult
                        reponse = MsgBox("Le montant est <= 0, Voulez-vous continuer", MsgBoxStyle.YesNo)
                        If reponse = MsgBoxResult.No Then Exit Sub
                    End If
                    '***************************************************************

                    Dim montant_ht As Double
                    ' This HT value comes from the SousTo control; CalculeTotale later overwrites
                    ' the row's montant_ht from price, discount and quantity.
                    montant_ht = SousTo.Value

                    Dim benefice As Double
                    ' Profit is HT minus average purchase price times quantity, with a missing PMP
                    ' counted as 0. Example: HT 100, PMP 15 and quantity 4 give 100 - 60 = 40.
                    benefice = montant_ht - (If(Not (IsDBNull(AR(0).Item("Prix_achat_moyen"))), AR(0).Item("Prix_achat_moyen"), 0) * Qte_Input.Value)

                    '**************** pour le check du code barre pour pas ajouter dans les lignes,(Montant_ht=0)********************************
                    If CodeBarre_Radio.Checked = True AndAlso If(Not (IsDBNull(AR(0).Item("BARCODE"))), AR(0).Item("BARCODE"), "") <> "XXX" Then
                        Dim ligne As Object
                        For Each ligne In LigneArticles_Grid.Rows
                            ' Empty preparer cells are set to False so the comparison below holds.
                            ' Rows already marked True are never merged.
                            If IsNothing(ligne.Cells("preparer").value) Then
                                ligne.Cells("preparer").value = False
                            ElseIf IsDBNull(ligne.Cells("preparer").value) Then
                                ligne.Cells("preparer").value = False
                            End If
                            If ligne.Cells("id_article").value = ID_txt.Text And ligne.Cells("preparer").value = False Then
                                ' Weights follow the new quantity. Example: U_Poids 2.5 and
                                ' quantity 3 + 2 = 5 give Poids 12.5.
                                ligne.Cells("quantite").Value += Qte_Input.Value
                                ligne.Cells("Poids").Value = ligne.Cells("U_Poids").Value * ligne.Cells("quantite").Value
                                ligne.Cells("Poids_net").Value = ligne.Cells("U_Poids_net").Value * ligne.Cells("quantite").Value
                                ' The entry controls are reset the same way as after a new row.
                                ID_txt.Text = ""
                                Recherche_txt.Text = ""
                                Qte_Input.Value = 0
                                Carton_dbl.Value = 0

                                Palette_dbl.Value = 0

                                Prix_Input.Value = 0
                                TVA_dbl.Value = 0
                                Remise_Input.Value = 0
                                designation_txt.Text = ""
                                Recherche_txt.Focus()
                                Carto = 0
                                ' This recomputes the merged row's amounts and the footer totals.
                                CalculeTotale()
                                LigneArticles_Grid.CurrentCell = ligne.Cells("quantite")
                                ' Leaving here skips adding a new row and the last-price lookup.
                                Exit Sub
                            End If
                        Next

                    End If
                    '***********************************************************
                    LigneArticles_Grid.Rows.Add()
                    Dim poidsUnitaire, poidsNetUnitaire As Double

                    ' A missing weight becomes 0, so the line weight is 0 too.
                    poidsUnitaire = If(Not (IsDBNull(AR(0).Item("Poids"))), AR(0).Item("Poids"), 0)
                    poidsNetUnitaire = If(Not (IsDBNull(AR(0).Item("Poids_net"))), AR(0).Item("Poids_net"), 0)

                    With LigneArticles_Grid.Rows(LigneArticles_Grid.RowCount - 1)

                        .Cells("num").Value = ""
                        .Cells("id_article").Value = ID_txt.Text
                        .Cells("reference").Value = Reference_txt.Text
                        .Cells("designation").Value = designation_txt.Text
                        .Cells("quantite").Value = Qte_Input.Value
                        .Cells("prix_u").Value = Prix_Input.Value

                        .Cells("Poids").Value = (poidsUnitaire * Qte_Input.Value)
                        .Cells("Carton").Value = Carton_dbl.Value
                        .Cells("Palette").Value = Palette_dbl.Value

                        ' VAT is kept only when the "VENTE TTC" parameter bit is set; otherwise 0
                        ' makes CalculeTotale compute no tax for the line.
                        .Cells("tva").Value = If(Parametre.GetByDESIGPAR("VENTE TTC")(0).Item("VALPAR_BIT"), TVA_dbl.Value, 0)
                        .Cells("ris").Value = Remise_Input.Value
                        ' This is the discount per unit. Example: 10% on 50 gives 5.
                        .Cells("ris_chiffre").Value = Remise_Input.Value / 100 * Prix_Input.Value
                        .Cells("montant_ht").Value = montant_ht
                        .Cells("benefice").Value = benefice
                        .Cells("pourcentage_marge").Value = 0
                        .Cells("unite").Value = If(Not (IsDBNull(AR(0).Item("UNITE"))), AR(0).Item("UNITE"), "")
                        .Cells("CodeBarre").Value = If(Not (IsDBNull(AR(0).Item("barcode"))), AR(0).Item("barcode"), "")
                        .Cells("PMP").Value = If(Not (IsDBNull(AR(0).Item("Prix_achat_moyen"))), AR(0).Item("Prix_achat_moyen"), 0)
                        .Cells("U_Carton").Value = If(Not (IsDBNull(AR(0).Item("Carton"))), AR(0).Item("Carton"), 0)
                        .Cells("Cart_Palet").Value = If(Not (IsDBNull(AR(0).Item("Qt_Palette"))), AR(0).Item("Qt_Palette"), 0)
                        .Cells("U_Poids").Value = poidsUnitaire
                        .Cells("Poids_net").Value = (poidsNetUnitaire * Qte_Input.Value)
                        .Cells("U_Poids_net").Value = poidsNetUnitaire

                    End With

                    ' Clears the entry controls so the next article can be scanned or searched.
                    ID_txt.Text = ""
                    Recherche_txt.Text = ""
                    Qte_Input.Value = 0
                    Carton_dbl.Value = 0

                    Palette_dbl.Value = 0

                    Prix_Input.Value = 0
                    TVA_dbl.Value = 0
                    Remise_Input.Value = 0

                    Recherche_txt.Focus()

                    LigneArticles_Grid.CurrentCell = LigneArticles_Grid.Rows(LigneArticles_Grid.RowCount - 1).Cells("Designation")

                    ' Carto is form-level state shared with the rest of the class and is reset
                    ' after each line.
                    Carto = 0
                    CalculeTotale()

                End If

                designation_txt.Text = ""

                If LigneArticles_Grid.RowCount > 0 Then
                    ' Shows the last price this customer (id_tiers_lbl) paid for the article on
                    ' the current row.
                    DernierPrix_lbl.Text() = Article.GetLastSalesPrice(LigneArticles_Grid.CurrentRow.Cells("id_article").Value.ToString, id_tiers_lbl.Text)

                End If

            Else
                MsgBox("Veuillez choisir un article", MsgBoxStyle.Critical, "Erreur")
            End If

        Catch ex As Exception

            Beep()
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds every row from prix_u, ris, quantite, tva and PMP, so edits made in the grid or by
    ''' a merge feed straight into the totals.
    ''' </summary>
    Private Sub CalculeTotale()
        Dim TotalHT As Double = 0
        Dim TotalREMISE As Double = 0
        Dim Totaltva As Double = 0
        Dim valTtc As Integer

        ' A first pass fills empty preparer cells so later checks compare booleans.
        For row1 As Integer = 0 To LigneArticles_Grid.RowCount - 1
            If IsNothing(LigneArticles_Grid.Rows(row1).Cells("preparer").Value) Then
                LigneArticles_Grid.Rows(row1).Cells("preparer").Value = False
            ElseIf IsDBNull(LigneArticles_Grid.Rows(row1).Cells("preparer").Value) Then
                LigneArticles_Grid.Rows(row1).Cells("preparer").Value = False
            End If
        Next

        ' The number of decimals used to round each row's VAT comes from the "TTC precision"
        ' parameter.
        valTtc = Parametre.GetByDESIGPAR("TTC precision")(0).Item("VALPAR")

        For row As Integer = 0 To LigneArticles_Grid.Rows.Count - 1
            ' Example: prix_u 50, ris 10, quantite 3, tva 20, PMP 30 give RIS_CHIFFRE 5,
            ' montant_ht 135, MONTANT_TVA 27, benefice 135 - 90 = 45 and TTC 162.
            LigneArticles_Grid("RIS_CHIFFRE", row).Value = LigneArticles_Grid("prix_u", row).Value * (LigneArticles_Grid("ris", row).Value / 100)
            LigneArticles_Grid("montant_ht", row).Value = (LigneArticles_Grid("prix_u", row).Value - LigneArticles_Grid("RIS_CHIFFRE", row).Value) * LigneArticles_Grid("quantite", row).Value
            LigneArticles_Grid("MONTANT_TVA", row).Value = Math.Round(((LigneArticles_Grid("montant_ht", row).Value * LigneArticles_Grid("tva", row).Value) / 100), valTtc)
            LigneArticles_Grid("benefice", row).Value = (LigneArticles_Grid("prix_u", row).Value - LigneArticles_Grid("RIS_CHIFFRE", row).Value) * LigneArticles_Grid("quantite", row).Value - LigneArticles_Grid("PMP", row).Value * LigneArticles_Grid("quantite", row).Value
            LigneArticles_Grid("TTC", row).Value = LigneArticles_Grid("montant_ht", row).Value + LigneArticles_Grid("MONTANT_TVA", row).Value
            TotalHT += LigneArticles_Grid("montant_ht", row).Value
            ' Total discount is the per-unit discount times quantity, 5 × 3 = 15 in the example,
            ' so total_av_remise becomes 135 + 15 = 150.
            TotalREMISE += (LigneArticles_Grid("RIS_CHIFFRE", row).Value * LigneArticles_Grid("quantite", row).Value)
            ' VAT is summed unrounded here, so TotalTVA can differ slightly from the sum of the
            ' rounded MONTANT_TVA cells.
            Totaltva += (LigneArticles_Grid("montant_ht", row).Value * (LigneArticles_Grid("tva", row).Value / 100))
            ' Rows are renumbered from 1 on every pass, so the numbers stay in sequence after rows
            ' are added or merged.
            LigneArticles_Grid("num", row).Value = row + 1
        Next


        Nb_Ligne_dbl.Value = LigneArticles_Grid.RowCount
        total_av_remise_dbl.Value = TotalHT + TotalREMISE
        TotalTVA_dbl.Value = Totaltva
        Remise_dbl.Value = TotalREMISE
        ' The TTC total uses the unrounded VAT sum, not the per-row TTC cells.
        Total_ttc_dbl.Value = TotalHT + Totaltva

        Recherche_txt.Focus()

    End Sub
#End Region
#Region "Form"
    ''' <summary>
    ''' Answering No cancels the close; Yes lets it go ahead without saving anything here.
    ''' </summary>
    Private Sub ComptoirForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim reponse As MsgBoxResult
        reponse = MsgBox("Voulez vous vraiment fermer la fenetre de Comptoir", MsgBoxStyle.YesNo, "Fermeture de comptoir")
        If reponse = MsgBoxResult.No Then
            e.Cancel = True


        End If
    End Sub
#End Region
End Class
