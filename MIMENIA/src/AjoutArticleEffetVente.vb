' Windows Forms dialog, partly declared here, that holds labels, a group box, three DoubleInput
' editors and a text box, plus public fields other code can set; the constructor builds the
' controls, and Dispose releases them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AjoutArticleEffetVente
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents IDLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents prix_u_remise_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Montant_ht_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Mnt_tva_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents IdLigne_txt As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Public state that starts as False, 0, Nothing and Nothing until other code assigns it.
    ''' </summary>
    Public EditRis As Boolean = False
    Public EditLigne As Integer
    Public TYPEEFFET As String
    Public TIERSID As String

    ''' <summary>
    ''' InitializeComponent must run first, or the WithEvents controls stay Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes MyBase.Dispose run even if components.Dispose throws.
        Try
            ' Components are released only on an explicit dispose, and only if the container
            ' exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
