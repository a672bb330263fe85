' Runs the counter sale form's line editing, article search and on-hold tickets. The description
' and discount dialogs are filled from the selected row of the lines grid and write back into it
' only when confirmed; a discount change also recomputes the totals. A timer tick runs the article
' search chosen by the radio buttons, then sets column visibility, width and number format from
' four parameter records. Putting a ticket on hold saves it, flags it and clears the form, and
' recalling one does the same to a non-empty current ticket before loading the chosen one.
Imports DevComponents.Editors
Partial Public Class ComptoirPOSForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Modifer bl "

    ''' <summary>
    ''' Does nothing on an empty lines grid; the cell keeps its value unless the dialog's valider
    ''' flag comes back True.
    ''' </summary>
    Private Sub Designation_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Designation_btn.Click
        If LigneArticles_Grid.RowCount > 0 Then
            Dim frm As New DesignationForm
            ' A null description is shown empty in the editing dialog.
            frm.Designation_txt.Text = If(IsDBNull(LigneArticles_Grid.CurrentRow.Cells("designation").Value) = False, LigneArticles_Grid.CurrentRow.Cells("designation").Value, "")
            frm.ShowDialog()
            If frm.valider = True Then
                LigneArticles_Grid.CurrentRow.Cells("designation").Value = frm.Designation_txt.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Price, percentage and amount are preloaded from the current line, with DBNull read as 0; the
    ''' unit price is also kept in prix_u apart from the input.
    ''' </summary>
    Private Sub Remise_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Remise_btn.Click
        If LigneArticles_Grid.RowCount > 0 Then
            Dim frm As New RemiseForm
            frm.Prix_Input_dbl.Value = If(IsDBNull(LigneArticles_Grid.CurrentRow.Cells("prix_u").Value) = False, LigneArticles_Grid.CurrentRow.Cells("prix_u").Value, 0)
            frm.prix_u = If(IsDBNull(LigneArticles_Grid.CurrentRow.Cells("prix_u").Value) = False, LigneArticles_Grid.CurrentRow.Cells("prix_u").Value, 0)
            ' Each input is focused before it gets its value, so these calls and assignments run
            ' in a fixed order.
            frm.Prix_Input_dbl.Focus()
            frm.Pourcentage_dbl.Focus()
            frm.Pourcentage_dbl.Value = If(IsDBNull(LigneArticles_Grid.CurrentRow.Cells("ris").Value) = False, LigneArticles_Grid.CurrentRow.Cells("ris").Value, 0)
            frm.RemiseMontant_dbl.Focus()
            frm.RemiseMontant_dbl.Value = If(IsDBNull(LigneArticles_Grid.CurrentRow.Cells("RIS_CHIFFRE").Value) = False, LigneArticles_Grid.CurrentRow.Cells("RIS_CHIFFRE").Value, 0)
            frm.ShowDialog()
            If frm.valider = True Then
                LigneArticles_Grid.CurrentRow.Cells("Ris").Value = frm.Pourcentage_dbl.Value
                LigneArticles_Grid.CurrentRow.Cells("RIS_CHIFFRE").Value = frm.RemiseMontant_dbl.Value
                ' Runs after both discount cells are written, so the totals use the percentage and
                ' the amount together.
                CalculeTotale()
            End If
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer stops itself at once, so one start gives exactly one search.
        Timer1.Stop()
        ' Clearing the source first means an empty search text leaves the grid empty, not showing
        ' old results.
        ListeArticle_Grid.DataSource = ""
        If Recherche_txt.Text <> "" Then
            ' Récherche Selon Designation
            If Designation_Radio.Checked Then
                ListeArticle_Grid.DataSource = Article.GetArticleByLibelle(Recherche_txt.Text)
                ' Récherche Selon Code Barre
            ElseIf CodeBarre_Radio.Checked Then
                ListeArticle_Grid.DataSource = Article.GetByBARCODE(Recherche_txt.Text, -1)
                ' Récherche Selon Prix de Vente
            ElseIf Prix_Radio.Checked Then
                If IsNumeric(Recherche_txt.Text) Then
                    Dim str As String = ""
                    ' Invariant culture keeps a dot as the decimal separator in the filter
                    ' expression: under a French culture "12,5" gives CDbl 12.5 and the filter "
                    ' Prix_vente = 12.5 ", an exact price match.
                    str = " Prix_vente = " & CDbl(Recherche_txt.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & " "
                    ' The filter applies to the whole article list, read as the designation search
                    ' reads it with an empty text.
                    StockBindingSource.DataSource = Article.GetArticleByLibelle("")
                    StockBindingSource.Filter = str
                    ListeArticle_Grid.DataSource = StockBindingSource
                Else
                    MsgBox("Veuillez introduire une valeur numérique", MsgBoxStyle.Critical, "Erreur (Valeur numérique obligatoire)")
                    Recherche_txt.Text = ""
                    Recherche_txt.Focus()
                End If


            End If
        Else
            ID_txt.Text = ""
            designation_txt.Text = ""
            Reference_txt.Text = ""
        End If

        '=========================================================================
        '              AFFICHAGE DES COLONNES 
        '=========================================================================

        If ListeArticle_Grid.Columns.Count > 0 Then
            ' By their names, parameters 4 to 7 hold comma-separated per-column lists: stock
            ' columns, decimal counts, visibility flags and widths, read from the first row's
            ' VALPAR_STRING.
            Dim PARAM_LISTE_PRODUIT_STOCKCOLONNES_ As New DataTable
            Dim PARAM_LISTE_PRODUIT_NBRDECIMALE_ As New DataTable
            Dim PARAM_LISTE_PRODUIT_VISIBLECOLONNES_ As New DataTable
            Dim PARAM_LISTE_PRODUIT_LARGEUR_Col_ As New DataTable
            '----------------------------------------------------
            PARAM_LISTE_PRODUIT_STOCKCOLONNES_ = Parametre.GetByID(4)
            PARAM_LISTE_PRODUIT_NBRDECIMALE_ = Parametre.GetByID(5)
            PARAM_LISTE_PRODUIT_VISIBLECOLONNES_ = Parametre.GetByID(6)
            PARAM_LISTE_PRODUIT_LARGEUR_Col_ = Parametre.GetByID(7)
            '----------------------------------------------------
            Dim Arr_PARAM_LISTE_PRODUIT_STOCKCOLONNES_() As String = Split(PARAM_LISTE_PRODUIT_STOCKCOLONNES_(0).Item("VALPAR_STRING"), ",")
            Dim Arr_PARAM_LISTE_PRODUIT_NBRDECIMALE_() As String = Split(PARAM_LISTE_PRODUIT_NBRDECIMALE_(0).Item("VALPAR_STRING"), ",")
            Dim Arr_PARAM_LISTE_PRODUIT_VISIBLECOLONNES_() As String = Split(PARAM_LISTE_PRODUIT_VISIBLECOLONNES_(0).Item("VALPAR_STRING"), ",")
            Dim Arr_PARAM_LISTE_PRODUIT_LARGEUR_Col_() As String = Split(PARAM_LISTE_PRODUIT_LARGEUR_Col_(0).Item("VALPAR_STRING"), ",")
            '----------------------------------------------------
            Dim ColumnCount As Integer = Arr_PARAM_LISTE_PRODUIT_STOCKCOLONNES_.Length
            If ColumnCount > Arr_PARAM_LISTE_PRODUIT_NBRDECIMALE_.Length Then ColumnCount = Arr_PARAM_LISTE_PRODUIT_NBRDECIMALE_.Length
            If ColumnCount > Arr_PARAM_LISTE_PRODUIT_VISIBLECOLONNES_.Length Then ColumnCount = Arr_PARAM_LISTE_PRODUIT_VISIBLECOLONNES_.Length
            If ColumnCount > Arr_PARAM_LISTE_PRODUIT_LARGEUR_Col_.Length Then ColumnCount = Arr_PARAM_LISTE_PRODUIT_LARGEUR_Col_.Length
            If ColumnCount > ListeArticle_Grid.Columns.Count Then ColumnCount = ListeArticle_Grid.Columns.Count
            Dim Format_ParamNbrDec_ As String = ""
            For COl_Nbr_col As Integer = 0 To ColumnCount - 1
                Try

                    ' The parsed integer becomes a Boolean: 0 hides the column and any other
                    ' number shows it. A value that fails to parse throws to the empty Catch,
                    ' which skips the rest of that column's settings and keeps what was already
                    ' applied.
                    ListeArticle_Grid.Columns(COl_Nbr_col).Visible = Integer.Parse(Arr_PARAM_LISTE_PRODUIT_VISIBLECOLONNES_(COl_Nbr_col))
                    ListeArticle_Grid.Columns(COl_Nbr_col).Width = Integer.Parse(Arr_PARAM_LISTE_PRODUIT_LARGEUR_Col_(COl_Nbr_col))
                    '----------------------------------------------------
                    Format_ParamNbrDec_ = ""
                    ' A negative decimal count leaves the column's alignment and format as they
                    ' were.
                    If Integer.Parse(Arr_PARAM_LISTE_PRODUIT_NBRDECIMALE_(COl_Nbr_col)) >= 0 Then
                        ' Builds the format one digit at a time. For 2: i_Dix 0 gives "# ##0.",
                        ' then 1 gives "# ##0.0", then 2 gives "# ##0.00". For 0 the single pass
                        ' gives "# ##0" with no decimal point.
                        For i_Dix As Integer = 0 To Integer.Parse(Arr_PARAM_LISTE_PRODUIT_NBRDECIMALE_(COl_Nbr_col))
                            If Integer.Parse(Arr_PARAM_LISTE_PRODUIT_NBRDECIMALE_(COl_Nbr_col)) = 0 Then
                                Format_ParamNbrDec_ = "# ##0"
                            ElseIf i_Dix = 0 Then
                                Format_ParamNbrDec_ = "# ##0."
                            Else : Format_ParamNbrDec_ += "0"
                            End If
                        Next
                        ListeArticle_Grid.Columns(COl_Nbr_col).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        ListeArticle_Grid.Columns(COl_Nbr_col).DefaultCellStyle.Format = Format_ParamNbrDec_
                    End If
                Catch ex As Exception

                End Try
            Next
        End If
    End Sub

    ''' <summary>
    ''' The quantity is set to 1 after Change_article runs. Focus passes to Carton_dbl and back,
    ''' ending on Qte_Input.
    ''' </summary>
    Private Sub ListeArticle_Grid_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ListeArticle_Grid.CellDoubleClick
        Change_article(False, 0)
        Qte_Input.Focus()
        Qte_Input.Value = 1
        Carton_dbl.Focus()
        Qte_Input.Focus()
    End Sub

    ''' <summary>
    ''' The picker is modal with this form as owner; it is disposed whether or not an article was
    ''' chosen.
    ''' </summary>
    Private Sub ListeArticle_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeArticle_btn.Click
        Dim frm As New ComptoirListProduct
        frm.Owner = Me
        frm.ShowDialog()
        If frm.sELECTIONNER = True Then
            If frm.ArticleGridView.RowCount > 0 Then
                ' ID, description and price come from the picker's current row, and the quantity
                ' is reset to 1 before Ajouter_Ligne adds the line.
                ID_txt.Text = frm.ArticleGridView.Rows(frm.ArticleGridView.CurrentRow.Index).Cells("ID").Value
                designation_txt.Text = frm.ArticleGridView.Rows(frm.ArticleGridView.CurrentRow.Index).Cells("Désignation").Value
                Prix_Input.Value = frm.ArticleGridView.Rows(frm.ArticleGridView.CurrentRow.Index).Cells("Prix").Value
                Qte_Input.Value = 1
                Ajouter_Ligne()
            End If
        End If
        frm.Dispose()
    End Sub

    Private Sub ListeArticle_Grid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListeArticle_Grid.KeyDown
        ' Marking Enter as handled keeps the article grid's own Enter key handling from running.
        If e.KeyCode = Keys.Enter Then e.Handled = True
    End Sub

    Private Sub LigneArticles_Grid_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LigneArticles_Grid.CellContentClick

    End Sub

    Private Sub MettreAttente_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MettreAttente_btn.Click
        ' Saving comes first because the hold flag needs the ticket's Id; if IdTextBox is still
        ' empty, nothing is flagged, renumbered or cleared.
        SauvegarderBon()
        If IdTextBox.Text <> "" Then
            Effet.METTRE_ATTENTE(IdTextBox.Text, True)
            ' A fresh "Bon de livraison" number is shown before the form is cleared for the next
            ' ticket.
            Num_effet_lbl.Text = Numerotation.GetNumEffet("Bon de livraison")
            ViderLeBon()
            Beep()
        End If

    End Sub

    Private Sub ButtonX11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX11.Click
        Dim F As New BonAttenteForm
        F.ShowDialog()
        If F.sELECTIONNER = True Then
            ' A current ticket with lines is saved and put on hold before the recalled one
            ' replaces it, so its lines stay stored.
            If LigneArticles_Grid.RowCount > 0 Then
                SauvegarderBon()
                If IdTextBox.Text <> "" Then
                    Effet.METTRE_ATTENTE(IdTextBox.Text, True)
                    ViderLeBon()
                End If

            End If
            ' Loads the ticket chosen in the dialog's current row, whether or not the current
            ' ticket got an Id from the save.
            ChargerBon(F.ArticleGridView.CurrentRow.Cells("ID").Value)
        End If
        F.Dispose()

    End Sub

    Private Sub id_tiers_lbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles id_tiers_lbl.Click

    End Sub

    Private Sub id_tiers_lbl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles id_tiers_lbl.TextChanged
        ' Only a numeric id starts the lookup; an unknown id leaves the name and balance labels as
        ' they were.
        If IsNumeric(id_tiers_lbl.Text) Then
            Dim dt As DataTable
            dt = Tiers.GetTiersByID(CInt(id_tiers_lbl.Text))
            If dt.Rows.Count > 0 Then
                Client_lbl.Text = dt(0)!nom
                ' The balance is shown with two decimals using the "# ##0.00" pattern, the same
                ' grouping pattern the article grid uses.
                tiers_Solde_lbl.Text = Format(dt(0)!Solde, "# ##0.00")

            End If
        End If
    End Sub

#End Region

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Client_lbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Client_lbl.Click

    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

    End Sub

    Private Sub tiers_Solde_lbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tiers_Solde_lbl.Click

    End Sub
End Class
