' Declares the fields of a designer-generated Windows Forms partial class: grid columns, editors
' and panels placed by the designer, plus plain fields that hold form state.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class POSForm
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class attach to these controls' events through Handles
    ''' clauses, and Friend makes them reachable from anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents pourcentage_marge As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents PMP As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents U_Carton As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents Cart_Palet As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents U_Poids As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents TTC As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents MONTANT_TVA As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents RIS_CHIFFRE As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents preparer As DataGridViewComboBoxColumn
    Friend WithEvents LOTID As DataGridViewTextBoxColumn
    Friend WithEvents LOTCODE As DataGridViewTextBoxColumn
    Friend WithEvents DATEPEREMP As DataGridViewTextBoxColumn
    Friend WithEvents ModePrix_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Clients_pnl As System.Windows.Forms.Panel
    Friend WithEvents Remise_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Dim at class level makes these fields Private; the Doubles start at zero and the String at
    ''' Nothing until assigned.
    ''' </summary>
    Dim Carto As Double
    Dim Palet As Double
    Dim Piece As Double
    Dim LastOrder As String

    ''' <summary>
    ''' Starts as Nothing, so a table must be assigned before its rows are read.
    ''' </summary>
    Dim StockTable As DataTable
    ''' <summary>
    ''' Both flags default to False until set.
    ''' </summary>
    Private VenteStockNegatif As Boolean
    Private IsVenteTTC As Boolean

    ''' <summary>
    ''' Public fields can be set directly by any caller; they stay Nothing until assigned.
    ''' </summary>
    Public SOURCE_DEPID As String
    Public DEST_DEPID As String
    Public pos_session_id As String

End Class
