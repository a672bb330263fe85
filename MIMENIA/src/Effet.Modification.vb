' Saves an edited effet and its grid lines inside one SQL Server transaction on the shared
' Principale.con connection, keeping stock, lots, sizes, reservations and the linked invoiced or
' delivered quantities in step with the lines. Modifier first rewrites the EFFET header, then
' reads the effet type's stock direction and operation kind, then walks LigneVente. Rows without
' an IDLigne are inserted under a sequence id and booked; rows marked to_update have their stored
' quantity reversed, then the new values are written and booked again. One SqlCommand carries
' every statement, so each step clears and rebinds its parameters, and the whole save commits or
' rolls back as one unit. After commit, the ids given to new rows are handed to RenvoyerIDLignes.
Imports System.Data.SqlClient

Partial Module Effet


#Region "FONCTIONS MODIFICATION EFFET"

    ''' <summary>
    ''' Updates effet IDEFFET from the header arguments and the rows of LigneVente, optionally
    ''' adding consumption rows from LigneConsommation. Principale.con must already be open, because
    ''' BeginTransaction is called on it directly. The String result carries True after commit or
    ''' False after rollback, the Boolean being converted to text. TYPE_EFFET is bound as a
    ''' parameter, but type_effet is not in the SET list, so the type already stored on the effet
    ''' governs all the stock logic below.
    ''' </summary>
    Public Function Modifier(ByVal IDEFFET As Integer,
                 ByVal ASSOCIE As String,
                 ByVal TYPE_EFFET As String,
                 ByVal NUM_EFFET As String,
                 ByVal date_effet As Date,
                 ByVal id_tiers As Integer,
                 ByVal nom_tiers As String,
                 ByVal montant_ht As Double,
                 ByVal net_payer As Double,
                 ByVal NET_LETTRES As String,
                 ByVal mode As String,
                 ByVal payement As Double,
                 ByVal reste As Double,
                 ByVal ancien_solde As Double,
                 ByVal timbre As Double,
                 ByVal TVA As Double,
                 ByVal ris_pourcentage As Double,
                 ByVal ris_chiffre As Double,
                 ByVal observation As String,
                 ByVal num_cheque As String,
                 ByVal marge As Double,
                 ByVal USER As String, Kilometrage As Integer,
                 ByVal RoueSecours As Boolean,
                 ByVal cric As Boolean,
                 ByVal manivelle As Boolean,
                 ByVal posteRadio As Boolean,
                 ByVal antenne As Boolean,
                 ByVal DiversEquipement As String,
                 ByVal EtatCarosserie As String,
                 ByVal Matricule As String,
                 ByVal serie As String,
                 ByVal Marque As String,
                 ByVal Type As String,
                 ByVal VidangeMoteur As Boolean,
                 ByVal VidangeBoite As Boolean,
                 ByVal FiltreAir As Boolean,
                 ByVal FiltreGas As Boolean,
                 ByVal FiltreHuile As Boolean,
                 ByVal Plaquettes As Boolean,
                 ByVal KitEmbrayage As Boolean,
                 ByVal KitDistribution As Boolean,
                 ByVal Bougies As Boolean,
                 ByVal Scanner As Boolean,
                 ByVal FiltreClim As Boolean,
                 ByVal AutreServices As String,
                 ByVal TravauxUtiles As Boolean,
                 ByVal Mecanicien As String,
                 ByVal TypeHuile As String, ByVal LigneVente As DataGridView,
                 ByVal Date_Echeance As String,
                 ByVal nombre_conteneur_dbl As Double,
                 ByVal numero_conteneur_txt As String,
                 ByVal numero_sceau_txt As String, ByVal id_livreur As String, ByVal nom_livreur As String, ByVal SOURCE_DEP As String, ByVal DEST_DEP As String, ByVal PRODUCTIONPROD_ID As String, ByVal PRODUCTIONLOT_ID As String, ByVal origin_id As String, ByVal recu As Double, ByVal rendu As Double, ByVal pos_session_id As String, Optional ByVal LigneConsommation As DataGridView = Nothing) As String

        ' A single command object is reused for the header update and for every per-line
        ' statement. That is why each later block begins with Parameters.Clear before binding;
        ' otherwise names left over from the previous statement would stay attached.
        Dim CMD As SqlCommand = Principale.con.CreateCommand
        CMD.Connection = Principale.con
        ' The transaction spans everything below. SqlClient refuses to run a command on a
        ' connection that has a pending local transaction unless the command's Transaction is set,
        ' so the assignment that follows must happen before the first ExecuteNonQuery.
        Dim MyTrans As SqlTransaction = Principale.con.BeginTransaction("ModifierEffetTransaction")
        CMD.Connection = Principale.con
        CMD.Transaction = MyTrans

        Try

            ' Rewrites every header column from the arguments and stamps the update date with the
            ' server clock. Because type_effet is not set here, the reads further down still see
            ' the stored type. associe is read back after this update, so it reflects the ASSOCIE
            ' passed in. Date_Echeance is spliced in as either the parameter name or the literal
            ' NULL: an empty string stores NULL, and any other text is sent through @DateEcheance
            ' as given.
            CMD.CommandText = "UPDATE dbo.Effet SET " &
            "associe = @ASSOCIE," &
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
            "kilometrage = @Kilometrage,RoueSecours = @RoueSecours," &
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
            "livreur = @nom_livreur, " &
            " SOURCE_DEPID = @SOURCE_DEPID, " &
            " DEST_DEPID = @DEST_DEPID, " &
            " PRODUCTIONPROD_ID = @PRODUCTIONPROD_ID, " &
            " PRODUCTIONLOT_ID = @PRODUCTIONLOT_ID,
                                                     origin_id = @origin_id ,
                                                     recu = @recu,
                                                     rendu = @rendu,
                                                     pos_session_id = @pos_session_id " &
            " WHERE ID=@IDEFFET ;"

            ' Parameters are bound by name, so their order here need not follow the SET list.
            ' AddWithValue takes each SQL type from the .NET value: Double arguments go as float,
            ' Boolean ones as bit, and strings as Unicode text.
            CMD.Parameters.AddWithValue("@IDEFFET", IDEFFET)
            CMD.Parameters.AddWithValue("@ASSOCIE", ASSOCIE)
            CMD.Parameters.AddWithValue("@TYPE_EFFET", TYPE_EFFET)
            CMD.Parameters.AddWithValue("@NUM_EFFET", NUM_EFFET)
            CMD.Parameters.AddWithValue("@date_effet", date_effet)
            CMD.Parameters.AddWithValue("@id_tiers", id_tiers)
            CMD.Parameters.AddWithValue("@nom_tiers", nom_tiers)
            CMD.Parameters.AddWithValue("@montant_ht", montant_ht)
            CMD.Parameters.AddWithValue("@net_payer", net_payer)
            CMD.Parameters.AddWithValue("@NET_LETTRES", NET_LETTRES)
            CMD.Parameters.AddWithValue("@mode", mode)
            CMD.Parameters.AddWithValue("@payement", payement)
            CMD.Parameters.AddWithValue("@reste", reste)
            CMD.Parameters.AddWithValue("@ancien_solde", ancien_solde)
            CMD.Parameters.AddWithValue("@timbre", timbre)
            CMD.Parameters.AddWithValue("@TVA", TVA)
            CMD.Parameters.AddWithValue("@ris_pourcentage", ris_pourcentage)
            CMD.Parameters.AddWithValue("@ris_chiffre", ris_chiffre)
            CMD.Parameters.AddWithValue("@observation", observation)
            CMD.Parameters.AddWithValue("@num_cheque", num_cheque)
            ' @USER fills USERUPD. The update date beside it comes from GETDATE() on the server,
            ' not from the client clock.
            CMD.Parameters.AddWithValue("@USER", USER)
            CMD.Parameters.AddWithValue("@Kilometrage", Kilometrage)
            CMD.Parameters.AddWithValue("@RoueSecours", RoueSecours)
            CMD.Parameters.AddWithValue("@cric", cric)
            CMD.Parameters.AddWithValue("@manivelle", manivelle)
            CMD.Parameters.AddWithValue("@posteRadio", posteRadio)
            CMD.Parameters.AddWithValue("@antenne", antenne)
            CMD.Parameters.AddWithValue("@DiversEquipement", DiversEquipement)
            CMD.Parameters.AddWithValue("@VidangeMoteur", VidangeMoteur)
            CMD.Parameters.AddWithValue("@EtatCarosserie", EtatCarosserie)
            CMD.Parameters.AddWithValue("@Matricule", Matricule)
            CMD.Parameters.AddWithValue("@serie", serie)
            CMD.Parameters.AddWithValue("@Marque", Marque)
            CMD.Parameters.AddWithValue("@Type", Type)
            CMD.Parameters.AddWithValue("@VidangeBoite", VidangeBoite)
            CMD.Parameters.AddWithValue("@FiltreAir", FiltreAir)
            CMD.Parameters.AddWithValue("@FiltreGas", FiltreGas)
            CMD.Parameters.AddWithValue("@FiltreHuile", FiltreHuile)
            CMD.Parameters.AddWithValue("@Plaquettes", Plaquettes)
            CMD.Parameters.AddWithValue("@KitEmbrayage", KitEmbrayage)
            CMD.Parameters.AddWithValue("@KitDistribution", KitDistribution)
            CMD.Parameters.AddWithValue("@Bougies", Bougies)
            CMD.Parameters.AddWithValue("@Scanner", Scanner)
            CMD.Parameters.AddWithValue("@FiltreClim", FiltreClim)
            CMD.Parameters.AddWithValue("@AutreServices", AutreServices)
            CMD.Parameters.AddWithValue("@TravauxUtiles", TravauxUtiles)
            CMD.Parameters.AddWithValue("@Mecanicien", Mecanicien)
            CMD.Parameters.AddWithValue("@TypeHuile", TypeHuile)
            ' Bound even when the SET text uses NULL instead; in that case the statement simply
            ' never refers to it.
            CMD.Parameters.AddWithValue("@DateEcheance", Date_Echeance)
            CMD.Parameters.AddWithValue("@nombre_conteneur", nombre_conteneur_dbl)
            CMD.Parameters.AddWithValue("@numero_conteneur", numero_conteneur_txt)
            CMD.Parameters.AddWithValue("@numero_sceau", numero_sceau_txt)
            CMD.Parameters.AddWithValue("@id_livreur", id_livreur)
            CMD.Parameters.AddWithValue("@nom_livreur", nom_livreur)
            CMD.Parameters.AddWithValue("@SOURCE_DEPID", SOURCE_DEP)
            CMD.Parameters.AddWithValue("@DEST_DEPID", DEST_DEP)
            CMD.Parameters.AddWithValue("@PRODUCTIONPROD_ID", PRODUCTIONPROD_ID)
            CMD.Parameters.AddWithValue("@PRODUCTIONLOT_ID", PRODUCTIONLOT_ID)
            CMD.Parameters.AddWithValue("@origin_id", origin_id)
            CMD.Parameters.AddWithValue("@recu", recu)
            CMD.Parameters.AddWithValue("@rendu", rendu)
            ' An empty pos_session_id is stored as NULL rather than as empty text; any other value
            ' is stored as given.
            CMD.Parameters.AddWithValue("@pos_session_id", If(
                pos_session_id <> "",
                pos_session_id,
                DBNull.Value
            ))
            ' If no EFFET row has ID = IDEFFET, nothing is updated and no error is raised, and the
            ' line processing below still runs against that id.
            CMD.ExecuteNonQuery()

            'DETAIL LIGNE D'ANCIEN EFFET

            Dim ID_LIGNE_EFFET = ""
            ' Maps a grid row index to the id drawn for that row from the sequence, and is filled
            ' only for newly inserted rows. For example, if rows 0 and 3 are new, it ends with
            ' keys 0 and 3. It is passed on only after a successful commit.
            Dim idsLignes As New Dictionary(Of Integer, Object)
            ' Signed stock multiplier taken from EFFET_TYPE. It stays 0 when the type row is
            ' missing or NULL; then every stock update below adds zero, and no STOCK_MOVE row is
            ' written.
            Dim OPERSTOCKSENS = 0
            Dim _EFFET_TYPE = ""
            Dim _EFFET_ASSOCIE = ""
            Dim Type_operation As String = ""
            ' Discounted purchase price of the current row. It is reset to 0 at the start of each
            ' processed row and given a value only for achat operations.
            Dim ANCIEN_PRIX_ACHAT_DEV As Double = 0

            ''''''''''''''''' from effet_type''''''''''''''''''''
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''
            CMD.CommandText = "SELECT OPERSTOCKSENS FROM EFFET_TYPE WHERE libelle = (SELECT type_effet FROM EFFET WHERE ID = @EFFETID)"
            ' The type is found through the effet as stored, not through the TYPE_EFFET argument.
            ' If several EFFET_TYPE rows share that libelle, ExecuteScalar returns only the first
            ' column of the first row returned.
            CMD.Parameters.Clear()
            CMD.Parameters.AddWithValue("@EFFETID", IDEFFET)

            Dim OPERSTOCKSENS_res = CMD.ExecuteScalar()

            ' Both checks matter. ExecuteScalar gives Nothing when no row matches and DBNull when
            ' the column is NULL; either one leaves the direction at 0.
            If OPERSTOCKSENS_res IsNot Nothing AndAlso Not IsDBNull(OPERSTOCKSENS_res) Then
                OPERSTOCKSENS = Convert.ToInt32(OPERSTOCKSENS_res)
            End If
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''


            'RECUPERER TYPE EFFET
            CMD.CommandText = "SELECT type_effet FROM EFFET WHERE ID = @EFFETID"
            ' The stored type is kept as text and compared later to fixed names such as Commande
            ' client, Facture de vente and Bon de livraison. A stored type spelled any other way
            ' takes none of those branches.
            CMD.Parameters.Clear()
            CMD.Parameters.AddWithValue("@EFFETID", IDEFFET)
            Dim TYPE_EFFET_res = CMD.ExecuteScalar()
            If TYPE_EFFET_res IsNot Nothing Then
                _EFFET_TYPE = TYPE_EFFET_res.ToString()
            End If

            'RECUPERER ASSOCIE
            CMD.CommandText = "SELECT associe FROM EFFET WHERE ID = @EFFETID"
            ' The associated effet id is read after the header update, so it is the ASSOCIE value
            ' just written. It selects which effet's lines receive the QT_INVOICED or QT_DELIVERED
            ' changes.
            CMD.Parameters.Clear()
            CMD.Parameters.AddWithValue("@EFFETID", IDEFFET)
            Dim _EFFET_ASSOCIE_res = CMD.ExecuteScalar()
            If _EFFET_ASSOCIE_res IsNot Nothing Then
                _EFFET_ASSOCIE = _EFFET_ASSOCIE_res.ToString()
            End If

            'RECUPERER Type_operation
            CMD.CommandText = "SELECT Type_operation FROM EFFET_TYPE WHERE libelle = @EFFET_TYPE"
            ' Looks up the operation kind by the type name just read. With no match,
            ' Type_operation stays empty and the purchase-price branch never runs.
            CMD.Parameters.Clear()
            CMD.Parameters.AddWithValue("@EFFET_TYPE", _EFFET_TYPE)
            Dim Type_operation_res = CMD.ExecuteScalar()
            If Type_operation_res IsNot Nothing Then
                ' Lower-cased so that a stored Achat or ACHAT still matches the achat test inside
                ' the loop.
                Type_operation = Type_operation_res.ToString().ToLower()
            End If


            ' Each grid row is handled on its own and falls into one of three cases. A row with no
            ' IDLigne is a new line; a row with an IDLigne and a non-empty to_update cell is an
            ' edited line; any other row is left as stored, with no stock effect. With zero rows,
            ' only the header is saved.
            For i As Integer = 0 To LigneVente.RowCount - 1

                ' Comparing the text to Nothing is also true for empty text, so an IDLigne cell
                ' holding an empty string counts as a new line, just like an unset cell.
                If IsNothing(LigneVente.Item("IDLigne", i).Value) OrElse LigneVente.Item("IDLigne", i).Value.ToString() = Nothing Then

                    '!---------------------NOUVELLE LIGNE ----------------------!
                    ' The line's id is drawn from seq_LigneEffetId first and written with the line, so
                    ' it is this line's id whoever else saves at the same time.
                    CMD.CommandText = "SELECT NEXT VALUE FOR seq_LigneEffetId ;"
                    ' The scalar is converted to text on assignment and later bound as @ID. The
                    ' value stays consumed even if the transaction later rolls back, because SQL
                    ' Server sequences are not rolled back with the transaction.
                    ID_LIGNE_EFFET = CMD.ExecuteScalar
                    CMD.CommandText = " INSERT INTO LIGNE_EFFET (ID,EFFETID,num_effet ,num,id_article,reference,Designation,Quantite,Poids,Carton,prix_u,tva,ris,montant_ht,unite,CodeBarre," &
                    "Palette,PMP,U_carton,cart_Palet,U_Poids,TTC,MONTANT_TVA,RIS_CHIFFRE,PREPARER,LOTID,LOTCODE,DATEPEREMP,U_Poids_net,
                                                            Poids_net,NBR_UNITE,DATEALERT,stockTailleID) VALUES (@ID,@EFFETID,@num_effet ,@num,@id_article,@reference,@Designation,@Quantite,@Poids,@Carton,@prix_u,@tva,@ris,@montant_ht,@unite,@CodeBarre," &
                    "@Palette,@PMP,@U_carton,@cart_Palet,@U_Poids,@TTC,@MONTANT_TVA,@RIS_CHIFFRE,@PREPARER,@LOTID,@LOTCODE,@DATEPEREMP,@U_Poids_net,
                                                            @Poids_net,@NBR_UNITE,@DATEALERT,@stockTailleID);"

                    ' Rebinds from scratch: the effet id and number come from the arguments, and
                    ' everything else comes from row i of the grid.
                    CMD.Parameters.Clear()
                    CMD.Parameters.AddWithValue("@ID", ID_LIGNE_EFFET)
                    CMD.Parameters.AddWithValue("@EFFETID", IDEFFET)
                    CMD.Parameters.AddWithValue("@num_effet", NUM_EFFET)
                    CMD.Parameters.AddWithValue("@num", LigneVente.Item("num", i).Value)
                    ' A DBNull or empty article cell is stored as NULL. LIGNE_ID_ARTICLE then
                    ' becomes empty text below, so no STOCK_MOVE row is written for such a line.
                    CMD.Parameters.AddWithValue("@id_article", If((Not IsDBNull(LigneVente.Item("id_article", i).Value) AndAlso LigneVente.Item("id_article", i).Value.ToString() <> Nothing), LigneVente.Item("id_article", i).Value, DBNull.Value))
                    CMD.Parameters.AddWithValue("@reference", LigneVente.Item("reference", i).Value)
                    CMD.Parameters.AddWithValue("@designation", LigneVente.Item("designation", i).Value)
                    CMD.Parameters.AddWithValue("@quantite", LigneVente.Item("quantite", i).Value)
                    CMD.Parameters.AddWithValue("@Poids", LigneVente.Item("Poids", i).Value)
                    CMD.Parameters.AddWithValue("@Carton", LigneVente.Item("CARTON", i).Value)
                    CMD.Parameters.AddWithValue("@prix_u", LigneVente.Item("prix_u", i).Value)
                    CMD.Parameters.AddWithValue("@tva", LigneVente.Item("tva", i).Value)
                    CMD.Parameters.AddWithValue("@ris", LigneVente.Item("ris", i).Value)
                    CMD.Parameters.AddWithValue("@montant_ht", LigneVente.Item("montant_ht", i).Value)
                    CMD.Parameters.AddWithValue("@benefice", LigneVente.Item("benefice", i).Value)
                    CMD.Parameters.AddWithValue("@pourcentage_marge", LigneVente.Item("pourcentage_marge", i).Value)
                    CMD.Parameters.AddWithValue("@unite", LigneVente.Item("UNITE", i).Value)
                    CMD.Parameters.AddWithValue("@CodeBarre", LigneVente.Item("CodeBarre", i).Value)
                    CMD.Parameters.AddWithValue("@Palette", LigneVente.Item("Palette", i).Value)
                    CMD.Parameters.AddWithValue("@PMP", LigneVente.Item("PMP", i).Value)
                    CMD.Parameters.AddWithValue("@U_carton", LigneVente.Item("U_Carton", i).Value)
                    CMD.Parameters.AddWithValue("@Cart_Palet", LigneVente.Item("Cart_Palet", i).Value)
                    CMD.Parameters.AddWithValue("@U_Poids", LigneVente.Item("U_Poids", i).Value)
                    ' An unset TTC cell is saved as 0, while an unset MONTANT_TVA cell is saved as
                    ' NULL. For MONTANT_TVA, empty text also counts as unset.
                    CMD.Parameters.AddWithValue("@TTC", If(IsNothing(LigneVente.Item("TTC", i).Value), 0, LigneVente.Item("TTC", i).Value))
                    CMD.Parameters.AddWithValue("@MONTANT_TVA", If((Not IsNothing(LigneVente.Item("MONTANT_TVA", i).Value)) AndAlso LigneVente.Item("MONTANT_TVA", i).Value.ToString() <> Nothing, LigneVente.Item("MONTANT_TVA", i).Value, DBNull.Value))
                    CMD.Parameters.AddWithValue("@RIS_CHIFFRE", LigneVente.Item("RIS_CHIFFRE", i).Value)
                    ' Lot, lot code and the two dates follow one rule: an unset cell, or one whose
                    ' text is empty, becomes NULL; otherwise the cell value is stored unchanged.
                    CMD.Parameters.AddWithValue("@LOTID", If(Not IsNothing(LigneVente.Item("LOTID", i).Value), If(LigneVente.Item("LOTID", i).Value.ToString() = Nothing, DBNull.Value, LigneVente.Item("LOTID", i).Value), DBNull.Value))
                    CMD.Parameters.AddWithValue("@LOTCODE", If(Not IsNothing(LigneVente.Item("LOTCODE", i).Value), If(LigneVente.Item("LOTCODE", i).Value.ToString() = Nothing, DBNull.Value, LigneVente.Item("LOTCODE", i).Value), DBNull.Value))
                    CMD.Parameters.AddWithValue("@DATEPEREMP", If(Not IsNothing(LigneVente.Item("DATEPEREMP", i).Value), If(LigneVente.Item("DATEPEREMP", i).Value.ToString() = Nothing, DBNull.Value, LigneVente.Item("DATEPEREMP", i).Value), DBNull.Value))
                    CMD.Parameters.AddWithValue("@DATEALERT", If(Not IsNothing(LigneVente.Item("DATEALERT", i).Value), If(LigneVente.Item("DATEALERT", i).Value.ToString() = Nothing, DBNull.Value, LigneVente.Item("DATEALERT", i).Value), DBNull.Value))
                    ' An unset preparer cell is stored as False.
                    CMD.Parameters.AddWithValue("@PREPARER", If(IsNothing(LigneVente.Item("preparer", i).Value), False, LigneVente.Item("preparer", i).Value))
                    ' The optional columns U_Poids_net, Poids_net and NBR_UNITE may be missing
                    ' from this grid layout; in that case 0 is stored. A present NBR_UNITE cell
                    ' that is unset also becomes 0.
                    If LigneVente.Columns.Contains("U_Poids_net") Then
                        CMD.Parameters.AddWithValue("@U_Poids_net", LigneVente.Item("U_Poids_net", i).Value)
                    Else : CMD.Parameters.AddWithValue("@U_Poids_net", 0)
                    End If
                    If LigneVente.Columns.Contains("Poids_net") Then
                        CMD.Parameters.AddWithValue("@Poids_net", LigneVente.Item("Poids_net", i).Value)
                    Else : CMD.Parameters.AddWithValue("@Poids_net", 0)
                    End If
                    If LigneVente.Columns.Contains("NBR_UNITE") Then
                        CMD.Parameters.AddWithValue("@NBR_UNITE", If(IsNothing(LigneVente.Item("NBR_UNITE", i).Value), 0, LigneVente.Item("NBR_UNITE", i).Value))
                    Else : CMD.Parameters.AddWithValue("@NBR_UNITE", 0)
                    End If

                    ' When the grid has no stockTailleID column, empty text is stored for the
                    ' size.
                    If LigneVente.Columns.Contains("stockTailleID") Then
                        CMD.Parameters.AddWithValue("@stockTailleID", If(IsNothing(LigneVente.Item("stockTailleID", i).Value), False, LigneVente.Item("stockTailleID", i).Value))
                    Else : CMD.Parameters.AddWithValue("@stockTailleID", "")
                    End If

                    CMD.ExecuteNonQuery()


                    ' Only new rows are recorded, keyed by their grid position i, so that
                    ' afterwards each inserted row can be given the id it received.
                    idsLignes(i) = ID_LIGNE_EFFET

                    'variable calcul
                    ANCIEN_PRIX_ACHAT_DEV = 0
                    ' Cell values are converted to Double implicitly. A DBNull in prix_u, quantite
                    ' or ris raises an InvalidCastException, which ends in the Catch and rolls
                    ' back the whole save, header included.
                    Dim NOUVEAU_PRIX_ACHAT_DEV As Double = LigneVente.Item("prix_u", i).Value
                    Dim quantite As Double = LigneVente.Item("quantite", i).Value
                    Dim ris As Double = LigneVente.Item("ris", i).Value
                    ' NBR_UNITE feeds both the lot update and the STOCK_MOVE row; without the
                    ' column it is 0.
                    Dim NBR_UNITE As Double
                    If LigneVente.Columns.Contains("NBR_UNITE") Then
                        NBR_UNITE = LigneVente.Item("NBR_UNITE", i).Value
                    Else
                        NBR_UNITE = 0
                    End If
                    Dim stockTailleID As String
                    If LigneVente.Columns.Contains("stockTailleID") Then
                        stockTailleID = If(IsNothing(LigneVente.Item("stockTailleID", i).Value), "", LigneVente.Item("stockTailleID", i).Value)
                    Else
                        stockTailleID = ""
                    End If
                    ' An unset lot cell gives empty text, which later skips the LOT update for
                    ' this row.
                    Dim LotID As String = If(IsNothing(LigneVente.Item("LOTID", i).Value), "", LigneVente.Item("LOTID", i).Value)
                    ' Article id as text, empty when the cell is DBNull or empty. It is the key
                    ' for every Stock update and for the STOCK_MOVE row of this line.
                    Dim LIGNE_ID_ARTICLE As String = If(Not IsDBNull(LigneVente.Item("id_article", i).Value) AndAlso LigneVente.Item("id_article", i).Value.ToString() <> Nothing, LigneVente.Item("id_article", i).Value.ToString(), "")

                    'AUGMENTER LE PRIX ACHAT SI EFfet_type 'achat'
                    If Type_operation = "achat" AndAlso OPERSTOCKSENS <> 0 Then
                        ' Purchase price after the line discount, with ris as a percentage: prix_u
                        ' 100 with ris 10 gives 100 × 90 / 100 = 90. This value becomes the
                        ' article's prix_achat and is the price folded into the moving average.
                        ANCIEN_PRIX_ACHAT_DEV = NOUVEAU_PRIX_ACHAT_DEV * ((100.0 - ris) / 100.0)

                        ' On met a jours le prix achat dans la table stock
                        CMD.CommandText = "UPDATE Stock SET prix_achat = @PRIX_ACHAT WHERE ID = @LIGNE_ID_ARTICLE AND Type = 'Article'"
                        CMD.Parameters.Clear()
                        CMD.Parameters.AddWithValue("@PRIX_ACHAT", ANCIEN_PRIX_ACHAT_DEV)
                        CMD.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", LIGNE_ID_ARTICLE)
                        CMD.ExecuteNonQuery()

                        ' check si stock <= 0 avant update
                        CMD.CommandText = "SELECT Qt_Stock FROM Stock WHERE ID = @LIGNE_ID_ARTICLE"
                        ' Qt_Stock is read before the quantity update further down. As a result,
                        ' both the guard and the averaging formula work on the stock as it stood
                        ' before this line.
                        CMD.Parameters.Clear()
                        CMD.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", LIGNE_ID_ARTICLE)
                        Dim currentStock As Double = 0
                        Dim stockResult = CMD.ExecuteScalar()
                        If stockResult IsNot Nothing AndAlso Not IsDBNull(stockResult) Then
                            currentStock = Convert.ToDouble(stockResult)
                        End If

                        ' Guards the averaging divisor, Qt_Stock + QTE × SENS. With stock 10,
                        ' quantite 5 and direction 1, the divisor is 15. With stock -5 it would be
                        ' 0, so in that case the average is left unchanged.
                        If currentStock + quantite * OPERSTOCKSENS > 0 Then
                            ' Weighted average of old and new cost: an average of 80 on 10 units,
                            ' plus 5 units at 90, gives (80×10 + 90×5) / 15 = 83.33. This must run
                            ' before Qt_Stock is changed below; otherwise the incoming quantity
                            ' would be counted twice in the divisor.
                            CMD.CommandText = "UPDATE Stock SET prix_achat_moyen = ((prix_achat_moyen * Qt_Stock) + (@PRIX_ACHAT * @QTE * @SENS)) / (Qt_Stock + (@QTE * @SENS)) WHERE ID = @LIGNE_ID_ARTICLE AND Type = 'Article'"
                            CMD.Parameters.Clear()
                            CMD.Parameters.AddWithValue("@PRIX_ACHAT", ANCIEN_PRIX_ACHAT_DEV)
                            CMD.Parameters.AddWithValue("@QTE", quantite)
                            CMD.Parameters.AddWithValue("@SENS", OPERSTOCKSENS)
                            CMD.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", LIGNE_ID_ARTICLE)
                            CMD.ExecuteNonQuery()
                        End If
                    End If

                    'AUGMENTER LA QTE DANS STOCK
                    CMD.CommandText = "UPDATE STOCK SET Qt_Stock = Qt_Stock + (@SENS * @QTE) WHERE ID = @LIGNE_ID_ARTICLE AND Type = 'Article'"
                    ' Moves stock by direction × quantity: with quantite 5, direction 1 adds 5,
                    ' direction -1 removes 5, and direction 0 leaves Qt_Stock unchanged. This runs
                    ' for every new line, whatever the operation kind.
                    CMD.Parameters.Clear()
                    CMD.Parameters.AddWithValue("@SENS", OPERSTOCKSENS)
                    CMD.Parameters.AddWithValue("@QTE", quantite)
                    CMD.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", LIGNE_ID_ARTICLE)
                    CMD.ExecuteNonQuery()


                    'decrement LOT QTE
                    If LotID <> "" Then
                        ' The lot moves by the same signed quantity and, separately, by the signed
                        ' unit count, so its QTE and NBR_UNITE follow the same direction as
                        ' Qt_Stock.
                        CMD.CommandText = "UPDATE LOT SET QTE = QTE + (@SENS * @QTE), NBR_UNITE = NBR_UNITE + (@SENS * @NBR_UNITE) WHERE ID = @LOTID"
                        CMD.Parameters.Clear()
                        CMD.Parameters.AddWithValue("@SENS", OPERSTOCKSENS)
                        CMD.Parameters.AddWithValue("@QTE", quantite)
                        CMD.Parameters.AddWithValue("@NBR_UNITE", NBR_UNITE)
                        CMD.Parameters.AddWithValue("@LOTID", LotID)
                        CMD.ExecuteNonQuery()
                    End If
                    If stockTailleID <> "" Then
                        ' The size row named by stockTailleID moves by the same signed quantity as
                        ' the article's total stock.
                        CMD.CommandText = "UPDATE STOCK_TAILLE SET QTE = QTE + (@SENS * @QTE) WHERE ID = @stockTailleID"
                        CMD.Parameters.Clear()
                        CMD.Parameters.AddWithValue("@SENS", OPERSTOCKSENS)
                        CMD.Parameters.AddWithValue("@QTE", quantite)
                        CMD.Parameters.AddWithValue("@stockTailleID", stockTailleID)
                        CMD.ExecuteNonQuery()
                    End If


                    'CONSOMMATION COMMANDE EN QT_RESERVE(stock resérvé)
                    If _EFFET_TYPE = "Commande client" Then
                        ' Only for Commande client. The ordered quantity is added to Qt_reserve
                        ' without the direction factor, so a quantity of 5 reserves 5 whatever
                        ' OPERSTOCKSENS holds.
                        CMD.CommandText = "UPDATE STOCK SET Qt_reserve = Qt_reserve + @QTE WHERE ID = @LIGNE_ID_ARTICLE AND Type = 'Article'"
                        CMD.Parameters.Clear()
                        CMD.Parameters.AddWithValue("@QTE", quantite)
                        CMD.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", LIGNE_ID_ARTICLE)
                        CMD.ExecuteNonQuery()
                    End If

                    'une facture contien deux ligneEffet ,
                    '--1- lors oji facture AVEC BL rs3 sf rs3 curentFacture quantite
                    '--2- lors b9in quantité ba9it batal9 li9in ignore this line
                    If _EFFET_TYPE = "Facture de vente" Then

                        ' For Facture de vente, every line of the associated effet that carries
                        ' this article gets the quantity added to QT_INVOICED. If that effet holds
                        ' two lines of the same article, both are raised by the full quantity.
                        CMD.CommandText = "UPDATE LIGNE_EFFET SET QT_INVOICED = QT_INVOICED + @QTE WHERE EFFETID = @EFFET_ASSOCIE AND id_article = @LIGNE_ID_ARTICLE"
                        CMD.Parameters.Clear()
                        CMD.Parameters.AddWithValue("@QTE", quantite)
                        CMD.Parameters.AddWithValue("@EFFET_ASSOCIE", _EFFET_ASSOCIE)
                        CMD.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", LIGNE_ID_ARTICLE)
                        CMD.ExecuteNonQuery()
                    End If
                    If _EFFET_TYPE = "Bon de livraison" Then
                        ' Same rule for Bon de livraison, raising QT_DELIVERED on the associated
                        ' effet's lines for this article.
                        CMD.CommandText = "UPDATE LIGNE_EFFET SET QT_DELIVERED = QT_DELIVERED + @QTE WHERE EFFETID = @EFFET_ASSOCIE AND id_article = @LIGNE_ID_ARTICLE"
                        CMD.Parameters.Clear()
                        CMD.Parameters.AddWithValue("@QTE", quantite)
                        CMD.Parameters.AddWithValue("@EFFET_ASSOCIE", _EFFET_ASSOCIE)
                        CMD.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", LIGNE_ID_ARTICLE)
                        CMD.ExecuteNonQuery()
                    End If

                    ' A movement row is written only when stock actually moves and the line has an
                    ' article. A direction of 0, or a line without an article, leaves STOCK_MOVE
                    ' untouched.
                    If OPERSTOCKSENS <> 0 AndAlso Not String.IsNullOrEmpty(LIGNE_ID_ARTICLE) Then

                        ' Unit cost recorded with the move. It is the discounted price computed as
                        ' for the purchase price above, but for every operation kind: prix_u 100
                        ' with ris 10 gives 90.
                        Dim crump As Double = NOUVEAU_PRIX_ACHAT_DEV * ((100.0 - ris) / 100.0)


                        CMD.CommandText = "
            INSERT INTO STOCK_MOVE ([date], warehouse_id, location_id, LOTID, PRODID, LIGNE_EFFET_ID, Quantite, NBR_UNITE, CRUMP, MONTANT)
            VALUES (@DATE, NULL, NULL, @LOTID, @PRODID, @LIGNE_EFFET_ID, @QUANTITE, @NBR_UNITE, @CRUMP, @MONTANT)"

                        ' Quantity, unit count and amount are all signed by the direction: 5 units
                        ' at 90 with direction -1 store Quantite -5 and MONTANT 90 × -5 = -450.
                        ' The move is dated with date_effet, not the server clock, and warehouse
                        ' and location are stored as NULL.
                        CMD.Parameters.Clear()
                        CMD.Parameters.AddWithValue("@DATE", date_effet)
                        CMD.Parameters.AddWithValue("@LOTID", LotID)
                        CMD.Parameters.AddWithValue("@PRODID", LIGNE_ID_ARTICLE)
                        CMD.Parameters.AddWithValue("@LIGNE_EFFET_ID", ID_LIGNE_EFFET)
                        CMD.Parameters.AddWithValue("@QUANTITE", quantite * OPERSTOCKSENS)
                        CMD.Parameters.AddWithValue("@NBR_UNITE", NBR_UNITE * OPERSTOCKSENS)
                        CMD.Parameters.AddWithValue("@CRUMP", crump)
                        CMD.Parameters.AddWithValue("@MONTANT", crump * (quantite * OPERSTOCKSENS))

                        CMD.ExecuteNonQuery()
                    End If


                    ' Consumption rows are optional. When LigneConsommation is supplied, each of
                    ' its rows tied to this sales row is saved under the line id just drawn.
                    If Not IsNothing(LigneConsommation) Then
                        Dim ID_LIGNE_EFFET_CONSM = ID_LIGNE_EFFET
                        ''CONSOMMATION''

                        Dim ArticleCodeBarre As String = ""


                        'INSERT LIGNE COMMANDE
                        For r As Integer = 0 To LigneConsommation.RowCount - 1
                            ' Rows are tied through the sales row's num value: a sales row with
                            ' num 2 picks every consumption row whose LIGNE_INDEX is 2. The
                            ' comparison is made on the raw cell objects.
                            If LigneVente.Item("num", i).Value = LigneConsommation.Item("LIGNE_INDEX", r).Value Then
                                '!---------------------NOUVELLE LIGNE CONSOMMATION ----------------------!
                                CMD.CommandText = " INSERT INTO LIGNE_EFFET_CONSOMMATION (LIGNE_INDEX,LIGNE_EFFETID ,num,id_article,reference,Designation,Quantite,montant_ht,PMP ) VALUES (@LIGNE_INDEX,@LIGNE_EFFETID,@num,@id_article,@reference,@Designation,@Quantite,@montant_ht,@PMP);"
                                ' Each consumption record holds the parent line id, its own index
                                ' and number, the article, and the quantity, total and PMP, all
                                ' read from the consumption grid's own column names.
                                CMD.Parameters.Clear()
                                CMD.Parameters.AddWithValue("@LIGNE_EFFETID", ID_LIGNE_EFFET_CONSM)
                                CMD.Parameters.AddWithValue("@LIGNE_INDEX", LigneConsommation.Item("LIGNE_INDEX", r).Value)
                                CMD.Parameters.AddWithValue("@num", LigneConsommation.Item("numero", r).Value)
                                CMD.Parameters.AddWithValue("@id_article", LigneConsommation.Item("IDArticleConsommation", r).Value)
                                CMD.Parameters.AddWithValue("@reference", LigneConsommation.Item("referenceConsommation", r).Value)
                                CMD.Parameters.AddWithValue("@designation", LigneConsommation.Item("designationConsommation", r).Value)
                                CMD.Parameters.AddWithValue("@quantite", LigneConsommation.Item("QteConsommation", r).Value)
                                CMD.Parameters.AddWithValue("@montant_ht", LigneConsommation.Item("TotalConsommation", r).Value)
                                CMD.Parameters.AddWithValue("@PMP", LigneConsommation.Item("PMPConsommation", r).Value)
                                CMD.ExecuteNonQuery()
                            End If
                        Next
                    End If


                ElseIf Not IsNothing(LigneVente.Item("to_update", i).Value) AndAlso LigneVente.Item("to_update", i).Value.ToString() <> Nothing AndAlso LigneVente.Item("IDLigne", i).Value.ToString() <> Nothing Then

                    'RECUPERER QTE
                    CMD.CommandText = "SELECT quantite FROM LIGNE_EFFET WHERE ID = @ID ;"
                    ' For an edited line, the quantity stored in LIGNE_EFFET, not the one in the
                    ' grid, is reversed, so the net effect of the edit is new minus old. For
                    ' example, a stored 4 and a grid 6 with direction 1 remove 4 and then add 6, a
                    ' net change of +2.
                    CMD.Parameters.Clear()
                    CMD.Parameters.AddWithValue("@ID", LigneVente.Item("IDLigne", i).Value)
                    Dim QTE_LIGNE = CMD.ExecuteScalar
                    ANCIEN_PRIX_ACHAT_DEV = 0
                    ' These grid values serve the reversal's lot unit count and are read again
                    ' after the line update for the re-apply.
                    Dim NOUVEAU_PRIX_ACHAT_DEV As Double = LigneVente.Item("prix_u", i).Value
                    Dim ris As Double = LigneVente.Item("ris", i).Value
                    Dim NBR_UNITE As Double
                    If LigneVente.Columns.Contains("NBR_UNITE") Then
                        NBR_UNITE = LigneVente.Item("NBR_UNITE", i).Value
                    Else
                        NBR_UNITE = 0
                    End If
                    ' The reversal uses the size, lot and article stored on the line, as the grid
                    ' may hold new ones; the re-apply step further down books the grid's.
                    CMD.CommandText = "SELECT stockTailleID FROM LIGNE_EFFET WHERE ID = @ID ;"
                    ' The three reads reuse the @ID parameter bound above, which is why no
                    ' Parameters.Clear comes between them. Convert.ToString turns a NULL column
                    ' into empty text, which skips the lot or size reversal.
                    Dim stockTailleID As String = Convert.ToString(CMD.ExecuteScalar)
                    CMD.CommandText = "SELECT LOTID FROM LIGNE_EFFET WHERE ID = @ID ;"
                    Dim LotID As String = Convert.ToString(CMD.ExecuteScalar)
                    CMD.CommandText = "SELECT id_article FROM LIGNE_EFFET WHERE ID = @ID ;"
                    Dim LIGNE_ID_ARTICLE As String = Convert.ToString(CMD.ExecuteScalar)
                    ' Reverses the stored quantity by binding the negated direction: a stored 4
                    ' with direction 1 takes 4 off Qt_Stock again. Only quantities are undone
                    ' here; prix_achat and the average are recomputed by the re-apply below from
                    ' the grid values.
                    CMD.CommandText = "UPDATE STOCK SET Qt_Stock = Qt_Stock + (@SENS * @QTE) WHERE ID = @LIGNE_ID_ARTICLE AND Type = 'Article'"
                    CMD.Parameters.Clear()
                    CMD.Parameters.AddWithValue("@SENS", -OPERSTOCKSENS)
                    CMD.Parameters.AddWithValue("@QTE", QTE_LIGNE)
                    CMD.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", LIGNE_ID_ARTICLE)
                    CMD.ExecuteNonQuery()

                    'decrement LOT QTE
                    If LotID <> "" Then
                        ' Takes the stored quantity back out of the stored lot with the negated
                        ' direction, together with the grid's unit count.
                        CMD.CommandText = "UPDATE LOT SET QTE = QTE + (@SENS * @QTE), NBR_UNITE = NBR_UNITE + (@SENS * @NBR_UNITE) WHERE ID = @LOTID"
                        CMD.Parameters.Clear()
                        CMD.Parameters.AddWithValue("@SENS", -OPERSTOCKSENS)
                        CMD.Parameters.AddWithValue("@QTE", QTE_LIGNE)
                        CMD.Parameters.AddWithValue("@NBR_UNITE", NBR_UNITE)
                        CMD.Parameters.AddWithValue("@LOTID", LotID)
                        CMD.ExecuteNonQuery()
                    End If
                    If stockTailleID <> "" Then
                        ' Undoes the size movement on the size id stored with the line.
                        CMD.CommandText = "UPDATE STOCK_TAILLE SET QTE = QTE + (@SENS * @QTE) WHERE ID = @stockTailleID"
                        CMD.Parameters.Clear()
                        CMD.Parameters.AddWithValue("@SENS", -OPERSTOCKSENS)
                        CMD.Parameters.AddWithValue("@QTE", QTE_LIGNE)
                        CMD.Parameters.AddWithValue("@stockTailleID", stockTailleID)
                        CMD.ExecuteNonQuery()
                    End If


                    'CONSOMMATION COMMANDE EN QT_RESERVE(stock resérvé)
                    If _EFFET_TYPE = "Commande client" Then
                        ' Releases the reservation made for the stored quantity by adding its
                        ' negative to Qt_reserve.
                        CMD.CommandText = "UPDATE STOCK SET Qt_reserve = Qt_reserve + @QTE WHERE ID = @LIGNE_ID_ARTICLE AND Type = 'Article'"
                        CMD.Parameters.Clear()
                        CMD.Parameters.AddWithValue("@QTE", -QTE_LIGNE)
                        CMD.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", LIGNE_ID_ARTICLE)
                        CMD.ExecuteNonQuery()
                    End If

                    'une facture contien deux ligneEffet ,
                    '--1- lors oji facture AVEC BL rs3 sf rs3 curentFacture quantite
                    '--2- lors b9in quantité ba9it batal9 li9in ignore this line
                    If _EFFET_TYPE = "Facture de vente" Then
                        ' Withdraws the stored quantity from QT_INVOICED on the associated effet's
                        ' lines for the stored article, before the new quantity is added back
                        ' further down.
                        CMD.CommandText = "UPDATE LIGNE_EFFET SET QT_INVOICED = QT_INVOICED + @QTE WHERE EFFETID = @EFFET_ASSOCIE AND id_article = @LIGNE_ID_ARTICLE"
                        CMD.Parameters.Clear()
                        CMD.Parameters.AddWithValue("@QTE", -QTE_LIGNE)
                        CMD.Parameters.AddWithValue("@EFFET_ASSOCIE", _EFFET_ASSOCIE)
                        CMD.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", LIGNE_ID_ARTICLE)
                        CMD.ExecuteNonQuery()
                    End If

                    'une facture contien deux ligneEffet ,
                    '--1- lors oji facture AVEC BL rs3 sf rs3 curentFacture quantite
                    '--2- lors b9in quantité ba9it batal9 li9in ignore this line
                    If _EFFET_TYPE = "Bon de livraison" Then
                        ' Same withdrawal for QT_DELIVERED on the associated effet's lines.
                        CMD.CommandText = "UPDATE LIGNE_EFFET SET QT_DELIVERED = QT_DELIVERED + @QTE WHERE EFFETID = @EFFET_ASSOCIE AND id_article = @LIGNE_ID_ARTICLE"
                        CMD.Parameters.Clear()
                        CMD.Parameters.AddWithValue("@QTE", -QTE_LIGNE)
                        CMD.Parameters.AddWithValue("@EFFET_ASSOCIE", _EFFET_ASSOCIE)
                        CMD.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", LIGNE_ID_ARTICLE)
                        CMD.ExecuteNonQuery()
                    End If


                    ' The line's earlier movement rows are deleted rather than offset, so after
                    ' the re-apply STOCK_MOVE holds rows for the current values only. The
                    ' condition tests the article id stored with the line.
                    If OPERSTOCKSENS <> 0 AndAlso Not String.IsNullOrEmpty(LIGNE_ID_ARTICLE) Then

                        Dim crump As Double = NOUVEAU_PRIX_ACHAT_DEV * ((100.0 - ris) / 100.0)
                        CMD.CommandText = "
            DELETE FROM STOCK_MOVE WHERE LIGNE_EFFET_ID =@LIGNE_EFFET_ID"

                        CMD.Parameters.Clear()
                        ' The delete is keyed on the grid's IDLigne, the same id the line keeps
                        ' after the update below.
                        CMD.Parameters.AddWithValue("@LIGNE_EFFET_ID", LigneVente.Item("IDLigne", i).Value)
                        CMD.ExecuteNonQuery()
                    End If
                    ' UPDATE LIGNE
                    CMD.CommandText = " UPDATE LIGNE_EFFET
                                            SET
                                                num            = @num,
                                                id_article     = @id_article,
                                                reference      = @reference,
                                                Designation    = @Designation,
                                                Quantite       = @Quantite,
                                                Poids          = @Poids,
                                                Carton         = @Carton,
                                                prix_u         = @prix_u,
                                                tva            = @tva,
                                                ris            = @ris,
                                                montant_ht     = @montant_ht,
                                                unite          = @unite,
                                                CodeBarre      = @CodeBarre,
                                                Palette        = @Palette,
                                                PMP            = @PMP,
                                                U_carton       = @U_carton,
                                                cart_Palet     = @cart_Palet,
                                                U_Poids        = @U_Poids,
                                                TTC            = @TTC,
                                                MONTANT_TVA    = @MONTANT_TVA,
                                                RIS_CHIFFRE    = @RIS_CHIFFRE,
                                                PREPARER       = @PREPARER,
                                                LOTID          = @LOTID,
                                                LOTCODE        = @LOTCODE,
                                                DATEPEREMP     = @DATEPEREMP,
                                                U_Poids_net    = @U_Poids_net,
                                                Poids_net      = @Poids_net,
                                                NBR_UNITE      = @NBR_UNITE,
                                                DATEALERT      = @DATEALERT,
                                                stockTailleID  = @stockTailleID
                                            WHERE
                                                ID = @ID;
                                            ;"
                    ' Writes the grid's values over the stored line. The reversal above had to run
                    ' first, because afterwards the old quantity, lot, size and article could no
                    ' longer be read from the database.
                    CMD.Parameters.Clear()
                    CMD.Parameters.AddWithValue("@ID", LigneVente.Item("IDLigne", i).Value)
                    CMD.Parameters.AddWithValue("@num", LigneVente.Item("num", i).Value)
                    CMD.Parameters.AddWithValue("@id_article", If(Not IsDBNull(LigneVente.Item("id_article", i).Value) AndAlso LigneVente.Item("id_article", i).Value.ToString() <> Nothing, LigneVente.Item("id_article", i).Value, DBNull.Value))
                    CMD.Parameters.AddWithValue("@reference", LigneVente.Item("reference", i).Value)
                    CMD.Parameters.AddWithValue("@designation", LigneVente.Item("designation", i).Value)
                    CMD.Parameters.AddWithValue("@quantite", LigneVente.Item("quantite", i).Value)
                    CMD.Parameters.AddWithValue("@Poids", LigneVente.Item("Poids", i).Value)
                    CMD.Parameters.AddWithValue("@Carton", LigneVente.Item("CARTON", i).Value)
                    CMD.Parameters.AddWithValue("@prix_u", LigneVente.Item("prix_u", i).Value)
                    CMD.Parameters.AddWithValue("@tva", LigneVente.Item("tva", i).Value)
                    CMD.Parameters.AddWithValue("@ris", LigneVente.Item("ris", i).Value)
                    CMD.Parameters.AddWithValue("@montant_ht", LigneVente.Item("montant_ht", i).Value)
                    CMD.Parameters.AddWithValue("@benefice", LigneVente.Item("benefice", i).Value)
                    CMD.Parameters.AddWithValue("@pourcentage_marge", LigneVente.Item("pourcentage_marge", i).Value)
                    CMD.Parameters.AddWithValue("@unite", LigneVente.Item("UNITE", i).Value)
                    CMD.Parameters.AddWithValue("@CodeBarre", LigneVente.Item("CodeBarre", i).Value)
                    CMD.Parameters.AddWithValue("@Palette", LigneVente.Item("Palette", i).Value)
                    CMD.Parameters.AddWithValue("@PMP", LigneVente.Item("PMP", i).Value)
                    CMD.Parameters.AddWithValue("@U_carton", LigneVente.Item("U_Carton", i).Value)
                    CMD.Parameters.AddWithValue("@Cart_Palet", LigneVente.Item("Cart_Palet", i).Value)
                    CMD.Parameters.AddWithValue("@U_Poids", LigneVente.Item("U_Poids", i).Value)
                    ' Same NULL and default rules as on the insert path for TTC, MONTANT_TVA, the
                    ' lot fields, the dates and preparer.
                    CMD.Parameters.AddWithValue("@TTC", If(IsNothing(LigneVente.Item("TTC", i).Value), 0, LigneVente.Item("TTC", i).Value))
                    CMD.Parameters.AddWithValue("@MONTANT_TVA", If((Not IsNothing(LigneVente.Item("MONTANT_TVA", i).Value)) AndAlso LigneVente.Item("MONTANT_TVA", i).Value.ToString() <> Nothing, LigneVente.Item("MONTANT_TVA", i).Value, DBNull.Value))
                    CMD.Parameters.AddWithValue("@RIS_CHIFFRE", LigneVente.Item("RIS_CHIFFRE", i).Value)
                    CMD.Parameters.AddWithValue("@LOTID", If(Not IsNothing(LigneVente.Item("LOTID", i).Value), If(LigneVente.Item("LOTID", i).Value.ToString() = Nothing, DBNull.Value, LigneVente.Item("LOTID", i).Value), DBNull.Value))
                    CMD.Parameters.AddWithValue("@LOTCODE", If(Not IsNothing(LigneVente.Item("LOTCODE", i).Value), If(LigneVente.Item("LOTCODE", i).Value.ToString() = Nothing, DBNull.Value, LigneVente.Item("LOTCODE", i).Value), DBNull.Value))
                    CMD.Parameters.AddWithValue("@DATEPEREMP", If(Not IsNothing(LigneVente.Item("DATEPEREMP", i).Value), If(LigneVente.Item("DATEPEREMP", i).Value.ToString() = Nothing, DBNull.Value, LigneVente.Item("DATEPEREMP", i).Value), DBNull.Value))
                    CMD.Parameters.AddWithValue("@DATEALERT", If(Not IsNothing(LigneVente.Item("DATEALERT", i).Value), If(LigneVente.Item("DATEALERT", i).Value.ToString() = Nothing, DBNull.Value, LigneVente.Item("DATEALERT", i).Value), DBNull.Value))
                    CMD.Parameters.AddWithValue("@PREPARER", If(IsNothing(LigneVente.Item("preparer", i).Value), False, LigneVente.Item("preparer", i).Value))
                    If LigneVente.Columns.Contains("U_Poids_net") Then
                        CMD.Parameters.AddWithValue("@U_Poids_net", LigneVente.Item("U_Poids_net", i).Value)
                    Else : CMD.Parameters.AddWithValue("@U_Poids_net", 0)
                    End If
                    If LigneVente.Columns.Contains("Poids_net") Then
                        CMD.Parameters.AddWithValue("@Poids_net", LigneVente.Item("Poids_net", i).Value)
                    Else : CMD.Parameters.AddWithValue("@Poids_net", 0)
                    End If
                    If LigneVente.Columns.Contains("NBR_UNITE") Then
                        CMD.Parameters.AddWithValue("@NBR_UNITE", LigneVente.Item("NBR_UNITE", i).Value)
                    Else : CMD.Parameters.AddWithValue("@NBR_UNITE", 0)
                    End If

                    If LigneVente.Columns.Contains("stockTailleID") Then
                        CMD.Parameters.AddWithValue("@stockTailleID", If(IsNothing(LigneVente.Item("stockTailleID", i).Value), False, LigneVente.Item("stockTailleID", i).Value))
                    Else : CMD.Parameters.AddWithValue("@stockTailleID", "")
                    End If

                    CMD.ExecuteNonQuery()

                    ' From here, the existing line id plays the role the sequence id plays for new
                    ' rows, so the STOCK_MOVE and consumption rows attach to it. It is not added
                    ' to idsLignes.
                    ID_LIGNE_EFFET = LigneVente.Item("IDLigne", i).Value

                    ANCIEN_PRIX_ACHAT_DEV = 0

                    'variable calcul
                    NOUVEAU_PRIX_ACHAT_DEV = LigneVente.Item("prix_u", i).Value
                    ' The re-apply reads the grid's new values, reusing the price, ris, unit and
                    ' id variables declared for the reversal.
                    Dim quantite As Double = LigneVente.Item("quantite", i).Value
                    ris = LigneVente.Item("ris", i).Value
                    If LigneVente.Columns.Contains("NBR_UNITE") Then
                        NBR_UNITE = LigneVente.Item("NBR_UNITE", i).Value
                    Else
                        NBR_UNITE = 0
                    End If
                    If LigneVente.Columns.Contains("stockTailleID") Then
                        stockTailleID = If(IsNothing(LigneVente.Item("stockTailleID", i).Value), "", LigneVente.Item("stockTailleID", i).Value)
                    Else
                        stockTailleID = ""
                    End If
                    ' Lot and article now come from the grid. A line moved to another lot or
                    ' article is therefore booked against the new one after the old one was
                    ' reversed.
                    LotID = If(IsNothing(LigneVente.Item("LOTID", i).Value), "", LigneVente.Item("LOTID", i).Value)
                    LIGNE_ID_ARTICLE = If(Not IsDBNull(LigneVente.Item("id_article", i).Value) AndAlso LigneVente.Item("id_article", i).Value.ToString() <> Nothing, LigneVente.Item("id_article", i).Value.ToString(), "")

                    'AUGMENTER LE PRIX ACHAT SI EFfet_type 'achat'
                    If Type_operation = "achat" AndAlso OPERSTOCKSENS <> 0 Then
                        ' Same discounted purchase price and averaging as for a new line. Here it
                        ' is based on stock that already excludes the quantity reversed above.
                        ANCIEN_PRIX_ACHAT_DEV = NOUVEAU_PRIX_ACHAT_DEV * ((100.0 - ris) / 100.0)

                        ' On met a jours le prix achat dans la table stock
                        CMD.CommandText = "UPDATE Stock SET prix_achat = @PRIX_ACHAT WHERE ID = @LIGNE_ID_ARTICLE AND Type = 'Article'"
                        CMD.Parameters.Clear()
                        CMD.Parameters.AddWithValue("@PRIX_ACHAT", ANCIEN_PRIX_ACHAT_DEV)
                        CMD.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", LIGNE_ID_ARTICLE)
                        CMD.ExecuteNonQuery()

                        ' check si stock <= 0 avant update
                        CMD.CommandText = "SELECT Qt_Stock FROM Stock WHERE ID = @LIGNE_ID_ARTICLE"
                        CMD.Parameters.Clear()
                        CMD.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", LIGNE_ID_ARTICLE)
                        Dim currentStock As Double = 0
                        Dim stockResult = CMD.ExecuteScalar()
                        If stockResult IsNot Nothing AndAlso Not IsDBNull(stockResult) Then
                            currentStock = Convert.ToDouble(stockResult)
                        End If

                        ' Same divisor guard as for new lines; currentStock here already lacks the
                        ' stored quantity taken out by the reversal.
                        If currentStock + quantite * OPERSTOCKSENS > 0 Then
                            CMD.CommandText = "UPDATE Stock SET prix_achat_moyen = ((prix_achat_moyen * Qt_Stock) + (@PRIX_ACHAT * @QTE * @SENS)) / (Qt_Stock + (@QTE * @SENS)) WHERE ID = @LIGNE_ID_ARTICLE AND Type = 'Article'"
                            CMD.Parameters.Clear()
                            CMD.Parameters.AddWithValue("@PRIX_ACHAT", ANCIEN_PRIX_ACHAT_DEV)
                            CMD.Parameters.AddWithValue("@QTE", quantite)
                            CMD.Parameters.AddWithValue("@SENS", OPERSTOCKSENS)
                            CMD.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", LIGNE_ID_ARTICLE)
                            CMD.ExecuteNonQuery()
                        End If
                    End If

                    'AUGMENTER LA QTE DANS STOCK
                    CMD.CommandText = "UPDATE STOCK SET Qt_Stock = Qt_Stock + (@SENS * @QTE) WHERE ID = @LIGNE_ID_ARTICLE AND Type = 'Article'"
                    ' Books the new quantity on the grid's article. After the earlier reversal of
                    ' 4 and a new quantity of 6, Qt_Stock ends 2 higher than before the edit.
                    CMD.Parameters.Clear()
                    CMD.Parameters.AddWithValue("@SENS", OPERSTOCKSENS)
                    CMD.Parameters.AddWithValue("@QTE", quantite)
                    CMD.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", LIGNE_ID_ARTICLE)
                    CMD.ExecuteNonQuery()

                    'decrement LOT QTE
                    If LotID <> "" Then
                        ' Books the new quantity and unit count on the grid's lot.
                        CMD.CommandText = "UPDATE LOT SET QTE = QTE + (@SENS * @QTE), NBR_UNITE = NBR_UNITE + (@SENS * @NBR_UNITE) WHERE ID = @LOTID"
                        CMD.Parameters.Clear()
                        CMD.Parameters.AddWithValue("@SENS", OPERSTOCKSENS)
                        CMD.Parameters.AddWithValue("@QTE", quantite)
                        CMD.Parameters.AddWithValue("@NBR_UNITE", NBR_UNITE)
                        CMD.Parameters.AddWithValue("@LOTID", LotID)
                        CMD.ExecuteNonQuery()
                    End If
                    If stockTailleID <> "" Then
                        ' Books the new quantity on the grid's size row.
                        CMD.CommandText = "UPDATE STOCK_TAILLE SET QTE = QTE + (@SENS * @QTE) WHERE ID = @stockTailleID"
                        CMD.Parameters.Clear()
                        CMD.Parameters.AddWithValue("@SENS", OPERSTOCKSENS)
                        CMD.Parameters.AddWithValue("@QTE", quantite)
                        CMD.Parameters.AddWithValue("@stockTailleID", stockTailleID)
                        CMD.ExecuteNonQuery()
                    End If


                    'CONSOMMATION COMMANDE EN QT_RESERVE(stock resérvé)
                    If _EFFET_TYPE = "Commande client" Then
                        ' Reserves the new quantity, now that the old reservation has been
                        ' released.
                        CMD.CommandText = "UPDATE STOCK SET Qt_reserve = Qt_reserve + @QTE WHERE ID = @LIGNE_ID_ARTICLE AND Type = 'Article'"
                        CMD.Parameters.Clear()
                        CMD.Parameters.AddWithValue("@QTE", quantite)
                        CMD.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", LIGNE_ID_ARTICLE)
                        CMD.ExecuteNonQuery()
                    End If

                    'une facture contien deux ligneEffet ,
                    '--1- lors oji facture AVEC BL rs3 sf rs3 curentFacture quantite
                    '--2- lors b9in quantité ba9it batal9 li9in ignore this line
                    If _EFFET_TYPE = "Facture de vente" Then


                        ' Adds the new invoiced quantity, now that the stored one has been
                        ' withdrawn.
                        CMD.CommandText = "UPDATE LIGNE_EFFET SET QT_INVOICED = QT_INVOICED + @QTE WHERE EFFETID = @EFFET_ASSOCIE AND id_article = @LIGNE_ID_ARTICLE"
                        CMD.Parameters.Clear()
                        CMD.Parameters.AddWithValue("@QTE", quantite)
                        CMD.Parameters.AddWithValue("@EFFET_ASSOCIE", _EFFET_ASSOCIE)
                        CMD.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", LIGNE_ID_ARTICLE)
                        CMD.ExecuteNonQuery()
                    End If

                    If _EFFET_TYPE = "Bon de livraison" Then
                        ' Adds the new delivered quantity, now that the stored one has been
                        ' withdrawn.
                        CMD.CommandText = "UPDATE LIGNE_EFFET SET QT_DELIVERED = QT_DELIVERED + @QTE WHERE EFFETID = @EFFET_ASSOCIE AND id_article = @LIGNE_ID_ARTICLE"
                        CMD.Parameters.Clear()
                        CMD.Parameters.AddWithValue("@QTE", quantite)
                        CMD.Parameters.AddWithValue("@EFFET_ASSOCIE", _EFFET_ASSOCIE)
                        CMD.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", LIGNE_ID_ARTICLE)
                        CMD.ExecuteNonQuery()
                    End If

                    ' Writes the replacement movement row for the line, signed by the direction as
                    ' for a new line. The condition now tests the grid's article id.
                    If OPERSTOCKSENS <> 0 AndAlso Not String.IsNullOrEmpty(LIGNE_ID_ARTICLE) Then

                        Dim crump As Double = NOUVEAU_PRIX_ACHAT_DEV * ((100.0 - ris) / 100.0)

                        CMD.CommandText = "
            INSERT INTO STOCK_MOVE ([date], warehouse_id, location_id, LOTID, PRODID, LIGNE_EFFET_ID, Quantite, NBR_UNITE, CRUMP, MONTANT)
            VALUES (@DATE, NULL, NULL, @LOTID, @PRODID, @LIGNE_EFFET_ID, @QUANTITE, @NBR_UNITE, @CRUMP, @MONTANT)"

                        CMD.Parameters.Clear()
                        CMD.Parameters.AddWithValue("@DATE", date_effet)
                        CMD.Parameters.AddWithValue("@LOTID", LotID)
                        CMD.Parameters.AddWithValue("@PRODID", LIGNE_ID_ARTICLE)
                        CMD.Parameters.AddWithValue("@LIGNE_EFFET_ID", ID_LIGNE_EFFET)
                        CMD.Parameters.AddWithValue("@QUANTITE", quantite * OPERSTOCKSENS)
                        CMD.Parameters.AddWithValue("@NBR_UNITE", NBR_UNITE * OPERSTOCKSENS)
                        CMD.Parameters.AddWithValue("@CRUMP", crump)
                        CMD.Parameters.AddWithValue("@MONTANT", crump * (quantite * OPERSTOCKSENS))

                        CMD.ExecuteNonQuery()
                    End If

                    'CONSOMMATION''

                    If Not IsNothing(LigneConsommation) Then
                        ' Consumption rows tied to this sales row are inserted under the existing
                        ' line id, matched on num exactly as for new lines.
                        Dim ID_LIGNE_EFFET_CONSM = ID_LIGNE_EFFET
                        ''CONSOMMATION''

                        Dim ArticleCodeBarre As String = ""


                        'INSERT LIGNE COMMANDE
                        For r As Integer = 0 To LigneConsommation.RowCount - 1
                            If LigneVente.Item("num", i).Value = LigneConsommation.Item("LIGNE_INDEX", r).Value Then
                                '!---------------------NOUVELLE LIGNE CONSOMMATION ----------------------!
                                CMD.CommandText = " INSERT INTO LIGNE_EFFET_CONSOMMATION (LIGNE_INDEX,LIGNE_EFFETID ,num,id_article,reference,Designation,Quantite,montant_ht,PMP ) VALUES (@LIGNE_INDEX,@LIGNE_EFFETID,@num,@id_article,@reference,@Designation,@Quantite,@montant_ht,@PMP);"
                                CMD.Parameters.Clear()
                                CMD.Parameters.AddWithValue("@LIGNE_EFFETID", ID_LIGNE_EFFET_CONSM)
                                CMD.Parameters.AddWithValue("@LIGNE_INDEX", LigneConsommation.Item("LIGNE_INDEX", r).Value)
                                CMD.Parameters.AddWithValue("@num", LigneConsommation.Item("numero", r).Value)
                                CMD.Parameters.AddWithValue("@id_article", LigneConsommation.Item("IDArticleConsommation", r).Value)
                                CMD.Parameters.AddWithValue("@reference", LigneConsommation.Item("referenceConsommation", r).Value)
                                CMD.Parameters.AddWithValue("@designation", LigneConsommation.Item("designationConsommation", r).Value)
                                CMD.Parameters.AddWithValue("@quantite", LigneConsommation.Item("QteConsommation", r).Value)
                                CMD.Parameters.AddWithValue("@montant_ht", LigneConsommation.Item("TotalConsommation", r).Value)
                                CMD.Parameters.AddWithValue("@PMP", LigneConsommation.Item("PMPConsommation", r).Value)
                                CMD.ExecuteNonQuery()
                            End If
                        Next
                    End If
                End If
            Next


            ' The commit comes first, so that the ids passed on are only those of lines that were
            ' actually saved.
            MyTrans.Commit()
            RenvoyerIDLignes(LigneVente, idsLignes)
            ' The Boolean is returned through the String result in its text form.
            Return True
        Catch ex As Exception

            ' Any failure, in any statement or conversion, undoes the header update and every line
            ' change together. RenvoyerIDLignes is not reached, while the sequence values already
            ' drawn stay consumed.
            MyTrans.Rollback()
            ' The user sees the exception text after the fixed prefix, and the caller receives
            ' False as text.
            MessageBox.Show("Invalid" & ex.Message)
            Return False

        Finally

        End Try

    End Function


#End Region


End Module
