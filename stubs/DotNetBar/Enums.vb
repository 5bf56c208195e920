' Stand-in for DevComponents.DotNetBar: the enumerations the designers of 001_vellelor name.

Public Enum eColorSchemePart
    None
    BarBackground
    BarBackground2
    BarText
    ItemText
    ItemHotBackground
    ItemHotBackground2
    ItemHotBorder
    ItemHotText
    ItemPressedBackground
    ItemPressedBackground2
    ItemPressedBorder
    ItemPressedBorderBorder
    ItemPressedText
    ItemCheckedBackground
    ItemCheckedBackground2
    ItemCheckedBorderBorder
    ItemCheckedText
    PanelBackground
    PanelBackground2
    PanelBorder
    PanelText
    TabText
    TabTextActive
End Enum

<Flags()> Public Enum eBorderSide
    Left = 1
    Right = 2
    Top = 4
    Bottom = 8
    All = 15
End Enum

Public Enum eBorderType
    None = 0
    SingleLine = 1
End Enum

Public Enum eTabItemColor
    [Default]
End Enum

Public Enum eBackgroundImagePosition
    Center
    Tile
End Enum

Public Enum eTabLayoutType
    FixedWithNavigationBox
End Enum

Public Enum eTabStripStyle
    OneNote
    VS2005
    RoundHeader
End Enum

Public Enum eTabStripAlignment
    Top
    Bottom
End Enum

''' <summary>
''' Only the shortcuts named here exist in this stub, unlike DotNetBar, whose eShortcut enumeration
''' lists many more keys.
''' </summary>
Public Enum eShortcut
    None
    F1
    CtrlA
    CtrlC
    CtrlV
    CtrlX
    CtrlZ
    Del
    Ins
End Enum

Public Enum eDotNetBarStyle
    Office2003
End Enum

Public Enum eButtonStyle
    ImageAndText
End Enum
