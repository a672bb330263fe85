' Lets the user pick a room and then a table in it, storing the outcome in the public fields
' SALLE, TABLE and SELECTIONNE before closing. On load, each room row becomes a button tagged with
' its ID. Clicking a room rebuilds the table buttons from that room's rows. Clicking a table that
' is not open, or the cancel button, closes the form.
Imports DevExpress.XtraEditors

Public Class SelectTableForm
    Public SALLE As String = ""
    Public TABLE As String = ""
    ''' <summary>
    ''' SELECTIONNE turns True only on a table click that passes the open check, so SALLE can hold a
    ''' room while it stays False.
    ''' </summary>
    Public SELECTIONNE As Boolean = False
    Private Sub SelectTableForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Familles_FlowLayPnl.Controls.Clear()
        Dim dt As DataTable = SalleModule.GetList
        For i = 0 To dt.Rows.Count - 1
            Dim FamilleBtn As New SimpleButton()
            AddHandler FamilleBtn.Click, AddressOf FamilleBtnClick
            FamilleBtn.Text = dt(i).Item("Libelle")
            FamilleBtn.Tag = dt(i).Item("ID")
            FamilleBtn.Name = "SalleBtn" & i.ToString
            FamilleBtn.Width = 100
            FamilleBtn.Height = 60
            Familles_FlowLayPnl.Controls.Add(FamilleBtn)
        Next
    End Sub

    Private Sub FamilleBtnClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim SelectedFamilleBtn As SimpleButton = DirectCast(sender, SimpleButton)
        ' The room is recorded at once, even if no table is then chosen.
        SALLE = SelectedFamilleBtn.Tag
        Dim dt As DataTable = TableModule.GetBySALLEID(SelectedFamilleBtn.Tag)
        ' Disposing a control removes it from the panel's collection, so walking backwards keeps
        ' the remaining indices valid.
        For j = Products_FlowLayPnl.Controls.Count - 1 To 0 Step -1
            Products_FlowLayPnl.Controls(j).Dispose()
        Next
        Products_FlowLayPnl.Controls.Clear()
        For i = 0 To dt.Rows.Count - 1
            Dim ProductBtn As New SimpleButton()
            AddHandler ProductBtn.Click, AddressOf ProductBtnClick
            ProductBtn.Text = dt(i).Item("Libelle")
            ProductBtn.Appearance.BackColor = Color.MediumTurquoise
            ' Occupied tables turn red but stay clickable, while open tables are disabled.
            If dt(i)("OCCUPE") = True Then
                ProductBtn.Text = ProductBtn.Text & vbLf & "(Occupée)"
                ProductBtn.Appearance.BackColor = Color.IndianRed
            End If
            If dt(i)("OUVERTE") = True Then
                ProductBtn.Text = ProductBtn.Text & vbLf & "(Ouverte)"
                ProductBtn.Enabled = False
            End If
            ProductBtn.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
            ProductBtn.Tag = dt(i).Item("ID")
            ProductBtn.Name = "TABLE" & dt(i).Item("ID")
            ProductBtn.Width = 100
            ProductBtn.Height = 100
            Products_FlowLayPnl.Controls.Add(ProductBtn)
        Next
    End Sub

    Private Sub ProductBtnClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim SelectedProductBtn As SimpleButton = DirectCast(sender, SimpleButton)
        ' Re-reads the table's row at click time, since OUVERTE may have changed after the buttons
        ' were built.
        If TableModule.GetByID(SelectedProductBtn.Tag)(0)("OUVERTE") Then
            MsgBox("La table est ouverte avec un autre utilisateur", MsgBoxStyle.Critical)
            Exit Sub
        End If
        SELECTIONNE = True
        TABLE = SelectedProductBtn.Tag
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel clears all three result fields before closing.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        SELECTIONNE = False
        SALLE = ""
        TABLE = ""
        Me.Close()
    End Sub
End Class
