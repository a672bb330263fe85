' Lets an operator record production lines against a production order and print a carton ticket
' for each one. The operator picks a product, either with the selector or by typing its ID, which
' fills the label, units per carton and barcode. The operator then picks an unblocked lot of that
' product, which fills the lot code and the four dates. Validating (button or keypad plus key)
' prints the ticket, creates a line under the order held in mrp_production_id_txt, and reloads the
' grid and counter through actualiser. The text boxes are the only state the handlers share, so
' they must be filled in that order.
Imports System.Data.Odbc
Imports System.Windows.Forms
Imports numeric_keyboard.NumericKeyboard
Imports DevComponents
Imports DevComponents.DotNetBar

Public Class PtPoisOperateurForm
    ''' <summary>
    ''' The keypad plus key runs the same path as the validate button, and suppressing the key press
    ''' keeps a "+" out of the focused field.
    ''' </summary>
    Private Sub Customer_add_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Add Then
            Button4_Click(sender, e)
            e.SuppressKeyPress = True
        End If
    End Sub
    Function create_production_lot(product_id As Integer, manufacturung_lot_id As String, manufacturing_date As Date) As Integer

        Dim Id As Integer = -1

        Return Id
    End Function
    ''' <summary>
    ''' Reloads the lines of the current order and shows only their designation and creation date,
    ''' with the counter set to the grid's row count.
    ''' </summary>
    Sub actualiser()
        If mrp_production_id_txt.Text = "" Then
            MsgBox("vous devez sélectionner un OF", MsgBoxStyle.Critical, "Erreur")
            Exit Sub
        End If

        Dim data_table As New DataTable
        data_table = Effet.Get_Ligne_Effet_ByID(mrp_production_id_txt.Text)
        DataGridView1.DataSource = data_table
        ' Every column is hidden first, so any extra column the query returns stays hidden unless
        ' it is listed below.
        For i As Integer = 0 To DataGridView1.ColumnCount - 1
            DataGridView1.Columns(i).Visible = False
        Next
        ' The lookups by name only run once the grid has columns, because a column name that does
        ' not exist would fail.
        If DataGridView1.Columns.Count <> 0 Then
            DataGridView1.Columns("ID").Visible = False
            DataGridView1.Columns("Designation").Visible = True
            DataGridView1.Columns("created_date").Visible = True
        End If

        Compteur_dbl.Value = DataGridView1.Rows.Count

    End Sub
    Private Sub Operateur01Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' An empty order ID at load shows the error box as the form opens.
        actualiser()

    End Sub

 
    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_CellEnter(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter

    End Sub

    ''' <summary>
    ''' The lot is checked before the barcode, so with both missing only the lot message appears.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        If LOTID_txt.Text = "" Then
            MsgBox("Le numéro de lot est obligatoire", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If Barcode_txt.Text = "" Then
            MsgBox("Le code à barres est obligatoire", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' The ticket gets dates only (Date.ToString), while the line created below stores the full
        ' date and time of each picker.
        ImpressionModule.ApercuTicketProductionCarton(produit_txt.Text, "", "", "", CodeLot_txt.Text, DateCongelation_dt.Value.Date.ToString, DateProduction_dt.Value.Date.ToString, DateConditionnement_dt.Value.Date.ToString, DateConsommation_dt.Value.Date.ToString, "", poids_dbl.Value, Barcode_txt.Text, colisage_txt.Text, fournisseur_origine_txt.Text, adresse_fournisseur_txt.Text, pays_fournisseur_txt.Text, fournisseur_ar_txt.Text, adresse_fournisseur_ar_txt.Text, pays_fournisseur_ar_txt.Text)

        Effet.CreerLigne(mrp_production_id_txt.Text, "", 1, produt_id_txt.Text, "", produit_txt.Text, poids_dbl.Value, 0, 1, 0, 0, 1, 0, 0, 0, 0, 0, 0, 0, 0, "", Barcode_txt.Text, 0, 0, 0, 0, 0, LOTID_txt.Text, CodeLot_txt.Text, DateProduction_dt.Value.ToString, DateConsommation_dt.Value.ToString, 0, 0, 0, "")
        ' Reloading right after the insert keeps the grid and Compteur_dbl in step with the lines
        ' just created.
        actualiser()


    End Sub

    Private Sub Connect_btn_Click(sender As System.Object, e As System.EventArgs) Handles Connect_btn.Click

    End Sub

    Private Sub BallanceTimer_Tick(sender As System.Object, e As System.EventArgs) Handles BallanceTimer.Tick

    End Sub


    Private Sub manufacturing_lot_txt_TextChanged(sender As System.Object, e As System.EventArgs)


    End Sub

    Private Sub SelectProd_btn_Click(sender As System.Object, e As System.EventArgs) Handles SelectProd_btn.Click
        Dim Selector As New SelecteurForm

        Selector.TableName = "STOCK"
        Selector.FirstField = "ID"
        Selector.SecondField = "Libelle"
        Selector.ThirdField = "reference"
        Selector.FirstFieldVisible = True

        ' The return fields are emptied before the dialog opens, so an empty ID afterwards means
        ' nothing was chosen.
        Selector.ReturnedFirstField = String.Empty
        Selector.ReturnedSecondField = String.Empty
        Selector.ShowDialog()

        If Selector.ReturnedFirstField <> String.Empty Then
            Dim data_table As DataTable = Article.GetArticleByID(Selector.ReturnedFirstField)
            If data_table.Rows.Count > 0 Then
                ' Setting the ID also raises produt_id_txt_TextChanged, which reads the same
                ' article again and writes the same fields.
                produt_id_txt.Text = data_table(0)("ID")

                produit_txt.Text = data_table(0)("libelle")
                QteUnite_dbl.Text = data_table(0)("carton")
                Barcode_txt.Text = data_table(0)("BARCODE")
                ' Lots are listed per product, so the chosen lot is cleared.
                LOTID_txt.Text = ""

            End If
        End If

    End Sub
    ''' <summary>
    ''' Fills only the packaged product's ID and label, and no other handler in this form reads
    ''' them.
    ''' </summary>
    Private Sub SelectProdEmbal_btn_Click(sender As System.Object, e As System.EventArgs) Handles SelectProdEmbal_btn.Click
        Dim Selector As New SelecteurForm

        Selector.TableName = "STOCK"
        Selector.FirstField = "ID"
        Selector.SecondField = "Libelle"
        Selector.ThirdField = "reference"
        Selector.FirstFieldVisible = True

        Selector.ReturnedFirstField = String.Empty
        Selector.ReturnedSecondField = String.Empty
        Selector.ShowDialog()

        If Selector.ReturnedFirstField <> String.Empty Then
            Dim data_table As DataTable = Article.GetArticleByID(Selector.ReturnedFirstField)
            If data_table.Rows.Count > 0 Then
                ProduitEmballe_id_txt.Text = data_table(0)("ID")
                ProduitEmballe_libelle_txt.Text = data_table(0)("libelle")


            End If
        End If

    End Sub

    Private Sub SelectClient_btn_Click(sender As Object, e As EventArgs) Handles SelectClient_btn.Click
        ' A lot can only be chosen for a product that is lot-managed, because the lot list below
        ' is filtered by product.
        If produt_id_txt.Text = "" Then
            MsgBox("Vous devez choisir un produit", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If produt_id_txt.Text <> "" Then
            If Not Article.IsGererParLot(produt_id_txt.Text) Then
                MsgBox("Cet article n'est pas géré par Lot. ", MsgBoxStyle.Critical)
                Exit Sub
            End If
        End If
        Dim Selector As New SelecteurForm

        Selector.TableName = "LOT"
        Selector.FirstField = "ID"
        Selector.SecondField = "CODELOT"
        Selector.ThirdField = "DATEPEREMP"
        Selector.QuartField = "QTE"
        Selector.FirstFieldVisible = False
        Selector.ReturnedFirstField = String.Empty
        Selector.ReturnedSecondField = String.Empty
        Selector.ReturnedThirdField = String.Empty
        ' The filter is appended to the selector's query, and CInt fails for a non-numeric ID.
        ' Example: product 12 gives " AND PRODID=12 AND BLOQUE = 0 ", which leaves out blocked
        ' lots.
        Selector.Filtre = " AND PRODID=" & CInt(produt_id_txt.Text).ToString() & " AND BLOQUE = 0 "

        Selector.ShowDialog()
        If Selector.ReturnedFirstField <> String.Empty Then
            LOTID_txt.Text = Selector.ReturnedFirstField
            CodeLot_txt.Text = Selector.ReturnedSecondField

            ' The lot row is read again so that all four date pickers match the chosen lot.
            Dim lot_datatable As DataTable = LOT.GetLotByID(LOTID_txt.Text)
            If lot_datatable.Rows.Count > 0 Then

                DateProduction_dt.Value = lot_datatable(0)("Date_prod")
                DateCongelation_dt.Value = lot_datatable(0)("Date_congel")
                DateConditionnement_dt.Value = lot_datatable(0)("Date_conditionnement")
                DateConsommation_dt.Value = lot_datatable(0)("DATEPEREMP")
            End If

        End If


    End Sub

    ''' <summary>
    ''' Keeps the lot code and dates in step with the lot ID, and any failure is reported in a
    ''' message box instead of being raised.
    ''' </summary>
    Private Sub LOTID_txt_EditValueChanged(sender As Object, e As EventArgs) Handles LOTID_txt.EditValueChanged
        Try
            If LOTID_txt.Text = "" Then
                CodeLot_txt.Text = ""
            Else
                Dim lot_datatable As DataTable = LOT.GetLotByID(LOTID_txt.Text)
                ' This line reads the first row before the row count is checked, so an ID with no
                ' lot raises an index error that the Catch shows.
                CodeLot_txt.Text = lot_datatable(0)("CODELOT")
                If lot_datatable.Rows.Count > 0 Then
                    DateProduction_dt.Value = lot_datatable(0)("Date_prod")
                    DateCongelation_dt.Value = lot_datatable(0)("Date_congel")
                    DateConditionnement_dt.Value = lot_datatable(0)("Date_conditionnement")
                    DateConsommation_dt.Value = lot_datatable(0)("DATEPEREMP")
                End If


            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs on every change, keystrokes included, so a partial or unknown ID finds no row and
    ''' leaves the other product fields as they were.
    ''' </summary>
    Private Sub produt_id_txt_TextChanged(sender As Object, e As EventArgs) Handles produt_id_txt.TextChanged
        Try
            If produt_id_txt.Text = "" Then
                ' Clearing the ID empties only the label, so the barcode and units per carton keep
                ' their last values.
                produit_txt.Text = ""
            Else
                Dim data_table As DataTable = Article.GetArticleByID(produt_id_txt.Text)
                If data_table.Rows.Count > 0 Then
                    produt_id_txt.Text = data_table(0)("ID")

                    produit_txt.Text = data_table(0)("libelle")
                    QteUnite_dbl.Text = data_table(0)("carton")
                    Barcode_txt.Text = data_table(0)("BARCODE")

                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
