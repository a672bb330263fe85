''' <summary>
''' Collects a promotion's title, start and end dates and discount rate, saves them through
''' Promotion, then confirms success and closes.
''' </summary>
Public Class PromotionLigneProduitForm

    Private Sub Enregistrer_btn_Click(sender As Object, e As EventArgs) Handles Enregistrer_btn.Click
        If Titre_txt.Text = "" Then MsgBox("Le champ Titre est obligatoire", MsgBoxStyle.Critical) : Exit Sub
        Try
            ' Tag 0 creates a promotion; any other Tag updates the one whose ID is in ID_txt.
            If Me.Tag = 0 Then
                ' Only the date part of each picker is passed; a False result leaves the form open
                ' without the success message.
                If Not Promotion.Creer(Titre_txt.Text, DateDebut_dt.Value.Date, DateFin_dt.Value.Date, Tauxremise_dbl.Value) Then Exit Sub
            Else
                If Not Promotion.Modifer(ID_txt.Text, Titre_txt.Text, DateDebut_dt.Value.Date, DateFin_dt.Value.Date, Tauxremise_dbl.Value) Then Exit Sub
            End If
        Catch ex As Exception
            ' Errors are shown and the form stays open for correction.
            MsgBox(ex.Message)
            Exit Sub
        End Try
        MsgBox(My.Settings.OperationReussie)
        Me.Close()
    End Sub

    Private Sub Sortir_btn_Click(sender As Object, e As EventArgs) Handles Sortir_btn.Click
        Me.Close()
    End Sub
End Class
