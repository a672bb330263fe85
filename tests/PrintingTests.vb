''' <summary>
''' Print and preview jobs not tested elsewhere, each run from its form's button as the program opens
''' the form: the report stand-in's preview window must show the rows the code registered.
''' </summary>
<TestFixture>
Public Class PrintingTests
    Inherits AvecFenetres

    ''' <summary>The line of the report text that holds valeur.</summary>
    Private Shared Function Ligne(ByVal texte As String, ByVal valeur As String) As String
        ' Splits on CRLF only, so a report with bare LF line ends would come back as a single
        ' line. Single throws when no line holds valeur and also when more than one does, so every
        ' caller must search for a value that occurs once, such as a generated name.
        Return texte.Split({vbCrLf}, StringSplitOptions.None).Single(Function(l) l.Contains(valeur))
    End Function

    ''' <summary>A delivery note from its menu: client picked, 2 of article added, saved.</summary>
    Private Shared Function Vente(ByVal client As String, ByVal article As String) As FormEffet
        ' The new delivery note is opened through its menu handler, and each Dialogues call below
        ' answers the windows that its button click raises.
        Dim f = Menu(Of FormEffet)("NouveauBonDeLivraisonToolStripMenuItem_Click")
        ' Choosing the client comes before adding lines, and the save needs both the client and
        ' the line.
        Dialogues(Sub() f.SelectClient_btn.PerformClick(), Sub(d) Choisir(d, client))
        Dialogues(Sub() f.AjouterLigne_btn.PerformClick(), Sub(d) Ajouter(CType(d, AjoutArticleEffetVente), article, 2))
        Dialogues(Sub() f.Enregistrer_btn.PerformClick())
        ' A failed save stops the calling test here, before it reads any report text.
        Assert.That(f.Tag, [Is].EqualTo(1))
        Return f
    End Function

    <Test>
    Public Sub Apercu_de_la_piece_montre_l_entete_les_lignes_et_le_client()
        Dim client = NouveauTiers("CLIENT"), a = NouvelArticle()
        Dim f = Vente(client, a)
        ' Apercu returns the text of the preview raised by the click; the "[TABLE] n ligne(s)"
        ' markers in that text give each table's row count.
        Dim texte = Apercu(Sub() f.Apercu_btn.PerformClick())
        Assert.That(texte, Does.StartWith("Bon de livraison").And.Contain("[LIGNE_EFFET] 1 ligne(s)").And.Contain("[TIERS] 1 ligne(s)"))
        ' The line holding the note's number must also hold the client, so header and customer
        ' come out on the same row.
        Assert.That(Ligne(texte, f.Num_venteTextBox.Text), Does.Contain(client))
        ' "| 2 " is the quantity 2 added in Vente, padded by a space; a quantity of 20 would not
        ' match, because 0 follows the 2.
        Assert.That(Ligne(texte, a), Does.Contain("| 2 "))
    End Sub

    <Test>
    Public Sub Etat_du_client_imprime_ses_operations_de_la_periode()
        Dim client = NouveauTiers("CLIENT"), a = NouvelArticle()
        ' The sale number is kept so it can be found among the client's operations in the report.
        Dim num = Vente(client, a).Num_venteTextBox.Text
        Dim etat = EtatTiers("SituationDesClientsToolStripMenuItem_Click", client)
        Dim texte = Apercu(Sub() etat.ButtonX1.PerformClick())
        ' The period is compared with today's short date in the current culture, so the sale must
        ' fall on the default period.
        Assert.That(texte, Does.StartWith("Etat tiers").And.Contain("Periode : PERIODE DU : " & Today.ToShortDateString))
        Assert.That(texte, Does.Contain("[TIERS] 1 ligne(s)").And.Contain(client))
        ' Two operation rows are expected, and the text must hold both the "Ancien Solde" label
        ' and the number of the sale just saved.
        Assert.That(texte, Does.Contain("[Operations] 2 ligne(s)").And.Contain("Ancien Solde").And.Contain(num))
    End Sub

    <Test>
    Public Sub Detail_de_l_etat_du_client_imprime_les_lignes_de_ses_pieces()
        Dim client = NouveauTiers("CLIENT"), a = NouvelArticle()
        Vente(client, a)
        Dim etat = EtatTiers("SituationDesClientsToolStripMenuItem_Click", client)
        ' SimpleButton1 on the same client-state form prints the detailed state, which lists the
        ' lines of each document instead of one row per document.
        Dim texte = Apercu(Sub() etat.SimpleButton1.PerformClick())
        Assert.That(texte, Does.StartWith("Etat tiers détaillé").And.Contain("[LignesEffet] 1 ligne(s)"))
        Assert.That(Ligne(texte, a), Does.Contain("| 2 "))
    End Sub

    <Test>
    Public Sub Encaissement_enregistre_imprime_le_bon_de_versement()
        Dim client = NouveauTiers("CLIENT"), libelle = TestDb.Unique("Versement")
        ' The setting is read before it is changed so the Finally block can put it back even if
        ' the preview or an assertion throws.
        Dim reglages = MIMENIA.My.MySettings.Default
        Dim direct = reglages.direct_print_bon_versement
        reglages.direct_print_bon_versement = True
        Dim texte As String
        Try
            ' The dialog handler runs for every window the menu raises and acts by type. The
            ' client selector gets the client, while the settlement form picks a client (which
            ' raises the selector again), fills in the label and amount, and saves, which starts
            ' the direct print.
            texte = Apercu(Sub() Appeler(P, "EncaissementToolStripMenuItem_Click", P, EventArgs.Empty),
                           Sub(d)
                               If TypeOf d Is SelecteurForm Then Choisir(d, client)
                               If TypeOf d Is ReglementForm Then
                                   Dim r = CType(d, ReglementForm)
                                   r.SelectClient_btn.PerformClick()
                                   r.LibelleTextBoxX.Text = libelle
                                   ' The 75 typed here is the amount that the label's line must
                                   ' show as "| 75 ".
                                   r.DoubleInput1.Value = 75
                                   r.Enregistrer_btn.PerformClick()
                               End If
                           End Sub)
        Finally
            reglages.direct_print_bon_versement = direct
        End Try
        Assert.That(texte, Does.StartWith("Bon de versement").And.Contain("[REGLEMENT] 1 ligne(s)").And.Contain("[TIERS] 1 ligne(s)"))
        Assert.That(Ligne(texte, libelle), Does.Contain("Encaissement").And.Contain(client).And.Contain("| 75 "))
    End Sub

    <Test>
    Public Sub Journal_des_recettes_et_depenses_imprime_les_reglements_du_jour()
        Dim recette = TestDb.Unique("Recette")
        ' The row is written straight to the table with Now, so it falls on today's journal. The
        ' amount 4217 is unusual enough to identify the row's cell.
        TestDb.Query("INSERT INTO REGLEMENT (TYPE_OPR, Date_R, Compte, Libelle, Nom, Mode, SENS, MONTANT) VALUES ('Decaissement', @p0, 'Caisse', @p1, '', 'ESPECE', -1, 4217)", Now, recette)
        Dim liste = Menu(Of ListeReglements)("JournalRecettesDépencesToolStripMenuItem_Click")
        Dim texte = Apercu(Sub() liste.Print_list_btn.PerformClick())
        Assert.That(texte, Does.StartWith("Journal des recettes et dépenses").And.Contain("date_du : " & Today.ToShortDateString))
        Assert.That(Ligne(texte, recette), Does.Contain("Decaissement").And.Contain("| 4217"))
    End Sub

    <Test>
    Public Sub Journal_des_charges_imprime_les_seules_charges()
        Dim type = TestDb.Unique("Charge"), charge = TestDb.Unique("Loyer"), autre = TestDb.Unique("Vente")
        TestDb.Query("INSERT INTO Depence (Type) VALUES (@p0)", type)
        ' INSERT ... SELECT links the expense to the Depence row just created by its type. If no
        ' such row existed, nothing would be inserted and Ligne would throw.
        TestDb.Query("INSERT INTO REGLEMENT (TYPE_OPR, Date_R, Compte, Libelle, Mode, SENS, MONTANT, id_depence) SELECT 'Decaissement', @p0, 'Caisse', @p1, 'ESPECE', -1, 900, id FROM Depence WHERE Type = @p2", Now, charge, type)
        ' This receipt has no id_depence, so the charges journal must leave it out.
        TestDb.Query("INSERT INTO REGLEMENT (TYPE_OPR, Date_R, Compte, Libelle, Mode, SENS, MONTANT) VALUES ('Encaissement', @p0, 'Caisse', @p1, 'ESPECE', 1, 50)", Now, autre)
        Dim liste = Menu(Of ListeReglements)("ChargesToolStripMenuItem_Click")
        Dim texte = Apercu(Sub() liste.Print_list_btn.PerformClick())
        Assert.That(texte, Does.StartWith("Journal des charges").And.Not.Contain(autre))
        Assert.That(Ligne(texte, charge), Does.Contain(type).And.Contain("| 900"))
    End Sub

    <Test>
    Public Sub Fiche_article_imprime_son_etiquette()
        Dim a = NouvelArticle()
        ' The product list is opened through the menu, then reached through its default instance
        ' so its filter box can be set.
        Appeler(P, "ListeDesProduitsToolStripMenuItem_Click", P, EventArgs.Empty)
        Dim liste = MIMENIA.My.MyProject.Forms.ListeProduits
        liste.nom_txt.Text = a
        ' Filtering on the article's name makes Edit open that article's card, and the handler
        ' prints its label from there.
        Dim texte = Apercu(Sub() Appeler(liste, "Edit_btn_Click", liste, EventArgs.Empty), Sub(d) CType(d, ProduitForm).PrintBarcode_btn.PerformClick())
        Assert.That(texte, Does.StartWith("Etiquette article").And.Contain("[Stock] 1 ligne(s)"))
        ' The name is followed by a space so that only the article's own cell matches, and not a
        ' longer name beginning with it.
        Assert.That(Ligne(texte, a & " "), Does.Contain("| 100"))
    End Sub

    ''' <summary>A new product's label designed and printed before it is saved: the card stays open with what was typed.</summary>
    <Test>
    Public Sub Fiche_article_nouvelle_reste_ouverte_apres_son_etiquette()
        ' The resulting DialogResult is captured inside the handler, after both label buttons and
        ' before saving, so it shows whether the label buttons themselves closed the card.
        Dim nom = TestDb.Unique("Art")
        Dim resultat As DialogResult
        Dialogues(Sub() P.AddArticleside_btn_Click(P, EventArgs.Empty),
                  Sub(d)
                      Dim pf = CType(d, ProduitForm)
                      pf.LibelleTextBoxX.Text = nom
                      ' Design and print each raise a preview that Apercu consumes, which keeps
                      ' the card's own dialog running.
                      For Each b As Button In {pf.DesignBarcode_btn, pf.PrintBarcode_btn}
                          Apercu(Sub() b.PerformClick())
                      Next
                      resultat = pf.DialogResult
                      Clic(pf, "Enregistrer_btn_Click")
                  End Sub)
        Assert.That(resultat, [Is].EqualTo(DialogResult.None))
        ' A count of exactly one proves that the typed name survived both previews and that the
        ' save wrote a single row.
        Assert.That(Scalaire("SELECT COUNT(*) FROM STOCK WHERE Libelle = @p0", nom), [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub Mouvements_de_stock_imprime_les_lignes_de_la_liste()
        Dim a = NouvelArticle()
        Clic(P, "ListeDesMouvementsDeStockToolStripMenuItem_Click")
        Dim m = MIMENIA.My.MyProject.Forms.MouvementStock_Form
        ' The article's name in the filter limits the printed movements to the one row checked
        ' below.
        m.Client_txt.Text = a
        Dim texte = Apercu(Sub() m.ButtonX2.PerformClick())
        Assert.That(texte, Does.StartWith("Mouvements de stock").And.Contain("[MOUVEMENT_STOCK] 1 ligne(s)"))
        Assert.That(Ligne(texte, a), Does.Contain("| 100 "))
    End Sub

    <Test>
    Public Sub Quantites_par_tailles_imprime_la_liste_des_prix_et_le_catalogue()
        Dim a = NouvelArticle(), t = TestDb.Unique("T")
        TestDb.Query("INSERT INTO TAILLE (TAILLE) VALUES (@p0)", t)
        ' The cross join is narrowed by both unique names to one product and one size, giving a
        ' single STOCK_TAILLE row with a quantity of 7.
        TestDb.Query("INSERT INTO STOCK_TAILLE (PRODID, TAILLEID, QTE) SELECT S.ID, T.ID, 7 FROM STOCK AS S, TAILLE AS T WHERE S.libelle = @p0 AND T.TAILLE = @p1", a, t)
        Clic(P, "QuantitésParTaillesToolStripMenuItem_Click")
        Dim f = MIMENIA.My.MyProject.Forms.ListeStockTailleForm
        f.nom_txt.Text = a
        ' Each pair holds a handler name and the report title it must print. Both reports read the
        ' same size row, so they share the assertions.
        For Each b As String() In {New String() {"imp_LISTEPRIX_btn_Click", "Liste des prix"}, New String() {"ListeProduit_Val_Btn_Click", "Catalogue Produits valorisé"}}
            Dim texte = Apercu(Sub() Clic(f, b(0)))
            Assert.That(texte, Does.StartWith(b(1)).And.Contain("[STOCK_TAILLE] 1 ligne(s)"))
            Assert.That(Ligne(texte, a), Does.Contain(t).And.Contain("| 7 "))
        Next
    End Sub
End Class
