''' <summary>
''' Dialog that closes and reports the user's choice through DialogResult: OK gives OK, while the
''' abort and close buttons both give Cancel.
''' </summary>
Public Class MsgBoxForm

    Private Sub Button_Abort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Abort.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub Button_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Close_btn_Click(sender As Object, e As EventArgs) Handles Close_btn.Click
        ' Matches the abort button, so the caller sees Cancel either way.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

End Class
