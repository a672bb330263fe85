' Lets the user pick an article from a stock grid and fills a line-entry form with its price, TVA,
' discount, packaging, weight and date data, then keeps quantity, cartons and pallets in step as
' any one of them is edited. A double-click or the space key on the grid copies the current row
' into the inputs, and the price rule depends on TYPEEFFET. Each ValueChanged handler acts only
' while its own control has focus, so the Focus calls in the row loaders decide which handler
' recomputes. The conversions rely on U_Carton_dbl and Cart_Palet_dbl, which the row loaders set
' first. The lot buttons need a chosen article in IDTextBox that is managed by lot.
Partial Public Class AjoutArticleEffetVente
    Inherits System.Windows.Forms.Form

    Private Sub StockDataGridViewX_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles StockDataGridViewX.CellDoubleClick
        ' A header double-clicked on an empty grid has no row to read.
        If IsNothing(StockDataGridViewX.CurrentRow) Then Exit Sub
        Prix_venteDoubleInput.Focus()
        ' The margin is reset on every pick, so a margin entered for the previous article does not
        ' carry over.
        pourcentage_marge_double.Value = 0
        ' Only the first row returned for the VENTE TTC parameter is read. When its VALPAR_BIT is
        ' false, TVA is set to 0 even if the article has a rate. And evaluates both sides, so the
        ' parameter lookup runs on every double-click.
        If Not (IsDBNull(StockDataGridViewX.CurrentRow.Cells("TVA").Value)) And Parametre.GetByDESIGPAR("VENTE TTC")(0)("VALPAR_BIT") Then
            TvaDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("TVA").Value
        Else
            TvaDoubleInput.Value = 0
        End If

        ' The comparison ignores case. VENTE or "0" take the sale price and discounts, and ACHAT
        ' or STOCK take prix_achat_moyen. Any other value leaves the price input as it was.
        Select Case TYPEEFFET.ToUpper
            Case "VENTE", "0"
                If Not (IsDBNull(StockDataGridViewX.CurrentRow.Cells("pourcentage").Value)) Then
                    ' A positive pourcentage is a markup on prix_achat_moyen. For example, 80 with
                    ' 25 gives 80 + 80 × 0.25 = 100. A zero or negative pourcentage falls back to
                    ' the "prix 1" column.
                    If StockDataGridViewX.CurrentRow.Cells("pourcentage").Value > 0 Then

                        Prix_venteDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value + (StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value * (StockDataGridViewX.CurrentRow.Cells("pourcentage").Value / 100))
                    Else
                        Prix_venteDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("prix 1").Value
                    End If


                    RIS_dbl.Focus()
                    ' The tiers' general remise is applied first and serves as the default.
                    RIS_dbl.Value = Tiers.GetRemise(TIERSID)

                    Dim Remise_Produit As Double
                    ' A product-specific remise for this tiers replaces the general one when it is
                    ' 0 or more. A negative result means there is none, and the general value
                    ' stays.
                    Remise_Produit = RemiseClientProduct.Get_Remise_Produit(TIERSID, StockDataGridViewX.CurrentRow.Cells("ID").Value)
                    If Remise_Produit >= 0 Then
                        RIS_dbl.Focus()
                        RIS_dbl.Value = Remise_Produit
                    End If


                Else
                    ' A null pourcentage skips the markup formula and uses "prix 1", with the same
                    ' order of discounts as above.
                    Prix_venteDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("prix 1").Value
                    RIS_dbl.Focus()
                    RIS_dbl.Value = Tiers.GetRemise(TIERSID)
                    Dim Remise_Produit As Double = RemiseClientProduct.Get_Remise_Produit(TIERSID, StockDataGridViewX.CurrentRow.Cells("ID").Value)
                    If Remise_Produit >= 0 Then RIS_dbl.Value = Remise_Produit
                End If

            Case "ACHAT", "STOCK"
                ' For purchase and stock documents the price is prix_achat_moyen, or 0 when that
                ' cell is null.
                Prix_venteDoubleInput.Value = If(IsDBNull(StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value), 0, StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value)
        End Select
        ' PMP_dbl mirrors prix_achat_moyen whatever TYPEEFFET is.
        If Not (IsDBNull(StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value)) Then
            PMP_dbl.Value = StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value
        Else
            PMP_dbl.Value = 0
        End If

        If (IsDBNull(StockDataGridViewX.CurrentRow.Cells("UNITE").Value)) Then
            ' This writes "" back into the grid cell itself, not into a form input, so the row no
            ' longer holds DBNull for UNITE.
            StockDataGridViewX.CurrentRow.Cells("UNITE").Value = ""
        End If
        If (IsDBNull(StockDataGridViewX.CurrentRow.Cells("Libelle").Value)) Then
            LibelleTextBox.Text = ""
        Else
            LibelleTextBox.Text = StockDataGridViewX.CurrentRow.Cells("Libelle").Value
        End If
        If (IsDBNull(StockDataGridViewX.CurrentRow.Cells("Ref").Value)) Then
            ReferenceTextBox.Text = ""
        Else
            ReferenceTextBox.Text = StockDataGridViewX.CurrentRow.Cells("Ref").Value
        End If
        If (IsDBNull(StockDataGridViewX.CurrentRow.Cells("ID").Value)) Then
            IDTextBox.Text = ""
        Else
            IDTextBox.Text = StockDataGridViewX.CurrentRow.Cells("ID").Value
        End If
        If (IsDBNull(StockDataGridViewX.CurrentRow.Cells("BARCODE").Value)) Then
            BARCODETextBoxX.Text = ""
        Else
            BARCODETextBoxX.Text = StockDataGridViewX.CurrentRow.Cells("BARCODE").Value
        End If
        ' A zero here disables the carton conversion in the quantity and carton handlers, which
        ' test for a value above 0 before dividing.
        If (IsDBNull(StockDataGridViewX.CurrentRow.Cells("U/Cart").Value)) Then
            U_Carton_dbl.Value = 0
        Else
            U_Carton_dbl.Value = StockDataGridViewX.CurrentRow.Cells("U/Cart").Value
        End If

        ' A zero here disables the pallet conversion in the same way.
        If (IsDBNull(StockDataGridViewX.CurrentRow.Cells("Cart/ Palet.").Value)) Then
            Cart_Palet_dbl.Value = 0
        Else
            Cart_Palet_dbl.Value = StockDataGridViewX.CurrentRow.Cells("Cart/ Palet.").Value
        End If
        If (IsDBNull(StockDataGridViewX.CurrentRow.Cells("Poids").Value)) Then
            U_Poids_dbl.Value = 0
        Else
            U_Poids_dbl.Value = StockDataGridViewX.CurrentRow.Cells("Poids").Value
        End If
        If (IsDBNull(StockDataGridViewX.CurrentRow.Cells("Poids_net").Value)) Then
            U_Poids_Net_dbl.Value = 0
        Else
            U_Poids_Net_dbl.Value = StockDataGridViewX.CurrentRow.Cells("Poids_net").Value
        End If

        If (IsDBNull(StockDataGridViewX.CurrentRow.Cells("DATEPEREMP").Value)) Then
            ExpireLe_dt.Text = ""
        Else
            ' The date is assigned through Text, so the cell value is shown in its string form.
            ExpireLe_dt.Text = StockDataGridViewX.CurrentRow.Cells("DATEPEREMP").Value
        End If

        If (IsDBNull(StockDataGridViewX.CurrentRow.Cells("DATEALERT").Value)) Then
            AlertLe_dt.Text = ""
        Else
            AlertLe_dt.Text = StockDataGridViewX.CurrentRow.Cells("DATEALERT").Value
        End If

        ' The quantity is set to 0 and then to 1 while it has focus. This makes the value really
        ' change and fire Quantite_dbl_ValueChanged, which recomputes weights, cartons, pallets
        ' and amount from the unit values just loaded. Focusing Carton_Double and then coming back
        ' leaves the cursor on the quantity.
        Quantite_dbl.Focus()
        Quantite_dbl.Value = 0
        Quantite_dbl.Value = 1
        Carton_Double.Focus()
        Quantite_dbl.Focus()
    End Sub

    Private Sub GroupBox2_Enter(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Quantite_dbl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Quantite_dbl.KeyPress
        With e
            ' Enter in the quantity moves the user on to the price.
            If .KeyChar = Chr(Keys.Enter) Then
                Prix_venteDoubleInput.Focus()
            End If
        End With
    End Sub

    Private Sub Quantite_dbl_ValueChanged(sender As Object, e As System.EventArgs) Handles Quantite_dbl.ValueChanged
        ' The focus guard stops writes from the carton and pallet handlers from running this
        ' handler again. For example, a quantity of 24 with U_Carton 12 and Cart_Palet 4 gives 2
        ' cartons and 0.5 pallets. The writes to Carton_Double and Palette_dbl do not trigger
        ' their own handlers, since those controls are not focused.
        If Quantite_dbl.Focused Then
            Poids_Double.Value = Math.Round(Quantite_dbl.Value, 2) * U_Poids_dbl.Value

            Poids_net_dbl.Value = Math.Round(Quantite_dbl.Value, 2) * U_Poids_Net_dbl.Value

            If U_Carton_dbl.Value > 0 Then
                Carton_Double.Value = Math.Round(Math.Round(Quantite_dbl.Value, 2) / U_Carton_dbl.Value, 2)
            Else
                Carton_Double.Value = 0
            End If
            If Cart_Palet_dbl.Value > 0 Then
                Palette_dbl.Value = Math.Round(Math.Round(Carton_Double.Value, 2) / Cart_Palet_dbl.Value, 2)
            Else
                Palette_dbl.Value = 0
            End If
            ' The amount uses the unrounded quantity times the discounted unit price in
            ' prix_u_remise_dbl.
            Montant_ht_dbl.Value = prix_u_remise_dbl.Value * Quantite_dbl.Value
        End If

    End Sub

    Private Sub StockDataGridViewX_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles StockDataGridViewX.CellContentClick

    End Sub

    ''' <summary>
    ''' This is a lighter version of the double-click load. TYPEEFFET is compared case-sensitively
    ''' against VENTE and ACHAT only, so other values leave the price untouched. TVA, remise and the
    ''' two dates are not loaded here.
    ''' </summary>
    Private Sub StockDataGridViewX_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles StockDataGridViewX.KeyPress
        If StockDataGridViewX.RowCount > 0 Then
            With e
                If .KeyChar = Chr(Keys.Space) Then
                    If TYPEEFFET = "VENTE" Then

                        ' RowCount can be positive while there is no current row, so this guard is
                        ' still needed.
                        If IsNothing(StockDataGridViewX.CurrentRow) Then Exit Sub

                        If Not (IsDBNull(StockDataGridViewX.CurrentRow.Cells("pourcentage").Value)) Then
                            If StockDataGridViewX.CurrentRow.Cells("pourcentage").Value > 0 Then

                                Prix_venteDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value + (StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value * (StockDataGridViewX.CurrentRow.Cells("pourcentage").Value / 100))
                            Else
                                Prix_venteDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("prix 1").Value
                            End If

                        Else
                            Prix_venteDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("prix 1").Value
                        End If
                    Else
                        If IsNothing(StockDataGridViewX.CurrentRow) Then Exit Sub
                        If TYPEEFFET = "ACHAT" Then
                            Prix_venteDoubleInput.Value = If(IsDBNull(StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value), 0, StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value)
                        End If
                    End If
                    ' From here on, the same fields as in the double-click handler are filled, in
                    ' the same order.
                    If Not (IsDBNull(StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value)) Then
                        PMP_dbl.Value = StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value
                    Else
                        PMP_dbl.Value = 0
                    End If
                    If (IsDBNull(StockDataGridViewX.CurrentRow.Cells("UNITE").Value)) Then
                        StockDataGridViewX.CurrentRow.Cells("UNITE").Value = ""
                    End If
                    If (IsDBNull(StockDataGridViewX.CurrentRow.Cells("Libelle").Value)) Then
                        LibelleTextBox.Text = ""
                    Else
                        LibelleTextBox.Text = StockDataGridViewX.CurrentRow.Cells("Libelle").Value
                    End If
                    If (IsDBNull(StockDataGridViewX.CurrentRow.Cells("Ref").Value)) Then
                        ReferenceTextBox.Text = ""
                    Else
                        ReferenceTextBox.Text = StockDataGridViewX.CurrentRow.Cells("Ref").Value
                    End If
                    If (IsDBNull(StockDataGridViewX.CurrentRow.Cells("ID").Value)) Then
                        IDTextBox.Text = ""
                    Else
                        IDTextBox.Text = StockDataGridViewX.CurrentRow.Cells("ID").Value
                    End If

                    If (IsDBNull(StockDataGridViewX.CurrentRow.Cells("BARCODE").Value)) Then
                        BARCODETextBoxX.Text = ""
                    Else
                        BARCODETextBoxX.Text = StockDataGridViewX.CurrentRow.Cells("BARCODE").Value
                    End If

                    If (IsDBNull(StockDataGridViewX.CurrentRow.Cells("U/Cart").Value)) Then
                        U_Carton_dbl.Value = 0
                    Else
                        U_Carton_dbl.Value = StockDataGridViewX.CurrentRow.Cells("U/Cart").Value
                    End If
                    If (IsDBNull(StockDataGridViewX.CurrentRow.Cells("Cart/ Palet.").Value)) Then
                        Cart_Palet_dbl.Value = 0
                    Else
                        Cart_Palet_dbl.Value = StockDataGridViewX.CurrentRow.Cells("Cart/ Palet.").Value
                    End If
                    If (IsDBNull(StockDataGridViewX.CurrentRow.Cells("Poids").Value)) Then
                        U_Poids_dbl.Value = 0
                    Else
                        U_Poids_dbl.Value = StockDataGridViewX.CurrentRow.Cells("Poids").Value
                    End If
                    If (IsDBNull(StockDataGridViewX.CurrentRow.Cells("Poids_net").Value)) Then
                        U_Poids_Net_dbl.Value = 0
                    Else
                        U_Poids_Net_dbl.Value = StockDataGridViewX.CurrentRow.Cells("Poids_net").Value
                    End If
                    ' This uses the same 0-then-1 quantity reset and focus sequence as the
                    ' double-click load, so the derived quantities are recomputed.
                    Quantite_dbl.Focus()
                    Quantite_dbl.Value = 0
                    Quantite_dbl.Value = 1
                    Carton_Double.Focus()
                    Quantite_dbl.Focus()
                End If
            End With
        End If

    End Sub

    Private Sub TvaDoubleInput_ValueChanged(sender As Object, e As System.EventArgs) Handles TvaDoubleInput.ValueChanged
        If TvaDoubleInput.Focused Then
            ' For example, a discounted unit price of 10.004 at 20 gives 10.00 × 0.2 = 2.00. This
            ' recalculates only when the user edits the rate.
            Mnt_tva_dbl.Value = Math.Round(prix_u_remise_dbl.Value, 2) * (TvaDoubleInput.Value / 100)
        End If
    End Sub

    Private Sub TTC_Double_ValueChanged(sender As Object, e As System.EventArgs) Handles TTC_Double.ValueChanged
        If TTC_Double.Focused Then
            ' Typing a TTC amount clears both discount inputs, so the entered amount is taken as
            ' the final price.
            Ris_chifre_dbl.Value = 0
            RIS_dbl.Value = 0
            ' The HT price is back-computed from TTC. For example, 120 at a TVA of 20 gives 120 /
            ' 1.2 = 100.
            Prix_venteDoubleInput.Value = Math.Round(TTC_Double.Value, 2) / (1 + (TvaDoubleInput.Value / 100))
        End If

    End Sub

    Private Sub Carton_Double_ValueChanged(sender As Object, e As System.EventArgs) Handles Carton_Double.ValueChanged
        ' Cartons drive quantity and pallets. For example, 3 cartons with U_Carton 12 and
        ' Cart_Palet 4 give 36 units and 0.75 pallets. Weights follow the new quantity. Unlike the
        ' quantity handler, this one leaves Montant_ht_dbl as it is.
        If Carton_Double.Focused Then
            If U_Carton_dbl.Value > 0 Then
                Quantite_dbl.Value = Math.Round(Math.Round(Carton_Double.Value, 2) * U_Carton_dbl.Value, 2)

            Else
                Quantite_dbl.Value = 0
            End If
            If Cart_Palet_dbl.Value > 0 Then
                Palette_dbl.Value = Math.Round(Math.Round(Carton_Double.Value, 2) / Cart_Palet_dbl.Value, 2)
            Else
                Palette_dbl.Value = 0
            End If

            Poids_Double.Value = Math.Round(Quantite_dbl.Value, 2) * U_Poids_dbl.Value

            Poids_net_dbl.Value = Math.Round(Quantite_dbl.Value, 2) * U_Poids_Net_dbl.Value

        End If

    End Sub

    Private Sub Palette_dbl_ValueChanged(sender As Object, e As System.EventArgs) Handles Palette_dbl.ValueChanged
        ' Pallets cascade to cartons, then to quantity, then to weights. For example, 0.5 pallet ×
        ' 4 gives 2 cartons, and 2 × 12 gives 24 units. A zero packaging factor sets the
        ' downstream value to 0.
        If Palette_dbl.Focused Then
            If Cart_Palet_dbl.Value > 0 Then

                Carton_Double.Value = Math.Round(Math.Round(Palette_dbl.Value, 2) * Cart_Palet_dbl.Value, 2)
            Else
                Carton_Double.Value = 0
            End If
            If U_Carton_dbl.Value > 0 Then
                Quantite_dbl.Value = Math.Round(Math.Round(Carton_Double.Value, 2) * U_Carton_dbl.Value, 2)
            Else
                Quantite_dbl.Value = 0
            End If

            Poids_Double.Value = Math.Round(Quantite_dbl.Value, 2) * U_Poids_dbl.Value

            Poids_net_dbl.Value = Math.Round(Quantite_dbl.Value, 2) * U_Poids_Net_dbl.Value

        End If
    End Sub

    Private Sub Annuler_btn_Click(sender As System.Object, e As System.EventArgs) Handles Annuler_btn.Click

        Me.Close()


    End Sub

    ''' <summary>
    ''' The PArticlesEdit privilege is checked for My.Settings.UserName before anything else. With
    ''' no article chosen, the button does nothing.
    ''' </summary>
    Private Sub Edit_Product_btn_Click(sender As System.Object, e As System.EventArgs) Handles Edit_Product_btn.Click
        If ProfilesModule.Test_Previlege(My.Settings.UserName, "PArticlesEdit") Then
            If IDTextBox.Text <> "" Then
                Dim f As New ProduitForm
                Dim t As DataTable

                t = Article.GetArticleByID(IDTextBox.Text)
                ' The article form opens on this article's row with both stock quantity inputs
                ' read-only, so only the other fields can be edited from here.
                f.Qt_StockDoubleInput.IsInputReadOnly = True
                f.Qt_Stock_facDoubleInput.IsInputReadOnly = True

                f.Tag = 1
                InterfaceModule.LoadForm(f, t)
                f.ShowDialog()
            End If
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    ''' <summary>
    ''' The checks run in order: a chosen article, then lot management, then the PArticlesCreate
    ''' privilege. A missing article is therefore reported before any privilege check.
    ''' </summary>
    Private Sub AddLot_btn_Click(sender As System.Object, e As System.EventArgs) Handles AddLot_btn.Click
        If IDTextBox.Text = "" Then
            MsgBox("Vous devez choisir un produit", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If IDTextBox.Text <> "" AndAlso Not Article.IsGererParLot(IDTextBox.Text) Then
            MsgBox("Cet article n'est pas géré par Lot. ", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If ProfilesModule.Test_Previlege(My.Settings.UserName, "PArticlesCreate") Then
            Dim f As New LotForm
            f.Tag = 0
            ' The new lot is tied to the chosen article, and the product-picking and clearing
            ' buttons are hidden so it cannot be changed.
            f.PRODID_txt.Text = IDTextBox.Text
            f.AddPRod_btn.Visible = False
            f.clean_btn.Visible = False
            f.ShowDialog()

            ' The depot list is refreshed after the modal dialog closes, so it shows the new lot.
            ListeDepotsForm.Actualiser()

        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    Private Sub ClearLot_btn_Click(sender As System.Object, e As System.EventArgs) Handles ClearLot_btn.Click
        ' This clears the chosen lot, including the expiry date, which may have come from the
        ' article row or from a picked lot.
        LOTID_txt.Text = ""
        CodeLot_txt.Text = ""
        ExpireLe_dt.Text = ""
    End Sub

    ''' <summary>
    ''' The guards are the same as in AddLot_btn_Click, but no privilege is needed just to pick an
    ''' existing lot.
    ''' </summary>
    Private Sub SelectClient_btn_Click(sender As System.Object, e As System.EventArgs) Handles SelectClient_btn.Click
        If IDTextBox.Text = "" Then
            MsgBox("Vous devez choisir un produit", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If IDTextBox.Text <> "" AndAlso Not Article.IsGererParLot(IDTextBox.Text) Then
            MsgBox("Cet article n'est pas géré par Lot. ", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim SelecteurForm As New SelecteurForm

        SelecteurForm.TableName = "LOT"
        SelecteurForm.FirstField = "ID"
        SelecteurForm.SecondField = "CODELOT"
        SelecteurForm.ThirdField = "DATEPEREMP"
        SelecteurForm.QuartField = "QTE"
        SelecteurForm.FirstFieldVisible = False


        ' The returned fields are cleared first, so an empty ReturnedFirstField after the dialog
        ' means nothing was picked.
        SelecteurForm.ReturnedFirstField = String.Empty
        SelecteurForm.ReturnedSecondField = String.Empty
        SelecteurForm.ReturnedThirdField = String.Empty

        ' The filter is appended to the selector's query and limits the list to this article's
        ' lots with BLOQUE = 0. CInt raises an exception if IDTextBox does not hold a number.
        SelecteurForm.Filtre = " AND PRODID=" & CInt(IDTextBox.Text) & " AND BLOQUE = 0 "
        SelecteurForm.ShowDialog()
        If SelecteurForm.ReturnedFirstField <> String.Empty Then
            LOTID_txt.Text = SelecteurForm.ReturnedFirstField
            CodeLot_txt.Text = SelecteurForm.ReturnedSecondField
            ' The third field is the lot's DATEPEREMP, which replaces the expiry date loaded from
            ' the article row.
            ExpireLe_dt.Text = SelecteurForm.ReturnedThirdField
        End If
    End Sub

End Class
