' Wraps SQL Server access to sizes in table TAILLE and to per-product size quantities in
' STOCK_TAILLE, each method running one parameterized statement on the shared connection
' Principale.con. The write methods call ExecuteNonQuery directly and never open or close that
' connection, so it must already be open when they are called. No method lets an error escape:
' write methods show a message box and return False, and read methods show one and return Nothing,
' so callers must test the result before using it. Only CreerStockTaille runs its statement inside
' a transaction.
Imports System.Data.SqlClient
Module Taille
    Public ConnectionString As Object = My.Settings.MIMENIAConnectionString
    ''Function qui permet de creer une nouvelle Taille
    Public Function Creer(ByVal Taille As String) As Boolean
        Dim cmd As New SqlCommand
        Try
            ' The command uses the shared connection rather than its own, so a closed
            ' Principale.con makes the insert throw, and that failure lands in the general handler
            ' below.
            cmd.Connection = Principale.con
            cmd.CommandText = "insert into TAILLE (TAILLE) Values (@TAILLE);"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@TAILLE", Taille)
            cmd.ExecuteNonQuery()
        Catch sqlEx As SqlException
            ' SQL Server raises error 2627 for a primary key or unique constraint violation, so
            ' only a duplicate size gets the specific message; any other SQL error shows the
            ' server text, and both paths return False.
            If sqlEx.Errors(0).Number = 2627 Then
                MsgBox("Cette Taille existe déjà ", vbCritical, "Violation de la contrainte PRIMARY KEY")
            Else
                MessageBox.Show(sqlEx.Message)
            End If
            Return False
        Catch ex As Exception
            ' Non-SQL failures end here, for example the InvalidOperationException that
            ' ExecuteNonQuery raises on a closed connection.
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function

    ''Function qui permet de Modifer une Taille
    Public Function Modifer(ByVal OLD_TAILLE As String, ByVal NEW_TAILLE As String) As Boolean
        Dim cmd As New SqlCommand
        Try
            cmd.Connection = Principale.con
            ' Renames a size in place by matching its current text; the row count from
            ' ExecuteNonQuery is not checked, so an OLD_TAILLE that matches no row still returns
            ' True, while renaming to an existing size reaches the same 2627 branch as Creer.
            cmd.CommandText = "UPDATE TAILLE SET TAILLE=@NEW_TAILLE WHERE TAILLE=@OLD_TAILLE;"
            cmd.Parameters.Clear()
            ' SqlClient binds parameters by name, so the order of these AddWithValue calls need
            ' not follow their order in the SQL.
            cmd.Parameters.AddWithValue("@NEW_TAILLE", NEW_TAILLE)
            cmd.Parameters.AddWithValue("@OLD_TAILLE", OLD_TAILLE)
            cmd.ExecuteNonQuery()
        Catch sqlEx As SqlException
            If sqlEx.Errors(0).Number = 2627 Then
                MsgBox("Cette Taille existe déjà ", vbCritical, "Violation de la contrainte PRIMARY KEY")
            Else
                MessageBox.Show(sqlEx.Message)
            End If
            Return False
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function
    'Function qui permet de supprimer une taille
    Public Function Supprimer(ByVal TAILLE As String) As Boolean
        Dim cmd As New SqlCommand
        Try
            cmd.Connection = Principale.con
            ' Deletes every row whose text equals TAILLE exactly; unlike Creer and Modifer there
            ' is no SqlException branch, so any server error shows with the generic prefix.
            cmd.CommandText = "DELETE FROM TAILLE WHERE TAILLE=@TAILLE;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@TAILLE", TAILLE)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function

    Public Function GetByTAILLE(ByVal TAILLE As String) As DataTable
        Dim clientachat As New DataTable
        Dim sqlComm As SqlCommand = Principale.con.CreateCommand
        Try
            sqlComm.Connection = Principale.con
            ' The filter is a substring match: passing "L" returns L, XL and XXL, and characters
            ' such as % or _ in the input act as LIKE wildcards because they are joined into the
            ' pattern.
            sqlComm.CommandText = "SELECT * from TAILLE " & _
                                    " WHERE TAILLE LIKE N'%' + @TAILLE + '%' ;"
            sqlComm.Parameters.Clear()
            sqlComm.Parameters.AddWithValue("@TAILLE", TAILLE)
            Dim sda As SqlDataAdapter = New SqlDataAdapter(sqlComm)
            ' Fill opens the connection itself if it is closed and closes it again afterwards; an
            ' already open Principale.con is left open.
            sda.Fill(clientachat)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
        Return clientachat
    End Function


    Public Function GetByID(ByVal ID As String) As DataTable
        Dim clientachat As New DataTable
        Dim sqlComm As SqlCommand = Principale.con.CreateCommand
        Try
            sqlComm.Connection = Principale.con
            sqlComm.CommandText = "SELECT * from TAILLE " & _
                                    " WHERE ID=@ID ;"
            sqlComm.Parameters.Clear()
            ' The result holds only rows whose ID equals the given value; an empty table, not
            ' Nothing, means there was no match.
            sqlComm.Parameters.AddWithValue("@ID", ID)
            Dim sda As SqlDataAdapter = New SqlDataAdapter(sqlComm)
            sda.Fill(clientachat)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
        Return clientachat
    End Function

    Public Function GetList() As DataTable
        Dim clientachat As New DataTable
        Dim sqlComm As SqlCommand = Principale.con.CreateCommand
        Try
            sqlComm.Connection = Principale.con
            ' Only the TAILLE column is selected, giving a one-column table; there is no ORDER BY,
            ' so row order is left to the server.
            sqlComm.CommandText = "SELECT TAILLE from TAILLE ;"

            Dim sda As SqlDataAdapter = New SqlDataAdapter(sqlComm)
            sda.Fill(clientachat)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
        Return clientachat
    End Function

#Region "STOCK_TAILLE"
    ''Function qui permet de creer Une nouvelle Taille
    Public Function CreerStockTaille(ByVal TAILLEID As String, ByVal PRODID As Integer, ByVal QTE As Double) As Boolean
        Dim cn As New SqlConnection
        Dim cmd As New SqlCommand
        Try

            Dim tran As SqlTransaction
            ' While a transaction is pending on a connection, every command on it must carry that
            ' transaction, hence the assignment below; if BeginTransaction itself fails, the outer
            ' handler catches it rather than the inner one.
            tran = Principale.con.BeginTransaction("AjouterStockTailleTransaction")
            cmd.Connection = Principale.con
            cmd.Transaction = tran
            Try
                cmd.CommandText = "insert into STOCK_TAILLE ( PRODID, TAILLEID,  QTE) Values (  @PRODID, @TAILLEID,  @QTE);"
                cmd.Parameters.AddWithValue("@TAILLEID", TAILLEID)
                cmd.Parameters.AddWithValue("@PRODID", PRODID)
                cmd.Parameters.AddWithValue("@QTE", QTE)
                cmd.ExecuteNonQuery()
                ' Commit runs only after the insert succeeds; any failure in the inner block rolls
                ' the transaction back before returning False, so no partial insert remains.
                tran.Commit()
            Catch ex As Exception
                MessageBox.Show("Invalid" & ex.Message)
                tran.Rollback()
                Return False
            Finally
            End Try
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function


    Public Function ModifierStockTaille(ByVal id As Integer, ByVal QTE As Double) As Boolean
        Dim CMD As New SqlClient.SqlCommand
        Dim CN As New SqlClient.SqlConnection
        Try
            CMD.Connection = Principale.con
            ' Only QTE of the STOCK_TAILLE row with the given ID changes, and its product and size
            ' links stay as they were; an ID that matches no row updates nothing yet still returns
            ' True.
            CMD = New SqlCommand("Update  STOCK_TAILLE SET  [QTE]=@QTE  WHERE ID =@ID ;", Principale.con)

            CMD.Parameters.AddWithValue("@ID", id)
            CMD.Parameters.AddWithValue("@QTE", QTE)


            CMD.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function
    Public Function SupprimerStockTaille(ByVal id As Integer) As Boolean
        Dim CMD As New SqlClient.SqlCommand
        Dim CN As New SqlClient.SqlConnection

        ' The confirmation comes before any database work, so answering No returns False with
        ' nothing deleted; from the result alone a caller cannot tell a refusal from a failed
        ' delete.
        If MsgBox("Voullez-vous vraiment supprimer cette taille ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return False

        Try
            CMD.Connection = Principale.con
            CMD = New SqlCommand("Delete FROM STOCK_TAILLE WHERE id = @ID ;", Principale.con)
            CMD.Parameters.AddWithValue("@ID", id)

            CMD.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function
    Public Function GetListByPRODID(ByVal PRODID As String) As DataTable
        Dim sqlComm As New SqlCommand
        Dim clientachat As New DataTable

        Try
            sqlComm.Connection = Principale.con
            ' Inner joins link each stock row to its size text through TAILLEID = TAILLE.ID and to
            ' its product label through PRODID = STOCK.ID, so a STOCK_TAILLE row whose size or
            ' product has no match is left out of the result.
            sqlComm.CommandText = "SELECT        dbo.STOCK_TAILLE.ID, dbo.STOCK_TAILLE.PRODID, dbo.STOCK.libelle, dbo.STOCK_TAILLE.TAILLEID, dbo.TAILLE.TAILLE, dbo.STOCK_TAILLE.QTE" & vbCrLf & _
                                    "FROM            dbo.STOCK_TAILLE INNER JOIN" & vbCrLf & _
                                    "                         dbo.TAILLE ON dbo.STOCK_TAILLE.TAILLEID = dbo.TAILLE.ID INNER JOIN" & vbCrLf & _
                                    "                         dbo.STOCK ON dbo.STOCK_TAILLE.PRODID = dbo.STOCK.ID   WHERE (PRODID = @PRODID)   ;"
            sqlComm.Parameters.Clear()
            sqlComm.Parameters.AddWithValue("@PRODID", PRODID)
            Dim sda As SqlDataAdapter = New SqlDataAdapter(sqlComm)
            sda.Fill(clientachat)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
        Return clientachat
    End Function
    Public Function GetStockTailleByID(ByVal ID As String) As DataTable
        Dim sqlComm As New SqlCommand
        Dim clientachat As New DataTable

        Try
            sqlComm.Connection = Principale.con
            ' Returns the raw STOCK_TAILLE columns for one row, whereas GetStockTailleViewByID
            ' reads the same ID from View_Stock_Taille.
            sqlComm.CommandText = "SELECT   * FROM    dbo.STOCK_TAILLE  WHERE (ID = @ID)   ;"
            sqlComm.Parameters.Clear()
            sqlComm.Parameters.AddWithValue("@ID", ID)
            Dim sda As SqlDataAdapter = New SqlDataAdapter(sqlComm)
            sda.Fill(clientachat)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
        Return clientachat
    End Function
    Public Function GetStockTailleViewByID(ByVal ID As String) As DataTable
        Dim sqlComm As New SqlCommand
        Dim clientachat As New DataTable

        Try
            sqlComm.Connection = Principale.con
            sqlComm.CommandText = "SELECT   * FROM    dbo.View_Stock_Taille  WHERE (ID = @ID)   ;"
            sqlComm.Parameters.Clear()
            sqlComm.Parameters.AddWithValue("@ID", ID)
            Dim sda As SqlDataAdapter = New SqlDataAdapter(sqlComm)
            sda.Fill(clientachat)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
        Return clientachat
    End Function

    Public Function GetStockTailleView(ByVal Recherche As String) As DataTable
        Dim sqlComm As New SqlCommand
        Dim clientachat As New DataTable

        Try
            sqlComm.Connection = Principale.con
            ' Searches the view by a substring of Libelle, so "chem" matches any label that
            ' contains it; the returned columns are whatever the view defines.
            sqlComm.CommandText = "SELECT   * FROM    dbo.View_Stock_Taille  WHERE (Libelle LIKE '%'+@Texte+'%' )   ;"
            sqlComm.Parameters.Clear()
            sqlComm.Parameters.AddWithValue("@Texte", Recherche)
            Dim sda As SqlDataAdapter = New SqlDataAdapter(sqlComm)
            sda.Fill(clientachat)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
        Return clientachat
    End Function

#End Region
End Module
