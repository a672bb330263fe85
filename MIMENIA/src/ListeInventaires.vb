''' <summary>
''' Lists inventories dated between the two date pickers and opens an inventory header form either
''' blank for a new entry or filled in for viewing. The grid reloads through actualiser on form
''' load, on refresh and after a successful delete. Delete and view both act on the focused grid
''' row's ID and do nothing while the grid is empty. For viewing, the header form's edit and
''' validation buttons are hidden, its header comes from GetByID, and its lines come from
''' GetByLinesByIDINV, with differences and amounts computed here rather than read from the data.
''' </summary>
Public Class ListeInventaires

    Public Sub actualiser()
        ' Columns are cleared before rebinding so they are rebuilt from the new data source, and
        ' ID is hidden only afterwards because it exists only once the grid is bound.
        InventaireGridView.Columns.Clear()
        ListeInventaire_Grid.DataSource = InventaireModule.GetList(DateDebut_Dte.Value, DateFin_Dte.Value)
        InventaireGridView.Columns("ID").Visible = False
    End Sub

    Private Sub ListeReglements_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call actualiser()
    End Sub

    Private Sub Nouveau_btn_Click(sender As Object, e As EventArgs) Handles Nouveau_btn.Click
        ' Adding requires the "PArticleInventaireAdd" privilege for the saved user name; otherwise
        ' the not-authorised message is shown and no form opens.
        If Not Test_Previlege(My.Settings.UserName, "PArticleInventaireAdd") Then
            MsgBox(My.Settings.NonAutorise)
            Exit Sub
        End If
        Dim InventaireEnteteForm As New InventaireEnteteForm
        InventaireEnteteForm.MdiParent = Principale
        InventaireEnteteForm.WindowState = FormWindowState.Maximized
        InventaireEnteteForm.Show()
    End Sub
    Private Sub Supprimer_btn_Click(sender As Object, e As EventArgs) Handles Delete_btn.Click
        If Not InventaireGridView.RowCount > 0 Then
            Exit Sub
        End If
        If MsgBox(My.Settings.QuestionSuppression, MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then
            Exit Sub
        End If
        Try

            ' The grid reloads only if the delete succeeds; on an exception its message is shown
            ' and the grid keeps its rows.
            InventaireModule.Supprimer(InventaireGridView.GetFocusedRowCellValue("ID"))
            Call actualiser()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Actualiser_btn_Click(sender As Object, e As EventArgs) Handles Refresh_btn.Click
        Call actualiser()
    End Sub

    Private Sub Edit_btn_Click(sender As Object, e As EventArgs) Handles Edit_btn.Click
        If Not InventaireGridView.RowCount > 0 Then
            Exit Sub
        End If
        Dim InventaireEnteteForm As New InventaireEnteteForm
        InventaireEnteteForm.MdiParent = Principale
        InventaireEnteteForm.WindowState = FormWindowState.Maximized
        InventaireEnteteForm.Tag = 1

        With InventaireEnteteForm
            ' These buttons are hidden so the form opens for viewing, not editing.
            .AjouterLigne_btn.Visible = False
            .ModifierLigne_btn.Visible = False
            .SupprimerLigne_btn.Visible = False
            .Enregistrer_btn.Visible = False
            .Devalider_btn.Visible = False
            .ValiderSide_btn.Visible = False
            LoadForm(InventaireEnteteForm, InventaireModule.GetByID(InventaireGridView.GetFocusedRow()("ID")))

            Dim LignesDT As New DataTable
            LignesDT = InventaireModule.GetByLinesByIDINV(InventaireGridView.GetFocusedRow()("ID"))
            For I As Integer = 0 To LignesDT.Rows.Count - 1 Step 1
                InventaireEnteteForm.Ligne_VenteDataGridViewX.Rows.Add()
                ' Each added row is the last one, so RowCount - 1 addresses it.
                With InventaireEnteteForm.Ligne_VenteDataGridViewX.Rows(InventaireEnteteForm.Ligne_VenteDataGridViewX.RowCount - 1)
                    .Cells("ARTID").Value = LignesDT(I).Item("ARTID")
                    .Cells("ARTDESIGNATION").Value = LignesDT(I).Item("ARTDESIGNATION")
                    .Cells("QTETHEORIQUES").Value = LignesDT(I).Item("QTETHEORIQUES")
                    .Cells("QTEPHYSIQUES").Value = LignesDT(I).Item("QTEPHYSIQUES")
                    ' The difference is theoretical minus physical: 10 theoretical and 8 physical
                    ' give 2. The "f" columns below follow the same rule.
                    .Cells("QTEECARTS").Value = LignesDT(I).Item("QTETHEORIQUES") - LignesDT(I).Item("QTEPHYSIQUES")
                    .Cells("QTETHEORIQUEf").Value = LignesDT(I).Item("QTETHEORIQUEf")
                    .Cells("QTEPHYSIQUEf").Value = LignesDT(I).Item("QTEPHYSIQUEf")
                    .Cells("CUMP").Value = LignesDT(I).Item("CUMP")
                    .Cells("QTEECARTF").Value = LignesDT(I).Item("QTETHEORIQUEf") - LignesDT(I).Item("QTEPHYSIQUEf")
                    ' The amount is physical quantity times CUMP: 8 at 2.5 gives 20.
                    .Cells("AMOUNTS").Value = LignesDT(I).Item("QTEPHYSIQUES") * LignesDT(I).Item("CUMP")
                    .Cells("AMOUNTF").Value = LignesDT(I).Item("QTEPHYSIQUEf") * LignesDT(I).Item("CUMP")
                    .Cells("LOTID").Value = LignesDT(I).Item("LOTID")
                    .Cells("LOTCODE").Value = LignesDT(I).Item("LOTCODE")
                    .Cells("TAILLEID").Value = LignesDT(I).Item("TAILLEID")
                    .Cells("TAILLECODE").Value = LignesDT(I).Item("TAILLECODE")
                    .Cells("NOTE").Value = LignesDT(I).Item("NOTE")

                End With
            Next
            ' Show is called only after the header and every line are filled in.
            .Show()
        End With

    End Sub
End Class
