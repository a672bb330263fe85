' Handles the counter sale screen: adding article lines to the sale grid, recomputing line amounts
' and totals, and the form's load, close and clock events. Ajouter_Ligne validates the entry
' controls against stock and a setting, then either adds the quantity to a matching row or appends
' a new row. It then clears the entry controls and calls CalculeTotale. CalculeTotale rebuilds
' every row's discount, net, tax, profit and total from prix_u, ris, quantite, tva and PMP, then
' refreshes the summary labels. Load must run first: it opens Principale.con and makes sure the
' "Comptoir" client exists before any line is added.
Imports System.Data.SqlClient
Imports System.Globalization
Imports DevExpress.Utils
Imports DevExpress.XtraExport.Helpers
Partial Public Class ComptoirPOSForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Needs an article id in ID_txt; with an empty id only an error box is shown. The row values
    ''' come from the entry controls plus the article record, so those controls must be filled
    ''' before the call.
    ''' </summary>
    Private Sub Ajouter_Ligne()
        If ID_txt.Text <> "" Then
            Dim dtArticle As New DataTable, dt_param As DataTable
            dtArticle = Article.GetArticleByID(ID_txt.Text)
            ' A zero or negative quantity adds nothing; only designation_txt is cleared further
            ' down.
            If Qte_Input.Value > 0 Then
                dt_param = Parametre.GetByID(2)
                ' Stock is checked only for rows of type "Article", and only when parameter 2's
                ' bit is off. Example: Qt_stock 5 and quantity 7 give -2, so the line is refused;
                ' with the bit on, stock may go negative.
                If (((dtArticle(0)("Qt_stock") - Qte_Input.Value) < 0) And (dtArticle(0)("Type") = "Article") And (Not dt_param(0)("VALPAR_BIT"))) Then

                    MsgBox("La quantite est <= 0")

                    Exit Sub

                End If
                If (((dtArticle(0)("Qt_stock") - Qte_Input.Value) = 0) And (dtArticle(0)("Qt_stock") <= 0) And (dtArticle(0)("Type") = "Article") And (Not dt_param(0)("VALPAR_BIT"))) Then

                    MsgBox("La quantite est <= 0")

                    Exit Sub

                End If
                ' A zero price is accepted without asking in barcode mode; in designation mode the
                ' user must confirm it.
                If (Prix_Input.Value <= 0) And (CodeBarre_Radio.Checked = False) Then
                    If MsgBox("Le montant est <= 0, Voulez-vous continuer", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If

                Dim ht As Double = SousTo.Value
                ' Profit before discount is the subtotal minus average purchase price times
                ' quantity. A null purchase price counts as 0, so the whole subtotal becomes
                ' profit.
                Dim ben As Double = ht - (If(Not IsDBNull(dtArticle(0)("Prix_achat_moyen")), dtArticle(0)("Prix_achat_moyen"), 0) * Qte_Input.Value)
                ' In barcode mode, a scan of an article already in the grid raises that row's
                ' quantity instead of adding a duplicate row. Articles whose barcode is "XXX"
                ' always get a new row.
                If CodeBarre_Radio.Checked AndAlso If(Not IsDBNull(dtArticle(0)("BARCODE")), dtArticle(0)("BARCODE"), "") <> "XXX" Then
                    For Each ligne In LigneArticles_Grid.Rows
                        ' Empty "preparer" cells are set to False so the comparison below never
                        ' meets Nothing or DBNull.
                        If IsNothing(ligne.Cells("preparer").value) Then
                            ligne.Cells("preparer").value = False
                        ElseIf IsDBNull(ligne.Cells("preparer").value) Then
                            ligne.Cells("preparer").value = False
                        End If
                        ' Only rows not yet marked as prepared are merged into; a prepared row
                        ' makes the scan fall through to a new row.
                        If (ligne.Cells("id_article").value = ID_txt.Text) And (ligne.Cells("preparer").value = False) Then
                            ligne.Cells("quantite").Value += Qte_Input.Value
                            ' Weight is rebuilt from the unit weight, e.g. U_Poids 2.5 and the new
                            ' quantity 4 give 10.
                            ligne.Cells("Poids").Value = ligne.Cells("U_Poids").Value * ligne.Cells("quantite").Value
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
                            CalculeTotale()
                            ' Moving the current cell to quantite lets the user edit the merged
                            ' amount at once; Exit Sub stops the new-row path.
                            LigneArticles_Grid.CurrentCell = ligne.Cells("quantite")
                            Exit Sub
                        End If
                    Next
                End If
                LigneArticles_Grid.Rows.Add()

                Dim poids As Double
                If Not IsDBNull(dtArticle(0)("Poids")) Then
                    poids = dtArticle(0)("Poids")
                Else
                    poids = 0
                End If

                ' Rows.Add appends at the end, so the last row is the one just created.
                With LigneArticles_Grid.Rows(LigneArticles_Grid.RowCount - 1)
                    .Cells("num").Value = ""
                    .Cells("id_article").Value = ID_txt.Text
                    .Cells("reference").Value = Reference_txt.Text
                    .Cells("designation").Value = designation_txt.Text
                    .Cells("quantite").Value = Qte_Input.Value
                    .Cells("prix_u").Value = Prix_Input.Value
                    .Cells("Poids").Value = poids * Qte_Input.Value
                    .Cells("Carton").Value = Carton_dbl.Value
                    .Cells("Palette").Value = Palette_dbl.Value


                    ' Tax is stored only when the "VENTE TTC" setting bit is on; otherwise the
                    ' line carries 0% tax.
                    .Cells("tva").Value = If(Parametre.GetByDESIGPAR("VENTE TTC")(0)("VALPAR_BIT"), TVA_dbl.Value, 0)
                    .Cells("ris").Value = Remise_Input.Value
                    ' This discount amount is per unit, and CalculeTotale recomputes it the same
                    ' way.
                    .Cells("ris_chiffre").Value = (Remise_Input.Value / 100) * Prix_Input.Value
                    .Cells("montant_ht").Value = ht
                    .Cells("benefice").Value = ben
                    .Cells("pourcentage_marge").Value = 0
                    .Cells("unite").Value = If(Not IsDBNull(dtArticle(0)("UNITE")), dtArticle(0)("UNITE"), "")
                    .Cells("CodeBarre").Value = If(Not IsDBNull(dtArticle(0)("barcode")), dtArticle(0)("barcode"), "")
                    .Cells("PMP").Value = If(Not IsDBNull(dtArticle(0)("Prix_achat_moyen")), dtArticle(0)("Prix_achat_moyen"), 0)
                    .Cells("U_Carton").Value = If(Not IsDBNull(dtArticle(0)("Carton")), dtArticle(0)("Carton"), 0)
                    .Cells("Cart_Palet").Value = If(Not IsDBNull(dtArticle(0)("Qt_Palette")), dtArticle(0)("Qt_Palette"), 0)
                    ' U_Poids keeps the unit weight so later merges can recompute Poids from the
                    ' quantity.
                    .Cells("U_Poids").Value = poids

                End With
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
                Carto = 0

                CalculeTotale()
            End If
            designation_txt.Text = ""
        Else
            MsgBox("Veuillez choisir un article", MsgBoxStyle.Critical, "Erreur")

        End If
    End Sub
    ''' <summary>
    ''' Recomputes every row from its price, discount %, quantity, tax % and PMP, so manual cell
    ''' edits are reflected. Example: prix_u 100, ris 10, quantite 3, tva 20, PMP 60 gives
    ''' RIS_CHIFFRE 10, montant_ht 270, MONTANT_TVA 54, benefice 90 and TTC 324, and adds 30 to
    ''' totris.
    ''' </summary>
    Private Sub CalculeTotale()
        Dim totht As Double = 0
        Dim totris As Double = 0
        Dim tva As Double = 0
        For i = 0 To LigneArticles_Grid.RowCount - 1

            ' Fills missing "preparer" values with False, the same rule Ajouter_Ligne relies on
            ' when it looks for a row to merge into.
            If IsNothing(LigneArticles_Grid.Rows(i).Cells("preparer").value) Then
                LigneArticles_Grid.Rows(i).Cells("preparer").value = False
            ElseIf IsDBNull(LigneArticles_Grid.Rows(i).Cells("preparer").value) Then
                LigneArticles_Grid.Rows(i).Cells("preparer").value = False
            End If

        Next
        ' The number of decimals for the per-line tax comes from the "TTC precision" setting.
        Dim pre As Integer = Parametre.GetByDESIGPAR("TTC precision")(0)("VALPAR")
        For i As Integer = 0 To LigneArticles_Grid.Rows.Count - 1

            LigneArticles_Grid.Item("RIS_CHIFFRE", i).Value = LigneArticles_Grid.Item("prix_u", i).Value * (LigneArticles_Grid.Item("ris", i).Value / 100) 'Montant 
            LigneArticles_Grid.Item("montant_ht", i).Value = (LigneArticles_Grid.Item("prix_u", i).Value - LigneArticles_Grid.Item("RIS_CHIFFRE", i).Value) * LigneArticles_Grid.Item("quantite", i).Value 'Montant H.T

            LigneArticles_Grid.Item("MONTANT_TVA", i).Value = Math.Round((LigneArticles_Grid.Item("montant_ht", i).Value * LigneArticles_Grid.Item("tva", i).Value) / 100, pre)


            LigneArticles_Grid.Item("benefice", i).Value = ((LigneArticles_Grid.Item("prix_u", i).Value - LigneArticles_Grid.Item("RIS_CHIFFRE", i).Value) * LigneArticles_Grid.Item("quantite", i).Value) - (LigneArticles_Grid.Item("PMP", i).Value * LigneArticles_Grid.Item("quantite", i).Value)
            LigneArticles_Grid.Item("TTC", i).Value = LigneArticles_Grid.Item("montant_ht", i).Value + LigneArticles_Grid.Item("MONTANT_TVA", i).Value
            totht += LigneArticles_Grid.Item("montant_ht", i).Value
            totris += LigneArticles_Grid.Item("RIS_CHIFFRE", i).Value * LigneArticles_Grid.Item("quantite", i).Value
            ' The grand total tax uses the unrounded product, so it can differ slightly from the
            ' sum of the rounded MONTANT_TVA cells.
            tva += LigneArticles_Grid.Item("montant_ht", i).Value * (LigneArticles_Grid.Item("tva", i).Value / 100)
            ' Line numbers are reassigned in grid order on each pass, which overwrites the empty
            ' "num" set when a row is added.
            LigneArticles_Grid.Item("num", i).Value = i + 1

        Next
        Nb_Ligne_lbl.Text = LigneArticles_Grid.RowCount.ToString
        ' The total before discount adds the per-unit discount times quantity back to the net
        ' total: 270 + 30 = 300 in the example above.
        total_av_remise_lbl.Text = Format(totht + totris, "# ##0.00")
        TotalTVA_dbl.Value = tva
        Remise_lbl.Text = Format(totris, "# ##0.00")
        ' The TTC total is the net total plus the unrounded tax total.
        Total_ttc_dbl.Value = totht + tva
        Recherche_txt.Focus()
    End Sub
    Private Sub ComptoirForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Answering No cancels the close and keeps the form open.
        If MsgBox("Voulez vous vraiment fermer la fenetre de Comptoir", MsgBoxStyle.YesNo, "Fermeture de comptoir") = MsgBoxResult.No Then

            e.Cancel = True

        End If

    End Sub

    Private Sub ComptoirForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The key reading, settings reset and login dialog run only when the form's Tag is 0. A
        ' failure here shows the message and ends the application.
        If Me.Tag = 0 Then
            Try

                rc2.LIRE_CLE()
                My.Settings.ListeClientsOuverte = False
                My.Settings.ListeFournisseursOuverte = False
                My.Settings.Save()
                My.Settings.Reload()
            Catch ex As Exception
                MsgBox(ex.Message)
                End
            End Try
            LoginForm.ShowDialog()
        End If
        If Principale.con.State = ConnectionState.Closed Then
            ' When the shared connection is closed, it is opened with the stored string minus
            ' everything up to and including its first ";". For example, "A;B;C" becomes "B;C".
            Principale.con.ConnectionString = My.Settings.MIMENIAConnectionString.Substring(My.Settings.MIMENIAConnectionString.IndexOf(";") + 1)
            Principale.con.Open()

        End If

        ' Counter sales are booked to a client named "Comptoir", which is created on first use.
        ' The query is then run again so dt always has that row.
        If Tiers.GetBynom("Client", "Comptoir", "", "").Rows.Count = 0 Then
            Tiers.Creer("Client", "", "", "Comptoir", "", "", "", "", "", "", "", "", "", "", "", "", 0, 0, "", "", "", "", "", "", 0, "", "")
        End If
        Dim dt As DataTable = Tiers.GetBynom("Client", "Comptoir", "", "")
        id_tiers_lbl.Text = dt(0)("id")
        Client_lbl.Text = dt(0)("nom")
        tiers_Solde_lbl.Text = Format(dt(0)("Solde"), "# ##0.00")
        ListeArticle_Grid.BackgroundColor = Color.White
        AjouterColonnesEffet(LigneArticles_Grid)
        LigneArticles_Grid.BackgroundColor = Color.White

        ' A setting bit chooses whether searches start in barcode mode or designation mode.
        If Parametre.GetByDESIGPAR("BARCODE DEFAULT")(0)("VALPAR_BIT") Then
            CodeBarre_Radio.Checked = True
        Else
            Designation_Radio.Checked = True
        End If
        ' Shows the next number for the "Bon de livraison" series.
        Num_effet_lbl.Text = Numerotation.GetNumEffet("Bon de livraison")
        Total_ttc_dbl.Value = 0
        Recherche_txt.Text = ""
        Recherche_txt.Focus()
    End Sub

    Private Sub DateHeureTimer_Tick(sender As Object, e As EventArgs) Handles DateHeureTimer.Tick
        ' Date and time are formatted with the French culture on each tick, as day/month/year and
        ' a 24-hour clock.
        Date_lbl.Text = Now.ToString("dd/MM/yyyy", CultureInfo.CreateSpecificCulture("fr-FR"))
        Heure_lbl.Text = Now.ToString("HH:mm:ss", CultureInfo.CreateSpecificCulture("fr-FR"))
    End Sub
End Class
