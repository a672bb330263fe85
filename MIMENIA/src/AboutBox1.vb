''' <summary>
''' Dialog that, on load, fills its caption and labels from the assembly information in
''' My.Application.Info, putting a French phrase before the title and "Version" before the version
''' number; the OK button closes it.
''' </summary>
Public NotInheritable Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "A propos de " & My.Application.Info.Title
        Me.Produit_lbl.Text = My.Application.Info.ProductName
        Me.Version_lbl.Text = "Version " & My.Application.Info.Version.ToString
        Me.Copyright_lbl.Text = My.Application.Info.Copyright
        Me.Societe_lbl.Text = My.Application.Info.CompanyName
        Me.Description_txt.Text = My.Application.Info.Description
    End Sub

    Private Sub OK_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_btn.Click
        Me.Close()
    End Sub

End Class
