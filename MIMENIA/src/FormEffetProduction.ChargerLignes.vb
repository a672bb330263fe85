Partial Public Class FormEffetProduction
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Ajoute à la grille les lignes d'une pièce, colonne par colonne selon leur nom.
    ''' </summary>
    Public Sub ChargerLignes(lignes As DataTable)
        For Each l As DataRow In lignes.Rows
            Ligne_VenteDataGridViewX.Rows.Add()
            For Each col As DataGridViewColumn In Ligne_VenteDataGridViewX.Columns
                If lignes.Columns.Contains(col.Name) Then Ligne_VenteDataGridViewX.Rows(Ligne_VenteDataGridViewX.RowCount - 1).Cells(col.Index).Value = l(col.Name)
            Next
            Ligne_VenteDataGridViewX.Rows(Ligne_VenteDataGridViewX.RowCount - 1).Cells("num").Value = Ligne_VenteDataGridViewX.RowCount
        Next
    End Sub
End Class
