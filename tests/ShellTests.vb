Imports Microsoft.Win32

''' <summary>
''' The shell: start-up behind the licence check, login, rights, users, parameters, numbering,
''' company, and the main window's menu handlers, each run the way its menu runs it.
''' </summary>
<TestFixture>
Public Class ShellTests
    Inherits AvecFenetres

    <Test>
    Public Sub Demarrage_licence_absente_barres_desactivees_puis_login_et_accueil()
        ' TestDb.Demarrage returns the names of the windows seen during start-up, in order, so the
        ' activation prompt must come before the login.
        Dim vus = TestDb.Demarrage
        Assert.That(vus.Take(2), [Is].EqualTo({"ActivationForm", "LoginForm"}))
        Assert.That(P.mblnFullVersion, [Is].False)
        Assert.That(P.MenuStrip1.Enabled, [Is].False)
        Assert.That(P.ToolStrip1.Enabled, [Is].False)
        Assert.That(P.user_lbl.Text, [Is].EqualTo("Utilisateur: Admin"))
        Assert.That(P.MdiChildren.Select(Function(f) f.GetType.Name), Has.Member("Accueil"))
        ' Erreurs filters the seen windows down to those reporting an error, and none is allowed.
        Assert.That(Erreurs(vus), [Is].Empty)
    End Sub

    <Test>
    Public Sub Activation_codes_faux_refuses_et_retires()
        ' A code that cannot validate must be refused, must leave the full version off, and must
        ' not leave a USERID value under the program's registry key.
        Dim Reussi As Boolean = New ActivationForm().Activer("ABCDEFGHIJKLMNOPQRST", "00", "00")
        Assert.That(Reussi, [Is].False)
        Assert.That(P.mblnFullVersion, [Is].False)
        Using k As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\" & P.kstrRegSubKeyName)
            Assert.That(k.GetValue("USERID"), [Is].Null)
        End Using
    End Sub

    <Test>
    Public Sub Licence_essai_expiree_au_dela_de_la_periode()
        Dim cle As String = P.txtPassPhrase
        ' The start date is placed ten days past the trial length. With a 30-day trial, it is 40
        ' days ago, and 40 used days are then expected.
        Dim d As Date = Today.AddDays(-(P.mintTrialPeriod + 10))
        ' Day, month and year are each encrypted with the pass phrase and stored as hex under
        ' their own value names, and Enable is removed. btnApplicationStatus then reads these
        ' values to work out the used days.
        Dim crypt As New Encryption.Symmetric(Encryption.Symmetric.Provider.Rijndael, True)
        Using k As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\" & P.kstrRegSubKeyName)
            k.SetValue("UserSettings", crypt.Encrypt(New Encryption.Data(d.Day.ToString), New Encryption.Data(cle)).ToHex)
            k.SetValue("operatingsystem", crypt.Encrypt(New Encryption.Data(d.Month.ToString), New Encryption.Data(cle)).ToHex)
            k.SetValue("GUID", crypt.Encrypt(New Encryption.Data(d.Year.ToString), New Encryption.Data(cle)).ToHex)
            k.DeleteValue("Enable", False)
        End Using
        rc2.btnApplicationStatus()
        Assert.That(P.mintUsedTrialDays, [Is].EqualTo(P.mintTrialPeriod + 10))
        Assert.That(P.mblnInTrial, [Is].False)
        Assert.That(P.mblnFullVersion, [Is].False)
        Using k As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\" & P.kstrRegSubKeyName, True)
            ' An Enable of "1" after the check shows that the expiry was recorded. All four values
            ' are then deleted so that later tests start with no trial data.
            Assert.That(k.GetValue("Enable"), [Is].EqualTo("1"))
            For Each v In {"UserSettings", "operatingsystem", "GUID", "Enable"}
                k.DeleteValue(v, False)
            Next
        End Using
    End Sub

    <Test>
    Public Sub Login_mot_de_passe_faux_refuse()
        ' A refused login must leave the logged-in user as it was.
        Assert.That(New LoginForm().Connecter("Admin", "faux"), [Is].False)
        Assert.That(MIMENIA.My.MySettings.Default.UserName, [Is].EqualTo("Admin"))
    End Sub

    <Test>
    Public Sub Verrouiller_redemande_le_login()
        ' Locking clears the user name before the login window opens. The handler checks that the
        ' name is empty, then logs back in as Admin.
        Dim vus = Dialogues(Sub() Clic(P, "VérrouillerToolStripMenuItem_Click"),
                            Sub(f)
                                If TypeOf f Is LoginForm Then
                                    Assert.That(MIMENIA.My.MySettings.Default.UserName, [Is].EqualTo(""))
                                    CType(f, LoginForm).Connecter("Admin", "admin")
                                End If
                            End Sub)
        Assert.That(vus, Has.Member("LoginForm"))
        Assert.That(MIMENIA.My.MySettings.Default.UserName, [Is].EqualTo("Admin"))
        Assert.That(P.con.State, [Is].EqualTo(ConnectionState.Open))
    End Sub

    <Test>
    Public Sub HideMenus_suit_les_droits_du_nom_exact()
        ' Two users share a prefix: nom has only the numbering right, and nom & "2" has only the
        ' company right. If the menus followed nom & "2" as well, the company menu would stay
        ' visible.
        Dim nom As String = TestDb.Unique("u")
        TestDb.Query("INSERT INTO USERS (Nom, motdepasse, fonction, PNumerotation) VALUES (@p0, '', '', 1)", nom)
        TestDb.Query("INSERT INTO USERS (Nom, motdepasse, fonction, PEntreprise) VALUES (@p0, '', '', 1)", nom & "2")
        Try
            ' The menus are first set opposite to the expected outcome, so the assertions show
            ' that HideMenus itself changed them.
            P.InformationDeLentrepriseToolStripMenuItem.Available = True
            P.ParametresToolStripMenuItem.Available = False
            Appeler(P, "HideMenus", nom)
            Assert.That(P.InformationDeLentrepriseToolStripMenuItem.Available, [Is].False)
            Assert.That(P.ParametresToolStripMenuItem.Available, [Is].True)
            Assert.That(P.UtilisateursToolStripMenuItem.Available, [Is].False)
        Finally
            TestDb.Query("DELETE FROM USERS WHERE Nom IN (@p0, @p1)", nom, nom & "2")
            ' Admin's rights are reapplied after the rows are deleted, so later tests find the
            ' menus as Admin sees them.
            Appeler(P, "HideMenus", "Admin")
        End Try
    End Sub

    <Test>
    Public Sub Utilisateur_cree_puis_modifie_depuis_la_liste()
        Dim nom As String = TestDb.Unique("vendeur")
        Dim liste As New ListeUtilisateurs
        ' The list is shown so that its add and edit handlers act on a live form, and it is closed
        ' in the Finally block.
        liste.Show()
        Try
            Dim vus = Dialogues(Sub() Appeler(liste, "Add_btn_Click", liste, EventArgs.Empty),
                                Sub(f)
                                    Dim u = CType(f, UtilisateurForm)
                                    u.NomTextBoxX.Text = nom
                                    u.MotdepasseTextBoxX.Text = "1234"
                                    u.FonctionTextBoxX.Text = "Vendeur"
                                    u.PNumerotationCheckBox.Checked = True
                                    Clic(u.Enregistrer_btn)
                                End Sub)
            Assert.That(Erreurs(vus), [Is].Empty)
            Dim row = TestDb.Query("SELECT * FROM USERS WHERE Nom = @p0", nom).Rows(0)
            Assert.That(CBool(row("PNumerotation")), [Is].True)
            ' Only the box that was ticked may be true; PEntreprise stays false.
            Assert.That(CBool(row("PEntreprise")), [Is].False)

            ' The name in the filter makes Edit open this user's form, which must show the saved
            ' right already ticked.
            liste.Client_txt.Text = nom
            vus = Dialogues(Sub() Appeler(liste, "Edit_btn_Click", liste, EventArgs.Empty),
                            Sub(f)
                                Dim u = CType(f, UtilisateurForm)
                                Assert.That(u.PNumerotationCheckBox.Checked, [Is].True)
                                u.PEntrepriseCheckBox.Checked = True
                                Clic(u.Enregistrer_btn)
                            End Sub)
            Assert.That(vus, Has.Member("UtilisateurForm"))
            Assert.That(CBool(TestDb.Query("SELECT PEntreprise FROM USERS WHERE Nom = @p0", nom).Rows(0)(0)), [Is].True)
            ' Logging in with the new password proves that the password was stored. The Finally
            ' block logs back in as Admin before deleting the user.
            Assert.That(New LoginForm().Connecter(nom, "1234"), [Is].True)
        Finally
            Call New LoginForm().Connecter("Admin", "admin")
            TestDb.Query("DELETE FROM USERS WHERE Nom = @p0", nom)
            liste.Close()
        End Try
    End Sub

    <Test>
    Public Sub Parametres_enregistres_sans_toucher_les_autres_colonnes()
        ' Both parameter rows are copied before the change so the Finally block can restore VALPAR
        ' and VALPAR_BIT.
        Dim avant = Parametre.GetByDESIGPAR("VENTE TTC").Rows(0)
        Dim prec = Parametre.GetByDESIGPAR("TTC precision").Rows(0)
        Dim f As New ParametresForm
        f.Show()
        Try
            Assert.That(f.VenteTTC_Check.Checked, [Is].EqualTo(CBool(avant("VALPAR_BIT"))))
            f.VenteTTC_Check.Checked = Not f.VenteTTC_Check.Checked
            ' The precision always changes: a current value of 3 becomes 2, and any other value
            ' becomes 3.
            f.TTC_Numric.Value = If(prec("VALPAR") = 3, 2, 3)
            Dim vus = Dialogues(Sub() Clic(f.Enregistrer_btn))
            ' The save must raise exactly one message, the success message.
            Assert.That(vus, [Is].EqualTo({"MsgBox: " & MIMENIA.My.MySettings.Default.OperationReussie}))
            Dim apres = Parametre.GetByDESIGPAR("VENTE TTC").Rows(0)
            Assert.That(CBool(apres("VALPAR_BIT")), [Is].EqualTo(Not CBool(avant("VALPAR_BIT"))))
            ' An unchanged VALPAR_STRING shows that saving the check box did not rewrite the row's
            ' other columns.
            Assert.That(apres("VALPAR_STRING").ToString, [Is].EqualTo(avant("VALPAR_STRING").ToString))
            Assert.That(Parametre.GetByDESIGPAR("TTC precision").Rows(0)("VALPAR"), [Is].EqualTo(f.TTC_Numric.Value))
        Finally
            f.Close()
            For Each r In {avant, prec}
                TestDb.Query("UPDATE PARAMETRES SET VALPAR = @p0, VALPAR_BIT = @p1 WHERE DESIGPAR = @p2", r("VALPAR"), r("VALPAR_BIT"), r("DESIGPAR"))
            Next
        End Try
    End Sub

    <Test>
    Public Sub Numerotation_modifiee_depuis_les_parametres()
        Dim f As New ParametresForm
        f.Show()
        Dim grille = f.NumerotationDataGridViewX
        ' The first row is made current because the modify button edits the current numbering row.
        grille.CurrentCell = grille.Rows(0).Cells("champs")
        Dim champ As String = grille.Rows(0).Cells("champs").Value
        Dim ancien As Object = grille.Rows(0).Cells("prefix").Value
        Try
            Dim vus = Dialogues(Sub() Clic(f.ModifierNumerotation_btn),
                                Sub(d)
                                    Dim n = CType(d, NumerotationLigneForm)
                                    ' Adding 100 to the current prefix guarantees a different
                                    ' value, which requires the prefix to be numeric.
                                    n.prefix_txt.Text = (CInt(ancien) + 100).ToString
                                    Clic(n.Enregistrer_btn)
                                End Sub)
            Assert.That(Erreurs(vus), [Is].Empty)
            Assert.That(TestDb.Query("SELECT prefix FROM Numerotation WHERE champs = @p0", champ).Rows(0)(0), [Is].EqualTo(CInt(ancien) + 100))
        Finally
            f.Close()
            TestDb.Query("UPDATE Numerotation SET prefix = @p0 WHERE champs = @p1", ancien, champ)
        End Try
    End Sub

    <Test>
    Public Sub Favoris_groupe_renomme_et_ses_boutons_charges()
        Dim f As New ParametresForm
        f.Show()
        ' The first favourite row is kept for the restore, and FAV_1_btn is expected to load that
        ' row's FAVID.
        Dim ancien = POS.Charger_FAVS().Rows(0)
        Try
            f.XtraTabControl1.SelectedTab = f.XtraTabPage2
            Clic(f.FAV_1_btn)
            Assert.That(f.fav_id_txt.Text, [Is].EqualTo(ancien("FAVID").ToString))
            f.fav_selected_txt.Text = "Boissons"
            Dialogues(Sub() Clic(f.Savz_fav_btn))
            Assert.That(f.FAV_1_btn.Text, [Is].EqualTo("Boissons"))
            Dim ligne1 = POS.Charger_BTN_by_FAVID(ancien("FAVID")).Select("BTNID = 1")
            ' Product button 1 must show the LIBELLE of the favourite's button whose BTNID is 1,
            ' or be empty when the favourite has no such button.
            Assert.That(f.PROD_BTN_1_btn.Text, [Is].EqualTo(If(ligne1.Length > 0, ligne1(0)("LIBELLE").ToString, "")))
        Finally
            f.Close()
            POS.FAV_EDIT(ancien("FAVID").ToString, ancien("LIBELLE").ToString)
        End Try
    End Sub

    <Test>
    Public Sub Entreprise_enregistree_avec_son_logo()
        ' The company's first row is kept so its name can be restored and its RC can be compared
        ' after the save.
        Dim ent = Entreprise.GetTop_1().Rows(0)
        Dim nom As String = TestDb.Unique("Societe")
        Try
            Dim vus = Dialogues(Sub() Clic(P, "InformationDeLentrepriseToolStripMenuItem_Click"),
                                Sub(f)
                                    Dim n = CType(f, nis_2_txt)
                                    Assert.That(n.Nom_txt.Text, [Is].EqualTo(ent("Nom").ToString))
                                    n.Nom_txt.Text = nom
                                    ' Any non-null image is enough here: a 4×4 bitmap is saved as
                                    ' the logo.
                                    n.logo_pic.Image = New Bitmap(4, 4)
                                    Clic(n.Enregistrer_btn)
                                End Sub)
            Assert.That(Erreurs(vus), [Is].Empty)
            Dim lue As New nis_2_txt
            ' A fresh form loaded from the table proves that the name and logo were written, and
            ' an unchanged RC shows that the other fields were kept.
            LoadForm(lue, Entreprise.GetTop_1())
            Assert.That(lue.Nom_txt.Text, [Is].EqualTo(nom))
            Assert.That(lue.logo_pic.Image, [Is].Not.Null)
            Assert.That(lue.RC_txt.Text, [Is].EqualTo(ent("RC").ToString))
        Finally
            TestDb.Query("UPDATE ENTREPRISE SET Nom = @p0, logo = NULL WHERE id = @p1", ent("Nom"), ent("id"))
        End Try
    End Sub

    <Test>
    Public Sub Couleur_creee_depuis_son_menu()
        Dim nom As String = TestDb.Unique("Rouge")
        Dim vus = Dialogues(Sub() Clic(P, "CouleurDeProduitsToolStripMenuItem_Click"),
                            Sub(f)
                                If TypeOf f Is CouleurForm Then
                                    CType(f, CouleurForm).LibelleTextBoxX.Text = nom
                                    Clic(CType(f, CouleurForm).Enregistrer_btn)
                                End If
                            End Sub)
        ' The menu raises a selector first and then the colour form; message boxes are left out of
        ' the order check.
        Assert.That(vus.Where(Function(v) Not v.StartsWith("MsgBox")), [Is].EqualTo({"SelecteurForm", "CouleurForm"}))
        ' The seen windows are joined into the failure message to show what the menu raised.
        Assert.That(TestDb.Query("SELECT COULEUR FROM COULEUR WHERE COULEUR = @p0", nom).Rows.Count, [Is].EqualTo(1), String.Join(" | ", vus))
        TestDb.Query("DELETE FROM COULEUR WHERE COULEUR = @p0", nom)
    End Sub

    ''' <summary>Each menu handler opens the window of its job, with no error shown.</summary>
    <TestCase("QuantitésParTaillesToolStripMenuItem_Click", "ListeStockTailleForm")>
    <TestCase("ListeDesDépôtsToolStripMenuItem_Click", "ListeDepotsForm")>
    <TestCase("RéceptionsToolStripMenuItem_Click", "Liste_Reception")>
    <TestCase("NouvelleRéceptionToolStripMenuItem_Click", "FormEffet")>
    <TestCase("ListeDesLivreurToolStripMenuItem_Click", "ListeClients")>
    <TestCase("StatistiquesToolStripMenuItem_Click", "TBForm")>
    <TestCase("ValiderLesPiècesDeLaJournéeToolStripMenuItem_Click", "ValiderPieceJourForm")>
    <TestCase("AProposDeNousToolStripMenuItem_Click", "AboutBox1")>
    <TestCase("UtilisateursToolStripMenuItem_Click", "ListeUtilisateurs")>
    <TestCase("NumérotationToolStripMenuItem_Click", "ParametresForm")>
    <TestCase("ActiverMIMENIAToolStripMenuItem_Click", "ActivationForm")>
    <TestCase("DesignerToolStripMenuItem1_Click", "Form")>
    Public Sub Menu_ouvre_sa_fenetre(ByVal handler As String, ByVal fenetre As String)
        Dim vus = Dialogues(Sub() Clic(P, handler))
        ' The window may be a dialog (found among the seen windows) or an MDI child, so both lists
        ' are searched.
        Assert.That(vus.Concat(P.MdiChildren.Select(Function(f) f.GetType.Name)), Has.Member(fenetre))
        Assert.That(Erreurs(vus), [Is].Empty)
    End Sub

    <Test>
    Public Sub Livreur_cree_avec_le_type_LIVREUR()
        ' The delivery-person form must open preset to the LIVREUR type, and it must be the only
        ' window raised.
        Dim vus = Dialogues(Sub() Clic(P, "AddLivreur_Click"),
                            Sub(f) Assert.That(CType(f, ClientForm).TypeTiersTextBoxX.Text, [Is].EqualTo("LIVREUR")))
        Assert.That(vus, [Is].EqualTo({"ClientForm"}))
    End Sub

    <Test>
    Public Sub BDD_MAJ_puis_executer_SQL_et_reindexer()
        Dim vus = Dialogues(Sub() Clic(P, "BDDMAJToolStripMenuItem_Click"),
                            Sub(f)
                                Dim i = CType(f, ImportOldBDDForm)
                                ' Button1 runs the SQL in the history box, and the result must
                                ' name the nb column. Reindexing then runs with no error window.
                                i.Historique_txt.Text = "SELECT COUNT(*) AS nb FROM USERS"
                                Clic(i.Button1)
                                Assert.That(i.resutl_txt.Text, Does.Contain("nb"))
                                Clic(i.reindex_btn)
                            End Sub)
        Assert.That(vus, Has.Member("ImportOldBDDForm"))
        Assert.That(Erreurs(vus), [Is].Empty)
    End Sub

    <Test>
    Public Sub Parametres_de_connexion_ecrits_et_utilisables()
        Dim avant As String = MIMENIA.My.MySettings.Default.MIMENIAConnectionString
        Try
            ' The handler is called with no sender, and the connection dialog must be filled in
            ' from the saved server setting.
            Dim vus = Dialogues(Sub() Appeler(New LoginForm, "Connexion_btn_Click", Nothing, EventArgs.Empty),
                                Sub(f)
                                    Dim c = CType(f, ConnectionString)
                                    Assert.That(c.Server_txt.Text, [Is].EqualTo(MIMENIA.My.MySettings.Default.Serveur))
                                    Clic(c.Ok_btn)
                                End Sub)
            Assert.That(vus, [Is].EqualTo({"ConnectionString"}))
            Dim chaine As String = MIMENIA.My.MySettings.Default.MIMENIAConnectionString
            ' The string is written with an OLE DB provider part first. Everything after the first
            ' ";" is handed to SqlConnection, and opening it proves the rest is usable.
            Assert.That(chaine, Does.StartWith("Provider=SQLOLEDB;Data Source=" & MIMENIA.My.MySettings.Default.Serveur & ";"))
            Using c As New SqlConnection(chaine.Substring(chaine.IndexOf(";") + 1))
                c.Open()
            End Using
        Finally
            ' The old string is saved again because Save persists the settings beyond this test
            ' run.
            MIMENIA.My.MySettings.Default.MIMENIAConnectionString = avant
            MIMENIA.My.MySettings.Default.Save()
        End Try
    End Sub

    ''' <summary>Dossier > Salles and Tables, after Paramètres, open the room and table lists.</summary>
    <Test>
    Public Sub Salles_et_tables_ouvertes_depuis_Dossier()
        Dim items = P.FichierToolStripMenuItem.DropDownItems
        Dim i = items.IndexOf(P.ParametresToolStripMenuItem)
        ' Salles and Tables must sit directly after Paramètres in the Dossier menu.
        Assert.That({items(i + 1), items(i + 2)}, [Is].EqualTo({P.SallesToolStripMenuItem, P.TablesToolStripMenuItem}))
        ' OnClick raises each item's click as a user's click would, and both lists must then be
        ' open as MDI children.
        Appeler(P.SallesToolStripMenuItem, "OnClick", EventArgs.Empty)
        Appeler(P.TablesToolStripMenuItem, "OnClick", EventArgs.Empty)
        Assert.That(P.MdiChildren.Select(Function(f) f.GetType.Name), Has.Member("SalleListeForm").And.Member("TablesListeForm"))
    End Sub
End Class
