' Stands in for DevExpress.LookAndFeel: skin settings are accepted and kept; controls draw in plain colours.
Namespace DevExpress.LookAndFeel
    Public Enum LookAndFeelStyle
        Skin
        UltraFlat
    End Enum

    Public Class UserLookAndFeel
        Public Property Style As LookAndFeelStyle
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property SkinName As String
        Public Property SkinMaskColor As Color
        Public Property SkinMaskColor2 As Color
    End Class
End Namespace
