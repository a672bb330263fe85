''' <summary>
''' Creates or renames a colour label, chosen by the form's Tag, and closes the form once the save
''' succeeds.
''' </summary>
Public Class CouleurForm

    Private Sub Enregistrer_btn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Enregistrer_btn.Click
        Try
            ' Tag 0 creates, 1 renames from the old label; other values save nothing.
            If Me.Tag = 0 Then
                If Couleur.Creer(LibelleTextBoxX.Text) Then
                    MsgBox("Opération Terminée ", MsgBoxStyle.Information, "Enregistrement Terminé")
                    Me.Close()
                End If
            ElseIf Me.Tag = 1 Then
                ' Unlike creation, a successful rename closes without a message.
                If Couleur.Modifer(Old_couleur_txt.Text, LibelleTextBoxX.Text) Then
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            ' After an error the form stays open.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Sortir_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sortir_btn.Click
        Me.Close()
    End Sub
End Class
