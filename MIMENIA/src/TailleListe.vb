''' <summary>
''' Lists sizes in a grid filled from Taille.GetList, refilling it on load and after each add, edit
''' or delete attempt so the grid follows the stored data. Add and edit open TailleForm modally and
''' pass the mode through Tag (0 insert, 1 edit). Edit first preloads the form with the record
''' fetched by the current row's TAILLE value. Delete asks for confirmation and shows any
''' exception's message. Select raises the public selectionner flag and closes the window for the
''' caller to read.
''' </summary>
Public Class TailleListe
    ''' <summary>
    ''' Stays False unless the window is closed through Select, so a caller can tell a choice from a
    ''' plain close.
    ''' </summary>
    Public selectionner As Boolean = False
    '=========================================================================================================================================================================================
    Private Sub Actualiser()
        Tailles_DataGridViewX.Columns.Clear()
        Tailles_DataGridViewX.DataSource = Taille.GetList()
    End Sub
    '=========================================================================================================================================================================================
    Private Sub TailleListe_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Actualiser()
    End Sub
    '=========================================================================================================================================================================================
    Private Sub Nouveau_btn_Click(sender As System.Object, e As System.EventArgs) Handles Nouveau_btn.Click
        Dim frmT As New TailleForm
        frmT.Tag = 0 ' mode inserrer
        frmT.ShowDialog()
        Actualiser()
    End Sub
    '=========================================================================================================================================================================================   
    Private Sub Edit_btn_Click(sender As System.Object, e As System.EventArgs) Handles Edit_btn.Click, Tailles_DataGridViewX.CellDoubleClick
        ' Also runs on a cell double-click; with no rows there is no current row to read TAILLE
        ' from.
        If Tailles_DataGridViewX.RowCount > 0 Then
            Dim frmT As New TailleForm
            frmT.Tag = 1 ' mode modifier
            Dim tbl As DataTable = Taille.GetByTAILLE(Tailles_DataGridViewX.CurrentRow.Cells("TAILLE").Value)
            InterfaceModule.LoadForm(frmT, tbl)
            ' The row's current TAILLE goes into Old_taille_txt in addition to the fields loaded
            ' from tbl.
            frmT.Old_taille_txt.Text = Tailles_DataGridViewX.CurrentRow.Cells("TAILLE").Value
            Dim resultat As DialogResult = frmT.ShowDialog()
            ' The grid refreshes whatever the dialog result, but the success message shows only on
            ' OK.
            Actualiser()
            If resultat = DialogResult.OK Then MsgBox(My.Settings.OperationReussie)
        End If
    End Sub
    '=========================================================================================================================================================================================
    Private Sub Supprimer_btn_Click(sender As System.Object, e As System.EventArgs) Handles Supprimer_btn.Click
        If Tailles_DataGridViewX.RowCount > 0 Then
            If MsgBox(My.Settings.QuestionSuppression, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    ' If Supprimer throws, the refresh and success message are skipped and only
                    ' the exception's message is shown.
                    Taille.Supprimer(Tailles_DataGridViewX.CurrentRow.Cells("TAILLE").Value)
                    Actualiser()
                    MsgBox(My.Settings.OperationReussie)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
    End Sub
    '=========================================================================================================================================================================================
    Private Sub Select_btn_Click(sender As System.Object, e As System.EventArgs) Handles Select_btn.Click
        ' Set before Close so the flag is already True when the caller reads it after the window
        ' closes.
        selectionner = True
        Me.Close()
    End Sub
End Class
