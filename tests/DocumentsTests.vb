''' <summary>
''' Sales and purchase documents (FormEffet) opened as their menu opens them: tiers pick, line entry,
''' save and re-save, payment, printing, journal, statement; then the rules of the document code.
''' </summary>
<TestFixture>
Public Class DocumentsTests
    Inherits AvecFenetres

    ''' <summary>
    ''' Setting the current cell is what the edit and delete buttons act on. Row indexes start at 0,
    ''' and the designation column is used only so that a real cell of that row is current.
    ''' </summary>
    Private Shared Sub Selectionner(ByVal f As FormEffet, ByVal ligne As Integer)
        f.Ligne_VenteDataGridViewX.CurrentCell = f.Ligne_VenteDataGridViewX.Rows(ligne).Cells("designation")
    End Sub

    ''' <summary>
    ''' The line dialog is opened for the selected row, so Selectionner has to run first. The
    ''' handler sets the new quantity and confirms it while the dialog is still open.
    ''' </summary>
    Private Shared Sub ModifierQuantite(ByVal f As FormEffet, ByVal ligne As Integer, ByVal qte As Double)
        Selectionner(f, ligne)
        Dialogues(Sub() f.ModifierLigne_btn.PerformClick(),
                  Sub(d)
                      CType(d, AjoutArticleEffetVente).Quantite_dbl.Value = qte
                      CType(d, AjoutArticleEffetVente).Ajouter_btn.PerformClick()
                  End Sub)
    End Sub

    ''' <summary>
    ''' The document job from its menu: tiers picked, lines a (2) and b (1) added, a changed to 3,
    ''' b removed, saved, saved again.
    ''' </summary>
    Private Shared Function Piece(ByVal handler As String, ByVal tiers As String, ByVal a As String, ByVal b As String) As FormEffet
        Dim f = Menu(Of FormEffet)(handler)
        Dialogues(Sub() f.SelectClient_btn.PerformClick(), Sub(d) Choisir(d, tiers))
        Assert.That(f.nom_client_txt.Text, [Is].EqualTo(tiers))
        ' Both articles go in through a single opening of the line dialog, and the grid then holds
        ' two rows. Later steps rely on row 0 being a and row 1 being b.
        Dialogues(Sub() f.AjouterLigne_btn.PerformClick(),
                  Sub(d)
                      Ajouter(CType(d, AjoutArticleEffetVente), a, 2)
                      Ajouter(CType(d, AjoutArticleEffetVente), b, 1)
                  End Sub)
        Assert.That(f.Ligne_VenteDataGridViewX.RowCount, [Is].EqualTo(2))
        ModifierQuantite(f, 0, 3)
        Selectionner(f, 1)
        ' On a document not yet saved, removing a line shows exactly one dialog. A saved line
        ' shows a MsgBoxForm instead, as the test that deletes a saved line expects.
        Assert.That(Dialogues(Sub() f.SupprimerLigne_btn.PerformClick()), Has.Count.EqualTo(1))
        Assert.That(f.Ligne_VenteDataGridViewX.RowCount, [Is].EqualTo(1))
        ' Saving twice checks that a re-save succeeds with the same message. The callers also
        ' check that stock and stock moves are not counted a second time.
        Assert.That(Dialogues(Sub() f.Enregistrer_btn.PerformClick()), [Is].EqualTo({"MsgBox: " & MIMENIA.My.MySettings.Default.OperationReussie}))
        Assert.That(Dialogues(Sub() f.Enregistrer_btn.PerformClick()), [Is].EqualTo({"MsgBox: " & MIMENIA.My.MySettings.Default.OperationReussie}))
        Return f
    End Function

    ''' <summary>
    ''' The sign the ReglementForm gives this amount depends on the document: SENS is 1 on a
    ''' delivery note and -1 on a reception.
    ''' </summary>
    Private Shared Sub Payer(ByVal f As FormEffet, ByVal montant As Double)
        Dialogues(Sub() f.AjouterReg_btn.PerformClick(),
                  Sub(d)
                      CType(d, ReglementForm).DoubleInput1.Value = montant
                      CType(d, ReglementForm).Enregistrer_btn.PerformClick()
                  End Sub)
    End Sub

    <Test>
    Public Sub Bon_de_livraison_saisi_enregistre_deux_fois_paye_imprime()
        Dim client = NouveauTiers("CLIENT"), a = NouvelArticle(), b = NouvelArticle()
        Dim f = Piece("NouveauBonDeLivraisonToolStripMenuItem_Click", client, a, b)
        ' IdTextBox is filled by the save inside Piece. It is the EFFET ID that every query below
        ' filters on.
        Dim id = f.IdTextBox.Text
        ' The line changed in the line dialog keeps its margin, 3 x (100 - 50).
        Assert.That(f.BeneficeDoubleInput.Value, [Is].EqualTo(150))

        ' 3 x 100, no VAT (VENTE TTC off), cash stamp 1 % + 0.01.
        Dim effet = TestDb.Query("SELECT * FROM EFFET WHERE ID = @p0", id)
        Assert.That(effet.Rows(0)("type_effet"), [Is].EqualTo("Bon de livraison"))
        ' 300 x 1 % is 3.00, and adding 0.01 gives a stamp of 3.01, so net_payer is 303.01.
        Assert.That(effet.Rows(0)("net_payer"), [Is].EqualTo(303.01).Within(0.001))
        ' One stored line with quantity 3 shows two things: line b, removed before the first save,
        ' never reached LIGNE_EFFET, and the change from 2 to 3 replaced the quantity instead of
        ' adding a second line.
        Assert.That(TestDb.Query("SELECT Quantite FROM LIGNE_EFFET WHERE EFFETID = @p0", id).Rows.Cast(Of DataRow).Select(Function(r) CDbl(r(0))), [Is].EqualTo({3.0}))
        ' A new article starts at 100 here, since b, removed before saving, is still at 100.
        ' Delivering 3 leaves 97 even after two saves, and the moves of this document sum to -3,
        ' outgoing stock being negative.
        Assert.That(Stock(a), [Is].EqualTo(97))
        Assert.That(Stock(b), [Is].EqualTo(100))
        Assert.That(Scalaire("SELECT SUM(M.Quantite) FROM STOCK_MOVE M INNER JOIN LIGNE_EFFET L ON M.LIGNE_EFFET_ID = L.ID WHERE L.EFFETID = @p0", id), [Is].EqualTo(-3))

        Payer(f, 100)
        Dim reg = TestDb.Query("SELECT MONTANT, SENS FROM REGLEMENT WHERE Piece_id = @p0", id)
        Assert.That(reg.Rows.Count, [Is].EqualTo(1))
        Assert.That(reg.Rows(0)("MONTANT"), [Is].EqualTo(100))
        Assert.That(reg.Rows(0)("SENS"), [Is].EqualTo(1))
        ' The payment of 100 is stored with SENS 1, money coming in on a sale, and the remainder
        ' is 303.01 - 100 = 203.01.
        Assert.That(f.ResteDoubleInput.Value, [Is].EqualTo(203.01).Within(0.001))

        Dim fichier = IO.Path.Combine(IO.Path.GetTempPath(), "Bon de livraison.txt")
        ' The file is deleted first so that a print left by an earlier run cannot make the
        ' assertion pass. Printing writes a text file named after the document type into the temp
        ' folder.
        IO.File.Delete(fichier)
        f.ImprimerSide_btn.PerformClick()
        Assert.That(IO.File.ReadAllText(fichier), Does.Contain(f.Num_venteTextBox.Text).And.Contain(client).And.Contain(a))

        ' The lambda queries the database on each call, so it reflects the state after every click
        ' below.
        Dim valide = Function() CBool(Scalaire("SELECT Valider FROM EFFET WHERE ID = @p0", id))
        Assert.That(Dialogues(Sub() f.ValiderSide_btn.PerformClick()), [Is].EqualTo({"MsgBox: " & MIMENIA.My.MySettings.Default.OperationReussie}))
        Assert.That(valide() And f.ValiderCheckBox.Checked, [Is].True)
        Assert.That(Dialogues(Sub() Clic(f, "Devalider_btn_Click")), [Is].EqualTo({"MsgBox: " & MIMENIA.My.MySettings.Default.OperationReussie}))
        Assert.That(valide() Or f.ValiderCheckBox.Checked, [Is].False)
        ' The day's validation opens ValiderPieceJourForm, and clicking its AjouterLigne_btn
        ' validates today's documents. This one, just devalidated, therefore comes back validated.
        Assert.That(Dialogues(Sub() Clic(P, "ValiderLesPiècesDeLaJournéeToolStripMenuItem_Click"), Sub(d) Clic(CType(d, ValiderPieceJourForm).AjouterLigne_btn)),
                    [Is].EqualTo({"ValiderPieceJourForm", "MsgBox: Validation réussie"}))
        Assert.That(valide(), [Is].True)
    End Sub

    <Test>
    Public Sub Bon_de_reception_entre_le_stock_et_se_paie_en_decaissement()
        Dim fournisseur = NouveauTiers("FOURNISSEUR"), a = NouvelArticle(), b = NouvelArticle()
        Dim f = Piece("NouveauBonDeReceptionToolStripMenuItem_Click", fournisseur, a, b)
        Dim id = f.IdTextBox.Text

        ' Bought at the average price, 3 x 50 + stamp.
        Assert.That(Scalaire("SELECT net_payer FROM EFFET WHERE ID = @p0", id), [Is].EqualTo(151.51).Within(0.001))
        ' A reception adds stock, so 100 + 3 = 103. Only one STOCK_MOVE row exists although Piece
        ' saved twice.
        Assert.That(Stock(a), [Is].EqualTo(103))
        Assert.That(Stock(b), [Is].EqualTo(100))
        Assert.That(Scalaire("SELECT COUNT(*) FROM STOCK_MOVE M INNER JOIN LIGNE_EFFET L ON M.LIGNE_EFFET_ID = L.ID WHERE L.EFFETID = @p0", id), [Is].EqualTo(1))

        ' A supplier payment is stored with SENS -1, money going out. 151.51 - 51.51 leaves 100 to
        ' pay.
        Payer(f, 51.51)
        Assert.That(Scalaire("SELECT SENS FROM REGLEMENT WHERE Piece_id = @p0", id), [Is].EqualTo(-1))
        Assert.That(f.ResteDoubleInput.Value, [Is].EqualTo(100).Within(0.001))

        Dim fichier = IO.Path.Combine(IO.Path.GetTempPath(), "Bon de reception.txt")
        IO.File.Delete(fichier)
        f.ImprimerSide_btn.PerformClick()
        Assert.That(IO.File.ReadAllText(fichier), Does.Contain(f.Num_venteTextBox.Text))

        Dim liste = Menu(Of ListeAchats)("JournalDesBonsToolStripMenuItem_Click")
        ' Filtering by the new supplier's name leaves this reception first, since no other
        ' document has that tiers.
        liste.Client_txt.Text = fournisseur
        Assert.That(liste.EffetDataGridViewX.Rows(0).Cells("ID").Value.ToString, [Is].EqualTo(id))
        ' The supplier statement has to list a row whose IDEFFET is this document.
        Dim etat = EtatTiers("SituationDesFournisseursToolStripMenuItem_Click", fournisseur)
        Assert.That(etat.GET_ETAT_TIERSDataGridViewX.Rows.Cast(Of DataGridViewRow).Any(Function(r) r.Cells("IDEFFET").Value.ToString = id), [Is].True)
        ' Today's purchases, HT counted as paid out (negative), include this reception.
        Assert.That(-Menu(Of TBForm)("StatistiquesToolStripMenuItem_Click").HT_Achat_dbl.Value, [Is].GreaterThanOrEqualTo(CDbl(Scalaire("SELECT montant_ht FROM EFFET WHERE ID = @p0", id))))
    End Sub

    <Test>
    Public Sub Journal_des_ventes_liste_et_rouvre_la_piece_dont_la_modification_ajuste_le_stock()
        Dim client = NouveauTiers("CLIENT"), a = NouvelArticle(), b = NouvelArticle()
        Dim id = Piece("NouveauBonDeLivraisonToolStripMenuItem_Click", client, a, b).IdTextBox.Text

        ' The sales journal reuses the ListeAchats class. Its Name, ListeVentes, shows that the
        ' menu set it up for sales.
        Dim liste = Menu(Of ListeAchats)("JournalDesBonsDeVenteToolStripMenuItem_Click")
        Assert.That(liste.Name, [Is].EqualTo("ListeVentes"))
        liste.Client_txt.Text = client
        Assert.That(liste.EffetDataGridViewX.RowCount, [Is].EqualTo(1))
        Assert.That(liste.EffetDataGridViewX.Rows(0).Cells("ID").Value.ToString, [Is].EqualTo(id))

        ' The MDI children are captured before the edit click so that the reopened document can be
        ' found as the single new FormEffet. Single fails if none or several were opened.
        Dim avant = P.MdiChildren.ToList()
        ' Reopening a document from the journal must show no dialog at all.
        Assert.That(Dialogues(Sub() Appeler(liste, "Edit_btn_Click", liste, EventArgs.Empty)), [Is].Empty)
        Dim f = P.MdiChildren.OfType(Of FormEffet).Except(avant.OfType(Of FormEffet)).Single()
        Assert.That(f.Tag, [Is].EqualTo(1))
        Assert.That(f.Type_effetLabel1.Text, [Is].EqualTo("Bon de livraison"))
        Assert.That(f.Ligne_VenteDataGridViewX.RowCount, [Is].EqualTo(1))
        ' The reloaded total equals the one saved by Piece: 303.01.
        Assert.That(f.Net_payerDoubleInput.Value, [Is].EqualTo(303.01).Within(0.001))

        ' Raising the saved quantity from 3 to 4 moves the stock by the difference only. It goes
        ' 100 - 4 = 96, not 97 - 4 = 93. The moves sum to -4 and net_payer becomes 400 + 4.00 +
        ' 0.01 = 404.01.
        ModifierQuantite(f, 0, 4)
        Dialogues(Sub() f.Enregistrer_btn.PerformClick())
        Assert.That(Stock(a), [Is].EqualTo(96))
        Assert.That(Scalaire("SELECT SUM(M.Quantite) FROM STOCK_MOVE M INNER JOIN LIGNE_EFFET L ON M.LIGNE_EFFET_ID = L.ID WHERE L.EFFETID = @p0", id), [Is].EqualTo(-4))
        Assert.That(Scalaire("SELECT net_payer FROM EFFET WHERE ID = @p0", id), [Is].EqualTo(404.01).Within(0.001))
    End Sub

    <Test>
    Public Sub Changer_la_taille_d_une_ligne_enregistree_rend_la_quantite_a_l_ancienne()
        Dim client = NouveauTiers("CLIENT"), a = NouvelArticle(), t1 = TestDb.Unique("T"), t2 = TestDb.Unique("T")
        ' manageTaille = 1 makes the article track stock per size. Each of the two new sizes is
        ' given 10 in STOCK_TAILLE.
        TestDb.Query("UPDATE STOCK SET manageTaille = 1 WHERE Libelle = @p0", a)
        For Each t In {t1, t2}
            Taille.Creer(t)
            TestDb.Query("INSERT INTO STOCK_TAILLE (PRODID, TAILLEID, QTE) SELECT S.ID, T.ID, 10 FROM STOCK AS S, TAILLE AS T WHERE S.Libelle = @p0 AND T.TAILLE = @p1", a, t)
        Next
        ' The size picker opens from inside the line dialog, and its own handler chooses the size
        ' by name.
        Dim choisirTaille = Sub(d As Form, t As String) Dialogues(Sub() CType(d, AjoutArticleEffetVente).SelectTaille_btn.PerformClick(), Sub(s) Choisir(s, t))
        Dim f = Menu(Of FormEffet)("NouveauBonDeLivraisonToolStripMenuItem_Click")
        Dialogues(Sub() f.SelectClient_btn.PerformClick(), Sub(d) Choisir(d, client))
        Dialogues(Sub() f.AjouterLigne_btn.PerformClick(),
                  Sub(d)
                      Dim l = CType(d, AjoutArticleEffetVente)
                      l.Rechercher_txt.Text = a
                      ' Timer1_Tick is called directly so that the search grid fills without
                      ' waiting for the timer. The double-click on row 0 then picks the article.
                      Appeler(l, "Timer1_Tick", l, EventArgs.Empty)
                      l.StockDataGridViewX.CurrentCell = l.StockDataGridViewX.Rows(0).Cells("libelle")
                      Appeler(l, "StockDataGridViewX_CellDoubleClick", l, New DataGridViewCellEventArgs(0, 0))
                      choisirTaille(d, t1)
                      l.Quantite_dbl.Value = 2
                      l.Ajouter_btn.PerformClick()
                  End Sub)
        Dialogues(Sub() f.Enregistrer_btn.PerformClick())
        Dim qte = Function() {t1, t2}.Select(Function(t) Scalaire("SELECT S.QTE FROM STOCK_TAILLE S INNER JOIN TAILLE T ON S.TAILLEID = T.ID WHERE T.TAILLE = @p0", t))
        ' After saving, 2 were taken from size t1 (10 - 2 = 8) and t2 is untouched. The query
        ' returns the sizes in the order {t1, t2}.
        Assert.That(qte(), [Is].EqualTo({8, 10}))

        Selectionner(f, 0)
        ' Switching the saved line from t1 to t2 must give the 2 back to t1 and take them from t2,
        ' which gives {10, 8}. The save must also show no error.
        Dialogues(Sub() f.ModifierLigne_btn.PerformClick(),
                  Sub(d)
                      choisirTaille(d, t2)
                      CType(d, AjoutArticleEffetVente).Ajouter_btn.PerformClick()
                  End Sub)
        Assert.That(Erreurs(Dialogues(Sub() f.Enregistrer_btn.PerformClick())), [Is].Empty)
        Assert.That(qte(), [Is].EqualTo({10, 8}))
    End Sub

    <Test>
    Public Sub Etat_du_client_montre_la_piece_et_son_reglement()
        Dim client = NouveauTiers("CLIENT"), a = NouvelArticle(), b = NouvelArticle()
        Dim f = Piece("NouveauBonDeLivraisonToolStripMenuItem_Click", client, a, b)
        Payer(f, 100)

        Dim etat = EtatTiers("SituationDesClientsToolStripMenuItem_Click", client)
        Assert.That(etat.nom_client_txt.Text, [Is].EqualTo(client))
        Dim lignes = etat.GET_ETAT_TIERSDataGridViewX.Rows.Cast(Of DataGridViewRow)
        ' The client statement has a row for the document, matched by its IDEFFET.
        Assert.That(lignes.Any(Function(r) r.Cells("IDEFFET").Value.ToString = f.IdTextBox.Text), [Is].True)
    End Sub

    <Test>
    Public Sub Supprimer_une_ligne_enregistree_rend_le_stock_et_son_mouvement()
        Dim client = NouveauTiers("CLIENT"), a = NouvelArticle(), b = NouvelArticle()
        Dim f = Piece("NouveauBonDeLivraisonToolStripMenuItem_Click", client, a, b)
        Selectionner(f, 0)
        ' Deleting a saved line shows a MsgBoxForm window rather than a plain message. It also
        ' removes the line from LIGNE_EFFET and returns the 3 units, bringing a back to 100.
        Assert.That(Dialogues(Sub() f.SupprimerLigne_btn.PerformClick()), [Is].EqualTo({"MsgBoxForm"}))
        Assert.That(f.Ligne_VenteDataGridViewX.RowCount, [Is].EqualTo(0))
        Assert.That(Stock(a), [Is].EqualTo(100))
        Assert.That(Scalaire("SELECT COUNT(*) FROM LIGNE_EFFET WHERE EFFETID = @p0", f.IdTextBox.Text), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub Vente_refusee_au_dela_du_stock_et_enregistrement_refuse_sans_tiers_ou_sans_montant()
        Dim client = NouveauTiers("CLIENT"), a = NouvelArticle()
        Dim f = Menu(Of FormEffet)("NouveauBonDeLivraisonToolStripMenuItem_Click")
        ' Without a tiers the line dialog does not open. Only the refusal message is shown.
        Assert.That(Dialogues(Sub() f.AjouterLigne_btn.PerformClick()), [Is].EqualTo({"MsgBox: Vous devez choisir un Tiers"}))
        ' Cash payment adds a 0.01 stamp even to an empty document, so only the tiers is missing.
        Assert.That(Dialogues(Sub() f.Enregistrer_btn.PerformClick()), [Is].EqualTo({"MsgBox: Vous devez choisir un Tiers"}))
        Dialogues(Sub() f.SelectClient_btn.PerformClick(), Sub(d) Choisir(d, client))
        ' 150 is more than the 100 in stock, so the line is refused with this message among the
        ' dialogs, and no row is added.
        Dim vus = Dialogues(Sub() f.AjouterLigne_btn.PerformClick(), Sub(d) Ajouter(CType(d, AjoutArticleEffetVente), a, 150))
        Assert.That(vus, Does.Contain("MsgBox: La quantite est <= 0"))
        Assert.That(f.Ligne_VenteDataGridViewX.RowCount, [Is].EqualTo(0))
        ' Switching to CHEQUE drops the cash stamp, so the empty document totals 0 and the save is
        ' refused on the amount. The empty IdTextBox shows that nothing was stored.
        f.ModePaiement_txt.Text = "CHEQUE"
        Assert.That(f.Net_payerDoubleInput.Value, [Is].EqualTo(0))
        Assert.That(Dialogues(Sub() f.Enregistrer_btn.PerformClick()), [Is].EqualTo({"MsgBox: Le montant doit etre > 0"}))
        Assert.That(f.IdTextBox.Text, [Is].Empty)
    End Sub

    <Test>
    Public Sub Article_vendu_au_poids_compte_la_ligne_sur_son_poids()
        Dim client = NouveauTiers("CLIENT"), a = NouvelArticle()
        ' 0.5 kg a unit, sold at 100 the kg: 4 units weigh 2 kg.
        TestDb.Query("UPDATE STOCK SET Poids = 0.5, prix_par_poids = 1 WHERE Libelle = @p0", a)
        Dim f = Menu(Of FormEffet)("NouveauBonDeLivraisonToolStripMenuItem_Click")
        Dialogues(Sub() f.SelectClient_btn.PerformClick(), Sub(d) Choisir(d, client))
        Dialogues(Sub() f.AjouterLigne_btn.PerformClick(), Sub(d) Ajouter(CType(d, AjoutArticleEffetVente), a, 4))
        With f.Ligne_VenteDataGridViewX.Rows(0)
            ' The weight is 4 x 0.5 = 2 kg, and the amount is priced on that weight: 2 x 100 =
            ' 200.
            Assert.That(.Cells("Poids").Value, [Is].EqualTo(2))
            Assert.That(.Cells("montant_ht").Value, [Is].EqualTo(200))
        End With
    End Sub

    <Test>
    Public Sub Facture_generee_du_bon_de_livraison_compte_les_quantites_facturees()
        Dim client = NouveauTiers("CLIENT"), a = NouvelArticle(), b = NouvelArticle()
        Dim bl = Piece("NouveauBonDeLivraisonToolStripMenuItem_Click", client, a, b)
        ' The invoice button shows on a saved delivery note. Clicking it opens the invoice as a
        ' new MDI child, linked through AssocieTextBoxX to the note's ID and carrying its 303.01.
        Assert.That(bl.GenererFact_btn.Visible, [Is].True)
        Dim avant = P.MdiChildren.ToList()
        bl.GenererFact_btn.PerformClick()
        Dim fv = P.MdiChildren.OfType(Of FormEffet).Except(avant.OfType(Of FormEffet)).Single()
        Assert.That(fv.Type_effetLabel1.Text, [Is].EqualTo("Facture de vente"))
        Assert.That(fv.AssocieTextBoxX.Text, [Is].EqualTo(bl.IdTextBox.Text))
        Assert.That(fv.Net_payerDoubleInput.Value, [Is].EqualTo(303.01).Within(0.001))
        Dialogues(Sub() fv.Enregistrer_btn.PerformClick())
        Assert.That(fv.GenererBL_btn.Visible, [Is].True)
        ' Once the invoice is saved, the note's line records 3 units invoiced, and the invoice
        ' shows its own button to generate a delivery note.
        Assert.That(Scalaire("SELECT QT_INVOICED FROM LIGNE_EFFET WHERE EFFETID = @p0", bl.IdTextBox.Text), [Is].EqualTo(3))
        ' An invoice does not move stock again.
        Assert.That(Stock(a), [Is].EqualTo(97))
    End Sub

    <Test>
    Public Sub Commande_client_enregistree_montre_ses_boutons_Generer()
        Dim client = NouveauTiers("CLIENT"), a = NouvelArticle(), b = NouvelArticle()
        Dim f = Piece("NouveauBonDeCommandeToolStripMenuItem1_Click", client, a, b)
        ' A saved customer order shows both the invoice button and the delivery note button.
        Assert.That(f.GenererFact_btn.Visible AndAlso f.GenererBL_btn.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub Recuperer_reprend_les_lignes_d_un_bon_de_livraison_dans_une_facture()
        Dim client = NouveauTiers("CLIENT"), a = NouvelArticle(), b = NouvelArticle()
        Dim bl = Piece("NouveauBonDeLivraisonToolStripMenuItem_Click", client, a, b)
        Dim fv = Menu(Of FormEffet)("NouvelleFactureDeVenteToolStripMenuItem_Click")
        Dialogues(Sub() fv.SelectClient_btn.PerformClick(), Sub(d) Choisir(d, client))
        ' The recovery window lists this client's one delivery note with its one line. Loading it
        ' copies the line into the invoice and links the note, so the total is again 303.01.
        Dialogues(Sub() fv.Recuperer_btn.PerformClick(),
                  Sub(d)
                      Dim r = CType(d, RecuperationForm)
                      Assert.That(r.EffetDataGridViewX.RowCount, [Is].EqualTo(1))
                      Assert.That(r.Ligne_EffetDataGridViewX.RowCount, [Is].EqualTo(1))
                      r.ChargerDonnees_btn.PerformClick()
                  End Sub)
        Assert.That(fv.AssocieTextBoxX.Text, [Is].EqualTo(bl.IdTextBox.Text))
        Assert.That(fv.Ligne_VenteDataGridViewX.RowCount, [Is].EqualTo(1))
        Assert.That(fv.Net_payerDoubleInput.Value, [Is].EqualTo(303.01).Within(0.001))
    End Sub

    <Test>
    Public Sub Journal_des_reglements_liste_le_reglement_de_la_piece()
        Dim client = NouveauTiers("CLIENT"), a = NouvelArticle(), b = NouvelArticle()
        ' The payment of 42 must appear in the journal's DataTable under the client's name with
        ' that amount.
        Payer(Piece("NouveauBonDeLivraisonToolStripMenuItem_Click", client, a, b), 42)
        Dim liste = Menu(Of ListeReglements)("JournalRecettesDépencesToolStripMenuItem_Click")
        Dim table = CType(liste.ReglementsGridControl.DataSource, DataTable)
        Assert.That(table.Rows.Cast(Of DataRow).Any(Function(r) r("Nom").ToString = client AndAlso CDbl(r("Montant")) = 42), [Is].True)
    End Sub

    <Test>
    Public Sub Etat_des_ventes_liste_les_lignes_de_la_periode()
        Dim client = NouveauTiers("CLIENT"), a = NouvelArticle(), b = NouvelArticle()
        Dim num = Piece("NouveauBonDeLivraisonToolStripMenuItem_Click", client, a, b).Num_venteTextBox.Text
        ' A client return is entered through Piece like a sale. It also holds 3 of a, since b is
        ' removed in both documents.
        Dim retour = Piece("NouveauBonDeRetourClientToolStripMenuItem_Click", client, a, b).Num_venteTextBox.Text
        ' The dashboard recomputes the line margins: 3 x (100 - 50), negative for the return.
        Assert.That(Dialogues(Sub() Clic(Menu(Of TBForm)("StatistiquesToolStripMenuItem_Click").REcalculerBenefice_btn)), [Is].Empty)
        Dim etat = Menu(Of ETAT_VETE_FORM)("JournalDesVentesParArticleToolStripMenuItem_Click")
        ' Each document is searched by its number and gives one row, article a only. The return
        ' counts as -3 with a margin of -150, the opposite of the sale's 3 x (100 - 50).
        For Each cas In {New With {.num = num, .qte = 3, .marge = 150}, New With {.num = retour, .qte = -3, .marge = -150}}
            etat.Numero_txt.Text = cas.num
            etat.Actualiser_btn.PerformClick()
            Dim table = CType(etat.Etat_DataGridViewX.DataSource, DataTable)
            Assert.That(table.Rows.Count, [Is].EqualTo(1))
            Assert.That(table.Rows(0)("PRODDESIGN"), [Is].EqualTo(a))
            Assert.That(table.Rows(0)("QTE"), [Is].EqualTo(cas.qte))
            Assert.That(table.Rows(0)("MARGE"), [Is].EqualTo(cas.marge))
        Next
    End Sub

    <Test>
    Public Sub Etat_de_facturation_des_bons_de_livraison_du_jour()
        Dim client = NouveauTiers("CLIENT"), a = NouvelArticle(), b = NouvelArticle()
        Dim num = Piece("NouveauBonDeLivraisonToolStripMenuItem_Click", client, a, b).Num_venteTextBox.Text
        ' Apercu receives the preview text. The handler clicks print only on the period window and
        ' leaves any other dialog alone.
        Dim texte = Apercu(Sub() Appeler(P, "EtatMouvementBLToolStripMenuItem_Click", P, EventArgs.Empty),
                           Sub(d) If TypeOf d Is PeriodeStatistiqueForm Then CType(d, PeriodeStatistiqueForm).Imprimer_btn.PerformClick())
        Assert.That(texte, Does.Contain("Bon de livraison").And.Contain(num))
    End Sub

    <Test>
    Public Sub Virement_de_fond_ecrit_un_encaissement_et_un_decaissement()
        Dim banque = TestDb.Unique("Banque")
        ' The new account is closed and is not a cash drawer, so it can only be reached here as a
        ' named destination.
        TestDb.Query("INSERT INTO Compte (Libelle, Solde, STATE, IsCashdrawer) VALUES (@p0, 0, 'closed', 0)", banque)
        Dim libelle = TestDb.Unique("Virement")
        ' The selector picks the new bank as the destination through SelectCompteVers_btn. The
        ' transfer then writes two rows, which ORDER BY SENS returns as -1 out of Caisse and then
        ' +1 into the bank, each 500.
        Dialogues(Sub() Appeler(P, "VirementDeFondToolStripMenuItem_Click", P, EventArgs.Empty),
                  Sub(d)
                      If TypeOf d Is SelecteurForm Then Choisir(d, banque)
                      If TypeOf d Is ReglementForm Then
                          Dim r = CType(d, ReglementForm)
                          r.SelectCompteVers_btn.PerformClick()
                          r.LibelleTextBoxX.Text = libelle
                          r.DoubleInput1.Value = 500
                          r.Enregistrer_btn.PerformClick()
                      End If
                  End Sub)
        Dim regs = TestDb.Query("SELECT TYPE_OPR, Compte, SENS, MONTANT FROM REGLEMENT WHERE Libelle = @p0 ORDER BY SENS", libelle)
        Assert.That(regs.Rows.Cast(Of DataRow).Select(Function(r) r("TYPE_OPR") & "/" & r("Compte") & "/" & r("SENS") & "/" & r("MONTANT")),
                    [Is].EqualTo({"Decaissement/Caisse/-1/500", "Encaissement/" & banque & "/1/500"}))
    End Sub

    ''' <summary>
    ''' A payment the database refuses (here a check on its label and sign) keeps the form open on the
    ''' entry, and a transfer whose second entry is refused keeps neither entry.
    ''' </summary>
    <Test>
    Public Sub Reglement_refuse_par_la_base_reste_a_saisir_sans_rien_ecrire()
        Dim banque = TestDb.Unique("Banque")
        TestDb.Query("INSERT INTO Compte (Libelle, Solde, STATE, IsCashdrawer) VALUES (@p0, 0, 'closed', 0)", banque)
        Dim libelle = TestDb.Unique("Refuse")
        Dim ouverts As New List(Of String)
        Dim saisir = Sub(d As Form)
                         If TypeOf d Is SelecteurForm Then Choisir(d, banque)
                         If TypeOf d Is ReglementForm Then
                             Dim r = CType(d, ReglementForm)
                             ' The destination button is clicked only when it is visible, so the
                             ' same handler serves both the payout and the transfer.
                             If r.SelectCompteVers_btn.Visible Then r.SelectCompteVers_btn.PerformClick()
                             r.LibelleTextBoxX.Text = libelle
                             r.DoubleInput1.Value = 500
                             Dim fermee = False
                             ' FormClosing tells whether the save closed the form. A form still
                             ' open after the save is recorded by its TYPE_REGLEMENT.
                             AddHandler r.FormClosing, Sub() fermee = True
                             r.Enregistrer_btn.PerformClick()
                             If Not fermee Then ouverts.Add(r.TYPE_REGLEMENT)
                         End If
                     End Sub
        ' The check refuses only rows with this test's unique label and SENS -1, so it cannot
        ' affect other rows. The label comes from TestDb.Unique and is concatenated into the
        ' statement.
        TestDb.Query("ALTER TABLE REGLEMENT ADD CONSTRAINT CK_Refuse CHECK (Libelle <> '" & libelle & "' OR SENS <> -1)")
        Dim vus As New List(Of String)
        Try
            vus.AddRange(Dialogues(Sub() Appeler(P, "DécaissementToolStripMenuItem_Click", P, EventArgs.Empty), saisir))
            vus.AddRange(Dialogues(Sub() Appeler(P, "VirementDeFondToolStripMenuItem_Click", P, EventArgs.Empty), saisir))
        Finally
            ' Dropping the constraint in Finally removes it even when an attempt throws, so later
            ' tests can write payments freely.
            TestDb.Query("ALTER TABLE REGLEMENT DROP CONSTRAINT CK_Refuse")
        End Try
        ' Each of the two attempts shows one error. None of the rows with this label remains,
        ' including the transfer's +1 entry, which the check itself would allow.
        Assert.That(Erreurs(vus).Count, [Is].EqualTo(2))
        Assert.That(ouverts, [Is].EqualTo({"Decaissement", "VIREMENT DE FOND"}))
        Assert.That(Scalaire("SELECT COUNT(*) FROM REGLEMENT WHERE Libelle = @p0", libelle), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub Bon_de_production_entre_le_produit_et_ecrit_ses_consommations()
        Dim unite = NouveauTiers("UNITE"), produit = NouvelArticle(), composant = NouvelArticle()
        ' The nomenclature says each unit of the product uses 0.5 of the component.
        TestDb.Query("INSERT INTO NOMENCLATURE (PRODID, SUBPRODID, QTE) SELECT P.ID, C.ID, 0.5 FROM STOCK P, STOCK C WHERE P.Libelle = @p0 AND C.Libelle = @p1", produit, composant)
        Dim f = Menu(Of FormEffetProduction)("NouveauBonDeProductionToolStripMenuItem_Click")
        Dialogues(Sub() f.SelectClient_btn.PerformClick(), Sub(d) Choisir(d, unite))
        Dialogues(Sub() f.SelectProd_btn.PerformClick(), Sub(d) Choisir(d, produit))
        Assert.That(f.produit_txt.Text, [Is].EqualTo(produit))
        Dialogues(Sub() f.AjouterLigne_btn.PerformClick(),
                  Sub(d)
                      Dim a = CType(d, AjoutArticleEffetVenteProduction)
                      a.Rechercher_txt.Text = produit
                      Appeler(a, "Timer1_Tick", a, EventArgs.Empty)
                      a.StockDataGridViewX.CurrentCell = a.StockDataGridViewX.Rows(0).Cells("Libelle")
                      Appeler(a, "StockDataGridViewX_CellDoubleClick", a, New DataGridViewCellEventArgs(0, 0))
                      a.Quantite_dbl.Value = 4
                      a.Ajouter_btn.PerformClick()
                  End Sub)
        ' Adding 4 of the product fills one consumption row.
        Assert.That(f.Consommations_Grid.RowCount, [Is].EqualTo(1))
        Assert.That(Dialogues(Sub() f.Enregistrer_btn.PerformClick()), [Is].EqualTo({"MsgBox: " & MIMENIA.My.MySettings.Default.OperationReussie}))
        Assert.That(Dialogues(Sub() f.Enregistrer_btn.PerformClick()), [Is].EqualTo({"MsgBox: " & MIMENIA.My.MySettings.Default.OperationReussie}))
        ' After two saves the product stands at 100 + 4 = 104, and the consumptions sum to 4 x 0.5
        ' = 2, not twice that.
        Assert.That(Stock(produit), [Is].EqualTo(104))
        Assert.That(Scalaire("SELECT SUM(C.Quantite) FROM LIGNE_EFFET_CONSOMMATION C INNER JOIN LIGNE_EFFET L ON C.LIGNE_EFFETID = L.ID WHERE L.EFFETID = @p0", f.IdTextBox.Text), [Is].EqualTo(2))

        Dim liste = Menu(Of Liste_OF_Desossage)("ListeDesProductionsToolStripMenuItem_Click")
        liste.Client_txt.Text = unite
        Dim rouvert As FormEffetProduction = Nothing
        ' Ouvrir returns the reopened form and must show no dialog. The reopened form reloads the
        ' component's consumption of 2.
        Assert.That(Dialogues(Sub() rouvert = CType(liste.Ouvrir(), FormEffetProduction)), [Is].Empty)
        Assert.That(rouvert.IdTextBox.Text, [Is].EqualTo(f.IdTextBox.Text))
        Assert.That(rouvert.Ligne_VenteDataGridViewX.RowCount, [Is].EqualTo(1))
        Assert.That(rouvert.Consommations_Grid.RowCount, [Is].EqualTo(1))
        Assert.That(rouvert.Consommations_Grid.Rows(0).Cells("designationConsommation").Value, [Is].EqualTo(composant))
        Assert.That(rouvert.Consommations_Grid.Rows(0).Cells("QteConsommation").Value, [Is].EqualTo(2))

        ' Validating a production shows no message, unlike the delivery note's OperationReussie,
        ' but devalidating shows one.
        Assert.That(Dialogues(Sub() rouvert.ValiderSide_btn.PerformClick()), [Is].Empty)
        Assert.That(rouvert.ValiderCheckBox.Checked And CBool(Scalaire("SELECT Valider FROM EFFET WHERE ID = @p0", rouvert.IdTextBox.Text)), [Is].True)
        Assert.That(Dialogues(Sub() Clic(rouvert, "Devalider_btn_Click")), [Is].EqualTo({"MsgBox: " & MIMENIA.My.MySettings.Default.OperationReussie}))
        Assert.That(rouvert.ValiderCheckBox.Checked Or CBool(Scalaire("SELECT Valider FROM EFFET WHERE ID = @p0", rouvert.IdTextBox.Text)), [Is].False)
    End Sub

    <Test>
    Public Sub Reception_GS1_saisit_la_ligne_par_scanner()
        Dim fournisseur = NouveauTiers("FOURNISSEUR"), a = NouvelArticle()
        Dim forme = MIMENIA.My.MySettings.Default.formeReception
        ' The setting is shared by every test, so it is set to the GS1 form here and restored in
        ' Finally.
        MIMENIA.My.MySettings.Default.formeReception = "formereceptionGS1"
        Try
            Dim f = Menu(Of FormEffet)("NouveauBonDeReceptionToolStripMenuItem_Click")
            Dialogues(Sub() f.SelectClient_btn.PerformClick(), Sub(d) Choisir(d, fournisseur))
            Dim vus = Dialogues(Sub() f.AjouterLigne_btn.PerformClick(),
                      Sub(d)
                          Dim g = CType(d, AjoutArticleEffetGS1)
                          ' Typing starts the search timer; its Tick lists the article.
                          g.Rechercher_txt.Text = a
                          Assert.That(g.Timer1.Enabled, [Is].True)
                          ' DoEvents lets the search timer tick until it disables itself, so the
                          ' grid is filled before row 0 is picked.
                          While g.Timer1.Enabled
                              Application.DoEvents()
                          End While
                          g.StockDataGridViewX.CurrentCell = g.StockDataGridViewX.Rows(0).Cells("Libelle")
                          Appeler(g, "StockDataGridViewX_CellDoubleClick", g, New DataGridViewCellEventArgs(0, 0))
                          g.UniteTextBoxX.Text = "KG"
                          ' Quantity 2.50, weight 1.50, 4 units; then alert 31/12/26, expiry 30/11/26, lot 0012345.
                          For Each code In {"0131020002503302000150300004", "15261231112611307030001234510000001"}
                              g.Rechercher_txt.Text = code
                              ' Each code is fed in as Enter in the search box, as a scanner would
                              ' send it.
                              Appeler(g, "AjoutArticleEffetVente_KeyDown", g.Rechercher_txt, New KeyEventArgs(Keys.Enter))
                          Next
                      End Sub)
            ' Only the GS1 dialog opens; reading the codes shows no message.
            Assert.That(vus, [Is].EqualTo({"AjoutArticleEffetGS1"}))
            Assert.That(f.Ligne_VenteDataGridViewX.RowCount, [Is].EqualTo(1))
            With f.Ligne_VenteDataGridViewX.Rows(0)
                Assert.That(.Cells("quantite").Value, [Is].EqualTo(2.5))
                Assert.That(.Cells("Nbr_Unite").Value, [Is].EqualTo(4))
                Assert.That(.Cells("LOTCODE").Value, [Is].EqualTo("0012345"))
            End With
            Dialogues(Sub() f.Enregistrer_btn.PerformClick())
            ' Stock rises by the 2.5 quantity, not by the 4 units, so it reaches 102.5. The lot
            ' and the expiry date from the second code are stored on the line.
            Assert.That(Stock(a), [Is].EqualTo(102.5))
            Dim l = TestDb.Query("SELECT LOTCODE, DATEPEREMP FROM LIGNE_EFFET WHERE EFFETID = @p0", f.IdTextBox.Text)
            Assert.That(l.Rows(0)("LOTCODE"), [Is].EqualTo("0012345"))
            Assert.That(l.Rows(0)("DATEPEREMP"), [Is].EqualTo(New Date(2026, 11, 30)))
        Finally
            MIMENIA.My.MySettings.Default.formeReception = forme
        End Try
    End Sub
End Class
