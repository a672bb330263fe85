' Declares the grid columns, a text box and a few state fields of a designer-generated partial
' form class built on the DevExpress XtraForm.
Imports DevComponents.DotNetBar.Keyboard
Imports DevComponents.DotNetBar.Controls
Imports System.Data.OleDb
Imports System.Management
Imports DevComponents.Editors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormEffet2
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so handlers can attach to their events through Handles clauses, and
    ''' Friend so they are reachable only within the assembly.
    ''' </summary>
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
    ''' Each row gets its own Boolean check-box cell.
    ''' </summary>
    Friend WithEvents preparer As DataGridViewCheckBoxColumn
    ''' <summary>
    ''' Text columns, so their cells take free text rather than the numeric input of the columns
    ''' above.
    ''' </summary>
    Friend WithEvents LOTID As DataGridViewTextBoxColumn
    Friend WithEvents LOTCODE As DataGridViewTextBoxColumn
    Friend WithEvents DATEPEREMP As DataGridViewTextBoxColumn
    Friend WithEvents DATEALERT As DataGridViewTextBoxColumn
    Friend WithEvents pos_session_id_txt As TextBox

    ''' <summary>
    ''' Dim at class level makes this field Private, and it starts False.
    ''' </summary>
    Dim RIS_Edited As Boolean
    ''' <summary>
    ''' Declares three Public String fields in one statement, each Nothing until assigned.
    ''' </summary>
    Public TYPEEFFET, MODE_PAYEMENT, pos_session_id As String
End Class
