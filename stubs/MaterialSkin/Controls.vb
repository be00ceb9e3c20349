' Stand-in for the MaterialSkin library's controls: tab control, button, check box, switch, text boxes, combo box, slider, card and divider.
Namespace MaterialSkin.Controls

    ''' <summary>
    ''' Unlike the library's tab control, which hides its own tab headers and leaves switching tabs
    ''' to a separate selector or the form's drawer, this stub keeps the ordinary TabControl headers
    ''' visible; Depth and MouseState are only stored.
    ''' </summary>
    Public Class MaterialTabControl
        Inherits TabControl

        Public Property Depth As Integer
        Public Property MouseState As MouseState
    End Class

    Public Class MaterialButton
        Inherits Button

        Public Enum MaterialButtonType
            Text
            Outlined
            Contained
        End Enum

        Public Enum MaterialButtonDensity
            [Default]
            Dense
        End Enum

        Public Enum CharacterCasingEnum
            Normal
            Lower
            Upper
            Title
        End Enum

        Public Property Icon As Image
        Public Property Type As MaterialButtonType = MaterialButtonType.Contained
        Public Property Density As MaterialButtonDensity
        Public Property CharacterCasing As CharacterCasingEnum = CharacterCasingEnum.Upper
        Public Property HighEmphasis As Boolean = True
        Public Property UseAccentColor As Boolean
        Public Property NoAccentTextColor As Color
        Public Property Depth As Integer
        Public Property MouseState As MouseState

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Private Function ShownText() As String
            Select Case CharacterCasing
                Case CharacterCasingEnum.Upper
                    Return Text.ToUpper()
                Case CharacterCasingEnum.Lower
                    Return Text.ToLower()
                Case CharacterCasingEnum.Title
                    Return Globalization.CultureInfo.CurrentCulture.TextInfo.ToTitleCase(Text.ToLower())
            End Select
            Return Text
        End Function

        Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
            Dim w = TextRenderer.MeasureText(ShownText(), Font).Width + If(Icon Is Nothing, 32, 60)
            Return New Size(Math.Max(64, w), If(Density = MaterialButtonDensity.Dense, 32, 36))
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            Dim scheme = MaterialSkinManager.Instance.ColorScheme
            Dim main = If(UseAccentColor, scheme.AccentColor, scheme.PrimaryColor)
            Dim filled = Type = MaterialButtonType.Contained AndAlso HighEmphasis
            Dim back = If(Parent Is Nothing, BackColor, Parent.BackColor)
            Dim fore As Color
            If Not Enabled Then
                fore = Color.FromArgb(160, 160, 160)
                If filled Then back = Color.FromArgb(224, 224, 224)
            ElseIf filled Then
                back = main
                fore = scheme.TextColor
            Else
                If Type = MaterialButtonType.Contained Then back = Color.White
                fore = If(UseAccentColor OrElse NoAccentTextColor.IsEmpty, main, NoAccentTextColor)
            End If
            g.Clear(back)
            If Not filled AndAlso Type <> MaterialButtonType.Text Then
                Using p As New Pen(Color.FromArgb(200, 200, 200))
                    g.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                End Using
            End If
            Dim area As New Rectangle(16, 0, Width - 32, Height)
            If Icon IsNot Nothing Then
                Dim s = Math.Min(24, Height - 8)
                g.DrawImage(Icon, New Rectangle(12, (Height - s) \ 2, s, s))
                area = New Rectangle(44, 0, Width - 60, Height)
            End If
            Using b As New SolidBrush(fore),
                  sf As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}
                g.DrawString(ShownText(), Font, b, area, sf)
            End Using
        End Sub
    End Class

    Public Class MaterialCheckbox
        Inherits CheckBox

        Public Property Depth As Integer
        Public Property MouseState As MouseState
        Public Property MouseLocation As Point
        Public Property Ripple As Boolean
        Public Property [ReadOnly] As Boolean
    End Class

    ''' <summary>
    ''' Nothing here draws a switch: the control looks and acts as a plain CheckBox, where the
    ''' library paints a sliding toggle, and Ripple, MouseLocation, Depth and MouseState are stored
    ''' without being read.
    ''' </summary>
    Public Class MaterialSwitch
        Inherits CheckBox

        Public Property Depth As Integer
        Public Property MouseState As MouseState
        Public Property MouseLocation As Point
        Public Property Ripple As Boolean
    End Class

    Public Class MaterialTextBox2
        Inherits TextBox

        Private ReadOnly hintLabel As New Control With {.Dock = DockStyle.Fill, .Cursor = Cursors.IBeam, .TabStop = False}

        Public Property isFocused As Boolean
        Public Property LeadingIcon As Image
        Public Property TrailingIcon As Image
        Public Property PrefixSuffixText As String
        Public Property AnimateReadOnly As Boolean
        Public Property UseTallSize As Boolean = True
        Public Property LeaveOnEnterKey As Boolean
        Public Property Depth As Integer
        Public Property MouseState As MouseState

        Public Sub New()
            Controls.Add(hintLabel)
            AddHandler hintLabel.MouseDown, Sub() Focus()
            AddHandler hintLabel.Paint, Sub(s, e) e.Graphics.DrawString(hintLabel.Text, Font, Brushes.Gray, 1, (hintLabel.Height - Font.Height) \ 2)
        End Sub

        Public Property Hint As String
            Get
                Return hintLabel.Text
            End Get
            Set(value As String)
                hintLabel.Text = value
                hintLabel.Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            hintLabel.Visible = TextLength = 0
            MyBase.OnTextChanged(e)
        End Sub
    End Class

    Public Class MaterialMultiLineTextBox
        Inherits TextBox

        Public Property Depth As Integer
        Public Property MouseState As MouseState

        Public Sub New()
            Multiline = True
            ScrollBars = ScrollBars.Vertical
        End Sub
    End Class

    Public Class MaterialComboBox
        Inherits ComboBox

        Private startIdx As Integer

        Public Property AutoResize As Boolean
        Public Property UseTallSize As Boolean
        Public Property Depth As Integer
        Public Property MouseState As MouseState

        Public Property StartIndex As Integer
            Get
                Return startIdx
            End Get
            Set(value As Integer)
                startIdx = value
                If value >= 0 AndAlso value < Items.Count Then SelectedIndex = value
            End Set
        End Property

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                Using b As New SolidBrush(e.ForeColor), sf As New StringFormat With {.LineAlignment = StringAlignment.Center}
                    e.Graphics.DrawString(GetItemText(Items(e.Index)), e.Font, b, e.Bounds, sf)
                End Using
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class MaterialSlider
        Inherits Control

        Private val As Integer = 50
        Private dragging As Boolean

        Public Property ShowValue As Boolean = True
        Public Property Depth As Integer
        Public Property MouseState As MouseState

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            Size = New Size(250, 40)
        End Sub

        Public Property Value As Integer
            Get
                Return val
            End Get
            Set(value As Integer)
                ' The value is always clamped to 0..100, and nothing is raised when it changes;
                ' the library's slider has settable minimum and maximum values and a change event.
                val = Math.Max(0, Math.Min(100, value))
                Invalidate()
            End Set
        End Property

        Private Function TrackLeft() As Integer
            Return 8 + If(Text = "", 0, TextRenderer.MeasureText(Text, Font).Width + 8)
        End Function

        Private Function TrackRight() As Integer
            Return Width - 8 - If(ShowValue, TextRenderer.MeasureText("100", Font).Width + 8, 0)
        End Function

        Private Sub ValueFromX(x As Integer)
            Value = CInt(Math.Round((x - TrackLeft()) * 100.0 / Math.Max(1, TrackRight() - TrackLeft())))
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then
                dragging = True
                ValueFromX(e.X)
            End If
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            If dragging OrElse e.Button = MouseButtons.Left Then ValueFromX(e.X)
            MyBase.OnMouseMove(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            If dragging OrElse e.Button = MouseButtons.Left Then
                ValueFromX(e.X)
                dragging = False
            End If
            MyBase.OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim scheme = MaterialSkinManager.Instance.ColorScheme
            Dim l = TrackLeft(), r = TrackRight(), y = Height \ 2
            Dim x = l + (r - l) * val \ 100
            Using tb As New SolidBrush(ForeColor), sf As New StringFormat With {.LineAlignment = StringAlignment.Center}
                If Text <> "" Then g.DrawString(Text, Font, tb, New RectangleF(8, 0, l - 8, Height), sf)
                If ShowValue Then g.DrawString(val.ToString(), Font, tb, New RectangleF(r + 8, 0, Width - r - 8, Height), sf)
            End Using
            Using rest As New SolidBrush(If(Enabled, scheme.LightPrimaryColor, Color.LightGray)),
                  done As New SolidBrush(If(Enabled, scheme.PrimaryColor, Color.Gray))
                g.FillRectangle(rest, l, y - 2, r - l, 4)
                g.FillRectangle(done, l, y - 2, x - l, 4)
                g.FillEllipse(done, x - 7, y - 7, 14, 14)
            End Using
        End Sub
    End Class

    Public Class MaterialCard
        Inherits Panel

        Public Property Depth As Integer
        Public Property MouseState As MouseState

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            BackColor = Color.White
        End Sub

        ''' <summary>
        ''' The card is drawn as a square white panel with a one-pixel gray border, without the
        ''' rounded corners and shadow of the library's card.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using p As New Pen(Color.FromArgb(224, 224, 224))
                e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
            End Using
        End Sub
    End Class

    Public Class MaterialDivider
        Inherits Control

        Public Property Depth As Integer
        Public Property MouseState As MouseState

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.FromArgb(30, 0, 0, 0)
            Height = 1
        End Sub
    End Class

End Namespace
