' Saves the text of LibelleTextBoxX through Taille; the form's Tag picks Taille.Creer (Tag 0) or
' Taille.Modifer with the old value from Old_taille_txt (Tag 1).
Imports DRADETO
Public Class TailleForm

   
    Private Sub Enregistrer_btn_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) Handles Enregistrer_btn.Click
        Try
            ' Any other Tag does nothing, and a False result from either call leaves the form open
            ' with no message.
            If Me.Tag = 0 Then
                If Taille.Creer(Me.LibelleTextBoxX.Text) Then

                    MsgBox("Opération Terminée ", MsgBoxStyle.Information, "Enregistrement Terminé")
                    Me.Close()
                                        
                End If
                
            ElseIf Me.Tag = 1 Then
                If (Taille.Modifer(Me.Old_taille_txt.Text, Me.LibelleTextBoxX.Text)) Then
                    ' No message or Close here; setting DialogResult ends a ShowDialog call.
                    Me.DialogResult = DialogResult.OK
                End If
            End If
        Catch ex As Exception

            ' Exceptions are only reported, and the form stays open.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)

        End Try

    End Sub

    Private Sub Sortir_btn_Click(ByVal sender As System.Object, _
                                               ByVal e As System.EventArgs) Handles Sortir_btn.Click
        Me.Close()
    End Sub
End Class
