' Backs a form where an article is looked up, a lot and a size are chosen, and line amounts are
' derived. A timer tick runs the stock search: it rebinds the grid to Article.GetList using the
' search text and then shows a fixed set of columns by name. Size selection needs a product ID in
' IDTextBox for a product managed by size, and the chosen size ID fills the size label through its
' own change handler. Amounts cascade through change events: discounted unit price times quantity
' sets the pre-tax amount, which sets the tax, which sets the total including tax.
Partial Public Class AjoutArticleEffetVente
    Inherits System.Windows.Forms.Form

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopping first means each start of the timer gives a single search rather than a
        ' repeating refresh.
        Timer1.Stop()
        ' Old columns are removed before rebinding so that visibility, widths and formats from an
        ' earlier result do not carry over to the columns made for the new source.
        StockDataGridViewX.Columns.Clear()
        StockDataGridViewX.DataSource = Article.GetList(Rechercher_txt.Text, False, True, False, False, False, False)

        ' Every column is hidden, then the wanted ones are turned back on by name; each name must
        ' exist in the returned list, or Columns(name) gives Nothing and setting its property
        ' throws.
        For i = 0 To StockDataGridViewX.ColumnCount - 1
            StockDataGridViewX.Columns(i).Visible = False
        Next
        StockDataGridViewX.Columns("REF").Visible = True
        StockDataGridViewX.Columns("BARCODE").Visible = True
        StockDataGridViewX.Columns("famille").Visible = True
        StockDataGridViewX.Columns("Libelle").Visible = True
        StockDataGridViewX.Columns("Libelle").Width = 300

        StockDataGridViewX.Columns("Qte").Visible = True
        StockDataGridViewX.Columns("Qte").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        ' The same two-decimal custom format is used on all quantity and price columns; the
        ' decimal point shows with the current culture's separator.
        StockDataGridViewX.Columns("Qte").DefaultCellStyle.Format = "# ##0.00"
        StockDataGridViewX.Columns("Qte").Width = 60

        StockDataGridViewX.Columns("Qte Reservée").Visible = True
        StockDataGridViewX.Columns("Qte Reservée").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        StockDataGridViewX.Columns("Qte Reservée").DefaultCellStyle.Format = "# ##0.00"
        StockDataGridViewX.Columns("Qte Reservée").Width = 60
        StockDataGridViewX.Columns("Qte théor.").Visible = True
        StockDataGridViewX.Columns("Qte théor.").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        StockDataGridViewX.Columns("Qte théor.").DefaultCellStyle.Format = "# ##0.00"
        StockDataGridViewX.Columns("Qte théor.").Width = 60
        StockDataGridViewX.Columns("Nb Cart.").Visible = True
        StockDataGridViewX.Columns("Nb Cart.").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        StockDataGridViewX.Columns("Nb Cart.").DefaultCellStyle.Format = "# ##0.00"
        StockDataGridViewX.Columns("Nb Cart.").Width = 60
        StockDataGridViewX.Columns("Nb Palet.").Visible = True
        StockDataGridViewX.Columns("Nb Palet.").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        StockDataGridViewX.Columns("Nb Palet.").DefaultCellStyle.Format = "# ##0.00"
        StockDataGridViewX.Columns("Nb Palet.").Width = 60
        StockDataGridViewX.Columns("UNITE").Visible = True
        StockDataGridViewX.Columns("UNITE").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        StockDataGridViewX.Columns("UNITE").Width = 40
        StockDataGridViewX.Columns("Prix 1").Visible = True
        StockDataGridViewX.Columns("Prix 1").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        StockDataGridViewX.Columns("Prix 1").DefaultCellStyle.Format = "# ##0.00"
        StockDataGridViewX.Columns("Prix 1").Width = 100
        StockDataGridViewX.Columns("Prix 2").Visible = True
        StockDataGridViewX.Columns("Prix 2").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        StockDataGridViewX.Columns("Prix 2").DefaultCellStyle.Format = "# ##0.00"
        StockDataGridViewX.Columns("Prix 2").Width = 100
        StockDataGridViewX.Columns("Prix 3").Visible = True
        StockDataGridViewX.Columns("Prix 3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        StockDataGridViewX.Columns("Prix 3").DefaultCellStyle.Format = "# ##0.00"
        StockDataGridViewX.Columns("Prix 3").Width = 100

        StockDataGridViewX.Columns("ID").Visible = False
        ' Purchase price and weighted average cost columns stay hidden by the earlier loop unless
        ' the current user holds the "PAchatsCreate" privilege.
        If MIMENIA.ProfilesModule.Test_Previlege(My.Settings.UserName, "PAchatsCreate") Then
            StockDataGridViewX.Columns("prix_achat").Visible = True
            StockDataGridViewX.Columns("prix_achat").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            StockDataGridViewX.Columns("prix_achat").DefaultCellStyle.Format = "# ##0.00"
            StockDataGridViewX.Columns("prix_achat").Width = 100
            StockDataGridViewX.Columns("prix_achat").HeaderText = "P. achat"
            StockDataGridViewX.Columns("prix_achat_moyen").Visible = True
            StockDataGridViewX.Columns("prix_achat_moyen").HeaderText = "PMP"
            StockDataGridViewX.Columns("prix_achat_moyen").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            StockDataGridViewX.Columns("prix_achat_moyen").DefaultCellStyle.Format = "# ##0.00"
        End If
        StockDataGridViewX.Columns("Emplacement").Visible = True
        StockDataGridViewX.Columns("Type").Visible = True
    End Sub

    Private Sub LOTID_txt_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LOTID_txt.EditValueChanged
        ' With no lot, both dates are editable and cleared; once a lot is entered, both are locked
        ' but keep whatever values they already hold.
        If Me.LOTID_txt.Text = "" Then
            Me.ExpireLe_dt.Enabled = True
            Me.AlertLe_dt.Enabled = True
            Me.ExpireLe_dt.Text = ""
            Me.AlertLe_dt.Text = ""
        Else
            Me.ExpireLe_dt.Enabled = False
            Me.AlertLe_dt.Enabled = False

        End If
    End Sub

    Private Sub stockTailleId_txt_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stockTailleId_txt.EditValueChanged
        If Me.stockTailleId_txt.Text = "" Then
            Me.Taille_libelle_txt.Text = ""
        Else

            ' The label takes the "taille" value of the first matching row; if no row matches, it
            ' keeps its previous text.
            Dim dt As DataTable = Taille.GetStockTailleViewByID(Me.stockTailleId_txt.Text)
            If dt.Rows.Count > 0 Then
                Me.Taille_libelle_txt.Text = dt(0)("taille")
            End If

        End If
    End Sub

    Private Sub SelectTaille_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectTaille_btn.Click
        If IDTextBox.Text = "" Then
            MsgBox("Vous devez choisir un produit", MsgBoxStyle.Critical)
            Return
        End If

        If IDTextBox.Text <> "" Then
            ' The product must be managed by size before the size selector opens.
            If Article.IsGererParTaille(IDTextBox.Text) = False Then
                MsgBox("Cet article n'est pas géré par Taille. ", MsgBoxStyle.Critical)
                Return
            End If
        End If

        ' The selector lists the size view with a hidden ID, the size and its quantity; the
        ' returned fields start empty so a dialog closed without a choice leaves
        ' ReturnedFirstField empty.
        Dim myForm As New SelecteurForm
        myForm.TableName = "View_Stock_Taille"
        myForm.FirstField = "ID"
        myForm.SecondField = "TAILLE"
        myForm.QuartField = "QTE"
        myForm.FirstFieldVisible = False
        myForm.ReturnedFirstField = String.Empty
        myForm.ReturnedSecondField = String.Empty
        myForm.ReturnedThirdField = String.Empty
        Dim prodId As Long
        ' Parsing to Long with the invariant culture means only an integer goes into the filter
        ' text; an ID such as "12a" stops here with the same message.
        If Not Long.TryParse(IDTextBox.Text.Trim(), System.Globalization.NumberStyles.Integer, System.Globalization.CultureInfo.InvariantCulture, prodId) Then
            MsgBox("Vous devez choisir un produit", MsgBoxStyle.Critical)
            Return
        End If
        ' For example, product 42 gives the filter " AND PRODID=42".
        myForm.Filtre = " AND PRODID=" & prodId.ToString(System.Globalization.CultureInfo.InvariantCulture)
        myForm.ShowDialog()
        If myForm.ReturnedFirstField <> String.Empty Then
            ' Setting the ID fires its change handler, which fills the size label.
            Me.stockTailleId_txt.Text = myForm.ReturnedFirstField
        End If
    End Sub

    Private Sub CleanTaille_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CleanTaille_btn.Click
        ' Clearing the ID also clears the size label through that same change handler.
        Me.stockTailleId_txt.Text = ""
    End Sub

    Private Sub Montant_ht_dbl_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Montant_ht_dbl.ValueChanged
        ' Only the pre-tax amount is rounded, not the tax: 100.456 at 20 percent gives 100.46 ×
        ' 0.2 = 20.092; setting the tax then fires the total handler.
        Me.Mnt_tva_dbl.Value = Math.Round(Me.Montant_ht_dbl.Value, 2) * (Me.TvaDoubleInput.Value / 100)
    End Sub

    Private Sub Mnt_tva_dbl_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnt_tva_dbl.ValueChanged
        ' The total adds the unrounded pre-tax amount, so the figures above give 20.092 + 100.456
        ' = 120.548.
        Me.TTC_Double.Value = Me.Mnt_tva_dbl.Value + Me.Montant_ht_dbl.Value
    End Sub

    Private Sub prix_u_remise_dbl_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prix_u_remise_dbl.ValueChanged
        ' Example: price 12.5 × quantity 4 sets the pre-tax amount to 50, which in turn updates
        ' the tax and then the total.
        Me.Montant_ht_dbl.Value = Me.prix_u_remise_dbl.Value * Me.Quantite_dbl.Value
    End Sub
End Class
