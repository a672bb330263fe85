''' <summary>
''' A form whose public selectionner flag shows how it was closed: the select button sets it True
''' before closing, while the exit button closes it and leaves it False.
''' </summary>
Public Class ListeMarques
    Public selectionner As Boolean = False

    Private Sub ListeMarques_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Select_btn_Click(sender As Object, e As EventArgs) Handles Select_btn.Click
        selectionner = True
        Me.Close()
    End Sub

    Private Sub Sortir_btn_Click(sender As Object, e As EventArgs) Handles Sortir_btn.Click
        Me.Close()
    End Sub

    Private Sub nom_txt_TextChanged(sender As Object, e As EventArgs) Handles nom_txt.TextChanged

    End Sub
End Class
