' Lets the user find an earlier document of a chosen kind for one third party, preview its lines
' and copy them into the form that opened this one. Each radio button sets TYPE_OPERATION and
' refreshes the list through Charger_Liste, and the number box refreshes it with the last type
' set. The caller sets TYPE_EFFET, which filters the list and decides whether clients or suppliers
' are offered. Copying works only when the owner is a FormEffet or FormEffetProduction.
Imports DevComponents.DotNetBar



Imports Microsoft.Office.Interop


Public Class RecuperationForm

    ''' <summary>
    ''' Stays Nothing until a radio button fires, so a number typed first lists with Nothing as the
    ''' operation type.
    ''' </summary>
    Dim TYPE_OPERATION As String

    Public TYPE_EFFET As String

    Public RECUPERER As Boolean = False

    ''' <summary>
    ''' CheckedChanged fires on the button losing its check and on the one gaining it, so Etat lets
    ''' only the newly checked one reload.
    ''' </summary>
    Sub Charger_Liste(ByVal Etat As Boolean)

        ' The date range runs from 1 January 1900 to today, so no date filter applies in practice.
        If Etat Then
            ' Pièces du type choisi pour ce tiers, filtrées par numéro.
            EffetDataGridViewX.DataSource = Effet.GetList(NumBon_txt.Text, New Date(1900, 1, 1), Date.Today, TYPE_OPERATION, False, TYPE_EFFET, Id_clientTextBox.Text, "")
        End If

    End Sub

    Private Sub RecuperationForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub BonReception_radio_CheckedChanged(sender As Object, e As EventArgs) Handles BonReception_radio.CheckedChanged
        TYPE_OPERATION = "bon de reception"
        Charger_Liste(BonReception_radio.Checked)
    End Sub

    Private Sub SelectClient_btn_Click(sender As Object, e As EventArgs) Handles SelectClient_btn.Click

        Dim Choix_Client_Form As New ChoixClientForm
        With Choix_Client_Form
            .Sortir_btn.Visible = False
            .Supprimer_btn.Visible = False
            .Edit_btn.Visible = False
            .Select_btn.Visible = True

            ' Columns are looked up by name, so the tweaks run only when the grid already has
            ' columns before the dialog opens.
            If .TiersDataGridViewX.ColumnCount > 0 Then
                .TiersDataGridViewX.Columns("nom").HeaderText = "Nom"
                .TiersDataGridViewX.Columns("solde").Visible = False
                .TiersDataGridViewX.Columns("adresse").Visible = False
            End If

            ' Any other TYPE_EFFET leaves TYPETIERS at the chooser's own value.
            If TYPE_EFFET = "VENTE" Then
                .TYPETIERS = "CLIENT"
            ElseIf TYPE_EFFET = "ACHAT" Then
                .TYPETIERS = "FOURNISSEUR"
            End If

            .ShowDialog(Me)

            ' The chooser sets selectionner; its current row is still readable after the dialog
            ' closes.
            If .selectionner Then
                Id_clientTextBox.Text = CStr(.TiersDataGridViewX.CurrentRow.Cells("id").Value)
                nom_client_txt.Text = CStr(.TiersDataGridViewX.CurrentRow.Cells("nom").Value)
            End If
        End With

    End Sub

    Private Sub ChargerDonnees_btn_Click(sender As Object, e As EventArgs) Handles ChargerDonnees_btn.Click
        ' Les lignes de la pièce choisie passent dans la pièce appelante, qui lui est associée.
        If IsNothing(EffetDataGridViewX.CurrentRow) Then Exit Sub
        Dim id As String = EffetDataGridViewX.CurrentRow.Cells("ID").Value.ToString
        Dim lignes As DataTable = Effet.Get_Ligne_Effet_ByID(id)
        If TypeOf Owner Is FormEffet Then
            With CType(Owner, FormEffet)
                .AssocieTextBoxX.Text = id
                ' A third party already on the owner is kept; only an empty one is filled from the
                ' chosen document.
                If .Id_clientTextBox.Text = "" Then .Id_clientTextBox.Text = EffetDataGridViewX.CurrentRow.Cells("id_tiers").Value.ToString
                .ChargerLignes(lignes, False)
                ' Totals are recomputed after the lines are loaded so they include them.
                .calculerTotaux()
            End With
        ElseIf TypeOf Owner Is FormEffetProduction Then
            With CType(Owner, FormEffetProduction)
                .AssocieTextBoxX.Text = id
                .ChargerLignes(lignes)
                .calculer()
            End With
        End If
        ' The form closes even when the owner is neither type and nothing was copied.
        Me.Close()
    End Sub

    Private Sub EffetDataGridViewX_SelectionChanged(sender As Object, e As EventArgs) Handles EffetDataGridViewX.SelectionChanged
        If IsNothing(EffetDataGridViewX.CurrentRow) Then Exit Sub
        ' Shows the selected document's lines as a preview before loading.
        Ligne_EffetDataGridViewX.DataSource = Effet.Get_Ligne_Effet_ByID(EffetDataGridViewX.CurrentRow.Cells("ID").Value.ToString)
    End Sub

    Private Sub OrdresReparation_radio_CheckedChanged(sender As Object, e As EventArgs) Handles OrdresReparation_radio.CheckedChanged
        TYPE_OPERATION = "Ordre de reparation"
        Charger_Liste(OrdresReparation_radio.Checked)
    End Sub

    Private Sub BonLivraison_radio_CheckedChanged(sender As Object, e As EventArgs) Handles BonLivraison_radio.CheckedChanged
        TYPE_OPERATION = "Bon de livraison"
        Charger_Liste(BonLivraison_radio.Checked)
    End Sub

    Private Sub CommandesClients_radio_CheckedChanged(sender As Object, e As EventArgs) Handles CommandesClients_radio.CheckedChanged
        TYPE_OPERATION = "commande client"
        Charger_Liste(CommandesClients_radio.Checked)
    End Sub

    Private Sub NumBon_txt_TextChanged(sender As Object, e As EventArgs) Handles NumBon_txt.TextChanged
        ' Reloads with whatever TYPE_OPERATION was last set, even if no radio button is checked.
        Charger_Liste(True)
    End Sub
End Class
