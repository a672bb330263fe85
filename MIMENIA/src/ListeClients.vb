''' <summary>
''' Lists the tiers of the type held in TYPEEFFET, filtered by the name box, and opens ClientForm to
''' create or edit one. Adding, editing and deleting each pass through Autorise first. Autorise
''' builds the privilege name from the listed type and the action. Each of those actions ends with
''' actualiser, so the grid is rebound from Tiers.GetList. actualiser also runs on load, on each
''' keystroke in nom_txt and on the refresh button. TYPEEFFET is read by the first query on load and
''' by every permission check, so it has to be set before the form is shown.
''' </summary>
Public Class ListeClients
    ''' <summary>
    ''' Type de tiers listé (CLIENT, FOURNISSEUR, UNITE, LIVREUR), donné par le menu qui ouvre la liste.
    ''' </summary>
    Public TYPEEFFET As String

    Sub actualiser()
        TiersDataGridViewX.DataSource = Nothing
        TiersDataGridViewX.DataSource = Tiers.GetList(TYPEEFFET, nom_txt.Text)
        ' The Contains test keeps this line from throwing when the bound result has no ID column,
        ' for example when GetList returns Nothing.
        If TiersDataGridViewX.Columns.Contains("ID") Then TiersDataGridViewX.Columns("ID").Visible = False
    End Sub

    ''' <summary>
    ''' Droit du type listé pour l'action (Create, Edit, Delete); un type sans droits (LIVREUR) est libre.
    ''' </summary>
    Private Function Autorise(ByVal Action As String) As Boolean
        Dim Droit As String
        ' UCase makes the match case-insensitive: "client" with action Edit checks PClientsEdit,
        ' while LIVREUR or any other type returns True with no check and no message.
        Select Case UCase(TYPEEFFET)
            Case "CLIENT" : Droit = "PClients"
            Case "FOURNISSEUR" : Droit = "PFournisseurs"
            Case "UNITE" : Droit = "PUnites"
            Case Else : Return True
        End Select
        If Test_Previlege(My.Settings.UserName, Droit & Action) Then Return True
        ' The refusal is reported here, so callers simply exit without a message of their own.
        MsgBox(My.Settings.NonAutorise)
        Return False
    End Function

    Private Sub ListeClients_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        actualiser()
    End Sub

    Private Sub nom_txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nom_txt.TextChanged
        actualiser()
    End Sub

    Private Sub Actualiser_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Actualiser_btn.Click
        actualiser()
    End Sub

    Private Sub Add_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add_btn.Click
        If Not Autorise("Create") Then Exit Sub
        Dim frm As New ClientForm
        ' A new tiers starts with both balances at zero and its type set to the listed type.
        frm.SoldeDoubleInput.Value = 0
        frm.SoldeInitialeDoubleInput.Value = 0
        frm.TypeTiersTextBoxX.Text = TYPEEFFET
        frm.Text = "NOUVEAU " + TYPEEFFET
        frm.ShowDialog()
        actualiser()
    End Sub

    Private Sub Edit_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_btn.Click, TiersDataGridViewX.CellDoubleClick
        ' An empty grid exits before the permission check, so no refusal message appears then;
        ' double-clicking a row runs this same handler.
        If TiersDataGridViewX.RowCount = 0 OrElse Not Autorise("Edit") Then Exit Sub
        Dim frm As New ClientForm
        ' Tag 1 avant le chargement: ClientForm garde alors le solde initial lu.
        frm.Tag = 1
        ' The record is fetched again by the hidden ID cell instead of being built from the grid
        ' row.
        InterfaceModule.LoadForm(frm, Tiers.GetTiersByID(TiersDataGridViewX.CurrentRow.Cells("ID").Value))
        frm.Text = "MODIFIER " + TYPEEFFET
        frm.ShowDialog()
        actualiser()
    End Sub

    Private Sub Supprimer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Supprimer_btn.Click
        If TiersDataGridViewX.RowCount = 0 OrElse Not Autorise("Delete") Then Exit Sub
        ' Tiers.Supprimer demande lui-même la confirmation.
        If Tiers.Supprimer(TiersDataGridViewX.CurrentRow.Cells("ID").Value) Then actualiser()
    End Sub
End Class
