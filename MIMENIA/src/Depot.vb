' Reads and writes rows of the DEPOT table, and counts lots in the LOT table, through the shared
' Principale.con connection. That connection must already be open, because each method builds a
' SqlCommand on it and never opens it. When a query throws, the methods show a message box and
' return False, Nothing or 0. Creer and Modifier both call GetDEPPrincipal before writing, so at
' most one depot is flagged principal. Creation rejects any existing principal depot, while
' modification ignores the row being edited. Creer runs its insert inside a transaction, and the
' other writes execute directly.
Imports Pos_Butt
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Management
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Module DEPOT
    ''' <summary>
    ''' Returns True only after the insert commits. A rejected principal flag, a failed lookup or
    ''' any database error shows a message and returns False.
    ''' </summary>
    Public Function Creer(ByVal DEPCODE As String, ByVal DEPINTITULE As String, ByVal DEPISPRINCIPAL As Boolean, ByVal DEPISACTIF As Boolean, ByVal DEPISINVENTAIRE As Boolean, ByVal DATECREATE As Date, ByVal DATEUPDATE As Date, ByVal USRMODIF As String, ByVal DEPISBLOQUE As Boolean, Optional ByVal odoo_id As String = "", Optional ByVal updated_date As String = "") As Boolean
        Dim connection As New SqlConnection()
        Dim command As New SqlCommand()
        Try
            ' And does not short-circuit, so the principal lookup runs even when DEPISPRINCIPAL is
            ' False. If the lookup returned Nothing, reading Rows throws and the outer Catch
            ' returns False. Example: when one depot already has DEPISPRINCIPAL = 1, creating a
            ' second principal depot stops here.
            If (DEPISPRINCIPAL And GetDEPPrincipal().Rows.Count > 0) Then
                MsgBox("Il existe un autre dépôt principal, Le système n'autorise q'un seul dépôt principal", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                Return False
            End If
            ' The transaction belongs to the shared connection and must be assigned to the command
            ' before it executes. SqlClient rejects a command on a connection with a pending
            ' transaction unless the command carries that transaction.
            Dim objTrans As SqlTransaction = Principale.con.BeginTransaction("AjouterLotTransaction")
            command.Connection = Principale.con
            command.Transaction = objTrans
            Try
                command.CommandText = "insert into DEPOT ( DEPCODE, DEPINTITULE, DEPISPRINCIPAL,
DEPISACTIF,DEPISINVENTAIRE, DATECREATE, DATEUPDATE, USRMODIF, DEPISBLOQUE,odoo_id,updated_date) Values (  @DEPCODE, @DEPINTITULE, 
@DEPISPRINCIPAL,@DEPISACTIF,@DEPISINVENTAIRE, @DATECREATE, @DATEUPDATE, 
@USRMODIF, @DEPISBLOQUE,@odoo_id,@updated_date);"
                command.Parameters.AddWithValue("@DEPCODE", DEPCODE)
                command.Parameters.AddWithValue("@DEPINTITULE", DEPINTITULE)
                command.Parameters.AddWithValue("@DEPISPRINCIPAL", DEPISPRINCIPAL)
                command.Parameters.AddWithValue("@DEPISACTIF", DEPISACTIF)
                command.Parameters.AddWithValue("@DEPISINVENTAIRE", DEPISINVENTAIRE)
                command.Parameters.AddWithValue("@DATECREATE", If(DATECREATE.ToString = "", DBNull.Value, DATECREATE))
                command.Parameters.AddWithValue("@DATEUPDATE", If(DATEUPDATE.ToString = "", DBNull.Value, DATEUPDATE))
                command.Parameters.AddWithValue("@USRMODIF", USRMODIF)
                command.Parameters.AddWithValue("@DEPISBLOQUE", DEPISBLOQUE)
                ' An empty odoo_id is stored as NULL rather than as an empty string.
                command.Parameters.AddWithValue("@odoo_id", If(odoo_id <> "", odoo_id, DBNull.Value))
                ' Without a supplied value, the current local time is stored. A supplied string is
                ' sent as text, so SQL Server must be able to convert it to the column's type.
                command.Parameters.AddWithValue("@updated_date", If(updated_date = "", DateAndTime.Now, updated_date))
                command.ExecuteNonQuery()
                objTrans.Commit()
            Catch ex As Exception
                MessageBox.Show("Invalid" + ex.Message)
                objTrans.Rollback()
                Return False
            Finally
            End Try
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Updates the depot with the given ID. DATECREATE, DEPISINVENTAIRE and odoo_id are left as
    ''' they are. Nothing is written when the principal lookup fails or rejects the change.
    ''' </summary>
    Public Function Modifier(ByVal ID As Integer, ByVal DEPCODE As String, ByVal DEPINTITULE As String, ByVal DEPISPRINCIPAL As Boolean, ByVal DEPISACTIF As Boolean, ByVal DATEUPDATE As Date, ByVal USRMODIF As String, ByVal DEPISBLOQUE As Boolean, Optional ByVal updated_date As String = "") As Boolean
        ' Passing the ID excludes this depot from the search, so saving the current principal
        ' depot again is allowed. For ID 5, already principal, the query finds no other row and
        ' the count is 0.
        Dim principal As DataTable = GetDEPPrincipal(ID.ToString)
        ' Nothing means the lookup threw and has already shown its message.
        If principal Is Nothing Then
            Return False
        End If
        If (DEPISPRINCIPAL And principal.Rows.Count > 0) Then
            MsgBox("Il existe un autre dépôt principal, Le système n'autorise q'un seul dépôt principal", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            Return False
        End If
        Dim command As New SqlCommand()

        Try
            command.Connection = Principale.con
            ' Replaces the command created above with one bound to Principale.con through its
            ' constructor.
            command = New SqlCommand("Update  DEPOT SET  [DEPCODE]=@DEPCODE, [DEPINTITULE]=@DEPINTITULE, [DEPISPRINCIPAL]=@DEPISPRINCIPAL, [DEPISACTIF]=@DEPISACTIF, [DATEUPDATE]=@DATEUPDATE, [USRMODIF]=@USRMODIF, [DEPISBLOQUE]=@DEPISBLOQUE,  [updated_date]=@updated_date  WHERE ID = @ID ;", Principale.con)
            command.Parameters.Clear()
            command.Parameters.AddWithValue("@ID", ID)
            command.Parameters.AddWithValue("@DEPCODE", DEPCODE)
            command.Parameters.AddWithValue("@DEPINTITULE", DEPINTITULE)
            command.Parameters.AddWithValue("@DEPISPRINCIPAL", DEPISPRINCIPAL)
            command.Parameters.AddWithValue("@DEPISACTIF", DEPISACTIF)
            command.Parameters.AddWithValue("@DATEUPDATE", If(DATEUPDATE.ToLongDateString = "", DBNull.Value, DATEUPDATE))
            command.Parameters.AddWithValue("@USRMODIF", USRMODIF)
            command.Parameters.AddWithValue("@DEPISBLOQUE", DEPISBLOQUE)
            ' Same rule as in Creer: an empty string stores the current time, and any other value
            ' is sent as text.
            command.Parameters.AddWithValue("@updated_date", If(updated_date = "", DateAndTime.Now, updated_date))
            ' Runs without a transaction. An ID that matches no row updates zero rows without an
            ' error and still returns True.
            command.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Asks for confirmation first, and only a No answer cancels. The delete does not check that
    ''' the row exists, so an unknown id still returns True.
    ''' </summary>
    Public Function Supprimer(ByVal id As Integer) As Boolean
        Dim connection As New SqlConnection()
        Dim command As New SqlCommand()

        If MsgBox("Voullez-vous vraiment supprimer ce DEPOT ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Return False
        End If

        Try
            command.Connection = Principale.con
            command = New SqlCommand("Delete FROM DEPOT WHERE id = @ID ;", Principale.con)
            command.Parameters.Clear()
            command.Parameters.AddWithValue("@ID", id)
            command.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return False
        Finally

        End Try
        Return True
    End Function
    ''' <summary>
    ''' Returns a table holding the matching DEPOT row. The table is empty when no row has that id,
    ''' and the method returns Nothing after a query error.
    ''' </summary>
    Public Function GetDEPOTByID(ByVal id As Integer) As DataTable
        Dim DT As New DataTable
        Dim connection As New SqlConnection()
        Dim command As New SqlCommand()

        Try
            command.Connection = Principale.con
            command = New SqlCommand("SELECT * from DEPOT  WHERE id= @ID ;", Principale.con)
            command.Parameters.Clear()
            command.Parameters.AddWithValue("@ID", id)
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
    ''' Works like GetDEPOTByID but matches the odoo_id column, which Creer fills only when a
    ''' non-empty value was given.
    ''' </summary>
    Public Function GetDEPOTByOdoo_ID(ByVal id As Integer) As DataTable
        Dim DT As New DataTable
        Dim connection As New SqlConnection()
        Dim command As New SqlCommand()

        Try
            command.Connection = Principale.con
            command = New SqlCommand("SELECT * from DEPOT  WHERE odoo_id= @ID ;", Principale.con)
            command.Parameters.Clear()
            command.Parameters.AddWithValue("@ID", id)
            Dim DA As New SqlDataAdapter(command)
            DA.Fill(DT)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try
        Return DT
    End Function
    Public Function GetDEPPrincipal(Optional ByVal ID As String = "") As DataTable
        Dim command As New SqlCommand()
        Dim DT As New DataTable
        Try
            command.Connection = Principale.con
            Dim where = ""
            ' Example: ID "7" produces WHERE DEPISPRINCIPAL= 1 AND ID <> @ID, so depot 7 itself is
            ' not counted.
            If (ID <> "") Then
                where = " AND ID <> @ID "
            End If
            command = New SqlCommand("SELECT * from DEPOT  WHERE DEPISPRINCIPAL= 1 " + where + " ;", Principale.con)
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
    ''' Returns every column of every DEPOT row, or Nothing after an error.
    ''' </summary>
    Public Function GetList(ByVal Libelle As String, ByVal bloque As Boolean, ByVal Disponible As Boolean) As DataTable
        Dim command As New SqlCommand()
        Dim DT As New DataTable
        Try
            command.Connection = Principale.con
            Dim whereDisponible = ""
            If (Disponible) Then
                whereDisponible = " AND QTE > 0 "
            End If
            Dim wherebloque = ""
            If (bloque = False) Then
                wherebloque = " AND BLOQUE = 0 "
            End If

            Dim str = "SELECT  * From depot  ;"

            command.CommandText = str
            command.Parameters.Clear()
            command.Parameters.AddWithValue("@Libelle", Libelle)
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
    ''' Lists one product's lots from LOT with French display aliases for grid columns. For example,
    ''' CODELOT appears as Code and DATEPEREMP as Date péremp.
    ''' </summary>
    Public Function GetListByPRODID(ByVal PRODID As String) As DataTable
        Dim command As New SqlCommand()
        Dim DT As New DataTable
        Try
            command.Connection = Principale.con
            Dim str = "SELECT  ID,CODELOT as Code, LIBELLE as Libellé,TAILLE as Taille,COULEUR as Couleur, DATEPEREMP as 'Date péremp.', DATEALERT as 'Date Alerte', QTE, BLOQUE From LOT   WHERE (PRODID = @PRODID)   ;"
            command.CommandText = str
            command.Parameters.AddWithValue("@PRODID", PRODID)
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
    ''' Counts lots whose expiry date is today or earlier. The comparison uses today's date at
    ''' midnight, so a lot expiring today counts as expired. Returns 0 after an error.
    ''' </summary>
    Public Function Get_Count_Peremp() As Integer
        Dim command As New SqlCommand()
        Dim DT As New DataTable
        Try
            command.Connection = Principale.con
            Dim str = "SELECT count(*) as count from LOT WHERE DATEPEREMP <= @NOW  ;"
            command.CommandText = str
            command.Parameters.AddWithValue("@NOW", DateAndTime.Now.Date)
            Dim DA As New SqlDataAdapter(command)
            DA.Fill(DT)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return 0
        Finally
        End Try
        Return DT(0)("count")
    End Function
    ''' <summary>
    ''' Counts lots that have not expired but have passed their alert date. Example: a lot expiring
    ''' in five days, with an alert date two days ago, meets both DATEPEREMP &gt; today and
    ''' DATEALERT &lt;= today, so it is counted. On its expiry day it moves to Get_Count_Peremp.
    ''' </summary>
    Public Function Get_Count_ProchePeremp() As Integer
        Dim command As New SqlCommand()
        Dim DT As New DataTable
        Try
            command.Connection = Principale.con
            Dim str = "SELECT count(*) as count from LOT WHERE DATEPEREMP > @NOW  AND DATEALERT <= @NOW ;"
            command.CommandText = str
            command.Parameters.AddWithValue("@NOW", DateAndTime.Now.Date)
            Dim DA As New SqlDataAdapter(command)
            DA.Fill(DT)
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return 0
        Finally
        End Try
        Return DT(0)("count")
    End Function

    ''' <summary>
    ''' Returns the full DEPOT rows whose code is the fixed value CLIENT, an empty table if there
    ''' are none, or Nothing after an error.
    ''' </summary>
    Public Function GET_CLIENTDEP_ID() As DataTable
        Dim DT As New DataTable
        Dim connection As New SqlConnection()
        Dim command As New SqlCommand()

        Try
            command.Connection = Principale.con
            command = New SqlCommand("SELECT * from DEPOT  WHERE DEPCODE='CLIENT' ;", Principale.con)
            command.Parameters.Clear()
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
    ''' Same as GET_CLIENTDEP_ID, but for the fixed code FOURNISSEUR.
    ''' </summary>
    Public Function GET_FOURNISSEURDEP_ID() As DataTable
        Dim DT As New DataTable
        Dim connection As New SqlConnection()
        Dim command As New SqlCommand()

        Try
            command.Connection = Principale.con
            command = New SqlCommand("SELECT * from DEPOT  WHERE DEPCODE='FOURNISSEUR' ;", Principale.con)
            command.Parameters.Clear()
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
