' This form lists records fetched by Effet.GetList, filtered by a search text, a date range, a
' type combo and the TYPEEFFET field, then narrowed further by a client-name filter on the view.
' On load it runs LIRE_CLE, sets both dates to today and fills the grid. The refresh button and
' every filter control's change event rerun Actualiser, which rebinds the grid to a fresh table.
' The print handlers pass a report name to imprimerBon.
Imports System.Data.OleDb
Imports System
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors

Public Class ListeORs
    ''' <summary>
    ''' Passed as the sixth argument of Effet.GetList, so it must be set before the form loads for
    ''' the first listing to use it.
    ''' </summary>
    Public TYPEEFFET As String


    Public Sub Actualiser()
        ' Skips querying while the form has no window handle, such as when control values change
        ' before the form is shown.
        If Not IsHandleCreated Then Exit Sub
        Dim table As DataTable = Effet.GetList(TextBoxX1.Text, Date_Debut_Dt.Value, Date_Fin_Dt.Value, TypeEffet_box.Text, False, TYPEEFFET, "", "")
        ' When GetList returns Nothing, the grid keeps whatever it showed before.
        If IsNothing(table) Then Exit Sub
        ' The client filter runs on the view, not in the query. Quotes are doubled, so l'atelier
        ' becomes Tiers LIKE '%l''atelier%'.
        If Client_txt.Text <> "" Then table.DefaultView.RowFilter = "Tiers LIKE '%" & Client_txt.Text.Replace("'", "''") & "%'"
        EffetDataGridViewX.DataSource = table.DefaultView
        ' Assumes the returned table has ID and id_tiers columns. Otherwise Columns(...) is
        ' Nothing and this line throws.
        EffetDataGridViewX.Columns("ID").Visible = False
        EffetDataGridViewX.Columns("id_tiers").Visible = False
    End Sub


    Private Sub ListeVentes_FormClosing(ByVal sender As Object, _
          ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        
    End Sub

    Private Sub ListeVentes_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Try

            LIRE_CLE()

        Catch ex As Exception
            ' If LIRE_CLE fails, the message is shown and End stops the whole application.
            MsgBox(ex.Message)
            End
        End Try

        ' Changing these values can raise the ValueChanged handlers, each calling Actualiser
        ' before the explicit call below.
        Date_Debut_Dt.Value = Date.Now
        Date_Fin_Dt.Value = Date.Now
        Actualiser()

    End Sub


    Private Sub Actualiser_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Actualiser_btn.Click
        Actualiser()
    End Sub

    Private Sub Client_txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Client_txt.TextChanged
        ' Each keystroke re-queries the data through Actualiser, rather than only re-filtering the
        ' current view.
        Actualiser()
    End Sub

    Private Sub Date_Debut_Dt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Date_Debut_Dt.ValueChanged
        Actualiser()
    End Sub

    Private Sub Date_Fin_Dt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Date_Fin_Dt.ValueChanged
        Actualiser()
    End Sub

    Private Sub ComboBoxEx1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TypeEffet_box.SelectedIndexChanged
        Actualiser()
    End Sub


    Public Sub imprimerBon(ByVal NomEtat As String)
       
    End Sub

    Private Sub BA5VALORISE_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        imprimerBon("BONEFFETVALORISE")
    End Sub

    Private Sub BA5NONVAL_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        imprimerBon("BONEFFETQUANTITE")
    End Sub

    Private Sub Facture_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        imprimerBon("FACTURE")
    End Sub

    Private Sub Proforma_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        imprimerBon("PROFORMA")

    End Sub

    Private Sub BonSansPrix_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        imprimerBon("BONEFFETNONVALORISE")
    End Sub

    Private Sub Panel3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint

    End Sub

    Private Sub FicheReceptionPrint_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        imprimerBon("FicheReceptionVehicule_rpt")
    End Sub

    Private Sub OrdreReprationPrint_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        imprimerBon("OrdreReparation_rpt")
    End Sub


    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    Private Sub EffetDataGridViewX_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles EffetDataGridViewX.CellContentClick

    End Sub

    Private Sub EffetDataGridViewX_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles EffetDataGridViewX.DataError
        Try
            
        Catch ex As Exception
            MsgBox(ex.Message)
           
        End Try
    End Sub

End Class
