Imports System.Reflection

''' <summary>
''' Print and preview jobs not tested elsewhere, each run from its form's button as the program opens
''' the form: the report stand-in's preview window must show the rows the code registered.
''' </summary>
<TestFixture>
Public Class PrintingTests

    Private Shared ReadOnly Property P As Principale
        Get
            Return MIMENIA.My.MyProject.Forms.Principale
        End Get
    End Property

    Private Shared Function Appeler(ByVal cible As Object, ByVal methode As String, ParamArray args() As Object) As Object
        Return cible.GetType().GetMethod(methode, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(cible, args)
    End Function

    ''' <summary>Runs one of Principale's menu handlers and returns the MDI child it opened.</summary>
    Private Shared Function Menu(Of T As Form)(ByVal handler As String) As T
        Dim avant = P.MdiChildren.ToList()
        Appeler(P, handler, P, EventArgs.Empty)
        Return P.MdiChildren.OfType(Of T).Except(avant.OfType(Of T)).Single()
    End Function

    ''' <summary>
    ''' Runs action while a timer answers its modal windows: message boxes with their first button,
    ''' the program's MsgBoxForm with OK, other windows through reponse (from the window's own
    ''' message loop), then closes them. Returns the message texts and window type names seen.
    ''' </summary>
    Private Shared Function Dialogues(ByVal action As Action, Optional ByVal reponse As Action(Of Form) = Nothing) As List(Of String)
        Dim vus As New List(Of String)
        Dim traites As New HashSet(Of Form)
        Dim erreur As Exception = Nothing
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick,
            Sub()
                Dim f As Form = Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal AndAlso x.Visible AndAlso Not traites.Contains(x)).LastOrDefault
                If f Is Nothing Then Return
                traites.Add(f)
                If f.GetType.Name = "MessageBoxForm" Then
                    Dim champ = f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    vus.Add("MsgBox: " & If(champ Is Nothing, "", champ.GetValue(f)))
                    f.Controls.OfType(Of Button).First.PerformClick()
                ElseIf TypeOf f Is MsgBoxForm Then
                    vus.Add("MsgBoxForm")
                    CType(f, MsgBoxForm).Button_OK.PerformClick()
                Else
                    vus.Add(f.GetType.Name)
                    f.BeginInvoke(New Action(
                        Sub()
                            Try
                                If reponse IsNot Nothing Then reponse(f)
                            Catch ex As Exception
                                If erreur Is Nothing Then erreur = ex
                            End Try
                            If Not f.IsDisposed AndAlso f.Visible Then f.Close()
                        End Sub))
                End If
            End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
        If erreur IsNot Nothing Then Throw New Exception(erreur.Message, erreur)
        Return vus
    End Function

    ''' <summary>Runs action and returns the text of the report stand-in's preview window; other windows go to reponse.</summary>
    Private Shared Function Apercu(ByVal action As Action, Optional ByVal reponse As Action(Of Form) = Nothing) As String
        Dim texte As String = Nothing
        Dialogues(action,
                  Sub(d)
                      If d.Name = "PreviewForm" Then
                          texte = d.Controls(0).Text
                      ElseIf reponse IsNot Nothing Then
                          reponse(d)
                      End If
                  End Sub)
        Assert.That(texte, [Is].Not.Null, "aperçu non ouvert")
        Return texte
    End Function

    ''' <summary>The line of the report text that holds valeur.</summary>
    Private Shared Function Ligne(ByVal texte As String, ByVal valeur As String) As String
        Return texte.Split({vbCrLf}, StringSplitOptions.None).Single(Function(l) l.Contains(valeur))
    End Function

    Private Shared Function NouveauTiers(ByVal type As String) As String
        Dim nom = TestDb.Unique("Tiers")
        TestDb.Query("INSERT INTO TIERS (TypeTiers, nom, Solde, SoldeInitiale, remise_globale) VALUES (@p0, @p1, 0, 0, 0)", type, nom)
        Return nom
    End Function

    Private Shared Function NouvelArticle() As String
        Dim libelle = TestDb.Unique("Art")
        TestDb.Query("INSERT INTO STOCK (Reference, Libelle, BARCODE, Description, Qt_Stock, prix_vente, prix_achat, prix_achat_moyen, TVA, Type, unite) VALUES (@p0, @p0, @p0, '', 100, 100, 50, 50, 19, 'Article', 'U')", libelle)
        Return libelle
    End Function

    ''' <summary>Picks a row of a SelecteurForm the way typing its name and double-clicking does.</summary>
    Private Shared Sub Choisir(ByVal f As Form, ByVal nom As String)
        Dim s = CType(f, SelecteurForm)
        s.Rechercher_txt.Text = nom
        s.GetTableListe(s.TableName, s.FirstField, s.SecondField, nom)
        Appeler(s, "GridControl1_DoubleClick", s, EventArgs.Empty)
    End Sub

    ''' <summary>A delivery note from its menu: client picked, 2 of article added, saved.</summary>
    Private Shared Function Vente(ByVal client As String, ByVal article As String) As FormEffet
        Dim f = Menu(Of FormEffet)("NouveauBonDeLivraisonToolStripMenuItem_Click")
        Dialogues(Sub() f.SelectClient_btn.PerformClick(), Sub(d) Choisir(d, client))
        Dialogues(Sub() f.AjouterLigne_btn.PerformClick(),
                  Sub(d)
                      Dim a = CType(d, AjoutArticleEffetVente)
                      a.Rechercher_txt.Text = article
                      Appeler(a, "Timer1_Tick", a, EventArgs.Empty)
                      a.StockDataGridViewX.CurrentCell = a.StockDataGridViewX.Rows(0).Cells("libelle")
                      Appeler(a, "StockDataGridViewX_CellDoubleClick", a, New DataGridViewCellEventArgs(0, 0))
                      a.Quantite_dbl.Value = 2
                      a.Ajouter_btn.PerformClick()
                  End Sub)
        Dialogues(Sub() f.Enregistrer_btn.PerformClick())
        Assert.That(f.Tag, [Is].EqualTo(1))
        Return f
    End Function

    ''' <summary>Etat des clients from its menu, on the client picked.</summary>
    Private Shared Function EtatClient(ByVal client As String) As EtatTiersForm
        Dim etat = Menu(Of EtatTiersForm)("SituationDesClientsToolStripMenuItem_Click")
        Dialogues(Sub() etat.SelectClient_btn.PerformClick(),
                  Sub(d)
                      CType(d, ChoixClientForm).nom_txt.Text = client
                      CType(d, ChoixClientForm).Select_btn.PerformClick()
                  End Sub)
        Return etat
    End Function

    <OneTimeSetUp>
    Public Sub Demarrer()
        If P.Visible Then Return
        Dialogues(Sub() P.Show(),
                  Sub(f)
                      If TypeOf f Is LoginForm Then
                          CType(f, LoginForm).Connecter("Admin", "admin")
                          f.DialogResult = DialogResult.OK
                      End If
                  End Sub)
    End Sub

    <TearDown>
    Public Sub FermerFenetres()
        For Each f As Form In P.MdiChildren
            If f.GetType.Name <> "Accueil" Then f.Close()
        Next
    End Sub

    <Test>
    Public Sub Apercu_de_la_piece_montre_l_entete_les_lignes_et_le_client()
        Dim client = NouveauTiers("CLIENT"), a = NouvelArticle()
        Dim f = Vente(client, a)
        Dim texte = Apercu(Sub() f.Apercu_btn.PerformClick())
        Assert.That(texte, Does.StartWith("Bon de livraison").And.Contain("[LIGNE_EFFET] 1 ligne(s)").And.Contain("[TIERS] 1 ligne(s)"))
        Assert.That(Ligne(texte, f.Num_venteTextBox.Text), Does.Contain(client))
        Assert.That(Ligne(texte, a), Does.Contain("| 2 "))
    End Sub

    <Test>
    Public Sub Etat_du_client_imprime_ses_operations_de_la_periode()
        Dim client = NouveauTiers("CLIENT"), a = NouvelArticle()
        Dim num = Vente(client, a).Num_venteTextBox.Text
        Dim etat = EtatClient(client)
        Dim texte = Apercu(Sub() etat.ButtonX1.PerformClick())
        Assert.That(texte, Does.StartWith("Etat tiers").And.Contain("Periode : PERIODE DU : " & Today.ToShortDateString))
        Assert.That(texte, Does.Contain("[TIERS] 1 ligne(s)").And.Contain(client))
        Assert.That(texte, Does.Contain("[Operations] 2 ligne(s)").And.Contain("Ancien Solde").And.Contain(num))
    End Sub

    <Test>
    Public Sub Detail_de_l_etat_du_client_imprime_les_lignes_de_ses_pieces()
        Dim client = NouveauTiers("CLIENT"), a = NouvelArticle()
        Vente(client, a)
        Dim etat = EtatClient(client)
        Dim texte = Apercu(Sub() etat.SimpleButton1.PerformClick())
        Assert.That(texte, Does.StartWith("Etat tiers détaillé").And.Contain("[LignesEffet] 1 ligne(s)"))
        Assert.That(Ligne(texte, a), Does.Contain("| 2 "))
    End Sub

    <Test>
    Public Sub Encaissement_enregistre_imprime_le_bon_de_versement()
        Dim client = NouveauTiers("CLIENT"), libelle = TestDb.Unique("Versement")
        Dim reglages = MIMENIA.My.MySettings.Default
        Dim direct = reglages.direct_print_bon_versement
        reglages.direct_print_bon_versement = True
        Dim texte As String
        Try
            texte = Apercu(Sub() Appeler(P, "EncaissementToolStripMenuItem_Click", P, EventArgs.Empty),
                           Sub(d)
                               If TypeOf d Is SelecteurForm Then Choisir(d, client)
                               If TypeOf d Is ReglementForm Then
                                   Dim r = CType(d, ReglementForm)
                                   r.SelectClient_btn.PerformClick()
                                   r.LibelleTextBoxX.Text = libelle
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
        TestDb.Query("INSERT INTO REGLEMENT (TYPE_OPR, Date_R, Compte, Libelle, Mode, SENS, MONTANT, id_depence) SELECT 'Decaissement', @p0, 'Caisse', @p1, 'ESPECE', -1, 900, id FROM Depence WHERE Type = @p2", Now, charge, type)
        TestDb.Query("INSERT INTO REGLEMENT (TYPE_OPR, Date_R, Compte, Libelle, Mode, SENS, MONTANT) VALUES ('Encaissement', @p0, 'Caisse', @p1, 'ESPECE', 1, 50)", Now, autre)
        Dim liste = Menu(Of ListeReglements)("ChargesToolStripMenuItem_Click")
        Dim texte = Apercu(Sub() liste.Print_list_btn.PerformClick())
        Assert.That(texte, Does.StartWith("Journal des charges").And.Not.Contain(autre))
        Assert.That(Ligne(texte, charge), Does.Contain(type).And.Contain("| 900"))
    End Sub

    <Test>
    Public Sub Fiche_article_imprime_son_etiquette()
        Dim a = NouvelArticle()
        Appeler(P, "ListeDesProduitsToolStripMenuItem_Click", P, EventArgs.Empty)
        Dim liste = MIMENIA.My.MyProject.Forms.ListeProduits
        liste.nom_txt.Text = a
        Dim texte = Apercu(Sub() Appeler(liste, "Edit_btn_Click", liste, EventArgs.Empty), Sub(d) CType(d, ProduitForm).PrintBarcode_btn.PerformClick())
        Assert.That(texte, Does.StartWith("Etiquette article").And.Contain("[Stock] 1 ligne(s)"))
        Assert.That(Ligne(texte, a & " "), Does.Contain("| 100"))
    End Sub
End Class
