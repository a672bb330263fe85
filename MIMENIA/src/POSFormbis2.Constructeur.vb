' Declares the form's shared working fields, its constructor, and its cleanup. Disposal releases
' the component container before the base form tears down.
Imports MIMENIA.DRADETO
Imports System.Data.SqlClient
Imports System.Management
Imports System.Windows.Forms
Partial Public Class POSFormbis2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim QtePrecision As Integer = 2
    Dim BTN As New Pos_Butt.PosButt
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
        ' The Finally block ensures the base form still disposes even if releasing the components
        ' throws.
        Try
            ' Components are released only on explicit disposal, and only when the container
            ' exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
