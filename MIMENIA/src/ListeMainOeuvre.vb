''' <summary>
''' Lists labour items, which are Stock articles of type Service, filtered by the name box, and
''' opens MainOeuvreForm to add one. actualiser rebinds the grid on load, on each keystroke and on
''' the refresh button. It then shows only the reference, label, family, price and VAT columns.
''' Adding requires PArticlesCreate.
''' </summary>
Public Class ListeMainOeuvre
    ''' <summary>
    ''' La main d'oeuvre est un article de type "Service" de la table Stock.
    ''' </summary>
    Public Const TYPE_MAIN_OEUVRE As String = "Service"

    Sub actualiser()
        MainOeuvreDataGridViewX.DataSource = Nothing
        MainOeuvreDataGridViewX.DataSource = Article.GET_PRODUIT_BY_LIB_FAM_REF(nom_txt.Text, "", "", TYPE_MAIN_OEUVRE)
        For Each col As DataGridViewColumn In MainOeuvreDataGridViewX.Columns
            ' Column names are lowercased before lookup, so Prix_Vente still matches prix_vente;
            ' every column not in the array, ID included, is hidden.
            col.Visible = Array.IndexOf({"reference", "libelle", "famille", "prix_vente", "prix_revendeur", "tva"}, col.Name.ToLower) >= 0
        Next
    End Sub

    Private Sub ListeMainOeuvre_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        actualiser()
    End Sub

    Private Sub nom_txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nom_txt.TextChanged
        actualiser()
    End Sub

    Private Sub Actualiser_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Actualiser_btn.Click
        actualiser()
    End Sub

    Private Sub Add_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add_btn.Click
        If Test_Previlege(My.Settings.UserName, "PArticlesCreate") Then
            Dim frm As New MainOeuvreForm
            ' Presetting the type makes MainOeuvreForm save the article as Service, the type this
            ' list queries.
            frm.TypeTextBox.Text = TYPE_MAIN_OEUVRE
            frm.ShowDialog()
            actualiser()
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub
End Class
