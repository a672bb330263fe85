Imports System.Globalization
Imports System.Threading
Imports MIMENIA.My

''' <summary>
''' Customers, suppliers, units, cash accounts, work orders, unpaid list and tiers statement, opened
''' as the menus do (their handlers, since the licence check leaves the menus disabled).
''' </summary>
<TestFixture>
Public Class TiersTests

    ''' <summary>Runs action and hands each modal window it opens, in order, to the next step.</summary>
    Private Shared Sub Dialogues(ByVal action As Action, ByVal ParamArray steps() As Action(Of Form))
        ' Steps are consumed in the order the windows appear. The list of seen windows keeps a
        ' dialog that stays open, such as a form whose step opens further dialogs, from being
        ' handed a second step. Only the first failure is kept in echec.
        Dim todo As New Queue(Of Action(Of Form))(steps)
        Dim seen As New List(Of Form)
        Dim echec As Exception = Nothing
        ' A Windows Forms timer ticks on the UI thread, and it still ticks while a ShowDialog call
        ' inside action runs its own message loop. That is how the steps reach modal windows that
        ' block action.
        Dim t As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' Takes the latest visible modal form not yet handled, so a dialog
                               ' opened from inside another dialog is picked before its parent
                               ' comes up again.
                               Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso x.Visible AndAlso Not seen.Contains(x))
                               If f Is Nothing Then Return
                               seen.Add(f)
                               ' A window with no step left is recorded as a failure and
                               ' cancelled, so the blocked action can return instead of hanging.
                               If todo.Count = 0 Then
                                   If echec Is Nothing Then echec = New Exception("fenêtre inattendue: " & f.Text & " " & Texte(f))
                                   f.DialogResult = DialogResult.Cancel
                                   Return
                               End If
                               ' The step is taken off the queue here, so a window that appears
                               ' later gets the step after it.
                               Dim s = todo.Dequeue()
                               ' Run outside the tick, so a window the step opens gets the next tick.
                               f.BeginInvoke(New MethodInvoker(Sub()
                                                                   Try
                                                                       s(f)
                                                                   Catch ex As Exception
                                                                       ' A step that throws closes its window, which ends
                                                                       ' that modal loop so the test fails with the error
                                                                       ' instead of waiting forever.
                                                                       If echec Is Nothing Then echec = ex
                                                                       If Not f.IsDisposed Then f.Close()
                                                                   End Try
                                                               End Sub))
                           End Sub
        ' action runs synchronously; each modal window it opens blocks it until a step, or the
        ' cancel above, closes that window.
        t.Start()
        Try
            action()
        Finally
            ' Disposing the timer in Finally stops it from touching windows opened by later code,
            ' even when action throws.
            t.Dispose()
        End Try
        ' The recorded failure is thrown only after action has returned, wrapped with the original
        ' as inner exception.
        If echec IsNot Nothing Then Throw New Exception("étape: " & echec.Message, echec)
        ' Any step left over means a window the test expected never opened.
        Assert.That(todo, [Is].Empty, "fenêtre attendue non ouverte")
    End Sub

    ''' <summary>Answers a message box, failing on an error message ("Invalid…").</summary>
    Private Shared Sub Repondre(ByVal f As Form, ByVal r As DialogResult)
        ' The text is read before DialogResult is set, since setting DialogResult on a modal form
        ' closes it.
        Dim message = Texte(f)
        f.DialogResult = r
        ' The box is answered before asserting, so a failed assertion still leaves it closed and
        ' the error reaches Dialogues' catch.
        Assert.That(message, [Is].Not.StartWith("Invalid"))
    End Sub

    Private Shared Sub Ok(ByVal f As Form)
        Repondre(f, DialogResult.OK)
    End Sub

    Private Shared Sub Oui(ByVal f As Form)
        Repondre(f, DialogResult.Yes)
    End Sub

    Private Shared Function Ligne(ByVal grid As DataGridView, ByVal col As String, ByVal value As String) As DataGridViewRow
        ' Returns Nothing when no row matches; callers that chain .Cells(0) then fail with a null
        ' reference.
        Return grid.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) CStr(r.Cells(col).Value) = value)
    End Function

    ''' <summary>
    ''' The three tiers kinds share ClientForm; the first argument is the TypeTiers value the saved
    ''' row must carry.
    ''' </summary>
    <TestCase("CLIENT", "AddClient_side_btn_Click", "ListeDesClientsToolStripMenuItem_Click")>
    <TestCase("FOURNISSEUR", "AddFour_side_btn_Click", "ListeDesFournisseursToolStripMenuItem_Click")>
    <TestCase("UNITE", "AddUnite_side_btn_Click", "ListeDesUnitésToolStripMenuItem_Click")>
    Public Sub Tiers_CreeListeModifieSupprime(ByVal type As String, ByVal creer As String, ByVal lister As String)
        Dim nom = TestDb.Unique("T")
        ' Two windows are expected: the ClientForm, then one message box answered OK after saving.
        Dialogues(Sub() Clic(P, creer),
                  Sub(f)
                      Dim c = DirectCast(f, ClientForm)
                      c.NomTextBoxX.Text = nom
                      c.SoldeDoubleInput.Value = 50
                      c.Enregistrer_btn.PerformClick()
                      c.Close()
                  End Sub, AddressOf Ok)
        Dim dt = TestDb.Query("SELECT * FROM TIERS WHERE nom=@p0", nom)
        Assert.That(dt.Rows.Count, [Is].EqualTo(1))
        Assert.That(dt.Rows(0)("TypeTiers"), [Is].EqualTo(type))
        Assert.That(dt.Rows(0)("SoldeInitiale"), [Is].EqualTo(50))

        Clic(P, lister)
        ' Several lists can be open at once, so the last one whose TYPEEFFET matches is the one
        ' just opened.
        Dim liste = P.MdiChildren.OfType(Of ListeClients)().Last(Function(l) l.TYPEEFFET = type)
        ' The test expects typing the name to filter the grid down to the single new row.
        liste.nom_txt.Text = nom
        Assert.That(liste.TiersDataGridViewX.RowCount, [Is].EqualTo(1))

        ' En modification, le solde initial garde sa valeur lue.
        Dialogues(Sub() Clic(liste, "Edit_btn_Click"),
                  Sub(f)
                      Dim c = DirectCast(f, ClientForm)
                      Assert.That(c.NomTextBoxX.Text, [Is].EqualTo(nom))
                      c.VilleTextBoxX.Text = "Oran"
                      ' Solde goes from 50 to 80, while SoldeInitiale must stay at 50, as the
                      ' assertions below check.
                      c.SoldeDoubleInput.Value = 80
                      c.Enregistrer_btn.PerformClick()
                      c.Close()
                  End Sub, AddressOf Ok)
        dt = TestDb.Query("SELECT * FROM TIERS WHERE nom=@p0", nom)
        Assert.That(dt.Rows(0)("ville"), [Is].EqualTo("Oran"))
        Assert.That(dt.Rows(0)("Solde"), [Is].EqualTo(80))
        Assert.That(dt.Rows(0)("SoldeInitiale"), [Is].EqualTo(50))

        ' The only window is the delete confirmation, answered Yes; the grid must empty without
        ' reopening the list.
        Dialogues(Sub() Clic(liste, "Supprimer_btn_Click"), AddressOf Oui)
        Assert.That(TestDb.Query("SELECT * FROM TIERS WHERE nom=@p0", nom).Rows.Count, [Is].EqualTo(0))
        Assert.That(liste.TiersDataGridViewX.RowCount, [Is].EqualTo(0))
        liste.Close()
    End Sub

    <Test>
    Public Sub Client_RemiseParProduit_AjouteeEtSupprimee()
        Dim nom = NouveauTiers()
        Dim prodid = Produit()
        Clic(P, "ListeDesClientsToolStripMenuItem_Click")
        Dim liste = P.MdiChildren.OfType(Of ListeClients)().Last(Function(l) l.TYPEEFFET = "CLIENT")
        liste.nom_txt.Text = nom
        ' Windows come in this order: the ClientForm, then the discount form opened by ADD_SUBPROD
        ' inside the first step, then three message boxes answered OK, Yes, OK. The nested Clic
        ' calls block inside the first step while later ticks handle those windows.
        Dialogues(Sub() Clic(liste, "Edit_btn_Click"),
                  Sub(f)
                      Dim c = DirectCast(f, ClientForm)
                      Clic(c, "ADD_SUBPROD_btn_Click")
                      Assert.That(c.STOCK_REMISE_Grid.RowCount, [Is].EqualTo(1))
                      Clic(c, "REMOVE_PROD_btn_Click")
                      Assert.That(c.STOCK_REMISE_Grid.RowCount, [Is].EqualTo(0))
                      c.Close()
                  End Sub,
                  Sub(f)
                      Dim r = DirectCast(f, RemiseClientProductForm)
                      r.STOCKID_txt.Text = prodid
                      r.Remise_dbl.Value = 10
                      Clic(r, "Enregistrer_btn_Click")
                  End Sub, AddressOf Ok, AddressOf Oui, AddressOf Ok)
        ' After the add and the remove, no discount row for the product may remain in the
        ' database.
        Assert.That(TestDb.Query("SELECT * FROM TIERS_STOCK_REMISE WHERE STOCKID=@p0", CInt(prodid)).Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub Compte_CreeEtListe()
        Dim libelle = TestDb.Unique("C")
        Dialogues(Sub() Clic(P, "AddCompte_side_btn_Click"),
                  Sub(f)
                      Dim c = DirectCast(f, CompteForm2)
                      c.LibelleTextBoxX.Text = libelle
                      c.SoldeDoubleInput.Value = 200
                      ' A fixed date lets the grid value be compared exactly below.
                      c.Date_creationDateTimePicker.Value = New Date(2024, 3, 1)
                      c.IsCashdrawerCheckBox.Checked = True
                      c.Enregistrer_btn.PerformClick()
                  End Sub, AddressOf Ok)
        Clic(P, "ListeDesComptesToolStripMenuItem_Click")
        ' The accounts list is the default instance from My.Forms, not an MDI child searched by
        ' type.
        Dim r = Ligne(MyProject.Forms.ListeComptes.ComptesDataGridViewX, "Libelle", libelle)
        Assert.That(r, [Is].Not.Null)
        Assert.That(r.Cells("Solde").Value, [Is].EqualTo(200))
        Assert.That(r.Cells("Date ouverture").Value, [Is].EqualTo(New Date(2024, 3, 1)))
        Assert.That(r.Cells("Caisse?").Value, [Is].True)
        ' A newly created account is expected to show the state "closed".
        Assert.That(r.Cells("Etat").Value, [Is].EqualTo("closed"))
    End Sub

    <Test>
    Public Sub Compte_ModifieParSonAncienLibelle_EtRefuseLaSuppressionSiMouvemente()
        Dim libelle = TestDb.Unique("C")
        Dim nouveau = TestDb.Unique("C")
        ' The account is created directly, without a dialog, so the list must be refreshed before
        ' it shows.
        CompteModule.Creer(libelle, 0, Now, False)
        Clic(P, "ListeDesComptesToolStripMenuItem_Click")
        Dim liste = MyProject.Forms.ListeComptes
        Clic(liste, "Actualiser_btn_Click")
        ' Edit and Supprimer act on the current cell's row, so the row is selected by its label
        ' first.
        liste.ComptesDataGridViewX.CurrentCell = Ligne(liste.ComptesDataGridViewX, "Libelle", libelle).Cells(0)
        Dialogues(Sub() Clic(liste, "Edit_btn_Click"),
                  Sub(f)
                      Dim c = DirectCast(f, CompteForm2)
                      c.LibelleTextBoxX.Text = nouveau
                      c.Enregistrer_btn.PerformClick()
                  End Sub, AddressOf Ok)
        ' The row is found by its old label, and the rename must replace it rather than add a
        ' second account.
        Assert.That(TestDb.Query("SELECT * FROM Compte WHERE Libelle=@p0", libelle).Rows.Count, [Is].EqualTo(0))
        Assert.That(TestDb.Query("SELECT * FROM Compte WHERE Libelle=@p0", nouveau).Rows.Count, [Is].EqualTo(1))

        ' A REGLEMENT row referring to the account by label makes it count as used, which must
        ' block the deletion.
        TestDb.Query("INSERT INTO REGLEMENT (Compte, MONTANT) VALUES (@p0, 5)", nouveau)
        liste.ComptesDataGridViewX.CurrentCell = Ligne(liste.ComptesDataGridViewX, "Libelle", nouveau).Cells(0)
        ' The confirmation is answered Yes and the refusal message OK, and the account must still
        ' exist afterwards.
        Dialogues(Sub() Clic(liste, "Supprimer_btn_Click"), AddressOf Oui, AddressOf Ok)
        Assert.That(TestDb.Query("SELECT * FROM Compte WHERE Libelle=@p0", nouveau).Rows.Count, [Is].EqualTo(1))
    End Sub

    ''' <summary>A product with average cost 12.5, for production lines.</summary>
    Private Shared Function Produit() As String
        Dim libelle = TestDb.Unique("P")
        ' The average cost of 12.5 is the unit price the production lines below multiply by.
        TestDb.Query("INSERT INTO STOCK (Libelle, prix_achat_moyen, Type, IsParLot, PIsActif) VALUES (@p0, 12.5, 'Article', 0, 1)", libelle)
        Return CStr(TestDb.Query("SELECT ID FROM STOCK WHERE Libelle=@p0", libelle).Rows(0)(0))
    End Function

    Private Shared Function NouveauBT() As BonTravailForm
        Clic(P, "AjouterUnBTToolStripMenuItem_Click")
        ' The form just opened is the last MDI child of its type.
        Dim bt = P.MdiChildren.OfType(Of BonTravailForm)().Last()
        ' Saving once gives the work order its number and ID, which later lines and queries read
        ' back.
        Dialogues(Sub() Clic(bt, "Enregistrer_btn_Click"), AddressOf Ok)
        Return bt
    End Function

    Private Shared Sub AjouterLigne(ByVal bt As BonTravailForm, ByVal prodid As String, ByVal qte As Double)
        Dialogues(Sub() Clic(bt, "ADD_SUBPROD_btn_Click"),
                  Sub(f)
                      Dim l = DirectCast(f, LigneProductionForm)
                      l.PRODID_txt.Text = prodid
                      l.Qte_DoubleInput.Value = qte
                      l.Ajouter_btn.PerformClick()
                  End Sub, AddressOf Ok)
    End Sub

    <Test>
    Public Sub BonTravail_AvecLigneDeProduction()
        Dim prodid = Produit()
        Dim bt = NouveauBT()
        StringAssert.StartsWith("BT ", bt.Numero_txt.Text)
        AjouterLigne(bt, prodid, 4)
        Assert.That(bt.Ligne_Production_Grid.RowCount, [Is].EqualTo(1))
        ' 4 units at an average cost of 12.5 give 4 × 12.5 = 50.
        Assert.That(bt.Net_payerDoubleInput.Value, [Is].EqualTo(50))
        Dialogues(Sub() Clic(bt, "Enregistrer_btn_Click"), AddressOf Ok)
        Dim dt = TestDb.Query("SELECT * FROM BONTRAVAIL WHERE ID=@p0", CInt(bt.ID_txt.Text))
        Assert.That(dt.Rows(0)("numero"), [Is].EqualTo(bt.Numero_txt.Text))
        Assert.That(dt.Rows(0)("MONTANT"), [Is].EqualTo(50))
        dt = TestDb.Query("SELECT * FROM LIGNE_PRODUCTION WHERE BTID=@p0", CInt(bt.ID_txt.Text))
        Assert.That(dt.Rows(0)("PRODID"), [Is].EqualTo(CInt(prodid)))
        Assert.That(dt.Rows(0)("QTE"), [Is].EqualTo(4))
        ' CRUMP stores the product's average cost at the time the line was added.
        Assert.That(dt.Rows(0)("CRUMP"), [Is].EqualTo(12.5))
        bt.Close()
    End Sub

    <Test>
    Public Sub BonTravail_NumeroSuivant_ModifieEtSupprimeUneLigne()
        Dim prodid = Produit()
        Dim bt1 = NouveauBT()
        Dim bt2 = NouveauBT()
        ' Splitting on space and slash takes the second part of the number, so "BT 7/x" gives 7,
        ' and the next work order must give 8.
        Dim n1 = CInt(bt1.Numero_txt.Text.Split(" "c, "/"c)(1))
        Assert.That(CInt(bt2.Numero_txt.Text.Split(" "c, "/"c)(1)), [Is].EqualTo(n1 + 1))
        AjouterLigne(bt2, prodid, 4)
        Dialogues(Sub() Clic(bt2, "EDIT_SUBPROD_btn_Click"),
                  Sub(f)
                      Dim l = DirectCast(f, LigneProductionForm)
                      Assert.That(l.PRODID_txt.Text, [Is].EqualTo(prodid))
                      l.Qte_DoubleInput.Value = 2
                      l.Ajouter_btn.PerformClick()
                  End Sub, AddressOf Ok)
        ' Changing the quantity to 2 gives 2 × 12.5 = 25.
        Assert.That(bt2.Net_payerDoubleInput.Value, [Is].EqualTo(25))
        ' Removing the line after answering Yes must delete it from both the grid and
        ' LIGNE_PRODUCTION.
        Dialogues(Sub() Clic(bt2, "REMOVE_PROD_btn_Click"), AddressOf Oui)
        Assert.That(bt2.Ligne_Production_Grid.RowCount, [Is].EqualTo(0))
        Assert.That(TestDb.Query("SELECT * FROM LIGNE_PRODUCTION WHERE BTID=@p0", CInt(bt2.ID_txt.Text)).Rows.Count, [Is].EqualTo(0))
        bt1.Close()
        bt2.Close()
    End Sub

    <Test>
    Public Sub BonTravail_Imprime()
        Dim bt = NouveauBT()
        AjouterLigne(bt, Produit(), 2)
        Dim texte = ""
        ' Printing opens one modal window whose first TextBox holds the report text. The step
        ' copies that text and closes the window.
        Dialogues(Sub() Clic(bt, "ImprimerSide_btn_Click"),
                  Sub(f)
                      texte = f.Controls.OfType(Of TextBox)().First().Text
                      f.Close()
                  End Sub)
        StringAssert.Contains(bt.Numero_txt.Text, texte)
        ' The report must list the production section with its single line.
        StringAssert.Contains("[LIGNE_PRODUCTION] 1 ligne(s)", texte)
        bt.Close()
    End Sub

    <Test>
    Public Sub MainOeuvre_CreeEtListe()
        Dim libelle = TestDb.Unique("MO")
        ' This handler opens the labour list, which is found as the last such MDI child.
        Clic(P, "ButtonItem9_Click")
        Dim liste = P.MdiChildren.OfType(Of ListeMainOeuvre)().Last()
        Dialogues(Sub() Clic(liste, "Add_btn_Click"),
                  Sub(f)
                      Dim m = DirectCast(f, MainOeuvreForm)
                      ' A new labour entry defaults to the type "Service", and it is stored in
                      ' STOCK under that type.
                      Assert.That(m.TypeTextBox.Text, [Is].EqualTo("Service"))
                      m.LibelleTextBoxX.Text = libelle
                      m.Prix_venteDoubleInput.Value = 1500
                      m.Enregistrer_btn.PerformClick()
                  End Sub, AddressOf Ok)
        liste.nom_txt.Text = libelle
        Assert.That(liste.MainOeuvreDataGridViewX.RowCount, [Is].EqualTo(1))
        Assert.That(TestDb.Query("SELECT prix_vente FROM STOCK WHERE Libelle=@p0 AND Type='Service'", libelle).Rows(0)(0), [Is].EqualTo(1500))
        liste.Close()
    End Sub

    <Test>
    Public Sub TypeDeCharges_CreeModifieSupprime()
        Dim type = TestDb.Unique("D")
        Dim nouveau = TestDb.Unique("D")
        ' Windows come in this order: the type list, the TypeForm opened by Nouveau with an OK
        ' message, the TypeForm opened by Edit with an OK message, then the delete confirmation
        ' answered Yes and an OK message. All of these are opened by Clic calls inside the first
        ' step.
        Dialogues(Sub() Clic(P, "TypeDeChargesToolStripMenuItem_Click"),
                  Sub(f)
                      Dim l = DirectCast(f, TypeListe)
                      Clic(l, "Nouveau_btn_Click")
                      ' Edit renames the selected row, so the type just created is selected first.
                      l.Tailles_DataGridViewX.CurrentCell = Ligne(l.Tailles_DataGridViewX, "Type", type).Cells(0)
                      Clic(l, "Edit_btn_Click")
                      ' The rename is checked in the database while the list is still open, before
                      ' the deletion.
                      Assert.That(TestDb.Query("SELECT * FROM Depence WHERE Type=@p0", nouveau).Rows.Count, [Is].EqualTo(1))
                      l.Tailles_DataGridViewX.CurrentCell = Ligne(l.Tailles_DataGridViewX, "Type", nouveau).Cells(0)
                      Clic(l, "Supprimer_btn_Click")
                      l.Close()
                  End Sub,
                  Sub(f)
                      DirectCast(f, TypeForm).LibelleTextBoxX.Text = type
                      Clic(f, "Enregistrer_btn_Click")
                  End Sub, AddressOf Ok,
                  Sub(f)
                      DirectCast(f, TypeForm).LibelleTextBoxX.Text = nouveau
                      Clic(f, "Enregistrer_btn_Click")
                  End Sub, AddressOf Ok, AddressOf Oui, AddressOf Ok)
        ' After the rename and the delete, neither the old nor the new label may remain.
        Assert.That(TestDb.Query("SELECT * FROM Depence WHERE Type=@p0 OR Type=@p1", type, nouveau).Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub ClientsNonRegles_Imprime()
        Dim nom = TestDb.Unique("NR")
        ' The test expects this tiers to be left out of the unpaid report.
        Dim regle = NouveauTiers()
        ' A balance of 30 makes this client unpaid, so it must appear in the report.
        TestDb.Query("INSERT INTO TIERS (TypeTiers, nom, Solde, SoldeInitiale) VALUES ('CLIENT', @p0, 30, 30)", nom)
        Dim texte = ""
        Dialogues(Sub() Clic(P, "ParOrdreMontantToolStripMenuItem_Click"),
                  Sub(f)
                      texte = f.Controls.OfType(Of TextBox)().First().Text
                      f.Close()
                  End Sub)
        StringAssert.Contains("ClientS Non réglés", texte)
        StringAssert.Contains(nom, texte)
        StringAssert.DoesNotContain(regle, texte)
        ' A list query that fails shows its error and no report.
        Dialogues(Sub() Tiers.PrintClientNonRegles("Client", "inconnue"),
                  Sub(f)
                      StringAssert.StartsWith("Invalid", TestOutils.Texte(f))
                      f.DialogResult = DialogResult.OK
                  End Sub)
    End Sub

    <Test>
    Public Sub EtatTiers_AncienSoldeEtOperations()
        Dim nom = TestDb.Unique("E")
        ' The opening balance is 12.5. Of the payments below, the one on 10 January falls before
        ' the period and the other three fall inside it, inserted out of date order.
        TestDb.Query("INSERT INTO TIERS (TypeTiers, nom, Solde, SoldeInitiale) VALUES ('CLIENT', @p0, 0, 12.5)", nom)
        Dim id = CStr(TestDb.Query("SELECT ID FROM TIERS WHERE nom=@p0", nom).Rows(0)(0))
        TestDb.Query("INSERT INTO REGLEMENT (Code_Tiers, Date_R, MONTANT, SENS, Libelle) VALUES (@p0, @p1, 10, 1, 'avant')", CInt(id), New Date(2024, 1, 10))
        TestDb.Query("INSERT INTO REGLEMENT (Code_Tiers, Date_R, MONTANT, SENS, Libelle) VALUES (@p0, @p1, 4, 1, 'pendant')", CInt(id), New Date(2024, 2, 10))
        TestDb.Query("INSERT INTO REGLEMENT (Code_Tiers, Date_R, MONTANT, SENS, Libelle) VALUES (@p0, @p1, 1, 1, 'debut')", CInt(id), New Date(2024, 2, 5))
        TestDb.Query("INSERT INTO REGLEMENT (Code_Tiers, Date_R, MONTANT, SENS, Libelle) VALUES (@p0, @p1, 2, 1, 'fin')", CInt(id), New Date(2024, 2, 20))
        ' A French culture writes 2.5 as "2,5" and the date as 01/02/2024.
        Dim culture = Thread.CurrentThread.CurrentCulture
        ' The statement is built under fr-FR, and the previous culture is put back in Finally even
        ' if the call throws.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("fr-FR")
        Dim dt As DataTable = Nothing
        Try
            ' No steps are given, so any window opened while the statement is built fails the
            ' test.
            Dialogues(Sub() dt = Tiers.GetEtatTiers(id, "Client", New Date(2024, 2, 1), New Date(2024, 2, 28)))
        Finally
            Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.That(dt, [Is].Not.Null)
        ' The opening balance first, then the operations by date.
        Assert.That(dt.Rows.Cast(Of DataRow).Select(Function(r) r("Libelle").ToString.Trim), [Is].EqualTo({"Ancien Solde", "debut", "pendant", "fin"}))
        ' LIKE with a wildcard matches the opening row even if its label carries trailing text, as
        ' the Trim above allows for.
        Dim ancien = dt.Select("Libelle LIKE 'Ancien Solde*'")(0)
        ' The opening balance counts the payment made before the period: 12.5 - 10 = 2.5, dated at
        ' the period start.
        Assert.That(CDbl(ancien("Solde")), [Is].EqualTo(2.5))
        Assert.That(CDate(ancien("Date")), [Is].EqualTo(New Date(2024, 2, 1)))
        Dim op = dt.Select("Libelle = 'pendant'")(0)
        Assert.That(CDbl(op("Versement")), [Is].EqualTo(4))
        ' The row for the 4 payment is expected to show a Versement of 4 and a Solde of -4.
        Assert.That(CDbl(op("Solde")), [Is].EqualTo(-4))
    End Sub
End Class
