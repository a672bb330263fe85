Imports System.Data.SqlClient

Public Class LoginForm

    ''' <summary>
    ''' Opens the shared Principale.con (and its cmd) from MIMENIAConnectionString minus its first
    ''' segment, as POSForm does, then checks the user. On success the name goes to
    ''' My.Settings.UserName and the status bar of Principale.
    ''' </summary>
    Public Function Connecter(ByVal Utilisateur As String, ByVal MotDePasse As String) As Boolean
        If Principale.con Is Nothing Then Principale.con = New SqlConnection
        If Principale.con.State = ConnectionState.Closed Then
            Principale.con.ConnectionString = My.Settings.MIMENIAConnectionString.Substring(My.Settings.MIMENIAConnectionString.IndexOf(";") + 1)
            Principale.con.Open()
        End If
        If Principale.cmd Is Nothing Then Principale.cmd = Principale.con.CreateCommand()
        If UserClass.TEST_LOGIN(Utilisateur, MotDePasse) = 0 Then Return False

        My.Settings.UserName = Utilisateur
        Principale.user_lbl.Text = "Utilisateur: " & Utilisateur
        Dim Ent As DataTable = Entreprise.GetTop_1()
        If Ent IsNot Nothing AndAlso Ent.Rows.Count > 0 Then Principale.Societe_lbl.Text = "Etablissement: " & Ent(0)("Nom").ToString
        Return True
    End Function

    Private Sub LoginForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MotDePasse_txt.Text = ""
        Utilisateur_txt.Focus()
    End Sub

    Private Sub Ok_btn_Click(sender As Object, e As EventArgs) Handles Ok_btn.Click
        Try
            If Connecter(Utilisateur_txt.Text, MotDePasse_txt.Text) Then
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            Else
                MsgBox("Nom d'utilisateur ou mot de passe incorrect !", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Without a signed-in user nothing of the program may run, so leaving the login ends it.
    ''' </summary>
    Private Sub Quitter_btn_Click(sender As Object, e As EventArgs) Handles Quitter_btn.Click
        End
    End Sub

    Private Sub Connexion_btn_Click(sender As Object, e As EventArgs) Handles Connexion_btn.Click
        Dim Frm As New ConnectionString
        Frm.ShowDialog()
    End Sub
End Class
