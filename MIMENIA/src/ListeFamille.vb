''' <summary>
''' Product families (FAMILLE_ARTICLE). The family is entered in the box above the list. In pick
''' mode the caller shows Select_btn and reads Famille once selectionner is True.
''' </summary>
Public Class ListeFamille
    ''' <summary>
    ''' Stays False unless Select_btn is pressed on a current row, so closing the form any other way
    ''' tells the caller nothing was picked.
    ''' </summary>
    Public selectionner As Boolean = False
    ''' <summary>
    ''' Holds the Libelle of the picked row, not its ID; it stays empty when nothing was picked.
    ''' </summary>
    Public Famille As String = ""

    Private Sub Actualiser()
        ' Clearing the columns before rebinding makes the grid regenerate them from the new table.
        Familles_DataGridViewX.Columns.Clear()
        Familles_DataGridViewX.DataSource = FamilleArticleModule.GetList()
        Familles_DataGridViewX.Columns("ID").Visible = False
    End Sub

    Private Sub ListeFamille_Load(sender As Object, e As EventArgs) Handles Me.Load
        Actualiser()
    End Sub

    Private Sub Nouveau_btn_Click(sender As Object, e As EventArgs) Handles Nouveau_btn.Click
        ' Clearing ID_txt puts Enregistrer into creation mode; this handler also runs after a save
        ' to reset the editor.
        ID_txt.Text = ""
        Libelle_txt.Text = ""
        ShowInPOS_check.Checked = False
        Image_pic.Image = Nothing
        Libelle_txt.Focus()
    End Sub

    Private Sub Edit_btn_Click(sender As Object, e As EventArgs) Handles Edit_btn.Click, Familles_DataGridViewX.CellDoubleClick
        If Familles_DataGridViewX.RowCount > 0 AndAlso Not IsNothing(Familles_DataGridViewX.CurrentRow) Then
            ' The family is looked up again by label and only the first returned row is used, so
            ' two families sharing a Libelle load the first one.
            Dim r As DataRow = FamilleArticleModule.GetByLibelle(Familles_DataGridViewX.CurrentRow.Cells("Libelle").Value).Rows(0)
            ID_txt.Text = r("ID").ToString
            Libelle_txt.Text = r("Libelle").ToString
            ' A null SHOWINPOS reads as unchecked; AndAlso keeps the DBNull value from ever being
            ' converted to Boolean.
            ShowInPOS_check.Checked = Not IsDBNull(r("SHOWINPOS")) AndAlso r("SHOWINPOS")
            ' A stored picture is rebuilt from its bytes; a null FAMIMAGE clears the picture box.
            Image_pic.Image = If(IsDBNull(r("FAMIMAGE")), Nothing, Image.FromStream(New IO.MemoryStream(CType(r("FAMIMAGE"), Byte()))))
        End If
    End Sub

    Private Sub Enregistrer_btn_Click(sender As Object, e As EventArgs) Handles Enregistrer_btn.Click
        If Libelle_txt.Text = "" Then MsgBox("Le champ Libellé est obligatoire", MsgBoxStyle.Critical) : Exit Sub
        ' An empty ID creates a family; otherwise the one loaded by Modifier is updated.
        If ID_txt.Text = "" Then
            If Not FamilleArticleModule.Creer(Libelle_txt.Text, ShowInPOS_check.Checked, Image_pic.Image) Then Exit Sub
        Else
            If Not FamilleArticleModule.Modifer(ID_txt.Text, Libelle_txt.Text, ShowInPOS_check.Checked, Image_pic.Image) Then Exit Sub
        End If
        ' After a successful save the list reloads and the editor empties, so the next save
        ' creates a new family instead of updating the last one.
        Actualiser()
        Nouveau_btn_Click(sender, e)
        MsgBox(My.Settings.OperationReussie)
    End Sub

    Private Sub Charger_Image_btn_Click(sender As Object, e As EventArgs) Handles Charger_Image_btn.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "Images|*.png;*.jpg;*.jpeg;*.bmp;*.gif"
        If ofd.ShowDialog() = DialogResult.OK Then Image_pic.Image = Image.FromFile(ofd.FileName)
    End Sub

    Private Sub Supprimer_btn_Click(sender As Object, e As EventArgs) Handles Supprimer_btn.Click
        If Familles_DataGridViewX.RowCount > 0 Then
            If MsgBox(My.Settings.QuestionSuppression, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Confirmation is asked here, and the grid reloads only when
                ' FamilleArticleModule.Supprimer reports success.
                If FamilleArticleModule.Supprimer(Familles_DataGridViewX.CurrentRow.Cells("ID").Value) Then Actualiser()
            End If
        End If
    End Sub

    Private Sub Select_btn_Click(sender As Object, e As EventArgs) Handles Select_btn.Click
        If Familles_DataGridViewX.RowCount > 0 AndAlso Not IsNothing(Familles_DataGridViewX.CurrentRow) Then
            Famille = Familles_DataGridViewX.CurrentRow.Cells("Libelle").Value.ToString
            selectionner = True
        End If
        ' The form closes even when nothing was selected, leaving selectionner False and Famille
        ' unchanged.
        Me.Close()
    End Sub
End Class
