' Stand-in for the MetroFramework control library, which the NuGet registry here does not serve:
' only the types and members that the program's designer files use, drawn with plain Windows Forms.
Namespace MetroFramework
    Public Enum MetroColorStyle
        [Default]
        Lime
        Brown
        Red
        Silver
        Green
    End Enum

    Public Enum MetroTileTextSize
        Medium
        Tall
    End Enum

    Public Enum MetroThemeStyle
        Light
        Dark
    End Enum

    Public Enum MetroLabelSize
        Medium
        Tall
    End Enum

    Friend Module MetroTheme
        Friend Function TextColor(theme As MetroThemeStyle) As Color
            Return If(theme = MetroThemeStyle.Dark, Color.WhiteSmoke, Color.Black)
        End Function
    End Module
End Namespace

Namespace MetroFramework.Forms
    ''' <summary>
    ''' A window whose Theme sets its colours: Dark is a dark window with light text.
    ''' </summary>
    Public Class MetroForm
        Inherits Form
        Private themeStyle As MetroThemeStyle

        Public Property Theme As MetroThemeStyle
            Get
                Return themeStyle
            End Get
            Set(value As MetroThemeStyle)
                themeStyle = value
                BackColor = If(value = MetroThemeStyle.Dark, Color.FromArgb(17, 17, 17), Color.White)
                ForeColor = TextColor(value)
            End Set
        End Property

        Public Sub New()
            Theme = MetroThemeStyle.Light
        End Sub
    End Class
End Namespace

Namespace MetroFramework.Controls
    ''' <summary>
    ''' A flat clickable tile: its Style gives the colour, its TileImage stands at the left.
    ''' </summary>
    Public Class MetroTile
        Inherits Button
        Private colorStyle As MetroColorStyle
        Private textSize As MetroTileTextSize

        Public Property UseSelectable As Boolean
        Public Property ActiveControl As Control

        Public Property Style As MetroColorStyle
            Get
                Return colorStyle
            End Get
            Set(value As MetroColorStyle)
                colorStyle = value
                BackColor = {Color.DeepSkyBlue, Color.LimeGreen, Color.Sienna, Color.Crimson, Color.Gray, Color.SeaGreen}(value)
            End Set
        End Property

        Public Property TileImage As Image
            Get
                Return Image
            End Get
            Set(value As Image)
                Image = value
            End Set
        End Property

        Public Property TileTextFontSize As MetroTileTextSize
            Get
                Return textSize
            End Get
            Set(value As MetroTileTextSize)
                textSize = value
                Font = New Font(Font.FontFamily, If(value = MetroTileTextSize.Tall, 12, 9))
            End Set
        End Property

        Public Sub New()
            FlatStyle = FlatStyle.Flat
            FlatAppearance.BorderSize = 0
            ForeColor = Color.White
            ImageAlign = ContentAlignment.MiddleLeft
            Style = MetroColorStyle.Default
            TileTextFontSize = MetroTileTextSize.Medium
        End Sub
    End Class

    ''' <summary>
    ''' A label whose FontSize sets its text size and whose Theme sets its text colour.
    ''' </summary>
    Public Class MetroLabel
        Inherits Label
        Private labelSize As MetroLabelSize
        Private themeStyle As MetroThemeStyle

        Public Property FontSize As MetroLabelSize
            Get
                Return labelSize
            End Get
            Set(value As MetroLabelSize)
                labelSize = value
                Font = New Font(Font.FontFamily, If(value = MetroLabelSize.Tall, 14, 11))
            End Set
        End Property

        Public Property Theme As MetroThemeStyle
            Get
                Return themeStyle
            End Get
            Set(value As MetroThemeStyle)
                themeStyle = value
                ForeColor = TextColor(value)
            End Set
        End Property

        Public Sub New()
            FontSize = MetroLabelSize.Medium
            Theme = MetroThemeStyle.Light
        End Sub
    End Class
End Namespace
