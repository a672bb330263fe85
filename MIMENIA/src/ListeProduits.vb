''' <summary>
''' Product list (default instance, MDI child): Principale and Accueil open it and set its filter
''' boxes; Principale refreshes it after a new product.
''' </summary>
Public Class ListeProduits

    Public Sub Actualiser()
        ' Active products only, unless Bloqué asks for the blocked ones (Article.GetList lets Bloque win).
        StockDataGridViewX.DataSource = Article.GetList(nom_txt.Text, Disponible_check.Checked, True, False, Bloquer_check.Checked, En_repture_check.Checked, SeuilAlert_check.Checked)
        If StockDataGridViewX.Columns.Contains("ID") Then StockDataGridViewX.Columns("ID").Visible = False
        ' The count is taken from the grid after binding, so it follows whatever filters are
        ' active.
        Nbre_Produit_lbl.Text = "Nombre des produits = " & StockDataGridViewX.RowCount.ToString
    End Sub

    Private Sub ListeProduits_Load(sender As Object, e As EventArgs) Handles Me.Load
        Actualiser()
    End Sub

    ''' <summary>
    ''' The name box, all four check boxes and the refresh button share this handler, so any change
    ''' reruns the query.
    ''' </summary>
    Private Sub Filtre_Changed(sender As Object, e As EventArgs) Handles nom_txt.TextChanged, Disponible_check.CheckedChanged, SeuilAlert_check.CheckedChanged, En_repture_check.CheckedChanged, Bloquer_check.CheckedChanged, Actualiser_btn.Click
        Actualiser()
    End Sub

    Private Sub Nouveau_btn_Click(sender As Object, e As EventArgs) Handles Nouveau_btn.Click
        If Test_Previlege(My.Settings.UserName, "PArticlesCreate") Then
            Dim f As New ProduitForm
            ' Tag 0 opens ProduitForm for a new product, whereas the edit handler uses Tag 1; the
            ' list is rebuilt after the dialog closes.
            f.Tag = 0
            f.ShowDialog()
            Actualiser()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    Private Sub Edit_btn_Click(sender As Object, e As EventArgs) Handles Edit_btn.Click, StockDataGridViewX.CellDoubleClick
        ' The privilege is tested before the row check, so a refused user is told even when the
        ' list is empty.
        If Not Test_Previlege(My.Settings.UserName, "PArticlesEdit") Then MsgBox(My.Settings.NonAutorise) : Exit Sub
        If StockDataGridViewX.RowCount > 0 AndAlso Not IsNothing(StockDataGridViewX.CurrentRow) Then
            Dim f As New ProduitForm
            ' Stock is changed by documents and inventories, not here.
            f.Qt_StockDoubleInput.IsInputReadOnly = True
            f.Qt_Stock_facDoubleInput.IsInputReadOnly = True
            f.Tag = 1
            ' The article is reloaded by the hidden ID cell, after both stock inputs have been
            ' locked.
            LoadForm(f, Article.GetArticleByID(StockDataGridViewX.CurrentRow.Cells("ID").Value))
            f.ShowDialog()
            Actualiser()
        End If
    End Sub

    Private Sub Supprimer_btn_Click(sender As Object, e As EventArgs) Handles Supprimer_btn.Click
        If Not Test_Previlege(My.Settings.UserName, "PArticlesDelete") Then MsgBox(My.Settings.NonAutorise) : Exit Sub
        If StockDataGridViewX.RowCount > 0 AndAlso Not IsNothing(StockDataGridViewX.CurrentRow) Then
            ' This handler asks for no confirmation of its own; the list refreshes only when
            ' Article.Supprimer returns True.
            If Article.Supprimer(StockDataGridViewX.CurrentRow.Cells("ID").Value) Then Actualiser()
        End If
    End Sub
End Class
