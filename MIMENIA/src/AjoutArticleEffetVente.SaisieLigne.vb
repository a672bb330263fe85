' Dialog for entering one line of a sales document. It can load a stored line into its input
' fields, and it lets the user pick an item from the stock grid and compute the discount, weights,
' net amount and profit. It then writes the line into the owner form's line grid. Tag picks the
' mode: 0 appends new lines and keeps the dialog open with the fields reset, while any other value
' overwrites row EditLigne and closes. The owner form is treated as a FormEffet throughout. The
' discount amount and discount percentage update each other only from the control that has focus,
' which stops the two ValueChanged handlers from feeding back into each other.
Imports System.Management
Imports DevExpress.Data
Imports DevExpress.Utils.Frames
Partial Public Class AjoutArticleEffetVente
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the fields from the stored line whose ID is in IdLigne_txt, using only the first
    ''' returned row; it does nothing when the ID is empty or no row comes back. Nullable columns
    ''' fall back to 0 or an empty string, but prix_u, Quantite, TVA, ris and NBR_UNITE are read
    ''' without a null check.
    ''' </summary>
    Sub LoadLine()
        If IdLigne_txt.Text <> "" Then
            Dim dt_ As DataTable = Effet.Get_Ligne_Effet_ByIDLigne(IdLigne_txt.Text)
            If dt_.Rows.Count > 0 Then
                With dt_
                    Me.IDTextBox.Text = .Rows(0)("id_article")
                    ReferenceTextBox.Text = .Rows(0)("reference")
                    LibelleTextBox.Text = .Rows(0)("Designation")
                    Me.Prix_venteDoubleInput.Value = .Rows(0)("prix_u")
                    ' A DBNull unit weight becomes 0, so the weight products computed further down
                    ' stay numeric.
                    Me.U_Poids_dbl.Text = If(IsDBNull(.Rows(0)("U_poids")), 0, .Rows(0)("U_poids"))
                    Me.U_Poids_Net_dbl.Text = If(IsDBNull(.Rows(0)("U_poids_net")), 0, .Rows(0)("U_poids_net"))

                    Me.U_Carton_dbl.Text = If(IsDBNull(.Rows(0)("U_Carton")), 0, .Rows(0)("U_Carton"))
                    Me.Cart_Palet_dbl.Text = If(IsDBNull(.Rows(0)("Cart_Palet")), 0, .Rows(0)("Cart_Palet"))

                    Quantite_dbl.Value = .Rows(0)("Quantite")
                    Me.Carton_Double.Value = If(Not IsDBNull(.Rows(0)("carton")), .Rows(0)("carton"), 0)
                    Me.Palette_dbl.Value = If(IsDBNull(.Rows(0)("Palette")), 0, .Rows(0)("Palette"))
                    Me.BARCODETextBoxX.Text = If(Not IsDBNull(.Rows(0)("Codebarre").ToString), .Rows(0)("Codebarre").ToString, "")
                    Me.TvaDoubleInput.Value = .Rows(0)("TVA")
                    ' Tax-inclusive price is the price rounded to two decimals times (1 +
                    ' VAT/100), e.g. 12.50 at 20 gives 15.00.
                    Me.TTC_Double.Value = Math.Round(Prix_venteDoubleInput.Value, 2) * (1 + TvaDoubleInput.Value / 100)
                    Me.PMP_dbl.Value = If(IsDBNull(.Rows(0)("PMP")), 0, .Rows(0)("PMP"))

                    Me.RIS_dbl.Value = .Rows(0)("ris")
                    ' The discount amount is derived from the stored percentage, e.g. 10 % of 50
                    ' gives 5; the price and percentage must already be set above.
                    Me.Ris_chifre_dbl.Value = RIS_dbl.Value * Prix_venteDoubleInput.Value / 100
                    ' Line weights are unit weight times quantity, e.g. 0.25 × 8 = 2; they depend
                    ' on the unit weights and quantity assigned earlier in this block.
                    Me.Poids_Double.Text = U_Poids_dbl.Value * Quantite_dbl.Value
                    Me.Poids_net_dbl.Text = U_Poids_Net_dbl.Value * Quantite_dbl.Value

                    Me.Nrb_Unite_dbl.Value = .Rows(0)("NBR_UNITE")
                    ' A proforma parent sets the shared TYPEEFFET to "0", which the Load handler
                    ' treats like "VENTE" when hiding the margin; no other value is assigned here.
                    If Effet.GetType_Effet_ID(.Rows(0)("EFFETID")) = "Proforma de vente" Then
                        TYPEEFFET = "0"
                    End If
                    Me.LOTID_txt.Text = If(Not IsDBNull(.Rows(0)("LOTID")), .Rows(0)("LOTID"), "")
                    Me.CodeLot_txt.Text = If(Not IsDBNull(.Rows(0)("LOTCODE")), .Rows(0)("LOTCODE"), "")

                    Me.ExpireLe_dt.Text = If(Not IsDBNull(.Rows(0)("DATEPEREMP")), .Rows(0)("DATEPEREMP"), "")
                    Me.stockTailleId_txt.Text = If(Not IsDBNull(.Rows(0)("stockTailleID")), .Rows(0)("stockTailleID"), "")

                End With
            End If
        End If
    End Sub


    ''' <summary>
    ''' Moves the grid's current cell one row up, or to the first row when none is current; on the
    ''' first row it stays put, and focus always ends on the grid.
    ''' </summary>
    Private Sub UpLigne_btn_Click()
        If Me.StockDataGridViewX.RowCount > 0 Then
            If IsNothing(Me.StockDataGridViewX.CurrentRow) Then
                Me.StockDataGridViewX.CurrentCell = Me.StockDataGridViewX.Rows(0).Cells("Libelle")
            ElseIf Me.StockDataGridViewX.CurrentRow.Index > 0 Then
                Me.StockDataGridViewX.CurrentCell = Me.StockDataGridViewX.Rows(Me.StockDataGridViewX.CurrentRow.Index - 1).Cells("Libelle")
            End If
            Me.ActiveControl = Me.StockDataGridViewX
        End If
    End Sub
    ''' <summary>
    ''' Mirror of the upward move: advances one row and stops on the last row.
    ''' </summary>
    Private Sub DownLine_btn_Click()
        If Me.StockDataGridViewX.RowCount > 0 Then
            If IsNothing(Me.StockDataGridViewX.CurrentRow) Then
                Me.StockDataGridViewX.CurrentCell = Me.StockDataGridViewX.Rows(0).Cells("libelle")
            ElseIf Me.StockDataGridViewX.CurrentRow.Index < Me.StockDataGridViewX.RowCount - 1 Then
                Me.StockDataGridViewX.CurrentCell = Me.StockDataGridViewX.Rows(Me.StockDataGridViewX.CurrentRow.Index + 1).Cells("Libelle")
            End If
            Me.ActiveControl = Me.StockDataGridViewX
        End If
    End Sub

    ''' <summary>
    ''' F5 opens the product dialog. Arrow keys are redirected only while the grid lacks focus, so
    ''' the grid's own arrow handling is not doubled. The first Escape returns focus to the search
    ''' box and a second one closes the form. Any other key pressed while the grid has focus sends
    ''' focus back to the search box so typing continues the search.
    ''' </summary>
    Private Sub Customer_add_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F5 Then
            AddPRODUCT_btn_Click(sender, e)

        ElseIf e.KeyCode = Keys.Up AndAlso Me.ActiveControl.Name <> Me.StockDataGridViewX.Name Then

            UpLigne_btn_Click()

        ElseIf e.KeyCode = Keys.Down AndAlso Me.ActiveControl.Name <> Me.StockDataGridViewX.Name Then

            DownLine_btn_Click()

        ElseIf e.KeyCode = Keys.Escape Then

            If Me.ActiveControl.Name <> Me.Rechercher_txt.Name Then

                Me.ActiveControl = Me.Rechercher_txt
            Else
                Me.Close()
            End If
        Else

            If Me.ActiveControl.Name = Me.StockDataGridViewX.Name Then
                Me.ActiveControl = Me.Rechercher_txt
            End If
        End If
    End Sub
    Private Sub AjoutArticleEffetVente_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress, Rechercher_txt.KeyPress
    End Sub

    ''' <summary>
    ''' Users without the "PAchatsCreate" privilege do not see the average cost or margin fields. In
    ''' add mode, sales and proforma documents also hide the margin.
    ''' </summary>
    Private Sub AjoutArticleEffetVente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not Test_Previlege(My.Settings.UserName, "PAchatsCreate") Then
            Me.PMP_dbl.Visible = False
            Me.PMP_lbl.Visible = False


            Me.Marge_lbl.Visible = False
            Me.pourcentage_marge_double.Visible = False
        End If
        If Me.Tag = 0 Then
            If TYPEEFFET = "VENTE" Or TYPEEFFET = "0" Then
                Me.Marge_lbl.Visible = False
                Me.pourcentage_marge_double.Visible = False
            ElseIf TYPEEFFET = "ACHAT" Then
            End If
        End If
    End Sub

    ''' <summary>
    ''' Computes the net amount and profit, writes every field into the owner grid row LineIndex
    ''' (appending a row when it is negative), recomputes the owner's totals, then resets the entry
    ''' fields. In add mode the current stock row's prix_par_poids decides the base: DBNull or False
    ''' multiplies by quantity, True by weight. For example, price 10, discount 1, quantity 3 and
    ''' average cost 6 give a net amount of 27 and a profit of 9. Edit mode takes the cost from
    ''' PMP_dbl and keeps the quantity-based amount.
    ''' </summary>
    Private Sub MiseAJourLigne(LineIndex As Integer)
        Dim montant_ht As Double = (Prix_venteDoubleInput.Value - Ris_chifre_dbl.Value) * Me.Quantite_dbl.Value
        Dim benefice As Double = 0
        If Me.Tag = 0 Then
            If IsDBNull(Me.StockDataGridViewX.CurrentRow.Cells("prix_par_poids").Value) Then
                montant_ht = (Prix_venteDoubleInput.Value - Ris_chifre_dbl.Value) * Me.Quantite_dbl.Value
                benefice = (Prix_venteDoubleInput.Value - Ris_chifre_dbl.Value - Me.StockDataGridViewX.CurrentRow.Cells("Prix_achat_moyen").Value) * Me.Quantite_dbl.Value
            ElseIf Not Me.StockDataGridViewX.CurrentRow.Cells("prix_par_poids").Value Then
                montant_ht = (Prix_venteDoubleInput.Value - Ris_chifre_dbl.Value) * Me.Quantite_dbl.Value
                benefice = (Prix_venteDoubleInput.Value - Ris_chifre_dbl.Value - Me.StockDataGridViewX.CurrentRow.Cells("Prix_achat_moyen").Value) * Me.Quantite_dbl.Value
            Else
                montant_ht = (Prix_venteDoubleInput.Value - Ris_chifre_dbl.Value) * Me.Poids_Double.Value
                benefice = (Prix_venteDoubleInput.Value - Ris_chifre_dbl.Value - Me.StockDataGridViewX.CurrentRow.Cells("Prix_achat_moyen").Value) * Me.Poids_Double.Value
            End If
        Else
            benefice = (Prix_venteDoubleInput.Value - Ris_chifre_dbl.Value - Me.PMP_dbl.Value) * Me.Quantite_dbl.Value
        End If
        Dim frm As New FormEffet
        ' The owner form is the target of every write below, so this dialog must be shown with a
        ' FormEffet as owner.
        frm = Me.Owner()

        ' A negative index means append; the new row's index is the last one, RowCount - 1.
        If LineIndex < 0 Then

            frm.Ligne_VenteDataGridViewX.Rows.Add()
            LineIndex = frm.Ligne_VenteDataGridViewX.RowCount - 1
        End If
        With frm.Ligne_VenteDataGridViewX.Rows(LineIndex)
            ' num holds the 1-based position, e.g. index 0 shows 1.
            .Cells("num").Value = LineIndex + 1
            .Cells("id_article").Value = Me.IDTextBox.Text
            .Cells("reference").Value = Me.ReferenceTextBox.Text
            .Cells("designation").Value = Me.LibelleTextBox.Text
            .Cells("quantite").Value = Me.Quantite_dbl.Value
            .Cells("Nbr_Unite").Value = Me.Nrb_Unite_dbl.Value

            .Cells("prix_u").Value = Me.Prix_venteDoubleInput.Value
            .Cells("Poids").Value = Me.Poids_Double.Value
            .Cells("Carton").Value = Me.Carton_Double.Value
            .Cells("Palette").Value = Me.Palette_dbl.Value
            .Cells("tva").Value = Me.TvaDoubleInput.Value
            .Cells("ris").Value = Me.RIS_dbl.Value
            .Cells("ris_chiffre").Value = Me.Ris_chifre_dbl.Value

            .Cells("montant_ht").Value = montant_ht
            .Cells("benefice").Value = benefice
            .Cells("pourcentage_marge").Value = Me.pourcentage_marge_double.Value
            .Cells("unite").Value = Me.UniteTextBoxX.Text
            .Cells("CodeBarre").Value = Me.BARCODETextBoxX.Text
            .Cells("PMP").Value = Me.PMP_dbl.Value

            .Cells("U_Carton").Value = Me.U_Carton_dbl.Value
            .Cells("Cart_Palet").Value = Me.Cart_Palet_dbl.Value
            .Cells("U_Poids").Value = Me.U_Poids_dbl.Value
            .Cells("LOTID").Value = LOTID_txt.Text
            .Cells("LOTCODE").Value = CodeLot_txt.Text

            .Cells("DATEPEREMP").Value = Me.ExpireLe_dt.Text
            .Cells("DATEALERT").Value = Me.AlertLe_dt.Text
            .Cells("Poids_net").Value = Me.Poids_net_dbl.Value
            .Cells("U_Poids_net").Value = Me.U_Poids_Net_dbl.Value


            .Cells("stockTailleID").Value = stockTailleId_txt.Text
            .Cells("to_update").Value = "ok"
        End With

        ' Owner totals are recomputed after every write, so they include the line just added or
        ' edited.
        frm.calculerTotaux()

        ' Prepares for the next entry: quantity and unit count go back to 1, identification and
        ' lot fields are cleared, and focus ends in the search box.
        Quantite_dbl.Value = 1
        Prix_venteDoubleInput.Focus()
        Me.Prix_venteDoubleInput.Value = 0
        Me.pourcentage_marge_double.Value = 0
        Me.Nrb_Unite_dbl.Value = 1
        Me.LOTID_txt.Text = ""
        Me.CodeLot_txt.Text = ""
        Me.ExpireLe_dt.Text = ""
        Me.AlertLe_dt.Text = ""

        Me.IDTextBox.Text = ""
        Me.ReferenceTextBox.Text = ""
        Me.UniteTextBoxX.Text = ""
        Me.BARCODETextBoxX.Text = ""
        Me.LibelleTextBox.Text = ""
        Me.Rechercher_txt.Text = ""
        Me.stockTailleId_txt.Text = ""
        Me.Rechercher_txt.Focus()

    End Sub

    ''' <summary>
    ''' Checks run in this order: an item is chosen, the quantity is positive, and a lot is selected
    ''' when the item is lot-managed and the owner's document type moves stock (direction not 0).
    ''' Only then are the stock checks in add mode applied.
    ''' </summary>
    Private Sub Ajouter_btn_Click(sender As Object, e As EventArgs) Handles Ajouter_btn.Click
        If IDTextBox.Text = "" Then
            MsgBox("Vous devez séléctionner un ARTICLE ou un SERVICE", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Quantite_dbl.Value <= 0 Then
            MsgBox("La Quantité doit être Supérieure à Zéro. ", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim _Effet As New FormEffet
        _Effet = Me.Owner()
        If IDTextBox.Text <> "" And Effet_Type.Get_Operation_Stock_Sens(_Effet.Type_effetLabel1.Text) <> 0 Then
            If Article.IsGererParLot(CInt(IDTextBox.Text)) And LOTID_txt.Text = "" Then
                MsgBox("L'article est géré par Lot, Vous devez Sélectionner un Lot. ", MsgBoxStyle.Critical)
                Exit Sub
            End If

        End If
        If Me.Tag = 0 Then
            ' When VALPAR_BIT of parameter 2 is true, both stock-availability checks below are
            ' skipped.
            Dim dt As DataTable = Parametre.GetByID(2)

            ' A sale of an "Article" is rejected when stock minus quantity is negative, e.g. stock
            ' 5 and quantity 7 give -2.
            If StockDataGridViewX.CurrentRow.Cells("Qte").Value - Quantite_dbl.Value < 0 And TYPEEFFET = "VENTE" And
                StockDataGridViewX.CurrentRow.Cells("Type").Value = "Article" And Not dt(0)("VALPAR_BIT") Then
                MsgBox("La quantite est <= 0", MsgBoxStyle.OkOnly)
                Exit Sub
            Else

                If StockDataGridViewX.CurrentRow.Cells("Qte").Value - Quantite_dbl.Value = 0 And StockDataGridViewX.CurrentRow.Cells("Qte").Value <= 0 And TYPEEFFET = "VENTE" And
                    StockDataGridViewX.CurrentRow.Cells("Type").Value = "Article" And Not dt(0)("VALPAR_BIT") Then
                    MsgBox("La quantite est <= 0", MsgBoxStyle.OkOnly)
                    Exit Sub
                Else
                    MiseAJourLigne(-1)
                End If
            End If
        Else
            ' Edit mode overwrites the row being edited and closes the dialog instead of staying
            ' open for more entries.
            MiseAJourLigne(EditLigne)
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Enter in the search box moves focus to the grid and selects the first row when there is no
    ''' current row.
    ''' </summary>
    Private Sub Rechercher_txt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Rechercher_txt.KeyPress
        Select Case e.KeyChar
            Case ChrW(Keys.Enter)
                Me.StockDataGridViewX.Focus()
                If Me.StockDataGridViewX.RowCount > 0 Then
                    If IsNothing(Me.StockDataGridViewX.CurrentRow) Then
                        Me.StockDataGridViewX.Rows(0).Selected = True
                    End If

                End If

        End Select
    End Sub

    ''' <summary>
    ''' Restarting the timer on each change pushes its tick back until typing pauses.
    ''' </summary>
    Private Sub Rechercher_txt_TextChanged(sender As Object, e As EventArgs) Handles Rechercher_txt.TextChanged
        Me.Timer1.Stop()
        Me.Timer1.Start()
    End Sub

    ''' <summary>
    ''' Only when the user edits the amount is the percentage recomputed, e.g. 5 on 50 gives 10 %; a
    ''' zero price gives 0 % and avoids dividing by zero. The net unit price is refreshed on every
    ''' change, including changes made from the other handlers.
    ''' </summary>
    Private Sub Ris_chifre_dbl_ValueChanged(sender As Object, e As EventArgs) Handles Ris_chifre_dbl.ValueChanged
        If Me.Ris_chifre_dbl.Focused Then
            If Prix_venteDoubleInput.Value = 0 Then
                Me.RIS_dbl.Value = 0
            Else
                Me.RIS_dbl.Value = Ris_chifre_dbl.Value * 100 / Prix_venteDoubleInput.Value
            End If
        End If
        prix_u_remise_dbl.Value = Prix_venteDoubleInput.Value - Ris_chifre_dbl.Value
    End Sub

    ''' <summary>
    ''' Setting the amount here fires the amount handler, whose focus guard skips recomputing the
    ''' percentage but still refreshes the net unit price.
    ''' </summary>
    Private Sub RIS_dbl_ValueChanged(sender As Object, e As EventArgs) Handles RIS_dbl.ValueChanged
        If Me.RIS_dbl.Focused Then
            Me.Ris_chifre_dbl.Value = Me.RIS_dbl.Value * Prix_venteDoubleInput.Value / 100
        End If
    End Sub

    ''' <summary>
    ''' Enter in the price field runs the same validation and add as the button.
    ''' </summary>
    Private Sub Prix_venteDoubleInput_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Prix_venteDoubleInput.KeyPress
        Select Case e.KeyChar
            Case ChrW(Keys.Enter)
                Ajouter_btn_Click(sender, e)

        End Select
    End Sub

    ''' <summary>
    ''' Editing the price keeps the percentage fixed and recomputes the amount and net price, e.g.
    ''' 80 at 10 % gives 8 and 72.
    ''' </summary>
    Private Sub Prix_venteDoubleInput_ValueChanged(sender As Object, e As EventArgs) Handles Prix_venteDoubleInput.ValueChanged
        If Me.Prix_venteDoubleInput.Focused Then
            Ris_chifre_dbl.Value = Prix_venteDoubleInput.Value * RIS_dbl.Value / 100
            prix_u_remise_dbl.Value = Prix_venteDoubleInput.Value - Ris_chifre_dbl.Value

        End If
    End Sub

    ''' <summary>
    ''' Opens the product dialog modally in mode 0 and disposes it when it closes.
    ''' </summary>
    Private Sub AddPRODUCT_btn_Click(sender As Object, e As EventArgs) Handles AddPRODUCT_btn.Click
        Using produitfrm As New ProduitForm()
            produitfrm.Tag = 0
            produitfrm.ShowDialog()
        End Using
    End Sub

End Class
