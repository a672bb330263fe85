' Adds article lines to a point-of-sale grid, recomputes its totals and confirms closing of the
' counter window. Ajouter_Ligne checks the article, looks it up, may ask for a weight or a size
' through modal dialogs, then either adds the quantity to a matching row or appends a new row.
' After either change it calls CalculeTotale. CalculeTotale walks every grid row to derive
' discount, tax-free amount, VAT, margin and tax-included amount, then writes the sums to the
' display fields. The closing handler asks for confirmation unless the form text says otherwise,
' and unlocks the POS session only when closing goes ahead.
Imports System.Data
Imports MIMENIA.global_client
Imports System.Drawing.Printing
Partial Public Class POSFormbis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' QTE can be replaced inside the method, by the entered weight for weighed articles or by 1
    ''' for articles with sizes, while PRICE is stored as given.
    ''' </summary>
    Private Sub Ajouter_Ligne(ByVal QTE As Double, ByVal PRICE As Double, ByVal IDART As String)
        Try
            If IDART = "" Then
                MsgBox("Veuillez choisir un article", MsgBoxStyle.Critical, "Erreur")
            Else

                ' A count of zero means the ID matches no article, so the method beeps and returns
                ' without touching the grid.
                If Article.GetArticleCount(IDART) = 0 Then
                    MsgBox("Le boutton référence à un article qui n'existe pas !", vbCritical, "Erreur")
                    Beep()
                    Exit Sub
                End If
                'Vérifier si l'article existe dans la base
                If Article.GetArticleCount(IDART) = 0 Then
                    MsgBox("Le boutton référence à un article qui n'existe pas !", vbCritical, "Erreur")
                    Beep()
                    Exit Sub
                End If

                Dim dt As New DataTable
                ' Later lines read dt(0) directly, so an empty result raises an exception that the
                ' outer Catch turns into a plain beep.
                dt = Article.GetArticleByID(IDART)
                'Si le poids est saisi avant le choix des articles
                'Le produit choisi doit avoir pour unite, gr ou kg
                If dt(0)("Unite") = "Kg" Or dt(0)("Unite") = "gr" Then
                    'Appeler form saisir le poids puis quitter la fonction "By default false"
                    Dim frm As New GetWeightForm
                    frm.Article_lbl.Text = dt(0)("libelle") 'label 'article
                    frm.Prix_Input_dbl.Value = PRICE 'zone de saisi prix
                    ' ShowDialog blocks until the weight form closes, and its Valide flag then
                    ' decides whether the line is added.
                    frm.ShowDialog()

                    If frm.Valide = True Then
                        'L'utilisateur a saisi le poids puis cliquer passer à la caisse
                        QTE = frm.Poids_dbl.Value
                        frm.Dispose()

                    Else
                        'L'utilisateur a fermer form >> returner ne pas continuer cette fonciton
                        frm.Dispose()
                        ' Closing the weight form without validating leaves the grid and the input
                        ' fields unchanged.
                        Exit Sub
                    End If
                End If
                '------------------------------------------------------------------------------

                Dim TailleLibelle As String = ""
                Dim TailleID As String = ""
                'Ajouter Article avec choix taille
                If CBool(dt(0)("manageTaille")) = True Then

                    ' PRODID tells the size dialog which article's sizes to offer.
                    Dim frm As New SelectTailleForm
                    frm.PRODID = dt(0)("ID")
                    frm.ShowDialog()


                    ' Cancelling the size choice ends the method with nothing added.
                    If frm.valide = False Then
                        frm.Dispose()
                        Exit Sub
                    End If

                    'Cas du choix des articles avec taille : la quantité est 1
                    QTE = 1

                    ' The size ID is part of the key used to merge lines, so the same article in
                    ' two sizes gives two rows.
                    TailleID = frm.TailleID
                    TailleLibelle = frm.TailleLibelle
                    frm.Dispose()
                End If


                ' Only positive quantities or exactly -1 go on, and any other value such as 0 or
                ' -2 silently adds nothing.
                If (QTE > 0) Or (QTE = -1) Then 'on autorise la vente si la quantité est -1   (cas des produits concours)

                    'Vérifier si l'article existe déja
                    If If(Not IsDBNull(dt(0)("BARCODE")), dt(0)("BARCODE"), "") <> "XXX" Then

                        ' Rows are merged only when the article's barcode is not "XXX", and a
                        ' match needs the same article ID, unit price and size ID.
                        For Each r As Object In LigneArticles_Grid.Rows

                            'Si l'article choisi existe déjà dans la grille avec le même prix et la même taille
                            'on ajoute la quantité à la ligne existante
                            If ((r.Cells("id_article").value = dt(0)("ID")) And (r.Cells("prix_u").Value = PRICE) And (r.Cells("stockTailleID").Value = TailleID)) Then

                                ' The quantity adds to the existing row, so 2 already on the row
                                ' plus 3 gives 5, with no new row created.
                                r.Cells("quantite").Value += QTE

                                ' The same input reset as after a new row: search text cleared,
                                ' quantity back to 1, price back to 0, focus on search.
                                Recherche_txt.Text = ""
                                Qte_Input.Value = 1
                                Prix_Input.Value = 0
                                Recherche_txt.Focus()
                                CalculeTotale()
                                ' Moves the grid selection to the quantity of the merged row.
                                LigneArticles_Grid.CurrentCell = r.Cells("quantite")
                                Exit Sub
                            End If
                        Next

                    End If

                    'Ajouter une ligne à la grille 
                    LigneArticles_Grid.Rows.Add()

                    ' Wraps the size label for the designation, so "M" becomes " ( M )".
                    If TailleLibelle <> "" Then
                        TailleLibelle = " ( " & TailleLibelle & " )"
                    End If

                    ' The row just added is the last one, so RowCount - 1 addresses it.
                    With LigneArticles_Grid.Rows(LigneArticles_Grid.RowCount - 1)
                        .Cells("num").Value = ""
                        .Cells("id_article").Value = dt(0)("ID")

                        .Cells("reference").Value = dt(0)("reference")
                        .Cells("designation").Value = dt(0)("libelle") + TailleLibelle
                        .Cells("quantite").Value = QTE
                        .Cells("prix_u").Value = PRICE
                        .Cells("Poids").Value = 0
                        .Cells("Carton").Value = 0
                        .Cells("Palette").Value = 0
                        ' VAT and discount start at 0, so CalculeTotale computes no tax or
                        ' discount for this line until these cells are edited.
                        .Cells("tva").Value = 0
                        .Cells("ris").Value = 0
                        .Cells("ris_chiffre").Value = 0
                        .Cells("montant_ht").Value = 0
                        .Cells("benefice").Value = 0
                        .Cells("pourcentage_marge").Value = 0
                        ' Database nulls become an empty string or 0 so the cells never hold
                        ' DBNull.
                        .Cells("unite").Value = If(IsDBNull(dt(0)("UNITE")) = False, dt(0)("UNITE"), "")
                        .Cells("CodeBarre").Value = If(IsDBNull(dt(0)("barcode")) = False, dt(0)("barcode"), "")
                        ' PMP is the purchase cost per unit, which CalculeTotale subtracts when it
                        ' works out the margin.
                        .Cells("PMP").Value = If(IsDBNull(dt(0)("Prix_achat_moyen")) = False, dt(0)("Prix_achat_moyen"), 0)

                        .Cells("U_Carton").Value = If(IsDBNull(dt(0)("Carton")) = False, dt(0)("Carton"), 0)
                        .Cells("Cart_Palet").Value = If(IsDBNull(dt(0)("Qt_Palette")) = False, dt(0)("Qt_Palette"), 0)
                        .Cells("U_Poids").Value = If(IsDBNull(dt(0)("Poids")) = False, dt(0)("Poids"), 0)

                        .Cells("stockTailleID").Value = TailleID

                    End With

                    Recherche_txt.Text = ""
                    Qte_Input.Value = 1
                    Prix_Input.Value = 0
                    Recherche_txt.Focus()
                    LigneArticles_Grid.CurrentCell = LigneArticles_Grid.Rows(LigneArticles_Grid.RowCount - 1).Cells("Designation")
                    Carto = 0
                    'Caculer les totaux
                    CalculeTotale()

                End If

            End If
        Catch ex As Exception
            ' Any error only beeps, and a row added before the failure stays in the grid.
            Beep()
        End Try

    End Sub


    ''' <summary>
    ''' Works on every row each time it is called, so the totals are rebuilt from scratch rather
    ''' than updated.
    ''' </summary>
    Private Sub CalculeTotale()

        Dim MontantTOTAL_HT As Double = 0
        Dim MontantTOTALt_RIS As Double = 0
        Dim MontantTOTALt_TVA As Double = 0
        Dim TOTAL_QTE As Double = 0
        Dim precision_ttc As Integer

        ' Empty or DBNull values in preparer become False so that later reads of the checkbox find
        ' a Boolean.
        For e = 0 To Me.LigneArticles_Grid.RowCount - 1
            If IsNothing(LigneArticles_Grid.Rows(e).Cells("preparer").Value) Then
                LigneArticles_Grid.Rows(e).Cells("preparer").Value = False
            Else
                If IsDBNull(LigneArticles_Grid.Rows(e).Cells("preparer").Value) = True Then
                    LigneArticles_Grid.Rows(e).Cells("preparer").Value = False
                End If
            End If
        Next
        'precision_ttc calcul TTC
        precision_ttc = Parametre.GetByDESIGPAR("TTC precision")(0)("VALPAR")
        ' appliquer remise choisie a chaque ligne
        For X As Integer = 0 To Me.LigneArticles_Grid.Rows.Count - 1

            ' The discount per unit comes from the percentage, so a price of 10 with ris 15 gives
            ' 1.5.
            LigneArticles_Grid.Item("RIS_CHIFFRE", X).Value = LigneArticles_Grid.Item("prix_u", X).Value * (LigneArticles_Grid.Item("ris", X).Value / 100)
            ' The line's tax-free amount is the discounted unit price times the quantity: (10 -
            ' 1.5) × 2 = 17.
            LigneArticles_Grid.Item("montant_ht", X).Value = (LigneArticles_Grid.Item("prix_u", X).Value - LigneArticles_Grid.Item("RIS_CHIFFRE", X).Value) * LigneArticles_Grid.Item("quantite", X).Value
            ' VAT is rounded to the configured TTC precision, so 17 at 20 % gives 3.4.
            LigneArticles_Grid("MONTANT_TVA", X).Value = Math.Round((LigneArticles_Grid.Item("montant_ht", X).Value * LigneArticles_Grid.Item("tva", X).Value) / 100, precision_ttc)
            ' Margin is the discounted amount minus PMP × quantity: 17 - 6 × 2 = 5.
            LigneArticles_Grid.Item("benefice", X).Value = ((LigneArticles_Grid.Item("prix_u", X).Value - LigneArticles_Grid.Item("RIS_CHIFFRE", X).Value) * LigneArticles_Grid.Item("quantite", X).Value) - (LigneArticles_Grid.Item("PMP", X).Value * LigneArticles_Grid.Item("quantite", X).Value)
            'ttc_inchangeable
            LigneArticles_Grid.Item("TTC", X).Value = LigneArticles_Grid.Item("montant_ht", X).Value + LigneArticles_Grid.Item("MONTANT_TVA", X).Value
            ' Accumulates the discounted tax-free total over all rows.
            MontantTOTAL_HT += LigneArticles_Grid.Item("montant_ht", X).Value
            ' The discount total is the per-unit discount times the quantity, 1.5 × 2 = 3 in the
            ' example.
            MontantTOTALt_RIS += LigneArticles_Grid.Item("RIS_CHIFFRE", X).Value * LigneArticles_Grid.Item("quantite", X).Value
            ' This VAT sum is not rounded, unlike MONTANT_TVA, so the global total can differ
            ' slightly from the sum of the rows' TTC.
            MontantTOTALt_TVA += LigneArticles_Grid.Item("montant_ht", X).Value * (LigneArticles_Grid.Item("tva", X).Value / 100)

            'attribuer une valeur au champ num par spécification du numéro de la ligne
            LigneArticles_Grid.Item("num", X).Value = X + 1


            'cumuler la quantité totale
            TOTAL_QTE += LigneArticles_Grid.Item("quantite", X).Value
        Next

        ' The line count includes every grid row, merged rows counting once.
        Me.Nb_Ligne_lbl.Text = "Nbr Lignes: " & LigneArticles_Grid.RowCount.ToString
        ' Weighted quantities add their decimals, so the article count can be fractional.
        Me.Label18.Text = "Nbr articles: " & TOTAL_QTE.ToString

        ' Adding the discount back gives the gross amount, 17 + 3 = 20, which equals 10 × 2.
        total_av_remise_dbl.Value = MontantTOTAL_HT + MontantTOTALt_RIS 'afficher total avant valeur remise
        TotalTVA_dbl.Value = MontantTOTALt_TVA 'afficher total tva
        Remise_dbl.Value = MontantTOTALt_RIS 'afficher valeur de remise
        ' The total TTC is built from the unrounded VAT sum, not from the rows' TTC cells.
        Total_ttc_dbl.Value = MontantTOTAL_HT + MontantTOTALt_TVA 'afficher total ttc               
        Recherche_txt.Focus()
    End Sub

    ''' <summary>
    ''' Runs for every close request on the form, whether it comes from the user or from code.
    ''' </summary>
    Private Sub ComptoirForm_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A form whose Text is "to_be_closed" closes with no confirmation dialog.
        If Me.Text <> "to_be_closed" Then
            Dim frm As New MsgBoxForm
            frm.Entete_lbl.Text = "Fermeture de comptoir"
            frm.Texte_lbl.Text = " Voulez vous vraiment fermer la fenetre de Comptoir ?"
            frm.ShowDialog()
            If (frm.DialogResult = System.Windows.Forms.DialogResult.OK) Then

            ElseIf (frm.DialogResult = System.Windows.Forms.DialogResult.Cancel) Then
                ' Cancel in the dialog stops the close, and the window stays open.
                e.Cancel = True
            End If
        End If

        If Not e.Cancel Then
            ' The session is unlocked only when the close is not cancelled here or by an earlier
            ' handler.
            CompteModule.UnLockSession(pos_session_id)
        End If
    End Sub
End Class
