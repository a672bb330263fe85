''' <summary>
''' Dialog that saves a charge type label, where Tag selects between creating one (0) and renaming
''' one (1).
''' </summary>
Public Class TypeForm
    Private Sub Enregistrer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enregistrer_btn.Click
        Try
            ' A Tag other than 0 or 1 does nothing. A false result also leaves the form open.
            If Me.Tag = 0 Then
                If TypeCharges.Creer(LibelleTextBoxX.Text) = True Then
                    MsgBox("Opération Terminée ", vbInformation, "Enregistrement Terminé")
                    Me.Close()
                End If
            ElseIf Me.Tag = 1 Then
                ' Old_taille_txt supplies the value being renamed. Setting DialogResult closes a
                ' form shown with ShowDialog.
                If TypeCharges.Modifer(Old_taille_txt.Text, LibelleTextBoxX.Text) = True Then
                    Me.DialogResult = DialogResult.OK
                End If
            End If
        Catch ex As Exception
            ' An error from either call is shown, and the form stays open.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Sortir_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sortir_btn.Click
        Me.Close()
    End Sub
End Class
