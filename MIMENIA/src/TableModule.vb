Imports System.Data.SqlClient

Module TableModule


    'Creation  du Connection String :
    Public ConnectionString = My.Settings.MIMENIAConnectionString



    ''' <summary>
    ''' Returns the new table's id, or -1 on failure. The sequence read and the insert share one
    ''' transaction, so the row is either committed with its id or rolled back.
    ''' </summary>
    Public Function Creer(Libelle As String, Salle_ID As String) As Integer
        Dim cmd As SqlCommand = Principale.con.CreateCommand()
        Dim transaction As SqlTransaction
        transaction = Principale.con.BeginTransaction("SampleTransaction")
        cmd.Connection = Principale.con
        ' ADO.NET rejects commands on a connection with a pending local transaction unless the
        ' command is enlisted, so both statements below depend on this assignment.
        cmd.Transaction = transaction
        Try
            ' The id is drawn from seq_RestoTableId first and written with the row, so it is this
            ' row's id whoever else inserts at the same time.
            cmd.CommandText = "SELECT NEXT VALUE FOR seq_RestoTableId ;"
            Dim id As Object = cmd.ExecuteScalar()

            cmd.CommandText = "insert into RESTO_TABLE (ID,Libelle,SALLEID) " &
                                      " Values ( @ID,@Libelle,@SALLEID);"
            cmd.Parameters.AddWithValue("@ID", id)
            cmd.Parameters.AddWithValue("@Libelle", Libelle)
            cmd.Parameters.AddWithValue("@SALLEID", Salle_ID)
            cmd.ExecuteNonQuery()

            transaction.Commit()
            Return CInt(id)
        Catch ex As Exception
            MessageBox.Show("Invalid " + ex.Message)
            ' A failed rollback is reported in two further boxes, and the function still returns
            ' -1.
            Try
                transaction.Rollback()
            Catch exRollback As Exception
                MsgBox(String.Format("Rollback Exception Type: {0} ", exRollback.GetType().ToString()))
                MsgBox(String.Format("  Message: {0}", exRollback.Message))
                Return -1
            End Try
            Return -1
        Finally

        End Try
    End Function

    ''' <summary>
    ''' Returns True whenever the statement runs, even if no row has this id, because the
    ''' affected-row count is not checked.
    ''' </summary>
    Public Function Modifier(id As Integer, Libelle As String, Salle_ID As String) As Boolean
        Dim cmd As New SqlCommand()
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "Update  RESTO_TABLE SET " &
                                  " [Libelle]=@Libelle, " &
                                  " [SALLEID]=@SALLEID " &
                                  " WHERE id =@ID ;"
            cmd.Parameters.AddWithValue("@ID", id)
            cmd.Parameters.AddWithValue("@Libelle", Libelle)
            cmd.Parameters.AddWithValue("@SALLEID", Salle_ID)

            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid " + ex.Message)
            Return False
        Finally
        End Try

        Return True
    End Function

    Public Function Supprimer(id As Integer) As Boolean
        Dim con As New SqlConnection()
        Dim cmd As New SqlCommand()

        ' Answering No returns False without touching the database. This is the same value the
        ' error path returns.
        If MsgBox("Voullez-vous vraiment supprimer cette Table ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return False
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "Delete FROM RESTO_TABLE WHERE id =" & id.ToString() & ";"
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally

        End Try

        Return True
    End Function
    ''' <summary>
    ''' Sets the OCCUPE flag on a table. When Occupee is False, it also clears ENCOUR on every
    ''' RESTO_EFFET row of that table. The two updates are separate statements, so if the second
    ''' fails the first stays applied and False is returned.
    ''' </summary>
    Public Function Occupe(Occupee As Boolean, id As String) As Boolean
        Dim con As New SqlConnection()
        Dim cmd As New SqlCommand()
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "UPDATE  RESTO_TABLE" &
                               " SET OCCUPE=@OCCUPEE" &
                               " WHERE id =@ID;"
            ' The command is reused for the second statement below, so its parameters are cleared
            ' before each set is added. Adding @ID twice to one command would raise an error.
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", id)
            cmd.Parameters.AddWithValue("@OCCUPEE", Occupee)
            cmd.ExecuteNonQuery()
            If Not Occupee Then
                cmd.CommandText = "UPDATE  RESTO_EFFET SET ENCOUR=0 WHERE TABLEID =@ID;"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@ID", id)
                cmd.ExecuteNonQuery()
            End If
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Sets the OUVERTE flag on a table. It returns True on success even when no row matches the
    ''' id.
    ''' </summary>
    Public Function Ouverte(Ouvert As Boolean, id As String) As Boolean
        Dim con As New SqlConnection()
        Dim cmd As New SqlCommand()
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "UPDATE  RESTO_TABLE" &
                               " SET OUVERTE=@OUVERTE" &
                               " WHERE id =@ID;"
            cmd.Parameters.AddWithValue("@ID", id)
            cmd.Parameters.AddWithValue("@OUVERTE", Ouvert)

            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Returns an empty DataTable when no row has this id, and Nothing only on error.
    ''' </summary>
    Public Function GetByID(id As Integer) As DataTable
        Dim cmd As New SqlCommand()
        Dim dt As New DataTable()

        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT * from RESTO_TABLE WHERE id=" & id.ToString() & ";"
            Dim sda = New SqlDataAdapter(cmd)
            sda.Fill(dt)
        Catch ex As Exception

            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally

        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Returns every table whose SALLEID equals the given id, with all columns.
    ''' </summary>
    Public Function GetBySALLEID(id As Integer) As DataTable
        Dim cmd As New SqlCommand()
        Dim dt As New DataTable()

        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT * from RESTO_TABLE WHERE SALLEID=" & id.ToString() & ";"
            Dim sda = New SqlDataAdapter(cmd)
            sda.Fill(dt)
        Catch ex As Exception

            MessageBox.Show("Invalid " + ex.Message)
            Return Nothing
        Finally

        End Try
        Return dt
    End Function
    Public Function GetByLibelle(Libelle As String) As DataTable
        Dim cmd As New SqlCommand()
        Dim dt As New DataTable()

        Try
            cmd.Connection = Principale.con
            ' Substring match: "T1" finds "T1", "T10" and "Salle T1". A Nothing Libelle becomes
            ' "", giving the pattern '%%', which matches every row with a non-null Libelle.
            cmd.CommandText = "SELECT * from RESTO_TABLE WHERE Libelle like '%' + @Libelle + '%' ;"
            cmd.Parameters.AddWithValue("@Libelle", If(Libelle, ""))
            Dim sda = New SqlDataAdapter(cmd)
            sda.Fill(dt)
        Catch ex As Exception

            MessageBox.Show("Invalid " + ex.Message)
            Return Nothing
        Finally

        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Lists tables with their room name in columns ID, Libelle and Salle. The inner join drops any
    ''' table whose SALLEID has no matching RESTO_SALLE row.
    ''' </summary>
    Public Function GetList() As DataTable
        Dim con As New SqlConnection()
        Dim cmd As New SqlCommand()
        Dim dt As New DataTable()
        Try
            cmd.Connection = Principale.con
            ' The command is replaced here by one bound to the same shared connection, so the
            ' assignment above has no effect on the query.
            cmd = New SqlCommand("SELECT t.id as ID,t.Libelle as Libelle,s.Libelle as Salle " &
                                 " from RESTO_TABLE as t " &
                                 " INNER JOIN RESTO_SALLE as s ON s.ID=t.SALLEID ;", Principale.con)

            Dim sda = New SqlDataAdapter(cmd)
            sda.Fill(dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally

        End Try
        Return dt
    End Function
End Module
