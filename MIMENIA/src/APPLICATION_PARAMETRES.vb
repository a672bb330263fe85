' Reads and writes the single settings row (ID=1) of the APPLICATION table through the shared
' connection Principale.con, and fills a column picker for grid exports. Each getter fills a
' DataTable through a SqlDataAdapter and returns the value from its first row. Each setter runs a
' parameterised UPDATE and returns True unless an exception was thrown. Errors are shown in a
' message box rather than raised, so callers must check for Nothing, Date.MinValue or False. The
' DataGridViewX overload of ExportToExcel hands its grid to the DataGridView version, which fills
' and shows SelectExportColsForm.
Imports System.Data.SqlClient
Imports System.Linq
Imports Microsoft.Office.Interop

Module APPLICATION_PARAMETRES
    ''' <summary>
    ''' Holds the connection string from the application settings; the queries in this module run on
    ''' Principale.con instead.
    ''' </summary>
    Public ConnectionString = My.Settings.MIMENIAConnectionString

#Region "Fonction GlOBAL"
    ''' <summary>
    ''' Returns IDENTIFIANT from row ID=1. Fill opens Principale.con itself if it is closed. The row
    ''' must exist, because row 0 is read after the Try block.
    ''' </summary>
    Function Get_IDENTIFIANT() As String
        Dim Requetecommand As New SqlCommand
        Dim Result1 As New DataTable
        Dim vr As Integer = 0
        Try
            Requetecommand.Connection = Principale.con
            Requetecommand.CommandText = "SELECT IDENTIFIANT from APPLICATION WHERE ID=1;"
            Dim da As New SqlDataAdapter(Requetecommand)
            da.Fill(Result1)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            ' On failure Nothing is returned.
            Return Nothing
        Finally
        End Try
        Return Result1(0)("IDENTIFIANT")
    End Function
    ''' <summary>
    ''' Overwrites IDENTIFIANT in row ID=1, and a Nothing argument is stored as an empty string.
    ''' ExecuteNonQuery, unlike Fill, needs Principale.con to be open already. The row count is
    ''' ignored, so True comes back even when no row matched.
    ''' </summary>
    Function Set_IDENTIFIANT(ByVal IDENTIFIANT As String) As Boolean
        Dim Requetecommand As New SqlCommand
        Dim Result1 As New DataTable
        Dim vr As Integer = 0
        Try
            Requetecommand.Connection = Principale.con
            Requetecommand.CommandText = "UPDATE APPLICATION SET IDENTIFIANT=@IDENTIFIANT WHERE ID=1;"
            Requetecommand.Parameters.AddWithValue("@IDENTIFIANT", If(IDENTIFIANT, String.Empty))
            Requetecommand.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Same pattern as Get_IDENTIFIANT, applied to the VERSION column.
    ''' </summary>
    Function Get_VERSION() As String
        Dim Requetecommand As New SqlCommand
        Dim Result1 As New DataTable
        Dim vr As Integer = 0
        Try
            Requetecommand.Connection = Principale.con
            Requetecommand.CommandText = "SELECT VERSION from APPLICATION WHERE ID=1;"
            Dim da As New SqlDataAdapter(Requetecommand)
            da.Fill(Result1)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return Nothing
        Finally
        End Try
        Return Result1(0)("VERSION")
    End Function
    ''' <summary>
    ''' Same pattern as Set_IDENTIFIANT, applied to VERSION, with Nothing again mapped to an empty
    ''' string.
    ''' </summary>
    Function Set_VERSION(ByVal VERSION As String) As Boolean
        Dim Requetecommand As New SqlCommand
        Dim Result1 As New DataTable
        Dim vr As Integer = 0
        Try
            Requetecommand.Connection = Principale.con
            Requetecommand.CommandText = "UPDATE APPLICATION SET VERSION=@VERSION WHERE ID=1;"
            Requetecommand.Parameters.AddWithValue("@VERSION", If(VERSION, String.Empty))
            Requetecommand.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function
    Function Get_RELEASE_DATE() As Date
        Dim Requetecommand As New SqlCommand
        Dim Result1 As New DataTable
        Dim vr As Integer = 0
        Try
            Requetecommand.Connection = Principale.con
            Requetecommand.CommandText = "SELECT RELEASE_DATE from APPLICATION WHERE ID=1;"
            Dim da As New SqlDataAdapter(Requetecommand)
            da.Fill(Result1)
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            ' On failure this returns Date.MinValue after the message.
            Return Date.MinValue
        Finally
        End Try
        ' Row 0 must exist here as well; the column value is returned as a Date.
        Return Result1(0)("RELEASE_DATE")
    End Function
    Function Set_RELEASE_DATE(ByVal RELEASE_DATE As Date) As Boolean
        Dim Requetecommand As New SqlCommand
        Dim Result1 As New DataTable
        Dim vr As Integer = 0
        Try
            Requetecommand.Connection = Principale.con
            Requetecommand.CommandText = "UPDATE APPLICATION SET RELEASE_DATE=@RELEASE_DATE WHERE ID=1;"
            ' Only the date part is sent, so a value at 14:30 on some day is stored as midnight of
            ' that day.
            Requetecommand.Parameters.AddWithValue("@RELEASE_DATE", RELEASE_DATE.Date)
            Requetecommand.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Invalid" & ex.Message)
            Return False
        Finally
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Lists each column of the grid in the export dialog, one row per column in index order.
    ''' Visible columns start checked and hidden ones start unchecked.
    ''' </summary>
    Sub ExportToExcel(ByVal GET_ETAT_VENTE_PHYDataGridViewX As DataGridView)
        Dim M As New SelectExportColsForm
        Dim Col As New DataGridViewCheckBoxColumn
        Col.Name = "selection"

        M.TableGridView.Columns.Add(Col)
        M.TableGridView.Columns.Add("Colonne", "Colonne")
        Dim Ok As Boolean = False
        For I = 0 To GET_ETAT_VENTE_PHYDataGridViewX.ColumnCount - 1 Step +1
            If GET_ETAT_VENTE_PHYDataGridViewX.Columns(I).Visible Then
                Ok = True
            Else
                Ok = False
            End If
            ' The values follow the two columns added above: the check state goes to selection and
            ' the header text goes to Colonne.
            M.TableGridView.Rows.Add(Ok, GET_ETAT_VENTE_PHYDataGridViewX.Columns(I).HeaderText.ToString)
        Next
        ' The dialog is modal and is disposed once it closes, so nothing is read back from it
        ' here.
        M.ShowDialog()
        M.Dispose()
    End Sub
    Sub ExportToExcel(ByVal GET_ETAT_VENTE_PHYDataGridViewX As DevComponents.DotNetBar.Controls.DataGridViewX)
        Dim GridViewX As DataGridView = New DataGridView()
        ' The DataGridViewX argument itself is passed on as a DataGridView, so both grid kinds
        ' share one implementation.
        GridViewX = GET_ETAT_VENTE_PHYDataGridViewX
        ExportToExcel(GridViewX)
    End Sub

#End Region

End Module
