' Turns each one-second roaster sample into a row of GraphData and points on the Graph and GraphP
' charts and on frmGraph's chart, and clears all of these between roasts. AddtoGraphData is the
' entry point for each reading and for each crack start or stop event. It tracks shared sample and
' crack state in the fields below, recomputes the turning point, and widens the axes as the roast
' runs. ResetGraph clears the series, resets colours and re-applies the axis limits through
' ChangeGraphMinTime, ChangeGraphMinY and ChangeRoRY. AddtoGraphData reads the tables that
' ResetGraphData builds, so those tables must exist before the first sample arrives.
Option Strict Off
Option Explicit On

Imports System.IO.Ports
Imports System.Math
Imports CDat
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class frmMain
    Inherits Form

#Region "Declarations"

    ''' <summary>
    ''' Number of data samples taken so far in this roast. Sample n is plotted at x = n/60 minutes,
    ''' so sample 90 lands at 1.5.
    ''' </summary>
    Dim MaxGraphStored As Integer
    ''' <summary>
    ''' Built by ResetGraphData. It holds the time table, the reading table and a details table.
    ''' </summary>
    Public GraphData As DataSet

    ''' <summary>
    ''' Set and cleared only by the crack events (FR 1 to 4) in AddtoGraphData. Each Start field
    ''' holds the sample count at the first sample taken while that crack was on.
    ''' </summary>
    Dim Crack1On As Boolean
    Dim Crack1Start As Integer
    Dim Crack2On As Boolean
    Dim Crack2Start As Integer
    ''' <summary>
    ''' Holds the sample count that AddtoGraphData last accepted. It is set back to 0 whenever a
    ''' call arrives while not roasting.
    ''' </summary>
    Dim i As Integer

    ''' <summary>
    ''' CrackCount counts only the samples taken while a crack is on. CrackCountRoast counts every
    ''' sample from that crack's start onward. For example, 30 samples on and then 60 off give 30
    ''' and 90.
    ''' </summary>
    Public CrackCount1 As Double
    Public CrackCount2 As Double
    Public CrackCountRoast1 As Double
    Public CrackCountRoast2 As Double
    ''' <summary>
    ''' Becomes True at the first sample with the crack on. After that the development-time routines
    ''' run on every sample, even once the crack is off.
    ''' </summary>
    Public HasCracked1 As Boolean
    Public HasCracked2 As Boolean

    ' Chart area and series names as the designers create them: Graph and GraphP
    ' (frmMain.Designer.vb) and frmGraph.graphBCPM (frmGraph.Designer.vb). R and historical
    ' series hold the loaded profile.
    ReadOnly GST_MAIN As String = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
    ''' <summary>
    ''' Series are looked up by these strings, not by the constant names. For example, GST_ROR
    ''' selects BeanTemp2, which is the series the smoothing call writes into.
    ''' </summary>
    Const GST_BEANS As String = "Burner2"
    Const GST_DRUM As String = "Drum2"
    Const GST_HEATER As String = "Exht2"
    Const GST_GAS As String = "Flue2"
    Const GST_ROR As String = "BeanTemp2"
    Const GST_RORDS As String = "Power"
    Const GST_BEANSR As String = "BurnerHistorical"
    Const GST_DRUMR As String = "DrumHistorical"
    Const GST_HEATERR As String = "ExhtHistorical"
    Const GST_GASR As String = "FlueHistorical"
    Const GST_DROR As String = "BeanTempHistorical"
    Const GST_GASP As String = "GasPercent"
    Const GST_FAN As String = "FanPercent"
    Const GST_DSP As String = "DrumSpeed"
    Const GST_GASPR As String = "GasHistorical"
    Const GST_FANR As String = "FanHistorical"
    Const GST_DSPR As String = "DrumSpeedHistorical"
    ''' <summary>
    ''' Crack bands of the live roast. The D pair at 55 holds the profile's bands, which ResetGraph
    ''' draws fainter.
    ''' </summary>
    Const GST_DEVC1 As String = "FillBTChart"
    Const GST_DEVC2 As String = "FillETChart"
    Const GST_DEVC1D As String = "FillBTChart2"
    Const GST_DEVC2D As String = "FillETChart2"
    ''' <summary>
    ''' Marker series. They are cleared only together with the profile.
    ''' </summary>
    Const GST_BEANSM As String = "TurningPoint"
    Const GST_GASM As String = "FirstCrack"
    Const GST_BEANS2 As String = "BeanTemp"
    Const GST_GAS2 As String = "FlueTemp"
    Const GST_BEANSP As String = "ExhtTemp"
    Const GST_GASP2 As String = "DrumTemp"
    Const GST_RORDS2 As String = "BeanRoR"
    Const GST_BEANS2R As String = "BeanCompare"
    Const GST_GAS2R As String = "FlueCompare"
    Const GST_BEANSPR As String = "ExhtCompare"
    Const GST_GASP2R As String = "DrumCompare"
#End Region

#Region "Graph"

    ''' <summary>
    ''' FR picks the action: 0 records a reading, 1 and 3 start crack 1 or 2, and 2 and 4 stop them.
    ''' Only FR 0 adds rows or advances the sample count. The -10000 defaults go into the reading
    ''' row unchanged when a caller leaves them out.
    ''' </summary>
    Private Sub AddtoGraphData(ByVal BT As Integer, ByVal DT As Integer, ByVal ET As Integer, ByVal GS As Integer, ByVal FD As Integer, ByVal FP As Integer, ByVal FR As Integer, Optional ByVal iBT As Integer = -10000, Optional ByVal iDT As Integer = -10000, Optional ByVal iET As Integer = -10000, Optional ByVal iGS As Integer = -10000, Optional ByVal rBT As Double = -10000, Optional ByVal rDT As Double = -10000, Optional ByVal rET As Double = -10000, Optional ByVal rGS As Double = -10000, Optional ByVal DS As Integer = -10000)
        If Roasting = False Then
            i = 0
            Exit Sub
        End If

        ' Setting i to the count before it is incremented keeps i at or below MaxGraphStored, so
        ' consecutive calls pass this guard.
        If i <= MaxGraphStored Then

            i = MaxGraphStored
            ' Minutes, kept to nine decimals. A crack event computes this from the already
            ' incremented count, so its marker sits at the x the next reading will take.
            Dim x As Double = Math.Round(MaxGraphStored / 60, 9)

            Select Case FR
                Case 0

                    Dim CG1 As Integer = 0
                    Dim CG2 As Integer = 0
                    ' One sample a second: the next one plots 1/60 minute further on, and the
                    ' development times and the rules' delay count the roast's samples.
                    MaxGraphStored += 1
                    PointSaveCount = MaxGraphStored
                    Itr = MaxGraphStored
                    ' Exactly one time row (33290) and one reading row (33890) are added per data
                    ' sample, so row n of each table describes the same moment. The smoothing call
                    ' below reads both tables together.
                    GraphData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Add(x)

                    ' This assignment happens only before the crack is first recorded, so it keeps
                    ' the first crack sample. If crack 1 comes on just before sample 480 (x =
                    ' 8.0), the count is already 481 here and that is what gets stored.
                    If Crack1On = True And HasCracked1 = False Then Crack1Start = MaxGraphStored
                    If Crack2On = True And HasCracked2 = False Then Crack2Start = MaxGraphStored

                    ' While the crack is on, the plotted band height GMax goes into the reading
                    ' row's crack column. Otherwise that column stays 0.
                    If Crack1On Then
                        CG1 = GMax
                        CrackCount1 += 1
                        CrackCountRoast1 += 1
                        DoDevTimeEndCrack(1)
                        HasCracked1 = True
                    ElseIf HasCracked1 = True Then
                        DoDevTimeEndCrack(1)
                    End If

                    If Crack2On Then
                        CG2 = GMax
                        CrackCount2 += 1
                        CrackCountRoast2 += 1
                        DoDevTimeEndCrack(2)
                        HasCracked2 = True
                    ElseIf HasCracked2 = True Then
                        DoDevTimeEndCrack(2)
                    End If

                    If HasCracked1 = True Then
                        If Crack1Start > 0 And Crack1On = False Then CrackCountRoast1 += 1
                        DoDevTimeEndRoast(1)
                    End If

                    If HasCracked2 = True Then
                        If Crack2Start > 0 And Crack2On = False Then CrackCountRoast2 += 1
                        DoDevTimeEndRoast(2)
                    End If

                    ' The columns are filled by position in the order set in ResetGraphData. FP
                    ' lands under Gas Power % and FD under Fan Speed %, which matches how they are
                    ' plotted below.
                    GraphData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows.Add(BT, DT, ET, GS, FP, FD,
                    CG1, CG2, iBT, iDT, iET, iGS, rBT, rDT, rET, rGS, DS)

                    ' Func.Deg converts each temperature before plotting. Unchecked options add no
                    ' point, but the reading row above is still kept.
                    If opBean.Checked Then Graph.Series(GST_BEANS).Points.AddXY(x, Func.Deg(BT, False, False, 2, False))
                    If opDrum.Checked Then Graph.Series(GST_DRUM).Points.AddXY(x, Func.Deg(DT, False, False, 2, False))
                    If opExht.Checked Then Graph.Series(GST_HEATER).Points.AddXY(x, Func.Deg(ET, False, False, 2, False))
                    If opFlue.Checked Then Graph.Series(GST_GAS).Points.AddXY(x, Func.Deg(GS, False, False, 2, False))

                    If OpGas.Checked Then GraphP.Series(GST_GASP).Points.AddXY(x, FP)
                    If opFan.Checked Then GraphP.Series(GST_FAN).Points.AddXY(x, FD)
                    ' Drum speed is plotted when proSweet is set or isPhantom is False, and only
                    ' if its option is checked.
                    If (proSweet Or isPhantom = False) AndAlso opDSpeed.Checked Then GraphP.Series(GST_DSP).Points.AddXY(x, DS)

                    If proSweet = True AndAlso opBean.Checked = True Then
                        If useDelta = True Then
                            ' The smoothed series is rebuilt from both tables on every sample. It
                            ' passes 12 in delta mode and 8 otherwise.
                            Func.SmoothGraphSeriesFromDT(Graph, GST_ROR, GraphData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)), GraphData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)), 12, RoRSensitivity)
                        Else
                            Func.SmoothGraphSeriesFromDT(Graph, GST_ROR, GraphData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)), GraphData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)), 8, RoRSensitivity)
                        End If
                    End If

                    ' The time axis is widened one minute at a time. With a maximum of 15, sample
                    ' 901 gives 15.017 and the axis becomes 16.
                    If MaxGraphStored / 60 > Graph.ChartAreas(GST_MAIN).AxisX.Maximum Then
                        Graph.ChartAreas(GST_MAIN).AxisX.Maximum += 1
                        GraphP.ChartAreas(GST_MAIN).AxisX.Maximum = Graph.ChartAreas(GST_MAIN).AxisX.Maximum
                        frmGraph.graphBCPM.ChartAreas(GST_MAIN).AxisX.Maximum += 1
                    End If

                    ' Looks only at the newest bean point and raises the limit by 50 once per
                    ' sample. GraphP copies Graph's new value, while frmGraph's chart adds 50 to
                    ' its own limit.
                    If Graph.Series(GST_BEANS).Points.Count > 0 AndAlso Graph.Series(GST_BEANS).Points(Graph.Series(GST_BEANS).Points.Count - 1).YValues(0) > Graph.ChartAreas(GST_MAIN).AxisY.Maximum Then
                        Graph.ChartAreas(GST_MAIN).AxisY.Maximum += 50
                        GraphP.ChartAreas(GST_MAIN).AxisY.Maximum = Graph.ChartAreas(GST_MAIN).AxisY.Maximum
                        frmGraph.graphBCPM.ChartAreas(GST_MAIN).AxisY.Maximum += 50
                    End If

                    ' Draws the crack band at GMax for every sample while that crack is on.
                    If Crack1On Then
                        Graph.Series(GST_DEVC1).Points.AddXY(x, GMax)
                        GraphP.Series(GST_DEVC1).Points.AddXY(x, GMax)
                    End If
                    If Crack2On Then
                        Graph.Series(GST_DEVC2).Points.AddXY(x, GMax)
                        GraphP.Series(GST_DEVC2).Points.AddXY(x, GMax)
                    End If

                    ' frmGraph receives the r values only when delta is both chosen and supported.
                    ' In every other case it receives the i values.
                    If useDelta And SupportsDelta Then
                        frmGraph.AddtoGraph(x, rBT, rDT, rGS, rET, CG1, CG2, False)
                    Else
                        frmGraph.AddtoGraph(x, iBT, iDT, iGS, iET, CG1, CG2, False)
                    End If

                ' Start events also drop a band point at once, at the upcoming x, so the band
                ' begins where the crack was marked.
                Case 1
                    Crack1On = True
                    Graph.Series(GST_DEVC1).Points.AddXY(x, GMax)
                    GraphP.Series(GST_DEVC1).Points.AddXY(x, GMax)
                Case 2
                    Crack1On = False
                Case 3
                    Crack2On = True
                    Graph.Series(GST_DEVC2).Points.AddXY(x, GMax)
                    GraphP.Series(GST_DEVC2).Points.AddXY(x, GMax)
                Case 4
                    Crack2On = False
            End Select

            ' Runs after every accepted call, whatever FR is, and refreshes the turning-point
            ' label from the current chart series.
            If proSweet Then
                Dim p As New CFunctions.TPointer
                p = Func.FindTurnPoint(Graph, GraphP, False, False)
                lblTurnP.Text = Func.Deg(p.Temp, True, False, 0, False) & " @ " & Func.ConvertToTime(p.Time)
            End If
        End If
    End Sub

    ''' <summary>
    ''' PreserveGraphdata keeps the recorded tables while the charts are cleared. ResetProfSeries
    ''' False keeps the loaded profile and its markers on screen.
    ''' </summary>
    Sub ResetGraph(Optional ByVal ResetProfSeries As Boolean = True, Optional PreserveGraphdata As Boolean = False)
        If PreserveGraphdata = False Then ResetGraphData()

        ' Only the on and has-cracked flags are reset here. The counters and start samples keep
        ' their values.
        Crack1On = False
        Crack2On = False
        HasCracked1 = False
        HasCracked2 = False
        Graph.Series(GST_BEANS).Points.Clear()
        Graph.Series(GST_DRUM).Points.Clear()
        Graph.Series(GST_HEATER).Points.Clear()
        Graph.Series(GST_GAS).Points.Clear()
        GraphP.Series(GST_GASP).Points.Clear()
        GraphP.Series(GST_FAN).Points.Clear()
        GraphP.Series(GST_DSP).Points.Clear()
        Graph.Series(GST_DEVC1).Points.Clear()
        Graph.Series(GST_DEVC2).Points.Clear()
        GraphP.Series(GST_DEVC1).Points.Clear()
        GraphP.Series(GST_DEVC2).Points.Clear()
        Graph.Series(GST_ROR).Points.Clear()
        Graph.Series(GST_RORDS).Points.Clear()
        GraphP.Series(GST_RORDS).Points.Clear()


        If ResetProfSeries Then
            Graph.Series(GST_BEANSR).Points.Clear()
            Graph.Series(GST_DRUMR).Points.Clear()
            Graph.Series(GST_HEATERR).Points.Clear()
            Graph.Series(GST_GASR).Points.Clear()
            GraphP.Series(GST_GASPR).Points.Clear()
            GraphP.Series(GST_FANR).Points.Clear()
            GraphP.Series(GST_DSPR).Points.Clear()

            Graph.Series(GST_DEVC1D).Points.Clear()
            Graph.Series(GST_DEVC2D).Points.Clear()

            GraphP.Series(GST_DEVC1D).Points.Clear()
            GraphP.Series(GST_DEVC2D).Points.Clear()

            Graph.Series(GST_DROR).Points.Clear()
            Graph.Series(GST_BEANSM).Points.Clear()

            GraphP.Series(GST_BEANSM).Points.Clear()

            Graph.Series(GST_GASM).Points.Clear()
            GraphP.Series(GST_GASM).Points.Clear()

            frmGraph.graphBCPM.Series(GST_BEANS2R).Points.Clear()
            frmGraph.graphBCPM.Series(GST_GAS2R).Points.Clear()
            frmGraph.graphBCPM.Series(GST_BEANSPR).Points.Clear()
            frmGraph.graphBCPM.Series(GST_GASP2R).Points.Clear()
            frmGraph.graphBCPM.Series(GST_BEANSM).Points.Clear()
            frmGraph.graphBCPM.Series(GST_DEVC1D).Points.Clear()
            frmGraph.graphBCPM.Series(GST_DEVC2D).Points.Clear()
        End If

        ' frmGraph's live series are cleared in every case, whether or not the profile series are
        ' kept.
        frmGraph.graphBCPM.Series(GST_BEANS2).Points.Clear()
        frmGraph.graphBCPM.Series(GST_GAS2).Points.Clear()
        frmGraph.graphBCPM.Series(GST_BEANSP).Points.Clear()
        frmGraph.graphBCPM.Series(GST_GASP2).Points.Clear()
        frmGraph.graphBCPM.Series(GST_DEVC1D).Points.Clear()
        frmGraph.graphBCPM.Series(GST_DEVC2D).Points.Clear()
        frmGraph.graphBCPM.Series(GST_RORDS2).Points.Clear()

        frmGraph.ClearResults()
        frmGraph.ResetLabels(False)

        ' Live bands use alpha 100 and profile bands use 50, so a loaded profile shows fainter
        ' behind the current roast.
        Dim alpha As Integer = 100
        Graph.Series(GST_DEVC1).Color = Color.FromArgb(alpha, 128, 128, 255)
        Graph.Series(GST_DEVC2).Color = Color.FromArgb(alpha, 244, 163, 44)

        GraphP.Series(GST_DEVC1).Color = Color.FromArgb(alpha, 128, 128, 255)
        GraphP.Series(GST_DEVC2).Color = Color.FromArgb(alpha, 244, 163, 44)

        Graph.Series(GST_DEVC1D).Color = Color.FromArgb(alpha - 50, 128, 128, 255)
        Graph.Series(GST_DEVC2D).Color = Color.FromArgb(alpha - 50, 244, 163, 44)

        GraphP.Series(GST_DEVC1D).Color = Color.FromArgb(alpha - 50, 128, 128, 255)
        GraphP.Series(GST_DEVC2D).Color = Color.FromArgb(alpha - 50, 244, 163, 44)

        Graph.Series(GST_BEANSR).Color = Color.FromArgb(alpha, 106, 52, 45)
        Graph.Series(GST_DRUMR).Color = Color.FromArgb(alpha, 28, 136, 208)
        Graph.Series(GST_HEATERR).Color = Color.FromArgb(alpha, Color.Red)
        Graph.Series(GST_GASR).Color = Color.FromArgb(alpha, Color.Green)


        GraphP.Series(GST_GASPR).Color = Color.FromArgb(alpha, 236, 156, 68)
        GraphP.Series(GST_FANR).Color = Color.FromArgb(alpha, 142, 197, 247)
        GraphP.Series(GST_FANR).Color = Color.FromArgb(alpha, Color.Gray)

        Graph.Series(GST_BEANSM).Color = Color.FromArgb(alpha, Color.Maroon)
        GraphP.Series(GST_BEANSM).Color = Color.FromArgb(alpha, Color.Maroon)

        Graph.Series(GST_GASM).Color = Color.FromArgb(alpha, 192, 192, 0)
        GraphP.Series(GST_GASM).Color = Color.FromArgb(alpha, 192, 192, 0)


        GraphP.Series(GST_DSP).Color = Color.FromArgb(alpha, Color.Gray)
        GraphP.Series(GST_DSPR).Color = Color.FromArgb(alpha - 50, Color.Gray)

        ' The axis limits are applied after the series are cleared. Because of that,
        ' ChangeGraphMinTime sees an empty bean series and uses MinGraph as given.
        Func.TempUnit = tempUnit
        ChangeGraphMinTime(MinGraph)
        ChangeGraphMinY(MinGraphY)
        ChangeRoRY(RoRGraphMinPos, RoRGraphMinNeg)
    End Sub

    ' The time axis of Graph, GraphP and frmGraph shows Duration minutes, or as many as the bean
    ' series already holds at one point a second.
    Public Sub ChangeGraphMinTime(ByVal Duration As Integer)
        ' With 725 bean points this gives 13 minutes, which replaces a smaller Duration. Option
        ' Strict Off lets the Double from Ceiling go into an Integer here.
        Dim MinVal As Integer = Math.Ceiling(Graph.Series(GST_BEANS).Points.Count / 60)
        If MinVal > Duration Then Duration = MinVal
        Graph.ChartAreas(GST_MAIN).AxisX.Maximum = Duration
        GraphP.ChartAreas(GST_MAIN).AxisX.Maximum = Duration
        ' frmGraph's chart is addressed by index 0 rather than by the area name.
        frmGraph.graphBCPM.ChartAreas(0).AxisX.Maximum = Duration
    End Sub

    ' Yvalue is in Celsius; Fahrenheit starts the axis at 32 and steps 90 (50 Celsius).
    Public Sub ChangeGraphMinY(ByVal Yvalue As Integer)
        With Graph.ChartAreas(GST_MAIN).AxisY
            If tempUnit = TemperatureUnit.Fahrenheit Then
                .Minimum = 32
                ' Func.Deg converts the Celsius limit for the Fahrenheit axis.
                .Maximum = CInt(Func.Deg(Yvalue, False, False, 0, False))
                .LabelStyle.Format = "#,##0"
                .Interval = 90
            Else
                .Minimum = 0
                .Maximum = Yvalue
                .LabelStyle.Format = "##0"
                .Interval = 50
            End If
            ' frmGraph's temperature labels follow the same number format as the main chart.
            frmGraph.graphBCPM.ChartAreas(0).AxisY.LabelStyle.Format = .LabelStyle.Format
        End With
    End Sub

    ' The rate-of-rise axis (Graph's second Y axis) runs from -Negval to Posval.
    Public Sub ChangeRoRY(ByVal Posval As Integer, ByVal Negval As Integer)
        With Graph.ChartAreas(GST_MAIN).AxisY2
            ' Negval is passed as a positive amount and negated before conversion, so the axis
            ' minimum falls below zero.
            .Minimum = Func.Deg(-Negval, False, False, 0, False)
            .Maximum = Func.Deg(Posval, False, False, 0, False)
            .LabelStyle.Format = If(tempUnit = TemperatureUnit.Fahrenheit, "#,##0", "##0")
            .Interval = If(tempUnit = TemperatureUnit.Fahrenheit, 9, 10)
        End With
    End Sub

    Sub ResetGraphData()
        ' On the first call GraphData is still Nothing. The Dispose call then throws, and the
        ' empty Catch skips it.
        Try
            GraphData.Dispose()
        Catch
        End Try

        GraphData = New DataSet("datasetgraph")

        Dim table1 As New DataTable(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290))
        Dim table2 As New DataTable(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890))
        frmGraph.ResetLabels(False)

        table1.Clear()
        ' Columns added by name alone hold strings, so the numbers from AddtoGraphData are stored
        ' as text.
        table1.Columns.Add("Time") 'The X axes time

        table2.Clear()
        ' This order must stay in step with the positional Rows.Add in AddtoGraphData. Inserting a
        ' column here shifts every later value.
        table2.Columns.Add("Bean Temp")
        table2.Columns.Add("Drum Temp")
        table2.Columns.Add("Exht Temp")
        table2.Columns.Add("Flue Temp")
        table2.Columns.Add("Gas Power %")
        table2.Columns.Add("Fan Speed %")
        table2.Columns.Add("Crack 1")
        table2.Columns.Add("Crack 2")
        table2.Columns.Add("IntBT")
        table2.Columns.Add("IntDT")
        table2.Columns.Add("IntET")
        table2.Columns.Add("IntBRS")
        table2.Columns.Add("rBT")
        table2.Columns.Add("rDT")
        table2.Columns.Add("rET")
        table2.Columns.Add("rBRS")
        table2.Columns.Add("Drum Speed %")

        ' The details table carries the roast's notes to the editor in row 30, where a profile keeps them.
        Dim table3 As New DataTable(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(43961))
        table3.Columns.Add("Value")
        ' Adds 31 empty rows, 0 to 30, so row 30 exists before anything writes to it. This loop's
        ' i is a local and does not touch the field i.
        For i As Integer = 0 To 30
            table3.Rows.Add("")
        Next

        ' The tables are added in a fixed order: time, readings, then details.
        GraphData.Tables.Add(table1)
        GraphData.Tables.Add(table2)
        GraphData.Tables.Add(table3)
    End Sub

#End Region

    ''' <summary>
    ''' The Connect button passes False to ConnectButton.
    ''' </summary>
    Private Sub cmdConnect_Click(sender As Object, e As EventArgs) Handles cmdConnect.Click
        ConnectButton(False)
    End Sub

End Class
