' Fills a vehicle form by opening modal picker dialogs for a client, a brand and a brand type. The
' client picker is set up before it is shown, and its current row's id and name are copied back
' here after it closes with a selection.
Imports System.Data.OleDb

Public Class VehiculeForm


    Private Sub VehiculeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enregistrer_btn.Click
        Try

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub VehiculeForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SelectionClient_btn_Click(sender As System.Object, e As System.EventArgs) Handles SelectionClient_btn.Click
        Dim CHOIX_CLIENT As New ChoixClientForm
        ' Hides the exit, delete and edit buttons and shows Select, so the client list works only
        ' as a picker.
        CHOIX_CLIENT.Sortir_btn.Visible = False
        CHOIX_CLIENT.Supprimer_btn.Visible = False
        CHOIX_CLIENT.Edit_btn.Visible = False
        CHOIX_CLIENT.Select_btn.Visible = True

        CHOIX_CLIENT.TiersDataGridViewX.Columns.Item("nom").HeaderText = "Nom"
        CHOIX_CLIENT.TiersDataGridViewX.Columns.Item("solde").Visible = False
        CHOIX_CLIENT.TiersDataGridViewX.Columns.Item("adresse").Visible = False
        CHOIX_CLIENT.TYPETIERS = "CLIENT"
        CHOIX_CLIENT.ShowDialog(Me)
        ' Both the selectionner flag and a non-empty grid are required, so CurrentRow is read only
        ' when rows exist; an empty client list leaves both text boxes unchanged.
        If CHOIX_CLIENT.selectionner = True And CHOIX_CLIENT.TiersDataGridViewX.RowCount > 0 Then
            Me.IdTextBoxX.Text = CStr(CHOIX_CLIENT.TiersDataGridViewX.CurrentRow.Cells.Item("id").Value)
            Me.NomClient_txt.Text = CStr(CHOIX_CLIENT.TiersDataGridViewX.CurrentRow.Cells.Item("nom").Value)
        End If
        CHOIX_CLIENT.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the brand list as a picker, but nothing is read back from it before disposal.
    ''' </summary>
    Private Sub SelectionMarque_btn_Click(sender As System.Object, e As System.EventArgs) Handles SelectionMarque_btn.Click
        Dim CHOIX_MARQUE As New ListeMarques
        CHOIX_MARQUE.Sortir_btn.Visible = False
        CHOIX_MARQUE.Select_btn.Visible = True
        CHOIX_MARQUE.ShowDialog(Me)
        CHOIX_MARQUE.Dispose()
    End Sub

    Private Sub SelectionType_btn_Click(sender As System.Object, e As System.EventArgs) Handles SelectionType_btn.Click
        Dim CHOIX_Type_Marque As New ListeTypesMarque
        CHOIX_Type_Marque.Sortir_btn.Visible = False
        CHOIX_Type_Marque.Select_btn.Visible = True
        CHOIX_Type_Marque.ShowDialog(Me)
        CHOIX_Type_Marque.Dispose()
    End Sub

End Class
