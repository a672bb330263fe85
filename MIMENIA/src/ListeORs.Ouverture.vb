Partial Public Class ListeORs

    Private Sub EffetDataGridViewX_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles EffetDataGridViewX.SelectionChanged
        If IsNothing(EffetDataGridViewX.CurrentRow) Then Exit Sub
        ' Each change of the current piece reloads its lines into the lower grid; with no current
        ' row the lines grid keeps its previous content.
        Ligne_EffetDataGridViewX.DataSource = Effet.Get_Ligne_Effet_ByID(EffetDataGridViewX.CurrentRow.Cells("ID").Value.ToString)
    End Sub

    Private Sub Edit_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Edit_btn.Click, EffetDataGridViewX.CellDoubleClick
        Ouvrir()
    End Sub

    ''' <summary>
    ''' Rouvre la pièce sélectionnée (Tag 1) : en-tête, lignes avec leur ID, puis totaux et règlements.
    ''' </summary>
    Public Function Ouvrir() As Form
        ' Returns Nothing when no piece is current, so callers have to test the result before
        ' using it.
        If IsNothing(EffetDataGridViewX.CurrentRow) Then Return Nothing
        Dim id As String = EffetDataGridViewX.CurrentRow.Cells("ID").Value.ToString
        Dim entete As DataTable = Effet.GetEffetByID(id)
        Dim lignes As DataTable = Effet.Get_Ligne_Effet_ByID(id)
        Dim frm As DevExpress.XtraEditors.XtraForm
        ' The list's own TYPEEFFET chooses the form: PRODUCTION opens FormEffetProduction, and
        ' every other value opens FormEffet.
        If TYPEEFFET = "PRODUCTION" Then
            Dim fp As New FormEffetProduction
            ' The opened form's TYPEEFFET comes from the piece's stored type_effet, not from the
            ' list, so the form follows the saved piece.
            fp.TYPEEFFET = Effet_Type.Get_Type_Operation(entete(0)("type_effet"))
            LoadForm(fp, entete)
            fp.IdTextBox.Text = id
            fp.ChargerLignes(lignes)
            fp.calculer()
            frm = fp
        Else
            Dim fe As New FormEffet
            fe.TYPEEFFET = Effet_Type.Get_Type_Operation(entete(0)("type_effet"))
            LoadForm(fe, entete)
            fe.IdTextBox.Text = id
            fe.ChargerLignes(lignes, True)
            fe.calculerTotaux()
            frm = fe
        End If
        frm.Tag = 1
        ' The form joins this list's MDI parent, or Principale when the list has none, and is
        ' shown modelessly rather than as a dialog.
        frm.MdiParent = If(MdiParent, Principale)
        frm.WindowState = FormWindowState.Maximized
        frm.Show()
        Return frm
    End Function
End Class
