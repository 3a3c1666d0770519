' Stand-in for the outside Buttons control library, which no registry serves: a plain
' Windows Forms button that takes the theme settings the designers give it. It draws as an
' ordinary button; its Click is the button's own.
Public Class Buttons
    Inherits Button

    Enum Themes
        EmpressBar
        Longhorn
    End Enum

    Property ButtonTheme As Themes
    Property ThemeColor As Color
    Property ToggleColor As Color
    Property Transparency As Short
End Class
