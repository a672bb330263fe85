''' <summary>
''' Handles the base class Load event with an empty handler, so loading adds no behavior.
''' </summary>
Public Class SortieForm

    Private Sub SortieForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
