' Declares, for the designer-generated side of ComptoirForm, its grid column fields and a
' DataTable field that the rest of the partial class can share.
Imports System.Data
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Pos_Butt
Imports FastReport
Imports System.Management
Imports DevExpress.XtraPrinting
Imports DevComponents.DotNetBar.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ComptoirForm
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These four are DotNetBar double-input columns, so their cells take numeric entry; WithEvents
    ''' lets Handles clauses in the class bind to their events.
    ''' </summary>
    Friend WithEvents U_Poids As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents TTC As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents MONTANT_TVA As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents RIS_CHIFFRE As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    ''' <summary>
    ''' preparer is a combo-box column, so its cells offer a choice list rather than free text.
    ''' </summary>
    Friend WithEvents preparer As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents LOTID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOTCODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATEPEREMP As DataGridViewTextBoxColumn

    ''' <summary>
    ''' StockTable is Nothing until assigned, so any code reading it must create or fill it first.
    ''' </summary>
    Dim StockTable As DataTable

End Class
