' Saves a numbering line's field, prefix, suffix, print state and odoo id through
' Numerotation.Modifier when the form's Tag is 1, then shows the outcome or the error text in a
' message box.
Imports MIMENIA.Numerotation
Imports System.Data.OleDb
Public Class NumerotationLigneForm
    Private Sub Enregistrer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enregistrer_btn.Click
        Try
            ' Only Tag 1 writes anything, but the completion message appears whatever the Tag.
            If Tag = 1 Then
                Numerotation.Modifier(champs_Txt.Text, prefix_txt.Text, sufix_txt.Text, EtatImpression_txt.Text, odoo_id_txt.Text)

            End If
            MsgBox("Opération Terminée ", MsgBoxStyle.Information, "Enregistrement Terminé")
        Catch ex As OleDbException
            MsgBox(ex.Message)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Sortir_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sortir_btn.Click
        Me.Close()
    End Sub
End Class
