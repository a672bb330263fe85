' Stands in for DevExpress.XtraGrid: GridControl shows its DataSource through its MainView, a DataGridView.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid
    ''' <summary>
    ''' GridControl passes its data source to whichever view is MainView. GridView, once attached,
    ''' adds a WinForms DataGridView and a hidden find box to the control, and its options write
    ''' straight to those two controls.
    ''' </summary>
    Public Class GridControl
        Inherits Panel
        Implements ISupportInitialize
        Private _mainView As BaseView
        Private _dataSource As Object

        Public ReadOnly Property ViewCollection As New List(Of BaseView)

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                _mainView = value
                value.GridControl = Me
                value.SetDataSource(_dataSource)
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                _mainView?.SetDataSource(value)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public MustOverride Property GridControl As GridControl
        Friend MustOverride Sub SetDataSource(value As Object)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Class GridOptionsBehavior
        Private ReadOnly grid As DataGridView

        Friend Sub New(grid As DataGridView)
            Me.grid = grid
        End Sub

        ''' <summary>
        ''' These two are only stored. The DataGridView keeps adding and deleting rows off whatever
        ''' they hold, unlike DevExpress, where they govern both.
        ''' </summary>
        Public Property AllowAddRows As DefaultBoolean
        Public Property AllowDeleteRows As DefaultBoolean

        Public Property Editable As Boolean
            Get
                Return Not grid.ReadOnly
            End Get
            Set(value As Boolean)
                grid.ReadOnly = Not value
            End Set
        End Property
    End Class

    Public Class GridOptionsFind
        Private ReadOnly box As TextBox

        Friend Sub New(box As TextBox)
            Me.box = box
        End Sub

        Public Property AlwaysVisible As Boolean
            Get
                Return box.Visible
            End Get
            Set(value As Boolean)
                box.Visible = value
            End Set
        End Property
    End Class

    Public Class GridView
        Inherits BaseView
        Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False, .BackgroundColor = Color.White}
        Private ReadOnly findBox As New TextBox With {.Dock = DockStyle.Top, .Visible = False}
        Private _gridControl As GridControl

        Public Sub New()
            OptionsBehavior = New GridOptionsBehavior(grid)
            OptionsFind = New GridOptionsFind(findBox)
            AddHandler findBox.TextChanged, Sub() ApplyFind()
        End Sub

        Public ReadOnly Property OptionsBehavior As GridOptionsBehavior
        Public ReadOnly Property OptionsFind As GridOptionsFind

        Public Overrides Property GridControl As GridControl
            Get
                Return _gridControl
            End Get
            Set(value As GridControl)
                _gridControl = value
                If grid.Parent IsNot value Then value.Controls.Add(grid) : value.Controls.Add(findBox)
            End Set
        End Property

        Friend Overrides Sub SetDataSource(value As Object)
            grid.DataSource = value
            ApplyFind()
        End Sub

        ''' <summary>The find box keeps the rows where some column holds its text.</summary>
        Private Sub ApplyFind()
            Dim dt = TryCast(grid.DataSource, DataTable)
            ' Only a DataTable source is filtered, and the whole find text is matched as one
            ' substring, without the per-word matching of DevExpress's find panel.
            If dt Is Nothing Then Return
            Dim t = Text.RegularExpressions.Regex.Replace(findBox.Text.Replace("'", "''"), "[\[\]*%]", "[$0]")
            dt.DefaultView.RowFilter = If(t = "", "", String.Join(" OR ", dt.Columns.Cast(Of DataColumn).Select(
                Function(c) $"CONVERT([{c.ColumnName}], 'System.String') LIKE '%{t}%'")))
        End Sub

        Public ReadOnly Property Columns As DataGridViewColumnCollection
            Get
                Return grid.Columns
            End Get
        End Property

        Public ReadOnly Property RowCount As Integer
            Get
                Return grid.RowCount
            End Get
        End Property

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return grid.CurrentRow?.Cells(fieldName).Value
        End Function

        ''' <summary>The data item of the focused row (a DataRowView for a DataTable source).</summary>
        Public Function GetFocusedRow() As Object
            Return grid.CurrentRow?.DataBoundItem
        End Function
    End Class
End Namespace
