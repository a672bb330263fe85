' Reads a scanned code from the search box on each timer tick and either cuts it at fixed
' positions into quantity, weight, unit count, date and lot fields, or uses it as a search key to
' fill and format the article stock grid. The lot ID field enables or locks the two date fields.
' The size-ID field fills the size label. The size button opens a per-size quantity form and then
' a size picker. The picked ID is written into the size-ID field, whose change handler then looks
' up the label. The clear button empties that field the same way, and a further button steps the
' pallet number.
Partial Public Class AjoutArticleEffetGS1
    Inherits System.Windows.Forms.Form

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopping first makes each start of the timer give a single read of the search box.
        Me.Timer1.Stop()
        ' Columns are cleared in every branch, so a scan that fills form fields also empties the
        ' grid; only the search branch rebuilds columns from a new data source.
        Me.StockDataGridViewX.Columns.Clear()
        Dim varBarCode = Me.Rechercher_txt.Text

        ' The box is emptied before any parsing, so the next scan starts from an empty box even if
        ' a Parse below throws.
        Me.Rechercher_txt.Text = ""
        ' 28-character layout: 6-character prefix, 6 quantity digits, then an optional "3302" with
        ' 6 weight digits, then an optional "30" with the unit count in whatever remains. With
        ' both markers present, 4 digits are left for the unit count (6+6+4+6+2+4=28).
        If varBarCode.Length = 28 AndAlso varBarCode.Substring(0, 6) = "013102" Then
            varBarCode = varBarCode.Substring(6)
            ' Two implied decimals, so "001250" gives 12.5; any non-digit makes Double.Parse
            ' throw.
            Me.Quantite_dbl.Value = Double.Parse(varBarCode.Substring(0, 6)) / 100
            varBarCode = varBarCode.Substring(6)

            If varBarCode.Substring(0, 4) = "3302" Then
                varBarCode = varBarCode.Substring(4)
                Me.Poids_Double.Value = Double.Parse(varBarCode.Substring(0, 6)) / 100
                varBarCode = varBarCode.Substring(6)

            End If
            ' This test runs on whatever is left, so without the weight block it looks at the 10
            ' characters after the quantity and parses the last 8 as the unit count.
            If varBarCode.Substring(0, 2) = "30" Then
                varBarCode = varBarCode.Substring(2)
                Me.Nrb_Unite_dbl.Value = Double.Parse(varBarCode)
            End If

        ElseIf varBarCode.Length = 35 AndAlso varBarCode.Substring(0, 2) = "15" Then
            ' 35-character layout starting with "15": 6 expiry characters, an optional "11" with 6
            ' alert-date characters, and an optional "7030" with a 7-character lot. With all three
            ' present, 27 characters are read and the last 8 are not used.
            varBarCode = varBarCode.Substring(2)
            ' The six characters are passed as text to the date control, with no conversion in
            ' this method.
            Me.ExpireLe_dt.Text = varBarCode.Substring(0, 6)
            varBarCode = varBarCode.Substring(6)
            If varBarCode.Substring(0, 2) = "11" Then
                varBarCode = varBarCode.Substring(2)
                Me.AlertLe_dt.Text = varBarCode.Substring(0, 6)
                varBarCode = varBarCode.Substring(6)

            End If
            ' Without the "11" block, this test runs on the characters right after the expiry
            ' date.
            If varBarCode.Substring(0, 4) = "7030" Then
                varBarCode = varBarCode.Substring(4)
                ' The lot is kept as scanned, leading zeros included, so "0001234" stays "0001234".
                Me.CodeLot_txt.Text = varBarCode.Substring(0, 7)
            End If
        Else

            ' Any other length or prefix is taken as a search key for Article.GetList, and its
            ' result becomes the grid's data source with freshly generated columns.
            Me.StockDataGridViewX.DataSource = Article.GetList(varBarCode, False, True, False, False, False, False)
            ' Every column is hidden first, so only the ones named below show. Each named column
            ' must exist in the returned list, since Columns(name) gives Nothing for an unknown
            ' name and setting a property on it throws.
            For i = 0 To Me.StockDataGridViewX.ColumnCount - 1
                Me.StockDataGridViewX.Columns(i).Visible = False
            Next


            Me.StockDataGridViewX.Columns("REF").Visible = True
            Me.StockDataGridViewX.Columns("BARCODE").Visible = True

            Me.StockDataGridViewX.Columns("famille").Visible = True
            Me.StockDataGridViewX.Columns("Libelle").Visible = True
            Me.StockDataGridViewX.Columns("Libelle").Width = 300

            Me.StockDataGridViewX.Columns("Qte").Visible = True
            Me.StockDataGridViewX.Columns("Qte").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Me.StockDataGridViewX.Columns("Qte").DefaultCellStyle.Format = "# ##0.00"
            Me.StockDataGridViewX.Columns("Qte").Width = 60

            Me.StockDataGridViewX.Columns("Qte Reservée").Visible = True
            Me.StockDataGridViewX.Columns("Qte Reservée").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Me.StockDataGridViewX.Columns("Qte Reservée").DefaultCellStyle.Format = "# ##0.00"
            Me.StockDataGridViewX.Columns("Qte Reservée").Width = 60

            Me.StockDataGridViewX.Columns("Qte théor.").Visible = True
            Me.StockDataGridViewX.Columns("Qte théor.").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Me.StockDataGridViewX.Columns("Qte théor.").DefaultCellStyle.Format = "# ##0.00"
            Me.StockDataGridViewX.Columns("Qte théor.").Width = 60

            Me.StockDataGridViewX.Columns("Nb Cart.").Visible = True
            Me.StockDataGridViewX.Columns("Nb Cart.").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Me.StockDataGridViewX.Columns("Nb Cart.").DefaultCellStyle.Format = "# ##0.00"
            Me.StockDataGridViewX.Columns("Nb Cart.").Width = 60

            Me.StockDataGridViewX.Columns("Nb Palet.").Visible = True
            Me.StockDataGridViewX.Columns("Nb Palet.").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Me.StockDataGridViewX.Columns("Nb Palet.").DefaultCellStyle.Format = "# ##0.00"
            Me.StockDataGridViewX.Columns("Nb Palet.").Width = 60

            Me.StockDataGridViewX.Columns("UNITE").Visible = True
            Me.StockDataGridViewX.Columns("UNITE").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Me.StockDataGridViewX.Columns("UNITE").Width = 40

            Me.StockDataGridViewX.Columns("Prix 1").Visible = True

            Me.StockDataGridViewX.Columns("Prix 1").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Me.StockDataGridViewX.Columns("Prix 1").DefaultCellStyle.Format = "# ##0.00"
            Me.StockDataGridViewX.Columns("Prix 1").Width = 100

            Me.StockDataGridViewX.Columns("Prix 2").Visible = True

            Me.StockDataGridViewX.Columns("Prix 2").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Me.StockDataGridViewX.Columns("Prix 2").DefaultCellStyle.Format = "# ##0.00"
            Me.StockDataGridViewX.Columns("Prix 2").Width = 100

            Me.StockDataGridViewX.Columns("Prix 3").Visible = True

            Me.StockDataGridViewX.Columns("Prix 3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Me.StockDataGridViewX.Columns("Prix 3").DefaultCellStyle.Format = "# ##0.00"
            Me.StockDataGridViewX.Columns("Prix 3").Width = 100

            Me.StockDataGridViewX.Columns("ID").Visible = False

            ' The purchase price and average price columns are shown only when the user has the
            ' PAchatsCreate privilege; otherwise they stay hidden from the loop above.
            If Test_Previlege(My.Settings.UserName, "PAchatsCreate") Then
                Me.StockDataGridViewX.Columns("prix_achat").Visible = True
                Me.StockDataGridViewX.Columns("prix_achat").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.StockDataGridViewX.Columns("prix_achat").DefaultCellStyle.Format = "# ##0.00"
                Me.StockDataGridViewX.Columns("prix_achat").Width = 100
                Me.StockDataGridViewX.Columns("prix_achat").HeaderText = "P. achat"

                Me.StockDataGridViewX.Columns("prix_achat_moyen").Visible = True
                Me.StockDataGridViewX.Columns("prix_achat_moyen").HeaderText = "PMP"
                Me.StockDataGridViewX.Columns("prix_achat_moyen").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.StockDataGridViewX.Columns("prix_achat_moyen").DefaultCellStyle.Format = "# ##0.00"

            End If

            Me.StockDataGridViewX.Columns("Emplacement").Visible = True


            Me.StockDataGridViewX.Columns("Type").Visible = True

        End If

    End Sub


    Private Sub LOTID_txt_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LOTID_txt.EditValueChanged
        ' An empty lot ID re-enables both date fields and blanks them. A filled one locks them but
        ' keeps whatever text they already hold.
        If LOTID_txt.Text = "" Then
            Me.ExpireLe_dt.Enabled = True
            Me.AlertLe_dt.Enabled = True

            Me.ExpireLe_dt.Text = ""
            Me.AlertLe_dt.Text = ""


        Else
            Me.ExpireLe_dt.Enabled = False
            Me.AlertLe_dt.Enabled = False

        End If
    End Sub

    Private Sub stockTailleId_txt_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles stockTailleId_txt.EditValueChanged
        If stockTailleId_txt.Text = "" Then
            Taille_libelle_txt.Text = ""
        Else
            ' If no row matches the ID, the label keeps its previous text.
            Dim t = Taille.GetStockTailleViewByID(stockTailleId_txt.Text)
            If (t.Rows.Count > 0) Then
                Taille_libelle_txt.Text = t(0)("taille")
            End If
        End If
    End Sub


    Private Sub SelectTaille_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectTaille_btn.Click
        If IDTextBox.Text = "" Then
            MsgBox("Vous devez choisir un produit", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If IDTextBox.Text <> "" Then
            ' CInt throws on a non-numeric ID before any form opens.
            If Not Article.IsGererParTaille(CInt(IDTextBox.Text)) Then
                MsgBox("Cet article n'est pas géré par Taille. ", MsgBoxStyle.Critical)
                Exit Sub
            End If
        End If

        Dim myForm As DetailsQtyTaillesForm
        myForm = New DetailsQtyTaillesForm()


        ' The sizes form is filled and shaped before ShowDialog and disposed right after, so
        ' nothing entered in its added Quantite column is read back by this method.
        myForm.ListeTailles_Grid.DataSource = Taille.GetListByPRODID(IDTextBox.Text)
        myForm.ListeTailles_Grid.Columns("ID").Visible = False
        myForm.ListeTailles_Grid.Columns("PRODID").Visible = False
        myForm.ListeTailles_Grid.Columns("TAILLEID").Visible = False
        myForm.ListeTailles_Grid.Columns("QTE").Visible = False
        myForm.ListeTailles_Grid.Columns("LIBELLE").Width = 250
        myForm.ListeTailles_Grid.Columns("LIBELLE").ReadOnly = True
        myForm.ListeTailles_Grid.Columns("Qte").ReadOnly = True
        myForm.ListeTailles_Grid.Columns("Taille").ReadOnly = True
        myForm.ListeTailles_Grid.Columns.Add("Quantite", "Quantite")
        myForm.ShowDialog()
        myForm.Dispose()

        Dim myForm2 = New SelecteurForm
        myForm2.TableName = "View_Stock_Taille"
        myForm2.FirstField = "ID"
        myForm2.SecondField = "TAILLE"
        myForm2.QuartField = "QTE"

        myForm2.FirstFieldVisible = False
        ' The return fields are reset so that closing the picker without a choice leaves
        ' stockTailleId_txt unchanged.
        myForm2.ReturnedFirstField = String.Empty
        myForm2.ReturnedSecondField = String.Empty
        myForm2.ReturnedThirdField = String.Empty
        myForm2.Filtre = " AND PRODID=" & CInt(Me.IDTextBox.Text)
        myForm2.ShowDialog()
        If myForm2.ReturnedFirstField <> String.Empty Then
            ' Setting the ID raises EditValueChanged, so the handler above fills the size label.
            Me.stockTailleId_txt.Text = myForm2.ReturnedFirstField
        End If
        myForm2.Dispose()
    End Sub

    Private Sub CleanTaille_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CleanTaille_btn.Click
        ' Emptying the ID lets its change handler blank the size label.
        Me.stockTailleId_txt.Text = ""
    End Sub
    Private Sub Next_pallete_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Next_pallete_btn.Click
        Me.Palette_dbl.Value += 1
    End Sub


End Class
