' Stand-in for DevComponents DotNetBar's style enums: the values the program's designers and code name,
' at the vendor's numbers where the program casts numbers to them (CType(3, eButtonColor), CType(9, eDotNetBarStyle)).
Namespace DevComponents.DotNetBar

    ' Colour table of a ButtonX.
    Public Enum eButtonColor
        BlueWithBackground = 1
        OrangeWithBackground = 3
        Magenta = 4
        Office2007WithBackground = 6
        Flat = 8
    End Enum

    ' Visual style of a control (ButtonX.Style, PanelEx.ColorSchemeStyle).
    Public Enum eDotNetBarStyle
        VS2005 = 3
        Office2010 = 5
        StyleManagerControlled = 7
        Metro = 8
        OfficeMobile2014 = 9
        VS2010 = 10
    End Enum

    ' Which colour of the scheme a ColorEx stands for; None: its own Color (or the control's).
    Public Enum eColorSchemePart
        None
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum

    ' Border of an ItemStyle.
    Public Enum eBorderType
        None
        SingleLine
    End Enum

    ' Application-wide style of a StyleManager.
    Public Enum eStyle
        Office2007Blue
        Office2007Silver
        Office2007Black
        Office2007VistaGlass
        Office2010Silver
        Office2010Blue
        Office2010Black
        Windows7Blue
        VisualStudio2010Blue
        Metro
        VisualStudio2012Light
        VisualStudio2012Dark
        OfficeMobile2014
        Office2016
    End Enum

End Namespace
