''' <summary>
''' Routes every refresh trigger on this form (loading, typing in the Matricule_txt or Client_txt
''' boxes, and clicking Actualiser_btn) into one public Actualiser call.
''' </summary>
Public Class ListeVehicules
    Public Sub Actualiser()

    End Sub

    Private Sub ListeVehicules_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Actualiser()
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is bound to Matricule_txt, so each keystroke there calls
    ''' Actualiser.
    ''' </summary>
    Private Sub nom_txt_TextChanged(sender As Object, e As EventArgs) Handles Matricule_txt.TextChanged
        Actualiser()
    End Sub

    Private Sub Client_txt_TextChanged(sender As Object, e As EventArgs) Handles Client_txt.TextChanged
        Actualiser()
    End Sub

    Private Sub Actualiser_btn_Click(sender As Object, e As EventArgs) Handles Actualiser_btn.Click
        Actualiser()
    End Sub

    Private Sub Edit_btn_Click(sender As Object, e As EventArgs) Handles Edit_btn.Click

    End Sub
End Class
