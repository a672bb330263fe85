' Writes the lines and headers of an effet document to SQL Server and keeps stock quantities in
' step with them. Every public function opens its own transaction on the shared Principale.con
' connection and runs its statements through one SqlCommand. On any exception it shows a message
' box, rolls back and returns a failure value (False or -1) instead of throwing. EditLigne and
' SupprimerLigne both read a direction factor Sens and the line's quantity through helpers before
' the transaction starts, then add or take back quantity times Sens on stock rows.
' CreerEnteteEffet fills in a missing number from Numerotation and takes the header id from a
' sequence, while EditLigneOdooID changes a single column of a line.
Imports System.Data.SqlClient
Imports System.Reflection
Imports FastReport
Imports FastReport.Data

Partial Module Effet

    ''' <summary>
    ''' Moves a line's stock effect from its old state to its new one in three steps: back out
    ''' QTE*Sens, rewrite every column, then add quantite*Sens. Example with Sens = 1, a stored
    ''' quantity of 5 and a new quantite of 8 on the same article: STOCK gets -5 then +8, a net +3.
    ''' If the article changed, the old article loses 5 and the new one gains 8. Returns True on
    ''' commit and False after rollback.
    ''' </summary>
    Public Function EditLigne(IDLigne As String, IDEFFET As String, NUM_EFFET As String, num As String, id_article As String, reference As String, designation As String, quantite As Double,
                  Poids As Double, Carton As Double, prix_u As Double, TVA As Double, ris As Double, montant_ht As Double, unite As String, CodeBarre As String, Palette As Double,
                  PMP As Double, U_carton As Double, Cart_Palet As Double, U_Poids As Double, TTC As Double, MONTANT_TVA As Double, ris_chiffre As Double, LOTID As String, LOTCODE As String, DATEPEREMP As String,
                  DATEALERT As String, preparer As String, U_Poids_net As Double, Poids_net As Double, NBR_UNITE As Double, stockTailleID As String) As Boolean


        Dim cmd As SqlCommand = Principale.con.CreateCommand()
        cmd.Connection = Principale.con
        ' Sens and QTE are read through helpers before BeginTransaction and before the line is
        ' rewritten, so QTE is the amount the undo step takes back.
        Dim Sens As Double = GetStockSensBy_EffetID(IDEFFET)
        Dim QTE As Double = GetQteStock_By_EffetID(IDLigne)
        Dim myTrans As SqlTransaction
        ' Start a local transaction 
        myTrans = Principale.con.BeginTransaction("ModifierLigneEffetTransaction")
        ' Must assign both transaction object and connection 
        ' to Command object for a pending local transaction 
        cmd.Connection = Principale.con
        ' The transaction spans the undo, the line update and the reapply, so a failure in any
        ' statement rolls back every stock change together with the line.
        cmd.Transaction = myTrans
        Try
            ' The undo step uses the ids stored on the line before the update; the reapply step
            ' uses the ids passed in.
            cmd.CommandText = "SELECT id_article FROM LIGNE_EFFET WHERE ID=@ID;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", IDLigne)
            Dim oldIdArticle As String = Convert.ToString(cmd.ExecuteScalar())
            ' The @ID parameter from the previous query is still on the command, so this second
            ' scalar read targets the same line without adding the parameter again.
            cmd.CommandText = "SELECT stockTailleID FROM LIGNE_EFFET WHERE ID=@ID;"
            Dim oldStockTailleID As String = Convert.ToString(cmd.ExecuteScalar())
            ' Convert.ToString turns a NULL or missing value into an empty string, so a line
            ' stored with no size or no article skips the matching undo.
            If oldStockTailleID <> "" Then
                cmd.CommandText = " UPDATE STOCK_TAILLE SET QTE = QTE + @QTE WHERE id= @stockTailleID;"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@stockTailleID", oldStockTailleID)
                ' Multiplying by -1 reverses the sign of the original movement. With Sens = -1 and
                ' QTE = 5, the size row gets 5 back.
                cmd.Parameters.AddWithValue("@QTE", QTE * -1 * Sens)
                cmd.ExecuteNonQuery()
            End If
            If oldIdArticle <> "" Then
                cmd.CommandText = " UPDATE STOCK SET QT_STOCK = QT_STOCK + @QTE WHERE id= @ID;"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@ID", oldIdArticle)
                cmd.Parameters.AddWithValue("@QTE", QTE * -1 * Sens)
                cmd.ExecuteNonQuery()
            End If

            ' Every column is overwritten, including EFFETID and num_effet, so the caller must
            ' pass all current values of the line, not only the changed ones.
            cmd.CommandText = " UPDATE  LIGNE_EFFET SET 
                                                    EFFETID=@EFFETID,
                                                    num_effet=@num_effet,
                                                    num=@num,
                                                    id_article=@id_article,
                                                    reference=@reference,
                                                    Designation=@Designation,
                                                    Quantite=@Quantite,
                                                    Poids=@Poids,
                                                    Carton=@Carton,
                                                    prix_u=@prix_u,
                                                    tva=@tva,
                                                    ris=@ris,
                                                    montant_ht=@montant_ht,
                                                    unite=@unite,
                                                    CodeBarre=@CodeBarre,
                                                    Palette=@Palette,
                                                    PMP=@PMP,
                                                    U_carton=@U_carton,                                        
                                                    cart_Palet=@cart_Palet,
                                                    U_Poids=@U_Poids,
                                                    TTC=@TTC,
                                                    MONTANT_TVA=@MONTANT_TVA,
                                                    RIS_CHIFFRE=@RIS_CHIFFRE,
                                                    PREPARER=@PREPARER,                                
                                                    LOTID=@LOTID,
                                                    LOTCODE=@LOTCODE,
                                                    DATEPEREMP=@DATEPEREMP,
                                                    U_Poids_net=@U_Poids_net,
                                                    Poids_net=@Poids_net,
                                                    NBR_UNITE=@NBR_UNITE,
                                                    DATEALERT=@DATEALERT,
                                                    stockTailleID=@stockTailleID  
                                                    WHERE ID=@ID ;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", IDLigne)
            cmd.Parameters.AddWithValue("@EFFETID", IDEFFET)
            cmd.Parameters.AddWithValue("@num_effet", NUM_EFFET)
            cmd.Parameters.AddWithValue("@num", num)
            ' An empty id_article is stored as NULL, and the reapply below skips it as well, so a
            ' line without an article moves no STOCK quantity.
            cmd.Parameters.AddWithValue("@id_article", If(Not IsDBNull(id_article) AndAlso id_article <> "", id_article, DBNull.Value))
            cmd.Parameters.AddWithValue("@reference", reference)
            cmd.Parameters.AddWithValue("@designation", designation)
            cmd.Parameters.AddWithValue("@quantite", quantite)
            cmd.Parameters.AddWithValue("@Poids", Poids)
            cmd.Parameters.AddWithValue("@Carton", Carton)
            cmd.Parameters.AddWithValue("@prix_u", prix_u)
            cmd.Parameters.AddWithValue("@tva", TVA)
            cmd.Parameters.AddWithValue("@ris", ris)
            cmd.Parameters.AddWithValue("@montant_ht", montant_ht)
            cmd.Parameters.AddWithValue("@unite", unite)
            cmd.Parameters.AddWithValue("@CodeBarre", CodeBarre)
            cmd.Parameters.AddWithValue("@Palette", Palette)
            cmd.Parameters.AddWithValue("@PMP", PMP)
            cmd.Parameters.AddWithValue("@U_carton", U_carton)
            cmd.Parameters.AddWithValue("@Cart_Palet", Cart_Palet)
            cmd.Parameters.AddWithValue("@U_Poids", U_Poids)
            cmd.Parameters.AddWithValue("@TTC", TTC)
            cmd.Parameters.AddWithValue("@MONTANT_TVA", MONTANT_TVA)
            cmd.Parameters.AddWithValue("@RIS_CHIFFRE", ris_chiffre)
            ' The lot and date fields follow one rule: Nothing or an empty string becomes DBNull,
            ' so the column is cleared rather than set to an empty text.
            cmd.Parameters.AddWithValue("@LOTID", If(Not IsNothing(LOTID), If(LOTID <> "", LOTID, DBNull.Value), DBNull.Value))
            cmd.Parameters.AddWithValue("@LOTCODE", If(Not IsNothing(LOTCODE), If(LOTCODE <> "", LOTCODE, DBNull.Value), DBNull.Value))
            cmd.Parameters.AddWithValue("@DATEPEREMP", If(Not IsNothing(DATEPEREMP), If(DATEPEREMP <> "", DATEPEREMP, DBNull.Value), DBNull.Value))
            cmd.Parameters.AddWithValue("@DATEALERT", If(Not IsNothing(DATEALERT), If(DATEALERT <> "", DATEALERT, DBNull.Value), DBNull.Value))
            ' When preparer (or stockTailleID below) is Nothing, the parameter is sent as the
            ' Boolean False rather than as NULL.
            cmd.Parameters.AddWithValue("@PREPARER", If(IsNothing(preparer), False, preparer))
            cmd.Parameters.AddWithValue("@U_Poids_net", U_Poids_net)
            cmd.Parameters.AddWithValue("@Poids_net", Poids_net)
            cmd.Parameters.AddWithValue("@NBR_UNITE", NBR_UNITE)
            cmd.Parameters.AddWithValue("@stockTailleID", If(IsNothing(stockTailleID), False, stockTailleID))
            cmd.ExecuteNonQuery()
            ' The new quantity is added with the same Sens sign the undo reversed, so after the
            ' edit the line's net effect on each stock row is quantite * Sens.
            If Not IsNothing(stockTailleID) And stockTailleID <> "" Then
                cmd.CommandText = " UPDATE STOCK_TAILLE SET QTE = QTE + @QTE WHERE id= @stockTailleID;"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@stockTailleID", stockTailleID)
                cmd.Parameters.AddWithValue("@QTE", quantite * Sens)
                cmd.ExecuteNonQuery()
            End If
            If Not IsNothing(id_article) And id_article <> "" Then
                cmd.CommandText = " UPDATE STOCK SET QT_STOCK = QT_STOCK + @QTE WHERE id= @ID;"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@ID", id_article)
                cmd.Parameters.AddWithValue("@QTE", quantite * Sens)
                cmd.ExecuteNonQuery()
            End If
            ' Commit happens only after every read and write above has succeeded. The caller
            ' learns of a failure only through the False return, because the exception is shown
            ' and not rethrown.
            myTrans.Commit()
            Return True
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            myTrans.Rollback()
            Return False
        Finally
        End Try
    End Function
    '''' <summary>
    '''' suupression d'une ligne 
    '''' </summary>
    '''' <param name="idLigne">Identifiant de ligne effet</param>
    '''' <param name="IDEFFET">Identifiant d'effet</param>
    '''' <param name="id_article">Identifiant de article</param>
    Public Function SupprimerLigne(idLigne As Integer, IDEFFET As String, id_article As String, stockTailleID As String) As Boolean
        ' Only a Cancel result aborts. OK, and any other DialogResult, falls through to the
        ' deletion.
        Dim frm As New MsgBoxForm
        frm.Entete_lbl.Text = "Suppression de ligne "
        frm.Texte_lbl.Text = "Voullez-vous vraiment supprimer cette ligne ?"
        frm.ShowDialog()
        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
        ElseIf frm.DialogResult = Windows.Forms.DialogResult.Cancel Then
            'Anuuler supprssion 
            Return False
        End If

        ' Sens and QTE come from the same helpers as in EditLigne and are read before anything is
        ' deleted, so each reversal below uses the line's quantity as it stood.
        Dim Sens As Double = GetStockSensBy_EffetID(IDEFFET)
        Dim QTE As Double = GetQteStock_By_EffetID(idLigne)
        Dim tr As SqlTransaction = Nothing
        Dim ligne As DataTable = Get_Ligne_Effet_ByIDLigne(idLigne.ToString)
        ' If no row is found, lotid is empty and nbr_unite is 0, so the LOT update is skipped; a
        ' NULL NBR_UNITE also counts as 0.
        Dim lotid As String = If(ligne.Rows.Count > 0, ligne(0)("LOTID").ToString, "")
        Dim nbr_unite As Integer = If(ligne.Rows.Count > 0 AndAlso Not IsDBNull(ligne(0)("NBR_UNITE")), ligne(0)("NBR_UNITE"), 0)
        ' The size is the one stored on the line: the grid's may have been changed since.
        If ligne.Rows.Count > 0 Then stockTailleID = ligne(0)("stockTailleID").ToString
        Try
            ' The transaction begins inside Try, after the confirmation and the reads, so those
            ' reads are not part of it.
            tr = Principale.con.BeginTransaction("SupprimerEffetTransaction")

            Dim cmd As SqlCommand = Principale.con.CreateCommand()
            cmd.Connection = Principale.con
            cmd.Transaction = tr
            ' Adds -Sens * QTE to undo the line's movement: with Sens = 1 and QTE = 5 the article
            ' loses 5. Only rows with Type = 'Article' are changed, and the id comes from the
            ' id_article argument, not from the stored line.
            cmd.CommandText = "UPDATE STOCK SET Qt_Stock = Qt_Stock + (@SENS * @QTE) WHERE ID = @LIGNE_ID_ARTICLE AND Type = 'Article'"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@SENS", -Sens)
            cmd.Parameters.AddWithValue("@QTE", QTE)
            cmd.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", id_article)
            cmd.ExecuteNonQuery()
            'Mise à jour du lot si lot a sortie traite la ligne lot
            If lotid <> "" Then
                ' The lot gets back both its quantity and its unit count, using the NBR_UNITE
                ' stored on the line with the same -Sens sign.
                cmd.CommandText = "UPDATE LOT SET QTE = QTE + (@SENS * @QTE), NBR_UNITE = NBR_UNITE + (@SENS * @NBR_UNITE) WHERE ID = @LOTID"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@SENS", -Sens)
                cmd.Parameters.AddWithValue("@QTE", QTE)
                cmd.Parameters.AddWithValue("@NBR_UNITE", nbr_unite)
                cmd.Parameters.AddWithValue("@LOTID", lotid)
                cmd.ExecuteNonQuery()
            End If
            ' Mise a jour de stockTaille si cet ligne a une stock taille
            If stockTailleID <> "" Then
                cmd.CommandText = "UPDATE STOCK_TAILLE SET QTE = QTE + (@SENS * @QTE) WHERE ID = @stockTailleID"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@SENS", -Sens)
                cmd.Parameters.AddWithValue("@QTE", QTE)
                cmd.Parameters.AddWithValue("@stockTailleID", stockTailleID)
                cmd.ExecuteNonQuery()
            End If
            ' Stock moves are deleted only when the effet moves stock (Sens not 0) and an article
            ' was passed. Otherwise any STOCK_MOVE rows for the line are left as they are.
            If Sens <> 0 AndAlso (Not String.IsNullOrEmpty(id_article)) Then
                cmd.CommandText = "
            DELETE FROM STOCK_MOVE WHERE LIGNE_EFFET_ID =@LIGNE_EFFET_ID"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@LIGNE_EFFET_ID", idLigne)
                cmd.ExecuteNonQuery()
            End If
            ' idLigne is an Integer, so the concatenated text holds only digits. The parameters
            ' left from the previous step are still on the command, but this text uses none of
            ' them.
            cmd.CommandText = "DELETE FROM LIGNE_EFFET WHERE id =" & idLigne.ToString() & ";"
            cmd.ExecuteNonQuery()
            ' The line row is deleted last, after all stock reversals, and everything commits or
            ' rolls back as one unit.
            tr.Commit()
            Return True
        Catch ex As Exception
            MessageBox.Show("Invalid " & ex.Message)
            tr.Rollback()
            Return False
        Finally
        End Try
    End Function

    ''' <summary>
    ''' cette fonction pour creer un effet 
    ''' </summary>
    Public Function CreerEnteteEffet(ASSOCIE As String, TYPE_EFFET As String, ByRef NUM_EFFET As String, date_effet As Date, id_tiers As Integer, nom_tiers As String, montant_ht As Double,
                                net_payer As Double, NET_LETTRES As String, mode As String, payement As Double, reste As Double,
                                 ancien_solde As Double, timbre As Double, TVA As Double,
                                 ris_pourcentage As Double, ris_chiffre As Double,
                                 observation As String, num_cheque As String, marge As Double, USER As String, Kilometrage As Integer, RoueSecours As Boolean, cric As Boolean, manivelle As Boolean, posteRadio As Boolean, antenne As Boolean, DiversEquipement As String, EtatCarosserie As String, Matricule As String, serie As String, Marque As String, Type As String, VidangeMoteur As Boolean, VidangeBoite As Boolean, FiltreAir As Boolean, FiltreGas As Boolean, FiltreHuile As Boolean, Plaquettes As Boolean, KitEmbrayage As Boolean, KitDistribution As Boolean, Bougies As Boolean, Scanner As Boolean, FiltreClim As Boolean, AutreServices As String, TravauxUtiles As Boolean, Mecanicien As String, TypeHuile As String, Date_Echeance As String, nombre_conteneur_dbl As Double, numero_conteneur_txt As String, numero_sceau_txt As String, id_livreur As String, nom_livreur As String, SOURCE_DEP As String, DEST_DEP As String, PRODUCTIONPROD_ID As String, PRODUCTIONLOT_ID As String, origin_id As String, recu As Double, rendu As Double, pos_session_id As String) As Integer
        Dim cmd As SqlCommand = Principale.con.CreateCommand()
        cmd.Connection = Principale.con
        Dim myTrans As SqlTransaction
        ' Start a local transaction 
        myTrans = Principale.con.BeginTransaction("AjouterEffetTransaction")
        ' Must assign both transaction object and connection 
        ' to Command object for a pending local transaction 
        cmd.Connection = Principale.con
        cmd.Transaction = myTrans
        Try
            ' An empty NUM_EFFET is filled from the Numerotation row whose champs equals
            ' TYPE_EFFET, with Nothing read as empty. Because the parameter is ByRef, the built
            ' number goes back to the caller.
            If NUM_EFFET = "" Then
                ' In SQL Server '/'+sufix is NULL when sufix is NULL, and CONCAT treats NULL as
                ' empty, so the slash then disappears. With type 'BL', prefix 12 and sufix 'A' the
                ' number is 'BL 12/A'; with no sufix it is 'BL 12'.
                cmd.CommandText = "Select (CONCAT([type],' ', [prefix],'/'+[sufix])) as SCOPE  FROM [dbo].[Numerotation] WHERE [champs]=@champs;"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@champs", If(TYPE_EFFET, ""))
                NUM_EFFET = cmd.ExecuteScalar
            End If
            ' The counter is incremented even when the caller supplied its own NUM_EFFET. Because
            ' it runs inside the transaction, the increment is undone if the insert fails.
            cmd.CommandText = " UPDATE [dbo].[Numerotation] SET [prefix]=[prefix]+1 WHERE [champs]=@champs;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@champs", If(TYPE_EFFET, ""))
            cmd.ExecuteNonQuery()
            ' The new id is drawn from the seq_EffetId sequence before the insert, so it is this
            ' document's own whatever other sessions insert meanwhile.
            cmd.CommandText = "SELECT NEXT VALUE FOR seq_EffetId ;"
            ' SQL Server does not give a sequence value back on rollback, so a failed insert
            ' leaves a gap in Effet ids.
            Dim idEffet = cmd.ExecuteScalar
            ' USERCR and USERUPD both take @USER, and DATEUPD takes the server time. The due date
            ' becomes the literal NULL when Date_Echeance is empty; @DateEcheance is still added
            ' below but is then not referenced.
            cmd.CommandText = "INSERT INTO Effet (ID,associe,type_effet, num_effet, date_effet, id_tiers,tiers,montant_ht, net_payer,net_lettres, mode, payement, reste,ancien_solde, timbre, TVA, ris_pourcentage, ris_chiffre, observation, num_cheque, USERCR,USERUPD,DATEUPD,Kilometrage,RoueSecours,cric,manivelle,posteRadio,antenne, DiversEquipement,EtatCarosserie,Matricule,serie,Marque,Type, VidangeMoteur,[Vidange Boite],FiltreAir,FiltreGas,FiltreHuile,Plaquettes,KitEmbrayage,[KitDistribution],Bougies ,Scanner ,[Filtre Clim],[AutreServices],[TravauxUtiles],[Mecanicien],TypeHuile,Date_echeance, nombre_conteneur, numero_conteneur, numero_sceau,id_livreur,livreur,
                                            SOURCE_DEPID,DEST_DEPID,PRODUCTIONPROD_ID,PRODUCTIONLOT_ID,origin_id,recu,rendu,pos_session_id)  VALUES (@ID,@ASSOCIE,@TYPE_EFFET,@NUM_EFFET, @date_effet, @id_tiers, @nom_tiers,@montant_ht, @net_payer,@NET_LETTRES ,@mode, @payement , @reste , @ancien_solde, @timbre, @TVA, @ris_pourcentage,@ris_chiffre , @observation, @num_cheque, @USER,@USER,GETDATE(),@Kilometrage,@RoueSecours,@cric,@manivelle,@posteRadio,@antenne,@DiversEquipement,@EtatCarosserie,@Matricule,@serie,@Marque,@Type,@VidangeMoteur ,@VidangeBoite ,@FiltreAir ,@FiltreGas ,@FiltreHuile  ,@Plaquettes ,@KitEmbrayage ,@KitDistribution ,@Bougies ,@Scanner ,@FiltreClim,@AutreServices ,@TravauxUtiles,@Mecanicien,@TypeHuile," & If(Date_Echeance <> "", "@DateEcheance", "NULL") & " ,@nombre_conteneur, @numero_conteneur,
                                        @numero_sceau,@id_livreur,@nom_livreur,@SOURCE_DEPID,@DEST_DEPID,
                                            @PRODUCTIONPROD_ID,@PRODUCTIONLOT_ID,@origin_id,@recu,@rendu,@pos_session_id )"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", idEffet)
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
            ' An empty pos_session_id becomes NULL. The other text arguments are sent exactly as
            ' given, empty strings included.
            cmd.Parameters.AddWithValue("@pos_session_id", If(pos_session_id <> "", pos_session_id, DBNull.Value))
            cmd.ExecuteNonQuery()
            myTrans.Commit()
            ' Returns the new Effet id on success; -1 signals failure after the message box and
            ' rollback.
            Return CInt(idEffet)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            myTrans.Rollback()
            Return -1
        Finally
        End Try

    End Function


    ''' <summary>
    ''' Sets only the odoo_id column of one line, in its own transaction. An empty or omitted
    ''' odoo_id writes NULL and clears any earlier value. Returns True on commit and False after
    ''' showing the error and rolling back.
    ''' </summary>
    Public Function EditLigneOdooID(IDLigne As String, Optional odoo_id As String = "") As Boolean


        Dim cmd As SqlCommand = Principale.con.CreateCommand()
        cmd.Connection = Principale.con
        Dim myTrans As SqlTransaction
        ' Start a local transaction 
        myTrans = Principale.con.BeginTransaction("ModifierLigneEffetTransaction")
        ' Must assign both transaction object and connection 
        ' to Command object for a pending local transaction 
        cmd.Connection = Principale.con
        cmd.Transaction = myTrans
        Try
            cmd.CommandText = " UPDATE  LIGNE_EFFET SET 
                                                    odoo_id=@odoo_id 
                                                    WHERE ID=@ID ;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", IDLigne)
            cmd.Parameters.AddWithValue("@odoo_id", If(odoo_id <> "", odoo_id, DBNull.Value))
            cmd.ExecuteNonQuery()
            myTrans.Commit()
            Return True
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            myTrans.Rollback()
            Return False
        Finally
        End Try
    End Function


End Module
