Imports System.Data.OleDb
Imports DevComponents.DotNetBar

Partial Public Class ComptoirPOSForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Private Carto As Double = 0
    Private Palet As Double = 0
    Private LastOrder As String = ""
    Public SOURCE_DEPID As String = ""
    Public DEST_DEPID As String = ""
    Public pos_session_id As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components stays Nothing when the designer adds no container components, so it is
        ' checked first.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base cleanup always runs last, after owned components are released.
        MyBase.Dispose(disposing)
    End Sub

End Class
