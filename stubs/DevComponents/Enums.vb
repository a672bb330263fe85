' Stands in for DevComponents DotNetBar: the enumerations its callers name.
Namespace DevComponents.DotNetBar
    Public Enum eCornerType
        Square
        Rectangular
        Rounded
    End Enum

    ' Each value is the Keys combination that triggers it.
    Public Enum eShortcut
        None = 0
        F1 = Keys.F1
        F2 = Keys.F2
        F3 = Keys.F3
        F4 = Keys.F4
        F5 = Keys.F5
        F7 = Keys.F7
        F9 = Keys.F9
        F10 = Keys.F10
        F11 = Keys.F11
        Del = Keys.Delete
        CtrlD = Keys.Control Or Keys.D
    End Enum

    Public Enum eStyleBorderType
        None
        Solid
        Dotted
        [Double]
    End Enum

    Public Enum eDotNetBarStyle
        Office2000
        OfficeXP
        Office2003
        VS2005
        Office2007
        Office2010
        Metro
        StyleManager
        StyleManagerControlled
    End Enum

    Public Enum eButtonStyle
        [Default]
        ImageAndText
    End Enum

    Public Enum eImagePosition
        Left
        Top
    End Enum

    Public Enum eButtonColor
        Flat
        BlueOrb
        BlueWithBackground
        Fuchsia
        Magenta
        MagentaWithBackground
        Office2007WithBackground
        Orange
        OrangeWithBackground
    End Enum

    Public Enum eColorSchemePart
        None
        BarBackground
        BarBackground2
        BarCaptionText
        BarDockedBorder
        ButtonPressedBorder
        Item
        ItemText
        PanelBackground
        PanelBorder
        ProgressBarText
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    Public Enum eButtonTextAlignment
        Center
        Left
    End Enum

    Public Enum eMenuVisibility
        VisibleAlways
    End Enum

    Public Enum eDockSide
        Top
        Bottom
        Document
    End Enum

    Public Enum eWatermarkBehavior
        HideNonFocused
        HideNonEmpty
    End Enum

    Public Enum eItemAlignment
        Near
        Far
    End Enum

    Public Enum eStyle
        Office2007Blue
    End Enum

    Public Enum eSplitterStyle
        Office2010
    End Enum

    Public Enum eScrollBarAppearance
        [Default]
    End Enum
End Namespace

Namespace DevComponents.Editors
    Public Enum eHorizontalAlignment
        Left
        Center
    End Enum

    Public Enum eInputFieldNavigation
        [Default]
        None
    End Enum
End Namespace
