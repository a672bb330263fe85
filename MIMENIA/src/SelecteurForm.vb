Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

''' <summary>
''' Modal picker. The caller sets TableName and the field names, shows the form, then reads the
''' Returned fields after it closes. Closing the form any other way than Enter or double-click
''' leaves them unset.
''' </summary>
Public Class SelecteurForm

    Public TableName As String           'nom de la table a afficher
    Public FirstField As String          'nom du premier champ de la table a afficher 
    Public FirstFieldVisible As Boolean = True  'est ce que la premiere colonne de la table est visible 
    Public SecondField As String = ""    'nom du deuxieme champ de la table a afficher temps que c'est vaut "" ça veut dire qu'on affiche juste le premier 
    Public ThirdField As String = ""     'nom du troisieme champ de la table a afficher temps que c'est vaut "" ça veut dire qu'on affiche juste le premier et le deuxieme 
    Public QuartField As String = ""     'nom du quatrieme champ de la table a afficher temps que c'est vaut "" ça veut dire qu'on affiche juste le premier et le deuxieme et le troisieme 
    Public ReturnedFirstField As String
    Public ReturnedSecondField As String
    Public ReturnedThirdField As String
    Public ReturnedQuartField As String
    ''' <summary>
    ''' Filtre is appended after the closing parenthesis of the search condition, so it must begin
    ''' with its own connector, such as " AND ...", or with an ORDER BY clause.
    ''' </summary>
    Public Filtre As String = ""
    'Creation  du Connection String :
    Public ConnectionString = My.Settings.MIMENIAConnectionString

    ''' <summary>
    ''' Cells(1) is targeted rather than Cells(0) because column 0 is hidden when FirstFieldVisible
    ''' is False; a picker of the first field alone has only Cells(0). With no current row, the first
    ''' row is selected instead of moving.
    ''' </summary>
    Private Sub UpLigne_btn_Click()
        If TableGridView.RowCount > 0 Then
            If IsNothing(TableGridView.CurrentRow) Then
                TableGridView.CurrentCell = TableGridView.Rows(0).Cells(Math.Min(1, TableGridView.ColumnCount - 1))
                Return
            End If
            If TableGridView.CurrentRow.Index > 0 Then TableGridView.CurrentCell = TableGridView.Rows(TableGridView.CurrentRow.Index - 1).Cells(Math.Min(1, TableGridView.ColumnCount - 1))
        End If
    End Sub
    Private Sub DownLine_btn_Click()
        If TableGridView.RowCount > 0 Then
            If IsNothing(TableGridView.CurrentRow) Then
                TableGridView.CurrentCell = TableGridView.Rows(0).Cells(Math.Min(1, TableGridView.ColumnCount - 1))
                Return
            End If
            If TableGridView.CurrentRow.Index < TableGridView.RowCount - 1 Then TableGridView.CurrentCell = TableGridView.Rows(TableGridView.CurrentRow.Index + 1).Cells(Math.Min(1, TableGridView.ColumnCount - 1))
        End If
    End Sub

    ''' <summary>
    ''' KeyPreview is on, so these keys reach the form while focus stays in the search box. The
    ''' arrows move the grid selection and Enter confirms it.
    ''' </summary>
    Private Sub Form_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Up Then
            UpLigne_btn_Click()
            e.Handled = True
            Return
        End If
        If e.KeyCode = Keys.Down Then
            DownLine_btn_Click()
            e.Handled = True
            Return
        End If
        If e.KeyCode = Keys.Enter Then
            Rechercher_txt_KeyUp(sender, e)
            Return
        End If
    End Sub

    ''' <summary>
    ''' Columns come back in the order FirstField, SecondField, ThirdField, QuartField, so column 0
    ''' is always FirstField. Returns Nothing after showing the error.
    ''' </summary>
    Public Function GetTableListe(TableName As String, FirstField As String, SecondField As String, Recherche_txt As String) As DataTable

        Dim cmd As New SqlCommand()
        Dim dt As New DataTable()

        Try
            cmd.Connection = Principale.con
            Dim i As String = ""
            Dim j As String = ""
            If SecondField <> "" Then
                i = ", " & SecondField & " "
                j = " OR " & SecondField & " LIKE N'%' + @Recherche + N'%' "
            End If
            Dim i1 As String = ""
            Dim j1 As String = ""
            If ThirdField <> "" Then
                i1 = ", " & ThirdField & " "
                j1 = " OR " & ThirdField & " LIKE N'%' + @Recherche + N'%' "
            End If
            Dim i2 As String = ""
            Dim j2 As String = ""
            If QuartField <> "" Then
                i2 = ", " & QuartField & " "
                j2 = " OR " & QuartField & " LIKE N'%' + @Recherche + N'%' "
            End If
            ' The typed text is joined into the LIKE pattern on the server, so a typed % or _ acts
            ' as a wildcard. An empty search gives '%%', which matches every non-null value.
            cmd.CommandText = "SELECT " & FirstField & i & i1 & i2 & " FROM " & TableName & " WHERE (" & FirstField & " LIKE N'%' + @Recherche + N'%' " &
                  " " & j & " ) " & Filtre & " ; "
            cmd.Parameters.AddWithValue("@Recherche", If(Recherche_txt, ""))
            Dim sda = New SqlDataAdapter(cmd)
            sda.Fill(dt)
            ' Columns are cleared before rebinding so the grid's columns follow the fields of the
            ' new result.
            TableGridView.Columns.Clear()
            TableGridView.DataSource = dt
            TableGridView.Columns(0).Visible = FirstFieldVisible
        Catch ex As Exception
            MessageBox.Show("Invalid" + ex.Message)
            Return Nothing
        Finally
        End Try
        Return dt


    End Function

    ''' <summary>
    ''' Each keystroke restarts the 500 ms timer, so the query runs once typing pauses for half a
    ''' second.
    ''' </summary>
    Private Sub Rechercher_txt_TextChanged(sender As Object, e As EventArgs) Handles Rechercher_txt.TextChanged
        Timer1.Stop()
        Timer1.Start()
    End Sub

    Private Sub SelecteurForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        GetTableListe(TableName, FirstField, SecondField, Rechercher_txt.Text)
    End Sub
    ''' <summary>
    ''' A missing current row or a DBNull cell yields "". A field whose name is "" leaves its
    ''' Returned value untouched.
    ''' </summary>
    Private Sub SetReturnedFields()
        ReturnedFirstField = If(Not IsNothing(TableGridView.CurrentRow) AndAlso Not IsDBNull(TableGridView.CurrentRow.Cells(FirstField).Value), TableGridView.CurrentRow.Cells(FirstField).Value, "")
        If SecondField <> "" Then ReturnedSecondField = If(Not IsNothing(TableGridView.CurrentRow) AndAlso Not IsDBNull(TableGridView.CurrentRow.Cells(SecondField).Value), TableGridView.CurrentRow.Cells(SecondField).Value, "")
        If ThirdField <> "" Then ReturnedThirdField = If(Not IsNothing(TableGridView.CurrentRow) AndAlso Not IsDBNull(TableGridView.CurrentRow.Cells(ThirdField).Value), TableGridView.CurrentRow.Cells(ThirdField).Value, "")
        If QuartField <> "" Then ReturnedQuartField = If(Not IsNothing(TableGridView.CurrentRow) AndAlso Not IsDBNull(TableGridView.CurrentRow.Cells(QuartField).Value), TableGridView.CurrentRow.Cells(QuartField).Value, "")
    End Sub

    Private Sub Rechercher_txt_KeyUp(sender As Object, e As KeyEventArgs) Handles Rechercher_txt.KeyUp
        If e.KeyCode = Keys.Enter Then
            If Not IsNothing(TableGridView.CurrentRow) Then
                SetReturnedFields()
                Me.Close()
            End If
        End If
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles TableGridView.DoubleClick
        If TableGridView.RowCount > 0 Then
            SetReturnedFields()
            Me.Close()
        End If
    End Sub

    Private Sub Rechercher_txt_EditValueChanged(sender As Object, e As EventArgs) Handles Rechercher_txt.EditValueChanged

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Stopped first so the tick fires only once per pause in typing.
        Timer1.Stop()
        GetTableListe(TableName, FirstField, SecondField, Rechercher_txt.Text)
    End Sub
End Class
