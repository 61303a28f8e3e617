' Stand-in for the MaterialSkin library (not served by any registry here): the skin manager, its
' colour scheme and the two Material controls ColourDock's forms use, with only the members they call.
Namespace MaterialSkin

    Public Enum MouseState
        HOVER
        DOWN
        OUT
    End Enum

    ''' <summary>Colours as 0xRRGGBB.</summary>
    Public Enum Primary
        Grey100 = &HF5F5F5
        Grey500 = &H9E9E9E
        Grey700 = &H616161
        Grey800 = &H424242
        Grey900 = &H212121
    End Enum

    Public Enum Accent
        White = &HFFFFFF
    End Enum

    Public Enum TextShade
        WHITE = &HFFFFFF
        BLACK = &H212121
    End Enum

    Public Class ColorScheme
        Public ReadOnly PrimaryColor, DarkPrimaryColor, LightPrimaryColor, AccentColor, TextColor As Color

        Public Sub New(primary As Primary, darkPrimary As Primary, lightPrimary As Primary, accent As Accent, textShade As TextShade)
            PrimaryColor = ToColor(primary)
            DarkPrimaryColor = ToColor(darkPrimary)
            LightPrimaryColor = ToColor(lightPrimary)
            AccentColor = ToColor(accent)
            TextColor = ToColor(textShade)
        End Sub

        Private Shared Function ToColor(rgb As Integer) As Color
            Return Color.FromArgb(255, Color.FromArgb(rgb))
        End Function
    End Class

    ''' <summary>One manager for the whole program: its Theme colours the text of every Material control.</summary>
    Public Class MaterialSkinManager
        Public Enum Themes
            LIGHT
            DARK
        End Enum

        Public Shared ReadOnly Instance As New MaterialSkinManager()
        Private ReadOnly skinned As New List(Of Control)
        Private themeValue As Themes = Themes.LIGHT
        Public ColorScheme As ColorScheme

        Public Property Theme As Themes
            Get
                Return themeValue
            End Get
            Set(value As Themes)
                ' Setting Theme here only recolours the text of registered controls;
                ' MaterialSkin's Theme also repaints the forms it manages.
                themeValue = value
                For Each c In skinned
                    Paint(c)
                Next
            End Set
        End Property

        Friend Sub Add(c As Control)
            skinned.Add(c)
            Paint(c)
        End Sub

        Private Sub Paint(c As Control)
            c.ForeColor = If(themeValue = Themes.DARK, Color.White, Color.FromArgb(222, 0, 0, 0))
        End Sub
    End Class
End Namespace

Namespace MaterialSkin.Controls

    Public Class MaterialCheckBox
        Inherits CheckBox
        ''' <summary>
        ''' In both controls these only hold values. In MaterialSkin they drive the Material drawing
        ''' and ripple, while here the controls draw as plain Windows Forms ones.
        ''' </summary>
        Public Property Depth As Integer
        Public Property MouseLocation As Point
        Public Property MouseState As MouseState
        Public Property Ripple As Boolean

        Public Sub New()
            MaterialSkinManager.Instance.Add(Me)
        End Sub
    End Class

    Public Class MaterialRadioButton
        Inherits RadioButton
        Public Property Depth As Integer
        Public Property MouseLocation As Point
        Public Property MouseState As MouseState
        Public Property Ripple As Boolean

        Public Sub New()
            MaterialSkinManager.Instance.Add(Me)
        End Sub
    End Class
End Namespace
