' Edits the header and line grid of one inventory, then saves it. The line buttons open
' InventaireForm as a modal dialog owned by this form. Saving uses the form's Tag: 0 calls
' InventaireModule.Creer, and any other value calls InventaireModule.Modifier with the ID held in
' INVID_txt. After a successful creation, Tag becomes 1 and the editing buttons are hidden.
Imports System.Drawing.Color

Public Class InventaireEnteteForm

    Private Sub AjouterLigne_btn_Click(sender As Object, e As EventArgs) Handles AjouterLigne_btn.Click
        ' Unlike the edit handler, this sets neither EditLigne nor Tag, so the dialog opens in its
        ' default mode.
        Dim F_inv = New InventaireForm
        F_inv.Owner = Me
        F_inv.ShowDialog()
    End Sub

    Private Sub SupprimerLigne_btn_Click(sender As Object, e As EventArgs) Handles SupprimerLigne_btn.Click
        ' The row count check avoids using CurrentRow on an empty grid. Only the focused row is
        ' removed, even if several rows are selected.
        If Ligne_VenteDataGridViewX.RowCount > 0 Then
            If MsgBox(My.Settings.QuestionSuppression, MsgBoxStyle.YesNo, "Suppression") = MsgBoxResult.Yes Then
                Ligne_VenteDataGridViewX.Rows.RemoveAt(Ligne_VenteDataGridViewX.CurrentRow.Index)
            End If
        End If
    End Sub

    Private Sub ModifierLigne_btn_Click(sender As Object, e As EventArgs) Handles ModifierLigne_btn.Click
        If Ligne_VenteDataGridViewX.Rows.Count > 0 Then

            Dim F As New InventaireForm

            ' EditLigne carries the row index and Tag = 1 marks edit mode. The dialog is
            ' pre-filled with the current row's cell values.
            F.EditLigne = Ligne_VenteDataGridViewX.CurrentRow.Index
            F.Tag = 1
            F.Owner = Me
            F.ID_article_txt.Text = Ligne_VenteDataGridViewX.CurrentRow.Cells("ARTID").Value.ToString
            F.Libelle_txt.Text = Ligne_VenteDataGridViewX.CurrentRow.Cells("ARTDESIGNATION").Value.ToString
            F.LOTID_txt.Text = Ligne_VenteDataGridViewX.CurrentRow.Cells("LOTID").Value.ToString
            F.LOTCODE_txt.Text = Ligne_VenteDataGridViewX.CurrentRow.Cells("LOTCODE").Value.ToString
            F.TAILLEID_txt.Text = Ligne_VenteDataGridViewX.CurrentRow.Cells("TAILLEID").Value.ToString
            F.TAILLECODE8TXT.Text = Ligne_VenteDataGridViewX.CurrentRow.Cells("TAILLECODE").Value.ToString
            F.CUMP_dbl.Value = CDbl(Ligne_VenteDataGridViewX.CurrentRow.Cells("CUMP").Value)
            F.Observation_txt.Text = Ligne_VenteDataGridViewX.CurrentRow.Cells("NOTE").Value.ToString
            ' A DBNull quantity is shown as 0. For example, an empty QTETHEORIQUES cell displays
            ' "0" rather than an empty string.
            F.Qte_Stock_act_db.Text = If(IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("QTETHEORIQUES").Value), 0, Ligne_VenteDataGridViewX.CurrentRow.Cells("QTETHEORIQUES").Value)
            F.Qte_Stock_new_db.Text = If(IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("QTEPHYSIQUES").Value), 0, Ligne_VenteDataGridViewX.CurrentRow.Cells("QTEPHYSIQUES").Value)
            F.Qte_Fact_act_db.Text = If(IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("QTETHEORIQUEf").Value), 0, Ligne_VenteDataGridViewX.CurrentRow.Cells("QTETHEORIQUEf").Value)
            F.Qte_Fact_new_db.Text = If(IsDBNull(Ligne_VenteDataGridViewX.CurrentRow.Cells("QTEPHYSIQUEf").Value), 0, Ligne_VenteDataGridViewX.CurrentRow.Cells("QTEPHYSIQUEf").Value)
            F.ShowDialog()

        End If
    End Sub

    Private Sub Enregistrer_btn_Click(sender As Object, e As EventArgs) Handles Enregistrer_btn.Click
        If Me.Tag = 0 Then
            Dim ff_lg = ""
            INVID_txt.Text = InventaireModule.Creer(Date_dte.Value, Observation_txt.Text, Ligne_VenteDataGridViewX)
            ' Text is compared to a number through implicit conversion. Only a positive ID counts
            ' as success; otherwise Tag stays 0, so the next click calls Creer again.
            If INVID_txt.Text > 0 Then
                ' Tag 1 sends later saves to Modifier. The Save button is hidden too, so that path
                ' is reached only if the form was opened with a nonzero Tag.
                Me.Tag = 1
                AjouterLigne_btn.Visible = False
                ModifierLigne_btn.Visible = False
                SupprimerLigne_btn.Visible = False
                Enregistrer_btn.Visible = False
                Devalider_btn.Visible = False
                ValiderSide_btn.Visible = False

                MsgBox(My.Settings.OperationReussie)
            End If
        Else
            ' Integer.Parse throws unless INVID_txt holds a whole number.
            InventaireModule.Modifier(Integer.Parse(INVID_txt.Text), Date_dte.Value, Observation_txt.Text, Ligne_VenteDataGridViewX)
            MsgBox(My.Settings.OperationReussie)
        End If
    End Sub

    Private Sub Import_btn_Click(sender As Object, e As EventArgs) Handles Importer_btn.Click

        Dim pathtxt As String
        Dim dlgop As New OpenFileDialog
        dlgop.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        dlgop.Filter = "All Files (*.*)|*.*|Excel files (*.xlsx)|*.xlsx|CSV Files (*.csv)|*.csv|XLS Files (*.xls)|*xls"

    End Sub
End Class
