''' <summary>
''' Edits a depot: saving requires a code, then creates a depot when Tag is 0, else updates the one
''' whose ID is in IDTextBoxX, and closes after a success message only if that call returns True.
''' </summary>
Public Class DepotForm


    Private Sub Sortir_btn_Click(sender As Object, e As EventArgs) Handles Sortir_btn.Click
        Me.Close()
    End Sub

    Private Sub Enregistrer_btn_Click_1(sender As Object, e As EventArgs) Handles Enregistrer_btn.Click

        If DEPCODE_txt.Text = "" Then
            MsgBox("Le champ CODE est obligatoire", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Try
            If Me.Tag = 0 Then
                ' A False result keeps the form open, with no message from this handler.
                If DEPOT.Creer(DEPCODE_txt.Text, DEPINTITULE_txt.Text, DEPISPRINCIPAL_check.Checked, DEPISACTIF_check.Checked, False, Date.Now, Date.Now, My.Settings.UserName, DEPISBLOQUE_check.Checked, "", "") = False Then
                    Exit Sub
                End If
            Else
                If DEPOT.Modifier(CInt(IDTextBoxX.Text), DEPCODE_txt.Text, DEPINTITULE_txt.Text, DEPISPRINCIPAL_check.Checked, DEPISACTIF_check.Checked, Date.Now, My.Settings.UserName, DEPISBLOQUE_check.Checked, "") = False Then
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            ' Errors, such as CInt rejecting a non-numeric ID, are shown and keep the form open.
            MsgBox(ex.Message)
            Exit Sub
        End Try
        MsgBox(My.Settings.OperationReussie)

        Me.Close()
    End Sub

End Class
