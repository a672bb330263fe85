Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors
Imports Pos_Butt
Imports System.Data

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class POSFormbis
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PosButt24 As Pos_Butt.PosButt
    Friend WithEvents PosButt25 As Pos_Butt.PosButt
    ''' <summary>
    ''' These buttons use the DevExpress SimpleButton type rather than PosButt, so handlers bound
    ''' with Handles on them must match the SimpleButton event signatures, not the PosButt ones.
    ''' </summary>
    Friend WithEvents NewProduct_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EditProduct_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel3 As Panel
    Friend WithEvents ModePrix_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Clients_pnl As Panel
    ''' <summary>
    ''' DoubleInput is a DevComponents numeric editor whose Value is a Double, so code reading it
    ''' gets a number directly instead of parsing text.
    ''' </summary>
    Friend WithEvents Remise_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Panel1 As Panel
    Friend WithEvents POSTiquetListe_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents echange_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Favoris_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Retour_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Vendeur_name_lbl As Label
    Friend WithEvents Label2 As Label
    ''' <summary>
    ''' The strip is shown only for a control whose ContextMenuStrip property points to it, and the
    ''' item below appears only once it is added to the strip's Items collection.
    ''' </summary>
    Friend WithEvents FavContextMenuStrip As ContextMenuStrip
    Friend WithEvents LierÀUnProduitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Coulisage_btn As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' The grid shows its columns in the order they are added to its Columns collection, not in the
    ''' order these fields are declared. Moving a declaration leaves the on-screen layout unchanged.
    ''' </summary>
    Friend WithEvents num As DataGridViewTextBoxColumn
    Friend WithEvents stockTailleID As DataGridViewTextBoxColumn
    Friend WithEvents id_article As DataGridViewTextBoxColumn
    Friend WithEvents CodeBarre As DataGridViewTextBoxColumn
    Friend WithEvents reference As DataGridViewTextBoxColumn
    Friend WithEvents designation As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Cells of DataGridViewDoubleInputColumn are edited with the DevComponents numeric editor and
    ''' hold Double values, whereas the plain text columns hold whatever object is assigned to them.
    ''' </summary>
    Friend WithEvents quantite As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn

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
    Friend WithEvents TTC As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn

    Friend WithEvents MONTANT_TVA As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents RIS_CHIFFRE As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    ''' <summary>
    ''' A DataGridViewComboBoxColumn cell value must match one of the column's Items or DataSource
    ''' entries. Any other value makes the grid raise its DataError event when the cell is
    ''' formatted.
    ''' </summary>
    Friend WithEvents preparer As DataGridViewComboBoxColumn
    Friend WithEvents LOTID As DataGridViewTextBoxColumn
    Friend WithEvents LOTCODE As DataGridViewTextBoxColumn
    Friend WithEvents DATEPEREMP As DataGridViewTextBoxColumn
    Friend WithEvents DATEALERT As DataGridViewTextBoxColumn

    ''' <summary>
    ''' StockTable starts as Nothing until a table is assigned to it.
    ''' </summary>
    Private StockTable As DataTable

End Class
