' Stand-in for FastReport.Data.DataSourceBase: a registered table; only the ones the .frx names (or set
' Enabled by the caller) are shown or printed by Report.
Namespace FastReport.Data
    Public Class DataSourceBase
        Public Property Enabled As Boolean
        Public ReadOnly Property Table As DataTable

        Public ReadOnly Property Name As String
            Get
                Return Table.TableName
            End Get
        End Property

        Friend Sub New(ByVal table As DataTable, ByVal enabled As Boolean)
            Me.Table = table
            Me.Enabled = enabled
        End Sub
    End Class
End Namespace
