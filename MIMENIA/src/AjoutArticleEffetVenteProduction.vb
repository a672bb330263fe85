' Declares the controls and public settings of a DevExpress form, and handles its construction and
' disposal. Callers assign the public fields after construction, and Dispose releases the
' component container before the base form.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AjoutArticleEffetVenteProduction
    Inherits DevExpress.XtraEditors.XtraForm

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so that handlers in this class can attach to these controls with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents Poids_Double As DevComponents.Editors.DoubleInput
    Friend WithEvents Palette_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Carton_Double As DevComponents.Editors.DoubleInput
    Friend WithEvents Marge_lbl As Label
    Friend WithEvents TTC_Double As DevComponents.Editors.DoubleInput
    Friend WithEvents pourcentage_marge_double As DevComponents.Editors.DoubleInput
    Friend WithEvents Label15 As Label
    Friend WithEvents U_Poids_lbl As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents UniteTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents IDTextBox As TextBox
    Friend WithEvents LibelleTextBox As TextBox
    Friend WithEvents ReferenceTextBox As TextBox
    Friend WithEvents BARCODETextBoxX As DevComponents.DotNetBar.Controls.TextBoxX

    ''' <summary>
    ''' These stay at their defaults until a caller assigns them: EditRis is False, EditLigne is 0
    ''' and both strings are Nothing.
    ''' </summary>
    Public EditRis As Boolean = False
    Public EditLigne As Integer
    Public TYPEEFFET As String
    Public TIERSID As String

    ''' <summary>
    ''' InitializeComponent must run first so that the WithEvents fields refer to created controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The check skips a Nothing container, and components are released only when disposing
            ' is True.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so that the base form is disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
