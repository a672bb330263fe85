''' <summary>
''' État des ventes / des achats par ligne de pièce (Effet.GET_ETAT_VENTE) ; TYPEEFFET "VENTE" ou "ACHAT".
''' </summary>
Public Class ETAT_VETE_FORM
    ''' <summary>
    ''' Sent to GET_ETAT_VENTE as the type filter. Set it before the form loads, because Load runs
    ''' the first query.
    ''' </summary>
    Public TYPEEFFET As String

    Public Sub Actualiser()
        Dim table As DataTable = Effet.GET_ETAT_VENTE("", Numero_txt.Text, "", "", Date_Debut_Dt.Value, Date_Fin_Dt.Value, TYPEEFFET)
        If IsNothing(table) Then Exit Sub
        Etat_DataGridViewX.DataSource = table
        ' With no rows, each SUM returns DBNull, whose text is empty, so Val gives 0 and both
        ' totals show zero.
        Total_lbl.Text = "Total HT : " & Format(Val(table.Compute("SUM(HT)", "").ToString), "# ##0.00") & "     Total TTC : " & Format(Val(table.Compute("SUM(TTC)", "").ToString), "# ##0.00")
    End Sub

    Private Sub ETAT_VETE_FORM_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The first refresh starts on the first day of the current month.
        Date_Debut_Dt.Value = New Date(Date.Today.Year, Date.Today.Month, 1)
        Actualiser()
    End Sub

    Private Sub Actualiser_btn_Click(sender As Object, e As EventArgs) Handles Actualiser_btn.Click
        Actualiser()
    End Sub
End Class
