Partial Public Class ProduitForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The caller has already filled the tagged controls with LoadForm (Tag 1), so only the untagged
    ''' TTC prices, the size tab and the grids of an existing product are set here.
    ''' </summary>
    Private Sub ProduitForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The display formats come from My.Settings rather than being fixed on the form, so the
        ' number of decimals shown for stock and average cost can be changed without touching this
        ' code.
        Qt_StockDoubleInput.DisplayFormat = My.Settings.Qt_Stock_Decimal
        Qt_Stock_facDoubleInput.DisplayFormat = My.Settings.Qt_Stock_Decimal
        Prix_achat_moyenDoubleInput.DisplayFormat = My.Settings.Prix_achat_moyen_Decimal
        ' This runs after the prices and TVA are loaded, because the save passes only HT prices
        ' and the three TTC fields are always derived here.
        CalculerTTC()
        TaillePage.PageVisible = manageTaille_check.Checked
        ' An empty ID means the product has not been saved yet; the lot, size and component grids
        ' are keyed by product ID, so they stay empty until then.
        If IDTextBoxX.Text <> "" Then
            actualiserLot()
            ActualiserTailleStock()
            ActualiserNomenclature()
        End If
    End Sub

    Sub actualiserLot()
        ' Rebinding replaces the whole list, so calling this after any lot change shows the stored
        ' state. The ID column stays in the data while hidden, because EditLot and DeleteLot read
        ' it from CurrentRow. If the returned table has no ID column, the lookup returns Nothing
        ' and setting Visible throws.
        StockDataGridViewX.DataSource = LOT.GetListByPRODID(IDTextBoxX.Text)
        StockDataGridViewX.Columns("ID").Visible = False
    End Sub

    Sub ActualiserTailleStock()
        ' ID is hidden but still read by Edit_Taille and Delete_Taille. PRODID and TAILLEID are
        ' hidden because every row shares the product and only the size's own columns matter to
        ' the user.
        StockTaille_datagridview.DataSource = Taille.GetListByPRODID(IDTextBoxX.Text)
        StockTaille_datagridview.Columns("ID").Visible = False
        StockTaille_datagridview.Columns("PRODID").Visible = False
        StockTaille_datagridview.Columns("TAILLEID").Visible = False
    End Sub

    Sub ActualiserNomenclature()
        ' All columns stay visible; EDIT_SUBPROD and REMOVE_PROD read SUBPRODID from the current
        ' row.
        Nomenclature_Grid.DataSource = NomenclatureModule.GetListByPRODID(IDTextBoxX.Text)
    End Sub

    Private Sub CalculerTTC()
        ' TTC = HT × (1 + TVA/100); for example, 100 at 19 gives 119. These assignments fire the
        ' TTC ValueChanged handlers, but those write back only when their field has focus, so no
        ' loop starts.
        TTC1_Double.Value = Prix_venteDoubleInput.Value * (1 + TvaDoubleInput.Value / 100)
        TTC2_Double.Value = Prix_revendeurDoubleInput.Value * (1 + TvaDoubleInput.Value / 100)
        PRIX_3_TTC_dbl.Value = PRIX_3_dbl.Value * (1 + TvaDoubleInput.Value / 100)
    End Sub

    ''' <summary>Hidden margins over the purchase price, saved as pourcentage / pourcentage_revendeur.</summary>
    Private Sub CalculerPourcentages()
        ' This guard avoids dividing by zero. With a purchase price of 0, both margins keep
        ' whatever value they already had instead of being reset.
        If Prix_achatDoubleInput.Value <> 0 Then
            ' The markup is relative to the purchase price, not the sale price. Buying at 80 and
            ' selling at 100 gives (100 − 80) × 100 / 80 = 25.
            PourcentageDoubleInput.Value = (Prix_venteDoubleInput.Value - Prix_achatDoubleInput.Value) * 100 / Prix_achatDoubleInput.Value
            Pourcentage_revendeurDoubleInput.Value = (Prix_revendeurDoubleInput.Value - Prix_achatDoubleInput.Value) * 100 / Prix_achatDoubleInput.Value
        End If
    End Sub

    Private Sub Enregistrer_btn_Click(sender As Object, e As EventArgs) Handles Enregistrer_btn.Click
        Try
            ' Tag 0 means creation. Any other value edits the product whose ID is in IDTextBoxX.
            If Me.Tag = 0 Then
                ' Qt_Stock is passed twice, the second time in the slot that Modifier fills from
                ' Qt_Initiale, so a new product's initial quantity equals its opening stock. The
                ' empty strings take the Categorie, Famille_mere, Etat and Code_Barre positions
                ' that Modifier copies from the stored row. A False result leaves the form open
                ' with no success message.
                If Article.Creer(ReferenceTextBoxX.Text, FamilleTextBoxX.Text, LibelleTextBoxX.Text, Qt_StockDoubleInput.Value, Qt_Stock_facDoubleInput.Value, UniteTextBoxX.Text,
                                 CartonDoubleInput.Value, PieceCarton_dbl.Value, Prix_venteDoubleInput.Value, Min_StockDoubleInput.Value, TvaDoubleInput.Value, Prix_revendeurDoubleInput.Value,
                                 PRIX_3_dbl.Value, Prix_achatDoubleInput.Value, Prix_achat_moyenDoubleInput.Value, PourcentageDoubleInput.Value, Pourcentage_revendeurDoubleInput.Value,
                                 Qt_StockDoubleInput.Value, DescriptionTextBoxX.Text, "", "", "", EmplacementTextBoxX.Text, TypeComboBoxEx.Text, "", PoidsDoubleInput.Value,
                                 Prix_Par_PoidsCheckBox.Checked, If(PIsActifCheckBox.Checked, 1, 0), BARCODETextBoxX.Text, Qt_Palette_dbl.Value, IsParLotCkeckBox.Checked,
                                 PoidsNet_dbl.Value, manageTaille_check.Checked, Prix_carton_dbl.Value, Logo_Picture.Image) = False Then Exit Sub
            Else
                ' The columns this form does not show keep their stored values.
                Dim r As DataRow = Article.GetArticleByID(CInt(IDTextBoxX.Text)).Rows(0)
                ' A null Qt_Initiale becomes 0. The other preserved columns go through ToString,
                ' so a DBNull is written back as an empty string.
                If Article.Modifier(CInt(IDTextBoxX.Text), ReferenceTextBoxX.Text, FamilleTextBoxX.Text, LibelleTextBoxX.Text, Qt_StockDoubleInput.Value, Qt_Stock_facDoubleInput.Value, UniteTextBoxX.Text,
                                 CartonDoubleInput.Value, PieceCarton_dbl.Value, Prix_venteDoubleInput.Value, Min_StockDoubleInput.Value, TvaDoubleInput.Value, Prix_revendeurDoubleInput.Value,
                                 PRIX_3_dbl.Value, Prix_achatDoubleInput.Value, Prix_achat_moyenDoubleInput.Value, PourcentageDoubleInput.Value, Pourcentage_revendeurDoubleInput.Value,
                                 If(IsDBNull(r("Qt_Initiale")), 0, r("Qt_Initiale")), DescriptionTextBoxX.Text, r("Categorie").ToString, r("Famille_mere").ToString, r("Etat").ToString, EmplacementTextBoxX.Text,
                                 TypeComboBoxEx.Text, r("Code_Barre").ToString, PoidsDoubleInput.Value, Prix_Par_PoidsCheckBox.Checked, If(PIsActifCheckBox.Checked, 1, 0), BARCODETextBoxX.Text,
                                 Qt_Palette_dbl.Value, IsParLotCkeckBox.Checked, PoidsNet_dbl.Value, manageTaille_check.Checked, Prix_carton_dbl.Value, Logo_Picture.Image) = False Then Exit Sub
            End If
        Catch ex As Exception
            ' Any failure, including a product row that is no longer found, shows the message and
            ' keeps the form open so the entered values are not lost.
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' This is reached only when Creer or Modifier returned True. The form then closes, so a
        ' newly created product must be reopened before lots or components can be added.
        MsgBox(My.Settings.OperationReussie)
        Me.Close()
    End Sub

    Private Sub Sortir_btn_Click(sender As Object, e As EventArgs) Handles Sortir_btn.Click
        Me.Close()
    End Sub

    Private Sub AddFamille_btn_Click(sender As Object, e As EventArgs) Handles AddFamille_btn.Click
        ' The family list opens in pick mode. The family is copied back only when selectionner is
        ' True, so closing without choosing keeps the current value.
        Dim newf As New ListeFamille
        newf.Sortir_btn.Visible = False
        newf.Supprimer_btn.Visible = False
        newf.Edit_btn.Visible = False
        newf.Select_btn.Visible = True
        newf.ShowDialog(Me)
        If newf.selectionner = True Then
            FamilleTextBoxX.Text = newf.Famille
        End If
    End Sub

    Private Sub clean_btn_Click(sender As Object, e As EventArgs) Handles clean_btn.Click
        ' Only the text is cleared; saving then stores an empty family.
        FamilleTextBoxX.Text = ""
    End Sub

    Private Sub SelectTVA_btn_Click(sender As Object, e As EventArgs) Handles SelectTVA_btn.Click
        Dim sel As New SelecteurForm
        sel.TableName = "TVA"
        sel.FirstField = "TVA"
        sel.FirstFieldVisible = True
        ' The result is reset before the dialog opens, so an empty value afterwards means nothing
        ' was picked. Assigning the TVA fires its ValueChanged event, which recomputes the three
        ' TTC prices.
        sel.ReturnedFirstField = String.Empty
        sel.ShowDialog()
        If sel.ReturnedFirstField <> String.Empty Then
            TvaDoubleInput.Value = CDbl(sel.ReturnedFirstField)
        End If
    End Sub

    Private Sub Charger_Logo_btn_Click(sender As Object, e As EventArgs) Handles Charger_Logo_btn.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "Images|*.png;*.jpg;*.jpeg;*.bmp;*.gif"
        If ofd.ShowDialog() = DialogResult.OK Then
            ' Image.FromFile keeps the file open for as long as the Image exists. The image object
            ' itself is what Creer or Modifier receives on save.
            Logo_Picture.Image = Image.FromFile(ofd.FileName)
        End If
    End Sub

    Private Sub AddLot_btn_Click(sender As Object, e As EventArgs) Handles AddLot_btn.Click
        ' Lots hang on the product ID, and saving closes this form, so the user has to save and
        ' reopen before adding lots.
        If IDTextBoxX.Text = "" Then
            MsgBox("Vous devez enregistrer le produit avant d'ajouter un lot", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Test_Previlege(My.Settings.UserName, "PArticlesCreate") Then
            Dim f As New LotForm
            f.Tag = 0
            f.PRODID_txt.Text = IDTextBoxX.Text
            f.AddPRod_btn.Visible = False
            f.clean_btn.Visible = False
            f.ShowDialog()
            ' The grid is refreshed whether or not the dialog saved anything.
            actualiserLot()
            ' LOT.Creer flags the product as managed by lot; keep the box in step so a save keeps it.
            IsParLotCkeckBox.Checked = Article.IsGererParLot(IDTextBoxX.Text)
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    Private Sub EditLot_btn_Click(sender As Object, e As EventArgs) Handles EditLot_btn.Click
        If Test_Previlege(My.Settings.UserName, "PArticlesEdit") Then
            ' Both checks are needed, because a grid can have rows while no row is current.
            If StockDataGridViewX.RowCount > 0 AndAlso Not IsNothing(StockDataGridViewX.CurrentRow) Then
                Dim f As New LotForm
                f.Tag = 1
                ' The lot is re-read by ID, so the dialog edits the stored values rather than the
                ' grid's copy.
                LoadForm(f, LOT.GetLotByID(StockDataGridViewX.CurrentRow.Cells("ID").Value))
                f.AddPRod_btn.Visible = False
                f.clean_btn.Visible = False
                f.ShowDialog()
                actualiserLot()
            End If
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    Private Sub ADD_SUBPROD_btn_Click(sender As Object, e As EventArgs) Handles ADD_SUBPROD_btn.Click
        ' Unlike AddLot, an unsaved product gets no message here; the click simply does nothing.
        If IDTextBoxX.Text = "" Then Exit Sub
        Dim f As New NomenclatureForm
        f.Tag = 0
        f.IDTextBoxX.Text = IDTextBoxX.Text
        f.LibelleTextBoxX.Text = LibelleTextBoxX.Text
        f.ShowDialog()
        ActualiserNomenclature()
    End Sub

    Private Sub EDIT_SUBPROD_btn_Click(sender As Object, e As EventArgs) Handles EDIT_SUBPROD_btn.Click
        If Nomenclature_Grid.RowCount > 0 AndAlso Not IsNothing(Nomenclature_Grid.CurrentRow) Then
            Dim f As New NomenclatureForm
            f.Tag = 1
            ' The parent ID and SUBPRODID together pick one component line.
            LoadForm(f, NomenclatureModule.Get_Ligne_BySUBPRODID(IDTextBoxX.Text, Nomenclature_Grid.CurrentRow.Cells("SUBPRODID").Value))
            f.LibelleTextBoxX.Text = LibelleTextBoxX.Text
            f.ShowDialog()
            ActualiserNomenclature()
        End If
    End Sub

    Private Sub REMOVE_PROD_btn_Click(sender As Object, e As EventArgs) Handles REMOVE_PROD_btn.Click
        If Nomenclature_Grid.RowCount > 0 AndAlso Not IsNothing(Nomenclature_Grid.CurrentRow) Then
            ' The component is removed without asking for confirmation, unlike lots and sizes.
            NomenclatureModule.Supprimer(IDTextBoxX.Text, Nomenclature_Grid.CurrentRow.Cells("SUBPRODID").Value)
            ActualiserNomenclature()
        End If
    End Sub

    Private Sub TvaDoubleInput_ValueChanged(sender As Object, e As EventArgs) Handles TvaDoubleInput.ValueChanged
        ' A TVA change recomputes all three TTC prices from HT; the HT prices themselves never
        ' move.
        CalculerTTC()
    End Sub

    Private Sub Prix_venteDoubleInput_ValueChanged(sender As Object, e As EventArgs) Handles Prix_venteDoubleInput.ValueChanged
        ' The focus test breaks the feedback loop. While the user types in TTC1, that handler sets
        ' HT, and this handler must not overwrite the typed TTC with a recomputed one.
        If Not TTC1_Double.Focused Then TTC1_Double.Value = Prix_venteDoubleInput.Value * (1 + TvaDoubleInput.Value / 100)
        CalculerPourcentages()
    End Sub

    Private Sub Prix_revendeurDoubleInput_ValueChanged(sender As Object, e As EventArgs) Handles Prix_revendeurDoubleInput.ValueChanged
        If Not TTC2_Double.Focused Then TTC2_Double.Value = Prix_revendeurDoubleInput.Value * (1 + TvaDoubleInput.Value / 100)
        CalculerPourcentages()
    End Sub

    Private Sub TTC1_Double_ValueChanged(sender As Object, e As EventArgs) Handles TTC1_Double.ValueChanged
        ' This is the inverse calculation: 119 / (1 + 19/100) = 100. It runs only when TTC1 has
        ' focus, so updates made by CalculerTTC never write back to HT.
        If TTC1_Double.Focused Then Prix_venteDoubleInput.Value = TTC1_Double.Value / (1 + TvaDoubleInput.Value / 100)
    End Sub

    Private Sub TTC2_Double_ValueChanged(sender As Object, e As EventArgs) Handles TTC2_Double.ValueChanged
        If TTC2_Double.Focused Then Prix_revendeurDoubleInput.Value = TTC2_Double.Value / (1 + TvaDoubleInput.Value / 100)
    End Sub

    ''' <summary>A new product starts with its purchase price as average cost (PAMP, read-only here).</summary>
    Private Sub Prix_achatDoubleInput_ValueChanged(sender As Object, e As EventArgs) Handles Prix_achatDoubleInput.ValueChanged
        ' When editing, the stored average cost is left as loaded even if the purchase price
        ' changes.
        If Me.Tag = 0 Then Prix_achat_moyenDoubleInput.Value = Prix_achatDoubleInput.Value
        CalculerPourcentages()
    End Sub

    Private Sub Qt_StockDoubleInput_ValueChanged(sender As Object, e As EventArgs) Handles Qt_StockDoubleInput.ValueChanged
        ' The total weight is quantity × unit weight, for example 12 × 2.5 = 30. It is recomputed
        ' only when the quantity changes, not when the weight does.
        QTE_POIDS_dbl.Value = Qt_StockDoubleInput.Value * PoidsDoubleInput.Value
    End Sub
End Class
