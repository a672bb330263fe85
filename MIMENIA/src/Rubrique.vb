' Reads and writes article rows of the Stock table in SQL Server, plus one lookup by id in the
' Rubrique table. Creer, Modifier and Supprimer each open their own SqlConnection from the
' module-level connection string, with its first ';'-separated segment dropped, and close it in
' Finally. The search functions instead reuse the shared Principale.con, and GetListeByTableName
' and GetArticleByLibelle also overwrite the shared Principale.cmd. Every function catches all
' errors, shows them in a message box and reports failure as False or Nothing rather than
' throwing.
Imports System.Data.SqlClient

Module Rubrique

    ''' <summary>
    ''' Read once from the settings when the module is first used; the write functions strip its
    ''' first segment before use, as shown in Creer.
    ''' </summary>
    Public ConnectionString = My.Settings.MIMENIAConnectionString

    ''' <summary>
    ''' Inserts one Stock row with every column supplied by the caller; nothing is defaulted or
    ''' validated here, so the table's own constraints decide what is rejected. Returns True when
    ''' the insert ran and False after showing the error.
    ''' </summary>
    Public Function Creer(ByVal Reference As String, ByVal famille As String, ByVal Libelle As String, _
                             ByVal Qt_Stock As Double, ByVal Qt_Stock_fac As Double, ByVal unite As String, _
                             ByVal carton As Double, ByVal prix_vente As Double, ByVal Min_stock As Double, _
                             ByVal TVA As Double, ByVal prix_revendeur As Double, ByVal prix_achat As Double, ByVal prix_achat_moyen As Double, ByVal pourcentage As Double, ByVal pourcentage_revendeur As Double, ByVal Qt_Initiale As Double, _
                             ByVal Description As String, ByVal Categorie As String, ByVal Famille_mere As String, _
                             ByVal Etat As String, ByVal Emplacement As String, ByVal Type As String, ByVal Code_Barre As String, _
                             ByVal Poids As Double, ByVal Prix_par_poids As Boolean, ByVal PIsActif As Double, ByVal BARCODE As String, _
                             ByVal Qt_Palette As Double) As Boolean

        Dim Cnx As New SqlConnection
        Dim CmD As New SqlCommand

        Try

            ' Keeps everything after the first ';', so "A=1;B=2;C=3" becomes "B=2;C=3". With no
            ' ';' IndexOf gives -1, the Substring starts at 0 and the whole string is used.
            Dim chaine = ConnectionString.ToString.Substring(ConnectionString.ToString.IndexOf(";") + 1)
            Cnx.ConnectionString = chaine
            Cnx.Open()
            CmD.Connection = Cnx
            ' The command is rebuilt here bound to Cnx, so the Connection set on the previous
            ' object is discarded with it; all values travel as parameters, so text containing
            ' quotes needs no escaping.
            CmD = New SqlCommand("insert into Stock (Reference,  famille, Libelle,Qt_Stock,Qt_Stock_fac,unite, carton,prix_vente,Min_stock,TVA,prix_revendeur, prix_achat,prix_achat_moyen,pourcentage,pourcentage_revendeur,Qt_Initiale,Description,Categorie,Famille_mere,Etat,Emplacement,Type,Code_Barre,Poids,Prix_par_poids,PIsActif,BARCODE,Qt_Palette) Values ( @Reference,  @famille, @Libelle,@Qt_Stock,@Qt_Stock_fac,@unite, @carton,@prix_vente,@Min_stock,@TVA,@prix_revendeur, @prix_achat,@prix_achat_moyen,@pourcentage,@pourcentage_revendeur,@Qt_Initiale,@Description,@Categorie,@Famille_mere,@Etat,@Emplacement,@Type,@Code_Barre,@Poids,@Prix_par_poids,@PIsActif,@BARCODE,@Qt_Palette);", Cnx)

            CmD.Parameters.AddWithValue("@Reference", Reference)
            CmD.Parameters.AddWithValue("@famille", famille)
            CmD.Parameters.AddWithValue("@Libelle", Libelle)
            CmD.Parameters.AddWithValue("@Qt_Stock", Qt_Stock)
            CmD.Parameters.AddWithValue("@Qt_Stock_fac", Qt_Stock_fac)
            CmD.Parameters.AddWithValue("@unite", unite)
            CmD.Parameters.AddWithValue("@carton", carton)
            CmD.Parameters.AddWithValue("@prix_vente", prix_vente)
            CmD.Parameters.AddWithValue("@Min_stock", Min_stock)
            CmD.Parameters.AddWithValue("@TVA", TVA)
            CmD.Parameters.AddWithValue("@prix_revendeur", prix_revendeur)
            CmD.Parameters.AddWithValue("@Prix_Achat", prix_achat)
            CmD.Parameters.AddWithValue("@prix_achat_moyen", prix_achat_moyen)
            CmD.Parameters.AddWithValue("@pourcentage", pourcentage)
            CmD.Parameters.AddWithValue("@pourcentage_revendeur", pourcentage_revendeur)
            CmD.Parameters.AddWithValue("@Qt_Initiale", Qt_Initiale)
            CmD.Parameters.AddWithValue("@Description", Description)
            CmD.Parameters.AddWithValue("@Categorie", Categorie)
            CmD.Parameters.AddWithValue("@Famille_mere", Famille_mere)
            CmD.Parameters.AddWithValue("@Etat", Etat)
            CmD.Parameters.AddWithValue("@Emplacement", Emplacement)
            CmD.Parameters.AddWithValue("@Type", Type)
            CmD.Parameters.AddWithValue("@Code_Barre", Code_Barre)
            CmD.Parameters.AddWithValue("@Poids", Poids)
            CmD.Parameters.AddWithValue("@Prix_par_poids", Prix_par_poids)
            CmD.Parameters.AddWithValue("@PIsActif", PIsActif)
            CmD.Parameters.AddWithValue("@BARCODE", BARCODE)
            CmD.Parameters.AddWithValue("@Qt_Palette", Qt_Palette)

            CmD.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            ' Finally still runs after this Return, so the connection is closed on the failure
            ' path as well as on success.
            Return False
        Finally
            Cnx.Close()

        End Try
        Return True
    End Function

    ''' <summary>
    ''' Overwrites every column of the Stock row with the given id; no column can be left unchanged,
    ''' so callers must pass the current values for fields they do not edit. Returns True even when
    ''' no row has that id, because the affected-row count is ignored.
    ''' </summary>
    Public Function Modifier(ByVal id As Integer, ByVal Reference As String, ByVal famille As String, ByVal Libelle As String, _
                       ByVal Qt_Stock As Double, ByVal Qt_Stock_fac As Double, ByVal unite As String, _
                       ByVal carton As Double, ByVal prix_vente As Double, ByVal Min_stock As Double, _
                       ByVal TVA As Double, ByVal prix_revendeur As Double, ByVal prix_achat As Double, ByVal prix_achat_moyen As Double, ByVal pourcentage As Double, ByVal pourcentage_revendeur As Double, ByVal Qt_Initiale As Double, _
                       ByVal Description As String, ByVal Categorie As String, ByVal Famille_mere As String, _
                       ByVal Etat As String, ByVal Emplacement As String, ByVal Type As String, ByVal Code_Barre As String, _
                       ByVal Poids As Double, ByVal Prix_par_poids As Boolean, ByVal PIsActif As Double, ByVal BARCODE As String, _
                       ByVal Qt_Palette As Double) As Boolean

        Dim Cnx As New SqlConnection
        Dim CmD As New SqlCommand

        Try

            Dim chaine = ConnectionString.ToString.Substring(ConnectionString.ToString.IndexOf(";") + 1)
            Cnx.ConnectionString = chaine
            Cnx.Open()
            CmD.Connection = Cnx
            ' The id is an Integer, so its text appended here holds only digits and possibly a
            ' minus sign; every other value is sent as a parameter.
            CmD = New SqlCommand("Update  Stock SET  [Reference]=@Reference, [famille]=@famille, [Libelle]=@Libelle, [Qt_Stock]=@Qt_Stock, [Qt_Stock_fac]=@Qt_Stock_fac, [unite]=@unite, [carton]=@carton, [prix_vente]=@prix_vente, [prix_achat_moyen]=@prix_achat_moyen, [prix_achat]=@prix_achat, [pourcentage]=@pourcentage, [pourcentage_revendeur]=@pourcentage_revendeur, [Min_Stock]=@Min_Stock, [TVA]=@TVA, [prix_revendeur]=@prix_revendeur, [Qt_Initiale]=@Qt_Initiale, [Description]=@Description, [Categorie]=@Categorie, [Famille_mere]=@Famille_mere, [Etat]=@Etat, [Emplacement]=@Emplacement, [type]=@Type, [Code_Barre]=@Code_Barre, [Poids]=@Poids, [Prix_par_poids]=@Prix_par_poids, [BARCODE]=@BARCODE, [PIsActif]=@PIsActif, [Qt_Palette]=@Qt_Palette WHERE id =" + id.ToString() + ";", Cnx)
            CmD.Parameters.AddWithValue("@Reference", Reference)
            CmD.Parameters.AddWithValue("@famille", famille)
            CmD.Parameters.AddWithValue("@Libelle", Libelle)
            CmD.Parameters.AddWithValue("@Qt_Stock", Qt_Stock)
            CmD.Parameters.AddWithValue("@Qt_Stock_fac", Qt_Stock_fac)
            CmD.Parameters.AddWithValue("@unite", unite)
            CmD.Parameters.AddWithValue("@carton", carton)
            CmD.Parameters.AddWithValue("@prix_vente", prix_vente)
            CmD.Parameters.AddWithValue("@Min_stock", Min_stock)
            CmD.Parameters.AddWithValue("@TVA", TVA)
            CmD.Parameters.AddWithValue("@prix_revendeur", prix_revendeur)
            CmD.Parameters.AddWithValue("@Prix_Achat", prix_achat)
            CmD.Parameters.AddWithValue("@prix_achat_moyen", prix_achat_moyen)
            CmD.Parameters.AddWithValue("@pourcentage", pourcentage)
            CmD.Parameters.AddWithValue("@pourcentage_revendeur", pourcentage_revendeur)
            CmD.Parameters.AddWithValue("@Qt_Initiale", Qt_Initiale)
            CmD.Parameters.AddWithValue("@Description", Description)
            CmD.Parameters.AddWithValue("@Categorie", Categorie)
            CmD.Parameters.AddWithValue("@Famille_mere", Famille_mere)
            CmD.Parameters.AddWithValue("@Etat", Etat)
            CmD.Parameters.AddWithValue("@Emplacement", Emplacement)
            CmD.Parameters.AddWithValue("@Type", Type)
            CmD.Parameters.AddWithValue("@Code_Barre", Code_Barre)
            CmD.Parameters.AddWithValue("@Poids", Poids)
            CmD.Parameters.AddWithValue("@Prix_par_poids", Prix_par_poids)
            CmD.Parameters.AddWithValue("@PIsActif", PIsActif)
            CmD.Parameters.AddWithValue("@BARCODE", BARCODE)
            CmD.Parameters.AddWithValue("@Qt_Palette", Qt_Palette)

            CmD.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
            Cnx.Close()

        End Try
        Return True
    End Function

    ''' <summary>
    ''' Deletes the Stock row with the given id after asking the user. Returns False when declined
    ''' or when the delete fails, and True otherwise, including when no row matched.
    ''' </summary>
    Public Function Supprimer(ByVal id As Integer) As Boolean
        Dim Cnx As New SqlConnection
        Dim CmD As New SqlCommand
        ' Only an explicit No stops here, and it does so before any connection is opened, so
        ' declining leaves the database untouched.
        If MsgBox("Voullez-vous vraiment supprimer cet Article ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return False


        Try
            Dim chaine = ConnectionString.ToString.Substring(ConnectionString.ToString.IndexOf(";") + 1)
            Cnx.ConnectionString = chaine
            Cnx.Open()

            CmD.Connection = Cnx

            CmD = New SqlCommand("Delete FROM Stock WHERE id =" + id.ToString + ";", Cnx)
            CmD.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
            Cnx.Close()

        End Try
        Return True
    End Function

    ''' <summary>
    ''' TableName is compared with the id column of Rubrique, so the result holds the matching rows
    ''' or is empty. Fill opens Principale.con itself when it is closed and closes it again
    ''' afterwards.
    ''' </summary>
    Public Function GetListeByTableName(ByVal TableName As Integer) As DataTable
        Dim CmD As New SqlCommand
        Dim dt As New DataTable()
        Try

            Principale.cmd.Connection = Principale.con
            ' Replaces the shared Principale.cmd with a new command, so the Connection set on the
            ' previous line only touched the object being discarded.
            Principale.cmd = New SqlCommand("SELECT * from Rubrique WHERE id=" + TableName.ToString + ";", Principale.con)
            Dim sdp = New SqlDataAdapter(Principale.cmd)
            sdp.Fill(dt)

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Word search over Stock: Texte is split on single spaces and a row is returned only if every
    ''' word appears in its reference or its libelle. The selected columns are taken from parameter
    ''' row 4, so the shape of the result is configured in the database rather than here.
    ''' </summary>
    Public Function GetArticleByLibelle(ByVal Texte As String) As DataTable
        Dim dt As New DataTable()
        Try

            Dim Ecriteria As String


            Principale.cmd.Connection = Principale.con
            ' Consecutive spaces or an empty Texte produce empty words, which become "%%" below
            ' and match any non-null value, so they do not narrow the search.
            Dim str() As String = Split(Texte, " ")
            Ecriteria = ""
            ' For "vis 8" this builds " WHERE ( reference LIKE @p0 OR libelle LIKE @p0 ) AND (
            ' reference LIKE @p1 OR libelle LIKE @p1 )": index 0 opens the WHERE and each later
            ' word is joined with AND.
            For i = 0 To str.Length - 1
                If (i = 0) Then
                    Ecriteria = " WHERE ( reference LIKE @p" + i.ToString + " "
                Else
                    Ecriteria = Ecriteria + " AND ( reference LIKE @p" + i.ToString + " "
                End If
                Ecriteria = Ecriteria + " OR libelle LIKE @p" + i.ToString + " )"
            Next
            Dim PARAMETRES As DataTable = Parametre.GetByID(4)
            ' The column list is spliced in as raw SQL text from the stored parameter value, while
            ' the search words go in only as @p parameters.
            Principale.cmd = New SqlCommand("SELECT " + PARAMETRES(0)("VALPAR_STRING") + " from Stock " + Ecriteria + ";", Principale.con)
            For i = 0 To str.Length - 1
                ' Each word is wrapped in % so LIKE matches it anywhere, "vis" becoming "%vis%";
                ' the names @p0, @p1 and so on are generated in the same order as in Ecriteria, so
                ' they line up.
                Principale.cmd.Parameters.AddWithValue("@p" + i.ToString, "%" + str(i) + "%")
            Next
            Dim sdp = New SqlDataAdapter(Principale.cmd)
            sdp.Fill(dt)

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Lists Stock articles whose Libelle, Reference or Famille contains the text, with computed
    ''' stock and packing columns. Disponible keeps only rows with Qt_Stock above 0 and Actif only
    ''' rows with PIsActif = 1; an empty Libelle matches every row where one of the three columns is
    ''' non-null.
    ''' </summary>
    Public Function GetList(ByVal Libelle As String, ByVal Disponible As Boolean, ByVal Actif As Boolean) As DataTable
        Dim Cnx As New SqlConnection
        Dim CmD As New SqlCommand
        Dim dt As New DataTable()
        Try
            CmD.Connection = Principale.con
            Dim DispoCriteria As String = ""
            If Disponible = True Then DispoCriteria = " AND Qt_Stock > 0 "
            Dim ActifCriteria As String = ""
            If Actif = True Then ActifCriteria = " AND PIsActif = 1 "
            ' NULLIF turns a zero divisor into NULL so the division yields NULL instead of
            ' failing. With Qt_Stock 120, Qt_reserve 20, carton 12 and Qt_Palette 5 the row shows
            ' Qte théor. 100, Nb Cart. 10, U/Palet. 60 and Nb Palet. 2; with carton 0 both count
            ' columns are NULL.
            CmD = New SqlCommand("SELECT ID,BARCODE,Reference as 'REF',famille,Libelle,unite as 'UNITE',Qt_Stock as 'Qte', Qt_reserve as 'Qte Reservée',(Qt_stock - Qt_reserve) as 'Qte théor.', Qt_Stock/NULLIF(carton,0)  as 'Nb Cart.', Qt_Stock/NULLIF((carton * Qt_Palette),0) as 'Nb Palet.',carton as 'U/Cart',Qt_Palette as 'Cart/ Palet.',(carton * Qt_Palette) as 'U/Palet.',prix_vente as 'Prix 1',prix_revendeur as 'Prix 2',prix_achat,prix_achat_moyen,Emplacement,PIsActif as 'Actif', pourcentage,Poids,prix_par_poids,Type From Stock WHERE (Libelle LIKE @Libelle OR Reference LIKE @Libelle  OR Famille LIKE @Libelle) " + DispoCriteria + ActifCriteria + "  ;", Principale.con)
            CmD.Parameters.AddWithValue("@Libelle", "%" + Libelle + "%")
            Dim sdp = New SqlDataAdapter(CmD)
            sdp.Fill(dt)

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try
        Return dt
    End Function

End Module
