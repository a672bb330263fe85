''' <summary>
''' Dashboard form that shows stock alerts and global client and supplier balances, plus sales and
''' purchase figures for a date range, optionally for one selected third party. On load both date
''' pickers are set to now, then Actualiser_Chiffre fills the alert labels from Article, LOT and
''' Tiers counts, and Actualiser fills the numeric inputs from the first row of tables returned by
''' Effet. Three text boxes hold the selected third party's code, name and type. The selector
''' buttons and Clear write them, and Actualiser reads them to decide which figures to load. The
''' date preset buttons only set the range, and the figures change only when Actualiser runs again.
''' </summary>
Public Class TBForm


    ''' <summary>
    ''' Each label shows its count or amount in red when it is non-zero and dim gray when it is
    ''' zero. If any call throws, its message is shown and the labels after it keep their previous
    ''' text.
    ''' </summary>
    Private Sub Actualiser_Chiffre()
        Try
            Dim MinStockCount As Integer = Article.GetMinStockCount()
            StockMin_lbl.Text = MinStockCount.ToString() & " Produit(s)"
            StockMin_lbl.ForeColor = If(MinStockCount = 0, Drawing.Color.DimGray, Drawing.Color.Red)


            Dim ProduitBloqueCount As Integer = Article.GetProduitBloqueCount()
            ProduitBloque_lbl.Text = ProduitBloqueCount.ToString & " Produit(s)"
            ProduitBloque_lbl.ForeColor = If(ProduitBloqueCount = 0, Drawing.Color.DimGray, Drawing.Color.Red)


            Dim RuptureStockCount As Integer = Article.GetProduitRuptureCount()
            RuptureStock_lbl.Text = RuptureStockCount.ToString & " Produit(s)"
            RuptureStock_lbl.ForeColor = If(RuptureStockCount = 0, Drawing.Color.DimGray, Drawing.Color.Red)

            Dim PerempCount As Integer = LOT.Get_Count_Peremp()
            Premption_lbl.Text = PerempCount.ToString & " Produit(s)"
            Premption_lbl.ForeColor = If(PerempCount = 0, Drawing.Color.DimGray, Drawing.Color.Red)


            Dim ProchePerempCount As Integer = LOT.Get_Count_ProchePeremp()
            ProchePeremption_lbl.Text = ProchePerempCount.ToString & " Produit(s)"
            ProchePeremption_lbl.ForeColor = If(ProchePerempCount = 0, Drawing.Color.DimGray, Drawing.Color.Red)

            Dim SoldeClientGlobal As Double = Tiers.GetTiersSoldeGlobal("Client")
            ' The custom pattern groups digits with spaces and shows no decimals, so 1234567.4 is
            ' shown as "1 234 567".
            SoldeClient_lbl.Text = Format(SoldeClientGlobal, "### ### ##0") & " DZD"
            SoldeClient_lbl.ForeColor = If(SoldeClientGlobal = 0, Drawing.Color.DimGray, Drawing.Color.Red)

            Dim SoldeFournisseurGlobal As Double = Tiers.GetTiersSoldeGlobal("Fournisseur")
            SoldeFournisseur_lbl.Text = Format(SoldeFournisseurGlobal, "### ### ##0") & " DZD"
            SoldeFournisseur_lbl.ForeColor = If(SoldeFournisseurGlobal = 0, Drawing.Color.DimGray, Drawing.Color.Red)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Actualiser()
        Try
            If Not IsNothing(Du_Date.Value) And Not IsNothing(Au_Date.Value) Then

                ' All fields are zeroed first, so a section skipped below for the selected type
                ' shows 0 rather than figures from the previous refresh.
                HT_dbl.Value = 0
                TVA_dbl.Value = 0
                TIMBRE_dbl.Value = 0
                TTC_dbl.Value = 0
                REMISEDoubleInput.Value = 0
                Marge_dbl.Value = 0
                HT_Achat_dbl.Value = 0
                TVA_Achat_dbl.Value = 0
                Timbre_Achat_dbl.Value = 0
                TTC_Achat_dbl.Value = 0
                Encaissement_dbl.Value = 0

                ' The type decides the sections. CLIENT loads only sales and FOURNISSEUR only
                ' purchases. An empty type (nothing selected) or UNITE loads both, passing the
                ' code text as it stands.
                If (Type_Tiers_txt.Text <> "FOURNISSEUR") Then


                    Dim BenDt As DataTable = Effet.GetBenefice(Code_Tiers_txt.Text, Du_Date.Value, Au_Date.Value)

                    ' Only the first row is read. If the table has no rows, the exception goes to
                    ' the catch below and the remaining fields stay at 0.
                    HT_dbl.Value = BenDt(0).Item("HT")
                    TVA_dbl.Value = BenDt(0).Item("TVA")
                    TIMBRE_dbl.Value = BenDt(0).Item("TIMBRE")
                    TTC_dbl.Value = BenDt(0).Item("TTC")
                    REMISEDoubleInput.Value = BenDt(0).Item("REMISE")
                    Marge_dbl.Value = BenDt(0).Item("MARGENET")
                    Encaissement_dbl.Value = BenDt(0).Item("ENCAISSEMENT")
                End If


                If (Type_Tiers_txt.Text <> "CLIENT") Then
                    ' For a supplier, or with no selection, purchase totals for the same range
                    ' fill the purchase fields. No margin or cash-in figure is read here.
                    Dim BenDt2 As DataTable = Effet.GetChiffreAchat(Code_Tiers_txt.Text, Du_Date.Value, Au_Date.Value)
                    HT_Achat_dbl.Value = BenDt2(0).Item("HT")
                    TVA_Achat_dbl.Value = BenDt2(0).Item("TVA")
                    Timbre_Achat_dbl.Value = BenDt2(0).Item("TIMBRE")
                    TTC_Achat_dbl.Value = BenDt2(0).Item("TTC")

                End If


            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    Private Sub Du_Date_ValueChanged(sender As Object, e As EventArgs) Handles Du_Date.ValueChanged

    End Sub

    Private Sub Au_Date_ValueChanged(sender As Object, e As EventArgs) Handles Au_Date.ValueChanged

    End Sub

    ''' <summary>
    ''' The dates are set before Actualiser so the first query uses the current moment for both
    ''' bounds.
    ''' </summary>
    Private Sub TBForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Du_Date.Value = Now
        Au_Date.Value = Now
        Actualiser_Chiffre()
        Actualiser()
    End Sub

    Private Sub FillToolStripButton_Click_1(sender As Object, e As EventArgs)

    End Sub


    Private Sub FillToolStripButton_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub Actualiser_btn_Click(sender As Object, e As EventArgs) Handles Actualiser_btn.Click
        Actualiser()
    End Sub

    ''' <summary>
    ''' The preset buttons only change the range, and no figures are reloaded until Actualiser_btn
    ''' is clicked.
    ''' </summary>
    Private Sub ToDay_btn_Click(sender As Object, e As EventArgs) Handles ToDay_btn.Click
        Du_Date.Value = Today.Date
        Au_Date.Value = Today.Date
    End Sub
    Private Sub Week_btn_Click(sender As Object, e As EventArgs) Handles Week_btn.Click
        Du_Date.Value = Today.Date
        ' Weekday uses Sunday as day 1 by default, so the range runs Sunday to Saturday. For
        ' example, on a Wednesday (Weekday 4) this adds -3 days to reach Sunday, and the end date
        ' becomes the Saturday 6 days later.
        Du_Date.Value = Du_Date.Value.AddDays(1 - Weekday(Today.Date))
        Au_Date.Value = Du_Date.Value
        Au_Date.Value = Au_Date.Value.AddDays(6)
    End Sub
    Private Sub Month_btn_Click(sender As Object, e As EventArgs) Handles Month_btn.Click
        ' On the 17th this adds -16 days to reach the 1st. The end date then adds DaysInMonth
        ' minus 1, for example 30 - 1 = 29 days, giving the 30th.
        Du_Date.Value = Today.Date.AddDays((-Today.Day + 1))
        Au_Date.Value = Du_Date.Value.AddDays((DateTime.DaysInMonth(Du_Date.Value.Year, Du_Date.Value.Month) - Du_Date.Value.Day))
    End Sub
    Private Sub Year_btn_Click(sender As Object, e As EventArgs) Handles Year_btn.Click
        Du_Date.Value = New Date(Today.Year, 1, 1)
        Au_Date.Value = New Date(Today.Year, 12, 31)
    End Sub


    ''' <summary>
    ''' With the type cleared, the next Actualiser loads both sales and purchases with an empty
    ''' code.
    ''' </summary>
    Private Sub Clear_btn_Click(sender As Object, e As EventArgs) Handles Clear_btn.Click
        NomTiers_txt.Text = ""
        Code_Tiers_txt.Text = ""
        Type_Tiers_txt.Text = ""
    End Sub


    ''' <summary>
    ''' The return fields are emptied before ShowDialog so that a dialog closed without a choice
    ''' leaves the current selection untouched. The hidden ID column comes back as the code, and the
    ''' name comes back as the second field.
    ''' </summary>
    Private Sub SelectClient_btn_Click(sender As Object, e As EventArgs) Handles SelectClient_btn.Click
        Dim fm As New SelecteurForm

        fm.TableName = "Tiers"
        fm.FirstField = "ID"
        fm.SecondField = "nom"
        fm.ThirdField = "adresse"
        fm.QuartField = "Solde"
        fm.FirstFieldVisible = False

        fm.ReturnedFirstField = String.Empty
        fm.ReturnedSecondField = String.Empty
        fm.Filtre = " AND ( TypeTiers='CLIENT' ) "
        fm.ShowDialog()
        If (fm.ReturnedFirstField <> String.Empty) Then
            Code_Tiers_txt.Text = fm.ReturnedFirstField
            NomTiers_txt.Text = fm.ReturnedSecondField
            Type_Tiers_txt.Text = "CLIENT"
        End If
    End Sub


    ''' <summary>
    ''' Same flow as the client selector, filtered on supplier rows, and it sets the type to
    ''' FOURNISSEUR so Actualiser loads only purchase figures.
    ''' </summary>
    Private Sub SelectFournisseur_btn_Click(sender As Object, e As EventArgs) Handles SelectFournisseur_btn.Click
        Dim fm As New SelecteurForm

        fm.TableName = "Tiers"
        fm.FirstField = "ID"
        fm.SecondField = "nom"
        fm.ThirdField = "adresse"
        fm.QuartField = "Solde"
        fm.FirstFieldVisible = False

        fm.ReturnedFirstField = String.Empty
        fm.ReturnedSecondField = String.Empty
        fm.Filtre = " AND ( TypeTiers='FOURNISSEUR' ) "
        fm.ShowDialog()
        If (fm.ReturnedFirstField <> String.Empty) Then
            Code_Tiers_txt.Text = fm.ReturnedFirstField
            NomTiers_txt.Text = fm.ReturnedSecondField
            Type_Tiers_txt.Text = "FOURNISSEUR"
        End If
    End Sub

    ''' <summary>
    ''' Selects a third party of type UNITE. Actualiser treats that type like no selection and loads
    ''' both sections for its code.
    ''' </summary>
    Private Sub SelectUnite_btn_Click(sender As Object, e As EventArgs)
        Dim fm As New SelecteurForm

        fm.TableName = "Tiers"
        fm.FirstField = "ID"
        fm.SecondField = "nom"
        fm.ThirdField = "adresse"
        fm.QuartField = "Solde"
        fm.FirstFieldVisible = False

        fm.ReturnedFirstField = String.Empty
        fm.ReturnedSecondField = String.Empty
        fm.Filtre = " AND ( TypeTiers='UNITE' ) "
        fm.ShowDialog()
        If (fm.ReturnedFirstField <> String.Empty) Then
            Code_Tiers_txt.Text = fm.ReturnedFirstField
            NomTiers_txt.Text = fm.ReturnedSecondField
            Type_Tiers_txt.Text = "UNITE"
        End If
    End Sub


    ''' <summary>
    ''' Refreshes only the alert and balance labels, not the date-range figures.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Actualiser_Chiffre()
    End Sub

    Private Sub REcalculerBenefice_btn_Click(sender As Object, e As EventArgs) Handles REcalculerBenefice_btn.Click

        Try
            ' The recalculation does not update the displayed figures, so Actualiser must be run
            ' afterwards to see its effect.
            Effet.CalculerBenefice()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
End Class
