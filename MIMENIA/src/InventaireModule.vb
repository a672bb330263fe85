''' <summary>
''' Records stock inventories in SQL Server and applies their counted quantities to stock. Creer and
''' Modifier write an inventory header and one line per row of a DataGridView, then set STOCK,
''' STOCK_TAILLE or LOT from each row's physical figures. CreerReajustement records a single-article
''' adjustment and sets STOCK or LOT the same way. Every method works through the shared connection
''' Principale.con, which must already be open. The writing methods run all their statements in one
''' SqlTransaction, so a failure on any row leaves the header, the lines and the stock figures
''' unchanged.
''' </summary>
Module InventaireModule
    Public ConnectionString As Object = My.Settings.MIMENIAConnectionString

    ''' <summary>
    ''' Returns the new header id on success and -1 on failure. With no declared return type it
    ''' returns Object, so callers receive the sequence value as the database typed it. The grid
    ''' must have columns named ARTID, QTETHEORIQUES, QTEPHYSIQUES, QTETHEORIQUEF, QTEPHYSIQUEF,
    ''' CUMP, NOTE, LOTID, LOTCODE, TAILLEID and TAILLECODE, or the cell lookups throw and the whole
    ''' inventory is rolled back.
    ''' </summary>
    Public Function Creer(ByVal DateInventaire As Date, OBSERVATION As String, LignesInventaire As DataGridView)
        Dim cmd As SqlClient.SqlCommand
        cmd = Principale.con.CreateCommand
        cmd.Connection = Principale.con
        Dim transaction As SqlClient.SqlTransaction
        ' SqlConnection allows only one pending transaction, so this throws if another transaction
        ' is still open on Principale.con, or if the connection is closed. That throw happens
        ' before the Try, so it reaches the caller instead of the message box.
        transaction = Principale.con.BeginTransaction("AjouterInventaireTransaction")
        cmd.Connection = Principale.con
        cmd.Transaction = transaction

        Try
            ' The header id is drawn from seq_InventaireEnteteId first and inserted with the header,
            ' so it cannot be another session's header.
            cmd.CommandText = "SELECT NEXT VALUE FOR seq_InventaireEnteteId ;"
            Dim ID As Object = cmd.ExecuteScalar()
            cmd.CommandText = "INSERT INTO INVENTAIRES (ID, [DATE], OBSERVATION)  VALUES (@ID, @DATEINVENTAIRE,@OBSERVATION)"
            cmd.Parameters.Clear()
            ' The same ID value is reused below as INVID on every line, which ties the lines to
            ' this header.
            cmd.Parameters.AddWithValue("@ID", ID)
            cmd.Parameters.AddWithValue("@DATEINVENTAIRE", DateInventaire)
            cmd.Parameters.AddWithValue("@OBSERVATION", OBSERVATION)
            cmd.ExecuteNonQuery()
            Dim LOT As String = ""
            Dim TAILLE As String = ""
            Dim LOCATION As String = ""
            Dim I As Integer = 0
            For I = 0 To LignesInventaire.RowCount - 1
                cmd.CommandText = " INSERT INTO INVENTAIRE_LIGNE (ARTID,QTETHEORIQUES,QTEPHYSIQUES,QTETHEORIQUEf,QTEPHYSIQUEf,CUMP,LOTID, LOTCODE,INVID,NOTE,TAILLEID, TAILLECODE) VALUES (@ARTID,@QTETHEORIQUES,@QTEPHYSIQUES,@QTETHEORIQUEf,@QTEPHYSIQUEf,@CUMP,@LOTID, @LOTCODE,@INVID,@NOTE,@TAILLEID, @TAILLECODE);"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@INVID", ID)
                cmd.Parameters.AddWithValue("@ARTID", LignesInventaire("ARTID", I).Value)
                cmd.Parameters.AddWithValue("@QTETHEORIQUES", LignesInventaire("QTETHEORIQUES", I).Value)
                cmd.Parameters.AddWithValue("@QTEPHYSIQUES", LignesInventaire("QTEPHYSIQUES", I).Value)
                cmd.Parameters.AddWithValue("@QTETHEORIQUEF", LignesInventaire("QTETHEORIQUEF", I).Value)
                cmd.Parameters.AddWithValue("@QTEPHYSIQUEF", LignesInventaire("QTEPHYSIQUEF", I).Value)
                cmd.Parameters.AddWithValue("@CUMP", LignesInventaire("CUMP", I).Value)
                cmd.Parameters.AddWithValue("@NOTE", LignesInventaire("NOTE", I).Value)
                ' Both a null cell and a cell whose text is empty are stored as NULL.
                ' DBNull.ToString is "", so a DBNull cell also becomes NULL. For example, a LOTID
                ' cell holding 12 is passed through, and a blank one becomes NULL.
                cmd.Parameters.AddWithValue("@LOTID", If(IsNothing(LignesInventaire("LOTID", I).Value), DBNull.Value, If(LignesInventaire("LOTID", I).Value.ToString = "", DBNull.Value, LignesInventaire("LOTID", I).Value)))
                cmd.Parameters.AddWithValue("@LOTCODE", If(IsNothing(LignesInventaire("LOTCODE", I).Value), DBNull.Value, If(LignesInventaire("LOTCODE", I).Value.ToString = "", DBNull.Value, LignesInventaire("LOTCODE", I).Value)))
                cmd.Parameters.AddWithValue("@TAILLEID", If(IsNothing(LignesInventaire("TAILLEID", I).Value), DBNull.Value, If(LignesInventaire("TAILLEID", I).Value.ToString = "", DBNull.Value, LignesInventaire("TAILLEID", I).Value)))
                cmd.Parameters.AddWithValue("@TAILLECODE", If(IsNothing(LignesInventaire("TAILLECODE", I).Value), DBNull.Value, If(LignesInventaire("TAILLECODE", I).Value.ToString = "", DBNull.Value, LignesInventaire("TAILLECODE", I).Value)))
                cmd.ExecuteNonQuery()

                ' These strings decide which stock table the row updates. A DBNull cell gives ""
                ' through ToString, just like Nothing. For example, LOTID 12 with an empty
                ' TAILLEID gives LOT "12" and TAILLE "", so only the LOT update below runs.
                If IsNothing(LignesInventaire("LOTID", I).Value) Then
                    LOT = ""
                Else
                    LOT = LignesInventaire("LOTID", I).Value.ToString
                End If
                If IsNothing(LignesInventaire("TAILLEID", I).Value) Then
                    TAILLE = ""
                Else
                    TAILLE = LignesInventaire("TAILLEID", I).Value.ToString
                End If

                ' Only a line with neither a lot nor a size sets the article's own STOCK row. The
                ' physical (counted) figures drive stock: the S figure goes to Qt_stock and the
                ' F figure to Qt_stock_fac.
                If LOT = "" And TAILLE = "" Then
                    cmd.CommandText = " UPDATE STOCK SET Qt_stock = @QTEPHYSIQUES, Qt_stock_fac = @QTEPHYSIQUEF WHERE ID=@ARTID;"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@ARTID", LignesInventaire("ARTID", I).Value)
                    cmd.Parameters.AddWithValue("@QTEPHYSIQUES", LignesInventaire("QTEPHYSIQUES", I).Value)
                    cmd.Parameters.AddWithValue("@QTEPHYSIQUEF", LignesInventaire("QTEPHYSIQUEF", I).Value)
                    cmd.ExecuteNonQuery()
                End If

                ' A size line sets that size's quantity to the physical S figure. A line with both
                ' a size and a lot updates both, and leaves STOCK untouched.
                If TAILLE <> "" Then
                    cmd.CommandText = " UPDATE STOCK_TAILLE SET QTE = @QTE  WHERE ID=@TAILLEID;"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@TAILLEID", TAILLE)
                    cmd.Parameters.AddWithValue("@QTE", LignesInventaire("QTEPHYSIQUES", I).Value)
                    cmd.ExecuteNonQuery()

                End If
                If LOT <> "" Then
                    cmd.CommandText = " UPDATE LOT SET QTE = @QTEPHYSIQUES WHERE ID=@LOTID;"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@LOTID", LOT)
                    cmd.Parameters.AddWithValue("@QTEPHYSIQUES", LignesInventaire("QTEPHYSIQUES", I).Value)
                    cmd.ExecuteNonQuery()
                End If
            Next

            ' The article quantities are recomputed only after the commit, and these calls are
            ' outside the transaction. An article that appears on several rows is recomputed once
            ' per row. CInt throws on an empty ARTID cell, and that exception lands in the Catch
            ' even though the data is already committed.
            transaction.Commit()
            For t = 0 To LignesInventaire.RowCount - 1
                Article.Set_Recompute_Qty(CInt(LignesInventaire("ARTID", t).Value))
            Next
            Return ID


        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            ' Roll back the transaction.
            If transaction.Connection IsNot Nothing Then transaction.Rollback()
            Return -1
        Finally

        End Try

    End Function

    ''' <summary>
    ''' Rewrites an existing inventory in place: it updates the header, deletes rows tied to it,
    ''' re-inserts every grid row and reapplies stock. It returns the Boolean result through a
    ''' String return type. Unlike Creer, it does not recompute article quantities after the commit.
    ''' </summary>
    Public Function Modifier(ByVal IDEFFET As Integer, ByVal DateInventaire As Date, OBSERVATION As String, LignesInventaire As DataGridView) As String
        Dim cmd As SqlClient.SqlCommand
        cmd = Principale.con.CreateCommand
        cmd.Connection = Principale.con
        Dim transaction As SqlClient.SqlTransaction
        transaction = Principale.con.BeginTransaction("ModifierInventaireTransaction")
        cmd.Connection = Principale.con
        cmd.Transaction = transaction

        Try
            ' The header id itself is left unchanged. Only the date and the observation are
            ' replaced.
            cmd.CommandText = "UPDATE INVENTAIRES SET [DATE] = @DATEINVENTAIRE,OBSERVATION = @OBSERVATION  WHERE ID=@IDEFFET ;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@IDEFFET", IDEFFET)
            cmd.Parameters.AddWithValue("@DATEINVENTAIRE", DateInventaire)
            cmd.Parameters.AddWithValue("@OBSERVATION", OBSERVATION)
            cmd.ExecuteNonQuery()
            ' This runs with the header's parameters still attached, but it uses none of them.
            ' IDEFFET is an Integer, so the concatenated text is only digits and possibly a minus
            ' sign.
            cmd.CommandText = "DELETE FROM INVENTAIRE WHERE ENTETE_ID=" & IDEFFET.ToString & " ;"
            cmd.ExecuteNonQuery()
            Dim LOT As String = ""
            Dim TAILLE As String = ""
            Dim LOCATION As String = ""
            Dim I As Integer = 0
            For I = 0 To LignesInventaire.RowCount - 1
                ' Lines written here carry the size columns as well, as in Creer.
                cmd.CommandText = " INSERT INTO INVENTAIRE_LIGNE (ARTID,QTETHEORIQUES,QTEPHYSIQUES,QTETHEORIQUEf,QTEPHYSIQUEf,CUMP,LOTID, LOTCODE,INVID,NOTE,TAILLEID, TAILLECODE) VALUES (@ARTID,@QTETHEORIQUES,@QTEPHYSIQUES,@QTETHEORIQUEf,@QTEPHYSIQUEf,@CUMP,@LOTID, @LOTCODE,@INVID,@NOTE,@TAILLEID, @TAILLECODE);"
                cmd.Parameters.Clear()
                ' Lines are re-inserted under the existing header id rather than under a new
                ' sequence value.
                cmd.Parameters.AddWithValue("@INVID", IDEFFET)
                cmd.Parameters.AddWithValue("@ARTID", LignesInventaire("ARTID", I).Value)
                cmd.Parameters.AddWithValue("@QTETHEORIQUES", LignesInventaire("QTETHEORIQUES", I).Value)
                cmd.Parameters.AddWithValue("@QTEPHYSIQUES", LignesInventaire("QTEPHYSIQUES", I).Value)
                cmd.Parameters.AddWithValue("@QTETHEORIQUEF", LignesInventaire("QTETHEORIQUEF", I).Value)
                cmd.Parameters.AddWithValue("@QTEPHYSIQUEF", LignesInventaire("QTEPHYSIQUEF", I).Value)
                cmd.Parameters.AddWithValue("@CUMP", LignesInventaire("CUMP", I).Value)
                cmd.Parameters.AddWithValue("@NOTE", LignesInventaire("NOTE", I).Value)
                cmd.Parameters.AddWithValue("@LOTID", If(IsNothing(LignesInventaire("LOTID", I).Value), DBNull.Value, If(LignesInventaire("LOTID", I).Value.ToString = "", DBNull.Value, LignesInventaire("LOTID", I).Value)))
                cmd.Parameters.AddWithValue("@LOTCODE", If(IsNothing(LignesInventaire("LOTCODE", I).Value), DBNull.Value, If(LignesInventaire("LOTCODE", I).Value.ToString = "", DBNull.Value, LignesInventaire("LOTCODE", I).Value)))
                cmd.Parameters.AddWithValue("@TAILLEID", If(IsNothing(LignesInventaire("TAILLEID", I).Value), DBNull.Value, If(LignesInventaire("TAILLEID", I).Value.ToString = "", DBNull.Value, LignesInventaire("TAILLEID", I).Value)))
                cmd.Parameters.AddWithValue("@TAILLECODE", If(IsNothing(LignesInventaire("TAILLECODE", I).Value), DBNull.Value, If(LignesInventaire("TAILLECODE", I).Value.ToString = "", DBNull.Value, LignesInventaire("TAILLECODE", I).Value)))
                cmd.ExecuteNonQuery()

                If IsNothing(LignesInventaire("LOTID", I).Value) Then
                    LOT = ""
                Else
                    LOT = LignesInventaire("LOTID", I).Value.ToString
                End If
                If IsNothing(LignesInventaire("TAILLEID", I).Value) Then
                    TAILLE = ""
                Else
                    TAILLE = LignesInventaire("TAILLEID", I).Value.ToString
                End If
                ' Here a line with neither a lot nor a size sets STOCK, a size line sets
                ' STOCK_TAILLE and a lot line sets LOT.
                If LOT = "" And TAILLE = "" Then
                    cmd.CommandText = " UPDATE STOCK SET Qt_stock = @QTEPHYSIQUES, Qt_stock_fac = @QTEPHYSIQUEF WHERE ID=@ARTID;"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@ARTID", LignesInventaire("ARTID", I).Value)
                    cmd.Parameters.AddWithValue("@QTEPHYSIQUES", LignesInventaire("QTEPHYSIQUES", I).Value)
                    cmd.Parameters.AddWithValue("@QTEPHYSIQUEF", LignesInventaire("QTEPHYSIQUEF", I).Value)
                    cmd.ExecuteNonQuery()
                End If
                If TAILLE <> "" Then
                    cmd.CommandText = " UPDATE STOCK_TAILLE SET QTE = @QTE  WHERE ID=@TAILLEID;"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@TAILLEID", TAILLE)
                    cmd.Parameters.AddWithValue("@QTE", LignesInventaire("QTEPHYSIQUES", I).Value)
                    cmd.ExecuteNonQuery()
                End If
                If LOT <> "" Then

                    cmd.CommandText = " UPDATE LOT SET QTE = @QTEPHYSIQUES WHERE ID=@LOTID;"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@LOTID", LOT)
                    cmd.Parameters.AddWithValue("@QTEPHYSIQUES", LignesInventaire("QTEPHYSIQUES", I).Value)
                    cmd.ExecuteNonQuery()
                End If


            Next

            ' If the commit or any earlier statement throws, the Catch rolls back every statement
            ' in this call, including the header update.
            transaction.Commit()
            Return True
        Catch ex As Exception

            ' Roll back the transaction.
            transaction.Rollback()
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally

        End Try


    End Function

    ''' <summary>
    ''' Records one adjustment row in INVENTAIRE and sets stock to the new quantities in one
    ''' transaction. Unlike the other writers, it rethrows failures instead of showing them, so the
    ''' caller must handle exceptions. It returns True only when the commit succeeds.
    ''' </summary>
    Public Function CreerReajustement(ByVal Date_i As Date,
                                   ByVal ID_article As String,
                                   ByVal Libelle As String,
                                   ByVal LOTID As String,
                                   ByVal LOTCODE As String,
                                   ByVal Qt_antienne_s As Double,
                                   ByVal Qt_nouvelle_s As Double,
                                   ByVal Qt_antienne_f As Double,
                                   ByVal Qt_nouvelle_f As Double,
                                   ByVal Observation As String) As Boolean

        Dim cmd As SqlClient.SqlCommand
        cmd = Principale.con.CreateCommand
        cmd.Connection = Principale.con
        Dim transaction As SqlClient.SqlTransaction
        transaction = Principale.con.BeginTransaction("AjouterReajusterStockTransaction")
        cmd.Connection = Principale.con
        cmd.Transaction = transaction

        Try
        cmd.CommandText = "insert into INVENTAIRE (Date_i,ID_article,Libelle,Qt_ancienne_s,Qt_nouvelle_s,Qt_ancienne_f,Qt_nouvelle_f,Observation,LOTID,LOTCODE,ENTETE_ID) Values ( @Date_i,@ID_article,@Libelle,@Qt_antienne_s,@Qt_nouvelle_s,@Qt_antienne_f,@Qt_nouvelle_f,@Observation,@LOTID,@LOTCODE,@ENTETE_ID);"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@Date_i", Date_i)
        ' Adjustments are not tied to a header from the sequence; they always carry the fixed
        ' ENTETE_ID -100.
        cmd.Parameters.AddWithValue("@ENTETE_ID", -100)
        cmd.Parameters.AddWithValue("@ID_article", ID_article)
        cmd.Parameters.AddWithValue("@Libelle", Libelle)
        cmd.Parameters.AddWithValue("@Qt_antienne_s", Qt_antienne_s)
        cmd.Parameters.AddWithValue("@Qt_nouvelle_s", Qt_nouvelle_s)
        cmd.Parameters.AddWithValue("@Qt_antienne_f", Qt_antienne_f)
        cmd.Parameters.AddWithValue("@Qt_nouvelle_f", Qt_nouvelle_f)
        cmd.Parameters.AddWithValue("@Observation", Observation)
        cmd.Parameters.AddWithValue("@LOTID", LOTID)
        cmd.Parameters.AddWithValue("@LOTCODE", LOTCODE)
        cmd.ExecuteNonQuery()
        ' An empty LOTID, or Nothing, since VB string comparison treats Nothing as "", updates the
        ' article's STOCK row. Any other value updates only that LOT row.
        If LOTID = "" Then
            ' Despite the parameter names, Qt_stock receives the new S quantity and Qt_stock_fac
            ' the new F quantity. For example, new S 8 and new F 5 give Qt_stock 8 and
            ' Qt_stock_fac 5.
            cmd.CommandText = " UPDATE STOCK SET Qt_stock = @QTEPHYSIQUEF, Qt_stock_fac = @QTETHEORIQUEF WHERE ID=@ARTID;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ARTID", ID_article)
            cmd.Parameters.AddWithValue("@QTETHEORIQUEF", Qt_nouvelle_f)
            cmd.Parameters.AddWithValue("@QTEPHYSIQUEF", Qt_nouvelle_s)
            cmd.ExecuteNonQuery()

        Else
            ' A lot only takes the new S quantity. The new F quantity is recorded in INVENTAIRE
            ' but does not reach stock in this branch.
            cmd.CommandText = " UPDATE LOT SET QTE = @QTEPHYSIQUEF WHERE ID=@LOTID;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@LOTID", LOTID)
            cmd.Parameters.AddWithValue("@QTEPHYSIQUEF", Qt_nouvelle_s)
            cmd.ExecuteNonQuery()

        End If
        transaction.Commit()
        Return True
        Catch ex As Exception
            ' The rollback undoes the INVENTAIRE insert as well, and Throw keeps the original
            ' exception and its stack trace for the caller.
            transaction.Rollback()
            Throw
        End Try

    End Function

    ''' <summary>
    ''' Asks the user to confirm before deleting. Answering No returns False without touching the
    ''' database.
    ''' </summary>
    Public Function Supprimer(ByVal id As Integer) As Boolean
        Dim Connection As New SqlClient.SqlConnection
        Dim cmd As New SqlClient.SqlCommand

        If MsgBox("Voullez-vous vraiment supprimer cet inventaire ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Return False
        End If

        Try
            cmd.Connection = Principale.con
            ' This runs without a transaction. The method returns True even if no row matched,
            ' because the affected-row count is not checked.
            cmd.CommandText = "Delete FROM INVENTAIRE_ENTETE WHERE id =" & id.ToString & ";"
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
        ' True means only that the command ran without an exception.
        Return True

    End Function

    ''' <summary>
    ''' Returns the matching INVENTAIRES header rows, an empty table if none match, or Nothing after
    ''' showing the error.
    ''' </summary>
    Public Function GetByID(ByVal id As String) As DataTable
        Dim Connection As New SqlClient.SqlConnection
        Dim cmd As New SqlClient.SqlCommand
        Dim Tble As New DataTable
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT * from INVENTAIRES WHERE ID=@ID;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", id)
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(Tble)

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try

        Return Tble
    End Function

    ''' <summary>
    ''' Loads the lines stored under one header id. An empty table means no lines, while Nothing
    ''' means the query failed.
    ''' </summary>
    Public Function GetByLinesByIDINV(ByVal INVID As String) As DataTable
        Dim Connection As New SqlClient.SqlConnection
        Dim cmd As New SqlClient.SqlCommand
        Dim Tble As New DataTable
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT * from INVENTAIRE_LIGNE WHERE INVID=@INVID;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@INVID", INVID)
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(Tble)

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try

        Return Tble
    End Function

    ''' <summary>
    ''' The id is an Integer, so the concatenated filter holds only digits and possibly a minus
    ''' sign. It returns every INVENTAIRE row for that article, including adjustments.
    ''' </summary>
    Public Function GetByIDArticle(ByVal id As Integer) As DataTable
        Dim Connection As New SqlClient.SqlConnection
        Dim cmd As New SqlClient.SqlCommand
        Dim Tble As New DataTable
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT * from INVENTAIRE WHERE ID_article=" & id.ToString & ";"
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(Tble)

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try

        Return Tble
    End Function

    ''' <summary>
    ''' Matches the label exactly, not by pattern. Any collation rules of the column still apply.
    ''' </summary>
    Public Function GetByArticleLibelle(ByVal Texte As String) As DataTable
        Dim tbl As New DataTable
        Dim cmd As SqlClient.SqlCommand
        cmd = Principale.con.CreateCommand
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT * from INVENTAIRE WHERE Libelle=@Libelle;"
            cmd.Parameters.Clear()
            ' A Nothing argument is sent as an empty string, so the query then returns only rows
            ' whose label is empty.
            cmd.Parameters.AddWithValue("@Libelle", If(Texte, ""))
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(tbl)

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try

        Return tbl
    End Function

    ''' <summary>
    ''' Both bounds and the stored date are cut to whole days, so both ends are inclusive. For
    ''' example, an end time of 08:00 still returns a header stamped 23:00 on that same day. If the
    ''' start day is later than the end day, the table comes back empty.
    ''' </summary>
    Public Function GetList(ByVal Date_Debut As Date, ByVal Date_Fin As Date) As DataTable
        Dim cmd As New SqlClient.SqlCommand
        Dim Tble As New DataTable

        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT * from INVENTAIRES WHERE (CAST([Date] as DATE) BETWEEN CAST(@DATE_DEBUT AS DATE ) AND CAST(@DATE_FIN AS DATE ));"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@DATE_DEBUT", Date_Debut)
            cmd.Parameters.AddWithValue("@DATE_FIN", Date_Fin)
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(Tble)

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try

        Return Tble
    End Function


End Module
