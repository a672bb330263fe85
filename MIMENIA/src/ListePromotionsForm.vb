' Lists promotions whose title matches the filter box and lets the user create, edit or delete
' them, each action gated by a privilege check. Actualiser rebuilds the grid from
' Promotion.GetByTitre on load, on every change to the title box, and after each create, edit or
' delete. Creation and editing both open PromotionForm modally, with Tag 0 for a new promotion and
' Tag 1 for an existing one prefilled through LoadForm.
Imports DevComponents.DotNetBar
Public Class ListePromotionsForm
#Region " Fonctions et Procedures  "
    Private Sub Actualiser()
        ' Columns are cleared and the source reset before rebinding, so the grid rebuilds its
        ' columns from the newly returned table.
        Promotions_grid.Columns.Clear()
        Promotions_grid.DataSource = ""
        Promotions_grid.DataSource = Promotion.GetByTitre(titre_txt.Text)
    End Sub
#End Region


    Private Sub Promotions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Actualiser()
    End Sub

    Private Sub nom_txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles titre_txt.TextChanged
        Actualiser()
    End Sub
    Private Sub Supprimer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Supprimer_btn.Click


        If Not Test_Previlege(My.Settings.UserName, "PArticlesDelete") Then
            MsgBox(My.Settings.NonAutorise)
        Else

            ' With an empty grid nothing happens and no message is shown.
            If Promotions_grid.RowCount > 0 Then
                If MsgBox(My.Settings.QuestionSuppression, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Try

                        ' If Supprimer or the refresh throws, the error text is shown and the
                        ' success message is skipped.
                        Promotion.Supprimer(CType(Promotions_grid.CurrentRow.Cells("ID").Value, String))
                        Actualiser()

                        MsgBox(My.Settings.OperationReussie)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If

            End If
        End If


    End Sub

    Private Sub Nouveau_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nouveau_btn.Click
        If Not Test_Previlege(My.Settings.UserName, "PArticlesCreate") Then
            MsgBox(My.Settings.NonAutorise)
        Else
            Dim frm As New PromotionForm
            frm.Tag = 0
            frm.ShowDialog()
            ' The list is reloaded whatever way the dialog was closed.
            Actualiser()
        End If


    End Sub

    Private Sub Edit_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_btn.Click, Promotions_grid.CellDoubleClick
        If Not Test_Previlege(My.Settings.UserName, "PArticlesEdit") Then
            MsgBox(My.Settings.NonAutorise)
        Else
            If Promotions_grid.RowCount > 0 Then
                If IsNothing(Promotions_grid.CurrentRow) Then
                    MsgBox("Veuillez sélectionner une ligne", MsgBoxStyle.Critical)
                Else
                    Dim frm As New PromotionForm
                    Dim dt As DataTable

                    ' The row position is saved because Actualiser rebinds the grid and loses the
                    ' selection.
                    Dim I As Integer = Promotions_grid.CurrentRow.Index
                    dt = Promotion.GetByID(CInt(Promotions_grid.CurrentRow.Cells("ID").Value))
                    frm.Tag = 1
                    LoadForm(frm, dt)
                    frm.ShowDialog()
                    Actualiser()
                    ' The position is restored only if it still exists: with I = 5 and a reloaded
                    ' list of 5 rows, 5 < 5 fails and nothing is selected.
                    If I < Promotions_grid.RowCount Then
                        ' CurrentCell must be a visible cell, so the first visible column is used.
                        Promotions_grid.CurrentCell = Promotions_grid.Rows(I).Cells(Promotions_grid.Columns.GetFirstColumn(DataGridViewElementStates.Visible).Index)
                        Promotions_grid.Rows(I).Selected = True
                    End If

                End If
            End If
        End If


    End Sub
End Class
