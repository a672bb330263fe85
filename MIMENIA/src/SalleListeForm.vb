''' <summary>
''' Shows salles in a grid and opens SalleForm for new or focused records. The grid is reloaded
''' after each dialog closes and after a successful deletion. Edit and delete both read the focused
''' row's ID column.
''' </summary>
Public Class SalleListeForm
    Private Sub Actualiser()
        ' Columns are cleared so the grid rebuilds them from the new list. The ID column is hidden
        ' but stays readable for edit and delete.
        TiersGridView.Columns.Clear()
        TiersGridControl.DataSource = SalleModule.GetList()
        If TiersGridView.Columns("ID") IsNot Nothing Then
            TiersGridView.Columns("ID").Visible = False
        End If
    End Sub
    Private Sub SalleListeForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Actualiser()
    End Sub

    Private Sub Nouveau_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nouveau_btn.Click
        Using frm As New SalleForm
            frm.ShowDialog()
        End Using
        Actualiser()
    End Sub

    Private Sub Edit_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_btn.Click
        ' On an empty grid there is no focused row, so no dialog opens and nothing is refreshed.
        If TiersGridView.RowCount > 0 Then
            Using frm As New SalleForm
                ' Tag 1 puts SalleForm in modification mode, so its save calls Modifier.
                frm.Tag = 1
                LoadForm(frm, SalleModule.GetByID(TiersGridView.GetFocusedRowCellValue("ID")))
                frm.ShowDialog()
            End Using
            Actualiser()
        End If
    End Sub

    Private Sub Supprimer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Supprimer_btn.Click
        If TiersGridView.RowCount > 0 Then
            If MsgBox(My.Settings.QuestionSuppression, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    ' If deletion throws, the message is shown and the grid is not reloaded.
                    SalleModule.Supprimer(TiersGridView.GetFocusedRowCellValue("ID"))
                    Actualiser()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
    End Sub

    Private Sub Actualiser_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Actualiser_btn.Click
        Actualiser()
    End Sub
End Class
