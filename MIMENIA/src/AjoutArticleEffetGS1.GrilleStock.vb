' Fills a line-entry form from a stock grid and keeps the form's quantity, carton, pallet, weight
' and tax-inclusive price fields consistent with each other. Double-clicking a grid row, or
' pressing Space on it, copies the product's price, average purchase cost, packing ratios, weights
' and identifiers into the form, choosing the price by the document type held in TYPEEFFET. The
' ValueChanged handlers recompute their dependent fields only when the edited control has focus,
' so a value that one handler sets by code does not start another handler. Code that wants the
' recalculation therefore focuses the control before setting its value. Buttons open the product
' editor, create a lot, or pick an unblocked lot of the selected product; each needs a selected
' ID, and two of them also check a user privilege.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Partial Public Class AjoutArticleEffetGS1
    Inherits System.Windows.Forms.Form

    Private Sub StockDataGridViewX_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles StockDataGridViewX.CellDoubleClick

        If IsNothing(StockDataGridViewX.CurrentRow) Then
            Exit Sub
        End If

        Prix_venteDoubleInput.Focus()
        ' The margin percentage is reset for every newly chosen product, so a margin typed for the
        ' previous product does not carry over.
        pourcentage_marge_double.Value = 0

        ' Because this uses And rather than AndAlso, both sides always run, including the
        ' parameter lookup. TVA is copied only when the cell is not null and the first "VENTE TTC"
        ' parameter row has its bit set; otherwise it is 0. The lookup must return at least one
        ' row.
        If Not IsDBNull(StockDataGridViewX.CurrentRow.Cells("TVA").Value) And Parametre.GetByDESIGPAR("VENTE TTC")(0)("VALPAR_BIT") Then

            TvaDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("TVA").Value
        Else
            TvaDoubleInput.Value = 0

        End If


        ' The type is upper-cased, so "vente" and "Vente" take the sale branch, as does "0". Any
        ' type other than those listed leaves the price field as it was.
        Select Case TYPEEFFET.ToUpper
            Case "VENTE", "0"
                'définition du prix de vente

                If Not IsDBNull(StockDataGridViewX.CurrentRow.Cells("pourcentage").Value) Then

                    ' A positive percentage prices the sale as a markup on average cost: a cost of
                    ' 10 with 25 gives 10 + 10 × 0.25 = 12.5. A zero or negative percentage falls
                    ' back to the "prix 1" list price.
                    If StockDataGridViewX.CurrentRow.Cells("pourcentage").Value > 0 Then

                        Prix_venteDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value + (StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value * (StockDataGridViewX.CurrentRow.Cells("pourcentage").Value / 100))
                    Else
                        Prix_venteDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("prix 1").Value

                    End If


                    RIS_dbl.Focus()

                    ' The client's general discount is set first, and a product-specific discount
                    ' replaces it only when that value is 0 or more. For example, a general
                    ' discount of 5 with a product value of -1 keeps 5, while a product value of
                    ' 10 gives 10.
                    RIS_dbl.Value = Tiers.GetRemise(TIERSID)


                    Dim remise As Double = RemiseClientProduct.Get_Remise_Produit(TIERSID, StockDataGridViewX.CurrentRow.Cells("ID").Value)
                    If remise >= 0 Then
                        RIS_dbl.Focus()

                        RIS_dbl.Value = remise
                    End If

                Else
                    ' With no percentage, the list price is used, and the discount follows the
                    ' same general-then-product rule as above.
                    Prix_venteDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("prix 1").Value
                    RIS_dbl.Focus()
                    RIS_dbl.Value = Tiers.GetRemise(TIERSID)
                    Dim remise As Double = RemiseClientProduct.Get_Remise_Produit(TIERSID, StockDataGridViewX.CurrentRow.Cells("ID").Value)
                    If remise >= 0 Then RIS_dbl.Value = remise
                End If

            Case "ACHAT", "STOCK"
                ' For purchase and stock documents, the unit price is the average purchase cost,
                ' or 0 when there is none.
                Prix_venteDoubleInput.Value = If(IsDBNull(StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value), 0, StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value)
        End Select


        ' The average cost is shown in every case, whatever the document type.
        If Not IsDBNull(StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value) Then

            PMP_dbl.Value = StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value
        Else
            PMP_dbl.Value = 0
        End If


        If IsDBNull(StockDataGridViewX.CurrentRow.Cells("UNITE").Value) Then
            ' This writes back into the grid row itself, not into a form field, so the row's unit
            ' is no longer null afterwards.
            StockDataGridViewX.CurrentRow.Cells("UNITE").Value = ""
        End If

        If IsDBNull(StockDataGridViewX.CurrentRow.Cells("Libelle").Value) Then
            LibelleTextBox.Text = ""
        Else
            LibelleTextBox.Text = StockDataGridViewX.CurrentRow.Cells("Libelle").Value


        End If

        If IsDBNull(StockDataGridViewX.CurrentRow.Cells("Ref").Value) Then
            ReferenceTextBox.Text = ""
        Else
            ReferenceTextBox.Text = StockDataGridViewX.CurrentRow.Cells("Ref").Value


        End If


        If IsDBNull(StockDataGridViewX.CurrentRow.Cells("ID").Value) Then
            IDTextBox.Text = ""
        Else
            IDTextBox.Text = StockDataGridViewX.CurrentRow.Cells("ID").Value


        End If

        If IsDBNull(StockDataGridViewX.CurrentRow.Cells("BARCODE").Value) Then
            BARCODETextBoxX.Text = ""
        Else
            BARCODETextBoxX.Text = StockDataGridViewX.CurrentRow.Cells("BARCODE").Value


        End If

        ' The units-per-carton and cartons-per-pallet values act as divisors in the quantity
        ' handlers; 0 stands for unknown and makes those handlers return 0 cartons or pallets.
        If IsDBNull(StockDataGridViewX.CurrentRow.Cells("U/Cart").Value) Then

            U_Carton_dbl.Value = 0
        Else
            U_Carton_dbl.Value = StockDataGridViewX.CurrentRow.Cells("U/Cart").Value


        End If

        If IsDBNull(StockDataGridViewX.CurrentRow.Cells("Cart/ Palet.").Value) Then

            Cart_Palet_dbl.Value = 0
        Else
            Cart_Palet_dbl.Value = StockDataGridViewX.CurrentRow.Cells("Cart/ Palet.").Value

        End If

        If IsDBNull(StockDataGridViewX.CurrentRow.Cells("Poids").Value) Then

            U_Poids_dbl.Value = 0
        Else
            U_Poids_dbl.Value = StockDataGridViewX.CurrentRow.Cells("Poids").Value


        End If

        If IsDBNull(StockDataGridViewX.CurrentRow.Cells("Poids_net").Value) Then

            U_Poids_Net_dbl.Value = 0
        Else
            U_Poids_Net_dbl.Value = StockDataGridViewX.CurrentRow.Cells("Poids_net").Value


        End If

        If IsDBNull(StockDataGridViewX.CurrentRow.Cells("DATEPEREMP").Value) Then

            ExpireLe_dt.Text = ""
        Else
            ' Null dates give empty text; any other value is converted to text through the
            ' control's Text property.
            ExpireLe_dt.Text = StockDataGridViewX.CurrentRow.Cells("DATEPEREMP").Value

        End If

        If IsDBNull(StockDataGridViewX.CurrentRow.Cells("DATEALERT").Value) Then

            AlertLe_dt.Text = ""
        Else
            AlertLe_dt.Text = StockDataGridViewX.CurrentRow.Cells("DATEALERT").Value

        End If

        ' Quantity gets focus before it changes, so Quantite_dbl_ValueChanged treats the change as
        ' user input. Setting 0 and then 1 raises ValueChanged even when the value was already 1,
        ' which recomputes cartons, pallets and weights for the new product.
        Quantite_dbl.Focus()
        Quantite_dbl.Value = 0
        Quantite_dbl.Value = 1


        ' Focus briefly passes through the carton field and ends on the quantity field, ready for
        ' typing.
        Carton_Double.Focus()
        Quantite_dbl.Focus()

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As Object, ByVal e As System.EventArgs)


    End Sub


    Private Sub Quantite_dbl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Quantite_dbl.KeyPress
        With e
            ' Enter in the quantity field moves on to the price field.
            If .KeyChar = ChrW(Keys.Enter) Then

                Prix_venteDoubleInput.Focus()

            End If
        End With

    End Sub

    Private Sub Quantite_dbl_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Quantite_dbl.ValueChanged
        If Quantite_dbl.Focused Then

            ' The quantity is rounded to 2 decimals before each product; for example, 2.345 units
            ' at a unit weight of 10 gives 2.35 × 10 = 23.5.
            Poids_Double.Value = (Math.Round(Quantite_dbl.Value, 2)) * U_Poids_dbl.Value
            Poids_net_dbl.Value = (Math.Round(Quantite_dbl.Value, 2)) * U_Poids_Net_dbl.Value

            ' For example, 24 units at 12 per carton gives 2 cartons; a missing carton size gives
            ' 0 instead of a division by zero.
            If U_Carton_dbl.Value > 0 Then
                Carton_Double.Value = Math.Round((Math.Round(Quantite_dbl.Value, 2) / U_Carton_dbl.Value), 2)
            Else
                Carton_Double.Value = 0

            End If

            If Cart_Palet_dbl.Value > 0 Then
                ' Pallets come from the rounded carton count, not from units: 2 cartons at 40 per
                ' pallet gives 0.05.
                Palette_dbl.Value = Math.Round((Math.Round(Carton_Double.Value, 2) / Cart_Palet_dbl.Value), 2)
            Else
                Palette_dbl.Value = 0
            End If


        End If
    End Sub

    Private Sub StockDataGridViewX_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles StockDataGridViewX.CellContentClick

    End Sub

    ''' <summary>
    ''' Space on a non-empty grid loads the current row in the same way as a double-click, with some
    ''' differences. It sets no TVA, discounts or dates. It also compares TYPEEFFET without
    ''' upper-casing it, so only exactly "VENTE" or "ACHAT" sets a price.
    ''' </summary>
    Private Sub StockDataGridViewX_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StockDataGridViewX.KeyPress
        If StockDataGridViewX.RowCount > 0 Then
            With e
                If .KeyChar = " " Then

                    If IsNothing(StockDataGridViewX.CurrentRow) Then
                        Exit Sub
                    End If

                    Select Case TYPEEFFET

                        Case "VENTE"

                            If Not IsDBNull(StockDataGridViewX.CurrentRow.Cells("pourcentage").Value) Then

                                If StockDataGridViewX.CurrentRow.Cells("pourcentage").Value > 0 Then


                                    Prix_venteDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value + (StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value * (StockDataGridViewX.CurrentRow.Cells("pourcentage").Value / 100))
                                Else
                                    Prix_venteDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("prix 1").Value
                                End If

                            Else
                                Prix_venteDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("prix 1").Value

                            End If


                        Case "ACHAT"
                            Prix_venteDoubleInput.Value = If(IsDBNull(StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value), 0, StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value)
                    End Select

                    If Not IsDBNull(StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value) Then

                        PMP_dbl.Value = StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value
                    Else
                        PMP_dbl.Value = 0
                    End If

                    If IsDBNull(StockDataGridViewX.CurrentRow.Cells("UNITE").Value) Then
                        StockDataGridViewX.CurrentRow.Cells("UNITE").Value = ""
                    End If

                    If IsDBNull(StockDataGridViewX.CurrentRow.Cells("Libelle").Value) Then
                        LibelleTextBox.Text = ""
                    Else
                        LibelleTextBox.Text = StockDataGridViewX.CurrentRow.Cells("Libelle").Value


                    End If

                    If IsDBNull(StockDataGridViewX.CurrentRow.Cells("Ref").Value) Then
                        ReferenceTextBox.Text = ""
                    Else
                        ReferenceTextBox.Text = StockDataGridViewX.CurrentRow.Cells("Ref").Value


                    End If


                    If IsDBNull(StockDataGridViewX.CurrentRow.Cells("ID").Value) Then
                        IDTextBox.Text = ""
                    Else
                        IDTextBox.Text = StockDataGridViewX.CurrentRow.Cells("ID").Value


                    End If

                    If IsDBNull(StockDataGridViewX.CurrentRow.Cells("BARCODE").Value) Then
                        BARCODETextBoxX.Text = ""
                    Else
                        BARCODETextBoxX.Text = StockDataGridViewX.CurrentRow.Cells("BARCODE").Value


                    End If

                    If IsDBNull(StockDataGridViewX.CurrentRow.Cells("U/Cart").Value) Then

                        U_Carton_dbl.Value = 0
                    Else
                        U_Carton_dbl.Value = StockDataGridViewX.CurrentRow.Cells("U/Cart").Value


                    End If

                    If IsDBNull(StockDataGridViewX.CurrentRow.Cells("Cart/ Palet.").Value) Then

                        Cart_Palet_dbl.Value = 0
                    Else
                        Cart_Palet_dbl.Value = StockDataGridViewX.CurrentRow.Cells("Cart/ Palet.").Value

                    End If

                    If IsDBNull(StockDataGridViewX.CurrentRow.Cells("Poids").Value) Then

                        U_Poids_dbl.Value = 0
                    Else
                        U_Poids_dbl.Value = StockDataGridViewX.CurrentRow.Cells("Poids").Value


                    End If

                    If IsDBNull(StockDataGridViewX.CurrentRow.Cells("Poids_net").Value) Then

                        U_Poids_Net_dbl.Value = 0
                    Else
                        U_Poids_Net_dbl.Value = StockDataGridViewX.CurrentRow.Cells("Poids_net").Value


                    End If

                    ' The same 0-then-1 step as in the double-click handler, so packing and weight
                    ' fields are recomputed.
                    Quantite_dbl.Focus()
                    Quantite_dbl.Value = 0
                    Quantite_dbl.Value = 1


                    Carton_Double.Focus()
                    Quantite_dbl.Focus()
                End If
            End With

        End If
    End Sub


    Private Sub TvaDoubleInput_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TvaDoubleInput.ValueChanged
        If TvaDoubleInput.Focused Then
            ' The price is rounded to 2 decimals and the TVA rate applied: 100 at 20 gives 120.
            TTC_Double.Value = Math.Round((Prix_venteDoubleInput.Value), 2) * (1 + (TvaDoubleInput.Value / 100))
        End If
    End Sub

    Private Sub TTC_Double_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TTC_Double.ValueChanged
        If TTC_Double.Focused Then

            ' Typing a tax-inclusive price clears both discount fields and derives the pre-tax
            ' price from it: 120 at 20 % TVA gives 120 / 1.2 = 100.
            Ris_chifre_dbl.Value = 0
            RIS_dbl.Value = 0
            Prix_venteDoubleInput.Value = (Math.Round(TTC_Double.Value, 2)) / ((1 + (TvaDoubleInput.Value / 100)))
        End If
    End Sub

    ''' <summary>
    ''' Editing cartons drives units and pallets: 2.5 cartons at 12 per carton gives 30 units. The
    ''' quantity field is not focused here, so its own handler does not run, and the weights are
    ''' therefore recomputed below from the new quantity.
    ''' </summary>
    Private Sub Carton_Double_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Carton_Double.ValueChanged
        If Carton_Double.Focused Then

            If U_Carton_dbl.Value > 0 Then
                Quantite_dbl.Value = Math.Round((Math.Round(Carton_Double.Value, 2) * U_Carton_dbl.Value), 2)
            Else
                Quantite_dbl.Value = 0

            End If

            If Cart_Palet_dbl.Value > 0 Then
                Palette_dbl.Value = Math.Round((Math.Round(Carton_Double.Value, 2) / Cart_Palet_dbl.Value), 2)
            Else
                Palette_dbl.Value = 0
            End If

            Poids_Double.Value = (Math.Round(Quantite_dbl.Value, 2)) * U_Poids_dbl.Value
            Poids_net_dbl.Value = (Math.Round(Quantite_dbl.Value, 2)) * U_Poids_Net_dbl.Value

        End If
    End Sub

    ''' <summary>
    ''' Counts the lines of the owning form whose Palette value equals the value typed here, and
    ''' shows that count in a read-only field.
    ''' </summary>
    Private Sub Palette_dbl_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Palette_dbl.ValueChanged
        If Palette_dbl.Focused Then
            Dim f As New FormEffet
            ' The owner must be a FormEffet; any other owner makes this assignment fail.
            f = Me.Owner

            num_palette_dbl.Value = 0

            num_palette_dbl.IsInputReadOnly = True
            For icount As Integer = 0 To f.Ligne_VenteDataGridViewX.Rows.Count - 1

                ' Every row of the owner's line grid is compared, and each match adds 1 to the
                ' count.
                If f.Ligne_VenteDataGridViewX.Item("Palette", icount).Value = Palette_dbl.Value Then

                    num_palette_dbl.Value += 1
                End If
            Next


        End If
    End Sub


    Private Sub Annuler_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Annuler_btn.Click
        Me.Close()
    End Sub

    Private Sub Edit_Product_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_Product_btn.Click
        ' Opening the product editor requires the PArticlesEdit privilege for the user name in the
        ' settings.
        If ProfilesModule.Test_Previlege(My.Settings.UserName, "PArticlesEdit") = False Then
            MsgBox(My.Settings.NonAutorise)
            Exit Sub
        End If
        ' Editing needs a product picked first. The product read is the one picked.
        If IDTextBox.Text = "" Then Exit Sub


        Dim f As New ProduitForm
        Dim tb As DataTable = Article.GetArticleByID(IDTextBox.Text)
        ' Both stock quantity fields are locked, so the editor opened from here cannot change
        ' stock levels.
        f.Qt_StockDoubleInput.IsInputReadOnly = True
        f.Qt_Stock_facDoubleInput.IsInputReadOnly = True
        f.Tag = 1
        InterfaceModule.LoadForm(f, tb)
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order: a product must be chosen, it must be managed by lot, and only
    ''' then is the PArticlesCreate privilege tested.
    ''' </summary>
    Private Sub AddLot_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddLot_btn.Click
        If IDTextBox.Text = "" Then
            MsgBox("Vous devez choisir un produit", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If IDTextBox.Text <> "" Then
            If Not Article.IsGererParLot(IDTextBox.Text) Then

                MsgBox("Cet article n'est pas géré par Lot. ", MsgBoxStyle.Critical)
                Exit Sub
            End If

        End If
        If ProfilesModule.Test_Previlege(My.Settings.UserName, "PArticlesCreate") = False Then
            MsgBox(My.Settings.NonAutorise)
            Exit Sub
        End If
        Dim f As New LotForm
        ' The lot form opens with its product fixed to the selected ID, and the buttons for
        ' choosing another product or clearing are hidden.
        f.Tag = 0
        f.PRODID_txt.Text = IDTextBox.Text
        f.AddPRod_btn.Visible = False
        f.clean_btn.Visible = False


        f.ShowDialog()
        ' The depot list is refreshed after the dialog closes, so a new lot appears there.
        ListeDepotsForm.Actualiser()
    End Sub

    ''' <summary>
    ''' Clears the lot selection together with the expiry date that the lot choice filled in.
    ''' </summary>
    Private Sub ClearLot_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearLot_btn.Click
        LOTID_txt.Text = ""
        CodeLot_txt.Text = ""
        ExpireLe_dt.Text = ""
    End Sub

    ''' <summary>
    ''' Opens a picker over the LOT table and copies the chosen lot's ID, code and expiry date into
    ''' the form. As with adding a lot, the product must be chosen and managed by lot.
    ''' </summary>
    Private Sub SelectClient_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectClient_btn.Click

        If IDTextBox.Text = "" Then
            MsgBox("Vous devez choisir un produit", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If IDTextBox.Text <> "" Then
            If Not Article.IsGererParLot(IDTextBox.Text) Then

                MsgBox("Cet article n'est pas géré par Lot. ", MsgBoxStyle.Critical)
                Exit Sub
            End If

        End If
        Dim f As New SelecteurForm

        f.TableName = "LOT"
        f.FirstField = "ID"
        f.SecondField = "CODELOT"
        f.ThirdField = "DATEPEREMP"
        f.QuartField = "QTE"

        f.FirstFieldVisible = False
        ' The returned fields are emptied before the dialog opens, so an empty first field
        ' afterwards means no lot was chosen.
        f.ReturnedFirstField = String.Empty
        f.ReturnedSecondField = String.Empty
        f.ReturnedThirdField = String.Empty
        ' The filter limits the list to unblocked lots of this product. CInt fails if the ID text
        ' is not an integer.
        f.Filtre = " AND PRODID=" & CInt(IDTextBox.Text) & " AND BLOQUE = 0 "
        f.ShowDialog()

        ' The first, second and third returned fields map to the lot ID, lot code and expiry date,
        ' in that order.
        If f.ReturnedFirstField <> String.Empty Then
            LOTID_txt.Text = (f.ReturnedFirstField)
            CodeLot_txt.Text = (f.ReturnedSecondField)
            ExpireLe_dt.Text = (f.ReturnedThirdField)

        End If
    End Sub
End Class
