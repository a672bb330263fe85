' Searches third parties of type TYPETIERS by the typed name and lets the user pick one or create
' a new one. Every change to the search text calls actualiser, which rebinds the grid and shows
' only name, balance and address. Select sets selectionner to True before closing, so the caller
' can tell a pick from an Escape close. TYPETIERS must be set before loading, because the search
' and the new-entry dialog both use it.
Option Explicit On
Public Class ChoixClientForm

    Public selectionner As Boolean = False
    Public TYPETIERS As String
    Public Sub actualiser()

        TiersDataGridViewX.Columns.Clear()
        If nom_txt.Text = "" Then Exit Sub

        TiersDataGridViewX.DataSource = Tiers.GetBynom(TYPETIERS, nom_txt.Text, "", "")
        ' Every returned column is hidden, then only nom, Solde and adresse are shown. The result
        ' must contain those three columns, or the lines below throw.
        For Each col In TiersDataGridViewX.Columns
            col.visible = False
        Next
        TiersDataGridViewX.Columns("nom").Visible = True
        TiersDataGridViewX.Columns("Solde").Visible = True
        TiersDataGridViewX.Columns("adresse").Visible = True
        ' Putting the current cell on the first row means pressing Select without clicking picks
        ' the first match.
        If TiersDataGridViewX.RowCount > 0 Then
            TiersDataGridViewX.CurrentCell = TiersDataGridViewX.Rows(0).Cells.Item("nom")
        End If

    End Sub

    Private Sub ChoixClientForm_Keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub ChoixClientForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        actualiser()
    End Sub

    Private Sub Select_btn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Select_btn.Click
        ' An empty grid, which includes an empty search box, beeps and returns focus to the search
        ' box instead of closing.
        If TiersDataGridViewX.RowCount = 0 Then
            Beep()
            nom_txt.Focus()
            Exit Sub
        End If
        selectionner = True
        Me.Close()
    End Sub

    Private Sub nom_txt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nom_txt.TextChanged
        actualiser()
    End Sub

    Private Sub Nouveau_btn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nouveau_btn.Click
        Dim ClientForm As New ClientForm
        ClientForm.SoldeDoubleInput.Value = 0
        ClientForm.SoldeInitialeDoubleInput.Value = 0
        ClientForm.TypeTiersTextBoxX.Text = TYPETIERS
        ClientForm.Text = "NOUVEAU " + TYPETIERS
        ClientForm.ShowDialog()
        ' Searching again after the new-entry dialog closes lets a newly created entry appear if
        ' it matches the current text.
        actualiser()

    End Sub

    Private Sub TiersDataGridViewX_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TiersDataGridViewX.CellContentClick

    End Sub

    Private Sub TiersDataGridViewX_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TiersDataGridViewX.CellDoubleClick
        ' RowIndex is -1 on the header row, so only a double-click on a data row acts like Select.
        If e.RowIndex >= 0 Then Select_btn_Click(sender, e)
    End Sub
End Class
