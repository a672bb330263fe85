' Stands in for DevComponents DotNetBar's DevComponents.Editors: DoubleInput and IntegerInput
' (a TextBox holding a number), their button and colour settings, and ComboItem.
Imports System.Globalization

Namespace DevComponents.Editors
    Friend Module NumberText
        ' Reads a number typed with the current culture, or with "." or "," as decimal mark.
        Function TryParse(s As String, ByRef v As Double) As Boolean
            If s Is Nothing Then Return False
            s = s.Trim()
            If s = "" Then Return False
            Return Double.TryParse(s, NumberStyles.Number, CultureInfo.CurrentCulture, v) OrElse
                   Double.TryParse(s.Replace(" ", "").Replace(ChrW(160), "").Replace(",", "."), NumberStyles.Float, CultureInfo.InvariantCulture, v)
        End Function
    End Module

    ' Settings of an input's side button (calculator, clear, free text …); the stand-in shows none.
    Public Class InputButtonSettings
        Public Property Tooltip As String = ""
        Public Property Shortcut As DotNetBar.eShortcut
    End Class

    Public Class InputColors
        Public Property Highlight As Color
        Public Property HighlightText As Color
    End Class

    Public Class ComboItem
        Public Property Text As String = ""
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ' The number is edited as text: each change of the text that reads as a number sets the value and
    ' raises ValueChanged; on leaving, the text shows the value again in its display format.
    Public MustInherit Class NumericInputBase
        Inherits TextBox
        Implements System.ComponentModel.ISupportInitialize

        Private mNumber As Double
        Private mShowing As Boolean
        Private mInit As Boolean

        Public Event ValueChanged As EventHandler

        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property ButtonCalculator As New InputButtonSettings
        Public ReadOnly Property ButtonClear As New InputButtonSettings
        Public ReadOnly Property ButtonCustom As New InputButtonSettings
        Public ReadOnly Property ButtonCustom2 As New InputButtonSettings
        Public ReadOnly Property ButtonDropDown As New InputButtonSettings
        Public ReadOnly Property ButtonFreeText As New InputButtonSettings
        Public Property AllowEmptyState As Boolean = True

        Protected MustOverride Function Shown(v As Double) As String
        Protected MustOverride Function Fit(v As Double) As Double

        Protected Sub New()
            ShowNumber()
        End Sub

        Protected Property Number As Double
            Get
                Return mNumber
            End Get
            Set(value As Double)
                SetNumber(value)
                ShowNumber()
            End Set
        End Property

        Private Sub SetNumber(v As Double)
            v = Fit(v)
            If v = mNumber Then Return
            mNumber = v
            If Not mInit Then RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Sub ShowNumber()
            mShowing = True
            Text = Shown(mNumber)
            mShowing = False
        End Sub

        Protected Sub StepBy(d As Double)
            If [ReadOnly] Then Return
            Number = mNumber + d
            SelectAll()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If mShowing Then Return
            Dim v As Double
            ' Clearing the text sets the value to 0, and AllowEmptyState is never read; in
            ' DotNetBar an input with AllowEmptyState True can be left empty instead.
            If Text.Trim() = "" Then
                SetNumber(0)
            ElseIf TryParse(Text, v) Then
                SetNumber(v)
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar) OrElse "+-".Contains(e.KeyChar) Then Return
            If Decimals AndAlso ".,".Contains(e.KeyChar) Then Return
            e.Handled = True
        End Sub

        Protected Overridable ReadOnly Property Decimals As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            SelectAll()
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e)
            ShowNumber()
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            mInit = True
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            mInit = False
        End Sub
    End Class

    Public Class IntegerInput
        Inherits NumericInputBase

        Public Property Value As Integer
            Get
                Return CInt(Number)
            End Get
            Set(value As Integer)
                Number = value
            End Set
        End Property

        Protected Overrides Function Shown(v As Double) As String
            Return v.ToString("0")
        End Function

        Protected Overrides Function Fit(v As Double) As Double
            Return Math.Round(Math.Max(Integer.MinValue, Math.Min(Integer.MaxValue, v)))
        End Function
    End Class

    Public Class DoubleInput
        Inherits NumericInputBase

        Private mFormat As String = ""
        Private mSpin As List(Of Button)
        Private mFocusBack As Color

        Public Property MinValue As Double = Double.MinValue
        Public Property MaxValue As Double = Double.MaxValue
        Public Property Increment As Double = 1
        ''' <summary>
        ''' Colors, DisabledBackColor and DisabledForeColor are only stored here; DotNetBar's
        ''' DoubleInput draws its highlight and disabled states with them.
        ''' </summary>
        Public ReadOnly Property Colors As New InputColors
        Public Property DisabledBackColor As Color
        Public Property DisabledForeColor As Color
        Public Property FieldNavigation As eInputFieldNavigation
        Public Property FocusHighlightEnabled As Boolean
        Public Property FocusHighlightColor As Color

        Public Property Value As Double
            Get
                Return Number
            End Get
            Set(value As Double)
                Number = value
            End Set
        End Property

        Public Property DisplayFormat As String
            Get
                Return mFormat
            End Get
            Set(value As String)
                mFormat = If(value, "")
                If Not Focused Then ShowNumber()
            End Set
        End Property

        Public Property IsInputReadOnly As Boolean
            Get
                Return [ReadOnly]
            End Get
            Set(value As Boolean)
                [ReadOnly] = value
            End Set
        End Property

        Public Property InputHorizontalAlignment As eHorizontalAlignment
            Get
                Return If(TextAlign = HorizontalAlignment.Center, eHorizontalAlignment.Center, eHorizontalAlignment.Left)
            End Get
            Set(value As eHorizontalAlignment)
                TextAlign = If(value = eHorizontalAlignment.Center, HorizontalAlignment.Center, HorizontalAlignment.Left)
            End Set
        End Property

        ' Up and down buttons at the right edge step the value by Increment, as the arrow keys do.
        Public Property ShowUpDown As Boolean
            Get
                Return mSpin IsNot Nothing AndAlso mSpin(0).Visible
            End Get
            Set(value As Boolean)
                If value AndAlso mSpin Is Nothing Then
                    mSpin = New List(Of Button)
                    For Each s In {1, -1}
                        Dim d = s
                        Dim b As New Button() With {.Width = 14, .Dock = DockStyle.Right, .TabStop = False}
                        AddHandler b.Paint, Sub(o, e) ControlPaint.DrawScrollButton(e.Graphics, b.ClientRectangle, If(d > 0, ScrollButton.Up, ScrollButton.Down), ButtonState.Normal)
                        AddHandler b.Click, Sub() StepBy(d * Increment)
                        mSpin.Add(b)
                        Controls.Add(b)
                    Next
                End If
                If mSpin IsNot Nothing Then mSpin.ForEach(Sub(b) b.Visible = value)
            End Set
        End Property

        Protected Overrides ReadOnly Property Decimals As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overrides Function Shown(v As Double) As String
            Return If(mFormat = "", v.ToString(), v.ToString(mFormat))
        End Function

        Protected Overrides Function Fit(v As Double) As Double
            Return Math.Max(MinValue, Math.Min(MaxValue, v))
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled OrElse (e.KeyCode <> Keys.Up AndAlso e.KeyCode <> Keys.Down) Then Return
            StepBy(If(e.KeyCode = Keys.Up, Increment, -Increment))
            e.Handled = True
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            If Not FocusHighlightEnabled Then Return
            mFocusBack = BackColor
            BackColor = FocusHighlightColor
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e)
            If FocusHighlightEnabled AndAlso Not mFocusBack.IsEmpty Then BackColor = mFocusBack
        End Sub
    End Class
End Namespace
