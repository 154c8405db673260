Imports System.Drawing.Drawing2D

Namespace Global.CButton

    ''' <summary>
    ''' A button drawn in the colours of its theme. ThemeColor is the base colour of the themes that
    ''' take it; the others have their own colours. It clicks as any button.
    ''' </summary>
    Public Class CButton
        Inherits Button

        ''' <summary>
        ''' Themes that ThemeColors names get their own face colours. Default, Win7,
        ''' FlatDynamicTheme, TFR, Magic, Theme2, Theme3, Aurora, Colorful, practice, Soft,
        ''' CheckedTheme and LightColors reach its Case Else and are shaded from ThemeColor.
        ''' </summary>
        Public Enum Themes
            [Default]
            Win7
            FlatDynamicTheme
            Silver
            White
            Orange
            TFR
            Magic
            Blue
            Button
            Theme2
            Theme3
            Standard
            Simple
            Generic_Blue
            Cyan
            Aurora
            Flat
            Colorful
            Classic
            practice
            clear
            Soft
            DarkBlue
            CheckedTheme
            Black
            Aqua_Button
            LightColors
            BlueTheme
        End Enum

        Private _theme As Themes = Themes.Default
        ''' <summary>
        ''' The base colour read by the Case Else themes and by the flat themes. Changing it
        ''' repaints the button at once, through the ThemeColor setter.
        ''' </summary>
        Private _themeColor As Color = Color.FromArgb(18, 60, 146)
        Private _textEffects As Boolean = True
        ''' <summary>
        ''' Mouse state set by the mouse overrides below and read only by OnPaint. If pressed is
        ''' set, its darker face wins over hover.
        ''' </summary>
        Private hover, pressed As Boolean

        Public Sub New()
            ' UserPaint with AllPaintingInWmPaint makes OnPaint draw everything, with no separate
            ' background erase. Double buffering stops the flicker of the repaints that each
            ' hover, press and release causes.
            Me.SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property ButtonTheme As Themes
            Get
                Return _theme
            End Get
            Set(value As Themes)
                _theme = value
                ' Repaints now, so a theme picked at run time or in the designer shows without
                ' waiting for another paint.
                Me.Invalidate()
            End Set
        End Property

        Public Property ThemeColor As Color
            Get
                Return _themeColor
            End Get
            Set(value As Color)
                _themeColor = value
                Me.Invalidate()
            End Set
        End Property

        ''' <summary>Draws the text with a soft shadow.</summary>
        Public Property ShowTextEffects As Boolean
            Get
                Return _textEffects
            End Get
            Set(value As Boolean)
                _textEffects = value
                Me.Invalidate()
            End Set
        End Property

        ''' <summary>The top and bottom colours of the face for the current theme.</summary>
        Private Sub ThemeColors(ByRef top As Color, ByRef bottom As Color)
            ' Fills both ByRef colours for OnPaint, which then darkens or lightens them for press
            ' and hover. The face is a vertical gradient from top to bottom.
            Select Case _theme
                Case Themes.Silver
                    top = Color.Gainsboro : bottom = Color.Silver
                Case Themes.White
                    top = Color.White : bottom = Color.Gainsboro
                Case Themes.Orange
                    top = Color.FromArgb(255, 200, 120) : bottom = Color.DarkOrange
                Case Themes.Blue, Themes.Generic_Blue, Themes.BlueTheme
                    top = Color.LightSkyBlue : bottom = Color.RoyalBlue
                Case Themes.DarkBlue
                    top = Color.FromArgb(60, 90, 160) : bottom = Color.Navy
                Case Themes.Cyan, Themes.Aqua_Button
                    top = Color.LightCyan : bottom = Color.DarkTurquoise
                Case Themes.Black
                    top = Color.DimGray : bottom = Color.Black
                ' These themes draw a solid face: top and bottom are the same colour, so the
                ' gradient shows as one flat ThemeColor.
                Case Themes.Flat, Themes.Simple, Themes.Standard, Themes.Button, Themes.Classic
                    top = _themeColor : bottom = _themeColor
                Case Themes.clear
                    ' A transparent face leaves the parent's BackColor showing, because OnPaint
                    ' clears to that colour before filling.
                    top = Color.Transparent : bottom = Color.Transparent
                Case Else
                    ' Shades from a lighter ThemeColor down to ThemeColor itself. With the default
                    ' (18, 60, 146) the top is a paler blue of the same hue.
                    top = ControlPaint.Light(_themeColor) : bottom = _themeColor
            End Select
        End Sub

        Protected Overrides Sub OnPaint(pevent As PaintEventArgs)
            Dim g As Graphics = pevent.Graphics
            ' One pixel smaller than the control so DrawRectangle's border stays inside the client
            ' area. A button 1 pixel wide or high gives a zero-width or zero-height rectangle
            ' here.
            Dim r As New Rectangle(0, 0, Me.Width - 1, Me.Height - 1)
            Dim top, bottom As Color
            Me.ThemeColors(top, bottom)
            If pressed Then
                ' Darkens both ends by 10%. Pressed is tested first, so a held button under the
                ' mouse looks pressed, not hovered.
                top = ControlPaint.Dark(top, 0.1!) : bottom = ControlPaint.Dark(bottom, 0.1!)
            ElseIf hover Then
                top = ControlPaint.Light(top) : bottom = ControlPaint.Light(bottom)
            End If
            ' Clears to the parent's colour so transparent faces and the area outside the gradient
            ' show the parent. With no parent, the clear is skipped.
            If Me.Parent IsNot Nothing Then g.Clear(Me.Parent.BackColor)
            ' LinearGradientBrush needs a non-empty rectangle, so the fill is skipped for a
            ' degenerate size; the border and the text are still drawn.
            If r.Width > 0 AndAlso r.Height > 0 Then
                Using b As New LinearGradientBrush(r, top, bottom, LinearGradientMode.Vertical)
                    g.FillRectangle(b, r)
                End Using
            End If
            ' The border is 20% darker than the face's bottom colour, so it follows the theme and
            ' the hover or press shading.
            Using p As New Pen(ControlPaint.Dark(bottom, 0.2!))
                g.DrawRectangle(p, r)
            End Using
            Dim flags As TextFormatFlags = TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak
            ' A disabled button draws its text in the system grey and gets no shadow.
            Dim fore As Color = If(Me.Enabled, Me.ForeColor, SystemColors.GrayText)
            If _textEffects AndAlso Me.Enabled Then
                ' The shadow is the same text shifted one pixel right and down, in translucent
                ' black (alpha 96), drawn before the real text.
                Dim shadow As New Rectangle(1, 1, Me.Width, Me.Height)
                TextRenderer.DrawText(g, Me.Text, Me.Font, shadow, Color.FromArgb(96, Color.Black), flags)
            End If
            TextRenderer.DrawText(g, Me.Text, Me.Font, Me.ClientRectangle, fore, flags)
            ' The focus rectangle is inset 3 pixels. It only shows when Windows says focus cues
            ' are wanted, which is typically after keyboard use.
            If Me.Focused AndAlso Me.ShowFocusCues Then ControlPaint.DrawFocusRectangle(g, Rectangle.Inflate(Me.ClientRectangle, -3, -3))
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            hover = True
            Me.Invalidate()
            ' The base call still raises MouseEnter for handlers on the form.
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            hover = False
            ' Leaving also clears pressed, so a press dragged off the button stops looking
            ' pressed.
            pressed = False
            Me.Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseDown(mevent As MouseEventArgs)
            ' Only the left button gives the pressed look, but every mouse-down repaints and
            ' reaches the base Button.
            If mevent.Button = MouseButtons.Left Then pressed = True
            Me.Invalidate()
            MyBase.OnMouseDown(mevent)
        End Sub

        Protected Overrides Sub OnMouseUp(mevent As MouseEventArgs)
            ' Any button's release clears the pressed look. The base call keeps Button's own click
            ' handling.
            pressed = False
            Me.Invalidate()
            MyBase.OnMouseUp(mevent)
        End Sub

    End Class

End Namespace
