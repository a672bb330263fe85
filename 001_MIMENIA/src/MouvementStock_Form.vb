Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar
Public Class MouvementStock_Form


    ''' <summary>
    ''' Called on each date or filter text change.
    ''' </summary>
    Public Sub actualiser()
        Try

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
  
    Private Sub MouvementStock_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            rc2.LIRE_CLE()
        Catch ex As Exception
            ' End stops the whole application here, so nothing after the key check runs if it
            ' throws.
            MsgBox(ex.Message)
            End
        End Try
        ' Assigning a different value raises ValueChanged, so actualiser can run here, once per
        ' picker.
        Date_Debut_Dt.Value = Now.Date
        Date_Fin_Dt.Value = Now.Date
        Try

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
      
    End Sub

    Private Sub Date_Debut_Dt_ValueChanged(sender As Object, e As EventArgs) Handles Date_Debut_Dt.ValueChanged
        actualiser()
    End Sub

    Private Sub Date_Fin_Dt_ValueChanged(sender As Object, e As EventArgs) Handles Date_Fin_Dt.ValueChanged
        actualiser()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click

    End Sub

    Private Sub Client_txt_TextChanged(sender As Object, e As EventArgs) Handles Client_txt.TextChanged
        actualiser()
    End Sub

    Private Sub ref_txt_TextChanged(sender As Object, e As EventArgs) Handles ref_txt.TextChanged
        actualiser()
    End Sub
End Class
