''' <summary>
''' Company details: the controls' Tags name the ENTREPRISE columns that LoadForm fills them from.
''' </summary>
Public Class nis_2_txt

    Private Sub Enregistrer_btn_Click(sender As Object, e As EventArgs) Handles Enregistrer_btn.Click
        ' Both company blocks are saved in one call, with the second set of fields and logo_2_pic
        ' passed after the first. Val turns an empty or non-numeric id_txt into 0. The dialog
        ' closes only on a True result; otherwise it stays open with the entries kept.
        If Entreprise.Modifier(CInt(Val(id_txt.Text)), Nom_txt.Text, adresse_txt.Text, RC_txt.Text, IF_txt.Text, AI_txt.Text, NIS_txt.Text, CB_txt.Text, capital_txt.Text, activite_txt.Text,
                               rib_txt.Text, email_txt.Text, siteweb_txt.Text, tel_txt.Text, fax_txt.Text,
                               raison_2_txt.Text, adresse_2_txt.Text, RC_2_txt.Text, IF_2_txt.Text, AI_2_txt.Text, NIS2_txt.Text, CB_2_txt.Text, capital_2_txt.Text, activite_2_txt.Text,
                               rib_2_txt.Text, email_2_txt.Text, siteweb_2_txt.Text, tel_2_txt.Text, fax_2_txt.Text, logo_pic.Image, logo_2_pic.Image) Then
            MsgBox(My.Settings.OperationReussie)
            Me.Close()
        End If
    End Sub

    Private Sub logo_btn_Click(sender As Object, e As EventArgs) Handles logo_btn.Click, logo_2_btn.Click
        Dim dialog As New OpenFileDialog
        dialog.Filter = "Images|*.png;*.jpg;*.jpeg;*.bmp;*.gif"
        If dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' This one handler serves both logo buttons, and sender decides which picture box gets
            ' the chosen file.
            Dim Pic As PictureBox = If(sender Is logo_btn, logo_pic, logo_2_pic)
            Pic.Image = Image.FromFile(dialog.FileName)
        End If
    End Sub

    Private Sub Sortir_btn_Click(sender As Object, e As EventArgs) Handles Sortir_btn.Click
        Me.Close()
    End Sub
End Class
