''' <summary>
''' Lot list (default instance, MDI child) over LOT.GetList; LotForm creates and edits a lot.
''' Principale and the forms that add a lot refresh it through Actualiser.
''' </summary>
Public Class ListeLotsForm

    Public Sub Actualiser()
        ' The name text and the two check boxes are passed straight to LOT.GetList as its filters.
        Lots_DataGridViewX.DataSource = LOT.GetList(nom_txt.Text, Bloque_check.Checked, Disponible_check.Checked)
        If Lots_DataGridViewX.Columns.Contains("ID") Then Lots_DataGridViewX.Columns("ID").Visible = False
    End Sub

    Private Sub ListeLotsForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Actualiser()
    End Sub

    ''' <summary>
    ''' One handler serves the name box, both check boxes and the refresh button, so each keystroke
    ''' or tick reruns the query.
    ''' </summary>
    Private Sub Filtre_Changed(sender As Object, e As EventArgs) Handles nom_txt.TextChanged, Disponible_check.CheckedChanged, Bloque_check.CheckedChanged, Actualiser_btn.Click
        Actualiser()
    End Sub

    Private Sub Nouveau_btn_Click(sender As Object, e As EventArgs) Handles Nouveau_btn.Click
        ' Lots are guarded by the article privileges PArticlesCreate, PArticlesEdit and
        ' PArticlesDelete rather than privileges of their own.
        If Test_Previlege(My.Settings.UserName, "PArticlesCreate") Then
            Dim f As New LotForm
            f.Tag = 0
            f.ShowDialog()
            Actualiser()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    Private Sub Edit_btn_Click(sender As Object, e As EventArgs) Handles Edit_btn.Click, Lots_DataGridViewX.CellDoubleClick
        ' The privilege is checked before the row test, so a refused user sees the message even on
        ' an empty list.
        If Not Test_Previlege(My.Settings.UserName, "PArticlesEdit") Then MsgBox(My.Settings.NonAutorise) : Exit Sub
        If Lots_DataGridViewX.RowCount > 0 AndAlso Not IsNothing(Lots_DataGridViewX.CurrentRow) Then
            Dim f As New LotForm
            f.Tag = 1
            LoadForm(f, LOT.GetLotByID(Lots_DataGridViewX.CurrentRow.Cells("ID").Value))
            f.ShowDialog()
            Actualiser()
        End If
    End Sub

    Private Sub Supprimer_btn_Click(sender As Object, e As EventArgs) Handles Supprimer_btn.Click
        If Not Test_Previlege(My.Settings.UserName, "PArticlesDelete") Then MsgBox(My.Settings.NonAutorise) : Exit Sub
        If Lots_DataGridViewX.RowCount > 0 AndAlso Not IsNothing(Lots_DataGridViewX.CurrentRow) Then
            ' This handler asks for no confirmation of its own; the grid refreshes only when
            ' LOT.Supprimer returns True.
            If LOT.Supprimer(Lots_DataGridViewX.CurrentRow.Cells("ID").Value) Then Actualiser()
        End If
    End Sub
End Class
