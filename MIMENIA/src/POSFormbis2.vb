' A Windows Forms form, marked as designer-generated, that declares the controls of a
' point-of-sale style screen: buttons, panels, labels, numeric inputs, a context menu, a timer and
' a line grid with one field per column. Every control field is Friend WithEvents, so event
' handlers anywhere in the class can bind to it through Handles clauses, and other types in the
' same assembly can reach it. One private DataTable field sits apart from the controls and holds
' data rather than a control.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class POSFormbis2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means that when this field is assigned a new control, handlers declared with
    ''' Handles are detached from the old instance and attached to the new one. While the field is
    ''' Nothing, no handler receives events.
    ''' </summary>
    Friend WithEvents DownLine_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents UpLigne_btn As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, so its handlers can update these
    ''' controls directly without Invoke. It raises nothing until it is enabled.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' DevComponents DoubleInput is a numeric editor whose value is a Double, unlike the plain
    ''' Label and TextBox fields declared alongside it.
    ''' </summary>
    Friend WithEvents TotalTVA_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' This grid's columns are also declared as fields further down, from IDLigne onward. Code can
    ''' refer to a column through its field rather than by a name string, so renaming a field
    ''' changes its identifier in code.
    ''' </summary>
    Friend WithEvents LigneArticles_Grid As System.Windows.Forms.DataGridView
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents tiers_Solde_DBL As DevComponents.Editors.DoubleInput
    ''' <summary>
    ''' These favourite buttons are standard WinForms buttons, while most command buttons on the
    ''' form are DevExpress SimpleButton controls. The two kinds expose different appearance
    ''' properties.
    ''' </summary>
    Friend WithEvents FAV_6_btn As System.Windows.Forms.Button
    Friend WithEvents FAV_4_btn As System.Windows.Forms.Button
    Friend WithEvents FAV_5_btn As System.Windows.Forms.Button
    Friend WithEvents FAV_3_btn As System.Windows.Forms.Button
    Friend WithEvents FAV_2_btn As System.Windows.Forms.Button
    Friend WithEvents FAV_1_btn As System.Windows.Forms.Button
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Exit_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents IdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nb_Ligne_lbl As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents total_av_remise_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Observation_txt As System.Windows.Forms.TextBox
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' There are twenty-five fields of type Pos_Butt.PosButt, numbered PosButt1 through PosButt25
    ''' with no gaps.
    ''' </summary>
    Friend WithEvents PosButt1 As Pos_Butt.PosButt
    Friend WithEvents PosButt2 As Pos_Butt.PosButt
    Friend WithEvents PosButt3 As Pos_Butt.PosButt
    Friend WithEvents PosButt4 As Pos_Butt.PosButt
    Friend WithEvents PosButt5 As Pos_Butt.PosButt
    Friend WithEvents PosButt6 As Pos_Butt.PosButt
    Friend WithEvents PosButt7 As Pos_Butt.PosButt
    Friend WithEvents PosButt8 As Pos_Butt.PosButt
    Friend WithEvents PosButt9 As Pos_Butt.PosButt
    Friend WithEvents PosButt10 As Pos_Butt.PosButt
    Friend WithEvents PosButt11 As Pos_Butt.PosButt
    Friend WithEvents PosButt12 As Pos_Butt.PosButt
    Friend WithEvents PosButt13 As Pos_Butt.PosButt
    Friend WithEvents PosButt14 As Pos_Butt.PosButt
    Friend WithEvents PosButt15 As Pos_Butt.PosButt
    Friend WithEvents PosButt16 As Pos_Butt.PosButt
    Friend WithEvents PosButt17 As Pos_Butt.PosButt
    Friend WithEvents PosButt18 As Pos_Butt.PosButt
    Friend WithEvents PosButt19 As Pos_Butt.PosButt
    Friend WithEvents PosButt20 As Pos_Butt.PosButt
    Friend WithEvents PosButt21 As Pos_Butt.PosButt
    Friend WithEvents PosButt22 As Pos_Butt.PosButt
    Friend WithEvents PosButt23 As Pos_Butt.PosButt
    Friend WithEvents PosButt24 As Pos_Butt.PosButt
    Friend WithEvents PosButt25 As Pos_Butt.PosButt
    Friend WithEvents NewProduct_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EditProduct_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ModePrix_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Clients_pnl As System.Windows.Forms.Panel
    Friend WithEvents Remise_dbl As DevComponents.Editors.DoubleInput
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents POSTiquetListe_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents echange_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Favoris_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Retour_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Vendeur_name_lbl As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The context menu declares a single item field. Its identifier contains accented letters,
    ''' which Visual Basic identifiers allow.
    ''' </summary>
    Friend WithEvents FavContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents LierÀUnProduitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Coulisage_btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents IDLigne As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FAV_7_btn As System.Windows.Forms.Button
    Friend WithEvents FAV_8_btn As System.Windows.Forms.Button
    ''' <summary>
    ''' The capital N in this name has no effect on lookups. Visual Basic identifiers are
    ''' case-insensitive, so FAV_9_btn and FAV_9_btN refer to the same field.
    ''' </summary>
    Friend WithEvents FAV_9_btN As System.Windows.Forms.Button
    Friend WithEvents FAV_10_btn As System.Windows.Forms.Button
    Friend WithEvents FAV_11_btn As System.Windows.Forms.Button
    Friend WithEvents FAV_12_btn As System.Windows.Forms.Button
    ''' <summary>
    ''' IDLigne and LigneID are separate text box columns despite their similar names. Each field
    ''' names its own column object.
    ''' </summary>
    Friend WithEvents LigneID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents to_update As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents num As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stockTailleID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_article As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeBarre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents reference As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents designation As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' DataGridViewDoubleInputColumn cells use DevComponents' numeric editor. By contrast, prix_u,
    ''' tva, ris and montant_ht are declared as plain text box columns.
    ''' </summary>
    Friend WithEvents quantite As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents UNITE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Poids As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents CARTON As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents Palette As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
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
    Friend WithEvents TTC As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents MONTANT_TVA As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    Friend WithEvents RIS_CHIFFRE As DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn
    ''' <summary>
    ''' In a DataGridViewComboBoxColumn, a cell value that matches none of the column's items raises
    ''' the grid's DataError event when the cell is formatted or painted.
    ''' </summary>
    Friend WithEvents preparer As System.Windows.Forms.DataGridViewComboBoxColumn
    ''' <summary>
    ''' The lot columns LOTID, LOTCODE, DATEPEREMP and DATEALERT are all text box columns, so their
    ''' cells are edited as free text rather than through a date or numeric editor.
    ''' </summary>
    Friend WithEvents LOTID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOTCODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATEPEREMP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATEALERT As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "Declarations des variables"

    ''' <summary>
    ''' StockTable is private and has no initializer, so it holds Nothing until something assigns
    ''' it. Reading rows or columns from it before that throws NullReferenceException.
    ''' </summary>
    Private StockTable As DataTable

    ' effet à utiliser pour la facturation

#End Region
End Class
