''' <summary>
''' Records a payment or receipt against an account, steered by the public fields TYPE_REGLEMENT,
''' MAX_MONTANT and PIECE_ID, which the handlers read. On load, when Tag is 0, the account and
''' payment mode are prefilled from the DEFAULTCOMPTE and DEFAULTMODEPAI parameters. The select
''' buttons open SelecteurForm dialogs over Tiers, Mode_Payement, Depence and Compte and copy the
''' chosen values into the form's fields. Saving validates the inputs, then writes one entry through
''' ReglementModule.Creer, or two entries in one transaction for a "VIREMENT DE FOND", and closes
''' the form once that succeeds.
''' </summary>
Public Class ReglementForm

    ''' <summary>
    ''' Chooses the save path and the debit/credit display: "VIREMENT DE FOND" makes a two-account
    ''' transfer, "Encaissement" saves with sign 1, and any other value saves with sign -1.
    ''' </summary>
    Public TYPE_REGLEMENT As String
    ''' <summary>
    ''' Upper amount that triggers a beep in DoubleInput1_ValueChanged; the default 0 turns that
    ''' warning off.
    ''' </summary>
    Public MAX_MONTANT As Double = 0
    ''' <summary>
    ''' Passed unchanged into every ReglementModule.Creer call, so each saved entry carries the same
    ''' piece reference.
    ''' </summary>
    Public PIECE_ID As String = ""
    Private Sub ReglementForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Defaults are filled only when Tag is 0, so a form opened with another Tag keeps the
        ' account and mode it was given.
        If Me.Tag = 0 Then
            ' The parameter's string value is a label, looked up in the accounts; an unknown label
            ' returns no rows and the combo is left as is.
            Dim CDT = CompteModule.GetByLibelle(Parametre.GetByDESIGPAR("DEFAULTCOMPTE")(0)("VALPAR_STRING"))
            If CDT.Rows.Count > 0 Then
                CompteComboBoxEx.Text = CDT(0)("Libelle")
            End If


            ' Same lookup for the payment mode, driven by the DEFAULTMODEPAI parameter.
            Dim MPT = ModePaiementModule.GetByLibelle(Parametre.GetByDESIGPAR("DEFAULTMODEPAI")(0)("VALPAR_STRING"))
            If MPT.Rows.Count > 0 Then
                ModeComboBoxEx.Text = MPT(0)("Libelle")
            End If
        End If
    End Sub

    Private Sub Enregistrer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enregistrer_btn.Click
        Try

            ' Checks run in order and each one stops at the first missing field, so only one
            ' message is shown per click.
            If CompteComboBoxEx.Text = "" Then
                MsgBox("Vous devez Choisir un Compte", MsgBoxStyle.Critical, "Champ Obligatoire")
                Return
            End If
            ' Only a transfer needs a destination account; the other types never read
            ' CompteVers_txt.
            If TYPE_REGLEMENT = "VIREMENT DE FOND" Then
                If CompteVers_txt.Text = "" Then
                    MsgBox("Vous devez Choisir un Compte de distination ", MsgBoxStyle.Critical, "Champ Obligatoire")
                    Return

                End If
            End If
            If DoubleInput1.Value <= 0 Then
                MsgBox("Le montant doit être supérieur à Zéro ", MsgBoxStyle.Critical, "Champ Obligatoire")
                Return
            End If
            If ModeComboBoxEx.Text = "" Then
                MsgBox("Vous devez Choisir un Mode de paiement", MsgBoxStyle.Critical, "Champ Obligatoire")
                Return
            End If
            If TYPE_REGLEMENT <> "VIREMENT DE FOND" Then
                ' The sign is 1 only for "Encaissement"; for example TYPE_REGLEMENT "Decaissement"
                ' and amount 250 are saved with sign -1 and 250.
                Dim reg_id = ReglementModule.Creer(TYPE_REGLEMENT, Date_RDateTimePicker.Value, CompteComboBoxEx.Text, LibelleTextBoxX.Text, PieceTextBox.Text, NomTiers_txt.Text, ModeComboBoxEx.Text, RefTextBoxX.Text, Code_Tiers_txt.Text, RemarqueTextBoxX.Text, "", "", TypeDepence_ID_txt.Text, PIECE_ID, If(TYPE_REGLEMENT = "Encaissement", 1, -1), DoubleInput1.Value, My.MySettings.Default.UserName)
                ' A result of -1 ends the save here, so the form stays open for correction.
                If reg_id = -1 Then Return

                ' The deposit slip preview needs a saved id and a chosen third party, and is
                ' opened only when the direct_print_bon_versement setting is on.
                If (reg_id > 0 And Code_Tiers_txt.Text <> "" And TYPE_REGLEMENT <> "VIREMENT DE FOND" And My.MySettings.Default.direct_print_bon_versement) Then
                    ReglementModule.Apercu_BonVersement(reg_id.ToString(), Code_Tiers_txt.Text)
                End If
            Else
                ' A transfer is saved as two entries with the same amount, date and label: an
                ' Encaissement (sign 1) on the destination account, then a Decaissement (sign -1)
                ' on the source account, in one transaction: if either fails, neither is kept.
                Dim tr As SqlClient.SqlTransaction = Principale.con.BeginTransaction("VirementTransaction")
                ' OrElse stops after a failed Encaissement, so the Decaissement is not attempted;
                ' both calls pass tr so they join the same transaction.
                If ReglementModule.Creer("Encaissement", Date_RDateTimePicker.Value, CompteVers_txt.Text, LibelleTextBoxX.Text, PieceTextBox.Text, NomTiers_txt.Text, ModeComboBoxEx.Text, RefTextBoxX.Text, Code_Tiers_txt.Text, RemarqueTextBoxX.Text, "", "", TypeDepence_ID_txt.Text, PIECE_ID, 1, DoubleInput1.Value, My.MySettings.Default.UserName, tr) = -1 OrElse
                   ReglementModule.Creer("Decaissement", Date_RDateTimePicker.Value, CompteComboBoxEx.Text, LibelleTextBoxX.Text, PieceTextBox.Text, NomTiers_txt.Text, ModeComboBoxEx.Text, RefTextBoxX.Text, Code_Tiers_txt.Text, RemarqueTextBoxX.Text, "", "", TypeDepence_ID_txt.Text, PIECE_ID, -1, DoubleInput1.Value, My.MySettings.Default.UserName, tr) = -1 Then
                    tr.Rollback()
                    Return
                End If
                tr.Commit()
            End If

            ' The form closes only after every save succeeded. On a failed save or an exception the
            ' message is shown and the entries stay editable.
            Me.Close()
        Catch ex As Exception

            ' Any exception is reported as its message and the form stays open.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DoubleInput1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoubleInput1.ValueChanged
        ' The cap is rounded to two decimals first: with MAX_MONTANT 100.004 the cap is 100.00, so
        ' entering 100.01 beeps. The beep only warns; the value is kept.
        If Me.DoubleInput1.Value > Math.Round(Me.MAX_MONTANT, 2) And Me.MAX_MONTANT <> 0 Then
            Beep()
        End If
        ' Receipts show the amount in the debit box and payments in the credit box; for any other
        ' type both boxes keep their current values.
        If TYPE_REGLEMENT = "Encaissement" Then
            DebitDoubleInput.Value = DoubleInput1.Value
            CreditDoubleInput.Value = 0
        Else
            If TYPE_REGLEMENT = "Decaissement" Then
                DebitDoubleInput.Value = 0
                CreditDoubleInput.Value = DoubleInput1.Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears the third party together with its type, so no stale code is passed to Creer or used
    ''' to print the slip.
    ''' </summary>
    Private Sub Clear_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clear_btn.Click
        NomTiers_txt.Text = ""
        Code_Tiers_txt.Text = ""
        Type_Tiers_txt.Text = ""
    End Sub

    Private Sub SelectClient_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectClient_btn.Click
        Dim f As New SelecteurForm
        f.TableName = "Tiers"
        f.FirstField = "ID"
        f.SecondField = "nom"
        f.ThirdField = "adresse"
        f.QuartField = "Solde"
        f.FirstFieldVisible = False
        ' Both returned fields are emptied before the dialog opens, so closing it without a choice
        ' leaves the form's fields untouched.
        f.ReturnedFirstField = String.Empty
        f.ReturnedSecondField = String.Empty
        ' Limits the list to clients; the supplier and unit buttons below differ only in this
        ' filter and in the type written to Type_Tiers_txt.
        f.Filtre = " AND ( TypeTiers='CLIENT' ) "
        f.ShowDialog()
        Dim newValueFirst As String = f.ReturnedFirstField
        Dim newValueSecond As String = f.ReturnedSecondField
        ' A choice is detected by a non-empty first field, the hidden ID, which becomes the
        ' third-party code.
        If newValueFirst <> String.Empty Then
            Code_Tiers_txt.Text = f.ReturnedFirstField
            NomTiers_txt.Text = f.ReturnedSecondField
            Type_Tiers_txt.Text = "CLIENT"
        End If
    End Sub
    Private Sub SelectFournisseur_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectFournisseur_btn.Click
        Dim f As New SelecteurForm
        f.TableName = "Tiers"
        f.FirstField = "ID"
        f.SecondField = "nom"
        f.ThirdField = "adresse"
        f.QuartField = "Solde"
        f.FirstFieldVisible = False
        f.ReturnedFirstField = String.Empty
        f.ReturnedSecondField = String.Empty
        f.Filtre = " AND ( TypeTiers='FOURNISSEUR' ) "
        f.ShowDialog()
        Dim newValueFirst As String = f.ReturnedFirstField
        Dim newValueSecond As String = f.ReturnedSecondField
        If newValueFirst <> String.Empty Then
            Code_Tiers_txt.Text = f.ReturnedFirstField
            NomTiers_txt.Text = f.ReturnedSecondField
            Type_Tiers_txt.Text = "FOURNISSEUR"
        End If
    End Sub
    Private Sub SelectUnite_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectUnite_btn.Click
        Dim f As New SelecteurForm
        f.TableName = "Tiers"
        f.FirstField = "ID"
        f.SecondField = "nom"
        f.ThirdField = "adresse"
        f.QuartField = "Solde"
        f.FirstFieldVisible = False
        f.ReturnedFirstField = String.Empty
        f.ReturnedSecondField = String.Empty
        f.Filtre = " AND ( TypeTiers='UNITE' ) "
        f.ShowDialog()
        Dim newValueFirst As String = f.ReturnedFirstField
        Dim newValueSecond As String = f.ReturnedSecondField
        If newValueFirst <> String.Empty Then
            Code_Tiers_txt.Text = f.ReturnedFirstField
            NomTiers_txt.Text = f.ReturnedSecondField
            Type_Tiers_txt.Text = "UNITE"
        End If
    End Sub

    Private Sub SelectModePaiement_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectModePaiement_btn.Click
        Dim f As New SelecteurForm
        f.TableName = "Mode_Payement"
        f.FirstField = "Libelle"
        f.SecondField = "delai"
        ' Here the visible first field is the mode label itself, and it alone is copied to the
        ' combo.
        f.FirstFieldVisible = True
        f.ReturnedFirstField = String.Empty
        f.ReturnedSecondField = String.Empty
        f.ShowDialog()
        Dim newValueFirst As String = f.ReturnedFirstField
        Dim newValueSecond As String = f.ReturnedSecondField
        If newValueFirst <> String.Empty Then
            ModeComboBoxEx.Text = f.ReturnedFirstField
        End If

    End Sub

    Private Sub SelectTypeDepence_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectTypeDepence_btn.Click
        Dim f As New SelecteurForm
        f.TableName = "Depence"
        f.FirstField = "id"
        f.SecondField = "type"

        f.FirstFieldVisible = False

        f.ReturnedFirstField = String.Empty
        f.ReturnedSecondField = String.Empty
        f.ShowDialog()
        Dim newValueFirst As String = f.ReturnedFirstField
        Dim newValueSecond As String = f.ReturnedSecondField
        If newValueFirst <> String.Empty Then
            ' The id is kept in a text box because Creer takes TypeDepence_ID_txt.Text; the label
            ' field only shows the choice.
            TypeDepence_ID_txt.Text = f.ReturnedFirstField
            Type_Depence_Libelle_txt.Text = f.ReturnedSecondField
        End If
    End Sub

    Private Sub SelectCompte_txt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectCompte_txt.Click
        Dim f As New SelecteurForm
        f.TableName = "Compte"
        ' The balance is the first field and the label the second: a non-empty balance marks a
        ' choice, while the label fills the combo.
        f.FirstField = "Solde"
        f.SecondField = "Libelle"

        f.FirstFieldVisible = False

        f.ReturnedFirstField = String.Empty
        f.ReturnedSecondField = String.Empty
        f.ShowDialog()
        Dim newValueFirst As String = f.ReturnedFirstField
        Dim newValueSecond As String = f.ReturnedSecondField
        If newValueFirst <> String.Empty Then
            CompteComboBoxEx.Text = f.ReturnedSecondField

        End If
    End Sub

    Private Sub CompteComboBoxEx_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompteComboBoxEx.TextChanged

    End Sub

    Private Sub Sortir_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sortir_btn.Click
        ' Closing by this button asks for confirmation; nothing entered is saved.
        If MsgBox("Voulez-vous Fermer la fenetre", MsgBoxStyle.YesNo, "Ferméture de la fenêtre") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub SelectCompteVers_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectCompteVers_btn.Click
        Dim f As New SelecteurForm
        f.TableName = "Compte"
        f.FirstField = "Solde"
        f.SecondField = "Libelle"

        f.FirstFieldVisible = False
        f.ReturnedFirstField = String.Empty
        f.ReturnedSecondField = String.Empty
        ' The source account is filtered out so a transfer cannot go to itself; single quotes in
        ' its label are doubled to keep the SQL literal intact, as A'B becomes A''B.
        f.Filtre = " AND LIBELLE <> '" & Replace(CompteComboBoxEx.Text, "'", "''") & "' "
        f.ShowDialog()

        ' The destination label goes into CompteVers_txt, which the transfer's Encaissement uses
        ' as its account.
        If f.ReturnedFirstField <> String.Empty Then
            CompteVers_txt.Text = f.ReturnedSecondField
        End If
    End Sub

End Class
