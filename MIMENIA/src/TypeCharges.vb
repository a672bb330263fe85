' Manages charge types stored in the Depence table: inserting, renaming, deleting and looking them
' up. Every method runs on the shared Principale.con connection, which must already be open.
' Writes return True or False and show a message box on failure, while reads return a DataTable or
' Nothing after an error. Creer and Modifer turn SQL Server error 2627, a primary key or unique
' constraint violation, into an "already exists" message. Duplicate types are therefore caught by
' the database rather than checked beforehand.
Imports Pos_Butt
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports System.Data.OleDb
Module TypeCharges
    Public ConnectionString = My.Settings.MIMENIAConnectionString
    Public Function Creer(ByVal ChargeType As String) As Boolean
        Dim command = New SqlCommand()
        Try
            command.Connection = Principale.con
            command.CommandText = "insert into Depence (Type) Values (@ChargeType);"
            command.Parameters.Clear()
            command.Parameters.AddWithValue("@ChargeType", ChargeType)

            command.ExecuteNonQuery()
        Catch ex As SqlException
            ' Only the first error in the SqlException is inspected. A duplicate type shows the
            ' French message, and any other SQL error shows its raw text.
            If (ex.Errors(0).Number = 2627) Then MsgBox("Ce type existe déjà ", MsgBoxStyle.Critical, "Violation de la contrainte PRIMARY KEY") Else MessageBox.Show(ex.Message)
            Return False
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally

        End Try
        Return True
    End Function
    ''' <summary>
    ''' Renames the type with the given id. Renaming to an existing type fails with error 2627, as
    ''' in Creer. An id matching no row updates nothing and still returns True.
    ''' </summary>
    Public Function Modifer(id As String, ByVal ChargeType As String) As Boolean
        Dim command = New SqlCommand()
        Try
            command.Connection = Principale.con
            command.CommandText = "UPDATE Depence SET Type=@ChargeType WHERE id=@ID;"
            command.Parameters.Clear()
            command.Parameters.AddWithValue("@ID", id)
            command.Parameters.AddWithValue("@ChargeType", ChargeType)
            command.ExecuteNonQuery()
        Catch ex As SqlException
            If (ex.Errors(0).Number = 2627) Then MsgBox("Ce type existe déjà ", MsgBoxStyle.Critical, "Violation de la contrainte PRIMARY KEY") Else MessageBox.Show(ex.Message)
            Return False
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Deletes by id without asking for confirmation. Any database error shows its message and
    ''' returns False, and an unknown id returns True.
    ''' </summary>
    Public Function Supprimer(ByVal id As String) As Boolean
        Dim command = New SqlCommand()
        Try
            command.Connection = Principale.con
            command.CommandText = "DELETE FROM Depence WHERE id=@id;"
            command.Parameters.Clear()
            command.Parameters.AddWithValue("@id", id)
            command.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function
    Public Function GetByType(ByVal Type As String) As DataTable
        Dim DT = New DataTable
        Dim command = Principale.con.CreateCommand()
        Try
            command.Connection = Principale.con
            ' Substring search: the value is wrapped in % on both sides, so "Loy" matches "Loyer".
            ' An empty Type matches every row, and % or _ typed by the user act as wildcards. The
            ' N prefix keeps the pattern Unicode.
            command.CommandText = "SELECT * from Depence  WHERE Type LIKE N'%' + @Type + '%' ;"
            command.Parameters.Clear()
            command.Parameters.AddWithValue("@Type", Type)
            Dim DA As New SqlDataAdapter(command)
            DA.Fill(DT)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try
        Return DT
    End Function
    ''' <summary>
    ''' ID is passed as a string, and SQL Server converts it to compare with the ID column. Returns
    ''' an empty table when no row matches.
    ''' </summary>
    Public Function GetByID(ByVal ID As String) As DataTable
        Dim DT = New DataTable
        Dim command = Principale.con.CreateCommand()
        Try
            command.Connection = Principale.con
            command.CommandText = "SELECT * from Depence  WHERE ID=@ID ;"
            command.Parameters.Clear()
            command.Parameters.AddWithValue("@ID", ID)
            Dim DA As New SqlDataAdapter(command)
            DA.Fill(DT)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try
        Return DT
    End Function
    ''' <summary>
    ''' Returns only the id and Type columns of every charge type, or Nothing after an error.
    ''' </summary>
    Public Function GetList() As DataTable
        Dim DT = New DataTable
        Dim command = Principale.con.CreateCommand()
        Try
            command.Connection = Principale.con
            command.CommandText = "SELECT id,Type from Depence ;"
            Dim DA As New SqlDataAdapter(command)
            DA.Fill(DT)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try
        Return DT
    End Function

End Module
