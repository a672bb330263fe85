''' <summary>
''' The form creates or edits one tiers record and manages its per-product discounts. The form's Tag
''' holds the mode: 0 means creation and 1 means editing. Saving a new record writes the returned id
''' into IdTextBoxX and switches Tag to 1, so later saves modify that same record. The discount grid
''' is refilled through Actualiser_Liste_Remises on load in edit mode, after each
''' RemiseClientProductForm dialog closes, after a deletion and on each search keystroke.
''' </summary>
Public Class ClientForm

    Sub Actualiser_Liste_Remises()
        'Liste Remises        
        STOCK_REMISE_Grid.DataSource = ""
        ' The view is filtered by the current tiers id text and by the search box text.
        STOCK_REMISE_Grid.DataSource = RemiseClientProduct.Get_View_ByTIERSID(IdTextBoxX.Text, REcherRemise_txt.Text)
    End Sub

    Private Sub Enregistrer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enregistrer_btn.Click
        Try
            ' Only the name is required; an empty name stops the save before any call.
            If NomTextBoxX.Text = "" Then
                MsgBox("Le Nom du " & TypeTiersTextBoxX.Text & " est Obligatoire", MsgBoxStyle.Critical, "Champ Obligatoire")
                Exit Sub
            End If

            If Tag = 0 Then 'creat
                ' Creer returns the new id, which becomes the key for later edits and discount
                ' dialogs. Tag is set to 1 only after Creer returns, so if it throws, the form
                ' stays in creation mode.
                IdTextBoxX.Text = Tiers.Creer(TypeTiersTextBoxX.Text, CodeAnalytiqueTextBoxX.Text, CodeComptaTextBoxX.Text, _
                                                  NomTextBoxX.Text, AdresseTextBoxX.Text, Code_postalTextBoxX.Text, _
                                                  PaysTextBoxX.Text, VilleTextBoxX.Text, MobileTextBoxX.Text, TelephoneTextBoxX.Text, _
                                                  FaxTextBoxX.Text, EmailTextBoxX.Text, Site_webTextBoxX.Text, _
                                                  Nom_contactTextBoxX.Text, ObservationTextBoxX.Text, AdresseLivraisonTextBoxX.Text, SoldeDoubleInput.Value, _
                                                  SoldeInitialeDoubleInput.Value, RcTextBoxX.Text, NifTextBoxX.Text, AiTextBoxX.Text, _
                                                  ComptBanTextBoxX.Text, RIBTextBoxX.Text, NIS_txt.Text, RemiseGlobale_dbl.Value, "", "")
                Tag = 1

            Else 'edit
                ' CInt expects IdTextBoxX to hold a numeric id, either loaded by the caller or set
                ' by an earlier creation; a conversion error is caught below and its message
                ' shown.
                Tiers.Modifier(CInt(IdTextBoxX.Text), TypeTiersTextBoxX.Text, CodeAnalytiqueTextBoxX.Text, CodeComptaTextBoxX.Text, _
                            NomTextBoxX.Text, AdresseTextBoxX.Text, Code_postalTextBoxX.Text, _
                            PaysTextBoxX.Text, VilleTextBoxX.Text, MobileTextBoxX.Text, TelephoneTextBoxX.Text, _
                            FaxTextBoxX.Text, EmailTextBoxX.Text, Site_webTextBoxX.Text, _
                            Nom_contactTextBoxX.Text, ObservationTextBoxX.Text, AdresseLivraisonTextBoxX.Text, SoldeDoubleInput.Value, _
                            SoldeInitialeDoubleInput.Value, RcTextBoxX.Text, NifTextBoxX.Text, AiTextBoxX.Text, _
                            ComptBanTextBoxX.Text, RIBTextBoxX.Text, NIS_txt.Text, RemiseGlobale_dbl.Value, "")
            End If
            MsgBox(My.Settings.OperationReussie)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SoldeDoubleInput_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SoldeDoubleInput.ValueChanged
        ' While creating, the initial balance mirrors the balance as it is typed; in edit mode the
        ' two values are left independent.
        If Tag = 0 Then 'creat
            SoldeInitialeDoubleInput.Value = SoldeDoubleInput.Value
        End If
    End Sub

    Private Sub ClientForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A new record has no id yet, so its discounts are not listed on load.
        If Tag = 1 Then
            Actualiser_Liste_Remises()
        End If
    End Sub

    Private Sub ADD_SUBPROD_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADD_SUBPROD_btn.Click
        ' A discount can only be attached once the client has an id, so a new client must be saved
        ' first.
        If Not (IdTextBoxX.Text = "") Then
            Dim frm As New RemiseClientProductForm
            frm.Tag = 0
            frm.TIERSID_txt.Text = IdTextBoxX.Text
            frm.NomTextBoxX.Text = NomTextBoxX.Text
            frm.TIERSCODE_txt.Text = CodeComptaTextBoxX.Text
            frm.ShowDialog()
            Actualiser_Liste_Remises()
        End If
    End Sub

    Private Sub EDIT_SUBPROD_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDIT_SUBPROD_btn.Click
        If Not (IdTextBoxX.Text = "") Then
            If STOCK_REMISE_Grid.RowCount > 0 Then
                Dim frm As New RemiseClientProductForm
                ' The dialog is filled from the first row returned for the selected grid ID, and
                ' the product label is looked up through its STOCKID.
                Dim dt As DataTable = RemiseClientProduct.GetByID(STOCK_REMISE_Grid.CurrentRow.Cells("ID").Value)
                frm.Tag = 1
                frm.TIERSID_txt.Text = IdTextBoxX.Text
                frm.NomTextBoxX.Text = NomTextBoxX.Text
                frm.TIERSCODE_txt.Text = CodeComptaTextBoxX.Text
                frm.ID_txt.Text = dt(0).Item("ID")
                frm.STOCKID_txt.Text = dt(0).Item("STOCKID")
                frm.StockDesignation_txt.Text = Article.GetArticleByID(dt(0).Item("STOCKID"))(0).Item("libelle")
                frm.Remise_dbl.Value = dt(0).Item("REMISE")
                frm.ShowDialog()
                Actualiser_Liste_Remises()
            End If
        End If
    End Sub

    Private Sub REMOVE_PROD_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REMOVE_PROD_btn.Click
        If STOCK_REMISE_Grid.RowCount > 0 Then
            If MsgBox(My.Settings.QuestionSuppression, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    ' The list is refreshed before the success message, so the grid reflects the
                    ' deletion even if the message is dismissed late.
                    RemiseClientProduct.Supprimer(STOCK_REMISE_Grid.CurrentRow.Cells("ID").Value)
                    Actualiser_Liste_Remises()
                    MsgBox(My.Settings.OperationReussie)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
    End Sub

    Private Sub REcherRemise_txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REcherRemise_txt.TextChanged
        ' Each keystroke queries the data again.
        Actualiser_Liste_Remises()
    End Sub
End Class
