''' <summary>
''' Dialog whose valider flag tells the caller, after it closes, which of its two buttons was
''' clicked.
''' </summary>
Public Class DesignationForm
    ''' <summary>
    ''' Starts False, so closing the window without either button reads as cancelled.
    ''' </summary>
    Public valider As Boolean = False
    Private Sub Annuler_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Annuler_btn.Click
        valider = False
        Me.Close()
    End Sub

    Private Sub Ebcaisser_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ebcaisser_btn.Click
        valider = True
        Me.Close()
    End Sub
End Class
