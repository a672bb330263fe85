''' <summary>
''' Form for editing the server and database names, filled from saved settings on load. OK stores
''' both names, builds an OLE DB SQL Server connection string from them with fixed SQL login
''' credentials, and sets it as the user override of MIMENIAConnectionString. It then saves settings
''' and closes; the other button closes without saving.
''' </summary>
Public Class ConnectionString

    Private Sub ConnectionString_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Server_txt.Text = My.Settings.Serveur
        Me.bdd_txt.Text = My.Settings.BDD
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Ok_btn_Click(sender As Object, e As EventArgs) Handles Ok_btn.Click
        Dim chaine As String
        ' Both names are saved separately so the next Load can show them again.
        My.Settings.Serveur = Me.Server_txt.Text
        My.Settings.BDD = Me.bdd_txt.Text
        chaine = "Provider=SQLOLEDB;Data Source=" & Server_txt.Text & ";Initial Catalog=" & bdd_txt.Text & ";Persist Security Info=True;User ID=sa;Password=<password>;"
        My.Settings.SetUserOverride("MIMENIAConnectionString", chaine)
        My.Settings.Save()
        My.Settings.Reload()
        Me.Close()
    End Sub

End Class
