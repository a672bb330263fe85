Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProduitForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class attach to these controls' events with Handles clauses,
    ''' and Friend keeps the controls reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents AddLot_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PRIX_3_TTC_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents PRIX_3_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents PieceCarton_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents PoidsNet_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents GenererBarCode_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DesignBarcode_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrintBarcode_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MultiBarCode_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents clear_image_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents QTE_POIDS_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents manageTaille_check As System.Windows.Forms.CheckBox
    Friend WithEvents TaillePage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Edit_Taille_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Delete_Taille_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Add_Taille_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StockTaille_datagridview As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents Prix_carton_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem

    ''' <summary>
    ''' Nothing here creates this dataset, so it stays Nothing until some other code assigns it.
    ''' </summary>
    Dim FDataSet As DataSet

    ''' <summary>
    ''' InitializeComponent must run before any other setup, because until it runs the control
    ''' fields above are still Nothing.
    ''' </summary>
    Public Sub New()

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().

    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is always disposed, even if disposing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from the finalizer, and managed objects must
            ' not be touched then.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base XtraForm then releases its own resources.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
