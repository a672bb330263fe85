' Menu handlers of the main MDI window that check the user's rights and then open child windows,
' modal dialogs, reports and database tasks. Most handlers call Test_Previlege with
' My.Settings.UserName and a privilege key, and show My.Settings.NonAutorise when it returns
' False. Forms named by their class, such as Liste_OF_Desossage, SalleListeForm or ListeLotsForm,
' are VB default instances, so repeated clicks reuse the same window. The others are created with
' New on each click. The handlers share the form's connection con, which the backup uses and the
' lock handler closes, and the user name, which the lock handler clears before asking for a new
' login.
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop

Imports System.Drawing.Printing

Partial Public Class Principale
    Inherits DevExpress.XtraEditors.XtraForm

#Region "menu Production"

    ''' <summary>
    ''' Liste_OF_Desossage is the shared default instance, so its effect type and combo box are set
    ''' again on every click before Show brings it up.
    ''' </summary>
    Private Sub ListeDesProductionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeDesProductionsToolStripMenuItem.Click
        If Test_Previlege(My.Settings.UserName, "PproductionConsulte") Then
            Liste_OF_Desossage.TYPEEFFET = "PRODUCTION"
            With Liste_OF_Desossage.TypeEffet_box.Items
                ' The Contains test stops a second click from adding "Bon de production" to the
                ' same default instance's list again.
                If Not .Contains("Bon de production") Then .Add("Bon de production")
            End With
            ' Selecting index 0 needs at least one item; the block just above makes sure there is
            ' one.
            Liste_OF_Desossage.TypeEffet_box.SelectedIndex = 0
            ' Making it an MDI child keeps the list inside the main window rather than as a
            ' separate top-level form.
            Liste_OF_Desossage.MdiParent = Me
            Liste_OF_Desossage.Show()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    ''' <summary>The packing station works on one production order: the order is picked first.</summary>
    Private Sub JournalDesOrdresDeFabricationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JournalDesOrdresDeFabricationToolStripMenuItem.Click
        ' Without the produce right the handler stops before any selector is built.
        If Not Test_Previlege(My.Settings.UserName, "PproductionProduire") Then
            MsgBox(My.Settings.NonAutorise)
            Return
        End If
        ' The selector lists EFFET rows by ID, num_effet and date_effet, with the ID column
        ' hidden, and Filtre appends a condition limiting it to production orders.
        Dim frm As New SelecteurForm
        frm.TableName = "EFFET"
        frm.FirstField = "ID"
        frm.SecondField = "num_effet"
        frm.ThirdField = "date_effet"
        frm.FirstFieldVisible = False
        ' ReturnedFirstField is emptied before ShowDialog so that an empty value afterwards means
        ' the user closed the selector without picking a row.
        frm.ReturnedFirstField = String.Empty
        frm.Filtre = " AND type_effet = 'Bon de production' "
        frm.ShowDialog()
        ' An empty ID means no order was chosen, and then no packing window opens.
        If frm.ReturnedFirstField = String.Empty Then Return
        Dim Amballage As New PtPoisOperateurForm
        ' The chosen row's ID, number and date fill the packing form. CDate on the third field
        ' raises an exception if the returned text is not a date.
        Amballage.mrp_production_id_txt.Text = frm.ReturnedFirstField
        Amballage.OF_num_txt.Text = frm.ReturnedSecondField
        Amballage.DateStart_dt.Value = CDate(frm.ReturnedThirdField)
        Amballage.MdiParent = Me
        Amballage.Show()
    End Sub

#End Region


#Region "Menu Stat"


    ''' <summary>
    ''' The report named in Etat_txt runs over a period that defaults to today for both start and
    ''' end, so a plain confirm gives a one-day report.
    ''' </summary>
    Private Sub EtatDeFacturationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EtatDeFacturationToolStripMenuItem.Click
        Dim per_stat As New PeriodeStatistiqueForm
        per_stat.Etat_txt.Text = "Facturation Vente"
        per_stat.Date_Debut_Dt.Value = Now.Date
        per_stat.Date_Fin_Dt.Value = Now.Date
        per_stat.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shown modally through its default instance, so the main window waits until the day's
    ''' validation closes.
    ''' </summary>
    Private Sub ValiderLesPiècesDeLaJournéeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValiderLesPiècesDeLaJournéeToolStripMenuItem.Click
        ValiderPieceJourForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same period dialog as the billing report, but with "Bon de livraison" as the report name.
    ''' </summary>
    Private Sub EtatMouvementBLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EtatMouvementBLToolStripMenuItem.Click
        Dim per_stat As New PeriodeStatistiqueForm
        per_stat.Etat_txt.Text = "Bon de livraison"
        per_stat.Date_Debut_Dt.Value = Now.Date
        per_stat.Date_Fin_Dt.Value = Now.Date
        per_stat.ShowDialog()
    End Sub

#End Region

#Region "Menu Paramètres"

    ''' <summary>
    ''' On failure the message shows the inner exception's full text when there is one, otherwise
    ''' only the outer message.
    ''' </summary>
    Private Sub SallesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SallesToolStripMenuItem.Click
        Try
            SalleListeForm.MdiParent = Me
            SalleListeForm.WindowState = FormWindowState.Maximized
            SalleListeForm.Show()
            SalleListeForm.Focus()
        Catch ex As Exception
            MsgBox(If(ex.InnerException IsNot Nothing, ex.InnerException.ToString, ex.Message))
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the room list: a maximized MDI child through the default instance, focused
    ''' so it comes in front of other open children.
    ''' </summary>
    Private Sub TablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TablesToolStripMenuItem.Click
        Try
            TablesListeForm.MdiParent = Me
            TablesListeForm.WindowState = FormWindowState.Maximized
            TablesListeForm.Show()
            TablesListeForm.Focus()
        Catch ex As Exception
            MsgBox(If(ex.InnerException IsNot Nothing, ex.InnerException.ToString, ex.Message))
        End Try
    End Sub

#End Region

#Region "Menu Inventaires"

    Private Sub InventairesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventairesToolStripMenuItem.Click

        ' Consulting inventories needs PArticleInventaireConsulte, while stock readjustment below
        ' needs the separate add right.
        If Not Test_Previlege(My.Settings.UserName, "PArticleInventaireConsulte") Then
            MsgBox(My.Settings.NonAutorise)
        Else
            With ListeInventaires
                .MdiParent = Me
                .WindowState = FormWindowState.Maximized
                .Show()
                .Focus()
            End With
        End If
    End Sub

    Private Sub RéajustementDeStockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RéajustementDeStockToolStripMenuItem.Click
        If Not Test_Previlege(My.Settings.UserName, "PArticleInventaireAdd") Then
            MsgBox(My.Settings.NonAutorise)
        Else
            ' A new readjustment dialog is built on each click, so no values carry over from an
            ' earlier use.
            Dim Frm As New InventaireReajusterForm
            Frm.ShowDialog()
        End If
    End Sub

#End Region

#Region "Pre_Imprimer_Etat_Clients/Fournisseurs_Non_Reglles"


    ''' <summary>
    ''' The four handlers differ only in the two strings passed: "Client" or "Fournisseur" for the
    ''' party, and "Solde" or "nom" to match the menu's order by amount or by name.
    ''' </summary>
    Private Sub ParOrdreMontantToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParOrdreMontantToolStripMenuItem.Click
        Call Tiers.PrintClientNonRegles("Client", "Solde")
    End Sub

    Private Sub ParOrdreAlphabétiqueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParOrdreAlphabétiqueToolStripMenuItem.Click
        Call Tiers.PrintClientNonRegles("Client", "nom")
    End Sub

    Private Sub ParOrdreMontantToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParOrdreMontantToolStripMenuItem1.Click
        Call Tiers.PrintClientNonRegles("Fournisseur", "Solde")
    End Sub

    Private Sub ParOrdreAlphabétiqueToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParOrdreAlphabétiqueToolStripMenuItem1.Click
        Call Tiers.PrintClientNonRegles("Fournisseur", "nom")
    End Sub

#End Region


#Region "Menu_Lots"

    Private Sub AjouterUnLotToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AjouterUnLotToolStripMenuItem.Click

        ' After the modal lot dialog closes, the shared lot list is refreshed whether or not a lot
        ' was saved, so an open list shows the current lots.
        If Test_Previlege(My.Settings.UserName, "PArticlesCreate") Then
            Dim _lotform As New LotForm
            _lotform.Tag = 0
            _lotform.ShowDialog()
            ListeLotsForm.Actualiser()
        Else : MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    Private Sub ListeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeToolStripMenuItem.Click


        ' The try block only covers showing the list; a refused right skips it and shows the
        ' message.
        If Test_Previlege(My.Settings.UserName, "PArticlesListe") Then
            Try
                ListeLotsForm.MdiParent = Me
                ListeLotsForm.WindowState = FormWindowState.Maximized
                ListeLotsForm.Show()
                ListeLotsForm.Focus()

            Catch ex As Exception
                MsgBox(If(ex.InnerException IsNot Nothing, ex.InnerException.ToString, ex.Message))
            End Try
        Else : MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

#End Region

#Region "Menu Effet"

    Private Sub DemandeDePrixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DemandeDePrixToolStripMenuItem.Click

        ' The same text "Demande de prix" is used both to look up the operation type and as the
        ' form's label, so the two stay consistent.
        If Not Test_Previlege(My.Settings.UserName, "PAchatsCreate") Then
            MsgBox(My.Settings.NonAutorise)
        Else
            Dim EFForm As New FormEffet

            EFForm.MdiParent = Me
            EFForm.WindowState = FormWindowState.Maximized
            EFForm.TYPEEFFET = Effet_Type.Get_Type_Operation("Demande de prix")

            EFForm.Type_effetLabel1.Text = "Demande de prix"
            EFForm.Show()

        End If
    End Sub


#End Region

#Region "Menu_Verrou"

    ''' <summary>
    ''' Locking clears the user name and resets the status labels, closes the shared connection,
    ''' then shows the login dialog modally.
    ''' </summary>
    Private Sub VérrouillerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VérrouillerToolStripMenuItem.Click
        'user logout

        Try
            Me.Cursor = Cursors.WaitCursor
            ' The name is cleared before login, so if the dialog closes without setting a new one,
            ' HideMenus receives an empty name.
            My.Settings.UserName = ""
            user_lbl.Text = "Utilisateur: "
            Societe_lbl.Text = "Etablissement: "
            DateHeure_lbl.Text = "Date: " + CStr(Now())
            Version_lbl.Text = "Version: " + My.Application.Info.Version.ToString
            con.Close()
            ' The cursor is restored before the modal login, and also in the catch block, so it is
            ' not left as a wait cursor either way.
            Me.Cursor = Cursors.Default
            Dim login As New LoginForm
            login.ShowDialog()
            ' HideMenus runs only after the login dialog returns and uses whatever user name is
            ' set at that point.
            HideMenus(My.Settings.UserName)

        Catch ex As Exception
            MsgBox(ex.Message)
            Me.Cursor = Cursors.Default
        End Try

    End Sub


#End Region


#Region "Menu_BT"

    Private Sub BonsDeTravailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BonsDeTravailToolStripMenuItem.Click
    End Sub

    Private Sub AjouterUnBTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AjouterUnBTToolStripMenuItem.Click

        ' Creating a work order is gated by the PBonLivraisonAdd key.
        If Not Test_Previlege(My.Settings.UserName, "PBonLivraisonAdd") Then
            MsgBox(My.Settings.NonAutorise)
        Else
            Dim BTForm As New BonTravailForm
            BTForm.MdiParent = Me
            BTForm.WindowState = FormWindowState.Maximized
            BTForm.Show()

        End If
    End Sub

#End Region


#Region "Menu_Virement"

    Private Sub VirementDeFondToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VirementDeFondToolStripMenuItem.Click

        ' The payment form is switched to fund-transfer mode: its title and TYPE_REGLEMENT are
        ' set, and the target-account box and its select button are made visible.
        If Test_Previlege(My.Settings.UserName, "PReglementsCreate") Then
            Dim RegForm As New ReglementForm
            RegForm.Text = "Virement de fond"
            RegForm.TYPE_REGLEMENT = "VIREMENT DE FOND"
            RegForm.CompteVers_txt.Visible = True
            RegForm.SelectCompteVers_btn.Visible = True

            RegForm.ShowDialog()
        Else : MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

#End Region



#Region "Import"

    Private Sub ImporterLesAnciennesDonnéesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImporterLesAnciennesDonnéesToolStripMenuItem.Click
        Dim IdtBf As New ImportOldBDDForm
        IdtBf.ShowDialog()
    End Sub

#End Region


#Region "Sauvegarde"

    ''' <summary>
    ''' The .bak filter only suggests an extension; the chosen path is passed as entered.
    ''' </summary>
    Private Sub CréerUneSauvegardeDeLaBDDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CréerUneSauvegardeDeLaBDDToolStripMenuItem.Click
        Dim dialog As New SaveFileDialog()
        dialog.Filter = "Sauvegarde SQL Server|*.bak"
        If dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                ' The database name and path go in as parameters, which BACKUP DATABASE accepts.
                ' SQL Server writes the file on the server's own disk, so the path must be valid
                ' on that machine. The command runs on con, so the connection must be open.
                Dim sauvegarde As New SqlCommand("BACKUP DATABASE @db TO DISK = @chemin", con)
                sauvegarde.Parameters.AddWithValue("@db", con.Database)
                sauvegarde.Parameters.AddWithValue("@chemin", dialog.FileName)
                sauvegarde.ExecuteNonQuery()
                ' The success message appears only after ExecuteNonQuery returns without error;
                ' any failure shows its message instead.
                MsgBox(My.Settings.OperationReussie)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

#End Region


    Private Sub DesignerToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesignerToolStripMenuItem1.Click
        ' Opens the FastReport designer on a new, empty report and disposes of the report object
        ' once Design returns.
        Dim report As New FastReport.Report
        report.Design()
        report.Dispose()
    End Sub


End Class
