' Stands in for DevExpress.XtraTab: a Windows Forms TabControl whose pages can be hidden and shown again.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraTab
    ''' <summary>
    ''' This WinForms TabControl only holds the appearance objects and PaintStyleName; they change
    ''' no drawing. PageVisible = False removes the page from TabPages, unlike DevExpress, which
    ''' keeps hidden pages in the collection.
    ''' </summary>
    Public Class PageAppearance
        Public Sub New(Optional owner As Control = Nothing)
            PageClient = New AppearanceObject(owner)
        End Sub

        Public ReadOnly Property Header As New AppearanceObject()
        Public ReadOnly Property HeaderActive As New AppearanceObject()
        Public ReadOnly Property PageClient As AppearanceObject
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub

        Public Shadows ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property AppearancePage As New PageAppearance()
        Public Property PaintStyleName As String

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage
        Private owner As TabControl
        Private index As Integer

        Public Sub New()
            Appearance = New PageAppearance(Me)
        End Sub

        Public ReadOnly Property Appearance As PageAppearance
        Public Property Image As Image

        ''' <summary>False takes the page out of its tab control; True puts it back at its place.</summary>
        Public Property PageVisible As Boolean
            Get
                Return owner Is Nothing
            End Get
            Set(value As Boolean)
                If Not value AndAlso owner Is Nothing AndAlso TypeOf Parent Is TabControl Then
                    owner = DirectCast(Parent, TabControl)
                    index = owner.TabPages.IndexOf(Me)
                    owner.TabPages.Remove(Me)
                ElseIf value AndAlso owner IsNot Nothing Then
                    owner.TabPages.Insert(Math.Min(index, owner.TabPages.Count), Me)
                    owner = Nothing
                End If
            End Set
        End Property
    End Class
End Namespace
