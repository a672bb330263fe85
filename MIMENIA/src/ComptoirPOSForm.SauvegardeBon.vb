' Saves the delivery note shown on the point-of-sale form and loads an existing note back into it.
' SauvegarderBon requires a client and at least one grid line. When IdTextBox is empty it creates
' a record through Effet.Creer and writes the returned identifier and number back onto the form;
' otherwise it updates the record named by IdTextBox through Effet.Modifier. ChargerBon clears the
' form, reads the header and its lines by identifier, fills the grid, and then recalculates the
' totals. IdTextBox is the shared state that decides between creating and updating.
Partial Public Class ComptoirPOSForm
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub SauvegarderBon()
        If id_tiers_lbl.Text = "" Then
            MsgBox("Vous devez choisir un Client", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If LigneArticles_Grid.RowCount = 0 Then
            MsgBox("Vous devez choisir au moins un article", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim id As Integer = -1
        ' Starts empty and is copied into Num_effet_lbl after Effet.Creer returns.
        Dim num_effet As String = ""
        If IdTextBox.Text = "" Then
            ' Passes the same argument list as Modifier below. The TTC total appears twice, and
            ' the grid itself is passed rather than its values.
            LastOrder = Effet.Creer("", "Bon de livraison", num_effet, Now.Date, Val(id_tiers_lbl.Text), Client_lbl.Text, Val(total_av_remise_lbl.Text), Total_ttc_dbl.Value, "", "A TERME", 0, Total_ttc_dbl.Value, Val(tiers_Solde_lbl.Text), 0, 0, 0, LireMontant(Remise_lbl.Text), Observation_txt.Text, "", 0, My.Settings.UserName, 0, False, False, False, False, False, "", "", "", "", "", "", False, False, False, False, False, False, False, False, False, False, False, "", False, "", "", LigneArticles_Grid, "", 0, "", "", "", "", SOURCE_DEPID, DEST_DEPID, "", "", "", 0, 0, pos_session_id, Nothing)
            ' Storing the new identifier sends the next save of this note to Modifier instead of
            ' creating a second record.
            IdTextBox.Text = LastOrder
            Num_effet_lbl.Text = num_effet
        Else
            Effet.Modifier(IdTextBox.Text, "", "Bon de livraison", Num_effet_lbl.Text, Now.Date, Val(id_tiers_lbl.Text), Client_lbl.Text, Val(total_av_remise_lbl.Text), Total_ttc_dbl.Value, "", "A TERME", 0, Total_ttc_dbl.Value, Val(tiers_Solde_lbl.Text), 0, 0, 0, LireMontant(Remise_lbl.Text), Observation_txt.Text, "", 0, My.Settings.UserName, 0, False, False, False, False, False, "", "", "", "", "", "", False, False, False, False, False, False, False, False, False, False, False, "", False, "", "", LigneArticles_Grid, "", 0, "", "", "", "", SOURCE_DEPID, DEST_DEPID, "", "", "", 0, 0, pos_session_id, Nothing)
        End If
        Beep()
    End Sub

    ''' <summary>
    ''' Removes every whitespace character before parsing, so "1 250,50" becomes "1250,50". The
    ''' result is parsed with the current culture. Empty or non-numeric text makes Double.Parse
    ''' throw.
    ''' </summary>
    Private Function LireMontant(ByVal texte As String) As Double
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In texte
            If Not Char.IsWhiteSpace(c) Then sb.Append(c)
        Next
        Return Double.Parse(sb.ToString())
    End Function

    Private Sub ChargerBon(ByVal EFFETID As String)
        ' The grid is cleared first because the loop below only appends rows.
        ViderLeBon()
        Dim Lignes As DataTable, Entete As DataTable = Effet.GetEffetByID(EFFETID)
        ' If the identifier matches no header, Entete(0) raises an error before any line is shown.
        Lignes = Effet.Get_Ligne_Effet_ByID(Entete(0)("ID"))
        IdTextBox.Text = Entete(0)("ID")

        Num_effet_lbl.Text = Entete(0)("num_effet")
        id_tiers_lbl.Text = Entete(0)("id_tiers")

        If IdTextBox.Text <> "" Then
            Effet.METTRE_ATTENTE(IdTextBox.Text, False)
        End If
        ' Number of decimal places used when a line's VAT amount must be recomputed.
        Dim nombre_apres_virgule As Integer = (Parametre.GetByDESIGPAR("TTC precision")(0)("VALPAR"))

        For i As Integer = 0 To Lignes.Rows.Count - 1
            LigneArticles_Grid.Rows.Add()
            Dim LigneItem As DataGridViewRow = LigneArticles_Grid.Rows(LigneArticles_Grid.RowCount - 1)
            ' Rows are numbered from 1 because RowCount is read after the row is added.
            LigneItem.Cells("num").Value = LigneArticles_Grid.RowCount
            LigneItem.Cells("id_article").Value = Lignes(i)("id_article")
            LigneItem.Cells("reference").Value = Lignes(i)("reference")
            LigneItem.Cells("designation").Value = Lignes(i)("designation")

            LigneItem.Cells("quantite").Value = Lignes(i)("quantite")
            LigneItem.Cells("prix_u").Value = Lignes(i)("prix_u")
            LigneItem.Cells("tva").Value = Lignes(i)("tva")
            LigneItem.Cells("ris").Value = Lignes(i)("ris")
            LigneItem.Cells("ris_chiffre").Value = Lignes(i)("ris_chiffre")
            LigneItem.Cells("montant_ht").Value = Lignes(i)("montant_ht")
            LigneItem.Cells("benefice").Value = Lignes(i)("marge")
            LigneItem.Cells("pourcentage_marge").Value = Lignes(i)("pourcentage_marge")
            LigneItem.Cells("Unite").Value = Lignes(i)("UNITE")
            LigneItem.Cells("Poids").Value = Lignes(i)("Poids")
            LigneItem.Cells("Carton").Value = Lignes(i)("Carton")
            LigneItem.Cells("CodeBarre").Value = Lignes(i)("CodeBarre")
            LigneItem.Cells("Palette").Value = Lignes(i)("Palette")
            LigneItem.Cells("PMP").Value = Lignes(i)("PMP")
            LigneItem.Cells("U_Carton").Value = Lignes(i)("U_Carton")

            LigneItem.Cells("Cart_Palet").Value = Lignes(i)("Cart_Palet")
            LigneItem.Cells("U_Poids").Value = Lignes(i)("U_Poids")

            ' The stored TTC is used when present. Otherwise it is rebuilt from the line's values,
            ' e.g. montant_ht 100, tva 19, precision 2 gives VAT 19.00 and TTC 119.00.
            LigneItem.Cells("TTC").Value = If(IsDBNull(Lignes(i)("TTC")), Lignes(i)("montant_ht") + Math.Round((Lignes(i)("montant_ht") * Lignes(i)("tva")) / 100, nombre_apres_virgule), Lignes(i)("TTC"))
            LigneItem.Cells("MONTANT_TVA").Value = If(IsDBNull(Lignes(i)("MONTANT_TVA")), Math.Round((Lignes(i)("montant_ht") * Lignes(i)("tva")) / 100, nombre_apres_virgule), Lignes(i)("MONTANT_TVA"))
            LigneItem.Cells("preparer").Value = Lignes(i)("PREPARER")
            ' Each loaded row keeps its stored line identifier and has to_update set to "ok".
            LigneItem.Cells("IDLigne").Value = Lignes(i)("ID") : LigneItem.Cells("to_update").Value = "ok"

        Next
        ' Totals are recalculated only after every row is in the grid.
        CalculeTotale()
    End Sub

End Class
