''' <summary>
''' Journal des pièces (ventes, achats, consommations, ORs…) : TYPEEFFET donne le type d'opération,
''' TypeEffet_box le type de pièce. "Modifier" ou un double-clic rouvre la pièce choisie.
''' </summary>
Public Class ListeAchats
    Public TYPEEFFET As String

    Public Sub Actualiser()
        Dim table As DataTable = Effet.GetList(TextBoxX1.Text, Date_Debut_Dt.Value, Date_Fin_Dt.Value, TypeEffet_box.Text, False, TYPEEFFET, "", "")
        If IsNothing(table) Then Exit Sub
        If Client_txt.Text <> "" Then table.DefaultView.RowFilter = "Tiers LIKE '%" & Client_txt.Text.Replace("'", "''") & "%'"
        EffetDataGridViewX.DataSource = table.DefaultView
        EffetDataGridViewX.Columns("ID").Visible = False
        EffetDataGridViewX.Columns("id_tiers").Visible = False
    End Sub

    Private Sub ListeAchats_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            LIRE_CLE()
        Catch ex As Exception
            MsgBox(ex.Message)
            End
        End Try
        Date_Debut_Dt.Value = Date.Now
        Date_Fin_Dt.Value = Date.Now
        Actualiser()
    End Sub

    Private Sub Filtres_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles Actualiser_btn.Click, Client_txt.TextChanged, Date_Debut_Dt.ValueChanged, Date_Fin_Dt.ValueChanged, TypeEffet_box.SelectedIndexChanged
        If IsHandleCreated Then Actualiser()
    End Sub

    Private Sub EffetDataGridViewX_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles EffetDataGridViewX.SelectionChanged
        If IsNothing(EffetDataGridViewX.CurrentRow) Then Exit Sub
        Ligne_EffetDataGridViewX.DataSource = Effet.Get_Ligne_Effet_ByID(EffetDataGridViewX.CurrentRow.Cells("ID").Value.ToString)
    End Sub

    Private Sub Edit_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Edit_btn.Click, EffetDataGridViewX.CellDoubleClick
        Ouvrir()
    End Sub

    ''' <summary>
    ''' Rouvre la pièce sélectionnée (Tag 1) : en-tête, lignes avec leur ID, puis totaux et règlements.
    ''' </summary>
    Public Function Ouvrir() As Form
        If IsNothing(EffetDataGridViewX.CurrentRow) Then Return Nothing
        Dim id As String = EffetDataGridViewX.CurrentRow.Cells("ID").Value.ToString
        Dim entete As DataTable = Effet.GetEffetByID(id)
        Dim lignes As DataTable = Effet.Get_Ligne_Effet_ByID(id)
        Dim frm As DevExpress.XtraEditors.XtraForm
        If TYPEEFFET = "PRODUCTION" Then
            Dim fp As New FormEffetProduction
            fp.TYPEEFFET = Effet_Type.Get_Type_Operation(entete(0)("type_effet"))
            LoadForm(fp, entete)
            fp.IdTextBox.Text = id
            fp.ChargerLignes(lignes)
            fp.calculer()
            frm = fp
        Else
            Dim fe As New FormEffet
            fe.TYPEEFFET = Effet_Type.Get_Type_Operation(entete(0)("type_effet"))
            LoadForm(fe, entete)
            fe.IdTextBox.Text = id
            fe.ChargerLignes(lignes, True)
            fe.calculerTotaux()
            frm = fe
        End If
        frm.Tag = 1
        frm.MdiParent = If(MdiParent, Principale)
        frm.WindowState = FormWindowState.Maximized
        frm.Show()
        Return frm
    End Function
End Class
