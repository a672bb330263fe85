' Rebuilds the line-item grid from the stored lines of the document whose ID is in IdTextBox, then
' recomputes totals. Each table row becomes one grid row with its cells copied by column name.
' When a line has no stored TTC or VAT amount, those are derived from montant_ht and tva, rounded
' to the "TTC precision" parameter.
Imports System.Math
Partial Public Class POSFormbis2
    Inherits System.Windows.Forms.Form

    Public Sub RefreshLines()
        ' With an empty ID the grid is not cleared; only CalculeTotale runs on whatever rows it
        ' already holds.
        If IdTextBox.Text <> "" Then
            Me.LigneArticles_Grid.Rows.Clear()


            Dim dt As DataTable = Effet.Get_Ligne_Effet_ByID(IdTextBox.Text)

            ' VALPAR of the first matching parameter row gives the number of decimals passed to
            ' Math.Round for the derived VAT amounts below.
            Dim TTC_prec As Integer = Parametre.GetByDESIGPAR("TTC precision")(0)("VALPAR")

            For i As Integer = 0 To dt.Rows.Count - 1
                Me.LigneArticles_Grid.Rows.Add()
                ' The row just added is always the last one, so RowCount - 1 addresses it.
                With Me.LigneArticles_Grid.Rows(Me.LigneArticles_Grid.RowCount - 1)
                    .Cells("IDLigne").Value = dt(i)("ID")
                    .Cells("num").Value = dt(i)("num")
                    .Cells("id_article").Value = dt(i)("id_article")
                    .Cells("reference").Value = dt(i)("reference")
                    .Cells("designation").Value = dt(i)("designation")
                    .Cells("quantite").Value = dt(i)("quantite")
                    .Cells("prix_u").Value = dt(i)("prix_u")
                    .Cells("tva").Value = dt(i)("tva")
                    .Cells("ris").Value = dt(i)("ris")
                    .Cells("ris_chiffre").Value = dt(i)("ris_chiffre")
                    .Cells("montant_ht").Value = dt(i)("montant_ht")
                    .Cells("benefice").Value = dt(i)("marge")
                    .Cells("pourcentage_marge").Value = dt(i)("pourcentage_marge")

                    .Cells("Unite").Value = dt(i)("UNITE")
                    .Cells("Poids").Value = dt(i)("Poids")
                    .Cells("Carton").Value = dt(i)("Carton")
                    .Cells("CodeBarre").Value = dt(i)("CodeBarre")
                    .Cells("Palette").Value = dt(i)("Palette")
                    .Cells("PMP").Value = dt(i)("PMP")
                    .Cells("U_Carton").Value = dt(i)("U_Carton")
                    .Cells("Cart_Palet").Value = dt(i)("Cart_Palet")
                    .Cells("U_Poids").Value = dt(i)("U_Poids")


                    ' A stored TTC is kept; otherwise TTC is montant_ht plus rounded VAT, e.g.
                    ' montant_ht 100, tva 19, precision 3 gives 100 + 19.000 = 119.
                    .Cells("TTC").Value = If(IsDBNull(dt(i)("TTC")), dt(i)("montant_ht") + Math.Round((dt(i)("montant_ht") * dt(i)("tva")) / 100, TTC_prec), dt(i)("TTC"))

                    .Cells("MONTANT_TVA").Value = If(IsDBNull(dt(i)("MONTANT_TVA")), Math.Round((dt(i)("montant_ht") * dt(i)("tva")) / 100, TTC_prec), dt(i)("MONTANT_TVA"))

                    .Cells("preparer").Value = dt(i)("PREPARER")

                    ' Null lot values become empty strings so these cells never hold DBNull.
                    .Cells("LOTID").Value = If(Not IsDBNull(dt(i)("LOTID")), dt(i)("LOTID"), "")
                    .Cells("LOTCODE").Value = If(Not IsDBNull(dt(i)("LOTCODE")), dt(i)("LOTCODE"), "")
                    .Cells("DATEPEREMP").Value = If(Not IsDBNull(dt(i)("DATEPEREMP")), dt(i)("DATEPEREMP"), "")
                    .Cells("DATEALERT").Value = If(Not IsDBNull(dt(i)("DATEALERT")), dt(i)("DATEALERT"), "")

                    .Cells("stockTailleID").Value = If(IsDBNull(dt(i)("stockTailleID")), "", dt(i)("stockTailleID"))

                End With
            Next


        End If
        ' Runs on both paths, so totals always follow the grid's current rows.
        CalculeTotale()
    End Sub

End Class
