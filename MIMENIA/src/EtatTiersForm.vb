''' <summary>
''' A form that lists account statement lines for a tiers over a date range and opens report
''' previews of them. Picking a primary or a second tiers through a ChoixClientForm dialog, changing
''' either date, or clearing a selection all call actualiser. That method rebuilds the grid from
''' Tiers.GetEtatTiers. The shared TYPETIERS value and the selected ids are passed to every query,
''' picker and preview, so they all work on the same kind of tiers.
''' </summary>
Public Class EtatTiersForm

    ''' <summary>
    ''' Passed unchanged to the grid query, both report previews and each picker dialog.
    ''' </summary>
    Public TYPETIERS As String
    ''' <summary>
    ''' Clears the columns before querying, so the grid stays blank when no tiers is chosen. It
    ''' sends the dates with their time part removed and leaves the fifth argument at its default.
    ''' Any error, such as a missing Montant or TIERSID column, is shown in a message box.
    ''' </summary>
    Sub actualiser()
        Try
            GET_ETAT_TIERSDataGridViewX.Columns.Clear()

            ' The query is skipped only when both ids are empty, so a second tiers alone is enough
            ' to fill the grid.
            If Id_clientTextBox.Text = "" And Secondtiers_id_txt.Text = "" Then
                Exit Sub
            End If

            GET_ETAT_TIERSDataGridViewX.DataSource = Tiers.GetEtatTiers(Id_clientTextBox.Text, TYPETIERS, _
                                                                        Date_Debut_Dt.Value.Date, Date_Fin_Dt.Value.Date, , Secondtiers_id_txt.Text)
            GET_ETAT_TIERSDataGridViewX.Columns("Montant").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            GET_ETAT_TIERSDataGridViewX.Columns("TIERSID").Visible = False
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub EtatTiersForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SelectClient_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectClient_btn.Click
        Try
            Dim frm As New ChoixClientForm
            frm.Sortir_btn.Visible = False
            frm.Supprimer_btn.Visible = False
            frm.Edit_btn.Visible = False
            frm.Select_btn.Visible = True
            frm.TYPETIERS = TYPETIERS
            frm.ShowDialog(Me)
            ' If the dialog closes with no current row, the earlier selection is kept, but the
            ' grid is still refreshed.
            If Not IsNothing(frm.TiersDataGridViewX.CurrentRow) Then
                Id_clientTextBox.Text = frm.TiersDataGridViewX.CurrentRow.Cells("id").Value
                nom_client_txt.Text = frm.TiersDataGridViewX.CurrentRow.Cells("nom").Value
            End If
            frm.Dispose()

            actualiser()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Each date change re-runs the query, so the grid always follows the chosen range.
    ''' </summary>
    Private Sub Date_Fin_Dt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Date_Fin_Dt.ValueChanged
        actualiser()

    End Sub

    Private Sub Date_Debut_Dt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Date_Debut_Dt.ValueChanged
        actualiser()

    End Sub

    ''' <summary>
    ''' Unlike the grid, the preview needs a primary tiers, and it passes the full date values, time
    ''' included.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click

        If Id_clientTextBox.Text = "" Then Exit Sub
        ApercuEtatTiers(Id_clientTextBox.Text, TYPETIERS, Date_Debut_Dt.Value, Date_Fin_Dt.Value, "EtatTiersRpt", Secondtiers_id_txt.Text)

    End Sub

    Private Sub nom_client_txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nom_client_txt.TextChanged

    End Sub

    Private Sub ClearTiersID_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearTiersID_btn.Click
        Id_clientTextBox.Text = ""
        nom_client_txt.Text = ""
        actualiser()
    End Sub

    Private Sub Id_clientTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Id_clientTextBox.TextChanged

    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        If Id_clientTextBox.Text = "" Then Exit Sub
        ' Collects the idEffet value of each grid row, in display order, so the detail preview
        ' covers the rows shown.
        Dim idEffet(GET_ETAT_TIERSDataGridViewX.Rows.Count) As String
        For i = 0 To GET_ETAT_TIERSDataGridViewX.Rows.Count - 1
            idEffet(i) = GET_ETAT_TIERSDataGridViewX.Item("idEffet", i).Value.ToString
        Next
        ApercuEtatDetailTiers(Id_clientTextBox.Text, TYPETIERS, Date_Debut_Dt.Value, Date_Fin_Dt.Value, "EtatTiersRpt", idEffet, Secondtiers_id_txt.Text)

    End Sub

    ''' <summary>
    ''' Clears only the second tiers. If the primary is also empty, actualiser leaves the grid
    ''' without columns.
    ''' </summary>
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Secondtiers_id_txt.Text = ""
        SecondTiers_txt.Text = ""
        actualiser()
    End Sub

    ''' <summary>
    ''' Same picker flow as SelectClient_btn, but it fills the second tiers fields.
    ''' </summary>
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        Try
            Dim frm As New ChoixClientForm
            frm.Sortir_btn.Visible = False
            frm.Supprimer_btn.Visible = False
            frm.Edit_btn.Visible = False
            frm.Select_btn.Visible = True
            frm.TYPETIERS = TYPETIERS
            frm.ShowDialog(Me)
            If Not IsNothing(frm.TiersDataGridViewX.CurrentRow) Then
                Secondtiers_id_txt.Text = frm.TiersDataGridViewX.CurrentRow.Cells("id").Value
                SecondTiers_txt.Text = frm.TiersDataGridViewX.CurrentRow.Cells("nom").Value
            End If
            frm.Dispose()

            actualiser()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
