' Reads and writes rows of the LOT table through the shared Principale.con, which none of these
' methods opens or closes. Creer inserts a batch and sets IsParLot = 1 on the linked STOCK row
' inside one transaction, and rethrows any failure. Every other method catches its own errors,
' shows a MessageBox and returns False, Nothing or 0, so callers must check those results.
' updated_date is stamped on insert and edit so that GetListSync can later pick up rows changed
' after a given moment, and the two Get_Count methods count batches against today's date.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Module LOT

    Public ConnectionString = My.Settings.MIMENIAConnectionString

    ''' <summary>
    ''' Inserts a batch and sets STOCK.IsParLot for its product inside one transaction, so both
    ''' changes are committed together. A failure rolls the transaction back and reaches the caller as an
    ''' exception instead of a False result.
    ''' </summary>
    Public Function Creer(ByVal CODELOT As String, ByVal LIBELLE As String, ByVal PRODID As String, ByVal DATEPEREMP As DateTime, _
                          ByVal DATEALERT As DateTime, ByVal QTE As Double, ByVal BLOQUE As Boolean, _
                          ByVal date_prod As DateTime, ByVal date_congel As DateTime, ByVal date_condit As DateTime, _
                                          ByVal fournisseur As String,
                                          ByVal adresse_fournisseur As String,
                                          ByVal pays_fournisseur As String,
                                          ByVal fournisseur_ar As String,
                                          ByVal adresse_fournisseur_ar As String,
                                          ByVal pays_fournisseur_ar As String,
                                          Optional ByVal odoo_id As String = "",
                                          Optional ByVal updated_date As String = "") As Boolean

        Dim conn As New SqlConnection
        Dim comm As New SqlCommand
        ' The transaction starts before the Try, so if BeginTransaction itself fails the exception
        ' leaves the method with nothing to roll back.
        Dim transaction As SqlTransaction = Principale.con.BeginTransaction("AjouterLotTransaction")
        comm.Connection = Principale.con
        ' SqlClient will not run a command on a connection with a pending local transaction unless
        ' the command's Transaction is set, so both statements below depend on this assignment.
        comm.Transaction = transaction
        Try

        comm.CommandText = "insert into LOT ( CODELOT, LIBELLE, PRODID, DATEPEREMP, DATEALERT, QTE, BLOQUE," & vbCrLf &
                           "                                                      date_prod,date_congel,date_conditionnement," & vbCrLf &
                           "                                 fournisseur,adresse_fournisseur," & vbCrLf &
"pays_fournisseur,fournisseur_ar,adresse_fournisseur_ar,pays_fournisseur_ar,odoo_id,updated_date) Values (  @CODELOT, @LIBELLE, @PRODID, @DATEPEREMP, @DATEALERT, @QTE, @BLOQUE, @date_prod,@date_congel,@date_conditionnement," & vbCrLf &
                           "                                                      @fournisseur,@adresse_fournisseur,@pays_fournisseur," & vbCrLf &
                           "                                                      @fournisseur_ar," & vbCrLf &
                           "                                                      @adresse_fournisseur_ar," & vbCrLf &
                           "                                                      @pays_fournisseur_ar,@odoo_id,@updated_date);"
        comm.Parameters.AddWithValue("@CODELOT", CODELOT)
        comm.Parameters.AddWithValue("@LIBELLE", LIBELLE)
        ' An empty PRODID is stored as NULL; under the default ANSI_NULLS setting the STOCK update
        ' below then matches no row, and the insert still commits.
        comm.Parameters.AddWithValue("@PRODID", If(PRODID <> "", PRODID, DBNull.Value))
        comm.Parameters.AddWithValue("@DATEPEREMP", DATEPEREMP)
        comm.Parameters.AddWithValue("@DATEALERT", DATEALERT)
        comm.Parameters.AddWithValue("@QTE", QTE)
        comm.Parameters.AddWithValue("@BLOQUE", BLOQUE)
        comm.Parameters.AddWithValue("@date_prod", date_prod)
        comm.Parameters.AddWithValue("@date_congel", date_congel)
        comm.Parameters.AddWithValue("@date_conditionnement", date_condit)
        comm.Parameters.AddWithValue("@fournisseur", fournisseur)
        comm.Parameters.AddWithValue("@adresse_fournisseur", adresse_fournisseur)
        comm.Parameters.AddWithValue("@pays_fournisseur", pays_fournisseur)
        comm.Parameters.AddWithValue("@fournisseur_ar", fournisseur_ar)
        comm.Parameters.AddWithValue("@adresse_fournisseur_ar", adresse_fournisseur_ar)
        comm.Parameters.AddWithValue("@pays_fournisseur_ar", pays_fournisseur_ar)
        ' An empty odoo_id is stored as NULL rather than as an empty string; SET_Odoo_id can fill
        ' it afterwards.
        comm.Parameters.AddWithValue("@odoo_id", If(odoo_id <> "", odoo_id, DBNull.Value))
        ' With no updated_date given, the current local time is stored; otherwise the string is
        ' sent as text and SQL Server must convert it, so it has to be in a format the server
        ' accepts.
        comm.Parameters.AddWithValue("@updated_date", If(updated_date = "", Now, updated_date))
        comm.ExecuteNonQuery()
        comm.CommandText = "UPDATE STOCK SET IsParLot = 1 WHERE ID = @PRODID ;"
        ' The same command is reused, so the eighteen insert parameters are cleared before the
        ' UPDATE's single @PRODID is added.
        comm.Parameters.Clear()
        comm.Parameters.AddWithValue("@PRODID", If(PRODID <> "", PRODID, DBNull.Value))
        comm.ExecuteNonQuery()
        ' Commit is reached only after both the insert and the STOCK update have run.
        transaction.Commit()
        Catch
            ' Rollback undoes the insert if either statement failed, then Throw rethrows the
            ' original exception, so callers must catch it rather than test for False.
            transaction.Rollback()
            Throw
        End Try
        ' True is returned only after a commit; every failure path throws instead.
        Return True
    End Function
    ''' <summary>
    ''' Overwrites every LOT column for the row with that ID except odoo_id, and unlike Creer it
    ''' neither runs in a transaction nor touches STOCK.IsParLot.
    ''' </summary>
    Public Function Modifier(ByVal id As Integer, ByVal CODELOT As String, ByVal LIBELLE As String, ByVal PRODID As String, ByVal DATEPEREMP As DateTime, _
                             ByVal DATEALERT As DateTime, ByVal QTE As Double, ByVal BLOQUE As Boolean, _
                              ByVal date_prod As DateTime, ByVal date_congel As DateTime, ByVal date_condit As DateTime, _
                                          ByVal fournisseur As String,
                                          ByVal adresse_fournisseur As String,
                                          ByVal pays_fournisseur As String,
                                          ByVal fournisseur_ar As String,
                                          ByVal adresse_fournisseur_ar As String,
                                          ByVal pays_fournisseur_ar As String,
                                          Optional ByVal updated_date As String = "") As Boolean
        Dim conn As New SqlConnection
        Dim comm As New SqlCommand
        Try


            comm.Connection = Principale.con
            ' The row id is appended to the SQL text from the Integer parameter, while every
            ' column value goes through a named parameter.
            comm = New SqlCommand("Update  LOT SET " &
                                  " [CODELOT]=@CODELOT, " &
                                  "[LIBELLE]=@LIBELLE, " &
                                  "[PRODID]=@PRODID, " &
                                  "[DATEPEREMP]=@DATEPEREMP, " &
                                  "[DATEALERT]=@DATEALERT, " &
                                  "[QTE]=@QTE, " &
                                  "[BLOQUE]=@BLOQUE, " &
                                          " [date_prod]=@date_prod, " &
                                          "[date_congel]=@date_congel, " &
                                          "[date_conditionnement]=@date_conditionnement, " &
                                          " [fournisseur]=@fournisseur, " &
                                          "[adresse_fournisseur]=@adresse_fournisseur, " &
                                          "[pays_fournisseur]=@pays_fournisseur, " &
                                          " [fournisseur_ar]=@fournisseur_ar, " &
                                          "[adresse_fournisseur_ar]=@adresse_fournisseur_ar, " &
                                          "[pays_fournisseur_ar]=@pays_fournisseur_ar," & vbCrLf &
                                          "                                   [updated_date]=@updated_date  WHERE ID =" & id.ToString & ";", Principale.con)

            comm.Parameters.AddWithValue("@CODELOT", CODELOT)
            comm.Parameters.AddWithValue("@LIBELLE", LIBELLE)
            comm.Parameters.AddWithValue("@PRODID", If(PRODID <> "", PRODID, DBNull.Value))
            comm.Parameters.AddWithValue("@DATEPEREMP", DATEPEREMP)
            comm.Parameters.AddWithValue("@DATEALERT", DATEALERT)
            comm.Parameters.AddWithValue("@QTE", QTE)
            comm.Parameters.AddWithValue("@BLOQUE", BLOQUE)
            comm.Parameters.AddWithValue("@date_prod", date_prod)
            comm.Parameters.AddWithValue("@date_congel", date_congel)
            comm.Parameters.AddWithValue("@date_conditionnement", date_condit)
            comm.Parameters.AddWithValue("@fournisseur", fournisseur)
            comm.Parameters.AddWithValue("@adresse_fournisseur", adresse_fournisseur)
            comm.Parameters.AddWithValue("@pays_fournisseur", pays_fournisseur)
            comm.Parameters.AddWithValue("@fournisseur_ar", fournisseur_ar)
            comm.Parameters.AddWithValue("@adresse_fournisseur_ar", adresse_fournisseur_ar)
            comm.Parameters.AddWithValue("@pays_fournisseur_ar", pays_fournisseur_ar)
            ' As in Creer, an empty updated_date stamps the current time, so an edit made after a
            ' sync shows up in the next GetListSync with that earlier last_sync_date.
            comm.Parameters.AddWithValue("@updated_date", If(updated_date = "", Now, updated_date))
            ' If no row has that ID, zero rows are affected without error and the method still
            ' returns True.
            comm.ExecuteNonQuery()
        Catch ex As Exception
            ' Errors are shown to the user and turned into False; nothing is rethrown.
            MessageBox.Show("Invalid" & ex.Message)
            Return False


        Finally

        End Try

        Return True
    End Function
    Public Function Supprimer(ByVal id As Integer) As Boolean
        Dim conn As New SqlConnection
        Dim comm As New SqlCommand
        ' Answering No returns False before any SQL runs, the same value a database error gives,
        ' so callers cannot tell a refusal from a failure.
        If MsgBox("Voullez-vous vraiment supprimer ce LOT ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return False

        Try


            comm.Connection = Principale.con
            comm = New SqlCommand("Delete FROM Lot WHERE id =" & id.ToString & ";", Principale.con)
            comm.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False


        Finally

        End Try

        Return True

    End Function
    ''' <summary>
    ''' Returns all columns of the LOT row with that id, an empty table when there is none, or
    ''' Nothing after an error was shown.
    ''' </summary>
    Public Function GetLotByID(ByVal id As Integer) As DataTable
        Dim conn As New SqlConnection
        Dim comm As New SqlCommand

        Dim dt As New DataTable
        Try

            comm.Connection = Principale.con
            comm = New SqlCommand("SELECT * from Lot  WHERE id=" & id.ToString & ";", Principale.con)
            Dim ad As New SqlDataAdapter(comm)
            ' Fill leaves the connection in the state it found it, opening and closing it only if
            ' it was closed.
            ad.Fill(dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing


        Finally

        End Try
        Return dt

    End Function

    ''' <summary>
    ''' Writes only odoo_id; unlike Creer, an empty string is stored as is rather than as NULL, and
    ''' updated_date is not refreshed, so this change alone does not make the row appear in
    ''' GetListSync.
    ''' </summary>
    Public Function SET_Odoo_id(
                                    ByVal id As Integer,
                                    ByVal odoo_id As String
                               ) As Boolean
        Dim conn As New SqlConnection
        Dim comm As New SqlCommand
        Try
            comm.Connection = Principale.con
            comm = New SqlCommand("Update  LOT SET  [odoo_id]=@odoo_id" &
                                  "  WHERE ID =" & id.ToString & ";", Principale.con)
            comm.Parameters.AddWithValue("@odoo_id", odoo_id)
            comm.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Rows whose odoo_id is NULL, as Creer stores for an empty odoo_id, never match this lookup.
    ''' </summary>
    Public Function GetLotByOdooID(ByVal id As Integer) As DataTable
        Dim conn As New SqlConnection
        Dim comm As New SqlCommand
        Dim dt As New DataTable
        Try
            comm.Connection = Principale.con
            comm = New SqlCommand("SELECT * from Lot  WHERE odoo_id=" & id.ToString & ";", Principale.con)
            Dim ad As New SqlDataAdapter(comm)
            ad.Fill(dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return dt

    End Function
    ''' <summary>
    ''' Example: GetList("lait", False, True) appends both filters and returns unblocked batches
    ''' with QTE above zero whose own label or product label contains lait.
    ''' </summary>
    Public Function GetList(ByVal Libelle As String, ByVal bloque As Boolean, ByVal Disponible As Boolean) As DataTable

        Dim comm As New SqlCommand

        Dim dt As New DataTable
        Try


            comm.Connection = Principale.con
            Dim dispo As String = ""
            Dim bloqueStr As String = ""
            ' Disponible False applies no quantity filter, so batches with zero or negative QTE
            ' appear too.
            If Disponible Then
                dispo = " AND QTE > 0 "
            End If
            ' bloque True adds no filter, so blocked and unblocked batches both appear, not only
            ' the blocked ones.
            If bloque = False Then
                bloqueStr = " AND BLOQUE = 0 "
            End If
            ' The LEFT JOIN keeps batches with a NULL or unmatched PRODID; for them S.Libelle is
            ' NULL and only L.Libelle can match. An empty Libelle gives the pattern %% and matches
            ' every non-NULL label. The aliases become the DataTable's column names.
            Dim sql As String = "SELECT  L.ID,S.LIBELLE as Produit,L.CODELOT as Code, L.LIBELLE as Libellé, L.DATEPEREMP as 'Date péremp.', L.DATEALERT as 'Date Alerte', L.QTE,L.NBR_UNITE, L.BLOQUE, L.odoo_id From LOT as L LEFT JOIN STOCK as S ON L.PRODID = S.ID  WHERE (L.Libelle LIKE N'%' + @Libelle + N'%' OR S.Libelle LIKE N'%' + @Libelle + N'%') " & bloqueStr & dispo & "  ;"
            comm.CommandText = sql
            comm.Parameters.Clear()
            comm.Parameters.AddWithValue("@Libelle", Libelle)
            Dim ad As New SqlDataAdapter(comm)


            ad.Fill(dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing

        Finally

        End Try
        Return dt

    End Function
    ''' <summary>
    ''' Returns full LOT rows whose updated_date is strictly later than last_sync_date, so a row
    ''' stamped exactly at that moment is not returned. Only L.* is selected and dispo and bloqueStr
    ''' stay empty, so the STOCK join adds no columns and no other filter applies.
    ''' </summary>
    Public Function GetListSync(ByVal last_sync_date As Date) As DataTable

        Dim comm As New SqlCommand

        Dim dt As New DataTable
        Try


            comm.Connection = Principale.con
            Dim dispo As String = ""
            Dim bloqueStr As String = ""
            Dim sql As String = "SELECT  L.* From LOT as L LEFT JOIN STOCK as S ON L.PRODID = S.ID  WHERE (L.updated_date > @last_sync_date  ) " & bloqueStr & dispo & "  ;"
            comm.CommandText = sql
            comm.Parameters.Clear()
            comm.Parameters.AddWithValue("@last_sync_date", last_sync_date)
            Dim ad As New SqlDataAdapter(comm)


            ad.Fill(dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing

        Finally

        End Try
        Return dt

    End Function
    ''' <summary>
    ''' PRODID is compared directly, so an empty string does not find batches that Creer stored with
    ''' a NULL PRODID.
    ''' </summary>
    Public Function GetListByPRODID(ByVal PRODID As String) As DataTable

        Dim comm As New SqlCommand

        Dim dt As New DataTable
        Try


            comm.Connection = Principale.con
            Dim sql As String = "SELECT  ID,CODELOT as Code, LIBELLE as Libellé, DATEPEREMP as 'Date péremp.', DATEALERT as 'Date Alerte', QTE, BLOQUE From LOT   WHERE (PRODID = @PRODID)   ;"
            comm.CommandText = sql
            comm.Parameters.AddWithValue("@PRODID", PRODID)
            Dim ad As New SqlDataAdapter(comm)
            ad.Fill(dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing

        Finally

        End Try
        Return dt

    End Function


    ''' <summary>
    ''' Now.Date drops the time of day, so a batch whose DATEPEREMP is today at 00:00 is counted,
    ''' while one at today 08:00 is not counted until the next day.
    ''' </summary>
    Public Function Get_Count_Peremp() As Integer
        Dim comm As New SqlCommand

        Dim dt As New DataTable
        Try


            comm.Connection = Principale.con

            Dim sql As String = "SELECT count(*) as count from LOT WHERE DATEPEREMP <= @NOW  ;"
            comm.CommandText = sql


            comm.Parameters.AddWithValue("@NOW", Now.Date)
            Dim ad As New SqlDataAdapter(comm)
            ad.Fill(dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            ' An error yields 0, the same as having no expired batches.
            Return 0

        Finally

        End Try
        ' count(*) always yields exactly one row, and its value is converted to Integer by late
        ' binding.
        Return dt(0)("count")

    End Function
    ''' <summary>
    ''' Counts batches not yet expired whose alert date has arrived; on the same day this set never
    ''' overlaps Get_Count_Peremp, since one requires DATEPEREMP after today 00:00 and the other at
    ''' or before it.
    ''' </summary>
    Public Function Get_Count_ProchePeremp() As Integer
        Dim comm As New SqlCommand

        Dim dt As New DataTable
        Try


            comm.Connection = Principale.con

            Dim sql As String = "SELECT count(*) as count from LOT WHERE DATEPEREMP > @NOW  AND DATEALERT <= @NOW ;"
            comm.CommandText = sql

            comm.Parameters.AddWithValue("@NOW", Now.Date)
            Dim ad As New SqlDataAdapter(comm)
            ad.Fill(dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return 0

        Finally

        End Try
        Return dt(0)("count")

    End Function
End Module
