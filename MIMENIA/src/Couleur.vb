' Stores and reads colour names in the COULEUR table through the shared connection Principale.con,
' which must already be open because nothing here opens or closes it. Write methods run a
' parameterized command and return a Boolean. Read methods fill a new DataTable through a
' SqlDataAdapter. Failures are shown in a message box rather than thrown, so callers only see
' False or Nothing and must check for them.
Imports System.Data.SqlClient
Module Couleur

    Public ConnectionString = My.Settings.MIMENIAConnectionString

    Public Function Creer(COULEUR As String) As Boolean
        Dim myCommand As New SqlCommand()
        Try
            myCommand.Connection = Principale.con
            myCommand.CommandText = "insert into COULEUR (COULEUR) Values (@COULEUR);"
            myCommand.Parameters.Clear()
            myCommand.Parameters.AddWithValue("@COULEUR", COULEUR)
            myCommand.ExecuteNonQuery()
        Catch ex As SqlException
            ' 2627 is SQL Server's unique or primary key violation, so adding an existing colour
            ' gets the dedicated duplicate message; other SQL errors show their raw text.
            If ex.Errors(0).Number = 2627 Then
                MsgBox("Cette COULEUR existe déjà ",
                                   MsgBoxStyle.OkOnly + MsgBoxStyle.Critical,
                                   "Violation de la contrainte PRIMARY KEY")
            Else
                MessageBox.Show(ex.Message)
            End If
            Return False
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally

        End Try

        ' Reached only when no exception occurred; the affected row count is not checked.
        Creer = True

    End Function
    Public Function Modifer(OLD_COULEUR As String, NEW_COULEUR As String) As Boolean
        Dim myCommand As New SqlCommand()
        Try
            myCommand.Connection = Principale.con
            ' Matches on the old value, so if no row holds OLD_COULEUR zero rows change and the
            ' function still returns True; renaming onto an existing colour raises 2627 below.
            myCommand.CommandText = "UPDATE COULEUR SET COULEUR=@NEW_COULEUR WHERE COULEUR=@OLD_COULEUR;"
            myCommand.Parameters.Clear()
            myCommand.Parameters.AddWithValue("@NEW_COULEUR", NEW_COULEUR)
            myCommand.Parameters.AddWithValue("@OLD_COULEUR", OLD_COULEUR)
            myCommand.ExecuteNonQuery()
        Catch ex As SqlException
            If ex.Errors(0).Number = 2627 Then
                MsgBox("Cette COULEUR existe déjà ",
                                   MsgBoxStyle.OkOnly + MsgBoxStyle.Critical,
                                   "Violation de la contrainte PRIMARY KEY")
            Else
                MessageBox.Show(ex.Message)
            End If
            Return False
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try
        Modifer = True

    End Function

    Public Function Supprimer(COULEUR As String) As Boolean
        Dim myCommand As New SqlCommand()
        Try
            myCommand.Connection = Principale.con
            myCommand.CommandText = "DELETE FROM COULEUR WHERE COULEUR=@COULEUR;"
            myCommand.Parameters.Clear()
            myCommand.Parameters.AddWithValue("@COULEUR", COULEUR)
            myCommand.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try

        Supprimer = True
    End Function

    Public Function GetByCOULEUR(COULEUR As String) As DataTable
        Dim table As New DataTable()
        Dim myCommand As SqlCommand = Principale.con.CreateCommand()
        Try
            myCommand.Connection = Principale.con
            ' The value is wrapped in % on both sides, so searching "ou" returns "Rouge", an empty
            ' string returns every row, and a % or _ in the input acts as a wildcard.
            myCommand.CommandText = "SELECT * from COULEUR  WHERE COULEUR LIKE N'%' + @COULEUR + '%' ;"
            myCommand.Parameters.Clear()
            myCommand.Parameters.AddWithValue("@COULEUR", COULEUR)
            Dim adapter As SqlDataAdapter = New SqlDataAdapter(myCommand)
            adapter.Fill(table)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            ' Nothing, not an empty table, tells the caller the query failed.
            Return Nothing
        Finally
        End Try
        GetByCOULEUR = table
    End Function


    Public Function GetList() As DataTable
        Dim table As New DataTable()
        Dim myCommand As SqlCommand = Principale.con.CreateCommand()
        Try
            myCommand.Connection = Principale.con
            ' Selects only the COULEUR column, whereas GetByCOULEUR returns every column.
            myCommand.CommandText = "SELECT COULEUR from COULEUR ;"
            Dim adapter As SqlDataAdapter = New SqlDataAdapter(myCommand)
            adapter.Fill(table)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try
        GetList = table
    End Function

End Module
