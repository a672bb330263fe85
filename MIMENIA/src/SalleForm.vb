' Edits one salle label. Tag 0 means creation and any other value means modification. An empty
' label is refused before any module call. A successful creation writes the returned ID into
' ID_Txt and sets Tag to 1, so a second save in the same open form updates that record rather than
' creating a duplicate.
Imports DevComponents.DotNetBar.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Public Class SalleForm

    Private Sub Enregistrer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enregistrer_btn.Click
        Try
            If LibelleTextBoxX.Text = "" Then
                MsgBox("Le champs libelle est obligatoire", MsgBoxStyle.Critical, "Champ Obligatoire")
                Exit Sub
            End If

            If Tag = 0 Then 'creation
                Dim ID As Integer = SalleModule.Creer(LibelleTextBoxX.Text)
                ' A result of -1 means creation failed, so the form stays in creation mode with no
                ' ID.
                If ID = -1 Then Exit Sub
                ID_Txt.Text = ID
                Tag = 1

            Else 'modification
                ' ID_Txt must already hold the ID, set either by creation or before the dialog was
                ' shown.
                SalleModule.Modifier(ID_Txt.Text, LibelleTextBoxX.Text)

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub Sortir_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sortir_btn.Click
        If MsgBox("Voulez-vous Fermer la fenetre", MsgBoxStyle.YesNo, "Ferméture de la fenêtre") = MsgBoxResult.No Then Exit Sub

        Me.Close()
    End Sub

End Class
