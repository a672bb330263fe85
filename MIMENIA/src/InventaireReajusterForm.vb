''' <summary>
''' Lets the user pick a stock article and, for lot-managed articles, one of its unblocked lots,
''' then loads the current stock quantity, invoiced quantity and average cost so that new counted
''' values can be entered. Enregistrer saves a readjustment straight away through CreerReajustement.
''' MiseAJourLigne instead writes the same values into a row of the owning InventaireEnteteForm's
''' grid. Choosing an article sets ID_article_txt, and its TextChanged handler reloads the
''' quantities and clears the lot. So the lot must be chosen after the article, and picking the
''' article again discards the lot.
''' </summary>
Public Class InventaireReajusterForm
    Public EditLigne As Integer = -1
  
    Private Sub Sortir_btn_Click(sender As System.Object, e As System.EventArgs) Handles Sortir_btn.Click
        Me.Close()
    End Sub

    Private Sub Enregistrer_btn_Click(sender As System.Object, e As System.EventArgs) Handles Enregistrer_btn.Click
        If ID_article_txt.Text = "" Then
            MsgBox("Veuillez selectionner un article", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' The lot is required only for lot-managed articles; other articles are saved with empty
        ' lot fields.
        If Article.IsGererParLot(ID_article_txt.Text) And LOTID_txt.Text = "" Then
            MsgBox("L'article est géré par Lot, Vous devez Sélectionner un Lot. ", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Only the date part of the picker is passed, along with both the current and the new
        ' value for stock and for invoiced quantity.
        CreerReajustement(Date_i_Dte.Value.Date, ID_article_txt.Text, Libelle_txt.Text, LOTID_txt.Text, LOTCODE_txt.Text, Qte_Stock_act_db.Value, Qte_Stock_new_db.Value, Qte_Fact_act_db.Value, Qte_Fact_new_db.Value, Observation_txt.Text)
       
        MsgBox(My.Settings.OperationReussie, MsgBoxStyle.Information)
        Me.Close()
    End Sub

    Private Sub MiseAJourLigne(LineIndex As Integer)

        ' The row being edited is excluded from the duplicate search, so saving an existing row
        ' again does not match itself.
        If LigneISExist(ID_article_txt.Text, LineIndex) Then
            MsgBox("Cette article existe Déjà dans les lignes de l'inventaire ! ", MsgBoxStyle.Information, "Article Existe déjà ")
            Exit Sub
        End If


        Dim MyRetour As New InventaireEnteteForm
        ' Owner must be an InventaireEnteteForm; with any other owner this conversion fails at
        ' runtime.
        MyRetour = Owner

        If LineIndex < 0 Then
            MyRetour.Ligne_VenteDataGridViewX.Rows.Add()
            ' The row just added is the last one, so its index is RowCount - 1.
            LineIndex = MyRetour.Ligne_VenteDataGridViewX.RowCount - 1
        End If
        With MyRetour.Ligne_VenteDataGridViewX.Rows(LineIndex)
            .Cells("ARTID").Value = ID_article_txt.Text
            .Cells("ARTDESIGNATION").Value = Libelle_txt.Text
            .Cells("QTETHEORIQUES").Value = Qte_Stock_act_db.Value
            .Cells("QTEPHYSIQUES").Value = Qte_Stock_new_db.Value
            ' Gaps are recorded minus counted: 10 on record and 7 counted gives 3, and a surplus
            ' gives a negative gap.
            .Cells("QTEECARTS").Value = Qte_Stock_act_db.Value - Qte_Stock_new_db.Value
            .Cells("QTETHEORIQUEf").Value = Qte_Fact_act_db.Value
            .Cells("QTEPHYSIQUEf").Value = Qte_Fact_new_db.Value
            .Cells("CUMP").Value = CUMP_dbl.Value
           
            .Cells("QTEECARTF").Value = Qte_Fact_act_db.Value - Qte_Fact_new_db.Value

            ' Amounts value the counted quantities at the average cost: 7 counted at 12.5 gives
            ' 87.5.
            .Cells("AMOUNTS").Value = Qte_Stock_new_db.Value * CUMP_dbl.Value
            .Cells("AMOUNTF").Value = Qte_Fact_new_db.Value * CUMP_dbl.Value

            .Cells("LOTID").Value = LOTID_txt.Text
            .Cells("LOTCODE").Value = LOTCODE_txt.Text

            .Cells("NOTE").Value = Observation_txt.Text
        End With
        ' Clearing the article raises TextChanged, which resets the remaining fields too, leaving
        ' the form ready for the next line.
        ID_article_txt.Text = ""
        Libelle_txt.Text = ""
        Qte_Stock_act_db.Value = 0
        Qte_Stock_new_db.Value = 0
        Qte_Fact_act_db.Value = 0
        Qte_Fact_new_db.Value = 0
        Observation_txt.Text = ""
        LOTCODE_txt.Text = ""
        LOTID_txt.Text = ""
        CUMP_dbl.Value = 0
    End Sub
    Private Function LigneISExist(IDART As String, LineIndex As Integer) As Boolean
        Dim MyRetour As New InventaireEnteteForm
        MyRetour = Owner
        For I As Integer = 0 To MyRetour.Ligne_VenteDataGridViewX.Rows.Count - 1
            ' A row is a duplicate only when both article and lot match. One article can therefore
            ' appear once per lot, and rows without a lot match each other through their empty
            ' LOTID.
            If MyRetour.Ligne_VenteDataGridViewX.Item("ARTID", I).Value.ToString = IDART And I <> LineIndex Then
                If MyRetour.Ligne_VenteDataGridViewX.Item("LOTID", I).Value.ToString = LOTID_txt.Text Then
                    Return True
                End If
            End If
        Next
        Return False
    End Function

    Private Sub SelectTypeDepence_btn_Click(sender As System.Object, e As System.EventArgs) Handles SelectProduct_btn.Click
        Dim MySelect As New SelecteurForm
        MySelect.TableName = "STOCK"
        MySelect.FirstField = "ID"
        MySelect.SecondField = "Libelle"
        MySelect.ThirdField = "reference"

        MySelect.FirstFieldVisible = True
        MySelect.ReturnedFirstField = String.Empty
        MySelect.ReturnedSecondField = String.Empty
        MySelect.ShowDialog()
        ' An empty result means the selector was closed without a choice, and the current article
        ' is kept.
        If MySelect.ReturnedFirstField <> String.Empty Then
            Me.ID_article_txt.Text = MySelect.ReturnedFirstField
        End If
    End Sub
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SelectLOT_btn.Click
        If ID_article_txt.Text = "" Then
            MsgBox("Vous devez choisir un produit", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If ID_article_txt.Text <> "" Then
            If Not Article.IsGererParLot(ID_article_txt.Text) Then
                MsgBox("Cet article n'est pas géré par Lot. ", MsgBoxStyle.Critical)
                Exit Sub
            End If
        End If
        Dim MySelect As New SelecteurForm
        MySelect.TableName = "LOT"
        MySelect.FirstField = "ID"
        MySelect.SecondField = "CODELOT"
        MySelect.ThirdField = "DATEPEREMP"
        MySelect.QuartField = "QTE"
        MySelect.FirstFieldVisible = False
        MySelect.ReturnedFirstField = String.Empty
        MySelect.ReturnedSecondField = String.Empty
        MySelect.ReturnedThirdField = String.Empty

        ' The ID goes through CInt before concatenation, so only a number reaches the filter, and
        ' non-numeric text throws here. The filter limits the list to this product's lots with
        ' BLOQUE = 0.
        MySelect.Filtre = " AND PRODID=" + CInt(ID_article_txt.Text).ToString() + " AND BLOQUE = 0 "

        MySelect.ShowDialog()
        If MySelect.ReturnedFirstField <> String.Empty Then
            Me.LOTID_txt.Text = MySelect.ReturnedFirstField
            Me.LOTCODE_txt.Text = MySelect.ReturnedSecondField

            ' The lot's quantity replaces the article-level stock quantities in both fields, while
            ' the invoiced quantities stay at article level.
            Dim dt = LOT.GetLotByID(CInt(MySelect.ReturnedFirstField))
            If dt.Rows.Count > 0 Then
                Qte_Stock_act_db.Value = dt(0).Item("QTE")
                Qte_Stock_new_db.Value = dt(0).Item("QTE")
                Observation_txt.Text = ""
            End If
        End If
    End Sub

    Private Sub ID_article_txt_TextChanged(sender As System.Object, e As System.EventArgs) Handles ID_article_txt.TextChanged
        If ID_article_txt.Text = "" Then
            Me.Libelle_txt.Text = ""
            Qte_Stock_act_db.Value = 0
            Qte_Stock_new_db.Value = 0
            Qte_Fact_act_db.Value = 0
            Qte_Fact_new_db.Value = 0
            CUMP_dbl.Value = 0
            LOTID_txt.Text = ""
            LOTCODE_txt.Text = ""
            Observation_txt.Text = ""
            Exit Sub
        End If
        ' CInt throws if the box holds non-numeric text. When no article matches, the previous
        ' values stay in place.
        Dim dt = Article.GetArticleByID(CInt(ID_article_txt.Text))
        If dt.Rows.Count > 0 Then
            ' If the stored ID is written differently from the typed text, for example 007
            ' becoming 7, this assignment raises TextChanged once more and reloads the same
            ' article.
            Me.ID_article_txt.Text = dt(0).Item("ID")
            Me.Libelle_txt.Text = dt(0).Item("libelle")

            Qte_Stock_act_db.Value = dt(0).Item("Qt_Stock")
            Qte_Stock_new_db.Value = dt(0).Item("Qt_Stock")

            Qte_Fact_act_db.Value = dt(0).Item("Qt_Stock_fac")
            Qte_Fact_new_db.Value = dt(0).Item("Qt_Stock_fac")

            CUMP_dbl.Value = dt(0).Item("Prix_achat_moyen")

            ' Any lot chosen earlier belonged to the previous article, so the lot fields are
            ' cleared.
            Me.LOTID_txt.Text = ""
            Me.LOTCODE_txt.Text = ""
            Observation_txt.Text = ""
        End If
    End Sub
End Class
