' Runs the point-of-sale counter screen: it adds article lines to LigneArticles_Grid, recomputes
' line and document totals, and prepares the form when it loads. Ajouter_Ligne checks the article
' through Article, asks for a weight when the unit calls for it, then either adds to a matching
' row or appends a new one. Both paths finish by calling CalculeTotale, which rebuilds every row's
' derived columns and the summary fields. After each add, the search box, quantity and price
' inputs are reset so the next scan starts clean.
Imports System.Globalization

Partial Public Class POSForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For articles sold by weight, the QTE argument is ignored and replaced by the weight typed in
    ''' the dialog; PRICE is kept as given.
    ''' </summary>
    Private Sub Ajouter_Ligne(ByVal QTE As Double, ByVal PRICE As Double, ByVal IDART As String)

        Try

            If IDART = "" Then
                MsgBox("Veuillez choisir un article", MsgBoxStyle.Critical, "Erreur")

                Exit Sub
            End If


            'CHERCHONS SI LA REFERENCE DE L'ARTICLE EXISTE DANS LA BASE DE DONNEE
            If Article.GetArticleCount(IDART) = 0 Then

                MsgBox("Le boutton référence à un article qui n'existe pas !", MsgBoxStyle.Critical, "Erreur")
                Beep()
                Exit Sub
            End If


            If Article.GetArticleCount(IDART) = 0 Then

                MsgBox("Le boutton référence à un article qui n'existe pas !", MsgBoxStyle.Critical, "Erreur")
                Beep()
                Exit Sub
            End If

            ' Only row 0 of the lookup is read from here on; the count check above has already
            ' stopped the method if the article ID matched nothing.
            Dim referenceArticle As New DataTable
            referenceArticle = Article.GetArticleByID(IDART)
            Dim r As Object

            'CONTROL INPUT 

            If referenceArticle(0).Item("Unite") = "Kg" Or referenceArticle(0).Item("Unite") = "gr" Then
                ' The weight dialog opens only for the units "Kg" and "gr", and the match is
                ' case-sensitive. It starts with the unit price filled in. Cancelling (Valide
                ' False) leaves the grid untouched.
                Dim gw As New GetWeightForm
                gw.Article_lbl.Text = referenceArticle(0).Item("libelle")
                gw.Prix_Input_dbl.Value = PRICE
                gw.ShowDialog()
                If gw.Valide = False Then
                    gw.Dispose()
                    Exit Sub
                Else
                    QTE = gw.Poids_dbl.Value
                    gw.Dispose()
                End If
            End If


            ' A zero or negative quantity, including a weight of 0 from the dialog, adds nothing
            ' and shows no message.
            If QTE > 0 Then

                ' An article whose barcode is "XXX" always gets its own new row. A null barcode
                ' counts as "" and can be merged.
                If If(Not IsDBNull(referenceArticle(0).Item("BARCODE")), referenceArticle(0).Item("BARCODE"), "") <> "XXX" Then
                    For Each r In LigneArticles_Grid.Rows
                        ' A row is merged only when both the article ID and the unit price match,
                        ' so the same item at 10 and at 12 stays on two rows. For example,
                        ' quantity 2 plus QTE 3 becomes 5.
                        If (r.Cells("id_article").value = referenceArticle(0).Item("ID")) And (r.Cells("prix_u").Value = PRICE) Then
                            With r.Cells("quantite")
                                .Value = .Value + QTE
                            End With
                            Recherche_txt.Text = ""
                            Qte_Input.Value = 1
                            Prix_Input.Value = 0
                            Recherche_txt.Focus()
                            CalculeTotale()
                            LigneArticles_Grid.CurrentCell = r.Cells("quantite")
                            ' The method leaves at the first match, so only one existing row is
                            ' ever increased.
                            Exit Sub


                        End If
                    Next


                End If
                LigneArticles_Grid.Rows.Add()
                ' The last row is taken to be the one that Rows.Add just created.
                Dim R2 As DataGridViewRow = LigneArticles_Grid.Rows(LigneArticles_Grid.RowCount - 1)
                R2.Cells("num").Value = ""
                R2.Cells("id_article").Value = referenceArticle(0).Item("ID")
                R2.Cells("reference").Value = referenceArticle(0).Item("reference")
                R2.Cells("designation").Value = referenceArticle(0).Item("libelle")
                R2.Cells("quantite").Value = QTE
                R2.Cells("prix_u").Value = PRICE
                R2.Cells("Poids").Value = 0
                R2.Cells("Carton").Value = 0
                R2.Cells("Palette").Value = 0
                ' VAT and discount start at 0, so a new row's TTC equals prix_u × quantite until
                ' these cells are edited and CalculeTotale runs again.
                R2.Cells("tva").Value = 0
                R2.Cells("ris").Value = 0
                R2.Cells("ris_chiffre").Value = 0
                R2.Cells("montant_ht").Value = 0
                R2.Cells("benefice").Value = 0
                R2.Cells("pourcentage_marge").Value = 0
                ' Null database fields are turned into "" or 0, so CalculeTotale can do arithmetic
                ' on PMP without meeting DBNull.
                R2.Cells("unite").Value = If(Not IsDBNull(referenceArticle(0).Item("UNITE")), referenceArticle(0).Item("UNITE"), "")
                R2.Cells("CodeBarre").Value = If(Not IsDBNull(referenceArticle(0).Item("barcode")), referenceArticle(0).Item("barcode"), "")
                R2.Cells("PMP").Value = If(Not IsDBNull(referenceArticle(0).Item("Prix_achat_moyen")), referenceArticle(0).Item("Prix_achat_moyen"), 0)
                R2.Cells("U_Carton").Value = If(Not IsDBNull(referenceArticle(0).Item("Carton")), referenceArticle(0).Item("Carton"), 0)
                R2.Cells("Cart_Palet").Value = If(Not IsDBNull(referenceArticle(0).Item("Qt_Palette")), referenceArticle(0).Item("Qt_Palette"), 0)
                R2.Cells("U_Poids").Value = If(Not IsDBNull(referenceArticle(0).Item("Poids")), referenceArticle(0).Item("Poids"), 0)


                Recherche_txt.Text = ""
                Qte_Input.Value = 1
                Prix_Input.Value = 0
                Recherche_txt.Focus()

                LigneArticles_Grid.CurrentCell = LigneArticles_Grid.Rows(LigneArticles_Grid.RowCount - 1).Cells("Designation")


                Carto = 0
                CalculeTotale()


            End If

        Catch ex As Exception
            ' Any exception only beeps. A row added before the failure stays in the grid.
            Beep()
        End Try


    End Sub

    ''' <summary>
    ''' Rebuilds every row from prix_u, ris (a percentage), tva (a percentage), quantite and PMP.
    ''' The order inside the loop matters: RIS_CHIFFRE feeds montant_ht, which feeds MONTANT_TVA and
    ''' TTC.
    ''' </summary>
    Private Sub CalculeTotale()

        Dim CalculetotalHT As Double = 0
        Dim calculeResDev As Double = 0
        Dim calculeTotalTVA As Double = 0
        Dim ID As Integer
        ' Missing or null "preparer" check values are set to False before any totals are computed.
        For ID = 0 To LigneArticles_Grid.RowCount - 1
            If IsNothing(LigneArticles_Grid.Rows(ID).Cells("preparer").Value) Then
                LigneArticles_Grid.Rows(ID).Cells("preparer").Value = False
            ElseIf IsDBNull(LigneArticles_Grid.Rows(ID).Cells("preparer").Value) Then
                LigneArticles_Grid.Rows(ID).Cells("preparer").Value = False
            End If

        Next
        'pour arrondir TTC
        Dim precision_ttc As Integer = Parametre.GetByDESIGPAR("TTC precision")(0).Item("VALPAR")

        ' Worked example: prix_u 100, ris 10, quantite 2, tva 20, PMP 60 gives RIS_CHIFFRE 10,
        ' montant_ht 180, MONTANT_TVA 36, benefice 180 − 120 = 60, and TTC 216.
        For r As Integer = 0 To LigneArticles_Grid.Rows.Count - 1 Step 1
            LigneArticles_Grid("RIS_CHIFFRE", r).Value = LigneArticles_Grid("prix_u", r).Value * (LigneArticles_Grid("ris", r).Value / 100)

            LigneArticles_Grid("montant_ht", r).Value = (LigneArticles_Grid("prix_u", r).Value - LigneArticles_Grid("RIS_CHIFFRE", r).Value) * LigneArticles_Grid("quantite", r).Value
            LigneArticles_Grid("MONTANT_TVA", r).Value = Math.Round((LigneArticles_Grid("montant_ht", r).Value * LigneArticles_Grid("tva", r).Value) / 100, precision_ttc)
            LigneArticles_Grid("benefice", r).Value = (LigneArticles_Grid("prix_u", r).Value - LigneArticles_Grid("RIS_CHIFFRE", r).Value) * LigneArticles_Grid("quantite", r).Value - LigneArticles_Grid("PMP", r).Value * LigneArticles_Grid("quantite", r).Value

            LigneArticles_Grid("TTC", r).Value = LigneArticles_Grid("montant_ht", r).Value + LigneArticles_Grid("MONTANT_TVA", r).Value

            CalculetotalHT = CalculetotalHT + LigneArticles_Grid("montant_ht", r).Value
            calculeResDev = calculeResDev + LigneArticles_Grid("RIS_CHIFFRE", r).Value * LigneArticles_Grid("quantite", r).Value

            ' The VAT total adds unrounded amounts, while each row's MONTANT_TVA is rounded to
            ' precision_ttc, so the summary can differ slightly from the sum of the row cells.
            calculeTotalTVA = calculeTotalTVA + (LigneArticles_Grid("montant_ht", r).Value * (LigneArticles_Grid("tva", r).Value / 100))

            ' Lines are renumbered 1..n on every pass, so the numbering stays contiguous after
            ' rows are removed.
            LigneArticles_Grid("num", r).Value = r + 1
        Next

        Nb_Ligne_lbl.Text = "Nbr Lignes: " & LigneArticles_Grid.RowCount.ToString
        ' Adding the discount back gives the pre-discount total. In the example above, 180 + 10 ×
        ' 2 = 200, which equals prix_u × quantite.
        total_av_remise_dbl.Value = CalculetotalHT + calculeResDev
        TotalTVA_dbl.Value = calculeTotalTVA
        Remise_dbl.Value = calculeResDev
        Total_ttc_dbl.Value = CalculetotalHT + calculeTotalTVA

        Recherche_txt.Focus()

    End Sub

    Private Sub ComptoirForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim reponse As MsgBoxResult
        reponse = MsgBox("Voulez vous vraiment fermer la fenetre de Comptoir", MsgBoxStyle.YesNo, "Fermeture de comptoir")
        ' Every close attempt asks for confirmation; answering No cancels the close.
        If reponse = MsgBoxResult.No Then
            e.Cancel = True
        End If
    End Sub

    Private Sub ComptoirForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        VenteStockNegatif = Parametre.GetByID(2)(0).Item("VALPAR_BIT")
        IsVenteTTC = Parametre.GetByDESIGPAR("VENTE TTC")(0)("VALPAR_BIT")
        ' When Tag is 0, the form runs its startup steps first: it calls rc2.LIRE_CLE, clears the
        ' open-list flags in the settings, and then shows the login dialog. A failure there shows
        ' the error and ends the application.
        If Me.Tag = 0 Then
            Try
                Call rc2.LIRE_CLE()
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
            ' When the shared connection is closed, it is opened using only the part of the saved
            ' connection string that comes after the first ";".
            Principale.con.ConnectionString = My.Settings.MIMENIAConnectionString.Substring(My.Settings.MIMENIAConnectionString.IndexOf(";") + 1)
            Principale.con.Open()
        End If


        ' The "Comptoir" client is created if it is missing and then read back, so tmpTiers always
        ' has a row 0 to display.
        If Tiers.GetBynom("Client", "Comptoir", "", "").Rows.Count = 0 Then
            Tiers.Creer("Client", "", "", "Comptoir", "", "", "", "", "", "", "", "", "", "", "", "", 0, 0, "", "", "", "", "", "", 0, "", "")

        End If
        Dim tmpTiers As DataTable
        tmpTiers = Tiers.GetBynom("Client", "Comptoir", "", "")
        id_tiers_lbl.Text = tmpTiers(0).Item("id")
        Client_lbl.Text = tmpTiers(0).Item("nom")
        tiers_Solde_DBL.Value = tmpTiers(0).Item("Solde")
        LigneArticles_Grid.BackgroundColor = Color.White
        AjouterColonnesEffet(LigneArticles_Grid)

        ' Up to six favourite buttons are filled in order. Buttons with no matching row keep their
        ' current text and tag. The first button's click handler is then run directly.
        If Parametre.GetByDESIGPAR("VIEW POS_FAV")(0)("VALPAR_BIT") Then
            Dim ListeFAV As New DataTable
            ListeFAV = POS.Charger_FAVS
            If ListeFAV.Rows.Count >= 1 Then
                FAV_1_btn.Text = ListeFAV(0)("libelle")
                FAV_1_btn.Tag = ListeFAV(0)("FAVID")
            End If
            If ListeFAV.Rows.Count >= 2 Then
                FAV_2_btn.Text = ListeFAV(1)("libelle")
                FAV_2_btn.Tag = ListeFAV(1)("FAVID")
            End If
            If ListeFAV.Rows.Count >= 3 Then
                FAV_3_btn.Text = ListeFAV(2)("libelle")
                FAV_3_btn.Tag = ListeFAV(2)("FAVID")
            End If
            If ListeFAV.Rows.Count >= 4 Then
                FAV_4_btn.Text = ListeFAV(3)("libelle")
                FAV_4_btn.Tag = ListeFAV(3)("FAVID")
            End If
            If ListeFAV.Rows.Count >= 5 Then
                FAV_5_btn.Text = ListeFAV(4)("libelle")
                FAV_5_btn.Tag = ListeFAV(4)("FAVID")
            End If
            If ListeFAV.Rows.Count >= 6 Then
                FAV_6_btn.Text = ListeFAV(5)("libelle")
                FAV_6_btn.Tag = ListeFAV(5)("FAVID")
            End If
            FAV_x_btn_Click(FAV_1_btn, e)
        End If

        ' The next document number is taken from the "Bon de livraison" numbering sequence.
        Num_effet_lbl.Text = Numerotation.GetNumEffet("Bon de livraison")

        Total_ttc_dbl.Value = 0
        Qte_Input.Value = 1
        Recherche_txt.Text = ""
        Recherche_txt.Focus()
    End Sub

    Private Sub DateHeureTimer_Tick(sender As Object, e As EventArgs) Handles DateHeureTimer.Tick
        ' Date and time are shown in French day/month/year and 24-hour formats on each timer tick.
        Date_lbl.Text = Now.ToString("dd/MM/yyyy", CultureInfo.CreateSpecificCulture("fr-FR"))
        Heure_lbl.Text = Now.ToString("HH:mm:ss", CultureInfo.CreateSpecificCulture("fr-FR"))
    End Sub

End Class
