' Reads and writes the NOMENCLATURE table, where each row ties a PRODID to a SUBPRODID with a
' quantity QTE. Every function runs its command on the shared connection Principale.con. The
' writes need that connection already open, while the reads go through SqlDataAdapter.Fill, which
' opens and closes a closed connection by itself. Writes return True on success, or False after
' showing the exception text in a message box. Reads return a DataTable, or Nothing after such a
' message, so callers can tell an error (Nothing) from no match (an empty table).
Imports System.Data.SqlClient

Module NomenclatureModule

    Public ConnectionString = My.Settings.MIMENIAConnectionString

    Public Function Creer(ByVal PRODID As String, ByVal SUBPRODID As String, ByVal QTE As Double) As Boolean

        Dim cnx = New SqlClient.SqlConnection
        Dim commande = New SqlClient.SqlCommand

        Try
            commande.Connection = Principale.con
            commande.CommandText = "insert into NOMENCLATURE ( PRODID, SUBPRODID, QTE) Values (   @PRODID, @SUBPRODID, @QTE);"
            commande.Parameters.Clear()
            commande.Parameters.AddWithValue("@PRODID", PRODID)
            commande.Parameters.AddWithValue("@SUBPRODID", SUBPRODID)
            commande.Parameters.AddWithValue("@QTE", QTE)

            commande.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Changes only QTE, and the PRODID/SUBPRODID pair selects the row. The row count from
    ''' ExecuteNonQuery is ignored, so a pair with no row still returns True.
    ''' </summary>
    Public Function Modifier(ByVal PRODID As String, ByVal SUBPRODID As String, ByVal QTE As Double) As Boolean

        Dim cnx = New SqlClient.SqlConnection
        Dim commande = New SqlClient.SqlCommand

        Try
            commande.Connection = Principale.con
            commande.CommandText = "Update  NOMENCLATURE SET  [QTE]=@QTE  WHERE PRODID = @PRODID AND SUBPRODID = @SUBPRODID ;"
            commande.Parameters.Clear()

            commande.Parameters.AddWithValue("@PRODID", PRODID)
            commande.Parameters.AddWithValue("@SUBPRODID", SUBPRODID)
            commande.Parameters.AddWithValue("@QTE", QTE)

            commande.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try

        Return True
    End Function

    Public Function Supprimer(ByVal PRODID As String, ByVal SUBPRODID As String) As Boolean

        Dim cnx = New SqlClient.SqlConnection
        Dim commande = New SqlClient.SqlCommand

        ' Confirmation comes before any database work. Answering No returns False, the same value
        ' as a failed delete, so callers cannot tell the two apart.
        If MsgBox("Voulez-vous vraiment supprimer ce composant ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Return False
        End If

        Try
            commande.Connection = Principale.con
            commande.CommandText = "DELETE FROM NOMENCLATURE  WHERE PRODID = @PRODID AND SUBPRODID = @SUBPRODID ;"
            commande.Parameters.Clear()


            commande.Parameters.AddWithValue("@PRODID", PRODID)
            commande.Parameters.AddWithValue("@SUBPRODID", SUBPRODID)

            commande.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Fetches every column for one PRODID/SUBPRODID pair. A missing pair gives an empty table, not
    ''' Nothing.
    ''' </summary>
    Public Function Get_Ligne_BySUBPRODID(ByVal PRODID As String, SUBPRODID As String) As DataTable
        Dim cnx = New SqlClient.SqlConnection
        Dim commande = New SqlClient.SqlCommand
        Dim table = New DataTable

        Try

            commande.Connection = Principale.con
            commande.CommandText = "SELECT * from NOMENCLATURE  WHERE PRODID= @PRODID AND SUBPRODID = @SUBPRODID ;"
            commande.Parameters.Clear()
            commande.Parameters.AddWithValue("@PRODID", PRODID)
            commande.Parameters.AddWithValue("@SUBPRODID", SUBPRODID)
            Dim adaptereData = New SqlClient.SqlDataAdapter(commande)
            adaptereData.Fill(table)

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try

        Return table
    End Function

    Public Function GetListByPRODID(ByVal PRODID As String) As DataTable
        Dim commande = New SqlClient.SqlCommand
        Dim table = New DataTable

        Try

            commande.Connection = Principale.con
            ' The inner join on STOCK.ID adds each component's LIBELLE. It also drops any
            ' component whose SUBPRODID has no STOCK row, so the result can hold fewer rows than
            ' NOMENCLATURE has for that PRODID.
            commande.CommandText = "SELECT  SUBPRODID, S.LIBELLE as LIBELLE, QTE  From NOMENCLATURE as N INNER JOIN  STOCK as S ON N.SUBPRODID = S.ID  WHERE PRODID = @PRODID ;"
            commande.Parameters.Clear()
            commande.Parameters.AddWithValue("@PRODID", PRODID)
            Dim adaptereData = New SqlClient.SqlDataAdapter(commande)
            adaptereData.Fill(table)

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try

        Return table
    End Function
End Module
