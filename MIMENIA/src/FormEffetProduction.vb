' Declares the designer-side fields of a DevExpress form: four date pickers each paired with a
' label, a set of grid column objects of text, numeric-input and checkbox kinds, controls for
' choosing and showing an origin document, and a few public and private state fields. Every
' control is declared WithEvents, so handlers in the rest of the partial class can bind through
' Handles clauses. Option Strict Off permits implicit narrowing conversions and late binding
' throughout the class code in this file.
Option Strict Off

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormEffetProduction
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each DateTimePicker is followed by its Label. Friend scope lets any code in the same
    ''' assembly reach these controls directly.
    ''' </summary>
    Friend WithEvents DateConsommation_dt As DateTimePicker
    Friend WithEvents Label11 As Label
    Friend WithEvents DateConditionnement_dt As DateTimePicker
    Friend WithEvents Label12 As Label
    Friend WithEvents DateCongelation_dt As DateTimePicker
    Friend WithEvents Label13 As Label
    Friend WithEvents DateProduction_dt As DateTimePicker
    Friend WithEvents Label14 As Label
    ''' <summary>
    ''' Reassigning any WithEvents field detaches Handles-bound handlers from the old object and
    ''' attaches them to the new one.
    ''' </summary>
    Friend WithEvents num As DataGridViewTextBoxColumn
    Friend WithEvents id_article As DataGridViewTextBoxColumn
    Friend WithEvents CodeBarre As DataGridViewTextBoxColumn
    Friend WithEvents reference As DataGridViewTextBoxColumn
    Friend WithEvents designation As DataGridViewTextBoxColumn
    ''' <summary>
    ''' These DotNetBar columns accept numeric input, unlike the plain text-box columns declared
    ''' around them.
    ''' </summary>
    Friend WithEvents quantite As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents QT_DELIVERED As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents QT_INVOICED As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents UNITE As DataGridViewTextBoxColumn
    Friend WithEvents Poids As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents CARTON As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents Palette As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents prix_u As DataGridViewTextBoxColumn
    Friend WithEvents tva As DataGridViewTextBoxColumn
    Friend WithEvents ris As DataGridViewTextBoxColumn
    Friend WithEvents montant_ht As DataGridViewTextBoxColumn
    Friend WithEvents benefice As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents pourcentage_marge As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents PMP As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents U_Carton As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents Cart_Palet As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents U_Poids As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents U_Poids_net As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents Poids_net As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents TTC As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents MONTANT_TVA As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents RIS_CHIFFRE As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    ''' <summary>
    ''' A checkbox column, so its cell values are boolean rather than text.
    ''' </summary>
    Friend WithEvents preparer As DataGridViewCheckBoxColumn
    Friend WithEvents LOTID As DataGridViewTextBoxColumn
    Friend WithEvents LOTCODE As DataGridViewTextBoxColumn
    Friend WithEvents DATEPEREMP As DataGridViewTextBoxColumn
    Friend WithEvents DATEALERT As DataGridViewTextBoxColumn
    Friend WithEvents NBR_UNITE As DataGridViewTextBoxColumn
    Friend WithEvents to_update As DataGridViewTextBoxColumn
    Friend WithEvents IDLigne As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A button and two text boxes for choosing an origin document and showing its number and
    ''' identifier.
    ''' </summary>
    Friend WithEvents SelectOrigin_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents doc_origin_numero_txt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents origin_id_txt As TextBox
    Friend WithEvents Label15 As Label

    ''' <summary>
    ''' Public String fields start as Nothing until code outside the designer assigns them.
    ''' </summary>
    Public TYPEEFFET As String
    ''' <summary>
    ''' Private and declared without an initializer, so it starts as False.
    ''' </summary>
    Private RIS_Edited As Boolean
    Public MODE_PAYEMENT As String
    Public pos_session_id As String
End Class
