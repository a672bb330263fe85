' Copies a sale document's lines into a new maximized child form, opens a modal line editor on the
' selected grid row, and recomputes the document's totals from the Ligne_VenteDataGridViewX grid.
' GenererEffet reads the lines and header for the ID in IdTextBox, hands the header to LoadForm
' and fills the new form's grid cell by cell, then calls that form's calculer_verssement before
' showing it. EditerChargerLigne seeds an AjoutArticleEffetVenteProduction dialog from the current
' row and calls calculer once the dialog closes. calculer rewrites each row's VAT and TTC cells,
' then sums them into the total inputs together with a capped cash stamp, and ends by calling
' calculer_verssement. TYPEEFFET gates generation and decides whether margins are kept or zeroed.
Partial Public Class FormEffetProduction
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' Generation runs only when TYPEEFFET is "VENTE" and Me.Tag is not 0. Type becomes the new
    ''' form's document label, and the current ID is stored in the new form's AssocieTextBoxX so the
    ''' copy points back to this document.
    ''' </summary>
    Private Sub GenererEffet(Type As String)
        If TYPEEFFET = "VENTE" Then
            If Not Me.Tag = 0 Then
                If TYPEEFFET = "VENTE" Then

                    ' Users without the PVentesCreate privilege get the NonAutorise message, and
                    ' nothing is created.
                    If Test_Previlege(My.Settings.UserName, "PVentesCreate") = False Then

                        MsgBox(My.Settings.NonAutorise)
                        Exit Sub
                    End If


                End If

                ' The checkbox test holds whether ValiderCheckBox is checked or not. The copy
                ' therefore proceeds whenever IdTextBox is non-empty, and an empty ID shows the
                ' message below.
                If (ValiderCheckBox.Checked Or Not ValiderCheckBox.Checked) And IdTextBox.Text <> "" Then
                    ' A separate form instance receives the copy, and this form's grid and fields
                    ' are only read.
                    Dim frm_facture = New FormEffetProduction

                    frm_facture.MdiParent = Principale
                    frm_facture.WindowState = FormWindowState.Maximized

                    Dim lign_vente_table = Effet.Get_Ligne_Effet_ByID(IdTextBox.Text)
                    Dim vente_table = Effet.GetEffetByID(IdTextBox.Text)

                    ' LoadForm fills the new form from the header table first. IdTextBox is then
                    ' cleared and Tag set to 0, so the copy carries no ID of its own while
                    ' AssocieTextBoxX keeps the source ID.
                    LoadForm(frm_facture, vente_table)
                    frm_facture.IdTextBox.Text = ""
                    ' The number of decimal places for VAT rounding comes from the first row of
                    ' the "TTC precision" parameter.
                    Dim precision As Integer = Parametre.GetByDESIGPAR("TTC precision")(0).Item("VALPAR")
                    frm_facture.Tag = 0
                    frm_facture.TYPEEFFET = TYPEEFFET
                    frm_facture.Type_effetLabel1.Text = Type
                    frm_facture.AssocieTextBoxX.Text = IdTextBox.Text
                    ' Each source line becomes one grid row. num is read from RowCount after the
                    ' Add, which gives 1-based numbering in source order.
                    For k = 0 To lign_vente_table.Rows.Count - 1
                        frm_facture.Ligne_VenteDataGridViewX.Rows.Add()
                        With frm_facture.Ligne_VenteDataGridViewX.Rows(frm_facture.Ligne_VenteDataGridViewX.RowCount - 1)
                            .Cells("num").Value = frm_facture.Ligne_VenteDataGridViewX.RowCount
                            .Cells("id_article").Value = lign_vente_table(k)("id_article")
                            .Cells("reference").Value = lign_vente_table(k)("reference")
                            .Cells("designation").Value = lign_vente_table(k)("designation")
                            .Cells("quantite").Value = lign_vente_table(k)("quantite")
                            .Cells("prix_u").Value = lign_vente_table(k)("prix_u")
                            .Cells("tva").Value = lign_vente_table(k)("tva")
                            .Cells("ris").Value = lign_vente_table(k)("ris")
                            .Cells("ris_chiffre").Value = lign_vente_table(k)("ris_chiffre")
                            .Cells("montant_ht").Value = lign_vente_table(k)("montant_ht")
                            ' The grid's benefice column takes the source marge field.
                            .Cells("benefice").Value = lign_vente_table(k)("marge")
                            .Cells("pourcentage_marge").Value = lign_vente_table(k)("pourcentage_marge")
                            .Cells("Unite").Value = lign_vente_table(k)("UNITE")
                            .Cells("Poids").Value = lign_vente_table(k)("Poids")
                            .Cells("Carton").Value = lign_vente_table(k)("Carton")
                            .Cells("CodeBarre").Value = lign_vente_table(k)("CodeBarre")
                            .Cells("Palette").Value = lign_vente_table(k)("Palette")
                            .Cells("PMP").Value = lign_vente_table(k)("PMP")
                            .Cells("U_Carton").Value = lign_vente_table(k)("U_Carton")
                            .Cells("Cart_Palet").Value = lign_vente_table(k)("Cart_Palet")
                            .Cells("U_Poids").Value = lign_vente_table(k)("U_Poids")

                            ' Stored TTC and MONTANT_TVA values are used when present. When they
                            ' are null, they are rebuilt from montant_ht and tva: for example,
                            ' montant_ht 100, tva 19 and precision 2 give MONTANT_TVA 19 and TTC
                            ' 119.
                            .Cells("TTC").Value = If(IsDBNull(lign_vente_table(k)("TTC")), lign_vente_table(k)("montant_ht") + Math.Round(lign_vente_table(k)("montant_ht") * lign_vente_table(k)("tva") / 100, precision), lign_vente_table(k)("TTC"))
                            .Cells("MONTANT_TVA").Value = If(IsDBNull(lign_vente_table(k)("MONTANT_TVA")), Math.Round(lign_vente_table(k)("montant_ht") * lign_vente_table(k)("tva") / 100, precision), lign_vente_table(k)("MONTANT_TVA"))
                            .Cells("preparer").Value = (lign_vente_table(k)("PREPARER"))
                            ' Null net weights default to 0, so these cells always hold numbers.
                            .Cells("U_Poids_net").Value = If(IsDBNull(lign_vente_table(k)("U_Poids_net")), 0, lign_vente_table(k)("U_Poids_net"))
                            .Cells("Poids_net").Value = If(IsDBNull(lign_vente_table(k)("Poids_net")), 0, lign_vente_table(k)("Poids_net"))

                        End With

                    Next

                    'calcul montants

                    frm_facture.calculer_verssement()
                    ' Payment figures are computed on the new form before it is shown. Its
                    ' calculer is not called here, so the TTC and VAT cells keep the copied or
                    ' rebuilt values.
                    frm_facture.Show()
                Else
                    MsgBox("Vous devez valider la pièce avantde générer une facture")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does nothing on an empty grid. Otherwise it edits the current row through a modal dialog
    ''' whose EditLigne holds that row's index and whose Tag is 1, with the dialog's stock grid and
    ''' search box disabled.
    ''' </summary>
    Private Sub EditerChargerLigne()
        If Ligne_VenteDataGridViewX.Rows.Count > 0 Then


            Dim ajout_article_vente As New AjoutArticleEffetVenteProduction

            ajout_article_vente.EditLigne = Ligne_VenteDataGridViewX.CurrentRow.Index
            ajout_article_vente.Tag = 1
            ajout_article_vente.Owner = Me
            ajout_article_vente.StockDataGridViewX.Enabled = False
            ajout_article_vente.Rechercher_txt.Enabled = False
            ajout_article_vente.IDTextBox.Text = Ligne_VenteDataGridViewX.CurrentRow.Cells("id_article").Value.ToString
            ajout_article_vente.Prix_venteDoubleInput.Value = Ligne_VenteDataGridViewX.CurrentRow.Cells("prix_u").Value
            ajout_article_vente.LibelleTextBox.Text = Ligne_VenteDataGridViewX.CurrentRow.Cells("designation").Value.ToString
            ajout_article_vente.ReferenceTextBox.Text = Ligne_VenteDataGridViewX.CurrentRow.Cells("reference").Value.ToString
            ' Null unit weights and null carton, palette and PMP values fall back to 0 before they
            ' are written to the dialog.
            ajout_article_vente.U_Poids_dbl.Text = If(IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("U_poids").Value), 0, Ligne_VenteDataGridViewX.CurrentRow.Cells("U_poids").Value)
            ajout_article_vente.U_Poids_Net_dbl.Text = If(IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("U_poids_net").Value), 0, Ligne_VenteDataGridViewX.CurrentRow.Cells("U_poids_net").Value)
            ajout_article_vente.U_Carton_dbl.Text = If(IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("U_Carton").Value), 0, Ligne_VenteDataGridViewX.CurrentRow.Cells("U_Carton").Value)
            ajout_article_vente.Cart_Palet_dbl.Text = If(IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("Cart_Palet").Value), 0, Ligne_VenteDataGridViewX.CurrentRow.Cells("Cart_Palet").Value)

            ajout_article_vente.Quantite_dbl.Value = Ligne_VenteDataGridViewX.CurrentRow.Cells("quantite").Value
            ajout_article_vente.Carton_Double.Value = If(Not IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("carton").Value), Ligne_VenteDataGridViewX.CurrentRow.Cells("carton").Value, 0)
            ajout_article_vente.Palette_dbl.Value = If(IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("Palette").Value), 0, Ligne_VenteDataGridViewX.CurrentRow.Cells("Palette").Value)

            ajout_article_vente.Prix_venteDoubleInput.Value = Ligne_VenteDataGridViewX.CurrentRow.Cells("prix_u").Value

            ajout_article_vente.BARCODETextBoxX.Text = If(Not IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("Codebarre").Value.ToString), Ligne_VenteDataGridViewX.CurrentRow.Cells("Codebarre").Value.ToString, "")
            ajout_article_vente.TvaDoubleInput.Value = Ligne_VenteDataGridViewX.CurrentRow.Cells("TVA").Value
            ' The dialog's TTC is recomputed from the unit price rounded to 2 places, not copied
            ' from the row. For example, prix_u 12.5 and TVA 19 give 12.5 * 1.19 = 14.875.
            ajout_article_vente.TTC_Double.Value = Math.Round(ajout_article_vente.Prix_venteDoubleInput.Value, 2) * (1 + ajout_article_vente.TvaDoubleInput.Value / 100)
            ajout_article_vente.PMP_dbl.Value = If(IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("PMP").Value), 0, Ligne_VenteDataGridViewX.CurrentRow.Cells("PMP").Value)

            ajout_article_vente.RIS_dbl.Value = Ligne_VenteDataGridViewX.CurrentRow.Cells("ris").Value
            ' The discount amount is per unit: RIS 5 on prix_u 200 gives 10. Weights are unit
            ' weight times quantity, so 0.5 by 8 units gives 4.
            ajout_article_vente.Ris_chifre_dbl.Value = ajout_article_vente.RIS_dbl.Value * ajout_article_vente.Prix_venteDoubleInput.Value / 100
            ajout_article_vente.Poids_Double.Text = ajout_article_vente.U_Poids_dbl.Value * ajout_article_vente.Quantite_dbl.Value
            ajout_article_vente.Poids_net_dbl.Text = ajout_article_vente.U_Poids_Net_dbl.Value * ajout_article_vente.Quantite_dbl.Value
            ' A proforma sets the dialog's TYPEEFFET to "0". Other document types leave the
            ' dialog's value as it is.
            If Type_effetLabel1.Text = "Proforma de vente" Then
                ajout_article_vente.TYPEEFFET = "0"
            End If
            ' Lot ID, lot code and expiry date fall back to empty text when the row holds DBNull.
            ajout_article_vente.LOTID_txt.Text = If(Not IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("LOTID").Value), Ligne_VenteDataGridViewX.CurrentRow.Cells("LOTID").Value, "")
            ajout_article_vente.CodeLot_txt.Text = If(Not IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("LOTCODE").Value), Ligne_VenteDataGridViewX.CurrentRow.Cells("LOTCODE").Value, "")
            ajout_article_vente.ExpireLe_dt.Text = If(Not IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("DATEPEREMP").Value), Ligne_VenteDataGridViewX.CurrentRow.Cells("DATEPEREMP").Value, "")

            ' ShowDialog blocks until the dialog closes, so calculer sees the grid as the dialog
            ' left it.
            ajout_article_vente.ShowDialog()
            calculer()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds every row's VAT and TTC from montant_ht, then writes the sums, stamp, net to pay,
    ''' remainder, margin and discount figures into the form's inputs.
    ''' </summary>
    Public Sub calculer()
        Dim montant_ht As Double = 0
        Dim tva As Double = 0
        Dim timbre As Double = 0
        Dim net_payer As Double = 0
        Dim benefice As Double = 0
        Dim ris_chiffre As Double = 0
        Dim marge As Double = 0
        ' Rounding is done per row, so the VAT total is the sum of rounded row amounts rather than
        ' a rounding of the summed base.
        Dim Precision As Integer = Parametre.GetByDESIGPAR("TTC precision")(0).Item("VALPAR")
        For i = 0 To Ligne_VenteDataGridViewX.RowCount - 1
            ' Row VAT is montant_ht * tva / 100 rounded to Precision, and TTC is that amount plus
            ' montant_ht. Both values overwrite whatever the cells held.
            Ligne_VenteDataGridViewX.Item("MONTANT_TVA", i).Value = Math.Round(Ligne_VenteDataGridViewX.Item("montant_ht", i).Value * (Ligne_VenteDataGridViewX.Item("tva", i).Value / 100), Precision)
            Ligne_VenteDataGridViewX.Item("TTC", i).Value = Ligne_VenteDataGridViewX.Item("MONTANT_TVA", i).Value + Ligne_VenteDataGridViewX.Item("montant_ht", i).Value

            montant_ht += Ligne_VenteDataGridViewX.Item("montant_ht", i).Value
            tva += (Ligne_VenteDataGridViewX.Item("MONTANT_TVA", i).Value)

            ' The discount total is recomputed from price, quantity and rate, for example 50 * 4 *
            ' 10 / 100 = 20, rounded per row. The ris_chiffre cells are not summed.
            ris_chiffre += Math.Round(Ligne_VenteDataGridViewX.Item("prix_u", i).Value * Ligne_VenteDataGridViewX.Item("quantite", i).Value * (Ligne_VenteDataGridViewX.Item("ris", i).Value / 100), Precision)
            ' Margins count only for "VENTE". For other types, each row's benefice cell is set to
            ' 0 and the total stays 0.
            If TYPEEFFET = "VENTE" Then
                benefice += Ligne_VenteDataGridViewX.Item("benefice", i).Value
            Else
                benefice = 0
                Ligne_VenteDataGridViewX.Item("benefice", i).Value = 0

            End If
        Next
        tva = tva


        ' A stamp applies only to cash payment. It is 1% of HT plus TVA, plus 0.01: for example,
        ' 1000 + 190 gives 11.9 + 0.01 = 11.91.
        If ModePaiement_txt.Text = "ESPECE" Then

            timbre = (montant_ht + tva) / 100 + (100 / 10000)

        End If
        ' The stamp is capped at 2500, which is reached once HT plus TVA is 249999 or more.
        If timbre > 2500 Then
            timbre = 2500
        End If
        net_payer = montant_ht + tva + timbre

        ' The remaining amount is the net to pay minus the payment already entered, and it goes
        ' negative when the payment exceeds the net.
        ResteDoubleInput.Value = net_payer - PayementDoubleInput.Value
        TimbreDoubleInput.Value = timbre
        Montant_htDoubleInput.Value = montant_ht
        TVADoubleInput.Value = tva
        Net_payerDoubleInput.Value = net_payer
        BeneficeDoubleInput.Value = benefice
        Ris_chiffreDoubleInput.Value = ris_chiffre

        ' The discount share is taken over HT plus the discount: HT 900 and discount 100 give 10.
        ' A zero denominator yields 0.
        Ris_pourcentageDoubleInput.Value = If(montant_ht + ris_chiffre <> 0, ris_chiffre * 100 / (montant_ht + ris_chiffre), 0)
        ' calculer_verssement runs only after every total input above has been set.
        calculer_verssement()
    End Sub

End Class
