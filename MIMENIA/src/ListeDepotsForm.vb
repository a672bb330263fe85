''' <summary>
''' Depot list (default instance) over DEPOT.GetList; DepotForm creates (Tag 0) and edits (Tag 1) a depot.
''' </summary>
Public Class ListeDepotsForm

    Public Sub Actualiser()
        ' GetList is called with an empty filter and the flags True, False; the ID column stays
        ' bound for edit and delete but is hidden.
        Depots_DataGridViewX.DataSource = DEPOT.GetList("", True, False)
        If Depots_DataGridViewX.Columns.Contains("ID") Then Depots_DataGridViewX.Columns("ID").Visible = False
    End Sub

    Private Sub ListeDepotsForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Actualiser()
    End Sub

    Private Sub Actualiser_btn_Click(sender As Object, e As EventArgs) Handles Actualiser_btn.Click
        Actualiser()
    End Sub

    Private Sub Nouveau_btn_Click(sender As Object, e As EventArgs) Handles Nouveau_btn.Click
        Dim f As New DepotForm
        f.Tag = 0
        f.ShowDialog()
        Actualiser()
    End Sub

    Private Sub Edit_btn_Click(sender As Object, e As EventArgs) Handles Edit_btn.Click, Depots_DataGridViewX.CellDoubleClick
        ' CurrentRow can be Nothing even when rows exist, if no cell is current, so both
        ' conditions are tested before the ID is read.
        If Depots_DataGridViewX.RowCount > 0 AndAlso Not IsNothing(Depots_DataGridViewX.CurrentRow) Then
            Dim f As New DepotForm
            f.Tag = 1
            ' Tag 1 is set before LoadForm fills DepotForm from the table that GetDEPOTByID
            ' returns.
            LoadForm(f, DEPOT.GetDEPOTByID(Depots_DataGridViewX.CurrentRow.Cells("ID").Value))
            f.ShowDialog()
            Actualiser()
        End If
    End Sub

    Private Sub Supprimer_btn_Click(sender As Object, e As EventArgs) Handles Supprimer_btn.Click
        If Depots_DataGridViewX.RowCount > 0 AndAlso Not IsNothing(Depots_DataGridViewX.CurrentRow) Then
            ' This handler asks for no confirmation of its own; the list is refreshed only when
            ' DEPOT.Supprimer reports success.
            If DEPOT.Supprimer(Depots_DataGridViewX.CurrentRow.Cells("ID").Value) Then Actualiser()
        End If
    End Sub
End Class
