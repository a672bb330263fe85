Imports System.Reflection

''' <summary>What the test fixtures share to drive the program's windows as a user would.</summary>
Public Module TestOutils

    Public ReadOnly Property P As Principale
        Get
            Return MIMENIA.My.MyProject.Forms.Principale
        End Get
    End Property

    ''' <summary>Calls a method of a form or module by name, private ones too, as its event would.</summary>
    Public Function Appeler(ByVal cible As Object, ByVal methode As String, ParamArray args() As Object) As Object
        Dim t As Type = cible.GetType()
        While t.GetMethod(methode, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance) Is Nothing
            t = t.BaseType
        End While
        Return t.GetMethod(methode, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(cible, args)
    End Function

    ''' <summary>Raises a control's Click as a mouse click does, whether or not it takes focus.</summary>
    Public Sub Clic(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Runs a form's handler (menu item or button, Principale's with P) as its event does.</summary>
    Public Sub Clic(ByVal cible As Object, ByVal handler As String)
        Appeler(cible, handler, cible, EventArgs.Empty)
    End Sub

    ''' <summary>Runs one of Principale's menu handlers (its windows answered by reponse, if given) and returns the MDI child it opened.</summary>
    Public Function Menu(Of T As Form)(ByVal handler As String, Optional ByVal reponse As Action(Of Form) = Nothing) As T
        Dim avant = P.MdiChildren.ToList()
        If reponse Is Nothing Then Clic(P, handler) Else Dialogues(Sub() Clic(P, handler), reponse)
        Return P.MdiChildren.OfType(Of T).Except(avant.OfType(Of T)).Single()
    End Function

    ''' <summary>The text of a message box (Mono's MessageBoxForm).</summary>
    Public Function Texte(ByVal f As Form) As String
        Dim champ = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(champ Is Nothing, "", CStr(champ.GetValue(f)))
    End Function

    Private niveau As Integer

    ''' <summary>
    ''' Runs action while a timer answers its modal windows: message boxes with their first button
    ''' (OK / Oui), the program's MsgBoxForm with OK, other windows through reponse (run from the
    ''' window's own message loop, so that it may open further windows), then closes them.
    ''' Returns the message texts and window type names seen. Nested in a reponse, only the inner one answers.
    ''' </summary>
    Public Function Dialogues(ByVal action As Action, Optional ByVal reponse As Action(Of Form) = Nothing) As List(Of String)
        niveau += 1
        Dim mien = niveau
        Dim vus As New List(Of String)
        Dim traites As New HashSet(Of Form)
        Dim erreur As Exception = Nothing
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick,
            Sub()
                If niveau <> mien Then Return
                Dim f As Form = Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal AndAlso x.Visible AndAlso Not traites.Contains(x)).LastOrDefault
                If f Is Nothing Then Return
                traites.Add(f)
                If f.GetType.Name = "MessageBoxForm" Then
                    vus.Add("MsgBox: " & Texte(f))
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
            niveau -= 1
        End Try
        If erreur IsNot Nothing Then Throw New Exception(erreur.Message, erreur)
        Return vus
    End Function

    ''' <summary>A reponse for Dialogues that hands each window, in turn, to the next step; a window past the last step fails.</summary>
    Public Function Etapes(ParamArray pas() As Action(Of Form)) As Action(Of Form)
        Dim suite As New Queue(Of Action(Of Form))(pas)
        Return Sub(f)
                   If suite.Count = 0 Then Throw New Exception("fenêtre inattendue: " & f.GetType.Name)
                   suite.Dequeue()(f)
               End Sub
    End Function

    ''' <summary>The error messages ("Invalid…") and exceptions among what Dialogues saw.</summary>
    Public Function Erreurs(ByVal vus As List(Of String)) As IEnumerable(Of String)
        Return vus.Where(Function(v) v.StartsWith("MsgBox: Invalid") OrElse v.Contains("Exception"))
    End Function

    ''' <summary>Runs action and returns the text of the report stand-in's preview window; other windows go to reponse.</summary>
    Public Function Apercu(ByVal action As Action, Optional ByVal reponse As Action(Of Form) = Nothing) As String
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

    Public Function Scalaire(ByVal sql As String, ParamArray values() As Object) As Object
        Dim dt = TestDb.Query(sql, values)
        Return If(dt.Rows.Count = 0, Nothing, dt.Rows(0)(0))
    End Function

    Public Function NouveauTiers(Optional ByVal type As String = "CLIENT") As String
        Dim nom = TestDb.Unique("Tiers")
        TestDb.Query("INSERT INTO TIERS (TypeTiers, nom, Solde, SoldeInitiale, remise_globale) VALUES (@p0, @p1, 0, 0, 0)", type, nom)
        Return nom
    End Function

    ''' <summary>An article (code-barres = libellé) in stock, sold 100 (demi-gros 90), bought at an average of 50, VAT 19.</summary>
    Public Function NouvelArticle(Optional ByVal stock As Double = 100, Optional ByVal unite As String = "U") As String
        Dim libelle = TestDb.Unique("Art")
        TestDb.Query("INSERT INTO STOCK (Reference, Libelle, BARCODE, Description, Qt_Stock, prix_vente, prix_revendeur, prix_achat, prix_achat_moyen, TVA, Type, unite) VALUES (@p0, @p0, @p0, '', @p1, 100, 90, 50, 50, 19, 'Article', @p2)", libelle, stock, unite)
        Return libelle
    End Function

    Public Function Stock(ByVal libelle As String) As Double
        Return CDbl(Scalaire("SELECT Qt_Stock FROM STOCK WHERE Libelle = @p0", libelle))
    End Function

    ''' <summary>Picks a row of a SelecteurForm the way typing its name and double-clicking does.</summary>
    Public Sub Choisir(ByVal f As Form, ByVal nom As String)
        Dim s = CType(f, SelecteurForm)
        s.Rechercher_txt.Text = nom
        s.GetTableListe(s.TableName, s.FirstField, s.SecondField, nom)
        Appeler(s, "GridControl1_DoubleClick", s, EventArgs.Empty)
    End Sub

    ''' <summary>Searches an article in the line dialog, picks it, sets the quantity and adds the line.</summary>
    Public Sub Ajouter(ByVal a As AjoutArticleEffetVente, ByVal libelle As String, ByVal qte As Double)
        a.Rechercher_txt.Text = libelle
        Appeler(a, "Timer1_Tick", a, EventArgs.Empty)
        a.StockDataGridViewX.CurrentCell = a.StockDataGridViewX.Rows(0).Cells("libelle")
        Appeler(a, "StockDataGridViewX_CellDoubleClick", a, New DataGridViewCellEventArgs(0, 0))
        a.Quantite_dbl.Value = qte
        a.Ajouter_btn.PerformClick()
    End Sub

    ''' <summary>The tiers statement from its menu handler, on the tiers picked by name.</summary>
    Public Function EtatTiers(ByVal handler As String, ByVal nom As String) As EtatTiersForm
        Dim etat = Menu(Of EtatTiersForm)(handler)
        Dialogues(Sub() etat.SelectClient_btn.PerformClick(),
                  Sub(d)
                      CType(d, ChoixClientForm).nom_txt.Text = nom
                      CType(d, ChoixClientForm).Select_btn.PerformClick()
                  End Sub)
        Return etat
    End Function
End Module

''' <summary>Base of the fixtures whose tests open Principale's MDI children: each test's are closed after it, their questions answered.</summary>
Public MustInherit Class AvecFenetres

    <TearDown>
    Public Sub FermerFenetres()
        For Each f As Form In P.MdiChildren
            If Not TypeOf f Is Accueil Then Dialogues(Sub() f.Close())
        Next
    End Sub
End Class
