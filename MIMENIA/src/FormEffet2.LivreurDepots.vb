' Event handlers for picking a delivery person and a source and destination depot through a modal
' SelecteurForm. Each picker is set up with a table, its columns and an SQL filter fragment, then
' shown with ShowDialog. Afterwards the handler reads the returned ID. Depot IDs written into
' SOURCE_DEPID_txt or DEST_DEPID_txt raise their TextChanged handlers, which look up the matching
' DEPCODE through DEPOT.GetDEPOTByID. A separate handler copies non-empty session text into
' pos_session_id.
Partial Public Class FormEffet2
    Inherits DevExpress.XtraEditors.XtraForm

    ''''''''''''''''''''''''bouttons pour selectionner un livreur''''''''''''''''''''''''''''''''''''''''''''''

    ''' <summary>
    ''' choisir un  livreur
    ''' </summary>
    Private Sub SelectLivreur_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectLivreur_btn.Click
        Dim frm As New SelecteurForm
        frm.TableName = "Tiers"
        frm.FirstField = "ID"
        frm.SecondField = "nom"
        frm.ThirdField = "Solde"
        frm.QuartField = "ville"
        frm.FirstFieldVisible = False
        ' The returned fields are reset first, so if the dialog closes without a selection they
        ' stay empty, which the check after ShowDialog relies on.
        frm.ReturnedFirstField = String.Empty
        frm.ReturnedSecondField = String.Empty
        frm.ReturnedThirdField = String.Empty
        Dim LIVREUR As String = "LIVREUR"
        ' The fragment begins with AND, so the picker appends it to its own condition; only Tiers
        ' rows whose TypeTiers is LIVREUR are listed.
        frm.Filtre = " AND ( TypeTiers='" + LIVREUR + "' ) "
        frm.ShowDialog()

        Dim my_id As String = frm.ReturnedFirstField
        Dim my_nom As String = frm.ReturnedSecondField

        ' An empty ID means nothing was picked, so the current delivery person is left unchanged.
        If my_id <> String.Empty Then
            idLivreur_txt.Text = my_id
            nom_livreur_txt.Text = my_nom

        End If

    End Sub

    ''''''''''''''''''''''bouttons pour selectionner un depot source ''''''''''''''''''''''''''''''''''''''''''''''

    ''' <summary>
    ''' choisir un depot source
    ''' </summary>
    Private Sub SelectSourceDep_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectSourceDep_btn.Click
        Dim frm As New SelecteurForm
        frm.TableName = "DEPOT"
        frm.FirstField = "ID"
        frm.SecondField = "DEPCODE"
        frm.ThirdField = "DEPINTITULE"
        frm.FirstFieldVisible = False
        frm.ReturnedFirstField = String.Empty
        frm.ReturnedSecondField = String.Empty
        frm.ReturnedThirdField = String.Empty
        ' Only depots that are active, not blocked and not in inventory can be chosen.
        frm.Filtre = " AND  DEPISACTIF= 1  AND DEPISBLOQUE=0 AND DEPISINVENTAIRE=0 "
        frm.ShowDialog()
        'recherche
        Dim my_id As String = frm.ReturnedFirstField

        If my_id <> String.Empty Then
            ' Setting the text raises SOURCE_DEPID_txt_TextChanged, which fills in the depot code.
            SOURCE_DEPID_txt.Text = my_id

        End If

    End Sub

    ''''''''''''''''''''''bouttons pour selectionner un depot cible ''''''''''''''''''''''''''''''''''''''''''''''

    ''' <summary>
    ''' choisir un depot cible
    ''' </summary>
    Private Sub Select_DestDEP_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Select_DestDEP_btn.Click
        Dim frm As New SelecteurForm
        frm.TableName = "DEPOT"
        frm.FirstField = "ID"
        frm.SecondField = "DEPCODE"
        frm.ThirdField = "DEPINTITULE"
        frm.FirstFieldVisible = False
        frm.ReturnedFirstField = String.Empty
        frm.ReturnedSecondField = String.Empty
        frm.ReturnedThirdField = String.Empty
        frm.Filtre = " AND  DEPISACTIF= 1  AND DEPISBLOQUE=0 AND DEPISINVENTAIRE=0 "
        frm.ShowDialog()
        'recherche
        Dim my_id As String = frm.ReturnedFirstField

        If my_id <> String.Empty Then
            DEST_DEPID_txt.Text = my_id

        End If

    End Sub

    Private Sub SOURCE_DEPID_txt_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SOURCE_DEPID_txt.TextChanged
        ' Clearing the ID also clears the code, and the early exit keeps CInt from receiving an
        ' empty string.
        If SOURCE_DEPID_txt.Text = "" Then
            SOURCE_DEPCODE_txt.Text = ""

            Exit Sub
        End If

        ' The ID text must convert with CInt. If the lookup returns no row, the code is set to
        ' empty; otherwise it takes the first row's DEPCODE.
        SOURCE_DEPCODE_txt.Text = CStr(If(DEPOT.GetDEPOTByID(CInt(SOURCE_DEPID_txt.Text)).Rows.Count > 0, DEPOT.GetDEPOTByID(CInt(SOURCE_DEPID_txt.Text)).AsEnumerable()(0)("DEPCODE"), ""))

    End Sub

    Private Sub DEST_DEPID_txt_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DEST_DEPID_txt.TextChanged
        If DEST_DEPID_txt.Text = "" Then
            DEST_DEPCODE_txt.Text = ""

            Exit Sub
        End If

        DEST_DEPCODE_txt.Text = CStr(If(DEPOT.GetDEPOTByID(CInt(DEST_DEPID_txt.Text)).Rows.Count > 0, DEPOT.GetDEPOTByID(CInt(DEST_DEPID_txt.Text)).AsEnumerable()(0)("DEPCODE"), ""))

    End Sub

    Private Sub pos_session_id_txt_TextChanged(ByVal sender As Object, ByVal e As EventArgs)

        ' Empty text leaves pos_session_id at its previous value instead of clearing it.
        If pos_session_id_txt.Text <> "" Then
            pos_session_id = pos_session_id_txt.Text
        End If
    End Sub


End Class
