''' <summary>
''' Maintains the TVA table, whose rows each hold one TVA value, and reads it back for callers.
''' Every method runs its command on the shared Principale.con connection and never opens or closes
''' it, so that connection must already be open before any call. Rows are found by exact equality on
''' the Double value itself, since these queries use no other key. Failures do not propagate: each
''' method shows the exception text in a message box and returns False, 0.0 or Nothing instead.
''' </summary>
Module TVAModule
    ''' <summary>
    ''' Create a new record in TVA table
    ''' </summary>
    Public Function Creer(TVA As Double) As Boolean
        Dim con As New SqlClient.SqlConnection
        Dim cmd As SqlClient.SqlCommand = Principale.con.CreateCommand()
        cmd.Connection = Principale.con
        Try
            cmd.CommandText = "insert into TVA (TVA) " & _
                              " Values ( @TVA);"

            cmd.Parameters.AddWithValue("@TVA", TVA)

            ' Any failure here, including a closed shared connection, ends in the Catch below, so
            ' the caller sees only False.
            cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            MessageBox.Show("Invalid " & ex.Message)
            Return False

        Finally
        End Try

    End Function

    ''' <summary>
    ''' Update an existing record in TVA table
    ''' </summary>
    Public Function Modifier(TVA As Double, Last_TVA As Double) As Boolean
        Dim cmd As New SqlClient.SqlCommand

        Try

            cmd.Connection = Principale.con
            '-------------------------------------------
            cmd.CommandText = "Update  TVA SET  " & _
                                                "[TVA]=@TVA " & _
                                                "WHERE TVA = @Last_TVA ;"


            cmd.Parameters.AddWithValue("@TVA", TVA)
            cmd.Parameters.AddWithValue("@Last_TVA", Last_TVA)

            ' Every row equal to Last_TVA is rewritten, so duplicates all change together; when no
            ' row matches, nothing changes and True is still returned because the affected-row
            ' count is not read.
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid " & ex.Message)
            Return False
        Finally
        End Try
        Return True


    End Function

    ''' <summary>
    ''' Delete an existing record in TVA table
    ''' </summary>
    Public Function Supprimer(TVA As Double) As Boolean
        Dim cmd As New SqlClient.SqlCommand

        ' Answering No returns False before any SQL runs, the same value a failed delete gives, so
        ' callers cannot tell the two apart.
        If MsgBox("Voullez-vous vraiment supprimer cette TAX ?", MsgBoxStyle.YesNo) = vbNo Then
            Return False
        End If

        Try

            cmd.Connection = Principale.con
            '--------------------------------------------------
            cmd.CommandText = "Delete FROM TVA WHERE TVA = @TVA ;"
            cmd.Parameters.AddWithValue("@TVA", TVA)

            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try

        Return True


    End Function

    ''' <summary>
    ''' GEt a TVA by lielle
    ''' </summary>
    Public Function GetByLielle(TVA As Double) As Double
        Dim cmd As New SqlClient.SqlCommand
        Try

            cmd.Connection = Principale.con
            '--------------------------------------------------

            cmd.CommandText = "SELECT TVA from TVA WHERE TVA= @TVA ;"
            cmd.Parameters.AddWithValue("@TVA", TVA)

            ' ExecuteScalar yields the first column of the first row, or Nothing when no row
            ' matches, and the implicit conversion to Double turns Nothing into 0; so
            ' GetByLielle(20) returns 20 if a row holds 20 and 0 otherwise.
            Dim r As Double = cmd.ExecuteScalar

            Return r

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return 0.0
        Finally
        End Try

    End Function

    ''' <summary>
    ''' GEt a list of TVAs
    ''' </summary>
    Public Function GetList() As DataTable
        Dim cmd As New SqlClient.SqlCommand
        Dim tbl As New DataTable
        Try

            cmd.Connection = Principale.con
            '--------------------------------------------------

            cmd.CommandText = "SELECT * from TVA ;"
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(tbl)

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            ' Nothing on error differs from an empty table with zero rows, so callers must test
            ' for Nothing before using the result.
            Return Nothing
        Finally
        End Try

        Return tbl


    End Function

End Module
