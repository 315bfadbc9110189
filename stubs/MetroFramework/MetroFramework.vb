' Stands in for the MetroFramework control library: only the enums and the style manager type
' that FastStrategicStart's designer files use.

Namespace MetroFramework

    Public Enum MetroColorStyle
        Black
        White
        Blue
    End Enum

    Public Enum MetroThemeStyle
        Light
        Dark
    End Enum

    Public Enum MetroLabelSize
        Small
        Medium
        Tall
    End Enum

    Public Enum MetroLabelWeight
        Light
        Regular
        Bold
    End Enum

    Public Enum MetroLinkSize
        Small
        Medium
        Tall
    End Enum

    Public Enum MetroLinkWeight
        Light
        Regular
        Bold
    End Enum

End Namespace

Namespace MetroFramework.Components

    Public Class MetroStyleManager
        Inherits System.ComponentModel.Component
    End Class

End Namespace
