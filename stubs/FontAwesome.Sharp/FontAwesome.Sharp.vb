' Stand-in for FontAwesome.Sharp (FontAwesome.Sharp.dll), which no package registry serves.
' IconButton is a Button that accepts the icon properties; the stand-in has no icon font, so the
' button shows its text only. Only the members FreightUI uses are here.

Namespace FontAwesome.Sharp

    ''' <summary>An icon of the icon font (designer files also set icons by number).</summary>
    Public Enum IconChar
        None = 0
        MoneyBill
        List
        FileInvoice
        Fax
    End Enum

    ''' <summary>The icon font style to draw with.</summary>
    Public Enum IconFont
        Auto = 0
    End Enum

    ''' <summary>A Button with an icon from the icon font.</summary>
    Public Class IconButton
        Inherits Button

        Public Property IconChar As IconChar = IconChar.None
        Public Property IconColor As Color = Color.Black
        Public Property IconFont As IconFont = IconFont.Auto
        Public Property IconSize As Integer = 48
    End Class

End Namespace
