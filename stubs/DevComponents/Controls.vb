' Stands in for DevComponents DotNetBar's plain controls: OfficeForm, LabelX, ExpandableSplitter
' and, in DotNetBar.Controls, TextBoxX, ComboBoxEx, DataGridViewX, DataGridViewDoubleInputColumn, Line.
Namespace DevComponents.DotNetBar
    ''' <summary>
    ''' This is a plain Form, with none of the Office-styled frame drawing that DotNetBar's
    ''' OfficeForm does.
    ''' </summary>
    Public Class OfficeForm
        Inherits Form
    End Class

    Public Class LabelX
        Inherits Label
        ''' <summary>
        ''' BackgroundStyle is an ElementStyle that nothing in this stub reads, so settings made on
        ''' it leave the label unchanged. DotNetBar's LabelX paints its background and border from
        ''' it.
        ''' </summary>
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    Public Class ExpandableSplitter
        Inherits Splitter
        ''' <summary>
        ''' ExpandableControl and all the colour properties are only stored. This splitter neither
        ''' collapses nor expands the control on click, and it does not paint with these colours, as
        ''' DotNetBar's ExpandableSplitter does.
        ''' </summary>
        Public Property ExpandableControl As Control
        Public Property Style As eSplitterStyle
        Public Property BackColor2 As Color
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property ExpandFillColor As Color
        Public Property ExpandFillColorSchemePart As eColorSchemePart
        Public Property ExpandLineColor As Color
        Public Property ExpandLineColorSchemePart As eColorSchemePart
        Public Property GripDarkColor As Color
        Public Property GripDarkColorSchemePart As eColorSchemePart
        Public Property GripLightColor As Color
        Public Property GripLightColorSchemePart As eColorSchemePart
        Public Property HotBackColor As Color
        Public Property HotBackColorSchemePart As eColorSchemePart
        Public Property HotBackColor2 As Color
        Public Property HotBackColor2SchemePart As eColorSchemePart
        Public Property HotExpandFillColor As Color
        Public Property HotExpandFillColorSchemePart As eColorSchemePart
        Public Property HotExpandLineColor As Color
        Public Property HotExpandLineColorSchemePart As eColorSchemePart
        Public Property HotGripDarkColor As Color
        Public Property HotGripDarkColorSchemePart As eColorSchemePart
        Public Property HotGripLightColor As Color
        Public Property HotGripLightColorSchemePart As eColorSchemePart
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    Public Class TextBoxX
        Inherits TextBox

        Private mWatermark As String = ""
        Private mWatermarkColor As Color = SystemColors.GrayText

        Public ReadOnly Property Border As New ElementStyle
        Public ReadOnly Property ButtonCustom As New Editors.InputButtonSettings
        Public ReadOnly Property ButtonCustom2 As New Editors.InputButtonSettings
        ''' <summary>
        ''' DisabledBackColor and PreventEnterBeep are only stored. A disabled box keeps the system
        ''' colour, and Enter is not silenced as it is in DotNetBar's TextBoxX.
        ''' </summary>
        Public Property DisabledBackColor As Color
        Public Property PreventEnterBeep As Boolean
        Public Property WatermarkBehavior As eWatermarkBehavior

        Public Property WatermarkText As String
            Get
                Return mWatermark
            End Get
            Set(value As String)
                mWatermark = If(value, "")
                Invalidate()
            End Set
        End Property

        Public Property WatermarkColor As Color
            Get
                Return mWatermarkColor
            End Get
            Set(value As Color)
                mWatermarkColor = value
                Invalidate()
            End Set
        End Property

        ' The watermark is drawn over the empty box after the box paints itself.
        Protected Overrides Sub WndProc(ByRef m As Message)
            MyBase.WndProc(m)
            If m.Msg = &HF AndAlso mWatermark <> "" AndAlso TextLength = 0 AndAlso
               (WatermarkBehavior = eWatermarkBehavior.HideNonEmpty OrElse Not Focused) Then
                Using g = CreateGraphics()
                    TextRenderer.DrawText(g, mWatermark, Font, ClientRectangle, mWatermarkColor, TextFormatFlags.Left Or TextFormatFlags.Top)
                End Using
            End If
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            MyBase.OnLostFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If TextLength = 0 Then Invalidate()
        End Sub
    End Class

    Public Class ComboBoxEx
        Inherits ComboBox
        ''' <summary>
        ''' Style is only stored, so the box keeps the standard ComboBox look.
        ''' </summary>
        Public Property Style As eDotNetBarStyle

        ' With an owner-drawn list the box draws its items' text itself.
        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            MyBase.OnDrawItem(e)
            If e.Index < 0 Then Return
            e.DrawBackground()
            TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            e.DrawFocusRectangle()
        End Sub
    End Class

    Public Class DataGridViewX
        Inherits DataGridView
        Public Property HighlightSelectedColumnHeaders As Boolean
        Public Property ScrollBarAppearance As eScrollBarAppearance

        ' As on .NET, a source that is no list (the callers' "") leaves the grid without rows; Mono's grid throws.
        Public Shadows Property DataSource As Object
            Get
                Return MyBase.DataSource
            End Get
            Set(value As Object)
                MyBase.DataSource = If(TypeOf value Is IList OrElse TypeOf value Is System.ComponentModel.IListSource, value, Nothing)
            End Set
        End Property

        Public Shadows ReadOnly Property Columns As ColumnCollection
            Get
                Return DirectCast(MyBase.Columns, ColumnCollection)
            End Get
        End Property

        Protected Overrides Function CreateColumnsInstance() As DataGridViewColumnCollection
            Return New ColumnCollection(Me)
        End Function

        ' As on .NET, Item(column name, row) finds the column in any case.
        Default Public Overloads Property Item(columnName As String, rowIndex As Integer) As DataGridViewCell
            Get
                Return MyBase.Item(Columns(columnName).Index, rowIndex)
            End Get
            Set(value As DataGridViewCell)
                MyBase.Item(Columns(columnName).Index, rowIndex) = value
            End Set
        End Property

        ' As on .NET, a column is found by its name in any case (Mono's lookup is case-sensitive).
        Public Class ColumnCollection
            Inherits DataGridViewColumnCollection

            Public Sub New(grid As DataGridView)
                MyBase.New(grid)
            End Sub

            Default Public Overloads ReadOnly Property Item(columnName As String) As DataGridViewColumn
                Get
                    For Each c As DataGridViewColumn In Me
                        If String.Equals(c.Name, columnName, StringComparison.OrdinalIgnoreCase) Then Return c
                    Next
                    Return Nothing
                End Get
            End Property
        End Class
    End Class

    Public Class DataGridViewDoubleInputColumn
        Inherits DataGridViewTextBoxColumn

        Public Sub New()
            CellTemplate = New DataGridViewDoubleInputCell()
        End Sub

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        ''' <summary>
        ''' Increment, InputHorizontalAlignment and the button settings are only stored. Cells are
        ''' edited in a plain text box, with no spin increment and no input buttons, unlike
        ''' DotNetBar's double-input column.
        ''' </summary>
        Public ReadOnly Property ButtonClear As New Editors.InputButtonSettings
        Public ReadOnly Property ButtonCustom As New Editors.InputButtonSettings
        Public ReadOnly Property ButtonCustom2 As New Editors.InputButtonSettings
        Public ReadOnly Property ButtonDropDown As New Editors.InputButtonSettings
        Public ReadOnly Property ButtonFreeText As New Editors.InputButtonSettings
        Public Property DisplayFormat As String = ""
        Public Property Increment As Double = 1
        Public Property InputHorizontalAlignment As Editors.eHorizontalAlignment
    End Class

    ' Shows its number with the column's DisplayFormat and reads typed numbers back.
    Public Class DataGridViewDoubleInputCell
        Inherits DataGridViewTextBoxCell

        Protected Overrides Function GetFormattedValue(value As Object, rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle,
                valueTypeConverter As System.ComponentModel.TypeConverter, formattedValueTypeConverter As System.ComponentModel.TypeConverter,
                context As DataGridViewDataErrorContexts) As Object
            Dim col = TryCast(OwningColumn, DataGridViewDoubleInputColumn)
            If col IsNot Nothing AndAlso col.DisplayFormat <> "" AndAlso value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso IsNumeric(value) Then
                Return CDbl(value).ToString(col.DisplayFormat)
            End If
            Return MyBase.GetFormattedValue(value, rowIndex, cellStyle, valueTypeConverter, formattedValueTypeConverter, context)
        End Function

        Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle,
                formattedValueTypeConverter As System.ComponentModel.TypeConverter, valueTypeConverter As System.ComponentModel.TypeConverter) As Object
            Dim v As Double
            If Not Editors.NumberText.TryParse(TryCast(formattedValue, String), v) Then
                Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
            End If
            Dim t = ValueType
            If t Is Nothing OrElse t Is GetType(Object) OrElse t Is GetType(String) Then Return v
            Return Convert.ChangeType(v, If(Nullable.GetUnderlyingType(t), t))
        End Function
    End Class

    ' Draws a line across its middle, along its longer side.
    Public Class Line
        Inherits Control

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using p As New Pen(ForeColor)
                If Width >= Height Then
                    e.Graphics.DrawLine(p, 0, Height \ 2, Width, Height \ 2)
                Else
                    e.Graphics.DrawLine(p, Width \ 2, 0, Width \ 2, Height)
                End If
            End Using
        End Sub
    End Class
End Namespace
