''' <summary>
''' Lists the settlements between the two date pickers, filtered by IsCharge, in a grid fed by
''' ReglementModule.GetList. From that list the user can delete an entry, print the journal for the
''' period, or print a slip for the focused row. Every refresh goes through actualiser, which
''' rebuilds the grid and hides the ID and id_tiers columns. The delete and slip handlers still read
''' those hidden columns from the focused row, so GetList must keep returning them.
''' </summary>
Public Class ListeReglements
    ''' <summary>
    ''' Read on Load by actualiser and passed to both the list query and the journal print, so it
    ''' has to be set before the form is shown.
    ''' </summary>
    Public IsCharge As Boolean = False
    Public Sub actualiser()
        ' Clearing the columns lets the grid rebuild them from the new data source, so the hiding
        ' below is applied again on every refresh.
        ReglementsGridView.Columns.Clear()
        ReglementsGridControl.DataSource = ReglementModule.GetList(DateDebut_Dte.Value, DateFin_Dte.Value, IsCharge)
        ReglementsGridView.Columns("ID").Visible = False
        ReglementsGridView.Columns("id_tiers").Visible = False
    End Sub

    Private Sub ListeReglements_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        actualiser()
    End Sub

    Private Sub Encaissement_btn_Click(sender As Object, e As EventArgs)
        Dim f As New ReglementForm
        f.Text = "Nouvel encaissement"
        f.TYPE_REGLEMENT = "Encaissement"
        ' ShowDialog blocks until the form closes, so the list is refreshed only afterwards,
        ' whether or not anything was saved.
        f.ShowDialog()
        actualiser()
    End Sub

    Private Sub Decaissement_btn_Click(sender As Object, e As EventArgs)
        Dim f As New ReglementForm
        f.Text = "Nouveau décaissement"
        f.TYPE_REGLEMENT = "Decaissement"
        f.ShowDialog()
        actualiser()
    End Sub

    Private Sub Supprimer_btn_Click(sender As Object, e As EventArgs) Handles Delete_btn.Click

        ' The privilege check comes before the row check, so a user without the right gets the
        ' refusal message even on an empty list.
        If Test_Previlege(My.Settings.UserName, "PReglementsDelete") = True Then
            If ReglementsGridView.RowCount > 0 Then
                If MsgBox(My.Settings.QuestionSuppression, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Try
                        ' Deletes by the focused row's hidden ID. If this fails, the message is
                        ' shown and the list is not refreshed.
                        ReglementModule.Supprimer(CInt(ReglementsGridView.GetFocusedRowCellValue("ID")))
                        Me.actualiser()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If
            End If
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    Private Sub Actualiser_btn_Click(sender As Object, e As EventArgs) Handles Refresh_btn.Click
        Me.actualiser()
    End Sub

    Private Sub Print_btn_Click(sender As Object, e As EventArgs) Handles Print_list_btn.Click
        ApercuJournalRecetteDepence("", Me.DateDebut_Dte.Value, Me.DateFin_Dte.Value, "", "JournalRecetteDepense", IsCharge)
    End Sub

    Private Sub Print_Bon_Click(sender As Object, e As EventArgs) Handles Print_Bon_btn.Click
        If ReglementsGridView.RowCount > 0 Then
            ' The slip needs a third party, so rows whose id_tiers is Nothing or DBNull are
            ' skipped without any message, since CInt would fail on either.
            If Not IsNothing(ReglementsGridView.GetFocusedRowCellValue("id_tiers")) Then
                If Not IsDBNull(ReglementsGridView.GetFocusedRowCellValue("id_tiers")) Then

                    Apercu_BonVersement(CInt(ReglementsGridView.GetFocusedRowCellValue("ID")), CInt(ReglementsGridView.GetFocusedRowCellValue("id_tiers")))

                End If
            End If

        End If
    End Sub
End Class
