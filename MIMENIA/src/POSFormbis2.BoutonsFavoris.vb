' Builds the grid of favourite product buttons and handles the point-of-sale screen's toolbar
' actions on a partial form. CHARGER_BTNS fills the buttons of one favourites page, using the
' price column chosen by the price-mode button's Tag. That Tag is also read by the button clicks
' and the return flow when they add ticket lines through Ajouter_Ligne. The context menu stores
' the clicked button in BTN, and the link-product dialog reads it later, so Opening must run
' first. Other handlers open dialogs, resize the button panels, set the cash drawer and adjust
' carton quantities on the selected ticket line.
Partial Public Class POSFormbis2
    Inherits System.Windows.Forms.Form

    Private Sub CHARGER_BTNS(FAVID As String)


        ' The table holds one row per button slot of the favourites page; rows are read by
        ' position, so row 0 goes to the first button in the panel.
        Dim ds As New DataTable
        ds = POS.Charger_BTN_by_FAVID(FAVID)

        Dim bb As New Pos_Butt.PosButt
        ' Every button is reset first, so slots with no row keep a blank state; the loop needs
        ' every control in FlowLayoutPanel1 to be a PosButt.
        For Each bb In FlowLayoutPanel1.Controls
            bb.Initialiser()
        Next


        Dim bt As New Pos_Butt.PosButt


        'cherche id product

        Dim prix As Double = 0
        Dim Ds_tmp As DataTable
        Dim Qt_st As Double = 0
        'cherche image produit
        Dim Img As Image
        ' The counter is 1-based while rows are 0-based, hence i - 1; with 25 buttons and 10 rows,
        ' buttons 1 to 10 are filled and 11 to 25 stay reset.
        Dim i As Integer = 1
        For Each bt In FlowLayoutPanel1.Controls

            Qt_st = 0
            prix = 0
            Img = Nothing
            If ds.Rows.Count >= i Then

                ' A row with an empty PRODID skips the lookup but still reaches SetValues, with
                ' price 0, no image and stock 0.
                If (ds.Rows(i - 1).Item("PRODID") = "") Then

                Else

                    Ds_tmp = Article.GetArticleByID(ds.Rows(i - 1).Item("PRODID"))

                    If (Ds_tmp.Rows.Count > 0) Then
                        ' The price column follows the mode: Détail uses prix_vente, Demi-gros
                        ' uses prix_revendeur and Gros uses prix_3; any other Tag leaves the price
                        ' at 0.
                        If (ModePrix_btn.Tag = "Détail") Then
                            prix = Ds_tmp(0).Item("prix_vente")
                        ElseIf (ModePrix_btn.Tag = "Demi-gros") Then
                            prix = Ds_tmp(0).Item("prix_revendeur")
                        ElseIf (ModePrix_btn.Tag = "Gros") Then
                            prix = Ds_tmp(0).Item("prix_3")
                        End If
                        Qt_st = Ds_tmp(0).Item("Qt_stock")
                        ' The image is decoded only when the PRIMAGE column holds bytes.
                        If Not IsDBNull(Ds_tmp(0).Item("PRIMAGE")) Then

                            If Not (Ds_tmp(0).Item("PRIMAGE") Is Nothing) Then
                                Using mstream As New System.IO.MemoryStream(Ds_tmp(0).Item("PRIMAGE"), 0, Ds_tmp(0).Item("PRIMAGE").Length)
                                    mstream.Write(Ds_tmp(0).Item("PRIMAGE"), 0, Ds_tmp(0).Item("PRIMAGE").Length)
                                    mstream.Position = 0
                                    Using srcImg As Image = System.Drawing.Image.FromStream(mstream, True)
                                        ' Copying into a new Bitmap lets the picture outlive the
                                        ' stream, which the Using block disposes; GDI+ images
                                        ' built from a stream need that stream kept open.
                                        Img = New Bitmap(srcImg)
                                    End Using
                                End Using
                            End If
                        End If

                    End If

                End If
                bt.SetValues(ds.Rows(i - 1).Item("PRODID"), ds.Rows(i - 1).Item("libelle"), prix, Img, Qt_st, FAVID, ds.Rows(i - 1).Item("BTNID"))


            End If
            i += 1


        Next


    End Sub

    Private Sub OpenCashdrawer_btn_Click(sender As System.Object, e As System.EventArgs) Handles OpenCashdrawer_btn.Click
        Try

            ' When a ticket printer is configured, opening the drawer is left to OpenCashdrawer;
            ' otherwise a serial port named in DRAWER_SERIAL_PORT is used.
            If Parametre.GetByDESIGPAR("TICKETPRINTER")(0).Item("VALPAR_STRING") <> "" Then
                OpenCashdrawer()
            Else

                ' Get a list of serial port names.
                If My.Computer.Ports.SerialPortNames.Count > 0 Then
                    Dim port_name As String
                    port_name = My.Computer.Ports.SerialPortNames(0)

                    ' Each available port name is compared with the configured one, and only a
                    ' match is opened.
                    For i As Integer = 0 To My.Computer.Ports.SerialPortNames.Count - 1
                        port_name = My.Computer.Ports.SerialPortNames(i)
                        If port_name = Parametre.GetByDESIGPAR("DRAWER_SERIAL_PORT")(0).Item("VALPAR_STRING") Then

                            Dim my_port As New System.IO.Ports.SerialPort
                            my_port.PortName = port_name

                            Try
                                my_port.Open()
                                ' The single character "o" is sent, and the port is closed and
                                ' disposed in Finally even if the write fails; any exception ends
                                ' the handler with no message shown.
                                my_port.Write("o")
                            Finally
                                my_port.Close()
                                my_port.Dispose()
                            End Try

                        Else

                        End If

                    Next
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Exit_btn_Click(sender As System.Object, e As System.EventArgs) Handles Exit_btn.Click
        Me.Close()
    End Sub

    Private Sub PosButt1_Click(sender As System.Object, e As System.EventArgs) Handles _
        PosButt1.Click, PosButt2.Click, PosButt3.Click, PosButt4.Click, PosButt5.Click, PosButt6.Click, PosButt7.Click, PosButt8.Click, PosButt9.Click, PosButt10.Click, PosButt11.Click, PosButt12.Click, PosButt13.Click, PosButt14.Click, PosButt15.Click, PosButt16.Click, PosButt17.Click, PosButt18.Click, PosButt19.Click, PosButt20.Click, PosButt21.Click, PosButt22.Click, PosButt23.Click, PosButt24.Click, PosButt25.Click
        ' The sender is late-bound, and a button with no linked product does nothing; otherwise
        ' one unit is added at the promotion price for the current mode.
        If sender.GetPROID <> "" Then
            Ajouter_Ligne(1, Article.GetProduitPromotionPrice(sender.GetPROID, ModePrix_btn.Tag), sender.GetPROID)
        End If
    End Sub

    Private Sub FlowLayoutPanel1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles FlowLayoutPanel1.Paint

    End Sub

    Private Sub FlowLayoutPanel1_Resize(sender As System.Object, e As System.EventArgs) Handles FlowLayoutPanel1.Resize
        Dim pbt As New Pos_Butt.PosButt

        For Each pbt In FlowLayoutPanel1.Controls
            ' Buttons form a five-by-five grid after a 10-pixel margin: a width of 510 gives (500
            ' / 5) - 1 = 99 and a height of 510 gives 100, with the Double result rounded into the
            ' Integer size.
            pbt.Width = ((FlowLayoutPanel1.Width - 10) / 5) - 1
            pbt.Height = ((FlowLayoutPanel1.Height - 10) / 5)

        Next
        ' The second panel takes the height of the last button resized; if the first panel has no
        ' controls, it takes the height of the PosButt created above.
        FlowLayoutPanel2.Height = pbt.Height
    End Sub

    Private Sub PosButt1_Load(sender As System.Object, e As System.EventArgs)


    End Sub

    Private Sub NewProduct_btn_Click(sender As System.Object, e As System.EventArgs) Handles NewProduct_btn.Click
        ' Rights are checked against the name shown in Vendeur_name_lbl, and the product list is
        ' refreshed after the dialog so a newly created article appears.
        If (Test_Previlege(Vendeur_name_lbl.Text, "PArticlesCreate")) Then
            Dim p As New ProduitForm
            p.Tag = 0

            p.ShowDialog()
            ListeProduits.Actualiser()
        Else
            MsgBox(My.Settings.NonAutorise)

        End If

    End Sub

    Private Sub EditProduct_btn_Click(sender As System.Object, e As System.EventArgs) Handles EditProduct_btn.Click
        If (Test_Previlege(Vendeur_name_lbl.Text, "PArticlesEdit")) Then
            If LigneArticles_Grid.RowCount > 0 Then
                If IsNothing(LigneArticles_Grid.CurrentRow) Then
                    MsgBox("Veuillez sélectionner un article", MsgBoxStyle.Critical)
                Else
                    Dim p As New ProduitForm
                    Dim a As DataTable = Article.GetArticleByID(LigneArticles_Grid.CurrentRow.Cells("id_article").Value)
                    ' When editing, both stock inputs are read-only. Tag is 1 here and 0 in the
                    ' creation path.
                    p.Qt_StockDoubleInput.IsInputReadOnly = True
                    p.Qt_Stock_facDoubleInput.IsInputReadOnly = True
                    p.Tag = 1
                    LoadForm(p, a)
                    p.ShowDialog()

                End If
            End If
        Else
            MsgBox(My.Settings.NonAutorise)

        End If

    End Sub

    Private Sub ModePrix_btn_Click(sender As System.Object, e As System.EventArgs) Handles ModePrix_btn.Click

        ' Each click moves the mode on: Détail to Demi-gros to Gros, then back to Détail. An
        ' unknown Tag also resets to Détail, and the total's background colour shows the active
        ' mode.
        If ModePrix_btn.Tag = "Détail" Then
            ModePrix_btn.Text = "Mode de prix" & vbCrLf & "Demi-gros"
            ModePrix_btn.Tag = "Demi-gros"
            Total_ttc_dbl.DisabledBackColor = Color.Lavender


        ElseIf ModePrix_btn.Tag = "Demi-gros" Then
            ModePrix_btn.Text = "Mode de prix" & vbCrLf & "Gros"
            ModePrix_btn.Tag = "Gros"
            Total_ttc_dbl.DisabledBackColor = Color.Pink

        Else

            ModePrix_btn.Text = "Mode de prix" & vbCrLf & "Détail"
            ModePrix_btn.Tag = "Détail"
            Total_ttc_dbl.DisabledBackColor = Color.White

        End If

    End Sub

    Private Sub FlowLayoutPanel2_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles FlowLayoutPanel2.Paint

    End Sub

    Private Sub FlowLayoutPanel2_Resize(sender As System.Object, e As System.EventArgs) Handles FlowLayoutPanel2.Resize

        For Each bt In FlowLayoutPanel2.Controls
            ' Six columns by two rows: a width of 610 gives (600 / 6) - 1 = 99.
            bt.Width = (FlowLayoutPanel2.Width - 10) / 6 - 1
            bt.Height = (FlowLayoutPanel2.Height - 10) / 2
        Next

    End Sub

    Private Sub POSTiquetListe_btn_Click(sender As System.Object, e As System.EventArgs) Handles POSTiquetListe_btn.Click

        Dim f As New POSListeTiquetsForm
        f.ShowDialog()

        ' Only a confirmed selection replaces the current ticket; existing lines are cleared
        ' before the chosen ticket is loaded, and the ticket is then marked as a counter sale that
        ' can be cashed but not emptied.
        If f.sELECTIONNER Then
            If LigneArticles_Grid.RowCount > 0 Then
                ViderLeBon()
            End If
            ChargerBon(f.ArticleGridView.CurrentRow.Cells("ID").Value)
            Ebcaisser_btn.Enabled = True
            Vider_btn.Enabled = False
            type_effet = "Comptoir"
        End If

    End Sub

    Private Sub Recherche_txt_LostFocus(sender As Object, e As System.EventArgs) Handles Recherche_txt.LostFocus
        ' Focus is pulled back at once, so typed input always lands in the search box.
        Recherche_txt.Focus()
    End Sub

    Private Sub POSFormbis_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub

    Private Sub IdTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles IdTextBox.TextChanged

        ' Preview and clear both need a loaded ticket id, and an empty id disables them.
        If IdTextBox.Text = "" Then


            Preview_btn.Enabled = False
            Vider_btn.Enabled = False

        Else

            Preview_btn.Enabled = True
            Vider_btn.Enabled = True

        End If

    End Sub

    Private Sub echange_btn_Click(sender As System.Object, e As System.EventArgs) Handles echange_btn.Click
        If LigneArticles_Grid.RowCount > 0 Then

            Dim mg As New MsgBoxForm
            mg.Entete_lbl.Text = "Suppression de ligne"
            mg.Texte_lbl.Text = "Voullez vous vraiment echanger le produit de la ligne séléctionnée ?"

            EchangeProduitForm.ShowDialog()



        End If
    End Sub

    Private Sub Favoris_btn_Click(sender As System.Object, e As System.EventArgs) Handles Favoris_btn.Click

        If Test_Previlege(Vendeur_name_lbl.Text, "PNumerotation") Then

            Dim popup As New ParametresForm
            popup.Enregistrer_btn.Visible = False
            popup.Sortir_btn.Visible = False
            popup.Reinitialiser_btn.Visible = False
            popup.TiroirCaisse_tab.Visible = False
            popup.Numérotations.Visible = False
            popup.Vente.Visible = False
            popup.Comptoir.Visible = False
            popup.XtraTabPage2.Visible = True

            popup.ShowDialog()

        Else
            MsgBox(My.Settings.NonAutorise)

        End If
    End Sub

    Private Sub Retour_btn_Click(sender As System.Object, e As System.EventArgs) Handles Retour_btn.Click

        Dim cpt As New ComptoirListProduct
        cpt.Owner = Me
        cpt.ShowDialog()

        ' A return uses the price column of the current mode (Prix 1, 2 or 3) and a quantity of
        ' -1, so the added line counts against the total.
        If cpt.sELECTIONNER Then
            If cpt.ArticleGridView.RowCount > 0 Then

                If ModePrix_btn.Tag = "Détail" Then

                    Prix_Input.Value = cpt.ArticleGridView.Rows(cpt.ArticleGridView.CurrentRow.Index).Cells("Prix 1").Value
                ElseIf ModePrix_btn.Tag = "Demi-gros" Then

                    Prix_Input.Value = cpt.ArticleGridView.Rows(cpt.ArticleGridView.CurrentRow.Index).Cells("Prix 2").Value
                ElseIf ModePrix_btn.Tag = "Gros" Then
                    Prix_Input.Value = cpt.ArticleGridView.Rows(cpt.ArticleGridView.CurrentRow.Index).Cells("Prix 3").Value
                End If


                Qte_Input.Value = -1

                Ajouter_Ligne(Qte_Input.Value, Prix_Input.Value, cpt.ArticleGridView.Rows(cpt.ArticleGridView.CurrentRow.Index).Cells("ID").Value)


            End If
        End If
        ' Forms shown with ShowDialog are not disposed on close, so this is done explicitly after
        ' their values are read.
        cpt.Dispose()


    End Sub

    Private Sub PROD_BTN_9_btn_ClientSizeChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub PosButt24_Load(sender As System.Object, e As System.EventArgs) Handles PosButt24.Load

    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles FavContextMenuStrip.Opening

        ' The button that opened the menu is kept in BTN for the menu item handlers.
        BTN = FavContextMenuStrip.SourceControl

    End Sub

    Private Sub LierÀUnProduitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LierÀUnProduitToolStripMenuItem.Click

        Dim popup As New FAV_BTN_form
        ' The dialog is prefilled from the clicked button, and its ids are hidden so only the
        ' product link can be changed.
        popup.PRODID_txt.Text = BTN.GetPROID
        popup.PROD_LIBELLE_txt.Text = BTN.GetLibelle
        popup.AddPRod_btn.Visible = True
        popup.clean_btn.Visible = True

        popup.FAVID_txt.Text = BTN.GetFAVID
        popup.FAVID_txt.Visible = False
        popup.FAV_txt.Visible = False
        popup.Select_Fav_btn.Visible = False
        popup.ButtonX1.Visible = False
        popup.IDLabel.Visible = False
        popup.BTNID_txt.Text = BTN.GetBTNID
        popup.BTNID_txt.Visible = False
        popup.SelectBYN_btn.Visible = False
        popup.CLEAR_BTN_BTN.Visible = False
        popup.Label1.Visible = False
        popup.ShowDialog()
        ' Reloading the same favourites page makes the button show the newly linked product, price
        ' and image.
        CHARGER_BTNS(BTN.GetFAVID)


    End Sub

    Private Sub Coulisage_btn_Click(sender As System.Object, e As System.EventArgs) Handles Coulisage_btn.Click

        If LigneArticles_Grid.RowCount > 0 Then
            ' A line with a null or zero units-per-carton only beeps; this also keeps the division
            ' below from dividing by zero.
            If (If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("U_Carton").Value), LigneArticles_Grid.CurrentRow.Cells("U_Carton").Value, 0) = 0) Then
                Beep()
                Exit Sub
            End If

            ' The carton count rounds down and adds one. Carton 2.5 with U_Carton 12 gives cart 3,
            ' quantity 36 and palette 3 * Cart_Palet.
            Dim cart As Double = Int(LigneArticles_Grid.CurrentRow.Cells("Carton").Value) + 1
            Dim quantite As Double = cart * If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("U_Carton").Value), LigneArticles_Grid.CurrentRow.Cells("U_Carton").Value, 0)
            Dim palette As Double = cart * If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("Cart_Palet").Value), LigneArticles_Grid.CurrentRow.Cells("Cart_Palet").Value, 0)

            LigneArticles_Grid.CurrentRow.Cells("Quantite").Value = quantite
            LigneArticles_Grid.CurrentRow.Cells("Carton").Value = cart
            LigneArticles_Grid.CurrentRow.Cells("Palette").Value = palette
            ' The row is flagged so later saving knows it changed.
            LigneArticles_Grid.CurrentRow.Cells("to_update").Value = "ok"
            ' At exactly one carton, the unit price becomes the carton price split across its
            ' units, so 120 / 12 = 10.
            If cart = 1 Then
                LigneArticles_Grid.CurrentRow.Cells("prix_u").Value = Article.GetPrix_carton(LigneArticles_Grid.CurrentRow.Cells("id_article").Value) / LigneArticles_Grid.CurrentRow.Cells("U_Carton").Value

            End If

            ' Totals are recomputed after the quantity and price changes.
            CalculeTotale()
        End If
    End Sub

    Private Sub Client_lbl_TextChanged(sender As System.Object, e As System.EventArgs) Handles Client_lbl.TextChanged

        ' The balance field is shown only for the Comptoir customer.
        If Not (Client_lbl.Text = "Comptoir") Then
            tiers_Solde_DBL.Visible = False
        Else
            tiers_Solde_DBL.Visible = True
        End If

    End Sub

    Private Sub LigneArticles_Grid_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LigneArticles_Grid.CellContentClick

    End Sub

    Private Sub LigneArticles_Grid_RowValidated(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LigneArticles_Grid.RowValidated

    End Sub

    Private Sub PosButt1_Load_1(sender As System.Object, e As System.EventArgs) Handles PosButt1.Load

    End Sub
End Class
