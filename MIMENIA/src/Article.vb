' Provides the data access for articles held in the SQL Server Stock table: creating, editing,
' deleting and activating rows, reading single values, counts and prices, and searching by text or
' barcode. Every query runs on the shared connection Principale.con, and each method wraps its
' database work in a Try that shows the error message and returns False, 0 or Nothing instead of
' rethrowing. Creer, Modifier and UpdateOdoo_id call GetByBARCODE and IsSuplimentBarcodeExist
' before writing, and they refuse the write when the main barcode is already taken. GetByGS1Code
' and the price lookups build on GetList, GetArticleCount and the Promotion module.
' Set_Recompute_Qty reads the size and lot flags and rewrites Qt_Stock from the matching detail
' rows.
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Module Article

    ''' <summary>
    ''' Connection string read from the application settings and exposed module-wide; every query in
    ''' this module runs on Principale.con.
    ''' </summary>
    Public ConnectionString = My.Settings.MIMENIAConnectionString
    ''' <summary>
    ''' Inserts one Stock row from the given values and returns True only when the INSERT ran. When
    ''' the barcode already belongs to an article, nothing is inserted. With no odoo_id the user is
    ''' warned. With an odoo_id, the existing article's Odoo-related fields are overwritten through
    ''' UpdateOdoo_id instead. Both paths return False, so False does not by itself mean nothing was
    ''' written.
    ''' </summary>
    Public Function Creer(ByVal Reference As String, ByVal famille As String, ByVal Libelle As String, ByVal Qt_Stock As Double, ByVal Qt_Stock_fac As Double, ByVal unite As String, ByVal carton As Double, ByVal piece_carton As Double, ByVal prix_vente As Double, ByVal Min_stock As Double, ByVal TVA As Double, ByVal prix_revendeur As Double, ByVal prix_3 As Double, ByVal prix_achat As Double, ByVal prix_achat_moyen As Double, ByVal pourcentage As Double, ByVal pourcentage_revendeur As Double, ByVal Qt_Initiale As Double, ByVal Description As String, ByVal Categorie As String, ByVal Famille_mere As String, ByVal Etat As String, ByVal Emplacement As String, ByVal Type As String, ByVal Code_Barre As String, ByVal Poids As Double, ByVal Prix_par_poids As Boolean, ByVal PIsActif As Double, ByVal BARCODE As String, ByVal Qt_Palette As Double, ByVal IsParLot As Boolean, ByVal Poids_net As Double, ByVal manageTaille As Boolean, ByVal prix_carton As Double, Optional ByVal ProductImage As Image = Nothing, Optional ByVal odoo_id As String = "", Optional ByVal updated_date As String = "") As Boolean
        Dim Con As New SqlConnection
        Dim Cmd As New SqlCommand
        Try

            ' Principale.con must already be open, because ExecuteNonQuery below never opens it.
            Cmd.Connection = Principale.con
            ' IDART "-1" leaves no ordinary article out of the check, so any article holding this
            ' barcode counts. That includes a match found only among supplementary barcodes by the
            ' fallback query in GetByBARCODE. Both operands of And are evaluated, so the lookup
            ' runs even for an empty BARCODE, but an empty one never blocks the insert.
            If GetByBARCODE(BARCODE, "-1").Rows.Count > 0 And BARCODE <> "" Then
                If odoo_id = "" Then
                    MsgBox("Ce code barre exist déjà !", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Code barre en double")
                Else
                    ' The first matching row's id is the article refreshed. UpdateOdoo_id runs its
                    ' own barcode checks first, so it can still refuse and leave that row
                    ' unchanged. For example, an import with barcode B and odoo_id "O7" that
                    ' matches article 12 updates article 12, and Creer still returns False.
                    UpdateOdoo_id(GetByBARCODE(BARCODE, "-1")(0).Item("id"), Reference, famille, Libelle, prix_achat, prix_achat_moyen, Code_Barre, PIsActif, BARCODE, odoo_id, updated_date)
                End If
                Return False
            End If

            ' The column list and the VALUES list must stay in the same order; PRIMAGE sits
            ' between IsParLot and Poids_net in both.
            Cmd = New SqlCommand("insert into Stock (Reference,  famille, Libelle,Qt_Stock,Qt_Stock_fac,unite, carton,piece_carton,prix_vente,Min_stock,TVA,prix_revendeur,prix_3, prix_achat,prix_achat_moyen,pourcentage,pourcentage_revendeur,Qt_Initiale,Description,Categorie,Famille_mere,Etat,Emplacement,Type,Code_Barre,Poids,Prix_par_poids,PIsActif,BARCODE,Qt_Palette,IsParLot,PRIMAGE,Poids_net,
                                                    manageTaille,prix_carton,odoo_id,updated_date) Values ( @Reference,  @famille, @Libelle,@Qt_Stock,@Qt_Stock_fac,@unite, @carton,@Piece_Carton,@prix_vente,@Min_stock,@TVA,@prix_revendeur,@prix_3, @prix_achat,@prix_achat_moyen,@pourcentage,@pourcentage_revendeur,@Qt_Initiale,@Description,@Categorie,@Famille_mere,@Etat,@Emplacement,@Type,@Code_Barre,@Poids,@Prix_par_poids,@PIsActif,@BARCODE,@Qt_Palette,@IsParLot,@PRIMAGE,
                                                    @POIDS_NET,@manageTaille,@prix_carton,@odoo_id,@updated_date);", Principale.con)

            Cmd.Parameters.AddWithValue("@Reference", Reference)
            Cmd.Parameters.AddWithValue("@famille", famille)
            Cmd.Parameters.AddWithValue("@Libelle", Libelle)
            Cmd.Parameters.AddWithValue("@Qt_Stock", Qt_Stock)
            Cmd.Parameters.AddWithValue("@Qt_Stock_fac", Qt_Stock_fac)
            Cmd.Parameters.AddWithValue("@unite", unite)
            Cmd.Parameters.AddWithValue("@carton", carton)
            Cmd.Parameters.AddWithValue("@Piece_Carton", piece_carton)
            Cmd.Parameters.AddWithValue("@prix_vente", prix_vente)
            Cmd.Parameters.AddWithValue("@Min_stock", Min_stock)
            Cmd.Parameters.AddWithValue("@TVA", TVA)
            Cmd.Parameters.AddWithValue("@prix_revendeur", prix_revendeur)
            Cmd.Parameters.AddWithValue("@prix_3", prix_3)
            Cmd.Parameters.AddWithValue("@Prix_Achat", prix_achat)
            Cmd.Parameters.AddWithValue("@prix_achat_moyen", prix_achat_moyen)
            Cmd.Parameters.AddWithValue("@pourcentage", pourcentage)
            Cmd.Parameters.AddWithValue("@pourcentage_revendeur", pourcentage_revendeur)
            Cmd.Parameters.AddWithValue("@Qt_Initiale", Qt_Initiale)
            Cmd.Parameters.AddWithValue("@Description", Description)
            Cmd.Parameters.AddWithValue("@Categorie", Categorie)
            Cmd.Parameters.AddWithValue("@Famille_mere", Famille_mere)
            Cmd.Parameters.AddWithValue("@Etat", Etat)
            Cmd.Parameters.AddWithValue("@Emplacement", Emplacement)
            Cmd.Parameters.AddWithValue("@Type", Type)
            Cmd.Parameters.AddWithValue("@Code_Barre", Code_Barre)
            Cmd.Parameters.AddWithValue("@Poids", Poids)
            Cmd.Parameters.AddWithValue("@Prix_par_poids", Prix_par_poids)
            Cmd.Parameters.AddWithValue("@PIsActif", PIsActif)
            Cmd.Parameters.AddWithValue("@BARCODE", BARCODE)
            Cmd.Parameters.AddWithValue("@Qt_Palette", Qt_Palette)
            Cmd.Parameters.AddWithValue("@IsParLot", IsParLot)
            Cmd.Parameters.AddWithValue("@POIDS_NET", Poids_net)
            Cmd.Parameters.AddWithValue("@manageTaille", manageTaille)
            Cmd.Parameters.AddWithValue("@prix_carton", prix_carton)

            ' The picture is stored as PNG bytes in an image-typed parameter; with no picture the
            ' column gets NULL.
            Dim p_image As SqlParameter = New SqlParameter("@PRIMAGE", SqlDbType.Image)
            Dim img As Byte() = Nothing
            If Not IsNothing(ProductImage) Then
                Dim ms As New System.IO.MemoryStream()
                ProductImage.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
                img = ms.ToArray()
                p_image.Value = img
            Else
                p_image.Value = DBNull.Value
            End If
            Cmd.Parameters.Add(p_image)

            ' An empty odoo_id is stored as NULL rather than as an empty string.
            Cmd.Parameters.AddWithValue("@odoo_id", If(odoo_id <> "", odoo_id, DBNull.Value))
            ' An empty updated_date stamps the row with the current local time. Any other string
            ' is sent as text and left to SQL Server to convert, so it must be in a form the
            ' server accepts as a date.
            Cmd.Parameters.AddWithValue("@updated_date", If(updated_date = "", Now, updated_date))

            Cmd.ExecuteNonQuery()
            Return True

        Catch ex As Exception
            ' Any failure, such as a constraint or conversion error, is shown to the user and
            ' reported as False.
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally

        End Try
    End Function
    ''' <summary>
    ''' Overwrites every editable column of the Stock row with the given id, including the picture
    ''' and updated_date, and returns True when the UPDATE ran; odoo_id is left as it is. Because
    ''' PRIMAGE is always written, calling this without ProductImage erases the stored picture.
    ''' Callers editing other fields must therefore pass the current image to keep it.
    ''' </summary>
    Public Function Modifier(ByVal id As Integer, ByVal Reference As String, ByVal famille As String, ByVal Libelle As String, ByVal Qt_Stock As Double, ByVal Qt_Stock_fac As Double, ByVal unite As String, ByVal carton As Double, ByVal piece_carton As Double, ByVal prix_vente As Double, ByVal Min_stock As Double, ByVal TVA As Double, ByVal prix_revendeur As Double, ByVal prix_3 As Double, ByVal prix_achat As Double, ByVal prix_achat_moyen As Double, ByVal pourcentage As Double, ByVal pourcentage_revendeur As Double, ByVal Qt_Initiale As Double, ByVal Description As String, ByVal Categorie As String, ByVal Famille_mere As String, ByVal Etat As String, ByVal Emplacement As String, ByVal Type As String, ByVal Code_Barre As String, ByVal Poids As Double, ByVal Prix_par_poids As Boolean, ByVal PIsActif As Double, ByVal BARCODE As String, ByVal Qt_Palette As Double, ByVal IsParLot As Boolean, ByVal Poids_net As Double, ByVal manageTaille As Boolean, ByVal prix_carton As Double, Optional ByVal ProductImage As Image = Nothing, Optional ByVal updated_date As String = "") As Boolean
        Dim Con As New SqlConnection
        Dim Cmd As New SqlCommand
        Try

            Cmd.Connection = Principale.con
            ' The main barcode may not equal any code in CodeBarreSupplimentaire, whichever
            ' article owns that code.
            If IsSuplimentBarcodeExist(BARCODE) Then
                MsgBox("Ce code barre exist déjà !", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Code barre en double")
                Return False
            End If
            ' Passing the article's own id lets it keep its current main barcode without clashing
            ' with itself.
            If GetByBARCODE(BARCODE, id).Rows.Count > 0 And BARCODE <> "" Then
                MsgBox("Ce code barre exist déjà !", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Code barre en double")
                Return False
            End If
            ' The row is chosen by the id appended to the statement. If no row has that id, the
            ' UPDATE changes nothing and the method still returns True.
            Cmd = New SqlCommand("Update  Stock SET  [Reference]=@Reference, [famille]=@famille, [Libelle]=@Libelle, [Qt_Stock]=@Qt_Stock, [Qt_Stock_fac]=@Qt_Stock_fac, [unite]=@unite, [carton]=@carton, [piece_carton]=@Piece_Carton, [prix_vente]=@prix_vente, [prix_achat_moyen]=@prix_achat_moyen, [prix_achat]=@prix_achat, [pourcentage]=@pourcentage, [pourcentage_revendeur]=@pourcentage_revendeur, [Min_Stock]=@Min_Stock, [TVA]=@TVA, [prix_revendeur]=@prix_revendeur, [prix_3]=@prix_3, [Qt_Initiale]=@Qt_Initiale, [Description]=@Description, [Categorie]=@Categorie, [Famille_mere]=@Famille_mere, [Etat]=@Etat, [Emplacement]=@Emplacement, [type]=@Type, [Code_Barre]=@Code_Barre, [Poids]=@Poids, [Prix_par_poids]=@Prix_par_poids, [BARCODE]=@BARCODE, [PIsActif]=@PIsActif, [Qt_Palette]=@Qt_Palette, [IsParLot]=@IsParLot, [Poids_net]=@POIDS_NET, [manageTaille] = @manageTaille,
                                 [prix_carton] = @prix_carton , [PRIMAGE]=@PRIMAGE, [updated_date] = @updated_date  WHERE id =" + id.ToString() + ";", Principale.con)


            Cmd.Parameters.AddWithValue("@Reference", Reference)
            Cmd.Parameters.AddWithValue("@famille", famille)
            Cmd.Parameters.AddWithValue("@Libelle", Libelle)
            Cmd.Parameters.AddWithValue("@Qt_Stock", Qt_Stock)
            Cmd.Parameters.AddWithValue("@Qt_Stock_fac", Qt_Stock_fac)
            Cmd.Parameters.AddWithValue("@unite", unite)
            Cmd.Parameters.AddWithValue("@carton", carton)
            Cmd.Parameters.AddWithValue("@Piece_Carton", piece_carton)
            Cmd.Parameters.AddWithValue("@prix_vente", prix_vente)
            Cmd.Parameters.AddWithValue("@Min_stock", Min_stock)
            Cmd.Parameters.AddWithValue("@TVA", TVA)
            Cmd.Parameters.AddWithValue("@prix_revendeur", prix_revendeur)
            Cmd.Parameters.AddWithValue("@prix_3", prix_3)
            Cmd.Parameters.AddWithValue("@Prix_Achat", prix_achat)
            Cmd.Parameters.AddWithValue("@prix_achat_moyen", prix_achat_moyen)
            Cmd.Parameters.AddWithValue("@pourcentage", pourcentage)
            Cmd.Parameters.AddWithValue("@pourcentage_revendeur", pourcentage_revendeur)
            Cmd.Parameters.AddWithValue("@Qt_Initiale", Qt_Initiale)
            Cmd.Parameters.AddWithValue("@Description", Description)
            Cmd.Parameters.AddWithValue("@Categorie", Categorie)
            Cmd.Parameters.AddWithValue("@Famille_mere", Famille_mere)
            Cmd.Parameters.AddWithValue("@Etat", Etat)
            Cmd.Parameters.AddWithValue("@Emplacement", Emplacement)
            Cmd.Parameters.AddWithValue("@Type", Type)
            Cmd.Parameters.AddWithValue("@Code_Barre", Code_Barre)
            Cmd.Parameters.AddWithValue("@Poids", Poids)
            Cmd.Parameters.AddWithValue("@Prix_par_poids", Prix_par_poids)
            Cmd.Parameters.AddWithValue("@PIsActif", PIsActif)
            Cmd.Parameters.AddWithValue("@BARCODE", BARCODE)
            Cmd.Parameters.AddWithValue("@Qt_Palette", Qt_Palette)
            Cmd.Parameters.AddWithValue("@IsParLot", IsParLot)
            Cmd.Parameters.AddWithValue("@POIDS_NET", Poids_net)
            Cmd.Parameters.AddWithValue("@manageTaille", manageTaille)
            Cmd.Parameters.AddWithValue("@prix_carton", prix_carton)

            ' Same PNG encoding as Creer; Nothing writes NULL over the picture already stored.
            Dim p_image As SqlParameter = New SqlParameter("@PRIMAGE", SqlDbType.Image)
            Dim img As Byte() = Nothing
            If Not IsNothing(ProductImage) Then
                Dim ms As New System.IO.MemoryStream()
                ProductImage.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
                img = ms.ToArray()
                p_image.Value = img
            Else
                p_image.Value = DBNull.Value
            End If
            Cmd.Parameters.Add(p_image)
            Cmd.Parameters.AddWithValue("@updated_date", If(updated_date = "", Now, updated_date))

            Cmd.ExecuteNonQuery()
            Return True

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally

        End Try
    End Function

    ''' <summary>
    ''' Deletes the Stock row with the given id after a Yes/No confirmation. Answering No returns
    ''' False without touching the database. An id that matches no row deletes nothing but still
    ''' returns True.
    ''' </summary>
    Public Function Supprimer(ByVal id As Integer) As Boolean
        Dim Con As New SqlConnection
        Dim Cmd As New SqlCommand
        If MsgBox("Voullez-vous vraiment supprimer cet Article ?", MsgBoxStyle.YesNo, Nothing) = vbNo Then
            Return False
        End If
        Try
            Cmd.Connection = Principale.con

            Cmd = New SqlCommand("Delete FROM Stock WHERE id =" + id.ToString() + ";", Principale.con)
            Cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
    End Function

    ''' <summary>
    ''' Rewrites only the identifying columns, the two purchase prices, PIsActif, odoo_id and
    ''' updated_date of one article. Stock quantities, sale prices and the picture stay as they are.
    ''' Creer calls it when an imported article's barcode already exists. It applies the same two
    ''' barcode checks as Modifier, and the supplementary-barcode case gets its own message.
    ''' </summary>
    Public Function UpdateOdoo_id(ByVal id As Integer, ByVal Reference As String, ByVal famille As String, ByVal Libelle As String, ByVal prix_achat As Double, ByVal prix_achat_moyen As Double, ByVal Code_Barre As String, ByVal PIsActif As Double, ByVal BARCODE As String, Optional ByVal odoo_id As String = "", Optional ByVal updated_date As String = "") As Boolean
        Dim Con As New SqlConnection
        Dim Cmd As New SqlCommand
        Try
            Cmd.Connection = Principale.con
            If IsSuplimentBarcodeExist(BARCODE) Then
                MsgBox("Ce code barre supplimentaire exist déjà !", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Code barre en double")
                Return False
            End If
            If GetByBARCODE(BARCODE, id).Rows.Count > 0 And BARCODE <> "" Then
                MsgBox("Ce code barre exist déjà !", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Code barre en double")
                Return False
            End If
            ' An empty odoo_id below writes NULL, so calling this without one clears any link the
            ' row already had.
            Cmd = New SqlCommand("Update  Stock SET  [Reference]=@Reference, [famille]=@famille, [Libelle]=@Libelle, [prix_achat_moyen]=@prix_achat_moyen, [prix_achat]=@prix_achat, [Code_Barre]=@Code_Barre, [BARCODE]=@BARCODE, [PIsActif]=@PIsActif, [odoo_id]=@odoo_id, [updated_date] = @updated_date  WHERE id =" + id.ToString() + ";", Principale.con)
            Cmd.Parameters.AddWithValue("@Reference", Reference)
            Cmd.Parameters.AddWithValue("@famille", famille)
            Cmd.Parameters.AddWithValue("@Libelle", Libelle)
            Cmd.Parameters.AddWithValue("@Prix_Achat", prix_achat)
            Cmd.Parameters.AddWithValue("@prix_achat_moyen", prix_achat_moyen)
            Cmd.Parameters.AddWithValue("@Code_Barre", Code_Barre)
            Cmd.Parameters.AddWithValue("@PIsActif", PIsActif)
            Cmd.Parameters.AddWithValue("@BARCODE", BARCODE)
            Cmd.Parameters.AddWithValue("@odoo_id", If(odoo_id <> "", odoo_id, DBNull.Value))
            Cmd.Parameters.AddWithValue("@updated_date", If(updated_date = "", Now, updated_date))
            Cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
    End Function


    ''' <summary>
    ''' Sets PIsActif from the Boolean, which SQL Server stores as 1 or 0. The counts and GetList
    ''' filter on exactly those two values. Returns True whenever the statement ran, even if no row
    ''' matched.
    ''' </summary>
    Public Function Activer(ByVal id As Integer, ByVal Activate As Boolean) As Boolean
        Dim Cmd As New SqlCommand
        Try


            Cmd.Connection = Principale.con
            Cmd.CommandText = "UPDATE  Stock SET [PIsActif]=@Activate WHERE id = @ID ;"
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@Activate", Activate)
            Cmd.Parameters.AddWithValue("@ID", id)
            Cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally

        End Try

    End Function
    ''' <summary>
    ''' Replaces Qt_Stock with the total of the QTE column of the article's size rows or lot rows.
    ''' An article flagged for neither returns False and keeps its quantity. When both flags are
    ''' set, the lot rows win because they are read second and replace the size rows. For example,
    ''' lots with QTE 5 and 3.5 set Qt_Stock to 8.5, and an article flagged for lots with no lot
    ''' rows gets 0.
    ''' </summary>
    Public Function Set_Recompute_Qty(PRODID As Integer) As Boolean
        Dim Cmd As New SqlCommand
        Try
            Dim dtb As New DataTable
            Dim RR As Boolean = False
            ' For a missing article the flag readers show a message and return False, so an
            ' unknown PRODID ends in the early return below.
            If (Article.IsGererParTaille(PRODID)) Then
                dtb = Taille.GetListByPRODID(PRODID)
                RR = True
            End If
            If (Article.IsGererParLot(PRODID)) Then
                dtb = LOT.GetListByPRODID(PRODID)
                RR = True
            End If


            If (RR = False) Then
                Return False
            End If
            Dim QTE As Double = 0

            ' Each QTE value is added as read; a row that cannot be converted to a number ends in
            ' the Catch, and Qt_Stock is not touched.
            For Each dr As DataRow In dtb.Rows
                QTE += dr("QTE")
            Next
            Cmd.Connection = Principale.con
            Cmd.CommandText = "UPDATE  Stock SET Qt_Stock =@QTE WHERE id = @ID ;"
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@QTE", QTE)
            Cmd.Parameters.AddWithValue("@ID", PRODID)
            Cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally

        End Try

    End Function
    ''' <summary>
    ''' Returns how many Stock rows have this id, which callers use as an existence test. On error
    ''' the message is shown and 0 is returned, which reads the same as a missing article.
    ''' </summary>
    Public Function GetArticleCount(ByVal id As Integer) As Integer
        Dim Con As New SqlConnection
        Dim Cmd As New SqlCommand
        Dim Count As Integer = 0
        Try

            Cmd.Connection = Principale.con
            Cmd = New SqlCommand("SELECT count(*) from Stock WHERE id=" + id.ToString() + ";", Principale.con)
            Count = Cmd.ExecuteScalar
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Count
        Finally

        End Try
        Return Count
    End Function
    ''' <summary>
    ''' Reads the Carton value of one article. A missing row makes ExecuteScalar return Nothing,
    ''' which converts to 0. A NULL Carton cannot convert to Double and ends in the Catch, which
    ''' also returns 0 after the message.
    ''' </summary>
    Public Function GetQteCartonByID(ByVal id As String) As Double
        Dim Con As New SqlConnection
        Dim Cmd As New SqlCommand
        Dim Count As Double = 0
        Try

            Cmd.Connection = Principale.con
            Cmd = New SqlCommand("SELECT Carton from Stock WHERE id=@ID;", Principale.con)
            Cmd.Parameters.AddWithValue("@ID", id)
            Count = Cmd.ExecuteScalar
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Count
        Finally

        End Try
        Return Count
    End Function
    ''' <summary>
    ''' Reads Qt_Stock for one article and gives 0 for a missing row or an error, the same way as
    ''' GetQteCartonByID.
    ''' </summary>
    Public Function GetArticleQte(ByVal id As Integer) As Double
        Dim Cmd As New SqlCommand
        Dim Count As Double = 0
        Try


            Cmd.Connection = Principale.con
            Cmd.CommandText = "SELECT Qt_stock from Stock WHERE id=@ID; "
            Cmd.Parameters.AddWithValue("@ID", id)
            Count = Cmd.ExecuteScalar
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Count
        Finally

        End Try
        Return Count
    End Function

    ''' <summary>
    ''' Reads prix_carton and maps a NULL column to 0 explicitly. A missing row gives Nothing, which
    ''' also becomes 0.
    ''' </summary>
    Public Function GetPrix_carton(ByVal id As Integer) As Double
        Dim Cmd As New SqlCommand
        Dim Count As Double = 0
        Try
            Cmd.Connection = Principale.con
            Cmd.CommandText = "SELECT prix_carton from Stock WHERE id=@ID; "
            Cmd.Parameters.AddWithValue("@ID", id)
            Dim Valeur As Object = Cmd.ExecuteScalar
            ' IsDBNull is false for Nothing, so the missing-row case takes the second branch and
            ' the Nothing becomes 0 on assignment.
            Count = If(IsDBNull(Valeur), 0, Valeur)
            Return Count
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Count
        Finally

        End Try

    End Function

    ''' <summary>
    ''' Returns every column of the article with this id in a DataTable. The table is empty when no
    ''' row matches and is Nothing when the query fails, so callers must test for Nothing before
    ''' reading Rows.
    ''' </summary>
    Public Function GetArticleByID(ByVal id As Integer) As DataTable
        Dim Con As New SqlConnection
        Dim Cmd As New SqlCommand
        Dim Dt As New DataTable
        Try

            Cmd.Connection = Principale.con
            Cmd = New SqlCommand("SELECT * from Stock WHERE id=" + id.ToString() + ";", Principale.con)
            Dim Da As New SqlDataAdapter(Cmd)
            Da.Fill(Dt)

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return Dt
    End Function

    ''' <summary>
    ''' Returns every Stock row whose odoo_id equals the given number, with the same empty and
    ''' Nothing results as GetArticleByID.
    ''' </summary>
    Public Function GetArticleByOdoo_ID(ByVal id As Integer) As DataTable
        Dim Con As New SqlConnection
        Dim Cmd As New SqlCommand
        Dim Dt As New DataTable
        Try

            Cmd.Connection = Principale.con
            Cmd = New SqlCommand("SELECT * from Stock WHERE odoo_id=" + id.ToString() + ";", Principale.con)
            Dim Da As New SqlDataAdapter(Cmd)
            Da.Fill(Dt)

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return Dt
    End Function

    ''' <summary>
    ''' Runs the same query as GetArticleByID and gives the same results.
    ''' </summary>
    Public Function GetPosButtonArticleByID(ByVal id As Integer) As DataTable
        Dim Con As New SqlConnection
        Dim Cmd As New SqlCommand
        Dim Dt As New DataTable
        Try

            Cmd.Connection = Principale.con
            Cmd = New SqlCommand("SELECT * from Stock WHERE id=" + id.ToString() + ";", Principale.con)
            Dim Da As New SqlDataAdapter(Cmd)
            Da.Fill(Dt)

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return Dt
    End Function
    ''' <summary>
    ''' Counts active articles whose stock is at or below Min_Stock. For example, Qt_Stock 4 with
    ''' Min_Stock 5 counts and Qt_Stock 6 does not. Rows with NULL in either column are not counted,
    ''' because the comparison is not true for them.
    ''' </summary>
    Public Function GetMinStockCount() As Integer
        Dim Con As New SqlConnection
        Dim Cmd As New SqlCommand
        Dim Dt As New DataTable
        Try

            Cmd.Connection = Principale.con
            Cmd = New SqlCommand("SELECT count(*) as count from Stock WHERE Qt_Stock <= Min_Stock AND PisActif=1 ;", Principale.con)
            Dim Da As New SqlDataAdapter(Cmd)
            Da.Fill(Dt)

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return 0
        Finally

        End Try
        ' Reached only when Fill succeeded, and COUNT(*) always returns one row, so Dt(0) exists.
        Return Dt(0)("count")
    End Function
    ''' <summary>
    ''' Counts the LOT rows that belong to the article and returns 0 after a message on error.
    ''' </summary>
    Public Function Get_Article_LotCount(PRODID As Integer) As Integer
        Dim Cmd As New SqlCommand
        Dim Dt As New DataTable
        Try

            Cmd.Connection = Principale.con
            Cmd.CommandText = "SELECT count(*) as count from LOT WHERE PRODID=" + PRODID.ToString() + "  ;"
            Dim Da As New SqlDataAdapter(Cmd)
            Da.Fill(Dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return 0
        Finally

        End Try
        Return Dt(0)("count")
    End Function
    ''' <summary>
    ''' Reads the manageTaille flag. No matching row makes Dt(0) throw, and a NULL flag fails the
    ''' Boolean conversion. Both end in the Catch, which shows a message and returns False.
    ''' </summary>
    Public Function IsGererParTaille(PRODID As Integer) As Boolean
        Dim Cmd As New SqlCommand
        Dim Dt As New DataTable
        Try
            Cmd.Connection = Principale.con
            Cmd.CommandText = "SELECT manageTaille from Stock WHERE ID=" + PRODID.ToString() + "  ;"
            Dim Da As New SqlDataAdapter(Cmd)
            Da.Fill(Dt)
            Return Dt(0)("manageTaille")
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally

        End Try
    End Function
    ''' <summary>
    ''' Reads IsParLot with the same failure handling as IsGererParTaille.
    ''' </summary>
    Public Function IsGererParLot(PRODID As Integer) As Boolean
        Dim Cmd As New SqlCommand
        Dim Dt As New DataTable
        Try
            Cmd.Connection = Principale.con
            Cmd.CommandText = "SELECT IsParLot from Stock WHERE ID=" + PRODID.ToString() + "  ;"
            Dim Da As New SqlDataAdapter(Cmd)
            Da.Fill(Dt)
            Return Dt(0)("IsParLot")
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally

        End Try


    End Function
    ''' <summary>
    ''' Counts articles with PIsActif = 0, the same set GetList returns when Bloque is set.
    ''' </summary>
    Public Function GetProduitBloqueCount() As Integer
        Dim Con As New SqlConnection
        Dim Cmd As New SqlCommand
        Dim Dt As New DataTable
        Try

            Cmd.Connection = Principale.con
            Cmd = New SqlCommand("SELECT count(*) as count from Stock WHERE PIsActif = 0  ;", Principale.con)
            Dim Da As New SqlDataAdapter(Cmd)
            Da.Fill(Dt)

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return 0
        Finally

        End Try
        Return Dt(0)("count")
    End Function
    ''' <summary>
    ''' Counts active articles with Qt_Stock at or below 0, matching GetList with Repture and Actif.
    ''' </summary>
    Public Function GetProduitRuptureCount() As Integer
        Dim Con As New SqlConnection
        Dim Cmd As New SqlCommand
        Dim Dt As New DataTable
        Try

            Cmd.Connection = Principale.con
            Cmd = New SqlCommand("SELECT count(*) as count from Stock WHERE Qt_Stock <= 0 AND PIsActif=1 ;", Principale.con)
            Dim Da As New SqlDataAdapter(Cmd)
            Da.Fill(Dt)

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return 0
        Finally

        End Try
        Return Dt(0)("count")
    End Function


    ''' <summary>
    ''' Returns one of the article's three sale prices, chosen by Mode_Prix. "Détail" gives
    ''' prix_vente, "Demi-gros" gives prix_revendeur and "Gros" gives prix_3. Any other mode, an
    ''' unknown article or an error gives 0. For example, mode "Gros" with prix_3 at 40 returns 40.
    ''' </summary>
    Public Function GetProduitStandardPrice(ByVal PRODID As String, ByVal Mode_Prix As String) As Double
        Dim Cmd As New SqlCommand
        Dim Dt As New DataTable
        Try
            ' The existence check keeps the code from reading Dt(0) out of an empty table.
            If GetArticleCount(PRODID) = 0 Then
                Return 0
            End If
            Cmd.Connection = Principale.con
            Cmd.CommandText = "SELECT prix_vente as Prix, prix_revendeur as Prix_2,prix_3 from Stock WHERE id = @PRODID  ;"
            Cmd.Parameters.AddWithValue("@PRODID", PRODID)
            Dim Da_2 As New SqlDataAdapter(Cmd)
            Da_2.Fill(Dt)
            Dim T As Double = 0
            If Mode_Prix = "Détail" Then
                ' The aliases are Prix and Prix_2. The lowercase names still resolve because
                ' DataRow column lookup falls back to a case-insensitive match.
                T = Dt(0)("prix")
            ElseIf Mode_Prix = "Demi-gros" Then
                T = Dt(0)("prix_2")
            ElseIf Mode_Prix = "Gros" Then
                T = Dt(0)("prix_3")
            End If
            Return T
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return 0
        Finally

        End Try
    End Function

    ''' <summary>
    ''' Picks the base price the same way as GetProduitStandardPrice. It then replaces that price
    ''' with PRIXPROMOTION from the first row Promotion.GetActivePromotionbyPRODID returns for
    ''' today. The promotion price wins whatever the mode, so even an unrecognised mode returns it.
    ''' For example, "Gros" with prix_3 at 40 and a promotion at 35 returns 35.
    ''' </summary>
    Public Function GetProduitPromotionPrice(ByVal PRODID As String, ByVal Mode_Prix As String) As Double
        Dim Cmd As New SqlCommand
        Dim Dt As New DataTable
        Try
            If GetArticleCount(PRODID) = 0 Then
                Return 0
            End If
            Cmd.Connection = Principale.con
            Cmd.CommandText = "SELECT prix_vente as Prix, prix_revendeur as Prix_2,prix_3 from Stock WHERE id = @PRODID  ;"
            Cmd.Parameters.AddWithValue("@PRODID", PRODID)
            Dim Da_2 As New SqlDataAdapter(Cmd)
            Da_2.Fill(Dt)
            Dim Prix As Double = 0
            If Mode_Prix = "Détail" Then
                Prix = Dt(0)("prix")
            ElseIf Mode_Prix = "Demi-gros" Then
                Prix = Dt(0)("prix_2")
            ElseIf Mode_Prix = "Gros" Then
                Prix = Dt(0)("prix_3")
            End If
            ' Today's date is passed as a short date string in the current culture's format.
            Dim DtPrm As DataTable = Promotion.GetActivePromotionbyPRODID(PRODID, Now.Date.ToShortDateString)

            If DtPrm.Rows.Count > 0 Then
                Prix = DtPrm(0)("PRIXPROMOTION")
            End If
            Return Prix
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return 0
        Finally

        End Try
    End Function

    ''' <summary>
    ''' Returns prix_u from the most recent LIGNE_EFFET line for this article on an EFFET of this
    ''' third party. Lines are ordered by DATE_EFFET and then by EFFET ID, so two documents on the
    ''' same day resolve to the higher ID. Empty ids or no sales history give 0.
    ''' </summary>
    Public Function GetLastSalesPrice(ByVal PRODID As String, ByVal TIERSID As String) As Double
        Dim Cmd As New SqlCommand
        Dim Dt As New DataTable
        Dim Prix As Double = 0
        Try
            If PRODID <> "" And TIERSID <> "" Then
                Cmd.Connection = Principale.con
                Cmd.CommandText = "SELECT TOP (1) prix_u FROM LIGNE_EFFET  as LE INNER JOIN EFFET as E ON LE.EFFETID = E.ID  WHERE LE.id_article = @PRODID  AND E.id_tiers=@TIERSID" & _
                         " ORDER BY E.DATE_EFFET DESC,E.ID DESC ;"
                Cmd.Parameters.AddWithValue("@PRODID", PRODID)
                Cmd.Parameters.AddWithValue("@TIERSID", TIERSID)
                Dim Da_2 As New SqlDataAdapter(Cmd)
                Da_2.Fill(Dt)

                If Dt.Rows.Count > 0 Then
                    Prix = Dt(0)("prix_u")

                End If
            End If
            Return Prix
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return 0
        Finally

        End Try
    End Function

    Public Function GetArticleByLibelle(ByVal Texte As String) As DataTable
        Dim Dt As New DataTable
        Dim Cmd As SqlCommand
        Cmd = Principale.con.CreateCommand

        Try
            Cmd.Connection = Principale.con
            ' Splitting on single spaces means two spaces in a row produce an empty word, whose
            ' pattern "%%" matches any non-null value.
            Dim Dtt() As String = Split(Texte, " ")
            Dim T_REF As String = ""
            For i = 0 To Dtt.Length - 1
                If i = 0 Then
                    T_REF = " WHERE ( reference LIKE @T" & i & " "
                Else
                    T_REF = T_REF & " AND ( reference LIKE @T" & i & " "
                End If
                T_REF = T_REF & " OR libelle LIKE @T" & i & " )"
                Cmd.Parameters.AddWithValue("@T" & i, "%" & Dtt(i) & "%")
            Next
            Dim dtt_param As DataTable = Parametre.GetByID(4)
            ' The stored text is placed in the SELECT list as it is, so it must be a valid column
            ' list for Stock.
            Cmd.CommandText = "SELECT " & dtt_param(0)("VALPAR_STRING") & " from Stock " & T_REF & ";"
            Dim Da As New SqlDataAdapter(Cmd)
            Da.Fill(Dt)

        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return Dt
    End Function
    ''' <summary>
    ''' Filters articles of exactly the given Type by partial libelle and famille, and also by
    ''' partial reference when one is given.
    ''' </summary>
    Public Function GET_PRODUIT_BY_LIB_FAM_REF(Libelle As String, Famille As String, Reference As String, Type As String) As DataTable
        Dim Dt As New DataTable
        Dim Cmd As SqlCommand
        Cmd = Principale.con.CreateCommand

        Try
            Cmd.Connection = Principale.con

            Dim T_REF As String = ""
            ' The T-SQL IF chooses the query on the server. An empty or NULL reference drops the
            ' reference condition, so articles with a NULL reference are still found. RTRIM
            ' removes trailing spaces from the inputs only. For example, Libelle "vis", Famille ""
            ' and Reference "" return every article of that Type whose libelle contains "vis" and
            ' whose famille is not NULL.
            T_REF = "  IF @REFERENCE='' OR @REFERENCE IS NULL
                           SELECT *   FROM dbo.Stock WHERE  libelle LIKE '%'+RTRIM(@LIBELLE)+'%' 
                                                            AND   famille LIKE '%'+RTRIM(@FAMILLE)+'%' 
									                        AND [Type]=@TYPE
                          ELSE
                             SELECT *   FROM dbo.Stock WHERE  libelle LIKE '%'+RTRIM(@LIBELLE)+'%' 
	                                                          AND   famille LIKE '%'+RTRIM(@FAMILLE)+'%'  
									                          AND   reference LIKE '%'+RTRIM(@REFERENCE)+'%'
									                          AND [Type]=@TYPE"

            Cmd.CommandText = T_REF
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@Libelle", Libelle)
            Cmd.Parameters.AddWithValue("@Famille", Famille)
            Cmd.Parameters.AddWithValue("@Reference", Reference)
            Cmd.Parameters.AddWithValue("@Type", Type)
            Dim Da As New SqlDataAdapter(Cmd)
            Da.Fill(Dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
        Return Dt
    End Function
    ''' <summary>
    ''' True when at least one CodeBarreSupplimentaire row holds exactly this code, whichever
    ''' article owns it. An error shows a message and returns False, which callers read as no clash.
    ''' </summary>
    Public Function IsSuplimentBarcodeExist(ByVal Texte As String) As Boolean
        Dim Dt As New DataTable
        Dim Cmd As New SqlCommand
        Try
            Cmd.Connection = Principale.con
            Dim dtt_param As DataTable = Parametre.GetByID(4)
            Cmd.CommandText = "  Select count(*)  From dbo.CodeBarreSupplimentaire  Where dbo.CodeBarreSupplimentaire.Codebarre = @Libelle ;"
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@Libelle", Texte)
            Dim nbr As Integer = 0
            nbr = Cmd.ExecuteScalar
            If nbr = 0 Then
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            MsgBox("Invalid" & ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Takes the 14 characters that follow the first "01" in Texte and searches active articles for
    ''' them through GetList. The match is therefore partial, across reference, famille, barcodes
    ''' and libelle. Text without "01" returns an empty table. Fewer than 14 characters after it
    ''' make Substring throw, which shows a message and returns Nothing. For example,
    ''' "0112345678901231" yields "12345678901231".
    ''' </summary>
    Public Function GetByGS1Code(ByVal Texte As String, ByVal IDART As String) As DataTable
        Dim Dt As New DataTable
        Dim Cmd As New SqlCommand
        Try

            If Texte.IndexOf("01") < 0 Then
                Return Dt
            End If
            Dim RR As String = Texte.Substring(Texte.IndexOf("01") + 2, 14)
            Dt = Article.GetList(RR, False, True, False, False, False, False)
        Catch ex As Exception
            MsgBox("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return Dt
    End Function
    ''' <summary>
    ''' Returns articles other than IDART whose main BARCODE equals Texte, each joined to any
    ''' supplementary row of another article carrying the same code. Only when no main barcode
    ''' matches does it fall back to articles that own Texte as a supplementary barcode, returned
    ''' together with that supplementary row.
    ''' </summary>
    Public Function GetByBARCODE(ByVal Texte As String, ByVal IDART As String) As DataTable
        Dim Dt As New DataTable
        Dim Cmd As New SqlCommand
        Try

            Cmd.Connection = Principale.con
            Dim dtt_param As DataTable = Parametre.GetByID(4)
            Cmd.CommandText = " Select * FROM (SELECT * FROM dbo.STOCK  WHERE dbo.STOCK.BARCODE =@Libelle  AND ID <> @IDART)  ST1 LEFT JOIN  ( Select * From dbo.CodeBarreSupplimentaire  Where dbo.CodeBarreSupplimentaire.Codebarre = @Libelle  AND ID_Article <> @IDART) ST2  On ST1.ID = ST2.ID_Article;"
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@Libelle", Texte)
            Cmd.Parameters.AddWithValue("@IDART", IDART)
            Dim Da As New SqlDataAdapter(Cmd)
            Da.Fill(Dt)
            If Dt.Rows.Count() = 0 Then
                ' This fallback fills the same table and runs only when the first query left it
                ' empty; unlike the first query, it excludes no article.
                Cmd.CommandText = "SElECT * FROM  dbo.STOCK LEFT JOIN  dbo.CodeBarreSupplimentaire On dbo.STOCK.ID = dbo.CodeBarreSupplimentaire.ID_Article  WHERE  dbo.CodeBarreSupplimentaire.Codebarre = @Libelle ;"
                Cmd.Parameters.Clear()
                Cmd.Parameters.AddWithValue("@Libelle", Texte)
                Cmd.Parameters.AddWithValue("@IDART", IDART)
                Da = New SqlDataAdapter(Cmd)
                Da.Fill(Dt)
            End If


        Catch ex As Exception
            MsgBox("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return Dt
    End Function
    ''' <summary>
    ''' Each space-separated word of Texte must match, and the matches are combined with AND across
    ''' words. A word matches when it appears in reference, famille, BARCODE or libelle. It also
    ''' matches when it appears in one of the article's supplementary barcodes.
    ''' </summary>
    Public Function GetList(ByVal Texte As String, ByVal Disponible As Boolean, ByVal Actif As Boolean, ByVal all As Boolean, ByVal Bloque As Boolean, ByVal Repture As Boolean, ByVal SeuilAlert As Boolean) As DataTable
        Dim Cmd As New SqlCommand
        Dim Dt As New DataTable
        Try
            Cmd.Connection = Principale.con

            ' Stock conditions are built in order, and later flags replace earlier ones.
            ' SeuilAlert alone gives Qt_Stock <= Min_Stock. Disponible gives Qt_Stock > 0 and
            ' keeps the threshold when SeuilAlert is also set. Repture replaces everything with
            ' Qt_Stock <= 0, so Disponible together with Repture returns only out-of-stock
            ' articles.
            Dim Dispo_Txt As String = ""

            If SeuilAlert Then
                Dispo_Txt = " AND Qt_Stock <= Min_Stock "
            End If
            If Disponible Then
                Dispo_Txt = " AND Qt_Stock > 0 "
                If SeuilAlert Then
                    Dispo_Txt = Dispo_Txt & " AND Qt_Stock <= Min_Stock "
                End If
            End If
            If Repture Then
                Dispo_Txt = " AND Qt_Stock <= 0  "
            End If
            ' Bloque overrides Actif; with neither flag set, active and blocked articles are both
            ' returned.
            Dim isActif_Txt As String = ""
            If Actif Then
                isActif_Txt = " AND PIsActif = 1 "
            End If
            If Bloque Then
                isActif_Txt = " AND PIsActif = 0 "
            End If
            ' Split returns one empty word for an empty Texte, so the loop always runs at least
            ' once. The filter therefore always starts with WHERE, which the " AND ..." stock and
            ' activity conditions appended later rely on. For "vis 12" it produces two bracketed
            ' groups joined by AND, bound to "%vis%" and "%12%".
            Dim Dtt() As String = Split(Texte, " ")
            Dim T_REF As String = ""
            For i = 0 To Dtt.Length - 1
                If i = 0 Then
                    T_REF = " WHERE ( reference LIKE @T" & i & " "
                Else
                    T_REF = T_REF & " AND ( reference LIKE @T" & i & " "
                End If
                T_REF = T_REF & " OR famille LIKE @T" & i & " "
                T_REF = T_REF & " OR BARCODE LIKE @T" & i & " "
                T_REF = T_REF & " OR ID IN (SELECT ID_Article FROM CodeBarreSupplimentaire WHERE CodeBarre  LIKE @T" & i & " )"
                T_REF = T_REF & " OR libelle LIKE @T" & i & " )"
            Next
            If all = False Then
                ' With all False, a fixed display set with derived columns is returned, and NULLIF
                ' turns a zero carton or pallet size into NULL instead of a division error. For
                ' Qt_Stock 120, carton 12 and Qt_Palette 5, Nb Cart. is 10, U/Palet. is 60 and Nb
                ' Palet. is 2. With prix_vente 15 and prix_achat 10, marge is 5 and marge_globale
                ' is 600.
                Cmd.CommandText = "SELECT Stock.ID,BARCODE,Reference as 'REF',famille,Stock.Libelle,unite as 'UNITE',Qt_Stock as 'Qte', Qt_reserve as 'Qte Reservée',(Qt_stock - Qt_reserve) as 'Qte théor.', Qt_Stock/NULLIF(carton,0)  as 'Nb Cart.', Qt_Stock/NULLIF((carton * Qt_Palette),0) as 'Nb Palet.',carton as 'U/Cart',Qt_Palette as 'Cart/ Palet.',(carton * Qt_Palette) as 'U/Palet.',((Qt_Stock/NULLIF(carton,0)) * piece_carton) as 'Piece',prix_vente as 'Prix 1',prix_revendeur as 'Prix 2',prix_3 as 'Prix 3',prix_achat,prix_achat_moyen,(prix_vente - prix_achat) as marge,((prix_vente - prix_achat)*qt_stock) as marge_globale,(prix_revendeur - prix_achat) as marge_2,((prix_revendeur - prix_achat)*qt_stock) as marge_2_globale,(prix_3 - prix_achat) as marge_3,((prix_3 - prix_achat)*qt_stock) as marge_3_globale, TVA,Emplacement,PIsActif as 'Actif', pourcentage,Poids,Poids_net, prix_par_poids,DATEPEREMP,DATEALERT, Type From Stock " & T_REF & Dispo_Txt & isActif_Txt & " ORDER BY LIBELLE ASC ;"
            Else
                ' With all True, every Stock column is returned under the same filters and sort
                ' order.
                Cmd.CommandText = "SELECT * From Stock " & T_REF & " " & Dispo_Txt & isActif_Txt & "  ORDER BY LIBELLE ASC ;"
            End If
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("@Libelle", Texte)
            ' Parameters are bound with the same indexes the earlier loop used to name them, so
            ' @Tn always carries the nth word.
            For i = 0 To Dtt.Length - 1
                Cmd.Parameters.AddWithValue("@T" & i, "%" & Dtt(i) & "%")
            Next
            Dim Da As New SqlDataAdapter(Cmd)
            Da.Fill(Dt)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally

        End Try
        Return Dt
    End Function

End Module
