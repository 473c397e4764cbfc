' Stand-in for the enumerations of the DevComponents DotNetBar suite: only the members that
' GaldaRel's forms name.
Namespace DevComponents.DotNetBar
    Public Enum eStyle
        Office2010Silver
    End Enum

    Public Enum eButtonColor
        OrangeWithBackground
        BlueWithBackground
    End Enum

    ''' <summary>
    ''' Only four styles are defined here, while the DotNetBar library's enumeration also has
    ''' others, such as OfficeXP and Office2003.
    ''' </summary>
    Public Enum eDotNetBarStyle
        Office2007
        Office2010
        Windows7
        StyleManagerControlled
    End Enum

    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eStyleBorderType
        None
        Solid
        [Single]
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    Public Enum eColorSchemePart
        None
        PanelText
        PanelBorder
        ItemText
        BarDockedBorder
    End Enum

    Public Enum eTitleImagePosition
        Center
    End Enum

    Public Enum eHotTrackingStyle
        None
        Bar
    End Enum

    Public Enum eButtonDisplayPosition
        Left
    End Enum
End Namespace
