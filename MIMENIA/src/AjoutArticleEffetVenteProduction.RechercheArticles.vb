' Refreshes the stock article search grid when Timer1 fires. It rebuilds the grid from
' Article.GetList, filtered by the search box text, then decides which columns show and how they
' look. Every column is first hidden, then a fixed list of reference, quantity, price and location
' columns is made visible, with the numeric ones right-aligned and given two decimals. The
' purchase price and PMP columns appear only when Test_Previlege grants the current user
' PAchatsCreate.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class AjoutArticleEffetVenteProduction
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopping the timer first makes each tick run the search once, so the grid is rebuilt
        ' again only when something restarts Timer1.
        Timer1.Stop()

        ' Clearing the columns before rebinding means the column set and the settings below come
        ' only from the new data source, not from the previous search.
        Me.StockDataGridViewX.Columns.Clear()

        ' The search text is passed as typed, so an empty box goes straight to GetList. The
        ' boolean flags are fixed for this form.
        Me.StockDataGridViewX.DataSource = Article.GetList(Me.Rechercher_txt.Text, False, True, False, False, False, False)

        ' Hiding every column first means any column GetList returns that is not named below stays
        ' out of view.
        For I As Integer = 0 To Me.StockDataGridViewX.ColumnCount - 1
            Me.StockDataGridViewX.Columns(I).Visible = False
        Next

        ' The string indexer returns Nothing for an unknown name, so each name used here must
        ' match a column of the returned list, or setting Visible throws.
        Me.StockDataGridViewX.Columns("REF").Visible = True
        Me.StockDataGridViewX.Columns("famille").Visible = True
        Me.StockDataGridViewX.Columns("Libelle").Visible = True
        Me.StockDataGridViewX.Columns("Libelle").Width = 300
        Me.StockDataGridViewX.Columns("Qte").Visible = True
        Me.StockDataGridViewX.Columns("Qte").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        ' Two decimal places. The same format string is reused for every quantity and price column
        ' below.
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

        ' The loop above has already hidden ID, and this line keeps it hidden explicitly.
        Me.StockDataGridViewX.Columns("ID").Visible = False

        ' Purchase cost columns are shown only to users who hold PAchatsCreate under the saved
        ' user name. Otherwise they stay hidden by the loop above.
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

        ' Location and type are shown without a custom width or format, so they keep the grid
        ' defaults.
        Me.StockDataGridViewX.Columns("Emplacement").Visible = True
        Me.StockDataGridViewX.Columns("Type").Visible = True

    End Sub

End Class
