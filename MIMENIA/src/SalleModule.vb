' Manages rows of RESTO_SALLE over the shared Principale.con: creating one inside a transaction
' with an id drawn from a sequence, renaming, deleting after confirmation, and reading by id, by
' name fragment or in full. Nothing here opens or closes that connection; the readers go through
' SqlDataAdapter.Fill, which opens a closed connection for the duration of the call. Errors are
' shown in a message box and reported as -1, False or Nothing.
Imports System.Data.SqlClient

Module SalleModule
    Public ConnectionString = My.Settings.MIMENIAConnectionString
    ''' <summary>
    ''' Créer un nouvelle Salle 
    ''' </summary>
    ''' <param name="Libelle">Libelle de la Salle</param>
    ''' <returns> Identity de la salle Insérer sinon -1</returns>
    ''' <remarks></remarks>
    Public Function Creer(ByVal Libelle As String) As Integer
        Dim command As SqlCommand = Principale.con.CreateCommand()
        Dim transaction As SqlTransaction
        ' BeginTransaction sits before the Try, so if Principale.con is closed or already has an
        ' open transaction, the exception reaches the caller instead of producing -1.
        transaction = Principale.con.BeginTransaction("SampleTransaction")
        command.Connection = Principale.con
        command.Transaction = transaction
        Try
            ' The id is drawn from seq_RestoSalleId first and written with the row, so it is this
            ' row's id whoever else inserts at the same time.
            command.CommandText = "SELECT NEXT VALUE FOR seq_RestoSalleId ;"
            ' The sequence value comes back as Object, is passed unchanged as @ID and is converted
            ' to Integer only when returned.
            Dim id = command.ExecuteScalar()
            command.CommandText = "insert into RESTO_SALLE (ID,Libelle)  Values ( @ID,@Libelle);"
            command.Parameters.AddWithValue("@ID", id)
            command.Parameters.AddWithValue("@Libelle", Libelle)
            command.ExecuteNonQuery()

            ' Committed only after both statements succeed; a sequence value drawn before a
            ' failure is not given back by the rollback, so gaps in ids can appear.
            transaction.Commit()
            Return id


        Catch ex As Exception
            MessageBox.Show("Invalid " + ex.Message)

            Try
                ' Rolling back undoes the insert and ends the transaction on the shared
                ' connection; if the rollback itself fails, its type and message are shown and -1
                ' is still returned.
                transaction.Rollback()
            Catch ex1 As Exception


                MsgBox(String.Format("Rollback Exception Type: {0} ", ex1.GetType().ToString()))
                MsgBox(String.Format("  Message: {0}", ex1.Message))

                Return -1
            End Try
            Return -1

        Finally

        End Try

    End Function

    ''' <summary>
    ''' Renames the room with the given id and returns True even when no row has that id, because
    ''' the affected-row count is ignored.
    ''' </summary>
    Public Function Modifier(ByVal id As Integer, ByVal Libelle As String) As Boolean

        Dim CmD As New SqlCommand

        Try

            CmD.Connection = Principale.con
            CmD.CommandText = "Update  RESTO_SALLE SET  [Libelle]=@Libelle  WHERE id =@ID ;"
            CmD.Parameters.AddWithValue("@ID", id)
            CmD.Parameters.AddWithValue("@Libelle", Libelle)
            CmD.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid " + ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function

    Public Function Supprimer(ByVal id As Integer) As Boolean
        Dim Cnx As New SqlConnection
        Dim CmD As New SqlCommand
        ' Only an explicit No stops the delete, returning False before any command runs.
        If MsgBox("Voullez-vous vraiment supprimer cette Salle ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return False


        Try

            CmD.Connection = Principale.con
            CmD.CommandText = "Delete FROM RESTO_SALLE WHERE id =" + id.ToString + ";"
            CmD.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Returns the RESTO_SALLE rows whose id equals the given one; an empty table means no match,
    ''' while Nothing means the query failed.
    ''' </summary>
    Public Function GetByID(ByVal id As Integer) As DataTable
        Dim CmD As New SqlCommand
        Dim dt As New DataTable()
        Try
            CmD.Connection = Principale.con
            CmD.CommandText = "SELECT * from RESTO_SALLE WHERE id=" + id.ToString + ";"
            Dim sdp = New SqlDataAdapter(CmD)
            sdp.Fill(dt)

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try
        Return dt
    End Function


    Public Function GetByLibelle(ByVal Libelle As String) As DataTable
        Dim CmD As New SqlCommand
        Dim dt As New DataTable()
        Try
            CmD.Connection = Principale.con
            CmD.CommandText = "SELECT * from RESTO_SALLE WHERE Libelle like @Libelle ;"
            ' The surrounding % makes this a contains-search, so "terr" matches any Libelle
            ' containing it, and an empty Libelle matches every non-null name.
            CmD.Parameters.AddWithValue("@Libelle", "%" + Libelle + "%")
            Dim sdp = New SqlDataAdapter(CmD)
            sdp.Fill(dt)

        Catch ex As Exception
            MessageBox.Show("Invalid " + ex.Message)
            Return Nothing
        Finally
        End Try
        Return dt
    End Function

    Public Function GetList() As DataTable
        Dim Cnx As New SqlConnection
        Dim CmD As New SqlCommand
        Dim dt As New DataTable()
        Try

            CmD.Connection = Principale.con
            ' Returns every room unfiltered and, with no ORDER BY, in no guaranteed order.
            CmD = New SqlCommand("SELECT id as ID,Libelle as Libelle from RESTO_SALLE;", Principale.con)

            Dim sdp = New SqlDataAdapter(CmD)
            sdp.Fill(dt)

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try
        Return dt
    End Function

End Module
