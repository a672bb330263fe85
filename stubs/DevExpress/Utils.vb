' Stands in for DevExpress.Utils: appearance settings applied as plain colours, fonts and alignment of the control.
Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum HorzAlignment
        [Default]
        Center
    End Enum

    ''' <summary>
    ''' The Use flags are never read, and setting a font or colour on an AppearanceObject applies it
    ''' to its owner at once; DevExpress applies it only where the matching flag is true.
    ''' </summary>
    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
    End Class

    Public Class TextOptions
        Private ReadOnly owner As Control
        Private _hAlignment As HorzAlignment

        Public Sub New(owner As Control)
            Me.owner = owner
        End Sub

        Public Property HAlignment As HorzAlignment
            Get
                Return _hAlignment
            End Get
            Set(value As HorzAlignment)
                _hAlignment = value
                If TypeOf owner Is Label AndAlso value = HorzAlignment.Center Then DirectCast(owner, Label).TextAlign = ContentAlignment.MiddleCenter
            End Set
        End Property
    End Class

    Public Class AppearanceObject
        Private ReadOnly owner As Control
        Private _font As Font
        Private _foreColor, _backColor As Color

        Public Sub New(Optional owner As Control = Nothing)
            Me.owner = owner
            TextOptions = New TextOptions(owner)
        End Sub

        Public ReadOnly Property Options As New AppearanceOptions()
        Public ReadOnly Property TextOptions As TextOptions
        Public Property BackColor2 As Color
        Public Property BorderColor As Color

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                If owner IsNot Nothing Then owner.Font = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value
                If owner IsNot Nothing Then owner.ForeColor = value
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                If owner IsNot Nothing Then owner.BackColor = value
            End Set
        End Property
    End Class
End Namespace
