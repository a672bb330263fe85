''' <summary>
''' Lists the accounts from CompteModule.GetList and opens CompteForm2 to create one (Tag 0) or edit
''' one (Tag 1). Each action checks its own PComptes privilege for the current user and otherwise
''' shows the refusal message. Accounts are identified by their Libelle cell, not by an ID: edit
''' reloads the account with GetByLibelle and delete passes the label to CompteModule.Supprimer. The
''' grid is rebound after every dialog or deletion.
''' </summary>
Public Class ListeComptes

    Public Sub actualiser()
        ComptesDataGridViewX.DataSource = Nothing
        ComptesDataGridViewX.DataSource = CompteModule.GetList()
    End Sub

    Private Sub ListeComptes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        actualiser()
    End Sub

    Private Sub Actualiser_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Actualiser_btn.Click
        actualiser()
    End Sub

    Private Sub Add_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add_btn.Click
        If Test_Previlege(My.Settings.UserName, "PComptesCreate") Then
            Dim frm As New CompteForm2
            frm.Tag = 0
            frm.ShowDialog()
            actualiser()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    Private Sub Edit_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_btn.Click, ComptesDataGridViewX.CellDoubleClick
        ' An empty grid exits before the privilege test, so no refusal message is shown on an
        ' empty list.
        If ComptesDataGridViewX.RowCount = 0 Then Exit Sub
        If Test_Previlege(My.Settings.UserName, "PComptesEdit") Then
            Dim frm As New CompteForm2
            frm.Tag = 1
            InterfaceModule.LoadForm(frm, CompteModule.GetByLibelle(ComptesDataGridViewX.CurrentRow.Cells("Libelle").Value.ToString))
            frm.ShowDialog()
            actualiser()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    Private Sub Supprimer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Supprimer_btn.Click
        If ComptesDataGridViewX.RowCount = 0 Then Exit Sub
        If Test_Previlege(My.Settings.UserName, "PComptesDelete") Then
            ' Confirmation is asked here, after the privilege check; answering No leaves the list
            ' untouched and skips the refresh.
            If MsgBox(My.Settings.QuestionSuppression, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                CompteModule.Supprimer(ComptesDataGridViewX.CurrentRow.Cells("Libelle").Value.ToString)
                actualiser()
            End If
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub
End Class
