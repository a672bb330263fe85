Partial Public Class FormEffet
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' A customer or supplier must be chosen first. The dialog variable is typed Object so either
    ''' entry form can be used through late binding, which means every property set below has to
    ''' exist on both forms or the assignment fails at run time.
    ''' </summary>
    Private Sub AjouterLigne_btn_Click(sender As Object, e As EventArgs) Handles AjouterLigne_btn.Click
        If Id_clientTextBox.Text = "" Then
            MsgBox("Vous devez choisir un Tiers")
            Exit Sub
        End If
        ' La forme de réception GS1 saisit les lignes des bons de réception par scanner.
        Dim frm As Object
        ' The scanner entry form is used only when both conditions hold: the label is exactly "Bon
        ' de reception" and the setting equals "formereceptionGS1". Every other case uses the
        ' sales entry form.
        If Type_effetLabel1.Text = "Bon de reception" And My.Settings.formeReception = "formereceptionGS1" Then
            frm = New AjoutArticleEffetGS1
        Else
            frm = New AjoutArticleEffetVente
        End If
        frm.TYPEEFFET = TYPEEFFET
        ' For a sales proforma, only the dialog gets the type "0". This form keeps its own
        ' TYPEEFFET.
        If Type_effetLabel1.Text = "Proforma de vente" Then frm.TYPEEFFET = "0"
        ' The owner is set before ShowDialog so the entry dialog can reach back to this form, for
        ' example to call RefreshLines after writing a line.
        frm.Owner = Me
        frm.TIERSID = Id_clientTextBox.Text
        frm.Tag = 0
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order: payment mode, then amount, then tiers. The first one that
    ''' fails shows its message and stops the save.
    ''' </summary>
    Private Sub Enregistrer_btn_Click(sender As Object, e As EventArgs) Handles Enregistrer_btn.Click
        If ModePaiement_txt.Text = "" Then
            MsgBox("Veuillez choisir un MODE DE PAIEMENT", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' The net must be positive unless the document is a repair order or the zero_dinar setting
        ' is on. For example, a net of 0 on an invoice is rejected when zero_dinar is off, while
        ' the same net on an "Ordre de reparation" passes.
        If (Net_payerDoubleInput.Value <= 0 And Type_effetLabel1.Text <> "Ordre de reparation") And Not My.Settings.zero_dinar Then
            MsgBox("Le montant doit etre > 0", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Id_clientTextBox.Text = "" Then
            MsgBox("Vous devez choisir un Tiers", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Tag records the save state. A value of 0 means the document was never saved, so it is
        ' created here; 1 means it exists and is updated. Print, preview and payments all wait for
        ' Tag 1.
        If Me.Tag = 0 Then
            Dim Num = ""
            ' The typed number is passed only when the numero_bon_modifiable parameter bit is set.
            ' Otherwise an empty number goes to Creer.
            If Parametre.GetByDESIGPAR("numero_bon_modifiable")(0)("VALPAR_BIT") Then Num = Num_venteTextBox.Text
            ' Creer's result becomes the document id. The line grid itself is passed, so the lines
            ' are stored together with the header.
            IdTextBox.Text = Effet.Creer(AssocieTextBoxX.Text, Type_effetLabel1.Text, Num, Date_effetDateTimePicker.Value, Val(Id_clientTextBox.Text), nom_client_txt.Text,
                                       Montant_htDoubleInput.Value, Net_payerDoubleInput.Value, Net_lettresLabel1.Text, ModePaiement_txt.Text, PayementDoubleInput.Value, ResteDoubleInput.Value,
                                       Ancien_soldeDoubleInput.Value, TimbreDoubleInput.Value, TVADoubleInput.Value, Ris_pourcentageDoubleInput.Value, Ris_chiffreDoubleInput.Value, ObservationTextBoxX.Text, Num_chequeTextBoxX.Text, BeneficeDoubleInput.Value, My.Settings.UserName,
                                       KilometrageIntegerInput.Value, RoueSecoursCheckBox.Checked, CricCheckBox.Checked, ManivelleCheckBox.Checked, PosteRadioCheckBox.Checked, AntenneCheckBox.Checked,
                                       DiversEquipementTextBoxX.Text, EtatCarosserieTextBoxX.Text, MatriculeTextBoxX.Text, SerieTextBoxX.Text, LibelleTextBoxX.Text,
                                       Libelle_TypeTextBoxX.Text, VidangeMoteurCheckBox.Checked, Vidange_BoiteCheckBox.Checked, FiltreAirCheckBox.Checked, FiltreGasCheckBox.Checked, FiltreHuileCheckBox.Checked, PlaquettesCheckBox.Checked, KitEmbrayageCheckBox.Checked, KitDistributionCheckBox.Checked, BougiesCheckBox.Checked, ScannerCheckBox.Checked, Filtre_ClimCheckBox.Checked, AutreServicesTextBoxX.Text, TravauxUtilesCheckBox.Checked, MecanicienTextBoxX.Text, TypeHuileTextBoxX.Text, Ligne_VenteDataGridViewX, Date_echeance_dte.Text, nombre_conteneur_dbl.Value, numero_conteneur_txt.Text, numero_sceau_txt.Text, idLivreur_txt.Text, nom_livreur_txt.Text, SOURCE_DEPID_txt.Text, DEST_DEPID_txt.Text, "", "", "", 0, 0, pos_session_id)
            ' Success is judged by a returned id above zero. Otherwise Tag stays 0, and the next
            ' save tries to create the document again.
            If IdTextBox.Text > 0 Then
                Num_venteTextBox.Text = Num
                ' From this point, saving goes through Modifier, and validation becomes possible.
                Me.Tag = 1
                Me.Text = Type_effetLabel1.Text & " N° " & Num_venteTextBox.Text
                ValiderSide_btn.Enabled = True
                MsgBox(My.Settings.OperationReussie)
            End If
        Else
            ' The edit privilege depends on TYPEEFFET. VENTE checks PVentesEdit, and every other
            ' type, SORTIE included, checks PAchatsEdit.
            If Not ProfilesModule.Test_Previlege(My.Settings.UserName, If(TYPEEFFET = "VENTE", "PVentesEdit", "PAchatsEdit")) Then
                MsgBox(My.Settings.NonAutorise)
                Exit Sub
            End If
            ' The argument list matches Creer except in four places: the id comes first, the
            ' number is taken from the box, the date has its time removed, and the tiers id goes
            ' through Integer.Parse, which throws on non-numeric text where Val would give 0.
            If Effet.Modifier(Integer.Parse(IdTextBox.Text), AssocieTextBoxX.Text, Type_effetLabel1.Text, Num_venteTextBox.Text, Date_effetDateTimePicker.Value.Date, Integer.Parse(Id_clientTextBox.Text), nom_client_txt.Text,
                                       Montant_htDoubleInput.Value, Net_payerDoubleInput.Value, Net_lettresLabel1.Text, ModePaiement_txt.Text, PayementDoubleInput.Value, ResteDoubleInput.Value,
                                       Ancien_soldeDoubleInput.Value, TimbreDoubleInput.Value, TVADoubleInput.Value, Ris_pourcentageDoubleInput.Value, Ris_chiffreDoubleInput.Value, ObservationTextBoxX.Text, Num_chequeTextBoxX.Text, BeneficeDoubleInput.Value, My.Settings.UserName,
                                       KilometrageIntegerInput.Value, RoueSecoursCheckBox.Checked, CricCheckBox.Checked, ManivelleCheckBox.Checked, PosteRadioCheckBox.Checked, AntenneCheckBox.Checked,
                                       DiversEquipementTextBoxX.Text, EtatCarosserieTextBoxX.Text, MatriculeTextBoxX.Text, SerieTextBoxX.Text, LibelleTextBoxX.Text,
                                       Libelle_TypeTextBoxX.Text, VidangeMoteurCheckBox.Checked, Vidange_BoiteCheckBox.Checked, FiltreAirCheckBox.Checked, FiltreGasCheckBox.Checked, FiltreHuileCheckBox.Checked, PlaquettesCheckBox.Checked, KitEmbrayageCheckBox.Checked, KitDistributionCheckBox.Checked, BougiesCheckBox.Checked, ScannerCheckBox.Checked, Filtre_ClimCheckBox.Checked, AutreServicesTextBoxX.Text, TravauxUtilesCheckBox.Checked, MecanicienTextBoxX.Text, TypeHuileTextBoxX.Text, Ligne_VenteDataGridViewX, Date_echeance_dte.Text, nombre_conteneur_dbl.Value, numero_conteneur_txt.Text, numero_sceau_txt.Text, idLivreur_txt.Text, nom_livreur_txt.Text, SOURCE_DEPID_txt.Text, DEST_DEPID_txt.Text, "", "", "", 0, 0, pos_session_id) Then
                MsgBox(My.Settings.OperationReussie)
            End If
        End If
    End Sub

    Private Sub ImprimerSide_btn_Click(sender As Object, e As EventArgs) Handles ImprimerSide_btn.Click
        ' Printing does nothing until the document has been saved.
        If Me.Tag = 1 Then ImpressionModule.imprimer_Effet(Type_effetLabel1.Text, IdTextBox.Text)
    End Sub

    Private Sub Ligne_VenteDataGridViewX_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Ligne_VenteDataGridViewX.CellDoubleClick
        EditerChargerLigne()
    End Sub

    Private Sub ModifierLigne_btn_Click(sender As Object, e As EventArgs) Handles ModifierLigne_btn.Click
        EditerChargerLigne()
    End Sub

    ''' <summary>
    ''' This handler is wired to both RowsAdded and RowsRemoved, so the totals follow every grid
    ''' change. Because ChargerLignes adds rows one at a time, totals are recomputed once per loaded
    ''' row.
    ''' </summary>
    Private Sub Ligne_VenteDataGridViewX_RowsRemoved(sender As Object, e As EventArgs) Handles Ligne_VenteDataGridViewX.RowsRemoved, Ligne_VenteDataGridViewX.RowsAdded
        calculerTotaux()
    End Sub

    Private Sub Net_payerDoubleInput_ValueChanged(sender As Object, e As EventArgs) Handles Net_payerDoubleInput.ValueChanged
        ' The amount-in-words label is rebuilt on every change of the net.
        Net_lettresLabel1.Text = ConvertirMontantEnLettres(CDec(Net_payerDoubleInput.Value))
    End Sub

    Private Sub SupprimerLigne_btn_Click(sender As Object, e As EventArgs) Handles SupprimerLigne_btn.Click
        If Ligne_VenteDataGridViewX.RowCount = 0 Then Exit Sub
        Dim LIGNE_INDEX As Integer = Ligne_VenteDataGridViewX.CurrentRow.Index
        Dim IDLigne_val = Ligne_VenteDataGridViewX.Item("IDLigne", LIGNE_INDEX).Value
        ' Une ligne déjà enregistrée est supprimée en base (avec son mouvement de stock) ;
        ' Effet.SupprimerLigne demande lui-même la confirmation.
        If Not IsNothing(IDLigne_val) AndAlso IDLigne_val.ToString <> "" Then
            ' The grid row is removed only if SupprimerLigne returns True. A missing size id is
            ' passed as an empty string.
            If Not Effet.SupprimerLigne(IDLigne_val, IdTextBox.Text, Ligne_VenteDataGridViewX.Item("id_article", LIGNE_INDEX).Value.ToString, If(Ligne_VenteDataGridViewX.Item("stockTailleID", LIGNE_INDEX).Value, "").ToString) Then Exit Sub
        ElseIf MsgBox(My.Settings.QuestionSuppression, vbYesNo, "Suppression") <> vbYes Then
            Exit Sub
        End If
        ' This runs only after confirmation or a successful delete from the database.
        Ligne_VenteDataGridViewX.Rows.RemoveAt(LIGNE_INDEX)
        ' Rows after the removed one are renumbered. For example, removing index 1 out of 4 rows
        ' gives the remaining rows at indexes 1 and 2 the numbers 2 and 3, while row 0 keeps 1.
        For i As Integer = LIGNE_INDEX To Ligne_VenteDataGridViewX.Rows.Count - 1
            Ligne_VenteDataGridViewX.Item("num", i).Value = i + 1
        Next
    End Sub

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
        ' This picks the tiers type to offer. VENTE with "Cession fournie" gives UNITE, ACHAT with
        ' "Bon de reception" gives FOURNISSEUR, and any TYPEEFFET other than VENTE, ACHAT or
        ' SORTIE gives UNITE.
        If TYPEEFFET = "VENTE" Then
            t = If(Type_effetLabel1.Text.Contains("Cession") Or Type_effetLabel1.Text.Contains("Bon de production"), "UNITE", "CLIENT")
        ElseIf TYPEEFFET = "ACHAT" Then
            t = If(Type_effetLabel1.Text.Contains("Cession") Or Type_effetLabel1.Text.Contains("Bon de consommation"), "UNITE", "FOURNISSEUR")
        ElseIf TYPEEFFET = "SORTIE" Then
            t = "SORTIE"
        Else
            t = "UNITE"
        End If
        s.Filtre = " AND ( TypeTiers='" & t & "' ) "
        s.ShowDialog()
        ' An empty returned id means nothing was picked, so the current tiers and vehicle fields
        ' stay as they are.
        If s.ReturnedFirstField <> String.Empty Then
            Id_clientTextBox.Text = s.ReturnedFirstField
            nom_client_txt.Text = s.ReturnedSecondField
            ' Val turns the returned balance into a number and gives 0 for non-numeric text.
            Ancien_soldeDoubleInput.Value = Val(s.ReturnedThirdField)
            ' The vehicle details belonged to the previous tiers, so they are cleared.
            MatriculeTextBoxX.Text = ""
            Libelle_TypeTextBoxX.Text = ""
            LibelleTextBoxX.Text = ""
            SerieTextBoxX.Text = ""
            KilometrageIntegerInput.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Appelé par la saisie GS1 après l'écriture d'une ligne : recalcule les totaux.
    ''' </summary>
    Public Sub RefreshLines()
        calculerTotaux()
    End Sub

    ''' <summary>
    ''' Ouvre une nouvelle pièce du type demandé, reprenant les lignes de celle-ci (associée par son ID).
    ''' </summary>
    Private Sub GenererEffet(Type As String)
        ' Only a saved sales document with an id can be copied into another document. Because Or
        ' evaluates every condition, all three are tested each time.
        If TYPEEFFET <> "VENTE" Or Me.Tag = 0 Or IdTextBox.Text = "" Then Exit Sub
        If Test_Previlege(My.Settings.UserName, "PVentesCreate") = False Then
            MsgBox(My.Settings.NonAutorise)
            Exit Sub
        End If
        Dim frm As New FormEffet
        frm.MdiParent = Principale
        frm.WindowState = FormWindowState.Maximized
        ' LoadForm fills the new header from the stored source document. The id is then cleared
        ' and Tag reset, so the copy is saved as a new document, and the associated field keeps
        ' the source id as the link.
        LoadForm(frm, Effet.GetEffetByID(IdTextBox.Text))
        frm.IdTextBox.Text = ""
        frm.Tag = 0
        frm.TYPEEFFET = TYPEEFFET
        frm.Type_effetLabel1.Text = Type
        frm.AssocieTextBoxX.Text = IdTextBox.Text
        ' The lines are loaded without their ids, so they are saved as new lines of the new
        ' document.
        frm.ChargerLignes(Effet.Get_Ligne_Effet_ByID(IdTextBox.Text), False)
        frm.Show()
        frm.calculerTotaux()
    End Sub

    ''' <summary>
    ''' Remplit la grille avec les lignes d'une pièce. AvecID garde l'ID de ligne (pièce rouverte).
    ''' </summary>
    Public Sub ChargerLignes(lignes As DataTable, AvecID As Boolean)
        ' The number of decimals used to round VAT comes from the "TTC precision" parameter.
        Dim precision As Integer = Parametre.GetByDESIGPAR("TTC precision")(0)("VALPAR")
        For k = 0 To lignes.Rows.Count - 1
            Dim l As DataRow = lignes.Rows(k)
            Ligne_VenteDataGridViewX.Rows.Add()
            With Ligne_VenteDataGridViewX.Rows(Ligne_VenteDataGridViewX.RowCount - 1)
                ' The line number is taken from the row count after the add, so loaded lines
                ' continue the existing numbering. For example, a grid holding 2 rows that loads 3
                ' more numbers them 3, 4 and 5.
                .Cells("num").Value = Ligne_VenteDataGridViewX.RowCount
                For Each c In {"id_article", "reference", "designation", "Unite", "CodeBarre", "LOTID", "LOTCODE", "DATEPEREMP", "DATEALERT", "stockTailleID"}
                    ' Text columns turn database nulls into empty strings, while the numeric
                    ' columns below turn them into 0.
                    .Cells(c).Value = If(IsDBNull(l(c)), "", l(c))
                Next
                For Each c In {"quantite", "prix_u", "tva", "ris", "ris_chiffre", "montant_ht", "pourcentage_marge", "Poids", "Carton", "Palette", "PMP", "U_Carton", "Cart_Palet",
                               "U_Poids", "U_Poids_net", "Poids_net", "Nbr_Unite", "QT_DELIVERED", "QT_INVOICED"}
                    .Cells(c).Value = If(IsDBNull(l(c)), 0, l(c))
                Next
                ' The grid's benefice column is filled from the source field marge.
                .Cells("benefice").Value = If(IsDBNull(l("marge")), 0, l("marge"))
                .Cells("preparer").Value = If(IsDBNull(l("PREPARER")), False, l("PREPARER"))
                ' When the VAT amount is null, it is derived from the net amount and the rate. For
                ' example, montant_ht 200 with tva 19 at precision 2 gives 38.
                .Cells("MONTANT_TVA").Value = If(IsDBNull(l("MONTANT_TVA")), Math.Round(l("montant_ht") * l("tva") / 100, precision), l("MONTANT_TVA"))
                ' When TTC is null, it is the net amount plus the VAT cell, so the example above
                ' gives 238.
                .Cells("TTC").Value = If(IsDBNull(l("TTC")), l("montant_ht") + .Cells("MONTANT_TVA").Value, l("TTC"))
                ' Line ids are kept only for a reopened document, and later saves or deletes rely
                ' on them.
                If AvecID Then .Cells("IDLigne").Value = l("ID")
            End With
        Next
    End Sub

    ''' <summary>
    ''' Each Ctrl shortcut goes through PerformClick, so the same handler and checks run as for a
    ''' mouse click.
    ''' </summary>
    Private Sub FormEffet_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If Not e.Control Then Exit Sub
        Select Case e.KeyCode
            Case Keys.N : AjouterLigne_btn.PerformClick()
            Case Keys.S : Enregistrer_btn.PerformClick()
            Case Keys.P : ImprimerSide_btn.PerformClick()
            Case Keys.A : Apercu_btn.PerformClick()
            Case Keys.M : ModifierLigne_btn.PerformClick()
            Case Keys.V : AjouterReg_btn.PerformClick()
            Case Keys.T : SelectClient_btn.PerformClick()
            Case Keys.L : SelectLivreur_btn.PerformClick()
        End Select
    End Sub
End Class
