' Saves the point-of-sale ticket (bon) as a "preparation" document, reloads a saved one into the
' form, and sends a raw command string to the ticket printer. SauvegarderBon checks that a client
' and article lines are present, then creates the record with Effet.Creer or updates it with
' Effet.Modifier. IdTextBox acts as the shared state between the methods: empty means the bon has
' never been stored, filled means later saves modify it. ChargerBon clears the form, fills
' IdTextBox, the number and client labels and the grid from the stored header and lines, then
' recalculates the totals.
Partial Public Class POSForm
    Inherits System.Windows.Forms.Form

#Region "fct"

    ''' <summary>
    ''' Sends a fixed escape-prefixed string, unchanged, to the printer whose name is held in the
    ''' TICKETPRINTER parameter.
    ''' </summary>
    Public Sub OpenCashdrawer()
        Dim data As String = Chr(27) + "p0@@"
        ' Reads VALPAR_STRING from the first row returned for the parameter, so indexing row 0
        ' throws if the parameter does not exist.
        Dim Printer As String = Parametre.GetByDESIGPAR("TICKETPRINTER")(0)("VALPAR_STRING")

        RawPrinter.PrintRaw(Printer, data)
    End Sub

    Private Sub SauvegarderBon()

        ' With no article lines the method returns silently, before any message box is shown.
        If LigneArticles_Grid.Rows.Count = 0 Then
            Exit Sub
        End If

        ' A bon can only be saved once a client id has been placed in id_tiers_lbl.
        If id_tiers_lbl.Text = "" Then
            MsgBox("Vous devez choisir un Client", MsgBoxStyle.Critical)
        ElseIf LigneArticles_Grid.RowCount = 0 Then
            MsgBox("Vous devez choisir au moins un article", MsgBoxStyle.Critical)
        Else
            Dim n = -1
            Dim Num_effet As String
            ' An empty id means the bon has not been stored yet, so a new document is created
            ' instead of updating one.
            If IdTextBox.Text = "" Then

                ' The document number is taken before creation so it can be passed to Effet.Creer
                ' and shown afterwards.
                Num_effet = Numerotation.GetNumEffet("preparation")
                ' The record is created with today's date, type "preparation" and payment "A
                ' TERME", and the grid is passed in so its lines are saved with the header. Val
                ' returns 0 for a non-numeric client id, while Double.Parse throws on text it
                ' cannot read. The returned value is used as the record id.
                LastOrder = Effet.Creer("", "preparation", Num_effet, Now.Date, Val(id_tiers_lbl.Text), Client_lbl.Text, Double.Parse(total_av_remise_dbl.Value), Total_ttc_dbl.Value, "", "A TERME", 0, Total_ttc_dbl.Value, Double.Parse(tiers_Solde_DBL.Value), 0, 0, 0, Double.Parse(Remise_dbl.Value), Observation_txt.Text, "", 0 _
                               , My.Settings.UserName _
                               , 0 _
                               , False _
                               , False _
                               , False _
                               , False _
                               , False _
                               , "" _
                               , "" _
                               , "" _
                               , "" _
                               , "" _
                               , "" _
                               , False _
                               , False _
                               , False _
                               , False _
                               , False _
                               , False _
                               , False _
                               , False _
                               , False _
                               , False _
                               , False _
                               , "" _
                               , False _
                               , "" _
                               , "" _
                               , LigneArticles_Grid _
                               , "", Nothing, "", "", "", "", SOURCE_DEPID, DEST_DEPID, "", "", "", Nothing, Nothing, pos_session_id, Nothing)

                ' Keeping the new id in the form sends every later save of the same bon through
                ' Effet.Modifier, so saving twice does not create a second document.
                IdTextBox.Text = LastOrder

                Num_effet_lbl.Text = Num_effet
            Else
                ' The update keeps the existing number from Num_effet_lbl but resets the date to
                ' today. Here the amount before discount and the client balance go through Val,
                ' which stops at the first non-numeric character, not through Double.Parse.
                Effet.Modifier(IdTextBox.Text _
                               , "" _
                               , "" _
                              , Num_effet_lbl.Text _
                               , Now.Date _
                               , Val(id_tiers_lbl.Text) _
                               , Client_lbl.Text _
                               , Val(total_av_remise_dbl.Value) _
                               , Total_ttc_dbl.Value _
                               , "" _
                               , "A TERME" _
                               , 0 _
                               , Total_ttc_dbl.Value _
                               , Val(tiers_Solde_DBL.Value) _
                               , 0 _
                               , 0 _
                               , 0 _
                               , Double.Parse(Remise_dbl.Value) _
                               , Observation_txt.Text _
                               , "" _
                               , 0 _
                                , My.Settings.UserName _
                               , Nothing _
                               , False _
                               , False _
                               , False _
                               , False _
                               , False _
                               , "" _
                               , "" _
                               , "" _
                               , "" _
                               , "" _
                               , "" _
                               , False _
                               , False _
                               , False _
                               , False _
                               , False _
                               , False _
                               , False _
                               , False _
                               , False _
                               , False _
                               , False _
                               , "" _
                               , False _
                               , "" _
                               , "" _
                               , LigneArticles_Grid, "", Nothing, "", "", "", "", SOURCE_DEPID, DEST_DEPID, "", "", "", Nothing, Nothing, pos_session_id, Nothing)

            End If

            ' The beep is reached only after a create or an update, never after a validation
            ' message.
            Beep()

        End If

    End Sub

    ''' <summary>
    ''' Loads the document whose id is EFFETID, replacing whatever bon the form currently shows.
    ''' </summary>
    Private Sub ChargerBon(ByVal EFFETID As String)
        Dim Row As DataGridViewRow

        Dim datasource As DataTable

        Dim Ligne_Datasource As DataTable

        ' Clearing first stops the loaded lines from being added to rows left over from the
        ' previous bon.
        ViderLeBon()


        datasource = Effet.GetEffetByID(EFFETID)

        ' The lines are looked up by the ID of the first header row, so an unknown EFFETID throws
        ' here.
        Ligne_Datasource = Effet.Get_Ligne_Effet_ByID(datasource(0)("ID"))

        IdTextBox.Text = datasource(0)("ID")
        Num_effet_lbl.Text = datasource(0)("num_effet")
        id_tiers_lbl.Text = datasource(0)("id_tiers")

        ' Calls METTRE_ATTENTE with False for the loaded id, so that flag is cleared whenever the
        ' bon is reopened.
        If IdTextBox.Text <> "" Then
            Effet.METTRE_ATTENTE(IdTextBox.Text, False)
        End If

        ' The number of decimals used below to round the tax and TTC amounts that have to be
        ' computed.
        Dim DIGITS As Integer = Parametre.GetByDESIGPAR("TTC precision")(0)("VALPAR")

        For l = 0 To Ligne_Datasource.Rows.Count - 1

            LigneArticles_Grid.Rows.Add()

            ' Rows.Add appends at the end, so the last row is the one just added.
            Row = LigneArticles_Grid.Rows(LigneArticles_Grid.RowCount - 1)

            ' The line number is 1-based: after the first row is added RowCount is 1.
            Row.Cells("num").Value = LigneArticles_Grid.RowCount
            Row.Cells("id_article").Value = Ligne_Datasource(l)("id_article")
            Row.Cells("reference").Value = Ligne_Datasource(l)("reference")
            Row.Cells("designation").Value = Ligne_Datasource(l)("designation")
            Row.Cells("quantite").Value = Ligne_Datasource(l)("quantite")
            Row.Cells("prix_u").Value = Ligne_Datasource(l)("prix_u")
            Row.Cells("tva").Value = Ligne_Datasource(l)("tva")
            Row.Cells("ris").Value = Ligne_Datasource(l)("ris")
            Row.Cells("ris_chiffre").Value = Ligne_Datasource(l)("ris_chiffre")
            Row.Cells("montant_ht").Value = Ligne_Datasource(l)("montant_ht")
            Row.Cells("benefice").Value = Ligne_Datasource(l)("marge")
            Row.Cells("pourcentage_marge").Value = Ligne_Datasource(l)("pourcentage_marge")
            Row.Cells("Unite").Value = Ligne_Datasource(l)("UNITE")
            Row.Cells("Poids").Value = Ligne_Datasource(l)("Poids")
            Row.Cells("Carton").Value = Ligne_Datasource(l)("Carton")
            Row.Cells("CodeBarre").Value = Ligne_Datasource(l)("CodeBarre")
            Row.Cells("Palette").Value = Ligne_Datasource(l)("Palette")
            Row.Cells("PMP").Value = Ligne_Datasource(l)("PMP")
            Row.Cells("U_Carton").Value = Ligne_Datasource(l)("U_Carton")
            Row.Cells("Cart_Palet").Value = Ligne_Datasource(l)("Cart_Palet")
            Row.Cells("U_Poids").Value = Ligne_Datasource(l)("U_Poids")
            ' If TTC is null it is rebuilt as montant_ht plus the rounded tax. For example, with
            ' montant_ht 100, tva 19 and DIGITS 2, the tax is Round(1900 / 100, 2) = 19 and TTC is
            ' 119.
            Row.Cells("TTC").Value = If(IsDBNull(Ligne_Datasource(l)("TTC")), Ligne_Datasource(l)("montant_ht") + Math.Round((Ligne_Datasource(l)("montant_ht") * Ligne_Datasource(l)("tva")) / 100, DIGITS), Ligne_Datasource(l)("TTC"))
            ' This uses the same rounded formula as the TTC fallback, so for rebuilt lines TTC
            ' equals montant_ht plus MONTANT_TVA.
            Row.Cells("MONTANT_TVA").Value = If(IsDBNull(Ligne_Datasource(l)("MONTANT_TVA")), Math.Round((Ligne_Datasource(l)("montant_ht") * Ligne_Datasource(l)("tva")) / 100, DIGITS), Ligne_Datasource(l)("MONTANT_TVA"))
            Row.Cells("preparer").Value = Ligne_Datasource(l)("PREPARER")
            ' Each loaded row keeps the id of its stored line, and to_update is set to "ok" for
            ' it.
            Row.Cells("IDLigne").Value = Ligne_Datasource(l)("ID") : Row.Cells("to_update").Value = "ok"

        Next

        ' The totals are recomputed from the grid rows that were just filled, not read from the
        ' stored header.
        CalculeTotale()
    End Sub

#End Region

End Class
