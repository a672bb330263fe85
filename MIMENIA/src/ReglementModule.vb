' Records, deletes and reads payment rows in the Reglement table, and feeds them to FastReport
' previews. Every method runs its SQL on the shared connection Principale.con, and only Creer can
' also join a caller's transaction. Amounts are stored next to a SENS column, and every read that
' shows an amount returns MONTANT * SENS, so SENS decides the sign. Errors are shown in a message
' box and come back as -1, False or Nothing, so callers must check the return value because there
' is no exception to catch. The preview routines put GetByID, Tiers.GetTiersByID and
' Entreprise.GetAll results into one DataSet of named tables and register it with the report.
Imports System.Data.SqlClient
Imports MIMENIA.Codes_Diverses
Module ReglementModule
    ''' <summary>
    ''' Returns the id of the inserted row, or -1 after showing the error;
    ''' callers must treat -1 as "not saved".
    ''' </summary>
    Public Function Creer(TYPE_OPR As String, Date_R As Date, Compte As String, Libelle As String, Piece As String, nom As String, Mode As String, Ref As String,
                                 Code_Tiers As String, Remarque As String, Frais_pour As String, frais_pour_num As String, id_depence As String, Piece_id As String, SENS As Integer, MONTANT As Double, USERCR As String, Optional tr As SqlTransaction = Nothing) As Integer

        Dim cmd As SqlCommand = Principale.con.CreateCommand
        Try
            cmd.Connection = Principale.con
            ' When a transaction is passed in, both the sequence draw and the insert run inside
            ' it; with Nothing they run on the connection alone.
            cmd.Transaction = tr
            ' The id is drawn from seq_ReglementId first and written with the row, so it is this
            ' row's id whoever else saves at the same time.
            cmd.CommandText = "SELECT NEXT VALUE FOR seq_ReglementId ;"
            ' A drawn sequence value is used up even if the insert below fails or the transaction
            ' rolls back, so saved ids can have gaps.
            Dim id As Integer = CInt(cmd.ExecuteScalar())
            ' An empty Code_Tiers or Piece_id is written as SQL NULL rather than an empty string.
            ' Its parameter is still added below, but the command text then does not reference it.
            cmd.CommandText = "insert into Reglement (ID,TYPE_OPR,Date_R,Compte,Libelle, Piece,nom,Mode,Ref,Code_Tiers,Remarque,Frais_pour, frais_pour_num,id_depence, Piece_id,SENS,MONTANT,USERCR,DATECR) " &
                " Values ( @ID,@TYPE_OPR,@Date_R,@Compte,@Libelle,@Piece,@nom,@Mode,@Ref," & If(Code_Tiers = "", "NULL", "@Code_Tiers") & ",@Remarque,@Frais_pour,@frais_pour_num,@id_depence," & If(Piece_id = "", "NULL", "@Piece_id") & ",@SENS,@MONTANT,@USERCR,@DATECR);"
            cmd.Parameters.AddWithValue("@ID", id)
            cmd.Parameters.AddWithValue("@TYPE_OPR", TYPE_OPR)
            cmd.Parameters.AddWithValue("@Date_R", Date_R)
            cmd.Parameters.AddWithValue("@Compte", Compte)
            cmd.Parameters.AddWithValue("@Libelle", Libelle)
            cmd.Parameters.AddWithValue("@Piece", Piece)
            cmd.Parameters.AddWithValue("@nom", nom)
            cmd.Parameters.AddWithValue("@Mode", Mode)
            cmd.Parameters.AddWithValue("@Ref", Ref)
            cmd.Parameters.AddWithValue("@Code_Tiers", Code_Tiers)
            cmd.Parameters.AddWithValue("@Remarque", Remarque)
            cmd.Parameters.AddWithValue("@Frais_pour", Frais_pour)
            cmd.Parameters.AddWithValue("@Frais_pour_num", frais_pour_num)
            cmd.Parameters.AddWithValue("@id_depence", id_depence)
            cmd.Parameters.AddWithValue("@Piece_id", Piece_id)
            cmd.Parameters.AddWithValue("@SENS", SENS)
            cmd.Parameters.AddWithValue("@MONTANT", MONTANT)
            cmd.Parameters.AddWithValue("@USERCR", USERCR)
            ' DATECR takes the client machine's clock at save time.
            cmd.Parameters.AddWithValue("@DATECR", Now)

            cmd.ExecuteNonQuery()
            Return id
        Catch ex As Exception
            MessageBox.Show("Invalid " + ex.Message)
            Return -1
        Finally

        End Try
    End Function

    ''' <summary>
    ''' Asks the user first. Answering No returns False without touching the database, and a failed
    ''' delete also returns False, so a caller cannot tell the two apart. An id with no matching row
    ''' still returns True.
    ''' </summary>
    Public Function Supprimer(id As Integer) As Boolean
        If MsgBox("Voullez-vous vraiment supprimer ce Règlement ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return False
        Try
            Dim cmd As SqlCommand = Principale.con.CreateCommand
            cmd.Connection = Principale.con
            cmd.CommandText = "DELETE FROM Reglement WHERE id =" + id.ToString + ";"
            cmd.ExecuteNonQuery()
            Return True

        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally

        End Try
    End Function
    ''' <summary>
    ''' Returns an empty table when no row has this id and Nothing when the query fails.
    ''' Apercu_BonVersement uses the result directly as its REGLEMENT table.
    ''' </summary>
    Public Function GetByID(id As Integer) As DataTable
        Dim cmd As SqlCommand = Principale.con.CreateCommand
        Dim dt As DataTable = New DataTable()
        Try
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT * from Reglement WHERE id=" + id.ToString + ";"
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            da.Fill(dt)
        Catch ex As Exception
            MessageBox.Show("Invalid " + ex.Message)
            Return Nothing
        Finally
        End Try
        Return dt
    End Function
    Public Function GetByPiece_ID(Piece_ID As String) As DataTable
        ' An empty piece id becomes -1, which can never pass the Piece_id > 0 condition, so the
        ' result is an empty table.
        If Piece_ID = "" Then Piece_ID = "-1"
        Dim stok As DataTable = New DataTable()
        Dim cmd As SqlCommand = Principale.con.CreateCommand()
        Try
            cmd.Connection = Principale.con
            ' Montant is signed: a row with MONTANT 250 and SENS -1 comes back as -250.
            cmd.CommandText = "SELECT ID,Date_R as Date,Libelle,Mode,(MONTANT * SENS) as Montant from Reglement WHERE Piece_id=@Piece_ID AND Piece_id > 0;"
            cmd.Parameters.AddWithValue("@Piece_ID", Piece_ID)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(stok)
            Return stok
        Catch ex As Exception
            MessageBox.Show("Invalid " + ex.Message)
            Return Nothing
        Finally
        End Try
    End Function
    ''' <summary>
    ''' Filters by calendar day: both sides are cast to DATE, so a payment at 18:30 on DateFin is
    ''' included and the times in the arguments are ignored. With IsCharge, only rows whose
    ''' id_depence is non-empty are kept, and NULL also fails &lt;&gt; ''. Otherwise the LEFT JOIN
    ''' keeps every payment and leaves Type Charge NULL when no Depence row matches.
    ''' </summary>
    Public Function GetList(DateDebut As Date, DateFin As Date, IsCharge As Boolean) As DataTable
        Dim cmd As SqlCommand = Principale.con.CreateCommand
        Dim dt As DataTable = New DataTable()
        Try
            Dim is_cahrge_str As String = ""
            If IsCharge Then is_cahrge_str = " AND r.id_depence <>''  "
            cmd.Connection = Principale.con
            cmd.CommandText = "SELECT r.ID,d.Type as [Type Charge],r.Code_Tiers as id_tiers,r.Date_R as Date,TYPE_OPR as OPERATION,type_tiers as Type,Nom,r.Ref,r.Libelle,r.Piece,r.Compte,r.Mode,(r.Montant * r.SENS) as Montant from Reglement AS r 
                                 LEFT JOIN Depence as d ON r.id_depence=d.id    WHERE CAST(Date_R as Date) >= CAST(@DateDebut as DATE) AND Cast(Date_R as Date) <= CAST(@DateFin AS DATE) " & is_cahrge_str & " ORDER BY Date DESC;"
            cmd.Parameters.AddWithValue("@DateDebut", DateDebut)
            cmd.Parameters.AddWithValue("@DateFin", DateFin)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            da.Fill(dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Builds one DataSet from three tables named REGLEMENT, TIERS and ENTREPRISE. RegisterData
    ''' exposes each table under its TableName, so these names and bon_versement.frx have to agree.
    ''' </summary>
    Sub Apercu_BonVersement(Reglement_ID As Integer, Tiers_ID As Integer)
        Dim rpt As New FastReport.Report


        rpt.Load(Application.StartupPath + "\Etat\bon_versement.frx")
        Dim ds As New DataSet
        Dim dt As New DataTable
        dt = ReglementModule.GetByID(Reglement_ID)
        dt.TableName = "REGLEMENT"
        ds.Tables.Add(dt)
        dt = Tiers.GetTiersByID(Tiers_ID)
        dt.TableName = "TIERS"
        ds.Tables.Add(dt)
        dt = Entreprise.GetAll()
        dt.TableName = "ENTREPRISE"
        ds.Tables.Add(dt)
        rpt.RegisterData(ds)
        rpt.Show()
        rpt.Dispose()
    End Sub
    Sub ApercuListeReglements(Id_tiers As String, Type_Tiers As String, Date_Debut As Date, Date_Fin As Date, Etat As String)

    End Sub
    ''' <summary>
    ''' Loads journal_charges.frx when Ischarge is set and journal_recette_depense.frx otherwise. It
    ''' applies the same id_depence filter as GetList, so both agree on which rows count as charges.
    ''' </summary>
    Sub ApercuJournalRecetteDepence(Tiers As String, Date_Debut As Date, Date_Fin As Date, Compte As String, Etat As String, Ischarge As Boolean)
        Try
            Dim cmd As SqlCommand = Principale.con.CreateCommand
            Dim rpt As New FastReport.Report
            If Not Ischarge Then
                rpt.Load(Application.StartupPath + "\Etat\journal_recette_depense.frx")
            Else
                rpt.Load(Application.StartupPath + "\Etat\journal_charges.frx")
            End If

            Dim ds As New DataSet
            Dim dt As New DataTable
            cmd.Connection = Principale.con
            Dim compte_str As String = ""
            ' The Compte and Tiers filters are added to the text only when non-empty, and their
            ' parameters are added under the same conditions below, so the text and the parameter
            ' list always match. Each filter is a substring match: "ban" finds any Compte
            ' containing it.
            If Compte <> "" Then
                compte_str = " AND r.Compte LIKE '%' + @Compte + '%' "
            End If
            Dim tiers_str = ""

            If Tiers <> "" Then
                tiers_str = " AND r.Nom LIKE '%' + @Tiers + '%' "
            End If
            Dim is_cahrge_str As String = ""
            If Ischarge Then is_cahrge_str = " AND r.id_depence <>''  "
            ' BETWEEN on the two DATE casts includes both end days, like the >= and <= in GetList.
            cmd.CommandText = "SELECT r.*,d.type as [type]  From REGLEMENT as r 
                                   LEFT JOIN Depence as d ON r.id_depence=d.id    WHERE CAST( r.Date_R AS DATE) Between CAST(@Date_Debut as DATE) AND CAST(@Date_Fin AS DATE) " & tiers_str & compte_str & is_cahrge_str & "   ;"

            cmd.Parameters.AddWithValue("@Date_Debut", Date_Debut)
            cmd.Parameters.AddWithValue("@Date_Fin", Date_Fin)
            If Compte <> "" Then cmd.Parameters.AddWithValue("@Compte", Compte)
            If Tiers <> "" Then cmd.Parameters.AddWithValue("@Tiers", Tiers)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            da.Fill(dt)
            dt.TableName = "REGLEMENT"
            ds.Tables.Add(dt)
            ' The report receives the period as text in the current culture's short date format,
            ' not as date values.
            rpt.SetParameterValue("date_du", Date_Debut.Date.ToShortDateString)
            rpt.SetParameterValue("date_au", Date_Fin.Date.ToShortDateString)
            dt = Entreprise.GetAll()
            dt.TableName = "ENTREPRISE"
            ds.Tables.Add(dt)
            rpt.RegisterData(ds)
            rpt.Show()
            rpt.Dispose()
        Catch ex As Exception
            MessageBox.Show("Invalid " + ex.Message)
        Finally
        End Try

    End Sub

End Module
