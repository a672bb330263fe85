' Stands in for DevExpress.XtraEditors.SimpleButton: a Windows Forms Button.
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors
    Public Enum ImageLocation
        [Default]
        TopCenter
        BottomCenter
        MiddleCenter
        MiddleLeft
        MiddleRight
    End Enum

    Public Enum ImageAlignToText
        None
        TopCenter
    End Enum

    Friend Module ToolTips
        Friend ReadOnly tips As New ToolTip()
    End Module

    Public Class SimpleButton
        Inherits Button
        Private _imageLocation As ImageLocation
        Private _imageToTextAlignment As ImageAlignToText
        Private _toolTip As String

        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Property ButtonStyle As BorderStyles
        ''' <summary>
        ''' ToolTipTitle is only stored and never passed to the shared ToolTip, so no title shows,
        ''' unlike DevExpress.
        ''' </summary>
        Public Property ToolTipTitle As String
        Public Property ShowFocusRectangle As DefaultBoolean

        Protected Overrides ReadOnly Property ShowFocusCues As Boolean
            Get
                Return ShowFocusRectangle <> DefaultBoolean.False AndAlso MyBase.ShowFocusCues
            End Get
        End Property

        ''' <summary>False: a click leaves the focus where it was.</summary>
        Public Property AllowFocus As Boolean
            Get
                Return GetStyle(ControlStyles.Selectable)
            End Get
            Set(value As Boolean)
                SetStyle(ControlStyles.Selectable, value)
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = value
                tips.SetToolTip(Me, value)
            End Set
        End Property

        Public Property ImageLocation As ImageLocation
            Get
                Return _imageLocation
            End Get
            Set(value As ImageLocation)
                _imageLocation = value
                Select Case value
                    Case ImageLocation.TopCenter : TextImageRelation = TextImageRelation.ImageAboveText
                    Case ImageLocation.BottomCenter : TextImageRelation = TextImageRelation.TextAboveImage
                    Case ImageLocation.MiddleLeft : TextImageRelation = TextImageRelation.ImageBeforeText
                    Case ImageLocation.MiddleRight : TextImageRelation = TextImageRelation.TextBeforeImage
                    Case Else : TextImageRelation = TextImageRelation.Overlay
                End Select
            End Set
        End Property

        Public Property ImageToTextAlignment As ImageAlignToText
            Get
                Return _imageToTextAlignment
            End Get
            Set(value As ImageAlignToText)
                _imageToTextAlignment = value
                If value = ImageAlignToText.TopCenter Then TextImageRelation = TextImageRelation.ImageAboveText
            End Set
        End Property
    End Class
End Namespace
