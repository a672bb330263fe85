''' <summary>
''' Builds a home dashboard of stock and balance indicators and opens other screens from it.
''' Actualiser reads five product counts from Article and LOT and two balance totals from Tiers,
''' then writes each into a label. Each label turns red when its value is nonzero and dim gray at
''' zero. It runs when the form loads and when the refresh button is clicked. The click handlers
''' first check a privilege through ProfilesModule.Test_Previlege with the saved user name. If
''' allowed, they open a form as a maximized MDI child of Principale; if not, they show
''' My.Settings.NonAutorise.
''' </summary>
Public Class Accueil


    Sub Actualiser()

        Dim stockMin = Article.GetMinStockCount()
        StockMin_lbl.Text = stockMin.ToString & " Produit(s)"
        StockMin_lbl.ForeColor = If(stockMin = 0, Color.DimGray, Color.Red)


        Dim produitBloque = Article.GetProduitBloqueCount()
        ProduitBloque_lbl.Text = produitBloque.ToString & " Produit(s)"
        ProduitBloque_lbl.ForeColor = If(produitBloque = 0, Color.DimGray, Color.Red)

        Dim produitRupture = Article.GetProduitRuptureCount()
        RuptureStock_lbl.Text = produitRupture.ToString & " Produit(s)"
        RuptureStock_lbl.ForeColor = If(produitRupture = 0, Color.DimGray, Color.Red)

        Dim CountProduitPremption = LOT.Get_Count_Peremp
        Premption_lbl.Text = CountProduitPremption.ToString & " Produit(s)"
        Premption_lbl.ForeColor = If(CountProduitPremption = 0, Color.DimGray, Color.Red)

        Dim CountProductProchePremption = LOT.Get_Count_ProchePeremp
        ProchePeremption_lbl.Text = CountProductProchePremption.ToString & " Produit(s)"
        ProchePeremption_lbl.ForeColor = If(CountProductProchePremption = 0, Color.DimGray, Color.Red)

        Dim soldeClient = Tiers.GetTiersSoldeGlobal("Client")
        ' The pattern groups digits in threes with literal spaces and keeps no decimals, so
        ' 1234567 shows as "1 234 567 DZD". Extra digits go into the leftmost group, so 1234567890
        ' gives "1234 567 890".
        SoldeClient_lbl.Text = Format(soldeClient, "### ### ##0") & " DZD"
        ' The check is exact equality with zero, so any positive or negative balance is shown in
        ' red.
        SoldeClient_lbl.ForeColor = If(soldeClient = 0, Color.DimGray, Color.Red)

        Dim soldeFournisseur = Tiers.GetTiersSoldeGlobal("Fournisseur")
        SoldeFournisseur_lbl.Text = Format(soldeFournisseur, "### ### ##0") & " DZD"
        SoldeFournisseur_lbl.ForeColor = If(soldeFournisseur = 0, Color.DimGray, Color.Red)

    End Sub
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Actualiser_btn.Click
        Actualiser()

    End Sub

    Private Sub Accueil_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Actualiser()


    End Sub

    ''' <summary>
    ''' ListeProduits is the shared default instance, so filter boxes keep their last state between
    ''' openings. Each stock-label handler therefore clears the other three filters and checks only
    ''' its own.
    ''' </summary>
    Private Sub ProduitBloque_lbl_Click(sender As Object, e As EventArgs) Handles ProduitBloque_lbl.Click

        If ProfilesModule.Test_Previlege(My.Settings.UserName, "PArticlesListe") Then
            Try
                ListeProduits.MdiParent = Principale
                ListeProduits.WindowState = FormWindowState.Maximized
                ListeProduits.En_repture_check.Checked = False
                ListeProduits.SeuilAlert_check.Checked = False
                ListeProduits.Disponible_check.Checked = False
                ListeProduits.Bloquer_check.Checked = True

                ListeProduits.Show()
                ListeProduits.Focus()
            Catch ex As Exception
                ' Shows the inner exception when there is one, otherwise the exception itself.
                MsgBox(If(ex.InnerException, ex).ToString)
            End Try
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the blocked-products label, but only the out-of-stock filter is left checked.
    ''' </summary>
    Private Sub RuptureStock_lbl_Click(sender As Object, e As EventArgs) Handles RuptureStock_lbl.Click

        If ProfilesModule.Test_Previlege(My.Settings.UserName, "PArticlesListe") Then
            Try
                ListeProduits.MdiParent = Principale
                ListeProduits.WindowState = FormWindowState.Maximized
                ListeProduits.SeuilAlert_check.Checked = False
                ListeProduits.Disponible_check.Checked = False
                ListeProduits.Bloquer_check.Checked = False
                ListeProduits.En_repture_check.Checked = True

                ListeProduits.Show()
                ListeProduits.Focus()
            Catch ex As Exception
                MsgBox(If(ex.InnerException, ex).ToString)
            End Try
        Else
            MsgBox(My.Settings.NonAutorise)
        End If

    End Sub

    ''' <summary>
    ''' Same flow again, with only the alert-threshold filter checked, matching the minimum-stock
    ''' count on this label.
    ''' </summary>
    Private Sub StockMin_lbl_Click(sender As Object, e As EventArgs) Handles StockMin_lbl.Click

        If ProfilesModule.Test_Previlege(My.Settings.UserName, "PArticlesListe") Then
            Try
                ListeProduits.MdiParent = Principale
                ListeProduits.WindowState = FormWindowState.Maximized
                ListeProduits.Disponible_check.Checked = False
                ListeProduits.Bloquer_check.Checked = False
                ListeProduits.En_repture_check.Checked = False
                ListeProduits.SeuilAlert_check.Checked = True

                ListeProduits.Show()
                ListeProduits.Focus()
            Catch ex As Exception
                MsgBox(If(ex.InnerException, ex).ToString)
            End Try
        Else
            MsgBox(My.Settings.NonAutorise)
        End If

    End Sub

    Private Sub Accueil_reception_btn_Click(sender As Object, e As EventArgs) Handles Accueil_reception_btn.Click
        If ProfilesModule.Test_Previlege(My.Settings.UserName, "PAchatsCreate") = False Then
            MsgBox(My.Settings.NonAutorise)
            Exit Sub
        End If

        ' A new FormEffet is created on every click, so several reception forms can be open at
        ' once. TYPEEFFET and the title label are set before Show, so the form has them when it
        ' appears.
        Dim Form As New FormEffet
        Form.MdiParent = Principale
        Form.WindowState = FormWindowState.Maximized
        Form.TYPEEFFET = "ACHAT"
        Form.Type_effetLabel1.Text = "Bon de reception"

        Form.Show()
    End Sub


    Private Sub Accueil_vente_btn_Click(sender As Object, e As EventArgs) Handles Accueil_vente_btn.Click

        ' Hands the click to the main window's counter menu handler, passing on this click's
        ' sender and arguments.
        Principale.OuvrirComptoirToolStripMenuItem_Click(sender, e)

    End Sub

    Private Sub Accueil_Produit_btn_Click(sender As Object, e As EventArgs) Handles Accueil_Produit_btn.Click

        ' Opens the shared product list without touching its filters, so any filter set by an
        ' earlier label click stays applied.
        If ProfilesModule.Test_Previlege(My.Settings.UserName, "PArticlesListe") Then
            Try
                ListeProduits.MdiParent = Principale
                ListeProduits.WindowState = FormWindowState.Maximized
                ListeProduits.Show()
                ListeProduits.Focus()
            Catch ex As Exception
                MsgBox(If(ex.InnerException, ex).ToString)
            End Try
        Else
            MsgBox(My.Settings.NonAutorise)
        End If

    End Sub


    Private Sub Promotions_btn_Click(sender As Object, e As EventArgs) Handles Promotions_btn.Click

        ' Shown modally, so the dashboard is blocked until the dialog closes, and it is not
        ' attached to Principale.
        Dim Frm As New ListePromotionsForm

        Frm.ShowDialog()


    End Sub

    Private Sub receptionsBtn_Click(sender As Object, e As EventArgs) Handles receptionsBtn.Click


        If ProfilesModule.Test_Previlege(My.Settings.UserName, "PAchatsListe") Then
            Liste_Reception.TYPEEFFET = "ACHAT"
            ' The entry is added only when it is missing, so repeated clicks never add a
            ' duplicate.
            With Liste_Reception.TypeEffet_box.Items
                If Not .Contains("Bon de reception") Then .Add("Bon de reception")
            End With
            ' Index 0 selects "Bon de reception" only when it is the first item, for example when
            ' the list started out empty.
            Liste_Reception.TypeEffet_box.SelectedIndex = 0

            Liste_Reception.MdiParent = Principale
            Liste_Reception.Show()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If

    End Sub
End Class
