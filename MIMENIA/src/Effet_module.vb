' Handles EFFET records and their lines in SQL Server through the shared connection
' Principale.con. Each write runs in its own named transaction, committed on success and rolled
' back when an exception is caught. Supprimer asks the user to confirm, then removes settlements,
' lines and the header together. CreerLigne inserts one line and, in the same transaction, uses
' the header's type to choose a stock direction and operation kind that drive purchase prices,
' margins, stock, lot and size quantities, quantities on the associated document and a stock
' movement. Errors are shown in a message box rather than thrown, so callers only see False or -1.
Imports System.Data.SqlClient
Partial Module Effet


    ''' <summary>
    ''' Cancel returns False before any database work. OK, and any other dialog result, falls
    ''' through to the deletion. True is returned only after all deletes commit.
    ''' </summary>
    Public Function Supprimer(ByVal id As Integer) As Boolean
        Dim msgForm As New MsgBoxForm
        msgForm.Entete_lbl.Text = "Suppression du bon"
        msgForm.Texte_lbl.Text = "Voullez-vous vraiment supprimer ce bon ?"
        msgForm.ShowDialog()
        If msgForm.DialogResult = DialogResult.OK Then

        ElseIf msgForm.DialogResult = DialogResult.Cancel Then
            Return False
        End If
        Dim TR As SqlTransaction
        Try

            ' Settlements are read before the transaction starts and only decide whether the user
            ' is asked about them.
            Dim regelementTable As DataTable = ReglementModule.GetByPiece_ID(id)
            TR = Principale.con.BeginTransaction("SupprimerEffetTransaction")
            Dim cmd = Principale.con.CreateCommand

            cmd.Connection = Principale.con
            cmd.Transaction = TR
            ' The single @id parameter serves all three DELETE statements below, since only
            ' CommandText changes between them.
            cmd.Parameters.AddWithValue("@id", id)
            If regelementTable.Rows.Count > 0 Then
                ' Answering No keeps the settlement rows, but the piece and its lines are still
                ' deleted.
                If MsgBox("Voullez-vous Supprimer les règlements liés à cette Pièce ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    cmd.CommandText = "DELETE FROM Reglement WHERE Piece_ID =@id;"
                    cmd.ExecuteNonQuery()
                End If

            End If
            ' Lines are removed before the header, and all deletes commit together or not at all.
            cmd.CommandText = "DELETE FROM LIGNE_EFFET WHERE EFFETid =@id;"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "DELETE FROM EFFET WHERE id =@id;"
            cmd.ExecuteNonQuery()
            TR.Commit()
            Return True
        Catch ex As Exception
            MessageBox.Show("Invalid " + ex.Message)
            ' The Nothing check covers a failure in GetByPiece_ID or BeginTransaction, before TR
            ' is assigned. Otherwise the rollback undoes any settlement or line deletes already
            ' run.
            If TR IsNot Nothing Then TR.Rollback()
            Return False

        Finally

        End Try

    End Function
    ''' <summary>
    ''' Declared As String but returns True or False, which Visual Basic converts to the text "True"
    ''' or "False" for the caller.
    ''' </summary>
    Function SetOdoo_id(ByVal IDEFFET As Integer, ByVal odoo_id As String) As String
        Dim cmd = Principale.con.CreateCommand

        cmd.Connection = Principale.con
        ' BeginTransaction runs outside the Try block, so an error opening the transaction reaches
        ' the caller as an exception instead of a message box.
        Dim TR As SqlTransaction = Principale.con.BeginTransaction("ModifierEffetTransaction")


        cmd.Connection = Principale.con

        cmd.Transaction = TR
        Try

            ' The affected row count is not read, so an ID that matches no row still commits and
            ' returns True.
            cmd.CommandText = "UPDATE dbo.Effet SET odoo_id = @odoo_id WHERE ID=@IDEFFET ;"
            cmd.Parameters.AddWithValue("@IDEFFET", IDEFFET)
            cmd.Parameters.AddWithValue("@odoo_id", odoo_id)
            cmd.ExecuteNonQuery()

            TR.Commit()
            Return True
        Catch ex As Exception
            TR.Rollback()
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try


    End Function
    ''' <summary>
    ''' Returns the new line's sequence ID, or -1 when any step fails and every change made here is
    ''' rolled back. Amounts are stored as passed, except that a sale line's margin is recomputed
    ''' and written back after the insert.
    ''' </summary>
    Public Function CreerLigne(ByVal EFFETID As String, ByVal NUM_EFFET As String, ByVal num As String,
                               ByVal id_article As String, ByVal reference As String,
                               ByVal designation As String,
                               ByVal quantite As Double,
                               ByVal prix_u As Double,
                               ByVal TVA As Double,
                               ByVal ris As Double,
                               ByVal ris_chiffre As Double,
                               ByVal prix_u_remise As Double,
                               ByVal montant_ht As Double,
                               ByVal MONTANT_TVA As Double,
                               ByVal TTC As Double,
                               ByVal PMP As Double, ByVal marge As Double, ByVal pourcentage_marge As Double,
                               ByVal Poids As Double, ByVal Carton As Double, ByVal unite As String, ByVal CodeBarre As String, ByVal Palette As Double,
                               ByVal U_carton As Double, ByVal Cart_Palet As Double, ByVal U_Poids As Double,
                               ByVal preparer As String, ByVal LOTID As String, ByVal LOTCODE As String,
                               ByVal DATEPEREMP As String, ByVal DATEALERT As String, ByVal U_Poids_net As Double,
                               ByVal Poids_net As Double, ByVal NBR_UNITE As Double, ByVal stockTailleID As String) As Integer


        Dim cmd = Principale.con.CreateCommand
        'creation cmd
        cmd.Connection = Principale.con
        Dim TR As SqlTransaction
        Dim oldQuantity As Double = GetStockSensBy_EffetID(EFFETID)

        TR = Principale.con.BeginTransaction("AjouterLigneEffetTransaction")
        cmd.Connection = Principale.con
        ' The command must be enlisted in the transaction, because SqlClient refuses to run a
        ' command on a connection that has a pending transaction it is not part of.
        cmd.Transaction = TR

        Try
            ' The new line's ID is drawn from the sequence before the insert, so it is this line's
            ' own whatever other sessions insert meanwhile.
            cmd.CommandText = "SELECT NEXT VALUE FOR seq_LigneEffetId ;"
            Dim lignEeffetId = cmd.ExecuteScalar()
            cmd.CommandText = " INSERT INTO LIGNE_EFFET (ID , EFFETID , NUM_EFFET ,num , id_article , 
                                                         reference ,designation , quantite ,prix_u , 
                                                         TVA , ris ,ris_chiffre , prix_u_remise , 
                                                         montant_ht ,
                                                           MONTANT_TVA , TTC , PMP ,
                                                           marge , pourcentage_marge ,
                                                            Poids , Carton ,
                                                           unite , CodeBarre , Palette ,
                                                           U_carton , Cart_Palet , U_Poids ,
                                                           preparer , LOTID ,
                                                           LOTCODE , DATEPEREMP , DATEALERT ,
                                                           U_Poids_net , Poids_net ,
                                                           NBR_UNITE , stockTailleID ) VALUES (@ID , @EFFETID , @NUM_EFFET ,@num , @id_article , 
                                                         @reference ,@designation , @quantite ,@prix_u , 
                                                         @TVA , @ris ,@ris_chiffre , @prix_u_remise , 
                                                         @montant_ht ,@MONTANT_TVA , @TTC , @PMP ,
                                                           @marge , @pourcentage_marge ,
                                                            @Poids , @Carton ,
                                                           @unite , @CodeBarre , @Palette ,
                                                           @U_carton , @Cart_Palet , @U_Poids ,
                                                           @preparer , @LOTID ,
                                                           @LOTCODE , @DATEPEREMP , @DATEALERT ,
                                                           @U_Poids_net , @Poids_net ,
                                                           @NBR_UNITE , @stockTailleID);"


            ' The same command object is reused for every statement in this method, so parameters
            ' from the previous statement must be cleared each time.
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", lignEeffetId)
            cmd.Parameters.AddWithValue("@EFFETID", EFFETID)
            cmd.Parameters.AddWithValue("@num_effet", NUM_EFFET)
            cmd.Parameters.AddWithValue("@num", num)
            ' Both Nothing and "" become NULL, because Visual Basic string comparison treats
            ' Nothing as equal to "".
            cmd.Parameters.AddWithValue("@id_article", If(Not IsDBNull(id_article) AndAlso id_article <> "", id_article, DBNull.Value))

            cmd.Parameters.AddWithValue("@reference", reference)
            cmd.Parameters.AddWithValue("@designation", designation)
            cmd.Parameters.AddWithValue("@quantite", quantite)
            cmd.Parameters.AddWithValue("@Poids", Poids)
            cmd.Parameters.AddWithValue("@Carton", Carton)
            cmd.Parameters.AddWithValue("@prix_u", prix_u)
            cmd.Parameters.AddWithValue("@tva", TVA)
            cmd.Parameters.AddWithValue("@ris", ris)
            cmd.Parameters.AddWithValue("@RIS_CHIFFRE", ris_chiffre)
            cmd.Parameters.AddWithValue("@prix_u_remise", prix_u_remise)
            cmd.Parameters.AddWithValue("@montant_ht", montant_ht)
            cmd.Parameters.AddWithValue("@TTC", TTC)
            cmd.Parameters.AddWithValue("@MONTANT_TVA", MONTANT_TVA)
            cmd.Parameters.AddWithValue("@PMP", PMP)
            cmd.Parameters.AddWithValue("@marge", marge)
            cmd.Parameters.AddWithValue("@pourcentage_marge", pourcentage_marge)
            cmd.Parameters.AddWithValue("@unite", unite)
            cmd.Parameters.AddWithValue("@CodeBarre", CodeBarre)
            cmd.Parameters.AddWithValue("@Palette", Palette)
            cmd.Parameters.AddWithValue("@U_carton", U_carton)
            cmd.Parameters.AddWithValue("@Cart_Palet", Cart_Palet)
            cmd.Parameters.AddWithValue("@U_Poids", U_Poids)
            ' Nothing is sent as the Boolean False; any other string is sent as text.
            cmd.Parameters.AddWithValue("@PREPARER", If(IsNothing(preparer), False, preparer))
            ' An empty or missing lot ID or code is stored as NULL rather than as an empty string.
            cmd.Parameters.AddWithValue("@LOTID", If(Not IsNothing(LOTID) AndAlso LOTID <> "", LOTID, DBNull.Value))
            cmd.Parameters.AddWithValue("@LOTCODE", If(Not IsNothing(LOTCODE) AndAlso LOTCODE <> "", LOTCODE, DBNull.Value))
            ' The date is parsed in the current culture and sent back as short date text. Text
            ' that cannot be parsed throws, and the whole line is rolled back.
            cmd.Parameters.AddWithValue("@DATEPEREMP", If(Not IsNothing(DATEPEREMP) AndAlso DATEPEREMP <> "", DateTime.Parse(DATEPEREMP, Globalization.CultureInfo.CurrentCulture).ToShortDateString, DBNull.Value))
            cmd.Parameters.AddWithValue("@DATEALERT", If(Not IsNothing(DATEALERT) AndAlso DATEALERT <> "", DateTime.Parse(DATEALERT, Globalization.CultureInfo.CurrentCulture).ToShortDateString, DBNull.Value))
            cmd.Parameters.AddWithValue("@U_Poids_net", U_Poids_net)
            cmd.Parameters.AddWithValue("@Poids_net", Poids_net)
            cmd.Parameters.AddWithValue("@NBR_UNITE", NBR_UNITE)
            ' Nothing is sent as the Boolean False; any other value is passed as given.
            cmd.Parameters.AddWithValue("@stockTailleID", If(IsNothing(stockTailleID), False, stockTailleID))

            cmd.ExecuteNonQuery()


            ' ===== Stock =====

            ' Get OperStockSens
            Dim stockMoveSens As Integer = 0
            ' OPERSTOCKSENS is the multiplier applied to every quantity below. For example, a sens
            ' of -1 with quantite 5 removes 5 from stock. A missing type or a NULL value leaves 0,
            ' so the quantity updates add nothing.
            cmd.CommandText = "SELECT OPERSTOCKSENS FROM EFFET_TYPE WHERE libelle = (SELECT type_effet FROM EFFET WHERE ID = @EFFETID)"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@EFFETID", EFFETID)
            Dim result As Object = cmd.ExecuteScalar()
            If result IsNot Nothing AndAlso Not IsDBNull(result) Then
                stockMoveSens = Convert.ToInt32(result)
            End If

            ' Get Table
            Dim type_effet As String = ""
            Dim effetAssocieId As String = ""
            Dim type_operation As String = ""
            Dim prix_achat As Double = 0

            cmd.CommandText = "SELECT type_effet FROM EFFET WHERE ID = @EFFETID"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@EFFETID", EFFETID)
            ' ExecuteScalar gives Nothing when the header does not exist. A NULL column gives
            ' DBNull, whose ToString is "".
            result = cmd.ExecuteScalar()
            If result IsNot Nothing Then
                type_effet = result.ToString()
            End If

            ' associe names the source document whose lines receive the invoiced or delivered
            ' quantities further down.
            cmd.CommandText = "SELECT associe FROM EFFET WHERE ID = @EFFETID"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@EFFETID", EFFETID)
            result = cmd.ExecuteScalar()
            If result IsNot Nothing Then
                effetAssocieId = result.ToString()
            End If

            cmd.CommandText = "SELECT Type_operation FROM EFFET_TYPE WHERE libelle = @EFFET_TYPE"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@EFFET_TYPE", type_effet)
            result = cmd.ExecuteScalar()
            If result IsNot Nothing Then
                ' The value is lowercased so that the checks against "achat" and "vente" ignore
                ' case.
                type_operation = result.ToString().ToLower()
            End If

            ' Get prix_achat
            If type_operation = "achat" AndAlso stockMoveSens <> 0 Then
                ' This is the net unit price after the percentage discount ris: prix_u 200 with
                ' ris 10 gives 200 * 90 / 100 = 180. It becomes the article's latest purchase
                ' price.
                prix_achat = prix_u * ((100 - ris) / 100)

                cmd.CommandText = "UPDATE Stock SET prix_achat = @PRIX_ACHAT WHERE ID = @LIGNE_ID_ARTICLE AND Type = 'Article'"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@PRIX_ACHAT", prix_achat)
                ' Only Nothing maps to NULL in this and the following stock statements.
                cmd.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", If(Not IsNothing(id_article), id_article, DBNull.Value))
                cmd.ExecuteNonQuery()

                ' Update prix_achat_moyen
                Dim currentStock As Double = 0
                ' Stock is read before the quantity update below, so it does not yet include this
                ' line.
                cmd.CommandText = "SELECT Qt_Stock FROM Stock WHERE ID = @LIGNE_ID_ARTICLE"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", If(Not IsNothing(id_article), id_article, DBNull.Value))
                result = cmd.ExecuteScalar()
                If result IsNot Nothing AndAlso Not IsDBNull(result) Then
                    currentStock = Convert.ToDouble(result)
                End If

                ' The average is recomputed only when the resulting stock stays positive, which
                ' also keeps the divisor in the next statement above zero.
                If currentStock + (quantite * stockMoveSens) > 0 Then
                    ' For example, 10 in stock at an average of 100, plus 5 bought at 130 with
                    ' sens 1, gives (100*10 + 130*5) / (10+5) = 110.
                    cmd.CommandText = "UPDATE Stock SET prix_achat_moyen = ((prix_achat_moyen * Qt_Stock) + (@PRIX_ACHAT * @QTE * @SENS)) / (Qt_Stock + (@QTE * @SENS)) WHERE ID = @LIGNE_ID_ARTICLE AND Type = 'Article'"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@PRIX_ACHAT", prix_achat)
                    cmd.Parameters.AddWithValue("@QTE", quantite)
                    cmd.Parameters.AddWithValue("@SENS", stockMoveSens)
                    cmd.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", If(Not IsNothing(id_article), id_article, DBNull.Value))
                    cmd.ExecuteNonQuery()
                End If

            End If

            ' Calculate Marge
            If type_operation = "vente" Then

                ' The same net price formula as for purchases is used as the selling price.
                Dim prix_vente As Double = prix_u * ((100 - ris) / 100)

                ' The PMP argument is overwritten with the stored average. An article with no
                ' stock row or a NULL average keeps 0, so the margin is the full net price.
                PMP = 0

                ' Get prix_achat_moyen from Stock table
                cmd.CommandText = "SELECT prix_achat_moyen FROM Stock WHERE ID = @LIGNE_ID_ARTICLE"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", If(Not IsNothing(id_article), id_article, DBNull.Value))
                result = cmd.ExecuteScalar()
                If result IsNot Nothing AndAlso Not IsDBNull(result) Then
                    PMP = Convert.ToDouble(result)
                End If

                ' Negating sens turns an outgoing sale into a positive margin. For example, net
                ' 180, average 110, quantity 5 and sens -1 give (180-110)*5*1 = 350. A sens of 0
                ' gives 0.
                marge = (prix_vente - PMP) * quantite * (-stockMoveSens)

                ' Update Marge
                cmd.CommandText = "UPDATE LIGNE_EFFET SET MARGE = @MARGE WHERE ID = @ID"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@MARGE", marge)
                cmd.Parameters.AddWithValue("@ID", lignEeffetId)
                cmd.ExecuteNonQuery()

                ' The header margin accumulates the margin of each sale line added through this
                ' method.
                cmd.CommandText = "UPDATE EFFET SET MARGE = MARGE + @MARGE WHERE ID = @EFFETID"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@MARGE", marge)
                cmd.Parameters.AddWithValue("@EFFETID", EFFETID)
                cmd.ExecuteNonQuery()

            End If

            ' Update Stock (Article type)
            cmd.CommandText = "UPDATE STOCK SET Qt_Stock = Qt_Stock + (@SENS * @QTE) WHERE ID = @LIGNE_ID_ARTICLE AND Type = 'Article'"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@SENS", stockMoveSens)
            cmd.Parameters.AddWithValue("@QTE", quantite)
            cmd.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", If(Not IsNothing(id_article), id_article, DBNull.Value))
            cmd.ExecuteNonQuery()

            ' Update Lot
            cmd.CommandText = "UPDATE LOT SET QTE = QTE + (@SENS * @QTE), NBR_UNITE = NBR_UNITE + (@SENS * @NBR_UNITE) WHERE ID = @LOTID"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@SENS", stockMoveSens)
            cmd.Parameters.AddWithValue("@QTE", quantite)
            cmd.Parameters.AddWithValue("@NBR_UNITE", NBR_UNITE)
            cmd.Parameters.AddWithValue("@LOTID", If(Not IsNothing(LOTID), LOTID, DBNull.Value))
            cmd.ExecuteNonQuery()

            ' update stockTaille
            cmd.CommandText = "UPDATE STOCK_TAILLE SET QTE = QTE + (@SENS * @QTE) WHERE ID = @stockTailleID"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@SENS", stockMoveSens)
            cmd.Parameters.AddWithValue("@QTE", quantite)
            cmd.Parameters.AddWithValue("@stockTailleID", If(Not IsNothing(stockTailleID), stockTailleID, DBNull.Value))
            cmd.ExecuteNonQuery()

            ' Update Qt_reserve
            If type_effet = "Commande client" Then
                cmd.CommandText = "UPDATE STOCK SET Qt_reserve = Qt_reserve + @QTE WHERE ID = @LIGNE_ID_ARTICLE AND Type = 'Article'"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@QTE", quantite)
                cmd.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", If(Not IsNothing(id_article), id_article, DBNull.Value))
                cmd.ExecuteNonQuery()
            End If

            ' Update QT_INVOICED
            If type_effet = "Facture de vente" Then
                ' Every line of the associated document with the same article is credited with
                ' this quantity.
                cmd.CommandText = "UPDATE LIGNE_EFFET SET QT_INVOICED = QT_INVOICED + @QTE WHERE EFFETID = @EFFET_ASSOCIE AND id_article = @LIGNE_ID_ARTICLE"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@QTE", quantite)
                cmd.Parameters.AddWithValue("@EFFET_ASSOCIE", effetAssocieId)
                cmd.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", If(Not IsNothing(id_article), id_article, DBNull.Value))
                cmd.ExecuteNonQuery()
            End If

            ' Update QT_DELIVERED
            If type_effet = "Bon de livraison" Then
                cmd.CommandText = "UPDATE LIGNE_EFFET SET QT_DELIVERED = QT_DELIVERED + @QTE WHERE EFFETID = @EFFET_ASSOCIE AND id_article = @LIGNE_ID_ARTICLE"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@QTE", quantite)
                cmd.Parameters.AddWithValue("@EFFET_ASSOCIE", effetAssocieId)
                cmd.Parameters.AddWithValue("@LIGNE_ID_ARTICLE", If(Not IsNothing(id_article), id_article, DBNull.Value))
                cmd.ExecuteNonQuery()
            End If

            ' A movement is written only for lines that change stock and name an article.
            If Not (stockMoveSens = 0) AndAlso Not (String.IsNullOrEmpty(id_article)) Then

                ' Get Date
                Dim dateValue As DateTime
                cmd.CommandText = "SELECT date_effet FROM EFFET WHERE ID = @EFFETID"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@EFFETID", EFFETID)
                result = cmd.ExecuteScalar()
                ' When date_effet is NULL, dateValue keeps DateTime.MinValue and the move is dated
                ' now.
                If result IsNot Nothing AndAlso Not IsDBNull(result) Then
                    dateValue = Convert.ToDateTime(result)
                End If

                ' This net unit price is the movement's unit cost. MONTANT carries the sign of the
                ' move: 180 * (5 * -1) = -900.
                Dim crump = prix_u * ((100 - ris) / 100)
                cmd.CommandText = "
            INSERT INTO STOCK_MOVE ([date], warehouse_id, location_id, LOTID, PRODID, LIGNE_EFFET_ID, Quantite, NBR_UNITE, CRUMP, MONTANT)
            VALUES (@DATE, NULL, NULL, @LOTID, @PRODID, @LIGNE_EFFET_ID, @QUANTITE, @NBR_UNITE, @CRUMP, @MONTANT)"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@DATE", If(dateValue = DateTime.MinValue, Now, dateValue))
                cmd.Parameters.AddWithValue("@LOTID", If(Not IsNothing(LOTID), LOTID, DBNull.Value))
                cmd.Parameters.AddWithValue("@PRODID", id_article)
                cmd.Parameters.AddWithValue("@LIGNE_EFFET_ID", lignEeffetId)
                ' Quantities are signed with sens, so adding up an article's movements gives its
                ' net stock change.
                cmd.Parameters.AddWithValue("@QUANTITE", quantite * stockMoveSens)
                cmd.Parameters.AddWithValue("@NBR_UNITE", NBR_UNITE * stockMoveSens)
                cmd.Parameters.AddWithValue("@CRUMP", crump)
                cmd.Parameters.AddWithValue("@MONTANT", crump * (quantite * stockMoveSens))
                cmd.ExecuteNonQuery()

            End If

            ' Nothing from the insert onward is visible to other sessions until this commit.
            TR.Commit()

            ' Return
            CreerLigne = lignEeffetId
            ' CreerLigne already holds the sequence value, which is converted to Integer when the
            ' function returns.
            Exit Function
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            ' The rollback runs after the message box closes. It undoes the insert and every
            ' stock, lot and margin update, and -1 signals the failure to the caller.
            TR.Rollback()
            Return -1
        Finally

        End Try

    End Function
End Module
