' Lists stock rows per size, filtered by the name box, and prints them through FastReport
' templates. Typing in the name box, the refresh button and both checkboxes all call Actualiser,
' which rebinds the grid, hides the key columns and updates the row count. The print buttons pass
' whatever table the grid currently holds to imprimerBon, together with the company table. On
' load, rc2.LIRE_CLE runs before the first refresh.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Keyboard
Imports DevComponents.DotNetBar.Metro
Public Class ListeStockTailleForm

    Sub Actualiser()

        StockDataGridViewX.DataSource = ""
        StockDataGridViewX.DataSource = Taille.GetStockTailleView(nom_txt.Text)
        ' Columns are found by name, so the view must return ID, PRODID, TAILLEID and libelle, or
        ' the lookup gives Nothing and these lines throw.
        StockDataGridViewX.Columns("ID").Visible = False
        StockDataGridViewX.Columns("PRODID").Visible = False
        StockDataGridViewX.Columns("TAILLEID").Visible = False
        StockDataGridViewX.Columns("libelle").Width = 400
        ' For example, 30 bound rows show "Lignes = 30   | ".
        Nbre_Produit_lbl.Text = "Lignes = " & StockDataGridViewX.RowCount.ToString & "   | "


    End Sub
    Private Sub ListeProduits_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            Call rc2.LIRE_CLE()


            Actualiser()


        Catch ex As Exception
            ' Any failure while reading the key or filling the grid shows the message, and End
            ' then stops the whole application, not just this form.
            MsgBox(ex.Message)
            End
        End Try


    End Sub

    Private Sub nom_txt_TextChanged(sender As System.Object, e As System.EventArgs) Handles nom_txt.TextChanged
        Actualiser()
    End Sub

    Private Sub Famille_txt_TextChanged(sender As System.Object, e As System.EventArgs)
        Actualiser()
    End Sub

    Private Sub Reference_txt_TextChanged(sender As System.Object, e As System.EventArgs)
        Actualiser()
    End Sub

    Private Sub Actualiser_btn_Click(sender As System.Object, e As System.EventArgs) Handles Actualiser_btn.Click
        Actualiser()
    End Sub

    Sub imprimerBon(NomEtat As String)
        Dim report As New FastReport.Report
        ' For example, "LISTEPRIXPRODUIT" loads StartupPath\Etat\LISTEPRIXPRODUIT.frx.
        report.Load(Application.StartupPath + "\Etat\" + NomEtat + ".frx")
        Dim ds As New DataSet
        ' The bound table is copied, so the report gets the rows as currently filtered under the
        ' name STOCK_TAILLE. The cast throws if the grid is not bound to a DataTable.
        Dim dt As DataTable = CType(StockDataGridViewX.DataSource, DataTable).Copy()
        dt.TableName = "STOCK_TAILLE"
        ds.Tables.Add(dt)
        dt = Entreprise.GetAll()
        dt.TableName = "ENTREPRISE"
        ds.Tables.Add(dt)
        report.RegisterData(ds)
        report.Show()
        report.Dispose()
    End Sub

    Private Sub imp_LISTEPRIX_btn_Click(sender As System.Object, e As System.EventArgs) Handles imp_LISTEPRIX_btn.Click
        imprimerBon("LISTEPRIXPRODUIT")
    End Sub

    Private Sub Disponible_check_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Disponible_check.CheckedChanged
        Actualiser()
    End Sub

    Private Sub ListeProduit_Val_Btn_Click(sender As System.Object, e As System.EventArgs) Handles ListeProduit_Val_Btn.Click
        imprimerBon("LISTEPRODUITSVALORISES")
    End Sub

    Private Sub StockDataGridViewX_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles StockDataGridViewX.CellContentClick

    End Sub

    Private Sub StockDataGridViewX_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles StockDataGridViewX.DataError

        Try

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Actif_Check_CheckedChanged(sender As Object, e As EventArgs) Handles Actif_Check.CheckedChanged
        Actualiser()
    End Sub
End Class
