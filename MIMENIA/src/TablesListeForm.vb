''' <summary>
''' Lists the records returned by TableModule.GetList in a grid and opens TableForm modally to
''' create or edit one. Actualiser rebuilds the grid after every dialog, a successful delete, or a
''' refresh click. The hidden ID column identifies the focused row for GetByID and Supprimer.
''' </summary>
Public Class TablesListeForm

    Private Sub Actualiser()

        ' Clearing the columns first lets the grid build its columns afresh from the newly bound
        ' list.
        Me.TiersGridView.Columns.Clear()
        Me.TiersGridControl.DataSource = TableModule.GetList
        ' ID stays in the data but is hidden, so GetFocusedRowCellValue("ID") can still read it.
        If Me.TiersGridView.Columns("ID") IsNot Nothing Then
            Me.TiersGridView.Columns("ID").Visible = False
        End If
    End Sub


    Private Sub TablesListeForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Actualiser()
    End Sub
    Private Sub Nouveau_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nouveau_btn.Click
        Using zForm As New TableForm()
            zForm.ShowDialog()
        End Using
        Actualiser()
    End Sub

    Private Sub Edit_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_btn.Click
        ' An empty grid has no focused row to read an ID from, so nothing happens.
        If Me.TiersGridView.RowCount > 0 Then
            Using zForm As New TableForm()
                zForm.Tag = 1
                InterfaceModule.LoadForm(zForm, TableModule.GetByID(Me.TiersGridView.GetFocusedRowCellValue("ID")))
                zForm.ShowDialog()
            End Using
            Actualiser()
        End If
    End Sub

    Private Sub Supprimer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Supprimer_btn.Click
        If Me.TiersGridView.RowCount > 0 Then
            If MsgBox(My.Settings.QuestionSuppression, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    TableModule.Supprimer(Me.TiersGridView.GetFocusedRowCellValue("ID"))
                    ' The list is reloaded only when the delete succeeds; on failure the exception
                    ' message is shown and the grid is left as it was.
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
