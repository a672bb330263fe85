''' <summary>
''' Clicking the button validates through Effet.METTRE_VALIDER with the picker's date, then closes
''' the form.
''' </summary>
Public Class ValiderPieceJourForm

    Private Sub AjouterLigne_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AjouterLigne_btn.Click
        If Effet.METTRE_VALIDER("", True, DateTimePicker1.Value) Then MsgBox("Validation réussie")
        ' The form closes even when validation fails, and a failure shows no message.
        Me.Close()
    End Sub
End Class
