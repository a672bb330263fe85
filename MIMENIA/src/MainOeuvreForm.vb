' Gathers a new article's fields and saves them through Article.Creer, passing zero, an empty
' string or a fixed flag for each argument the form does not show. The family is picked from a
' ListeFamille dialog or cleared, and a successful save closes the form.
Imports System.Data.SqlClient
Public Class MainOeuvreForm

    Private Sub ProduitForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Applies the configured decimal display format to the average purchase price.
        Prix_achat_moyenDoubleInput.DisplayFormat = My.Settings.Prix_achat_moyen_Decimal
    End Sub

    Private Sub AddFamille_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddFamille_btn.Click
        Dim newf As New ListeFamille
        ' Hides the dialog's management buttons so it only picks a family.
        newf.Sortir_btn.Visible = False
        newf.Supprimer_btn.Visible = False
        newf.Edit_btn.Visible = False
        newf.Select_btn.Visible = True
        newf.ShowDialog(Me)

        ' The family is copied only after a selection, so cancelling keeps the current value.
        If newf.selectionner = True Then
            Me.FamilleTextBoxX.Text = newf.Famille
        End If
    End Sub

  
    Private Sub Enregistrer_btn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Enregistrer_btn.Click
        Try

            Me.Validate()
            ' When Creer returns False, the form stays open with no message.
            If Article.Creer(ReferenceTextBoxX.Text, FamilleTextBoxX.Text, LibelleTextBoxX.Text, 0, 0, "", 0, 0, Prix_venteDoubleInput.Value, 0, TvaDoubleInput.Value,
                             Prix_revendeurDoubleInput.Value, 0, 0, Prix_achat_moyenDoubleInput.Value, 0, 0, 0, DescriptionTextBoxX.Text, "", "", "", "",
                             TypeTextBox.Text, "", 0, False, 1, "", 0, False, 0, False, 0) = False Then Exit Sub
            MsgBox(My.Settings.OperationReussie)

            Me.Close()
        Catch ex As Exception
            ' Any error is shown, and the form stays open for correction.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub clean_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clean_btn.Click
        Me.FamilleTextBoxX.Text = ""
    End Sub
End Class
