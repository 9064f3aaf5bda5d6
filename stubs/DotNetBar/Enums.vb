' Stand-in for the DevComponents DotNetBar UI library, written from the program's callers.
' Enumerations: only the members the program names (plus a zero default where one is needed).
Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' Only Office2007 is defined here, while the library's own eDotNetBarStyle also has other
    ''' styles such as Office2003 and Office2010.
    ''' </summary>
    Public Enum eDotNetBarStyle
        Office2007
    End Enum

    Public Enum eButtonStyle
        [Default]
        ImageAndText
        TextOnlyAlways
    End Enum

    Public Enum eButtonColor
        [Default]
        Blue
        BlueOrb
        BlueWithBackground
        Flat
        Magenta
        MagentaWithBackground
        Office2007WithBackground
        Office2007WithBackgroundAlways
        Orange
        OrangeWithBackground
        Yellow
    End Enum

    Public Enum eCheckBoxStyle
        CheckBox
        RadioButton
    End Enum

    Public Enum eOrientation
        Horizontal
        Vertical
    End Enum

    Public Enum eImagePosition
        Left
        Right
        Top
        Bottom
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
        Far
    End Enum

    Public Enum eStyleBorderType
        None
        Solid
    End Enum

    Public Enum eBorderType
        None
        Etched
        Line
        RaisedInner
        SingleLine
    End Enum

    <Flags()>
    Public Enum eBorderSide
        None = 0
        Left = 1
        Right = 2
        Top = 4
        Bottom = 8
    End Enum

    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eTooltipColor
        [Default]
        Cyan = 5
        Gray = 13
        Lemon = 15
    End Enum

    Public Enum eHotTrackingStyle
        [Default]
        Image
    End Enum

    Public Enum eHorizontalItemsAlignment
        Left
        Center
        Right
    End Enum

    Public Enum eMenuVisibility
        VisibleIfRecentlyUsed
        VisibleAlways
    End Enum

    Public Enum eRibbonTabColor
        [Default]
        Green
        Orange
    End Enum

    Public Enum ePopupAnimation
        SystemDefault
        Fade
        Random
    End Enum

    Public Enum ePopupSide
        [Default]
        Bottom
        Top
    End Enum

    Public Enum eTitleImagePosition
        Left
        Center
        Right
    End Enum

    Public Enum eColorSchemePart
        None = 0
        BarDockedBorder = 4
        CategoryLabelText = 20
        PanelBackground = 45
        PanelBackground2 = 46
        PanelBorder = 47
        PanelText = 54
    End Enum

    ''' <summary>Keyboard shortcuts; the values are those of System.Windows.Forms.Keys.</summary>
    Public Enum eShortcut
        None = 0
        F1 = Keys.F1
        F2 = Keys.F2
        F3 = Keys.F3
        F4 = Keys.F4
        F5 = Keys.F5
        F6 = Keys.F6
        F7 = Keys.F7
        F8 = Keys.F8
        F9 = Keys.F9
        F10 = Keys.F10
        F11 = Keys.F11
        F12 = Keys.F12
        CtrlA = Keys.Control Or Keys.A
        CtrlD = Keys.Control Or Keys.D
        CtrlM = Keys.Control Or Keys.M
        CtrlN = Keys.Control Or Keys.N
        CtrlO = Keys.Control Or Keys.O
        CtrlP = Keys.Control Or Keys.P
        Ctrl1 = Keys.Control Or Keys.D1
        Ctrl2 = Keys.Control Or Keys.D2
        Ctrl3 = Keys.Control Or Keys.D3
        Ctrl4 = Keys.Control Or Keys.D4
        AltA = Keys.Alt Or Keys.A
        AltUpArrow = Keys.Alt Or Keys.Up
        AltDownArrow = Keys.Alt Or Keys.Down
        AltLeftArrow = Keys.Alt Or Keys.Left
        AltRightArrow = Keys.Alt Or Keys.Right
    End Enum

End Namespace

Namespace DevComponents.DotNetBar.Rendering
    Public Enum eOffice2007ColorScheme
        Blue
        Silver
        Black
    End Enum
End Namespace
