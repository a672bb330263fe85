''' <summary>
''' Menu Comptoir : écrans de vente, caisses et sessions de caisse.
''' </summary>
Partial Public Class Principale

    ''' <summary>
    ''' Ouvrir comptoir (F1, bouton Vente de l'accueil) : choix de l'écran de vente hors session.
    ''' </summary>
    Public Sub OuvrirComptoirToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OuvrirComptoirToolStripMenuItem.Click
        If Not Test_Previlege(My.Settings.UserName, "PComptoirConsulte") Then
            MsgBox(My.Settings.NonAutorise)
            Return
        End If
        Dim ecrans As New DataTable
        ecrans.Columns.Add("Ecran")
        For Each s As String In {"Comptoir", "Comptoir simplifié", "Caisse tactile"}
            ecrans.Rows.Add(s)
        Next
        Dim r As DataRow = ChoisirLigne("Ouvrir comptoir", ecrans)
        If r Is Nothing Then Return
        Select Case ecrans.Rows.IndexOf(r)
            Case 0 : OuvrirVente(New ComptoirForm, "")
            Case 1 : OuvrirVente(New ComptoirPOSForm, "")
            Case Else : OuvrirVente(New POSForm, "")
        End Select
    End Sub

    Private Sub CaissesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CaissesToolStripMenuItem.Click
        If Not Test_Previlege(My.Settings.UserName, "PComptoirConsulte") Then
            MsgBox(My.Settings.NonAutorise)
            Return
        End If
        ChoisirLigne("Caisses", CompteModule.GetListPosCaisse())
    End Sub

    ''' <summary>
    ''' Ouvre une session sur la caisse choisie avec son fond de caisse, puis la caisse tactile.
    ''' </summary>
    Private Sub NouvellePOSSessionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NouvellePOSSessionToolStripMenuItem.Click
        If Not Test_Previlege(My.Settings.UserName, "PComptoirConsulte") Then
            MsgBox(My.Settings.NonAutorise)
            Return
        End If
        Dim caisse As DataRow = ChoisirLigne("Nouvelle POS session", CompteModule.GetListPosCaisse())
        If caisse Is Nothing Then Return
        Dim compteID As String = CompteModule.GetByLibelle(caisse("Libelle"))(0)("ID").ToString
        Dim fond As New PrixForm
        fond.Text = "Fond de caisse"
        fond.ShowDialog()
        If Not fond.Valider OrElse Not CompteModule.CreerSession(compteID, Now, Now, fond.Prix_Input.Value, 0, My.Settings.UserName) Then Return
        OuvrirSession(CompteModule.GetOpenedSession_by_compte(compteID)(0)("ID").ToString, New POSFormbis)
    End Sub

    ''' <summary>
    ''' Sessions de caisse : une session non fermée est reprise (caisse tactile) ou fermée avec le
    ''' montant compté en caisse.
    ''' </summary>
    Private Sub SessionsDeCaisseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SessionsDeCaisseToolStripMenuItem.Click
        If Not Test_Previlege(My.Settings.UserName, "PComptoirConsulte") Then
            MsgBox(My.Settings.NonAutorise)
            Return
        End If
        Dim s As DataRow = ChoisirLigne("Sessions de caisse", CompteModule.GetListPosSessions(""))
        If s Is Nothing OrElse s("state").ToString = "closed" Then Return
        Dim actions As New DataTable
        actions.Columns.Add("Action")
        actions.Rows.Add("Reprendre la session")
        actions.Rows.Add("Fermer la session")
        Dim a As DataRow = ChoisirLigne("Session " & s("ID").ToString & " - " & s("Caisse").ToString, actions)
        If a Is Nothing Then Return
        If actions.Rows.IndexOf(a) = 0 Then
            OuvrirSession(s("ID").ToString, New POSFormbis2)
        Else
            Dim compte As New PrixForm
            compte.Text = "Montant en caisse"
            compte.ShowDialog()
            If Not compte.Valider Then Return
            Dim fin As Double = Val(s("stat_amount").ToString) + Effet.Get_CA_bySession(s("ID").ToString)(0)("TTC")
            CompteModule.FermerSession(s("ID").ToString, s("compte_id").ToString, Now, fin, My.Settings.UserName, compte.Prix_Input.Value)
        End If
    End Sub

    ''' <summary>
    ''' Le vendeur s'identifie, la session est verrouillée sur ce poste et la caisse s'ouvre.
    ''' </summary>
    Private Sub OuvrirSession(session As String, f As Form)
        Dim vendeur As New SelectSellerForm
        vendeur.ShowDialog()
        If vendeur.Canceled Then Return
        CompteModule.LockSession(session, Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()(0).Id.ToString())
        f.Controls.Find("Vendeur_name_lbl", True)(0).Text = vendeur.Vendeurs_box.Text
        OuvrirVente(f, session)
    End Sub

    ''' <summary>
    ''' Ouvre un écran de vente (Tag 1 : licence et connexion déjà faites) : vente du dépôt principal
    ''' vers le dépôt client, rattachée à la session.
    ''' </summary>
    Friend Sub OuvrirVente(f As Object, session As String)
        f.Tag = 1
        f.pos_session_id = session
        f.SOURCE_DEPID = DEPOT.GetDEPPrincipal()(0)("ID").ToString
        f.DEST_DEPID = DEPOT.GET_CLIENTDEP_ID()(0)("ID").ToString
        f.MdiParent = Me
        f.WindowState = FormWindowState.Maximized
        f.Show()
    End Sub

    ''' <summary>
    ''' Liste modale : double-clic ou Entrée choisit la ligne courante, Echap annule (Nothing).
    ''' </summary>
    Friend Function ChoisirLigne(titre As String, dt As DataTable) As DataRow
        Dim f As New Form With {.Text = titre, .Size = New Size(640, 400), .StartPosition = FormStartPosition.CenterParent, .KeyPreview = True}
        Dim g As New DataGridView With {.Dock = DockStyle.Fill, .DataSource = dt, .ReadOnly = True, .AllowUserToAddRows = False,
                                        .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
        AddHandler g.CellDoubleClick, Sub() f.DialogResult = DialogResult.OK
        AddHandler f.KeyDown, Sub(o, k)
                                  If k.KeyCode = Keys.Enter Then f.DialogResult = DialogResult.OK
                                  If k.KeyCode = Keys.Escape Then f.DialogResult = DialogResult.Cancel
                              End Sub
        f.Controls.Add(g)
        If f.ShowDialog(Me) <> DialogResult.OK OrElse g.CurrentRow Is Nothing Then Return Nothing
        Return CType(g.CurrentRow.DataBoundItem, DataRowView).Row
    End Function
End Class
