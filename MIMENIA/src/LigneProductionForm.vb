' Adds a product line to a production work order, or changes the quantity of an existing line,
' after checking the product, lot and quantity. The caller sets the form's Tag to choose between
' the two modes. Picking a product through the selector fills its label through TextChanged and
' resets the lot fields. Lots can only be picked or created for a product managed by lot, and the
' lot selector lists only that product's lots.
Imports DevComponents.DotNetBar.Controls

Public Class LigneProductionForm

    Private Sub Sortir_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sortir_btn.Click
        Me.Close()
    End Sub

    Private Sub Ajouter_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ajouter_btn.Click
        Dim PRIX As Object

        ' A lot is required only when the article is managed by lot. Because And does not
        ' short-circuit, IsGererParLot runs whenever a product is present.
        If PRODID_txt.Text = "" Then
            MsgBox("Le champ Produit est obligatoire", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If PRODID_txt.Text <> "" Then
            If Article.IsGererParLot(Me.PRODID_txt.Text) = True And LOTID_txt.Text = "" Then
                MsgBox("Cet article est géré par Lot. ", MsgBoxStyle.Critical)
                Exit Sub
            End If
        End If
        ' Only exactly zero is refused, so a negative quantity gets through.
        If Me.Qte_DoubleInput.Value = 0 Then
            MsgBox("La Quantité = 0 ! ", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Try
            ' A Tag of 0 creates a new line. Any other Tag only updates the quantity of the
            ' product's line in this work order.
            If Me.Tag = 0 Then
                ' The unit price is the prix_achat_moyen column of the first returned row. The
                ' line amount passed below is quantity times this price, so 3 at 12.5 gives 37.5.
                PRIX = Article.GetArticleByID(Me.PRODID_txt.Text)(0).Item("prix_achat_moyen")

                ' The lot ID, code and expiry text are passed as they stand and are empty for an
                ' article not managed by lot. On a False result the form stays open without the
                ' success message.
                If LigneProductionModule.Creer(Me.BTIDTextBoxX.Text, Me.PROD_LIBELLE_txt.Text, Me.PRODID_txt.Text, Me.Qte_DoubleInput.Value, PRIX, Me.Qte_DoubleInput.Value * PRIX, LOTID_txt.Text, ExpireLe_dt.Text, CodeLot_txt.Text) = False Then
                    Exit Sub
                End If
            Else
                ' Only the work order, product and quantity are sent, so lot fields edited here do
                ' not reach an updated line.
                If LigneProductionModule.Modifier(Me.BTIDTextBoxX.Text, Me.PRODID_txt.Text, Me.Qte_DoubleInput.Value) = False Then
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' This point is reached only when no check or call exited above.
        MsgBox(My.Settings.OperationReussie)
        Me.Close()

    End Sub

    ''' <summary>
    ''' Emptying the ID raises TextChanged, which blanks the label. Calling ClearLot_btn_Click then
    ''' empties the lot fields.
    ''' </summary>
    Private Sub clean_btn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Clear_btn.Click
        Me.PRODID_txt.Text = ""
        ClearLot_btn_Click(sender, e)
    End Sub

    Private Sub SelectSUBPROD_btn_Click(sender As Object, e As EventArgs) Handles SelectSUBPROD_btn.Click

        Dim sf As New SelecteurForm

        With sf
            .TableName = "STOCK"
            .FirstField = "ID"
            .SecondField = "Libelle"
            .FirstFieldVisible = False
            .ReturnedFirstField = String.Empty
            .ReturnedSecondField = String.Empty
            .Filtre = " AND PisActif=1 "
            sf.ShowDialog()
        End With

        If sf.ReturnedFirstField <> String.Empty Then
            ' Setting the ID raises TextChanged, which fills in the product label. A cancelled
            ' selector leaves the current product in place. Lots are listed per product, so the
            ' chosen lot is cleared.
            PRODID_txt.Text = sf.ReturnedFirstField
            ClearLot_btn_Click(sender, e)
        End If

    End Sub

    ''' <summary>
    ''' This runs on every change to the ID, including each programmatic assignment, and shows any
    ''' lookup error in a message box.
    ''' </summary>
    Private Sub PRODID_txt_TextChanged(sender As Object, e As EventArgs) Handles PRODID_txt.TextChanged

        Try
            If PRODID_txt.Text = "" Then
                PROD_LIBELLE_txt.Text = ""
                Exit Sub
            End If


            PROD_LIBELLE_txt.Text = Article.GetArticleByID(Me.PRODID_txt.Text)(0).Item("Libelle")


        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

    End Sub

    Private Sub AddLot_btn_Click(sender As Object, e As EventArgs) Handles AddLot_btn.Click
        If PRODID_txt.Text = "" Then
            MsgBox("Vous devez choisir un produit", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If PRODID_txt.Text <> "" Then
            If Article.IsGererParLot(Me.PRODID_txt.Text) = False Then
                MsgBox("Cet article n'est pas géré par Lot. ", MsgBoxStyle.Critical)
                Exit Sub
            End If
        End If

        ' The lot is created in LotForm's create mode with this product filled in. Its
        ' product-choosing buttons are hidden so the new lot stays tied to this product.
        If ProfilesModule.Test_Previlege(My.Settings.UserName, "PArticlesCreate") Then
            Dim f As New LotForm
            f.Tag = 0
            f.PRODID_txt.Text = Me.PRODID_txt.Text
            f.AddPRod_btn.Visible = False
            f.clean_btn.Visible = False

            f.ShowDialog()
            ' ListeDepotsForm is refreshed after the dialog closes, whether or not a lot was
            ' saved.
            ListeDepotsForm.Actualiser()

        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    ''' <summary>
    ''' Handles its own button and is also called when the product is cleared or changed.
    ''' </summary>
    Private Sub ClearLot_btn_Click(sender As Object, e As EventArgs) Handles ClearLot_btn.Click
        LOTID_txt.Text = ""
        CodeLot_txt.Text = ""
        ExpireLe_dt.Text = ""
    End Sub

    Private Sub SelectClient_btn_Click(sender As Object, e As EventArgs) Handles SelectLot_btn.Click
        If PRODID_txt.Text = "" Then
            MsgBox("Vous devez choisir un produit", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If PRODID_txt.Text <> "" Then
            If Article.IsGererParLot(Me.PRODID_txt.Text) = False Then
                MsgBox("Cet article n'est pas géré par Lot. ", MsgBoxStyle.Critical)
                Exit Sub
            End If
        End If
        Dim sf As New SelecteurForm

        With sf
            .TableName = "LOT"
            .FirstField = "ID"
            .SecondField = "CODELOT"
            .ThirdField = "DATEPEREMP"
            .QuartField = "QTE"
            .FirstFieldVisible = False
            .ReturnedFirstField = String.Empty
            .ReturnedSecondField = String.Empty
            .ReturnedThirdField = String.Empty
            ' The list is limited to this product's lots whose BLOQUE flag is 0.
            .Filtre = " AND PRODID=" & CInt(Me.PRODID_txt.Text) & " AND BLOQUE = 0 "
            sf.ShowDialog()
        End With

        ' An empty returned ID means no lot was chosen, and the current lot fields are kept.
        ' Otherwise the ID, code and expiry date are copied from the chosen row.
        If sf.ReturnedFirstField <> String.Empty Then
            LOTID_txt.Text = sf.ReturnedFirstField
            CodeLot_txt.Text = sf.ReturnedSecondField
            ExpireLe_dt.Text = sf.ReturnedThirdField

        End If
    End Sub

End Class
