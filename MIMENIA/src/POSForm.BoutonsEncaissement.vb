Imports System.IO
Imports Pos_Butt
Partial Public Class POSForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Vide le bon en cours et remet le client "Comptoir".
    ''' </summary>
    Private Sub ViderLeBon()
        ' Clearing the rows first means the CalculeTotale call at the end sees an empty grid and
        ' sets every footer total to 0.
        LigneArticles_Grid.Rows.Clear()
        ' An empty IdTextBox marks the sale as not saved yet. With it empty, Ebcaisser_btn_Click
        ' creates a new document instead of modifying one, and Vider_btn_Click asks for
        ' confirmation instead of deleting.
        IdTextBox.Text = ""
        Observation_txt.Text = ""
        Recherche_txt.Text = ""
        Qte_Input.Value = 1
        Prix_Input.Value = 0
        Dim dt As DataTable = Tiers.GetBynom("Client", "Comptoir", "", "")
        ' Setting the id fires id_tiers_lbl_TextChanged, which fills the name and balance. If the
        ' label already holds that id, no event fires. If no "Comptoir" client is found, the
        ' previous customer stays.
        If dt.Rows.Count > 0 Then id_tiers_lbl.Text = dt(0)("id")
        CalculeTotale()
    End Sub

    ''' <summary>
    ''' Remplit les boutons produits (PosButt) avec les boutons du groupe de favoris FAVID, au prix
    ''' du mode de prix courant.
    ''' </summary>
    Private Sub CHARGER_BTNS(ByVal FAVID As String)
        ' Rows are matched to buttons by position: the i-th control of FlowLayoutPanel1 gets the
        ' i-th row.
        Dim BTN_Table As DataTable = POS.Charger_BTN_by_FAVID(FAVID)
        Dim i As Integer = 0
        ' The loop variable casts each control, so FlowLayoutPanel1 must hold only PosButt
        ' controls. Every button is reset first, so with 25 buttons and 10 rows the last 15 stay
        ' empty. Rows past the last button are not shown.
        For Each ctrl As PosButt In FlowLayoutPanel1.Controls
            ctrl.Initialiser()
            If i < BTN_Table.Rows.Count Then
                Dim PRIX As Double = 0, STOCK_DBL As Double = 0, IMAGE_DATA As Image = Nothing
                ' An empty PRODID skips the article lookup, so the button still shows its label
                ' but with price 0, stock 0 and no image.
                Dim PROD_Table As DataTable = If(BTN_Table(i)("PRODID").ToString = "", Nothing, Article.GetArticleByID(BTN_Table(i)("PRODID")))
                If PROD_Table IsNot Nothing AndAlso PROD_Table.Rows.Count > 0 Then
                    ' The price follows the price mode held in ModePrix_btn.Tag at the time the
                    ' group is loaded.
                    PRIX = GetProduitStandardPrice(BTN_Table(i)("PRODID"), ModePrix_btn.Tag)
                    STOCK_DBL = PROD_Table(0)("Qt_stock")
                    ' The stored image bytes are decoded through a MemoryStream. A DBNull image
                    ' leaves the button without a picture.
                    If Not IsDBNull(PROD_Table(0)("PRIMAGE")) Then IMAGE_DATA = Image.FromStream(New MemoryStream(CType(PROD_Table(0)("PRIMAGE"), Byte())))
                End If
                ctrl.SetValues(BTN_Table(i)("PRODID").ToString, BTN_Table(i)("libelle").ToString, PRIX, IMAGE_DATA, STOCK_DBL, FAVID, BTN_Table(i)("BTNID").ToString)
            End If
            i += 1
        Next
    End Sub

    Private Sub FAV_x_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FAV_1_btn.Click, FAV_2_btn.Click, FAV_3_btn.Click, FAV_4_btn.Click, FAV_5_btn.Click, FAV_6_btn.Click
        ' Only a positive Tag reloads the product buttons. ComptoirForm_Load sets that Tag from a
        ' FAVID.
        If sender.Tag > 0 Then CHARGER_BTNS(sender.Tag)
    End Sub

    Private Sub PosButt1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PosButt1.Click, PosButt2.Click, PosButt3.Click, PosButt4.Click, PosButt5.Click, PosButt6.Click, PosButt7.Click, PosButt8.Click, PosButt9.Click, PosButt10.Click, PosButt11.Click, PosButt12.Click, PosButt13.Click,
        PosButt14.Click, PosButt15.Click, PosButt16.Click, PosButt17.Click, PosButt18.Click, PosButt19.Click, PosButt20.Click, PosButt21.Click, PosButt22.Click, PosButt23.Click, PosButt24.Click, PosButt25.Click
        ' Each click adds one unit at the promotion price for the current mode. Ajouter_Ligne
        ' merges it into an existing row when the article and unit price match.
        If sender.GetPROID() <> "" Then Ajouter_Ligne(1, Article.GetProduitPromotionPrice(sender.GetPROID(), ModePrix_btn.Tag), sender.GetPROID())
    End Sub

    Private Sub PROD_BTN_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PROD_BTN_1_btn.Click, PROD_BTN_2_btn.Click, PROD_BTN_3_btn.Click, PROD_BTN_4_btn.Click, PROD_BTN_5_btn.Click, PROD_BTN_6_btn.Click, PROD_BTN_7_btn.Click, PROD_BTN_8_btn.Click,
        PROD_BTN_9_btn.Click, PROD_BTN_10_btn.Click, PROD_BTN_11_btn.Click, PROD_BTN_12_btn.Click, PROD_BTN_13_btn.Click, PROD_BTN_14_btn.Click, PROD_BTN_15_btn.Click, PROD_BTN_16_btn.Click, PROD_BTN_17_btn.Click,
        PROD_BTN_18_btn.Click, PROD_BTN_19_btn.Click, PROD_BTN_20_btn.Click, PROD_BTN_21_btn.Click, PROD_BTN_22_btn.Click, PROD_BTN_23_btn.Click, PROD_BTN_24_btn.Click, PROD_BTN_25_btn.Click
        ' Here the Tag holds the article ID itself. The quantity and pricing are the same as for
        ' the PosButt buttons.
        If sender.Tag > 0 Then Ajouter_Ligne(1, Article.GetProduitPromotionPrice(sender.Tag, ModePrix_btn.Tag), sender.Tag)
    End Sub

    ''' <summary>
    ''' Both panels are resized together: this panel's button height also sets the height of
    ''' FlowLayoutPanel2.
    ''' </summary>
    Private Sub FlowLayoutPanel1_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles FlowLayoutPanel1.Resize
        Dim h As Integer = 0
        For Each b As PosButt In FlowLayoutPanel1.Controls
            ' This lays the buttons out in a 5 × 5 grid. The Double result is rounded when
            ' assigned to Integer; e.g. a 510-pixel width gives 500 / 5 − 1 = 99.
            b.Width = (FlowLayoutPanel1.Width - 10) / 5 - 1
            b.Height = (FlowLayoutPanel1.Height - 10) / 5
            h = b.Height
        Next
        ' Changing this height fires FlowLayoutPanel2_Resize, which resizes the favourite buttons
        ' to the new height.
        FlowLayoutPanel2.Height = h
    End Sub

    Private Sub FlowLayoutPanel2_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles FlowLayoutPanel2.Resize
        For Each c As Control In FlowLayoutPanel2.Controls
            ' The six favourite buttons share one row; e.g. a 610-pixel width gives 600 / 6 − 1 =
            ' 99 each.
            c.Width = (FlowLayoutPanel2.Width - 10) / 6 - 1
            c.Height = FlowLayoutPanel2.Height - 10
        Next
    End Sub

    Private Sub ModePrix_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ModePrix_btn.Click
        ' The mode cycles Détail → Demi-gros → Gros → Détail, and any other Tag value starts over
        ' at Détail. The total's background colour shows the active mode.
        Select Case ModePrix_btn.Tag
            Case "Détail" : ModePrix_btn.Tag = "Demi-gros" : Total_ttc_dbl.DisabledBackColor = Color.Lavender
            Case "Demi-gros" : ModePrix_btn.Tag = "Gros" : Total_ttc_dbl.DisabledBackColor = Color.Pink
            Case Else : ModePrix_btn.Tag = "Détail" : Total_ttc_dbl.DisabledBackColor = Color.White
        End Select
        ' Only lines added afterwards use the new mode. Existing lines and the product buttons
        ' already shown keep their earlier prices, since nothing here reprices them.
        ModePrix_btn.Text = "Mode de prix" & vbNewLine & ModePrix_btn.Tag
    End Sub

    Private Sub NewProduct_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewProduct_btn.Click
        ' The privilege is checked for the user name kept in the settings. Without it, only the
        ' refusal message is shown.
        If Not ProfilesModule.Test_Previlege(My.Settings.UserName, "PArticlesCreate") Then
            MsgBox(My.Settings.NonAutorise)
            Exit Sub
        End If
        Dim frm As New ProduitForm()
        ' Tag is 0 here and 1 in EditProduct_btn_Click; ProduitForm receives the Tag before it is
        ' shown.
        frm.Tag = 0
        frm.ShowDialog()
    End Sub

    Private Sub EditProduct_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EditProduct_btn.Click
        If Not ProfilesModule.Test_Previlege(My.Settings.UserName, "PArticlesEdit") Then
            MsgBox(My.Settings.NonAutorise)
            Exit Sub
        End If
        ' The article to edit comes from the id_article cell of the current grid line, so this
        ' does nothing when no line is selected.
        If LigneArticles_Grid.CurrentRow Is Nothing Then Exit Sub
        Dim frm As New ProduitForm
        ' Both stock inputs are read-only, so stock quantities cannot be changed from the counter.
        frm.Qt_StockDoubleInput.IsInputReadOnly = True
        frm.Qt_Stock_facDoubleInput.IsInputReadOnly = True
        frm.Tag = 1
        LoadForm(frm, Article.GetArticleByID(LigneArticles_Grid.CurrentRow.Cells("id_article").Value))
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Tiroir-caisse (F5) : par l'imprimante ticket, sinon "o" sur le port DRAWER_SERIAL_PORT.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX1.Click
        Try
            ' A non-empty TICKETPRINTER parameter opens the drawer through the printer. Otherwise
            ' the serial port is used, but only if its name is among the machine's port names.
            If Parametre.GetByDESIGPAR("TICKETPRINTER")(0)("VALPAR_STRING").ToString <> "" Then
                OpenCashdrawer()
            ElseIf My.Computer.Ports.SerialPortNames.Contains(Parametre.GetByDESIGPAR("DRAWER_SERIAL_PORT")(0)("VALPAR_STRING").ToString) Then
                ' Using closes the port right after the single "o" is written. Any exception is
                ' swallowed, including a missing parameter row or a busy port, and the drawer
                ' simply stays shut.
                Using prt As New IO.Ports.SerialPort(Parametre.GetByDESIGPAR("DRAWER_SERIAL_PORT")(0)("VALPAR_STRING").ToString)
                    prt.Open()
                    prt.Write("o")
                End Using
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MettreAttente_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MettreAttente_btn.Click
        ' The sale is put on hold only if IdTextBox holds an id after SauvegarderBon. Otherwise
        ' nothing more happens.
        SauvegarderBon()
        If IdTextBox.Text <> "" Then
            Effet.METTRE_ATTENTE(IdTextBox.Text, True)
            ' The next delivery number is shown before the sale is cleared for the next customer.
            Num_effet_lbl.Text = Numerotation.GetNumEffet("Bon de livraison")
            ViderLeBon()
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' Bons en attente : le bon en cours est sauvegardé et mis en attente avant de charger le bon
    ''' choisi.
    ''' </summary>
    Private Sub ButtonX11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX11.Click
        Dim f As New BonAttenteForm
        f.current_preparation = IdTextBox.Text
        f.ShowDialog()
        ' Closing the dialog without a selection leaves the current sale untouched and unsaved.
        If Not f.sELECTIONNER Then Exit Sub
        ' Only a current sale that has lines is saved and put on hold. An empty one is dropped
        ' when the chosen sale loads.
        If LigneArticles_Grid.RowCount > 0 Then
            SauvegarderBon()
            If IdTextBox.Text <> "" Then Effet.METTRE_ATTENTE(IdTextBox.Text, True)
        End If
        ' The selected sale is loaded from the ID cell of the dialog's current row.
        ChargerBon(f.ArticleGridView.CurrentRow.Cells("ID").Value)
    End Sub

    Private Function ChoisirClient() As Boolean
        Dim f As New ChoixClientForm
        ' Hiding the other buttons turns the client list into a pure picker.
        f.Sortir_btn.Visible = False
        f.Supprimer_btn.Visible = False
        f.Edit_btn.Visible = False
        f.Select_btn.Visible = True
        f.TYPETIERS = "CLIENT"
        f.ShowDialog(Me)
        ' Setting the id fires id_tiers_lbl_TextChanged, which reads the name and balance from the
        ' database. The next two lines then overwrite them with the grid's values.
        If f.selectionner Then
            id_tiers_lbl.Text = f.TiersDataGridViewX.CurrentRow.Cells("id").Value
            Client_lbl.Text = f.TiersDataGridViewX.CurrentRow.Cells("nom").Value
            tiers_Solde_DBL.Value = f.TiersDataGridViewX.CurrentRow.Cells("Solde").Value
        End If
        ' Ebcaisser_btn_Click uses this result to stop when no client is chosen.
        Return f.selectionner
    End Function

    Private Sub ListeClients_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ListeClients_btn.Click
        ChoisirClient()
    End Sub

    ''' <summary>
    ''' Encaissement (F10) : un bon déjà sauvegardé (préparation reprise) devient bon de livraison.
    ''' </summary>
    Private Sub Ebcaisser_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Ebcaisser_btn.Click
        ' Payment needs at least one line with a non-zero quantity. An empty grid, or lines that
        ' are all zero, shows the message and stops.
        If Not LigneArticles_Grid.Rows.Cast(Of DataGridViewRow).Any(Function(r) r.Cells("quantite").Value <> 0) Then
            Dim fmsg As New MsgBoxForm
            fmsg.Entete_lbl.Text = "Montant non accepté"
            fmsg.Texte_lbl.Text = "Le montant doit etre >= 0"
            fmsg.Button_Abort.Enabled = False
            fmsg.ShowDialog()
            Exit Sub
        End If
        ' When DIRECT_PAYEMENT is off, a client must be picked, and cancelling the picker stops
        ' the payment. When it is on, the current client is kept, "Comptoir" by default.
        If Not Parametre.GetByDESIGPAR("DIRECT_PAYEMENT")(0)("VALPAR_BIT") AndAlso Not ChoisirClient() Then Exit Sub

        Dim f As New FormEncaisserTPV
        f.Imprimer_Check.Checked = Parametre.GetByDESIGPAR("IMPRIMER TICKET")(0)("VALPAR_BIT")
        f.Total_dbl.Value = Total_ttc_dbl.Value
        ' The balance is re-read from the database rather than taken from tiers_Solde_DBL. The new
        ' balance adds the total; e.g. 50 + 216 = 266.
        f.Solde_dbl.Value = Tiers.GetTiersByID(id_tiers_lbl.Text)(0)("solde")
        f.NouveauSolde_dbl.Value = f.Solde_dbl.Value + Total_ttc_dbl.Value
        ' With GLOBAL_PAYEMENT on, the amount given starts equal to the total.
        If Parametre.GetByDESIGPAR("GLOBAL_PAYEMENT")(0)("VALPAR_BIT") Then f.donne_dbl.Value = Total_ttc_dbl.Value
        ' Cancelling here leaves nothing saved and the sale still on screen.
        If f.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub

        ' An unsaved sale becomes a new delivery note. A saved one (held or reloaded) is converted
        ' and updated in place.
        If IdTextBox.Text = "" Then
            Dim N As String = Numerotation.GetNumEffet("Bon de livraison")
            Num_effet_lbl.Text = N
            ' Creer returns the document id kept in LastOrder. That id is used for the payment
            ' link, the ticket print and Preview_btn.
            LastOrder = Effet.Creer("", "Bon de livraison", N, Now, Val(id_tiers_lbl.Text), Client_lbl.Text, Val(total_av_remise_dbl.Value), Total_ttc_dbl.Value, "", "A TERME", 0, Total_ttc_dbl.Value, Val(tiers_Solde_DBL.Value), 0, 0, 0, Double.Parse(Remise_dbl.Value), Observation_txt.Text, "", 0, My.Settings.UserName, 0, False, False, False, False, False, "", "", "", "", "", "", False, False, False, False, False, False, False, False, False, False, False, "", False, "", "", LigneArticles_Grid, "", 0, "", "", "", "", SOURCE_DEPID, DEST_DEPID, "", "", "", f.donne_dbl.Value, f.rendu_dbl.Value, pos_session_id, Nothing)
        Else
            ' The existing document gets a fresh delivery number, is released from hold, and the
            ' numbering counter is advanced.
            Effet.ChangeEffetType(IdTextBox.Text, "Bon de livraison")
            Num_effet_lbl.Text = Numerotation.GetNumEffet("Bon de livraison")
            Effet.Modifier(IdTextBox.Text, "", "Bon de livraison", Num_effet_lbl.Text, Now, Val(id_tiers_lbl.Text), Client_lbl.Text, Val(total_av_remise_dbl.Value), Total_ttc_dbl.Value, "", "A TERME", 0, Total_ttc_dbl.Value, Val(tiers_Solde_DBL.Value), 0, 0, 0, Double.Parse(Remise_dbl.Value), Observation_txt.Text, "", 0, My.Settings.UserName, 0, False, False, False, False, False, "", "", "", "", "", "", False, False, False, False, False, False, False, False, False, False, False, "", False, "", "", LigneArticles_Grid, "", 0, "", "", "", "", SOURCE_DEPID, DEST_DEPID, "", "", "", f.donne_dbl.Value, f.rendu_dbl.Value, pos_session_id, Nothing)
            Effet.METTRE_ATTENTE(IdTextBox.Text, False)
            Effet.IncrementeNumero("Bon de livraison")
            LastOrder = IdTextBox.Text
        End If

        ' Montant gardé en caisse : donné moins rendu ; négatif ou nul, c'est un décaissement.
        Dim paiment As Double = f.donne_dbl.Value - f.rendu_dbl.Value
        ' A positive amount is recorded as a cash receipt with sign 1. Otherwise the negated
        ' amount is recorded with sign −1. For example, given 200 and change 250 gives −50, which
        ' becomes a Décaissement of 50. An amount of 0 records a Décaissement of 0.
        If paiment > 0 Then
            ReglementModule.Creer("Encaissement", Now.Date, "Caisse", "Encaissement Comptoir " & Num_effet_lbl.Text, Num_effet_lbl.Text, Client_lbl.Text, "ESPECE", "", id_tiers_lbl.Text, "", "", "", "", LastOrder, 1, paiment, My.Settings.UserName)
        Else
            ReglementModule.Creer("Décaissement", Now.Date, "Caisse", "Décaissement Comptoir " & Num_effet_lbl.Text, Num_effet_lbl.Text, Client_lbl.Text, "ESPECE", "", id_tiers_lbl.Text, "", "", "", "", LastOrder, -1, -paiment, My.Settings.UserName)
        End If
        ' The ticket prints only when the box is ticked and a document id exists.
        If f.Imprimer_Check.Checked And LastOrder <> "" Then ImpressionModule.imprimer_Effet("TICKET", LastOrder)
        ' The drawer handler is reused directly, so its printer-or-serial choice and silent
        ' failure apply here too.
        If Parametre.GetByDESIGPAR("OPEN_DRAWER")(0)("VALPAR_BIT") Then ButtonX1_Click(sender, e)
        ViderLeBon()
        Beep()
        ' After clearing, the held-sales dialog opens automatically whenever any held VENTE
        ' documents remain.
        If Effet.GetListEnAttente("VENTE", "").Rows.Count > 0 Then ButtonX11_Click(sender, e)
    End Sub

    Private Sub Preview_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Preview_btn.Click
        ' LastOrder survives ViderLeBon, so this reprints the last paid ticket.
        If LastOrder <> "" Then ImpressionModule.imprimer_Effet("TICKET", LastOrder)
    End Sub

    Private Sub Quantite_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Quantite_btn.Click
        If LigneArticles_Grid.RowCount = 0 Then Exit Sub
        Dim f As New QuantiteForm
        ' Appending "" lets Val turn Nothing or DBNull cells into 0. Units per carton and cartons
        ' per pallet let the dialog derive cartons and pallets.
        f.Carto = Val(LigneArticles_Grid.CurrentRow.Cells("U_Carton").Value & "")
        f.Palet = Val(LigneArticles_Grid.CurrentRow.Cells("Cart_Palet").Value & "")
        f.Qte_Input.Value = Val(LigneArticles_Grid.CurrentRow.Cells("Quantite").Value & "")
        f.First_load = False
        f.ShowDialog()
        If f.Valider Then
            ' The quantity, cartons and pallets come back together, and the totals are recomputed.
            LigneArticles_Grid.CurrentRow.Cells("Quantite").Value = f.Qte_Input.Value
            LigneArticles_Grid.CurrentRow.Cells("Carton").Value = f.Carton_dbl.Value
            LigneArticles_Grid.CurrentRow.Cells("Palette").Value = f.Palette_dbl.Value
            CalculeTotale()
        End If
    End Sub

    Private Sub Prix_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Prix_btn.Click
        If LigneArticles_Grid.RowCount = 0 Then Exit Sub
        Dim f As New PrixForm
        ' An edited unit price also affects merging: Ajouter_Ligne merges only rows with an equal
        ' prix_u, so this article added later at its normal price gets a new row.
        f.Prix_Input.Value = Val(LigneArticles_Grid.CurrentRow.Cells("Prix_u").Value & "")
        f.ShowDialog()
        If f.Valider Then
            LigneArticles_Grid.CurrentRow.Cells("Prix_u").Value = f.Prix_Input.Value
            CalculeTotale()
        End If
    End Sub

    Private Sub Remise_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Remise_btn.Click
        If LigneArticles_Grid.RowCount = 0 Then Exit Sub
        Dim f As New RemiseForm
        ' prix_u is passed both to the input and to the form field, so the dialog can convert
        ' between percentage and amount.
        f.Prix_Input_dbl.Value = Val(LigneArticles_Grid.CurrentRow.Cells("prix_u").Value & "")
        f.prix_u = f.Prix_Input_dbl.Value
        f.Pourcentage_dbl.Value = Val(LigneArticles_Grid.CurrentRow.Cells("ris").Value & "")
        f.RemiseMontant_dbl.Value = Val(LigneArticles_Grid.CurrentRow.Cells("RIS_CHIFFRE").Value & "")
        f.ShowDialog()
        If f.valider Then
            LigneArticles_Grid.CurrentRow.Cells("Ris").Value = f.Pourcentage_dbl.Value
            ' CalculeTotale recomputes RIS_CHIFFRE from prix_u × ris / 100, so the percentage is
            ' the value that lasts; e.g. ris 10 on prix_u 100 gives 10.
            LigneArticles_Grid.CurrentRow.Cells("RIS_CHIFFRE").Value = f.RemiseMontant_dbl.Value
            CalculeTotale()
        End If
    End Sub

    Private Sub Designation_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Designation_btn.Click
        If LigneArticles_Grid.RowCount = 0 Then Exit Sub
        Dim f As New DesignationForm
        f.Designation_txt.Text = LigneArticles_Grid.CurrentRow.Cells("designation").Value & ""
        f.ShowDialog()
        ' The designation is only a label on the line, so no totals are recomputed.
        If f.valider Then LigneArticles_Grid.CurrentRow.Cells("designation").Value = f.Designation_txt.Text
    End Sub

    Private Sub UpDown_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UpLigne_btn.Click, DownLine_btn.Click
        If LigneArticles_Grid.RowCount = 0 Then Exit Sub
        ' Up subtracts one from the row index and Down adds one.
        Dim i As Integer = LigneArticles_Grid.CurrentRow.Index + If(sender Is UpLigne_btn, -1, 1)
        ' A move past either end is ignored; e.g. Up on the first row gives −1 and nothing
        ' changes.
        If i >= 0 And i < LigneArticles_Grid.RowCount Then LigneArticles_Grid.CurrentCell = LigneArticles_Grid.Rows(i).Cells("quantite")
    End Sub

    ''' <summary>
    ''' Annuler (F7) : un bon sauvegardé est supprimé, sinon la confirmation est demandée.
    ''' </summary>
    Private Sub Vider_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Vider_btn.Click
        ' A saved sale is deleted in the database first. If Supprimer returns False, the sale
        ' stays on screen.
        If IdTextBox.Text <> "" Then
            If Not Effet.Supprimer(IdTextBox.Text) Then Exit Sub
        Else
            Dim fmsg As New MsgBoxForm
            fmsg.Entete_lbl.Text = "Annuler le bon en cours"
            fmsg.Texte_lbl.Text = "Voullez-vous vraiment annuler le bon en cours ?"
            If fmsg.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        End If
        ViderLeBon()
    End Sub

    Private Sub DeleteLigen_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteLigen_btn.Click
        If LigneArticles_Grid.CurrentRow Is Nothing Then Exit Sub
        Dim fmsg As New MsgBoxForm
        fmsg.Entete_lbl.Text = "Suppression de ligne"
        fmsg.Texte_lbl.Text = "Voulez-vous vraiment supprimer cette ligne ?"
        ' Only confirmation removes the row. CalculeTotale then renumbers the remaining rows from
        ' 1.
        If fmsg.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        LigneArticles_Grid.Rows.Remove(LigneArticles_Grid.CurrentRow)
        CalculeTotale()
    End Sub

    Private Sub ListeArticle_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ListeArticle_btn.Click
        Dim f As New ComptoirListProduct()
        f.Owner = Me
        ' The list opens already filtered with the text typed in the search box.
        f.Recherche_txt.Text = Recherche_txt.Text
        f.ShowDialog()
        If f.sELECTIONNER And f.ArticleGridView.RowCount > 0 Then
            Dim r As DataGridViewRow = f.ArticleGridView.CurrentRow
            ' The price column follows the mode: Gros → "Prix 3", Demi-gros → "Prix 2", anything
            ' else → "Prix 1". These are list prices, whereas the buttons and barcode scans use
            ' the promotion price.
            Ajouter_Ligne(1, r.Cells(If(ModePrix_btn.Tag = "Gros", "Prix 3", If(ModePrix_btn.Tag = "Demi-gros", "Prix 2", "Prix 1"))).Value, r.Cells("ID").Value)
        End If
        ' The form is disposed here because a form shown with ShowDialog is not disposed when it
        ' closes.
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Code-barres scanné (Entrée) : l'article est ajouté avec la quantité et le prix saisis, ou son
    ''' prix du mode courant.
    ''' </summary>
    Private Sub Recherche_txt_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Recherche_txt.KeyUp
        ' Only Enter with a non-empty search field triggers a lookup.
        If e.KeyCode <> Keys.Enter Or Recherche_txt.Text = "" Then Exit Sub
        Dim dt As DataTable = Article.GetByBARCODE(Recherche_txt.Text, -1)
        ' An unknown barcode beeps and clears the field but keeps the typed quantity and price for
        ' the next scan.
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            Beep()
            Recherche_txt.Text = ""
            Exit Sub
        End If
        ' A typed price above 0 overrides the mode's promotion price; e.g. quantity 3 with price 0
        ' adds 3 units at the promotion price. Ajouter_Ligne then resets the quantity to 1 and the
        ' price to 0.
        Ajouter_Ligne(Qte_Input.Value, If(Prix_Input.Value > 0, Prix_Input.Value, Article.GetProduitPromotionPrice(dt(0)("ID"), ModePrix_btn.Tag)), dt(0)("ID"))
    End Sub

    Private Sub Saisie_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Qte_Input.KeyUp, Prix_Input.KeyUp
        ' Enter in the quantity or price input moves focus to the search box, so the next scan
        ' uses those values.
        If e.KeyCode = Keys.Enter Then Recherche_txt.Focus()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        Timer1.Stop()
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SimpleButton3.Click
        ' Closing raises FormClosing, which asks for confirmation before the window closes.
        Me.Close()
    End Sub

    Private Sub id_tiers_lbl_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles id_tiers_lbl.TextChanged
        ' A non-numeric text is ignored, such as the empty id set while clearing.
        If Not IsNumeric(id_tiers_lbl.Text) Then Exit Sub
        Dim t As DataTable = Tiers.GetTiersByID(id_tiers_lbl.Text)
        If t.Rows.Count = 0 Then Exit Sub
        Client_lbl.Text = t(0)("nom")
        ' The balance and its label are hidden for the walk-in customer, whether written
        ' "comptoir" or "Comptoir".
        tiers_Solde_DBL.Visible = Not (Client_lbl.Text = "comptoir" Or Client_lbl.Text = "Comptoir")
        Solde_lbl.Visible = tiers_Solde_DBL.Visible
        tiers_Solde_DBL.Value = t(0)("Solde")
    End Sub

    Private Sub Vide_Event(ByVal sender As Object, ByVal e As EventArgs) Handles LigneArticles_Grid.CellClick, LigneArticles_Grid.CellContentClick, Panel11.Paint, FlowLayoutPanel1.Paint, FlowLayoutPanel2.Paint, PosButt1.Load,
        Recherche_txt.TextChanged, Qte_Input.ValueChanged, Prix_Input.ValueChanged

    End Sub
End Class
