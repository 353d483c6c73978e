' Stand-in for DevComponents DotNetBar (not served by any registry): the enumerations that the
' program names. Values that only style the look are kept and not drawn.

Namespace DevComponents.DotNetBar
    ''' <summary>
    ''' Each enum declares only some of DotNetBar's members, numbered from zero in the order shown
    ''' here. The underlying integer of a member therefore need not equal the library's; for
    ''' example, eBarType has only StatusBar here, so StatusBar is 0.
    ''' </summary>
    Public Enum eBarType
        StatusBar
    End Enum
    Public Enum eBorderSide
        Bottom
        None
        Top
    End Enum
    Public Enum eBorderType
        Etched
        SingleLine
    End Enum
    Public Enum eButtonColor
        BlueWithBackground
        Office2007WithBackground
        OrangeWithBackground
    End Enum
    Public Enum eButtonStyle
        ImageAndText
        TextOnlyAlways
    End Enum
    Public Enum eColorSchemePart
        BarBackground
        BarBackground2
        BarDockedBorder
        ButtonText
        ItemText
        Item_MouseDownBackground
        Item_MouseDownBackground2
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
        ToolStripPanelGradientEnd
    End Enum
    Public Enum eCornerType
        Rounded
        Square
    End Enum
    Public Enum eDockSide
        Document
    End Enum
    Public Enum eDotNetBarStyle
        Office2007
        Office2010
        StyleManagerControlled
        VS2010
    End Enum
    Public Enum eDoubleClickBarBehavior
        Undock
    End Enum
    Public Enum eGrabHandleStyle
        Caption
        ResizeHandle
    End Enum
    Public Enum eHorizontalItemsAlignment
        Right
    End Enum
    Public Enum eHotTrackingStyle
        Image
    End Enum
    Public Enum eImagePosition
        Left
        Right
        Top
        Bottom
    End Enum
    Public Enum eItemAlignment
        Center
        Far
    End Enum
    Public Enum eOrientation
        Vertical
    End Enum
    Public Enum eRibbonTabGroupColor
        Magenta
    End Enum
    Public Enum eStyleBorderType
        Solid
    End Enum
    Public Enum eStyleTextAlignment
        Center
        Near
    End Enum
    Public Enum eSuperTabStyle
        Office2010BackstageBlue
    End Enum
    Public Enum eTooltipColor
        Lemon
        Office2010
    End Enum
    ''' <summary>Look and feel kept by StyleManager; the names are the btnScheme items' CommandParameter.</summary>
    Public Enum eStyle
        Office2007Blue
        Office2007Silver
        Office2007Black
        Office2007VistaGlass
        Office2010Blue
        Office2010Silver
        Office2010Black
        Windows7Blue
        Metro
    End Enum
    ''' <summary>Keyboard shortcuts; each value is its Keys combination.</summary>
    Public Enum eShortcut
        AltDown = Keys.Alt Or Keys.Down
        CtrlA = Keys.Control Or Keys.A
        CtrlB = Keys.Control Or Keys.B
        CtrlC = Keys.Control Or Keys.C
        CtrlD = Keys.Control Or Keys.D
        CtrlDel = Keys.Control Or Keys.Delete
        CtrlE = Keys.Control Or Keys.E
        CtrlEnter = Keys.Control Or Keys.Enter
        CtrlF = Keys.Control Or Keys.F
        CtrlF1 = Keys.Control Or Keys.F1
        CtrlI = Keys.Control Or Keys.I
        CtrlJ = Keys.Control Or Keys.J
        CtrlK = Keys.Control Or Keys.K
        CtrlL = Keys.Control Or Keys.L
        CtrlM = Keys.Control Or Keys.M
        CtrlN = Keys.Control Or Keys.N
        CtrlO = Keys.Control Or Keys.O
        CtrlP = Keys.Control Or Keys.P
        CtrlQ = Keys.Control Or Keys.Q
        CtrlR = Keys.Control Or Keys.R
        CtrlS = Keys.Control Or Keys.S
        CtrlT = Keys.Control Or Keys.T
        CtrlV = Keys.Control Or Keys.V
        CtrlW = Keys.Control Or Keys.W
        CtrlX = Keys.Control Or Keys.X
        CtrlY = Keys.Control Or Keys.Y
        CtrlZ = Keys.Control Or Keys.Z
        F2 = Keys.F2
    End Enum
End Namespace
