' Lists users filtered by the client text box and lets the operator add, edit or delete them, each
' action gated by a privilege check. Each successful change, a text edit or the refresh button
' reruns actualiser, which rebinds the grid to UserClass.GetList and hides the password column.
' Load must read the rc2 key first.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Public Class ListeUtilisateurs
    Sub actualiser()
        ' Setting an empty source first drops the previous binding before the new list is
        ' attached.
        UsersDataGridViewX.DataSource = ""
        UsersDataGridViewX.DataSource = UserClass.GetList(Client_txt.Text)

        ' Hidden again after each rebind, which assumes the returned list always exposes a
        ' motdepasse column.
        If (Not IsNothing(UsersDataGridViewX.Columns)) Then UsersDataGridViewX.Columns("motdepasse").Visible = False

    End Sub

    Private Sub ListeUtilisateurs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            rc2.LIRE_CLE()
        Catch ex As Exception
            ' If the key cannot be read, the message is shown and End stops the whole application,
            ' so the grid is never filled.
            MsgBox(ex.Message)
            End
        End Try
        actualiser()
    End Sub

    Private Sub Client_txt_TextChanged(sender As System.Object, e As System.EventArgs) Handles Client_txt.TextChanged
        actualiser()
    End Sub

    Private Sub Add_btn_Click(sender As System.Object, e As System.EventArgs) Handles Add_btn.Click
        If Test_Previlege(My.Settings.UserName, "PUsersCreate") = True Then


            Dim frm As New UtilisateurForm
            ' Tag 0 here versus 1 in Edit_btn_Click separates the two uses of UtilisateurForm.
            frm.Tag = 0
            frm.ShowDialog()
            actualiser()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    Private Sub Edit_btn_Click(sender As System.Object, e As System.EventArgs) Handles Edit_btn.Click
        If Test_Previlege(My.Settings.UserName, "PUsersEdit") = True Then


            If UsersDataGridViewX.RowCount > 0 Then
                Dim frm As New UtilisateurForm
                frm.Tag = 1
                InterfaceModule.LoadForm(frm, UserClass.GetByID(UsersDataGridViewX.CurrentRow.Cells("id").Value.ToString))
                ' The Admin row stays editable, but its name and function fields are locked.
                If UsersDataGridViewX.CurrentRow.Cells("Nom").Value = "Admin" Then
                    frm.NomTextBoxX.ReadOnly = True
                    frm.FonctionTextBoxX.ReadOnly = True
                End If
                frm.ShowDialog()
                actualiser()
            End If
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    Private Sub Supprimer_btn_Click(sender As System.Object, e As System.EventArgs) Handles Supprimer_btn.Click
        If Test_Previlege(My.Settings.UserName, "PUsersDelete") = True Then


            ' The Admin row can never be deleted; clicking with it selected does nothing and shows
            ' no message.
            If UsersDataGridViewX.RowCount > 0 AndAlso UsersDataGridViewX.CurrentRow.Cells("Nom").Value <> "Admin" Then


                If MsgBox(My.Settings.QuestionSuppression, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Try
                        ' If deletion throws, the message is shown and the grid is not refreshed.
                        UserClass.Supprimer(UsersDataGridViewX.CurrentRow.Cells("id").Value)
                        actualiser()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If
            End If
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    Private Sub Actualiser_btn_Click(sender As System.Object, e As System.EventArgs) Handles Actualiser_btn.Click
        actualiser()
    End Sub
End Class
