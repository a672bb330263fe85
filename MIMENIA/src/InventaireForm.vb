' Dialog for entering or editing one inventory line. It validates the chosen article, lot and
' size, then writes the line straight into the Ligne_VenteDataGridViewX grid of the owning
' InventaireEnteteForm. The form must be shown with that form as its Owner, because every grid
' access casts Owner to it. Tag selects the mode: 0 appends rows, any other value rewrites the row
' at EditLigne. The three selector buttons fill the entry fields, and each save clears them for
' the next entry.
Imports DevExpress.XtraEditors

Public Class InventaireForm

    ''' <summary>
    ''' Grid row rewritten in edit mode. It is also passed to LigneISExist so the row being edited
    ''' is not counted as its own duplicate. The default -1 matches no row.
    ''' </summary>
    Public EditLigne As Integer = -1

    Private Sub Sortir_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sortir_btn.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The checks run in order: an article is required, then a lot if the article is managed by
    ''' lot, then a size if it is managed by size. The first failing check stops the save.
    ''' </summary>
    Private Sub Enregistrer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enregistrer_btn.Click
        If ID_article_txt.Text = "" Then
            MsgBox("Veuillez selectionner un article", vbCritical)
            Exit Sub
        End If
        If Article.IsGererParLot(ID_article_txt.Text) And LOTID_txt.Text = "" Then
            MsgBox("L'article est géré par Lot, Vous devez Sélectionner un Lot. ", vbCritical)
            Exit Sub
        End If
        If Article.IsGererParTaille(ID_article_txt.Text) And TAILLEID_txt.Text = "" Then
            MsgBox("L'article est géré par taille, Vous devez Sélectionner une taille. ", vbCritical)
            Exit Sub
        End If

        Dim ventef As New InventaireEnteteForm
        ventef = Owner

        ' Tag 0 is add mode, and the dialog stays open for further entries. In edit mode the
        ' duplicate test runs first, so the dialog closes only when the update was actually
        ' written; on a duplicate it stays open after the message.
        If Me.Tag = 0 Then

            Dim dt_para As DataTable = Parametre.GetByID(2)
            MiseAJourLigne(-1)
        Else
            Dim dejaExiste As Boolean = LigneISExist(ID_article_txt.Text, EditLigne)
            MiseAJourLigne(EditLigne)
            If Not dejaExiste Then Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' A negative LineIndex appends a new row; any other value overwrites that row. Nothing is
    ''' written if another row already holds the same article, lot and size.
    ''' </summary>
    Private Sub MiseAJourLigne(LineIndex As Integer)

        If LigneISExist(ID_article_txt.Text, LineIndex) Then
            MsgBox("Cette article existe Déjà dans les lignes de l'inventaire ! ", MsgBoxStyle.Information, "Article Existe déjà ")
            Exit Sub
        Else


            Dim ventef As New InventaireEnteteForm
            ventef = Owner


            ' The new row's index is RowCount - 1, the row just added.
            If LineIndex < 0 Then
                ventef.Ligne_VenteDataGridViewX.Rows.Add()
                LineIndex = ventef.Ligne_VenteDataGridViewX.RowCount - 1
            End If
            With ventef.Ligne_VenteDataGridViewX.Rows(LineIndex)
                .Cells("ARTID").Value = ID_article_txt.Text
                .Cells("ARTDESIGNATION").Value = Libelle_txt.Text
                .Cells("QTETHEORIQUES").Value = Qte_Stock_act_db.Value
                .Cells("QTEPHYSIQUES").Value = Qte_Stock_new_db.Value
                ' Gaps are theoretical minus physical. Stock 10 with 7 counted gives QTEECARTS 3;
                ' a count of 12 gives -2.
                .Cells("QTEECARTS").Value = (Qte_Stock_act_db.Value - Qte_Stock_new_db.Value)
                .Cells("QTETHEORIQUEf").Value = Qte_Fact_act_db.Value
                .Cells("QTEPHYSIQUEf").Value = Qte_Fact_new_db.Value
                .Cells("CUMP").Value = CUMP_dbl.Value
                .Cells("QTEECARTF").Value = (Qte_Fact_act_db.Value - Qte_Fact_new_db.Value)
                ' Amounts value the physical quantities at CUMP: 7 counted at 2.5 gives AMOUNTS
                ' 17.5.
                .Cells("AMOUNTS").Value = (Qte_Stock_new_db.Value * CUMP_dbl.Value)
                .Cells("AMOUNTF").Value = (Qte_Fact_new_db.Value * CUMP_dbl.Value)
                .Cells("LOTID").Value = LOTID_txt.Text
                .Cells("LOTCODE").Value = LOTCODE_txt.Text
                .Cells("TAILLEID").Value = TAILLEID_txt.Text
                .Cells("TAILLECODE").Value = TAILLECODE8TXT.Text
                .Cells("NOTE").Value = Observation_txt.Text

            End With
            ' This is tested before the lot and size fields are cleared below. An article entered
            ' with a lot or size stays selected, so the next lot or size of the same article can
            ' be entered without reselecting it.
            If LOTID_txt.Text = "" And TAILLEID_txt.Text = "" Then
                ID_article_txt.Text = ""
                Libelle_txt.Text = ""
            End If
            Qte_Stock_act_db.Value = 0
            Qte_Stock_new_db.Value = 0
            Qte_Fact_act_db.Value = 0
            Qte_Fact_new_db.Value = 0
            Observation_txt.Text = ""
            LOTCODE_txt.Text = ""
            LOTID_txt.Text = ""
            TAILLECODE8TXT.Text = ""
            TAILLEID_txt.Text = ""
            CUMP_dbl.Value = 0
        End If

    End Sub

    ''' <summary>
    ''' A row is a duplicate only when ARTID, LOTID and TAILLEID all match the current entry and its
    ''' index is not LineIndex. Empty lot and size fields match rows whose lot and size are also
    ''' empty.
    ''' </summary>
    Private Function LigneISExist(IDART As String, LineIndex As Integer) As Boolean

        Dim ventef As New InventaireEnteteForm
        ventef = Owner
        For I As Integer = 0 To ventef.Ligne_VenteDataGridViewX.Rows.Count - 1
            If ventef.Ligne_VenteDataGridViewX.Item("ARTID", I).Value.ToString() = IDART And I <> LineIndex Then
                If ventef.Ligne_VenteDataGridViewX.Item("LOTID", I).Value.ToString() = LOTID_txt.Text And ventef.Ligne_VenteDataGridViewX.Item("TAILLEID", I).Value.ToString() = TAILLEID_txt.Text Then

                    Return True
                End If
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' An empty ReturnedFirstField after the dialog closes means nothing was picked, so the fields
    ''' are left unchanged.
    ''' </summary>
    Private Sub SelectTypeDepence_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectProduct_btn.Click
        Dim s As New SelecteurForm
        s.TableName = "STOCK"
        s.FirstField = "ID"
        s.SecondField = "Libelle"
        s.ThirdField = "reference"
        s.FirstFieldVisible = True
        s.ReturnedFirstField = String.Empty
        s.ReturnedSecondField = String.Empty
        s.ShowDialog()
        If s.ReturnedFirstField <> String.Empty Then

            Dim dt_article As DataTable = Article.GetArticleByID(CInt(s.ReturnedFirstField))
            If dt_article.Rows.Count > 0 Then

                ID_article_txt.Text = dt_article(0).Item("ID")
                Libelle_txt.Text = dt_article(0).Item("libelle")
                ' Actual and new quantities start equal, so an unedited line has a gap of 0.
                Qte_Stock_act_db.Value = dt_article(0).Item("Qt_Stock")
                Qte_Stock_new_db.Value = dt_article(0).Item("Qt_Stock")
                Qte_Fact_act_db.Value = dt_article(0).Item("Qt_Stock_fac")
                Qte_Fact_new_db.Value = dt_article(0).Item("Qt_Stock_fac")
                CUMP_dbl.Value = dt_article(0).Item("Prix_achat_moyen")
                ' Lot and size fields are reset because lots and sizes are listed per article (PRODID filter).
                LOTID_txt.Text = ""
                LOTCODE_txt.Text = ""
                TAILLEID_txt.Text = ""
                TAILLECODE8TXT.Text = ""
                Observation_txt.Text = ""

            End If

        End If
    End Sub

    ''' <summary>
    ''' Only articles managed by lot may pick a lot. The selector is filtered to this article's lots
    ''' with BLOQUE = 0.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectLOT_btn.Click
        If ID_article_txt.Text = "" Then
            MsgBox("Vous devez choisir un produit", vbCritical)
            Exit Sub
        End If

        If ID_article_txt.Text <> "" Then
            If Not Article.IsGererParLot(ID_article_txt.Text) Then
                MsgBox("Cet article n'est pas géré par Lot. ", vbCritical)
                Exit Sub
            End If
        End If
        Dim s As New SelecteurForm
        s.TableName = "LOT"
        s.FirstField = "ID"
        s.SecondField = "CODELOT"
        s.ThirdField = "DATEPEREMP"
        s.QuartField = "QTE"
        s.FirstFieldVisible = False
        s.ReturnedFirstField = String.Empty
        s.ReturnedSecondField = String.Empty
        s.ReturnedThirdField = String.Empty
        s.Filtre = " AND PRODID=" & CInt(ID_article_txt.Text) & " AND BLOQUE = 0 "
        s.ShowDialog()
        If s.ReturnedFirstField <> String.Empty Then
            LOTID_txt.Text = s.ReturnedFirstField
            LOTCODE_txt.Text = s.ReturnedSecondField
            Dim dt_lot As DataTable = LOT.GetLotByID(s.ReturnedFirstField)
            If dt_lot.Rows.Count > 0 Then
                ' The lot quantity replaces the article-wide stock quantities. The invoiced
                ' quantities are left as loaded with the article.
                Qte_Stock_act_db.Value = dt_lot(0).Item("QTE")
                Qte_Stock_new_db.Value = dt_lot(0).Item("QTE")
                Observation_txt.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the lot selector for sizes. It reads View_Stock_Taille filtered by PRODID and
    ''' replaces the stock quantities with that size's QTE.
    ''' </summary>
    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If ID_article_txt.Text = "" Then
            MsgBox("Vous devez choisir un produit", vbCritical)
            Exit Sub
        End If

        If ID_article_txt.Text <> "" Then
            If Not Article.IsGererParTaille(ID_article_txt.Text) Then
                MsgBox("Cet article n'est pas géré par Taille. ", vbCritical)
                Exit Sub
            End If
        End If
        Dim s As New SelecteurForm
        s.TableName = "View_Stock_Taille"
        s.FirstField = "ID"
        s.SecondField = "TAILLE"
        s.QuartField = "QTE"
        s.FirstFieldVisible = False
        s.ReturnedFirstField = String.Empty
        s.ReturnedSecondField = String.Empty
        s.ReturnedThirdField = String.Empty
        ' CInt runs on ID_article_txt, which the guard above has ensured is not empty.
        s.Filtre = " AND PRODID=" & CInt(ID_article_txt.Text)
        s.ShowDialog()
        If s.ReturnedFirstField <> String.Empty Then
            TAILLEID_txt.Text = s.ReturnedFirstField
            TAILLECODE8TXT.Text = s.ReturnedSecondField
            Dim dt_lot As DataTable = Taille.GetStockTailleByID(s.ReturnedFirstField)
            If dt_lot.Rows.Count > 0 Then
                Qte_Stock_act_db.Value = dt_lot(0).Item("QTE")
                Qte_Stock_new_db.Value = dt_lot(0).Item("QTE")
                Observation_txt.Text = ""
            End If
        End If
    End Sub
End Class
