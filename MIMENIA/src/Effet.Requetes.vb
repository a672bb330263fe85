' Reads and updates documents in the Effet table and their lines in Ligne_effet, always through
' the shared connection Principale.con, which must already be open. ModifierEnteteEffet rewrites
' one header row inside a local transaction. The Get functions run parameterised SELECTs and
' return either a scalar or a DataTable filled by a SqlDataAdapter. GetStockSensBy_EffetID chains
' two lookups: from a document's type_effet to the OPERSTOCKSENS of the EFFET_TYPE row with that
' libelle. No error is rethrown; each method shows a message box and returns a fallback (False,
' Nothing, an empty string or 0), so callers must test for these values.
Imports System.Data.SqlClient
Imports System.Management
Imports System.Math
Imports System.IO.Ports

Partial Module Effet
    ''' <summary>
    ''' Overwrites every header column of the Effet row whose ID is IDEFFET in a single UPDATE, then
    ''' commits. The declared return type is String, so callers receive the text "True" on success
    ''' or "False" after a rollback, not a Boolean.
    ''' </summary>
    Public Function ModifierEnteteEffet(IDEFFET As Integer, ASSOCIE As String, TYPE_EFFET As String, NUM_EFFET As String, date_effet As Date,
                                    id_tiers As Integer, nom_tiers As String, montant_ht As Double,
                                    net_payer As Double, NET_LETTRES As String, mode As String, payement As Double, reste As Double, ancien_solde As Double, timbre As Double, TVA As Double,
                                    ris_pourcentage As Double, ris_chiffre As Double, observation As String, num_cheque As String, marge As Double, ByVal USER As String, ByVal Kilometrage As Integer, ByVal RoueSecours As Boolean, ByVal cric As Boolean,
                        ByVal manivelle As Boolean, ByVal posteRadio As Boolean, ByVal antenne As Boolean, ByVal DiversEquipement As String, ByVal EtatCarosserie As String,
                        ByVal Matricule As String, ByVal serie As String, ByVal Marque As String, ByVal Type As String, ByVal VidangeMoteur As Boolean, ByVal VidangeBoite As Boolean, ByVal FiltreAir As Boolean, ByVal FiltreGas As Boolean, ByVal FiltreHuile As Boolean,
                        ByVal Plaquettes As Boolean, ByVal KitEmbrayage As Boolean, ByVal KitDistribution As Boolean, ByVal Bougies As Boolean, ByVal Scanner As Boolean, ByVal FiltreClim As Boolean, ByVal AutreServices As String, ByVal TravauxUtiles As Boolean, ByVal Mecanicien As String, ByVal TypeHuile As String,
                        ByVal Date_Echeance As String, ByVal nombre_conteneur_dbl As Double, ByVal numero_conteneur_txt As String, ByVal numero_sceau_txt As String, ByVal id_livreur As String, ByVal nom_livreur As String, ByVal SOURCE_DEP As String,
                        ByVal DEST_DEP As String, ByVal PRODUCTIONPROD_ID As String,
                        ByVal PRODUCTIONLOT_ID As String, ByVal origin_id As String,
                        ByVal recu As Double, ByVal rendu As Double, ByVal pos_session_id As String) As String
        Dim cmd As SqlCommand
        cmd = Principale.con.CreateCommand()
        cmd.Connection = Principale.con
        Dim SQLtrans As SqlTransaction
        ' The transaction is opened on the shared connection, so any other command run on
        ' Principale.con before the commit or rollback must also carry SQLtrans. Otherwise
        ' SqlClient rejects it. The command below is therefore given the transaction explicitly.
        SQLtrans = Principale.con.BeginTransaction("ModifierEffetTransaction")
        cmd.Connection = Principale.con
        cmd.Transaction = SQLtrans
        Try
            ' type_effet is not in the SET list, so the document keeps its type. DATEUPD takes the
            ' server clock rather than the client's. An empty Date_Echeance writes the literal
            ' NULL into the SQL text, so the @DateEcheance value is then never read.
            cmd.CommandText = "UPDATE dbo.Effet SET associe = @ASSOCIE," &
                     "num_effet = @NUM_EFFET," &
                     "date_effet = @date_effet," &
                     "id_tiers = @id_tiers," &
                     "tiers = @nom_tiers," &
                     "montant_ht= @montant_ht," &
                     "net_payer= @net_payer," &
                     "net_lettres= @NET_LETTRES," &
                     "mode = @mode," &
                     "payement= @payement," &
                     "reste= @reste," &
                     "ancien_solde = @ancien_solde," &
                     "timbre = @timbre," &
                     "TVA = @TVA," &
                     "ris_pourcentage = @ris_pourcentage," &
                     "ris_chiffre = @ris_chiffre," &
                     "observation = @observation," &
                     "num_cheque = @num_cheque," &
                     "kilometrage = @Kilometrage," &
                     "RoueSecours = @RoueSecours," &
                     "cric = @cric," &
                     "manivelle = @manivelle," &
                     "posteRadio = @posteRadio," &
                     "antenne = @antenne," &
                     "DiversEquipement = @DiversEquipement," &
                     "EtatCarosserie = @EtatCarosserie," &
                     "Matricule = @Matricule," &
                     "serie = @serie," &
                     "Marque = @Marque," &
                     "Type = @Type," &
                     "VidangeMoteur=@VidangeMoteur," &
                     "[Vidange Boite]=@VidangeBoite," &
                     "FiltreAir=@FiltreAir," &
                     "FiltreGas=@FiltreGas," &
                     "FiltreHuile=@FiltreHuile," &
                     "Plaquettes=@Plaquettes," &
                     "KitEmbrayage=@KitEmbrayage," &
                     "KitDistribution = @KitDistribution," &
                     "Bougies=@Bougies," &
                     "Scanner=@Scanner ," &
                     "[Filtre Clim] = @FiltreClim," &
                     "AutreServices = @AutreServices," &
                     "TravauxUtiles = @TravauxUtiles," &
                     "Mecanicien = @Mecanicien," &
                     "TypeHuile=@TypeHuile," &
                     "USERUPD=@USER," &
                     "DATEUPD = GETDATE()," &
                     "Date_Echeance =" & If(Date_Echeance <> "", "@DateEcheance", "NULL") & ", " &
                     "nombre_conteneur = @nombre_conteneur, " &
                     "numero_conteneur = @numero_conteneur, " &
                     "numero_sceau= @numero_sceau , " &
                     "id_livreur = @id_livreur , " &
                     "livreur = @nom_livreur,  " &
                     "SOURCE_DEPID = @SOURCE_DEPID,  " &
                     "DEST_DEPID = @DEST_DEPID,  " &
                     "PRODUCTIONPROD_ID = @PRODUCTIONPROD_ID,  " &
                     "PRODUCTIONLOT_ID = @PRODUCTIONLOT_ID,
                                                     origin_id = @origin_id ,
                                                     recu = @recu,
                                                     rendu = @rendu,
                                                     pos_session_id = @pos_session_id  WHERE ID=@IDEFFET ;"

            ' Parameters are matched by name, so the order of these calls does not need to follow
            ' the SET list. AddWithValue infers the SQL type from each .NET value: Double gives
            ' float, Boolean gives bit and String gives nvarchar.
            cmd.Parameters.AddWithValue("@IDEFFET", IDEFFET)
            cmd.Parameters.AddWithValue("@ASSOCIE", ASSOCIE)
            cmd.Parameters.AddWithValue("@TYPE_EFFET", TYPE_EFFET)
            cmd.Parameters.AddWithValue("@NUM_EFFET", NUM_EFFET)
            cmd.Parameters.AddWithValue("@date_effet", date_effet)
            cmd.Parameters.AddWithValue("@id_tiers", id_tiers)
            cmd.Parameters.AddWithValue("@nom_tiers", nom_tiers)
            cmd.Parameters.AddWithValue("@montant_ht", montant_ht)
            cmd.Parameters.AddWithValue("@net_payer", net_payer)
            cmd.Parameters.AddWithValue("@NET_LETTRES", NET_LETTRES)
            cmd.Parameters.AddWithValue("@mode", mode)
            cmd.Parameters.AddWithValue("@payement", payement)
            cmd.Parameters.AddWithValue("@reste", reste)
            cmd.Parameters.AddWithValue("@ancien_solde", ancien_solde)
            cmd.Parameters.AddWithValue("@timbre", timbre)
            cmd.Parameters.AddWithValue("@TVA", TVA)
            cmd.Parameters.AddWithValue("@ris_pourcentage", ris_pourcentage)
            cmd.Parameters.AddWithValue("@ris_chiffre", ris_chiffre)
            cmd.Parameters.AddWithValue("@observation", observation)
            cmd.Parameters.AddWithValue("@num_cheque", num_cheque)
            cmd.Parameters.AddWithValue("@USER", USER)

            cmd.Parameters.AddWithValue("@Kilometrage", Kilometrage)
            cmd.Parameters.AddWithValue("@RoueSecours", RoueSecours)
            cmd.Parameters.AddWithValue("@cric", cric)
            cmd.Parameters.AddWithValue("@manivelle", manivelle)
            cmd.Parameters.AddWithValue("@posteRadio", posteRadio)
            cmd.Parameters.AddWithValue("@antenne", antenne)
            cmd.Parameters.AddWithValue("@DiversEquipement", DiversEquipement)
            cmd.Parameters.AddWithValue("@VidangeMoteur", VidangeMoteur)
            cmd.Parameters.AddWithValue("@EtatCarosserie", EtatCarosserie)
            cmd.Parameters.AddWithValue("@Matricule", Matricule)
            cmd.Parameters.AddWithValue("@serie", serie)
            cmd.Parameters.AddWithValue("@Marque", Marque)
            cmd.Parameters.AddWithValue("@Type", Type)
            cmd.Parameters.AddWithValue("@VidangeBoite", VidangeBoite)
            cmd.Parameters.AddWithValue("@FiltreAir", FiltreAir)
            cmd.Parameters.AddWithValue("@FiltreGas", FiltreGas)
            cmd.Parameters.AddWithValue("@FiltreHuile", FiltreHuile)
            cmd.Parameters.AddWithValue("@Plaquettes", Plaquettes)
            cmd.Parameters.AddWithValue("@KitEmbrayage", KitEmbrayage)
            cmd.Parameters.AddWithValue("@KitDistribution", KitDistribution)
            cmd.Parameters.AddWithValue("@Bougies", Bougies)
            cmd.Parameters.AddWithValue("@Scanner", Scanner)
            cmd.Parameters.AddWithValue("@FiltreClim", FiltreClim)
            cmd.Parameters.AddWithValue("@AutreServices", AutreServices)
            cmd.Parameters.AddWithValue("@TravauxUtiles", TravauxUtiles)
            cmd.Parameters.AddWithValue("@Mecanicien", Mecanicien)
            cmd.Parameters.AddWithValue("@TypeHuile", TypeHuile)
            ' Date_Echeance is passed as text. When it is used, SQL Server converts it to the
            ' column's type, so the string must be in a format the server can parse, or the UPDATE
            ' fails and is rolled back.
            cmd.Parameters.AddWithValue("@DateEcheance", Date_Echeance)


            cmd.Parameters.AddWithValue("@nombre_conteneur", nombre_conteneur_dbl)
            cmd.Parameters.AddWithValue("@numero_conteneur", numero_conteneur_txt)
            cmd.Parameters.AddWithValue("@numero_sceau", numero_sceau_txt)
            cmd.Parameters.AddWithValue("@id_livreur", id_livreur)
            cmd.Parameters.AddWithValue("@nom_livreur", nom_livreur)
            cmd.Parameters.AddWithValue("@SOURCE_DEPID", SOURCE_DEP)
            cmd.Parameters.AddWithValue("@DEST_DEPID", DEST_DEP)
            cmd.Parameters.AddWithValue("@PRODUCTIONPROD_ID", PRODUCTIONPROD_ID)
            cmd.Parameters.AddWithValue("@PRODUCTIONLOT_ID", PRODUCTIONLOT_ID)
            cmd.Parameters.AddWithValue("@origin_id", origin_id)
            cmd.Parameters.AddWithValue("@recu", recu)
            cmd.Parameters.AddWithValue("@rendu", rendu)
            ' An empty session id becomes DBNull, so the column is stored as SQL NULL rather than
            ' as an empty string.
            cmd.Parameters.AddWithValue("@pos_session_id", If(pos_session_id <> "", pos_session_id, DBNull.Value))
            ' If no row has this ID, the UPDATE affects zero rows without raising an error, and
            ' the method still commits and reports success.
            cmd.ExecuteNonQuery()
            SQLtrans.Commit()
            Return True
        Catch ex As Exception

            ' Rollback discards the UPDATE, leaving the row exactly as it was before the call. The
            ' message box is then the only sign of the failure.
            SQLtrans.Rollback()
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
    End Function

    ''' <summary>
    ''' Returns the type_effet of one document. It gives "" when the query throws and Nothing when
    ''' no row has that ID.
    ''' </summary>
    Public Function GetType_Effet_ID(ByVal id As String) As String
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Dim table As New DataTable
        Dim type_effet As String = ""
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT type_effet FROM EFFET WHERE ID = @ID ;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", id)
            ' ExecuteScalar returns the first column of the first row, or Nothing when there is no
            ' row. A NULL type_effet arrives as DBNull, and converting it to String throws, which
            ' leads to the catch with type_effet still "".
            type_effet = cmd.ExecuteScalar
            Return type_effet
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return type_effet
        Finally
        End Try
    End Function

    ''' <summary>
    ''' Converts a document ID into its stock direction by reading its type_effet and then the
    ''' OPERSTOCKSENS of the EFFET_TYPE row with that libelle. It returns 0 if either lookup fails.
    ''' </summary>
    Public Function GetStockSensBy_EffetID(ByVal id As String) As Double
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Dim table As New DataTable
        Dim StockSens As Double = 0
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT type_effet FROM EFFET WHERE ID = @ID ;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", id)
            ' The same command object is reused for both queries. That is why the parameters are
            ' cleared before the second one, which expects @type_effet instead of @ID.
            Dim type = cmd.ExecuteScalar()

            cmd.CommandText = "SELECT OPERSTOCKSENS FROM EFFET_TYPE WHERE libelle = @type_effet ;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@type_effet", type)
            ' A missing EFFET_TYPE row makes ExecuteScalar return Nothing, which VB converts to 0.
            ' A NULL OPERSTOCKSENS gives DBNull, whose conversion throws, so the method again
            ' returns 0 after the message.
            StockSens = cmd.ExecuteScalar()

            Return StockSens
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return StockSens
        Finally
        End Try
    End Function

    ''' <summary>
    ''' Looks up quantite by the ID of a LIGNE_EFFET row, not by its EFFETID. It returns 0 when no
    ''' row matches or on error.
    ''' </summary>
    Public Function GetQteStock_By_EffetID(ByVal id As String) As Double
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Dim quantite As Double = 0
        Try
            cmd.Connection = Principale.con
            ' ID identifies a single line, so at most one quantite is expected. ExecuteScalar
            ' would take the first one anyway.
            cmd.CommandText = "SELECT quantite FROM LIGNE_EFFET WHERE ID = @ID ;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", id)
            quantite = cmd.ExecuteScalar()
            Return quantite
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return quantite
        Finally
        End Try
    End Function

    ''' <summary>
    ''' Returns every column of the Effet row with this ID. A missing ID gives an empty table with
    ''' its columns, while an error gives Nothing.
    ''' </summary>
    Public Function GetEffetByID(ByVal id As String) As DataTable
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Dim table As New DataTable
        Try
            cmd.Connection = Principale.con
            cmd = New SqlCommand("SELECT * from Effet WHERE ID=@ID;", Principale.con)
            cmd.Parameters.AddWithValue("@ID", id.ToString)
            Dim da As New SqlDataAdapter(cmd)
            ' Fill opens and closes the connection only if it was closed. With Principale.con
            ' already open, the connection is left open afterwards.
            da.Fill(table)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return table
    End Function

    ''' <summary>
    ''' Returns all lines whose EFFETID equals id, in the order the server returns them. The result
    ''' is empty when the document has no lines and Nothing on error.
    ''' </summary>
    Public Function Get_Ligne_Effet_ByID(ByVal id As String) As DataTable
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Dim table As New DataTable
        Try
            cmd.Connection = Principale.con
            cmd = New SqlCommand("SELECT * from Ligne_effet WHERE EFFETID= @ID;", Principale.con)
            cmd.Parameters.AddWithValue("@ID", id)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(table)
            Return table
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
    End Function

    ''' <summary>
    ''' Returns at most one line: the Ligne_effet row whose own ID is idLigne.
    ''' </summary>
    Public Function Get_Ligne_Effet_ByIDLigne(ByVal idLigne As String) As DataTable
        Dim cmd As New SqlCommand
        Dim table As New DataTable
        Try
            cmd.Connection = Principale.con
            cmd = New SqlCommand("SELECT * from Ligne_effet WHERE ID= @ID;", Principale.con)
            cmd.Parameters.AddWithValue("@ID", idLigne)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(table)
            Return table
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
    End Function

    ''' <summary>
    ''' Returns every line with an exact match on reference, possibly spanning several documents. No
    ''' wildcard is added, so a partial reference finds nothing.
    ''' </summary>
    Public Function Get_Ligne_Effet_ByReference(ByVal reference As String) As DataTable
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Dim table As New DataTable
        Try
            cmd.Connection = Principale.con
            cmd = New SqlCommand("SELECT * from Ligne_effet WHERE reference=@reference;", Principale.con)
            cmd.Parameters.AddWithValue("@reference", reference)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(table)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return table
    End Function

    ''' <summary>
    ''' Returns the lines of several documents in one query, with fixed column aliases (Prix, HT)
    ''' and an IdReglement column that is always NULL. Callers can then fill that column themselves.
    ''' </summary>
    Public Function Get_Ligne_Effet_ByIDS(ByVal ids() As String) As DataTable
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Dim table As New DataTable
        Try
            cmd.Connection = Principale.con
            Dim strSQL As String = ""
            Dim distinctIds As New List(Of String)
            ' Duplicate ids are skipped, and each distinct one gets a numbered placeholder. For
            ' example, {"5","7","5"} produces "@ID0,@ID1" bound to 5 and 7. An empty array
            ' produces "IN ()", which SQL Server rejects, so the method then returns Nothing.
            For i = 0 To ids.Length - 1
                If Not distinctIds.Contains(ids(i)) Then
                    If distinctIds.Count > 0 Then
                        strSQL = strSQL + ","
                    End If
                    strSQL = strSQL & "@ID" & distinctIds.Count
                    distinctIds.Add(ids(i))
                End If
            Next
            cmd = New SqlCommand("SELECT  num, Designation, Quantite, prix_u as Prix, montant_ht as HT, EFFETID,NULL as IdReglement from Ligne_effet WHERE EFFETID IN (" & strSQL & ");", Principale.con)
            For i = 0 To distinctIds.Count - 1
                ' A Nothing entry is bound as "" because AddWithValue cannot infer a type from
                ' Nothing. Such an entry then matches no EFFETID.
                cmd.Parameters.AddWithValue("@ID" & i, If(distinctIds(i), ""))
            Next
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(table)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return table
    End Function

    ''' <summary>
    ''' Returns the consumption rows of every line of one document, joined to their Ligne_effet row.
    ''' Because of SELECT *, both tables' columns are present, and the adapter adds a numeric suffix
    ''' to duplicated names such as ID.
    ''' </summary>
    Public Function Get_Ligne_Effet_Consommation_ByEFFETID(ByVal id As String) As DataTable
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Dim table As New DataTable
        Try
            cmd.Connection = Principale.con
            cmd = New SqlCommand("SELECT * from Ligne_effet_Consommation LC INNER JOIN LIGNE_EFFET LE ON  LC.LIGNE_EFFETID = LE.ID
                                  WHERE LE.EFFETID=@ID;", Principale.con)
            cmd.Parameters.AddWithValue("@ID", id.ToString)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(table)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return table
    End Function

    ''' <summary>
    ''' Builds the document list for a screen. The SQL text gains optional AND clauses depending on
    ''' which filters are non-empty, and the rows are ordered newest date_effet first.
    ''' </summary>
    Public Function GetList(ByVal Libelle As String, ByVal Date_debut As Date, ByVal Date_fin As Date, ByVal Type_effet As String, ByVal Valide As Boolean, ByVal TYPE_OPERATION As String, ByVal tiers_id As String, ByVal utilisateur As String) As DataTable
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Dim table As New DataTable
        Try
            Date_debut = Date_debut.Date
            ' This widens the range to whole days. The start becomes midnight and the end becomes
            ' 23:59:59 of its day, so a Date_fin of 14:30 still includes documents dated later
            ' that same day.
            Date_fin = Date_fin.Date.AddDays(1).AddSeconds(-1)
            cmd.Connection = Principale.con
            Dim type_effet_condition As String = ""
            ' An empty Type_effet does not mean "all types". It falls back to every libelle in
            ' Effet_type whose type_operation equals TYPE_OPERATION, so both being empty returns
            ' no rows.
            If Type_effet <> "" Then
                type_effet_condition = " AND type_effet = @TYPE_EFFET "
            Else
                type_effet_condition = " AND type_effet IN (SELECT Libelle From Effet_type where type_operation=@TYPE_OPERATION)  "
            End If
            Dim Valide_condition As String = ""
            ' Valide only narrows the list. False shows validated and unvalidated documents
            ' together, not only unvalidated ones.
            If Valide Then
                Valide_condition = " AND Valider = 1 "
            End If
            Dim tiers_condition As String = ""
            If tiers_id <> "" Then
                tiers_condition = " AND id_tiers=@TIERSID "
            End If
            Dim utilisateur_condition As String = ""
            If utilisateur <> "" Then
                utilisateur_condition = " AND USERUPD =@USERUPD "
            End If
            ' Every parameter below is added even when its clause was left out. SQL Server ignores
            ' the unused ones, so they do no harm.
            cmd = New SqlCommand("SELECT ID,num_effet AS 'N°',type_effet AS 'Type',date_effet AS 'Date',date_echeance AS 'Echéance',id_tiers,tiers AS 'Tiers',livreur as 'Livreur',montant_ht AS 'HT',net_payer AS 'TTC',mode AS 'Mode',payement AS 'Paiement', reste AS 'Reste', TVA, ris_chiffre AS 'RIS',ris_pourcentage AS 'RIS%', Valider,Associe,USERUPD as Utilisateur " &
                                 " FROM  Effet WHERE  date_effet Between @Date_Debut AND @Date_Fin  AND   ( num_effet LIKE @LIBELLE  OR Associe LIKE @LIBELLE) " & type_effet_condition & Valide_condition & tiers_condition & utilisateur_condition & "  ORDER BY date_effet DESC;", Principale.con)
            cmd.Parameters.AddWithValue("@Date_Debut", Date_debut)
            cmd.Parameters.AddWithValue("@Date_Fin", Date_fin)
            ' The text is wrapped in % on both sides, so an empty Libelle becomes "%%". That
            ' matches any num_effet or Associe that is not NULL.
            cmd.Parameters.AddWithValue("@LIBELLE", "%" & Libelle & "%")
            cmd.Parameters.AddWithValue("@TYPE_EFFET", If(Type_effet, ""))
            cmd.Parameters.AddWithValue("@TYPE_OPERATION", If(TYPE_OPERATION, ""))
            cmd.Parameters.AddWithValue("@TIERSID", tiers_id)
            cmd.Parameters.AddWithValue("@USERUPD", utilisateur)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(table)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return table
    End Function

    ''' <summary>
    ''' Lists documents whose ENATTENTE flag is set. When current_preparation is non-empty, that
    ''' document is excluded, so the one being edited does not appear among the others.
    ''' </summary>
    Public Function GetListEnAttente(ByVal TYPE_OPERATION As String, ByVal current_preparation As String) As DataTable
        Dim cmd As New SqlCommand
        Dim table As New DataTable
        Try
            cmd.Connection = Principale.con
            Dim type_regulation_condition As String = ""
            type_regulation_condition = " AND type_effet IN (SELECT Libelle From Effet_type where type_operation='" & TYPE_OPERATION & "')  "
            type_regulation_condition = ""
            If current_preparation <> "" Then
                type_regulation_condition = " AND id <> @current_id "
            End If
            ' Documents with ENATTENTE set are listed, whatever sale form held them, in no fixed order.
            cmd.CommandText = "SELECT ID,num_effet AS 'N°',date_effet AS 'Date e.',id_tiers,tiers AS 'Tiers',net_payer AS 'TTC',ris_chiffre AS 'RIS',ris_pourcentage AS 'RIS%' " &
                                    " FROM  Effet WHERE  ENATTENTE = @ENATTENTE " & type_regulation_condition & " ;"

            ' @current_id is always bound, but it is only read when the exclusion clause was added
            ' above.
            cmd.Parameters.AddWithValue("@current_id", current_preparation)
            cmd.Parameters.AddWithValue("@ENATTENTE", True)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(table)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return table
    End Function

    ''' <summary>
    ''' Searches counter documents (type_effet 'Comptoir') by number, newest first. The number
    ''' filter is applied through the subquery on Effet_type.
    ''' </summary>
    Public Function GetListByNumber(ByVal Numero As String) As DataTable
        Dim cmd As New SqlCommand
        Dim table As New DataTable
        Try
            cmd.Connection = Principale.con
            Dim type_regulation_condition As String = ""
            type_regulation_condition = " AND type_effet IN (SELECT Libelle From Effet_type where num_effet LIKE @NUMERO)  "

            cmd.CommandText = "SELECT ID,num_effet AS 'N°',date_effet AS 'Date e.',id_tiers,tiers AS 'Tiers',net_payer AS 'TTC',ris_chiffre AS 'RIS',ris_pourcentage AS 'RIS%' " &
                                    " FROM  Effet WHERE  type_effet='Comptoir' " & type_regulation_condition & " ORDER BY  Date_effet DESC ;"
            ' Numero is wrapped in % on both sides, so any number containing the text matches.
            ' Empty text matches every non-NULL number.
            cmd.Parameters.AddWithValue("@NUMERO", "%" & Numero & "%")

            Dim da As New SqlDataAdapter(cmd)
            da.Fill(table)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return table
    End Function


End Module
