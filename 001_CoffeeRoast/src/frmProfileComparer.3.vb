Imports System.Windows.Forms.DataVisualization.Charting

Imports System.Drawing.Printing
Imports System.Drawing.Imaging


Partial Public Class frmProfileComparer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the Y-axis range, label format and interval on all ten charts from frmMain.tempUnit.
    ''' Yvalue is the upper bound for the temperature charts only. The rate-of-rise bounds come from
    ''' frmMain.RoRGraphMinNeg and frmMain.RoRGraphMinPos, and Yvalue never touches them. The
    ''' percentage charts are fixed at 0 to 100 with an interval of 10 whatever the arguments are.
    ''' </summary>
    Public Sub ChangeGraphMinY(ByVal Yvalue As Integer)

        ' newYvalue is worked out once, before the Select, so GraphMixed's secondary axis and
        ' GraphRoR both start from the same negative value in either branch.
        Dim newYvalue As Integer

        ' Negates RoRGraphMinNeg so the rate-of-rise axes can go below zero. For example, 20 gives
        ' 20 - 40 = -20.
        newYvalue = frmMain.RoRGraphMinNeg - (frmMain.RoRGraphMinNeg * 2)

        ' Only unit codes 0 and 1 are handled. Any other value leaves every axis exactly as it
        ' was.
        Select Case frmMain.tempUnit

            ' Yvalue and the rate-of-rise limits are used unconverted here, and labels are bare
            ' numbers with no unit suffix. For example, Yvalue 500 with interval 50 gives ten
            ' steps from 0 to 500.
            Case 0

                ' Each chart, in both branches and in ChangeGraphMinX, looks up its chart area
                ' with the same key from chvnEBfCZS(16956). Any chart whose area is stored under
                ' another key will not match this lookup.
                GraphMixed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Minimum = 0
                GraphMixed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum = Yvalue
                GraphMixed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.LabelStyle.Format = "{0}"
                GraphMixed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Interval = 50

                ' AxisY2 holds the rate-of-rise curve on the same chart as the temperatures, so it
                ' gets the RoR bounds rather than Yvalue. For example, RoRGraphMinNeg 20 and
                ' RoRGraphMinPos 40 give -20 to 40, which is six steps of 10.
                GraphMixed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY2.Minimum = newYvalue
                GraphMixed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY2.Maximum = frmMain.RoRGraphMinPos
                GraphMixed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY2.LabelStyle.Format = "{0}"
                GraphMixed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY2.Interval = 10

                ' In this branch GraphMixedP is a fixed 0 to 100 percent scale and does not depend
                ' on Yvalue.
                GraphMixedP.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Minimum = 0
                GraphMixedP.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum = 100
                GraphMixedP.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.LabelStyle.Format = "{0} %"
                GraphMixedP.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Interval = 10

                ' GraphDrum, GraphBean, GraphExhaust and GraphFlue repeat the primary-axis
                ' settings of GraphMixed, so a curve reads the same on its own chart as on the
                ' mixed one.
                GraphDrum.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Minimum = 0
                GraphDrum.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum = Yvalue
                GraphDrum.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.LabelStyle.Format = "{0}"
                GraphDrum.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Interval = 50

                GraphBean.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Minimum = 0
                GraphBean.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum = Yvalue
                GraphBean.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.LabelStyle.Format = "{0}"
                GraphBean.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Interval = 50

                GraphExhaust.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Minimum = 0
                GraphExhaust.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum = Yvalue
                GraphExhaust.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.LabelStyle.Format = "{0}"
                GraphExhaust.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Interval = 50

                GraphFlue.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Minimum = 0
                GraphFlue.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum = Yvalue
                GraphFlue.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.LabelStyle.Format = "{0}"
                GraphFlue.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Interval = 50

                ' GraphGas, GraphFan and GraphDrumSpeed get identical settings in both branches,
                ' so changing tempUnit never moves these three axes.
                GraphGas.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Minimum = 0
                GraphGas.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum = 100
                GraphGas.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.LabelStyle.Format = "{0} %"
                GraphGas.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Interval = 10

                GraphFan.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Minimum = 0
                GraphFan.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum = 100
                GraphFan.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.LabelStyle.Format = "{0} %"
                GraphFan.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Interval = 10

                GraphDrumSpeed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Minimum = 0
                GraphDrumSpeed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum = 100
                GraphDrumSpeed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.LabelStyle.Format = "{0} %"
                GraphDrumSpeed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Interval = 10

                ' GraphRoR gets exactly the same bounds and interval as GraphMixed's AxisY2, so
                ' the separate rate-of-rise chart and the overlay agree.
                GraphRoR.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Minimum = newYvalue
                GraphRoR.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum = frmMain.RoRGraphMinPos
                GraphRoR.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.LabelStyle.Format = "{0}"
                GraphRoR.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Interval = 10

            ' This branch gives the temperature charts different values from Case 0. GraphMixed
            ' keeps a minimum of 0 and an interval of 50. The four single-temperature charts use a
            ' minimum of 32 and an interval of 90. The rate-of-rise interval on GraphRoR is 9.
            Case 1

                GraphMixed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Minimum = 0
                ' Every temperature maximum is passed through Func.Deg and CInt, so Yvalue is
                ' always given in the Case 0 scale and the axis maximum is a whole number.
                GraphMixed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum = CInt(frmMain.Func.Deg(Yvalue, False, False, 0, False))
                ' The unit suffix is added only in this branch, through the label format. The
                ' plotted values themselves are not changed by this setting.
                GraphMixed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.LabelStyle.Format = "{0} °C"
                GraphMixed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Interval = 50

                ' The rate-of-rise bounds use CDbl rather than CInt, so fractional converted
                ' limits are kept.
                GraphMixed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY2.Minimum = CDbl(frmMain.Func.Deg(newYvalue, False, False, 2, False))
                ' The rate-of-rise calls to Func.Deg pass 2 as the fourth argument, where the
                ' temperature-maximum calls pass 0. Both ends of the range go through the same
                ' call, so the sign set by newYvalue carries through.
                GraphMixed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY2.Maximum = CDbl(frmMain.Func.Deg(frmMain.RoRGraphMinPos, False, False, 2, False))
                GraphMixed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY2.LabelStyle.Format = "{0} °C"
                GraphMixed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY2.Interval = 10

                ' GraphMixedP is not set in this branch and keeps whatever scale it already has.
                GraphDrum.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Minimum = 32
                ' The maximum comes from the same Func.Deg call as GraphMixed's AxisY maximum. The
                ' minimum of 32 means this chart's range is not the same as the mixed chart's
                ' range, which starts at 0.
                GraphDrum.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum = CInt(frmMain.Func.Deg(Yvalue, False, False, 0, False))
                GraphDrum.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.LabelStyle.Format = "{0} °C"
                GraphDrum.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Interval = 90

                GraphBean.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Minimum = 32
                GraphBean.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum = CInt(frmMain.Func.Deg(Yvalue, False, False, 0, False))
                GraphBean.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.LabelStyle.Format = "{0} °C"
                GraphBean.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Interval = 90

                GraphExhaust.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Minimum = 32
                GraphExhaust.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum = CInt(frmMain.Func.Deg(Yvalue, False, False, 0, False))
                GraphExhaust.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.LabelStyle.Format = "{0} °C"
                GraphExhaust.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Interval = 90

                GraphFlue.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Minimum = 32
                GraphFlue.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum = CInt(frmMain.Func.Deg(Yvalue, False, False, 0, False))
                GraphFlue.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.LabelStyle.Format = "{0} °C"
                GraphFlue.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Interval = 90

                ' These percentage settings copy Case 0 line for line, so editing one branch
                ' without the other makes the two unit modes differ.
                GraphGas.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Minimum = 0
                GraphGas.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum = 100
                GraphGas.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.LabelStyle.Format = "{0} %"
                GraphGas.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Interval = 10

                GraphFan.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Minimum = 0
                GraphFan.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum = 100
                GraphFan.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.LabelStyle.Format = "{0} %"
                GraphFan.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Interval = 10

                GraphDrumSpeed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Minimum = 0
                GraphDrumSpeed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum = 100
                GraphDrumSpeed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.LabelStyle.Format = "{0} %"
                GraphDrumSpeed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Interval = 10

                ' The bounds match GraphMixed's AxisY2 in this branch, but the interval is 9 here
                ' where AxisY2 uses 10. The two rate-of-rise grids are therefore spaced
                ' differently.
                GraphRoR.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Minimum = CDbl(frmMain.Func.Deg(newYvalue, False, False, 2, False))
                GraphRoR.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum = CDbl(frmMain.Func.Deg(frmMain.RoRGraphMinPos, False, False, 2, False))
                GraphRoR.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.LabelStyle.Format = "{0} °C"
                GraphRoR.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Interval = 9

        End Select

    End Sub

    ''' <summary>
    ''' Duration and the axis maximum are in minutes. A series is counted as 60 points per minute.
    ''' </summary>
    Public Sub ChangeGraphMinX(ByVal Duration As Integer)

        ' graphMax starts at Duration. Only the Else branch below can raise it, based on how many
        ' points the last series of GraphMixed holds.
        Dim graphMax As Integer

        graphMax = Duration

        ' With two or fewer series the time axis stays at Duration. Only the last series in
        ' GraphMixed decides whether it grows.
        If GraphMixed.Series.Count > 2 Then

            ' The threshold is Duration times 60 points. For example, Duration 12 gives 720. A
            ' last series with 700 points keeps the axis at 12 minutes.
            If GraphMixed.Series(GraphMixed.Series.Count - 1).Points.Count < (graphMax * 60) Then
                ' Restates the starting value, so a short last series never shrinks the axis below
                ' Duration.
                graphMax = Duration
            Else
                ' Rounds up so the last partial minute stays visible. For example, 725 points with
                ' Duration 12 is at least 720, so the axis becomes Ceiling(12.08) = 13.
                graphMax = CInt(Math.Ceiling(GraphMixed.Series(GraphMixed.Series.Count - 1).Points.Count / 60.0))
            End If

        Else

            graphMax = Duration

        End If

        ' All ten charts get the same maximum so their time axes line up when compared.
        GraphMixed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum = graphMax

        ' GraphMixedP and the eight charts after it only receive graphMax. None of them is checked
        ' for its own point count.
        GraphMixedP.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum = graphMax

        GraphDrum.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum = graphMax

        GraphBean.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum = graphMax

        GraphExhaust.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum = graphMax

        GraphFlue.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum = graphMax

        GraphGas.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum = graphMax

        GraphFan.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum = graphMax

        GraphDrumSpeed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum = graphMax

        GraphRoR.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum = graphMax

    End Sub

    ''' <summary>
    ''' Lets the user pick several profiles in a modal frmProfFilter, then passes each chosen number
    ''' to AddProfile. The X axis is rescaled after each add. The Y axes are not changed here.
    ''' </summary>
    Private Sub cmdAddRule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddRule.Click

        ' A new filter form is made on each click, so the settings below apply only to this one
        ' dialog.
        Dim frmPF As New frmProfFilter

        ' These settings must be made before ShowDialog so the filter opens for multi-select
        ' adding instead of loading a single profile.
        frmPF.LstProfiles.MultiSelect = True
        frmPF.ForComparer = True
        frmPF.cmdLoadProfile.Text = "Add profile"
        ' ShowDialog blocks until the filter closes, so ProfNos is complete when it is read below.
        frmPF.ShowDialog()

        ' An empty ProfNos, such as when nothing was picked, adds nothing and leaves the axes
        ' unchanged.
        If frmPF.ProfNos.Count > 0 Then

            ' Profiles are added in the order they appear in ProfNos, from index 0 up. The last
            ' one added is therefore the series that the final ChangeGraphMinX call checks.
            For i As Integer = 0 To frmPF.ProfNos.Count - 1

                ' frmMain.MinGraph is passed as Duration on every pass, so the axis can only grow
                ' past it when the newest series has at least MinGraph times 60 points.
                AddProfile(frmPF.ProfNos(i), True)
                ' Rescaling after each AddProfile means the check always runs against the series
                ' just added, since that one is last.
                ChangeGraphMinX(frmMain.MinGraph)

            Next

        End If

        ' A form shown with ShowDialog is hidden rather than disposed on close. It is released
        ' here, only after ProfNos has been read.
        frmPF.Dispose()

        ' Clears the local reference so the disposed form cannot be used again in this handler.
        frmPF = Nothing

    End Sub

End Class
