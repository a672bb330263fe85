' Stands in for DevExpress.XtraEditors: each editor is the Windows Forms control it resembles.
Imports System.ComponentModel
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Enum LabelAutoSizeMode
        [Default]
        Vertical
    End Enum

    Public Class XtraForm
        Inherits Form

        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()

        Public Property BackgroundImageStore As Image
            Get
                Return BackgroundImage
            End Get
            Set(value As Image)
                BackgroundImage = value
            End Set
        End Property

        Public Property BackgroundImageLayoutStore As ImageLayout
            Get
                Return BackgroundImageLayout
            End Get
            Set(value As ImageLayout)
                BackgroundImageLayout = value
            End Set
        End Property
    End Class

    Public Class LabelControl
        Inherits Label
        Private normalFont As Font

        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        ''' <summary>
        ''' Only the hovered Font is applied when the mouse enters; hovered colours are ignored,
        ''' unlike DevExpress.
        ''' </summary>
        Public ReadOnly Property AppearanceHovered As New AppearanceObject()
        ''' <summary>
        ''' BorderStyle and AutoSizeMode are only stored: no border is drawn and Vertical does not
        ''' wrap the text, unlike DevExpress.
        ''' </summary>
        Public Shadows Property BorderStyle As BorderStyles
        Public Property AutoSizeMode As LabelAutoSizeMode

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            If AppearanceHovered.Font IsNot Nothing Then normalFont = Font : Font = AppearanceHovered.Font
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            If normalFont IsNot Nothing Then Font = normalFont : normalFont = Nothing
            MyBase.OnMouseLeave(e)
        End Sub
    End Class

    Public Class TextEdit
        Inherits TextBox

        Public Sub New()
            Properties = New RepositoryItem(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItem
        Public Event EditValueChanged As EventHandler
        Private _toolTip As String

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = value
                tips.SetToolTip(Me, value)
            End Set
        End Property

        ''' <summary>
        ''' EditValue reads back as the Text string, so an assigned number comes back as text;
        ''' DevExpress TextEdit keeps the assigned object.
        ''' </summary>
        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing OrElse IsDBNull(value), "", CStr(value))
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, e)
        End Sub
    End Class

    ''' <summary>A date picker that can also be empty (EditValue Nothing, Text "").</summary>
    Public Class DateEdit
        Inherits DateTimePicker
        Private empty As Boolean

        Public Sub New()
            Properties = New RepositoryItemDateEdit()
            SetEmpty(True)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemDateEdit

        Private Sub SetEmpty(value As Boolean)
            empty = value
            Format = If(value, DateTimePickerFormat.Custom, DateTimePickerFormat.Short)
            CustomFormat = " "
        End Sub

        Public Property DateTime As Date
            Get
                Return Value
            End Get
            Set(v As Date)
                Value = v
                SetEmpty(False)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return If(empty, Nothing, CObj(Value))
            End Get
            Set(v As Object)
                If v Is Nothing OrElse IsDBNull(v) Then
                    SetEmpty(True)
                ElseIf TypeOf v Is Date Then
                    DateTime = CDate(v)
                Else
                    Text = CStr(v)
                End If
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return If(empty, "", Value.ToShortDateString())
            End Get
            Set(v As String)
                Dim d As Date
                If Date.TryParse(v, d) Then DateTime = d Else SetEmpty(True)
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(e As EventArgs)
            If empty Then SetEmpty(False)
            MyBase.OnValueChanged(e)
        End Sub
    End Class

    Public Class CheckEdit
        Inherits CheckBox
    End Class

    Public Class ToggleSwitch
        Inherits CheckBox

        Public Property IsOn As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property
    End Class

    Public Class PictureEdit
        Inherits PictureBox

        Public Sub New()
            Properties = New RepositoryItemPictureEdit(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemPictureEdit

        Public Property EditValue As Object
            Get
                Return Image
            End Get
            Set(value As Object)
                ' A byte array gives no picture here, as TryCast yields Nothing; DevExpress
                ' PictureEdit also accepts image bytes.
                Image = TryCast(value, Image)
            End Set
        End Property
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class MarqueeProgressBarControl
        Inherits ProgressBar

        Public Sub New()
            Style = ProgressBarStyle.Marquee
        End Sub

        Public ReadOnly Property Properties As New RepositoryItem()
        Public Property EditValue As Object
    End Class
End Namespace
