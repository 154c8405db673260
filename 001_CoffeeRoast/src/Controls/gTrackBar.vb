Imports System.Drawing.Drawing2D

Namespace Global.CSTrackBar

    ''' <summary>Border, face and highlight colours of the slider or of the arrow buttons.</summary>
    Public Class ColorPack
        ''' <summary>
        ''' Border outlines the slider or arrow button. Face is its fill, and Highlight is the
        ''' gradient start or inner ring, depending on BrushStyle.
        ''' </summary>
        Public Property Border As Color = Color.DimGray
        Public Property Face As Color = Color.Silver
        Public Property Highlight As Color = Color.White
    End Class

    ''' <summary>The two colours of a gradient, ColorA at the start and ColorB at the end.</summary>
    Public Class ColorLinearGradient
        ''' <summary>
        ''' OnPaint's DrawTrack runs ColorA at the left end of a track part and ColorB at its right
        ''' end.
        ''' </summary>
        Public Property ColorA As Color = Color.Silver
        Public Property ColorB As Color = Color.Gray
    End Class

    ''' <summary>
    ''' A horizontal slider: a track, a slider that can be dragged along it and an arrow button at
    ''' each end. Dragging, clicking the track (by ChangeLarge) or the arrows (by one) changes Value
    ''' within MinValue..MaxValue and raises Scroll and ValueChanged.
    ''' </summary>
    Public Class gTrackBar
        Inherits Control

        ''' <summary>
        ''' Gradient fills the slider from Highlight at the top to Face at the bottom.
        ''' ButtonFaceStyle fills it with Face and draws a 2-pixel Highlight ring inside.
        ''' </summary>
        Public Enum eBrushStyle
            Gradient
            ButtonFaceStyle
        End Enum

        ''' <summary>What Value is divided by to give ValueAdjusted.</summary>
        Public Enum eValueDivisor
            ''' <summary>
            ''' With Div10, Value 235 gives ValueAdjusted 23.5. IntValue leaves ValueAdjusted equal
            ''' to Value.
            ''' </summary>
            IntValue = 1
            Div10 = 10
        End Enum

        ''' <summary>
        ''' ValueChanged fires for every real change, whether from code or the user. Scroll fires
        ''' only from user actions, through UserSet.
        ''' </summary>
        Public Event ValueChanged As EventHandler
        Public Event Scroll As EventHandler

        ''' <summary>
        ''' Starts at 0 in the range 0..100. ValueAdjusted is 0 too, so the two agree before any
        ''' setter runs.
        ''' </summary>
        Private _value As Integer = 0
        Private _min As Integer = 0
        Private _max As Integer = 100
        Private _divisor As eValueDivisor = eValueDivisor.IntValue
        Private dragging, hoverSlider As Boolean
        ''' <summary>
        ''' Each holds -1 for the left arrow, 1 for the right arrow or 0 for none, the same codes
        ''' ArrowAt returns. DrawArrow compares them with its side to pick a colour.
        ''' </summary>
        Private hoverArrow, downArrow As Integer ' -1 left, 1 right, 0 none

        ''' <summary>
        ''' Recomputed only when Value or ValueDivisor changes. Writing it directly changes the
        ''' number drawn on the slider until the next change to either of those.
        ''' </summary>
        Public Property ValueAdjusted As Single
        ''' <summary>
        ''' The format used to show ValueAdjusted on the slider. With Div10, a format such as "0.0"
        ''' is needed to show the tenth.
        ''' </summary>
        Public Property ValueStrFormat As String = "0"
        ''' <summary>
        ''' The step for clicks on the track beside the slider. With the default 10, a click left of
        ''' the slider at Value 50 gives 40.
        ''' </summary>
        Public Property ChangeLarge As Integer = 10
        Public Property FloatValue As Boolean = True
        Public Property FloatValueFont As Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold)
        Public Property FloatValueFontColor As Color = Color.Black
        Public Property Label As String = ""
        Public Property ShowFocus As Boolean = True
        Public Property BrushStyle As eBrushStyle = eBrushStyle.Gradient
        Public Property ColorUp As New ColorPack
        Public Property ColorHover As New ColorPack
        Public Property ColorDown As New ColorPack
        Public Property AButColor As New ColorPack
        Public Property ArrowColorUp As Color = Color.DimGray
        Public Property ArrowColorHover As Color = Color.Black
        Public Property ArrowColorDown As Color = Color.LightGray
        ''' <summary>
        ''' Only a requested size. Knob takes the smaller side and caps it at the control height
        ''' minus 2, so the slider is always a circle.
        ''' </summary>
        Public Property SliderSize As New Size(20, 20)
        Public Property SliderImage As Bitmap
        Public Property SliderCapStart As LineCap = LineCap.Round
        Public Property SliderCapEnd As LineCap = LineCap.Round
        Public Property SliderColorLow As New ColorLinearGradient
        Public Property SliderColorHigh As New ColorLinearGradient
        ''' <summary>
        ''' Line widths of the track's low and high parts. The ticks start below the thicker of the
        ''' two.
        ''' </summary>
        Public Property SliderWidthLow As Single = 4.0!
        Public Property SliderWidthHigh As Single = 4.0!
        Public Property TickColor As Color = Color.DimGray
        Public Property TickThickness As Single = 1.0!

        Public Sub New()
            ' Selectable lets the control take focus on click. ResizeRedraw repaints on resize,
            ' because every track position depends on Width and Height.
            Me.SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(value As Integer)
                ' Clamps into MinValue..MaxValue. With 0..100, setting 150 stores 100. If MinValue
                ' is above MaxValue, the result is MinValue.
                value = Math.Max(_min, Math.Min(_max, value))
                ' An unchanged value returns before the repaint and before ValueChanged, so
                ' repeated sets raise nothing.
                If value = _value Then Return
                _value = value
                ' VB's / on integers gives a Double, so 235 / 10 is 23.5, not 23.
                Me.ValueAdjusted = CSng(_value / _divisor)
                Me.Invalidate()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property MinValue As Integer
            Get
                Return _min
            End Get
            Set(value As Integer)
                _min = value
                ' Passes the current value back through the Value setter so it is clamped to the
                ' new bound. At Value 50, setting MinValue to 60 moves Value to 60 and raises
                ' ValueChanged.
                Me.Value = _value
                Me.Invalidate()
            End Set
        End Property

        Public Property MaxValue As Integer
            Get
                Return _max
            End Get
            Set(value As Integer)
                _max = value
                ' Same re-clamp as MinValue: lowering MaxValue to 40 at Value 50 moves Value to 40
                ' and raises ValueChanged.
                Me.Value = _value
                Me.Invalidate()
            End Set
        End Property

        Public Property ValueDivisor As eValueDivisor
            Get
                Return _divisor
            End Get
            Set(value As eValueDivisor)
                _divisor = value
                ' Only ValueAdjusted and the drawn number change here. Value is untouched and no
                ' event fires.
                Me.ValueAdjusted = CSng(_value / _divisor)
                Me.Invalidate()
            End Set
        End Property

        ' Layout: an arrow button at each end, the track between them, inset by half the slider.

        Private ReadOnly Property ArrowWidth As Integer
            Get
                ' Arrow buttons are square, 20 pixels wide or as wide as the control is high,
                ' whichever is smaller.
                Return Math.Min(20, Me.Height)
            End Get
        End Property

        Private ReadOnly Property Knob As Size
            Get
                ' With SliderSize 20x20 and Height 16, the diameter is min(20, 14) = 14. The
                ' result is never below 4.
                Dim d As Integer = Math.Min(Math.Min(SliderSize.Width, SliderSize.Height), Me.Height - 2)
                Return New Size(Math.Max(d, 4), Math.Max(d, 4))
            End Get
        End Property

        Private ReadOnly Property TrackLeft As Integer
            Get
                ' The track starts after the left arrow plus half a knob and 2 pixels, so the knob
                ' at MinValue does not overlap the arrow. With Width 200 and Height 30: 20 + 10 +
                ' 2 = 32.
                Return ArrowWidth + Knob.Width \ 2 + 2
            End Get
        End Property

        Private ReadOnly Property TrackRight As Integer
            Get
                ' Mirror of TrackLeft: with Width 200 and Height 30, 200 - 20 - 10 - 2 = 168.
                Return Me.Width - ArrowWidth - Knob.Width \ 2 - 2
            End Get
        End Property

        Private Function XOfValue(v As Integer) As Integer
            ' An empty or inverted range would divide by zero or less, so everything maps to the
            ' track start.
            If _max <= _min Then Return TrackLeft
            ' Linear map from value to pixel. With range 0..100 and track 32..168, value 50 gives
            ' 32 + 50 × 136 / 100 = 100.
            Return TrackLeft + CInt((v - _min) * CDbl(TrackRight - TrackLeft) / (_max - _min))
        End Function

        Private Function ValueOfX(x As Integer) As Integer
            ' A track with no width (a very narrow control) gives MinValue instead of dividing by
            ' zero.
            If TrackRight <= TrackLeft Then Return _min
            ' Inverse of XOfValue: pixel 100 on track 32..168 gives 68 × 100 / 136 = 50. Pixels
            ' past either end give out-of-range values, which the Value setter clamps.
            Return _min + CInt((x - TrackLeft) * CDbl(_max - _min) / (TrackRight - TrackLeft))
        End Function

        Private Function SliderRect() As Rectangle
            Dim k As Size = Knob
            ' The knob is centred on the value's x and centred vertically in the control. OnPaint
            ' and the mouse handlers share this rectangle, so drawing and hit-testing agree.
            Return New Rectangle(XOfValue(_value) - k.Width \ 2, (Me.Height - k.Height) \ 2, k.Width, k.Height)
        End Function

        Private Function ArrowAt(x As Integer) As Integer
            ' With Width 200 and ArrowWidth 20, x below 20 is the left arrow and x from 180 up is
            ' the right arrow. The height is not checked.
            If x < ArrowWidth Then Return -1
            If x >= Me.Width - ArrowWidth Then Return 1
            Return 0
        End Function

        ''' <summary>Sets Value from the user and raises Scroll.</summary>
        Private Sub UserSet(v As Integer)
            ' Scroll is raised even when the Value setter changes nothing, for example a
            ' right-arrow click already at MaxValue.
            Me.Value = v
            RaiseEvent Scroll(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            ' The vertical centre shared by the track, the arrows and the tick baseline.
            Dim cy As Integer = Me.Height \ 2
            Dim x As Integer = XOfValue(_value)

            If Me.Label <> "" Then
                TextRenderer.DrawText(g, Me.Label, Me.Font, New Point(ArrowWidth, 0), Me.ForeColor)
            End If

            ' Ticks at each tenth of the range, under the track.
            Using p As New Pen(TickColor, TickThickness)
                ' Ticks start 2 pixels below the lower edge of the thicker track part.
                Dim ty As Single = cy + Math.Max(SliderWidthLow, SliderWidthHigh) / 2 + 2
                For i As Integer = 0 To 10
                    ' Eleven ticks, i = 0 to 10, at the ends and each tenth. On track 32..168 they
                    ' are 13.6 pixels apart.
                    Dim tx As Single = TrackLeft + i * (TrackRight - TrackLeft) / 10.0!
                    g.DrawLine(p, tx, ty, tx, ty + 4)
                Next
            End Using

            ' The track: low part up to the slider, high part after it.
            DrawTrack(g, TrackLeft, x, cy, SliderWidthLow, SliderColorLow, SliderCapStart, LineCap.Flat)
            ' The high part runs from the slider to the track end. Flat caps on the inner ends
            ' make the two parts meet cleanly under the knob.
            DrawTrack(g, x, TrackRight, cy, SliderWidthHigh, SliderColorHigh, LineCap.Flat, SliderCapEnd)

            ' Arrow buttons.
            DrawArrow(g, New Rectangle(0, cy - ArrowWidth \ 2, ArrowWidth - 1, ArrowWidth - 1), -1)
            ' The right button's rectangle starts at Width - ArrowWidth, the same boundary ArrowAt
            ' uses for hit-testing.
            DrawArrow(g, New Rectangle(Me.Width - ArrowWidth, cy - ArrowWidth \ 2, ArrowWidth - 1, ArrowWidth - 1), 1)

            ' The slider, its image over it, and the value on it.
            Dim r As Rectangle = SliderRect()
            ' Priority is dragging, then hover, then rest, so a drag keeps the down colours even
            ' after the pointer leaves the knob.
            Dim cp As ColorPack = If(dragging, ColorDown, If(hoverSlider, ColorHover, ColorUp))
            If BrushStyle = eBrushStyle.Gradient Then
                Using b As New LinearGradientBrush(r, cp.Highlight, cp.Face, LinearGradientMode.Vertical)
                    g.FillEllipse(b, r)
                End Using
            Else
                Using b As New SolidBrush(cp.Face), p As New Pen(cp.Highlight, 2)
                    g.FillEllipse(b, r)
                    g.DrawEllipse(p, Rectangle.Inflate(r, -2, -2))
                End Using
            End If
            Using p As New Pen(cp.Border)
                g.DrawEllipse(p, r)
            End Using
            ' The image is stretched to the knob's square and drawn over the ellipse and border.
            If SliderImage IsNot Nothing Then g.DrawImage(SliderImage, r)
            If FloatValue Then
                ' The number is centred on one line inside the knob. A large FloatValueFont or a
                ' long format can run past the knob.
                TextRenderer.DrawText(g, ValueAdjusted.ToString(ValueStrFormat), FloatValueFont, r, FloatValueFontColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.NoPadding)
            End If

            If ShowFocus AndAlso Me.Focused Then ControlPaint.DrawFocusRectangle(g, Me.ClientRectangle)
        End Sub

        Private Sub DrawTrack(g As Graphics, x1 As Integer, x2 As Integer, y As Integer, w As Single, c As ColorLinearGradient, capStart As LineCap, capEnd As LineCap)
            ' A part with no length is skipped, which happens when the slider sits at either end.
            ' LinearGradientBrush cannot take a zero-width rectangle.
            If x2 <= x1 Then Return
            ' The brush rectangle is 2 pixels high around y, so the gradient runs only
            ' horizontally across the part. The pen's width w is independent of it.
            Using b As New LinearGradientBrush(New Rectangle(x1, y - 1, x2 - x1, 2), c.ColorA, c.ColorB, LinearGradientMode.Horizontal), p As New Pen(b, w)
                p.StartCap = capStart
                p.EndCap = capEnd
                g.DrawLine(p, x1, y, x2, y)
            End Using
        End Sub

        Private Sub DrawArrow(g As Graphics, r As Rectangle, side As Integer)
            Using b As New SolidBrush(AButColor.Face), p As New Pen(AButColor.Border)
                g.FillRectangle(b, r)
                g.DrawRectangle(p, r)
            End Using
            ' Pressed beats hover, which beats rest, for the arrow whose side matches.
            Dim c As Color = If(downArrow = side, ArrowColorDown, If(hoverArrow = side, ArrowColorHover, ArrowColorUp))
            Dim cx As Integer = r.X + r.Width \ 2, cy As Integer = r.Y + r.Height \ 2, s As Integer = Math.Max(r.Width \ 4, 2)
            ' A triangle of half-size s around the centre. For side -1 the two base points are at
            ' cx + s and the tip at cx - s, so it points left; side 1 mirrors it.
            Dim pts() As Point = {New Point(cx - side * s, cy - s), New Point(cx - side * s, cy + s), New Point(cx + side * s, cy)}
            Using b As New SolidBrush(c)
                g.FillPolygon(b, pts)
            End Using
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then
                ' Takes focus on a left click so the focus rectangle shows and the control becomes
                ' the form's active control.
                Me.Focus()
                ' Stays set until OnMouseUp, so the arrow is drawn pressed while held. Holding it
                ' does not repeat the step.
                downArrow = ArrowAt(e.X)
                If downArrow <> 0 Then
                    ' Arrows step by one unit of Value. With Div10 that is 0.1 in ValueAdjusted.
                    UserSet(_value + downArrow)
                ElseIf SliderRect().Contains(e.Location) Then
                    dragging = True
                ElseIf e.X < XOfValue(_value) Then
                    UserSet(_value - ChangeLarge)
                Else
                    UserSet(_value + ChangeLarge)
                End If
                Me.Invalidate()
            End If
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            If dragging Then
                ' While dragging, Value follows the pointer through ValueOfX. Every move raises
                ' Scroll, even when the clamped value does not change.
                UserSet(ValueOfX(e.X))
            Else
                Dim a As Integer = ArrowAt(e.X)
                Dim h As Boolean = SliderRect().Contains(e.Location)
                ' Repaints only when the hovered arrow or slider state actually changes, not on
                ' every move.
                If a <> hoverArrow OrElse h <> hoverSlider Then
                    hoverArrow = a
                    hoverSlider = h
                    Me.Invalidate()
                End If
            End If
            MyBase.OnMouseMove(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            ' Any button's release ends a drag and releases the arrow. If the release happens
            ' outside the control, it only arrives here if the control has captured the mouse.
            dragging = False
            downArrow = 0
            Me.Invalidate()
            MyBase.OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            ' Clears only the hover state. A drag in progress keeps going until OnMouseUp.
            hoverArrow = 0
            hoverSlider = False
            Me.Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

    End Class

End Namespace
