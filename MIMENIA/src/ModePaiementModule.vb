' Works with the Mode_payement table through the shared Principale.con, which none of these
' methods opens or closes: one method inserts a label, another finds rows by exact label and a
' third returns all labels. Modifier and Supprimer in this module act on the Stock table instead,
' rewriting a whole row by id or deleting it after a confirmation prompt. Every method catches its
' own errors, shows them in a MessageBox and returns False or Nothing, so callers must check the
' result.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Module ModePaiementModule

    Public ConnectionString = My.Settings.MIMENIAConnectionString

    ''' <summary>
    ''' Only Libelle is set; nothing here checks for an existing row with the same label, so unless
    ''' the table forbids it GetByLibelle can later return several rows for one label.
    ''' </summary>
    Public Function Creer(ByVal Libelle As String) As Boolean
        Dim conn As New SqlConnection
        Dim comm As New SqlCommand

        Try


            ' The SqlCommand built on the next line replaces comm, and that new command takes its
            ' connection from its constructor argument.
            comm.Connection = Principale.con
            comm = New SqlCommand("insert into Mode_payement (Libelle)  Values (@Libelle);", Principale.con)


            comm.Parameters.AddWithValue("@Libelle", Libelle)

            comm.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False


        Finally

        End Try

        Return True
    End Function
    ''' <summary>
    ''' Overwrites every listed column of the Stock row with that id, so each argument must carry
    ''' the current value even when it is unchanged.
    ''' </summary>
    Public Function Modifier(ByVal id As Integer, ByVal Reference As String, ByVal famille As String,
                             ByVal Libelle As String,
                             ByVal Qt_Stock As Double, ByVal Qt_Stock_fac As Double,
                                       ByVal unite As String, ByVal carton As Double,
                                       ByVal prix_vente As Double, ByVal Min_stock As Double,
                                       ByVal TVA As Double,
                                       ByVal prix_revendeur As Double, ByVal prix_achat As Double,
                             ByVal prix_achat_moyen As Double,
                                       ByVal pourcentage As Double,
                                       ByVal pourcentage_revendeur As Double,
                                       ByVal Qt_Initiale As Double, ByVal Description As String,
                                       ByVal Categorie As String, ByVal Famille_mere As String,
                                       ByVal Etat As String, ByVal Emplacement As String,
                                        ByVal Type As String,
                                       ByVal Code_Barre As String,
                               ByVal Poids As Double,
                               ByVal Prix_par_poids As Boolean,
                               ByVal PIsActif As Double,
                             ByVal BARCODE As String,
                             ByVal Qt_Palette As Double) As Boolean
        Dim conn As New SqlConnection
        Dim comm As New SqlCommand

        Try


            comm.Connection = Principale.con
            comm = New SqlCommand("Update  Stock SET  [Reference]=@Reference," _
                                  & " [famille]=@famille, [Libelle]=@Libelle, [Qt_Stock]=@Qt_Stock," _
                                  & " [Qt_Stock_fac]=@Qt_Stock_fac, [unite]=@unite," _
                                  & " [carton]=@carton, [prix_vente]=@prix_vente," _
                                  & " [prix_achat_moyen]=@prix_achat_moyen, [prix_achat]=@prix_achat," _
                                  & " [pourcentage]=@pourcentage, [pourcentage_revendeur]=@pourcentage_revendeur, [Min_Stock]=@Min_Stock," _
                                  & " [TVA]=@TVA, [prix_revendeur]=@prix_revendeur, [Qt_Initiale]=@Qt_Initiale," _
                                  & " [Description]=@Description, [Categorie]=@Categorie, [Famille_mere]=@Famille_mere," _
                                  & " [Etat]=@Etat, [Emplacement]=@Emplacement, [type]=@Type, [Code_Barre]=@Code_Barre, [Poids]=@Poids, [Prix_par_poids]=@Prix_par_poids, [BARCODE]=@BARCODE, [PIsActif]=@PIsActif, [Qt_Palette]=@Qt_Palette WHERE id =" & id.ToString & ";", Principale.con)


            ' AddWithValue infers each SQL type from the .NET type of the value, so Prix_par_poids
            ' goes as a bit and PIsActif as a float.
            comm.Parameters.AddWithValue("@Reference", Reference)
            comm.Parameters.AddWithValue("@famille", famille)
            comm.Parameters.AddWithValue("@Libelle", Libelle)
            comm.Parameters.AddWithValue("@Qt_Stock", Qt_Stock)
            comm.Parameters.AddWithValue("@Qt_Stock_fac", Qt_Stock_fac)
            comm.Parameters.AddWithValue("@unite", unite)
            comm.Parameters.AddWithValue("@carton", carton)
            comm.Parameters.AddWithValue("@prix_vente", prix_vente)
            comm.Parameters.AddWithValue("@Min_stock", Min_stock)
            comm.Parameters.AddWithValue("@TVA", TVA)
            comm.Parameters.AddWithValue("@prix_revendeur", prix_revendeur)
            comm.Parameters.AddWithValue("@Prix_Achat", prix_achat)
            comm.Parameters.AddWithValue("@prix_achat_moyen", prix_achat_moyen)
            comm.Parameters.AddWithValue("@pourcentage", pourcentage)
            comm.Parameters.AddWithValue("@pourcentage_revendeur", pourcentage_revendeur)
            comm.Parameters.AddWithValue("@Qt_Initiale", Qt_Initiale)
            comm.Parameters.AddWithValue("@Description", Description)
            comm.Parameters.AddWithValue("@Categorie", Categorie)
            comm.Parameters.AddWithValue("@Famille_mere", Famille_mere)
            comm.Parameters.AddWithValue("@Etat", Etat)
            comm.Parameters.AddWithValue("@Emplacement", Emplacement)
            comm.Parameters.AddWithValue("@Type", Type)
            comm.Parameters.AddWithValue("@Code_Barre", Code_Barre)
            comm.Parameters.AddWithValue("@Poids", Poids)
            comm.Parameters.AddWithValue("@Prix_par_poids", Prix_par_poids)
            comm.Parameters.AddWithValue("@PIsActif", PIsActif)
            comm.Parameters.AddWithValue("@BARCODE", BARCODE)
            comm.Parameters.AddWithValue("@Qt_Palette", Qt_Palette)
            ' If no Stock row has that id, zero rows change and the method still returns True.
            comm.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False


        Finally

        End Try

        Return True
    End Function
    Public Function Supprimer(ByVal id As Integer) As Boolean
        Dim conn As New SqlConnection
        Dim comm As New SqlCommand
        ' Answering No returns False before any SQL runs, the same result as a database error.
        If MsgBox("Voullez-vous vraiment supprimer cet Article ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return False

        Try


            comm.Connection = Principale.con
            ' Deleting an id that does not exist affects no rows and still returns True.
            comm = New SqlCommand("Delete FROM Stock WHERE id =" & id.ToString & ";", Principale.con)
            comm.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False


        Finally

        End Try

        Return True

    End Function


    ''' <summary>
    ''' CreateCommand already binds comm to Principale.con. A label with no match returns an empty
    ''' table, while Nothing means an error was shown.
    ''' </summary>
    Public Function GetByLibelle(ByVal Libelle As String) As DataTable
        Dim dt As New DataTable
        Dim comm As SqlCommand = Principale.con.CreateCommand

        Try


            comm.Connection = Principale.con
            ' Libelle is compared with =, so only an exact match under the column's collation is
            ' found, unlike LOT.GetList's LIKE search.
            comm.CommandText = "SELECT * from Mode_payement  WHERE Libelle=@Libelle;"
            comm.Parameters.Clear()
            comm.Parameters.AddWithValue("@Libelle", Libelle)
            Dim ad As New SqlDataAdapter(comm)

            ad.Fill(dt)
            Return dt
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing

        Finally

        End Try


    End Function





    ''' <summary>
    ''' Only the Libelle column is selected, one row per Mode_Payement row, in whatever order SQL
    ''' Server returns them since there is no ORDER BY.
    ''' </summary>
    Public Function GetList() As DataTable
        Dim conn As New SqlConnection
        Dim comm As New SqlCommand

        Dim dt As New DataTable
        Try


            comm.Connection = Principale.con
            comm = New SqlCommand("SELECT Libelle from Mode_Payement ;", Principale.con)
            Dim ad As New SqlDataAdapter(comm)
            ad.Fill(dt)
        Catch ex As Exception
            ' An error returns Nothing rather than an empty table, so callers binding the result
            ' must test for Nothing first.
            MessageBox.Show("Invalid " & ex.Message)
            Return Nothing


        Finally

        End Try
        Return dt

    End Function
End Module
