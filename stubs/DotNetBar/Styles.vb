' Stand-in for DevComponents DotNetBar: the background style and the enums that the designers set,
' with only the members they use.

Public Class BackgroundStyle
    Public Property CornerType As eCornerType
    Public Property TextAlignment As eStyleTextAlignment
End Class

Public Enum eCornerType
    Square
End Enum

Public Enum eStyleTextAlignment
    Center
End Enum

Public Enum eDotNetBarStyle
    Office2007
    Windows7
    StyleManagerControlled
End Enum

Public Enum eStyle
    Metro
End Enum

Public Enum eButtonColor
    OrangeWithBackground
End Enum

Public Enum eCheckBoxStyle
    CheckBox
    RadioButton
End Enum

Public Enum eTabStripAlignment
    Left
End Enum

Public Enum eSuperTabStyle
    Office2010BackstageBlue
End Enum

Namespace Controls

    Public Enum eWarningBoxColorScheme
        Yellow
    End Enum

End Namespace
