' Declares one part of a partial form class derived from the DevExpress XtraForm, holding grid
' column fields and a few state fields. The designer attribute marks this part as maintained by
' the Windows Forms designer, and Partial lets the class be spread over several declarations that
' compile into one type.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormEffet
    Inherits DevExpress.XtraEditors.XtraForm

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Columns are declared WithEvents so that methods of the class can handle their events through
    ''' Handles clauses, and Friend makes them reachable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents UNITE As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These DotNetBar double input columns hold numeric cell values, unlike the plain text columns
    ''' declared alongside them.
    ''' </summary>
    Friend WithEvents Poids As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents CARTON As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents prix_u As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ris As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents montant_ht As System.Windows.Forms.DataGridViewTextBoxColumn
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
    ''' A checkbox column, so each row's cell holds a check state rather than text.
    ''' </summary>
    Friend WithEvents preparer As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents LOTID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOTCODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATEPEREMP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATEALERT As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' A class-level Dim field is Private and starts as False until code sets it.
    ''' </summary>
    Dim RIS_Edited As Boolean
    ''' <summary>
    ''' Public fields have no validation, so any code holding the form can set them, and each string
    ''' starts as Nothing.
    ''' </summary>
    Public TYPEEFFET As String
    Public MODE_PAYEMENT As String
    Public pos_session_id As String
    Dim Enregistrer_cliqued As Boolean

End Class
