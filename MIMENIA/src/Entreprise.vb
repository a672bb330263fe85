' Reads and updates ENTREPRISE rows, which hold two sets of company details (the second set with
' _2 suffixes) and two optional logo images. Modifier rewrites every column of one row by id,
' converting each Image to PNG bytes. The three readers return the row by id, the first row, or
' all rows as DataTables. All statements run on Principale.con, and failures show a MessageBox and
' come back as False or Nothing.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.IO

Module Entreprise
    Public ConnectionString = My.Settings.MIMENIAConnectionString

    Public Function Modifier(ByVal id As Integer, ByVal Nom As String, ByVal adresse As String, ByVal RC As String, ByVal NIF As String,
                             ByVal AI As String, ByVal NIS As String, ByVal CB As String, ByVal capital As String, ByVal activite As String,
                             ByVal rib As String, ByVal email As String, ByVal siteweb As String, ByVal tel As String, ByVal fax As String,
                             ByVal raison_2 As String, ByVal adresse_2 As String, ByVal RC_2 As String, ByVal NIF_2 As String,
                             ByVal AI_2 As String, ByVal NIS_2 As String, ByVal CB_2 As String, ByVal capital_2 As String, ByVal activite_2 As String,
                             ByVal rib_2 As String, ByVal email_2 As String, ByVal siteweb_2 As String, ByVal tel_2 As String, ByVal fax_2 As String, Optional ByVal Logo As Image = Nothing, Optional ByVal Logo_2 As Image = Nothing) As Boolean

        Dim cmd As SqlCommand = Principale.con.CreateCommand()
        Try
            cmd.Connection = Principale.con
            ' Every column is overwritten, so callers must pass current values for the fields they
            ' do not mean to change. The Integer id is appended as text. The [IF] column is
            ' bracketed because IF is a T-SQL keyword, and it is filled from @NIF.
            cmd.CommandText = "Update  ENTREPRISE SET  [Nom]=@Nom, [adresse]=@adresse, [RC]=@RC, [IF]=@NIF, [AI]=@AI, [NIS]=@NIS, [CB]=@CB, [capital]=@capital, [activite]=@activite, [rib]=@rib, [email]=@email, [siteweb]=@siteweb, [tel]=@tel, [fax]=@fax, [raison_2]=@raison_2, [adresse_2]=@adresse_2, [RC_2]=@RC_2, [IF_2]=@NIF_2, [AI_2]=@AI_2, [NIS_2]=@NIS_2, [CB_2]=@CB_2, [capital_2]=@capital_2, [activite_2]=@activite_2, [rib_2]=@rib_2, [email_2]=@email_2, [siteweb_2]=@siteweb_2, [tel_2]=@tel_2, [fax_2]=@fax_2, [logo]=@logo,  [logo_2]=@logo_2  WHERE id =" + id.ToString + ";"
            cmd.Parameters.AddWithValue("@Nom", Nom)
            cmd.Parameters.AddWithValue("@adresse", adresse)
            cmd.Parameters.AddWithValue("@RC", RC)
            cmd.Parameters.AddWithValue("@NIF", NIF)
            cmd.Parameters.AddWithValue("@AI", AI)
            cmd.Parameters.AddWithValue("@NIS", NIS)
            cmd.Parameters.AddWithValue("@CB", CB)
            cmd.Parameters.AddWithValue("@capital", capital)
            cmd.Parameters.AddWithValue("@activite", activite)
            cmd.Parameters.AddWithValue("@rib", rib)
            cmd.Parameters.AddWithValue("@email", email)
            cmd.Parameters.AddWithValue("@siteweb", siteweb)
            cmd.Parameters.AddWithValue("@tel", tel)
            cmd.Parameters.AddWithValue("@fax", fax)
            ' An explicitly typed Image parameter lets the same column take either PNG bytes or
            ' DBNull; whatever the source format, the stored bytes are PNG.
            Dim addParam = New SqlParameter("@logo", SqlDbType.Image)
            Dim img As Byte() = Nothing
            If (Not IsNothing(Logo)) Then
                Dim ms As New MemoryStream()
                Logo.Save(ms, Imaging.ImageFormat.Png)
                img = ms.ToArray()
                addParam.Value = img
            Else
                ' Omitting Logo writes NULL, clearing any logo already stored for this row rather
                ' than keeping it.
                addParam.Value = DBNull.Value
            End If
            cmd.Parameters.Add(addParam)
            cmd.Parameters.AddWithValue("@raison_2", raison_2)
            cmd.Parameters.AddWithValue("@adresse_2", adresse_2)
            cmd.Parameters.AddWithValue("@RC_2", RC_2)
            cmd.Parameters.AddWithValue("@NIF_2", NIF_2)
            cmd.Parameters.AddWithValue("@AI_2", AI_2)
            cmd.Parameters.AddWithValue("@NIS_2", NIS_2)
            cmd.Parameters.AddWithValue("@CB_2", CB_2)
            cmd.Parameters.AddWithValue("@capital_2", capital_2)
            cmd.Parameters.AddWithValue("@activite_2", activite_2)
            cmd.Parameters.AddWithValue("@rib_2", rib_2)
            cmd.Parameters.AddWithValue("@email_2", email_2)
            cmd.Parameters.AddWithValue("@siteweb_2", siteweb_2)
            cmd.Parameters.AddWithValue("@tel_2", tel_2)
            cmd.Parameters.AddWithValue("@fax_2", fax_2)
            Dim addParam_2 = New SqlParameter("@logo_2", SqlDbType.Image)
            Dim img_2 As Byte() = Nothing
            If (Not IsNothing(Logo_2)) Then
                Dim ms_2 As New MemoryStream()
                Logo_2.Save(ms_2, Imaging.ImageFormat.Png)
                img_2 = ms_2.ToArray()
                addParam_2.Value = img_2
            Else
                ' The second logo follows the same rule: passing Nothing clears it.
                addParam_2.Value = DBNull.Value
            End If
            cmd.Parameters.Add(addParam_2)
            ' ExecuteNonQuery needs Principale.con to be open already, whereas SqlDataAdapter.Fill
            ' in the readers opens a closed connection itself. The affected-row count is ignored,
            ' so an id that matches no row still returns True.
            cmd.ExecuteNonQuery()
        Catch ex As Exception

            MessageBox.Show("Invalid" + ex.Message)
            Return False

        End Try
        Return True
    End Function


    Function GetEntrepriseByID(ByVal id As Integer) As DataTable
        Dim con As New SqlConnection
        Dim cmd As New SqlCommand
        Dim data As New DataTable
        Try
            cmd.Connection = Principale.con
            ' An unknown id yields an empty table; Nothing comes back only when the query itself
            ' fails.
            cmd = New SqlCommand("SELECT * from entreprise WHERE id=" + id.ToString + ";", Principale.con)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(data)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try
        Return data
    End Function
    Public Function GetTop_1() As DataTable
        Dim cmd As SqlCommand = Principale.con.CreateCommand()
        Dim data As New DataTable
        Try

            cmd.Connection = Principale.con
            ' With no ORDER BY, SQL Server chooses which row comes first; an empty table gives an
            ' empty DataTable, not Nothing.
            cmd.CommandText = "SELECT TOP(1) * from ENTREPRISE ;"

            Dim da As New SqlDataAdapter(cmd)
            da.Fill(data)

        Catch ex As Exception
            MessageBox.Show("Invalid " + ex.Message)
            Return Nothing
        Finally
        End Try
        Return data
    End Function

    Public Function GetAll() As DataTable
        Dim cmd As SqlCommand = Principale.con.CreateCommand()
        Dim data As New DataTable
        Try
            cmd.Connection = Principale.con
            ' Returns every column for all rows, including both image columns.
            cmd.CommandText = "SELECT * from ENTREPRISE ;"

            Dim da As New SqlDataAdapter(cmd)
            da.Fill(data)

        Catch ex As Exception
            MessageBox.Show("Invalid " + ex.Message)
            Return Nothing
        Finally
        End Try
        Return data
    End Function

End Module
