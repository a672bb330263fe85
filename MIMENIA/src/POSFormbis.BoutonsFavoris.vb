' Drives the favourite-product grid and toolbar of the point-of-sale form. CHARGER_BTNS fills the
' PosButt controls of FlowLayoutPanel1 from a favourite group and prices each one by the mode held
' in ModePrix_btn.Tag. The shared button click handler then adds the chosen product to the ticket
' through Ajouter_Ligne. The context menu stores the right-clicked button in BTN, relinks it and
' reloads its group. ModePrix_btn.Tag is shared state read by button loading, clicks and returns,
' so its three values "Détail", "Demi-gros" and "Gros" must match in every handler.
Imports System.ComponentModel
Imports System.IO
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports Pos_Butt
Imports DevComponents.DotNetBar
Imports DevComponents.Editors
Imports DevExpress.Utils.Serialization
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports FastReport
Imports FastReport.Barcode

Partial Public Class POSFormbis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pairs the controls of FlowLayoutPanel1, in collection order, with the rows of the favourite
    ''' table by position: control i gets row i-1. With 25 buttons and 10 rows, buttons 1 to 10
    ''' receive values and buttons 11 to 25 are only reset.
    ''' </summary>
    Private Sub CHARGER_BTNS(ByVal FAVID As String)

        Dim BTN_Table As DataTable = New DataTable
        Dim PROD_Table As DataTable

        BTN_Table = POS.Charger_BTN_by_FAVID(FAVID)

        Dim monboutontemplate As PosButt = New PosButt


        'On initialise tous les boutons 
        For Each ctrl As PosButt In FlowLayoutPanel1.Controls
            ' Every button is reset first, so buttons beyond the new row count do not keep the
            ' product of a previously loaded group.
            ctrl.Initialiser()
        Next


        Dim PRIX As Double
        Dim STOCK_DBL As Double
        Dim IMAGE_DATA As Image


        PRIX = 0
        STOCK_DBL = 0
        monboutontemplate = New PosButt

        Dim i As Integer
        i = 1

        For Each ctrl As PosButt In FlowLayoutPanel1.Controls

            ' Reset on each pass so that a row with an empty PRODID gets price 0, stock 0 and no
            ' image instead of the previous button's values.
            STOCK_DBL = 0
            PRIX = 0
            IMAGE_DATA = Nothing

            ' i is 1-based while the table rows are 0-based, hence the i - 1 index below.
            If BTN_Table.Rows.Count >= i Then
                If Not BTN_Table(i - 1).Item("PRODID") = "" Then

                    PROD_Table = Article.GetArticleByID(BTN_Table(i - 1).Item("PRODID"))

                    ' Each mode maps to one price column. A Tag outside the three known values
                    ' leaves the price at 0.
                    If ModePrix_btn.Tag = "Détail" Then
                        PRIX = PROD_Table(0).Item("prix_vente")
                    ElseIf ModePrix_btn.Tag = "Demi-gros" Then
                        PRIX = PROD_Table(0).Item("prix_revendeur")
                    ElseIf ModePrix_btn.Tag = "Gros" Then
                        PRIX = PROD_Table(0).Item("prix_3")
                    End If

                    STOCK_DBL = PROD_Table(0).Item("Qt_stock")

                    ' PRIMAGE holds the picture bytes, and a DBNull cell means the product has no
                    ' image.
                    If (Not (IsDBNull(PROD_Table(0).Item("PRIMAGE")))) = True Then

                        If PROD_Table(0).Item("PRIMAGE") IsNot Nothing Then

                            Using picStream As MemoryStream = New MemoryStream(PROD_Table(0).Item("PRIMAGE"), 0, PROD_Table(0).Item("PRIMAGE").Length())
                                picStream.Write(PROD_Table(0).Item("PRIMAGE"), 0, PROD_Table(0).Item("PRIMAGE").Length())
                                picStream.Position = 0
                                ' The image is copied into a new Bitmap because an image made by
                                ' Image.FromStream needs its stream kept open. The copy stays
                                ' usable after both Using blocks dispose the stream and the source
                                ' image.
                                Using streamImage As Image = Image.FromStream(picStream, True)
                                    IMAGE_DATA = New Bitmap(streamImage)
                                End Using
                            End Using

                        End If

                    End If

                End If


                ' SetValues is also called for rows whose PRODID is empty, so the label and the
                ' button and favourite IDs are still stored. The context menu reads these IDs
                ' back.
                ctrl.SetValues(BTN_Table(i - 1).Item("PRODID"), BTN_Table(i - 1).Item("libelle"), PRIX, IMAGE_DATA, STOCK_DBL, FAVID, BTN_Table(i - 1).Item("BTNID"))

            End If
            i = i + 1
        Next

    End Sub

    Private Sub OpenCashdrawer_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OpenCashdrawer_btn.Click

        ' Errors from the parameter lookups or the serial port are caught here and go no further
        ' than this handler.
        Try
            ' A non-empty TICKETPRINTER setting sends the request to OpenCashdrawer and skips the
            ' serial-port path entirely.
            If Not Parametre.GetByDESIGPAR("TICKETPRINTER")(0).Item("VALPAR_STRING") = "" Then
                OpenCashdrawer()
                Exit Sub
            Else
                If My.Computer.Ports.SerialPortNames.Count > 0 Then

                    Dim NBR As String = My.Computer.Ports.SerialPortNames(0)
                    ' Scans every available port and writes "o" only to the one whose name equals
                    ' DRAWER_SERIAL_PORT. If no name matches, nothing is sent.
                    For i = 0 To My.Computer.Ports.SerialPortNames.Count - 1
                        NBR = My.Computer.Ports.SerialPortNames(i)
                        If NBR = Parametre.GetByDESIGPAR("DRAWER_SERIAL_PORT")(0).Item("VALPAR_STRING") Then
                            Dim prt As New SerialPort
                            prt.PortName = NBR
                            Try
                                prt.Open()
                                prt.Write("o")
                            Finally
                                prt.Close()
                                prt.Dispose()
                            End Try
                        Else
                        End If
                    Next
                End If
            End If
        Catch ex As Exception

        End Try


    End Sub

    Private Sub Exit_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Exit_btn.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' One handler serves all 25 favourite buttons. sender is late-bound, so GetPROID is resolved
    ''' at run time on the PosButt.
    ''' </summary>
    Private Sub PosButt1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
        PosButt1.Click, PosButt17.Click, PosButt16.Click, PosButt15.Click, PosButt14.Click, PosButt22.Click, PosButt21.Click, PosButt20.Click, PosButt19.Click, PosButt18.Click, PosButt12.Click, PosButt11.Click, _
        PosButt10.Click, PosButt9.Click, PosButt8.Click, PosButt7.Click, PosButt6.Click, PosButt5.Click, PosButt4.Click, PosButt3.Click, PosButt2.Click, PosButt13.Click, PosButt23.Click, PosButt24.Click, PosButt25.Click

        ' An empty product ID marks an unlinked button, and the click is then ignored. Otherwise
        ' one unit is added at the promotion price for the current price mode.
        If Not sender.GetPROID() = "" Then
            Ajouter_Ligne(1, Article.GetProduitPromotionPrice(sender.GetPROID(), ModePrix_btn.Tag), sender.GetPROID())
        End If

    End Sub

    Private Sub FlowLayoutPanel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles _
        FlowLayoutPanel1.Paint
    End Sub

    ''' <summary>
    ''' Lays the buttons out as a five-by-five grid. For a 510 by 410 panel, each button becomes
    ''' (500/5)-1 = 99 wide and 400/5 = 80 high.
    ''' </summary>
    Private Sub FlowLayoutPanel1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles FlowLayoutPanel1.Resize
        Dim Bouton As PosButt = New PosButt
        For Each Control As PosButt In FlowLayoutPanel1.Controls
            Bouton = Control
            Bouton.Width = (Me.FlowLayoutPanel1.Width - 10) / 5 - 1
            Bouton.Height = (Me.FlowLayoutPanel1.Height - 10) / 5
        Next

        ' The lower strip is given the height of one button row. If the panel holds no buttons,
        ' this height comes from the freshly created PosButt instead.
        Me.FlowLayoutPanel2.Height = Bouton.Height
    End Sub

    Private Sub PosButt1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles PosButt1.Load
    End Sub

    Private Sub NewProduct_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewProduct_btn.Click

        ' The privilege is checked against the seller name shown in Vendeur_name_lbl.
        If ProfilesModule.Test_Previlege(Vendeur_name_lbl.Text, "PArticlesCreate") = True Then

            Dim frm As New ProduitForm()
            ' Tag is 0 here and 1 in the edit handler, which tells the two ways of opening
            ' ProduitForm apart.
            frm.Tag = 0
            frm.ShowDialog()
            ' The product list is refreshed after the dialog closes, so a newly created article
            ' appears without a reload.
            ListeProduits.Actualiser()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If


    End Sub

    Private Sub EditProduct_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditProduct_btn.Click


        ' Editing requires the PArticlesEdit privilege and a current ticket line. The article is
        ' loaded from that line's id_article cell.
        If ProfilesModule.Test_Previlege(Vendeur_name_lbl.Text, "PArticlesEdit") = True Then

            If LigneArticles_Grid.RowCount > 0 Then

                If IsNothing(LigneArticles_Grid.CurrentRow) Then

                    MsgBox("Veuillez sélectionner un article", MsgBoxStyle.Critical)
                    Exit Sub
                End If

                Dim editproduct_dialg As New ProduitForm
                Dim ProduitDATA As DataTable = Article.GetArticleByID(LigneArticles_Grid.CurrentRow.Cells("id_article").Value)
                ' Both stock inputs are made read-only, so quantities cannot be changed through
                ' this dialog.
                editproduct_dialg.Qt_StockDoubleInput.IsInputReadOnly = True
                editproduct_dialg.Qt_Stock_facDoubleInput.IsInputReadOnly = True
                editproduct_dialg.Tag = 1

                LoadForm(editproduct_dialg, ProduitDATA)
                editproduct_dialg.ShowDialog()
            End If

        Else
            MsgBox(My.Settings.NonAutorise)
        End If


    End Sub

    ''' <summary>
    ''' Cycles the price mode Détail → Demi-gros → Gros → Détail. Any other Tag value falls to
    ''' Détail. The background colour of the total shows the active mode.
    ''' </summary>
    Private Sub ModePrix_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModePrix_btn.Click

        If ModePrix_btn.Tag = "Détail" Then

            ModePrix_btn.Text = "Mode de prix" & vbNewLine & "Demi-gros"
            ModePrix_btn.Tag = "Demi-gros"

            Total_ttc_dbl.DisabledBackColor = Color.Lavender

        ElseIf ModePrix_btn.Tag = "Demi-gros" Then

            ModePrix_btn.Text = "Mode de prix" & vbNewLine & "Gros"
            ModePrix_btn.Tag = "Gros"

            Total_ttc_dbl.DisabledBackColor = Color.Pink

        Else

            ModePrix_btn.Text = "Mode de prix" & vbNewLine & "Détail"
            ModePrix_btn.Tag = "Détail"

            Total_ttc_dbl.DisabledBackColor = Color.White

        End If

    End Sub

    Private Sub FlowLayoutPanel2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles _
        FlowLayoutPanel2.Paint
    End Sub

    ''' <summary>
    ''' Splits the strip into six equal columns. The loop uses late-bound Object, so any control
    ''' type in the panel is resized.
    ''' </summary>
    Private Sub FlowLayoutPanel2_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles FlowLayoutPanel2.Resize

        For Each Control As Object In FlowLayoutPanel2.Controls


            Control.Width = (FlowLayoutPanel2.Width - 10) / 6 - 1
            Control.Height = FlowLayoutPanel2.Height - 10
        Next
    End Sub

    Private Sub POSTiquetListe_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles POSTiquetListe_btn.Click

        Dim ListTiketsForm As New POSListeTiquetsForm

        ListTiketsForm.ShowDialog()

        ' When a ticket is chosen, existing lines are saved first, unless they are themselves a
        ' loaded "Bon de livraison", and then cleared.
        If ListTiketsForm.sELECTIONNER = True Then

            If LigneArticles_Grid.RowCount > 0 Then

                If Not (type_effet = "Bon de livraison") Then

                    SauvegarderBon()

                End If

                ViderLeBon()
            End If

            ' The selected ticket is loaded, and type_effet is set so that this ticket is not
            ' saved again when another one is opened. Encaisser and Vider are disabled for it.
            ChargerBon(ListTiketsForm.ArticleGridView.CurrentRow.Cells("ID").Value)

            Ebcaisser_btn.Enabled = False
            Vider_btn.Enabled = False
            type_effet = "Bon de livraison"

        End If

    End Sub


    Private Sub Recherche_txt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Recherche_txt.LostFocus
        ' Focus is put straight back, so the search box keeps receiving keyboard input whenever
        ' another control would take it.
        Recherche_txt.Focus()
    End Sub


    Private Sub POSFormbis_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub

    Private Sub IdTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IdTextBox.TextChanged

        ' Preview and Vider are only enabled while a ticket ID is present.
        If IdTextBox.Text = "" Then

            Preview_btn.Enabled = False

            Vider_btn.Enabled = False

        Else

            Preview_btn.Enabled = True
            Vider_btn.Enabled = True


        End If

    End Sub

    Private Sub echange_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles echange_btn.Click

        ' The exchange dialog opens only when the ticket has at least one line.
        If LigneArticles_Grid.RowCount > 0 Then

            Dim ConfirmForm As New MsgBoxForm
            ConfirmForm.Entete_lbl.Text = "Suppression de ligne"
            ConfirmForm.Texte_lbl.Text = "Voullez vous vraiment echanger le produit de la ligne séléctionnée ?"
            EchangeProduitForm.ShowDialog()

        End If

    End Sub

    Private Sub Favoris_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Favoris_btn.Click


        ' Requires the PNumerotation privilege. The save, exit and reset buttons and four tab
        ' pages are hidden, and XtraTabPage2 is the page explicitly shown.
        If ProfilesModule.Test_Previlege(Vendeur_name_lbl.Text, "PNumerotation") = True Then
            Dim ParamForm As New ParametresForm
            ParamForm.Enregistrer_btn.Visible = False
            ParamForm.Sortir_btn.Visible = False
            ParamForm.Reinitialiser_btn.Visible = False
            ParamForm.TiroirCaisse_tab.Visible = False
            ParamForm.Numérotations.Visible = False
            ParamForm.Vente.Visible = False
            ParamForm.Comptoir.Visible = False

            ParamForm.XtraTabPage2.Visible = True

            ParamForm.ShowDialog()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    Private Sub Retour_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Retour_btn.Click


        Dim comptoirlist As New ComptoirListProduct
        comptoirlist.Owner = Me
        comptoirlist.ShowDialog()

        If comptoirlist.sELECTIONNER = True Then
            If comptoirlist.ArticleGridView.RowCount > 0 Then

                ' The return price is taken from the "Prix 1", "Prix 2" or "Prix 3" column to
                ' match the current mode. For an unknown mode, Prix_Input keeps its current value.
                If ModePrix_btn.Tag = "Détail" Then

                    Prix_Input.Value = comptoirlist.ArticleGridView.Rows(comptoirlist.ArticleGridView.CurrentRow.Index).Cells("Prix 1").Value

                ElseIf ModePrix_btn.Tag = "Demi-gros" Then

                    Prix_Input.Value = comptoirlist.ArticleGridView.Rows(comptoirlist.ArticleGridView.CurrentRow.Index).Cells("Prix 2").Value

                ElseIf ModePrix_btn.Tag = "Gros" Then

                    Prix_Input.Value = comptoirlist.ArticleGridView.Rows(comptoirlist.ArticleGridView.CurrentRow.Index).Cells("Prix 3").Value

                End If

                ' A quantity of -1 makes the added line a return of one unit.
                Qte_Input.Value = -1

                Ajouter_Ligne(Qte_Input.Value, Prix_Input.Value, comptoirlist.ArticleGridView.Rows(comptoirlist.ArticleGridView.CurrentRow.Index).Cells("ID").Value)

            End If
        End If
        comptoirlist.Dispose()

    End Sub

    Private Sub PROD_BTN_9_btn_ClientSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PosButt24_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PosButt24.Load

    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles FavContextMenuStrip.Opening

        ' Records which favourite button was right-clicked. The menu items act on BTN, so this
        ' must run before any of them.
        BTN = FavContextMenuStrip.SourceControl

    End Sub

    Private Sub LierÀUnProduitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LierÀUnProduitToolStripMenuItem.Click

        ' The dialog is preloaded with the button's product, group and button IDs. The controls
        ' for choosing a group or button are hidden, so only the linked product can change.
        Dim LIER_BTN As New FAV_BTN_form
        LIER_BTN.PRODID_txt.Text = BTN.GetPROID()
        LIER_BTN.PROD_LIBELLE_txt.Text = BTN.GetLibelle()
        LIER_BTN.AddPRod_btn.Visible = True
        LIER_BTN.clean_btn.Visible = True
        LIER_BTN.FAVID_txt.Text = BTN.GetFAVID()
        LIER_BTN.FAVID_txt.Visible = False
        LIER_BTN.FAV_txt.Visible = False
        LIER_BTN.Select_Fav_btn.Visible = False
        LIER_BTN.ButtonX1.Visible = False
        LIER_BTN.IDLabel.Visible = False
        LIER_BTN.BTNID_txt.Text = BTN.GetBTNID()
        LIER_BTN.BTNID_txt.Visible = False
        LIER_BTN.SelectBYN_btn.Visible = False
        LIER_BTN.CLEAR_BTN_BTN.Visible = False
        LIER_BTN.Label1.Visible = False
        LIER_BTN.ShowDialog()
        ' The group is reloaded after the dialog so the relinked button shows its new product,
        ' price and image.
        CHARGER_BTNS(BTN.GetFAVID)

    End Sub

    Private Sub Coulisage_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Coulisage_btn.Click

        If LigneArticles_Grid.RowCount > 0 Then

            ' A missing or zero units-per-carton value cannot be rounded, so the handler only
            ' beeps.
            If If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("U_Carton").Value), LigneArticles_Grid.CurrentRow.Cells("U_Carton").Value, 0) = 0 Then

                Beep()

                Exit Sub

            Else

                Dim CARTON_DOUBLE As Double

                Dim CORRECT_QT As Double
                Dim PALETTE_DOUBLE As Double

                ' Rounds up to the next whole carton. A whole count also advances, since Int(2) +
                ' 1 = 3. For example, Carton 2.4 with U_Carton 12 and Cart_Palet 0.5 gives 3
                ' cartons, quantity 36 and Palette 1.5.
                CARTON_DOUBLE = Int(LigneArticles_Grid.CurrentRow.Cells("Carton").Value) + 1

                CORRECT_QT = CARTON_DOUBLE * (If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("U_Carton").Value), LigneArticles_Grid.CurrentRow.Cells("U_Carton").Value, 0))

                PALETTE_DOUBLE = CARTON_DOUBLE * (If(Not IsDBNull(LigneArticles_Grid.CurrentRow.Cells("Cart_Palet").Value), LigneArticles_Grid.CurrentRow.Cells("Cart_Palet").Value, 0))

                LigneArticles_Grid.CurrentRow.Cells("Quantite").Value = CORRECT_QT
                LigneArticles_Grid.CurrentRow.Cells("Carton").Value = CARTON_DOUBLE

                LigneArticles_Grid.CurrentRow.Cells("Palette").Value = PALETTE_DOUBLE

                ' At exactly one carton, the unit price becomes the carton price divided by units
                ' per carton. A carton price of 120 with 12 units gives 10.
                If CARTON_DOUBLE = 1 Then
                    LigneArticles_Grid.CurrentRow.Cells("prix_u").Value = Article.GetPrix_carton(LigneArticles_Grid.CurrentRow.Cells("id_article").Value) / LigneArticles_Grid.CurrentRow.Cells("U_Carton").Value
                End If

                ' Totals are recomputed after the quantity and price cells have changed.
                CalculeTotale()

            End If

        End If

    End Sub

    Private Sub Client_lbl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Client_lbl.TextChanged

        ' The balance field is shown only for the "Comptoir" client and hidden for every other
        ' client.
        If Not Client_lbl.Text = "Comptoir" Then

            tiers_Solde_DBL.Visible = False

        Else

            tiers_Solde_DBL.Visible = True

        End If

    End Sub
End Class
