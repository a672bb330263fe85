' Stands in for DevExpress.XtraEditors.Controls: editor look settings and editor buttons, accepted as given.
Namespace DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        [Default]
        NoBorder
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum

    Public Enum ButtonPredefines
        Combo
    End Enum

    Public Enum PictureSizeMode
        Clip
        Squeeze
    End Enum

    Public Class EditorButton
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public ReadOnly Property Kind As ButtonPredefines
    End Class
End Namespace
