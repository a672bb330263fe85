''' <summary>
''' A dialog in which a header checkbox copies its checked state into the "selection" cell of every
''' grid row, and the validate button simply closes the form.
''' </summary>
Public Class SelectExportColsForm


    Private Sub Valider_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Valider_btn.Click
        Me.Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        For i As Integer = 0 To Me.TableGridView.Rows.Count - 1
            Me.TableGridView.Item("selection", i).Value = CheckBox1.Checked
        Next
    End Sub
End Class
