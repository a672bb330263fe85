''' <summary>
''' Extra barcodes of one product (CodeBarreSupplimentaire); ProduitForm sets ID_Article_txt.
''' </summary>
Public Class CodeBarresSupplimentaires

    ''' <summary>
    ''' Reloads the grid with the barcodes of the product in ID_Article_txt. The ID column is hidden
    ''' only if the result has one, so an empty or failed result does not throw here.
    ''' </summary>
    Private Sub Actualiser()
        CodeBarres_DataGridViewX.DataSource = BarcodeSup.GetListByPRODID(ID_Article_txt.Text)
        If CodeBarres_DataGridViewX.Columns.Contains("ID") Then CodeBarres_DataGridViewX.Columns("ID").Visible = False
    End Sub

    Private Sub CodeBarresSupplimentaires_Load(sender As Object, e As EventArgs) Handles Me.Load
        Actualiser()
    End Sub

    Private Sub Ajouter_btn_Click(sender As Object, e As EventArgs) Handles Ajouter_btn.Click
        If CodeBarre_txt.Text = "" Then Exit Sub
        ' An empty code is ignored above. The box is cleared and the grid reloaded only when Creer
        ' returns True, so a refused code stays for correction.
        If BarcodeSup.Creer(ID_Article_txt.Text, CodeBarre_txt.Text) Then
            CodeBarre_txt.Text = ""
            Actualiser()
        End If
    End Sub

    Private Sub Supprimer_btn_Click(sender As Object, e As EventArgs) Handles Supprimer_btn.Click
        ' Deleting needs a current row, whose hidden ID cell is what Supprimer receives.
        If CodeBarres_DataGridViewX.RowCount > 0 AndAlso Not IsNothing(CodeBarres_DataGridViewX.CurrentRow) Then
            If MsgBox(My.Settings.QuestionSuppression, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                BarcodeSup.Supprimer(CodeBarres_DataGridViewX.CurrentRow.Cells("ID").Value)
                Actualiser()
            End If
        End If
    End Sub

    Private Sub Sortir_btn_Click(sender As Object, e As EventArgs) Handles Sortir_btn.Click
        Me.Close()
    End Sub
End Class
