''' <summary>
''' Dialog for entering quantities in a grid of sizes; valide becomes True only when confirming
''' finds every Quantite cell numeric, while cancelling closes and leaves it False.
''' </summary>
Public Class DetailsQtyTaillesForm
    Public valide As Boolean = False
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annuler_btn.Click
        Me.Close()
    End Sub

    Private Sub valider_btn_Click(sender As System.Object, e As System.EventArgs) Handles valider_btn.Click

        ' The first non-numeric cell stops the loop and keeps the dialog open.
        For Each row As DataGridViewRow In Me.ListeTailles_Grid.Rows
            If Not IsNumeric(row.Cells("Quantite").Value) Then
                MsgBox("La quantité doit être numérique", MsgBoxStyle.Critical, "Champ numéric obligatoire")
                Exit Sub
            End If
        Next
        valide = True
        Me.Close()
    End Sub
End Class
