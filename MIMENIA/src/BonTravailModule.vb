' Handles work orders in BONTRAVAIL and lookups on LOT. Creer runs in a single transaction: it
' reads the next formatted number from Numerotation, advances that counter, draws an ID from
' Seq_BonTravail_Id and inserts the row. Modifier and Supprimer act on an existing order by ID.
' The lot queries filter lots by label, availability and blocked state or by product, and count
' lots that are expired or inside their alert window, all on Principale.con.
Imports System.Data.SqlClient
Imports System
Imports System.Data


Module BonTravailModule
    Public ConnectionString = My.Settings.MIMENIAConnectionString


    ''' <summary>
    ''' Returns the new order's ID or -1 on failure, and hands the formatted number back through
    ''' numero.
    ''' </summary>
    Public Function Creer(ByRef numero As String, DATEBT As DateTime, MONTANT As Double, HTRAVAIL As Double) As Integer
        Dim cmd As SqlCommand = Principale.con.CreateCommand()

        cmd.Connection = Principale.con
        Dim tran As SqlTransaction = Principale.con.BeginTransaction("AjouterBTTransaction")

        cmd.Connection = Principale.con
        cmd.Transaction = tran

        Try

            ' CONCAT treats NULL as empty, and '/'+[sufix] is NULL when sufix is NULL, so the
            ' slash disappears too; type BT, prefix 12, sufix A gives "BT 12/A", while no suffix
            ' gives "BT 12".
            cmd.CommandText = "SELECT (CONCAT([type],' ', [prefix],'/'+[sufix])) as SCOPE  FROM [dbo].[Numerotation] WHERE [champs]='Bon de travail';"
            ' numero is set before the insert, so after a failure the caller still holds a number
            ' that was rolled back.
            numero = cmd.ExecuteScalar()

            ' The increment shares the transaction, so prefix 12 becomes 13 only if the insert
            ' commits.
            cmd.CommandText = " UPDATE [dbo].[Numerotation] SET [prefix]=[prefix]+1 WHERE [champs]='Bon de travail';"
            cmd.ExecuteNonQuery()

            ' The ID is drawn from Seq_BonTravail_Id first and written with the row, so it is this
            ' row's ID whoever else creates an order at the same time.
            cmd.CommandText = "SELECT NEXT VALUE FOR Seq_BonTravail_Id ;"
            Dim idseq As Object = cmd.ExecuteScalar

            cmd.CommandText = "INSERT INTO BONTRAVAIL (ID,numero,DATEBT,MONTANT,HTRAVAIL)  VALUES (@ID,@numero,@DATEBT,@MONTANT,@HTRAVAIL) ;"

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@ID", idseq)
            cmd.Parameters.AddWithValue("@numero", numero)
            cmd.Parameters.AddWithValue("@DATEBT", DATEBT)
            cmd.Parameters.AddWithValue("@MONTANT", MONTANT)
            cmd.Parameters.AddWithValue("@HTRAVAIL", HTRAVAIL)
            cmd.ExecuteNonQuery()

            tran.Commit()

            ' idseq is an Object holding the sequence value and is converted to the Integer return
            ' type.
            Return idseq

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            tran.Rollback()
            ' Rollback undoes the counter increment and the insert, but the sequence value already
            ' drawn stays consumed.
            Return -1
        Finally

        End Try

    End Function


    ''' <summary>
    ''' All four columns of the order with this ID are overwritten, and a missing ID still returns
    ''' True.
    ''' </summary>
    Public Function Modifier(id As Integer, numero As String, DATEBT As DateTime, MONTANT As Double, HTRAVAIL As Double) As Boolean
        Dim con As New SqlConnection()
        Dim cmd As New SqlCommand()

        Try

            cmd.Connection = Principale.con

            cmd.CommandText = "Update   BONTRAVAIL SET  [numero]=@numero, [DATEBT]=@DATEBT, [MONTANT]=@MONTANT, [HTRAVAIL]=@HTRAVAIL  WHERE ID = @ID ;"

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@numero", numero)
            cmd.Parameters.AddWithValue("@DATEBT", DATEBT)
            cmd.Parameters.AddWithValue("@MONTANT", MONTANT)
            cmd.Parameters.AddWithValue("@HTRAVAIL", HTRAVAIL)
            cmd.Parameters.AddWithValue("@ID", id)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function

    Public Function Supprimer(ByVal id As Integer) As Boolean
        Dim con As New SqlConnection()
        Dim cmd As New SqlCommand()

        If (MsgBox("Voullez-vous vraiment supprimer ce Bon de travail ?", MsgBoxStyle.YesNo) = MsgBoxResult.No) Then

            Return False
        End If

        Try
            cmd.Connection = Principale.con


            ' The Integer id is placed into the statement as digits; if the user answered No
            ' above, nothing is deleted.
            cmd = New SqlCommand("Delete FROM BONTRAVAIL WHERE id =" & id.ToString() & ";", Principale.con)

            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function

    Public Function GetLotByID(ByVal id As Integer) As DataTable
        Dim con As New SqlConnection()
        Dim cmd As New SqlCommand()
        Dim Table As New DataTable

        Try
            cmd.Connection = Principale.con
            cmd = New SqlCommand("SELECT * from Lot  WHERE id=" & id.ToString() & ";", Principale.con)
            Dim sda As New SqlDataAdapter(cmd)
            sda.Fill(Table)

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try
        Return Table
    End Function

    ''' <summary>
    ''' Libelle matches as a substring of the lot or product label, so an empty string matches every
    ''' non-NULL label; bloque False adds BLOQUE = 0 to hide blocked lots, and Disponible True adds
    ''' QTE &gt; 0.
    ''' </summary>
    Public Function GetList(Libelle As String, bloque As Boolean, Disponible As Boolean) As DataTable
        Dim cmd As New SqlCommand()
        Dim Table As New DataTable

        Try
            cmd.Connection = Principale.con
            Dim dispo As String = ""
            If Disponible Then
                dispo = " AND QTE > 0 "
            End If
            Dim bloque_condition As String = ""
            If Not bloque Then
                bloque_condition = " AND BLOQUE = 0 "
            End If

            ' The column aliases give the grid its French headers.
            Dim req As String = "SELECT  L.ID,S.LIBELLE as Produit,L.CODELOT as Code, L.LIBELLE as Libellé, L.DATEPEREMP as 'Date péremp.', L.DATEALERT as 'Date Alerte', L.QTE, L.BLOQUE From LOT as L INNER JOIN STOCK as S ON L.PRODID = S.ID  WHERE (L.Libelle LIKE N'%' + @Libelle + N'%' OR S.Libelle LIKE N'%' + @Libelle + N'%') " + bloque_condition + dispo + "  ;"
            cmd.CommandText = req
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@Libelle", Libelle)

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
            Dim req As String = "SELECT  CODELOT as Code, LIBELLE as Libellé, DATEPEREMP as 'Date péremp.', DATEALERT as 'Date Alerte', QTE, BLOQUE From LOT   WHERE (PRODID = @PRODID)   ;"
            cmd.CommandText = req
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

    ''' <summary>
    ''' Counts lots whose expiry date is on or before today at midnight; it returns 0 both when no
    ''' lot matches and when the query fails.
    ''' </summary>
    Public Function Get_Count_Peremp() As Integer

        Dim cmd As New SqlCommand()
        Dim Table As New DataTable

        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT count(*) as count from LOT WHERE DATEPEREMP <= @NOW  ;"
            cmd.Parameters.AddWithValue("@NOW", Now.Date)
            Dim sda As New SqlDataAdapter(cmd)
            sda.Fill(Table)

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return 0
        Finally
        End Try
        ' count(*) always yields one row, so Table(0) exists whenever the query succeeded.
        Return Table(0)("count")
    End Function


    Public Function Get_Count_ProchePeremp() As Integer

        Dim cmd As New SqlCommand()
        Dim Table As New DataTable

        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT count(*) as count from LOT WHERE DATEPEREMP > @NOW  AND DATEALERT <= @NOW ;"
            cmd.Parameters.AddWithValue("@NOW", Now.Date)
            Dim sda As New SqlDataAdapter(cmd)
            sda.Fill(Table)

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return 0
        Finally
        End Try
        Return Table(0)("count")
    End Function

End Module
