Imports System.Data.SqlClient
Imports DevExpress.XtraSplashScreen

''' <summary>
''' Stores and queries rows of the USERS table, where each row holds a name, a password, a function
''' label and a long run of Boolean permission columns, and also loads one list of article families.
''' Every method builds a SqlCommand on the shared connection Principale.con and runs a single SQL
''' statement. Errors are never thrown to callers: each method shows the exception text in a message
''' box and hands back False, Nothing or zero instead. The insert and update methods write the whole
''' permission set in one statement, the loaders return DataTables, and the two TEST_ methods answer
''' login and per-column permission checks by user name. Methods that call ExecuteNonQuery or
''' ExecuteScalar need the shared connection already open, while the DataTable loaders go through
''' SqlDataAdapter.Fill, which opens and closes a closed connection by itself.
''' </summary>
Module UserClass
    ''' <summary>
    ''' Declared without a type, so it is an Object holding the connection string read from the
    ''' application settings when the module is first initialised.
    ''' </summary>
    Public ConnectionString = My.Settings.MIMENIAConnectionString

#Region " CREER UN UTILISATEUR "
    ''' <summary>
    ''' Inserts one USERS row built from the name, password, function and every permission flag,
    ''' returning True once the statement has run and False after showing the error. The INSERT
    ''' column list and the VALUES list are paired by position, while the AddWithValue calls are
    ''' paired by name. Adding a permission therefore needs a new column entry, a placeholder at the
    ''' same position and a new parameter here, plus a matching SET entry and parameter in Modifer.
    ''' </summary>
    Public Function Creer _
    (ByVal Nom As String, ByVal motdepasse As String, ByVal fonction As String,
     ByVal PEntreprise As Boolean,
     ByVal PNumerotation As Boolean,
     ByVal PUsersListe As Boolean,
     ByVal PUsersCreate As Boolean,
     ByVal PUsersEdit As Boolean,
     ByVal PUsersDelete As Boolean,
     ByVal PArticlesListe As Boolean,
     ByVal PArticlesCreate As Boolean,
     ByVal PArticlesEdit As Boolean,
     ByVal PArticlesDelete As Boolean,
     ByVal PFournisseursListe As Boolean,
     ByVal PFournisseursCreate As Boolean,
     ByVal PFournisseursEdit As Boolean,
     ByVal PFournisseursDelete As Boolean,
     ByVal PFournisseursEtat As Boolean,
     ByVal PClientsListe As Boolean,
     ByVal PClientsCreate As Boolean,
     ByVal PClientsEdit As Boolean,
     ByVal PClientsDelete As Boolean,
     ByVal PClientsEtat As Boolean,
     ByVal PORsListe As Boolean,
     ByVal PORCreate As Boolean,
     ByVal PReglementsListe As Boolean,
     ByVal PReglementsCreate As Boolean,
     ByVal PReglementsDelete As Boolean,
     ByVal PComptesListe As Boolean,
     ByVal PComptesCreate As Boolean,
     ByVal PComptesEdit As Boolean,
     ByVal PComptesDelete As Boolean,
     ByVal PAchatsListe As Boolean,
     ByVal PAchatsEtat As Boolean,
     ByVal PAchatsCreate As Boolean,
     ByVal PAchatsEdit As Boolean,
     ByVal PAchatsDelete As Boolean,
     ByVal PVentesListe As Boolean,
     ByVal PVentesEtat As Boolean,
     ByVal PVentesCreate As Boolean,
     ByVal PVentesEdit As Boolean,
     ByVal PVentesDelete As Boolean,
     ByVal PStatistiques As Boolean,
     ByVal POREdit As Boolean,
     ByVal PBonCommandeAdd As Boolean,
     ByVal PBonCommandeListe As Boolean,
     ByVal PProformaAdd As Boolean,
     ByVal PProformaListe As Boolean,
     ByVal PBonLivraisonAdd As Boolean,
     ByVal PBonLivraisonListe As Boolean,
     ByVal PFactureVenteAdd As Boolean,
     ByVal PFactureVenteListe As Boolean,
     ByVal PCessionVenteAdd As Boolean,
     ByVal PCessionVenteListe As Boolean,
     ByVal PSortieAdd As Boolean,
     ByVal PSortieListe As Boolean,
     ByVal PUnitesListe As Boolean,
     ByVal PUnitesCreate As Boolean,
     ByVal PUnitesEdit As Boolean,
     ByVal PUnitesDelete As Boolean,
     ByVal PUnitesEtat As Boolean,
     ByVal PComptoirConsulte As Boolean,
     ByVal PArticleTaille As Boolean,
     ByVal PArticleInventaireConsulte As Boolean,
     ByVal PArticleInventaireAdd As Boolean,
     ByVal PproductionConsulte As Boolean,
     ByVal PproductionAdd As Boolean,
     ByVal PproductionEdit As Boolean,
     ByVal PproductionDelete As Boolean,
     ByVal PproductionProduire As Boolean
     ) As Boolean

        Dim cmd As New SqlCommand
        Try
            With cmd
                ' Uses the application-wide connection rather than opening one; if it is closed,
                ' ExecuteNonQuery throws InvalidOperationException, which the Catch turns into a
                ' message and a False result.
                .Connection = Principale.con
                ' Part of this SQL is a string literal spanning several lines, so its line breaks
                ' and indentation become part of the command text, which SQL Server reads as
                ' ordinary whitespace between names.
                .CommandText = "insert into USERS " &
                        "(Nom, motdepasse, fonction, PEntreprise, PNumerotation, PUsersListe, PUsersCreate, PUsersEdit, PUsersDelete, PArticlesListe, PArticlesCreate, PArticlesEdit, PArticlesDelete, PFournisseursListe, 
                         PFournisseursCreate, PFournisseursEdit, PFournisseursDelete, PFournisseursEtat, PClientsListe, PClientsCreate, PClientsEdit, PClientsDelete, PClientsEtat, PORsListe, PORCreate, PReglementsListe, PReglementsCreate, 
                         PReglementsDelete, PComptesListe, PComptesCreate, PComptesEdit, PComptesDelete, PAchatsListe, PAchatsEtat, PAchatsCreate, PAchatsEdit, PAchatsDelete, PVentesListe, PVentesEtat, PVentesCreate, PVentesEdit, 
                         PVentesDelete, PStatistiques, POREdit, PBonCommandeAdd, PBonCommandeListe, PProformaAdd, PProformaListe, PBonLivraisonAdd, PBonLivraisonListe, PFactureVenteAdd, PFactureVenteListe, PCessionVenteAdd, 
                         PCessionVenteListe, PSortieAdd, PSortieListe, PUnitesListe, PUnitesCreate, 
                         PUnitesEdit, PUnitesDelete, PUnitesEtat,PComptoirConsulte,
                         PArticleTaille,PArticleInventaireConsulte,PArticleInventaireAdd, 
                          PproductionConsulte,
                          PproductionAdd,
                          PproductionEdit,
                          PproductionDelete,
                          PproductionProduire) 
                         Values 
                          (@Nom,@motdepasse,@fonction,@PEntreprise,@PNumerotation,@PUsersListe,@PUsersCreate,@PUsersEdit,@PUsersDelete,@PArticlesListe,@PArticlesCreate,
                           @PArticlesEdit,@PArticlesDelete,@PFournisseursListe,@PFournisseursCreate,@PFournisseursEdit,@PFournisseursDelete,@PFournisseursEtat,@PClientsListe,
                           @PClientsCreate,@PClientsEdit,@PClientsDelete,@PClientsEtat,@PORsListe,@PORCreate,@PReglementsListe,@PReglementsCreate,
                           @PReglementsDelete,@PComptesListe,@PComptesCreate,@PComptesEdit,@PComptesDelete,@PAchatsListe,@PAchatsEtat,@PAchatsCreate,@PAchatsEdit,@PAchatsDelete,
                           @PVentesListe,@PVentesEtat,@PVentesCreate,@PVentesEdit, @PVentesDelete,@PStatistiques,@POREdit,@PBonCommandeAdd,@PBonCommandeListe,@PProformaAdd,
                           @PProformaListe,@PBonLivraisonAdd,@PBonLivraisonListe,@PFactureVenteAdd,@PFactureVenteListe,@PCessionVenteAdd,
                           @PCessionVenteListe,@PSortieAdd,@PSortieListe,@PUnitesListe,
                           @PUnitesCreate,@PUnitesEdit,@PUnitesDelete,@PUnitesEtat,@PComptoirConsulte,
                           @PArticleTaille,@PArticleInventaireConsulte,@PArticleInventaireAdd,
                           @PproductionConsulte,
                           @PproductionAdd,
                           @PproductionEdit,
                           @PproductionDelete,
                           @PproductionProduire);"
                .Parameters.Clear()
                ' AddWithValue infers the SQL type from the .NET value: the strings go as nvarchar
                ' and each Boolean as bit, so True is stored as 1 and False as 0.
                .Parameters.AddWithValue("@Nom", Nom)
                .Parameters.AddWithValue("@motdepasse", motdepasse)
                .Parameters.AddWithValue("@fonction", fonction)
                .Parameters.AddWithValue("@PEntreprise", PEntreprise)
                .Parameters.AddWithValue("@PNumerotation", PNumerotation)
                .Parameters.AddWithValue("@PUsersListe", PUsersListe)
                .Parameters.AddWithValue("@PUsersCreate", PUsersCreate)
                .Parameters.AddWithValue("@PUsersEdit", PUsersEdit)
                .Parameters.AddWithValue("@PUsersDelete", PUsersDelete)
                .Parameters.AddWithValue("@PArticlesListe", PArticlesListe)
                .Parameters.AddWithValue("@PArticlesCreate", PArticlesCreate)
                .Parameters.AddWithValue("@PArticlesEdit", PArticlesEdit)
                .Parameters.AddWithValue("@PArticlesDelete", PArticlesDelete)
                .Parameters.AddWithValue("@PFournisseursListe", PFournisseursListe)
                .Parameters.AddWithValue("@PFournisseursCreate", PFournisseursCreate)
                .Parameters.AddWithValue("@PFournisseursEdit", PFournisseursEdit)
                .Parameters.AddWithValue("@PFournisseursDelete", PFournisseursDelete)
                .Parameters.AddWithValue("@PFournisseursEtat", PFournisseursEtat)
                .Parameters.AddWithValue("@PClientsListe", PClientsListe)
                .Parameters.AddWithValue("@PClientsCreate", PClientsCreate)
                .Parameters.AddWithValue("@PClientsEdit", PClientsEdit)
                .Parameters.AddWithValue("@PClientsDelete", PClientsDelete)
                .Parameters.AddWithValue("@PClientsEtat", PClientsEtat)
                .Parameters.AddWithValue("@PORsListe", PORsListe)
                .Parameters.AddWithValue("@PORCreate", PORCreate)
                .Parameters.AddWithValue("@PReglementsListe", PReglementsListe)
                .Parameters.AddWithValue("@PReglementsCreate", PReglementsCreate)
                .Parameters.AddWithValue("@PReglementsDelete", PReglementsDelete)
                .Parameters.AddWithValue("@PComptesListe", PComptesListe)
                .Parameters.AddWithValue("@PComptesCreate", PComptesCreate)
                .Parameters.AddWithValue("@PComptesEdit", PComptesEdit)
                .Parameters.AddWithValue("@PComptesDelete", PComptesDelete)
                .Parameters.AddWithValue("@PAchatsListe", PAchatsListe)
                .Parameters.AddWithValue("@PAchatsEtat", PAchatsEtat)
                .Parameters.AddWithValue("@PAchatsCreate", PAchatsCreate)
                .Parameters.AddWithValue("@PAchatsEdit", PAchatsEdit)
                .Parameters.AddWithValue("@PAchatsDelete", PAchatsDelete)
                .Parameters.AddWithValue("@PVentesListe", PVentesListe)
                .Parameters.AddWithValue("@PVentesEtat", PVentesEtat)
                .Parameters.AddWithValue("@PVentesCreate", PVentesCreate)
                .Parameters.AddWithValue("@PVentesEdit", PVentesEdit)
                .Parameters.AddWithValue("@PVentesDelete", PVentesDelete)
                .Parameters.AddWithValue("@PStatistiques", PStatistiques)
                .Parameters.AddWithValue("@POREdit", POREdit)
                .Parameters.AddWithValue("@PBonCommandeAdd", PBonCommandeAdd)
                .Parameters.AddWithValue("@PBonCommandeListe", PBonCommandeListe)
                .Parameters.AddWithValue("@PProformaAdd", PProformaAdd)
                .Parameters.AddWithValue("@PProformaListe", PProformaListe)
                .Parameters.AddWithValue("@PBonLivraisonAdd", PBonLivraisonAdd)
                .Parameters.AddWithValue("@PBonLivraisonListe", PBonLivraisonListe)
                .Parameters.AddWithValue("@PFactureVenteAdd", PFactureVenteAdd)
                .Parameters.AddWithValue("@PFactureVenteListe", PFactureVenteListe)
                .Parameters.AddWithValue("@PCessionVenteAdd", PCessionVenteAdd)
                .Parameters.AddWithValue("@PCessionVenteListe", PCessionVenteListe)
                .Parameters.AddWithValue("@PSortieAdd", PSortieAdd)
                .Parameters.AddWithValue("@PSortieListe", PSortieListe)
                .Parameters.AddWithValue("@PUnitesListe", PUnitesListe)
                .Parameters.AddWithValue("@PUnitesCreate", PUnitesCreate)
                .Parameters.AddWithValue("@PUnitesEdit", PUnitesEdit)
                .Parameters.AddWithValue("@PUnitesDelete", PUnitesDelete)
                .Parameters.AddWithValue("@PUnitesEtat", PUnitesEtat)
                .Parameters.AddWithValue("@PComptoirConsulte", PComptoirConsulte)
                .Parameters.AddWithValue("@PArticleTaille", PArticleTaille)
                .Parameters.AddWithValue("@PArticleInventaireConsulte", PArticleInventaireConsulte)
                .Parameters.AddWithValue("@PArticleInventaireAdd", PArticleInventaireAdd)
                .Parameters.AddWithValue("@PproductionConsulte", PproductionConsulte)
                .Parameters.AddWithValue("@PproductionAdd", PproductionAdd)
                .Parameters.AddWithValue("@PproductionEdit", PproductionEdit)
                .Parameters.AddWithValue("@PproductionDelete", PproductionDelete)
                .Parameters.AddWithValue("@PproductionProduire", PproductionProduire)

                ' The count of affected rows is ignored; success here only means the server raised
                ' no error, and any server error becomes a SqlException caught below.
                .ExecuteNonQuery()
            End With
        Catch ex As Exception
            ' The exception is shown in a modal box and then swallowed, so the caller learns of
            ' the failure only through the False return and never sees the exception itself.
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally

        End Try
        ' Reached only when no exception occurred, because the Catch returns first and the Finally
        ' block is empty.
        Return True
    End Function
#End Region
#Region " MODIFICATION DE L'UTILISATEUR "
    ''' <summary>
    ''' Overwrites every column of the USERS row whose ID matches, including the password. A caller
    ''' changing only a few permissions must still pass the current values of all the others, or
    ''' they are replaced by whatever is passed. Returns True whenever the statement runs, even if
    ''' no row has that ID and nothing changes, and False only after an exception has been shown.
    ''' </summary>
    Public Function Modifer _
    (ByVal ID As Integer, ByVal Nom As String, ByVal motdepasse As String, ByVal fonction As String,
     ByVal PEntreprise As Boolean,
     ByVal PNumerotation As Boolean,
     ByVal PUsersListe As Boolean,
     ByVal PUsersCreate As Boolean,
     ByVal PUsersEdit As Boolean,
     ByVal PUsersDelete As Boolean,
     ByVal PArticlesListe As Boolean,
     ByVal PArticlesCreate As Boolean,
     ByVal PArticlesEdit As Boolean,
     ByVal PArticlesDelete As Boolean,
     ByVal PFournisseursListe As Boolean,
     ByVal PFournisseursCreate As Boolean,
     ByVal PFournisseursEdit As Boolean,
     ByVal PFournisseursDelete As Boolean,
     ByVal PFournisseursEtat As Boolean,
     ByVal PClientsListe As Boolean,
     ByVal PClientsCreate As Boolean,
     ByVal PClientsEdit As Boolean,
     ByVal PClientsDelete As Boolean,
     ByVal PClientsEtat As Boolean,
     ByVal PORsListe As Boolean,
     ByVal PORCreate As Boolean,
     ByVal PReglementsListe As Boolean,
     ByVal PReglementsCreate As Boolean,
     ByVal PReglementsDelete As Boolean,
     ByVal PComptesListe As Boolean,
     ByVal PComptesCreate As Boolean,
     ByVal PComptesEdit As Boolean,
     ByVal PComptesDelete As Boolean,
     ByVal PAchatsListe As Boolean,
     ByVal PAchatsEtat As Boolean,
     ByVal PAchatsCreate As Boolean,
     ByVal PAchatsEdit As Boolean,
     ByVal PAchatsDelete As Boolean,
     ByVal PVentesListe As Boolean,
     ByVal PVentesEtat As Boolean,
     ByVal PVentesCreate As Boolean,
     ByVal PVentesEdit As Boolean,
     ByVal PVentesDelete As Boolean,
     ByVal PStatistiques As Boolean,
     ByVal POREdit As Boolean,
     ByVal PBonCommandeAdd As Boolean,
     ByVal PBonCommandeListe As Boolean,
     ByVal PProformaAdd As Boolean,
     ByVal PProformaListe As Boolean,
     ByVal PBonLivraisonAdd As Boolean,
     ByVal PBonLivraisonListe As Boolean,
     ByVal PFactureVenteAdd As Boolean,
     ByVal PFactureVenteListe As Boolean,
     ByVal PCessionVenteAdd As Boolean,
     ByVal PCessionVenteListe As Boolean,
     ByVal PSortieAdd As Boolean,
     ByVal PSortieListe As Boolean,
     ByVal PUnitesListe As Boolean,
     ByVal PUnitesCreate As Boolean,
     ByVal PUnitesEdit As Boolean,
     ByVal PUnitesDelete As Boolean,
     ByVal PUnitesEtat As Boolean,
     ByVal PComptoirConsulte As Boolean,
     ByVal PArticleTaille As Boolean,
     ByVal PArticleInventaireConsulte As Boolean,
     ByVal PArticleInventaireAdd As Boolean,
      ByVal PproductionConsulte As Boolean,
     ByVal PproductionAdd As Boolean,
     ByVal PproductionEdit As Boolean,
     ByVal PproductionDelete As Boolean,
     ByVal PproductionProduire As Boolean
) As Boolean

        Dim cmd As New SqlCommand
        Try
            With cmd
                .Connection = Principale.con
                ' Built from concatenated pieces plus one literal that spans lines; only the last
                ' piece carries the WHERE clause, so losing it would make this UPDATE rewrite
                ' every row of USERS.
                .CommandText = "UPDATE USERS SET " &
                                    "Nom=@Nom,motdepasse=@motdepasse,fonction=@fonction," &
                                    "PEntreprise=@PEntreprise,PNumerotation=@PNumerotation,PUsersListe=@PUsersListe,PUsersCreate=@PUsersCreate,PUsersEdit=@PUsersEdit,PUsersDelete=@PUsersDelete," &
                                    "PArticlesListe=@PArticlesListe,PArticlesCreate=@PArticlesCreate,PArticlesEdit=@PArticlesEdit," &
                                    "PArticlesDelete=@PArticlesDelete,PFournisseursListe=@PFournisseursListe,PFournisseursCreate=@PFournisseursCreate,PFournisseursEdit=@PFournisseursEdit,PFournisseursDelete=@PFournisseursDelete,PFournisseursEtat=@PFournisseursEtat," &
                                    "PClientsListe=@PClientsListe,PClientsCreate=@PClientsCreate,PClientsEdit=@PClientsEdit,PClientsDelete=@PClientsDelete,PClientsEtat=@PClientsEtat,PORsListe=@PORsListe,PORCreate=@PORCreate," &
                                    "PReglementsListe=@PReglementsListe,PReglementsCreate=@PReglementsCreate,PReglementsDelete=@PReglementsDelete,PComptesListe=@PComptesListe,PComptesCreate=@PComptesCreate,PComptesEdit=@PComptesEdit,PComptesDelete=@PComptesDelete,PAchatsListe=@PAchatsListe,PAchatsEtat=@PAchatsEtat,PAchatsCreate=@PAchatsCreate,PAchatsEdit=@PAchatsEdit,PAchatsDelete=@PAchatsDelete," &
                                    "PVentesListe=@PVentesListe,PVentesEtat=@PVentesEtat,PVentesCreate=@PVentesCreate,PVentesEdit=@PVentesEdit,PVentesDelete=@PVentesDelete,PStatistiques=@PStatistiques,POREdit=@POREdit,PBonCommandeAdd=@PBonCommandeAdd,PBonCommandeListe=@PBonCommandeListe,PProformaAdd=@PProformaAdd," &
                                    "PProformaListe=@PProformaListe,PBonLivraisonAdd=@PBonLivraisonAdd,PBonLivraisonListe=@PBonLivraisonListe,PFactureVenteAdd=@PFactureVenteAdd,PFactureVenteListe=@PFactureVenteListe,PCessionVenteAdd=@PCessionVenteAdd," &
                                    "PCessionVenteListe=@PCessionVenteListe,PSortieAdd=@PSortieAdd,PSortieListe=@PSortieListe,PUnitesListe=@PUnitesListe,PUnitesCreate=@PUnitesCreate,PUnitesEdit=@PUnitesEdit,PUnitesDelete=@PUnitesDelete,PUnitesEtat=@PUnitesEtat, 
                                                         PComptoirConsulte = @PComptoirConsulte, PArticleTaille=@PArticleTaille,PArticleInventaireConsulte=@PArticleInventaireConsulte,PArticleInventaireAdd=@PArticleInventaireAdd, PproductionConsulte=@PproductionConsulte, 
                                                         PproductionAdd = @PproductionAdd, PproductionEdit=@PproductionEdit,PproductionDelete=@PproductionDelete,PproductionProduire=@PproductionProduire  WHERE ID=@ID;"

                .Parameters.Clear()
                ' @ID is used only in the WHERE clause to pick the row; the key column itself is
                ' never assigned.
                .Parameters.AddWithValue("@ID", ID)
                .Parameters.AddWithValue("@Nom", Nom)
                .Parameters.AddWithValue("@motdepasse", motdepasse)
                .Parameters.AddWithValue("@fonction", fonction)
                .Parameters.AddWithValue("@PEntreprise", PEntreprise)
                .Parameters.AddWithValue("@PNumerotation", PNumerotation)
                .Parameters.AddWithValue("@PUsersListe", PUsersListe)
                .Parameters.AddWithValue("@PUsersCreate", PUsersCreate)
                .Parameters.AddWithValue("@PUsersEdit", PUsersEdit)
                .Parameters.AddWithValue("@PUsersDelete", PUsersDelete)
                .Parameters.AddWithValue("@PArticlesListe", PArticlesListe)
                .Parameters.AddWithValue("@PArticlesCreate", PArticlesCreate)
                .Parameters.AddWithValue("@PArticlesEdit", PArticlesEdit)
                .Parameters.AddWithValue("@PArticlesDelete", PArticlesDelete)
                .Parameters.AddWithValue("@PFournisseursListe", PFournisseursListe)
                .Parameters.AddWithValue("@PFournisseursCreate", PFournisseursCreate)
                .Parameters.AddWithValue("@PFournisseursEdit", PFournisseursEdit)
                .Parameters.AddWithValue("@PFournisseursDelete", PFournisseursDelete)
                .Parameters.AddWithValue("@PFournisseursEtat", PFournisseursEtat)
                .Parameters.AddWithValue("@PClientsListe", PClientsListe)
                .Parameters.AddWithValue("@PClientsCreate", PClientsCreate)
                .Parameters.AddWithValue("@PClientsEdit", PClientsEdit)
                .Parameters.AddWithValue("@PClientsDelete", PClientsDelete)
                .Parameters.AddWithValue("@PClientsEtat", PClientsEtat)
                .Parameters.AddWithValue("@PORsListe", PORsListe)
                .Parameters.AddWithValue("@PORCreate", PORCreate)
                .Parameters.AddWithValue("@PReglementsListe", PReglementsListe)
                .Parameters.AddWithValue("@PReglementsCreate", PReglementsCreate)
                .Parameters.AddWithValue("@PReglementsDelete", PReglementsDelete)
                .Parameters.AddWithValue("@PComptesListe", PComptesListe)
                .Parameters.AddWithValue("@PComptesCreate", PComptesCreate)
                .Parameters.AddWithValue("@PComptesEdit", PComptesEdit)
                .Parameters.AddWithValue("@PComptesDelete", PComptesDelete)
                .Parameters.AddWithValue("@PAchatsListe", PAchatsListe)
                .Parameters.AddWithValue("@PAchatsEtat", PAchatsEtat)
                .Parameters.AddWithValue("@PAchatsCreate", PAchatsCreate)
                .Parameters.AddWithValue("@PAchatsEdit", PAchatsEdit)
                .Parameters.AddWithValue("@PAchatsDelete", PAchatsDelete)
                .Parameters.AddWithValue("@PVentesListe", PVentesListe)
                .Parameters.AddWithValue("@PVentesEtat", PVentesEtat)
                .Parameters.AddWithValue("@PVentesCreate", PVentesCreate)
                .Parameters.AddWithValue("@PVentesEdit", PVentesEdit)
                .Parameters.AddWithValue("@PVentesDelete", PVentesDelete)
                .Parameters.AddWithValue("@PStatistiques", PStatistiques)
                .Parameters.AddWithValue("@POREdit", POREdit)
                .Parameters.AddWithValue("@PBonCommandeAdd", PBonCommandeAdd)
                .Parameters.AddWithValue("@PBonCommandeListe", PBonCommandeListe)
                .Parameters.AddWithValue("@PProformaAdd", PProformaAdd)
                .Parameters.AddWithValue("@PProformaListe", PProformaListe)
                .Parameters.AddWithValue("@PBonLivraisonAdd", PBonLivraisonAdd)
                .Parameters.AddWithValue("@PBonLivraisonListe", PBonLivraisonListe)
                .Parameters.AddWithValue("@PFactureVenteAdd", PFactureVenteAdd)
                .Parameters.AddWithValue("@PFactureVenteListe", PFactureVenteListe)
                .Parameters.AddWithValue("@PCessionVenteAdd", PCessionVenteAdd)
                .Parameters.AddWithValue("@PCessionVenteListe", PCessionVenteListe)
                .Parameters.AddWithValue("@PSortieAdd", PSortieAdd)
                .Parameters.AddWithValue("@PSortieListe", PSortieListe)
                .Parameters.AddWithValue("@PUnitesListe", PUnitesListe)
                .Parameters.AddWithValue("@PUnitesCreate", PUnitesCreate)
                .Parameters.AddWithValue("@PUnitesEdit", PUnitesEdit)
                .Parameters.AddWithValue("@PUnitesDelete", PUnitesDelete)
                .Parameters.AddWithValue("@PUnitesEtat", PUnitesEtat)
                .Parameters.AddWithValue("@PComptoirConsulte", PComptoirConsulte)
                .Parameters.AddWithValue("@PArticleTaille", PArticleTaille)
                .Parameters.AddWithValue("@PArticleInventaireConsulte", PArticleInventaireConsulte)
                .Parameters.AddWithValue("@PArticleInventaireAdd", PArticleInventaireAdd)
                .Parameters.AddWithValue("@PproductionConsulte", PproductionConsulte)
                .Parameters.AddWithValue("@PproductionAdd", PproductionAdd)
                .Parameters.AddWithValue("@PproductionEdit", PproductionEdit)
                .Parameters.AddWithValue("@PproductionDelete", PproductionDelete)
                .Parameters.AddWithValue("@PproductionProduire", PproductionProduire)
                ' Zero affected rows, when no user has this ID, raises no error, so the method
                ' still falls through to True.
                .ExecuteNonQuery()
            End With
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally

        End Try
        Return True
    End Function
#End Region
#Region " SUPPRESSION DE L'UTILISATEUR "
    ''' <summary>
    ''' Deletes the USERS row whose ID equals the given value. ID arrives as a String and is sent as
    ''' an nvarchar parameter, so SQL Server applies its own conversion rules when comparing it with
    ''' the ID column. A value that matches no row deletes nothing and still returns True.
    ''' </summary>
    Public Function Supprimer(ByVal ID As String) As Boolean
        Dim cmd As New SqlCommand
        Try
            With cmd
                .Connection = Principale.con
                ' The WHERE clause limits the delete to rows with this ID; the parameter binding
                ' keeps the value out of the SQL text.
                .CommandText = "DELETE FROM USERS WHERE ID=@ID;"
                .Parameters.Clear()
                .Parameters.AddWithValue("@ID", ID)
                .ExecuteNonQuery()
            End With
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally

        End Try
        ' As with the insert and update, True means the statement ran, not that a row was removed.
        Return True
    End Function
#End Region

#Region " TROUVER UTILISATEUR PAR ID "


    ''' <summary>
    ''' Loads the USERS row with the given ID into a new DataTable. When nothing matches, the result
    ''' is a table with no rows; after an error it is Nothing. Callers must therefore test for
    ''' Nothing before reading Rows, and test the row count before reading Rows(0).
    ''' </summary>
    Public Function GetByID(ByVal USERID As String) As DataTable
        Dim dt As New DataTable
        Dim cmd As SqlCommand = Principale.con.CreateCommand
        Try
            cmd.Connection = Principale.con
            ' SELECT * returns every USERS column, so the columns of the table follow the database
            ' schema, including each permission flag added to Creer and Modifer.
            cmd.CommandText = "SELECT * from USERS  WHERE ID=@USERID;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@USERID", USERID)
            Dim da As New SqlDataAdapter(cmd)
            ' Fill opens Principale.con if it is closed and restores it to closed afterwards, so
            ' this loader works whether or not the shared connection is open, unlike the methods
            ' that call ExecuteNonQuery directly.
            da.Fill(dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            ' Nothing, not an empty table, signals failure, which keeps an error distinct from a
            ' valid ID that matches no row.
            Return Nothing
        Finally

        End Try
        Return dt
    End Function
#End Region
#Region " TROUVER LISTE UTILISATEURS PAR "
    ''' <summary>
    ''' Returns the USERS rows whose Nom contains UserName anywhere, or Nothing after an error. The
    ''' value is placed between % wildcards inside SQL, so any % or _ typed in UserName also works
    ''' as a pattern character: a search for a_b also matches axb. With the default argument the
    ''' pattern is just two wildcards, which matches every row whose Nom is not NULL.
    ''' </summary>
    Public Function GetList(Optional ByVal UserName As String = "") As DataTable
        Dim dt As New DataTable
        Dim cmd As New SqlCommand
        Try
            cmd.Connection = Principale.con
            ' Concatenation happens on the server, so the user text stays a bound parameter while
            ' still forming part of the LIKE pattern.
            cmd.CommandText = "SELECT * from USERS WHERE Nom LIKE '%' + @UserName + '%';"
            ' If maps an explicit Nothing to the same default, so a missing search text behaves
            ' like the default argument rather than producing a NULL pattern that would match no
            ' row.
            cmd.Parameters.AddWithValue("@UserName", If(UserName, ""))
            Dim da As New SqlDataAdapter(cmd)
            ' Fill manages the connection state itself, as in GetByID, so this list can load even
            ' when the shared connection is closed.
            da.Fill(dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Returns the USERS rows whose Fonction equals 'Vendeur' together with any row named 'Admin',
    ''' so that account appears in the list whatever its Fonction; a row meeting both tests still
    ''' appears only once because both tests sit in one WHERE clause.
    ''' </summary>
    Public Function GetListVendeurs(Optional ByVal UserName As String = "") As DataTable
        Dim dt As New DataTable
        Dim cmd As New SqlCommand
        Try
            cmd.Connection = Principale.con
            ' Both values are fixed literals in the SQL text, so the result depends only on the
            ' table contents.
            cmd.CommandText = "SELECT * from USERS WHERE Fonction ='Vendeur' or Nom='Admin';"
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Reads the FAMILLE_ARTICLE table rather than USERS and returns the families flagged for
    ''' display in the point-of-sale list as a DataTable, or Nothing after an error.
    ''' </summary>
    Public Function GetListPOS() As DataTable
        Dim dt As New DataTable
        Dim cmd As SqlCommand = Principale.con.CreateCommand
        Try
            cmd.Connection = Principale.con
            Dim dtPar As DataTable = Parametre.GetByID(4)
            ' Only rows where SHOWINPOS equals 1 are kept; rows with 0 or NULL in that column are
            ' left out.
            cmd.CommandText = "SELECT * from FAMILLE_ARTICLE where SHOWINPOS=1;"
            Dim da As New SqlDataAdapter(cmd)
            ' Any exception raised inside the Try, whether from the preceding call or from Fill,
            ' leads to the same message and a Nothing result.
            da.Fill(dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return dt
    End Function


#End Region
#Region " TESTER LE LOGIN "
    ''' <summary>
    ''' Counts the USERS rows whose nom and motdepasse both equal the given values and returns that
    ''' count. A result of 0 means no match; any positive value means the pair exists, and it can
    ''' exceed 1 when several rows share both the name and the password. After an error the message
    ''' is shown and 0 is returned, so a failed query reads the same as a rejected login.
    ''' </summary>
    Public Function TEST_LOGIN(ByVal USER As String, ByVal PASSWORD As String) As Integer
        Dim cmd As New SqlCommand
        Dim Resultat As Integer = 0

        Try
            With cmd
                .Connection = Principale.con
                If (PASSWORD = "") Then
                    .CommandText = "Select  COUNT(*) From dbo.users Where nom = @NOM And motdepasse = ''; "
                Else
                    ' The password is bound as a parameter and compared as a whole value against
                    ' motdepasse.
                    .CommandText = " Select  COUNT(*)  From dbo.users Where nom = @NOM And motdepasse = @PASSWORD; "
                End If
                .Parameters.Clear()
                .Parameters.AddWithValue("@NOM", USER)
                .Parameters.AddWithValue("@PASSWORD", PASSWORD)
                ' COUNT(*) comes back boxed as an Int32 and is converted implicitly into Resultat;
                ' if ExecuteScalar throws, Resultat keeps its initial 0.
                Resultat = .ExecuteScalar
            End With
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            ' Resultat still holds 0 here, because an exception stops the method before the
            ' assignment above completes.
            Return Resultat
        Finally

        End Try
        Return Resultat
    End Function


#End Region

#Region " TESTER LES PREVILEGES "
    ''' <summary>
    ''' Reads one permission column, named by PREVILEGE, for the user named USER and returns its
    ''' value as a Boolean. A column name cannot be passed as a SQL parameter, so it is spliced into
    ''' the command text inside square brackets, while the user name is bound as a parameter. Any
    ''' failure, including a name that is not a column of users, ends in the Catch with False.
    ''' </summary>
    Public Function TEST_PREVILEGES(ByVal USER As String, ByVal PREVILEGE As String) As Boolean
        Dim cmd As New SqlCommand
        Dim Resultat As Boolean = False

        Try
            With cmd
                .Connection = Principale.con
                ' Doubling each closing bracket keeps the whole name inside one bracketed
                ' identifier: a PREVILEGE of a]b becomes [a]]b]. Brackets also allow column names
                ' that are reserved words or contain spaces.
                .CommandText = " SELECT [" & Replace(PREVILEGE, "]", "]]") & "]  FROM users WHERE nom = @USERNAME; "
                .Parameters.Clear()
                ' The user name is bound, so it is compared as a whole value against the nom
                ' column.
                .Parameters.AddWithValue("@USERNAME", USER)
                .Parameters.AddWithValue("@PREVILEGE", PREVILEGE)
                ' ExecuteScalar returns the first column of the first row. When no user has that
                ' name it returns Nothing, which converts to False. A NULL column comes back as
                ' DBNull, whose conversion to Boolean throws and so also ends as False through the
                ' Catch. If several rows share the name, only the first row returned is used.
                Resultat = .ExecuteScalar
            End With
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            ' Resultat is still False at this point, so any error, whether an unknown column name
            ' or a failed conversion, reads to the caller as a denied permission.
            Return Resultat
        Finally

        End Try
        Return Resultat
    End Function


#End Region

End Module
