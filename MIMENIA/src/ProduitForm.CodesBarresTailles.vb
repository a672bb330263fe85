Partial Public Class ProduitForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub DeleteLot_btn_Click(sender As System.Object, e As System.EventArgs) Handles DeleteLot_btn.Click

        ' The privilege is checked first, so an unauthorised user sees the refusal even when the
        ' grid is empty.
        If Test_Previlege(My.Settings.UserName, "PArticlesDelete") Then
            If StockDataGridViewX.RowCount > 0 Then


                If MsgBox(My.Settings.QuestionSuppression, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Dim ID = StockDataGridViewX.CurrentRow.Cells("ID").Value
                    Try
                        ' The refresh and the success message run only if Supprimer does not
                        ' throw; after a failure the grid keeps its rows.
                        LOT.Supprimer(ID)
                        actualiserLot()
                        MsgBox(My.Settings.OperationReussie)
                    Catch ex As Exception
                        MsgBox(ex.Message)

                    End Try
                End If

            End If
        Else
            MsgBox(My.Settings.NonAutorise)
        End If
    End Sub

    Private Sub PRIX_3_TTC_dbl_ValueChanged(sender As System.Object, e As System.EventArgs) Handles PRIX_3_TTC_dbl.ValueChanged
        ' This uses the same focus rule as TTC1 and TTC2: only typing in the TTC field writes back
        ' the HT price, so CalculerTTC's own update does not bounce back.
        If PRIX_3_TTC_dbl.Focused Then


            Me.PRIX_3_dbl.Value = Me.PRIX_3_TTC_dbl.Value / (1 + Me.TvaDoubleInput.Value / 100)
        End If
    End Sub

    Private Sub PRIX_3_dbl_ValueChanged(sender As System.Object, e As System.EventArgs) Handles PRIX_3_dbl.ValueChanged

        ' Here both directions require focus, so setting PRIX_3 from code, as loading does, leaves
        ' its TTC alone. The Load handler calls CalculerTTC to cover that case.
        If PRIX_3_dbl.Focused Then

            Me.PRIX_3_TTC_dbl.Value = Me.PRIX_3_dbl.Value * (1 + Me.TvaDoubleInput.Value / 100)
        End If
    End Sub

    Private Sub DesignBarcode_btn_Click(sender As System.Object, e As System.EventArgs) Handles DesignBarcode_btn.Click
        Dim report As New FastReport.Report()
        ' The template is resolved relative to the executable's folder.
        report.Load(Application.StartupPath + "\Etat\etiquette.frx")
        ' The one-row dataset is built from the form's current values, saved or not, so the
        ' designer previews the edits. Val turns an empty ID into 0.
        Call CreateDataSet(CInt(Val(IDTextBoxX.Text)), ReferenceTextBoxX.Text, LibelleTextBoxX.Text, BARCODETextBoxX.Text, Prix_venteDoubleInput.Value)
        report.RegisterData(FDataSet)
        report.GetDataSource("Stock").Enabled = True
        report.Design()
        report.Dispose()
    End Sub
    Private Sub PrintBarcode_btn_Click(sender As System.Object, e As System.EventArgs) Handles PrintBarcode_btn.Click
        Dim report As New FastReport.Report()
        report.Load(Application.StartupPath + "\Etat\etiquette.frx")
        Dim ds As New DataSet
        Dim Disp As New DataTable
        ' Printing re-reads the saved row, so unsaved edits do not appear, unlike in the designer.
        ' The table is renamed "Stock" to match the template's data source.
        Disp = Article.GetArticleByID(CInt(Val(IDTextBoxX.Text)))
        Disp.TableName = "Stock"
        ds.Tables.Add(Disp)
        report.RegisterData(ds)
        report.Show()
        report.Dispose()
    End Sub

    Private Sub CreateDataSet(ID As Integer, reference As String, Libelle As String, BARCODE As String, prix_vente As Double)
        ' FDataSet is a form-level field replaced on each call. Its table and column names follow
        ' Stock, so the same template binds to either dataset.
        FDataSet = New DataSet
        Dim FDataTable As New DataTable
        FDataTable.TableName = "Stock"
        FDataSet.Tables.Add(FDataTable)

        FDataTable.Columns.Add("ID", GetType(Integer))
        FDataTable.Columns.Add("reference", GetType(String))
        FDataTable.Columns.Add("Libelle", GetType(String))
        FDataTable.Columns.Add("BARCODE", GetType(String))
        FDataTable.Columns.Add("prix_vente", GetType(Double))


        FDataTable.Rows.Add(ID, reference, Libelle, BARCODE, prix_vente)


    End Sub

    Private Sub GenererBarCode_btn_Click(sender As System.Object, e As System.EventArgs) Handles GenererBarCode_btn.Click
        Dim seq = My.Settings.Barcode_sequence.ToString
        ' The sequence is left-padded to 8 digits: 42 becomes "00000042". A sequence already 8
        ' digits or longer is left unchanged.
        For i = 1 To 8
            If seq.Length < 8 Then
                seq = "0" + seq

            End If
        Next
        ' The 5-digit prefix plus 8 padded digits gives 13 characters, for example
        ' "9955500000042".
        BARCODETextBoxX.Text = "99555" + seq
        ' The counter is incremented and saved at once, even if the product is never saved. A
        ' number can therefore be skipped but is not handed out twice from these settings.
        My.Settings.Barcode_sequence += 1
        My.Settings.Save()
        My.Settings.Reload()
    End Sub


    Private Sub MultiBarCode_btn_Click(sender As System.Object, e As System.EventArgs) Handles MultiBarCode_btn.Click

        ' Extra barcodes are keyed by article ID, so they are offered only for a saved product.
        If (Me.IDTextBoxX.Text <> "") Then

            Dim c As New CodeBarresSupplimentaires
            c.ID_Article_txt.Text = Me.IDTextBoxX.Text
            c.ShowDialog()


        End If
    End Sub

    Private Sub clear_image_btn_Click(sender As System.Object, e As System.EventArgs) Handles clear_image_btn.Click
        Dim FImage As Image
        ' FImage is never assigned, so this sets Nothing and clears the picture; a later save then
        ' passes Nothing as the image.
        Logo_Picture.Image = FImage
    End Sub

    Private Sub listeUnites_bnt_Click(sender As System.Object, e As System.EventArgs) Handles listeUnites_bnt.Click
        ' The table is created with five default units only if it does not exist. The CREATE is
        ' wrapped in exec so it can share a batch with the IF, with the quotes doubled inside the
        ' string. This uses the shared command and connection, which must already be open.
        Principale.cmd.CommandText = " If OBJECT_ID('dbo.UNITE_MESURE') IS  NULL BEGIN  exec(' CREATE TABLE [dbo].[UNITE_MESURE]([CODE] VARCHAR(24) NOT NULL PRIMARY KEY);  INSERT INTO UNITE_MESURE VALUES(''Unite''),(''Metre''),(''Kg'') ,(''gr'') ,(''Litre'') ;  ') End "

        Principale.cmd.Connection = Principale.con
        Principale.cmd.ExecuteNonQuery()

        Dim sel As New SelecteurForm
        sel.TableName = "UNITE_MESURE"

        sel.FirstField = "CODE"
        sel.FirstFieldVisible = True
        sel.ReturnedFirstField = String.Empty
        sel.ReturnedSecondField = String.Empty
        sel.ShowDialog()
        If sel.ReturnedFirstField <> String.Empty Then
            Me.UniteTextBoxX.Text = sel.ReturnedFirstField
        End If
    End Sub

    Private Sub manageTaille_check_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles manageTaille_check.CheckedChanged
        If manageTaille_check.Checked Then
            ' This mirrors the Load handler, so the size tab tracks the checkbox both at load time
            ' and on each change.
            TaillePage.PageVisible = True
        Else
            TaillePage.PageVisible = False

        End If
    End Sub

    Private Sub Add_Taille_btn_Click(sender As System.Object, e As System.EventArgs) Handles Add_Taille_btn.Click
        Dim stock As New TailleStockForm
        stock.PRODID_txt.Text = IDTextBoxX.Text
        stock.ShowDialog()

        ' The grid is refreshed whatever the dialog did.
        ActualiserTailleStock()

    End Sub


    Private Sub Delete_Taille_btn_Click(sender As System.Object, e As System.EventArgs) Handles Delete_Taille_btn.Click
        If Test_Previlege(My.Settings.UserName, "PArticlesDelete") Then

            ' Both checks are needed, because a grid can have rows while no row is current.
            If StockTaille_datagridview.RowCount > 0 AndAlso Not IsNothing(StockTaille_datagridview.CurrentRow) Then

                If MsgBox(My.Settings.QuestionSuppression, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Dim ID = StockTaille_datagridview.CurrentRow.Cells("ID").Value
                    Try
                        TAILLE.SupprimerStockTaille(ID)
                        ActualiserTailleStock()
                        MsgBox(My.Settings.OperationReussie)
                    Catch ex As Exception
                        MsgBox(ex.Message)

                    End Try
                End If

            End If
        Else
            MsgBox(My.Settings.NonAutorise)
        End If

    End Sub

    Private Sub Edit_Taille_btn_Click(sender As System.Object, e As System.EventArgs) Handles Edit_Taille_btn.Click
        If Test_Previlege(My.Settings.UserName, "PArticlesEdit") Then
            If StockTaille_datagridview.RowCount > 0 AndAlso Not IsNothing(StockTaille_datagridview.CurrentRow) Then

                Dim stock As New TailleStockForm
                ' The size row is re-read by ID, and Tag 1 puts the dialog in edit mode before
                ' LoadForm fills it.
                Dim ProdTaille As DataTable = TAILLE.GetStockTailleByID(StockTaille_datagridview.CurrentRow.Cells("ID").Value)
                stock.AddPRod_btn.Visible = False
                stock.clean_btn.Visible = False
                stock.Tag = 1
                LoadForm(stock, ProdTaille)

                stock.ShowDialog()

                ActualiserTailleStock()

            End If
        Else
            MsgBox(My.Settings.NonAutorise)
        End If

    End Sub

End Class
