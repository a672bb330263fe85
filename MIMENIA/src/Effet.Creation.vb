' Saves a new document in one SQL transaction on the shared Principale.con connection: its header
' goes into Effet, each grid row into LIGNE_EFFET, and matching consumption rows into
' LIGNE_EFFET_CONSOMMATION. Creer takes the number from Numerotation when none is given and draws
' IDs from sequences. It then reads the document type's stock direction and operation type, and
' uses them to move stock, lots, sizes, reservations, invoiced or delivered quantities and
' STOCK_MOVE rows for each line. Only after the commit does RenvoyerIDLignes write the new line
' IDs back into the grid. Any exception shows a message, rolls everything back and makes Creer
' return -1.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository

Partial Module Effet
    ''''''''''''''''''''''''''''''''''''''''''''''''''''creer Effet''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Function Creer(ByVal ASSOCIE As String, TYPE_EFFET As String, ByRef NUM_EFFET As String, ByVal date_effet As Date,
                          ByVal id_tiers As Integer, ByVal nom_tiers As String, ByVal montant_ht As Double, ByVal net_payer As Double, ByVal NET_LETTRES As String, ByVal mode As String, ByVal payement As Double, ByVal reste As Double, ByVal ancien_solde As Double,
                          ByVal timbre As Double, ByVal TVA As Double, ByVal ris_pourcentage As Double, ByVal ris_chiffre As Double, ByVal observation As String, ByVal num_cheque As String,
                          ByVal marge As Double, ByVal USER As String, ByVal Kilometrage As Integer,
                          ByVal RoueSecours As Boolean, ByVal cric As Boolean, ByVal manivelle As Boolean, ByVal posteRadio As Boolean, ByVal antenne As Boolean, ByVal DiversEquipement As String, ByVal EtatCarosserie As String,
                    ByVal Matricule As String, ByVal serie As String, ByVal Marque As String, ByVal Type As String, ByVal VidangeMoteur As Boolean,
                    ByVal VidangeBoite As Boolean, ByVal FiltreAir As Boolean, ByVal FiltreGas As Boolean, ByVal FiltreHuile As Boolean, ByVal Plaquettes As Boolean,
                    ByVal KitEmbrayage As Boolean, ByVal KitDistribution As Boolean, ByVal Bougies As Boolean, ByVal Scanner As Boolean, ByVal FiltreClim As Boolean,
                    ByVal AutreServices As String, ByVal TravauxUtiles As Boolean, ByVal Mecanicien As String,
                    ByVal TypeHuile As String, ByVal LigneVente As DataGridView, Date_Echeance As String, nombre_conteneur_dbl As Double, numero_conteneur_txt As String, numero_sceau_txt As String,
                                    id_livreur As String, nom_livreur As String, SOURCE_DEP As String, DEST_DEP As String, PRODUCTIONPROD_ID As String, PRODUCTIONLOT_ID As String,
                                    origin_id As String, recu As Double, rendu As Double, pos_session_id As String,
                          Optional ByVal LigneConsommation As DataGridView = Nothing) As Integer

        Dim cmd As SqlCommand
        ' The command runs on the shared connection, which must already be open, because
        ' BeginTransaction throws on a closed connection.
        cmd = Principale.con.CreateCommand
        cmd.Connection = Principale.con
        ' SqlClient allows one local transaction per connection, and every command on that
        ' connection must carry it. That is why cmd.Transaction is set before any statement runs;
        ' without it each Execute call would throw.
        Dim CurrentTransaction As SqlTransaction = Principale.con.BeginTransaction("AjouterEffetTransaction")
        cmd.Connection = Principale.con
        cmd.Transaction = CurrentTransaction
        Try
            cmd.Parameters.Clear()
            ' @champs is the document type key in Numerotation. It is bound once before the branch
            ' because both the SELECT and the UPDATE below use it.
            cmd.Parameters.AddWithValue("@champs", TYPE_EFFET)
            ' VB treats a Nothing string as equal to "", so a caller passing Nothing also gets a
            ' generated number. NUM_EFFET is ByRef, so the caller gets the number back.
            If NUM_EFFET = "" Then

                ' CONCAT treats NULL as empty, but '/'+[sufix] is NULL when sufix is NULL, so the
                ' slash is dropped then. Example: type 'FV', prefix 12, sufix 'A' gives 'FV 12/A'.
                ' If no row matches, ExecuteScalar returns Nothing.
                cmd.CommandText = "Select (CONCAT([type],' ', [prefix],'/'+[sufix])) as SCOPE  FROM [dbo].[Numerotation] WHERE [champs]=@champs;"
                NUM_EFFET = cmd.ExecuteScalar()
            End If
            ' The counter is bumped whether or not the caller supplied a number. Because this runs
            ' inside the transaction, a rollback undoes the increment.
            cmd.CommandText = " UPDATE [dbo].[Numerotation] SET [prefix]=[prefix]+1 WHERE [champs]=@champs;"
            cmd.ExecuteNonQuery()
            ' The new document's ID is drawn from seq_EffetId first and written with the header, so
            ' it is this document's ID whoever else saves at the same time.
            cmd.CommandText = "SELECT NEXT VALUE FOR seq_EffetId ;"
            Dim EffetId = cmd.ExecuteScalar
            ' The due-date column takes the parameter only when Date_Echeance is non-empty and
            ' takes a literal NULL otherwise. @DateEcheance is still bound below, and SQL Server
            ' ignores a parameter the text does not name.
            cmd.CommandText = "INSERT INTO Effet (ID,associe,type_effet, num_effet, date_effet, id_tiers,tiers,montant_ht, net_payer,net_lettres, mode, payement, reste,ancien_solde, timbre, TVA, ris_pourcentage, ris_chiffre, observation, num_cheque, USERCR,USERUPD,DATEUPD,Kilometrage,RoueSecours,cric,manivelle,posteRadio,antenne, DiversEquipement,EtatCarosserie,Matricule,serie,Marque,Type, VidangeMoteur,[Vidange Boite],FiltreAir,FiltreGas,FiltreHuile,Plaquettes,KitEmbrayage,[KitDistribution],Bougies ,Scanner ,[Filtre Clim],[AutreServices],[TravauxUtiles],[Mecanicien],TypeHuile,Date_echeance, nombre_conteneur, numero_conteneur, numero_sceau,id_livreur,livreur,
                                            SOURCE_DEPID,DEST_DEPID,PRODUCTIONPROD_ID,PRODUCTIONLOT_ID,origin_id,recu,rendu,pos_session_id)  VALUES (@ID,@ASSOCIE,@TYPE_EFFET,@NUM_EFFET, @date_effet, @id_tiers, @nom_tiers,@montant_ht, @net_payer,@NET_LETTRES ,@mode, @payement , @reste , @ancien_solde, @timbre, @TVA, @ris_pourcentage,@ris_chiffre , @observation, @num_cheque, @USER,@USER,GETDATE(),@Kilometrage,@RoueSecours,@cric,@manivelle,@posteRadio,@antenne,@DiversEquipement,@EtatCarosserie,@Matricule,@serie,@Marque,@Type,@VidangeMoteur ,@VidangeBoite ,@FiltreAir ,@FiltreGas ,@FiltreHuile  ,@Plaquettes ,@KitEmbrayage ,@KitDistribution ,@Bougies ,@Scanner ,@FiltreClim,@AutreServices ,@TravauxUtiles,@Mecanicien,@TypeHuile," & If(Date_Echeance <> "", "@DateEcheance", "NULL") & " ,@nombre_conteneur, @numero_conteneur,
                                        @numero_sceau,@id_livreur,@nom_livreur,@SOURCE_DEPID,@DEST_DEPID,
                                            @PRODUCTIONPROD_ID,@PRODUCTIONLOT_ID,@origin_id,@recu,@rendu,@pos_session_id )"
            ' Clearing removes @champs so that only the header parameters remain.
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", EffetId)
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
            ' The same user name fills USERCR and USERUPD, while DATEUPD comes from the server
            ' clock via GETDATE().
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
            ' The due date is sent as a string, so SQL Server converts it to the column type, and
            ' it must be in a format the server can parse.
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
            ' Only pos_session_id turns an empty string into NULL. The other empty text arguments
            ' are stored as empty strings.
            cmd.Parameters.AddWithValue("@pos_session_id", If(pos_session_id <> "", pos_session_id, DBNull.Value))
            cmd.ExecuteNonQuery()
            Dim ligneEffetId = ""

            ' --- BEGIN STOCK MOVE ---
            Dim prixAchatCalcule As Double
            ' sens stays 0 when the type has no row in EFFET_TYPE or a NULL direction. Every
            ' quantity update then adds zero, and the purchase-price and STOCK_MOVE blocks are
            ' skipped.
            Dim sens As Integer = 0
            Dim effetAssociateGrp As String = ""
            Dim typeEffetLibelle As String = ""
            Dim operationType As String = ""
            prixAchatCalcule = 0

            ' Get sens
            cmd.CommandText = "SELECT OPERSTOCKSENS FROM EFFET_TYPE WHERE libelle = (SELECT type_effet FROM EFFET WHERE ID = @EFFETID)"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@EFFETID", EffetId)
            ' The subquery reads the header inserted above; it is visible because it runs in the
            ' same transaction.
            Dim sensObj = cmd.ExecuteScalar()
            If sensObj IsNot Nothing AndAlso Not IsDBNull(sensObj) Then
                sens = Convert.ToInt32(sensObj)
            End If

            ' Get effet type libelle
            cmd.CommandText = "SELECT type_effet FROM EFFET WHERE ID = @EFFETID"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@EFFETID", EffetId)
            Dim typeEffObj = cmd.ExecuteScalar()
            ' This is the type just written, and the exact-match tests further down ('Commande
            ' client', 'Facture de vente', 'Bon de livraison') compare against it.
            If typeEffObj IsNot Nothing Then typeEffetLibelle = typeEffObj.ToString()

            ' Get effet associé
            cmd.CommandText = "SELECT associe FROM EFFET WHERE ID = @EFFETID"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@EFFETID", EffetId)
            Dim associeObj = cmd.ExecuteScalar()
            ' associe holds the related document's ID. The invoice and delivery updates use it to
            ' find the order lines they count against.
            If associeObj IsNot Nothing Then effetAssociateGrp = associeObj.ToString()

            ' Get operation type
            cmd.CommandText = "SELECT Type_operation FROM EFFET_TYPE WHERE libelle = @EFFET_TYPE"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@EFFET_TYPE", typeEffetLibelle)
            Dim opTypeObj = cmd.ExecuteScalar()
            ' The value is lowercased so that the 'achat' test below matches whatever case
            ' EFFET_TYPE stores. With no row it stays "".
            If opTypeObj IsNot Nothing Then operationType = opTypeObj.ToString().ToLower()
            ' --- END STOCK MOVE --

            Dim ligneEffetLotString As String = ""
            Dim ligneEffetStockTailleIdString As String = ""
            ' Every row up to RowCount is saved, so the grid passed in must hold only the lines to
            ' save.
            Dim ligneVenteRowCount As Integer = LigneVente.RowCount
            ' This maps the grid row index to the new line ID, and RenvoyerIDLignes writes it back
            ' after the commit.
            Dim idsLignes As New Dictionary(Of Integer, Object)
            For i As Integer = 0 To ligneVenteRowCount - 1

                ' The line's ID is drawn from seq_LigneEffetId first and written with the line, so
                ' it is this line's ID whoever else saves at the same time.
                cmd.CommandText = "SELECT NEXT VALUE FOR seq_LigneEffetId ;"
                ligneEffetId = cmd.ExecuteScalar
                cmd.CommandText = " INSERT INTO LIGNE_EFFET (ID,EFFETID,num_effet ,num,id_article,reference,Designation,Quantite,Poids,Carton,prix_u,tva,ris,montant_ht,unite,CodeBarre,Palette,PMP,U_carton,cart_Palet,U_Poids,TTC,MONTANT_TVA,RIS_CHIFFRE,PREPARER,LOTID,LOTCODE,DATEPEREMP,U_Poids_net,
                                                            Poids_net,NBR_UNITE,DATEALERT,stockTailleID) VALUES (@ID,@EFFETID,@num_effet ,@num,@id_article,@reference,@Designation,@Quantite,@Poids,@Carton,@prix_u,@tva,@ris,@montant_ht,@unite,@CodeBarre,@Palette,@PMP,@U_carton,@cart_Palet,@U_Poids,@TTC,@MONTANT_TVA,@RIS_CHIFFRE,@PREPARER,@LOTID,@LOTCODE,@DATEPEREMP,@U_Poids_net,
                                                            @Poids_net,@NBR_UNITE,@DATEALERT,@stockTailleID);"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@ID", ligneEffetId)
                cmd.Parameters.AddWithValue("@EFFETID", EffetId)
                cmd.Parameters.AddWithValue("@num_effet", NUM_EFFET)
                cmd.Parameters.AddWithValue("@num", LigneVente.Item("num", i).Value)
                ' A blank or DBNull article cell is stored as NULL rather than as an empty string.
                cmd.Parameters.AddWithValue("@id_article", If(Not IsDBNull(LigneVente.Item("id_article", i).Value) AndAlso LigneVente.Item("id_article", i).Value.ToString() <> "", LigneVente.Item("id_article", i).Value, DBNull.Value))
                cmd.Parameters.AddWithValue("@reference", LigneVente.Item("reference", i).Value)
                ' SQL Server parameter names are case-insensitive, so @designation and @quantite
                ' bind to @Designation and @Quantite in the statement.
                cmd.Parameters.AddWithValue("@designation", LigneVente.Item("designation", i).Value)
                cmd.Parameters.AddWithValue("@quantite", LigneVente.Item("quantite", i).Value)
                cmd.Parameters.AddWithValue("@Poids", LigneVente.Item("Poids", i).Value)
                cmd.Parameters.AddWithValue("@Carton", LigneVente.Item("CARTON", i).Value)
                cmd.Parameters.AddWithValue("@prix_u", LigneVente.Item("prix_u", i).Value)
                cmd.Parameters.AddWithValue("@tva", LigneVente.Item("tva", i).Value)
                cmd.Parameters.AddWithValue("@ris", LigneVente.Item("ris", i).Value)
                cmd.Parameters.AddWithValue("@montant_ht", LigneVente.Item("montant_ht", i).Value)
                cmd.Parameters.AddWithValue("@benefice", LigneVente.Item("benefice", i).Value)
                cmd.Parameters.AddWithValue("@pourcentage_marge", LigneVente.Item("pourcentage_marge", i).Value)
                cmd.Parameters.AddWithValue("@unite", LigneVente.Item("UNITE", i).Value)
                cmd.Parameters.AddWithValue("@CodeBarre", LigneVente.Item("CodeBarre", i).Value)
                cmd.Parameters.AddWithValue("@Palette", LigneVente.Item("Palette", i).Value)
                cmd.Parameters.AddWithValue("@PMP", LigneVente.Item("PMP", i).Value)
                cmd.Parameters.AddWithValue("@U_carton", LigneVente.Item("U_Carton", i).Value)
                cmd.Parameters.AddWithValue("@Cart_Palet", LigneVente.Item("Cart_Palet", i).Value)
                cmd.Parameters.AddWithValue("@U_Poids", LigneVente.Item("U_Poids", i).Value)
                ' Only a Nothing cell becomes 0. A DBNull cell is passed through as NULL.
                cmd.Parameters.AddWithValue("@TTC", If(IsNothing(LigneVente.Item("TTC", i).Value), 0, LigneVente.Item("TTC", i).Value))
                cmd.Parameters.AddWithValue("@MONTANT_TVA", If(Not IsNothing(LigneVente.Item("MONTANT_TVA", i).Value) AndAlso LigneVente.Item("MONTANT_TVA", i).Value.ToString() <> "", LigneVente.Item("MONTANT_TVA", i).Value, DBNull.Value))
                cmd.Parameters.AddWithValue("@RIS_CHIFFRE", LigneVente.Item("RIS_CHIFFRE", i).Value)
                ' For LOTID, LOTCODE, DATEPEREMP and DATEALERT, a Nothing cell or empty text
                ' becomes NULL.
                cmd.Parameters.AddWithValue("@LOTID", If(Not IsNothing(LigneVente.Item("LOTID", i).Value), If(LigneVente.Item("LOTID", i).Value.ToString() <> "", LigneVente.Item("LOTID", i).Value, DBNull.Value), DBNull.Value))
                cmd.Parameters.AddWithValue("@LOTCODE", If(Not IsNothing(LigneVente.Item("LOTCODE", i).Value), If(LigneVente.Item("LOTCODE", i).Value.ToString() <> "", LigneVente.Item("LOTCODE", i).Value, DBNull.Value), DBNull.Value))
                cmd.Parameters.AddWithValue("@DATEPEREMP", If(Not IsNothing(LigneVente.Item("DATEPEREMP", i).Value), If(LigneVente.Item("DATEPEREMP", i).Value.ToString() <> "", LigneVente.Item("DATEPEREMP", i).Value, DBNull.Value), DBNull.Value))
                cmd.Parameters.AddWithValue("@DATEALERT", If(Not IsNothing(LigneVente.Item("DATEALERT", i).Value), If(LigneVente.Item("DATEALERT", i).Value.ToString() <> "", LigneVente.Item("DATEALERT", i).Value, DBNull.Value), DBNull.Value))
                ' An unset preparer cell is stored as False.
                cmd.Parameters.AddWithValue("@PREPARER", If(IsNothing(LigneVente.Item("preparer", i).Value), False, LigneVente.Item("preparer", i).Value))
                ' U_Poids_net, Poids_net and NBR_UNITE are optional grid columns. Grids without
                ' them store 0, so forms with different column sets can share this method.
                If LigneVente.Columns.Contains("U_Poids_net") Then
                    cmd.Parameters.AddWithValue("@U_Poids_net", LigneVente.Item("U_Poids_net", i).Value)
                Else
                    cmd.Parameters.AddWithValue("@U_Poids_net", 0)
                End If
                If LigneVente.Columns.Contains("Poids_net") Then
                    cmd.Parameters.AddWithValue("@Poids_net", LigneVente.Item("Poids_net", i).Value)
                Else
                    cmd.Parameters.AddWithValue("@Poids_net", 0)
                End If
                If LigneVente.Columns.Contains("NBR_UNITE") Then
                    cmd.Parameters.AddWithValue("@NBR_UNITE", LigneVente.Item("NBR_UNITE", i).Value)
                Else
                    cmd.Parameters.AddWithValue("@NBR_UNITE", 0)
                End If

                ' A grid without this column binds an empty string.
                If LigneVente.Columns.Contains("stockTailleID") Then
                    cmd.Parameters.AddWithValue("@stockTailleID", If(IsNothing(LigneVente.Item("stockTailleID", i).Value), False, LigneVente.Item("stockTailleID", i).Value))
                Else
                    cmd.Parameters.AddWithValue("@stockTailleID", "")
                End If

                cmd.ExecuteNonQuery()

                ' --- BEGIN STOCK MOVE ---
                ' The ID of the line just inserted is used as LIGNE_EFFET_ID in STOCK_MOVE and as
                ' the consumption lines' parent.
                idsLignes(i) = ligneEffetId
                prixAchatCalcule = 0
                ' These implicit conversions throw InvalidCastException on DBNull or non-numeric
                ' cells. The Catch then rolls back the whole document, header included.
                Dim prixAchat As Double = LigneVente.Item("prix_u", i).Value
                Dim qte As Double = LigneVente.Item("quantite", i).Value
                Dim tauxRis As Double = LigneVente.Item("ris", i).Value
                Dim nbrUnite As Double
                If LigneVente.Columns.Contains("NBR_UNITE") Then
                    ' nbrUnite feeds both the lot unit update and the STOCK_MOVE unit count. It is
                    ' 0 when the grid has no NBR_UNITE column.
                    nbrUnite = LigneVente.Item("NBR_UNITE", i).Value
                Else
                    nbrUnite = 0
                End If
                If LigneVente.Columns.Contains("stockTailleID") Then
                    ligneEffetStockTailleIdString = If(IsNothing(LigneVente.Item("stockTailleID", i).Value), "", LigneVente.Item("stockTailleID", i).Value)
                Else
                    ligneEffetStockTailleIdString = ""
                End If

                ' An empty lot string means the LOT update is skipped, and STOCK_MOVE gets an
                ' empty LOTID.
                ligneEffetLotString = If(IsNothing(LigneVente.Item("LOTID", i).Value), "", LigneVente.Item("LOTID", i).Value)

                ' The article ID is normalised to "" when blank. The stock updates still run with
                ' it, but the STOCK_MOVE insert is skipped.
                Dim ligneEffetProdId As String = If(Not IsDBNull(LigneVente.Item("id_article", i).Value) AndAlso LigneVente.Item("id_article", i).Value.ToString() <> "", LigneVente.Item("id_article", i).Value.ToString(), "")

                ' Purchase-side price upkeep runs only for 'achat' types with a non-zero
                ' direction. The cost is the unit price minus the line discount: prix_u 200 with
                ' ris 10 gives 200 * 90 / 100 = 180.
                If operationType = "achat" AndAlso sens <> 0 Then
                    prixAchatCalcule = prixAchat * ((100 - tauxRis) / 100)

                    ' Update product purchase price
                    cmd.CommandText = "UPDATE Stock SET prix_achat = @PRIX_ACHAT WHERE ID = @LIGNE_ID_ARTICLE AND Type = 'Article'"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@PRIX_ACHAT", prixAchatCalcule)
                    cmd.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", ligneEffetProdId)
                    cmd.ExecuteNonQuery()

                    ' Update average price
                    cmd.CommandText = "SELECT Qt_Stock FROM Stock WHERE ID = @LIGNE_ID_ARTICLE"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", ligneEffetProdId)
                    Dim qtStock As Double = 0
                    Dim qtStockObj = cmd.ExecuteScalar()
                    If qtStockObj IsNot Nothing AndAlso Not IsDBNull(qtStockObj) Then
                        qtStock = Convert.ToDouble(qtStockObj)
                    End If

                    ' This guard avoids division by zero or by a negative total. Example: stock 10
                    ' at average 150, buying 5 at 180 with sens 1 gives (1500 + 900) / 15 = 160.
                    ' With stock -5 and qte 5 the total is 0, so the average is left unchanged.
                    If qtStock + (qte * sens) > 0 Then
                        cmd.CommandText = "UPDATE Stock SET prix_achat_moyen = ((prix_achat_moyen * Qt_Stock) + (@PRIX_ACHAT * @QTE * @SENS)) / (Qt_Stock + (@QTE * @SENS)) WHERE ID = @LIGNE_ID_ARTICLE AND Type = 'Article'"
                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("@PRIX_ACHAT", prixAchatCalcule)
                        cmd.Parameters.AddWithValue("@QTE", qte)
                        cmd.Parameters.AddWithValue("@SENS", sens)
                        cmd.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", ligneEffetProdId)
                        cmd.ExecuteNonQuery()
                    End If
                End If

                ' Update stock quantity
                cmd.CommandText = "UPDATE STOCK SET Qt_Stock = Qt_Stock + (@SENS * @QTE) WHERE ID = @LIGNE_ID_ARTICLE AND Type = 'Article'"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@SENS", sens)
                cmd.Parameters.AddWithValue("@QTE", qte)
                cmd.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", ligneEffetProdId)
                cmd.ExecuteNonQuery()

                ' The lot quantity and its unit count move by the same sign as the article stock.
                If ligneEffetLotString <> "" Then
                    cmd.CommandText = "UPDATE LOT SET QTE = QTE + (@SENS * @QTE), NBR_UNITE = NBR_UNITE + (@SENS * @NBR_UNITE) WHERE ID = @LOTID"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@SENS", sens)
                    cmd.Parameters.AddWithValue("@QTE", qte)
                    cmd.Parameters.AddWithValue("@NBR_UNITE", nbrUnite)
                    cmd.Parameters.AddWithValue("@LOTID", ligneEffetLotString)
                    cmd.ExecuteNonQuery()
                End If

                ' Size-level stock moves only when the line names a STOCK_TAILLE row.
                If ligneEffetStockTailleIdString <> "" Then
                    cmd.CommandText = "UPDATE STOCK_TAILLE SET QTE = QTE + (@SENS * @QTE) WHERE ID = @stockTailleID"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@SENS", sens)
                    cmd.Parameters.AddWithValue("@QTE", qte)
                    cmd.Parameters.AddWithValue("@stockTailleID", ligneEffetStockTailleIdString)
                    cmd.ExecuteNonQuery()
                End If

                ' Reservations grow by the plain quantity for client orders, without sens. The
                ' type test is an exact, case-sensitive VB string comparison.
                If typeEffetLibelle = "Commande client" Then
                    cmd.CommandText = "UPDATE STOCK SET Qt_reserve = Qt_reserve + @QTE WHERE ID = @LIGNE_ID_ARTICLE AND Type = 'Article'"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@QTE", qte)
                    cmd.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", ligneEffetProdId)
                    cmd.ExecuteNonQuery()
                End If

                If typeEffetLibelle = "Facture de vente" Then
                    ' Every line of the associated document that has the same article gets the
                    ' invoiced quantity added, so two order lines for one article would both be
                    ' incremented.
                    cmd.CommandText = "UPDATE LIGNE_EFFET SET QT_INVOICED = QT_INVOICED + @QTE WHERE EFFETID = @EFFET_ASSOCIE AND id_article = @LIGNE_ID_ARTICLE"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@QTE", qte)
                    cmd.Parameters.AddWithValue("@EFFET_ASSOCIE", effetAssociateGrp)
                    cmd.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", ligneEffetProdId)
                    cmd.ExecuteNonQuery()
                End If

                If typeEffetLibelle = "Bon de livraison" Then
                    ' Delivered quantities are counted against the associated document's lines in
                    ' the same way as invoiced ones.
                    cmd.CommandText = "UPDATE LIGNE_EFFET SET QT_DELIVERED = QT_DELIVERED + @QTE WHERE EFFETID = @EFFET_ASSOCIE AND id_article = @LIGNE_ID_ARTICLE"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@QTE", qte)
                    cmd.Parameters.AddWithValue("@EFFET_ASSOCIE", effetAssociateGrp)
                    cmd.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", ligneEffetProdId)
                    cmd.ExecuteNonQuery()
                End If

                ' Movement
                ' --- Insert into STOCK_MOVE ---
                If sens <> 0 AndAlso Not String.IsNullOrEmpty(ligneEffetProdId) Then
                    ' The unit value uses the same discounted-price formula for every operation
                    ' type. For sales it is therefore the line's discounted selling price, not the
                    ' stock cost.
                    Dim crump As Double = prixAchat * ((100 - tauxRis) / 100)
                    cmd.CommandText = "
            INSERT INTO STOCK_MOVE ([date], warehouse_id, location_id, LOTID, PRODID, LIGNE_EFFET_ID, Quantite, NBR_UNITE, CRUMP, MONTANT)
            VALUES (@DATE, NULL, NULL, @LOTID, @PRODID, @LIGNE_EFFET_ID, @QUANTITE, @NBR_UNITE, @CRUMP, @MONTANT)"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@DATE", date_effet)
                    cmd.Parameters.AddWithValue("@LOTID", ligneEffetLotString)
                    cmd.Parameters.AddWithValue("@PRODID", ligneEffetProdId)
                    cmd.Parameters.AddWithValue("@LIGNE_EFFET_ID", ligneEffetId)
                    cmd.Parameters.AddWithValue("@QUANTITE", qte * sens)
                    cmd.Parameters.AddWithValue("@NBR_UNITE", nbrUnite * sens)
                    cmd.Parameters.AddWithValue("@CRUMP", crump)
                    cmd.Parameters.AddWithValue("@MONTANT", crump * (qte * sens))
                    cmd.ExecuteNonQuery()
                End If
                '-----------------------------------------------------------------------------------------------
                If Not IsNothing(LigneConsommation) Then
                    Dim LigneEffetIdConsommation = ligneEffetId

                    Dim isDeveloppedConso As String = ""
                    For k = 0 To LigneConsommation.RowCount - 1
                        If LigneVente.Item("num", i).Value = LigneConsommation.Item("LIGNE_INDEX", k).Value Then
                            cmd.CommandText = " INSERT INTO LIGNE_EFFET_CONSOMMATION (LIGNE_INDEX,LIGNE_EFFETID ,num,id_article,reference,Designation,Quantite,montant_ht,PMP ) VALUES (@LIGNE_INDEX,@LIGNE_EFFETID,@num,@id_article,@reference,@Designation,@Quantite,@montant_ht,@PMP);"
                            cmd.Parameters.Clear()
                            cmd.Parameters.AddWithValue("@LIGNE_EFFETID", LigneEffetIdConsommation)
                            cmd.Parameters.AddWithValue("@LIGNE_INDEX", LigneConsommation.Item("LIGNE_INDEX", k).Value)
                            cmd.Parameters.AddWithValue("@num", LigneConsommation.Item("numero", k).Value)
                            cmd.Parameters.AddWithValue("@id_article", LigneConsommation.Item("IDArticleConsommation", k).Value)
                            cmd.Parameters.AddWithValue("@reference", LigneConsommation.Item("referenceConsommation", k).Value)
                            cmd.Parameters.AddWithValue("@designation", LigneConsommation.Item("designationConsommation", k).Value)
                            cmd.Parameters.AddWithValue("@quantite", LigneConsommation.Item("QteConsommation", k).Value)
                            cmd.Parameters.AddWithValue("@montant_ht", LigneConsommation.Item("TotalConsommation", k).Value)
                            cmd.Parameters.AddWithValue("@PMP", LigneConsommation.Item("PMPConsommation", k).Value)
                            cmd.ExecuteNonQuery()
                        End If
                    Next
                End If


            Next

            ' Nothing is visible to other sessions until this commit, and the grid gets the IDs
            ' only after it, so a rolled-back save never leaves IDs in the grid.
            CurrentTransaction.Commit()
            RenvoyerIDLignes(LigneVente, idsLignes)
            Return EffetId
        Catch ex As Exception
            ' The exception is shown and not rethrown, so callers must test for -1. NUM_EFFET
            ' keeps any generated number even though the Numerotation increment is undone.
            MessageBox.Show("Invalid" & ex.Message)
            CurrentTransaction.Rollback()
            Return -1
        Finally

        End Try

    End Function

    ''' <summary>
    ''' Après validation, écrit dans la grille l'ID des lignes créées et vide to_update, pour qu'un
    ''' nouvel enregistrement (Modifier) ne les insère pas une seconde fois.
    ''' </summary>
    Sub RenvoyerIDLignes(LigneVente As DataGridView, ids As Dictionary(Of Integer, Object))
        ' Without an IDLigne column the method returns at once, and to_update is not cleared
        ' either.
        If Not LigneVente.Columns.Contains("IDLigne") Then Exit Sub
        For Each kv In ids
            ' Keys are grid row indexes taken during the save loop, so the rows must still be in
            ' the same order when this runs.
            LigneVente.Item("IDLigne", kv.Key).Value = kv.Value
        Next
        If Not LigneVente.Columns.Contains("to_update") Then Exit Sub
        ' Every row's to_update is cleared, not only the rows that got an ID.
        For i = 0 To LigneVente.RowCount - 1
            LigneVente.Item("to_update", i).Value = Nothing
        Next
    End Sub

End Module
