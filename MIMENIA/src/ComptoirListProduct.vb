''' <summary>
''' Liste des articles actifs (recherche par référence, famille, code-barres ou libellé) ; même
''' fenêtre que la liste des tickets. Les prix sont lus sous "Prix 1..3" ou "Prix", "Prix_2",
''' "Prix_3", la désignation sous "Désignation".
''' </summary>
Public Class ComptoirListProduct
    Inherits POSListeTiquetsForm

    Public Sub New()
        Text = "Liste des articles"
    End Sub

    Public Overrides Sub actualiser()
        ArticleGridView.Columns.Clear()
        Dim dt As DataTable = Article.GetList(Recherche_txt.Text, False, True, False, False, False, False)
        dt.Columns.Add("Désignation", GetType(String), "Libelle")
        dt.Columns.Add("Prix", GetType(Double), "[Prix 1]")
        dt.Columns.Add("Prix_2", GetType(Double), "[Prix 2]")
        dt.Columns.Add("Prix_3", GetType(Double), "[Prix 3]")
        dt.Columns.Add("TTC", GetType(Double), "[Prix 1] * (1 + ISNULL(TVA, 0) / 100)")
        ArticleGridView.DataSource = dt
        For Each c As String In {"ID", "Désignation", "Prix", "Prix_2", "Prix_3"}
            ArticleGridView.Columns(c).Visible = False
        Next
        ArticleGridView.Columns("TTC").DefaultCellStyle.Format = "N2"
    End Sub
End Class
