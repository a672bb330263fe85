''' <summary>
''' Liste des bons mis en attente (hors bon en cours current_preparation) ; même fenêtre que la
''' liste des tickets, la ligne choisie est lue dans ArticleGridView.
''' </summary>
Public Class BonAttenteForm
    Inherits POSListeTiquetsForm
    Public current_preparation As String = ""

    Public Sub New()
        Text = "Bons en attente"
    End Sub

    Public Overrides Sub actualiser()
        ArticleGridView.Columns.Clear()
        ArticleGridView.DataSource = Effet.GetListEnAttente("VENTE", current_preparation)
        ArticleGridView.Columns("ID").Visible = False
        ArticleGridView.Columns("id_tiers").Visible = False
        ArticleGridView.Columns("TTC").DefaultCellStyle.Format = "N2"
    End Sub
End Class
