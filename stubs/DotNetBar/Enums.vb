' Stand-in for DevComponents.DotNetBar (not available here): the enumerations, with the values the
' program uses (and a first value where the property's default is another one).
Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' The stub's enums hold fewer members than DotNetBar's, so a member's number here need not
    ''' match the library's; only the member names carry over.
    ''' </summary>
    Public Enum eAlertAnimation
        None
        TopToBottom
    End Enum

    Public Enum eBackgroundImagePosition
        Stretch
        Tile
        BottomLeft
    End Enum

    Public Enum eBarType
        Toolbar
        StatusBar
    End Enum

    Public Enum eBorderType
        None
        RaisedInner
    End Enum

    Public Enum eButtonStyle
        [Default]
        ImageAndText
    End Enum

    Public Enum eColorSchemePart
        None
        BarBackground
        BarBackground2
        BarDockedBorder
        ItemText
        ItemPressedBackground
        ItemPressedBackground2
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum

    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eDotNetBarStyle
        Office2007
        Office2010
    End Enum

    Public Enum eGrabHandleStyle
        None
        ResizeHandle
    End Enum

    Public Enum eHorizontalItemsAlignment
        Left
        Right
    End Enum

    Public Enum eHotTrackingStyle
        [Default]
        Image
    End Enum

    Public Enum eImagePosition
        Left
        Top
    End Enum

    Public Enum eOrientation
        Horizontal
        Vertical
    End Enum

    Public Enum ePopupType
        Menu
        ToolBar
    End Enum

    Public Enum eRibbonTabGroupColor
        [Default]
        Magenta
    End Enum

    Public Enum eShortcut
        None
        F1
        CtrlA
        CtrlC
        CtrlV
        CtrlX
        CtrlY
        CtrlZ
        Del
        Ins
    End Enum

    Public Enum eSplitterStyle
        [Default]
        Office2007
    End Enum

    Public Enum eStyleBorderType
        None
        Solid
        [Double]
        Etched
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    Public Enum eTooltipColor
        [Default]
        Gray
        [System]
    End Enum

End Namespace
