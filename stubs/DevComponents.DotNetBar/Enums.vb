' Stand-in for the style enums of DevComponents.DotNetBar (not served): the values the designers set.
Namespace DevComponents.DotNetBar
    ''' <summary>
    ''' Each enum here lists only the members the designers set, far fewer than DotNetBar's.
    ''' </summary>
    Public Enum eCornerType
        Square
    End Enum

    Public Enum eColorSchemePart
        None
        ItemText
        PanelBackground
        PanelBackground2
        PanelText
        PanelBorder
        MenuBackground
        ItemPressedBackground
        ItemCheckedBackground
        BarDockedBorder
        BarDockedBackground2
    End Enum

    Public Enum eBorderType
        None
        SingleLine
        RaisedInner
        Etched
    End Enum

    Public Enum eBorderSide
        None
    End Enum

    Public Enum eDotNetBarStyle
        Office2010
        Metro
    End Enum

    Public Enum eButtonColor
        BlueOrb
        OrangeWithBackground
    End Enum

    Public Enum eSplitterStyle
        Mozilla
    End Enum

    Public Enum eShortcut
        F2
    End Enum
End Namespace
