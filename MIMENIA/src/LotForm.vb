' Lets the user create or edit one product lot and its supplier details. The form's Tag picks the
' mode: 0 sends the fields to LOT.Creer, and any other value sends them to LOT.Modifier with the
' ID from IDTextBoxX. The product is chosen through a selector dialog that writes its ID into
' PRODID_txt, and that field's change handler then fills in the product label. Saving needs a
' non-empty code; the form closes only after a successful save.
Imports DevComponents.DotNetBar
Public Class LotForm

    Private Sub Enregistrer_btn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Charger_Logo_btn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub LotForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Applies the quantity display format from settings, so the lot quantity shows the
        ' configured number of decimals.
        Qt_LotDoubleInput.DisplayFormat = My.Settings.Qt_Stock_Decimal
    End Sub

    Private Sub Sortir_btn_Click(sender As Object, e As EventArgs) Handles Sortir_btn.Click
        Me.Close()
    End Sub

    Private Sub Enregistrer_btn_Click_1(sender As Object, e As EventArgs) Handles Enregistrer_btn.Click
        If CODELOT_txt.Text = "" Then
            MsgBox("Le champ CODE est obligatoire", MsgBoxStyle.Critical)
        Else
            Try
                ' Tag 0 means a new lot; every other Tag value is handled as an edit of an
                ' existing record.
                If Tag = 0 Then
                    ' Only the date part of each picker is sent. An empty string and the current
                    ' time go in the last two positions. A False result leaves the form open with
                    ' no success message.
                    If LOT.Creer(CODELOT_txt.Text, _
                               LibelleTextBoxX.Text, _
                               PRODID_txt.Text, _
                               DatePeremp_dt.Value.Date, _
                               DateAlerte_dt.Value.Date, _
                               Qt_LotDoubleInput.Value, _
                               PIsActifCheckBox.Checked, _
                               DateProduction_dt.Value.Date, _
                               DateCongelation_dt.Value.Date, _
                               DateConditionnement_dt.Value.Date, _
                               fournisseur_txt.Text, _
                               adresse_fournisseur_txt.Text, _
                               pays_fournisseur_txt.Text, _
                            fournisseur_ar_txt.Text, _
                                adresse_fournisseur_ar_txt.Text, _
                                pays_fournisseur_ar_txt.Text, _
                                "", Now) = False Then
                        Exit Sub
                    End If
                Else
                    ' Same field order as Creer, with the record ID first and the trailing empty
                    ' string left out.
                    If LOT.Modifier(IDTextBoxX.Text, _
                                CODELOT_txt.Text, _
                               LibelleTextBoxX.Text, _
                               PRODID_txt.Text, _
                               DatePeremp_dt.Value.Date, _
                               DateAlerte_dt.Value.Date, _
                               Qt_LotDoubleInput.Value, _
                               PIsActifCheckBox.Checked, _
                               DateProduction_dt.Value.Date, _
                               DateCongelation_dt.Value.Date, _
                               DateConditionnement_dt.Value.Date, _
                               fournisseur_txt.Text, _
                               adresse_fournisseur_txt.Text, _
                               pays_fournisseur_txt.Text, _
                                fournisseur_ar_txt.Text, _
                                adresse_fournisseur_ar_txt.Text, _
                                pays_fournisseur_ar_txt.Text, Now) = False Then
                        Exit Sub
                    End If
                End If

            Catch ex As Exception
                ' Any exception from either call is shown, and the form stays open so the input
                ' can be corrected.
                MsgBox(ex.Message)
                Exit Sub
            End Try
            ' Reached only when the create or modify call did not return False.
            MsgBox(My.Settings.OperationReussie)
            Me.Close()
        End If
    End Sub

    Private Sub clean_btn_Click(sender As Object, e As EventArgs) Handles clean_btn.Click
        ' Clearing the ID raises PRODID_txt_TextChanged, which also blanks the product label.
        PRODID_txt.Text = ""
    End Sub

    Private Sub AddPRod_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddPRod_btn.Click
        Dim SF As New SelecteurForm
        SF.TableName = "STOCK"
        SF.FirstField = "ID"
        SF.SecondField = "Libelle"
        SF.FirstFieldVisible = False
        ' The return fields are reset first, so if they are still empty after the dialog closes,
        ' no row was picked.
        SF.ReturnedFirstField = String.Empty
        SF.ReturnedSecondField = String.Empty
        ' Limits the selector to STOCK rows whose IsParLot flag is 1.
        SF.Filtre = " AND IsParLot=1 "
        SF.ShowDialog()
        If SF.ReturnedFirstField <> String.Empty Then
            PRODID_txt.Text = SF.ReturnedFirstField
        End If
    End Sub

    Private Sub PRODID_txt_TextChanged(sender As Object, e As EventArgs) Handles PRODID_txt.TextChanged
        Try
            If PRODID_txt.Text = "" Then
                PROD_LIBELLE_txt.Text = ""
            Else
                ' Takes the Libelle column of the first returned row. If the ID matches no row,
                ' the indexing throws and the message is shown.
                PROD_LIBELLE_txt.Text = Article.GetArticleByID(PRODID_txt.Text)(0)("Libelle")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
