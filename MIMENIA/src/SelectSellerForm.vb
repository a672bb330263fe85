''' <summary>
''' Shows a list of sellers and a password box, then closes on Escape or when the login check
''' returns 1; callers read Canceled afterward to learn whether a seller was confirmed.
''' </summary>
Public Class SelectSellerForm
    ''' <summary>
    ''' Stays True for every close except a successful Enter.
    ''' </summary>
    Public Canceled As Boolean = True


    Private Sub Customer_add_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()

        ElseIf e.KeyCode = Keys.Enter Then

            ' Any result other than 1 shows the error and keeps the form open for another try.
            If UserClass.TEST_LOGIN(Vendeurs_box.Text, Password_txt.Text) = 1 Then Me.Canceled = False : Me.Close() Else MsgBox("Le mot de passe est incorrect", MsgBoxStyle.Critical, "Mot de passe incorrect")

        End If
    End Sub

    Private Sub SelectSellerForm_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        Vendeurs_box.DisplayMember = "Nom"

        Vendeurs_box.DataSource = UserClass.GetListVendeurs("")

    End Sub

    Private Sub Password_txt_TextChanged(sender As System.Object, e As System.EventArgs) Handles Password_txt.TextChanged

    End Sub

    Private Sub Password_txt_LostFocus(sender As Object, e As System.EventArgs) Handles Password_txt.LostFocus

    End Sub
End Class
