' Edits one client's discount on one stock item. A picker dialog fills in the stock ID and label.
' The save handler then creates the record or updates it, depending on the form's Tag.
Imports System.Windows.Forms

Public Class RemiseClientProductForm

    Public Sub New()

        ' Cet appel est requis pour le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().

    End Sub


    Private Sub Enregistrer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enregistrer_btn.Click
        Try
            If STOCKID_txt.Text = "" Then MsgBox("Le produit est Obligatoire", MsgBoxStyle.Critical, "Champ Obligatoire") : Exit Sub

            ' Tag 0 means the record doesn't exist yet, so the create path runs.
            If Me.Tag = 0 Then

                Me.TIERSCODE_txt.Text = RemiseClientProduct.Creer(Me.TIERSID_txt.Text, Me.STOCKID_txt.Text, Me.Remise_dbl.Value)
                Me.Tag = 1

            Else

                RemiseClientProduct.Modifer(Me.ID_txt.Text, Me.Remise_dbl.Value)

            End If

            MsgBox(My.Settings.OperationReussie, MsgBoxStyle.OkOnly)
            Me.Close()
        Catch ex As Exception

            ' Any failure from create or update is only displayed, and the form stays open with
            ' its values.
            MsgBox(ex.Message)

        End Try

    End Sub


    Private Sub SelectClient_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectClient_btn.Click
        Dim Selecteur As New SelecteurForm

        Selecteur.TableName = "STOCK"
        Selecteur.FirstField = "ID"
        Selecteur.SecondField = "libelle"
        Selecteur.FirstFieldVisible = False
        Selecteur.ReturnedFirstField = String.Empty
        Selecteur.ReturnedSecondField = String.Empty
        ' Only active stock rows are listed. The filter is added as an extra AND clause.
        Selecteur.Filtre = " AND ( PIsActif= 1 ) "

        Selecteur.ShowDialog()

        ' An empty returned ID means nothing was chosen, so the current product stays.
        If Selecteur.ReturnedFirstField <> String.Empty Then
            Me.STOCKID_txt.Text = Selecteur.ReturnedFirstField
            Me.StockDesignation_txt.Text = Selecteur.ReturnedSecondField
        End If

    End Sub


End Class
