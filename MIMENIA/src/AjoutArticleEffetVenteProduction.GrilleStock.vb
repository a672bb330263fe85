' Loads an article picked from the stock grid into the entry fields: price, tax, discount,
' packaging and weight data. It then keeps quantity, cartons, pallets, weights, and the pre-tax
' and tax-included prices in step as the user edits any one of them. Each ValueChanged handler
' recalculates only while its own control has focus, so values written by another handler do not
' trigger a second recalculation. Loading a row ends by focusing the quantity field and setting it
' to 0 then 1, which runs the quantity handler with the new row's unit data. The buttons open
' product editing, lot creation and lot selection, gated by user privileges and by whether the
' article is managed by lot.
Partial Public Class AjoutArticleEffetVenteProduction
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub StockDataGridViewX_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles StockDataGridViewX.CellDoubleClick

        ' Every step below reads CurrentRow, so the handler does nothing when no row is selected.
        If IsNothing(StockDataGridViewX.CurrentRow) Then Exit Sub
        Prix_venteDoubleInput.Focus()
        pourcentage_marge_double.Value = 0
        ' VB evaluates the comparison before Not, so this reads "TVA is not null, and the VENTE
        ' TTC parameter bit is set". The parameter is taken from the first row returned. In every
        ' other case TVA is 0, which makes the tax-included price equal the pre-tax price.
        If Not IsDBNull(StockDataGridViewX.CurrentRow.Cells("TVA").Value) = True And Parametre.GetByDESIGPAR("VENTE TTC")(0)("VALPAR_BIT") Then
            TvaDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("TVA").Value

        Else
            TvaDoubleInput.Value = 0
        End If

        ' The effect type is upper-cased before matching. "VENTE" or "0" uses sale pricing, and
        ' "ACHAT" or "STOCK" uses the average purchase price. Any other value leaves the price as
        ' it was.
        Select Case TYPEEFFET.ToUpper
            Case "VENTE", "0"
                If Not IsDBNull(StockDataGridViewX.CurrentRow.Cells("pourcentage").Value) Then
                    If StockDataGridViewX.CurrentRow.Cells("pourcentage").Value > 0 Then
                        ' Marks up the average purchase price by the row's percentage. For
                        ' example, prix_achat_moyen 80 with pourcentage 25 gives 80 + 80 × 0.25 =
                        ' 100.
                        Prix_venteDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value + (StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value * (StockDataGridViewX.CurrentRow.Cells("pourcentage").Value / 100))
                    Else
                        Prix_venteDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("prix 1").Value
                    End If
                    RIS_dbl.Focus()
                    ' Starts from the client's general discount. A product-specific discount from
                    ' Get_Remise_Produit replaces it only when that value is zero or more.
                    RIS_dbl.Value = Tiers.GetRemise(TIERSID)
                    Dim Re As Double = RemiseClientProduct.Get_Remise_Produit(TIERSID, StockDataGridViewX.CurrentRow.Cells("ID").Value)
                    If Re >= 0 Then
                        RIS_dbl.Focus()
                        RIS_dbl.Value = Re
                    End If
                Else
                    ' A null percentage falls back to "prix 1", the same column used when the
                    ' percentage is zero or negative.
                    Prix_venteDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("prix 1").Value
                End If
            Case "ACHAT", "STOCK"
                Prix_venteDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value
        End Select
        If Not IsDBNull(StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value) Then
            PMP_dbl.Value = StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value
        Else
            PMP_dbl.Value = 0
        End If
        If IsDBNull(StockDataGridViewX.CurrentRow.Cells("UNITE").Value) Then
            ' Writes an empty string back into the grid cell itself, so after loading the row
            ' holds text rather than DBNull for UNITE.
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

        ' Focus comes first so that Quantite_dbl_ValueChanged passes its Focused check. Setting 0
        ' before 1 guarantees a real change, so the handler fires even when the quantity was
        ' already 1. For example, with U/Cart 12 and Cart/Palet 10, cartons become Round(1/12, 2)
        ' = 0.08 and pallets Round(0.08/10, 2) = 0.01.
        Quantite_dbl.Focus()
        Quantite_dbl.Value = 0
        Quantite_dbl.Value = 1

        ' Focus passes through the carton field and ends on the quantity field, ready for typing.
        Carton_Double.Focus()
        Quantite_dbl.Focus()
    End Sub
    ''' <summary>
    ''' Enter in the quantity field moves the user on to the price.
    ''' </summary>
    Private Sub Quantite_dbl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Quantite_dbl.KeyPress

        Select Case e.KeyChar
            Case ChrW(Keys.Enter)
                Prix_venteDoubleInput.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' Derives everything from a quantity rounded to two decimals. For example, with quantity 24,
    ''' Poids 0.5, U/Cart 12 and Cart/Palet 10, the weight is 12, cartons are 24/12 = 2 and pallets
    ''' are 2/10 = 0.2.
    ''' </summary>
    Private Sub Quantite_dbl_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Quantite_dbl.ValueChanged
        If Quantite_dbl.Focused Then

            Poids_Double.Value = Math.Round(Quantite_dbl.Value, 2) * U_Poids_dbl.Value
            Poids_net_dbl.Value = Math.Round(Quantite_dbl.Value, 2) * U_Poids_Net_dbl.Value

            ' A zero or negative units-per-carton sets cartons to 0 instead of dividing by it.
            If U_Carton_dbl.Value > 0 Then
                Carton_Double.Value = Math.Round(Math.Round(Quantite_dbl.Value, 2) / U_Carton_dbl.Value, 2)
            Else
                Carton_Double.Value = 0
            End If
            If Cart_Palet_dbl.Value > 0 Then
                ' Pallets are computed from the carton value just written above, so the carton
                ' step must come first.
                Palette_dbl.Value = Math.Round(Math.Round(Carton_Double.Value, 2) / Cart_Palet_dbl.Value, 2)
            Else
                Palette_dbl.Value = 0
            End If
        End If
    End Sub
    Private Sub StockDataGridViewX_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles StockDataGridViewX.CellContentClick

    End Sub

    ''' <summary>
    ''' Space on a non-empty grid loads the current row much like a double-click does. The
    ''' differences are that TYPEEFFET is compared without upper-casing, only "VENTE" and "ACHAT"
    ''' set a price, and TVA, the margin field and the discounts are not touched.
    ''' </summary>
    Private Sub StockDataGridViewX_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StockDataGridViewX.KeyPress
        If StockDataGridViewX.RowCount > 0 Then

            Select Case e.KeyChar
                Case ChrW(Keys.Space)
                    If IsNothing(StockDataGridViewX.CurrentRow) Then Exit Sub
                    If TYPEEFFET = "VENTE" Then
                        If Not IsDBNull(StockDataGridViewX.CurrentRow.Cells("pourcentage").Value) Then
                            If StockDataGridViewX.CurrentRow.Cells("pourcentage").Value > 0 Then
                                Prix_venteDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value + (StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value * (StockDataGridViewX.CurrentRow.Cells("pourcentage").Value / 100))

                            Else
                                Prix_venteDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("prix 1").Value
                            End If
                        Else
                            Prix_venteDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("prix 1").Value
                        End If
                    ElseIf TYPEEFFET = "ACHAT" Then
                        Prix_venteDoubleInput.Value = StockDataGridViewX.CurrentRow.Cells("prix_achat_moyen").Value
                    End If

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
                    ' Same focus and 0-then-1 sequence as in the double-click load, so the
                    ' quantity handler recalculates cartons, pallets and weights for this row.
                    Quantite_dbl.Focus()
                    Quantite_dbl.Value = 0
                    Quantite_dbl.Value = 1

                    Carton_Double.Focus()
                    Quantite_dbl.Focus()
            End Select

        End If
    End Sub

    ''' <summary>
    ''' Applies the tax to the price rounded to two decimals. For example, price 100 with TVA 20
    ''' gives 100 × 1.20 = 120.
    ''' </summary>
    Private Sub TvaDoubleInput_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TvaDoubleInput.ValueChanged
        If TvaDoubleInput.Focused Then

            TTC_Double.Value = Math.Round(Prix_venteDoubleInput.Value, 2) * (1 + (TvaDoubleInput.Value / 100))
        End If
    End Sub


    ''' <summary>
    ''' The inverse of the TVA handler, run only while the tax-included field has focus. Both
    ''' discount fields are cleared before the pre-tax price is derived. For example, 120 at 20% TVA
    ''' gives 120 / 1.20 = 100.
    ''' </summary>
    Private Sub TTC_Double_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TTC_Double.ValueChanged
        If TTC_Double.Focused Then
            Ris_chifre_dbl.Value = 0
            RIS_dbl.Value = 0
            Prix_venteDoubleInput.Value = Math.Round(TTC_Double.Value, 2) / (1 + (TvaDoubleInput.Value / 100))
        End If
    End Sub


    ''' <summary>
    ''' Cartons drive quantity, pallets and weights. Quantity is written while the carton field
    ''' holds focus, so the quantity handler skips its own recalculation and cartons are not
    ''' recomputed back. For example, 2 cartons × 12 units gives 24 units and 2/10 = 0.2 pallets.
    ''' </summary>
    Private Sub Carton_Double_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Carton_Double.ValueChanged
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

            ' Weights use the quantity just derived, so they must follow the quantity step.
            Poids_Double.Value = Math.Round(Quantite_dbl.Value, 2) * U_Poids_dbl.Value
            Poids_net_dbl.Value = Math.Round(Quantite_dbl.Value, 2) * U_Poids_Net_dbl.Value
        End If

    End Sub


    ''' <summary>
    ''' Pallets cascade down to cartons, then quantity, then weights. For example, 0.5 pallet × 10
    ''' gives 5 cartons, and 5 × 12 gives 60 units. Each conversion factor at zero or below sets its
    ''' result to 0.
    ''' </summary>
    Private Sub Palette_dbl_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Palette_dbl.ValueChanged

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

    Private Sub Annuler_btn_Click(sender As Object, e As EventArgs) Handles Annuler_btn.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Requires the PArticlesEdit privilege and a picked product. The product form opens modally
    ''' with both stock quantity inputs read-only and Tag set to 1.
    ''' </summary>
    Private Sub Edit_Product_btn_Click(sender As Object, e As EventArgs) Handles Edit_Product_btn.Click
        If ProfilesModule.Test_Previlege(My.Settings.UserName, "PArticlesEdit") Then
            If IDTextBox.Text <> "" Then
                Dim PForm As New ProduitForm
                ' The product loaded is the one picked, held in IDTextBox.
                Dim C As DataTable = Article.GetArticleByID(IDTextBox.Text)
                PForm.Qt_StockDoubleInput.IsInputReadOnly = True
                PForm.Qt_Stock_facDoubleInput.IsInputReadOnly = True
                PForm.Tag = 1
                InterfaceModule.LoadForm(PForm, C)
                PForm.ShowDialog()
            End If
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    ''' <summary>
    ''' Creating a lot requires a picked product that is managed by lot, plus the PArticlesCreate
    ''' privilege. The product id is prefilled, two buttons are hidden, and the depot list is
    ''' refreshed once the modal lot form closes.
    ''' </summary>
    Private Sub AddLot_btn_Click(sender As Object, e As EventArgs) Handles AddLot_btn.Click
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
        If ProfilesModule.Test_Previlege(My.Settings.UserName, "PArticlesCreate") Then
            Dim Fr As New LotForm
            Fr.Tag = 0
            Fr.PRODID_txt.Text = IDTextBox.Text
            Fr.AddPRod_btn.Visible = False
            Fr.clean_btn.Visible = False
            Fr.ShowDialog()
            ListeDepotsForm.Actualiser()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    ''' <summary>
    ''' Clears the chosen lot's id, code and expiry fields.
    ''' </summary>
    Private Sub ClearLot_btn_Click(sender As Object, e As EventArgs) Handles ClearLot_btn.Click
        LOTID_txt.Text = ""
        CodeLot_txt.Text = ""
        ExpireLe_dt.Text = ""
    End Sub

    ''' <summary>
    ''' Lot selection applies the same product and lot-management checks, but no privilege check.
    ''' </summary>
    Private Sub SelectClient_btn_Click(sender As Object, e As EventArgs) Handles SelectClient_btn.Click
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
        Dim SelectLot As New SelecteurForm
        SelectLot.TableName = "LOT"
        SelectLot.FirstField = "ID"
        SelectLot.SecondField = "CODELOT"
        SelectLot.ThirdField = "DATEPEREMP"
        SelectLot.QuartField = "QTE"
        SelectLot.FirstFieldVisible = False
        ' The returned fields are reset to empty before the dialog opens, so an empty first field
        ' afterwards means no lot was chosen and the fields below stay unchanged.
        SelectLot.ReturnedFirstField = String.Empty
        SelectLot.ReturnedSecondField = String.Empty
        SelectLot.ReturnedThirdField = String.Empty
        ' Only lots of this product with BLOQUE = 0 are listed. CInt turns the id into a number
        ' before it is concatenated into the filter text.
        SelectLot.Filtre = " AND PRODID=" & CInt(IDTextBox.Text).ToString() & " AND BLOQUE = 0 "
        SelectLot.ShowDialog()

        ' The id, code and expiry date come from the first three returned fields in the order set
        ' above: ID, CODELOT, DATEPEREMP.
        If SelectLot.ReturnedFirstField <> String.Empty Then
            LOTID_txt.Text = SelectLot.ReturnedFirstField
            CodeLot_txt.Text = SelectLot.ReturnedSecondField
            ExpireLe_dt.Text = SelectLot.ReturnedThirdField
        End If
    End Sub
End Class
