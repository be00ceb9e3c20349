' Stand-in for the MaterialSkin library's colour schemes, palette enums and skin manager.
Imports System.Collections.Generic

Namespace MaterialSkin

    Public Enum Primary
        BlueGrey200 = &HB0BEC5
        BlueGrey800 = &H37474F
        BlueGrey900 = &H263238
        Teal200 = &H80CBC4
        Teal700 = &H796B
        Teal800 = &H695C
        Indigo200 = &H9FA8DA
        Indigo500 = &H3F51B5
        Indigo700 = &H303F9F
    End Enum

    Public Enum Accent
        LightBlue200 = &H40C4FF
        DeepOrange200 = &HFF6E40
        Pink200 = &HFF4081
    End Enum

    Public Enum TextShade
        WHITE = &HFFFFFF
        BLACK = &H212121
    End Enum

    Public Enum MouseState
        HOVER
        DOWN
        OUT
    End Enum

    Public Class ColorScheme
        Public ReadOnly Property PrimaryColor As Color
        Public ReadOnly Property DarkPrimaryColor As Color
        Public ReadOnly Property LightPrimaryColor As Color
        Public ReadOnly Property AccentColor As Color
        Public ReadOnly Property TextColor As Color

        Public Sub New(primary As Integer, darkPrimary As Integer, lightPrimary As Integer, accent As Integer, textShade As TextShade)
            PrimaryColor = ToColor(primary)
            DarkPrimaryColor = ToColor(darkPrimary)
            LightPrimaryColor = ToColor(lightPrimary)
            AccentColor = ToColor(accent)
            TextColor = ToColor(textShade)
        End Sub

        Private Shared Function ToColor(v As Integer) As Color
            Return Color.FromArgb(255, (v >> 16) And 255, (v >> 8) And 255, v And 255)
        End Function
    End Class

    Public Class MaterialSkinManager
        Public Shared ReadOnly Property Instance As New MaterialSkinManager()

        Private ReadOnly forms As New List(Of Form)
        Private scheme As New ColorScheme(Primary.Indigo500, Primary.Indigo700, Primary.Indigo200, Accent.Pink200, TextShade.WHITE)

        Private Sub New()
        End Sub

        Public Property ColorScheme As ColorScheme
            Get
                Return scheme
            End Get
            Set(value As ColorScheme)
                ' Setting a scheme here only invalidates each managed form and its controls so
                ' they repaint with it; MaterialSkin's manager also resets their background
                ' colours.
                scheme = value
                For Each f In forms.ToArray()
                    Repaint(f)
                Next
            End Set
        End Property

        Private Shared Sub Repaint(c As Control)
            c.Invalidate()
            For Each child As Control In c.Controls
                Repaint(child)
            Next
        End Sub

        Public Sub AddFormToManage(form As Form)
            If forms.Contains(form) Then Return
            forms.Add(form)
            AddHandler form.Disposed, Sub() forms.Remove(form)
        End Sub
    End Class

End Namespace
