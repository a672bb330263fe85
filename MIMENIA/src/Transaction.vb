''' <summary>
''' Handles data access for the Stock table (insert, full update by id, delete by id, fetch by id)
''' and a date-ranged search of the Reglement table. Unlike the methods that share Principale.con,
''' each method here builds its own SqlConnection from the application setting, opens it, runs one
''' command and closes it in Finally, so calls are independent and need no prior setup. Each method
''' wraps its database work in a Try that shows the message in a box and reports failure as False or
''' Nothing rather than throwing; success gives True or a filled DataTable.
''' </summary>
Module Transaction
    ''' <summary>
    ''' Declared without As, so the field is an Object holding the setting's value; that is why
    ''' every method calls ToString on it before taking the substring.
    ''' </summary>
    Public ConnectionString = My.Settings.MIMENIAConnectionString
    ''' <summary>
    ''' Create a new record in Stock table
    ''' </summary>
    Public Function Creer(Reference As String, _
                          famille As String, _
                          Libelle As String, _
                          Qt_Stock As Double, _
                          Qt_Stock_fac As Double, _
                          unite As String, _
                          carton As Double, _
                          prix_vente As Double, _
                          Min_stock As Double, _
                          TVA As Double, _
                          prix_revendeur As Double, _
                          prix_achat As Double, _
                          prix_achat_moyen As Double, _
                          pourcentage As Double, _
                          pourcentage_revendeur As Double, _
                          Qt_Initiale As Double, _
                          Description As String, _
                          Categorie As String, _
                          Famille_mere As String, _
                          Etat As String, _
                          Emplacement As String, _
                          Type As String, _
                          Code_Barre As String, _
                          Poids As Double, _
                          Prix_par_poids As Boolean, _
                          PIsActif As Double, _
                          BARCODE As String, _
                          Qt_Palette As Double) As Boolean

        ' The connection is local to this call and is closed in Finally on every path, including
        ' when Open itself fails, since Close on an unopened SqlConnection does nothing.
        Dim con As New SqlClient.SqlConnection
        Dim cmd As New SqlClient.SqlCommand
        Try

            '----- get connection string in "App.Config" and open 

            Dim Str As String = ConnectionString.ToString.Substring(ConnectionString.ToString.IndexOf(";") + 1)
            ' Str is whatever follows the first semicolon: for a setting "first=1;second=2" it
            ' becomes "second=2"; with no semicolon IndexOf gives -1, so Substring(0) keeps the
            ' whole string.
            con.ConnectionString = Str
            con.Open()
            cmd.Connection = con
            '---------------------------------

            cmd = New SqlClient.SqlCommand("insert into Stock (Reference, " & _
                                              " famille, " & _
                                              "Libelle,Qt_Stock,Qt_Stock_fac,unite, " & _
                                              "carton,prix_vente,Min_stock,TVA,prix_revendeur, " & _
                                              "prix_achat,prix_achat_moyen,pourcentage,pourcentage_revendeur,Qt_Initiale,Description,Categorie,Famille_mere,Etat,Emplacement,Type,Code_Barre,Poids,Prix_par_poids,PIsActif,BARCODE,Qt_Palette) " & _
                                              "Values ( @Reference, " & _
                                                     " @famille, " & _
                                                     "@Libelle,@Qt_Stock,@Qt_Stock_fac,@unite, " & _
                                                     "@carton,@prix_vente,@Min_stock,@TVA,@prix_revendeur, " & _
                                                      "@prix_achat,@prix_achat_moyen,@pourcentage,@pourcentage_revendeur,@Qt_Initiale,@Description,@Categorie,@Famille_mere,@Etat,@Emplacement,@Type,@Code_Barre,@Poids,@Prix_par_poids,@PIsActif,@BARCODE,@Qt_Palette);", con)

            ' Parameters are bound by name, so their order here need not follow the column list,
            ' but each placeholder in the INSERT must get one entry or SQL Server rejects the
            ' command for a missing parameter.
            cmd.Parameters.AddWithValue("@Reference", Reference)
            cmd.Parameters.AddWithValue("@famille", famille)
            cmd.Parameters.AddWithValue("@Libelle", Libelle)

            ' AddWithValue infers the SQL type from the .NET type: each Double is sent as float
            ' and each String as nvarchar.
            cmd.Parameters.AddWithValue("@Qt_Stock", Qt_Stock)
            cmd.Parameters.AddWithValue("@Qt_Stock_fac", Qt_Stock_fac)
            cmd.Parameters.AddWithValue("@unite", unite)
            cmd.Parameters.AddWithValue("@carton", carton)
            cmd.Parameters.AddWithValue("@prix_vente", prix_vente)
            cmd.Parameters.AddWithValue("@Min_stock", Min_stock)
            cmd.Parameters.AddWithValue("@TVA", TVA)
            cmd.Parameters.AddWithValue("@prix_revendeur", prix_revendeur)

            cmd.Parameters.AddWithValue("@Prix_Achat", prix_achat)
            cmd.Parameters.AddWithValue("@prix_achat_moyen", prix_achat_moyen)

            cmd.Parameters.AddWithValue("@pourcentage", pourcentage)
            cmd.Parameters.AddWithValue("@pourcentage_revendeur", pourcentage_revendeur)
            cmd.Parameters.AddWithValue("@Qt_Initiale", Qt_Initiale)
            ' A String argument passed as Nothing leaves its parameter without a value, which SQL
            ' Server treats as not supplied, so the insert fails and Creer returns False.
            cmd.Parameters.AddWithValue("@Description", Description)
            cmd.Parameters.AddWithValue("@Categorie", Categorie)
            cmd.Parameters.AddWithValue("@Famille_mere", Famille_mere)
            cmd.Parameters.AddWithValue("@Etat", Etat)
            cmd.Parameters.AddWithValue("@Emplacement", Emplacement)
            cmd.Parameters.AddWithValue("@Type", Type)
            cmd.Parameters.AddWithValue("@Code_Barre", Code_Barre)

            cmd.Parameters.AddWithValue("@Poids", Poids)
            ' Prix_par_poids is a Boolean, so it is sent as a bit, 1 for True and 0 for False.
            cmd.Parameters.AddWithValue("@Prix_par_poids", Prix_par_poids)
            cmd.Parameters.AddWithValue("@PIsActif", PIsActif)

            cmd.Parameters.AddWithValue("@BARCODE", BARCODE)
            cmd.Parameters.AddWithValue("@Qt_Palette", Qt_Palette)
            ' Returning True after this call only means the INSERT ran without an exception; the
            ' affected-row count is not read.
            cmd.ExecuteNonQuery()


        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
            ' Runs after both the success path and the Catch, so the Return False inside Catch
            ' still closes the connection first.
            con.Close()
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Update an existing record in Stock table
    ''' </summary>
    Public Function Modifier(id As Integer, _
                             Reference As String, _
                             famille As String, _
                             Libelle As String, _
                             Qt_Stock As Double, _
                             Qt_Stock_fac As Double, _
                             unite As String, _
                             carton As Double, _
                             prix_vente As Double, _
                             Min_stock As Double, _
                             TVA As Double, _
                             prix_revendeur As Double, _
                             prix_achat As Double, _
                             prix_achat_moyen As Double, _
                             pourcentage As Double, _
                             pourcentage_revendeur As Double, _
                             Qt_Initiale As Double, _
                             Description As String, _
                             Categorie As String, _
                             Famille_mere As String, _
                             Etat As String, _
                             Emplacement As String, _
                             Type As String, _
                             Code_Barre As String, _
                             Poids As Double, _
                             Prix_par_poids As Boolean, _
                             PIsActif As Double, _
                             BARCODE As String, _
                             Qt_Palette As Double) As Boolean
        Dim con As New SqlClient.SqlConnection
        Dim cmd As New SqlClient.SqlCommand
        Try

            '----- get connection string in "App.Config" and open 

            Dim Str As String = ConnectionString.ToString.Substring(ConnectionString.ToString.IndexOf(";") + 1)
            con.ConnectionString = Str
            con.Open()

            cmd.Connection = con
            '-------------------------------------------
            cmd = New SqlClient.SqlCommand("Update  Stock SET  [Reference]=@Reference, " & _
                                                                "[famille]=@famille, " & _
                                                                "[Libelle]=@Libelle, " & _
                                                                "[Qt_Stock]=@Qt_Stock, " & _
                                                                "[Qt_Stock_fac]=@Qt_Stock_fac, " & _
                                                                "[unite]=@unite, " & _
                                                                "[carton]=@carton, " & _
                                                                "[prix_vente]=@prix_vente, " & _
                                                                "[prix_achat_moyen]=@prix_achat_moyen, " & _
                                                                "[prix_achat]=@prix_achat, " & _
                                                                "[pourcentage]=@pourcentage, " & _
                                                                "[pourcentage_revendeur]=@pourcentage_revendeur, " & _
                                                                "[Min_Stock]=@Min_Stock, " & _
                                                                "[TVA]=@TVA, " & _
                                                                "[prix_revendeur]=@prix_revendeur, " & _
                                                                "[Qt_Initiale]=@Qt_Initiale, " & _
                                                                "[Description]=@Description, " & _
                                                                "[Categorie]=@Categorie, " & _
                                                                "[Famille_mere]=@Famille_mere, " & _
                                                                "[Etat]=@Etat, " & _
                                                                "[Emplacement]=@Emplacement, " & _
                                                                "[type]=@Type, " & _
                                                                "[Code_Barre]=@Code_Barre, " & _
                                                                "[Poids]=@Poids, " & _
                                                                "[Prix_par_poids]=@Prix_par_poids, " & _
                                                                "[BARCODE]=@BARCODE, " & _
                                                                "[PIsActif]=@PIsActif, " & _
                                                                "[Qt_Palette]=@Qt_Palette" & _
                                                                " WHERE id =" & id.ToString & ";", con)

            ' The WHERE clause carries id as literal text from the Integer, so id 42 yields "WHERE
            ' id =42;"; the SET list names columns in a different order from these calls, which
            ' works because binding is by name.
            cmd.Parameters.AddWithValue("@Reference", Reference)
            cmd.Parameters.AddWithValue("@famille", famille)
            cmd.Parameters.AddWithValue("@Libelle", Libelle)

            cmd.Parameters.AddWithValue("@Qt_Stock", Qt_Stock)
            cmd.Parameters.AddWithValue("@Qt_Stock_fac", Qt_Stock_fac)
            cmd.Parameters.AddWithValue("@unite", unite)
            cmd.Parameters.AddWithValue("@carton", carton)
            cmd.Parameters.AddWithValue("@prix_vente", prix_vente)
            cmd.Parameters.AddWithValue("@Min_stock", Min_stock)
            cmd.Parameters.AddWithValue("@TVA", TVA)
            cmd.Parameters.AddWithValue("@prix_revendeur", prix_revendeur)

            cmd.Parameters.AddWithValue("@Prix_Achat", prix_achat)
            cmd.Parameters.AddWithValue("@prix_achat_moyen", prix_achat_moyen)

            cmd.Parameters.AddWithValue("@pourcentage", pourcentage)
            cmd.Parameters.AddWithValue("@pourcentage_revendeur", pourcentage_revendeur)
            cmd.Parameters.AddWithValue("@Qt_Initiale", Qt_Initiale)
            cmd.Parameters.AddWithValue("@Description", Description)
            cmd.Parameters.AddWithValue("@Categorie", Categorie)
            cmd.Parameters.AddWithValue("@Famille_mere", Famille_mere)
            cmd.Parameters.AddWithValue("@Etat", Etat)
            cmd.Parameters.AddWithValue("@Emplacement", Emplacement)
            cmd.Parameters.AddWithValue("@Type", Type)
            cmd.Parameters.AddWithValue("@Code_Barre", Code_Barre)
            ' Every column in the SET list is overwritten, so callers must pass the current value
            ' for any field they do not mean to change.
            cmd.Parameters.AddWithValue("@Poids", Poids)
            cmd.Parameters.AddWithValue("@Prix_par_poids", Prix_par_poids)
            cmd.Parameters.AddWithValue("@PIsActif", PIsActif)

            cmd.Parameters.AddWithValue("@BARCODE", BARCODE)
            cmd.Parameters.AddWithValue("@Qt_Palette", Qt_Palette)
            ' An id that matches no row updates nothing, yet the method still returns True.
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
            con.Close()
        End Try
        Return True


    End Function

    ''' <summary>
    ''' Delete an existing record in Stock table
    ''' </summary>
    Public Function Supprimer(id As Integer) As Boolean
        Dim con As New SqlClient.SqlConnection
        Dim cmd As New SqlClient.SqlCommand

        ' The confirmation runs before any connection is opened; answering No returns False, the
        ' same value a failed delete gives.
        If MsgBox("Voullez-vous vraiment supprimer cet Article ?", MsgBoxStyle.YesNo) = vbNo Then
            Return False
        End If

        Try

            '----- get connection string in "App.Config" and open 

            Dim Str As String = ConnectionString.ToString.Substring(ConnectionString.ToString.IndexOf(";") + 1)
            con.ConnectionString = Str
            con.Open()


            cmd.Connection = con
            '--------------------------------------------------
            cmd = New SqlClient.SqlCommand("Delete FROM Stock WHERE id =" & id.ToString & ";", con)

            ' Deletes all rows whose id equals the argument; an unknown id removes nothing and
            ' still reports True.
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
            con.Close()
        End Try

        Return True


    End Function

    ''' <summary>
    ''' GEt a Article
    ''' </summary>
    Public Function GetArticleByID(id As Integer) As DataTable
        Dim con As New SqlClient.SqlConnection
        Dim cmd As New SqlClient.SqlCommand
        Dim tbl As New DataTable
        Try

            '----- get connection string in "App.Config" and open 

            Dim Str As String = ConnectionString.ToString.Substring(ConnectionString.ToString.IndexOf(";") + 1)
            con.ConnectionString = Str
            con.Open()


            cmd.Connection = con
            '--------------------------------------------------

            cmd = New SqlClient.SqlCommand("SELECT * from Stock WHERE id=" & id.ToString & ";", con)
            ' Fill leaves an already open connection open, so the Finally block is what closes it;
            ' an unknown id gives a table with the Stock columns and zero rows.
            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(tbl)

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            ' Nothing here signals an error, unlike the empty table returned for an unknown id.
            Return Nothing
        Finally
            con.Close()
        End Try

        Return tbl


    End Function
    ''' <summary>
    ''' GEt a list of payments (Reglement)
    ''' </summary>
    Public Function GetList(Tiers As String, Date_Debut As Date, Date_Fin As Date, Compte As String) As DataTable
        ' Searches Reglement rather than Stock: rows are always limited to the date range, and the
        ' Tiers and Compte texts narrow them further only when non-empty.
        Dim con As New SqlClient.SqlConnection
        Dim cmd As New SqlClient.SqlCommand
        Dim tbl As New DataTable
        Try

            '----- get connection string in "App.Config" and open 

            Dim Str As String = ConnectionString.ToString.Substring(ConnectionString.ToString.IndexOf(";") + 1)
            con.ConnectionString = Str
            con.Open()


            cmd.Connection = con
            '--------------------------------------------------

            Dim Filter_compte As String = ""

            ' In Visual Basic a String that is Nothing compares equal to "", so Nothing also skips
            ' this filter instead of failing.
            If Compte <> "" Then
                Filter_compte = " AND Compte LIKE @Compte "
            End If

            Dim Filter_Tiers As String = ""

            If Tiers <> "" Then
                Filter_Tiers = " AND Tiers LIKE @Tiers "
            End If

            cmd = New SqlClient.SqlCommand("SELECT *  " & _
                                           "From Reglement " & _
                                               "WHERE Date_R Between @Date_Debut AND @Date_Fin " & _
                                           Filter_Tiers & Filter_compte & "  ;" _
                                           , con)

            ' BETWEEN includes both ends, so a Date_R equal to Date_Debut or Date_Fin is kept; if
            ' Date_Debut is later than Date_Fin no row qualifies.
            cmd.Parameters.AddWithValue("@Date_Debut", Date_Debut)
            cmd.Parameters.AddWithValue("@Date_Fin", Date_Fin)

            ' Each optional parameter is added under the same test that added its clause, which
            ' keeps placeholders and parameters in step; adding one without the other would make
            ' the query fail.
            If Compte <> "" Then
                ' Wrapping the text in % makes LIKE a contains match: Compte "41" becomes "%41%"
                ' and matches "4110" or "A41"; any % or _ the user types also acts as a wildcard.
                cmd.Parameters.AddWithValue("@Compte", "%" & Compte & "%")
            End If

            If Tiers <> "" Then
                ' Tiers follows the same rule, so with Tiers "ab" and Compte empty the query ends
                ' "AND Tiers LIKE @Tiers" with @Tiers set to "%ab%".
                cmd.Parameters.AddWithValue("@Tiers", "%" & Tiers & "%")
            End If

            Dim adp As New SqlClient.SqlDataAdapter(cmd)
            adp.Fill(tbl)

        Catch ex As Exception
            MessageBox.Show("Invalid " & ex.Message)
            Return Nothing
        Finally
            con.Close()
        End Try

        Return tbl


    End Function

End Module
