''' <summary>
''' Lets the user close the form in one of two ways, recorded in the public selectionner flag. The
''' Select button sets the flag to True and then closes the form. The Sortir button closes it and
''' leaves the flag at its initial False. Code holding the form can read the flag afterwards to tell
''' which button closed it.
''' </summary>
Public Class ListeTypesMarque

    Public selectionner As Boolean = False


    Private Sub TypeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ListeTypesMarque_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Select_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Select_btn.Click

        selectionner = True
        Me.Close()
    End Sub

    Private Sub Sortir_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sortir_btn.Click
        Me.Close()
    End Sub

    Private Sub nom_txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nom_txt.TextChanged

    End Sub

End Class
