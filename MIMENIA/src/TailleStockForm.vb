''' <summary>
''' A form for recording the stock quantity of one size of a product. The two selector buttons fill
''' hidden ID boxes, and each box's TextChanged handler then looks up the matching label to display.
''' Saving branches on the form's Tag: 0 creates a size-stock row from the size, product and
''' quantity, and any other value updates the row whose ID is in IDTextBoxX. The caller therefore
''' sets Tag, and IDTextBoxX when editing, before showing the form.
''' </summary>
Public Class TailleStockForm

    Private Sub Enregistrer_btn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Charger_Logo_btn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub LotForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The quantity input's display format is read from application settings.
        Qt_LotDoubleInput.DisplayFormat = My.Settings.Qt_Stock_Decimal
    End Sub

    Private Sub Sortir_btn_Click(sender As Object, e As EventArgs) Handles Sortir_btn.Click
        Me.Close()
    End Sub

    Private Sub Enregistrer_btn_Click_1(sender As Object, e As EventArgs) Handles Enregistrer_btn.Click
        ' Only the size is checked here. In create mode an empty product box makes CInt throw, and
        ' the Catch below shows that message.
        If taille_id_txt.Text = "" Then
            MsgBox("Le champ Taille est obligatoire", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Try
            If Me.Tag = 0 Then
                ' A False result exits quietly and keeps the form open without the success
                ' message.
                If Not Taille.CreerStockTaille(taille_id_txt.Text, CInt(PRODID_txt.Text), Qt_LotDoubleInput.Value) Then
                    Exit Sub
                End If
            Else
                ' Edit mode passes only the row ID and the new quantity, so the size and product
                ' on screen are not saved.
                If Not Taille.ModifierStockTaille(CInt(IDTextBoxX.Text), Qt_LotDoubleInput.Value) Then
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        MsgBox(My.Settings.OperationReussie)
        Me.Close()
    End Sub

    Private Sub clean_btn_Click(sender As Object, e As EventArgs) Handles clean_btn.Click
        PRODID_txt.Text = ""
    End Sub

    Private Sub ClearTaille_btn_Click(sender As Object, e As EventArgs) Handles ClearTaille_btn.Click
        taille_id_txt.Text = ""
    End Sub

    Private Sub AddPRod_btn_Click(sender As Object, e As EventArgs) Handles AddPRod_btn.Click
        Dim selecteur As New SelecteurForm

        selecteur.TableName = "STOCK"
        selecteur.FirstField = "ID"
        selecteur.SecondField = "Libelle"
        selecteur.FirstFieldVisible = False
        ' Resetting the returned fields before the dialog opens means a cancelled choice leaves
        ' the box unchanged.
        selecteur.ReturnedFirstField = String.Empty
        selecteur.ReturnedSecondField = String.Empty
        ' Only STOCK rows with manageTaille=1 are offered.
        selecteur.Filtre = " AND manageTaille=1 "
        selecteur.ShowDialog()
        If selecteur.ReturnedFirstField <> String.Empty Then
            PRODID_txt.Text = selecteur.ReturnedFirstField
        End If
    End Sub

    Private Sub PRODID_txt_TextChanged(sender As Object, e As EventArgs) Handles PRODID_txt.TextChanged
        Try
            If PRODID_txt.Text = "" Then
                PROD_LIBELLE_txt.Text = ""
            Else
                ' The label comes from the first returned row. A non-numeric ID or an empty result
                ' throws, and the message is shown.
                PROD_LIBELLE_txt.Text = Article.GetArticleByID(CInt(PRODID_txt.Text))(0)("Libelle")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles SelectTaille_btn.Click
        Dim selecteur As New SelecteurForm

        selecteur.TableName = "Taille"
        selecteur.FirstField = "ID"
        selecteur.SecondField = "taille"
        selecteur.FirstFieldVisible = False
        selecteur.ReturnedFirstField = String.Empty
        selecteur.ReturnedSecondField = String.Empty
        selecteur.Filtre = ""
        selecteur.ShowDialog()
        If selecteur.ReturnedFirstField <> String.Empty Then
            taille_id_txt.Text = selecteur.ReturnedFirstField
        End If
    End Sub

    Private Sub taille_id_txt_TextChanged(sender As Object, e As EventArgs) Handles taille_id_txt.TextChanged
        Try
            If taille_id_txt.Text = "" Then
                taille_txt.Text = ""
            Else
                ' Unlike the product lookup, the size ID is passed as text, without CInt.
                taille_txt.Text = Taille.GetByID(taille_id_txt.Text)(0)("Taille")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
