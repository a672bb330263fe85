''' <summary>
''' Passes the two text boxes to POS.FAV_EDIT, then shows the success message and closes only when
''' it returns True; the exit button closes without saving.
''' </summary>
Public Class FAVForm

    Private Sub Sortir_btn_Click(sender As Object, e As EventArgs) Handles Sortir_btn.Click
        Me.Close()
    End Sub
    Private Sub Enregistrer_btn_Click_1(sender As Object, e As EventArgs) Handles Enregistrer_btn.Click
        Try
            ' A False result or an exception keeps the form open.
            If POS.FAV_EDIT(FAVID_txt.Text, PROD_LIBELLE_txt.Text) = True Then
            Else 'Une erreur à eu lieu pendant l'ajout ou la modification
                Return
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return
        End Try

        MsgBox(My.Settings.OperationReussie)
        Me.Close()
    End Sub


End Class
