' Stand-in for the DevComponents DotNetBar suite: the enums SelnoVex sets, with only the values it
' uses (and None, the unset border).

Public Enum eButtonColor
    Blue
    BlueWithBackground
    Orange
    OrangeWithBackground
    Magenta
    Yellow
End Enum

Public Enum eDotNetBarStyle
    Office2010
    StyleManagerControlled
End Enum

Public Enum eStyle
    Office2010Silver
End Enum

Public Enum eButtonTextAlignment
    Center
End Enum

Public Enum eColorSchemePart
    PanelBackground
    PanelBackground2
    PanelBorder
    PanelText
End Enum

Public Enum eBorderType
    None
    SingleLine
End Enum

Public Enum eCornerType
    Square
End Enum
