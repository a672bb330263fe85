' Creates, updates, deletes and lists FAMILLE_ARTICLE rows, each with a libelle, an optional image
' stored as PNG bytes and a SHOWINPOS flag. Writers return True or False, and readers return a
' DataTable or Nothing, with errors shown in a MessageBox. All commands use Principale.con. The
' writers call ExecuteNonQuery, so that connection must already be open.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.IO

Module FamilleArticleModule
    Public ConnectionString = My.Settings.MIMENIAConnectionString

    ''' <summary>
    ''' Inserts one family with its ID left to the database; nothing here checks whether the libelle
    ''' already exists.
    ''' </summary>
    Public Function Creer(ByVal Libelle As String, ShowInPOS As Boolean, Optional ByVal FamilleImage As Image = Nothing) As Boolean
        Dim cmd As New SqlCommand

        Try
            cmd.Connection = Principale.con

            cmd.CommandText = "insert into FAMILLE_ARTICLE (Libelle,FAMIMAGE,SHOWINPOS) Values (@Libelle,@FAMIMAGE,@SHOWINPOS);"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Libelle", Libelle)
            ' The Boolean goes in as a bit, which GetListPOS later matches with SHOWINPOS=1.
            cmd.Parameters.AddWithValue("@SHOWINPOS", ShowInPOS)
            Dim addParam = New SqlParameter("@FAMIMAGE", SqlDbType.Image)
            Dim img As Byte() = Nothing
            If (Not IsNothing(FamilleImage)) Then
                Dim ms As New MemoryStream()
                FamilleImage.Save(ms, Imaging.ImageFormat.Png)
                img = ms.ToArray()
                addParam.Value = img
            Else
                ' Without an image, the row stores NULL in FAMIMAGE.
                addParam.Value = DBNull.Value
            End If
            cmd.Parameters.Add(addParam)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

            MessageBox.Show("Invalid" + ex.Message)
            Return False

        End Try
        Return True
    End Function

    ''' <summary>
    ''' ID arrives as a String and is sent as a string parameter for comparison with the ID column.
    ''' The image is always rewritten, so calling without FamilleImage clears an existing one.
    ''' </summary>
    Public Function Modifer(ByVal ID As String, ByVal Libelle As String, ShowInPOS As Boolean, Optional ByVal FamilleImage As Image = Nothing) As Boolean
        Dim cmd As New SqlCommand

        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "UPDATE FAMILLE_ARTICLE SET Libelle=@Libelle,FAMIMAGE=@FAMIMAGE,SHOWINPOS=@SHOWINPOS WHERE ID=@ID;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Libelle", Libelle)
            cmd.Parameters.AddWithValue("@SHOWINPOS", ShowInPOS)
            cmd.Parameters.AddWithValue("@ID", ID)
            Dim addParam = New SqlParameter("@FAMIMAGE", SqlDbType.Image)
            Dim img As Byte() = Nothing
            If (Not IsNothing(FamilleImage)) Then
                Dim ms As New MemoryStream()
                FamilleImage.Save(ms, Imaging.ImageFormat.Png)
                img = ms.ToArray()
                addParam.Value = img
            Else
                addParam.Value = DBNull.Value
            End If
            cmd.Parameters.Add(addParam)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

            MessageBox.Show("Invalid" + ex.Message)
            Return False

        End Try
        Return True
    End Function

    ''' <summary>
    ''' Returns True even when no row has that ID, because the affected-row count is not checked;
    ''' only an exception gives False.
    ''' </summary>
    Public Function Supprimer(ByVal ID As String) As Boolean
        Dim cmd As New SqlCommand

        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "DELETE FROM FAMILLE_ARTICLE WHERE ID=@ID;"
            cmd.Parameters.Clear()

            cmd.Parameters.AddWithValue("@ID", ID)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

            MessageBox.Show("Invalid" + ex.Message)
            Return False

        End Try
        Return True
    End Function


    Function GetByLibelle(ByVal Libelle As String) As DataTable

        Dim data As New DataTable
        Dim cmd As SqlCommand = Principale.con.CreateCommand()
        Try
            cmd.Connection = Principale.con
            ' Exact match on Libelle; more than one row can come back if the table holds repeated
            ' libelles, and an empty table means no match.
            cmd.CommandText = "SELECT * from FAMILLE_ARTICLE  WHERE Libelle=@libelle;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@libelle", Libelle)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(data)



        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        End Try
        Return data
    End Function



    Function GetList() As DataTable
        Dim data As New DataTable
        Dim cmd As SqlCommand = Principale.con.CreateCommand()
        Try
            cmd.Connection = Principale.con
            Dim dt As DataTable = Parametre.GetByID(4)
            ' The aliases fix the column names ID, Libelle and Pos that callers read; the image
            ' column is left out.
            cmd.CommandText = "SELECT id as ID,libelle as Libelle,SHOWINPOS as Pos from FAMILLE_ARTICLE ;"
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(data)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        End Try
        Return data
    End Function
    Function GetListPOS() As DataTable
        Dim data As New DataTable
        Dim cmd As SqlCommand = Principale.con.CreateCommand()
        Try
            cmd.Connection = Principale.con
            Dim dt As DataTable = Parametre.GetByID(4)
            ' Returns only families flagged for POS, with all their columns, including the
            ' FAMIMAGE bytes.
            cmd.CommandText = "SELECT * from FAMILLE_ARTICLE where SHOWINPOS=1;"
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(data)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        End Try
        Return data
    End Function
End Module
