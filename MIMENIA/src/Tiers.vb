' Reads and writes TIERS rows over the shared connection Principale.con. It creates rows inside a
' transaction with an id taken from a sequence, updates them, deletes them after confirmation,
' looks them up by id, analytic code, odoo_id or name prefix, and builds account statements. The
' statement functions read views: GetEtatTiersDetails creates its view on demand, and GetEtatTiers
' calls AddEtatTiersView after a failure. GetEtatTiers relies on GetSolde, which adds
' GetSoldeInitial to the movements dated before a day, and on GetTiersByID for names. Errors
' caught in these functions are shown in message boxes and signalled by Nothing, False, 0 or -1.
Imports System.Data.SqlClient
Module Tiers
    ''' <summary>
    ''' Connection string read from the application settings. The queries in this module run on
    ''' Principale.con instead of on a connection built from this value.
    ''' </summary>
    Public ConnectionString = My.Settings.MIMENIAConnectionString

    ''' <summary>
    ''' Inserts one TIERS row and returns its new id. It returns -1 after a failure, once the error
    ''' has been shown and the transaction rolled back. Because the id comes from the sequence
    ''' inside the same transaction, a caller can use the return value at once as the key for
    ''' GetTiersByID or Modifier. An empty odoo_id is stored as NULL, and an empty updated_date
    ''' stores the current local time.
    ''' </summary>
    Public Function Creer(ByVal TypeTiers As String,
                          ByVal codeAnalytique As String, ByVal codeCompta As String,
                          ByVal nom As String, ByVal adresse As String,
                          ByVal code_postale As String, ByVal pays As String, ByVal ville As String,
                          ByVal mobile As String, ByVal telephone As String, ByVal fax As String,
                          ByVal email As String, ByVal site_web As String, ByVal nom_contact As String,
                          ByVal observation As String, ByVal adresseLivraison As String, ByVal Solde As Double,
                          ByVal SoldeInitiale As Double,
                          ByVal rc As String, ByVal nif As String, ByVal ai As String, ByVal ComptBan As String, ByVal RIB As String,
                          ByVal Nis As String, ByVal remise_globale As Double,
                          Optional odoo_id As String = "", Optional updated_date As String = "") As Integer
        Dim CMD As SqlCommand = Principale.con.CreateCommand()
        Dim transaction As SqlTransaction
        ' The transaction is begun on Principale.con itself. While it is pending, SqlClient
        ' requires every command on that connection to carry it, which is why the command is bound
        ' to it before anything runs.
        transaction = Principale.con.BeginTransaction("SampleTransaction")
        CMD.Connection = Principale.con
        CMD.Transaction = transaction
        Try
            ' The new id is drawn from the sequence seq_TiersId before the insert, so it is this
            ' row's own whatever other sessions insert meanwhile.
            CMD.CommandText = "SELECT NEXT VALUE FOR seq_TiersId ;"
            ' ExecuteScalar returns the sequence value as an Object. It is bound to @ID unchanged
            ' and converted with CInt only for the return value.
            Dim X = CMD.ExecuteScalar()
            ' The column code_postal is filled from the parameter code_postale. The vbCrLf and the
            ' spaces inside the text only break the statement over lines and do not change its
            ' meaning.
            CMD.CommandText = "insert into TIERS (ID, TypeTiers, codeAnalytique, codeCompta, nom, adresse, " &
                                 "code_postal,pays, ville, mobile, telephone, fax, email, site_web, nom_contact, " &
                                 "observation,adresseLivraison, Solde, SoldeInitiale, rc, nif, ai, ComptBan, " & vbCrLf &
                                 "                                 RIB, Nis,remise_globale,odoo_id,updated_date) " &
                                 " Values ( @ID, @TypeTiers, @codeAnalytique, @codeCompta, @nom, @adresse, @code_postal,@pays, @ville, @mobile, @telephone, @fax, " &
                                 "@email, @site_web, @nom_contact, @observation,@adresseLivraison, @Solde, @SoldeInitiale, @rc, " & vbCrLf &
                                 "@nif, @ai, @ComptBan, @RIB, @Nis,@remise_globale,@odoo_id,@updated_date);"
            CMD.Parameters.AddWithValue("@ID", X)
            CMD.Parameters.AddWithValue("@TypeTiers", TypeTiers)
            CMD.Parameters.AddWithValue("@codeAnalytique", codeAnalytique)
            CMD.Parameters.AddWithValue("@codeCompta", codeCompta)
            CMD.Parameters.AddWithValue("@nom", nom)
            CMD.Parameters.AddWithValue("@adresse", adresse)
            CMD.Parameters.AddWithValue("@code_postal", code_postale)
            CMD.Parameters.AddWithValue("@pays", pays)
            CMD.Parameters.AddWithValue("@ville", ville)
            CMD.Parameters.AddWithValue("@mobile", mobile)
            CMD.Parameters.AddWithValue("@telephone", telephone)
            CMD.Parameters.AddWithValue("@fax", fax)
            CMD.Parameters.AddWithValue("@email", email)
            CMD.Parameters.AddWithValue("@site_web", site_web)
            CMD.Parameters.AddWithValue("@nom_contact", nom_contact)
            CMD.Parameters.AddWithValue("@observation", observation)
            CMD.Parameters.AddWithValue("@adresseLivraison", adresseLivraison)
            CMD.Parameters.AddWithValue("@Solde", Solde)
            CMD.Parameters.AddWithValue("@SoldeInitiale", SoldeInitiale)
            CMD.Parameters.AddWithValue("@rc", rc)
            CMD.Parameters.AddWithValue("@nif", nif)
            CMD.Parameters.AddWithValue("@ai", ai)
            CMD.Parameters.AddWithValue("@ComptBan", ComptBan)
            CMD.Parameters.AddWithValue("@RIB", RIB)
            CMD.Parameters.AddWithValue("@Nis", Nis)
            CMD.Parameters.AddWithValue("@remise_globale", remise_globale)
            ' Example: odoo_id "" binds DBNull, so the column is NULL and GetTiersOdooID will
            ' never find the row. odoo_id "42" stores "42".
            CMD.Parameters.AddWithValue("@odoo_id", If(odoo_id <> "", odoo_id, DBNull.Value))
            ' With an empty string the parameter carries the current local date and time.
            ' Otherwise the text is sent as is and the server converts it to the column type, so
            ' its format must be one the server accepts.
            CMD.Parameters.AddWithValue("@updated_date", If(updated_date = "", Now, updated_date))
            CMD.ExecuteNonQuery()

            ' Commit runs only after the insert has succeeded. Any exception before it goes to the
            ' rollback in the catch block, so no half-created row stays behind.
            transaction.Commit()
            Return CInt(X)
        Catch ex As Exception
            MessageBox.Show("Invalid " & ex.Message)

            ' The rollback has its own Try because it can fail too, for example on a closed
            ' connection. Either way the function returns -1.
            Try
                transaction.Rollback()
            Catch ex2 As Exception
                ' This catch block will handle any errors that may have occurred
                ' on the server that would cause the rollback to fail, such as
                ' a closed connection.
                MsgBox(String.Format("Rollback Exception Type: {0} ", ex2.GetType.ToString()))
                MsgBox(String.Format("  Message: {0}", ex2.Message))
                Return -1
            End Try
            Return -1
        Finally

        End Try
    End Function
    ''' <summary>
    ''' Overwrites every listed column of the TIERS row with this id and returns True, or False
    ''' after showing the error. Nothing checks that a row was hit, so an id that matches nothing
    ''' still returns True. odoo_id is not among the updated columns and keeps its stored value. An
    ''' empty updated_date stores the current time, as in Creer.
    ''' </summary>
    Public Function Modifier(ByVal id As Integer, ByVal TypeTiers As String,
                          ByVal codeAnalytique As String, ByVal codeCompta As String,
                          ByVal nom As String, ByVal adresse As String,
                          ByVal code_postale As String, ByVal pays As String, ByVal ville As String,
                          ByVal mobile As String, ByVal telephone As String, ByVal fax As String,
                          ByVal email As String, ByVal site_web As String, ByVal nom_contact As String,
                          ByVal observation As String, ByVal adresseLivraison As String, ByVal Solde As Double,
                          ByVal SoldeInitiale As Double, ByVal rc As String, ByVal nif As String, ByVal ai As String, ByVal ComptBan As String, ByVal RIB As String,
                          ByVal Nis As String, ByVal remise_globale As Double, Optional updated_date As String = "") As Boolean
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Try
            cmd.Connection = Principale.con

            ' This New replaces the command prepared above, so the command runs with the
            ' connection passed here. The id is an Integer, so its text in the WHERE clause is
            ' digits only: id 17 gives "WHERE id =17;".
            cmd = New SqlCommand("Update  Tiers SET  [TypeTiers]=@TypeTiers, [codeAnalytique]=@codeAnalytique, [codeCompta]=@codeCompta, [nom]=@nom, [adresse]=@adresse, [code_postal]=@code_postal, [pays]=@pays, [ville]=@ville, [mobile]=@mobile, [telephone]=@telephone, [fax]=@fax, [email]=@email, [site_web]=@site_web, [nom_contact]=@nom_contact, [observation]=@observation, [adresseLivraison]=@adresseLivraison, [Solde]=@Solde, [SoldeInitiale]=@SoldeInitiale, [rc]=@rc, [nif]=@nif, [ai]=@ai, [ComptBan]=@ComptBan, [rib]=@rib, [nis]=@nis,  [remise_globale]=@remise_globale,  [updated_date]=@updated_date  WHERE id =" + id.ToString + ";", Principale.con)
            cmd.Parameters.AddWithValue("@TypeTiers", TypeTiers)
            cmd.Parameters.AddWithValue("@codeAnalytique", codeAnalytique)
            cmd.Parameters.AddWithValue("@codeCompta", codeCompta)
            cmd.Parameters.AddWithValue("@nom", nom)
            cmd.Parameters.AddWithValue("@adresse", adresse)
            cmd.Parameters.AddWithValue("@code_postal", code_postale)
            cmd.Parameters.AddWithValue("@pays", pays)
            cmd.Parameters.AddWithValue("@ville", ville)
            cmd.Parameters.AddWithValue("@mobile", mobile)
            cmd.Parameters.AddWithValue("@telephone", telephone)
            cmd.Parameters.AddWithValue("@fax", fax)
            cmd.Parameters.AddWithValue("@email", email)
            cmd.Parameters.AddWithValue("@site_web", site_web)
            cmd.Parameters.AddWithValue("@nom_contact", nom_contact)
            cmd.Parameters.AddWithValue("@observation", observation)
            cmd.Parameters.AddWithValue("@adresseLivraison", adresseLivraison)
            cmd.Parameters.AddWithValue("@Solde", Solde)
            cmd.Parameters.AddWithValue("@SoldeInitiale", SoldeInitiale)
            cmd.Parameters.AddWithValue("@rc", rc)
            cmd.Parameters.AddWithValue("@nif", nif)
            cmd.Parameters.AddWithValue("@ai", ai)
            cmd.Parameters.AddWithValue("@ComptBan", ComptBan)
            cmd.Parameters.AddWithValue("@RIB", RIB)
            cmd.Parameters.AddWithValue("@Nis", Nis)
            cmd.Parameters.AddWithValue("@remise_globale", remise_globale)
            cmd.Parameters.AddWithValue("@updated_date", If(updated_date = "", Now, updated_date))
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid " & ex.Message)
            Return False
        Finally

        End Try
        Return True
    End Function
    ''' <summary>
    ''' Deletes the TIERS row with this id after the user answers Yes in a confirmation box.
    ''' Answering No returns False without touching the database. True is returned once the delete
    ''' has run, even when no row had that id. False is returned after an error, which is shown.
    ''' </summary>
    Public Function Supprimer(ByVal id As Integer) As Boolean
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        If MsgBox("Voullez-vous vraiment supprimer ce Tiers ?", vbYesNo) = vbNo Then Return False
        Try
            cmd.Connection = Principale.con

            cmd.CommandText = "Delete FROM Tiers WHERE id =" + id.ToString + ";"
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally

        End Try
        Return True
    End Function
    ''' <summary>
    ''' Returns every column of the row with this id in a new DataTable. The table is empty when no
    ''' row matches, and Nothing is returned after an error. GetEtatTiers reads row 0, column Nom,
    ''' from the result, so an unknown id makes that indexing throw inside GetEtatTiers' own
    ''' handler.
    ''' </summary>
    Public Function GetTiersByID(ByVal id As Integer) As DataTable
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Dim dt As DataTable = New DataTable
        Try
            cmd.Connection = Principale.con
            cmd = New SqlCommand("SELECT * from tiers WHERE id=" + id.ToString + ";", Principale.con)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            ' Fill opens the connection itself if it is closed and closes it again afterwards. It
            ' builds the columns from the SELECT * result.
            da.Fill(dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Despite the parameter name codeCompta, the value is compared with the codeAnalytique column,
    ''' by exact equality and not by prefix. Several rows can come back; Nothing is returned after
    ''' an error.
    ''' </summary>
    Public Function GetTiersByCodeAnalytic(ByVal codeCompta As String) As DataTable
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Dim dt As DataTable = New DataTable

        Try
            cmd = New SqlCommand("SELECT * from tiers WHERE codeAnalytique=@codeCompta;", Principale.con)
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@codeCompta", codeCompta)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)

            da.Fill(dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Finds rows by the exact text stored in odoo_id. Rows that Creer stored with an empty odoo_id
    ''' hold NULL, so they never match, not even when ID is "".
    ''' </summary>
    Public Function GetTiersOdooID(ByVal ID As String) As DataTable
        Dim dt As DataTable = New DataTable

        Try
            Dim cmd As New SqlCommand("SELECT * from tiers WHERE odoo_id=@id;", Principale.con)
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@id", ID)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)

            da.Fill(dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return dt
    End Function
    Public Function GetBynom(ByVal Type As String, ByVal Nom As String, Optional ByVal Adresse As String = "", Optional ByVal ville As String = "") As DataTable
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Dim dt As DataTable = New DataTable
        Try
            cmd.Connection = Principale.con
            Dim where As String = ""
            ' Only fixed condition text goes into the SQL, and each value travels as a parameter.
            ' A parameter is added only when its condition was added, which keeps the two in step.
            ' The '%' is appended in SQL, so any % or _ typed inside a value still acts as a
            ' wildcard. In VB a Nothing string compares equal to "", so Nothing also drops a
            ' condition.
            If Nom <> "" Then where = where + " AND nom LIKE @nom + '%' "

            If Adresse <> "" Then where = where + " AND adresse LIKE @adresse + '%' "

            If ville <> "" Then where = where + " AND ville LIKE @ville + '%' "
            cmd = New SqlCommand("SELECT * from Tiers WHERE  TypeTiers=@Type " + where + " ;", Principale.con)
            ' If(Type, "") turns Nothing into an empty string, so the parameter always has a
            ' value. An empty type then matches only rows whose TypeTiers is ''.
            cmd.Parameters.AddWithValue("@Type", If(Type, ""))
            If Nom <> "" Then cmd.Parameters.AddWithValue("@nom", Nom)
            If Adresse <> "" Then cmd.Parameters.AddWithValue("@adresse", Adresse)
            If ville <> "" Then cmd.Parameters.AddWithValue("@ville", ville)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            da.Fill(dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Same filters as GetBynom, but all of them are optional, so GetList("T") lists every row of
    ''' type T. It returns a display set of columns with aliases. Solde comes back as text from
    ''' FORMAT(Solde,'N2'); under an English session language, 1234.5 becomes "1,234.50". A grid
    ''' therefore sorts that column as text, not as numbers.
    ''' </summary>
    Public Function GetList(ByVal Type As String, Optional ByVal Nom As String = "",
                            Optional ByVal Adresse As String = "", Optional ByVal ville As String = "") As DataTable
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Dim dt As DataTable = New DataTable
        Try
            cmd.Connection = Principale.con
            Dim where As String = ""
            If Nom <> "" Then where = where + " AND nom LIKE @nom + '%' "
            If Adresse <> "" Then where = where + " AND adresse LIKE @adresse + '%' "
            If ville <> "" Then where = where + " AND ville LIKE @ville + '%' "
            cmd = New SqlCommand("SELECT id as ID,nom as Nom,adresse,ville,telephone as Tél,mobile as Mobile,email as Email," &
                                 "FORMAT(Solde,'N2') as Solde from Tiers WHERE typeTiers=@Type " + where + " ;",
                                 Principale.con)
            cmd.Parameters.AddWithValue("@Type", If(Type, ""))
            If Nom <> "" Then cmd.Parameters.AddWithValue("@nom", Nom)
            If Adresse <> "" Then cmd.Parameters.AddWithValue("@adresse", Adresse)
            If ville <> "" Then cmd.Parameters.AddWithValue("@ville", ville)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)

            da.Fill(dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Rows of one TypeTiers whose Solde is not zero, in ascending order on the column named by
    ''' Order_by. ORDER BY cannot take a column name as a parameter, so the name is bracketed by
    ''' ColonneTri and written into the text. An unknown column makes the query fail, which shows
    ''' the error and returns Nothing.
    ''' </summary>
    Public Function GetList_Non_Solde(ByVal Type As String, ByVal Order_by As String) As DataTable
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Dim dt As DataTable = New DataTable
        Try
            cmd.Connection = Principale.con

            cmd = New SqlCommand("SELECT * from Tiers WHERE typeTiers=@Type  AND SOLDE <> 0 " +
                                  " ORDER BY " + ColonneTri(Order_by) + " ASC;", Principale.con)
            cmd.Parameters.AddWithValue("@Type", If(Type, ""))
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)

            da.Fill(dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Turns a column name into a single bracketed identifier. It trims the name, removes one
    ''' enclosing pair of brackets if present, doubles every ] inside and wraps the result in
    ''' brackets. Examples: " nom " gives [nom], "[Solde]" gives [Solde], and "a]b" gives [a]]b],
    ''' which the server reads as the name a]b. A lone "[" is too short to unwrap and becomes [[].
    ''' Nothing or a blank gives [], which the server rejects as an empty name.
    ''' </summary>
    Private Function ColonneTri(ByVal Order_by As String) As String
        Dim nom As String = If(Order_by, "").Trim()
        If nom.Length >= 2 AndAlso nom.StartsWith("[") AndAlso nom.EndsWith("]") Then nom = nom.Substring(1, nom.Length - 2)
        Return "[" & nom.Replace("]", "]]") & "]"
    End Function
    ''' <summary>
    ''' Returns the line-level movements of one tiers between two dates inclusive, ordered by date,
    ''' from the view LstTiersTransactionsDetails. It first creates that view if the database lacks
    ''' it. The view unions document lines (EFFET joined to LIGNE_EFFET, with EFFET_TYPE giving the
    ''' sign column SENS) with REGLEMENT rows, whose HT is MONTANT times SENS. Rows are filtered by
    ''' id alone. When TiersDataTable is given, the same result is also filled into it.
    ''' </summary>
    Public Function GetEtatTiersDetails(ByVal id_Tiers As String, ByVal Type_Tiers As String,
                                        ByVal Date_Debut As Date, ByVal Date_Fin As Date,
                                        Optional ByRef TiersDataTable As DataTable = Nothing) As DataTable
        Dim cmd As New SqlCommand
        Dim dt As DataTable = New DataTable
        Try
            cmd.Connection = Principale.con
            ' CREATE VIEW must be the only statement in its batch, so it runs through exec()
            ' inside the IF and is skipped once OBJECT_ID finds the view. The view uses UNION, not
            ' UNION ALL, so rows identical in every column appear once.
            cmd.CommandText = " If OBJECT_ID('dbo.LstTiersTransactionsDetails') IS  NULL " &
                    "BEGIN " &
                    " exec('CREATE " &
                        " View dbo.LstTiersTransactionsDetails " &
                        " AS " &
                        " SELECT dbo.EFFET.type_effet AS Type, dbo.EFFET.num_effet AS Numero, dbo.EFFET.date_effet AS Date_T, " &
                                " dbo.EFFET.id_tiers AS TIERSID, dbo.EFFET.tiers AS TIERS, dbo.LIGNE_EFFET.reference, dbo.LIGNE_EFFET.Designation, " &
                                " dbo.LIGNE_EFFET.Quantite, dbo.LIGNE_EFFET.prix_u, dbo.LIGNE_EFFET.tva, dbo.LIGNE_EFFET.ris, dbo.LIGNE_EFFET.montant_ht AS HT, " &
                                " dbo.LIGNE_EFFET.marge, dbo.LIGNE_EFFET.pourcentage_marge, dbo.EFFET_TYPE.OPERSOLDESENS AS SENS,dbo.EFFET.ID AS Piece_ID " &
                        " FROM            dbo.EFFET INNER JOIN " &
                                                " dbo.LIGNE_EFFET ON dbo.EFFET.ID = dbo.LIGNE_EFFET.EFFETID " &
                                                " INNER JOIN dbo.EFFET_TYPE ON dbo.EFFET.type_effet = dbo.EFFET_TYPE.libelle " &
                        " UNION " &
                        " SELECT dbo.REGLEMENT.TYPE_OPR as Type,dbo.REGLEMENT.Piece as Numero," &
                                " dbo.REGLEMENT.Date_R as Date_T,dbo.REGLEMENT.Code_tiers AS TIERSID, " &
                                " dbo.REGLEMENT.Nom as TIERS, NULL as reference, dbo.REGLEMENT.Libelle as Designation, " &
                                " NULL as Quantite, NULL as prix_u, NULL as tva, NULL as ris, (dbo.REGLEMENT.MONTANT * " &
                                " dbo.REGLEMENT.SENS)  as HT,NULL as marge, " &
                                " NULL as  pourcentage_marge, dbo.REGLEMENT.SENS, " &
                                " dbo.REGLEMENT.Piece_ID " &
                        " FROM  dbo.REGLEMENT ') End "
            cmd.Connection = Principale.con
            cmd.ExecuteNonQuery()
            ' Date_T is cast to a date so that whole days are compared. A movement at 15:00 on the
            ' end day still passes <= @DATEFIN even when Date_Fin holds midnight.
            cmd.CommandText = "SELECT * FROM  dbo.LstTiersTransactionsDetails " &
                " WHERE  TIERSID = @TIERSID " &
                " And CAST(Date_T As Date) >= @DATEDEBUT And CAST(Date_T As Date) <= @DATEFIN " &
                " ORDER BY Date_T ;"

            cmd.Parameters.AddWithValue("@DATEDEBUT", Date_Debut)
            cmd.Parameters.AddWithValue("@DATEFIN", Date_Fin)
            cmd.Parameters.AddWithValue("@TIERSTYPE", Type_Tiers)
            cmd.Parameters.AddWithValue("@TIERSID", id_Tiers)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            Dim da2 As SqlDataAdapter = New SqlDataAdapter(cmd)  ' para added for  tiers details

            ' Both adapters share cmd, so filling TiersDataTable runs the same query a second
            ' time.
            da2.Fill(dt)
            If Not IsNothing(TiersDataTable) Then da.Fill(TiersDataTable) ' Para added fo details

        Catch ex As Exception
            MessageBox.Show("Invalid " & ex.Message)
            Return Nothing
        Finally

        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Returns the balance of a tiers just before the day Date_. It takes the sum of MONTANT minus
    ''' the sum of Versement over the view rows dated strictly earlier, then adds the row's
    ''' SoldeInitiale. Example: amounts 500 and 200, a payment of 300 and SoldeInitiale 100 give 700
    ''' - 300 + 100 = 500. An empty id shows a message and returns -1; an error returns 0.
    ''' </summary>
    Public Function GetSolde(ByVal id_Tiers As String, ByVal Type_Tiers As String,
                             ByVal Date_ As Date) As Double
        Dim cmd As New SqlCommand
        Dim dt As DataTable = New DataTable
        Try
            If id_Tiers = "" Then
                MsgBox("Veuillez sélectionner un Tiers afin de calculer son Solde avant la date " & Date_.ToShortDateString, MsgBoxStyle.Critical)
                Return -1
            End If
            cmd.Connection = Principale.con
            ' Only rows with a non-zero amount or payment are counted. UPPER on both sides makes
            ' the type comparison ignore case under any collation. The id condition is always
            ' added here, because an empty id has already returned.
            cmd.CommandText = "SELECT (SUM( CAST(MONTANT AS DECIMAL(22,2)))- SUM( CAST(Versement AS DECIMAL(22,2)))) as Solde " &
                " FROM dbo.Lst_EtatTiers_View " &
                " WHERE    CAST([Date_operation] as DATE)  < CAST(@DATEDEBUT as DATE)  " &
                 " AND (Montant <> 0 OR Versement <> 0)  " &
                " AND UPPER(TypeTiers)=UPPER(@TIERSTYPE) " + If(id_Tiers <> "", " AND idTiers=@TIERSID ", "")
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@DATEDEBUT", Date_)
            cmd.Parameters.AddWithValue("@TIERSTYPE", Type_Tiers)
            cmd.Parameters.AddWithValue("@TIERSID", id_Tiers)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            Dim da2 As SqlDataAdapter = New SqlDataAdapter(cmd)  ' para added for  tiers details

            ' With no matching rows SUM still returns one row, holding NULL. The DBNull test then
            ' makes the result the initial balance alone.
            da2.Fill(dt)
            Dim Solde = GetSoldeInitial(id_Tiers)
            If IsDBNull(dt(0)(0)) Then Return 0 + Solde

            Return dt(0)(0) + Solde


        Catch ex As Exception
            MessageBox.Show("Invalid " & ex.Message)
            Return 0
        Finally

        End Try

    End Function
    ''' <summary>
    ''' Builds the statement of account for one tiers, or for two merged when SecondTiers_id is
    ''' given. A synthetic opening row carries the balance from GetSolde at Date_Debut. Then come
    ''' the movements from Lst_EtatTiers_View between the dates inclusive, each with its own MONTANT
    ''' minus Versement as Solde; no running total is computed here. On error it shows the message,
    ''' attempts AddEtatTiersView and returns Nothing.
    ''' </summary>
    Public Function GetEtatTiers(ByVal id_Tiers As String, ByVal Type_Tiers As String,
                        ByVal Date_Debut As Date, ByVal Date_Fin As Date,
                        Optional ByRef TiersDataTable As DataTable = Nothing, Optional SecondTiers_id As String = "") As DataTable
        Dim cmd As New SqlCommand
        Dim dt As DataTable = New DataTable
        Try
            ' Nothing is returned here only when both ids are empty. With id_Tiers empty and a
            ' second id given, the call to GetSolde shows its message and CInt("") then throws
            ' into the catch block.
            If id_Tiers = "" And SecondTiers_id = "" Then Return Nothing
            cmd.Connection = Principale.con
            Dim Solde = GetSolde(id_Tiers, Type_Tiers, Date_Debut)
            Dim NomTiers As String = GetTiersByID(CInt(id_Tiers))(0)("Nom").ToString
            Dim NomTiers2 As String = ""
            ' The opening row has IDEFFET '', the label 'Ancien Solde ', Montant and Versement 0,
            ' and the balance in Solde. The id is written into the text, while the name, date and
            ' balance go as parameters.
            cmd.CommandText = "SELECT    '' as IDEFFET," &
                                                      id_Tiers.ToString + " as TIERSID," +
                                                      "@NOM as NOM," +
                                                       "@DATEDEBUT as [Date], 'Ancien Solde ' as Libelle," &
                                                       "0  as Montant , 0 as Versement ,@SOLDE  as Solde,'' as idReglement "
            ' Solde1 keeps the first tiers' balance, because Solde is reused below for the second
            ' tiers.
            Dim Solde1 = Solde
            If SecondTiers_id <> "" Then
                Solde = GetSolde(SecondTiers_id, Type_Tiers, Date_Debut)
                NomTiers2 = GetTiersByID(CInt(SecondTiers_id))(0)("Nom").ToString
                ' The second opening row is marked with IDEFFET '-1' and uses its own name and
                ' balance parameters, @NOM2 and @SOLDE2.
                cmd.CommandText += " UNION SELECT    '-1' as IDEFFET," &
                                                      SecondTiers_id.ToString + " as TIERSID," +
                                                      "@NOM2 as NOM," +
                                                       "@DATEDEBUT as [Date], 'Ancien Solde ' as Libelle," &
                                                       "0  as Montant , 0 as Versement ,@SOLDE2  as Solde,'' as idReglement "
            End If
            ' ORDER BY is appended here only when there is no second tiers. Otherwise the next
            ' block appends it after its own UNION, because a UNION takes a single ORDER BY at its
            ' very end, and that clause sorts all rows, opening rows included.
            cmd.CommandText += " UNION  SELECT    idEffet as IDEFFET,idTiers as TIERSID,NOM,[Date_operation] as [Date], Libelle, CAST(MONTANT AS DECIMAL(22,2)) as Montant , CAST(Versement AS DECIMAL(22,2)) as Versement,CAST(MONTANT-Versement AS DECIMAL(22,2)) as Solde,  idReglement " &
                " FROM dbo.Lst_EtatTiers_View " &
                " WHERE    CAST([Date_operation] as DATE)  BETWEEN CAST(@DATEDEBUT as DATE) And CAST(@DATEFIN as DATE)  And (Montant <> 0 Or Versement <> 0)  " &
                " And UPPER(TypeTiers)=UPPER(@TIERSTYPE) " + If(id_Tiers <> "", " And idTiers=@TIERSID ", "") + If(SecondTiers_id = "", " ORDER BY Date,idEffet,libelle ", "")
            If SecondTiers_id <> "" Then

                ' Same movement query for the second tiers, bound to @TIERSID2. The final ORDER BY
                ' sorts the merged rows of both tiers by date.
                cmd.CommandText += " UNION  SELECT    idEffet as IDEFFET,idTiers as TIERSID,NOM,[Date_operation] as [Date], Libelle, CAST(MONTANT AS DECIMAL(22,2)) as Montant , CAST(Versement AS DECIMAL(22,2)) as Versement,CAST(MONTANT-Versement AS DECIMAL(22,2)) as Solde,  idReglement " &
                " FROM dbo.Lst_EtatTiers_View " &
                " WHERE    CAST([Date_operation] as DATE)  BETWEEN CAST(@DATEDEBUT as DATE) And CAST(@DATEFIN as DATE)  And (Montant <> 0 Or Versement <> 0)  " &
                " And UPPER(TypeTiers)=UPPER(@TIERSTYPE) " + " And idTiers=@TIERSID2 " + "  " + " ORDER BY Date,idEffet,libelle "
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@DATEDEBUT", Date_Debut)
            cmd.Parameters.AddWithValue("@DATEFIN", Date_Fin)
            cmd.Parameters.AddWithValue("@TIERSTYPE", Type_Tiers)
            cmd.Parameters.AddWithValue("@TIERSID", id_Tiers)
            cmd.Parameters.AddWithValue("@NOM", NomTiers)
            ' @SOLDE gets the first tiers' balance from Solde1, and @SOLDE2 gets the second from
            ' Solde.
            cmd.Parameters.AddWithValue("@SOLDE", Solde1)
            If SecondTiers_id <> "" Then cmd.Parameters.AddWithValue("@SOLDE2", Solde)
            If SecondTiers_id <> "" Then cmd.Parameters.AddWithValue("@NOM2", NomTiers2)
            If SecondTiers_id <> "" Then cmd.Parameters.AddWithValue("@TIERSID2", SecondTiers_id)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            Dim da2 As SqlDataAdapter = New SqlDataAdapter(cmd)  ' para added for  tiers details
            da2.Fill(dt)
            If Not IsNothing(TiersDataTable) Then da.Fill(TiersDataTable) ' Para added fo details

        Catch ex As Exception
            MessageBox.Show("Invalid " & ex.Message)
            ' After any failure the views are created, so a first call on a database without them
            ' fails but a later call can succeed. When the views already exist, CREATE VIEW fails
            ' and AddEtatTiersView shows its own message.
            AddEtatTiersView()
            Return Nothing
        Finally

        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Statement query on ViewTiersTransations for one type between two dates inclusive. Each
    ''' amount is signed by OPERSOLDESENS, and rows whose sign is 0 are left out. An empty id drops
    ''' the id condition, so every tiers of that type is listed, ordered by date.
    ''' </summary>
    Public Function GetEtatTiersOld(ByVal id_Tiers As String, ByVal Type_Tiers As String,
                        ByVal Date_Debut As Date, ByVal Date_Fin As Date,
                        Optional ByRef TiersDataTable As DataTable = Nothing) As DataTable
        Dim cmd As New SqlCommand
        Dim dt As DataTable = New DataTable
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT    OPERATIONTYPE as Opération, TIERSID, TIERSTYPE as Type,NOM,[Date], Libelle, CAST(MONTANT * OPERSOLDESENS AS DECIMAL(22,2)) as Montant" &
                " FROM ViewTiersTransations " &
                " WHERE UPPER(TIERSTYPE)=UPPER(@TIERSTYPE) " + If(id_Tiers <> "", "And TIERSID=@TIERSID ", "") &
                " And CAST([Date] as DATE)  BETWEEN CAST(@DATEDEBUT as DATE) And CAST(@DATEFIN as DATE)  And OPERSOLDESENS <> 0  ORDER BY Date "
            cmd.Parameters.AddWithValue("@DATEDEBUT", Date_Debut)
            cmd.Parameters.AddWithValue("@DATEFIN", Date_Fin)
            cmd.Parameters.AddWithValue("@TIERSTYPE", Type_Tiers)
            cmd.Parameters.AddWithValue("@TIERSID", id_Tiers)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            Dim da2 As SqlDataAdapter = New SqlDataAdapter(cmd)  ' para added for  tiers details

            da2.Fill(dt)
            If Not IsNothing(TiersDataTable) Then da.Fill(TiersDataTable) ' Para added fo details

        Catch ex As Exception
            MessageBox.Show("Invalid " & ex.Message)
            Return Nothing
        Finally

        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Shows the FastReport template Etat\liste_tiers.frx from the application folder. It is fed
    ''' two tables, TIERS from GetList_Non_Solde and ENTREPRISE from Entreprise.GetAll; those table
    ''' names are the names under which the report sees the data. If the list query fails, the
    ''' report is disposed and nothing is shown.
    ''' </summary>
    Public Sub PrintClientNonRegles(ByVal TypeTiers As String, ByVal Order_by As String)
        Dim report As FastReport.Report = New FastReport.Report()
        report.Load(Application.StartupPath + "\Etat\liste_tiers.frx")

        Dim dataSet1 As DataSet = New DataSet()

        Dim dataTable As DataTable = New DataTable()
        dataTable = GetList_Non_Solde(TypeTiers, Order_by)
        If IsNothing(dataTable) Then
            report.Dispose()
            Exit Sub
        End If
        dataTable.TableName = "TIERS"
        dataSet1.Tables.Add(dataTable)
        dataTable = Entreprise.GetAll()
        dataTable.TableName = "ENTREPRISE"
        dataSet1.Tables.Add(dataTable)

        ' Example: TypeTiers "Client" sets the parameter to "ClientS Non réglés".
        report.SetParameterValue("TypeTiers", TypeTiers + "S Non réglés")

        ' register that DataSet or Table Adapter
        report.RegisterData(dataSet1)

        ' run the report
        report.Show()
        report.Dispose()
    End Sub
    ''' <summary>
    ''' Sums the stored Solde column over one type, so it does not use the movements summed by
    ''' GetSolde. ISNULL gives 0 when no row matches, and 0 is also returned after an error.
    ''' </summary>
    Public Function GetTiersSoldeGlobal(ByVal TypeTiers As String) As Double
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Dim dt As DataTable = New DataTable
        Try
            cmd.Connection = Principale.con
            cmd = New SqlCommand("SELECT ISNULL(sum(Solde),0) as Solde from Tiers WHERE TypeTiers=@TypeTiers  ;", Principale.con)
            cmd.Parameters.AddWithValue("@TypeTiers", If(TypeTiers, ""))
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            da.Fill(dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return 0
        Finally

        End Try
        Return dt(0)("Solde")
    End Function
    ''' <summary>
    ''' Reads remise_globale for this id, and the scalar is fetched twice: once for the DBNull test
    ''' and once for the value. NULL gives 0. An id with no row makes ExecuteScalar return Nothing,
    ''' which is not DBNull, and CDbl(Nothing) also gives 0.
    ''' </summary>
    Public Function GetRemise(ByVal ID As String) As Double
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Dim dt As DataTable = New DataTable
        Try
            cmd.Connection = Principale.con
            cmd = New SqlCommand("SELECT remise_globale from Tiers WHERE ID =  @ID ;")
            cmd.Connection = Principale.con
            cmd.Parameters.AddWithValue("@ID", ID)
            Dim Solde As Double
            If Not IsDBNull(cmd.ExecuteScalar()) Then Solde = CDbl(cmd.ExecuteScalar()) Else Solde = 0
            Return Solde
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return 0
        Finally

        End Try
    End Function
    ''' <summary>
    ''' Reads SoldeInitiale for this id in the same way; the Object is assigned to a Double by
    ''' implicit conversion. A missing row or NULL both give 0. GetSolde adds this value to the
    ''' movement sum.
    ''' </summary>
    Public Function GetSoldeInitial(ByVal ID As String) As Double
        Dim cmd As New SqlCommand

        Try
            cmd.Connection = Principale.con
            ' This constructor takes only the text, so the connection is set on the next line.
            cmd = New SqlCommand("SELECT SoldeInitiale from Tiers WHERE ID =  @ID ;")
            cmd.Connection = Principale.con
            cmd.Parameters.AddWithValue("@ID", ID)
            Dim Solde As Double
            If Not IsDBNull(cmd.ExecuteScalar()) Then Solde = cmd.ExecuteScalar() Else Solde = 0
            Return Solde
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return 0
        Finally

        End Try
    End Function

    ''' <summary>
    ''' Creates the two views the statement queries read. lst_Operations_EtatTiers_view merges
    ''' documents from EFFET, as montant equal to net_payer signed by EFFET_TYPE.OPERSOLDESENS, with
    ''' payments from REGLEMENT, as versement equal to MONTANT times SENS. Lst_EtatTiers_View joins
    ''' it to TIERS for the name and type. This order is required because the second view selects
    ''' from the first. The function returns True when both views are created, and False with a
    ''' message otherwise, for example when a view already exists.
    ''' </summary>
    Public Function AddEtatTiersView() As Boolean
        Dim cmd As New SqlCommand
        Dim dt As DataTable = New DataTable
        Try
            cmd.Connection = Principale.con
            ' A payment without Piece_ID gets idEffet '-' followed by its own ID, so ID 12 gives
            ' '-12' and the column is never NULL. A document's label joins type and number:
            ' type_effet "X" and num_effet "7" give "X  N° 7".
            cmd.CommandText = "CREATE VIEW [dbo].[lst_Operations_EtatTiers_view] AS " &
                " SELECT        dbo.EFFET.ID AS idEffet, dbo.EFFET.id_tiers AS idTiers, dbo.EFFET.date_effet AS date_operation, " &
                        " dbo.EFFET.net_payer * dbo.EFFET_TYPE.OPERSOLDESENS AS montant, 0 AS versement, NULL AS idReglement, dbo.EFFET.type_effet + '  N° ' + dbo.EFFET.num_effet AS Libelle, num_effet as  NUMPIECE" &
                " FROM  dbo.EFFET INNER JOIN dbo.EFFET_TYPE ON dbo.EFFET.type_effet = dbo.EFFET_TYPE.libelle " &
                " UNION " &
                " SELECT  CASE WHEN Piece_ID is NULL  " &
                            " THEN '-'+CAST( ID AS VARCHAR) " &
                            " ELSE Piece_ID END  AS idEffet,Code_Tiers AS idTiers, Date_R AS date_operation,0 as montant,MONTANT * SENS AS 'versement', " &
                    " ID AS idReglement,Libelle AS Libelle, '' as  NUMPIECE " &
                " FROM   dbo.REGLEMENT "

            cmd.ExecuteNonQuery()
            ' This is an inner join on TIERS.ID, so movements whose idTiers matches no TIERS row
            ' are left out of this view. GetSolde and GetEtatTiers therefore never see them.
            cmd.CommandText = "CREATE VIEW [dbo].[Lst_EtatTiers_View] AS " &
                " SELECT        dbo.lst_Operations_EtatTiers_view.idTiers, dbo.lst_Operations_EtatTiers_view.date_operation, " &
                        " dbo.lst_Operations_EtatTiers_view.Libelle, dbo.lst_Operations_EtatTiers_view.montant,  " &
                        " dbo.lst_Operations_EtatTiers_view.versement, dbo.TIERS.nom AS Nom, " &
                        " dbo.lst_Operations_EtatTiers_view.idEffet, dbo.lst_Operations_EtatTiers_view.idReglement, " &
                        " dbo.TIERS.TypeTiers" &
                " FROM  dbo.lst_Operations_EtatTiers_view INNER JOIN " &
                        " dbo.TIERS ON dbo.lst_Operations_EtatTiers_view.idTiers = dbo.TIERS.ID "

            cmd.ExecuteNonQuery()


        Catch ex As Exception
            MessageBox.Show("Invalid " & ex.Message)
            Return False
        Finally

        End Try
        Return True
    End Function
End Module
