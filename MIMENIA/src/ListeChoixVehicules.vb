''' <summary>
''' A form whose public selectionner flag starts False and becomes True only when the select button
''' closes it, so closing any other way leaves it False.
''' </summary>
Public Class ListeChoixVehicules
    Public selectionner As Boolean = False
    Public IDClient As Integer

    Private Sub ListeChoixVehicules_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Select_btn_Click(sender As Object, e As EventArgs) Handles Select_btn.Click
        selectionner = True
        Me.Close()
    End Sub
End Class
