' Stands in for DevComponents DotNetBar: look settings (ElementStyle, StyleManager, Metro colours).
' They are kept as set; the controls draw with plain Windows Forms colours.
Namespace DevComponents.DotNetBar
    Public Class ElementStyle
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property BackColor As Color
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property TextColor As Color
        Public Property TextAlignment As eStyleTextAlignment
        Public Property BorderColor As Color
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property PaddingTop As Integer
        Public Property PaddingBottom As Integer
        Public Property PaddingRight As Integer
    End Class

    Public Class StyleManager
        Inherits System.ComponentModel.Component
        ''' <summary>
        ''' ManagerStyle is only stored here, whereas setting it on DotNetBar's StyleManager
        ''' restyles every DotNetBar control in the application.
        ''' </summary>
        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables
    Public Structure MetroColorGeneratorParameters
        Public ReadOnly CanvasColor As Color
        Public ReadOnly BaseColor As Color
        Public Sub New(canvasColor As Color, baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub
    End Structure
End Namespace
