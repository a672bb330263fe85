' Stores and reads production lines in LIGNE_PRODUCTION, queries lots in LOT, and does one lookup
' in LIGNE_EFFET, all through the shared connection Principale.con. Each method builds its own
' SqlCommand and runs it. On any exception it shows the message in a MessageBox instead of
' rethrowing. Failure shows in the return value: False for the Boolean writers, 0 for the Integer
' counters and lookups, and Nothing or an empty table for the DataTable readers. Methods that call
' ExecuteNonQuery or ExecuteScalar need Principale.con already open, while SqlDataAdapter.Fill
' opens and closes a closed connection by itself.
Imports System.Data.SqlClient


Module LigneProductionModule
	' Global SESSION
	Public ConnectionString = My.Settings.MIMENIAConnectionString
	' FUNCTIONS 
	Public Function Creer(ByVal BTID As String, ByVal PRODLIBELLE As String, ByVal PRODID As Integer, ByVal QTE As Double, ByVal CRUMP As Double, ByVal MONTANT As Double, ByVal LOTID As String, ByVal DATEPEREMP As String, ByVal LOTCODE As String) As Boolean
		Dim sqlConnection1 As New SqlConnection
		Dim cmd As New SqlCommand

		Try
			cmd.Connection = Principale.con
			cmd.CommandText = "insert into LIGNE_PRODUCTION (BTID, PRODID,Designation, QTE, CRUMP, MONTANT, LOTID,DATEPEREMP,LOTCODE) Values ( @BTID, @PRODID,@PRODLIBELLE, @QTE, @CRUMP,@MONTANT, @LOTID, @DATEPEREMP, @LOTCODE);"
			cmd.Parameters.Clear()
			cmd.Parameters.AddWithValue("@BTID", BTID)
			cmd.Parameters.AddWithValue("@PRODLIBELLE", PRODLIBELLE)
			cmd.Parameters.AddWithValue("@PRODID", PRODID)
			cmd.Parameters.AddWithValue("@QTE", QTE)
			cmd.Parameters.AddWithValue("@CRUMP", CRUMP)
			cmd.Parameters.AddWithValue("@MONTANT", MONTANT)
			cmd.Parameters.AddWithValue("@LOTID", LOTID)
			' An empty expiry date is stored as NULL; any other text is passed as is for the
			' server to convert.
			cmd.Parameters.AddWithValue("@DATEPEREMP", If(DATEPEREMP <> "", DATEPEREMP, System.DBNull.Value))
			cmd.Parameters.AddWithValue("@LOTCODE", LOTCODE)
			cmd.ExecuteNonQuery()
		Catch ex As Exception
			MessageBox.Show("Invalid" + ex.Message)
			Return Nothing
		Finally

		End Try

		Return True

	End Function

	''' <summary>
	''' Sets the quantity on every line with this BTID and PRODID and recomputes MONTANT in SQL from
	''' the stored CRUMP, e.g. QTE 4 with CRUMP 2.5 gives MONTANT 10, so the caller never supplies
	''' an amount.
	''' </summary>
	Public Function Modifier(ByVal BTID As String, ByVal PRODID As String, ByVal QTE As Double) As Boolean
		Dim sqlConnection1 As New SqlConnection
		Dim cmd As New SqlCommand

		Try
			cmd.Connection = Principale.con
			cmd = New SqlCommand("Update  LIGNE_PRODUCTION SET  [QTE]=@QTE, [MONTANT]=@QTE*[CRUMP]  WHERE BTID=@BTID AND PRODID=@PRODID;", Principale.con)
			cmd.Parameters.AddWithValue("@BTID", BTID)
			cmd.Parameters.AddWithValue("@PRODID", PRODID)
			cmd.Parameters.AddWithValue("@QTE", QTE)
			cmd.ExecuteNonQuery()
		Catch ex As Exception
			MessageBox.Show("Invalid" + ex.Message)
			Return Nothing
		Finally

		End Try

		Return True

	End Function

	''' <summary>
	''' Asks the user to confirm first, and answering No returns False without touching the
	''' database. The id is an Integer, so the text concatenated into the SQL can only be a number.
	''' </summary>
	Public Function Supprimer(ByVal id As Integer) As Boolean
		Dim sqlConnection1 As New SqlConnection
		Dim cmd As New SqlCommand

		If MsgBox("Voullez-vous vraiment supprimer cette ligne de production ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return False

		Try
			cmd.Connection = Principale.con
			cmd = New SqlCommand("Delete FROM LIGNE_PRODUCTION WHERE id =" + id.ToString() + ";", Principale.con)
			cmd.ExecuteNonQuery()
		Catch ex As Exception
			MessageBox.Show("Invalid" + ex.Message)
			Return Nothing
		Finally

		End Try

		Return True

	End Function

	''' <summary>
	''' Reads the row of the Lot table with this id, returning an empty table when none matches.
	''' </summary>
	Public Function GetLotByID(ByVal id As Integer) As DataTable
		Dim sqlConnection1 As New SqlConnection
		Dim cmd As New SqlCommand
		Dim DT As New DataTable
		Dim sqlDA As SqlDataAdapter

		Try
			cmd.Connection = Principale.con
			cmd = New SqlCommand("SELECT * from Lot  WHERE id=" + id.ToString() + ";", Principale.con)
			sqlDA = New SqlDataAdapter(cmd)
			sqlDA.Fill(DT)
		Catch ex As Exception
			MessageBox.Show("Invalid" + ex.Message)
			Return Nothing
		Finally

		End Try

		Return DT

	End Function

	''' <summary>
	''' Lists lots joined to their stock product, matching Libelle as a substring of either the lot
	''' label or the product label. Disponible True keeps only lots with QTE above 0. bloque False
	''' hides blocked lots, while bloque True returns blocked and unblocked alike. An empty Libelle
	''' gives the pattern '%%', which matches every non-NULL label.
	''' </summary>
	Public Function GetList(ByVal Libelle As String, ByVal bloque As Boolean, ByVal Disponible As Boolean) As DataTable
		Dim cmd As New SqlCommand
		Dim DT As New DataTable
		Dim sqlDA As SqlDataAdapter

		Try
			cmd.Connection = Principale.con
            Dim qte As String = ""
            If Disponible = True Then
                qte = " AND QTE > 0 "
            End If
            Dim blok As String = ""
            If bloque = False Then
                blok = " AND BLOQUE = 0 "
            End If

            ' The optional filters are fixed SQL fragments appended after the WHERE clause, so
            ' only Libelle travels as a parameter.
            Dim req As String = "SELECT  L.ID,S.LIBELLE as Produit,L.CODELOT as Code, L.LIBELLE as Libellé, L.DATEPEREMP as 'Date péremp.', L.DATEALERT as 'Date Alerte', L.QTE, L.BLOQUE From LOT as L INNER JOIN STOCK as S ON L.PRODID = S.ID  WHERE (L.Libelle LIKE N'%' + @Libelle + N'%' OR S.Libelle LIKE N'%' + @Libelle + N'%') " + blok + qte + "  ;"
            cmd.CommandText = req
			cmd.Parameters.Clear()
			cmd.Parameters.AddWithValue("@Libelle", Libelle)
			sqlDA = New SqlDataAdapter(cmd)
			sqlDA.Fill(DT)
		Catch ex As Exception
			MessageBox.Show("Invalid" + ex.Message)
			Return Nothing
		Finally

		End Try

		Return DT

	End Function
	''' <summary>
	''' Here the command is created outside the Try, so only parameter binding and Fill errors reach
	''' the Catch.
	''' </summary>
	Public Function GetByID(ByVal ID As String) As DataTable
		Dim cmd As New SqlCommand("SELECT * from LIGNE_PRODUCTION WHERE ID=@ID;", Principale.con)
		Dim DT As New DataTable
		Try
			cmd.Parameters.AddWithValue("@ID", ID)
			Dim sqlDA As New SqlDataAdapter(cmd)
			sqlDA.Fill(DT)
		Catch ex As Exception
			MessageBox.Show("Invalid" + ex.Message)
			Return Nothing
		End Try
		Return DT
	End Function
	''' <summary>
	''' Returns every line of one BTID with renamed columns, e.g. LOTCODE as LOT and DATEPEREMP as
	''' 'Expire le'.
	''' </summary>
	Public Function GetListByBTID(ByVal BTID As String) As DataTable
		Dim cmd As New SqlCommand
		Dim DT As New DataTable
		Dim sqlDA As SqlDataAdapter

		Try
			cmd.Connection = Principale.con
			Dim req As String = "SELECT  ID,Designation,LOTCODE as LOT,DATEPEREMP as 'Expire le',QTE,CRUMP,MONTANT From LIGNE_PRODUCTION   WHERE (BTID = @BTID)   ;"
			cmd.CommandText = req
			cmd.Parameters.Clear()
			cmd.Parameters.AddWithValue("@BTID", BTID)
			sqlDA = New SqlDataAdapter(cmd)
			sqlDA.Fill(DT)
		Catch ex As Exception
			MessageBox.Show("Invalid" + ex.Message)
			Return Nothing
		Finally

		End Try

		Return DT

	End Function

	''' <summary>
	''' Counts lots whose expiry is today or earlier. Now.Date drops the time of day, so a lot
	''' expiring today is counted. On error Return Nothing yields 0.
	''' </summary>
	Public Function Get_Count_Peremp() As Integer
		Dim cmd As New SqlCommand
		Dim DT As New DataTable
		Dim sqlDA As SqlDataAdapter

		Try
			cmd.Connection = Principale.con
			Dim req As String = "SELECT count(*) as count from LOT WHERE DATEPEREMP <= @NOW  ;"
			cmd.CommandText = req
			cmd.Parameters.AddWithValue("@NOW", Now.Date)
			sqlDA = New SqlDataAdapter(cmd)
			sqlDA.Fill(DT)
		Catch ex As Exception
			MessageBox.Show("Invalid" + ex.Message)
			Return Nothing
		Finally

		End Try
		Return DT(0)("count")
	End Function
	''' <summary>
	''' Counts lots not yet expired whose alert date has arrived. A lot expiring in five days with
	''' an alert date two days ago is counted here but not by Get_Count_Peremp, because the two date
	''' conditions exclude each other.
	''' </summary>
	Public Function Get_Count_ProchePeremp() As Integer
		Dim cmd As New SqlCommand
		Dim DT As New DataTable
		Dim sqlDA As SqlDataAdapter

		Try
			cmd.Connection = Principale.con
			Dim req As String = "SELECT count(*) as count from LOT WHERE DATEPEREMP > @NOW  AND DATEALERT <= @NOW ;"
			cmd.CommandText = req
			cmd.Parameters.AddWithValue("@NOW", Now.Date)
			sqlDA = New SqlDataAdapter(cmd)
			sqlDA.Fill(DT)
		Catch ex As Exception
			MessageBox.Show("Invalid" + ex.Message)
			Return Nothing
		Finally

		End Try
		Return DT(0)("count")
	End Function

    ''' <summary>
    ''' Whatever its parameter name, the argument is matched against BTID, and the LOTID of the
    ''' first row returned is read. ExecuteScalar gives Nothing when no row matches, which becomes
    ''' 0, and the Double is converted to Integer on return.
    ''' </summary>
    Public Function GetLotIDByBTID(ByVal PRODID As String) As Integer
        Dim sqlConnection1 As New SqlConnection
        Dim cmd As New SqlCommand
        Dim n As Double = 0
        Try
            cmd.Connection = Principale.con
            cmd = New SqlCommand("SELECT LOTID from LIGNE_PRODUCTION WHERE BTID=@PRODID;", Principale.con)
            cmd.Parameters.AddWithValue("@PRODID", PRODID)
            n = cmd.ExecuteScalar()
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return n
        Finally

        End Try
        Return n
    End Function

    ''' <summary>
    ''' Reads EFFETID from the first LIGNE_EFFET row for the BTID, giving 0 when nothing matches or
    ''' on error.
    ''' </summary>
    Public Function GetPRODIDByBTID(ByVal BTID As String) As Integer
        Dim sqlConnection1 As New SqlConnection
        Dim cmd As New SqlCommand
        Dim n As Double = 0
        Try
            cmd.Connection = Principale.con
            cmd = New SqlCommand("SELECT TOP 1 EFFETID from LIGNE_EFFET WHERE BTID=@BTID;", Principale.con)
            cmd.Parameters.AddWithValue("@BTID", BTID)
            n = cmd.ExecuteScalar()
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return n
        Finally

        End Try
        Return n
    End Function

    ''' <summary>
    ''' Returns at most one line of the BTID. On error the empty DataTable is returned instead of
    ''' Nothing, so callers must check Rows.Count.
    ''' </summary>
    Public Function GetPRODUCTION_LIGNEByBTID(ByVal BTID As String) As DataTable
		Dim sqlConnection1 As New SqlConnection
		Dim cmd As New SqlCommand
		Dim DT As New DataTable
        Dim sqlDA As SqlDataAdapter
		Try
			cmd.Connection = Principale.con
			cmd = New SqlCommand("SELECT TOP 1 * from LIGNE_PRODUCTION WHERE BTID=@BTID;", Principale.con)
            cmd.Parameters.AddWithValue("@BTID", BTID)
            sqlDA = New SqlDataAdapter(cmd)
            sqlDA.Fill(DT)
        Catch ex As Exception
			MessageBox.Show("Invalid" + ex.Message)
			Return DT
		Finally

		End Try
        Return DT
    End Function

End Module
