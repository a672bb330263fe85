' Rebuilds the consumption rows for one produced line: it removes every grid row tagged with that
' line's index, then adds one row per component listed for the produced article, scaling each
' component quantity by the produced quantity and pricing it at the component's average purchase
' price.
Partial Public Class FormEffetProduction
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub calculate_Materials(ByVal ID_ARTICLE As String, ByVal ProducedQte As Double, ByVal ProducedLigneIndex As Integer)
        For i As Integer = 0 To Me.Consommations_Grid.Rows.Count - 1
            ' The loop bound is fixed when the loop starts, so after removals this check skips
            ' indexes past the end.
            If Not (i > Me.Consommations_Grid.Rows.Count - 1) Then
                If Me.Consommations_Grid.Item("LIGNE_INDEX", i).Value = ProducedLigneIndex Then
                    Me.Consommations_Grid.Rows.RemoveAt(i)
                    ' Stepping back re-checks the row that shifted into this index.
                    i = i - 1
                End If
            End If
        Next
        Dim Components As DataTable = NomenclatureModule.GetListByPRODID(ID_ARTICLE)
        For Each row As Object In Components.Rows
            Me.Consommations_Grid.Rows.Add()
            Dim LastRow As Integer = Me.Consommations_Grid.RowCount - 1
            Dim Datagrid_Row As DataGridViewRow = Me.Consommations_Grid.Rows(LastRow)
            Datagrid_Row.Cells("numero").Value = LastRow + 1
            Datagrid_Row.Cells("LIGNE_INDEX").Value = ProducedLigneIndex
            Datagrid_Row.Cells("IDArticleConsommation").Value = row("SUBPRODID")
            Datagrid_Row.Cells("referenceConsommation").Value = String.Empty
            Datagrid_Row.Cells("designationConsommation").Value = Article.GetArticleByID(CInt(row("SUBPRODID")))(0)("libelle")
            ' For example, a QTE of 2 and 5 produced gives 10.
            Datagrid_Row.Cells("QteConsommation").Value = row("QTE") * ProducedQte
            Datagrid_Row.Cells("PMPConsommation").Value = Article.GetArticleByID(CInt(row("SUBPRODID")))(0)("prix_achat_moyen")
            ' At an average price of 3, those 10 units total 30.
            Datagrid_Row.Cells("TotalConsommation").Value = ProducedQte * row("QTE") * Article.GetArticleByID(CInt(row("SUBPRODID")))(0)("prix_achat_moyen")
        Next
    End Sub
End Class
