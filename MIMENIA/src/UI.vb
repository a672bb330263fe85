''' <summary>
''' Reads and updates LISTECOLUMNS_VISIBILITE rows through the shared Principale.con connection,
''' which must already be open; errors are shown in a message box and turned into False or Nothing.
''' </summary>
Module UI
    Public ConnectionString = My.Settings.MIMENIAConnectionString

    Public Function Modifier_ListeColumn_Visibilite(id As Integer, visible As Boolean) As Boolean
        Dim con As New SqlClient.SqlConnection
        Dim cmd As New SqlClient.SqlCommand
        Try

            cmd.Connection = Principale.con
            ' The id goes into the text as digits while VISIBLE is sent as a bit parameter; an id
            ' that matches no row still returns True.
            cmd.CommandText = "Update  LISTECOLUMNS_VISIBILITE SET  " & _
                                                        "[VISIBLE]=@VISIBLE " & _
                                                        " WHERE id =" & id.ToString & ";"


            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@VISIBLE", visible)

            cmd.ExecuteNonQuery()


        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function

    Public Function GetArticleByListe(LISTE As String) As DataTable
        Dim cmd As New SqlClient.SqlCommand
        Dim tbl As New DataTable
        Try
            cmd.Connection = Principale.con
            ' Returns every row for that LISTE, an empty table when none match, and Nothing on
            ' failure.
            cmd.CommandText = "SELECT * from LISTECOLUMNS_VISIBILITE WHERE LISTE=@LISTE;"
            cmd.Parameters.AddWithValue("@LISTE", LISTE)
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(tbl)


        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try

        Return tbl
    End Function

End Module
