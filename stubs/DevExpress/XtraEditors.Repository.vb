' Stands in for DevExpress.XtraEditors.Repository: the Properties object of the editors.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItem
        Implements ISupportInitialize

        Public Sub New(Optional owner As Control = Nothing)
            Appearance = New AppearanceObject(owner)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public Property BorderStyle As BorderStyles
        Public Property AllowFocused As Boolean = True

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItem

        Public ReadOnly Property Buttons As New List(Of EditorButton)
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit

        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemButtonEdit()
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Private ReadOnly owner As PictureBox
        Private _sizeMode As PictureSizeMode

        Public Sub New(owner As PictureBox)
            MyBase.New(owner)
            Me.owner = owner
        End Sub

        Public Property ShowMenu As Boolean = True

        ''' <summary>Squeeze fits the picture in the box; Clip shows it as it is.</summary>
        Public Property SizeMode As PictureSizeMode
            Get
                Return _sizeMode
            End Get
            Set(value As PictureSizeMode)
                _sizeMode = value
                ' Zoom also enlarges a picture smaller than the box, which DevExpress Squeeze
                ' leaves at its own size.
                owner.SizeMode = If(value = PictureSizeMode.Squeeze, PictureBoxSizeMode.Zoom, PictureBoxSizeMode.Normal)
            End Set
        End Property
    End Class
End Namespace
