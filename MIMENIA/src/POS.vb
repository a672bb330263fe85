' Loads and edits point-of-sale favourites. FAVORIS rows are favourite groups, and FAVPRODUCTBTN
' rows are product buttons that belong to a group through FAVID. The two readers fetch either all
' groups or the buttons of one group. The two writers either rename a group or change a button's
' label and product. Every call uses Principale.con, and an exception shows a message box and
' returns Nothing or False.
Imports System.Data.SqlClient

Module POS

    Function Charger_FAVS() As DataTable

        Dim cnx = New SqlClient.SqlConnection
        Dim commande = New SqlClient.SqlCommand
        Dim table = New DataTable

        Try
            commande.Connection = Principale.con
            commande.CommandText = "SELECT * from FAVORIS ;"
            Dim adaptereData = New SqlClient.SqlDataAdapter(commande)
            adaptereData.Fill(table)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try

        Return table
    End Function


    ''' <summary>
    ''' Returns an empty table for a FAVID with no buttons, and Nothing only when the query fails.
    ''' </summary>
    Function Charger_BTN_by_FAVID(ByVal FAVID As Integer) As DataTable

        Dim cnx = New SqlClient.SqlConnection
        Dim commande = New SqlClient.SqlCommand
        Dim table = New DataTable

        Try
            commande.Connection = Principale.con
            commande.CommandText = "SELECT * from FAVPRODUCTBTN WHERE FAVID=@FAVID ;"
            commande.Parameters.Clear()
            commande.Parameters.AddWithValue("@FAVID", FAVID)
            Dim adaptereData = New SqlClient.SqlDataAdapter(commande)
            adaptereData.Fill(table)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try

        Return table
    End Function

    ''' <summary>
    ''' A button is found by BTNID together with FAVID, so a BTNID under a different FAVID is left
    ''' untouched. The affected-row count is ignored, so no match still returns True. FAVID is a
    ''' String here but an Integer in Charger_BTN_by_FAVID, so here it is sent as a text parameter.
    ''' </summary>
    Function Modifier(ByVal BTNID As Integer, ByVal FAVID As String, ByVal LIBELLE As String, ByVal PRODID As String) As Boolean

        Dim cnx = New SqlClient.SqlConnection
        Dim commande = New SqlClient.SqlCommand

        Try
            commande.Connection = Principale.con
            commande.CommandText = "Update  FAVPRODUCTBTN SET  [LIBELLE]=@LIBELLE, [PRODID]=@PRODID  WHERE BTNID = @BTNID AND FAVID=@FAVID;"
            commande.Parameters.Clear()
            commande.Parameters.AddWithValue("@BTNID", BTNID)
            commande.Parameters.AddWithValue("@FAVID", FAVID)
            commande.Parameters.AddWithValue("@LIBELLE", LIBELLE)
            commande.Parameters.AddWithValue("@PRODID", PRODID)
            commande.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Renames a group only and leaves its buttons as they are. Returns True whenever no exception
    ''' occurs, whether or not a row matched.
    ''' </summary>
    Function FAV_EDIT(ByVal FAVID As String, ByVal LIBELLE As String) As Boolean

        Dim cnx = New SqlClient.SqlConnection
        Dim commande = New SqlClient.SqlCommand

        Try
            commande.Connection = Principale.con
            commande.CommandText = "Update  FAVORIS SET  [LIBELLE]=@LIBELLE  WHERE FAVID=@FAVID;"
            commande.Parameters.Clear()
            commande.Parameters.AddWithValue("@FAVID", FAVID)
            commande.Parameters.AddWithValue("@LIBELLE", LIBELLE)

            commande.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try

        Return True
    End Function

End Module
