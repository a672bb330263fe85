Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports System.IO.Directory
Imports DevComponents.DotNetBar
Imports System.Security.AccessControl

Partial Public Class POSFormbis
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    ''' <summary>La variable QtePrecision donne le nombre de chiffres après la virgule pour les quantités.</summary>
    Dim QtePrecision As Integer = 2

    Dim BTN As New Pos_Butt.PosButt()
    Dim Carto As Double = 0
    Dim Palet As Double = 0
    Dim Piece As Double = 0
    Dim LastOrder As String = ""

    Dim VenteStockNegatif As Boolean = False
    Dim IsVenteTTC As Boolean = False

    Dim type_effet As String = ""

    Public SOURCE_DEPID As String = ""
    Public DEST_DEPID As String = ""
    Public pos_session_id As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on explicit disposal, never from the finalizer
            ' path, and components may still be Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is still disposed even when disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
