' Reads and updates commercial documents (EFFET rows and their LIGNE_EFFET lines) through the
' shared connection Principale.con. CalculerBenefice first writes each sale line's margin and then
' totals it onto its document. The summary and listing queries later read that stored marge
' without applying OPERSOLDESENS again, so margin figures reflect the last run of
' CalculerBenefice. The read functions return a DataTable, or Nothing after showing the error in a
' message box. The update functions return True unless an exception was caught and shown.
Imports System.Data.SqlClient

Partial Module Effet

    Public Function CalculerBenefice() As Boolean

        Dim cmd As SqlCommand = Principale.con.CreateCommand()
        cmd.Connection = Principale.con
        ' BeginTransaction needs Principale.con to be open already. Both updates run inside this
        ' transaction, so line margins and document totals change together or not at all.
        Dim trans As SqlTransaction = Principale.con.BeginTransaction("RecalculeBeneficeTransaction")
        cmd.Connection = Principale.con
        cmd.Transaction = trans
        Try

            ' Only lines of documents whose type has Type_operation 'VENTE' are recomputed, and
            ' ris is used as a fraction of prix_u. For example, prix_u 100, ris 0.1, PMP 70,
            ' Quantite 2 and OPERSOLDESENS 1 give (100 - 10 - 70) * 2 = 40; with sense -1 the same
            ' line stores -40.
            cmd.CommandText = " UPDATE  LE " &
                                             "SET LE.marge = (((LE.prix_u - (LE.prix_u* LE.ris)) - LE.PMP) * LE.Quantite) * ET.OPERSOLDESENS " &
                                             "FROM LIGNE_EFFET AS LE " &
                                             " INNER JOIN EFFET AS E ON LE.EFFETID = E.ID " &
                                             "INNER JOIN EFFET_TYPE AS ET ON E.type_effet = ET.LIBELLE  " &
                                             "WHERE ET.Type_operation='VENTE';"
            cmd.ExecuteNonQuery()

            ' Must run after the line update so the totals use fresh margins. The sum covers every
            ' line of a document, including lines the first update left untouched. Because of the
            ' inner join, a document with no lines keeps its previous marge.
            cmd.CommandText = "UPDATE  E " &
                                "SET E.marge = LE.SUMMARGE " &
                                 "FROM EFFET AS E " &
                                 " INNER Join ( " &
                                  "SELECT EFFETID,SUM(MARGE) AS SUMMARGE FROM LIGNE_EFFET GROUP BY EFFETID " &
                                    ") LE " &
                                 " ON LE.EFFETID = E.ID ;"
            cmd.ExecuteNonQuery()

            trans.Commit()
            Return True

        Catch ex As Exception
            ' Rolling back undoes the line update when the total update fails, so the two never
            ' disagree.
            trans.Rollback()
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally

        End Try


    End Function

    'Get_BY_SESSION
    Public Function Get_CA_bySession(sessionID As String) As DataTable

        Dim Cnx As New SqlConnection
        Dim Cmd As New SqlCommand
        Dim DataTable As New DataTable
        Try
            Cmd.Connection = Principale.con
            ' Every amount except marge is multiplied by the type's OPERSOLDESENS, so returns and
            ' credit notes subtract. marge is summed as stored because CalculerBenefice already
            ' applied that sign. ISNULL turns an empty session into a single row of zeros.
            Cmd.CommandText = "SELECT      ISNULL(SUM(montant_ht* ET.OPERSOLDESENS),0) AS HT,ISNULL(SUM(TVA* ET.OPERSOLDESENS),0) AS TVA,ISNULL(SUM(timbre* ET.OPERSOLDESENS),0) AS TIMBRE, ISNULL(SUM(net_payer * ET.OPERSOLDESENS),0) AS TTC,ISNULL(SUM(ris_chiffre * ET.OPERSOLDESENS),0) AS REMISE,ISNULL(SUM(marge),0)  AS MARGENET " &
                                " FROM          Effet as E INNER JOIN [EFFET_TYPE] as ET ON ET.[libelle] = E.[type_effet] " &
                                " WHERE     pos_session_id = @sessionID ;"
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@sessionID", sessionID)

            Dim DataAdapter As New SqlDataAdapter(Cmd)
            DataAdapter.Fill(DataTable)

            Return DataTable
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
    End Function


    Public Function GetBenefice(TIERSID As String, DateDebut As Date, DateFin As Date) As DataTable

        Dim Cnx As New SqlConnection
        Dim Cmd As New SqlCommand
        Dim DataTable As New DataTable
        Try
            Cmd.Connection = Principale.con
            Dim MODE_FILTRE As String = ""
            ' An empty TIERSID leaves MODE_FILTRE empty, so the totals cover every third party.
            If TIERSID <> "" Then

                MODE_FILTRE = " AND id_tiers = @TIERSID "
            End If
            ' Dates are compared after CAST to DATE, so the range includes both end days whatever
            ' their time of day. Only the three named document types are totalled. The
            ' ENCAISSEMENT subquery sums REGLEMENT signed by SENS over the same dates, and it is
            ' not narrowed by MODE_FILTRE or by the document types.
            Cmd.CommandText = "SELECT      ISNULL(SUM(montant_ht* ET.OPERSOLDESENS),0) AS HT,ISNULL(SUM(TVA* ET.OPERSOLDESENS),0) AS TVA,ISNULL(SUM(timbre* ET.OPERSOLDESENS),0) AS TIMBRE, ISNULL(SUM(net_payer * ET.OPERSOLDESENS),0) AS TTC,ISNULL(SUM(ris_chiffre * ET.OPERSOLDESENS),0) AS REMISE,ISNULL(SUM(marge),0)  AS MARGENET, ISNULL((SELECT SUM(REG.SENS * REG.MONTANT) FROM REGLEMENT AS REG WHERE CAST (REG.Date_R AS DATE) BETWEEN CAST (@DATE_DEBUT AS DATE) AND  CAST (@DATE_FIN AS DATE)) ,0)  AS ENCAISSEMENT " _
                                 & " FROM          Effet as E INNER JOIN [EFFET_TYPE] as ET ON ET.[libelle] = E.[type_effet] " _
                                 & " WHERE CAST ( E.date_effet AS DATE)  BETWEEN CAST (@DATE_DEBUT AS DATE) AND   CAST ( @DATE_FIN AS DATE)   AND (ET.[libelle]='Bon de livraison' OR ET.[libelle]='Bon de retour client' OR ET.[libelle]='Comptoir' )    " & MODE_FILTRE & " ;"
            Cmd.Parameters.Clear()
            ' @TIERSID is always supplied, even when the text does not reference it; SQL Server
            ' accepts a parameter that the statement does not use.
            Cmd.Parameters.AddWithValue("@TIERSID", TIERSID)
            Cmd.Parameters.AddWithValue("@DATE_DEBUT", DateDebut)
            Cmd.Parameters.AddWithValue("@DATE_FIN", DateFin)

            Dim DataAdapter As New SqlDataAdapter(Cmd)
            DataAdapter.Fill(DataTable)

            Return DataTable
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
    End Function
    Public Function GetChiffreAchat(TIERSID As String, DateDebut As Date, DateFin As Date) As DataTable

        Dim Cnx As New SqlConnection
        Dim Cmd As New SqlCommand
        Dim DataTable As New DataTable
        Try
            Cmd.Connection = Principale.con
            Dim MODE_FILTRE As String = ""
            If TIERSID <> "" Then
                MODE_FILTRE = " AND id_tiers = @TIERSID "
            End If
            ' Uses the same signed sums as GetBenefice, restricted to types whose TYPE_OPERATION
            ' is 'achat'. There is no margin or payment column here.
            Cmd.CommandText = "SELECT      ISNULL(SUM(montant_ht* ET.OPERSOLDESENS),0) AS HT,ISNULL(SUM(TVA* ET.OPERSOLDESENS),0) AS TVA,ISNULL(SUM(timbre* ET.OPERSOLDESENS),0) AS TIMBRE, ISNULL(SUM(net_payer * ET.OPERSOLDESENS),0) AS TTC,ISNULL(SUM(ris_chiffre * ET.OPERSOLDESENS),0) AS REMISE  FROM          Effet as E INNER JOIN [EFFET_TYPE] as ET ON ET.[libelle] = E.[type_effet]  WHERE CAST(E.date_effet AS DATE) BETWEEN CAST(@DATE_DEBUT AS DATE) AND  CAST(@DATE_FIN AS DATE)  AND ET.TYPE_OPERATION='achat' " & MODE_FILTRE & " ;"
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@TIERSID", TIERSID)
            Cmd.Parameters.AddWithValue("@DATE_DEBUT", DateDebut)
            Cmd.Parameters.AddWithValue("@DATE_FIN", DateFin)

            Dim DataAdapter As New SqlDataAdapter(Cmd)
            DataAdapter.Fill(DataTable)

            Return DataTable
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
    End Function
    Public Function GET_ETAT_VENTE(TIERSID As String, NUMERO As String, PRODID As String, USER As String, DateDebut As Date, DateFin As Date, TYPEOPERATION As String)

        Dim Cnx As New SqlConnection
        Dim Cmd As New SqlCommand
        Dim DataTable As New DataTable
        Try
            Cmd.Connection = Principale.con


            Dim MODE_FILTRE As String = ""

            ' Each non-empty argument adds one more AND clause, so the filters combine. An empty
            ' argument drops its clause, while its parameter is still added below.
            If TIERSID <> "" Then
                MODE_FILTRE = MODE_FILTRE & " AND EFFET.id_tiers = @TIERSID  "
            End If
            If NUMERO <> "" Then
                ' @NUMERO is wrapped in % on the SQL side, so it matches any document number that
                ' contains it.
                MODE_FILTRE = MODE_FILTRE & " AND EFFET.num_effet LIKE  '%'+@NUMERO+'%'  "
            End If

            If PRODID <> "" Then
                MODE_FILTRE = MODE_FILTRE & " AND LIGNE_EFFET.id_article = @PRODID "
            End If

            ' The user name goes to LIKE without added wildcards. It matches exactly unless the
            ' value itself contains % or _.
            If USER <> "" Then
                MODE_FILTRE = MODE_FILTRE & " AND EFFET.USERUPD LIKE @USERUPD  "
            End If

            ' 'STOCK' selects both purchases and sales. Any other value, including an empty
            ' string, must equal TYPE_OPERATION exactly.
            If TYPEOPERATION = "STOCK" Then
                MODE_FILTRE = MODE_FILTRE & " AND EFFET_TYPE.TYPE_OPERATION  IN ('ACHAT','VENTE')  "
            Else
                MODE_FILTRE = MODE_FILTRE & " AND EFFET_TYPE.TYPE_OPERATION = @TYPE_OPERATION "
            End If

            ' Inner joins drop lines with no matching TIERS, STOCK or EFFET_TYPE row. Session and
            ' account are left joins, so sales outside a till still appear. QTE is negated by the
            ' stock sense. TVA is a percentage of HT, e.g. HT 100 at 19 gives TVA 19 and TTC 119.
            ' MARGE is not multiplied because the line margins already carry that sign.
            Cmd.CommandText = " SELECT     EFFET.id as ideffet,EFFET.type_effet as TYPE,EFFET.num_effet AS 'N°',EFFET.date_effet AS DATE,EFFET.DATEUPD AS DATE_MODIF,EFFET.id_tiers AS TIERSID,TIERS.TypeTiers AS TIERSTYPE,TIERS.nom AS TIERSNOM,LIGNE_EFFET.id_article AS PRODID,STOCK.BARCODE AS BARCODE,LIGNE_EFFET.reference AS PRODREF ,LIGNE_EFFET.Designation AS BONDESIGN,STOCK.libelle AS PRODDESIGN,STOCK.prix_achat AS [P. Achat],STOCK.prix_vente AS [P. Vente],LIGNE_EFFET.Palette,(LIGNE_EFFET.Quantite * (-Effet_Type.OPERSTOCKSENS)) AS QTE,LIGNE_EFFET.prix_u AS PRIX_U,Effet_Type.Type_operation,Effet_Type.OPERSOLDESENS,Effet_Type.OPERSTOCKSENS,(LIGNE_EFFET.ris *  Effet_Type.OPERSOLDESENS) AS RIS,(((LIGNE_EFFET.tva/100)*LIGNE_EFFET.montant_ht) *  Effet_Type.OPERSOLDESENS) AS TVA ,(LIGNE_EFFET.montant_ht *  Effet_Type.OPERSOLDESENS) AS HT, ((((LIGNE_EFFET.tva/100)*LIGNE_EFFET.montant_ht)+LIGNE_EFFET.montant_ht) *  Effet_Type.OPERSOLDESENS) as TTC,LIGNE_EFFET.marge AS MARGE,LIGNE_EFFET.PMP, EFFET.USERUPD AS Utilisateur,EFFET.pos_session_id AS SESSION,compte.libelle as Compte  FROM         EFFET INNER JOIN LIGNE_EFFET ON EFFET.ID = LIGNE_EFFET.EFFETID INNER JOIN TIERS ON EFFET.id_tiers = TIERS.ID INNER JOIN STOCK ON LIGNE_EFFET.id_article = STOCK.ID INNER JOIN EFFET_TYPE ON EFFET.type_effet = EFFET_TYPE.libelle LEFT JOIN POS_SESSION ON EFFET.pos_session_id = POS_SESSION.ID LEFT JOIN Compte ON POS_SESSION.compte_id = Compte.ID  WHERE CAST(EFFET.date_effet AS DATE) BETWEEN CAST (@DATE_DEBUT AS DATE) AND CAST (@DATE_FIN AS DATE)   " & MODE_FILTRE & " ;"
            ' All seven parameters are added on every call, whichever clauses MODE_FILTRE
            ' contains.
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@TIERSID", TIERSID)
            Cmd.Parameters.AddWithValue("@NUMERO", NUMERO)
            Cmd.Parameters.AddWithValue("@PRODID", PRODID)
            Cmd.Parameters.AddWithValue("@USERUPD", USER)
            Cmd.Parameters.AddWithValue("@DATE_DEBUT", DateDebut)
            Cmd.Parameters.AddWithValue("@DATE_FIN", DateFin)
            Cmd.Parameters.AddWithValue("@TYPE_OPERATION", TYPEOPERATION)

            Dim DataAdapter As New SqlDataAdapter(Cmd)
            DataAdapter.Fill(DataTable)

            Return DataTable
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
    End Function

    Public Function GET_ETAT_FACTURATION(DateDebut As Date, DateFin As Date, TYPEOPERATION As String)

        Dim Cnx As New SqlConnection
        Dim Cmd As New SqlCommand
        Dim DataTable As New DataTable
        Try
            Cmd.Connection = Principale.con

            ' The batch runs at most one SELECT, chosen by @TYPE: '' returns every document in the
            ' range, 'Facturation Vente' returns sales invoices and credit notes, and 'Bon de
            ' livraison' returns delivery and client return notes. Any other value matches none of
            ' the IF branches. Each branch sorts by type, then date, then number.
            Cmd.CommandText = "  IF @TYPE ='' " &
                                      " SELECT * FROM Effet WHERE cast(effet.date_effet as date) >= @DATE_DEBUT AND cast(effet.date_effet as date)  <=@DATE_FIN  ORDER BY [type_effet], Effet.date_effet, [num_effet] " &
                                      " If @TYPE ='Facturation Vente' " &
                                      "Select * From Effet " &
                                      "Where cast(Effet.date_effet As Date) >= @DATE_DEBUT And cast(effet.date_effet as date)  <=@DATE_FIN " &
                                      "And ( type_effet='Facture de vente' OR type_effet='Avoir sur vente') " &
                                      " Order By [type_effet], Effet.date_effet, [num_effet] " &
                                      " If @TYPE ='Bon de livraison'" & vbTab &
                                      "Select * From Effet " &
                                      " Where cast(Effet.date_effet As Date) >= @DATE_DEBUT And cast(effet.date_effet as date)  <=@DATE_FIN " &
                                      "And ( type_effet='Bon de livraison' OR type_effet='bon de retour Client') " &
                                      " Order By [type_effet], Effet.date_effet, [num_effet] " &
                                      " ;"

            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@DATE_DEBUT", DateDebut)
            Cmd.Parameters.AddWithValue("@DATE_FIN", DateFin)
            Cmd.Parameters.AddWithValue("@TYPE", TYPEOPERATION)

            Dim DataAdapter As New SqlDataAdapter(Cmd)
            DataAdapter.Fill(DataTable)

            Return DataTable
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
    End Function

    Public Function METTRE_ATTENTE(EFFIETID As String, ENATTENTE As Boolean) As Boolean


        Dim Cmd As New SqlCommand
        Try
            Cmd.Connection = Principale.con

            ' The flag is written as given, so the same call both sets and clears it.
            Cmd.CommandText = "UPDATE  EFFET Set ENATTENTE=@ENATTENTE WHERE ID=@EFFETID;"
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@EFFETID", EFFIETID)
            Cmd.Parameters.AddWithValue("@ENATTENTE", ENATTENTE)
            Cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
        ' Reached only when no exception was thrown. An ID that matches no row still returns True.
        Return True
    End Function

    ''' <summary>
    ''' Sets Valider on one document, or, when DATE_EFFET is given, on every document dated on
    ''' its day.
    ''' </summary>
    Public Function METTRE_VALIDER(EFFIETID As String, VALIDER As Boolean, Optional DATE_EFFET As Date = Nothing) As Boolean

        Dim Cmd As New SqlCommand
        Try
            Cmd.Connection = Principale.con
            Cmd.Parameters.Clear()
            ' With Date parameters, = Nothing compares against the default Date value. A caller
            ' passing that exact date therefore gets the single-document update.
            If DATE_EFFET = Nothing Then
                Cmd.CommandText = "UPDATE  EFFET SET Valider=@VALIDER WHERE ID=@EFFETID;"
                Cmd.Parameters.AddWithValue("@EFFETID", EFFIETID)
            Else
                ' In this branch EFFIETID is ignored, and Valider is set on every document dated
                ' that day, whatever its type.
                Cmd.CommandText = "UPDATE  EFFET SET Valider=@VALIDER WHERE CAST(date_effet AS DATE) = CAST(@DATE_EFFET AS DATE);"
                Cmd.Parameters.AddWithValue("@DATE_EFFET", DATE_EFFET)
            End If
            Cmd.Parameters.AddWithValue("@VALIDER", VALIDER)
            Cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function

    Public Function ChangeEffetType(EFFIETID As String, toType As String) As Boolean

        Dim Cmd As New SqlCommand
        Try
            Cmd.Connection = Principale.con

            ' Only the type label changes. The document's number and lines stay as they are, and
            ' its later sign comes from the EFFET_TYPE row matching the new label.
            Cmd.CommandText = "UPDATE  EFFET SET Type_effet=@TO_TYPE WHERE ID=@EFFETID;"
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@EFFETID", EFFIETID)
            Cmd.Parameters.AddWithValue("@TO_TYPE", toType)
            Cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function


    Public Function IncrementeNumero(TYPE_EFFET As String) As Boolean

        Dim Cmd As New SqlCommand
        Try
            Cmd.Connection = Principale.con
            ' Adds 1 to the prefix column of the Numerotation row whose champs equals TYPE_EFFET.
            ' If no row matches, nothing changes and the function still returns True.
            Cmd.CommandText = " UPDATE [dbo].[Numerotation] " &
                                    "SET [prefix]=[prefix]+1 " &
                                    "WHERE [champs]=@TYPE_EFFET;"
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@TYPE_EFFET", TYPE_EFFET)
            Cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function

End Module
