' Stores application settings in the Parametres table, where each row is named by DESIGPAR and
' keyed by CDPAR and holds an integer, a bit and a text value. Inserer makes sure a unique
' constraint on DESIGPAR exists before inserting, so a name cannot repeat. Modifier and GetByID
' find a row by CDPAR, while EditByDESIG and GetByDESIGPAR find it by name. Neither update changes
' DESIGPAR itself. Every call uses Principale.con, and an exception shows a message box and
' returns False or Nothing.
Imports System.Data.SqlClient

Module Parametre

    ' Declaration de la Variable de verification de connection 
    Public ConnectionString = My.Settings.MIMENIAConnectionString

    Public Function Inserer(ByVal DESIGPAR As String, ByVal VALPAR As Integer, ByVal VALPAR_BIT As Boolean, ByVal VALPAR_STRING As String) As Boolean

        Dim commande = New SqlClient.SqlCommand

        Try
            commande.Connection = Principale.con
            'Verifier existance du Contrainte de unicitée  
            commande = New SqlClient.SqlCommand("Select count(*) From INFORMATION_SCHEMA.TABLE_CONSTRAINTS  Where CONSTRAINT_NAME ='UniqueDESIGPAR'; ", Principale.con)
            ' ExecuteScalar returns the count as an Object, and the comparison below relies on
            ' late binding to treat it as a number.
            Dim UniqueDESIGPAR = commande.ExecuteScalar()

            ' Creation de la contrainte unicitée
            If UniqueDESIGPAR = 0 Then

                ' Runs only when the constraint is not present yet. If the table already holds two
                ' rows with the same DESIGPAR, this ALTER fails, the Catch returns False and the
                ' insert below is never tried.
                commande = New SqlClient.SqlCommand("ALTER TABLE parametres  ADD CONSTRAINT UniqueDESIGPAR UNIQUE (DESIGPAR); ", Principale.con)
                commande.ExecuteNonQuery()
            End If


            ' Once the constraint exists, inserting a DESIGPAR that is already stored raises an
            ' error, which the Catch turns into False.
            commande = New SqlClient.SqlCommand("INSERT INTO  Parametres   (DESIGPAR,[VALPAR],[VALPAR_BIT],[VALPAR_STRING]) VALUES (@DESIGPAR,@VALPAR, @VALPAR_BIT,@VALPAR_STRING ) ;", Principale.con)
            commande.Parameters.AddWithValue("@VALPAR", VALPAR)
            commande.Parameters.AddWithValue("@VALPAR_BIT", VALPAR_BIT)
            commande.Parameters.AddWithValue("@VALPAR_STRING", VALPAR_STRING)
            commande.Parameters.AddWithValue("@DESIGPAR", DESIGPAR)
            commande.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        End Try


    End Function


    Public Function Modifier(ByVal id As Integer, ByVal VALPAR As Integer, ByVal VALPAR_BIT As Boolean, ByVal VALPAR_STRING As String) As Boolean

        Dim commande = New SqlClient.SqlCommand

        Try
            commande.Connection = Principale.con
            'Modification de DESIGPAR supprimé de la requette
            commande = New SqlClient.SqlCommand("Update  Parametres SET  [VALPAR]=@VALPAR, [VALPAR_BIT]=@VALPAR_BIT, [VALPAR_STRING]=@VALPAR_STRING  WHERE CDPAR =" & id.ToString() & ";", Principale.con)
            commande.Parameters.AddWithValue("@VALPAR", VALPAR)
            commande.Parameters.AddWithValue("@VALPAR_BIT", VALPAR_BIT)
            commande.Parameters.AddWithValue("@VALPAR_STRING", VALPAR_STRING)
            commande.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try

        Return True
    End Function

    Public Function EditByDESIG(ByVal DESIGPAR As String, ByVal VALPAR As Integer, ByVal VALPAR_BIT As Boolean, ByVal VALPAR_STRING As String) As Boolean

        Dim commande = New SqlClient.SqlCommand

        Try
            commande.Connection = Principale.con
            'Modification de DESIGPAR supprimé de la requette
            commande = New SqlClient.SqlCommand("Update  Parametres SET  [VALPAR]=@VALPAR, [VALPAR_BIT]=@VALPAR_BIT, [VALPAR_STRING]=@VALPAR_STRING  WHERE DESIGPAR =@DESIGPAR;", Principale.con)
            commande.Parameters.AddWithValue("@VALPAR", VALPAR)
            commande.Parameters.AddWithValue("@VALPAR_BIT", VALPAR_BIT)
            commande.Parameters.AddWithValue("@VALPAR_STRING", VALPAR_STRING)
            ' A Nothing name is sent as an empty string rather than NULL, so the WHERE clause
            ' never compares against NULL.
            commande.Parameters.AddWithValue("@DESIGPAR", If(DESIGPAR, ""))
            commande.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try

        Return True
    End Function

    Public Function GetByID(ByVal id As Integer) As DataTable

        Dim table = New DataTable
        Dim commande = New SqlClient.SqlCommand

        Try

            commande.Connection = Principale.con

            ' An unknown id gives an empty table, while Nothing means the query failed.
            commande = New SqlClient.SqlCommand("SELECT * from Parametres WHERE CDPAR=" & id.ToString() & ";", Principale.con)
            Dim adaptereData = New SqlClient.SqlDataAdapter(commande)
            adaptereData.Fill(table)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try

        Return table
    End Function

    Public Function GetByDESIGPAR(ByVal DESIGNPAR As String) As DataTable
        Dim table = New DataTable
        Dim commande = New SqlClient.SqlCommand

        Try

            commande.Connection = Principale.con

            commande = New SqlClient.SqlCommand("SELECT * from Parametres WHERE DESIGPAR=@DESIGPAR;", Principale.con)
            ' Once Inserer has created the unique constraint, at most one row can match a given
            ' name.
            commande.Parameters.AddWithValue("@DESIGPAR", If(DESIGNPAR, ""))
            Dim adaptereData = New SqlClient.SqlDataAdapter(commande)
            adaptereData.Fill(table)
            Return table
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try


    End Function

End Module
