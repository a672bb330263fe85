''' <summary>
''' Discount dialog: the caller sets prix_u, editing the amount or the percentage recomputes the
''' other and the subtotal, and after closing the caller reads valider to learn whether the discount
''' was confirmed.
''' </summary>
Public Class RemiseForm
    Public valider As Boolean = False
    Public prix_u As Double = 0

    Private Sub Montant_dbl_ValueChanged(sender As Object, e As EventArgs) Handles RemiseMontant_dbl.ValueChanged, Prix_Input_dbl.ValueChanged
        ' Only user edits recompute; values set by the other handler also raise ValueChanged, and
        ' without this check the two handlers would keep updating each other.
        If RemiseMontant_dbl.Focused Then
            If prix_u <> 0 Then
                ' With prix_u 50, an amount of 5 gives 10 percent.
                Pourcentage_dbl.Value = 100 * RemiseMontant_dbl.Value / prix_u
            Else
                ' With no unit price, no percentage can be derived, so both fields reset to zero.
                RemiseMontant_dbl.Value = 0
                Pourcentage_dbl.Value = 0
            End If

            sous_total_dbl.Value = Prix_Input_dbl.Value - RemiseMontant_dbl.Value

        End If
    End Sub

    Private Sub Pourcentage_dbl_ValueChanged(sender As Object, e As EventArgs) Handles Pourcentage_dbl.ValueChanged, sous_total_dbl.ValueChanged
        If Pourcentage_dbl.Focused Then
            ' With prix_u 50, 20 percent gives an amount of 10.
            RemiseMontant_dbl.Value = Pourcentage_dbl.Value * prix_u / 100
            sous_total_dbl.Value = Prix_Input_dbl.Value - RemiseMontant_dbl.Value
        End If
    End Sub


    Private Sub Annuler_btn_Click(sender As Object, e As EventArgs) Handles Annuler_btn.Click
        valider = False
        Me.Close()
    End Sub

    Private Sub Ebcaisser_btn_Click(sender As Object, e As EventArgs)
        valider = True
        Me.Close()
    End Sub

    Private Sub RemiseForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Numeric_keyboard1.Height = 360
    End Sub

    Private Sub RemiseForm_KeyUp(sender As Object, e As KeyEventArgs) Handles RemiseMontant_dbl.KeyUp, Pourcentage_dbl.KeyUp
        ' Enter in either field confirms the discount as it stands.
        If e.KeyCode = Keys.Enter Then
            valider = True
            Me.Close()
        End If
    End Sub
End Class
