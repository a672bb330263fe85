' Looks up attributes of Effet_TYPE rows through the shared Principale.con connection. The lookups
' return the stock and balance direction codes, the operation type and the observation text for
' one libelle, plus the list of libelle values for a given Type_operation. Each function builds a
' parameterized query, fills a DataTable with a SqlDataAdapter and reads the result. Database
' errors are shown in a MessageBox and come back as 0 or Nothing, so callers must handle those
' fallback values.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Linq

Module Effet_Type
    ''' <summary>
    ''' Read from the application settings when the module is first used; the queries in this module
    ''' run on Principale.con instead.
    ''' </summary>
    Public ConnectionString = My.Settings.MIMENIAConnectionString


    Public Function Get_Operation_Stock_Sens(ByVal Type_Effet As String) As Integer
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Dim data As New DataTable
        Dim Index As Integer = 0
        Try
            cmd.Connection = Principale.con
            cmd = New SqlCommand("SELECT OPERSTOCKSENS from Effet_TYPE WHERE libelle=@libelle;", Principale.con)
            ' A Nothing argument is sent as an empty string, so the parameter always carries a
            ' value.
            cmd.Parameters.AddWithValue("@libelle", If(Type_Effet, ""))
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(data)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return 0
        Finally
        End Try
        ' This read sits outside the Try, so if no row matches, data(0) throws and the exception
        ' goes to the caller instead of the MessageBox. With several matching rows only the first
        ' is used, and its Object value is converted to Integer on return.
        Return data(0)("OPERSTOCKSENS")
    End Function
    Public Function Get_Operation_SOLDE_Sens(ByVal Type_Effet As String) As Integer
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Dim data As New DataTable
        Dim Index As Integer = 0
        Try
            cmd.Connection = Principale.con
            cmd = New SqlCommand("SELECT OPERSOLDESENS from Effet_TYPE WHERE libelle=@libelle;", Principale.con)
            cmd.Parameters.AddWithValue("@libelle", If(Type_Effet, ""))
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(data)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return 0
        Finally
        End Try
        ' Same lookup as Get_Operation_Stock_Sens but on the balance direction column, with the
        ' same behaviour when no row matches.
        Return data(0)("OPERSOLDESENS")
    End Function

    Public Function Get_By_Type(ByVal Type_Effet As String) As DataTable
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Dim data As New DataTable
        Dim Index As Integer = 0
        Try
            cmd.Connection = Principale.con
            ' Unlike the other lookups, this one returns every matching libelle, so zero matches
            ' gives an empty table rather than an exception.
            cmd.CommandText = "SELECT libelle from Effet_TYPE WHERE [Type_operation]=@type_operation;"
            cmd.Parameters.AddWithValue("@type_operation", If(Type_Effet, ""))
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(data)
        Catch ex As Exception
            MessageBox.Show("Invalid " + ex.Message)
            Return Nothing
        Finally
        End Try
        Return data
    End Function

    Public Function Get_Type_Operation(ByVal Effet As String) As String
        Dim cmd As New SqlCommand
        Dim data As New DataTable
        Dim Index As Integer = 0
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT type_operation from Effet_TYPE WHERE libelle=@libelle;"
            cmd.Parameters.AddWithValue("@libelle", If(Effet, ""))
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(data)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        End Try
        Return data(0)("type_operation")
    End Function

    Public Function Get_Observation(ByVal Effet As String) As String
        Dim cmd As New SqlCommand
        Dim data As New DataTable
        Dim Index As Integer = 0
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT observation from Effet_TYPE WHERE libelle=@libelle;"
            cmd.Parameters.AddWithValue("@libelle", If(Effet, ""))
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(data)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        End Try
        ' A NULL observation becomes an empty string. IIf evaluates both branches, and here both
        ' are plain reads of the same cell.
        Return IIf(IsDBNull(data(0)("observation")), "", data(0)("observation"))
    End Function

End Module
