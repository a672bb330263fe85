''' <summary>
''' Saves an account. An empty label is refused, then Tag 1 updates through CompteModule.Modifer and
''' any other Tag creates through CompteModule.Creer. The form closes only when that call returns
''' True, so on failure the entered values stay for correction.
''' </summary>
Public Class CompteForm2

    Private Sub Enregistrer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enregistrer_btn.Click
        If LibelleTextBoxX.Text = "" Then
            MsgBox("Le Libellé du compte est Obligatoire", MsgBoxStyle.Critical, "Champ Obligatoire")
            Exit Sub
        End If
        ' Tag 1: le compte chargé est retrouvé par son ancien libellé (OldLibelle_txt).
        Dim ok As Boolean
        If Me.Tag = 1 Then
            ok = CompteModule.Modifer(OldLibelle_txt.Text, LibelleTextBoxX.Text, SoldeDoubleInput.Value, Date_creationDateTimePicker.Value, IsCashdrawerCheckBox.Checked)
        Else
            ok = CompteModule.Creer(LibelleTextBoxX.Text, SoldeDoubleInput.Value, Date_creationDateTimePicker.Value, IsCashdrawerCheckBox.Checked)
        End If
        If ok Then
            MsgBox(My.Settings.OperationReussie)
            Me.Close()
        End If
    End Sub
End Class
