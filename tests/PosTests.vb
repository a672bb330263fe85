''' <summary>
''' Counter sale and touch POS, opened as the Comptoir menu opens them: articles searched, scanned,
''' picked from the list or touched, a quantity and a price changed, a note held and taken back,
''' the customer picked and the ticket paid; then the rules of the sale forms.
''' </summary>
<TestFixture>
Public Class PosTests
    Inherits AvecFenetres

    ''' <summary>
    ''' Returns the stock ID of the article whose label is libelle; tests pass the labels that
    ''' NouvelArticle returned.
    ''' </summary>
    Private Shared Function IdArticle(ByVal libelle As String) As String
        Return Scalaire("SELECT ID FROM STOCK WHERE Libelle = @p0", libelle).ToString
    End Function

    ''' <summary>Links the first buttons of favourite group 6 to the articles (as FAV_BTN_form does).</summary>
    Private Shared Sub Favoris(ParamArray articles() As String)
        ' Article i goes to button i + 1 of group "6", so after FAV_6_btn is clicked, PosButt1
        ' adds the first article passed and PosButt2 the second.
        For i = 0 To articles.Length - 1
            POS.Modifier(i + 1, "6", articles(i), IdArticle(articles(i)))
        Next
    End Sub

    ''' <summary>Picks, in a grid window, the row holding valeur (double-click / Entrée).</summary>
    Private Shared Sub Ligne(ByVal d As Form, ByVal valeur As String)
        ' Only the window's first grid is searched, and a row matches when any of its cells reads
        ' valeur as text, whatever the column.
        Dim g = d.Controls.OfType(Of DataGridView).First
        Dim r = g.Rows.Cast(Of DataGridViewRow).First(Function(x) x.Cells.Cast(Of DataGridViewCell).Any(Function(c) c.Value IsNot Nothing AndAlso c.Value.ToString = valeur))
        ' CurrentCell is put on the row's first visible cell because a DataGridView does not
        ' accept a hidden cell as current. DialogResult OK then closes the modal window with that
        ' row current.
        g.CurrentCell = r.Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        d.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>Picks a row of the held-notes, ticket or article list (Entrée in that window).</summary>
    Private Shared Sub Liste(ByVal d As Form, ByVal valeur As Object)
        ' The held-notes list and the article list are both driven through POSListeTiquetsForm's
        ' grid, search box and sELECTIONNER flag.
        Dim l = CType(d, POSListeTiquetsForm)
        ' Only the article list is filtered first. Its search text becomes valeur and its rows are
        ' matched on Libelle. The other lists are matched on ID, for example the held note's EFFET
        ' ID.
        If TypeOf d Is ComptoirListProduct Then l.Recherche_txt.Text = valeur
        Dim colonne = If(TypeOf d Is ComptoirListProduct, "Libelle", "ID")
        Dim r = l.ArticleGridView.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(x) x.Cells(colonne).Value.ToString = valeur.ToString)
        ' When no row matches, the window is left as it is and no choice is made.
        If r Is Nothing Then Return
        l.ArticleGridView.CurrentCell = r.Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        ' Setting sELECTIONNER stands in for Entrée. CurrentCell is placed first, so the wanted
        ' row is already current when the flag is raised.
        l.sELECTIONNER = True
    End Sub

    ''' <summary>Answers the sale dialogs: quantity, price, customer, payment (full amount, ticket printed).</summary>
    Private Shared Function Reponses(ByVal valeur As Object) As Action(Of Form)
        ' One closure answers whichever sale dialog comes up. Because valeur is an Object, the
        ' same call carries a quantity, a price, a customer name or an ID. A window of any type
        ' not listed is left untouched.
        Return Sub(d)
                   If TypeOf d Is QuantiteForm Then
                       CType(d, QuantiteForm).Qte_Input.Value = valeur
                       ' The KeyUp handler is reached by name through Appeler with an Enter key,
                       ' so the dialog confirms as it would on the keyboard.
                       Appeler(d, "Qte_Input_KeyUp", d, New KeyEventArgs(Keys.Enter))
                   ElseIf TypeOf d Is PrixForm Then
                       CType(d, PrixForm).Prix_Input.Value = valeur
                       Appeler(d, "Prix_Input_KeyUp", d, New KeyEventArgs(Keys.Enter))
                   ElseIf TypeOf d Is ChoixClientForm Then
                       ' The customer's name is typed into the name box and the select handler
                       ' confirms it.
                       CType(d, ChoixClientForm).nom_txt.Text = valeur
                       Appeler(d, "Select_btn_Click", d, EventArgs.Empty)
                   ElseIf TypeOf d Is FormEncaisserTPV Then
                       Dim f = CType(d, FormEncaisserTPV)
                       ' Paying exactly Total_dbl settles the ticket in full, which is why
                       ' VerifierVente expects one REGLEMENT row of 380. Imprimer_Check is ticked
                       ' so that the ticket text file which VerifierVente reads is produced.
                       f.donne_dbl.Value = f.Total_dbl.Value
                       f.Imprimer_Check.Checked = True
                       f.Valider_btn.PerformClick()
                   ElseIf TypeOf d Is SelectSellerForm Then
                       ' The seller dialog gets fixed sign-in values whatever valeur holds, and is
                       ' confirmed with Enter through Customer_add_KeyDown.
                       CType(d, SelectSellerForm).Vendeurs_box.Text = "Admin"
                       CType(d, SelectSellerForm).Password_txt.Text = "admin"
                       Appeler(d, "Customer_add_KeyDown", d, New KeyEventArgs(Keys.Enter))
                   ElseIf TypeOf d Is BonAttenteForm Or TypeOf d Is ComptoirListProduct Then
                       Liste(d, valeur)
                   ElseIf d.GetType Is GetType(Form) Then
                       Ligne(d, valeur)
                   End If
               End Sub
    End Function

    ''' <summary>Answers the windows in turn with Reponses of each value.</summary>
    Private Shared Function Suite(ParamArray valeurs() As Object) As Action(Of Form)
        ' Each value becomes its own answering action, kept in order. For example, Suite(caisse,
        ' 50, "Admin") yields three actions for three successive windows.
        Return Etapes(valeurs.Select(Function(v) Reponses(v)).ToArray)
    End Function

    ''' <summary>Line ligne: quantity then price changed through the F1 and F2 dialogs.</summary>
    Private Shared Sub QuantiteEtPrix(ByVal f As Form, ByVal grille As DataGridView, ByVal quantite As Control, ByVal prix As Control)
        ' Making the first line current before the quantity button sends the quantity 3 to it. The
        ' second line then gets the price 80, which gives the 3 x 100 + 80 that VerifierVente
        ' checks.
        grille.CurrentCell = grille.Rows(0).Cells("designation")
        Dialogues(Sub() Clic(quantite), Reponses(3))
        grille.CurrentCell = grille.Rows(1).Cells("designation")
        Dialogues(Sub() Clic(prix), Reponses(80))
    End Sub

    Private Shared Sub Payer(ByVal bouton As Control, ByVal client As String)
        ' The single Reponses(client) action can answer both the customer dialog, which uses the
        ' name, and the payment dialog, which ignores valeur and pays the total.
        Dialogues(Sub() Clic(bouton), Reponses(client))
    End Sub

    ''' <summary>The paid ticket: 3 x 100 + 80 for the customer, lines, stock, payment and printed ticket.</summary>
    Private Shared Sub VerifierVente(ByVal id As String, ByVal type As String, ByVal client As String, ByVal a As String, ByVal b As String, ByVal etat As String)
        ' net_payer 380 is 3 x 100 for the first line plus 1 x 80 for the second. ENATTENTE must
        ' be false, because a paid ticket is no longer held.
        Dim effet = TestDb.Query("SELECT * FROM EFFET WHERE ID = @p0", id)
        Assert.That(effet(0)("type_effet"), [Is].EqualTo(type))
        Assert.That(effet(0)("tiers"), [Is].EqualTo(client))
        Assert.That(effet(0)("net_payer"), [Is].EqualTo(380))
        Assert.That(effet(0)("ENATTENTE"), [Is].False)
        Assert.That(TestDb.Query("SELECT Quantite FROM LIGNE_EFFET WHERE EFFETID = @p0 ORDER BY prix_u DESC", id).Rows.Cast(Of DataRow).Select(Function(r) CDbl(r(0))), [Is].EqualTo({3.0, 1.0}))
        Assert.That(Stock(a), [Is].EqualTo(97))
        Assert.That(Stock(b), [Is].EqualTo(99))
        ' Exactly one payment row of 380 shows the ticket was settled in a single payment of the
        ' full amount.
        Dim reg = TestDb.Query("SELECT MONTANT, SENS FROM REGLEMENT WHERE Piece_ID = @p0", id)
        Assert.That(reg.Rows.Count, [Is].EqualTo(1))
        Assert.That(reg(0)("MONTANT"), [Is].EqualTo(380))
        ' The printed ticket is a text file in the temp folder named after etat, for example
        ' TICKET.txt for the touch POS. It must contain both the ticket number and the customer.
        Assert.That(IO.File.ReadAllText(IO.Path.Combine(IO.Path.GetTempPath(), etat & ".txt")), Does.Contain(effet(0)("num_effet").ToString).And.Contain(client))
    End Sub

    Private Shared Function Vente(ByVal client As String) As String
        ' Finds the sale by customer. Each test creates its own customer with NouveauTiers, so the
        ' query meets only that test's sale.
        Return Scalaire("SELECT ID FROM EFFET WHERE tiers = @p0", client).ToString
    End Function

    Private Shared Function Attente(ByVal a As String) As String
        ' Finds the held sale through its lines: an EFFET flagged ENATTENTE = 1 having a line
        ' whose designation starts with the article label.
        Return Scalaire("SELECT E.ID FROM EFFET E INNER JOIN LIGNE_EFFET L ON L.EFFETID = E.ID WHERE E.ENATTENTE = 1 AND L.Designation LIKE @p0", a & "%").ToString
    End Function

    Private Shared Function NouvelleCaisse() As String
        ' Each test gets a uniquely named account, so sessions opened on it do not mix with those
        ' of other tests.
        Dim caisse = TestDb.Unique("Caisse")
        CompteModule.Creer(caisse, 0, Now, True)
        Return caisse
    End Function

    ''' <summary>Closes f, answering its closing question (MsgBoxForm) with Annuler.</summary>
    Private Shared Sub FermerEtAnnuler(ByVal f As Form)
        ' Close does not return until its question is answered. A timer started beforehand ticks
        ' inside that modal wait and clicks Button_Abort on the visible MsgBoxForm. Ticks that
        ' come before the box appears find nothing, and ?. skips the click.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub() Application.OpenForms.OfType(Of MsgBoxForm).FirstOrDefault(Function(m) m.Visible)?.Button_Abort.PerformClick()
        t.Start()
        f.Close()
        ' Disposing the timer once Close returns stops it from clicking later message boxes.
        t.Dispose()
    End Sub

    <Test>
    Public Sub Comptoir_recherche_liste_attente_reprise_et_encaissement()
        Dim client = NouveauTiers(), a = NouvelArticle(), b = NouvelArticle()
        ' Suite("Comptoir") answers the window the menu shows with the screen's name, and Menu
        ' returns the counter form so opened.
        Dim f = Menu(Of ComptoirForm)("OuvrirComptoirToolStripMenuItem_Click", Suite("Comptoir"))
        f.Designation_Radio.Checked = True
        f.Recherche_txt.Text = a
        ' Timer1_Tick is called directly to run at once the search that typing would start. The
        ' double-click on cell (0, 0) then takes the first article found, and AddLigne_btn adds
        ' it.
        Appeler(f, "Timer1_Tick", f, EventArgs.Empty)
        Appeler(f, "ListeArticle_Grid_CellDoubleClick", f, New DataGridViewCellEventArgs(0, 0))
        Clic(f.AddLigne_btn)
        Clic(f.MettreAttente_btn)
        ' Holding the ticket empties the grid, so the held note is then looked up in the base
        ' rather than on screen.
        Assert.That(f.LigneArticles_Grid.RowCount, [Is].EqualTo(0))
        Dim id = Attente(a)
        ' ButtonX11 opens the held list, and Reponses(id) picks the note by ID. IdTextBox showing
        ' the same ID proves the same record was taken back.
        Dialogues(Sub() Clic(f.ButtonX11), Reponses(id))
        Assert.That(f.IdTextBox.Text, [Is].EqualTo(id))
        ' b is added through the article list, searched by its label, which brings the ticket to
        ' two lines.
        Dialogues(Sub() Clic(f.ListeArticle_btn), Reponses(b))
        Assert.That(f.LigneArticles_Grid.RowCount, [Is].EqualTo(2))
        QuantiteEtPrix(f, f.LigneArticles_Grid, f.Quantite_btn, f.Prix_btn)
        Payer(f.Ebcaisser_btn, client)
        ' The resumed ticket keeps its ID through payment, so VerifierVente checks id itself.
        VerifierVente(id, "Bon de livraison", client, a, b, "Bon de livraison")
    End Sub

    <Test>
    Public Sub Comptoir_simplifie_code_barres_et_encaissement()
        Dim client = NouveauTiers(), a = NouvelArticle(), b = NouvelArticle()
        Dim f = Menu(Of ComptoirPOSForm)("OuvrirComptoirToolStripMenuItem_Click", Suite("Comptoir simplifié"))
        f.CodeBarre_Radio.Checked = True
        ' Each label is typed as a code and confirmed with Enter. Two scans must give two lines,
        ' with no list to pick from.
        For Each code In {a, b}
            f.Recherche_txt.Text = code
            Appeler(f, "Recherche_txt_KeyUp", f, New KeyEventArgs(Keys.Enter))
        Next
        Assert.That(f.LigneArticles_Grid.RowCount, [Is].EqualTo(2))
        QuantiteEtPrix(f, f.LigneArticles_Grid, f.Quantite_btn, f.Prix_btn)
        Payer(f.Ebcaisser_btn, client)
        ' No held note exists here, so the sale is found by its customer.
        VerifierVente(Vente(client), "Bon de livraison", client, a, b, "Bon de livraison")
        ' The walk-in customer is created once, not at every opening.
        Assert.That(Scalaire("SELECT COUNT(*) FROM TIERS WHERE nom = 'Comptoir'"), [Is].EqualTo(1))
    End Sub

    ''' <summary>An article whose barcode is empty in the base (NULL) is sold at the counter all the same.</summary>
    <Test>
    Public Sub Comptoir_article_sans_code_barres_ajoute_a_la_vente()
        Dim a = NouvelArticle()
        ' The barcode is set to NULL in the base while the article is still searched and added by
        ' its designation.
        TestDb.Query("UPDATE STOCK SET BARCODE = NULL WHERE Libelle = @p0", a)
        Dim f = Menu(Of ComptoirForm)("OuvrirComptoirToolStripMenuItem_Click", Suite("Comptoir"))
        f.Designation_Radio.Checked = True
        f.Recherche_txt.Text = a
        Appeler(f, "Timer1_Tick", f, EventArgs.Empty)
        Appeler(f, "ListeArticle_Grid_CellDoubleClick", f, New DataGridViewCellEventArgs(0, 0))
        Clic(f.AddLigne_btn)
        Assert.That(f.LigneArticles_Grid.RowCount, [Is].EqualTo(1))
    End Sub

    ''' <summary>The counter's and the simplified counter's search by sale price list the article at that price.</summary>
    <TestCase("Comptoir", "SearchListeArticle_Grid")>
    <TestCase("Comptoir simplifié", "ListeArticle_Grid")>
    Public Sub Comptoir_recherche_par_prix(ByVal ecran As String, ByVal grille As String)
        Dim a = NouvelArticle()
        ' The distinct price 1234 lets the price search find this article. Menu(Of Form) and
        ' recursive Controls.Find by name let one test serve both screens, whose result grids have
        ' different names.
        TestDb.Query("UPDATE STOCK SET prix_vente = 1234 WHERE Libelle = @p0", a)
        Dim f = Menu(Of Form)("OuvrirComptoirToolStripMenuItem_Click", Suite(ecran))
        CType(f.Controls.Find("Prix_Radio", True)(0), RadioButton).Checked = True
        f.Controls.Find("Recherche_txt", True)(0).Text = "1234"
        ' Timer1_Tick runs the price search at once instead of waiting for the timer.
        Appeler(f, "Timer1_Tick", f, EventArgs.Empty)
        Assert.That(CType(f.Controls.Find(grille, True)(0), DataGridView).Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("Libelle").Value), Has.Member(a))
    End Sub

    <Test>
    Public Sub Caisse_tactile_favoris_attente_reprise_et_encaissement()
        Dim client = NouveauTiers(), a = NouvelArticle(), b = NouvelArticle()
        Favoris(a, b)
        Dim f = Menu(Of POSForm)("OuvrirComptoirToolStripMenuItem_Click", Suite("Caisse tactile"))
        ' The first scan after opening adds its line (quantity 1), then a favourite is touched.
        f.Recherche_txt.Text = a
        Appeler(f, "Recherche_txt_KeyUp", f, New KeyEventArgs(Keys.Enter))
        ' FAV_6_btn shows group 6, and PosButt2 adds b as the second line.
        Clic(f.FAV_6_btn)
        Clic(f.PosButt2)
        QuantiteEtPrix(f, f.LigneArticles_Grid, f.Quantite_btn, f.Prix_btn)
        Clic(f.MettreAttente_btn)
        Dim id = Attente(a)
        ' The held note is stored as "preparation". Once paid, VerifierVente expects "Bon de
        ' livraison".
        Assert.That(Scalaire("SELECT type_effet FROM EFFET WHERE ID = @p0", id), [Is].EqualTo("preparation"))
        Dialogues(Sub() Clic(f.ButtonX11), Reponses(id))
        Assert.That(f.LigneArticles_Grid.RowCount, [Is].EqualTo(2))
        Payer(f.Ebcaisser_btn, client)
        ' The touch POS prints through the TICKET state, so the text file checked is TICKET.txt.
        VerifierVente(id, "Bon de livraison", client, a, b, "TICKET")
    End Sub

    ''' <summary>
    ''' A new POS session on a cash register (opening float 50, seller signed in) opens the touch POS;
    ''' the sale is tied to the session, which is then closed from the session list.
    ''' </summary>
    <Test>
    Public Sub Nouvelle_session_caisse_tactile_encaissement_puis_fermeture()
        Dim client = NouveauTiers(), a = NouvelArticle(), b = NouvelArticle(), caisse = NouvelleCaisse()
        Favoris(a, b)
        ' The three values answer, in turn, the register choice, the opening float of 50 and the
        ' seller.
        Dim f = Menu(Of POSFormbis)("NouvellePOSSessionToolStripMenuItem_Click", Suite(caisse, 50, "Admin"))
        Dim session = f.pos_session_id
        ' While the touch POS is open, its session must read locked.
        Assert.That(Scalaire("SELECT state FROM POS_SESSION WHERE ID = @p0", session), [Is].EqualTo("locked"))
        Clic(f.FAV_6_btn)
        Clic(f.PosButt1)
        Clic(f.PosButt2)
        QuantiteEtPrix(f, f.LigneArticles_Grid, f.Quantite_btn, f.Prix_btn)
        Payer(f.Ebcaisser_btn, client)
        VerifierVente(Vente(client), "Bon de livraison", client, a, b, "TICKET")
        ' The paid ticket carries the session's ID.
        Assert.That(Scalaire("SELECT pos_session_id FROM EFFET WHERE tiers = @p0", client).ToString, [Is].EqualTo(session))
        ' Closing the touch POS must show exactly one window, a MsgBoxForm.
        Assert.That(Dialogues(Sub() f.Close()), [Is].EqualTo({"MsgBoxForm"}))
        ' In the session list the session is chosen, then "Fermer la session", then the counted
        ' amount 430. That amount is the 50 opening float plus the 380 paid sale, which is why
        ' both end_amount and compte_amount read 430.
        Dialogues(Sub() Appeler(P, "SessionsDeCaisseToolStripMenuItem_Click", P, EventArgs.Empty), Suite(session, "Fermer la session", "430"))
        Dim s = TestDb.Query("SELECT state, end_amount, compte_amount FROM POS_SESSION WHERE ID = @p0", session)
        Assert.That(s(0)("state"), [Is].EqualTo("closed"))
        Assert.That(s(0)("end_amount"), [Is].EqualTo(430))
        Assert.That(s(0)("compte_amount"), [Is].EqualTo(430))
    End Sub

    ''' <summary>An order held, taken back from the held list and held again keeps its number.</summary>
    <Test>
    Public Sub Bon_repris_puis_remis_en_attente_garde_son_numero()
        Dim a = NouvelArticle()
        Favoris(a)
        ' The session opens with a float of 0, since only the held note's number is checked here.
        Dim f = Menu(Of POSFormbis)("NouvellePOSSessionToolStripMenuItem_Click", Suite(NouvelleCaisse(), 0, "Admin"))
        Clic(f.FAV_6_btn)
        Clic(f.PosButt1)
        Clic(f.MettreAttente_btn)
        Dim id = Attente(a)
        ' The number is read before the note is taken back and compared after it is held again.
        ' The note must keep it rather than get a new one.
        Dim numero = Scalaire("SELECT num_effet FROM EFFET WHERE ID = @p0", id)
        Dialogues(Sub() Clic(f.BonenAttente_btn), Reponses(id))
        Assert.That(f.IdTextBox.Text, [Is].EqualTo(id))
        Clic(f.MettreAttente_btn)
        Assert.That(Scalaire("SELECT num_effet FROM EFFET WHERE ID = @p0", id), [Is].EqualTo(numero))
    End Sub

    ''' <summary>Annuler at the closing question keeps the touch POS open and its cash session locked.</summary>
    <Test>
    Public Sub Fermeture_annulee_garde_la_session_verrouillee()
        Dim f = Menu(Of POSFormbis)("NouvellePOSSessionToolStripMenuItem_Click", Suite(NouvelleCaisse(), 0, "Admin"))
        FermerEtAnnuler(f)
        ' After Annuler the form is still visible, and the query below shows its session still
        ' locked.
        Assert.That(f.Visible, [Is].True)
        Assert.That(Scalaire("SELECT state FROM POS_SESSION WHERE ID = @p0", f.pos_session_id), [Is].EqualTo("locked"))
    End Sub

    ''' <summary>
    ''' A session taken back from the session list opens the newest touch POS: every touch saves the
    ''' ticket, held by "mettre en attente", taken back from the held list, then paid.
    ''' </summary>
    <Test>
    Public Sub Session_reprise_caisse_tactile_enregistre_attente_reprise_et_encaissement()
        Dim client = NouveauTiers(), a = NouvelArticle(), b = NouvelArticle(), caisse = NouvelleCaisse()
        Favoris(a, b)
        ' The first session is opened and closed only so that there is a session to take back.
        Dim premiere = Menu(Of POSFormbis)("NouvellePOSSessionToolStripMenuItem_Click", Suite(caisse, 0, "Admin"))
        Dim session = premiere.pos_session_id
        Dialogues(Sub() premiere.Close())
        ' "Reprendre la session" opens POSFormbis2 on the same session ID.
        Dim f = Menu(Of POSFormbis2)("SessionsDeCaisseToolStripMenuItem_Click", Suite(session, "Reprendre la session", "Admin"))
        Assert.That(f.pos_session_id, [Is].EqualTo(session))
        Clic(f.FAV_6_btn)
        Clic(f.PosButt1)
        Clic(f.PosButt2)
        QuantiteEtPrix(f, f.LigneArticles_Grid, f.Quantite_btn, f.Prix_btn)
        ' Every touch saves the ticket, so before any hold the ID on screen already names an EFFET
        ' that Attente finds held.
        Dim id = f.IdTextBox.Text
        Assert.That(Attente(a), [Is].EqualTo(id))
        Clic(f.MettreAttente_btn)
        Assert.That(f.LigneArticles_Grid.RowCount, [Is].EqualTo(0))
        Dialogues(Sub() Clic(f.BonenAttente_btn), Reponses(id))
        Assert.That(f.LigneArticles_Grid.RowCount, [Is].EqualTo(2))
        Payer(f.Ebcaisser_btn, client)
        ' Here the paid ticket's type is "Comptoir", unlike the other touch POS tests.
        VerifierVente(id, "Comptoir", client, a, b, "TICKET")
        ' The paid ticket is found again in the ticket list, read only.
        Dialogues(Sub() Clic(f.POSTiquetListe_btn), Sub(d)
                                                        CType(d, POSListeTiquetsForm).Recherche_txt.Text = f.Num_effet_lbl.Text
                                                        Liste(d, id)
                                                    End Sub)
        Assert.That(f.IdTextBox.Text, [Is].EqualTo(id))
        Assert.That(f.LigneArticles_Grid.RowCount, [Is].EqualTo(2))
        ' A ticket reopened from the list is read only, shown by Vider_btn being disabled.
        Assert.That(f.Vider_btn.Enabled, [Is].False)
    End Sub

    ''' <summary>The quantity typed with the on-screen keypad's own buttons, its Ok closing the dialog.</summary>
    <Test>
    Public Sub Quantite_tapee_au_clavier_numerique()
        Dim a = NouvelArticle()
        Dim f = Menu(Of ComptoirPOSForm)("OuvrirComptoirToolStripMenuItem_Click", Suite("Comptoir simplifié"))
        f.CodeBarre_Radio.Checked = True
        f.Recherche_txt.Text = a
        Appeler(f, "Recherche_txt_KeyUp", f, New KeyEventArgs(Keys.Enter))
        ' ferme is set inside the answering action, while the dialog can still be inspected as d.
        Dim ferme As Boolean
        Dialogues(Sub() Clic(f.Quantite_btn),
                  Sub(d)
                      For Each touche In {"4", "Ok"}
                          ' Controls.Find with False searches only direct children, so the keypad
                          ' must sit directly on the dialog. Its keys are then found by their
                          ' text.
                          Clic(d.Controls.Find("Numeric_keyboard1", False)(0).Controls.Cast(Of Control).First(Function(b) b.Text = touche))
                      Next
                      ' DoEvents lets the closing started by Ok be processed before Visible is
                      ' read.
                      Application.DoEvents()
                      ferme = Not d.Visible
                  End Sub)
        Assert.That(ferme, [Is].True)
        ' Typing 4 and then Ok must leave the quantity 4 on the line.
        Assert.That(f.LigneArticles_Grid.Rows(0).Cells("Quantite").Value, [Is].EqualTo(4))
    End Sub

    <Test>
    Public Sub Vente_refusee_sans_stock()
        ' The article is created with 0 as its argument. The scan below must show only the
        ' "quantite <= 0" message and add no line.
        Dim a = NouvelArticle(0)
        Dim f = Menu(Of ComptoirPOSForm)("OuvrirComptoirToolStripMenuItem_Click", Suite("Comptoir simplifié"))
        f.CodeBarre_Radio.Checked = True
        f.Recherche_txt.Text = a
        Assert.That(Dialogues(Sub() Appeler(f, "Recherche_txt_KeyUp", f, New KeyEventArgs(Keys.Enter))), [Is].EqualTo({"MsgBox: La quantite est <= 0"}))
        Assert.That(f.LigneArticles_Grid.RowCount, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub Mode_de_prix_demi_gros_et_article_pese()
        Dim a = NouvelArticle(), kg = NouvelArticle(unite:="Kg")
        Favoris(a, kg)
        Dim f = Menu(Of POSForm)("OuvrirComptoirToolStripMenuItem_Click", Suite("Caisse tactile"))
        Clic(f.ModePrix_btn)
        ' One click on ModePrix_btn switches the price mode to Demi-gros, read from its Tag.
        Assert.That(f.ModePrix_btn.Tag, [Is].EqualTo("Demi-gros"))
        Clic(f.FAV_6_btn)
        Clic(f.PosButt1)
        ' The second favourite is sold by weight, so touching it asks for a weight. 1.5 is entered
        ' and confirmed.
        Dialogues(Sub() Clic(f.PosButt2),
                  Sub(d)
                      CType(d, GetWeightForm).Poids_dbl.Value = 1.5
                      Clic(CType(d, GetWeightForm).Ebcaisser_btn)
                  End Sub)
        Dim lignes = f.LigneArticles_Grid.Rows.Cast(Of DataGridViewRow)
        ' In Demi-gros mode both lines are priced 90, so the total is 90 x 1 + 90 x 1.5 = 225.
        Assert.That(lignes.Select(Function(r) CDbl(r.Cells("prix_u").Value)), [Is].EqualTo({90.0, 90.0}))
        Assert.That(lignes.Select(Function(r) CDbl(r.Cells("quantite").Value)), [Is].EqualTo({1.0, 1.5}))
        Assert.That(f.Total_ttc_dbl.Value, [Is].EqualTo(225))
    End Sub

    <Test>
    Public Sub Tiroir_caisse_ouvert_par_l_imprimante_ticket()
        ' A unique printer name makes the spool file belong to this test alone.
        Dim imprimante = TestDb.Unique("Ticket")
        TestDb.Query("UPDATE PARAMETRES SET VALPAR_STRING = @p0 WHERE DESIGPAR = 'TICKETPRINTER'", imprimante)
        Try
            Dim f = Menu(Of ComptoirForm)("OuvrirComptoirToolStripMenuItem_Click", Suite("Comptoir"))
            Clic(f.ButtonX1)
            ' ButtonX1 must write exactly these raw bytes to the spool file named after the ticket
            ' printer.
            Assert.That(IO.File.ReadAllText(IO.Path.Combine(IO.Path.GetTempPath(), "MIMENIA-spool", imprimante & ".raw")), [Is].EqualTo(Chr(27) & "p0@@"))
        Finally
            ' The parameter is cleared in Finally, so it is reset even when the assertion fails.
            TestDb.Query("UPDATE PARAMETRES SET VALPAR_STRING = '' WHERE DESIGPAR = 'TICKETPRINTER'")
        End Try
    End Sub

    <Test>
    Public Sub Salle_puis_table_creees_depuis_leurs_listes()
        Dim salle = TestDb.Unique("Salle"), table = TestDb.Unique("Table")
        Appeler(P, "SallesToolStripMenuItem_Click", P, EventArgs.Empty)
        ' The list form opened by the menu handler is found afterwards as the single MDI child of
        ' its type in P.
        Dim salles = P.MdiChildren.OfType(Of SalleListeForm).Single
        Dialogues(Sub() Appeler(salles, "Nouveau_btn_Click", salles, EventArgs.Empty),
                  Sub(d)
                      CType(d, SalleForm).LibelleTextBoxX.Text = salle
                      Clic(CType(d, SalleForm).Enregistrer_btn)
                  End Sub)
        ' The new room's ID is kept to compare with the table's SALLEID at the end.
        Dim idSalle = Scalaire("SELECT ID FROM RESTO_SALLE WHERE Libelle = @p0", salle)
        ' The list's DataTable must already contain the saved room, without reopening the list.
        Assert.That(CType(salles.TiersGridControl.DataSource, DataTable).Rows.Cast(Of DataRow).Any(Function(r) r("Libelle").ToString = salle), [Is].True)

        Appeler(P, "TablesToolStripMenuItem_Click", P, EventArgs.Empty)
        Dim tables = P.MdiChildren.OfType(Of TablesListeForm).Single
        Dialogues(Sub() Appeler(tables, "Nouveau_btn_Click", tables, EventArgs.Empty),
                  Sub(d)
                      Dim t = CType(d, TableForm)
                      ' Inside the table dialog, SelectCompte_txt opens the room picker, which
                      ' Choisir answers with the room's name.
                      Dialogues(Sub() Clic(t.SelectCompte_txt), Sub(s) Choisir(s, salle))
                      t.LibelleTextBoxX.Text = table
                      Clic(t.Enregistrer_btn)
                  End Sub)
        ' The saved table must point at the room created above.
        Assert.That(Scalaire("SELECT SALLEID FROM RESTO_TABLE WHERE Libelle = @p0", table), [Is].EqualTo(idSalle))
    End Sub

    ''' <summary>In the room picker, Down pressed with the list focused moves to the next room, not two rooms down.</summary>
    <Test>
    Public Sub Selecteur_fleche_bas_dans_la_liste_descend_d_une_ligne()
        ' Three rooms give the picker at least three rows. A Down that moved two rows would then
        ' land on row 2, not on row 1.
        For i = 1 To 3
            TestDb.Query("INSERT INTO RESTO_SALLE (Libelle) VALUES (@p0)", TestDb.Unique("Salle"))
        Next
        Dim ligne As Integer
        Using t As New TableForm
            Dialogues(Sub() Clic(t.SelectCompte_txt),
                      Sub(d)
                          Dim g = CType(d, SelecteurForm).TableGridView
                          ' The grid is focused and its first row made current, so the real key
                          ' sent next reaches the grid.
                          g.Focus()
                          g.CurrentCell = g.Rows(0).Cells(1)
                          ' SendWait sends Down to the focused control and waits for it to be
                          ' processed. DoEvents then drains any messages that follow.
                          SendKeys.SendWait("{DOWN}")
                          Application.DoEvents()
                          ligne = g.CurrentRow.Index
                      End Sub)
        End Using
        ' From row 0, one Down press must reach row 1.
        Assert.That(ligne, [Is].EqualTo(1))
    End Sub
End Class
