''' <summary>
''' A selection dialog that lists records from Effet.GetListByNumber, filtered by the text typed in
''' Recherche_txt, and closes when the user picks one. Each change to the search box rebuilds the
''' grid through actualiser. Up and Down pressed outside the grid move the current row. Enter, Space
''' or a double-click set sELECTIONNER before closing. The caller reads that flag, and presumably
''' the grid's current row, once the form has closed.
''' </summary>
Public Class POSListeTiquetsForm
    ''' <summary>
    ''' Stays False when the form closes through Escape or SimpleButton1, so a False value means
    ''' nothing was chosen.
    ''' </summary>
    Public sELECTIONNER As Boolean = False
    Private Sub UpLigne_btn_Click()
        ' Selects the TTC cell of the previous row. With no current row it selects the first row,
        ' and at row 0 it does nothing.
        If ArticleGridView.RowCount > 0 Then
            If IsNothing(ArticleGridView.CurrentRow) Then
                ArticleGridView.CurrentCell = ArticleGridView.Rows(0).Cells("TTC")
            ElseIf ArticleGridView.CurrentRow.Index > 0 Then
                ArticleGridView.CurrentCell = ArticleGridView.Rows(ArticleGridView.CurrentRow.Index - 1).Cells("TTC")
            End If
        End If

    End Sub

    Private Sub DownLine_btn_Click()
        ' Mirrors the upward move and stops at the last row, RowCount - 1.
        If ArticleGridView.RowCount > 0 Then
            If IsNothing(ArticleGridView.CurrentRow) Then
                ArticleGridView.CurrentCell = ArticleGridView.Rows(0).Cells("TTC")
            ElseIf ArticleGridView.CurrentRow.Index < ArticleGridView.RowCount - 1 Then
                ArticleGridView.CurrentCell = ArticleGridView.Rows(ArticleGridView.CurrentRow.Index + 1).Cells("TTC")
            End If
        End If
    End Sub

    Private Sub ComptoirListProduct_Keydown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Arrows are intercepted only when focus is outside the grid, such as in the search box.
        ' The grid keeps its own arrow handling, and suppressing the key stops the focused control
        ' from also using it.
        If e.KeyCode = Keys.Up AndAlso Me.ActiveControl.Name <> ArticleGridView.Name Then
            Call UpLigne_btn_Click()
            e.SuppressKeyPress = True
        ElseIf e.KeyCode = Keys.Down AndAlso Me.ActiveControl.Name <> ArticleGridView.Name Then
            Call DownLine_btn_Click()
            e.SuppressKeyPress = True
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        ElseIf e.KeyCode = Keys.Enter Then
            ' Enter picks only when a row is current, so an empty filter result cannot be
            ' confirmed.
            If Not IsNothing(ArticleGridView.CurrentRow) Then
                If ArticleGridView.Rows.Count > 0 Then
                    sELECTIONNER = True
                    e.SuppressKeyPress = True
                    Me.Close()
                End If

            End If
        ElseIf e.KeyCode = Keys.Space Then
            If ArticleGridView.RowCount > 0 And Me.ActiveControl.Name = "ArticleGridView" Then
                sELECTIONNER = True
                Me.Close()
            End If
        End If
    End Sub
    Overridable Sub actualiser()
        ' The columns are rebuilt from each new data source, and the lines below assume every
        ' named column is present in it.
        ArticleGridView.Columns.Clear()
        ArticleGridView.DataSource = Effet.GetListByNumber(Recherche_txt.Text)
        ArticleGridView.Columns("ID").Visible = False
        ArticleGridView.Columns("id_tiers").Visible = False
        ArticleGridView.Columns("Date e.").Width = 150
        ArticleGridView.Columns("Tiers").Width = 150
        ArticleGridView.Columns("N°").Width = 120


        ArticleGridView.Columns("TTC").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        ArticleGridView.Columns("TTC").DefaultCellStyle.Format = "N2"
        ArticleGridView.Columns("RIS").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        ArticleGridView.Columns("RIS").DefaultCellStyle.Format = "N2"
        ArticleGridView.Columns("Ris%").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        ArticleGridView.Columns("Ris%").DefaultCellStyle.Format = "N2"
    End Sub

    Private Sub ArticleGridView_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ArticleGridView.CellDoubleClick
        ' A RowIndex of -1 is the header row, so double-clicking a header does not select
        ' anything.
        If ArticleGridView.RowCount > 0 AndAlso e.RowIndex >= 0 Then
            sELECTIONNER = True
            Me.Close()
        End If
    End Sub

    Private Sub BonAttenteForm_Keydown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub BonAttenteForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        actualiser()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.sELECTIONNER = False
        Me.Close()
    End Sub

    Private Sub Recherche_txt_TextChanged(sender As Object, e As EventArgs) Handles Recherche_txt.TextChanged
        ' Each keystroke queries the data again with the full current text.
        actualiser()
    End Sub
End Class
