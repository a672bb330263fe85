' Handles the form's lookup and selection buttons, and keeps its linked display fields in step
' with the ID fields. Most selector buttons open a SelecteurForm dialog with a table, its columns
' and an optional SQL filter fragment. Where a value is chosen, they write it into an ID or text
' box. Each ID box's change handler then queries the matching helper (Tiers, DEPOT, Article, LOT,
' Effet) and fills the label fields beside it. A selection therefore flows button → ID text box →
' change handler → display fields. Other buttons check user privileges before opening the recovery
' or lot dialogs, or pass the document type to GenererEffet or the preview.
Partial Public Class FormEffetProduction
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub Recuperer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Recuperer_btn.Click
        ' Recovery only applies to delivery notes and sales invoices; any other document type
        ' leaves without a message.
        If Type_effetLabel1.Text <> "Bon de livraison" And Type_effetLabel1.Text <> "Facture de vente" Then Exit Sub
        If Type_effetLabel1.Text = "Bon de livraison" Then
            ' Each of the two types needs its own "Add" privilege for the current user, so a user
            ' allowed to add invoices but not delivery notes is refused only on delivery notes.
            If Not Test_Previlege(My.Settings.UserName, "PBonLivraisonAdd") Then
                MsgBox(My.Settings.NonAutorise)
                Exit Sub
            End If
        End If
        If Type_effetLabel1.Text = "Facture de vente" Then
            If Not Test_Previlege(My.Settings.UserName, "PFactureVenteAdd") Then
                MsgBox(My.Settings.NonAutorise)
                Exit Sub
            End If
        End If
        ' When Tag is 1 and the grid already has lines, the handler leaves silently without
        ' opening the dialog.
        If Tag = 1 And Ligne_VenteDataGridViewX.RowCount > 0 Then

            Exit Sub
        End If

        ' The recovery dialog gets the document type and the current client, so it works on this
        ' client's documents; the form is its Owner.
        Dim f As New RecuperationForm
        f.TYPE_EFFET = TYPEEFFET
        f.Id_clientTextBox.Text = Id_clientTextBox.Text
        f.nom_client_txt.text = nom_client_txt.text
        ' A delivery note preselects client orders and proforma radio buttons as sources, and an
        ' invoice preselects delivery notes. Both buttons are checked in this order.
        If Type_effetLabel1.Text = "Bon de livraison" Then


            f.CommandesClients_radio.Checked = True
            f.Proforma_radio.Checked = True

        End If
        If Type_effetLabel1.Text = "Facture de vente" Then


            f.BonLivraison_radio.Checked = True

        End If

        f.Owner = Me
        f.ShowDialog()

    End Sub

    Private Sub GenererFact_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenererFact_btn.Click


        GenererEffet("Facture de vente")
    End Sub

    ''' <summary>
    ''' The preview runs only when Tag is 1, using the label's document type and the ID box.
    ''' </summary>
    Private Sub ButtonX1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        If Tag = 1 Then Apercu_Effet_frx(Type_effetLabel1.Text, IdTextBox.Text)
    End Sub
    Private Sub SelectModePaiement_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectModePaiement_btn.Click
        Dim FormSel As New SelecteurForm
        FormSel.TableName = "Mode_Payement"
        FormSel.FirstField = "Libelle"
        FormSel.SecondField = "delai"
        FormSel.FirstFieldVisible = True
        ' Both return fields are reset to empty before the dialog opens, so a non-empty value
        ' afterwards can only come from a choice made in it; an empty one leaves the current mode
        ' unchanged.
        FormSel.ReturnedFirstField = String.Empty
        FormSel.ReturnedSecondField = String.Empty

        FormSel.ShowDialog()

        If FormSel.ReturnedFirstField <> String.Empty Then
            ModePaiement_txt.Text = FormSel.ReturnedFirstField
        End If
    End Sub

    Private Sub ModePaiement_txt_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ModePaiement_txt.EditValueChanged
        ' calculer runs on every change of payment mode, before the cheque field is handled.
        calculer()
        ' The cheque number is editable only for the exact text "CHEQUE". Any other mode disables
        ' the box and clears it, so no stale number stays with a non-cheque payment.
        If ModePaiement_txt.Text = "CHEQUE" Then
            Num_chequeTextBoxX.Enabled = True
        Else
            Num_chequeTextBoxX.Enabled = False
            Num_chequeTextBoxX.Text = ""
        End If
    End Sub

    Private Sub Id_clientTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Id_clientTextBox.TextChanged

        ' The ID must be numeric, since CInt of non-numeric text throws here. An ID with no
        ' matching row leaves the previous client name in place.
        If Id_clientTextBox.Text <> "" Then
            Dim tabc As DataTable
            tabc = Tiers.GetTiersByID(CInt(Id_clientTextBox.Text))
            If tabc.Rows.Count > 0 Then
                nom_client_txt.text = tabc(0)("Nom")
            End If
        End If
    End Sub

    Private Sub GenererBL_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenererBL_btn.Click
        GenererEffet("Bon de livraison")
    End Sub
    Private Sub Ligne_VenteDataGridViewX_TabStopChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ligne_VenteDataGridViewX.TabStopChanged

    End Sub

    Private Sub SelectSourceDep_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectSourceDep_btn.Click
        Dim FormSel As New SelecteurForm
        FormSel.TableName = "DEPOT"
        FormSel.FirstField = "ID"
        FormSel.SecondField = "DEPCODE"
        FormSel.ThirdField = "DEPINTITULE"
        FormSel.FirstFieldVisible = False
        FormSel.ReturnedFirstField = String.Empty
        FormSel.ReturnedSecondField = String.Empty
        FormSel.ReturnedThirdField = String.Empty
        ' The filter fragment limits the list to depots that are active, not blocked and not under
        ' inventory; the destination selector uses the same filter.
        FormSel.Filtre = " AND  DEPISACTIF= 1  AND DEPISBLOQUE=0 AND DEPISINVENTAIRE=0 "
        FormSel.ShowDialog()

        If FormSel.ReturnedFirstField <> String.Empty Then
            ' Setting the ID box raises its TextChanged handler, which fills the depot code
            ' display.
            SOURCE_DEPID_txt.Text = FormSel.ReturnedFirstField
        End If
    End Sub

    Private Sub Select_DestDEP_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Select_DestDEP_btn.Click
        Dim FormSel As New SelecteurForm
        FormSel.TableName = "DEPOT"
        FormSel.FirstField = "ID"
        FormSel.SecondField = "DEPCODE"
        FormSel.ThirdField = "DEPINTITULE"
        FormSel.FirstFieldVisible = False
        FormSel.ReturnedFirstField = String.Empty
        FormSel.ReturnedSecondField = String.Empty
        FormSel.ReturnedThirdField = String.Empty
        FormSel.Filtre = " AND  DEPISACTIF= 1  AND DEPISBLOQUE=0 AND DEPISINVENTAIRE=0 "
        FormSel.ShowDialog()

        If FormSel.ReturnedFirstField <> String.Empty Then
            DEST_DEPID_txt.Text = FormSel.ReturnedFirstField
        End If
    End Sub

    Private Sub SOURCE_DEPID_txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SOURCE_DEPID_txt.TextChanged
        ' Clearing the ID clears the code. Otherwise the depot row is looked up and shows DEPCODE,
        ' or DEPINTITULE when DEPCODE is empty. Example: DEPCODE "D03" shows "D03", while DEPCODE
        ' "" with DEPINTITULE "Central" shows "Central". No row shows "".
        If SOURCE_DEPID_txt.Text = "" Then
            SOURCE_DEPCODE_txt.Text = ""
        Else
            SOURCE_DEPCODE_txt.Text = If(DEPOT.GetDEPOTByID(CInt(SOURCE_DEPID_txt.Text)).Rows.Count > 0, If(DEPOT.GetDEPOTByID(CInt(SOURCE_DEPID_txt.Text))(0)("DEPCODE") = "", DEPOT.GetDEPOTByID(CInt(SOURCE_DEPID_txt.Text))(0)("DEPINTITULE"), DEPOT.GetDEPOTByID(CInt(SOURCE_DEPID_txt.Text))(0)("DEPCODE")), "")

        End If
    End Sub

    Private Sub DEST_DEPID_txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DEST_DEPID_txt.TextChanged
        ' Same lookup as the source depot: DEPCODE, or DEPINTITULE when the code is empty, or ""
        ' when the ID matches no depot.
        If DEST_DEPID_txt.Text = "" Then
            DEST_DEPCODE_txt.Text = ""
        Else
            DEST_DEPCODE_txt.Text = If(DEPOT.GetDEPOTByID(CInt(DEST_DEPID_txt.Text)).Rows.Count > 0, If(DEPOT.GetDEPOTByID(CInt(DEST_DEPID_txt.Text))(0)("DEPCODE") = "", DEPOT.GetDEPOTByID(CInt(DEST_DEPID_txt.Text))(0)("DEPINTITULE"), DEPOT.GetDEPOTByID(CInt(DEST_DEPID_txt.Text))(0)("DEPCODE")), "")

        End If
    End Sub

    Private Sub SelectProd_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectProd_btn.Click
        Dim FormSel As New SelecteurForm

        FormSel.TableName = "STOCK"
        FormSel.FirstField = "ID"
        FormSel.SecondField = "Libelle"
        FormSel.ThirdField = "reference"
        FormSel.FirstFieldVisible = True
        FormSel.ReturnedFirstField = String.Empty
        FormSel.ReturnedSecondField = String.Empty
        FormSel.ShowDialog()
        Dim tab As DataTable
        ' The chosen ID is reloaded through Article.GetArticleByID, so the ID, label and
        ' description come from the article row, not from the selector's returned columns.
        If FormSel.ReturnedFirstField <> String.Empty Then
            tab = Article.GetArticleByID(CInt(FormSel.ReturnedFirstField))
            If tab.Rows.Count > 0 Then


                produt_id_txt.Text = tab(0)("ID")
                produit_txt.Text = tab(0)("libelle")

                ObservationTextBoxX.text = tab(0)("description")

            End If

        End If
    End Sub
    Private Sub SelectLot_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectLot_btn.Click
        ' The lot-managed check runs only for a real product (not "" and not "0"). With no product
        ' chosen the lot list still opens.
        If produt_id_txt.Text <> "" And produt_id_txt.Text <> "0" Then
            If Not Article.IsGererParLot(CInt(produt_id_txt.Text)) Then
                MsgBox("Cet article n'est pas géré par Lot. ", MsgBoxStyle.Critical)
                Exit Sub
            End If

        End If
        Dim FormSel As New SelecteurForm

        FormSel.TableName = "LOT"
        FormSel.FirstField = "ID"
        FormSel.SecondField = "CODELOT"
        FormSel.ThirdField = "DATEPEREMP"
        FormSel.QuartField = "QTE"
        FormSel.FirstFieldVisible = False
        FormSel.ReturnedFirstField = String.Empty
        FormSel.ReturnedSecondField = String.Empty

        FormSel.ReturnedThirdField = String.Empty
        ' With a product, lots tied to it or to no product are listed. With no product, only lots
        ' without a product are listed. Blocked lots are excluded in both cases.
        If produt_id_txt.Text <> "" Then
            FormSel.Filtre = " AND ( PRODID=" & CInt(produt_id_txt.Text) & " OR PRODID IS NULL ) AND BLOQUE = 0 "

        Else
            FormSel.Filtre = " AND ( PRODID IS NULL ) AND BLOQUE = 0 "

        End If
        FormSel.ShowDialog()


        If FormSel.ReturnedFirstField <> String.Empty Then
            ' Assigning LOTID_txt can raise its EditValueChanged handler below, which loads the
            ' code and dates. The lines after it set the code again and also fill the extra fields
            ' it does not touch.
            LOTID_txt.Text = FormSel.ReturnedFirstField


            CodeLot_txt.Text = FormSel.ReturnedSecondField
            Dim tabl As DataTable
            tabl = LOT.GetLotByID(CInt(LOTID_txt.Text))
            If tabl.Rows.Count > 0 Then
                DateProduction_dt.Value = tabl(0)("Date_prod")
                DateCongelation_dt.Value = tabl(0)("Date_congel")
                DateConditionnement_dt.Value = tabl(0)("Date_conditionnement")
                DateConsommation_dt.Value = tabl(0)("DATEPEREMP")

                ' Each text field takes its lot column, with a database null shown as an empty
                ' string.
                numero_conteneur_txt.text = If(IsDBNull(tabl(0)("fournisseur")), "", tabl(0)("fournisseur"))
                numero_sceau_txt.text = If(IsDBNull(tabl(0)("fournisseur_ar")), "", tabl(0)("fournisseur_ar"))
                MatriculeTextBoxX.text = If(IsDBNull(tabl(0)("adresse_fournisseur")), "", tabl(0)("adresse_fournisseur"))
                LibelleTextBoxX.text = If(IsDBNull(tabl(0)("adresse_fournisseur_ar")), "", tabl(0)("adresse_fournisseur_ar"))
                Libelle_TypeTextBoxX.text = If(IsDBNull(tabl(0)("pays_fournisseur")), "", tabl(0)("pays_fournisseur"))
                SerieTextBoxX.text = If(IsDBNull(tabl(0)("pays_fournisseur_ar")), "", tabl(0)("pays_fournisseur_ar"))

            End If
        End If

    End Sub
    Private Sub produt_id_txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles produt_id_txt.TextChanged
        Try
            ' When the ID matches no article, indexing row 0 throws, and the Catch shows the
            ' exception text instead of a product name.
            If produt_id_txt.Text = "" Then
                produit_txt.Text = ""
            Else
                produit_txt.Text = Article.GetArticleByID(CInt(produt_id_txt.Text))(0)("Libelle")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub LOTID_txt_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LOTID_txt.EditValueChanged
        Try
            ' An empty ID clears only the lot code; the date pickers keep their last values. An ID
            ' with no row changes nothing.
            If LOTID_txt.Text = "" Then
                CodeLot_txt.Text = ""
            Else
                Dim tab As DataTable
                tab = LOT.GetLotByID(CInt(LOTID_txt.Text))
                If tab.Rows.Count > 0 Then
                    CodeLot_txt.Text = tab(0)("CODELOT")
                    DateProduction_dt.Value = tab(0)("Date_prod")
                    DateCongelation_dt.Value = tab(0)("Date_congel")
                    DateConditionnement_dt.Value = tab(0)("Date_conditionnement")
                    DateConsommation_dt.Value = tab(0)("DATEPEREMP")

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub AddLot_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddLot_btn.Click
        ' When a product is set, it must be managed by lot before a new lot can be created. The
        ' creation privilege is checked after that.
        If produt_id_txt.Text <> "" Then
            If Not Article.IsGererParLot(CInt(produt_id_txt.Text)) Then
                MsgBox("Cet article n'est pas géré par Lot. ", MsgBoxStyle.Critical)
                Exit Sub
            End If

        End If

        If Test_Previlege(My.Settings.UserName, "PArticlesCreate") Then
            ' LotForm opens modally with Tag 0; nothing in this handler reads a result back from
            ' it.
            Dim frmLot As New LotForm With {.Tag = 0}
            frmLot.ShowDialog()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub
    Private Sub origin_id_txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles origin_id_txt.TextChanged
        ' The ID text goes to Effet.GetEffetByID as is, and the document number is shown, or ""
        ' when no row matches.
        If origin_id_txt.Text = "" Then
            doc_origin_numero_txt.Text = ""
        Else
            doc_origin_numero_txt.Text = If(Effet.GetEffetByID(origin_id_txt.Text).Rows.Count > 0, Effet.GetEffetByID(origin_id_txt.Text)(0)("num_effet"), "")
        End If
    End Sub

    Private Sub SelectOrigin_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectOrigin_btn.Click
        Dim FormSel As New SelecteurForm
        FormSel.TableName = "EFFET"
        FormSel.FirstField = "ID"
        FormSel.SecondField = "date_effet"
        FormSel.ThirdField = "type_effet"
        FormSel.QuartField = "num_effet"
        FormSel.FirstFieldVisible = False
        FormSel.ReturnedFirstField = String.Empty
        FormSel.ReturnedSecondField = String.Empty
        FormSel.ReturnedThirdField = String.Empty
        ' The filter limits the list to supplier orders and sorts them newest first by date.
        FormSel.Filtre = " AND  TYPE_EFFET= 'Commande fournisseur' ORDER BY date_effet DESC "
        FormSel.ShowDialog()

        If FormSel.ReturnedFirstField <> String.Empty Then
            origin_id_txt.Text = FormSel.ReturnedFirstField
        End If
    End Sub


End Class
