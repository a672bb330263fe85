' Manages extra barcodes for an article in CodeBarreSupplimentaire. Creer adds one after a
' duplicate check, Modifier and Supprimer act on a row by its ID, and GetListByPRODID lists an
' article's barcodes with its STOCK label. Get_Ligne_BySUBPRODID reads NOMENCLATURE rows for a
' product and sub-product pair. Every statement is parameterised and runs on Principale.con, and
' failures are shown in a message box and returned as False or Nothing.
Imports System.Data.SqlClient
Imports System
Imports System.Data

Module BarcodeSup
    Public ConnectionString = My.Settings.MIMENIAConnectionString

    Public Function Creer(PRODID As String, BARCODE As String) As Boolean
        Dim con As New SqlConnection()
        Dim cmd As New SqlCommand()

        Try

            ' Any row that Article.GetByBARCODE returns for this barcode and article counts as a
            ' duplicate, so False is returned before the insert runs; if the lookup returns
            ' Nothing, reading Rows throws and the catch reports it.
            If Article.GetByBARCODE(BARCODE, PRODID).Rows.Count > 0 Then
                MsgBox("Cette article Existe déjà !", MsgBoxStyle.SystemModal, "Erreur de doublon")
                Return False
            End If
            cmd.Connection = Principale.con
            cmd.CommandText = "insert into CodeBarreSupplimentaire ( ID_Article,CodeBarre) Values (   @PRODID, @BARCODE);"

            cmd.Parameters.Clear()
            ' AddWithValue types both values from the String arguments, so SQL Server converts
            ' them to the column types.
            cmd.Parameters.AddWithValue("@PRODID", PRODID)
            cmd.Parameters.AddWithValue("@BARCODE", BARCODE)

            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally

        End Try
        Return True
    End Function

    ''' <summary>
    ''' An ID that matches no row updates nothing, yet True is still returned.
    ''' </summary>
    Public Function Modifier(ID As String, BARCODE As String) As Boolean
        Dim con As New SqlConnection()
        Dim cmd As New SqlCommand()


        Try

            cmd.Connection = Principale.con
            cmd.CommandText = "Update  CodeBarreSupplimentaire SET  CodeBarre=@BARCODE  WHERE ID = @ID  ;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", ID)
            cmd.Parameters.AddWithValue("@BARCODE", BARCODE)

            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function

    Public Function Supprimer(ByVal ID As String) As Boolean
        Dim con As New SqlConnection()
        Dim cmd As New SqlCommand()

        ' Answering No returns False before the database is touched.
        If (MsgBox("Voulez-vous vraiment supprimer ce Code barre ?", MsgBoxStyle.YesNo) = MsgBoxResult.No) Then

            Return False
        End If

        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "DELETE FROM CodeBarreSupplimentaire  WHERE ID = @ID ;"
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

    ''' <summary>
    ''' The result is an empty table when the pair has no line and Nothing when the query fails, so
    ''' callers must tell the two apart.
    ''' </summary>
    Public Function Get_Ligne_BySUBPRODID(PRODID As String, SUBPRODID As String) As DataTable
        Dim con As New SqlConnection()
        Dim cmd As New SqlCommand()
        Dim Table As New DataTable

        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT * from NOMENCLATURE  WHERE PRODID= @PRODID AND SUBPRODID = @SUBPRODID ;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@PRODID", PRODID)
            cmd.Parameters.AddWithValue("@SUBPRODID", SUBPRODID)

            Dim sda As New SqlDataAdapter(cmd)
            sda.Fill(Table)

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try
        Return Table
    End Function

    Public Function GetListByPRODID(ByVal PRODID As String) As DataTable
        Dim cmd As New SqlCommand()
        Dim Table As New DataTable

        Try
            cmd.Connection = Principale.con
            ' The inner join drops barcodes whose ID_article has no matching STOCK row.
            cmd.CommandText = "SELECT        dbo.CodeBarreSupplimentaire.ID, dbo.CodeBarreSupplimentaire.ID_article, dbo.STOCK.libelle,  dbo.CodeBarreSupplimentaire.CodeBarre, dbo.CodeBarreSupplimentaire.CreateDate  FROM   dbo.CodeBarreSupplimentaire INNER JOIN   dbo.STOCK ON dbo.CodeBarreSupplimentaire.ID_article = dbo.STOCK.ID  WHERE dbo.CodeBarreSupplimentaire.ID_Article = @PRODID ;"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@PRODID", PRODID)

            Dim sda As New SqlDataAdapter(cmd)
            sda.Fill(Table)

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try
        Return Table
    End Function

End Module
