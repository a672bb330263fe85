' Designer partial of a Windows Forms form that releases its component container on dispose and
' exposes public fields, including an edit flag and row index, that outside code can read and set.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AjoutArticleEffetGS1
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components stays Nothing when no designer component was added, hence the check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is disposed even if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents num_palette_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Next_pallete_btn As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Defaults to False; EditLigne starts at zero and the two strings at Nothing until assigned.
    ''' </summary>
    Public EditRis As Boolean = False
    Public EditLigne As Integer
    Public TYPEEFFET As String
    Public TIERSID As String

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
