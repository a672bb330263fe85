''' <summary>
''' On an Imprimer_btn click, passes both picked dates with the time stripped off, plus the Etat_txt
''' text, to imprimerEtatFacturation.
''' </summary>
Public Class PeriodeStatistiqueForm

    Private Sub Imprimer_btn_Click(sender As Object, e As EventArgs) Handles Imprimer_btn.Click
        imprimerEtatFacturation(Date_Debut_Dt.Value.Date, Date_Fin_Dt.Value.Date, Etat_txt.Text)
    End Sub
End Class
