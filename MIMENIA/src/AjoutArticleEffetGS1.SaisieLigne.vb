' Drives a line-entry dialog owned by a FormEffet. The user types or scans into Rechercher_txt,
' and the Enter handler matches the text against fixed digit layouts. Each match fills the
' quantity, weight, unit count, lot, reference, barcode and date boxes, and ValiderSaisie submits
' once enough of them are filled. Ajouter_btn_Click checks the quantity and lot rules, then
' MiseAJourLigne writes the boxes into the owner's Ligne_VenteDataGridViewX and clears them for
' the next entry: a new row when Tag is 0, otherwise the row in EditLigne. The form-level key
' handler routes F5, the arrow keys and Escape, and the price, discount amount and discount
' percent boxes keep each other in step while the user edits one of them.
Imports System.Text.RegularExpressions
Partial Public Class AjoutArticleEffetGS1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Builds a new Regex on each call. An invalid pattern or a null input throws inside the Try
    ''' and is swallowed, and the function then returns its default value False, so callers cannot
    ''' tell a bad pattern from no match.
    ''' </summary>
    Private Function TestPetern(ByVal pattern As String, ByVal input As String) As Boolean '' Method to test if a pattern exist in a strings
        Try
            Dim regex As New Regex(pattern)
            If regex.IsMatch(input) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
        Finally
        End Try
    End Function
    ''' <summary>
    ''' Moves the grid's current cell one row up in the Libelle column. With no current row it lands
    ''' on row 0, on row 0 it stays put, and an empty grid is left alone. Focus then goes to the
    ''' grid so the selection is visible.
    ''' </summary>
    Private Sub UpLigne_btn_Click()
        If StockDataGridViewX.RowCount > 0 Then
            If IsNothing(StockDataGridViewX.CurrentRow) Then
                StockDataGridViewX.CurrentCell = StockDataGridViewX.Rows(0).Cells("Libelle")
            Else
                If StockDataGridViewX.CurrentRow.Index > 0 Then
                    StockDataGridViewX.CurrentCell = StockDataGridViewX.Rows(StockDataGridViewX.CurrentRow.Index - 1).Cells("Libelle")
                End If
            End If
            Me.ActiveControl = StockDataGridViewX
        End If
    End Sub

    Private Sub DownLine_btn_Click()
        If StockDataGridViewX.RowCount > 0 Then
            If IsNothing(StockDataGridViewX.CurrentRow) Then
                StockDataGridViewX.CurrentCell = StockDataGridViewX.Rows(0).Cells("libelle")
            Else
                ' Stops at the last row: index RowCount - 1 is never passed, so on a 5-row grid
                ' the cursor goes no further than index 4.
                If StockDataGridViewX.CurrentRow.Index < StockDataGridViewX.RowCount - 1 Then
                    StockDataGridViewX.CurrentCell = StockDataGridViewX.Rows(StockDataGridViewX.CurrentRow.Index + 1).Cells("Libelle")
                End If
            End If
            Me.ActiveControl = StockDataGridViewX
        End If
    End Sub
    ''' <summary>
    ''' Handles keys at form level. F5 opens the product-creation dialog. Up and Down drive the
    ''' stock grid only while some other control has focus, so the search box can keep focus while
    ''' the user picks a row.
    ''' </summary>
    Private Sub Customer_add_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.F5 Then
            AddPRODUCT_btn_Click(sender, e)

        ElseIf e.KeyCode = Keys.Up AndAlso Me.ActiveControl.Name <> StockDataGridViewX.Name Then

            UpLigne_btn_Click()

        ElseIf e.KeyCode = Keys.Down AndAlso Me.ActiveControl.Name <> StockDataGridViewX.Name Then

            DownLine_btn_Click()
        ElseIf e.KeyCode = Keys.Escape Then
            ' Escape works in two steps: the first press returns focus to the search box, and a
            ' second press while it already has focus closes the form.
            If Me.ActiveControl.Name <> Rechercher_txt.Name Then
                Me.ActiveControl = Rechercher_txt
            Else
                Me.Close()
            End If
        Else
            ' Every other key reaches this branch, and so do Up and Down pressed while the grid
            ' itself has focus. If the grid is focused, focus goes back to the search box.
            If Me.ActiveControl.Name = StockDataGridViewX.Name Then
                Me.ActiveControl = Rechercher_txt

            End If
        End If
    End Sub
    Private Sub ValiderSaisie()
        ' Submits only when a unit, either a reference or a barcode, a quantity above zero and an
        ' expiry text are all present. Otherwise the scanned values stay in their boxes and wait
        ' for further scans. VB's And and Or here evaluate every operand.
        If UniteTextBoxX.Text <> "" And (ReferenceTextBox.Text <> "" Or BARCODETextBoxX.Text <> "") And Quantite_dbl.Value > 0 And ExpireLe_dt.Text <> "" Then
            Dim ee As New System.EventArgs()

            Ajouter_btn_Click(Ajouter_btn, ee)
        End If

    End Sub

    ''' <summary>
    ''' On Enter, tries each scan layout in turn. Every branch that matches empties Rechercher_txt
    ''' before the next test, so at most one layout is applied per Enter, in the order written.
    ''' Boxes filled by earlier scans are kept, so a line can be built from several scans before
    ''' ValiderSaisie submits it.
    ''' </summary>
    Private Sub AjoutArticleEffetVente_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Rechercher_txt.KeyDown
        If e.KeyValue = Keys.Enter Then

            ' A standalone 03 token acts as a reset: it clears every entry box, including the
            ' accumulated designation, and returns without submitting.
            If TestPetern("\b03\b", Rechercher_txt.Text) = True Then
                Quantite_dbl.Value = 0
                Prix_venteDoubleInput.Focus()
                Prix_venteDoubleInput.Value = 0
                pourcentage_marge_double.Value = 0
                Nrb_Unite_dbl.Value = 0
                Poids_Double.Value = 0
                Poids_net_dbl.Value = 0
                U_Poids_dbl.Value = 0
                U_Poids_Net_dbl.Value = 0
                LOTID_txt.Text = ""
                CodeLot_txt.Text = ""
                ExpireLe_dt.Text = ""
                AlertLe_dt.Text = ""
                IDTextBox.Text = ""
                ReferenceTextBox.Text = ""
                BARCODETextBoxX.Text = ""
                LibelleTextBox.Text = ""
                Rechercher_txt.Text = ""
                stockTailleId_txt.Text = ""
                Rechercher_txt.Focus()
                Exit Sub
            End If

            If TestPetern("\b013102\d{6}3302\d{6}30\d{4}\b", Rechercher_txt.Text) = True Then
                Dim ch As String = Rechercher_txt.Text
                Rechercher_txt.Text = ""

                ' The raw scan is appended as a new line of LibelleTextBox, so the designation
                ' written to the row lists every scan that built it.
                LibelleTextBox.Text &= ch & vbCrLf

                Dim myString As String = "\b013102(\d{6})3302(\d{6})30(\d{4})\b"
                Dim r As Regex = New Regex(myString)
                Dim colection As MatchCollection = r.Matches(ch)
                For Each m As Match In colection

                    ' Groups are read as integers and scaled. Quantity and weight carry two
                    ' implied decimals, so 000150 gives 1.5 and 001234 gives 12.34. The last four
                    ' digits give the unit count unscaled, so 0012 gives 12.
                    Quantite_dbl.Value = Double.Parse(m.Groups(1).Value) / 100

                    Poids_Double.Value = Double.Parse(m.Groups(2).Value) / 100
                    Nrb_Unite_dbl.Value = Double.Parse(m.Groups(3).Value)
                Next
            End If

            ' The 7-digit and 6-digit lot layouts differ only in lot length; with the \b anchors a
            ' given token can match only one of them.
            If TestPetern("\b15\d{6}11\d{6}7030\d{7}10\d{6}\b", Rechercher_txt.Text) = True Then
                Dim ch As String = Rechercher_txt.Text
                Rechercher_txt.Text = ""

                LibelleTextBox.Text &= ch & vbCrLf

                Dim myString As String = "\b15(\d{6})11(\d{6})7030(\d{7})10(\d{6})\b"
                Dim r As Regex = New Regex(myString)
                Dim colection As MatchCollection = r.Matches(ch)
                For Each m As Match In colection
                    Dim dateone As Date
                    ' The six digits after 11 become the expiry date and those after 15 the alert
                    ' date, both read as yyMMdd. A failed parse leaves dateone at Date.MinValue,
                    ' whose text then lands in the box. Results show in the current culture's
                    ' date-and-time format, and the six digits after 10 are not used.
                    Date.TryParseExact(m.Groups(2).Value.ToString, "yyMMdd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dateone)
                    ExpireLe_dt.Text = dateone.Date.ToString
                    Date.TryParseExact(m.Groups(1).Value.ToString, "yyMMdd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dateone)
                    AlertLe_dt.Text = dateone.Date.ToString
                    ' The lot is kept as scanned, leading zeros included, so 0012345 is stored
                    ' as "0012345".
                    CodeLot_txt.Text = m.Groups(3).Value
                Next
            End If

            If TestPetern("\b15\d{6}11\d{6}7030\d{6}10\d{6}\b", Rechercher_txt.Text) = True Then
                Dim ch As String = Rechercher_txt.Text
                Rechercher_txt.Text = ""

                LibelleTextBox.Text &= ch & vbCrLf

                Dim myString As String = "\b15(\d{6})11(\d{6})7030(\d{6})10(\d{6})\b"
                Dim r As Regex = New Regex(myString)
                Dim colection As MatchCollection = r.Matches(ch)
                For Each m As Match In colection
                    Dim dateone As Date
                    Date.TryParseExact(m.Groups(2).Value.ToString, "yyMMdd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dateone)
                    ExpireLe_dt.Text = dateone.Date.ToString
                    Date.TryParseExact(m.Groups(1).Value.ToString, "yyMMdd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dateone)
                    AlertLe_dt.Text = dateone.Date.ToString
                    CodeLot_txt.Text = m.Groups(3).Value
                Next
            End If
            ' The fourteen digits after the leading 00 become the barcode, and the full scan
            ' becomes the reference. The last four digits are not stored on their own.
            If TestPetern("\b00\d{14}\d{4}\b", Rechercher_txt.Text) = True Then
                Dim ch As String = Rechercher_txt.Text
                Rechercher_txt.Text = ""

                LibelleTextBox.Text &= ch & vbCrLf

                Dim myString As String = "\b00(\d{14})(\d{4})\b"
                Dim r As Regex = New Regex(myString)
                Dim colection As MatchCollection = r.Matches(ch)
                For Each m As Match In colection
                    BARCODETextBoxX.Text = m.Groups(1).Value

                Next
                ReferenceTextBox.Text = ch
            End If
            If TestPetern("\b\d{11}\d{13}\d{7}\d{1}\d{6}\d{2}\b", Rechercher_txt.Text) = True Then
                Dim ch As String = Rechercher_txt.Text
                Rechercher_txt.Text = ""

                LibelleTextBox.Text &= ch & vbCrLf

                Dim myString As String = "\b(\d{11})(\d{13})(\d{7})(\d{1})(\d{6})(\d{2})\b"
                Dim r As Regex = New Regex(myString)
                Dim colection As MatchCollection = r.Matches(ch)
                For Each m As Match In colection
                    ReferenceTextBox.Text = m.Groups(1).Value
                    BARCODETextBoxX.Text = m.Groups(2).Value
                    ' The seven quantity digits carry three implied decimals, so 0002500 gives
                    ' 2.5.
                    Quantite_dbl.Text = Double.Parse(m.Groups(3).Value) / 1000

                    Dim dateone As Date
                    ' The six-digit group is read as a yyMMdd date and becomes the alert date. The
                    ' single digit before it is a month count added to that date for the expiry,
                    ' so a digit of 6 puts the expiry six months after the alert date.
                    Date.TryParseExact(m.Groups(5).Value.ToString, "yyMMdd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dateone)
                    AlertLe_dt.Text = dateone.Date.ToString
                    ExpireLe_dt.Text = dateone.Date.AddMonths(Int32.Parse(m.Groups(4).Value)).ToString

                    Nrb_Unite_dbl.Value = Double.Parse(m.Groups(6).Value)

                Next
            End If
            ' Runs after every Enter, matched or not, so the line is submitted as soon as the
            ' combined scans meet its checks. The box is then emptied whatever happened.
            ValiderSaisie()
            Rechercher_txt.Text = ""
        End If

    End Sub
    Private Sub AjoutArticleEffetVente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Users without the PAchatsCreate privilege never see the PMP and margin boxes.
        If Not Test_Previlege(My.Settings.UserName, "PAchatsCreate") Then

            PMP_dbl.Visible = False
            PMP_lbl.Visible = False
            Marge_lbl.Visible = False
            pourcentage_marge_double.Visible = False
        End If
        ' Tag 0 is the add mode. In it, sales-type documents (TYPEEFFET VENTE or 0) also hide the
        ' margin.
        If Me.Tag = 0 Then
            If TYPEEFFET = "VENTE" Or TYPEEFFET = "0" Then
                Marge_lbl.Visible = False
                pourcentage_marge_double.Visible = False
            Else
                If TYPEEFFET = "ACHAT" Then

                End If

            End If
        End If
    End Sub
    ''' <summary>
    ''' Writes the entry boxes into the owner's line grid. A LineIndex below zero appends a new row
    ''' and uses its index; otherwise the row at LineIndex is overwritten. Owner must be a
    ''' FormEffet, because its grid and RefreshLines are used directly.
    ''' </summary>
    Private Sub MiseAJourLigne(LineIndex As Integer)
        Dim montant_ht As Double
        Dim benefice As Double

        ' The net amount is (unit price minus discount amount) times quantity: price 10, discount
        ' 1 and quantity 3 give 27. The profit written to the row stays 0.
        montant_ht = (Prix_venteDoubleInput.Value - Ris_chifre_dbl.Value) * Quantite_dbl.Value
        benefice = 0
        If Me.Tag = 0 Then

        End If


        Dim f As New FormEffet
        f = Owner
        Dim NB_LignesVente As Integer = f.Ligne_VenteDataGridViewX.RowCount - 1

        ' RowCount - 1 is the last index, so an empty grid skips the loop.
        For i = 0 To NB_LignesVente
            ' If any row on the document already has this reference, the entry is discarded and
            ' nothing is written. When a row index is passed in for editing, that row is skipped.
            If i <> LineIndex AndAlso ReferenceTextBox.Text = f.Ligne_VenteDataGridViewX.Item("reference", i).Value.ToString Then
                Quantite_dbl.Value = 0
                Prix_venteDoubleInput.Focus()
                Prix_venteDoubleInput.Value = 0
                pourcentage_marge_double.Value = 0
                Nrb_Unite_dbl.Value = 0
                Poids_Double.Value = 0
                Poids_net_dbl.Value = 0
                U_Poids_dbl.Value = 0
                U_Poids_Net_dbl.Value = 0
                LOTID_txt.Text = ""
                CodeLot_txt.Text = ""
                ExpireLe_dt.Text = ""
                AlertLe_dt.Text = ""
                IDTextBox.Text = ""
                ReferenceTextBox.Text = ""
                BARCODETextBoxX.Text = ""
                LibelleTextBox.Text = ""
                Rechercher_txt.Text = ""
                stockTailleId_txt.Text = ""
                Rechercher_txt.Focus()
                Exit Sub
            End If
        Next
        If LineIndex < 0 Then
            f.Ligne_VenteDataGridViewX.Rows.Add()
            LineIndex = f.Ligne_VenteDataGridViewX.RowCount - 1
        End If

        With f.Ligne_VenteDataGridViewX.Rows(LineIndex)

            ' Line numbers are 1-based: the row at index 0 gets num 1.
            .Cells("num").Value = LineIndex + 1
            .Cells("id_article").Value = IDTextBox.Text
            .Cells("reference").Value = ReferenceTextBox.Text
            .Cells("designation").Value = LibelleTextBox.Text
            .Cells("quantite").Value = Quantite_dbl.Value
            .Cells("Nbr_Unite").Value = Nrb_Unite_dbl.Value

            .Cells("prix_u").Value = Prix_venteDoubleInput.Value
            .Cells("Poids").Value = Poids_Double.Value
            .Cells("Carton").Value = Carton_Double.Value
            .Cells("Palette").Value = Palette_dbl.Value

            .Cells("tva").Value = TvaDoubleInput.Value
            .Cells("ris").Value = RIS_dbl.Value
            .Cells("ris_chiffre").Value = Ris_chifre_dbl.Value


            .Cells("montant_ht").Value = montant_ht

            .Cells("benefice").Value = benefice
            .Cells("pourcentage_marge").Value = pourcentage_marge_double.Value
            .Cells("unite").Value = UniteTextBoxX.Text


            .Cells("CodeBarre").Value = BARCODETextBoxX.Text
            .Cells("PMP").Value = PMP_dbl.Value
            .Cells("U_Carton").Value = U_Carton_dbl.Value
            .Cells("Cart_Palet").Value = Cart_Palet_dbl.Value
            .Cells("U_Poids").Value = U_Poids_dbl.Value
            .Cells("LOTID").Value = LOTID_txt.Text
            .Cells("LOTCODE").Value = CodeLot_txt.Text
            .Cells("DATEPEREMP").Value = ExpireLe_dt.Text
            .Cells("DATEALERT").Value = AlertLe_dt.Text
            .Cells("Poids_net").Value = Poids_net_dbl.Value
            .Cells("U_Poids_net").Value = U_Poids_Net_dbl.Value
            .Cells("stockTailleID").Value = stockTailleId_txt.Text
            ' code_palette takes num_palette_dbl as it stands before this call; Ajouter_btn_Click
            ' recomputes it afterwards for the next line.
            .Cells("code_palette").Value = num_palette_dbl.Value


        End With

        ' RefreshLines runs on the owner after the cells are written. Every entry box is then
        ' cleared and focus returns to the search box. The beep sounds only on this path, so a
        ' line discarded as a duplicate gives none.
        f.RefreshLines()
        Quantite_dbl.Value = 0
        Prix_venteDoubleInput.Focus()
        Prix_venteDoubleInput.Value = 0
        pourcentage_marge_double.Value = 0
        Nrb_Unite_dbl.Value = 0
        Poids_Double.Value = 0
        Poids_net_dbl.Value = 0
        U_Poids_dbl.Value = 0
        U_Poids_Net_dbl.Value = 0
        LOTID_txt.Text = ""
        CodeLot_txt.Text = ""
        ExpireLe_dt.Text = ""
        AlertLe_dt.Text = ""
        IDTextBox.Text = ""
        ReferenceTextBox.Text = ""
        BARCODETextBoxX.Text = ""
        LibelleTextBox.Text = ""
        Rechercher_txt.Text = ""
        stockTailleId_txt.Text = ""
        Rechercher_txt.Focus()
        Beep()
    End Sub
    Private Sub Get_Nbr_Lignes_Palette()

    End Sub
    ''' <summary>
    ''' Serves both the button and the automatic submit from ValiderSaisie. A quantity of zero or
    ''' less is refused with a message before anything else.
    ''' </summary>
    Private Sub Ajouter_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ajouter_btn.Click

        If Quantite_dbl.Value <= 0 Then
            MsgBox("La Quantité doit être Supérieure à Zéro. ", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim f As New FormEffet
        f = Owner

        ' The lot check applies only to an article with an ID on a document whose type moves stock
        ' (a nonzero operation sense). If that article is managed by lot, it cannot be added until
        ' a lot is chosen.
        If IDTextBox.Text <> "" And Effet_Type.Get_Operation_Stock_Sens(f.Type_effetLabel1.Text) <> 0 Then

            ' ================================Control Generic for Ligne Ajoutter ==========================================

            If Article.IsGererParLot(CInt(IDTextBox.Text)) = True And LOTID_txt.Text = "" Then
                MsgBox("L'article est géré par Lot, Vous devez Sélectionner un Lot. ", MsgBoxStyle.Critical)
                Exit Sub

            End If
        End If
        ' ========================================================================================
        If Me.Tag = 0 Then
            ' dans cette condition pour savoir si il y a une gestion par palete ou pas si oui jai affactet le code de la palete
            Dim Dtable As DataTable = Parametre.GetByID(2)


            ' In add mode a new row is appended and the form stays open for the next line.
            MiseAJourLigne(-1)
            'if the label ajouter article effet is in ajout mode so the next pallete is ++
            Dim f1 As New FormEffet
            f1 = Owner
            num_palette_dbl.Value = 0
            num_palette_dbl.IsInputReadOnly = True
            ' Counts the owner's rows whose Palette cell equals the current palette value, a row
            ' just added included, and shows that count read-only. With three rows on palette 2
            ' and palette 2 still selected, the count is 3, which is written as code_palette of
            ' the next line.
            For i = 0 To f1.Ligne_VenteDataGridViewX.Rows.Count - 1

                If f1.Ligne_VenteDataGridViewX.Item("Palette", i).Value = Palette_dbl.Value Then

                    num_palette_dbl.Value += 1
                End If

            Next

        Else
            ' In edit mode the row at EditLigne is rewritten in place and the dialog closes.
            MiseAJourLigne(EditLigne)
            Me.Close()
        End If

    End Sub

    Private Sub Rechercher_txt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Rechercher_txt.KeyPress

    End Sub
    Private Sub Rechercher_txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rechercher_txt.TextChanged
        ' Restarting the timer on each keystroke delays its Tick until typing pauses. The Tick and the
        ' scan parsing empty the box: that restarts nothing, so their list stays.
        Me.Timer1.Stop()
        If Rechercher_txt.Text <> "" Then Me.Timer1.Start()
    End Sub

    Private Sub Ris_chifre_dbl_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ris_chifre_dbl.ValueChanged
        ' The Focused test limits updates to user edits, so changes these three handlers make to
        ' each other's boxes do not cascade back. A zero price gives a zero percent instead of
        ' dividing by zero; a price of 50 and an amount of 5 give 10.
        If Ris_chifre_dbl.Focused = True Then
            If Prix_venteDoubleInput.Value = 0 Then
                RIS_dbl.Value = 0
            Else
                RIS_dbl.Value = Ris_chifre_dbl.Value * 100.0 / Prix_venteDoubleInput.Value
            End If
        End If

    End Sub

    Private Sub RIS_dbl_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RIS_dbl.ValueChanged
        If RIS_dbl.Focused = True Then
            ' Converts the percent back to an amount: 10 percent of a price of 50 gives 5.
            Ris_chifre_dbl.Value = (RIS_dbl.Value * Prix_venteDoubleInput.Value) / 100
        End If
    End Sub

    Private Sub Prix_venteDoubleInput_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Prix_venteDoubleInput.KeyPress
        Select Case e.KeyChar
            ' Enter in the price box submits the line directly.
            Case Chr(Keys.Enter)
                Ajouter_btn_Click(sender, e)
        End Select
    End Sub

    Private Sub Prix_venteDoubleInput_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prix_venteDoubleInput.ValueChanged
        If Prix_venteDoubleInput.Focused = True Then
            ' Changing the price keeps the percent and recomputes the amount. The price with tax
            ' uses the price rounded to two decimals, so 10.004 with a tax of 20 gives 10.00 times
            ' 1.2, which is 12.
            Ris_chifre_dbl.Value = Prix_venteDoubleInput.Value * RIS_dbl.Value / 100
            TTC_Double.Value = Math.Round(Prix_venteDoubleInput.Value, 2) * (1 + (TvaDoubleInput.Value / 100))
        End If
    End Sub

    ''' <summary>
    ''' Opens the product form modally with Tag 0 and disposes it once it closes, since a form shown
    ''' with ShowDialog is not disposed on close.
    ''' </summary>
    Private Sub AddPRODUCT_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddPRODUCT_btn.Click
        Dim prd_frm As New ProduitForm
        prd_frm.Tag = 0
        prd_frm.ShowDialog()
        prd_frm.Dispose()
    End Sub


End Class
