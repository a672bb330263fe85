''' <summary>
''' Lets the user assign a stock product to a button within a favourites group and save that link.
''' The user picks a favourite, then a button belonging to it, then an article, each through a
''' SelecteurForm dialog that writes the chosen key into a text box. Changing the product ID box
''' refreshes the product label from Article. Saving sends the button ID, favourite ID, label and
''' product ID to POS.Modifier. The button picker needs a favourite chosen first, because its filter
''' is built from FAVID_txt.
''' </summary>
Public Class FAV_BTN_form


    Private Sub Sortir_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sortir_btn.Click
        Me.Close()
    End Sub

    Private Sub Enregistrer_btn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enregistrer_btn.Click
        Try

            ' CInt throws on an empty or non-numeric BTNID_txt, and the Catch shows the message
            ' and keeps the form open. A False result also keeps it open, with no success message.
            If Not POS.Modifier(CInt(BTNID_txt.Text), FAVID_txt.Text, PROD_LIBELLE_txt.Text, PRODID_txt.Text) Then

                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        MsgBox(My.Settings.OperationReussie)

        Me.Close()
    End Sub

    Private Sub clean_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clean_btn.Click

        ' Emptying the ID raises PRODID_txt_TextChanged, which then blanks the product label too.
        PRODID_txt.Text = ""
    End Sub

    Private Sub AddPRod_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddPRod_btn.Click
        Dim chForm As SelecteurForm
        chForm = New SelecteurForm
        chForm.TableName = "STOCK"
        chForm.FirstField = "ID"
        chForm.SecondField = "Libelle"

        chForm.FirstFieldVisible = False
        chForm.ReturnedFirstField = String.Empty
        chForm.ReturnedSecondField = String.Empty

        chForm.Filtre = "  "      ' ---  Possibilité d'ajouter une condition SQL 
        chForm.ShowDialog()

        ' An empty return means the dialog was closed without a choice, so the current product
        ' stays.
        If chForm.ReturnedFirstField <> String.Empty Then
            PRODID_txt.Text = chForm.ReturnedFirstField

        End If

    End Sub

    Private Sub PRODID_txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRODID_txt.TextChanged
        Try
            If PRODID_txt.Text = "" Then
                PROD_LIBELLE_txt.Text = ""
            Else

                ' CInt throws on non-numeric text, and the Catch reports it. Row 0 of
                ' GetArticleByID is read only after this count check is nonzero.
                If Article.GetArticleCount(CInt(PRODID_txt.Text)) = 0 Then
                    PROD_LIBELLE_txt.Text = ""
                    ' En cas d'ajout d'un nouveau produit
                    ' Il faut effacer son ancien libelle.
                Else
                    PROD_LIBELLE_txt.Text = CStr(Article.GetArticleByID(CInt(PRODID_txt.Text))(0)("Libelle"))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonX1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX1.Click
        ' Resets only the favourite and button fields; the product fields keep their values.
        FAVID_txt.Text = ""
        FAV_txt.Text = ""
        BTNID_txt.Text = ""
    End Sub

    Private Sub Select_Fav_btn_Click(sender As System.Object, e As System.EventArgs) Handles Select_Fav_btn.Click
        Dim chForm As SelecteurForm
        chForm = New SelecteurForm
        chForm.TableName = "FAVORIS"
        chForm.FirstField = "FAVID"
        chForm.SecondField = "FAVCode"
        chForm.ThirdField = "LIBELLE"

        chForm.FirstFieldVisible = False
        chForm.ReturnedFirstField = String.Empty
        chForm.ReturnedSecondField = String.Empty
        chForm.ReturnedThirdField = String.Empty

        chForm.Filtre = "  "      ' ---  Possibilité d'ajouter une condition SQL 
        chForm.ShowDialog()

        If chForm.ReturnedFirstField <> String.Empty Then
            FAVID_txt.Text = chForm.ReturnedFirstField
            FAV_txt.Text = chForm.ReturnedSecondField
        End If
    End Sub


    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectBYN_btn.Click
        If FAVID_txt.Text = "" Then
            MsgBox("Veuillez sélectionner une Favori  ", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim chForm As SelecteurForm
        chForm = New SelecteurForm
        chForm.TableName = "FAVPRODUCTBTN"
        chForm.FirstField = "BTNID"


        chForm.FirstFieldVisible = True
        chForm.ReturnedFirstField = String.Empty
        ' Limits the list to buttons of the chosen favourite whose PRODID is empty. For example,
        ' FAVID_txt "3" gives " AND FAVID=3 AND PRODID ='' ".
        chForm.Filtre = " AND FAVID=" + FAVID_txt.Text + " AND PRODID ='' "      ' ---  Possibilité d'ajouter une condition SQL 
        chForm.ShowDialog()

        If chForm.ReturnedFirstField <> String.Empty Then
            BTNID_txt.Text = chForm.ReturnedFirstField

        End If
    End Sub

    Private Sub CLEAR_BTN_BTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CLEAR_BTN_BTN.Click

    End Sub
End Class
