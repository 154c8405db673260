' Plain stand-in for System.Windows.Forms.DataVisualization.Charting (the chart control), whose Mono
' build throws NotImplementedException and which no registry serves for net48: the chart's elements
' (areas, axes, series, points, legends, titles) and their collections. They keep what the forms put
' in them; Chart.vb draws it. Only the members the program's forms use are here.
Imports System.Collections.ObjectModel

Namespace System.Windows.Forms.DataVisualization.Charting

    Public MustInherit Class ChartNamedElement
        Public Property Name As String = ""
        Friend Chart As Chart
    End Class

    ''' <summary>Elements kept in order and found by index or by name; names are unique.</summary>
    Public Class ChartNamedElementCollection(Of T As {ChartNamedElement, New})
        Inherits Collection(Of T)

        Private ReadOnly Owner As Chart
        Private ReadOnly Prefix As String

        Friend Sub New(ByVal owner As Chart, ByVal prefix As String)
            Me.Owner = owner
            Me.Prefix = prefix
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                Dim i As Integer = IndexOf(name)
                If i < 0 Then Throw New ArgumentException("A chart element with the name '" & name & "' could not be found in the " & Prefix & " collection.")
                Return Me(i)
            End Get
        End Property

        Public Overloads Function IndexOf(ByVal name As String) As Integer
            For i As Integer = 0 To Count - 1
                If Me(i).Name = name Then Return i
            Next
            Return -1
        End Function

        Public Overloads Function Add(ByVal name As String) As T
            Dim e As New T
            e.Name = name
            Add(e)
            Return e
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            If item.Name = "" Then
                Dim n As Integer = Count + 1
                While IndexOf(Prefix & n) >= 0
                    n += 1
                End While
                item.Name = Prefix & n
            End If
            If IndexOf(item.Name) >= 0 Then Throw New ArgumentException("A chart element with the name '" & item.Name & "' already exists in the " & Prefix & " collection.")
            item.Chart = Owner
            MyBase.InsertItem(index, item)
            Owner.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            Owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner.Invalidate()
        End Sub
    End Class

    Public Class ElementPosition
        Public Property Auto As Boolean = True
        Public Property X As Single
        Public Property Y As Single
        Public Property Width As Single
        Public Property Height As Single

        ''' <summary>The part of outer that this position names in percent, or outer itself when Auto.</summary>
        Friend Function Within(ByVal outer As RectangleF) As RectangleF
            If Auto Then Return outer
            Return New RectangleF(outer.X + outer.Width * X / 100, outer.Y + outer.Height * Y / 100, outer.Width * Width / 100, outer.Height * Height / 100)
        End Function
    End Class

    Public Class ChartArea3DStyle
        Public Property Enable3D As Boolean
        Public Property LightStyle As LightStyle
    End Class

    Public Class Cursor
        ''' <summary>
        ''' Kept only: the mouse never selects a range or scrolls the view in this stub, unlike the
        ''' library when IsUserSelectionEnabled is set.
        ''' </summary>
        Public Property IsUserSelectionEnabled As Boolean
        Public Property AutoScroll As Boolean = True
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement

        Public Sub New()
            AxisX = New Axis(Me, True, False)
            AxisY = New Axis(Me, False, False)
            AxisX2 = New Axis(Me, True, True)
            AxisY2 = New Axis(Me, False, True)
        End Sub

        Public Sub New(ByVal name As String)
            Me.New()
            Me.Name = name
        End Sub

        Public ReadOnly Property AxisX As Axis
        Public ReadOnly Property AxisY As Axis
        Public ReadOnly Property AxisX2 As Axis
        Public ReadOnly Property AxisY2 As Axis
        Public ReadOnly Property CursorX As New Cursor
        Public ReadOnly Property CursorY As New Cursor
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle
        Public ReadOnly Property Position As New ElementPosition
        Public ReadOnly Property InnerPlotPosition As New ElementPosition
        Public Property BorderColor As Color = Color.Black
        Public Property ShadowColor As Color = Color.FromArgb(128, 0, 0, 0)

        ''' <summary>The series drawn in this area: those naming it, and those naming none when it is the first.</summary>
        Friend Function AreaSeries() As List(Of Series)
            Dim l As New List(Of Series)
            If Chart Is Nothing Then Return l
            For Each s As Series In Chart.Series
                If s.ChartArea = Name OrElse (s.ChartArea = "" AndAlso Chart.ChartAreas.IndexOf(Me) = 0) Then l.Add(s)
            Next
            Return l
        End Function

        ''' <summary>The area's rectangle: its Position, else an equal share of the chart stacked top to bottom.</summary>
        Friend Function AreaRectangle() As RectangleF
            Dim all As RectangleF = Chart.ContentRectangle()
            If Not Position.Auto Then Return Position.Within(all)
            Dim n As Integer = Math.Max(Chart.ChartAreas.Count, 1)
            Dim i As Integer = Math.Max(Chart.ChartAreas.IndexOf(Me), 0)
            Return New RectangleF(all.X, all.Y + all.Height * i / n, all.Width, all.Height / n)
        End Function

        ''' <summary>The rectangle the series are drawn in: its InnerPlotPosition, else the area less room for the axis labels.</summary>
        Friend Function PlotRectangle() As RectangleF
            Dim r As RectangleF = AreaRectangle()
            If Not InnerPlotPosition.Auto Then Return InnerPlotPosition.Within(r)
            Dim right As Single = If(AxisY2.IsShown(), 45, 15)
            ' Turned X labels take up to a quarter of the area's height.
            Dim bottom As Single = If(AxisX.LabelStyle.Angle = 0, 35, Math.Max(r.Height / 4, 35))
            Return New RectangleF(r.X + 45, r.Y + 10, Math.Max(r.Width - 45 - right, 1), Math.Max(r.Height - 10 - bottom, 1))
        End Function
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
        Public Property LineColor As Color = Color.Black
        Public Property LineDashStyle As ChartDashStyle = ChartDashStyle.Solid
    End Class

    Public Class TickMark
        Inherits Grid
    End Class

    Public Class LabelStyle
        Public Property Enabled As Boolean = True
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)
        Public Property ForeColor As Color = Color.Black
        Public Property Format As String = ""
        Public Property Angle As Integer
        Public Property Interval As Double
    End Class

    Public Class CustomLabel
        Public Property FromPosition As Double
        Public Property ToPosition As Double
        Public Property Text As String = ""
    End Class

    Public Class AxisScaleView
        Public Property Zoomable As Boolean = True

        ''' <summary>The stand-in keeps no zoomed views, so there is none to undo.</summary>
        Public Sub ZoomReset(ByVal numberOfViews As Integer)
        End Sub
    End Class

    Public Class Axis
        Private ReadOnly Area As ChartArea
        Friend ReadOnly IsX As Boolean
        Friend ReadOnly IsSecondary As Boolean

        Friend Sub New(ByVal area As ChartArea, ByVal isX As Boolean, ByVal isSecondary As Boolean)
            Me.Area = area
            Me.IsX = isX
            Me.IsSecondary = isSecondary
            If isSecondary Then MajorGrid.Enabled = False
        End Sub

        ''' <summary>NaN: worked out from the data.</summary>
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        ''' <summary>0: worked out from the range.</summary>
        Public Property Interval As Double
        ''' <summary>
        ''' IntervalAutoMode, IsLabelAutoFit, Crossing and MaximumAutoSize are only stored: labels
        ''' are never shrunk or turned to fit, and the axis never moves to a crossing value, as the
        ''' library does with these settings.
        ''' </summary>
        Public Property IntervalAutoMode As IntervalAutoMode
        Public Property IsLabelAutoFit As Boolean = True
        Public Property IsStartedFromZero As Boolean = True
        Public Property Enabled As AxisEnabled
        Public Property Crossing As Double = Double.NaN
        Public Property MaximumAutoSize As Single = 75
        Public Property LineColor As Color = Color.Black
        Public Property Title As String = ""
        Public Property TitleForeColor As Color = Color.Black
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MajorTickMark As New TickMark
        Public ReadOnly Property MinorTickMark As New TickMark With {.Enabled = False}
        Public ReadOnly Property CustomLabels As New Collection(Of CustomLabel)
        Public ReadOnly Property ScaleView As New AxisScaleView

        ''' <summary>Shown when enabled, or, left on Auto, when it is primary or a series is plotted on it.</summary>
        Friend Function IsShown() As Boolean
            If Enabled <> AxisEnabled.Auto Then Return Enabled = AxisEnabled.True
            If Not IsSecondary Then Return True
            If IsX Then Return False
            For Each s As Series In Area.AreaSeries()
                If s.YAxisType = AxisType.Secondary Then Return True
            Next
            Return False
        End Function

        ''' <summary>The values this axis spans: Minimum and Maximum, each from the data where NaN.</summary>
        Friend Sub GetRange(ByRef low As Double, ByRef high As Double)
            low = Minimum
            high = Maximum
            If Double.IsNaN(low) OrElse Double.IsNaN(high) Then
                Dim dLow As Double = Double.MaxValue, dHigh As Double = Double.MinValue
                For Each s As Series In Area.AreaSeries()
                    If Not IsX AndAlso (s.YAxisType = AxisType.Secondary) <> IsSecondary Then Continue For
                    Dim indexed As Boolean = s.IsIndexed()
                    For i As Integer = 0 To s.Points.Count - 1
                        Dim v As Double = If(IsX, If(indexed, i + 1, s.Points(i).XValue), s.Points(i).YValues(0))
                        If Double.IsNaN(v) OrElse Double.IsInfinity(v) Then Continue For
                        dLow = Math.Min(dLow, v)
                        dHigh = Math.Max(dHigh, v)
                    Next
                Next
                If dLow > dHigh Then
                    dLow = 0 : dHigh = 1
                End If
                If Not IsX AndAlso IsStartedFromZero AndAlso dLow > 0 Then dLow = 0
                Dim st As Double = NiceStep(dHigh - dLow)
                If Double.IsNaN(low) Then low = Math.Floor(dLow / st) * st
                If Double.IsNaN(high) Then high = Math.Ceiling(dHigh / st) * st
            End If
            If high <= low Then high = low + 1
        End Sub

        ''' <summary>The step between labels and grid lines: Interval, else about five over the range.</summary>
        Friend Function LabelStep(ByVal low As Double, ByVal high As Double) As Double
            Dim st As Double = If(LabelStyle.Interval > 0, LabelStyle.Interval, Interval)
            If st <= 0 Then st = NiceStep(high - low)
            While (high - low) / st > 100
                st *= 2
            End While
            Return st
        End Function

        Private Shared Function NiceStep(ByVal span As Double) As Double
            If span <= 0 Then Return 1
            Dim raw As Double = span / 5
            Dim mag As Double = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            For Each f As Double In {1, 2, 5, 10}
                If f * mag >= raw Then Return f * mag
            Next
            Return 10 * mag
        End Function

        Friend Function ValueToPixel(ByVal value As Double) As Single
            Dim low, high As Double
            GetRange(low, high)
            Dim r As RectangleF = Area.PlotRectangle()
            Dim f As Double = (value - low) / (high - low)
            Dim p As Double = If(IsX, r.Left + f * r.Width, r.Bottom - f * r.Height)
            Return CSng(Math.Max(Math.Min(p, 100000.0), -100000.0))
        End Function

        Public Function PixelPositionToValue(ByVal position As Double) As Double
            Dim low, high As Double
            GetRange(low, high)
            Dim r As RectangleF = Area.PlotRectangle()
            Dim f As Double = If(IsX, (position - r.Left) / r.Width, (r.Bottom - position) / r.Height)
            Return low + f * (high - low)
        End Function
    End Class

    Public Class SmartLabelStyle
        Public Property Enabled As Boolean = True
        Public Property AllowOutsidePlotArea As LabelOutsidePlotAreaStyle
    End Class

    Public Class DataPoint
        Public Sub New()
        End Sub

        Public Sub New(ByVal xValue As Double, ByVal yValue As Double)
            Me.XValue = xValue
            YValues = New Double() {yValue}
        End Sub

        Public Property XValue As Double
        Public Property YValues As Double() = New Double() {0}
        Public Property Label As String = ""
        Public Property AxisLabel As String = ""
        ''' <summary>
        ''' Kept only: no tooltip appears when the mouse rests on the point in this stub, whereas
        ''' the library shows it.
        ''' </summary>
        Public Property ToolTip As String = ""
        Public Property Tag As Object
        Public Property Color As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property BorderWidth As Integer = 1
        Public Property BackSecondaryColor As Color = Color.Empty
        Public Property LabelAngle As Integer
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Private ReadOnly Owner As Series

        Friend Sub New(ByVal owner As Series)
            Me.Owner = owner
        End Sub

        ''' <summary>Adds a point of these Y values; its X is its place, as the chart plots X-less points.</summary>
        Public Overloads Function Add(ByVal ParamArray y As Double()) As DataPoint
            Dim p As New DataPoint With {.XValue = 0, .YValues = If(y.Length = 0, New Double() {0}, y)}
            Add(p)
            Return p
        End Function

        ''' <summary>Adds a point and returns its index. A date X is kept as an OLE date, a text X as an
        ''' axis label on the point's place.</summary>
        Public Function AddXY(ByVal xValue As Object, ByVal ParamArray yValue As Object()) As Integer
            Dim p As New DataPoint
            If TypeOf xValue Is Date Then
                p.XValue = CDate(xValue).ToOADate
            ElseIf TypeOf xValue Is String AndAlso Not IsNumeric(xValue) Then
                p.XValue = Count + 1
                p.AxisLabel = CStr(xValue)
            Else
                p.XValue = Convert.ToDouble(xValue)
            End If
            Dim ys(Math.Max(yValue.Length, 1) - 1) As Double
            For i As Integer = 0 To yValue.Length - 1
                ys(i) = Convert.ToDouble(yValue(i))
            Next
            p.YValues = ys
            Add(p)
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As DataPoint)
            MyBase.InsertItem(index, item)
            Owner.Changed()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            Owner.Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner.Changed()
        End Sub
    End Class

    Public Class Series
        Inherits ChartNamedElement

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub

        Public Sub New(ByVal name As String)
            Me.New()
            Me.Name = name
        End Sub

        Public ReadOnly Property Points As DataPointCollection
        ''' <summary>The name of the area it is drawn in; empty: the first.</summary>
        Public Property ChartArea As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property Color As Color = Color.Empty
        Public Property BackSecondaryColor As Color = Color.Empty
        Public Property BorderWidth As Integer = 1
        Public Property BorderDashStyle As ChartDashStyle = ChartDashStyle.Solid
        Public Property CustomProperties As String = ""
        Public Property IsVisibleInLegend As Boolean = True
        Public Property Legend As String = ""
        ''' <summary>Shown in the legend in place of the name when set.</summary>
        Public Property LegendText As String = ""
        Public Property MarkerSize As Integer = 5
        Public Property XValueType As ChartValueType
        Public Property YValueType As ChartValueType
        Public Property YValuesPerPoint As Integer = 1
        Public Property YAxisType As AxisType
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)
        ''' <summary>
        ''' Kept only, as is each point's LabelAngle: point labels are always drawn level here,
        ''' whereas the library turns them by this angle.
        ''' </summary>
        Public Property LabelAngle As Integer
        Public Property LabelForeColor As Color = Color.Black
        Public Property LabelBorderDashStyle As ChartDashStyle = ChartDashStyle.Solid
        Public Property LabelBorderWidth As Integer = 1
        Public ReadOnly Property SmartLabelStyle As New SmartLabelStyle
        Public Property Tag As Object

        Friend Sub Changed()
            If Chart IsNot Nothing Then Chart.Invalidate()
        End Sub

        ''' <summary>Points given no X (all X zero) are placed by their index, as the chart does.</summary>
        Friend Function IsIndexed() As Boolean
            For Each p As DataPoint In Points
                If p.XValue <> 0 Then Return False
            Next
            Return True
        End Function
    End Class

    Public Class Legend
        Inherits ChartNamedElement

        Public Property Enabled As Boolean = True
        Public Property BorderColor As Color = Color.Empty
        ''' <summary>
        ''' LegendStyle, TableStyle and BorderColor are kept only: the legend is always one column
        ''' without a border here, whereas the library lays it out and borders it by these settings.
        ''' </summary>
        Public Property LegendStyle As LegendStyle
        Public Property TableStyle As LegendTableStyle
        Public Property LegendItemOrder As LegendItemOrder
        Public Property Title As String = ""
    End Class

    Public Class Title
        Inherits ChartNamedElement

        Public Property Text As String = ""
        Public Property Docking As Docking
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)
        Public Property ForeColor As Color = Color.Black
    End Class

    Public Class HitTestResult
        Public Property ChartElementType As ChartElementType
        Public Property ChartArea As ChartArea
        Public Property Series As Series
        Public Property PointIndex As Integer = -1
        ''' <summary>The data point hit, when one is.</summary>
        Public Property [Object] As Object
    End Class

End Namespace
