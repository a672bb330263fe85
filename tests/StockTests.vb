''' <summary>
''' Products and stock: each job run from the menu handler or button that opens it, its dialogs
''' filled in turn as a user would.
''' </summary>
<TestFixture>
Public Class StockTests
    Inherits AvecFenetres

    ''' <summary>Dialogues with each window it opens handed to the next step; an error message fails the test.</summary>
    Private Shared Sub Dialogues(ByVal action As Action, ParamArray pas() As Action(Of Form))
        ' TestOutils.Dialogues returns every message text and window name it saw. Erreurs keeps
        ' only the "MsgBox: Invalid…" texts and exception names, so the test fails on those and
        ' not on ordinary confirmations. A window left over after the last step makes Etapes
        ' throw, and Dialogues rethrows that error. Fewer windows than steps passes silently.
        Assert.That(Erreurs(TestOutils.Dialogues(action, Etapes(pas))), [Is].Empty)
    End Sub

    ''' <summary>Makes the first row whose column holds valeur the current row.</summary>
    Private Shared Sub Choisir(ByVal g As DataGridView, ByVal colonne As String, ByVal valeur As Object)
        ' Both sides are compared as text, so an Integer id or the number 19 matches a cell that
        ' holds the same number. First throws if no row matches, which fails the test at this
        ' point rather than later.
        Dim r = g.Rows.Cast(Of DataGridViewRow).First(Function(x) x.Cells(colonne).Value.ToString = valeur.ToString)
        ' A grid's CurrentCell cannot be a hidden cell, and rows here may begin with hidden
        ' columns. The row is made current through its first visible cell instead.
        g.CurrentCell = r.Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
    End Sub

    ''' <summary>A step that picks a row in SelecteurForm, as a double-click does.</summary>
    Private Shared Function Prendre(ByVal colonne As String, ByVal valeur As Object) As Action(Of Form)
        ' The closure keeps colonne and valeur and runs only when Etapes reaches it. By then the
        ' picker window is open and its grid is filled.
        Return Sub(f)
                   Dim s = CType(f, SelecteurForm)
                   Choisir(s.TableGridView, colonne, valeur)
                   Clic(s, "GridControl1_DoubleClick")
               End Sub
    End Function

    ''' <summary>
    ''' This version shadows TestOutils.NouvelArticle inside this class. It returns the new row's
    ''' ID, not its libellé, because the tests below match rows and pickers by ID.
    ''' </summary>
    Private Shared Function NouvelArticle(ByVal libelle As String, ByVal qte As Double) As Integer
        Article.Creer("", "", libelle, qte, qte, "", 0, 0, 10, 0, 0, 0, 0, 0, 4, 0, 0, 0, "", "", "", "", "", "Article", "", 0, False, 1, "", 0, False, 0, False, 0)
        ' libelle comes from TestDb.Unique, so this lookup finds only the row just made. Rows(0)
        ' throws if Article.Creer wrote nothing.
        Return TestDb.Query("SELECT ID FROM STOCK WHERE libelle=@p0", libelle).Rows(0)("ID")
    End Function

    ''' <summary>
    ''' ListeProduits is the shared default instance, and tests read its grid right after setting
    ''' these filters. A filter left set here would hide rows from the next test.
    ''' </summary>
    <TearDown>
    Public Sub ViderFiltres()
        With MIMENIA.My.MyProject.Forms.ListeProduits
            .nom_txt.Text = ""
            .En_repture_check.Checked = False
            .Disponible_check.Checked = False
        End With
    End Sub

    ''' <summary>
    ''' One product is carried through the whole test. The toolbar dialog creates it, ListeProduits
    ''' edits it, and the stock filters then check it. s holds its row, ttc is written inside the
    ''' steps, and grilles is written inside the steps.
    ''' </summary>
    <Test>
    Public Sub Produit_cree_puis_edite_avec_lot_taille_composant_liste_et_filtre()
        Dim nom = TestDb.Unique("Produit"), fam = TestDb.Unique("Fam"), lotCode = TestDb.Unique("L"), tailleNom = TestDb.Unique("T")
        Dim compoId = NouvelArticle(TestDb.Unique("Compo"), 0)
        ' taille_id_txt takes text, so the new size's ID is kept as a string.
        Taille.Creer(tailleNom)
        Dim tailleId = TestDb.Query("SELECT ID FROM TAILLE WHERE TAILLE=@p0", tailleNom).Rows(0)("ID").ToString
        Dim ttc As Double

        ' Toolbar "Ajouter un nouvel article": price, VAT picked from TVA, family made and picked, unit, image.
        Dialogues(Sub() P.AddArticleside_btn_Click(P, EventArgs.Empty),
                  Sub(f)
                      ' Each Clic below opens a modal window inside this step. The timer hands
                      ' that window to the next step: TVA picker, then ListeFamille, then the unit
                      ' picker. The order of these clicks must match the order of the steps.
                      Dim pf = CType(f, ProduitForm)
                      pf.LibelleTextBoxX.Text = nom
                      pf.Prix_achatDoubleInput.Value = 80
                      pf.Prix_venteDoubleInput.Value = 100
                      Clic(pf, "SelectTVA_btn_Click")
                      Clic(pf, "AddFamille_btn_Click")
                      Clic(pf, "listeUnites_bnt_Click")
                      ' Any image will do. The test only checks later that PRIMAGE is no longer
                      ' null.
                      pf.Logo_Picture.Image = New Bitmap(4, 4)
                      ' The value is read after the TVA pick has closed, so it already includes
                      ' VAT. The expected 119 is 100 × (1 + 19/100).
                      ttc = pf.TTC1_Double.Value
                      Clic(pf, "Enregistrer_btn_Click")
                  End Sub,
                  Sub(f)
                      ' The VAT picker shows one column: Down moves within it.
                      Appeler(f, "Form_KeyDown", f, New KeyEventArgs(Keys.Down))
                      ' The returned step is applied at once to this same picker window, after the
                      ' key press.
                      Prendre("TVA", 19)(f)
                  End Sub,
                  Sub(f)
                      Dim lf = CType(f, ListeFamille)
                      lf.Libelle_txt.Text = fam
                      Clic(lf, "Enregistrer_btn_Click")
                      ' The family saved one line above must already be in the grid, or Choisir's
                      ' First throws.
                      Choisir(lf.Familles_DataGridViewX, "Libelle", fam)
                      Clic(lf, "Select_btn_Click")
                  End Sub,
                  Prendre("CODE", "Kg"))
        Dim s = TestDb.Query("SELECT * FROM STOCK WHERE libelle=@p0", nom).Rows(0)
        ' NUnit compares numbers of different types by value, so database Double and Decimal
        ' values match these literals. The expected 25 equals (100 − 80) / 80 as a percentage.
        Assert.That({s("prix_vente"), s("TVA"), s("famille"), s("unite"), s("prix_achat_moyen"), s("pourcentage")}, [Is].EqualTo({100, 19, fam, "Kg", 80, 25}))
        Assert.That(s("PRIMAGE"), [Is].Not.EqualTo(DBNull.Value))
        ' Within absorbs floating-point error in 100 × 1.19.
        Assert.That(ttc, [Is].EqualTo(119).Within(0.0001))

        ' Listed and edited from ListeProduits: a lot, a size stock and a component are added, the price changed.
        Dim liste = MIMENIA.My.MyProject.Forms.ListeProduits
        ' The grid follows nom_txt as soon as its text changes. The unique name leaves exactly one
        ' row, which also becomes the row Edit_btn_Click opens.
        liste.nom_txt.Text = nom
        Assert.That(liste.StockDataGridViewX.RowCount, [Is].EqualTo(1))
        Dim grilles As Integer() = Nothing
        Dialogues(Sub() Clic(liste, "Edit_btn_Click"),
                  Sub(f)
                      Dim pf = CType(f, ProduitForm)
                      ' The price is read again on reopening, before it is changed. Still 119
                      ' shows the saved price and VAT loaded back.
                      ttc = pf.TTC1_Double.Value
                      ' Steps follow click order: LotForm, TailleStockForm, NomenclatureForm.
                      Clic(pf, "AddLot_btn_Click")
                      pf.manageTaille_check.Checked = True
                      Clic(pf, "Add_Taille_btn_Click")
                      Clic(pf, "ADD_SUBPROD_btn_Click")
                      ' The counts are taken after the three dialogs have closed and before
                      ' saving. Each grid is expected to show the single line just added.
                      grilles = {pf.StockDataGridViewX.RowCount, pf.StockTaille_datagridview.RowCount, pf.Nomenclature_Grid.RowCount}
                      pf.Prix_venteDoubleInput.Value = 120
                      Clic(pf, "Enregistrer_btn_Click")
                  End Sub,
                  Sub(f)
                      Dim lf = CType(f, LotForm)
                      lf.CODELOT_txt.Text = lotCode
                      lf.Qt_LotDoubleInput.Value = 5
                      Clic(lf, "Enregistrer_btn_Click_1")
                  End Sub,
                  Sub(f)
                      Dim tf = CType(f, TailleStockForm)
                      tf.taille_id_txt.Text = tailleId
                      tf.Qt_LotDoubleInput.Value = 3
                      Clic(tf, "Enregistrer_btn_Click_1")
                  End Sub,
                  Sub(f)
                      Dim nf = CType(f, NomenclatureForm)
                      ' compoId is an Integer, and it is turned into text on assignment.
                      nf.SUBPRODID_txt.Text = compoId
                      nf.Qte_DoubleInput.Value = 2
                      Clic(nf, "Ajouter_btn_Click")
                  End Sub)
        ' This ttc was read before the price became 120, so it still reflects the first save.
        Assert.That(ttc, [Is].EqualTo(119).Within(0.0001))
        Assert.That(grilles, [Is].EqualTo({1, 1, 1}))
        Dim id = s("ID")
        s = TestDb.Query("SELECT * FROM STOCK WHERE ID=@p0", id).Rows(0)
        ' IsParLot is expected True though no step set it. Only the lot added above can account
        ' for it.
        Assert.That({s("prix_vente"), s("IsParLot"), s("manageTaille"), s("famille")}, [Is].EqualTo({120, True, True, fam}))
        Assert.That(TestDb.Query("SELECT CODELOT, QTE FROM LOT WHERE PRODID=@p0", id).Rows(0).ItemArray, [Is].EqualTo({lotCode, 5}))
        Assert.That(TestDb.Query("SELECT QTE FROM STOCK_TAILLE WHERE PRODID=@p0 AND TAILLEID=@p1", id, tailleId).Rows(0)(0), [Is].EqualTo(3))
        Assert.That(TestDb.Query("SELECT QTE FROM NOMENCLATURE WHERE PRODID=@p0 AND SUBPRODID=@p1", id, compoId).Rows(0)(0), [Is].EqualTo(2))

        ' Filters: the product has no stock of its own, so it is out of stock, not available.
        liste.En_repture_check.Checked = True
        ' The edited product was never given a quantity. It stays in the list under the
        ' out-of-stock filter and leaves it under "available".
        Assert.That(liste.StockDataGridViewX.RowCount, [Is].EqualTo(1))
        liste.En_repture_check.Checked = False
        liste.Disponible_check.Checked = True
        Assert.That(liste.StockDataGridViewX.RowCount, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub Famille_creee_depuis_son_menu()
        Dim fam = TestDb.Unique("Fam")
        ' Only one window opens. Saving the family is the whole job, and ShowInPOS is checked in
        ' its row.
        Dialogues(Sub() Clic(P, "FamillesDesProduitsToolStripMenuItem_Click"),
                  Sub(f)
                      Dim lf = CType(f, ListeFamille)
                      lf.Libelle_txt.Text = fam
                      lf.ShowInPOS_check.Checked = True
                      Clic(lf, "Enregistrer_btn_Click")
                  End Sub)
        Assert.That(TestDb.Query("SELECT SHOWINPOS FROM FAMILLE_ARTICLE WHERE Libelle=@p0", fam).Rows(0)(0), [Is].True)
    End Sub

    <Test>
    Public Sub Taille_creee_depuis_son_menu()
        Dim t = TestDb.Unique("T")
        ' The first window is a size list. Its Nouveau button opens TailleForm, which the second
        ' step fills and saves.
        Dialogues(Sub() Clic(P, "TailleDeProduitsToolStripMenuItem_Click"),
                  Sub(f) Clic(f, "Nouveau_btn_Click"),
                  Sub(f)
                      CType(f, TailleForm).LibelleTextBoxX.Text = t
                      Clic(f, "Enregistrer_btn_Click")
                  End Sub)
        Assert.That(TestDb.Query("SELECT * FROM TAILLE WHERE TAILLE=@p0", t).Rows.Count, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub Depot_cree_depuis_son_menu()
        Dim code = TestDb.Unique("D")
        Dialogues(Sub() Clic(P, "CréerUnDépôtToolStripMenuItem_Click"),
                  Sub(f)
                      Dim df = CType(f, DepotForm)
                      df.DEPCODE_txt.Text = code
                      df.DEPINTITULE_txt.Text = "Dépôt " & code
                      ' The intitulé embeds the unique code, so the lookup by DEPCODE can check it
                      ' exactly.
                      Clic(df, "Enregistrer_btn_Click_1")
                  End Sub)
        Assert.That(TestDb.Query("SELECT DEPINTITULE FROM DEPOT WHERE DEPCODE=@p0", code).Rows(0)(0), [Is].EqualTo("Dépôt " & code))
    End Sub

    ''' <summary>
    ''' Stock > Inventaires > Nouveau: a counted line, edited and saved again, sets the product's stock to the count
    ''' and is kept as expected (théorique) and counted (physique) figures of stock (S) and invoiced stock (F).
    ''' </summary>
    <Test>
    Public Sub Inventaire_fixe_le_stock_compte()
        ' S stock is 10 and invoiced stock is set to 12. The assertions below show the count
        ' changes only the first.
        Dim id = NouvelArticle(TestDb.Unique("Inv"), 10)
        TestDb.Query("UPDATE STOCK SET Qt_stock_fac=12 WHERE ID=@p0", id)
        ' The inventory list and its header form open as MDI children, not modal, so they are
        ' driven directly without Dialogues.
        Clic(P, "InventairesToolStripMenuItem_Click")
        Clic(P.MdiChildren.OfType(Of ListeInventaires).First, "Nouveau_btn_Click")
        ' Last takes the most recent header, in case an earlier one is still open.
        Dim entete = P.MdiChildren.OfType(Of InventaireEnteteForm).Last
        Dialogues(Sub() Clic(entete, "AjouterLigne_btn_Click"),
                  Sub(f)
                      Dim inv = CType(f, InventaireForm)
                      ' This click opens the product picker, answered by Prendre("ID", id). The
                      ' count of 7 is then entered.
                      Clic(inv, "SelectTypeDepence_btn_Click")
                      inv.Qte_Stock_new_db.Value = 7
                      Clic(inv, "Enregistrer_btn_Click")
                  End Sub,
                  Prendre("ID", id))
        Choisir(entete.Ligne_VenteDataGridViewX, "ARTID", id)
        ' The line is reopened and saved unchanged. The figures below must survive that second
        ' save.
        Dialogues(Sub() Clic(entete, "ModifierLigne_btn_Click"), Sub(f) Clic(f, "Enregistrer_btn_Click"))
        Dim ligne = entete.Ligne_VenteDataGridViewX.Rows(0)
        ' The gap is 10 − 7 = 3.
        Assert.That({"QTETHEORIQUES", "QTEPHYSIQUES", "QTEECARTS"}.Select(Function(c) CDbl(ligne.Cells(c).Value)), [Is].EqualTo({10, 7, 3}))
        Dialogues(Sub() Clic(entete, "Enregistrer_btn_Click"))
        Assert.That(TestDb.Query("SELECT Qt_Stock, Qt_stock_fac FROM STOCK WHERE ID=@p0", id).Rows(0).ItemArray, [Is].EqualTo({7, 12}))
        ' Only the S figures are counted. Both F figures stay at the invoiced 12.
        Assert.That(TestDb.Query("SELECT QTETHEORIQUES, QTEPHYSIQUES, QTETHEORIQUEF, QTEPHYSIQUEF FROM INVENTAIRE_LIGNE WHERE ARTID=@p0 AND INVID=@p1", id, entete.INVID_txt.Text).Rows(0).ItemArray,
                    [Is].EqualTo({10, 7, 12, 12}))
    End Sub

    ''' <summary>A lot line counts the lot; the product's stock becomes the sum of its lots.</summary>
    <Test>
    Public Sub Inventaire_par_lot_recalcule_le_stock_du_produit()
        ' The product starts at 0 with two lots, A = 4 and B = 6.
        Dim id = NouvelArticle(TestDb.Unique("InvLot"), 0)
        LOT.Creer(TestDb.Unique("A"), "", id, Today, Today, 4, False, Today, Today, Today, "", "", "", "", "", "")
        Dim codeB = TestDb.Unique("B")
        LOT.Creer(codeB, "", id, Today, Today, 6, False, Today, Today, Today, "", "", "", "", "", "")
        ' This header is built directly, not through the menu. It is not an MDI child and is not
        ' closed by FermerFenetres.
        Dim entete As New InventaireEnteteForm
        Dialogues(Sub() Clic(entete, "AjouterLigne_btn_Click"),
                  Sub(f)
                      Dim inv = CType(f, InventaireForm)
                      Clic(inv, "SelectTypeDepence_btn_Click")
                      ' This opens the lot picker, answered by the third step with lot B.
                      Clic(inv, "SimpleButton1_Click")
                      inv.Qte_Stock_new_db.Value = 9
                      Clic(inv, "Enregistrer_btn_Click")
                  End Sub,
                  Prendre("ID", id),
                  Prendre("CODELOT", codeB))
        Dialogues(Sub() Clic(entete, "Enregistrer_btn_Click"))
        Assert.That(TestDb.Query("SELECT QTE FROM LOT WHERE CODELOT=@p0", codeB).Rows(0)(0), [Is].EqualTo(9))
        ' The stock is lot A's 4 plus lot B's counted 9, giving 13.
        Assert.That(TestDb.Query("SELECT Qt_Stock FROM STOCK WHERE ID=@p0", id).Rows(0)(0), [Is].EqualTo(13))
    End Sub

    ''' <summary>A size picked for one product is dropped when another product is picked: the count goes to that product.</summary>
    <Test>
    Public Sub Inventaire_la_taille_ne_passe_pas_a_un_autre_produit()
        ' Only idT manages sizes and holds 5 in size t. id has a plain stock of 10.
        Dim idT = NouvelArticle(TestDb.Unique("InvT"), 0), id = NouvelArticle(TestDb.Unique("InvP"), 10), t = TestDb.Unique("T")
        TestDb.Query("UPDATE STOCK SET manageTaille=1 WHERE ID=@p0", idT)
        Taille.Creer(t)
        Taille.CreerStockTaille(TestDb.Query("SELECT ID FROM TAILLE WHERE TAILLE=@p0", t).Rows(0)("ID").ToString, idT, 5)
        Dim entete As New InventaireEnteteForm
        Dialogues(Sub() Clic(entete, "AjouterLigne_btn_Click"),
                  Sub(f)
                      Dim inv = CType(f, InventaireForm)
                      Clic(inv, "SelectTypeDepence_btn_Click")
                      ' The steps run in order: pick idT, pick its size t, then pick the plain
                      ' product id, which should drop the size.
                      Clic(inv, "SimpleButton1_Click_1")
                      Clic(inv, "SelectTypeDepence_btn_Click")
                      inv.Qte_Stock_new_db.Value = 7
                      Clic(inv, "Enregistrer_btn_Click")
                  End Sub,
                  Prendre("ID", idT), Prendre("TAILLE", t), Prendre("ID", id))
        Dialogues(Sub() Clic(entete, "Enregistrer_btn_Click"))
        ' The size stock keeps its 5, and the count of 7 lands on id instead.
        Assert.That(TestDb.Query("SELECT QTE FROM STOCK_TAILLE WHERE PRODID=@p0", idT).Rows(0)(0), [Is].EqualTo(5))
        Assert.That(TestDb.Query("SELECT Qt_Stock FROM STOCK WHERE ID=@p0", id).Rows(0)(0), [Is].EqualTo(7))
    End Sub

    ''' <summary>Purchases and sales of the period per product, returns counted against them.</summary>
    <Test>
    Public Sub Mouvements_de_stock_par_produit_sur_la_periode()
        Dim nom = TestDb.Unique("Mvt")
        Dim id = NouvelArticle(nom, 12)
        ' Each entry is a document type, a quantity and an amount. The proforma's 99 / 999 must
        ' not appear in any total.
        For Each l As Object() In {New Object() {"Bon de reception", 20, 200}, New Object() {"Bon de livraison", 10, 150}, New Object() {"Bon de retour client", 2, 30}, New Object() {"Proforma de vente", 99, 999}}
            TestDb.Query("INSERT INTO EFFET (type_effet, num_effet, date_effet) VALUES (@p0, @p1, @p2)", l(0), nom, Now)
            ' MAX(ID) over this run's unique num_effet ties the line to the document inserted just
            ' above.
            TestDb.Query("INSERT INTO LIGNE_EFFET (EFFETID, id_article, Quantite, montant_ht) SELECT MAX(ID), @p0, @p1, @p2 FROM EFFET WHERE num_effet=@p3", id, l(1), l(2), nom)
        Next
        Clic(P, "ListeDesMouvementsDeStockToolStripMenuItem_Click")
        Dim m = MIMENIA.My.MyProject.Forms.MouvementStock_Form
        ' Single fails unless the filter leaves exactly one row for this product.
        m.Client_txt.Text = nom
        Dim r = m.GET_MOUVEMENT_STOCKDataGridViewX.Rows.Cast(Of DataGridViewRow).Single
        ' Sales are 10 − 2 = 8 units and 150 − 30 = 120 in amount, with the client return netted
        ' out. Total_Qte 12 equals 20 − 8, and also equals the stock the article was created with.
        Assert.That({"Total_Qte_achat", "Total_montant_achat", "Total_Qte_vente", "Total_montant_vente", "Total_Qte"}.Select(Function(c) CDbl(r.Cells(c).Value)),
                    [Is].EqualTo({20, 200, 8, 120, 12}))
    End Sub

    ''' <summary>New and delete from the promotions list (delete needs PArticlesDelete).</summary>
    <Test>
    Public Sub Promotion_creee_puis_supprimee_depuis_la_liste()
        Dim titre = TestDb.Unique("Promo")
        Dim liste As New ListePromotionsForm
        ' The filter is set before creating, so once the list refreshes the new promotion is its
        ' only row. That is why Rows(0) works below.
        liste.titre_txt.Text = titre
        Dialogues(Sub() Clic(liste, "Nouveau_btn_Click"),
                  Sub(f)
                      Dim pf = CType(f, PromotionForm)
                      pf.Titre_txt.Text = titre
                      pf.Tauxremise_dbl.Value = 15
                      Clic(pf, "Enregistrer_btn_Click")
                  End Sub)
        Assert.That(TestDb.Query("SELECT TAUX_REMISE FROM PROMOTION WHERE TITRE=@p0", titre).Rows(0)(0), [Is].EqualTo(15))
        liste.Promotions_grid.CurrentCell = liste.Promotions_grid.Rows(0).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        ' With no reponse, the delete confirmation is answered with its first button (Oui).
        Dialogues(Sub() Clic(liste, "Supprimer_btn_Click"))
        Assert.That(TestDb.Query("SELECT * FROM PROMOTION WHERE TITRE=@p0", titre).Rows.Count, [Is].EqualTo(0))
    End Sub

    ''' <summary>A promotion line gives its product the promotion price at the till; edited, its new price; deleted, the product's own price again, its campaign kept.</summary>
    <Test>
    Public Sub Ligne_de_promotion_creee_modifiee_puis_supprimee_fixe_le_prix_de_caisse()
        Dim titre = TestDb.Unique("PromoL"), id = NouvelArticle(TestDb.Unique("EnPromo"), 0)
        Dim prix As New List(Of Double)
        ' The range runs from yesterday to tomorrow, so today falls inside it. Dialogues answers
        ' any message box the call raises.
        Dialogues(Sub() Promotion.Creer(titre, Today.AddDays(-1), Today.AddDays(1), 20))
        Dim promo As Integer = TestDb.Query("SELECT ID FROM PROMOTION WHERE TITRE=@p0", titre).Rows(0)(0)
        Dialogues(Sub()
                      Promotion.CreerLignePromotion(promo, id, 10, 20, 8)
                      prix.Add(Article.GetProduitPromotionPrice(id, "Détail"))
                      Promotion.ModiferLignePromotion(promo, id, 10, 30, 7)
                      prix.Add(Article.GetProduitPromotionPrice(id, "Détail"))
                      Promotion.SupprimerLignePromotion(promo, id)
                      prix.Add(Article.GetProduitPromotionPrice(id, "Détail"))
                  End Sub)
        ' The till price after each call: create, modify, delete.
        Assert.That(prix, [Is].EqualTo({8, 7, 10}))
        Assert.That(TestDb.Query("SELECT * FROM PROMOTION WHERE ID=@p0", promo).Rows.Count, [Is].EqualTo(1))
    End Sub

    ''' <summary>Editing a component line changes its quantity in NOMENCLATURE.</summary>
    <Test>
    Public Sub Composant_modifie_depuis_la_fiche_produit()
        Dim id = NouvelArticle(TestDb.Unique("Kit"), 0), compo = NouvelArticle(TestDb.Unique("Piece"), 0)
        NomenclatureModule.Creer(id, compo, 1)
        Dim pf As New ProduitForm
        ' LoadForm fills the card from the product's row before it is shown as a modal. That card
        ' is then the first window handed to the steps.
        pf.Tag = 1
        LoadForm(pf, Article.GetArticleByID(id))
        Dialogues(Sub() pf.ShowDialog(),
                  Sub(f) Clic(f, "EDIT_SUBPROD_btn_Click"),
                  Sub(f)
                      CType(f, NomenclatureForm).Qte_DoubleInput.Value = 4
                      Clic(f, "Ajouter_btn_Click")
                  End Sub)
        Assert.That(TestDb.Query("SELECT QTE FROM NOMENCLATURE WHERE PRODID=@p0 AND SUBPRODID=@p1", id, compo).Rows(0)(0), [Is].EqualTo(4))
    End Sub

    ''' <summary>An extra barcode added from the product card finds the product in ListeProduits and in the document line dialog.</summary>
    <Test>
    Public Sub Code_barres_supplementaire_trouve_le_produit_en_liste_et_en_ligne()
        Dim nom = TestDb.Unique("Multi"), code = TestDb.Unique("CB"), client = NouveauTiers()
        Dim id = NouvelArticle(nom, 10)
        Dim liste = MIMENIA.My.MyProject.Forms.ListeProduits
        liste.nom_txt.Text = nom
        ' Steps: the product card, then the extra-barcode window its button opens.
        Dialogues(Sub() Clic(liste, "Edit_btn_Click"),
                  Sub(f) Clic(f, "MultiBarCode_btn_Click"),
                  Sub(f)
                      CType(f, CodeBarresSupplimentaires).CodeBarre_txt.Text = code
                      Clic(f, "Ajouter_btn_Click")
                  End Sub)
        liste.nom_txt.Text = code
        ' Searching by the extra barcode must list this product's ID alone.
        Assert.That(liste.StockDataGridViewX.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("ID").Value), [Is].EqualTo({id}))
        Dim doc = Menu(Of FormEffet)("NouveauBonDeLivraisonToolStripMenuItem_Click")
        ' The module's Choisir is named in full because this class's own Choisir, with another
        ' signature, shadows it.
        Dialogues(Sub() doc.SelectClient_btn.PerformClick(), Sub(d) TestOutils.Choisir(d, client))
        ' The line dialog is searched by the extra barcode, not by the name.
        Dialogues(Sub() doc.AjouterLigne_btn.PerformClick(), Sub(d) Ajouter(CType(d, AjoutArticleEffetVente), code, 1))
        Assert.That(doc.Ligne_VenteDataGridViewX.Rows(0).Cells("designation").Value, Does.StartWith(nom))
    End Sub

    ''' <summary>Stock > Réajustement de stock: the new count replaces the stock, logged under header -100.</summary>
    <Test>
    Public Sub Reajustement_fixe_le_stock_et_se_note_sous_l_entete_reajustement()
        Dim id = NouvelArticle(TestDb.Unique("Reaj"), 10)
        Dialogues(Sub() Clic(P, "RéajustementDeStockToolStripMenuItem_Click"),
                  Sub(f)
                      Dim r = CType(f, InventaireReajusterForm)
                      Clic(r, "SelectTypeDepence_btn_Click")
                      r.Qte_Stock_new_db.Value = 4
                      ' The stock goes from 10 to 4. The old and new values are checked in
                      ' INVENTAIRE below.
                      Clic(r, "Enregistrer_btn_Click")
                  End Sub,
                  Prendre("ID", id))
        Assert.That(TestDb.Query("SELECT Qt_Stock FROM STOCK WHERE ID=@p0", id).Rows(0)(0), [Is].EqualTo(4))
        Assert.That(TestDb.Query("SELECT Qt_ancienne_s, Qt_nouvelle_s FROM INVENTAIRE WHERE ID_article=@p0 AND ENTETE_ID=-100", id).Rows(0).ItemArray, [Is].EqualTo({10, 4}))
    End Sub

    ''' <summary>Production > Ordres de fabrication: the order picked, each printed carton label adds a line to it.</summary>
    <Test>
    Public Sub Emballage_imprime_le_carton_et_l_ajoute_a_l_OF()
        Dim nom = TestDb.Unique("Carton"), num = TestDb.Unique("OF"), code = TestDb.Unique("L")
        Dim id = NouvelArticle(nom, 0)
        ' The barcode is set to the name, and the label is expected to contain the name.
        TestDb.Query("UPDATE STOCK SET BARCODE=@p0 WHERE ID=@p1", nom, id)
        ' The lot holds 0, so it is only there to be picked and printed.
        LOT.Creer(code, "", id, Today, Today, 0, False, Today, Today, Today, "", "", "", "", "", "")
        TestDb.Query("INSERT INTO EFFET (type_effet, num_effet, date_effet) VALUES ('Bon de production', @p0, @p1)", num, Now)
        ' Picking the order in the journal's picker opens the operator window as an MDI child,
        ' checked just below.
        Dialogues(Sub() Clic(P, "JournalDesOrdresDeFabricationToolStripMenuItem_Click"), Prendre("num_effet", num))
        Dim st = P.MdiChildren.OfType(Of PtPoisOperateurForm).Single
        Assert.That(st.OF_num_txt.Text, [Is].EqualTo(num))
        Dim etiquette = ""
        ' The three clicks are answered in order: product picker, lot picker, then the label
        ' window, whose only TextBox holds the printed text.
        Dialogues(Sub()
                      Clic(st, "SelectProd_btn_Click")
                      Clic(st, "SelectClient_btn_Click")
                      Clic(st, "Button4_Click")
                  End Sub,
                  Prendre("ID", id), Prendre("CODELOT", code),
                  Sub(f) etiquette = f.Controls.OfType(Of TextBox).Single.Text)
        Assert.That(etiquette, Does.Contain(nom).And.Contain(code))
        Dim l = TestDb.Query("SELECT L.id_article, L.LOTCODE FROM LIGNE_EFFET L JOIN EFFET E ON E.ID = L.EFFETID WHERE E.num_effet=@p0", num)
        ' Exactly one line is expected on the order, carrying the product and lot.
        Assert.That(l.Rows.Cast(Of DataRow).Select(Function(r) r.ItemArray), [Is].EqualTo({New Object() {id, code}}))
        ' One printed label counts once.
        Assert.That(st.Compteur_dbl.Value, [Is].EqualTo(1))
    End Sub
End Class
