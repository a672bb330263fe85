' Stands in for DevComponents DotNetBar.Keyboard: a keyboard is a list of layouts, a linear layout
' places its keys in rows (1 unit between keys, AddLine starts a row under the shortest key).
Namespace DevComponents.DotNetBar.Keyboard
    Public Class Key
        Public ReadOnly Property Caption As String
        Public ReadOnly Property Info As String
        Public ReadOnly Property Hint As String
        Public ReadOnly Property Bounds As Rectangle

        Public Sub New(caption As String, info As String, hint As String, bounds As Rectangle)
            Me.Caption = caption
            Me.Info = If(info, caption)
            Me.Hint = hint
            Me.Bounds = bounds
        End Sub
    End Class

    Public MustInherit Class KeyboardLayout
        Public ReadOnly Property Keys As New List(Of Key)
    End Class

    Public Class LinearKeyboardLayout
        Inherits KeyboardLayout

        Private mX, mY, mRow As Integer

        Public Sub AddKey(caption As String, info As String, hint As String, width As Integer, height As Integer)
            Keys.Add(New Key(caption, info, hint, New Rectangle(mX, mY, width, height)))
            mX += width + 1
            mRow = If(mRow = 0, height, Math.Min(mRow, height))
        End Sub

        Public Sub AddSpace(width As Integer)
            mX += width
        End Sub

        Public Sub AddLine()
            mY += mRow + 1
            mX = 0
            mRow = 0
        End Sub
    End Class

    Public Class Keyboard
        Public ReadOnly Property Layouts As New List(Of KeyboardLayout)
    End Class

    ''' <summary>
    ''' Its settings are only stored, and this stub never shows a keyboard, while DotNetBar's
    ''' TouchKeyboard opens an on-screen keyboard.
    ''' </summary>
    Public Class TouchKeyboard
        Inherits System.ComponentModel.Component
        Public Property Location As Point
        Public Property Size As Size
        Public Property FloatingLocation As Point
        Public Property FloatingSize As Size
        Public Property Text As String = ""
    End Class
End Namespace
