' Manages the Numerotation table, which has one row per champs key. Each row holds the parts of a
' document number (type, prefix, sufix), plus EtatImpression and an optional odoo_id. Modifier
' rewrites a row, and GetBychamp and GetList return rows as DataTables. GET_ETATIMPRESSION and
' GetNumEffet each pull a single value for an exact champs. All queries use the shared connection
' Principale.con, and failures show a message box and return False or Nothing.
Imports System.Data.SqlClient

Module Numerotation


    ''' <summary>
    ''' Every column except champs is overwritten, so callers must pass the current values of any
    ''' columns they mean to keep.
    ''' </summary>
    Public Function Modifier(ByVal champs As String, ByVal prefix As String, ByVal sufix As String, ByVal EtatImpression As String, Optional ByVal odoo_id As String = "") As Boolean

        Dim commande = New SqlClient.SqlCommand

        Try
            commande.Connection = Principale.con

            commande = New SqlClient.SqlCommand("Update  Numerotation SET  [prefix]=@prefix, [sufix]=@sufix, [EtatImpression]=@EtatImpression,  [odoo_id]=@odoo_id  WHERE champs =@champs ;", Principale.con)
            commande.Parameters.Clear()
            commande.Parameters.AddWithValue("@prefix", prefix)
            commande.Parameters.AddWithValue("@sufix", sufix)
            commande.Parameters.AddWithValue("@EtatImpression", EtatImpression)
            commande.Parameters.AddWithValue("@champs", champs)
            ' An empty odoo_id is stored as NULL. VB compares Nothing as equal to an empty string,
            ' so leaving the argument out or passing Nothing also stores NULL.
            commande.Parameters.AddWithValue("@odoo_id", If(odoo_id <> "", odoo_id, DBNull.Value))

            commande.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid " + ex.Message)
            Return False
        Finally
        End Try

        Return True
    End Function

    Public Function GetBychamp(ByVal Champ As String) As DataTable
        Dim cnx = New SqlClient.SqlConnection
        Dim commande = New SqlClient.SqlCommand
        Dim table = New DataTable

        Try

            commande.Connection = Principale.con

            ' The pattern is '%' followed by Champ, so it matches any champs that ends with Champ.
            ' For example, Champ = "FACT" matches "FACT" and "BONFACT" but not "FACTURE". Nothing
            ' becomes "", which gives '%' and so returns every row.
            commande = New SqlClient.SqlCommand("Select champs, prefix, sufix, Type, EtatImpression,odoo_id FROM Numerotation WHERE champs Like '%' + @Champ;", Principale.con)
            commande.Parameters.AddWithValue("@Champ", If(Champ, ""))
            Dim adaptereData = New SqlClient.SqlDataAdapter(commande)
            adaptereData.Fill(table)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try

        Return table
    End Function

    Public Function GetList() As DataTable
        Dim cnx = New SqlClient.SqlConnection
        Dim commande = New SqlClient.SqlCommand
        Dim table = New DataTable

        Try

            commande.Connection = Principale.con

            commande = New SqlClient.SqlCommand("SELECT champs, prefix, sufix, type, EtatImpression,odoo_id FROM Numerotation  ;", Principale.con)
            Dim adaptereData = New SqlClient.SqlDataAdapter(commande)
            adaptereData.Fill(table)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try

        Return table
    End Function

    Function GET_ETATIMPRESSION(ByVal Type_Effet As String) As String
        Dim DtETATIMP As DataTable = New DataTable
        Dim SqlCmd As SqlCommand = Principale.con.CreateCommand
        Try
            SqlCmd.Connection = Principale.con
            SqlCmd.CommandText = "SELECT [EtatImpression] FROM  [dbo].[Numerotation] WHERE [champs]=@TYPE_EFFET ;"
            SqlCmd.Parameters.Clear()
            SqlCmd.Parameters.AddWithValue("@TYPE_EFFET", Type_Effet)
            Dim adapter As New SqlDataAdapter(SqlCmd)
            adapter.Fill(DtETATIMP)
        Catch ex As Exception
            MessageBox.Show("Invalid " + ex.Message)
            Return Nothing
        End Try
        ' The first row is read after the Try, so this call needs a champs value that exists. With
        ' no matching row, the lookup throws to the caller instead of showing a message.
        Return DtETATIMP(0)("EtatImpression")

    End Function


    Public Function GetNumEffet(ByVal Type_Effet As String) As String
        Dim DtNumero As DataTable = New DataTable
        Dim SqlCmd As SqlCommand = Principale.con.CreateCommand
        Try
            SqlCmd.Connection = Principale.con
            ' Under SQL Server's default null handling, CONCAT treats NULL arguments as empty
            ' text, but '/'+[sufix] becomes NULL when sufix is NULL, so the slash disappears too.
            ' For example, type "BL", prefix "0007" and sufix "A" give "BL 0007/A", while a NULL
            ' sufix gives "BL 0007". GetNumEffet also reads row 0 after the Try, so the same need
            ' for an existing champs applies.
            SqlCmd.CommandText = "SELECT (CONCAT( [type],' ',[prefix],'/'+[sufix])) AS Numero  FROM [dbo].[Numerotation] WHERE [champs]=@TYPE_EFFET;"
            SqlCmd.Parameters.AddWithValue("@TYPE_EFFET", If(Type_Effet, ""))
            Dim adapter As New SqlDataAdapter(SqlCmd)
            adapter.Fill(DtNumero)
        Catch ex As Exception
            MessageBox.Show("Invalid " + ex.Message)
            Return Nothing
        End Try
        Return DtNumero(0)("Numero")

    End Function
End Module
