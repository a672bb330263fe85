Imports Pos_Butt
Imports DevExpress.XtraGrid.Views.Grid
Imports Microsoft.Office.Interop
Partial Public Class ComptoirForm
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form

    Dim Carto As Double = 0
    Dim Palet As Double = 0
    Dim Piece As Double = 0
    Dim LastOrder As String = ""
    Public SOURCE_DEPID As String = "", DEST_DEPID As String = "", pos_session_id As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, so managed components are
            ' left untouched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is still disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
