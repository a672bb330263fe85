' Carries one Integer and one Boolean auto-property as a plain data holder with no logic of its
' own.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports NickAc.NumKey
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevComponents.DotNetBar
Imports DevExpress.XtraEditors
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraGrid.Columns


Public Class MonClasseItem2

    ''' <summary>
    ''' Does nothing, so a new instance starts with default_picking_type_id at 0 and
    ''' action_end_from_ui at False until callers set them.
    ''' </summary>
    Sub New()

    End Sub

    Public Property default_picking_type_id() As Integer

    Public Property action_end_from_ui() As Boolean

End Class
