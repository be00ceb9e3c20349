' Stand-in for the MaterialSkin library's forms: the skinned form, the snackbar and the message dialog.
Namespace MaterialSkin.Controls

    Public Class MaterialForm
        Inherits Form

        Public Enum FormStyles
            ActionBar_None
            ActionBar_48
            Standard
        End Enum

        Public ReadOnly Property SkinManager As MaterialSkinManager = MaterialSkinManager.Instance
        Public Property FormStyle As FormStyles = FormStyles.Standard
        ''' <summary>
        ''' Sizable is only stored and changes nothing here; MaterialSkin's form reads it to decide
        ''' whether its edges can be dragged to resize it.
        ''' </summary>
        Public Property Sizable As Boolean = True
        ''' <summary>
        ''' The drawer properties are only stored: no drawer is drawn and DrawerTabControl is never
        ''' read, while MaterialSkin's form builds a navigation drawer from that tab control's
        ''' pages.
        ''' </summary>
        Public Property DrawerAutoHide As Boolean
        Public Property DrawerHighlightWithAccent As Boolean
        Public Property DrawerIndicatorWidth As Integer
        Public Property DrawerIsOpen As Boolean
        Public Property DrawerShowIconsWhenHidden As Boolean
        Public Property DrawerTabControl As MaterialTabControl
        Public Property DrawerWidth As Integer

        Public Sub New()
            ' The form keeps the system's border and title bar and only paints a coloured band
            ' across the top of its client area; MaterialSkin's form has no system border and
            ' draws its own title bar and window buttons.
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            SkinManager.AddFormToManage(Me)
        End Sub

        Protected ReadOnly Property HeaderHeight As Integer
            Get
                Return If(FormStyle = FormStyles.ActionBar_48, 64, 24)
            End Get
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim band As New Rectangle(0, 0, ClientSize.Width, HeaderHeight)
            Using b As New SolidBrush(SkinManager.ColorScheme.PrimaryColor)
                e.Graphics.FillRectangle(b, band)
            End Using
            Using f As New Font(Font.FontFamily, If(HeaderHeight > 24, 12.0F, 9.0F), FontStyle.Bold),
                  sf As New StringFormat With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap},
                  tb As New SolidBrush(SkinManager.ColorScheme.TextColor)
                band.X = If(HeaderHeight > 24, 16, 8)
                band.Width -= band.X
                e.Graphics.DrawString(Text, f, tb, band, sf)
            End Using
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate(New Rectangle(0, 0, ClientSize.Width, HeaderHeight))
        End Sub
    End Class

    Public Class MaterialSnackBar
        Inherits Form

        Private ReadOnly closeTimer As New Timer()

        Public Sub New(text As String, duration As Integer)
            Me.Text = text
            FormBorderStyle = FormBorderStyle.None
            ShowInTaskbar = False
            StartPosition = FormStartPosition.Manual
            BackColor = Color.FromArgb(50, 50, 50)
            Dim msg As New Label With {.Text = text, .ForeColor = Color.White, .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}
            Controls.Add(msg)
            Size = New Size(Math.Max(240, TextRenderer.MeasureText(text, msg.Font).Width + 48), 48)
            closeTimer.Interval = Math.Max(1, duration)
            AddHandler closeTimer.Tick, Sub()
                                            closeTimer.Stop()
                                            Close()
                                        End Sub
        End Sub

        Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
            Get
                Return True
            End Get
        End Property

        Public Overloads Sub Show(owner As Form)
            If owner IsNot Nothing Then
                Dim r = owner.RectangleToScreen(owner.ClientRectangle)
                Location = New Point(r.Left + (r.Width - Width) \ 2, r.Bottom - Height - 24)
            End If
            MyBase.Show(owner)
            closeTimer.Start()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then closeTimer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class MaterialDialog
        Inherits MaterialForm

        Private ReadOnly ownerForm As Form

        Public Sub New(owner As Form, title As String, text As String, validationButtonText As String, showCancelButton As Boolean, cancelButtonText As String)
            ownerForm = owner
            Me.Text = title
            FormStyle = FormStyles.ActionBar_None
            FormBorderStyle = FormBorderStyle.FixedDialog
            MaximizeBox = False
            MinimizeBox = False
            ShowInTaskbar = False
            StartPosition = FormStartPosition.Manual
            BackColor = Color.White
            Const W As Integer = 400
            Dim msg As New Label With {.Text = text, .AutoSize = False, .Location = New Point(24, HeaderHeight + 16)}
            msg.Size = New Size(W - 48, TextRenderer.MeasureText(text, msg.Font, New Size(W - 48, 0), TextFormatFlags.WordBreak).Height + 8)
            Controls.Add(msg)
            Dim y = msg.Bottom + 16
            Dim ok = NewButton(validationButtonText, True, DialogResult.OK)
            ok.Location = New Point(W - 16 - ok.Width, y)
            AcceptButton = ok
            If showCancelButton Then
                Dim cancel = NewButton(cancelButtonText, False, DialogResult.Cancel)
                cancel.Location = New Point(ok.Left - 8 - cancel.Width, y)
                Me.CancelButton = cancel
            End If
            ClientSize = New Size(W, y + ok.Height + 16)
        End Sub

        Private Function NewButton(text As String, emphasis As Boolean, result As DialogResult) As MaterialButton
            Dim b As New MaterialButton With {.Text = text, .HighEmphasis = emphasis, .DialogResult = result}
            If Not emphasis Then b.Type = MaterialButton.MaterialButtonType.Outlined
            b.Size = b.GetPreferredSize(Size.Empty)
            Controls.Add(b)
            Return b
        End Function

        Protected Overrides Sub OnLoad(e As EventArgs)
            Dim o = If(Owner, ownerForm)
            If o IsNot Nothing Then
                Dim r = o.RectangleToScreen(o.ClientRectangle)
                Location = New Point(r.Left + (r.Width - Width) \ 2, r.Top + (r.Height - Height) \ 2)
            Else
                CenterToScreen()
            End If
            MyBase.OnLoad(e)
        End Sub
    End Class

End Namespace
