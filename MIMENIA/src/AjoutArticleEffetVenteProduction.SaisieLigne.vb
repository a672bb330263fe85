' Picks an article from the stock grid and writes it as a line into the line grid of the owning
' FormEffetProduction. Ajouter_btn_Click checks the selection, quantity, lot and stock, then
' MiseAJourLigne works out the amount and profit, fills the owner's row, has the owner
' recalculate, and clears the inputs. With Tag 0 each click appends a new line and the form stays
' open. Any other Tag rewrites line EditLigne and closes the form. The ValueChanged handlers keep
' the discount amount, discount percent and TTC price in step, acting only for the focused
' control.
Partial Public Class AjoutArticleEffetVenteProduction
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Attributes"
#End Region

#Region "Forms Events"
    ''' <summary>
    ''' This handler serves both the form and Rechercher_txt, so Escape closes the form from the
    ''' search box too.
    ''' </summary>
    Private Sub AjoutArticleEffetVente_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress, Rechercher_txt.KeyPress
        Select Case e.KeyChar
            Case Chr(Keys.Escape)
                Me.Close()
        End Select
    End Sub
    Private Sub AjoutArticleEffetVente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without the "PAchatsCreate" privilege, the average cost (PMP) and margin fields are
        ' hidden whatever the effect type.
        If Not Test_Previlege(My.Settings.UserName, "PAchatsCreate") Then
            PMP_dbl.Visible = False
            PMP_lbl.Visible = False
            Marge_lbl.Visible = False
            pourcentage_marge_double.Visible = False
        End If
        'Specifique
        If Me.Tag = 0 Then
            ' In add mode for VENTE or "0" the margin is hidden. The ACHAT branch changes nothing,
            ' so its fields keep the visibility set above.
            If TYPEEFFET = "VENTE" Or TYPEEFFET = "0" Then
                Marge_lbl.Visible = False
                pourcentage_marge_double.Visible = False
            ElseIf TYPEEFFET = "ACHAT" Then
            End If
        End If
    End Sub
#End Region

#Region "Files Evens"
    Private Sub MiseAJourLigne(ByVal LineIndex As Integer)
        ' Default amount is (price − discount amount) × quantity, for example (10 − 2) × 3 = 24.
        ' When Tag isn't 0 this stays and benefice stays 0.
        Dim prix_total As Double = ((Prix_venteDoubleInput.Value - Ris_chifre_dbl.Value) * Quantite_dbl.Value)
        Dim benefice As Double = 0
        If Me.Tag = 0 Then
            ' A null prix_par_poids is handled like False, so it is priced per unit. This reads
            ' the stock grid's current row, which must be set.
            If IsDBNull(StockDataGridViewX.CurrentRow.Cells("prix_par_poids").Value) Then
                prix_total = ((Prix_venteDoubleInput.Value - Ris_chifre_dbl.Value) * Quantite_dbl.Value)
                benefice = ((Prix_venteDoubleInput.Value - Ris_chifre_dbl.Value) - StockDataGridViewX.CurrentRow.Cells("Prix_achat_moyen").Value) * Quantite_dbl.Value
            ElseIf Not StockDataGridViewX.CurrentRow.Cells("prix_par_poids").Value Then
                prix_total = ((Prix_venteDoubleInput.Value - Ris_chifre_dbl.Value) * Quantite_dbl.Value)
                benefice = ((Prix_venteDoubleInput.Value - Ris_chifre_dbl.Value) - StockDataGridViewX.CurrentRow.Cells("Prix_achat_moyen").Value) * Quantite_dbl.Value
            Else
                ' For weight-priced articles the weight replaces the quantity. With price 10,
                ' discount 2, Prix_achat_moyen 6 and weight 2.5: amount (10 − 2) × 2.5 = 20,
                ' profit (8 − 6) × 2.5 = 5.
                prix_total = ((Prix_venteDoubleInput.Value - Ris_chifre_dbl.Value) * Poids_Double.Value)
                benefice = ((Prix_venteDoubleInput.Value - Ris_chifre_dbl.Value) - StockDataGridViewX.CurrentRow.Cells("Prix_achat_moyen").Value) * Poids_Double.Value
            End If
        End If
        Dim Ligne_VenteForm As New FormEffetProduction
        ' The new instance is discarded for the owner. The cast throws if the owner isn't a
        ' FormEffetProduction.
        Ligne_VenteForm = CType(Me.Owner, FormEffetProduction)
        ' A negative index means append: a row is added and its index becomes the last one. "num"
        ' is stored 1-based.
        If LineIndex < 0 Then
            Ligne_VenteForm.Ligne_VenteDataGridViewX.Rows.Add()
            LineIndex = Ligne_VenteForm.Ligne_VenteDataGridViewX.RowCount - 1
        End If
        Dim CurrentNewDataGridViewRow As DataGridViewRow = Ligne_VenteForm.Ligne_VenteDataGridViewX.Rows(LineIndex)
        CurrentNewDataGridViewRow.Cells("num").Value = LineIndex + 1
        CurrentNewDataGridViewRow.Cells("id_article").Value = IDTextBox.Text
        CurrentNewDataGridViewRow.Cells("reference").Value = ReferenceTextBox.Text
        CurrentNewDataGridViewRow.Cells("designation").Value = LibelleTextBox.Text
        CurrentNewDataGridViewRow.Cells("quantite").Value = Quantite_dbl.Value
        CurrentNewDataGridViewRow.Cells("prix_u").Value = Prix_venteDoubleInput.Value
        CurrentNewDataGridViewRow.Cells("Poids").Value = Poids_Double.Value
        CurrentNewDataGridViewRow.Cells("Carton").Value = Carton_Double.Value
        CurrentNewDataGridViewRow.Cells("Palette").Value = Palette_dbl.Value
        CurrentNewDataGridViewRow.Cells("tva").Value = TvaDoubleInput.Value
        CurrentNewDataGridViewRow.Cells("ris").Value = RIS_dbl.Value
        CurrentNewDataGridViewRow.Cells("ris_chiffre").Value = Ris_chifre_dbl.Value
        CurrentNewDataGridViewRow.Cells("montant_ht").Value = prix_total
        CurrentNewDataGridViewRow.Cells("benefice").Value = benefice
        CurrentNewDataGridViewRow.Cells("pourcentage_marge").Value = pourcentage_marge_double.Value
        CurrentNewDataGridViewRow.Cells("unite").Value = UniteTextBoxX.Text
        CurrentNewDataGridViewRow.Cells("CodeBarre").Value = BARCODETextBoxX.Text
        CurrentNewDataGridViewRow.Cells("PMP").Value = PMP_dbl.Value
        CurrentNewDataGridViewRow.Cells("U_Carton").Value = U_Carton_dbl.Value
        CurrentNewDataGridViewRow.Cells("Cart_Palet").Value = Cart_Palet_dbl.Value
        CurrentNewDataGridViewRow.Cells("U_Poids").Value = U_Poids_dbl.Value
        CurrentNewDataGridViewRow.Cells("LOTID").Value = LOTID_txt.Text
        CurrentNewDataGridViewRow.Cells("LOTCODE").Value = CodeLot_txt.Text
        CurrentNewDataGridViewRow.Cells("DATEPEREMP").Value = ExpireLe_dt.Text
        CurrentNewDataGridViewRow.Cells("Poids_net").Value = Poids_net_dbl.Value
        CurrentNewDataGridViewRow.Cells("U_Poids_net").Value = U_Poids_Net_dbl.Value
        CurrentNewDataGridViewRow.Cells("NBR_UNITE").Value = Nrb_Unite_dbl.Value
        CurrentNewDataGridViewRow.Cells("to_update").Value = "ok"
        CurrentNewDataGridViewRow = Nothing
        ' Totals and materials are recalculated only after every cell is filled.
        ' calculate_Materials gets the same 1-based line number as "num".
        Ligne_VenteForm.calculer()
        Ligne_VenteForm.calculate_Materials(IDTextBox.Text, Quantite_dbl.Value, LineIndex + 1)
        ' Only these inputs are cleared for the next entry. Weight, carton, palette, VAT and
        ' discount fields keep their values.
        Quantite_dbl.Value = 1
        Prix_venteDoubleInput.Focus()
        Prix_venteDoubleInput.Value = 0
        pourcentage_marge_double.Value = 0
        LOTID_txt.Text = ""
        CodeLot_txt.Text = ""
        ExpireLe_dt.Text = ""
        IDTextBox.Text = ""
        ReferenceTextBox.Text = ""
        UniteTextBoxX.Text = ""
        BARCODETextBoxX.Text = ""
        LibelleTextBox.Text = ""
        Rechercher_txt.Text = ""
        Rechercher_txt.Focus()
    End Sub
    Private Sub Ajouter_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ajouter_btn.Click
        ' Checks run in order: article chosen, then quantity above zero, then lot, then stock. The
        ' first failure shows a message and stops.
        If Me.IDTextBox.Text = "" Then
            MsgBox("Vous devez séléctionner un ARTICLE ou un SERVICE", MsgBoxStyle.Critical)
        ElseIf Me.Quantite_dbl.Value <= 0 Then
            MsgBox("La Quantité doit être Supérieure à Zéro. ", MsgBoxStyle.Critical)
        Else
            Dim Ligne_VenteForm As New FormEffetProduction
            Ligne_VenteForm = CType(Me.Owner, FormEffetProduction)
            ' The lot is required only when the owner's effect type moves stock, meaning its
            ' direction is non-zero, and the article is lot-managed.
            If Me.IDTextBox.Text <> "" And Effet_Type.Get_Operation_Stock_Sens(Ligne_VenteForm.Type_effetLabel1.Text) <> 0 Then
                If Article.IsGererParLot(Me.IDTextBox.Text) And Me.LOTID_txt.Text = "" Then
                    MsgBox("L'article est géré par Lot, Vous devez Sélectionner un Lot. ", MsgBoxStyle.Critical)
                    Exit Sub
                End If
            End If
            If Me.Tag = 0 Then
                Dim dtTemp As DataTable
                ' Parameter 2's VALPAR_BIT, when true, skips the stock refusals below.
                dtTemp = Parametre.GetByID(2)
                ' For a VENTE of an "Article", a quantity beyond stock is refused, for example Qte
                ' 5 minus 6 = −1. Services and other effect types are never blocked here.
                If (StockDataGridViewX.CurrentRow.Cells("Qte").Value - Quantite_dbl.Value) < 0 And TYPEEFFET = "VENTE" And StockDataGridViewX.CurrentRow.Cells("Type").Value = "Article" And Not dtTemp(0).Item("VALPAR_BIT") Then
                    MsgBox("La quantite est <= 0", MsgBoxStyle.OkOnly)
                ElseIf (StockDataGridViewX.CurrentRow.Cells("Qte").Value - Quantite_dbl.Value = 0 And StockDataGridViewX.CurrentRow.Cells("Qte").Value <= 0 And TYPEEFFET = "VENTE" And StockDataGridViewX.CurrentRow.Cells("Type").Value = "Article" And Not dtTemp(0).Item("VALPAR_BIT")) Then
                    MsgBox("La quantite est <= 0", MsgBoxStyle.OkOnly)
                Else
                    MiseAJourLigne(-1)
                End If
            Else
                ' In edit mode the stock check is skipped and the edited line is overwritten
                ' before closing.
                MiseAJourLigne(EditLigne)
                Me.Close()
            End If
        End If
    End Sub
    Private Sub Rechercher_txt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Rechercher_txt.KeyPress
        Select Case e.KeyChar
            ' Enter moves to the results grid and selects the first row when no row is current, so
            ' the user can pick with the keyboard.
            Case Chr(Keys.Enter)
                StockDataGridViewX.Focus()
                If StockDataGridViewX.RowCount > 0 Then
                    If IsNothing(StockDataGridViewX.CurrentRow) Then
                        StockDataGridViewX.Rows(0).Selected = True
                    End If
                End If
        End Select
    End Sub
    Private Sub Rechercher_txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rechercher_txt.TextChanged
        ' Restarting the timer on every change makes its interval count from the last keystroke.
        Timer1.Stop()
        Timer1.Start()
    End Sub
    Private Sub Ris_chifre_dbl_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ris_chifre_dbl.ValueChanged
        ' The Focused guard means only the field the user is typing in updates the others. This
        ' stops these handlers from firing each other in a loop. A zero price gives 0% rather than
        ' dividing by zero. Example: price 50, amount 5 → 10%.
        If Ris_chifre_dbl.Focused Then
            If Prix_venteDoubleInput.Value = 0 Then
                RIS_dbl.Value = 0
            Else
                RIS_dbl.Value = Ris_chifre_dbl.Value * 100 / (Prix_venteDoubleInput.Value)
            End If
        End If
    End Sub
    Private Sub RIS_dbl_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RIS_dbl.ValueChanged
        If RIS_dbl.Focused Then
            ' Percent to amount: 10% of a price of 50 gives 5.
            Ris_chifre_dbl.Value = (RIS_dbl.Value * Prix_venteDoubleInput.Value) / 100
        End If
    End Sub
    Private Sub Prix_venteDoubleInput_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Prix_venteDoubleInput.KeyPress
        Select Case e.KeyChar
            Case Chr(Keys.Enter)
                ' Enter in the price field submits the line, just like clicking Ajouter.
                Ajouter_btn_Click(sender, e)
        End Select
    End Sub
    Private Sub Prix_venteDoubleInput_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prix_venteDoubleInput.ValueChanged
        If Prix_venteDoubleInput.Focused Then
            ' The discount amount follows the new price at the same percent. TTC is the price
            ' rounded to 2 decimals plus VAT, for example 20 × (1 + 19 / 100) = 23.8.
            Ris_chifre_dbl.Value = (Prix_venteDoubleInput.Value * RIS_dbl.Value) / 100
            TTC_Double.Value = Math.Round(Prix_venteDoubleInput.Value, 2) * (1 + TvaDoubleInput.Value / 100)
        End If
    End Sub
    Private Sub AddPRODUCT_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddPRODUCT_btn.Click
        ' Opens the product form modally with Tag 0. Using disposes it once the dialog closes.
        Using FormProduit1 As New ProduitForm()
            FormProduit1.Tag = 0
            FormProduit1.ShowDialog()
        End Using
    End Sub
#End Region

End Class
