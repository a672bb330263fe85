''' <summary>
''' Edits one user account: a name, password, function and a long set of permission check boxes. The
''' form's Tag selects the mode, with 0 creating a new user and 1 modifying the user whose Id is
''' shown. On load in creation mode every permission box starts unchecked, and two buttons clear or
''' tick all boxes at once. Saving hands the text fields and each box's state to UserClass, then
''' shows a success message and closes. On failure the form stays open.
''' </summary>
Public Class UtilisateurForm

 
    Private Sub Enregistrer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enregistrer_btn.Click
        Try
            If Me.Tag = 0 Then
                ' Arguments are positional, so their order must match the parameter list of
                ' UserClass.Creer exactly. A permission box added to the form has to be inserted
                ' at the same position here and in the Modifer call below. A False result exits
                ' without a message and leaves the form open with the user's entries intact.
                If Not UserClass.Creer(NomTextBoxX.Text, MotdepasseTextBoxX.Text, FonctionTextBoxX.Text, PEntrepriseCheckBox.Checked, PNumerotationCheckBox.Checked, PUsersListeCheckBox.Checked, PUsersCreateCheckBox.Checked, PUsersEditCheckBox.Checked, PUsersDeleteCheckBox.Checked, PArticlesListeCheckBox.Checked, PArticlesCreateCheckBox.Checked, PArticlesEditCheckBox.Checked, PArticlesDeleteCheckBox.Checked, PFournisseursListeCheckBox.Checked, PFournisseursCreateCheckBox.Checked, PFournisseursEditCheckBox.Checked, PFournisseursDeleteCheckBox.Checked, PFournisseursEtatCheckBox.Checked, PClientsListeCheckBox.Checked, PClientsCreateCheckBox.Checked, PClientsEditCheckBox.Checked, PClientsDeleteCheckBox.Checked, PClientsEtatCheckBox.Checked, PORsListeCheckBox.Checked, PORCreateCheckBox.Checked, PReglementsListeCheckBox.Checked, PReglementsCreateCheckBox.Checked, PReglementsDeleteCheckBox.Checked, PComptesListeCheckBox.Checked, PComptesCreateCheckBox.Checked, PComptesEditCheckBox.Checked, PComptesDeleteCheckBox.Checked, PAchatsListeCheckBox.Checked, PAchatsEtatCheckBox.Checked, PAchatsCreateCheckBox.Checked, PAchatsEditCheckBox.Checked, PAchatsDeleteCheckBox.Checked, PVentesListeCheckBox.Checked, PVentesEtatCheckBox.Checked, PVentesCreateCheckBox.Checked, PVentesEditCheckBox.Checked, PVentesDeleteCheckBox.Checked, PStatistiquesCheckBox.Checked, POREditCheckBox.Checked, PBonCommandeAddCheckBox.Checked, PBonCommandeListeCheckBox.Checked, PProformaAddCheckBox.Checked, PProformaListeCheckBox.Checked, PBonLivraisonAddCheckBox.Checked, PBonLivraisonListeCheckBox.Checked, PFactureVenteAddCheckBox.Checked, PFactureVenteListeCheckBox.Checked, PCessionVenteAddCheckBox.Checked, PCessionVenteListeCheckBox.Checked, PSortieAddCheckBox.Checked, PSortieListeCheckBox.Checked, PUnitesListeCheckBox.Checked, PUnitesCreateCheckBox.Checked, PUnitesEditCheckBox.Checked, PUnitesDeleteCheckBox.Checked, PUnitesEtatCheckBox.Checked, PComptoirConsulte_Check.Checked, PTaille_check.Checked, PArticleInventaireConsulte_check.Checked, PArticleInventaireAdd_check.Checked ,  PproductionConsulte_check.Checked ,PproductionAdd_check.Checked , PproductionEdit_Check.Checked , PproductionDelete_Check.Checked , PproductionProduire_Check.Checked) Then Exit Sub
            ElseIf Me.Tag = 1 Then
                ' Modifer receives the Id text first, then the same field and check box sequence
                ' used for Creer, in the same order.
                If Not UserClass.Modifer(IdTextBoxX.Text, NomTextBoxX.Text, MotdepasseTextBoxX.Text, FonctionTextBoxX.Text, PEntrepriseCheckBox.Checked, PNumerotationCheckBox.Checked, PUsersListeCheckBox.Checked, PUsersCreateCheckBox.Checked, PUsersEditCheckBox.Checked, PUsersDeleteCheckBox.Checked, PArticlesListeCheckBox.Checked, PArticlesCreateCheckBox.Checked, PArticlesEditCheckBox.Checked, PArticlesDeleteCheckBox.Checked, PFournisseursListeCheckBox.Checked, PFournisseursCreateCheckBox.Checked, PFournisseursEditCheckBox.Checked, PFournisseursDeleteCheckBox.Checked, PFournisseursEtatCheckBox.Checked, PClientsListeCheckBox.Checked, PClientsCreateCheckBox.Checked, PClientsEditCheckBox.Checked, PClientsDeleteCheckBox.Checked, PClientsEtatCheckBox.Checked, PORsListeCheckBox.Checked, PORCreateCheckBox.Checked, PReglementsListeCheckBox.Checked, PReglementsCreateCheckBox.Checked, PReglementsDeleteCheckBox.Checked, PComptesListeCheckBox.Checked, PComptesCreateCheckBox.Checked, PComptesEditCheckBox.Checked, PComptesDeleteCheckBox.Checked, PAchatsListeCheckBox.Checked, PAchatsEtatCheckBox.Checked, PAchatsCreateCheckBox.Checked, PAchatsEditCheckBox.Checked, PAchatsDeleteCheckBox.Checked, PVentesListeCheckBox.Checked, PVentesEtatCheckBox.Checked, PVentesCreateCheckBox.Checked, PVentesEditCheckBox.Checked, PVentesDeleteCheckBox.Checked, PStatistiquesCheckBox.Checked, POREditCheckBox.Checked, PBonCommandeAddCheckBox.Checked, PBonCommandeListeCheckBox.Checked, PProformaAddCheckBox.Checked, PProformaListeCheckBox.Checked, PBonLivraisonAddCheckBox.Checked, PBonLivraisonListeCheckBox.Checked, PFactureVenteAddCheckBox.Checked, PFactureVenteListeCheckBox.Checked, PCessionVenteAddCheckBox.Checked, PCessionVenteListeCheckBox.Checked, PSortieAddCheckBox.Checked, PSortieListeCheckBox.Checked, PUnitesListeCheckBox.Checked, PUnitesCreateCheckBox.Checked, PUnitesEditCheckBox.Checked, PUnitesDeleteCheckBox.Checked, PUnitesEtatCheckBox.Checked, PComptoirConsulte_Check.Checked, PTaille_check.Checked, PArticleInventaireConsulte_check.Checked, PArticleInventaireAdd_check.Checked ,  PproductionConsulte_check.Checked ,PproductionAdd_check.Checked , PproductionEdit_Check.Checked , PproductionDelete_Check.Checked , PproductionProduire_Check.Checked) Then Exit Sub

            End If
            ' Reached only when the save returned True, so the form closes only after a
            ' successful call.
            MsgBox(My.Settings.OperationReussie)
            ' A Tag other than 0 or 1 skips both calls and still reaches the success message and
            ' Close, with nothing saved.
            Me.Close()
        Catch ex As Exception
            ' Any exception raised while saving is shown as its message text, and the form stays
            ' open so the entries can be corrected and saved again.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs once when the form first appears, after the caller has set Tag.
    ''' </summary>
    Private Sub UtilisateurForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' In creation mode a new user starts with no permissions, whatever the designer defaults
        ' are. In modification mode the boxes keep whatever state they have when the form loads.
        If Me.Tag = 0 Then
            ' This walk reaches only GroupBoxes placed directly on the form, one level deep. Check
            ' boxes inside a GroupBox that sits in a FlowLayoutPanel are not visited by this loop.
            For Each ctrl As Control In Me.Controls
                If TypeOf ctrl Is GroupBox Then
                    For Each ct As Control In ctrl.Controls
                        If TypeOf ct Is CheckBox Then
                            CType(ct, CheckBox).Checked = False
                        End If
                    Next
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Clears every check box found in a GroupBox that is a direct child of a FlowLayoutPanel
    ''' placed on the form. Boxes nested any deeper, or GroupBoxes sitting directly on the form, are
    ''' not reached. Nothing is saved until the save button is clicked.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is FlowLayoutPanel Then
                For Each c As Control In ctrl.Controls
                    If TypeOf c Is GroupBox Then
                        For Each ct As Control In c.Controls
                            If TypeOf ct Is CheckBox Then
                                CType(ct, CheckBox).Checked = False
                            End If
                        Next
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Mirrors the clearing walk but ticks each box, granting every permission it can reach in one
    ''' click. As with clearing, the change only takes effect through a later save.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is FlowLayoutPanel Then
                For Each c As Control In ctrl.Controls
                    If TypeOf c Is GroupBox Then
                        For Each ct As Control In c.Controls
                            If TypeOf ct Is CheckBox Then
                                CType(ct, CheckBox).Checked = True
                            End If
                        Next
                    End If
                Next
            End If
        Next
    End Sub


End Class
