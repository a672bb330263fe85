''' <summary>
''' Lists the records returned by TypeCharges.GetList in a grid and refreshes the grid after each
''' add, edit or delete. TypeForm is opened with Tag 0 for a new record, or with Tag 1 and the
''' selected row's data, loaded through InterfaceModule.LoadForm, for an edit. The Select button
''' closes the form with selectionner set to True.
''' </summary>
Public Class TypeListe
    ''' <summary>
    ''' Stays False unless Select is clicked, so a plain close can be told apart from a selection.
    ''' </summary>
    Public selectionner As Boolean = False
    Private Sub Actualiser()
        Me.Tailles_DataGridViewX.Columns.Clear()
        Me.Tailles_DataGridViewX.DataSource = TypeCharges.GetList()

    End Sub
    Private Sub TailleListe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Actualiser()
    End Sub
    Private Sub Nouveau_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nouveau_btn.Click
        Dim f = New TypeForm()
        f.Tag = 0
        f.ShowDialog()
        Actualiser()
    End Sub
    ''' <summary>
    ''' Also runs on a cell double-click, so both routes edit the current row.
    ''' </summary>
    Private Sub Edit_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_btn.Click, Tailles_DataGridViewX.CellDoubleClick
        ' An empty grid has no current row to read an id from.
        If Not (Me.Tailles_DataGridViewX.RowCount > 0) Then Return
        Dim f = New TypeForm()
        f.Tag = 1
        Dim dt As DataTable = TypeCharges.GetByID(CStr(Me.Tailles_DataGridViewX.CurrentRow.Cells.Item("id").Value))
        InterfaceModule.LoadForm(f, dt)
        Dim resultat As DialogResult = f.ShowDialog()
        ' Refreshes even when the dialog is cancelled, but confirms only on OK.
        Actualiser()
        If resultat = DialogResult.OK Then MsgBox(My.Settings.OperationReussie)
    End Sub
    Private Sub Supprimer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Supprimer_btn.Click
        If Not (Me.Tailles_DataGridViewX.RowCount > 0) Then Return
        If MsgBox(My.Settings.QuestionSuppression, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                TypeCharges.Supprimer(CStr(Me.Tailles_DataGridViewX.CurrentRow.Cells.Item("id").Value))
                Actualiser()
                MsgBox(My.Settings.OperationReussie)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Select_btn_Click(sender As Object, e As EventArgs) Handles Select_btn.Click
        selectionner = True
        Me.Close()
    End Sub
End Class
