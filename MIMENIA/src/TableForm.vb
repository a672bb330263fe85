' Captures a table's label and its room, then saves them through TableModule: the first save
' creates the record and later saves update it. Me.Tag records whether the record exists, and
' ID_Txt holds the id returned by Creer. Choosing a room opens SelecteurForm on RESTO_SALLE and
' copies the chosen id into SALLEID_txt, whose change handler then shows the room's label.
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar.Controls

Public Class TableForm
    Private Sub Enregistrer_btn_Click(sender As Object, e As EventArgs) Handles Enregistrer_btn.Click
        Try
            If Me.SALLEID_txt.Text = "" Then
                MsgBox("Le champs Salle est obligatoire", vbCritical + MsgBoxStyle.OkOnly, "Champ Obligatoire")
                Exit Sub
            End If

            If Me.LibelleTextBoxX.Text = "" Then
                MsgBox("Le champs libelle est obligatoire", vbCritical + MsgBoxStyle.OkOnly, "Champ Obligatoire")
                Exit Sub
            End If

            ' Tag 0 means not yet created; once it is 1, later clicks call Modifier with the id in
            ' ID_Txt instead of creating again.
            If Me.Tag = 0 Then
                Dim id = TableModule.Creer(Me.LibelleTextBoxX.Text, Me.SALLEID_txt.Text)
                ' A -1 from Creer leaves Tag at 0, so the next click retries creation.
                If id = -1 Then Exit Sub
                ID_Txt.Text = id
                Me.Tag = 1
            Else
                TableModule.Modifier(ID_Txt.Text, Me.LibelleTextBoxX.Text, Me.SALLEID_txt.Text)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Sortir_btn_Click(sender As Object, e As EventArgs) Handles Sortir_btn.Click
        If MsgBox("Voulez-vous Fermer la fenetre", vbYesNo, "Ferméture de la fenêtre") = MsgBoxResult.No Then Exit Sub
        Me.Close()
    End Sub

    Private Sub SelectCompte_txt_Click(sender As Object, e As EventArgs) Handles SelectCompte_txt.Click
        Dim selecteurForm As SelecteurForm = New SelecteurForm
        selecteurForm.TableName = "RESTO_SALLE"
        selecteurForm.FirstField = "id"
        selecteurForm.SecondField = "libelle"
        selecteurForm.FirstFieldVisible = False
        ' Clearing both return fields first means an empty value after the dialog closes signals
        ' that no room was chosen.
        selecteurForm.ReturnedFirstField = String.Empty
        selecteurForm.ReturnedSecondField = String.Empty
        selecteurForm.ShowDialog()

        If Not selecteurForm.ReturnedFirstField = String.Empty Then
            Me.SALLEID_txt.Text = selecteurForm.ReturnedFirstField
        End If
    End Sub


    Private Sub SALLEID_txt_EditValueChanged(sender As Object, e As EventArgs) Handles SALLEID_txt.EditValueChanged
        If Me.SALLEID_txt.Text <> "" Then
            ' Shows the Libelle column of the first row returned for this room id.
            Me.SalleLibelle_txt.Text = SalleModule.GetByID(Me.SALLEID_txt.Text)(0)("Libelle")
        End If
    End Sub
End Class
