''' <summary>
''' A dialog that saves one product-component link with a quantity. The component is picked from
''' active stock items or cleared, and each change to its ID refreshes the label shown beside it.
''' Saving checks the three fields first. It then creates the link when the form's Tag is 0 and
''' modifies it otherwise, and it closes only after a successful save.
''' </summary>
Public Class NomenclatureForm

    Private Sub Sortir_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sortir_btn.Click
        Me.Close()
    End Sub

    Private Sub Ajouter_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ajouter_btn.Click
        ' The checks run in order, so only the first missing field is reported.
        If SUBPRODID_txt.Text = "" Then MsgBox("Le champ Composant est obligatoire", MsgBoxStyle.Critical) : Exit Sub
        If IDTextBoxX.Text = "" Then MsgBox("Le champ Produit est obligatoire", MsgBoxStyle.Critical) : Exit Sub
        If Qte_DoubleInput.Value = 0 Then MsgBox("La Quantité = 0 ! ", MsgBoxStyle.Critical) : Exit Sub

        Try
            If Me.Tag = 0 Then
                ' A False result exits silently and leaves the form open for correction.
                If Not NomenclatureModule.Creer(IDTextBoxX.Text, SUBPRODID_txt.Text, Qte_DoubleInput.Value) Then Exit Sub
            Else
                If Not NomenclatureModule.Modifier(IDTextBoxX.Text, SUBPRODID_txt.Text, Qte_DoubleInput.Value) Then Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        MsgBox(My.Settings.OperationReussie)
        Me.Close()
    End Sub

    Private Sub clean_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clear_btn.Click
        SUBPRODID_txt.Text = ""
    End Sub

    Private Sub SelectSUBPROD_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectSUBPROD_btn.Click
        'Select Sub Product
        Dim frm As New SelecteurForm
        frm.TableName = "STOCK"
        frm.FirstField = "ID"
        frm.SecondField = "Libelle"
        frm.FirstFieldVisible = False
        frm.ReturnedFirstField = String.Empty
        frm.ReturnedSecondField = String.Empty
        ' This clause is appended to the selector's query, which is why it starts with AND.
        frm.Filtre = " AND PisActif=1 "
        frm.ShowDialog()
        ' An empty return means nothing was chosen, so the current component is kept.
        If frm.ReturnedFirstField <> String.Empty Then
            SUBPRODID_txt.Text = frm.ReturnedFirstField
            Qte_DoubleInput.Focus()
        End If
    End Sub


    Private Sub PRODID_txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SUBPRODID_txt.TextChanged
        Try
            If SUBPRODID_txt.Text = "" Then
                SUBPROD_LIBELLE_txt.Text = ""
            Else
                ' Non-numeric text makes CInt throw, and an unknown ID makes the (0) index fail.
                ' Both errors are caught below and shown, and the label keeps its old text.
                SUBPROD_LIBELLE_txt.Text = Article.GetArticleByID(CInt(SUBPRODID_txt.Text))(0).Item("Libelle")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
