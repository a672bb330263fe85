' Saves the point-of-sale order shown in the form and loads a stored order back into it.
' SauvegarderBon reads the client, the totals and the article grid, then either creates a new
' "preparation" order through Effet when IdTextBox is empty or rewrites the order whose ID that
' box holds. ChargerBon clears the form, fetches the order and its lines by ID, fills the grid one
' row per line and ends with CalculeTotale so the totals match the lines. IdTextBox is the state
' the two methods share: ChargerBon fills it, and after a first save it holds the new ID, so the
' next save updates instead of creating.
Imports MIMENIA.Globals
Imports MimeNia.BLL

Partial Public Class POSFormbis
    Inherits System.Windows.Forms.Form

    Private Sub SauvegarderBon()
        ' An empty grid ends the save silently, before the client check runs.
        If LigneArticles_Grid.Rows.Count = 0 Then
            Exit Sub
        End If
        ' id_tiers_lbl holds the client ID, and it is passed through Val, so only an empty label
        ' is rejected here.
        If id_tiers_lbl.Text = "" Then
            MsgBox("Vous devez choisir un Client", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If LigneArticles_Grid.RowCount = 0 Then
            MsgBox("Vous devez choisir au moins un article", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim y As Integer = -1
        If IdTextBox.Text = "" Then
            Dim numEffet As String = Numerotation.GetNumEffet("preparation")
            ' A new order takes the next "preparation" number, and the ID that Creer returns is
            ' kept in LastOrder.
            LastOrder = Effet.Creer("", "preparation", numEffet, Now, Val(id_tiers_lbl.Text), Client_lbl.Text, Double.Parse(total_av_remise_dbl.Value), Total_ttc_dbl.Value, "", "A TERME", 0, Total_ttc_dbl.Value, Double.Parse(tiers_Solde_DBL.Value), 0, 0, 0, Double.Parse(Remise_dbl.Value), Observation_txt.Text, "", 0, Vendeur_name_lbl.Text, 0, False, False, False, False, False, "", "", "", "", "", "", False, False, False, False, False, False, False, False, False, False, False, "", False, "", "", LigneArticles_Grid, "", 0, "", "", "", "", SOURCE_DEPID, DEST_DEPID, "", "", "", 0, 0, pos_session_id, Nothing)
            ' Storing the new ID sends any later save of this order down the update branch.
            IdTextBox.Text = LastOrder
            Num_effet_lbl.Text = ""
        Else
            ' An update keeps the number stored with the order, so saving it again leaves its
            ' number as it was.
            Dim numEffet As String = Effet.GetEffetByID(IdTextBox.Text)(0)("num_effet").ToString
            ' Both branches pass the same long argument list, so a field added to one call must be
            ' added to the other in the same position.
            Effet.Modifier(IdTextBox.Text, "", "", numEffet, Now, Val(id_tiers_lbl.Text), Client_lbl.Text, Val(total_av_remise_dbl.Value), Total_ttc_dbl.Value, "", "A TERME", 0, Total_ttc_dbl.Value, Val(tiers_Solde_DBL.Value), 0, 0, 0, Double.Parse(Remise_dbl.Value), Observation_txt.Text, "", 0, Vendeur_name_lbl.Text, 0, False, False, False, False, False, "", "", "", "", "", "", False, False, False, False, False, False, False, False, False, False, False, "", False, "", "", LigneArticles_Grid, "", 0, "", "", "", "", SOURCE_DEPID, DEST_DEPID, "", "", "", 0, 0, pos_session_id, Nothing)
        End If

        Beep()
    End Sub
    Private Sub ChargerBon(ByVal EFFETID As String)
        If LigneArticles_Grid.Columns.Count = 0 Then
            Exit Sub
        End If
        ' The form is cleared first so lines from a previous order are not left in the grid under
        ' the loaded order.
        ViderLeBon()
        Dim myDataEffet As DataTable = Effet.GetEffetByID(EFFETID)
        Dim myDataLigneEffet As DataTable = Effet.Get_Ligne_Effet_ByID(myDataEffet(0).Item("ID"))
        IdTextBox.Text = myDataEffet(0).Item("ID")
        ' The label gets a freshly fetched "Bon de livraison" number, not the num_effet stored
        ' with the loaded order.
        Num_effet_lbl.Text = Numerotation.GetNumEffet("Bon de livraison")
        id_tiers_lbl.Text = myDataEffet(0).Item("id_tiers")
        ''''''''''''''''''ttc(param)
        If IdTextBox.Text <> "" Then
            ' Loading an order calls METTRE_ATTENTE with False on its ID.
            Effet.METTRE_ATTENTE(IdTextBox.Text, False)
        End If
        ' The rounding precision is read once from the first parameter row and is then used for
        ' every line.
        Dim precisionTTC As Integer = Parametre.GetByDESIGPAR("TTC precision")(0).Item("VALPAR")

        Dim RowIndex As Integer
        For RowIndex = 0 To myDataLigneEffet.Rows.Count - 1
            LigneArticles_Grid.Rows.Add()
            With LigneArticles_Grid.Rows(LigneArticles_Grid.RowCount - 1)
                ' Row numbers start at 1, because the row count already includes the row just
                ' added.
                .Cells("num").Value = LigneArticles_Grid.RowCount
                .Cells("id_article").Value = myDataLigneEffet(RowIndex).Item("id_article")
                .Cells("reference").Value = myDataLigneEffet(RowIndex).Item("reference")
                .Cells("designation").Value = myDataLigneEffet(RowIndex).Item("designation")
                .Cells("quantite").Value = myDataLigneEffet(RowIndex).Item("quantite")
                .Cells("prix_u").Value = myDataLigneEffet(RowIndex).Item("prix_u")
                .Cells("tva").Value = myDataLigneEffet(RowIndex).Item("tva")
                .Cells("ris").Value = myDataLigneEffet(RowIndex).Item("ris")
                .Cells("ris_chiffre").Value = myDataLigneEffet(RowIndex).Item("ris_chiffre")
                .Cells("montant_ht").Value = myDataLigneEffet(RowIndex).Item("montant_ht")
                .Cells("benefice").Value = myDataLigneEffet(RowIndex).Item("marge")
                .Cells("pourcentage_marge").Value = myDataLigneEffet(RowIndex).Item("pourcentage_marge")
                .Cells("Unite").Value = myDataLigneEffet(RowIndex).Item("UNITE")
                .Cells("Poids").Value = myDataLigneEffet(RowIndex).Item("Poids")
                .Cells("Carton").Value = myDataLigneEffet(RowIndex).Item("Carton")
                .Cells("CodeBarre").Value = myDataLigneEffet(RowIndex).Item("CodeBarre")
                .Cells("Palette").Value = myDataLigneEffet(RowIndex).Item("Palette")
                .Cells("PMP").Value = myDataLigneEffet(RowIndex).Item("PMP")
                .Cells("U_Carton").Value = myDataLigneEffet(RowIndex).Item("U_Carton")
                .Cells("Cart_Palet").Value = myDataLigneEffet(RowIndex).Item("Cart_Palet")
                .Cells("U_Poids").Value = myDataLigneEffet(RowIndex).Item("U_Poids")
                ''''''''''''''''''ttc(param)'''''''''''''''''''''''''''''
                .Cells("TTC").Value = If(IsDBNull(myDataLigneEffet(RowIndex).Item("TTC")), myDataLigneEffet(RowIndex).Item("montant_ht") + Math.Round(myDataLigneEffet(RowIndex).Item("montant_ht") * myDataLigneEffet(RowIndex).Item("tva") / 100, precisionTTC), myDataLigneEffet(RowIndex).Item("TTC"))
                .Cells("MONTANT_TVA").Value = If(IsDBNull(myDataLigneEffet(RowIndex).Item("MONTANT_TVA")), Math.Round(myDataLigneEffet(RowIndex).Item("montant_ht") * myDataLigneEffet(RowIndex).Item("tva") / 100, precisionTTC), myDataLigneEffet(RowIndex).Item("MONTANT_TVA"))
                .Cells("preparer").Value = myDataLigneEffet(RowIndex).Item("PREPARER")
                .Cells("stockTailleID").Value = myDataLigneEffet(RowIndex).Item("stockTailleID")
                ' Each row keeps its stored line ID and is marked "ok" in to_update.
                .Cells("IDLigne").Value = myDataLigneEffet(RowIndex).Item("ID") : .Cells("to_update").Value = "ok"
            End With


        Next






        ' Totals are recomputed from the filled grid instead of being read from the order record.
        CalculeTotale()

    End Sub

End Class
