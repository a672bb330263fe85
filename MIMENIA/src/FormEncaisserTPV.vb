''' <summary>
''' Encaissement d'un ticket : total, montant donné, monnaie rendue, ancien et nouveau solde du
''' client. OK valide l'encaissement, Annuler (ou Echap) l'abandonne.
''' </summary>
Public Class FormEncaisserTPV

    Private Sub donne_dbl_ValueChanged(sender As Object, e As EventArgs) Handles donne_dbl.ValueChanged, Total_dbl.ValueChanged
        rendu_dbl.Value = Math.Max(0, donne_dbl.Value - Total_dbl.Value)
        NouveauSolde_dbl.Value = Solde_dbl.Value + Total_dbl.Value - (donne_dbl.Value - rendu_dbl.Value)
    End Sub

    Private Sub FormEncaisserTPV_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        donne_dbl.Focus()
    End Sub
End Class
