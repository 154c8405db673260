' Plain stand-in for System.Windows.Forms.DataVisualization.Charting.Chart (the chart control), whose
' Mono build throws NotImplementedException and which no registry serves for net48. It draws plainly:
' titles, each area's axes with grid and labels, each series with points as lines (Line, Spline),
' a filled band (Area), bars (Column) or a polygon (Radar) in its colour, and a list of the series
' as legend. No 3D, zooming, smart labels or printing.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        ' Used for a series that sets no colour, in the order the series stand.
        Private Shared ReadOnly PaletteColors As Color() = {Color.SteelBlue, Color.Orange, Color.SeaGreen, Color.IndianRed, Color.MediumPurple, Color.Sienna, Color.HotPink, Color.Gray, Color.Olive, Color.DarkCyan}

        Public Sub New()
            ChartAreas = New ChartNamedElementCollection(Of ChartArea)(Me, "ChartArea")
            Series = New ChartNamedElementCollection(Of Series)(Me, "Series")
            Legends = New ChartNamedElementCollection(Of Legend)(Me, "Legend")
            Titles = New ChartNamedElementCollection(Of Title)(Me, "Title")
            BackColor = Color.White
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public ReadOnly Property ChartAreas As ChartNamedElementCollection(Of ChartArea)
        Public ReadOnly Property Series As ChartNamedElementCollection(Of Series)
        Public ReadOnly Property Legends As ChartNamedElementCollection(Of Legend)
        Public ReadOnly Property Titles As ChartNamedElementCollection(Of Title)
        ''' <summary>
        ''' Kept only: series that set no colour take PaletteColors in this stub, whereas the
        ''' library picks their colours from this palette.
        ''' </summary>
        Public Property Palette As ChartColorPalette

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        ''' <summary>Invalidate may come from the thread that reads the roaster; it is passed to the
        ''' control's own thread.</summary>
        Public Shadows Sub Invalidate()
            If Not IsHandleCreated Then Return
            If InvokeRequired Then
                BeginInvoke(New MethodInvoker(AddressOf Invalidate))
            Else
                MyBase.Invalidate()
            End If
        End Sub

        ''' <summary>The chart less the room the titles take.</summary>
        Friend Function ContentRectangle() As RectangleF
            Dim r As New RectangleF(0, 0, Math.Max(ClientSize.Width, 1), Math.Max(ClientSize.Height, 1))
            For Each t As Title In Titles
                If t.Text = "" Then Continue For
                Dim h As Single = t.Font.GetHeight() + 4
                If t.Docking = Docking.Top Then r.Y += h
                r.Height = Math.Max(r.Height - h, 1)
            Next
            Return r
        End Function

        Private Function SeriesColor(ByVal s As Series) As Color
            If Not s.Color.IsEmpty Then Return s.Color
            Return PaletteColors(Math.Max(Series.IndexOf(s), 0) Mod PaletteColors.Length)
        End Function

        ''' <summary>Where a series' points stand on screen.</summary>
        Private Function PointsOnScreen(ByVal area As ChartArea, ByVal s As Series) As PointF()
            Dim ax As Axis = area.AxisX
            Dim ay As Axis = If(s.YAxisType = AxisType.Secondary, area.AxisY2, area.AxisY)
            Dim indexed As Boolean = s.IsIndexed()
            Dim pts(s.Points.Count - 1) As PointF
            For i As Integer = 0 To s.Points.Count - 1
                Dim p As DataPoint = s.Points(i)
                pts(i) = New PointF(ax.ValueToPixel(If(indexed, i + 1, p.XValue)), ay.ValueToPixel(p.YValues(0)))
            Next
            Return pts
        End Function

        ''' <summary>The data point within a few pixels of (x, y), else the plot area or nothing.</summary>
        Public Function HitTest(ByVal x As Integer, ByVal y As Integer) As HitTestResult
            ' Only a data point, the plot area or nothing is ever returned here, whereas the
            ' library's HitTest also reports titles, legend items, axes, gridlines and labels.
            Dim result As New HitTestResult With {.ChartElementType = ChartElementType.Nothing}
            Dim best As Double = 6
            For Each area As ChartArea In ChartAreas
                If area.PlotRectangle().Contains(x, y) AndAlso result.ChartArea Is Nothing Then
                    result.ChartElementType = ChartElementType.PlottingArea
                    result.ChartArea = area
                End If
                For Each s As Series In area.AreaSeries()
                    ' Radar points can never be hit in this stub, unlike the library, which
                    ' reports them as data points too.
                    If s.ChartType = SeriesChartType.Radar Then Continue For
                    Dim pts As PointF() = PointsOnScreen(area, s)
                    For i As Integer = 0 To pts.Length - 1
                        Dim d As Double = Math.Sqrt((pts(i).X - x) ^ 2 + (pts(i).Y - y) ^ 2)
                        If d <= best Then
                            best = d
                            result = New HitTestResult With {.ChartElementType = ChartElementType.DataPoint, .ChartArea = area, .Series = s, .PointIndex = i, .Object = s.Points(i)}
                        End If
                    Next
                Next
            Next
            Return result
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim top As Single = 0, bottom As Single = ClientSize.Height
            For Each t As Title In Titles
                If t.Text = "" Then Continue For
                Dim h As Single = t.Font.GetHeight() + 4
                ' Any docking other than Top puts the title along the bottom here, whereas the
                ' library also docks titles on the left and right.
                Dim y As Single = If(t.Docking = Docking.Top, top, bottom - h)
                If t.Docking = Docking.Top Then top += h Else bottom -= h
                Using b As New SolidBrush(t.ForeColor), sf As New StringFormat With {.Alignment = StringAlignment.Center}
                    g.DrawString(t.Text, t.Font, b, New RectangleF(0, y + 2, ClientSize.Width, h), sf)
                End Using
            Next
            For Each area As ChartArea In ChartAreas
                Dim plot As RectangleF = area.PlotRectangle()
                If area.AreaSeries().Exists(Function(s) s.ChartType = SeriesChartType.Radar) Then
                    DrawRadar(g, area, plot)
                    Continue For
                End If
                DrawAxis(g, area.AxisX, plot)
                DrawAxis(g, area.AxisY, plot)
                ' AxisX2 is never drawn in this stub, even when it is enabled, whereas the library
                ' draws the secondary X axis.
                DrawAxis(g, area.AxisY2, plot)
                Dim clip As Region = g.Clip
                g.SetClip(plot)
                For Each s As Series In area.AreaSeries()
                    If s.Points.Count > 0 Then DrawSeries(g, area, s, plot)
                Next
                g.Clip = clip
            Next
            DrawLegend(g)
        End Sub

        Private Shared Function MakePen(ByVal c As Color, ByVal width As Integer, ByVal style As ChartDashStyle) As Pen
            Dim p As New Pen(c, Math.Max(width, 1))
            ' Only Dash is mapped, so Dot, DashDot, DashDotDot and NotSet all give a solid line
            ' here, whereas in the library NotSet draws no line at all.
            If style = ChartDashStyle.Dash Then p.DashStyle = DashStyle.Dash
            Return p
        End Function

        Private Sub DrawAxis(ByVal g As Graphics, ByVal ax As Axis, ByVal plot As RectangleF)
            If Not ax.IsShown() Then Return
            Dim low, high As Double
            ax.GetRange(low, high)
            Dim st As Double = ax.LabelStep(low, high)
            Dim font As Font = ax.LabelStyle.Font
            Using grid As Pen = MakePen(ax.MajorGrid.LineColor, 1, ax.MajorGrid.LineDashStyle), tick As Pen = MakePen(ax.MajorTickMark.LineColor, 1, ChartDashStyle.Solid), line As New Pen(ax.LineColor), lb As New SolidBrush(ax.LabelStyle.ForeColor)
                grid.Color = Color.FromArgb(90, grid.Color)
                If ax.IsX AndAlso ax.CustomLabels.Count > 0 Then
                    For Each cl As CustomLabel In ax.CustomLabels
                        DrawXLabel(g, cl.Text, ax, lb, ax.ValueToPixel((cl.FromPosition + cl.ToPosition) / 2), plot.Bottom + 4)
                    Next
                Else
                    Dim v As Double = Math.Ceiling(low / st - 0.000001) * st
                    While v <= high + st * 0.000001
                        Dim txt As String = If(ax.LabelStyle.Format.ToLower() = "d", CLng(v).ToString(ax.LabelStyle.Format), v.ToString(ax.LabelStyle.Format))
                        Dim sz As SizeF = g.MeasureString(txt, font)
                        If ax.IsX Then
                            Dim x As Single = ax.ValueToPixel(v)
                            If ax.MajorGrid.Enabled Then g.DrawLine(grid, x, plot.Top, x, plot.Bottom)
                            ' This tick is drawn whatever MajorTickMark.Enabled holds, and minor
                            ' ticks are never drawn, whereas the library honours both tick marks'
                            ' Enabled settings.
                            g.DrawLine(tick, x, plot.Bottom, x, plot.Bottom + 4)
                            If ax.LabelStyle.Enabled Then DrawXLabel(g, txt, ax, lb, x, plot.Bottom + 4)
                        Else
                            Dim y As Single = ax.ValueToPixel(v)
                            If ax.MajorGrid.Enabled Then g.DrawLine(grid, plot.Left, y, plot.Right, y)
                            If ax.IsSecondary Then
                                g.DrawLine(tick, plot.Right, y, plot.Right + 4, y)
                                If ax.LabelStyle.Enabled Then g.DrawString(txt, font, lb, plot.Right + 5, y - sz.Height / 2)
                            Else
                                g.DrawLine(tick, plot.Left - 4, y, plot.Left, y)
                                If ax.LabelStyle.Enabled Then g.DrawString(txt, font, lb, plot.Left - 5 - sz.Width, y - sz.Height / 2)
                            End If
                        End If
                        v += st
                    End While
                End If
                If ax.IsX Then
                    g.DrawLine(line, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
                ElseIf ax.IsSecondary Then
                    g.DrawLine(line, plot.Right, plot.Top, plot.Right, plot.Bottom)
                Else
                    g.DrawLine(line, plot.Left, plot.Top, plot.Left, plot.Bottom)
                End If
                If ax.Title <> "" Then
                    Using tb As New SolidBrush(ax.TitleForeColor)
                        If ax.IsX Then
                            g.DrawString(ax.Title, font, tb, plot.Left + plot.Width / 2, plot.Bottom + 4 + font.GetHeight())
                        Else
                            ' A Y axis title is drawn level above the axis and in the label font,
                            ' whereas the library by default turns it to run along the axis and
                            ' uses the axis' title font.
                            g.DrawString(ax.Title, font, tb, If(ax.IsSecondary, plot.Right + 5, plot.Left - 40), plot.Top - font.GetHeight())
                        End If
                    End Using
                End If
            End Using
        End Sub

        ''' <summary>An X label centred under x, or, with an angle, turned by it from x on.</summary>
        Private Shared Sub DrawXLabel(ByVal g As Graphics, ByVal txt As String, ByVal ax As Axis, ByVal b As Brush, ByVal x As Single, ByVal y As Single)
            Dim font As Font = ax.LabelStyle.Font
            If ax.LabelStyle.Angle = 0 Then
                g.DrawString(txt, font, b, x - g.MeasureString(txt, font).Width / 2, y)
                Return
            End If
            Dim state As Drawing2D.GraphicsState = g.Save()
            g.TranslateTransform(x, y)
            g.RotateTransform(ax.LabelStyle.Angle)
            g.DrawString(txt, font, b, 0, 0)
            g.Restore(state)
        End Sub

        Private Sub DrawSeries(ByVal g As Graphics, ByVal area As ChartArea, ByVal s As Series, ByVal plot As RectangleF)
            Dim c As Color = SeriesColor(s)
            Dim pts As PointF() = PointsOnScreen(area, s)
            Dim ay As Axis = If(s.YAxisType = AxisType.Secondary, area.AxisY2, area.AxisY)
            Dim low, high As Double
            ay.GetRange(low, high)
            Dim baseY As Single = ay.ValueToPixel(Math.Min(Math.Max(0, low), high))
            Select Case s.ChartType
                Case SeriesChartType.Area
                    If pts.Length > 1 Then
                        Dim poly As New List(Of PointF)(pts)
                        poly.Add(New PointF(pts(pts.Length - 1).X, baseY))
                        poly.Add(New PointF(pts(0).X, baseY))
                        Using b As New SolidBrush(Color.FromArgb(Math.Min(CInt(c.A), 160), c))
                            g.FillPolygon(b, poly.ToArray())
                        End Using
                    End If
                Case SeriesChartType.Column
                    Dim w As Single = ColumnWidth(area, s)
                    For i As Integer = 0 To pts.Length - 1
                        Dim pc As Color = If(s.Points(i).Color.IsEmpty, c, s.Points(i).Color)
                        Using b As New SolidBrush(pc)
                            g.FillRectangle(b, pts(i).X - w / 2, Math.Min(pts(i).Y, baseY), w, Math.Abs(baseY - pts(i).Y))
                        End Using
                    Next
                Case Else
                    Using p As Pen = MakePen(c, s.BorderWidth, s.BorderDashStyle)
                        If pts.Length > 1 Then g.DrawLines(p, pts)
                    End Using
                    If pts.Length = 1 Then
                        Using b As New SolidBrush(c)
                            g.FillEllipse(b, pts(0).X - 3, pts(0).Y - 3, 6, 6)
                        End Using
                    End If
            End Select
            Using lb As New SolidBrush(s.LabelForeColor)
                For i As Integer = 0 To pts.Length - 1
                    If s.Points(i).Label <> "" Then g.DrawString(s.Points(i).Label, s.Font, lb, pts(i).X + 2, pts(i).Y - s.Font.GetHeight() - 2)
                Next
            End Using
        End Sub

        ''' <summary>A column's width: the series' PointWidth (custom property, 0.8 when not set) of the
        ''' nearest distance between two points of a series in its chart area, or of one X unit when none
        ''' has two.</summary>
        Private Function ColumnWidth(ByVal area As ChartArea, ByVal s As Series) As Single
            Dim pointWidth As Single = 0.8
            For Each prop As String In s.CustomProperties.Split(","c)
                Dim kv As String() = prop.Split("="c)
                If kv.Length = 2 AndAlso kv(0).Trim() = "PointWidth" Then Single.TryParse(kv(1).Trim(), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, pointWidth)
            Next
            Dim unit As Single = Single.MaxValue
            For Each other As Series In area.AreaSeries()
                Dim pts As PointF() = PointsOnScreen(area, other)
                For i As Integer = 1 To pts.Length - 1
                    Dim d As Single = Math.Abs(pts(i).X - pts(i - 1).X)
                    If d > 0 Then unit = Math.Min(unit, d)
                Next
            Next
            If unit = Single.MaxValue Then unit = Math.Abs(area.AxisX.ValueToPixel(1) - area.AxisX.ValueToPixel(0))
            Return Math.Max(unit * pointWidth, 2)
        End Function

        ''' <summary>A radar area: one spoke a point, each series a closed polygon, the spoke's
        ''' length the value over the Y axis' range.</summary>
        Private Sub DrawRadar(ByVal g As Graphics, ByVal area As ChartArea, ByVal plot As RectangleF)
            Dim ser As List(Of Series) = area.AreaSeries().FindAll(Function(s) s.Points.Count > 0)
            If ser.Count = 0 Then Return
            Dim n As Integer = ser(0).Points.Count
            Dim cx As Single = plot.X + plot.Width / 2, cy As Single = plot.Y + plot.Height / 2
            Dim radius As Single = Math.Min(plot.Width, plot.Height) / 2 - 20
            Dim low, high As Double
            area.AxisY.GetRange(low, high)
            Dim font As Font = area.AxisX.LabelStyle.Font
            Using grid As New Pen(Color.LightGray), lb As New SolidBrush(area.AxisX.LabelStyle.ForeColor)
                For i As Integer = 0 To n - 1
                    Dim a As Double = -Math.PI / 2 + 2 * Math.PI * i / n
                    Dim ex As Single = cx + radius * CSng(Math.Cos(a)), ey As Single = cy + radius * CSng(Math.Sin(a))
                    g.DrawLine(grid, cx, cy, ex, ey)
                    Dim txt As String = ser(0).Points(i).AxisLabel
                    If txt = "" Then txt = ser(0).Points(i).Label
                    g.DrawString(txt, font, lb, ex + If(Math.Cos(a) < 0, -g.MeasureString(txt, font).Width, 0), ey)
                Next
            End Using
            For Each s As Series In ser
                Dim pts(s.Points.Count - 1) As PointF
                For i As Integer = 0 To pts.Length - 1
                    Dim a As Double = -Math.PI / 2 + 2 * Math.PI * i / pts.Length
                    Dim f As Single = CSng(Math.Max(Math.Min((s.Points(i).YValues(0) - low) / (high - low), 1), 0))
                    pts(i) = New PointF(cx + radius * f * CSng(Math.Cos(a)), cy + radius * f * CSng(Math.Sin(a)))
                Next
                Using p As Pen = MakePen(SeriesColor(s), s.BorderWidth, s.BorderDashStyle)
                    If pts.Length > 2 Then g.DrawPolygon(p, pts)
                End Using
            Next
        End Sub

        ''' <summary>The first enabled legend: a list in the top right corner of the series shown in it.</summary>
        Private Sub DrawLegend(ByVal g As Graphics)
            ' Only one legend is drawn in this stub, whereas the library draws every enabled
            ' legend.
            Dim lg As Legend = Nothing
            For Each l As Legend In Legends
                If l.Enabled Then lg = l : Exit For
            Next
            If lg Is Nothing Then Return
            Dim items As New List(Of Series)
            For Each s As Series In Series
                If s.IsVisibleInLegend AndAlso s.Points.Count > 0 AndAlso (s.Legend = "" OrElse s.Legend = lg.Name) Then items.Add(s)
            Next
            If lg.LegendItemOrder = LegendItemOrder.ReversedSeriesOrder Then items.Reverse()
            ' The control's font is used, and the list is laid over the top right of the chart
            ' without taking room from the plot, whereas the library's legend has its own font and
            ' by default docks on the right beside the chart areas.
            Dim f As Font = Font
            Dim y As Single = 4
            Using tb As New SolidBrush(ForeColor)
                If lg.Title <> "" Then
                    g.DrawString(lg.Title, f, tb, ClientSize.Width - 120, y)
                    y += f.GetHeight() + 2
                End If
                For Each s As Series In items
                    Using b As New SolidBrush(SeriesColor(s))
                        g.FillRectangle(b, ClientSize.Width - 120, y + 3, 12, 6)
                    End Using
                    g.DrawString(If(s.LegendText = "", s.Name, s.LegendText), f, tb, ClientSize.Width - 104, y)
                    y += f.GetHeight() + 2
                Next
            End Using
        End Sub

    End Class

End Namespace
