' Saves and reloads a counter delivery note ("Bon de livraison") between the form and the Effet
' store. SauvegarderBon checks that a client and at least one grid line are present, then creates
' a new effet or updates the one whose ID is in IdTextBox. ChargerBon clears the form, reads an
' effet's header and lines, refills the grid and recomputes the totals. Both methods rely on
' IdTextBox being blank for an unsaved note and holding the stored ID once saved or loaded.
Imports DevComponents.DotNetBar.Controls
Imports ReportControlClass
Imports NumericWithin
Partial Public Class ComptoirForm
    Inherits System.Windows.Forms.Form

    Private Sub SauvegarderBon()
        ' Both checks run before anything is written, so a note without a client or without lines
        ' is never created or updated.
        If id_tiers_lbl.Text = "" Then
            MsgBox("Vous devez choisir un Client", MsgBoxStyle.Critical)
            Exit Sub
        End If


        If LigneArticles_Grid.RowCount = 0 Then
            MsgBox("Vous devez choisir au moins un article", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim r As Integer = -1
        Dim NEW_NUM_EFFET As String = ""

        ' A blank ID means the note has never been saved; once Creer returns, its result is put in
        ' IdTextBox, so saving again goes to Modifier rather than creating a second effet.
        If IdTextBox.Text = "" Then
            ' Val turns a non-numeric client ID into 0. The label then shows whatever
            ' NEW_NUM_EFFET holds after the call, so the number only appears if Creer sets it
            ' through that argument.
            LastOrder = Effet.Creer("", "Bon de livraison", NEW_NUM_EFFET, Now.Date, Val(id_tiers_lbl.Text), Client_lbl.Text, Val(total_av_remise_dbl.Value), Total_ttc_dbl.Value, "", "A TERME", 0, Total_ttc_dbl.Value, Val(tiers_Solde_DBL.Value), 0, 0, 0, Double.Parse(Remise_dbl.Value), Observation_txt.Text, "", 0, My.Settings.UserName, 0, False, False, False, False, False, "", "", "", "", "", "", False, False, False, False, False, False, False, False, False, False, False, "", False, "", "", LigneArticles_Grid, "", 0, "", "", "", "", SOURCE_DEPID, DEST_DEPID, "", "", "", 0, 0, pos_session_id, Nothing)
            IdTextBox.Text = LastOrder
            Num_effet_lbl.Text = NEW_NUM_EFFET

        Else

            ' Updates keep the number already shown in Num_effet_lbl but pass Now.Date again, so a
            ' modified note takes the date of its latest save.
            Effet.Modifier(IdTextBox.Text, "", "Bon de livraison", Num_effet_lbl.Text, Now.Date, Val(id_tiers_lbl.Text), Client_lbl.Text, Val(total_av_remise_dbl.Value), Total_ttc_dbl.Value, "", "A TERME", 0, Total_ttc_dbl.Value, Val(tiers_Solde_DBL.Value), 0, 0, 0, Double.Parse(Remise_dbl.Value), Observation_txt.Text, "", 0, My.Settings.UserName, 0, False, False, False, False, False, "", "", "", "", "", "", False, False, False, False, False, False, False, False, False, False, False, "", False, "", "", LigneArticles_Grid, "", 0, "", "", "", "", SOURCE_DEPID, DEST_DEPID, "", "", "", 0, 0, pos_session_id, Nothing)
        End If


            ' Sounds only when both checks passed and the create or update call returned.
            Beep()

    End Sub

    Private Sub ChargerBon(ByVal EFFETID As String)
        ' The loop below appends rows, so the grid must be emptied first or lines from the
        ' previous note would remain.
        ViderLeBon()
        Dim Table As DataTable = Effet.GetEffetByID(EFFETID)

        ' The lines are looked up with the ID read from the header row, which is also what
        ' IdTextBox receives.
        Dim Table_Ligne As DataTable = Effet.Get_Ligne_Effet_ByID(Table.ElementAtOrDefault(0).Item("ID"))
        IdTextBox.Text = Table.ElementAtOrDefault(0).Item("ID")

        Num_effet_lbl.Text = Table.ElementAtOrDefault(0).Item("num_effet")

        id_tiers_lbl.Text = Table.ElementAtOrDefault(0).Item("id_tiers")

        If IdTextBox.Text <> "" Then Effet.METTRE_ATTENTE(IdTextBox.Text, False)

        ' Every TTC and VAT amount rebuilt below is rounded to this many decimals.
        Dim PRECISION_TTC As Integer = Parametre.GetByDESIGPAR("TTC precision").ElementAt(0).Item("VALPAR")

        For i As Integer = 0 To (Table_Ligne.Rows.Count - 1)
            LigneArticles_Grid.Rows.Add()

            With LigneArticles_Grid.Rows(LigneArticles_Grid.RowCount - 1)
                ' Read after Rows.Add, so numbering is 1-based: the first loaded line gets 1.
                .Cells("num").Value = LigneArticles_Grid.RowCount
                .Cells("id_article").Value = Table_Ligne.ElementAt(i).Item("id_article")
                .Cells("reference").Value = Table_Ligne.ElementAt(i).Item("reference")
                .Cells("designation").Value = Table_Ligne.ElementAt(i).Item("designation")

                .Cells("quantite").Value = Table_Ligne.ElementAt(i).Item("quantite")
                .Cells("prix_u").Value = Table_Ligne.ElementAt(i).Item("prix_u")
                .Cells("tva").Value = Table_Ligne.ElementAt(i).Item("tva")
                .Cells("ris").Value = Table_Ligne.ElementAt(i).Item("ris")
                .Cells("ris_chiffre").Value = Table_Ligne.ElementAt(i).Item("ris_chiffre")

                .Cells("montant_ht").Value = Table_Ligne.ElementAt(i).Item("montant_ht")
                .Cells("benefice").Value = Table_Ligne.ElementAt(i).Item("marge")
                .Cells("pourcentage_marge").Value = Table_Ligne.ElementAt(i).Item("pourcentage_marge")

                .Cells("Unite").Value = Table_Ligne.ElementAt(i).Item("UNITE")
                .Cells("Poids").Value = Table_Ligne.ElementAt(i).Item("Poids")
                .Cells("Carton").Value = Table_Ligne.ElementAt(i).Item("Carton")
                .Cells("CodeBarre").Value = Table_Ligne.ElementAt(i).Item("CodeBarre")
                .Cells("Palette").Value = Table_Ligne.ElementAt(i).Item("Palette")
                .Cells("PMP").Value = Table_Ligne.ElementAt(i).Item("PMP")
                .Cells("U_Carton").Value = Table_Ligne.ElementAt(i).Item("U_Carton")
                .Cells("Cart_Palet").Value = Table_Ligne.ElementAt(i).Item("Cart_Palet")
                .Cells("U_Poids").Value = Table_Ligne.ElementAt(i).Item("U_Poids")

                ' Stored TTC is used when present; otherwise it is HT plus rounded VAT. For
                ' example, HT 12.35 at 19 gives 2.3465, which rounds to 2.35 at precision 2, so
                ' TTC is 14.70.
                .Cells("TTC").Value = If(IsDBNull(Table_Ligne.ElementAt(i).Item("TTC")),
                                        Table_Ligne.ElementAt(i).Item("montant_ht") + Math.Round((Table_Ligne.ElementAt(i).Item("montant_ht") * Table_Ligne.ElementAt(i).Item("tva")) / 100, PRECISION_TTC),
                                        Table_Ligne.ElementAt(i).Item("TTC"))

                ' Same rounded VAT as in the TTC fallback, so a rebuilt TTC always equals HT plus
                ' this value.
                .Cells("MONTANT_TVA").Value = If(IsDBNull(Table_Ligne.ElementAt(i).Item("MONTANT_TVA")),
                                                 Math.Round((Table_Ligne.ElementAt(i).Item("montant_ht") * Table_Ligne.ElementAt(i).Item("tva")) / 100, PRECISION_TTC),
                                                 Table_Ligne.ElementAt(i).Item("MONTANT_TVA"))
                .Cells("preparer").Value = Table_Ligne.ElementAt(i).Item("PREPARER")
                ' Each loaded row keeps its stored line ID and gets to_update set to "ok".
                .Cells("IDLigne").Value = Table_Ligne.ElementAt(i).Item("ID") : .Cells("to_update").Value = "ok"
                .Cells("Poids_net").Value = Table_Ligne.ElementAt(i).Item("Poids_net") : .Cells("U_Poids_net").Value = Table_Ligne.ElementAt(i).Item("U_Poids_net")


            End With
        Next
        ' Runs once, after every line is in the grid, so the totals cover the whole loaded note.
        CalculeTotale()
    End Sub

End Class
