' Event handlers of the counter form that add sale lines, put the current slip on hold and react
' to the selected customer. Each add path fills ID_txt, designation_txt, Prix_Input and Qte_Input
' (quantity 1) and only then calls Ajouter_Ligne, so those fields act as the staging area for one
' line. Items come from three places: the product list dialog, the product buttons whose Tag holds
' a product ID, and the six favourite buttons, which pass their Tag to CHARGER_BTNS. Putting a
' slip on hold always runs SauvegarderBon, then METTRE_ATTENTE with the ID left in IdTextBox, then
' ViderLeBon.
Partial Public Class ComptoirForm
    Inherits System.Windows.Forms.Form

    '================================================================================================================================
    '                                         LISTE DES ARTICLES 
    '================================================================================================================================


    Private Sub ListeArticle_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeArticle_btn.Click
        Dim Mylist As New ComptoirListProduct

        ' The dialog is made owned by this form before it is shown modally, so the code after
        ' ShowDialog runs only once the user has closed it.
        Mylist.Owner = Me
        Mylist.ShowDialog()
        ' The dialog's grid and flag are still readable here because the dialog is disposed only
        ' at the end of the handler; moving the Dispose call above this point would break the
        ' reads below.
        If Mylist.sELECTIONNER Then

            'recuperer les elements de la ligne
            If Mylist.ArticleGridView.RowCount > 0 Then
                ' The values come from the grid's current row, read through the "ID" and
                ' "Désignation" columns, so those column names must match the dialog's grid.
                ID_txt.Text = Mylist.ArticleGridView.Rows(Mylist.ArticleGridView.CurrentRow.Index).Cells("ID").Value
                designation_txt.Text = Mylist.ArticleGridView.Rows(Mylist.ArticleGridView.CurrentRow.Index).Cells("Désignation").Value

                ' The price column follows the selected price list: "Détail" reads Prix,
                ' "Demi-gros" reads Prix_2 and "Gros" reads Prix_3. For example, with "Gros"
                ' selected and Prix_3 at 80, Prix_Input becomes 80. Any other text leaves
                ' Prix_Input at its previous value.
                If ListePrix_box.Text = "Détail" Then
                    Prix_Input.Value = Mylist.ArticleGridView.Rows(Mylist.ArticleGridView.CurrentRow.Index).Cells("Prix").Value
                ElseIf ListePrix_box.Text = "Demi-gros" Then
                    Prix_Input.Value = Mylist.ArticleGridView.Rows(Mylist.ArticleGridView.CurrentRow.Index).Cells("Prix_2").Value
                ElseIf ListePrix_box.Text = "Gros" Then
                    Prix_Input.Value = Mylist.ArticleGridView.Rows(Mylist.ArticleGridView.CurrentRow.Index).Cells("Prix_3").Value
                End If

                ' The quantity is reset to 1 so that the added line never inherits the quantity of
                ' the previous entry.
                Qte_Input.Value = 1
                Ajouter_Ligne()
            End If
        End If
        Mylist.Dispose()
    End Sub

    Private Sub ListeArticle_Grid_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SearchListeArticle_Grid.KeyDown
        ' Marking Enter as handled stops the search grid from doing its default Enter processing.
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
        End If
    End Sub

    Private Sub LigneArticles_Grid_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LigneArticles_Grid.CellContentClick

    End Sub

    Private Sub MettreAttente_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MettreAttente_btn.Click
        ' The slip is saved first so that IdTextBox holds its ID. If it is still empty afterwards,
        ' nothing is put on hold and the form is left unchanged.
        SauvegarderBon()
        If IdTextBox.Text <> "" Then
            METTRE_ATTENTE(IdTextBox.Text, True)
            ' The label is refreshed with the next "Bon de livraison" number before the form is
            ' cleared, so the next slip starts with a new number.
            Num_effet_lbl.Text = GetNumEffet("Bon de livraison")
            ViderLeBon()
            ' An audible signal confirms that the slip went on hold.
            Beep()
        End If
    End Sub

    Private Sub ButtonX11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX11.Click
        'CHARGER LES BONS EN ATTENTE au lieu d'ouvrir le buffet en solo
        Dim AttenteFen As New BonAttenteForm
        AttenteFen.ShowDialog()

        ' Nothing changes unless the user confirmed a choice in the on-hold dialog.
        If AttenteFen.sELECTIONNER Then

            ' A slip that already has lines is saved and put on hold before the chosen one is
            ' loaded, so its lines are kept rather than overwritten. An empty slip is simply
            ' replaced.
            If LigneArticles_Grid.RowCount > 0 Then
                SauvegarderBon()
                If IdTextBox.Text <> "" Then
                    METTRE_ATTENTE(IdTextBox.Text, True)
                    ViderLeBon()
                End If
            End If

            ' The ID is read from the dialog's current row before the dialog is disposed.
            ChargerBon(AttenteFen.ArticleGridView.CurrentRow.Cells("ID").Value)
        End If
        AttenteFen.Dispose()

    End Sub

    Private Sub id_tiers_lbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles id_tiers_lbl.Click

    End Sub
    ''' <summary>
    ''' The label's text is used as a customer ID. Any text that is not numeric is ignored, and an
    ''' ID with no matching row leaves the previous name and balance on screen.
    ''' </summary>
    Private Sub id_tiers_lbl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles id_tiers_lbl.TextChanged

        If IsNumeric(id_tiers_lbl.Text) Then
            Dim dt As DataTable = GetTiersByID(id_tiers_lbl.Text)
            If dt.Rows.Count > 0 Then
                Client_lbl.Text = dt(0).Item("nom")

                ' The balance is hidden only for the exact names "comptoir" and "Comptoir".
                ' Another casing, such as "COMPTOIR", still shows it.
                If (Client_lbl.Text = "comptoir") Or (Client_lbl.Text = "Comptoir") Then
                    tiers_Solde_DBL.Visible = False
                    Solde_lbl.Visible = False
                Else
                    tiers_Solde_DBL.Visible = True
                    Solde_lbl.Visible = True
                End If
                ' The balance value is updated even when it is hidden, so it stays current if the
                ' label is shown later.
                tiers_Solde_DBL.Value = dt(0).Item("Solde")

            End If

        End If

    End Sub


    Private Sub Panel12_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel12.Paint

    End Sub


    ''' <summary>
    ''' This one handler serves all six favourite buttons, and the clicked button arrives as sender.
    ''' Its Tag is compared late bound, so a Tag of zero, a negative Tag or one left unset loads
    ''' nothing.
    ''' </summary>
    Private Sub FAV_1_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FAV_1_btn.Click, FAV_2_btn.Click, FAV_3_btn.Click, FAV_4_btn.Click, FAV_5_btn.Click, FAV_6_btn.Click
        ' favoris
        If sender.Tag > 0 Then
            CHARGER_BTNS(sender.Tag)


        End If
    End Sub

    Private Sub ButtonX12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROD_BTN_1_btn.Click
        ' Only a positive Tag counts as a product here. The other product buttons accept any
        ' non-zero Tag.
        If PROD_BTN_1_btn.Tag > 0 Then
            ' The button's Tag supplies the product ID and its caption supplies the designation,
            ' so both must be set together when the buttons are filled.
            ID_txt.Text = PROD_BTN_1_btn.Tag
            designation_txt.Text = PROD_BTN_1_btn.Text

            ' The price is looked up by product ID and by the name of the current price list, not
            ' read from the button.
            Prix_Input.Value = GetProduitStandardPrice(PROD_BTN_1_btn.Tag, ListePrix_box.Text)
            Qte_Input.Value = 1
            Ajouter_Ligne()

        End If
    End Sub
    Private Sub PROD_BTN_2_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROD_BTN_2_btn.Click
        ' Same sequence as the first product button: ID from the Tag, designation from the
        ' caption, price from the current price list, quantity 1, then the line is added.
        If PROD_BTN_2_btn.Tag <> 0 Then
            ID_txt.Text = PROD_BTN_2_btn.Tag
            designation_txt.Text = PROD_BTN_2_btn.Text

            Prix_Input.Value = GetProduitStandardPrice(PROD_BTN_2_btn.Tag, ListePrix_box.Text)
            Qte_Input.Value = 1
            Ajouter_Ligne()

        End If
    End Sub

    Private Sub PROD_BTN_3_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROD_BTN_3_btn.Click
        If PROD_BTN_3_btn.Tag <> 0 Then
            ID_txt.Text = PROD_BTN_3_btn.Tag
            designation_txt.Text = PROD_BTN_3_btn.Text

            Prix_Input.Value = GetProduitStandardPrice(PROD_BTN_3_btn.Tag, ListePrix_box.Text)
            Qte_Input.Value = 1
            Ajouter_Ligne()

        End If
    End Sub

    Private Sub PROD_BTN_4_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROD_BTN_4_btn.Click
        ' Any non-zero Tag, negative ones included, is treated as a product ID.
        If PROD_BTN_4_btn.Tag <> 0 Then
            ID_txt.Text = PROD_BTN_4_btn.Tag
            designation_txt.Text = PROD_BTN_4_btn.Text

            Prix_Input.Value = GetProduitStandardPrice(PROD_BTN_4_btn.Tag, ListePrix_box.Text)
            Qte_Input.Value = 1
            Ajouter_Ligne()

        End If
    End Sub

    Private Sub PROD_BTN_5_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROD_BTN_5_btn.Click
        If PROD_BTN_5_btn.Tag <> 0 Then
            ID_txt.Text = PROD_BTN_5_btn.Tag
            designation_txt.Text = PROD_BTN_5_btn.Text

            Prix_Input.Value = GetProduitStandardPrice(PROD_BTN_5_btn.Tag, ListePrix_box.Text)
            Qte_Input.Value = 1
            Ajouter_Ligne()

        End If
    End Sub

    Private Sub PROD_BTN_6_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROD_BTN_6_btn.Click
        ' A button whose Tag is 0 does nothing, so an empty slot can be marked by leaving the Tag
        ' at 0.
        If PROD_BTN_6_btn.Tag <> 0 Then
            ID_txt.Text = PROD_BTN_6_btn.Tag
            designation_txt.Text = PROD_BTN_6_btn.Text

            Prix_Input.Value = GetProduitStandardPrice(PROD_BTN_6_btn.Tag, ListePrix_box.Text)
            Qte_Input.Value = 1
            Ajouter_Ligne()

        End If
    End Sub

    Private Sub PROD_BTN_7_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROD_BTN_7_btn.Click
        If PROD_BTN_7_btn.Tag <> 0 Then
            ID_txt.Text = PROD_BTN_7_btn.Tag
            designation_txt.Text = PROD_BTN_7_btn.Text

            Prix_Input.Value = GetProduitStandardPrice(PROD_BTN_7_btn.Tag, ListePrix_box.Text)
            Qte_Input.Value = 1
            Ajouter_Ligne()

        End If
    End Sub

    Private Sub PROD_BTN_8_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROD_BTN_8_btn.Click
        ' The price follows ListePrix_box at the moment of the click, so changing the list changes
        ' the price of later lines only.
        If PROD_BTN_8_btn.Tag <> 0 Then
            ID_txt.Text = PROD_BTN_8_btn.Tag
            designation_txt.Text = PROD_BTN_8_btn.Text

            Prix_Input.Value = GetProduitStandardPrice(PROD_BTN_8_btn.Tag, ListePrix_box.Text)
            Qte_Input.Value = 1
            Ajouter_Ligne()

        End If
    End Sub

    Private Sub PROD_BTN_9_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROD_BTN_9_btn.Click
        If PROD_BTN_9_btn.Tag <> 0 Then
            ID_txt.Text = PROD_BTN_9_btn.Tag
            designation_txt.Text = PROD_BTN_9_btn.Text

            Prix_Input.Value = GetProduitStandardPrice(PROD_BTN_9_btn.Tag, ListePrix_box.Text)
            Qte_Input.Value = 1
            Ajouter_Ligne()

        End If
    End Sub

    Private Sub PROD_BTN_10_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROD_BTN_10_btn.Click
        ' Qte_Input is forced to 1 on every button click, whatever was typed before.
        If PROD_BTN_10_btn.Tag <> 0 Then
            ID_txt.Text = PROD_BTN_10_btn.Tag
            designation_txt.Text = PROD_BTN_10_btn.Text

            Prix_Input.Value = GetProduitStandardPrice(PROD_BTN_10_btn.Tag, ListePrix_box.Text)
            Qte_Input.Value = 1
            Ajouter_Ligne()

        End If
    End Sub

    Private Sub PROD_BTN_11_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROD_BTN_11_btn.Click
        If PROD_BTN_11_btn.Tag <> 0 Then
            ID_txt.Text = PROD_BTN_11_btn.Tag
            designation_txt.Text = PROD_BTN_11_btn.Text

            Prix_Input.Value = GetProduitStandardPrice(PROD_BTN_11_btn.Tag, ListePrix_box.Text)
            Qte_Input.Value = 1
            Ajouter_Ligne()

        End If
    End Sub

    Private Sub PROD_BTN_12_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROD_BTN_12_btn.Click
        ' Ajouter_Ligne is called last, after all four entry fields have been set.
        If PROD_BTN_12_btn.Tag <> 0 Then
            ID_txt.Text = PROD_BTN_12_btn.Tag
            designation_txt.Text = PROD_BTN_12_btn.Text

            Prix_Input.Value = GetProduitStandardPrice(PROD_BTN_12_btn.Tag, ListePrix_box.Text)
            Qte_Input.Value = 1
            Ajouter_Ligne()

        End If
    End Sub

    Private Sub PROD_BTN_13_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROD_BTN_13_btn.Click
        If PROD_BTN_13_btn.Tag <> 0 Then
            ID_txt.Text = PROD_BTN_13_btn.Tag
            designation_txt.Text = PROD_BTN_13_btn.Text

            Prix_Input.Value = GetProduitStandardPrice(PROD_BTN_13_btn.Tag, ListePrix_box.Text)
            Qte_Input.Value = 1
            Ajouter_Ligne()

        End If
    End Sub

    Private Sub PROD_BTN_14_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROD_BTN_14_btn.Click
        ' Same handling as the other product buttons, for the fourteenth slot.
        If PROD_BTN_14_btn.Tag <> 0 Then
            ID_txt.Text = PROD_BTN_14_btn.Tag
            designation_txt.Text = PROD_BTN_14_btn.Text

            Prix_Input.Value = GetProduitStandardPrice(PROD_BTN_14_btn.Tag, ListePrix_box.Text)
            Qte_Input.Value = 1
            Ajouter_Ligne()

        End If
    End Sub

    Private Sub PROD_BTN_15_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROD_BTN_15_btn.Click
        If PROD_BTN_15_btn.Tag <> 0 Then
            ID_txt.Text = PROD_BTN_15_btn.Tag
            designation_txt.Text = PROD_BTN_15_btn.Text

            Prix_Input.Value = GetProduitStandardPrice(PROD_BTN_15_btn.Tag, ListePrix_box.Text)
            Qte_Input.Value = 1
            Ajouter_Ligne()

        End If
    End Sub

    Private Sub PROD_BTN_16_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROD_BTN_16_btn.Click
        ' Same handling as the other product buttons, for the sixteenth slot.
        If PROD_BTN_16_btn.Tag <> 0 Then
            ID_txt.Text = PROD_BTN_16_btn.Tag
            designation_txt.Text = PROD_BTN_16_btn.Text

            Prix_Input.Value = GetProduitStandardPrice(PROD_BTN_16_btn.Tag, ListePrix_box.Text)
            Qte_Input.Value = 1
            Ajouter_Ligne()

        End If
    End Sub

    Private Sub PROD_BTN_17_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROD_BTN_17_btn.Click
        If PROD_BTN_17_btn.Tag <> 0 Then
            ID_txt.Text = PROD_BTN_17_btn.Tag
            designation_txt.Text = PROD_BTN_17_btn.Text

            Prix_Input.Value = GetProduitStandardPrice(PROD_BTN_17_btn.Tag, ListePrix_box.Text)
            Qte_Input.Value = 1
            Ajouter_Ligne()

        End If
    End Sub

    Private Sub PROD_BTN_18_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROD_BTN_18_btn.Click
        ' The last product slot follows the same rule: any non-zero Tag adds one unit at the
        ' current list price.
        If PROD_BTN_18_btn.Tag <> 0 Then
            ID_txt.Text = PROD_BTN_18_btn.Tag
            designation_txt.Text = PROD_BTN_18_btn.Text

            Prix_Input.Value = GetProduitStandardPrice(PROD_BTN_18_btn.Tag, ListePrix_box.Text)
            Qte_Input.Value = 1
            Ajouter_Ligne()

        End If
    End Sub

End Class
