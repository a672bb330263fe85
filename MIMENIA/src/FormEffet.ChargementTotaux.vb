' Edits, totals and startup set-up for a sales document whose lines sit in
' Ligne_VenteDataGridViewX. Editing a line copies the current row into a modal
' AjoutArticleEffetVente dialog, then recomputes the totals once it closes. calculerTotaux writes
' each row's VAT and TTC cells back into the grid, fills the summary inputs, and then calls
' calculer_verssement. On load, Tag 0 sets up a new document (number, date, payment mode, depots)
' and Tag 1 sets button states for an existing one. TYPEEFFET and Type_effetLabel1.Text steer the
' branches in each method.
Imports System.Management

Imports Microsoft.Office.Interop
Imports TextRenderingHint = System.Drawing.Text.TextRenderingHint
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Metro
Imports System.Data.SqlClient

Imports MIMENIA.My.Resources
Imports FastReport
Imports FastReport.Utils
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.Data
Imports ValroLia.ModuleMain

Partial Public Class FormEffet
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Reopens the selected grid line for editing: its cells are copied into the dialog, EditLigne
    ''' carries the row index, and Tag 1 marks edit mode. The stock grid and search box are disabled
    ''' so the article itself cannot be swapped.
    ''' </summary>
    Private Sub EditerChargerLigne()


        ' An empty grid does nothing, but with rows present a selected CurrentRow is assumed.
        If Ligne_VenteDataGridViewX.Rows.Count > 0 Then
            Dim AjoutArticleEffetVente As New AjoutArticleEffetVente
            AjoutArticleEffetVente.EditLigne = Ligne_VenteDataGridViewX.CurrentRow.Index
            AjoutArticleEffetVente.Tag = 1
            AjoutArticleEffetVente.Owner = Me
            AjoutArticleEffetVente.StockDataGridViewX.Enabled = False
            AjoutArticleEffetVente.Rechercher_txt.Enabled = False

            AjoutArticleEffetVente.IDTextBox.Text = Ligne_VenteDataGridViewX.CurrentRow.Cells("id_article").Value.ToString
            AjoutArticleEffetVente.Prix_venteDoubleInput.Value = Ligne_VenteDataGridViewX.CurrentRow.Cells("prix_u").Value

            AjoutArticleEffetVente.LibelleTextBox.Text = Ligne_VenteDataGridViewX.CurrentRow.Cells("designation").Value.ToString
            AjoutArticleEffetVente.ReferenceTextBox.Text = Ligne_VenteDataGridViewX.CurrentRow.Cells("reference").Value.ToString

            ' Empty (DBNull) unit weights, carton and pallet counts become 0; these four go
            ' through Text, whereas quantity and packaging below go through Value.
            AjoutArticleEffetVente.U_Poids_dbl.Text = If(IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("U_poids").Value), 0, Ligne_VenteDataGridViewX.CurrentRow.Cells("U_poids").Value)
            AjoutArticleEffetVente.U_Poids_Net_dbl.Text = If(IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("U_poids_net").Value), 0, Ligne_VenteDataGridViewX.CurrentRow.Cells("U_poids_net").Value)
            AjoutArticleEffetVente.U_Carton_dbl.Text = If(IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("U_Carton").Value), 0, Ligne_VenteDataGridViewX.CurrentRow.Cells("U_Carton").Value)
            AjoutArticleEffetVente.Cart_Palet_dbl.Text = If(IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("Cart_Palet").Value), 0, Ligne_VenteDataGridViewX.CurrentRow.Cells("Cart_Palet").Value)

            AjoutArticleEffetVente.Quantite_dbl.Value = Ligne_VenteDataGridViewX.CurrentRow.Cells("quantite").Value
            AjoutArticleEffetVente.Carton_Double.Value = If(Not IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("carton").Value), Ligne_VenteDataGridViewX.CurrentRow.Cells("carton").Value, 0)
            AjoutArticleEffetVente.Palette_dbl.Value = If(IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("Palette").Value), 0, Ligne_VenteDataGridViewX.CurrentRow.Cells("Palette").Value)

            AjoutArticleEffetVente.Prix_venteDoubleInput.Value = Ligne_VenteDataGridViewX.CurrentRow.Cells("prix_u").Value

            AjoutArticleEffetVente.BARCODETextBoxX.Text = If(Not IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("Codebarre").Value.ToString), Ligne_VenteDataGridViewX.CurrentRow.Cells("Codebarre").Value.ToString, "")
            AjoutArticleEffetVente.TvaDoubleInput.Value = Ligne_VenteDataGridViewX.CurrentRow.Cells("TVA").Value
            ' TTC comes from the price rounded to 2 decimals, e.g. 10.456 → 10.46 × (1 + 19/100) =
            ' 12.4474.
            AjoutArticleEffetVente.TTC_Double.Value = Math.Round(AjoutArticleEffetVente.Prix_venteDoubleInput.Value, 2) * (1 + (AjoutArticleEffetVente.TvaDoubleInput.Value / 100))
            AjoutArticleEffetVente.PMP_dbl.Value = If(IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("PMP").Value), 0, Ligne_VenteDataGridViewX.CurrentRow.Cells("PMP").Value)

            AjoutArticleEffetVente.RIS_dbl.Value = Ligne_VenteDataGridViewX.CurrentRow.Cells("ris").Value
            ' Rebate amount is the percentage of one unit price, e.g. 5% of 200 = 10.
            AjoutArticleEffetVente.Ris_chifre_dbl.Value = AjoutArticleEffetVente.RIS_dbl.Value * AjoutArticleEffetVente.Prix_venteDoubleInput.Value / 100
            ' Line weights are unit weight times quantity, e.g. 0.5 × 12 = 6, read back from the
            ' values set just above.
            AjoutArticleEffetVente.Poids_Double.Text = AjoutArticleEffetVente.U_Poids_dbl.Value * AjoutArticleEffetVente.Quantite_dbl.Value
            AjoutArticleEffetVente.Poids_net_dbl.Text = AjoutArticleEffetVente.U_Poids_Net_dbl.Value * AjoutArticleEffetVente.Quantite_dbl.Value
            AjoutArticleEffetVente.Nrb_Unite_dbl.Value = Ligne_VenteDataGridViewX.CurrentRow.Cells("NBR_UNITE").Value
            ' Proforma documents pass TYPEEFFET "0" to the dialog.
            If Type_effetLabel1.Text = "Proforma de vente" Then AjoutArticleEffetVente.TYPEEFFET = "0"
            ' Missing lot, expiry and size-stock fields become empty strings rather than 0.
            AjoutArticleEffetVente.LOTID_txt.Text = If(Not IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("LOTID").Value), Ligne_VenteDataGridViewX.CurrentRow.Cells("LOTID").Value, "")
            AjoutArticleEffetVente.CodeLot_txt.Text = If(Not IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("LOTCODE").Value), Ligne_VenteDataGridViewX.CurrentRow.Cells("LOTCODE").Value, "")
            AjoutArticleEffetVente.ExpireLe_dt.Text = If(Not IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("DATEPEREMP").Value), Ligne_VenteDataGridViewX.CurrentRow.Cells("DATEPEREMP").Value, "")
            AjoutArticleEffetVente.ExpireLe_dt.Text = If(Not IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("DATEPEREMP").Value), Ligne_VenteDataGridViewX.CurrentRow.Cells("DATEPEREMP").Value, "")
            AjoutArticleEffetVente.stockTailleId_txt.Text = If(Not IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("stockTailleID").Value), Ligne_VenteDataGridViewX.CurrentRow.Cells("stockTailleID").Value, "")
            AjoutArticleEffetVente.ShowDialog()
            ' Runs only after the modal dialog closes, so totals reflect whatever the dialog left
            ' in the grid.
            calculerTotaux()
        End If
    End Sub
    Public Sub calculerTotaux()
        Dim Mont_ht As Double = 0
        Dim Montant_tva As Double = 0
        Dim ris As Double = 0
        Dim benefice As Double = 0
        Dim somme As Double = 0
        Dim timbre As Double = 0
        ' Decimal count for all rounding here comes from the first row of the "TTC precision"
        ' parameter; the call fails if that parameter has no row.
        Dim i As Integer = Parametre.GetByDESIGPAR("TTC precision")(0)("VALPAR")

        For lig = 0 To Ligne_VenteDataGridViewX.RowCount - 1
            ' With montant_ht 100, tva 19 and precision 2, MONTANT_TVA is 19.00 and TTC 119.00.
            Ligne_VenteDataGridViewX.Item("MONTANT_TVA", lig).Value = Math.Round(Ligne_VenteDataGridViewX.Item("montant_ht", lig).Value * (Ligne_VenteDataGridViewX.Item("tva", lig).Value / 100), i)
            Ligne_VenteDataGridViewX.Item("TTC", lig).Value = Ligne_VenteDataGridViewX.Item("MONTANT_TVA", lig).Value + Ligne_VenteDataGridViewX.Item("montant_ht", lig).Value
            Mont_ht += Ligne_VenteDataGridViewX.Item("montant_ht", lig).Value
            Montant_tva += Ligne_VenteDataGridViewX.Item("MONTANT_TVA", lig).Value
            ' The rebate is based on prix_u × quantite rather than montant_ht, e.g. 50 × 4 × 10% =
            ' 20.
            ris += Math.Round((Ligne_VenteDataGridViewX.Item("prix_u", lig).Value * Ligne_VenteDataGridViewX.Item("quantite", lig).Value) * (Ligne_VenteDataGridViewX.Item("ris", lig).Value / 100), i)
            ' Profit is summed only for VENTE; any other type zeroes the running total and each
            ' row's benefice cell.
            If TYPEEFFET = "VENTE" Then
                benefice += Ligne_VenteDataGridViewX.Item("benefice", lig).Value
            Else
                benefice = 0
                Ligne_VenteDataGridViewX.Item("benefice", lig).Value = 0
            End If
        Next

        ' Cash payments add a stamp of 1% of the TTC plus 0.01, e.g. (1000 + 190) / 100 + 0.01 =
        ' 11.91.
        If ModePaiement_txt.Text = "ESPECE" Then
            timbre = ((Mont_ht + Montant_tva) / 100) + 0.01
        End If

        ' The stamp is capped at 2500, which applies once the TTC exceeds 249,999.
        If timbre > 2500 Then
            timbre = 2500
        End If
        somme = Mont_ht + Montant_tva + timbre
        ' The remaining balance is the net amount minus what has already been paid, and it can go
        ' negative on overpayment.
        ResteDoubleInput.Value = somme - PayementDoubleInput.Value

        TimbreDoubleInput.Value = timbre
        Montant_htDoubleInput.Value = Mont_ht
        TVADoubleInput.Value = Montant_tva
        Net_payerDoubleInput.Value = somme

        BeneficeDoubleInput.Value = benefice
        Ris_chiffreDoubleInput.Value = ris
        ' The rebate percentage is taken against the gross amount (HT plus rebate), e.g. ris 20
        ' and HT 180 give 10%; a zero gross yields 0 instead of dividing.
        Ris_pourcentageDoubleInput.Value = If(Mont_ht + ris <> 0, (ris * 100) / (Mont_ht + ris), 0)

        ' Called last, so calculer_verssement sees the updated totals.
        calculer_verssement()

    End Sub
    Private Sub FormEffet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If reading the key fails, the message is shown and End terminates the whole
            ' application.
            rc2.LIRE_CLE()
        Catch ex As Exception
            MsgBox(ex.Message)
            End
        End Try

        ' Tag 0 is a new document: the number comes from the type label's numbering, the date is
        ' now, and validation stays disabled until saved.
        If Me.Tag = 0 Then

            Num_venteTextBox.Text = Numerotation.GetNumEffet(Type_effetLabel1.Text)
            Date_effetDateTimePicker.Value = Now
            ValiderSide_btn.Enabled = False
            ' A preset MODE_PAYEMENT wins; otherwise the DEFAULTMODEPAI parameter is looked up
            ' among payment modes, and if none matches the field is left unchanged.
            If MODE_PAYEMENT <> "" Then
                ModePaiement_txt.Text = MODE_PAYEMENT
            Else
                Dim DT_modePAI As DataTable = ModePaiementModule.GetByLibelle(Parametre.GetByDESIGPAR("DEFAULTMODEPAI")(0)("VALPAR_STRING"))
                If DT_modePAI.Rows.Count > 0 Then
                    ModePaiement_txt.Text = DT_modePAI(0)("Libelle")
                End If
            End If

            ' For VENTE, stock moves from the main depot to the client depot; other types reverse
            ' this, with the supplier depot as source and the main depot as destination.
            If TYPEEFFET = "VENTE" Then
                SOURCE_DEPID_txt.Text = DEPOT.GetDEPPrincipal("")(0)("ID")
                DEST_DEPID_txt.Text = DEPOT.GET_CLIENTDEP_ID()(0)("ID")
            Else
                DEST_DEPID_txt.Text = DEPOT.GetDEPPrincipal("")(0)("ID")
                SOURCE_DEPID_txt.Text = DEPOT.GET_FOURNISSEURDEP_ID()(0)("ID")
            End If

        End If
        ' Tag 1 is an existing document: once validated it can only be devalidated, and while
        ' unvalidated it can be saved or validated.
        If Me.Tag = 1 Then
            calculer_verssement()

            ValiderSide_btn.Enabled = Not ValiderCheckBox.Checked
            Enregistrer_btn.Enabled = Not ValiderCheckBox.Checked
            Devalider_btn.Enabled = ValiderCheckBox.Checked
        End If

        Me.Text = Me.Type_effetLabel1.Text & " " & "N° " & Me.Num_venteTextBox.Text
        ' The type's observation text replaces the third-party label only when it is non-empty.
        Tiers_lbl.Text = If(Effet_Type.Get_Observation(Type_effetLabel1.Text) <> "", Effet_Type.Get_Observation(Type_effetLabel1.Text), Tiers_lbl.Text)
        ' The numero_bon_modifiable parameter unlocks manual editing of the document number.
        If Parametre.GetByDESIGPAR("numero_bon_modifiable")(0)("VALPAR_BIT") Then
            Num_venteTextBox.Enabled = True
            Num_venteTextBox.ReadOnly = False
        End If
        ' Récupérer (lignes d'une pièce antérieure) ne sert qu'aux bons de livraison et aux factures.
        Recuperer_btn.Visible = (Type_effetLabel1.Text = "Bon de livraison" Or Type_effetLabel1.Text = "Facture de vente")
        ' Generation buttons appear only for saved documents of the listed types; this code only
        ' shows them and never hides them.
        If Me.Tag = 1 Then
            If (Type_effetLabel1.Text = "Commande client") Or (Type_effetLabel1.Text = "Bon de livraison") Or (Type_effetLabel1.Text = "Proforma de vente") Then GenererFact_btn.Visible = True
            If (Type_effetLabel1.Text = "Commande client") Or (Type_effetLabel1.Text = "Facture de vente") Or (Type_effetLabel1.Text = "Proforma de vente") Then GenererBL_btn.Visible = True
        End If

    End Sub
End Class
