' Loads, saves and settles one stock or sales document (an "effet") together with its article
' lines, the components each line consumes and the payments recorded against it. Me.Tag carries
' the mode: 0 for a new document and 1 once it has an id in IdTextBox, and most actions check it
' before touching the database. Consommations_Grid rows point back to their article line through
' LIGNE_INDEX, which holds the 1-based position of that line in Ligne_VenteDataGridViewX, so
' deleting a line has to renumber both grids. Saving sends every header field and both grids to
' Effet.Creer or Effet.Modifier, while calculer_verssement rebuilds the paid and remaining amounts
' from the stored payments.
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar
Imports System.Data.SqlClient

Partial Public Class FormEffetProduction
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub FormEffet_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' If this call throws, the message is shown and End stops the whole application before any
        ' form setup runs.
        Try

            rc2.LIRE_CLE()

        Catch ex As Exception
            MsgBox(ex.Message)
            End
        End Try

        ' A new document gets its next number from the document type shown in Type_effetLabel1.
        ' Validation stays disabled until a first save gives it an id.
        If Me.Tag = 0 Then
            'nouveau
            Num_venteTextBox.Text = Numerotation.GetNumEffet(Type_effetLabel1.Text)
            Date_effetDateTimePicker.Value = Now
            ValiderSide_btn.Enabled = False

            ' A non-empty global MODE_PAYEMENT takes precedence. Otherwise the DEFAULTMODEPAI
            ' parameter row must exist, and its string value is looked up as a payment-mode label,
            ' leaving the field empty if no mode matches.
            If MODE_PAYEMENT <> "" Then
                ModePaiement_txt.Text = MODE_PAYEMENT
            Else
                Dim table = ModePaiementModule.GetByLibelle(Parametre.GetByDESIGPAR("DEFAULTMODEPAI")(0)("VALPAR_STRING"))
                If table.Rows.Count > 0 Then
                    ModePaiement_txt.Text = table(0)("Libelle")
                End If
            End If
        End If

        ' For a saved document, each stored consumption row is appended back in its original
        ' order, keeping its LIGNE_INDEX link to the article line.
        If Me.Tag = 1 Then
            ' The saved components go back into their grid, column by column.
            For Each l As DataRow In Effet.Get_Ligne_Effet_Consommation_ByEFFETID(IdTextBox.Text).Rows
                With Consommations_Grid.Rows(Consommations_Grid.Rows.Add())
                    .Cells("numero").Value = l("num")
                    .Cells("LIGNE_INDEX").Value = l("LIGNE_INDEX")
                    .Cells("IDArticleConsommation").Value = l("id_article")
                    .Cells("referenceConsommation").Value = l("reference")
                    .Cells("designationConsommation").Value = l("Designation")
                    .Cells("QteConsommation").Value = l("Quantite")
                    .Cells("PMPConsommation").Value = l("PMP")
                    .Cells("TotalConsommation").Value = l("montant_ht")
                End With
            Next
            ' Paid and remaining amounts come from the payments table, not from the values loaded
            ' with the document.
            calculer_verssement()
            ' A validated document can only be devalidated: saving and validating again are both
            ' locked.
            ValiderSide_btn.Enabled = Not ValiderCheckBox.Checked
            Enregistrer_btn.Enabled = Not ValiderCheckBox.Checked
            Devalider_btn.Enabled = ValiderCheckBox.Checked

        End If
        Me.Text = Type_effetLabel1.Text & " N° " & Num_venteTextBox.Text

        ' The observation configured for the document type, when non-empty, replaces the label
        ' shown for the third party.
        Tiers_lbl.Text = If(Effet_Type.Get_Observation(Type_effetLabel1.Text) <> "", Effet_Type.Get_Observation(Type_effetLabel1.Text), Tiers_lbl.Text)
        ' When the numero_bon_modifiable parameter bit is set, the user may type the document
        ' number instead of keeping the generated one.
        If Parametre.GetByDESIGPAR("numero_bon_modifiable")(0)("VALPAR_BIT") Then
            Num_venteTextBox.Enabled = True
            Num_venteTextBox.ReadOnly = False
        End If

        ' The generation buttons only appear for saved documents of the listed types, because they
        ' need a stored document to start from.
        If Me.Tag = 1 Then
            If Type_effetLabel1.Text = "Commande client" Or Type_effetLabel1.Text = "Bon de livraison" Or Type_effetLabel1.Text = "Proforma de vente" Then
                GenererFact_btn.Visible = True
            End If
            If Type_effetLabel1.Text = "Commande client" Or Type_effetLabel1.Text = "Facture de vente" Or Type_effetLabel1.Text = "Proforma de vente" Then
                GenererBL_btn.Visible = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Enregistrer
    ''' </summary>

    Private Sub ButtonItem1_Click(sender As Object, e As EventArgs) Handles Enregistrer_btn.Click
        ' The checks run in order and stop at the first failure: payment mode, then amount, then
        ' third party.
        If ModePaiement_txt.Text = "" Then
            MsgBox("Veuillez choisir un MODE DE PAIEMENT", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' A net amount of zero or less is refused unless the type is "Ordre de reparation" or the
        ' zero_dinar setting is on. For example, Net 0 on a "Bon de production" with zero_dinar
        ' False is blocked.
        If (Net_payerDoubleInput.Value <= 0 And Type_effetLabel1.Text <> "Ordre de reparation") And Not My.Settings.zero_dinar Then
            MsgBox("Le montant doit etre > 0", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Id_clientTextBox.Text = "" Then
            MsgBox("Vous devez choisir un Tiers", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Num stays empty unless numbers are editable, so Effet.Creer receives the typed number
        ' only in that case.
        If Me.Tag = 0 Then
            Dim Num = ""
            If Parametre.GetByDESIGPAR("numero_bon_modifiable")(0)("VALPAR_BIT") Then
                Num = Num_venteTextBox.Text
            End If

            IdTextBox.Text = Effet.Creer(AssocieTextBoxX.Text, Type_effetLabel1.Text, Num, Date_effetDateTimePicker.Value, Val(Id_clientTextBox.Text), nom_client_txt.Text,
                                       Montant_htDoubleInput.Value, Net_payerDoubleInput.Value, Net_lettresLabel1.Text, ModePaiement_txt.Text, PayementDoubleInput.Value, ResteDoubleInput.Value,
                                       Ancien_soldeDoubleInput.Value, TimbreDoubleInput.Value, TVADoubleInput.Value, Ris_pourcentageDoubleInput.Value, Ris_chiffreDoubleInput.Value, ObservationTextBoxX.Text, Num_chequeTextBoxX.Text, BeneficeDoubleInput.Value, My.Settings.UserName,
                                         KilometrageIntegerInput.Value, RoueSecoursCheckBox.Checked, CricCheckBox.Checked, ManivelleCheckBox.Checked, PosteRadioCheckBox.Checked, AntenneCheckBox.Checked,
                                        DiversEquipementTextBoxX.Text,
                                        EtatCarosserieTextBoxX.Text,
                                        MatriculeTextBoxX.Text,
                                       SerieTextBoxX.Text,
                                        LibelleTextBoxX.Text,
                                       Libelle_TypeTextBoxX.Text, VidangeMoteurCheckBox.Checked, Vidange_BoiteCheckBox.Checked, FiltreAirCheckBox.Checked, FiltreGasCheckBox.Checked, FiltreHuileCheckBox.Checked, PlaquettesCheckBox.Checked, KitEmbrayageCheckBox.Checked, KitDistributionCheckBox.Checked, BougiesCheckBox.Checked, ScannerCheckBox.Checked, Filtre_ClimCheckBox.Checked, AutreServicesTextBoxX.Text, TravauxUtilesCheckBox.Checked, MecanicienTextBoxX.Text, TypeHuileTextBoxX.Text, Ligne_VenteDataGridViewX, Date_echeance_dte.Text, nombre_conteneur_dbl.Value, numero_conteneur_txt.Text, numero_sceau_txt.Text, "", "", SOURCE_DEPID_txt.Text, DEST_DEPID_txt.Text, produt_id_txt.Text, LOTID_txt.Text, origin_id_txt.Text, 0, 0, pos_session_id, Consommations_Grid)
            ' Effet.Creer returns the new id. A positive id switches the form to Tag 1, so the
            ' next save goes through Effet.Modifier instead of creating a duplicate.
            If IdTextBox.Text > 0 Then
                Num_venteTextBox.Text = Num
                Me.Tag = 1
                ValiderSide_btn.Enabled = True
                MsgBox(My.Settings.OperationReussie)
            End If

        Else

            ' Only updates check the PAchatsEdit privilege. Creating a document does not.
            If Not ProfilesModule.Test_Previlege(My.Settings.UserName, "PAchatsEdit") Then
                MsgBox(My.Settings.NonAutorise)
                Exit Sub
            End If
            ' Takes the same arguments as creation, plus the id. The date is truncated to
            ' midnight, and the id and client id go through Integer.Parse, which throws on
            ' non-numeric text where creation used Val.
            Effet.Modifier(Integer.Parse(IdTextBox.Text), AssocieTextBoxX.Text, Type_effetLabel1.Text, Num_venteTextBox.Text, Date_effetDateTimePicker.Value.Date, Integer.Parse(Id_clientTextBox.Text), nom_client_txt.Text,
                                       Montant_htDoubleInput.Value, Net_payerDoubleInput.Value, Net_lettresLabel1.Text, ModePaiement_txt.Text, PayementDoubleInput.Value, ResteDoubleInput.Value,
                                       Ancien_soldeDoubleInput.Value, TimbreDoubleInput.Value, TVADoubleInput.Value, Ris_pourcentageDoubleInput.Value, Ris_chiffreDoubleInput.Value, ObservationTextBoxX.Text, Num_chequeTextBoxX.Text, BeneficeDoubleInput.Value, My.Settings.UserName,
                                         KilometrageIntegerInput.Value, RoueSecoursCheckBox.Checked, CricCheckBox.Checked, ManivelleCheckBox.Checked, PosteRadioCheckBox.Checked, AntenneCheckBox.Checked,
                                        DiversEquipementTextBoxX.Text,
                                        EtatCarosserieTextBoxX.Text,
                                        MatriculeTextBoxX.Text,
                                       SerieTextBoxX.Text,
                                        LibelleTextBoxX.Text,
                                       Libelle_TypeTextBoxX.Text, VidangeMoteurCheckBox.Checked, Vidange_BoiteCheckBox.Checked, FiltreAirCheckBox.Checked, FiltreGasCheckBox.Checked, FiltreHuileCheckBox.Checked, PlaquettesCheckBox.Checked, KitEmbrayageCheckBox.Checked, KitDistributionCheckBox.Checked, BougiesCheckBox.Checked, ScannerCheckBox.Checked, Filtre_ClimCheckBox.Checked, AutreServicesTextBoxX.Text, TravauxUtilesCheckBox.Checked, MecanicienTextBoxX.Text, TypeHuileTextBoxX.Text, Ligne_VenteDataGridViewX, Date_echeance_dte.Text, nombre_conteneur_dbl.Value, numero_conteneur_txt.Text, numero_sceau_txt.Text, "", "", SOURCE_DEPID_txt.Text, DEST_DEPID_txt.Text, produt_id_txt.Text, LOTID_txt.Text, origin_id_txt.Text, 0, 0, pos_session_id, Consommations_Grid)
            MsgBox(My.Settings.OperationReussie)
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking a line does the same as the edit button, since both call EditerChargerLigne.
    ''' </summary>
    Private Sub Ligne_VenteDataGridViewX_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Ligne_VenteDataGridViewX.CellDoubleClick
        EditerChargerLigne()
    End Sub

    Private Sub Ligne_VenteDataGridViewX_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles Ligne_VenteDataGridViewX.RowsAdded

    End Sub

    ''' <summary>
    ''' A third party must be chosen first because its id is passed to the modal article dialog.
    ''' Proformas hand that dialog TYPEEFFET "0" instead of the form's own value.
    ''' </summary>
    Private Sub Nouveau_btn_Click(sender As Object, e As EventArgs) Handles AjouterLigne_btn.Click
        If Id_clientTextBox.Text = "" Then
            MsgBox("Vous devez choisir un Tiers")
            Exit Sub
        End If
        Dim frm As New AjoutArticleEffetVenteProduction
        frm.TYPEEFFET = TYPEEFFET
        If Type_effetLabel1.Text = "Proforma de vente" Then
            frm.TYPEEFFET = "0"
        End If
        frm.Owner = Me
        frm.TIERSID = Id_clientTextBox.Text
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Totals are recalculated on every removal. This includes the removal inside
    ''' Supprimer_btn_Click, which happens before its consumption rows are cleaned up.
    ''' </summary>
    Private Sub Ligne_VenteDataGridViewX_RowsRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs) Handles Ligne_VenteDataGridViewX.RowsRemoved
        calculer()
    End Sub

    Private Sub Supprimer_btn_Click(sender As Object, e As EventArgs) Handles SupprimerLigne_btn.Click
        If Ligne_VenteDataGridViewX.RowCount > 0 Then
            Dim Reponse = MsgBox(My.Settings.QuestionSuppression, vbYesNo, "Suppression")
            If Reponse = vbYes Then
                Dim LIGNE_INDEX As Integer = Ligne_VenteDataGridViewX.CurrentRow.Index
                Ligne_VenteDataGridViewX.Rows.RemoveAt(Ligne_VenteDataGridViewX.CurrentRow.Index)
                ' The For upper bound is fixed when the loop starts. The inner bound check keeps
                ' removals from pushing i past the shrinking grid, and i - 1 makes the loop
                ' re-examine the row that slid into the removed slot.
                For i As Integer = 0 To Consommations_Grid.Rows.Count - 1
                    If i <= Consommations_Grid.Rows.Count - 1 Then
                        If Consommations_Grid.Item("LIGNE_INDEX", i).Value = LIGNE_INDEX + 1 Then
                            Consommations_Grid.Rows.RemoveAt(i)
                            i = i - 1
                        End If
                    End If

                Next

                ' Only lines from the removed position onward need a new num, because earlier ones
                ' keep their place.
                For i As Integer = LIGNE_INDEX To Ligne_VenteDataGridViewX.Rows.Count - 1
                    Ligne_VenteDataGridViewX.Item("num", i).Value = i + 1
                Next
                For i As Integer = 0 To Consommations_Grid.Rows.Count - 1
                    If Consommations_Grid.Item("LIGNE_INDEX", i).Value > LIGNE_INDEX + 1 Then
                        Consommations_Grid.Item("LIGNE_INDEX", i).Value -= 1
                    End If
                Next


            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the generic selector on Tiers, restricted to one TypeTiers chosen from TYPEEFFET and
    ''' the document type. For example, ACHAT with "Bon de consommation" gives UNITE, and ACHAT with
    ''' "Bon de reception" gives FOURNISSEUR.
    ''' </summary>
    Private Sub SelectClient_btn_Click(sender As Object, e As EventArgs) Handles SelectClient_btn.Click
        Dim s As New SelecteurForm
        s.TableName = "Tiers"
        s.FirstField = "ID"
        s.SecondField = "nom"
        s.ThirdField = "Solde"
        s.QuartField = "ville"
        s.FirstFieldVisible = False
        s.ReturnedFirstField = String.Empty
        s.ReturnedSecondField = String.Empty
        s.ReturnedThirdField = String.Empty

        Dim t = ""
        If TYPEEFFET = "VENTE" Then
            If Type_effetLabel1.Text.Contains("Cession") Or Type_effetLabel1.Text.Contains("Bon de production") Then
                t = "UNITE"
            Else
                t = "CLIENT"
            End If
        ElseIf TYPEEFFET = "ACHAT" Then
            If Type_effetLabel1.Text.Contains("Cession") Or Type_effetLabel1.Text.Contains("Bon de consommation") Then
                t = "UNITE"
            Else
                t = "FOURNISSEUR"
            End If
        ElseIf TYPEEFFET = "SORTIE" Then
            t = "SORTIE"
        End If
        ' changer tiers selon type effet
        If t = "" Then
            ' This runs only when TYPEEFFET is not exactly VENTE, ACHAT or SORTIE. Upper-casing
            ' lets "vente" still map to CLIENT, and STOCK or PRODUCTION map to UNITE. Any other
            ' value leaves t empty, so the filter asks for TypeTiers=''.
            Select Case TYPEEFFET.ToUpper

                Case "VENTE"
                    t = "CLIENT"
                Case "ACHAT"
                    t = "FOURNISSEUR"
                Case "STOCK"
                    t = "UNITE"
                Case "PRODUCTION"
                    t = "UNITE"

            End Select
        End If
        s.Filtre = " AND ( TypeTiers='" & t & "' ) "
        s.ShowDialog()

        ' An empty first field means nothing was picked, so the current third party is kept. On a
        ' new pick, the balance is taken from the selector's third field, and the vehicle fields
        ' are reset because they described the previous third party.
        If s.ReturnedFirstField <> String.Empty Then
            Id_clientTextBox.Text = s.ReturnedFirstField
            nom_client_txt.Text = s.ReturnedSecondField
            Ancien_soldeDoubleInput.Value = s.ReturnedThirdField
            MatriculeTextBoxX.Text = ""
            Libelle_TypeTextBoxX.Text = ""
            LibelleTextBoxX.Text = ""
            SerieTextBoxX.Text = ""
            KilometrageIntegerInput.Value = 0


        End If
    End Sub

    ''' <summary>
    ''' Clears the chosen third party and its balance. Saving and adding lines then stay blocked
    ''' until another one is selected.
    ''' </summary>
    Private Sub clean_btn_Click(sender As Object, e As EventArgs)
        Id_clientTextBox.Text = ""
        nom_client_txt.Text = ""
        Ancien_soldeDoubleInput.Value = 0
    End Sub

    Private Sub Edit_btn_Click(sender As Object, e As EventArgs) Handles ModifierLigne_btn.Click
        EditerChargerLigne()
    End Sub

    Private Sub Net_payerDoubleInput_ValueChanged(sender As Object, e As EventArgs) Handles Net_payerDoubleInput.ValueChanged


    End Sub

    Private Sub BA5NONVAL_btn_Click(sender As Object, e As EventArgs)
        imprimerBon("BONEFFETNONVALORISE")
    End Sub

    Sub imprimerBon(ByVal NomEtat As String)

    End Sub

    Private Sub BA5VALORISE_btn_Click(sender As Object, e As EventArgs)
        imprimerBon("BONEFFETVALORISE")

    End Sub

    ''' <summary>
    ''' Printing needs the stored id, so nothing happens before the first save.
    ''' </summary>
    Private Sub Print_btn_Click(sender As Object, e As EventArgs) Handles ImprimerSide_btn.Click
        If Tag = 1 Then
            ImpressionModule.imprimer_Effet(Type_effetLabel1.Text, IdTextBox.Text)
        End If
    End Sub


    ''' <summary>
    ''' Payments attach to the stored document id, so a document must be saved first. The direction
    ''' depends on TYPEEFFET and the document type. For example, a VENTE "Facture de vente" becomes
    ''' an encaissement, and a VENTE "Proforma de vente" becomes a décaissement. Any other TYPEEFFET
    ''' leaves TYPE_REGLEMENT unset here.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles AjouterReg_btn.Click
        If Tag = 1 Then
            Dim frm As New ReglementForm
            frm.MAX_MONTANT = Net_payerDoubleInput.Value
            If TYPEEFFET = "VENTE" Then

                Dim encaissement As New List(Of String) From {"Bon de livraison", "Bon de retour fournisseur", "Cession fournie", "Facture de vente"}
                If encaissement.Contains(Type_effetLabel1.Text) Then
                    frm.TYPE_REGLEMENT = "Encaissement"
                    frm.Text = "Nouvel Encaissement"
                Else
                    frm.TYPE_REGLEMENT = "Decaissement"
                    frm.Text = "Nouveau Décaissement"
                End If
                frm.Type_Tiers_txt.Text = "CLIENT"

            ElseIf TYPEEFFET = "ACHAT" Then

                If Type_effetLabel1.Text = "Bon de reception" Or Type_effetLabel1.Text = "Bon de retour client" Or Type_effetLabel1.Text = "Cession recue" Then
                    frm.TYPE_REGLEMENT = "Decaissement"
                    frm.Text = "Nouveau Décaissement"
                Else
                    frm.TYPE_REGLEMENT = "Encaissement"
                    frm.Text = "Nouvel Encaissement"
                End If
                frm.Type_Tiers_txt.Text = "FOURNISSEUR"
            End If

            frm.NomTiers_txt.Text = nom_client_txt.Text
            frm.Code_Tiers_txt.Text = Id_clientTextBox.Text
            frm.PieceTextBox.Text = Num_venteTextBox.Text
            frm.PIECE_ID = IdTextBox.Text
            frm.ModeComboBoxEx.Text = ModePaiement_txt.Text
            ' This overwrites the earlier cap, so the amount still owed, not the net total, limits
            ' the payment. It is also the proposed amount.
            frm.MAX_MONTANT = ResteDoubleInput.Value
            ' The third-party pickers and the label are locked so the payment stays tied to this
            ' document's third party and number.
            frm.SelectClient_btn.Enabled = False
            frm.SelectFournisseur_btn.Enabled = False
            frm.SelectUnite_btn.Enabled = False
            frm.DoubleInput1.Value = ResteDoubleInput.Value
            frm.LibelleTextBoxX.Text = "Reglement " & Type_effetLabel1.Text & " N° " & Num_venteTextBox.Text
            frm.LibelleTextBoxX.ReadOnly = True
            frm.Clear_btn.Enabled = False
            frm.ShowDialog()
            ' The payment list and totals are rebuilt after the dialog closes, whether or not a
            ' payment was saved.
            calculer_verssement()
        End If
    End Sub

    Private Sub Ligne_VenteDataGridViewX_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Ligne_VenteDataGridViewX.CellContentClick

    End Sub


    ''' <summary>
    ''' Does nothing without a stored id. Columns are cleared before rebinding so the grid
    ''' regenerates them from the new table, where the ID column must exist to be hidden. Amounts
    ''' are summed as absolute values, so a décaissement stored negative still counts as paid. For
    ''' example, Net 1000 with payments 300 and -200 gives paid 500 and remaining 500.
    ''' </summary>
    Sub calculer_verssement()
        If IdTextBox.Text = "" Then
            Exit Sub
        End If
        Dim reglements As New DataTable
        reglements = ReglementModule.GetByPiece_ID(IdTextBox.Text)

        ReglementDataGridViewX.Columns.Clear()
        ReglementDataGridViewX.DataSource = reglements
        With (ReglementDataGridViewX)

            .Columns("ID").Visible = False

        End With
        Dim Versement As Double = 0
        For i As Integer = 0 To ReglementDataGridViewX.RowCount - 1
            Versement += Math.Abs(ReglementDataGridViewX.Item("Montant", i).Value)
        Next
        PayementDoubleInput.Value = Versement
        ResteDoubleInput.Value = Net_payerDoubleInput.Value - Versement

    End Sub


    ''' <summary>
    ''' Deletes the selected payment by its hidden ID column and then recomputes the totals.
    ''' Database errors are shown and leave the grid unchanged.
    ''' </summary>
    Private Sub DeleteReg_btn_Click(sender As Object, e As EventArgs) Handles DeleteReg_btn.Click
        If ReglementDataGridViewX.RowCount > 0 Then
            Dim Reponse = MsgBox(My.Settings.QuestionSuppression, vbYesNo)
            If Reponse = vbYes Then
                Try

                    ReglementModule.Supprimer(ReglementDataGridViewX.CurrentRow.Cells("ID").Value)
                    Me.calculer_verssement()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Manual refresh of the payments and totals, useful when they were changed elsewhere.
    ''' </summary>
    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        calculer_verssement()

    End Sub

    Private Sub ValiderSide_btn_Click(sender As Object, e As EventArgs) Handles ValiderSide_btn.Click
        Try
            ' The checkbox is ticked only when Effet.METTRE_VALIDER reports success. A failure
            ' shows the exception message.
            If Effet.METTRE_VALIDER(IdTextBox.Text, True) Then ValiderCheckBox.Checked = True
        Catch ex As SqlException
            MsgBox(ex.Message)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Devalider_btn_Click(sender As Object, e As EventArgs) Handles Devalider_btn.Click

        Try


            ' Devalidation is allowed only for the user name "Admin", compared exactly as written.
            ' Every other user gets the not-authorised message.
            If My.Settings.UserName = "Admin" Then
                If Effet.METTRE_VALIDER(IdTextBox.Text, False) Then
                    ValiderCheckBox.Checked = False
                    MsgBox(My.Settings.OperationReussie)
                End If
            Else
                MsgBox(My.Settings.NonAutorise, vbCritical)
            End If


        Catch ex As SqlException
            MsgBox(ex.Message)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
