' Stores discount rates for client and product pairs in TIERS_STOCK_REMISE. Creer inserts a pair,
' Modifer and Supprimer act on one row by its ID, and the Get functions read rows back, joining
' STOCK for the product label in the view. Get_Remise_Produit calls Remise_TIERS_STOCK_EXIST first
' and reads the rate only when a row exists, so -1 comes back otherwise. GetList and All read the
' Compte table instead. Every function uses the shared Principale.con and reports errors in a
' message box, returning False, Nothing or -1.
Imports System.Data.SqlClient
Module RemiseClientProduct

    ''' <summary>
    ''' Does not check whether the pair already has a row; Remise_TIERS_STOCK_EXIST gives that
    ''' count. The SqlException clause must stay before the general Exception clause, because the
    ''' first matching Catch handles the error.
    ''' </summary>
    Public Function Creer(TIERSID As String, STOCKID As String, REMISE As Double) As Boolean
        Dim cmd As New SqlCommand()
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "insert into TIERS_STOCK_REMISE (TIERSID,STOCKID,REMISE) Values (@TIERSID,@STOCKID,@REMISE);"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@TIERSID", TIERSID)
            cmd.Parameters.AddWithValue("@STOCKID", STOCKID)
            cmd.Parameters.AddWithValue("@REMISE", REMISE)
            cmd.ExecuteNonQuery()
        Catch sqlEx As SqlException
            ' Capture les erreurs SQL Server
            MessageBox.Show("Erreur SQL : " & sqlEx.Message)
            Return False
        Catch ex As Exception
            ' Autres erreurs
            MessageBox.Show("Erreur Globale : " & ex.Message)
            Return False
        Finally

        End Try
        Return True
    End Function
    ''' <summary>
    ''' Changes only REMISE on the row with this ID. It returns True even when no row matches,
    ''' because the affected-row count is not read.
    ''' </summary>
    Public Function Modifer(ID As String, REMISE As Double) As Boolean
        Dim cmd As New SqlCommand()
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "UPDATE TIERS_STOCK_REMISE SET REMISE=@REMISE " &
                " WHERE ID=@ID  ;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", ID)
            cmd.Parameters.AddWithValue("@REMISE", REMISE)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Deletes without asking the user, unlike ReglementModule.Supprimer. It returns True even when
    ''' the ID matches no row.
    ''' </summary>
    Public Function Supprimer(ID As String) As Boolean
        Dim cmd As New SqlCommand()
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "DELETE FROM TIERS_STOCK_REMISE WHERE ID=@ID;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", ID)

            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function
    Public Function Get_View_ByTIERSID(TIERSID As String, Product_Filtre As String) As DataTable
        Dim stok As New DataTable()
        Dim cmd As SqlCommand = Principale.con.CreateCommand
        Try
            cmd.Connection = Principale.con
            ' The INNER JOIN drops discount rows whose STOCKID has no STOCK row. An empty
            ' Product_Filtre gives '%%', which matches every non-NULL label.
            cmd.CommandText = "SELECT TS.ID as ID,PR.LIBELLE as Produit,TS.REMISE as Remise  From TIERS_STOCK_REMISE as TS INNER JOIN  STOCK AS PR ON TS.STOCKID = PR.ID  WHERE TS.TIERSID=@TIERSID AND PR.LIBELLE LIKE '%' + @Product_Filtre + '%' ;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@TIERSID", TIERSID)
            cmd.Parameters.AddWithValue("@Product_Filtre", Product_Filtre)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(stok)
            Return stok
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try
    End Function
    Public Function GetByTIERSID(TIERSID As String) As DataTable
        Dim stok As New DataTable()
        Dim cmd As SqlCommand = Principale.con.CreateCommand
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT * from TIERS_STOCK_REMISE  WHERE TIERSID=@TIERSID;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@TIERSID", TIERSID)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(stok)
            Return stok
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try
    End Function
    Public Function GetByID(ID As String) As DataTable
        Dim stok As New DataTable()
        Dim cmd As SqlCommand = Principale.con.CreateCommand
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT * from TIERS_STOCK_REMISE  WHERE ID=@ID;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", ID)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(stok)
            Return stok
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try
    End Function
    ''' <summary>
    ''' Returns the number of rows for the pair, or -1 if the query fails. The count is held in a
    ''' Double and converted to Integer on return.
    ''' </summary>
    Public Function Remise_TIERS_STOCK_EXIST(TIERSID As String, STOCKID As String) As Integer

        Dim stok As New DataTable()
        Dim cmd As SqlCommand = Principale.con.CreateCommand
        Dim rst As Double = -1
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT count(*)  from TIERS_STOCK_REMISE  WHERE TIERSID=@TIERSID AND STOCKID = @STOCKID;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@TIERSID", TIERSID)
            cmd.Parameters.AddWithValue("@STOCKID", STOCKID)
            rst = cmd.ExecuteScalar()
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
        End Try
        Return rst
    End Function
    ''' <summary>
    ''' -1 means either no row for the pair or a failed query, so callers must not read it as a zero
    ''' discount. The existence check runs as its own command before this one executes. If the pair
    ''' has several rows, ExecuteScalar returns the first column of the first row returned.
    ''' </summary>
    Public Function Get_Remise_Produit(TIERSID As String, STOCKID As String) As Double
        Dim stok As New DataTable()
        Dim cmd As SqlCommand = Principale.con.CreateCommand
        Dim rst As Double = -1
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT REMISE as Remise from TIERS_STOCK_REMISE  WHERE TIERSID=@TIERSID AND STOCKID = @STOCKID;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@TIERSID", TIERSID)
            cmd.Parameters.AddWithValue("@STOCKID", STOCKID)
            If Remise_TIERS_STOCK_EXIST(TIERSID, STOCKID) > 0 Then
                rst = cmd.ExecuteScalar()

            End If
            Return rst
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return rst
        End Try

    End Function
    ''' <summary>
    ''' Reads account labels and balances from Compte, not from TIERS_STOCK_REMISE, and returns
    ''' Nothing on error.
    ''' </summary>
    Public Function GetList() As DataTable
        Dim stok As New DataTable()
        Dim cmd As SqlCommand = Principale.con.CreateCommand
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT libelle as Libelle,Solde from Compte ;"
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(stok)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try
        Return stok
    End Function

    ''' <summary>
    ''' Same source as GetList, but with every column of Compte.
    ''' </summary>
    Public Function All() As DataTable
        Dim stok As New DataTable()
        Dim cmd As SqlCommand = Principale.con.CreateCommand
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT * from Compte ;"
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(stok)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try
        Return stok
    End Function
End Module
