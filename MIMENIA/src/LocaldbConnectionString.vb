''' <summary>
''' Form that points the program at a LocalDB database file; the browse button puts a chosen .mdf
''' path into the database box. OK marks the connection type as Localdb, saves the path, and
''' overrides MIMENIAConnectionString with an integrated-security string attaching that file, then
''' saves, reloads and closes.
''' </summary>
Public Class LocaldbConnectionString

    Private Sub ConnectionString_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Server_txt.Text = My.Settings.Serveur
        Me.bdd_txt.Text = My.Settings.BDD
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Ok_btn_Click(sender As Object, e As EventArgs) Handles Ok_btn.Click
        Dim chaine As String

        My.Settings.typeConnection = "Localdb"
        My.Settings.BDD = Me.bdd_txt.Text
        ' Only the file path is used; the server box plays no part in this string.
        chaine = "Server=(localdb)\v11.0;Integrated Security=true;AttachDbFileName=" & Me.bdd_txt.Text & ";"
        My.Settings.SetUserOverride("MIMENIAConnectionString", chaine)
        My.Settings.Save()
        My.Settings.Reload()
        Me.Close()
    End Sub

    Private Sub Server_btn_Click(sender As Object, e As EventArgs) Handles Server_btn.Click
        Dim dialog As New OpenFileDialog
        dialog.Filter = "DRADETO Data |*.mdf"
        ' Cancelling the dialog leaves the previous path unchanged.
        If dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.bdd_txt.Text = dialog.FileName
        End If
    End Sub
End Class
