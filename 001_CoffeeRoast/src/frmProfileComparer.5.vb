' Builds one profile's chart series for the comparison form and fills them from two tables in
' ProfileData. AddProfileGraph first creates a spline series named after the profile in each of
' eight single-value charts. It then calls DefineSeriesForMixedChart to create prefixed series in
' the two mixed charts, and walks the rows, adding one point per row to every series. Afterwards
' it may widen the X axis of seven charts and smooths and trends the RoR chart through
' frmMain.Func. Finally it stores the RoR average and mode in BRoRAvg and BRoRMode and writes them
' into the profile's row of LstProfiles.
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class frmProfileComparer
    Inherits System.Windows.Forms.Form
#Region " Code and Methods Entry"

    ' These two hold the average and the mode of the RoR for a profile

#Region " Assign new series for a profile"
    ''' <summary>
    ''' Adds one profile to every chart and fills it from ProfileData. ProfName names the series and
    ''' ProfNo finds the matching row in LstProfiles. The chart's SeriesCollection.Add rejects a
    ''' name it already holds, so calling this twice with the same ProfName throws before any points
    ''' are added.
    ''' </summary>
    Public Sub AddProfileGraph(ByVal ProfName As String, ByVal ProfNo As Integer)
        ' Collects the RoR value chosen for each row (the plain or the delta column, per
        ' frmMain.useDelta) so that CalcMode can take the mode of all of them after the loop.
        Dim yLst As New List(Of Double)

        ' first we use standerd procedures to set up series
        Dim MySeriesDrumFilterOFF As Series = GraphDrum.Series.Add(ProfName)
        ' Every series in this method and in DefineSeriesForMixedChart is placed in the chart area
        ' named by chvnEBfCZS(16956). The same name is used later to read and widen each chart's X
        ' axis.
        MySeriesDrumFilterOFF.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        MySeriesDrumFilterOFF.ChartType = DataVisualization.Charting.SeriesChartType.Spline
        MySeriesDrumFilterOFF.LegendText = ProfName
        MySeriesDrumFilterOFF.IsVisibleInLegend = True

        Dim MySeriesBeanFilterOFF As Series = GraphBean.Series.Add(ProfName)
        MySeriesBeanFilterOFF.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        MySeriesBeanFilterOFF.ChartType = DataVisualization.Charting.SeriesChartType.Spline
        MySeriesBeanFilterOFF.LegendText = ProfName
        MySeriesBeanFilterOFF.IsVisibleInLegend = True

        Dim MySeriesExhaustFilterOFF As Series = GraphExhaust.Series.Add(ProfName)
        MySeriesExhaustFilterOFF.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        MySeriesExhaustFilterOFF.ChartType = DataVisualization.Charting.SeriesChartType.Spline
        MySeriesExhaustFilterOFF.LegendText = ProfName
        MySeriesExhaustFilterOFF.IsVisibleInLegend = True

        Dim MySeriesFlueFilterOFF As Series = GraphFlue.Series.Add(ProfName)
        MySeriesFlueFilterOFF.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        MySeriesFlueFilterOFF.ChartType = DataVisualization.Charting.SeriesChartType.Spline
        MySeriesFlueFilterOFF.LegendText = ProfName
        MySeriesFlueFilterOFF.IsVisibleInLegend = True

        Dim MySeriesGasFilterOFF As Series = GraphGas.Series.Add(ProfName)
        MySeriesGasFilterOFF.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        MySeriesGasFilterOFF.ChartType = DataVisualization.Charting.SeriesChartType.Spline
        MySeriesGasFilterOFF.LegendText = ProfName
        MySeriesGasFilterOFF.IsVisibleInLegend = True

        Dim MySeriesFanFilterOFF As Series = GraphFan.Series.Add(ProfName)
        MySeriesFanFilterOFF.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        MySeriesFanFilterOFF.ChartType = DataVisualization.Charting.SeriesChartType.Spline
        MySeriesFanFilterOFF.LegendText = ProfName
        MySeriesFanFilterOFF.IsVisibleInLegend = True

        Dim MySeriesDrumSpeedFilterOFF As Series = GraphDrumSpeed.Series.Add(ProfName)
        MySeriesDrumSpeedFilterOFF.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        MySeriesDrumSpeedFilterOFF.ChartType = DataVisualization.Charting.SeriesChartType.Spline
        MySeriesDrumSpeedFilterOFF.LegendText = ProfName
        MySeriesDrumSpeedFilterOFF.IsVisibleInLegend = True

        ' The RoR series goes on the primary Y axis here. Its twin in the mixed chart goes on the
        ' secondary axis, so it can share the mixed chart with temperatures on a different scale.
        Dim MySeriesRoR As Series = GraphRoR.Series.Add(ProfName)
        MySeriesRoR.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        MySeriesRoR.ChartType = DataVisualization.Charting.SeriesChartType.Spline
        MySeriesRoR.LegendText = ProfName
        MySeriesRoR.IsVisibleInLegend = True
        MySeriesRoR.YAxisType = DataVisualization.Charting.AxisType.Primary

        ' then we add series for mixed chart
        Call DefineSeriesForMixedChart(ProfName, ProfNo)

        ' then we add our datapoints
        Dim MySum As Double
        ' Loops once per row of the table named by chvnEBfCZS(33290). Row i of that table supplies
        ' the time, and row i of the table named by chvnEBfCZS(33890) supplies every reading. The
        ' second table therefore needs at least as many rows as the first.
        For i = 0 To ProfileData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count - 1 ' standerd profile
            'start sectors
            Dim sSec As String = ProfileData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows(i).Item(0).ToString 'time
            ' Columns 0 to 5, 8, 12 and 16 of the readings row are read by position. The gas and
            ' fan columns come in the order 5 then 4, as the trailing comments say.
            Dim sBT As String = ProfileData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(0).ToString 'Bean 
            Dim sDT As String = ProfileData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(1).ToString 'Drum
            Dim [sET] As String = ProfileData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(2).ToString 'Exhaust 
            Dim sFT As String = ProfileData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(3).ToString 'Flue 
            Dim sFan As String = ProfileData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(5).ToString 'fan
            Dim sGas As String = ProfileData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(4).ToString 'gas
            Dim sDRor As String = ProfileData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(8).ToString 'ror
            ' An empty cell would make CDbl throw further down. Assigning 0 to the String turns it
            ' into "0", so a blank RoR plots and sums as zero.
            If sDRor = "" Then sDRor = 0
            Dim sDRorDelta As String = ProfileData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(12).ToString 'ror Delta
            If sDRorDelta = "" Then sDRorDelta = 0
            Dim sDSpeed As String 'drum speed
            ' A readings table without column 16 makes Rows(i).Item(16) throw. The Catch turns
            ' that case into a drum speed of "0" instead of stopping the whole load.
            Try
                sDSpeed = ProfileData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(16).ToString 'drum speed
            Catch
                sDSpeed = 0
            End Try
            'end sectors
            GraphBean.Series(ProfName).Points.AddXY(CDbl(sSec), _
                                                frmMain.Func.Deg(CDbl(sBT)))

            GraphDrum.Series(ProfName).Points.AddXY(CDbl(sSec), _
                                                frmMain.Func.Deg(CDbl(sDT)))

            GraphExhaust.Series(ProfName).Points.AddXY(CDbl(sSec), _
                                                frmMain.Func.Deg(CDbl([sET])))

            GraphFlue.Series(ProfName).Points.AddXY(CDbl(sSec), _
                                                frmMain.Func.Deg(CDbl(sFT)))

            ' Gas, fan and drum speed go in as plain numbers, while temperatures and RoR pass
            ' through frmMain.Func.Deg first.
            GraphGas.Series(ProfName).Points.AddXY(CDbl(sSec), _
                                                CDbl(sGas))

            GraphFan.Series(ProfName).Points.AddXY(CDbl(sSec), _
                                                CDbl(sFan))

            GraphDrumSpeed.Series(ProfName).Points.AddXY(CDbl(sSec), _
                                                CDbl(sDSpeed))
            ' frmMain.useDelta chooses between column 12 and column 8. The same choice is made
            ' again for the mixed RoR point and for the sum and mode list, so all three always
            ' agree.
            If frmMain.useDelta = True Then
                GraphRoR.Series(ProfName).Points.AddXY(CDbl(sSec), _
                                               frmMain.Func.Deg(CDbl(sDRorDelta)))
            Else
                GraphRoR.Series(ProfName).Points.AddXY(CDbl(sSec), _
                                               frmMain.Func.Deg(CDbl(sDRor)))
            End If

            'points for the mixed charts
            Dim DrumPoint As New DataVisualization.Charting.DataPoint
            ' Each mixed-chart point starts with Y set to -1000 and keeps the real value in Tag.
            ' When the option button for that reading is checked, Y takes the Tag value. When it
            ' is unchecked, the point keeps -1000 while the real value stays in Tag.
            DrumPoint.XValue = CDbl(sSec)
            DrumPoint.YValues(0) = -1000
            DrumPoint.Tag = frmMain.Func.Deg(CDbl(sDT))
            ' Tag is an Object, so this assignment relies on late-bound conversion back to Double.
            If opDrum.Checked Then DrumPoint.YValues(0) = DrumPoint.Tag
            ' The series is found by the same prefix-plus-name string that
            ' DefineSeriesForMixedChart used to create it. If the two prefixes differ, this lookup
            ' fails.
            GraphMixed.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19328) & ProfName).Points.Add(DrumPoint)

            Dim BeanPoint As New DataVisualization.Charting.DataPoint
            BeanPoint.XValue = CDbl(sSec)
            BeanPoint.YValues(0) = -1000
            BeanPoint.Tag = frmMain.Func.Deg(CDbl(sBT))
            If opBean.Checked Then BeanPoint.YValues(0) = BeanPoint.Tag
            GraphMixed.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19364) & ProfName).Points.Add(BeanPoint)

            Dim ExhtPoint As New DataVisualization.Charting.DataPoint
            ExhtPoint.XValue = CDbl(sSec)
            ExhtPoint.YValues(0) = -1000
            ExhtPoint.Tag = frmMain.Func.Deg(CDbl([sET]))
            If opExht.Checked Then ExhtPoint.YValues(0) = ExhtPoint.Tag
            GraphMixed.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19400) & ProfName).Points.Add(ExhtPoint)

            Dim FluePoint As New DataVisualization.Charting.DataPoint
            FluePoint.XValue = CDbl(sSec)
            FluePoint.YValues(0) = -1000
            FluePoint.Tag = frmMain.Func.Deg(CDbl(sFT))
            If opFlue.Checked Then FluePoint.YValues(0) = FluePoint.Tag
            GraphMixed.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19436) & ProfName).Points.Add(FluePoint)

            ' Gas, fan and drum speed points go to GraphMixedP. Drum, bean, exhaust, flue and RoR
            ' points go to GraphMixed, matching where their series were created.
            Dim GasPoint As New DataVisualization.Charting.DataPoint
            GasPoint.XValue = CDbl(sSec)
            GasPoint.YValues(0) = -1000
            GasPoint.Tag = CDbl(sGas)
            If opGas.Checked Then GasPoint.YValues(0) = GasPoint.Tag
            GraphMixedP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19472) & ProfName).Points.Add(GasPoint)

            Dim FanPoint As New DataVisualization.Charting.DataPoint
            FanPoint.XValue = CDbl(sSec)
            FanPoint.YValues(0) = -1000
            FanPoint.Tag = CDbl(sFan)
            If opFan.Checked Then FanPoint.YValues(0) = FanPoint.Tag
            GraphMixedP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19504) & ProfName).Points.Add(FanPoint)

            Dim DspeedPoint As New DataVisualization.Charting.DataPoint
            DspeedPoint.XValue = CDbl(sSec)
            DspeedPoint.YValues(0) = -1000
            DspeedPoint.Tag = CDbl(sDSpeed)
            If opDSpeed.Checked Then DspeedPoint.YValues(0) = DspeedPoint.Tag
            GraphMixedP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19536) & ProfName).Points.Add(DspeedPoint)

            Dim RorPoint As New DataVisualization.Charting.DataPoint
            RorPoint.XValue = CDbl(sSec)
            RorPoint.YValues(0) = -1000
            If frmMain.useDelta = True Then
                RorPoint.Tag = frmMain.Func.Deg(CDbl(sDRorDelta))
            Else
                RorPoint.Tag = frmMain.Func.Deg(CDbl(sDRor))
            End If

            If opRoR.Checked Then RorPoint.YValues(0) = RorPoint.Tag
            GraphMixed.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19572) & ProfName).Points.Add(RorPoint)

            ' The running sum and the mode list take the same value that was plotted. For example,
            ' RoR values 10, 12 and 14 give MySum 36.
            If frmMain.useDelta = False Then
                MySum += CDbl(sDRor)
                'Add to Mode array
                yLst.Add(CDbl(sDRor))
            Else
                MySum += CDbl(sDRorDelta)
                'Add to Delta mode array
                yLst.Add(CDbl(sDRorDelta))
            End If

        Next
        ' Widens the X axis when the drum series has more points than AxisX.Maximum times 60. For
        ' example, with Maximum 15 and 950 points, 949 > 900, so Maximum becomes 16 and is copied
        ' to the other six single-value charts. The step is 1 however far over the count is.
        ' GraphRoR and the mixed charts keep their own axes.
        If GraphDrum.Series(ProfName).Points.Count - 1 > (GraphDrum.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum * 60) Then
            Dim mval As Integer
            GraphDrum.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum += 1
            mval = GraphDrum.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum
            GraphBean.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum = mval
            GraphExhaust.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum = mval
            GraphFlue.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum = mval
            GraphGas.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum = mval
            GraphFan.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum = mval
            GraphDrumSpeed.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum = mval
        End If

        'Calc RoR
        frmMain.Func.SmoothGraph(GraphRoR, frmMain.RoRSensitivity, ProfName)
        ' Passes the dataset that owns table 0, both table names and column indexes 0 and 8 on to
        ' frmMain.Func, together with the current sensitivity and useDelta setting.
        frmMain.Func.TrendGraphFromDataSet(ProfileData.Tables(0).DataSet, GraphRoR, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290), Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890), 0, 8, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(64), 10, _
                                           False, frmMain.RoRSensitivity, frmMain.useDelta, 0)
        Dim mCount As Integer
        'Get no of samples
        mCount = ProfileData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count

        ' Divides the summed RoR by the row count and rounds to one decimal place, so the example
        ' 36 / 3 gives 12.0. With no rows both numbers are zero and the Double division gives NaN.
        BRoRAvg = Math.Round(MySum / (mCount), 1)
        ' call Calc Mode Function, but add list of doubles as argument
        BRoRMode = Math.Round(frmMain.Func.CalcMode(yLst), 1)
        ' Finds the list row whose first column equals ProfNo. It writes the average and the mode
        ' into subitems 8 and 9 of that row, formatted through Deg with True. The first column is
        ' parsed with CDbl, so text that is not a number throws here.
        For i = 0 To LstProfiles.Items.Count - 1
            If CDbl(LstProfiles.Items(i).Text) = ProfNo Then
                LstProfiles.Items(i).SubItems(8).Text = frmMain.Func.Deg(BRoRAvg, True)
                LstProfiles.Items(i).SubItems(9).Text = frmMain.Func.Deg(BRoRMode, True)
            End If
        Next
        ' The loading label is hidden only after every chart and the list row are filled.
        lblLoading.Visible = False


    End Sub
    ''' <summary>
    ''' Creates the seven mixed-chart series for one profile. Each series name is a chvnEBfCZS
    ''' prefix joined to ProfName, and AddProfileGraph uses the same string to add points. The
    ''' legend text uses a different chvnEBfCZS string for each series, also joined to ProfName. Tag
    ''' holds the bare profile name, so code holding only the series can still tell which profile it
    ''' belongs to.
    ''' </summary>
    Private Sub DefineSeriesForMixedChart(ByVal ProfName As String, ByVal ProfNo As Integer)

        Dim MySeriesMixedDrum As Series = GraphMixed.Series.Add(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19328) & ProfName)
        MySeriesMixedDrum.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        MySeriesMixedDrum.Tag = ProfName
        MySeriesMixedDrum.ChartType = DataVisualization.Charting.SeriesChartType.Spline
        MySeriesMixedDrum.LegendText = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19346) & ProfName
        MySeriesMixedDrum.IsVisibleInLegend = True

        Dim MySeriesMixedBean As Series = GraphMixed.Series.Add(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19364) & ProfName)
        MySeriesMixedBean.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        MySeriesMixedBean.Tag = ProfName
        MySeriesMixedBean.ChartType = DataVisualization.Charting.SeriesChartType.Spline
        MySeriesMixedBean.LegendText = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19382) & ProfName
        MySeriesMixedBean.IsVisibleInLegend = True

        Dim MySeriesMixedExht As Series = GraphMixed.Series.Add(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19400) & ProfName)
        MySeriesMixedExht.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        MySeriesMixedExht.Tag = ProfName
        MySeriesMixedExht.ChartType = DataVisualization.Charting.SeriesChartType.Spline
        MySeriesMixedExht.LegendText = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19418) & ProfName
        MySeriesMixedExht.IsVisibleInLegend = True

        Dim MySeriesMixedFlue As Series = GraphMixed.Series.Add(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19436) & ProfName)
        MySeriesMixedFlue.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        MySeriesMixedFlue.Tag = ProfName
        MySeriesMixedFlue.ChartType = DataVisualization.Charting.SeriesChartType.Spline
        MySeriesMixedFlue.LegendText = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19454) & ProfName
        MySeriesMixedFlue.IsVisibleInLegend = True

        ' Gas, fan and drum speed are placed on GraphMixedP rather than GraphMixed, keeping them
        ' apart from the temperature series.
        Dim MySeriesMixedGas As Series = GraphMixedP.Series.Add(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19472) & ProfName)
        MySeriesMixedGas.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        MySeriesMixedGas.Tag = ProfName
        MySeriesMixedGas.ChartType = DataVisualization.Charting.SeriesChartType.Spline
        MySeriesMixedGas.LegendText = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19488) & ProfName
        MySeriesMixedGas.IsVisibleInLegend = True

        Dim MySeriesMixedFan As Series = GraphMixedP.Series.Add(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19504) & ProfName)
        MySeriesMixedFan.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        MySeriesMixedFan.Tag = ProfName
        MySeriesMixedFan.ChartType = DataVisualization.Charting.SeriesChartType.Spline
        MySeriesMixedFan.LegendText = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19520) & ProfName
        MySeriesMixedFan.IsVisibleInLegend = True

        Dim MySeriesMixedDspeed As Series = GraphMixedP.Series.Add(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19536) & ProfName)
        MySeriesMixedDspeed.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        MySeriesMixedDspeed.Tag = ProfName
        MySeriesMixedDspeed.ChartType = DataVisualization.Charting.SeriesChartType.Spline
        MySeriesMixedDspeed.LegendText = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19552) & ProfName
        MySeriesMixedDspeed.IsVisibleInLegend = True

        Dim MySeriesMixedRor As Series = GraphMixed.Series.Add(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19572) & ProfName)
        MySeriesMixedRor.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        MySeriesMixedRor.Tag = ProfName
        MySeriesMixedRor.ChartType = DataVisualization.Charting.SeriesChartType.Spline
        MySeriesMixedRor.LegendText = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19588) & ProfName
        ' Only the mixed RoR series uses the secondary Y axis, so its scale is kept separate from
        ' the temperature series drawn on the same chart.
        MySeriesMixedRor.YAxisType = DataVisualization.Charting.AxisType.Secondary
        MySeriesMixedRor.IsVisibleInLegend = True
    End Sub
#End Region

#End Region
End Class
