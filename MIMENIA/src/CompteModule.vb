Imports System.Data.SqlClient
''' <summary>
''' Every function here runs on the shared connection Principale.con and reports errors with a
''' message box, returning False or Nothing instead of throwing, so callers must check the result
''' before using it.
''' </summary>
Module CompteModule

    Public Function Creer(ByVal Libelle As String, ByVal Solde As Double, ByVal date_creation As DateTime, ByVal IsCashdrawer As Boolean) As Boolean
        Dim cmd As SqlCommand
        cmd = New SqlCommand
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "insert into " & _
            "COmpte (" & _
            "Libelle,Solde,date_creation,DATEOPEN,IsCashdrawer) " & _
            "Values (" & _
            "@Libelle,@SOLDE,@DATE_CREATION,@DATE_CREATION,@IsCashdrawer);"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Libelle", Libelle)
            cmd.Parameters.AddWithValue("@SOLDE", Solde)
            cmd.Parameters.AddWithValue("@DATE_CREATION", date_creation)
            cmd.Parameters.AddWithValue("@IsCashdrawer", IsCashdrawer)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function
    ''' <summary>
    ''' The row is found by its previous label, so the label itself can change in the same call, and
    ''' DATEOPEN is reset to the creation date. It returns True whenever no exception occurs, even
    ''' if no row had OldLibelle.
    ''' </summary>
    Public Function Modifer(ByVal OldLibelle As String, ByVal Libelle As String, ByVal Solde As Double, ByVal date_creation As DateTime, ByVal IsCashdrawer As Boolean) As Boolean
        Dim cmd As SqlCommand
        cmd = New SqlCommand
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "UPDATE Compte SET " & _
            "Libelle=@Libelle,SOLDE=@SOLDE,date_creation=@DATE_CREATION,DATEOPEN=@DATE_CREATION, IsCashdrawer=@IsCashdrawer  " & _
            "WHERE Libelle=@OLD_LIBELLE;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@OLD_LIBELLE", OldLibelle)
            cmd.Parameters.AddWithValue("@Libelle", Libelle)
            cmd.Parameters.AddWithValue("@SOLDE", Solde)
            cmd.Parameters.AddWithValue("@DATE_CREATION", date_creation)
            cmd.Parameters.AddWithValue("@IsCashdrawer", IsCashdrawer)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Deletion is refused when any reglement row names this account by its label, so an account
    ''' with payments is kept. The count and the delete reuse one command, with its parameters
    ''' cleared between them.
    ''' </summary>
    Public Function Supprimer(ByVal LIBELLE As String) As Boolean
        Dim cmd As SqlCommand
        cmd = New SqlCommand
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "Select Count(*) as OperationCount FROM reglement WHERE Compte=@LIBELLE;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@LIBELLE", LIBELLE)
            Dim OperationCount As Integer = 0
            ' COUNT(*) always yields one row, so the scalar is 0 rather than Nothing when no
            ' payment matches.
            OperationCount = Convert.ToInt32(cmd.ExecuteScalar())
            If OperationCount > 0 Then
                MsgBox("Ce compte est mouvementé, vous ne pouvez pas le supprimer", MsgBoxStyle.Information, "Suppression du compte")
                Return False
            End If
            cmd.CommandText = "DELETE FROM Compte WHERE Libelle=@LIBELLE;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@LIBELLE", LIBELLE)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function
    ''' <summary>
    ''' An empty table means no account has that label, while Nothing means the query failed.
    ''' </summary>
    Public Function GetByLibelle(ByVal Libelle As String) As DataTable
        Dim table As New DataTable
        Dim cmd As SqlCommand
        cmd = Principale.con.CreateCommand()
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT * " & _
                " from Compte  WHERE Libelle=@Libelle;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Libelle", Libelle)
            Dim Adapter As New SqlDataAdapter(cmd)
            Adapter.Fill(table)
            Return table
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try

    End Function
    ''' <summary>
    ''' Same shape as GetByLibelle, matched on ID instead of the label.
    ''' </summary>
    Public Function GetByID(ByVal ID As String) As DataTable
        Dim table As New DataTable
        Dim cmd As SqlCommand
        cmd = Principale.con.CreateCommand()
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT * " & _
                " from Compte  WHERE ID=@ID;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", ID)
            Dim Adapter As New SqlDataAdapter(cmd)
            Adapter.Fill(table)
            Return table
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try

    End Function

    ''' <summary>
    ''' The aliases (Date ouverture, Caisse?, Etat) are the column names a bound grid sees, so code
    ''' that reads these cells must use them and not the table's own names.
    ''' </summary>
    Public Function GetList() As DataTable
        Dim table As New DataTable
        Dim cmd As SqlCommand
        cmd = Principale.con.CreateCommand()
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT libelle as Libelle,Solde,DATEOPEN as [Date ouverture],IsCashdrawer as [Caisse?],State as Etat from Compte ;"

            Dim Adapter As New SqlDataAdapter(cmd)
            Adapter.Fill(table)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
        Return table
    End Function
    ''' <summary>
    ''' Same columns as GetList, limited to accounts flagged as cash drawers.
    ''' </summary>
    Public Function GetListPosCaisse() As DataTable
        Dim table As New DataTable
        Dim cmd As SqlCommand
        cmd = Principale.con.CreateCommand()
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT libelle as Libelle,Solde,DATEOPEN as [Date ouverture],IsCashdrawer as [Caisse?],State as Etat from Compte 
                                WHERE IsCashdrawer=1 ;"

            Dim Adapter As New SqlDataAdapter(cmd)
            Adapter.Fill(table)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
        Return table
    End Function

    ''' <summary>
    ''' An empty State lists every session of every machine, newest start first. A non-empty State
    ''' first limits the rows to this machine.
    ''' </summary>
    Public Function GetListPosSessions(ByVal State As String) As DataTable
        Dim table As New DataTable
        Dim cmd As SqlCommand
        cmd = Principale.con.CreateCommand()
        Try
            If State <> "" Then
                ' The clause keeps sessions whose pos_mac_addresse equals the Id of the first
                ' network interface. The caller's State text is appended right after that
                ' comparison, so it must be SQL that continues the clause, such as an AND
                ' condition. SQL Server ignores trailing spaces in string equality, so the space
                ' before the closing quote does not stop a match. A machine with no network
                ' interface throws here, and the function returns Nothing.
                State = " WHERE POS_SESSION.pos_mac_addresse= '" & Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()(0).Id.ToString() & " '" & State

            End If
            cmd.Connection = Principale.con
            ' Compte.Libelle comes back as Caisse, so each session shows its drawer name. The
            ' inner join drops sessions whose compte_id has no Compte row.
            cmd.CommandText = "SELECT        dbo.POS_SESSION.ID, dbo.POS_SESSION.date_start, dbo.POS_SESSION.date_end, dbo.POS_SESSION.state,
dbo.POS_SESSION.[user], dbo.POS_SESSION.stat_amount, dbo.POS_SESSION.end_amount, dbo.POS_SESSION.pos_mac_addresse as MAC,
                         dbo.POS_SESSION.compte_amount, dbo.POS_SESSION.compte_id, dbo.Compte.Libelle as Caisse , dbo.Compte.IsCashdrawer
FROM            dbo.POS_SESSION INNER JOIN
                         dbo.Compte ON dbo.POS_SESSION.compte_id = dbo.Compte.ID " & State & " ORDER BY POS_SESSION.date_start DESC ;"

            cmd.Parameters.AddWithValue("@State", State)

            Dim Adapter As New SqlDataAdapter(cmd)
            Adapter.Fill(table)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
        Return table
    End Function


    ''' <summary>
    ''' Unlike GetList, this returns the raw column names of every account, including ID.
    ''' </summary>
    Public Function All() As DataTable
        Dim table As New DataTable
        Dim cmd As SqlCommand
        cmd = Principale.con.CreateCommand()
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT * from Compte ;"

            Dim Adapter As New SqlDataAdapter(cmd)
            Adapter.Fill(table)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
        Return table
    End Function

    ''' <summary>
    ''' True when at least one cash-drawer account has state 'Open'. A failed query also returns
    ''' False, so callers see it the same as no open drawer.
    ''' </summary>
    Public Function CashdrawerIsOpen() As Boolean
        Dim table As New DataTable
        Dim cmd As SqlCommand
        cmd = Principale.con.CreateCommand()
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT libelle as Libelle,Solde,DATEOPEN as [Date ouverture],IsCashdrawer as [Caisse?],State as Etat from Compte WHERE state='Open' and IsCashdrawer=1 ;"

            Dim Adapter As New SqlDataAdapter(cmd)
            Adapter.Fill(table)
            If table.Rows.Count > 0 Then
                Return True
            End If
            Return False

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try

    End Function
    Public Function CashdrawerIsOpen(ByVal CompteID As String) As Boolean
        Dim table As New DataTable
        Dim cmd As SqlCommand
        cmd = Principale.con.CreateCommand()
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT state from Compte WHERE id=@compteID ;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@compteID", CompteID)
            Dim Adapter As New SqlDataAdapter(cmd)
            Adapter.Fill(table)
            ' The state is lower-cased first, so 'open' written by CreerSession and 'Open' both
            ' count, and a DBNull state becomes an empty string and gives False. An unknown ID
            ' leaves the table empty, table(0) throws, and the catch returns False.
            If table(0)("state").ToString.ToLower = "open" Then
                Return True
            End If
            Return False

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try

    End Function

    ''' <summary>
    ''' Marks a session 'locked' and records which machine holds it. Fill runs the UPDATE, and the
    ''' table it fills is not read. A locked session drops out of GetOpenedSession_by_compte, which
    ''' only takes a null or empty state.
    ''' </summary>
    Public Function LockSession(ByVal SessionID As String, ByVal mac_adresse As String) As Boolean
        Dim table As New DataTable
        Dim cmd As SqlCommand
        cmd = Principale.con.CreateCommand()
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "UPDATE POS_SESSION SET state='locked', pos_mac_addresse=@mac_addresse  WHERE id=@SessionID ;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@SessionID", SessionID)
            cmd.Parameters.AddWithValue("@mac_addresse", mac_adresse)
            Dim Adapter As New SqlDataAdapter(cmd)
            Adapter.Fill(table)
            Return True

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try

    End Function
    ''' <summary>
    ''' Clears the state and the machine to empty strings, which GetOpenedSession_by_compte treats
    ''' like a session that was never locked, so the session is listed as available again.
    ''' </summary>
    Public Function UnLockSession(ByVal SessionID As String) As Boolean
        Dim table As New DataTable
        Dim cmd As SqlCommand
        cmd = Principale.con.CreateCommand()
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "UPDATE POS_SESSION SET state='', pos_mac_addresse=''  WHERE id=@SessionID ;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@SessionID", SessionID)
            Dim Adapter As New SqlDataAdapter(cmd)
            Adapter.Fill(table)
            Return True

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
    End Function
#Region "Sessions de Caisse"

    ''' <summary>
    ''' Sessions come newest ID first, so row 0 is this account's latest session whatever its state.
    ''' </summary>
    Public Function GetSession_by_compte(ByVal CompteID As String) As DataTable
        Dim table As New DataTable
        Dim cmd As SqlCommand
        cmd = Principale.con.CreateCommand()
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT * from POS_SESSION where compte_id = @compteID order by ID DESC ;"
            cmd.Parameters.AddWithValue("@compteID", CompteID)
            Dim Adapter As New SqlDataAdapter(cmd)
            Adapter.Fill(table)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
        Return table
    End Function
    ''' <summary>
    ''' Keeps only sessions with no state. FermerSession writes 'closed' and LockSession writes
    ''' 'locked', so both kinds are left out, and row 0 is the newest of those left.
    ''' </summary>
    Public Function GetOpenedSession_by_compte(ByVal CompteID As String) As DataTable
        Dim table As New DataTable
        Dim cmd As SqlCommand
        cmd = Principale.con.CreateCommand()
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT * from POS_SESSION where compte_id = @compteID and (state is null or state ='') order by ID DESC ;"
            cmd.Parameters.AddWithValue("@compteID", CompteID)
            Dim Adapter As New SqlDataAdapter(cmd)
            Adapter.Fill(table)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
        Return table
    End Function
    ''' <summary>
    ''' One session by ID, an empty table if none matches, or Nothing on error.
    ''' </summary>
    Public Function GetSession_by_ID(ByVal sessionID As String) As DataTable
        Dim table As New DataTable
        Dim cmd As SqlCommand
        cmd = Principale.con.CreateCommand()
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT * from POS_SESSION where ID = @sessionID ;"
            cmd.Parameters.AddWithValue("@sessionID", sessionID)
            Dim Adapter As New SqlDataAdapter(cmd)
            Adapter.Fill(table)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
        Return table
    End Function

    ''' <summary>
    ''' Opening is refused up front when CashdrawerIsOpen reports the account already open. That
    ''' check is its own query and runs before the transaction starts.
    ''' </summary>
    Public Function CreerSession(ByVal compteID As String, ByVal date_start As DateTime, ByVal date_end As DateTime, stat_amount As Double, end_amount As Double, ByVal user As String) As Boolean
        If CashdrawerIsOpen(compteID) Then
            MsgBox("Cette caisse est déja ouverte !", MsgBoxStyle.Critical)
            Return False
        End If
        Dim cmd As SqlCommand
        cmd = New SqlCommand
        Dim transaction As SqlTransaction = Nothing
        Try
            ' The insert and the account update share one transaction, so a failure in the second
            ' undoes the first and the account never shows open without its session row. While the
            ' transaction is pending, each command on Principale.con must carry it, which is why
            ' cmd.Transaction is set before anything runs.
            transaction = Principale.con.BeginTransaction("FermerSessionTransaction")

            cmd.Connection = Principale.con
            cmd.Transaction = transaction
            cmd.CommandText = "insert into POS_SESSION (" & _
            " date_start, date_end,  compte_id,stat_amount, end_amount,[user]) " & _
            "Values (" & _
            "@date_start, @date_end,  @compte_id,@stat_amount, @end_amount,@user);"

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@date_start", date_start)
            cmd.Parameters.AddWithValue("@date_end", date_end)
            cmd.Parameters.AddWithValue("@compte_id", compteID)
            cmd.Parameters.AddWithValue("@stat_amount", stat_amount)
            cmd.Parameters.AddWithValue("@end_amount", end_amount)
            cmd.Parameters.AddWithValue("@user", user)
            cmd.ExecuteNonQuery()
            ' The account balance is overwritten with the starting amount, and its state becomes
            ' 'open', the value CashdrawerIsOpen(CompteID) checks before allowing a second
            ' opening.
            cmd.CommandText = "Update  Compte Set state='open',solde=@stat_amount where id=@compteID;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@compteID", compteID)
            cmd.Parameters.AddWithValue("@stat_amount", stat_amount)
            cmd.ExecuteNonQuery()
            transaction.Commit()

        Catch ex As Exception
            ' Rollback is tried only while the transaction still has its connection. A transaction
            ' that has already completed reports Nothing there and is not rolled back again.
            If transaction IsNot Nothing AndAlso transaction.Connection IsNot Nothing Then transaction.Rollback()
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
            ' Disposing in Finally releases the transaction on every path, after either the commit
            ' or the rollback.
            If transaction IsNot Nothing Then transaction.Dispose()
        End Try
        Return True
    End Function

    Public Function ModiferSession(ByVal compteID As String, ByVal date_start As DateTime, ByVal date_end As DateTime, stat_amount As Double, end_amount As Double) As Boolean
        Dim cmd As SqlCommand
        cmd = New SqlCommand
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "UPDATE Compte SET " & _
            "Libelle=@Libelle,SOLDE=@SOLDE,date_creation=@DATE_CREATION, IsCashdrawer=@IsCashdrawer  " & _
            "WHERE Libelle=@OLD_LIBELLE;"
            cmd.Parameters.Clear()

            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Deletes the session and sets its account to 'closed' in one transaction, so removing a
    ''' session also lets CreerSession open that drawer again. CaisseID must be the Compte ID of
    ''' that session.
    ''' </summary>
    Public Function SupprimerSession(ByVal ID As String, ByVal CaisseID As String) As Boolean
        Dim transaction As SqlTransaction = Nothing
        Try
            Dim appcmd As SqlCommand
            appcmd = Principale.con.CreateCommand()
            appcmd.Connection = Principale.con
            transaction = Principale.con.BeginTransaction("DeleteSession")
            ' The command is created before the transaction begins, so it must be given the
            ' transaction here before it runs on the shared connection.
            appcmd.Transaction = transaction
            appcmd.CommandText = "DELETE FROM POS_SESSION WHERE ID=@ID;"
            appcmd.Parameters.Clear()
            appcmd.Parameters.AddWithValue("@ID", ID)
            appcmd.ExecuteNonQuery()

            appcmd.CommandText = "UPDATE Compte SET " &
            "state='closed'  " &
            "WHERE ID=@CaisseID;"
            appcmd.Parameters.Clear()
            appcmd.Parameters.AddWithValue("@CaisseID", CaisseID)
            appcmd.ExecuteNonQuery()
            transaction.Commit()
        Catch ex As Exception
            If transaction IsNot Nothing AndAlso transaction.Connection IsNot Nothing Then transaction.Rollback()
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
            If transaction IsNot Nothing Then transaction.Dispose()
        End Try
        Return True
    End Function


    ''' <summary>
    ''' Closes a session by storing the end date, closing amount and closing user, with mnt_caisse
    ''' as compte_amount, and then marks the account 'closed'. Unlike CreerSession, this leaves the
    ''' account balance unchanged.
    ''' </summary>
    Public Function FermerSession(ByVal id As String,
                                  ByVal compteID As String, ByVal date_end As DateTime, ByVal end_amount As Double, ByVal user As String, ByVal mnt_caisse As Double) As Boolean
        Dim cmd As SqlCommand
        cmd = New SqlCommand
        Dim transaction As SqlTransaction = Nothing
        Try

            ' Both updates commit together, so a session is never left 'closed' while its account
            ' still reads open.
            transaction = Principale.con.BeginTransaction("FermerSessionTransaction")
            cmd.Connection = Principale.con

            cmd.Transaction = transaction
            cmd.CommandText = "UPDATE POS_SESSION SET date_end=@date_end,end_amount=@end_amount,state='closed', [user]=@user, compte_amount=@mnt_caisse   WHERE ID=@ID;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", id)
            cmd.Parameters.AddWithValue("@date_end", date_end)
            cmd.Parameters.AddWithValue("@end_amount", end_amount)
            cmd.Parameters.AddWithValue("@user", user)
            cmd.Parameters.AddWithValue("@mnt_caisse", mnt_caisse)
            cmd.ExecuteNonQuery()
            cmd.CommandText = "Update  Compte Set state='closed' where id=@compteID;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@compteID", compteID)
            cmd.ExecuteNonQuery()
            transaction.Commit()
        Catch ex As Exception
            If transaction IsNot Nothing AndAlso transaction.Connection IsNot Nothing Then transaction.Rollback()
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
            If transaction IsNot Nothing Then transaction.Dispose()
        End Try
        Return True
    End Function
#End Region
End Module
