' Partial declaration of a DevExpress XtraForm subclass that adds the designer's component
' container and one DataTable field to the class.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing.Graphics
Imports System.Runtime.InteropServices
Imports System.Data.SqlClient
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ComptoirPOSForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    ''' <summary>
    ''' Starts as Nothing, so any code that reads it must run after it has been assigned a table.
    ''' </summary>
    Private StockTable As DataTable
End Class
