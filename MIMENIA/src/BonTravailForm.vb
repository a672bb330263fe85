' Edits a work order and its production lines. The first successful save creates the order while
' Tag is 0, fills ID_txt and Numero_txt, then sets Tag to 1 so later saves modify it. Adding,
' editing and removing lines are keyed by ID_txt and each ends with ActualiserProduction, which
' reloads the grid and recomputes the net amount. Printing feeds a FastReport file with the lines,
' company data and header values.
Imports DevExpress.XtraEditors



Public Class BonTravailForm
    Public Sub ActualiserProduction()
        ' The old binding is cleared before the fresh list from the module is bound.
        Ligne_Production_Grid.DataSource = Nothing

        Ligne_Production_Grid.DataSource = LigneProductionModule.GetListByBTID(ID_txt.Text)

        Dim Total As Double = 0
        ' The net amount is the sum of the MONTANT cells. For example, rows of 100 and 50.5 give
        ' 150.5, and an empty grid gives 0.
        For i = 0 To Ligne_Production_Grid.RowCount - 1

            Total += Ligne_Production_Grid.Item("MONTANT", i).Value
        Next

        Net_payerDoubleInput.Value = Total
    End Sub

    Private Sub ADD_SUBPROD_btn_Click(sender As Object, e As EventArgs) Handles ADD_PRODUCTION_btn.Click
        Dim ProductionForm As New LigneProductionForm
        ProductionForm.BTIDTextBoxX.Text = ID_txt.Text
        ' Tag 0 opens the line form for a new line. ShowDialog blocks, so the refresh below runs
        ' only after the dialog closes.
        ProductionForm.Tag = 0
        ProductionForm.ShowDialog()
        ActualiserProduction()

    End Sub

    Private Sub Enregistrer_btn_Click(sender As Object, e As EventArgs) Handles Enregistrer_btn.Click


        Try

            If Me.Tag = 0 Then

                Dim numero As String = ""
                Dim id As Integer = BonTravailModule.Creer(numero, Me.Date_effetDateTimePicker.Value, Net_payerDoubleInput.Value, 0)
                ' A result of -1 leaves Tag at 0 and shows no success message, so the next click
                ' tries to create the order again.
                If id = -1 Then Exit Sub
                ID_txt.Text = id
                ' Numero_txt takes whatever numero holds once Creer returns.
                Numero_txt.Text = numero
            ElseIf Me.Tag = 1 Then
                ' A False result also skips the success message and keeps the current Tag.
                If Not BonTravailModule.Modifier(ID_txt.Text, Numero_txt.Text, Me.Date_effetDateTimePicker.Value, Net_payerDoubleInput.Value, 0) Then Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        MsgBox(My.Settings.OperationReussie)
        ' Once a save succeeds, Tag 1 makes later clicks call Modifier rather than create a second
        ' order.
        Me.Tag = 1
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

    End Sub

    Private Sub EDIT_SUBPROD_btn_Click(sender As Object, e As EventArgs) Handles EDIT_SUBPROD_btn.Click
        ' With no rows there is no CurrentRow to read the ID from.
        If Ligne_Production_Grid.RowCount = 0 Then Exit Sub
        Dim dt As DataTable = LigneProductionModule.GetByID(Ligne_Production_Grid.CurrentRow.Cells("ID").Value)
        Dim ProductionForm As New LigneProductionForm
        ' Tag 1: only the quantity of this product's line is saved, so the product stays fixed.
        ProductionForm.Tag = 1
        ProductionForm.BTIDTextBoxX.Text = ID_txt.Text
        ProductionForm.PRODID_txt.Text = dt(0)("PRODID").ToString
        ProductionForm.LOTID_txt.Text = dt(0)("LOTID").ToString
        ProductionForm.CodeLot_txt.Text = dt(0)("LOTCODE").ToString
        ProductionForm.Qte_DoubleInput.Value = dt(0)("QTE")
        ProductionForm.SelectSUBPROD_btn.Visible = False
        ProductionForm.Clear_btn.Visible = False
        ProductionForm.ShowDialog()
        ActualiserProduction()
    End Sub

    Private Sub REMOVE_PROD_btn_Click(sender As Object, e As EventArgs) Handles REMOVE_PROD_btn.Click
        If Ligne_Production_Grid.RowCount = 0 Then Exit Sub
        ' LigneProductionModule.Supprimer asks for confirmation itself.
        If LigneProductionModule.Supprimer(Ligne_Production_Grid.CurrentRow.Cells("ID").Value) Then ActualiserProduction()
    End Sub

    Private Sub ImprimerSide_btn_Click(sender As Object, e As EventArgs) Handles ImprimerSide_btn.Click
        ' An empty ID means the order was never saved, so nothing is printed.
        If ID_txt.Text = "" Then Exit Sub
        ' The report file is the one Numerotation names for "Bon de travail", as for the documents.
        Dim report As New FastReport.Report()
        report.Load(Application.StartupPath & "\Etat\" & Numerotation.GET_ETATIMPRESSION("Bon de travail"))
        Dim ds As New DataSet()
        Dim dt As DataTable = LigneProductionModule.GetListByBTID(ID_txt.Text)
        ' The report looks up each registered table by these names.
        dt.TableName = "LIGNE_PRODUCTION"
        ds.Tables.Add(dt)
        dt = Entreprise.GetAll()
        dt.TableName = "ENTREPRISE"
        ds.Tables.Add(dt)
        report.SetParameterValue("Numero", Numero_txt.Text)
        report.SetParameterValue("Date", Date_effetDateTimePicker.Value.ToShortDateString)
        report.SetParameterValue("Montant", Net_payerDoubleInput.Value)
        report.RegisterData(ds)
        report.Show()
        report.Dispose()
    End Sub
End Class
