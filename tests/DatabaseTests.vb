''' <summary>
''' The database as the program reaches it through Principale.con: SQL Server's duplicate key
''' error, an image kept byte for byte, ids read back from sequences, a named transaction rolled back,
''' the BDD MAJ upgrade on the final schema, a backup to the chosen file and the sequences reindexed.
''' </summary>
<TestFixture>
Public Class DatabaseTests

    ''' <summary>Effet.Creer as the sale forms call it, for a document with no lines.</summary>
    Private Shared Function CreerEffet(ByRef num As String, ByVal pos_session_id As String) As Integer
        Return Effet.Creer("", "Proforma de vente", num, Now.Date, 0, "", 10, 10, "", "ESPECE", 0, 10, 0, 0, 0, 0, 0, "", "", 0, "Admin", 0,
                           False, False, False, False, False, "", "", "", "", "", "", False, False, False, False, False, False, False, False, False, False, False,
                           "", False, "", "", New DataGridView, "", 0, "", "", "", "", "", "", "", "", "", 0, 0, pos_session_id)
    End Function

    Private Shared Function Prefixe() As Integer
        Return Scalaire("SELECT prefix FROM Numerotation WHERE champs = @p0", "Proforma de vente")
    End Function

    <Test>
    Public Sub Couleur_en_double_refusee_par_l_erreur_2627()
        Dim nom = TestDb.Unique("Bleu")
        Assert.That(Couleur.Creer(nom), [Is].True)
        Dim ok As Boolean = True
        Dim vus = Dialogues(Sub() ok = Couleur.Creer(nom.ToUpper))
        Assert.That(ok, [Is].False)
        Assert.That(vus, [Is].EqualTo({"MsgBox: Cette COULEUR existe déjà "}))
        TestDb.Query("DELETE FROM COULEUR WHERE COULEUR = @p0", nom)
    End Sub

    <Test>
    Public Sub Article_Creer_garde_son_image_octet_pour_octet()
        Dim nom = TestDb.Unique("Image\")
        Dim b As New Bitmap(40, 30)
        For x = 0 To 39 : For y = 0 To 29 : b.SetPixel(x, y, Color.FromArgb(x * 6, y * 8, 92)) : Next : Next
        Dim png As New IO.MemoryStream
        b.Save(png, Imaging.ImageFormat.Png)
        Assert.That(Article.Creer("", "", nom, 0, 0, "", 0, 0, 10, 0, 0, 0, 0, 0, 4, 0, 0, 0, "", "", "", "", "", "Article", "", 0, False, 1, "", 0, False, 0, False, 0, b), [Is].True)
        ' Article.Creer stores the PNG's bytes and nothing after them.
        Dim lu As Byte() = Scalaire("SELECT PRIMAGE FROM STOCK WHERE libelle = @p0", nom)
        Assert.That(lu, [Is].EqualTo(png.ToArray))
        TestDb.Query("DELETE FROM STOCK WHERE libelle = @p0", nom)
    End Sub

    <Test>
    Public Sub Effet_Creer_rend_l_id_tire_de_la_sequence()
        Dim num = ""
        Dim avant = Prefixe()
        Dim id = CreerEffet(num, "")
        Dim e = TestDb.Query("SELECT ID, num_effet FROM EFFET WHERE ID = (SELECT MAX(ID) FROM EFFET)").Rows(0)
        Assert.That({e("ID"), e("num_effet"), Prefixe()}, [Is].EqualTo({id, num, avant + 1}))
        Assert.That(num, Does.StartWith("PF " & avant & "/"))
        TestDb.Query("DELETE FROM EFFET WHERE ID = @p0", id)
    End Sub

    <Test>
    Public Sub Effet_Creer_en_echec_annule_sa_transaction_nommee()
        Dim num = ""
        Dim avant = Prefixe()
        Dim id As Integer = 0
        ' No such POS_SESSION: the header insert breaks FK_EFFET_POS_SESSION after the number was taken.
        Dim vus = Dialogues(Sub() id = CreerEffet(num, "999999"))
        Assert.That(id, [Is].EqualTo(-1))
        Assert.That(vus.Count, [Is].EqualTo(1))
        Assert.That(vus(0), Does.StartWith("MsgBox: Invalid").And.Contain("FOREIGN KEY"))
        Assert.That(Prefixe(), [Is].EqualTo(avant))
        Assert.That(TestDb.Query("SELECT ID FROM EFFET WHERE num_effet = @p0", num).Rows.Count, [Is].EqualTo(0))
        Assert.That(Scalaire("SELECT @@TRANCOUNT"), [Is].EqualTo(0))
    End Sub

    ''' <summary>
    ''' On the final schema every check of the upgrade finds its object and nothing changes, also with
    ''' a Matricule longer than 250 in its column widened to 500; only the step SQL Server also
    ''' refuses on an upgraded base is shown (index already dropped), then the import window opens.
    ''' </summary>
    <Test>
    Public Sub BDD_MAJ_trouve_le_schema_final_en_place()
        Const sql = "SELECT TABLE_NAME, COLUMN_NAME, DATA_TYPE, CHARACTER_MAXIMUM_LENGTH, IS_NULLABLE, COLUMN_DEFAULT FROM INFORMATION_SCHEMA.COLUMNS ORDER BY TABLE_NAME, COLUMN_NAME"
        Dim schema = Function() String.Join(vbLf, TestDb.Query(sql).Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray))) &
                         Scalaire("SELECT COUNT(*) FROM PARAMETRES") & "/" & Scalaire("SELECT COUNT(*) FROM FAVORIS")
        Dim num = TestDb.Unique("Vehicule")
        TestDb.Query("INSERT INTO EFFET (type_effet, num_effet, Matricule) VALUES ('fiche de reception vehicule', @p0, @p1)", num, New String("M"c, 300))
        Dim avant = schema()
        Dim vus = Dialogues(Sub() Clic(P, "BDDMAJToolStripMenuItem_Click"))
        TestDb.Query("DELETE FROM EFFET WHERE num_effet = @p0", num)
        Assert.That(vus.Count, [Is].EqualTo(2), String.Join(vbLf, vus))
        Assert.That(vus(0), Does.Contain("UniqueIDART_INVENTAIRE"))
        Assert.That(vus(1), [Is].EqualTo("ImportOldBDDForm"))
        Assert.That(schema(), [Is].EqualTo(avant))
    End Sub

    ''' <summary>Fichier > Créer une Sauvegarde de la BDD: the file named in the save dialog holds a row just made.</summary>
    <Test>
    Public Sub Sauvegarde_de_la_BDD_dans_le_fichier_choisi()
        Dim nom = TestDb.Unique("Sauve")
        Dim fichier = IO.Path.Combine(IO.Path.GetTempPath(), nom & ".bak")
        TestDb.Query("INSERT INTO COULEUR (COULEUR) VALUES (@p0)", nom)
        Try
            Dim vus = Dialogues(Sub() Clic(P, "CréerUneSauvegardeDeLaBDDToolStripMenuItem_Click"),
                                Sub(d)
                                    d.Controls.OfType(Of ComboBox).Single(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fichier
                                    CType(d.AcceptButton, Button).PerformClick()
                                End Sub)
            Assert.That(vus, [Is].EqualTo({"DialogForm", "MsgBox: " & MIMENIA.My.MySettings.Default.OperationReussie}))
            Assert.That(IO.File.ReadAllText(fichier), Does.Contain(nom))
        Finally
            TestDb.Query("DELETE FROM COULEUR WHERE COULEUR = @p0", nom)
            IO.File.Delete(fichier)
        End Try
    End Sub

    <Test>
    Public Sub Reindex_Seq_repart_apres_le_plus_grand_id()
        Dim id As Integer = Scalaire("SELECT ISNULL(MAX(ID), 0) + 50 FROM TIERS")
        TestDb.Query("INSERT INTO TIERS (ID, nom) VALUES (@p0, @p1)", id, TestDb.Unique("Tiers"))
        Try
            Assert.That(BDD.Reindex_Seq(), [Is].True)
            Assert.That(Scalaire("SELECT NEXT VALUE FOR seq_TiersId"), [Is].EqualTo(id + 1))
        Finally
            TestDb.Query("DELETE FROM TIERS WHERE ID = @p0", id)
        End Try
    End Sub
End Class
