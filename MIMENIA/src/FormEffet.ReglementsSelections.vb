' Manages the payments, validation, document recovery and lookup pickers of a sales or purchase
' document form. Payments are added through a ReglementForm pre-filled from this document, and
' then calculer_verssement reloads them by piece ID to rebuild the paid and remaining totals from
' Net_payerDoubleInput. Picker buttons open SelecteurForm with a table, fields and filter, and
' copy the returned values into ID boxes. Those boxes' TextChanged handlers then look up the
' display name or depot code. IdTextBox is the shared key: payment reload, validation and preview
' all read it, and filling it shows the generate buttons.
Imports System.Data.SqlClient

Partial Public Class FormEffet
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub AjouterReg_btn_Click(sender As Object, e As EventArgs) Handles AjouterReg_btn.Click
        ' Runs only when the form's Tag is 1; otherwise the click does nothing.
        If Me.Tag = 1 Then
            Dim frmReglement As New ReglementForm
            frmReglement.MAX_MONTANT = Net_payerDoubleInput.Value
            ' Sets the direction from the document family and label. For VENTE, the four listed
            ' labels become an Encaissement and any other label a Decaissement. For ACHAT the rule
            ' is reversed: the three listed labels become a Decaissement and any other an
            ' Encaissement.
            If TYPEEFFET = "VENTE" Then
                Dim BondeEncaissemt As New List(Of String)
                BondeEncaissemt.Add("Bon de livraison")
                BondeEncaissemt.Add("Bon de retour fournisseur")
                BondeEncaissemt.Add("Cession fournie")
                BondeEncaissemt.Add("Facture de vente")

                If BondeEncaissemt.Contains(Type_effetLabel1.Text) Then
                    frmReglement.TYPE_REGLEMENT = "Encaissement"
                    frmReglement.Text = "Nouvel Encaissement"
                Else
                    frmReglement.TYPE_REGLEMENT = "Decaissement"
                    frmReglement.Text = "Nouveau Décaissement"
                End If
                frmReglement.Type_Tiers_txt.Text = "CLIENT"

            ElseIf TYPEEFFET = "ACHAT" Then
                If Type_effetLabel1.Text = "Bon de reception" Or Type_effetLabel1.Text = "Bon de retour client" Or Type_effetLabel1.Text = "Cession recue" Then
                    frmReglement.TYPE_REGLEMENT = "Decaissement"
                    frmReglement.Text = "Nouveau Décaissement"
                Else
                    frmReglement.TYPE_REGLEMENT = "Encaissement"
                    frmReglement.Text = "Nouvel Encaissement"
                End If
                frmReglement.Type_Tiers_txt.Text = "FOURNISSEUR"
            End If

            ' Copies the third party, piece number and ID and payment mode, so the payment is tied
            ' to this document through PIECE_ID.
            frmReglement.NomTiers_txt.Text = nom_client_txt.Text
            frmReglement.Code_Tiers_txt.Text = Id_clientTextBox.Text
            frmReglement.PieceTextBox.Text = Num_venteTextBox.Text
            frmReglement.PIECE_ID = IdTextBox.Text
            frmReglement.ModeComboBoxEx.Text = ModePaiement_txt.Text

            ' This cap replaces the net-to-pay value set earlier, so the dialog opens limited to
            ' what is still owed, and its amount is pre-filled with the same figure.
            frmReglement.MAX_MONTANT = ResteDoubleInput.Value

            ' Locks the third-party, unit and label controls, so the payment cannot be moved to
            ' another party or relabelled.
            frmReglement.SelectClient_btn.Enabled = False
            frmReglement.SelectFournisseur_btn.Enabled = False
            frmReglement.SelectUnite_btn.Enabled = False
            frmReglement.DoubleInput1.Value = ResteDoubleInput.Value
            frmReglement.LibelleTextBoxX.Text = "Reglement " & Type_effetLabel1.Text & " N° " & Num_venteTextBox.Text

            frmReglement.LibelleTextBoxX.ReadOnly = True
            frmReglement.Clear_btn.Enabled = False

            ' The dialog is modal. The totals are rebuilt only after it closes, so a saved payment
            ' shows at once.
            frmReglement.ShowDialog()
            calculer_verssement()
        End If

    End Sub

    Private Sub Ligne_VenteDataGridViewX_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Ligne_VenteDataGridViewX.CellContentClick

    End Sub
    Sub calculer_verssement()

        ' With no document ID there is nothing to load, and the previous grid and totals stay as
        ' they are.
        If IdTextBox.Text = "" Then Exit Sub
        Dim dt As New DataTable
        dt = ReglementModule.GetByPiece_ID(IdTextBox.Text)
        ' Clearing the columns before rebinding drops the columns of the previous table. The new
        ' table must contain ID and Montant columns, or the next lines fail.
        ReglementDataGridViewX.Columns.Clear()
        ReglementDataGridViewX.DataSource = dt

        ReglementDataGridViewX.Columns("ID").Visible = False

        Dim TotalMontant As Double = 0
        ' Sums absolute amounts, so sign does not matter. With a net of 1000 and payments of 300
        ' and -200, the total is 500 and the remainder is 500.
        For i = 0 To ReglementDataGridViewX.RowCount - 1
            TotalMontant = TotalMontant + Math.Abs(ReglementDataGridViewX("Montant", i).Value)

        Next

        PayementDoubleInput.Value = TotalMontant
        ResteDoubleInput.Value = Net_payerDoubleInput.Value - TotalMontant

    End Sub
    Private Sub DeleteReg_btn_Click(sender As Object, e As EventArgs) Handles DeleteReg_btn.Click
        ' Deletes the payment in the selected row by its hidden ID and then reloads the totals. On
        ' an error the message is shown and the grid is not refreshed.
        If ReglementDataGridViewX.RowCount > 0 Then
            If MsgBox(My.Settings.QuestionSuppression, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    ReglementModule.Supprimer(ReglementDataGridViewX.CurrentRow.Cells("ID").Value)
                    calculer_verssement()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click

        ' Manual refresh of the payment list and totals from the database.
        calculer_verssement()
    End Sub

    Private Sub ValiderSide_btn_Click(sender As Object, e As EventArgs) Handles ValiderSide_btn.Click

        Try
            ' The checkbox changes only when METTRE_VALIDER returns True. SQL errors and other
            ' errors are both shown as a message box.
            If Effet.METTRE_VALIDER(IdTextBox.Text, True) Then
                ValiderCheckBox.Checked = True
                MsgBox(My.Settings.OperationReussie)
            End If
        Catch ex1 As SqlException
            MsgBox(ex1.Message)
        Catch ex As Exception
            ' Handle all other exceptions.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Devalider_btn_Click(sender As Object, e As EventArgs) Handles Devalider_btn.Click

        Try
            ' Only the user name "Admin" may remove validation. Every other user gets the
            ' not-authorised message and nothing changes.
            If My.Settings.UserName = "Admin" Then
                If Effet.METTRE_VALIDER(IdTextBox.Text, False) Then
                    ValiderCheckBox.Checked = False
                    MsgBox(My.Settings.OperationReussie)
                End If

            Else
                MsgBox(My.Settings.NonAutorise, MsgBoxStyle.Critical)
            End If


        Catch ex1 As SqlException
            MsgBox(ex1.Message)
        Catch ex As Exception
            ' Handle all other exceptions.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Recuperer_btn_Click(sender As Object, e As EventArgs) Handles Recuperer_btn.Click

        ' Recovery applies only to delivery notes and sales invoices. Each of these needs its own
        ' add privilege before the dialog opens.
        If Type_effetLabel1.Text <> "Bon de livraison" And Type_effetLabel1.Text <> "Facture de vente" Then Exit Sub
        If Type_effetLabel1.Text = "Bon de livraison" Then

            If Not ProfilesModule.Test_Previlege(My.Settings.UserName, "PBonLivraisonAdd") Then
                MsgBox(My.Settings.NonAutorise)
                Exit Sub
            End If

        End If
        If Type_effetLabel1.Text = "Facture de vente" Then

            If Not ProfilesModule.Test_Previlege(My.Settings.UserName, "PFactureVenteAdd") Then
                MsgBox(My.Settings.NonAutorise)
                Exit Sub
            End If
        End If
        ' With Tag 1, recovery is allowed only while the line grid is empty, so lines are not
        ' pulled into a document that already has some.
        If Me.Tag = 1 And Ligne_VenteDataGridViewX.RowCount > 0 Then Exit Sub
        'Ajout Commande Client/Vente
        Dim Frm As New RecuperationForm
        Frm.TYPE_EFFET = TYPEEFFET

        Frm.Id_clientTextBox.Text = Id_clientTextBox.Text
        Frm.nom_client_txt.Text = nom_client_txt.Text

        ' Preselects the source documents to recover from: orders and proformas for a delivery
        ' note, delivery notes for an invoice.
        If Type_effetLabel1.Text = "Bon de livraison" Then
            Frm.CommandesClients_radio.Checked = True
            Frm.Proforma_radio.Checked = True
        End If

        If Type_effetLabel1.Text = "Facture de vente" Then
            Frm.BonLivraison_radio.Checked = True
        End If


        ' Gives the recovery dialog this form as its owner before it is shown modally.
        Frm.Owner = Me
        Frm.ShowDialog()

    End Sub

    Private Sub GenererFact_btn_Click(sender As Object, e As EventArgs) Handles GenererFact_btn.Click
        GenererEffet("Facture de vente")
    End Sub

    Private Sub Apercu_btn_Click(sender As Object, e As EventArgs) Handles Apercu_btn.Click
        If Me.Tag = 1 Then
            ' Preview uses the document type and ID, and only when Tag is 1.
            Apercu_Effet_frx(Type_effetLabel1.Text, IdTextBox.Text)
        End If
    End Sub


    Private Sub SelectModePaiement_btn_Click(sender As Object, e As EventArgs) Handles SelectModePaiement_btn.Click
        Dim SelectDialog As New SelecteurForm

        SelectDialog.TableName = "Mode_Payement"
        SelectDialog.FirstField = "Libelle"
        SelectDialog.SecondField = "delai"

        SelectDialog.FirstFieldVisible = True

        ' Resetting the returned fields means an empty value after the dialog closes signals that
        ' nothing was chosen. In that case the current mode is kept.
        SelectDialog.ReturnedFirstField = String.Empty
        SelectDialog.ReturnedSecondField = String.Empty

        SelectDialog.ShowDialog()


        If SelectDialog.ReturnedFirstField <> String.Empty Then
            ModePaiement_txt.Text = SelectDialog.ReturnedFirstField

        End If

    End Sub

    Private Sub ModePaiement_txt_EditValueChanged(sender As Object, e As EventArgs) Handles ModePaiement_txt.EditValueChanged

        ' Recalculates totals on every mode change. Only CHEQUE enables the cheque number; any
        ' other mode disables it and clears it, so no stale number remains.
        calculerTotaux()
        If ModePaiement_txt.Text = "CHEQUE" Then
            Num_chequeTextBoxX.Enabled = True
        Else
            Num_chequeTextBoxX.Enabled = False
            Num_chequeTextBoxX.Text = ""
        End If
    End Sub

    Private Sub Id_clientTextBox_TextChanged(sender As Object, e As EventArgs) Handles Id_clientTextBox.TextChanged

        ' Looks up the name for a non-empty ID. If no row is found, the previous name stays in
        ' place.
        If Id_clientTextBox.Text <> "" Then
            Dim dt As DataTable


            dt = Tiers.GetTiersByID(Id_clientTextBox.Text)
            If dt.Rows.Count > 0 Then


                nom_client_txt.Text = dt(0)("Nom")


            End If
        End If

    End Sub

    Private Sub GenererBL_btn_Click(sender As Object, e As EventArgs) Handles GenererBL_btn.Click
        GenererEffet("Bon de livraison")
    End Sub

    Private Sub idLivreur_txt_TextChanged(sender As Object, e As EventArgs) Handles idLivreur_txt.TextChanged

        If idLivreur_txt.Text <> "" Then
            Dim dt As DataTable


            ' Same lookup as for the client, filling the delivery person's name from the Tiers
            ' table.
            dt = Tiers.GetTiersByID(idLivreur_txt.Text)
            If dt.Rows.Count > 0 Then


                nom_livreur_txt.Text = dt(0)("Nom")


            End If
        End If
    End Sub

    Private Sub SelectLivreur_btn_Click(sender As Object, e As EventArgs) Handles SelectLivreur_btn.Click
        Dim SelectDialog As New SelecteurForm

        SelectDialog.TableName = "Tiers"
        SelectDialog.FirstField = "ID"
        SelectDialog.SecondField = "nom"
        SelectDialog.ThirdField = "Solde"
        SelectDialog.QuartField = "ville"
        SelectDialog.FirstFieldVisible = False

        SelectDialog.ReturnedFirstField = String.Empty
        SelectDialog.ReturnedSecondField = String.Empty
        SelectDialog.ReturnedThirdField = String.Empty
        Dim Type_tt As String
        Type_tt = "LIVREUR"
        ' Restricts the picker to Tiers rows whose type is LIVREUR, and fills both the ID and the
        ' name on selection.
        SelectDialog.Filtre = " AND ( TypeTiers='" & Type_tt & "' ) "


        SelectDialog.ShowDialog()


        If SelectDialog.ReturnedFirstField <> String.Empty Then
            idLivreur_txt.Text = SelectDialog.ReturnedFirstField
            nom_livreur_txt.Text = SelectDialog.ReturnedSecondField

        End If
    End Sub

    Private Sub SelectSourceDep_btn_Click(sender As Object, e As EventArgs) Handles SelectSourceDep_btn.Click
        Dim SelectDialog As New SelecteurForm

        SelectDialog.TableName = "DEPOT"
        SelectDialog.FirstField = "ID"
        SelectDialog.SecondField = "DEPCODE"
        SelectDialog.ThirdField = "DEPINTITULE"

        SelectDialog.FirstFieldVisible = False

        SelectDialog.ReturnedFirstField = String.Empty
        SelectDialog.ReturnedSecondField = String.Empty
        SelectDialog.ReturnedThirdField = String.Empty


        ' Only active depots that are neither blocked nor under inventory can be chosen. Setting
        ' the ID triggers the depot code lookup.
        SelectDialog.Filtre = " AND  DEPISACTIF= 1  AND DEPISBLOQUE=0 AND DEPISINVENTAIRE=0 "

        SelectDialog.ShowDialog()


        If SelectDialog.ReturnedFirstField <> String.Empty Then
            SOURCE_DEPID_txt.Text = SelectDialog.ReturnedFirstField

        End If
    End Sub

    Private Sub Select_DestDEP_btn_Click(sender As Object, e As EventArgs) Handles Select_DestDEP_btn.Click
        Dim SelectDialog As New SelecteurForm

        SelectDialog.TableName = "DEPOT"
        SelectDialog.FirstField = "ID"
        SelectDialog.SecondField = "DEPCODE"

        SelectDialog.ThirdField = "DEPINTITULE"

        SelectDialog.FirstFieldVisible = False

        SelectDialog.ReturnedFirstField = String.Empty
        SelectDialog.ReturnedSecondField = String.Empty
        SelectDialog.ReturnedThirdField = String.Empty


        ' Same depot filter as the source picker; the chosen ID fills the destination box and
        ' triggers its code lookup.
        SelectDialog.Filtre = " AND  DEPISACTIF= 1  AND DEPISBLOQUE=0 AND DEPISINVENTAIRE=0 "

        SelectDialog.ShowDialog()


        If SelectDialog.ReturnedFirstField <> String.Empty Then
            DEST_DEPID_txt.Text = SelectDialog.ReturnedFirstField

        End If
    End Sub

    Private Sub SOURCE_DEPID_txt_TextChanged(sender As Object, e As EventArgs) Handles SOURCE_DEPID_txt.TextChanged

        ' Clears the code when the ID is empty. Otherwise the code is taken from the first
        ' matching depot, or set to empty when no depot matches; If() reads row 0 only when rows
        ' exist.
        If SOURCE_DEPID_txt.Text = "" Then
            SOURCE_DEPCODE_txt.Text = ""
        Else

            SOURCE_DEPCODE_txt.Text = If(DEPOT.GetDEPOTByID(SOURCE_DEPID_txt.Text).Rows.Count > 0, DEPOT.GetDEPOTByID(SOURCE_DEPID_txt.Text)(0)("DEPCODE"), "")
        End If
    End Sub

    Private Sub DEST_DEPID_txt_TextChanged(sender As Object, e As EventArgs) Handles DEST_DEPID_txt.TextChanged
        If DEST_DEPID_txt.Text = "" Then
            DEST_DEPCODE_txt.Text = ""
        Else

            ' Same rule as the source depot, applied to the destination ID and code.
            DEST_DEPCODE_txt.Text = If(DEPOT.GetDEPOTByID(DEST_DEPID_txt.Text).Rows.Count > 0, DEPOT.GetDEPOTByID(DEST_DEPID_txt.Text)(0)("DEPCODE"), "")
        End If
    End Sub

    Private Sub pos_session_id_txt_TextChanged(sender As Object, e As EventArgs) Handles pos_session_id_txt.TextChanged

        ' The field changes only for non-empty text, so clearing the box leaves the previous
        ' session ID in the field.
        If pos_session_id_txt.Text <> "" Then
            pos_session_id = pos_session_id_txt.Text
        End If

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Fills id_article on each line where it is Nothing, DBNull or empty text, and where the
        ' unite value matches an article barcode. Example: a line with unite "123" and no article
        ' takes the ID of the first article found for "123"; lines that already have an article
        ' are left alone.
        For i = 0 To Ligne_VenteDataGridViewX.Rows.Count - 1

            If (Not (Not IsNothing(Ligne_VenteDataGridViewX("id_article", i).Value) AndAlso Not IsDBNull(Ligne_VenteDataGridViewX("id_article", i).Value)) OrElse Ligne_VenteDataGridViewX("id_article", i).Value.ToString() = "") And
   Article.GetByBARCODE(Ligne_VenteDataGridViewX("unite", i).Value.ToString(), "-111111111").Rows.Count > 0 Then
                Ligne_VenteDataGridViewX("id_article", i).Value = Article.GetByBARCODE(Ligne_VenteDataGridViewX("unite", i).Value, "-111111111")(0)("ID").ToString()
            End If
        Next

    End Sub

    Private Sub IdTextBox_TextChanged(sender As Object, e As EventArgs) Handles IdTextBox.TextChanged
        ' Shows the conversion buttons for the current type once the document has an ID. A
        ' delivery note can make an invoice, an invoice can make a delivery note, and an order can
        ' make both. Buttons are never hidden here.
        If IdTextBox.Text <> "" Then
            If Type_effetLabel1.Text = "Bon de livraison" Then

                GenererFact_btn.Visible = True
            End If
            If Type_effetLabel1.Text = "Facture de vente" Then

                GenererBL_btn.Visible = True
            End If
            If Type_effetLabel1.Text = "Commande client" Then

                GenererFact_btn.Visible = True
                GenererBL_btn.Visible = True
            End If
        End If
    End Sub
End Class
