Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar
''' <summary>
''' Lists, for every stock item, the purchase and sales quantities and amounts over a chosen date
''' range beside the current stock, and prints that list. Every date or filter change reruns
''' actualiser, which queries the shared connection Principale.con and rebinds the grid. The print
''' button reads back the grid's DataTable, so actualiser must have bound one first. Load runs the
''' rc2.LIRE_CLE call before the pickers are set.
''' </summary>
Public Class MouvementStock_Form


    ''' <summary>
    ''' Called on each date or filter text change.
    ''' </summary>
    Public Sub actualiser()
        Try
            ' Per product over the period: purchases and sales signed by the document type's stock
            ' direction (returns count negative), and the stock left now.
            Dim cmd As New SqlClient.SqlCommand("SELECT S.ID, S.Reference AS 'Réf', S.libelle AS 'Désignation', ISNULL(M.Total_Qte_achat,0) AS Total_Qte_achat, ISNULL(M.Total_montant_achat,0) AS Total_montant_achat, " &
                "ISNULL(M.Total_Qte_vente,0) AS Total_Qte_vente, ISNULL(M.Total_montant_vente,0) AS Total_montant_vente, S.Qt_Stock AS Total_Qte FROM STOCK AS S LEFT JOIN " &
                "(SELECT L.id_article, SUM(CASE WHEN ET.Type_operation = 'achat' THEN L.Quantite * ET.OPERSTOCKSENS ELSE 0 END) AS Total_Qte_achat, " &
                "SUM(CASE WHEN ET.Type_operation = 'achat' THEN L.montant_ht * ET.OPERSTOCKSENS ELSE 0 END) AS Total_montant_achat, " &
                "SUM(CASE WHEN ET.Type_operation = 'VENTE' THEN -L.Quantite * ET.OPERSTOCKSENS ELSE 0 END) AS Total_Qte_vente, " &
                "SUM(CASE WHEN ET.Type_operation = 'VENTE' THEN -L.montant_ht * ET.OPERSTOCKSENS ELSE 0 END) AS Total_montant_vente " &
                "FROM LIGNE_EFFET AS L INNER JOIN EFFET AS E ON E.ID = L.EFFETID INNER JOIN EFFET_TYPE AS ET ON ET.libelle = E.type_effet " &
                "WHERE CAST(E.date_effet AS DATE) BETWEEN CAST(@DATE_DEBUT AS DATE) AND CAST(@DATE_FIN AS DATE) GROUP BY L.id_article) AS M ON M.id_article = S.ID " &
                "WHERE ISNULL(S.Reference,'') LIKE @REF AND ISNULL(S.libelle,'') LIKE @LIBELLE ORDER BY S.libelle ;", Principale.con)
            ' Only the date part is compared in SQL, so the time of day on either picker has no
            ' effect; a start after the end matches no lines, leaving every total at zero through
            ' ISNULL.
            cmd.Parameters.AddWithValue("@DATE_DEBUT", Date_Debut_Dt.Value)
            cmd.Parameters.AddWithValue("@DATE_FIN", Date_Fin_Dt.Value)
            ' Wrapping each box in % makes it a substring match, and ISNULL lets items with a null
            ' reference or label still match.
            cmd.Parameters.AddWithValue("@REF", "%" & ref_txt.Text & "%")
            cmd.Parameters.AddWithValue("@LIBELLE", "%" & Client_txt.Text & "%")
            Dim dt As New DataTable
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            ' Items with no movement in the period still appear, because the left join keeps every
            ' STOCK row.
            da.Fill(dt)
            GET_MOUVEMENT_STOCKDataGridViewX.DataSource = dt
            ' The ID column is bound but hidden; if the query stops returning it, this line throws
            ' and the Catch shows the message.
            GET_MOUVEMENT_STOCKDataGridViewX.Columns("ID").Visible = False
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
  
    Private Sub MouvementStock_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            rc2.LIRE_CLE()
        Catch ex As Exception
            ' End stops the whole application here, so nothing after the key check runs if it
            ' throws.
            MsgBox(ex.Message)
            End
        End Try
        ' Assigning a different value raises ValueChanged, so actualiser can run here, once per
        ' picker.
        Date_Debut_Dt.Value = Now.Date
        Date_Fin_Dt.Value = Now.Date
        Try

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
      
    End Sub

    Private Sub Date_Debut_Dt_ValueChanged(sender As Object, e As EventArgs) Handles Date_Debut_Dt.ValueChanged
        actualiser()
    End Sub

    Private Sub Date_Fin_Dt_ValueChanged(sender As Object, e As EventArgs) Handles Date_Fin_Dt.ValueChanged
        actualiser()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Dim report As New FastReport.Report
        report.Load(Application.StartupPath + "\Etat\mouvement_stock.frx")
        Dim ds As New DataSet
        ' Copy lets the table be renamed and added to the report's DataSet without changing the
        ' table bound to the grid.
        Dim dt As DataTable = CType(GET_MOUVEMENT_STOCKDataGridViewX.DataSource, DataTable).Copy()
        dt.TableName = "MOUVEMENT_STOCK"
        ds.Tables.Add(dt)
        ' RegisterData registers each table under its TableName, so these names must match those
        ' used in mouvement_stock.frx.
        dt = Entreprise.GetAll()
        dt.TableName = "ENTREPRISE"
        ds.Tables.Add(dt)
        report.SetParameterValue("Periode", "PERIODE DU : " + Date_Debut_Dt.Value.ToShortDateString + " AU " + Date_Fin_Dt.Value.ToShortDateString)
        report.RegisterData(ds)
        report.Show()
        report.Dispose()
    End Sub

    ''' <summary>
    ''' Each keystroke reruns the full query against the database.
    ''' </summary>
    Private Sub Client_txt_TextChanged(sender As Object, e As EventArgs) Handles Client_txt.TextChanged
        actualiser()
    End Sub

    Private Sub ref_txt_TextChanged(sender As Object, e As EventArgs) Handles ref_txt.TextChanged
        actualiser()
    End Sub
End Class
