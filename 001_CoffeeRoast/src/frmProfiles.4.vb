' Replays a stored roast profile into this form's charts and computes summary rates for it.
' LoadGraph walks Profdata row by row, taking the time from table 0 and the readings from table 1
' at the same index. It plots temperatures on Graph and gas, fan and drum speed on GraphP
' according to the checked options, and passes each row's rate values to frmRoR. After the loop it
' smooths the curves, stores averages and modes, and sets GraphLoaded last. The two buttons load
' or update a local profile, each passing -7.
Imports System.Data.OleDb
Imports CDat
Imports CDat.CFile
Imports CDat.CFunctions
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class frmProfiles
    Inherits Form

    ''' <summary>
    ''' Table 1 is indexed by the row number of table 0, so it needs at least as many rows. Each
    ''' value is read as a string and converted with CDbl, so a blank time, temperature, percentage
    ''' or marker throws. Only the eight CPM and RoR columns fall back to CPMDefVal.
    ''' </summary>
    Public Sub LoadGraph()
        ' These lists keep each row's rate value for the mode, and the sums give the average.
        ' useDelta decides whether they hold the RoR columns or the CPM columns.
        Dim TotBeanRoR As New List(Of Double)
        Dim TotDrumRoR As New List(Of Double)
        Dim TotExhtRoR As New List(Of Double)
        Dim TotFlueRoR As New List(Of Double)
        Dim TotBeanRoRSum As Double
        Dim TotDrumRoRSum As Double
        Dim TotExhtRoRSum As Double
        Dim TotFlueRoRSum As Double
        Dim SampleCount As Integer

        For i As Integer = 0 To Profdata.Tables(0).Rows.Count - 1
            Dim Time As String = Profdata.Tables(0).Rows(i)(0).ToString
            Dim BT As String = Profdata.Tables(1).Rows(i)(0).ToString
            Dim DT As String = Profdata.Tables(1).Rows(i)(1).ToString
            Dim ET As String = Profdata.Tables(1).Rows(i)(2).ToString
            Dim FT As String = Profdata.Tables(1).Rows(i)(3).ToString
            Dim GasPer As String = Profdata.Tables(1).Rows(i)(4).ToString
            Dim FanPer As String = Profdata.Tables(1).Rows(i)(5).ToString
            Dim MarCPM As String = Profdata.Tables(1).Rows(i)(6).ToString
            Dim DryCPM As String = Profdata.Tables(1).Rows(i)(7).ToString
            Dim BeanCPM As String = Profdata.Tables(1).Rows(i)(8).ToString
            ' Blank cells are filled here so the later CDbl calls on these eight values do not
            ' fail on empty text.
            If BeanCPM = "" Then BeanCPM = CPMDefVal
            Dim DrumCPM As String = Profdata.Tables(1).Rows(i)(9).ToString
            If DrumCPM = "" Then DrumCPM = CPMDefVal
            Dim ExhtCPM As String = Profdata.Tables(1).Rows(i)(10).ToString
            If ExhtCPM = "" Then ExhtCPM = CPMDefVal
            Dim FlueCPM As String = Profdata.Tables(1).Rows(i)(11).ToString
            If FlueCPM = "" Then FlueCPM = CPMDefVal
            Dim BeanRoR As String = Profdata.Tables(1).Rows(i)(12).ToString
            If BeanRoR = "" Then BeanRoR = CPMDefVal
            Dim DrumRoR As String = Profdata.Tables(1).Rows(i)(13).ToString
            If DrumRoR = "" Then DrumRoR = CPMDefVal
            Dim ExhtRoR As String = Profdata.Tables(1).Rows(i)(14).ToString
            If ExhtRoR = "" Then ExhtRoR = CPMDefVal
            Dim FlueRoR As String = Profdata.Tables(1).Rows(i)(15).ToString
            If FlueRoR = "" Then FlueRoR = CPMDefVal
            Dim DrumSpeed As String = Profdata.Tables(1).Rows(i)(16).ToString

            If Me.opBean.Checked Then
                ' A series receives points only while its option is checked. Temperatures pass
                ' through Func.Deg with 2 as the precision argument before plotting.
                Me.Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(381)).Points.AddXY(CDbl(Time), Func.Deg(CDbl(BT), False, False, 2, False))
            End If
            If Me.opDrum.Checked Then
                Me.Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(385)).Points.AddXY(CDbl(Time), Func.Deg(CDbl(DT), False, False, 2, False))
            End If
            If Me.opExht.Checked Then
                Me.Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(386)).Points.AddXY(CDbl(Time), Func.Deg(CDbl(ET), False, False, 2, False))
            End If
            If Me.opFlue.Checked Then
                Me.Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(382)).Points.AddXY(CDbl(Time), Func.Deg(CDbl(FT), False, False, 2, False))
            End If
            If Me.opGas.Checked Then
                Me.GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(819)).Points.AddXY(CDbl(Time), CDbl(GasPer))
            End If
            If Me.opFan.Checked Then
                Me.GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(821)).Points.AddXY(CDbl(Time), CDbl(FanPer))
            End If
            ' Outside proSweet mode the drum speed column is ignored and the series gets a
            ' constant -1 at each time.
            If Not frmMain.proSweet Then
                If Me.opDSpeed.Checked Then
                    Me.GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(39802)).Points.AddXY(CDbl(Time), -1)
                End If
            Else
                If Me.opDSpeed.Checked Then
                    Me.GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(39802)).Points.AddXY(CDbl(Time), CDbl(DrumSpeed))
                End If
            End If

            If Me.opBean.Checked Then
                If frmMain.useDelta Then
                End If
            End If

            ' A positive MarCPM on any row but the last plots a point at the current top of the Y
            ' axis, so a nonzero marker rises to full height. Otherwise the raw value is plotted,
            ' for example 0 for an unmarked row. The last row always takes the raw value.
            If CDbl(MarCPM) > 0 And Not i = Profdata.Tables(0).Rows.Count - 1 Then
                Me.Graph.Series("cmpProfLines2").Points.AddXY(CDbl(Time), Me.Graph.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum)
                Me.GraphP.Series("cmpProfLines2").Points.AddXY(CDbl(Time), Me.GraphP.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum)
            Else
                Me.Graph.Series("cmpProfLines2").Points.AddXY(CDbl(Time), MarCPM)
                Me.GraphP.Series("cmpProfLines2").Points.AddXY(CDbl(Time), MarCPM)
            End If

            ' DryCPM uses the same rule on "Series1" in both charts.
            If CDbl(DryCPM) > 0 And Not i = Profdata.Tables(0).Rows.Count - 1 Then
                Me.Graph.Series("Series1").Points.AddXY(CDbl(Time), Me.Graph.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum)
                Me.GraphP.Series("Series1").Points.AddXY(CDbl(Time), Me.GraphP.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum)
            Else
                Me.Graph.Series("Series1").Points.AddXY(CDbl(Time), DryCPM)
                Me.GraphP.Series("Series1").Points.AddXY(CDbl(Time), DryCPM)
            End If

            ' PreGas plots the same quantity that frmRoR receives below, chosen by useDelta, and
            ' is smoothed after the loop.
            If frmMain.proSweet Then
                If frmMain.useDelta Then
                    Me.Graph.Series("PreGas").Points.AddXY(CDbl(Time), Func.Deg(CDbl(BeanRoR), False, False, 2, False))
                Else
                    Me.Graph.Series("PreGas").Points.AddXY(CDbl(Time), Func.Deg(CDbl(BeanCPM), False, False, 2, False))
                End If
            End If

            If frmMain.useDelta Then
                ' MarCPM and DryCPM go through CInt here, so fractional values are rounded.
                frmRoR.AddtoGraph(CDbl(Time), CDbl(BeanRoR), CDbl(DrumRoR), CDbl(FlueRoR), CDbl(ExhtRoR), CInt(MarCPM), CInt(DryCPM), False)
            Else
                frmRoR.AddtoGraph(CDbl(Time), CDbl(BeanCPM), CDbl(DrumCPM), CDbl(FlueCPM), CDbl(ExhtCPM), CInt(MarCPM), CInt(DryCPM), False)

            End If

            ' The totals use the same column set as the plots, so the averages describe the
            ' plotted curve.
            If Not frmMain.useDelta Then
                TotBeanRoRSum = TotBeanRoRSum + CDbl(BeanCPM)
                TotBeanRoR.Add(CDbl(BeanCPM))
                TotDrumRoRSum = TotDrumRoRSum + CDbl(DrumCPM)
                TotDrumRoR.Add(CDbl(DrumCPM))
                TotExhtRoRSum = TotExhtRoRSum + CDbl(ExhtCPM)
                TotExhtRoR.Add(CDbl(ExhtCPM))
                TotFlueRoRSum = TotFlueRoRSum + CDbl(FlueCPM)
                TotFlueRoR.Add(CDbl(FlueCPM))

            Else
                'run to average all aspects of the graph
                TotBeanRoRSum = TotBeanRoRSum + CDbl(BeanRoR)
                TotBeanRoR.Add(CDbl(BeanRoR))
                TotDrumRoRSum = TotDrumRoRSum + CDbl(DrumRoR)
                TotDrumRoR.Add(CDbl(DrumRoR))
                TotExhtRoRSum = TotExhtRoRSum + CDbl(ExhtRoR)
                TotExhtRoR.Add(CDbl(ExhtRoR))
                TotFlueRoRSum = TotFlueRoRSum + CDbl(FlueRoR)
                TotFlueRoR.Add(CDbl(FlueRoR))
            End If

            ' The X maximum is compared with the point count of series 381 divided into 60 per
            ' unit. For example, a maximum of 15 grows to 16 once that count minus one exceeds
            ' 900. GraphP is kept at the same maximum.
            If Me.Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(381)).Points.Count - 1 > Me.Graph.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum * 60 Then
                Me.Graph.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum += 1
                Me.GraphP.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum = Me.Graph.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum
            End If
            ' The check uses the raw BT, not the Func.Deg value, and adds one step of 50 per row.
            ' For example, a maximum of 250 with BT 260 becomes 300.
            If CDbl(BT) > Me.Graph.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum Then
                Me.Graph.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum += 50
            End If

            ' This check also copies the X maximum to frmRoR's graphBCPM chart.
            If Me.Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(381)).Points.Count - 1 > Me.Graph.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum * 60 Then
                Me.Graph.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum += 1
                Me.GraphP.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum = Me.Graph.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum
                Me.frmRoR.graphBCPM.ChartAreas("ChartArea1").AxisX.Maximum = Me.Graph.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.Maximum
            End If

        Next
        ' Development times are computed only after every point has been plotted.
        DoDevTimesEndCrack(False)
        DoDevTimesEndRoast(False)

        ' Smoothing runs once over the complete series, at the strength set by
        ' frmMain.RoRSensitivity.
        Call Func.SmoothGraph(Me.frmRoR.graphBCPM, frmMain.RoRSensitivity, "")
        Call Func.SmoothGraph(Me.Graph, frmMain.RoRSensitivity, "PreGas")

        ' One value was added to each list per row, so the row count is the divisor. For example,
        ' a sum of 123.4 over 10 rows gives an average of 12.3 after rounding to one decimal.
        SampleCount = Profdata.Tables(0).Rows.Count
        BRoRAvg = Math.Round(TotBeanRoRSum / SampleCount, 1)
        BRoRMode = Math.Round(Func.CalcMode(TotBeanRoR), 1)
        DRoRAvg = Math.Round(TotDrumRoRSum / SampleCount, 1)
        DRoRMode = Math.Round(Func.CalcMode(TotDrumRoR), 1)
        ERoRAvg = Math.Round(TotExhtRoRSum / SampleCount, 1)
        ERoRMode = Math.Round(Func.CalcMode(TotExhtRoR), 1)
        FRoRAvg = Math.Round(TotFlueRoRSum / SampleCount, 1)
        FRoRMode = Math.Round(Func.CalcMode(TotFlueRoR), 1)

        ' The turning point is searched on both charts. It is shown as a whole-number temperature
        ' followed by the time from Func.ConvertToTime.
        If frmMain.proSweet Then
            Dim turnPointer As New TPointer
            turnPointer = Func.FindTurnPoint(Me.Graph, Me.GraphP, False, False)
            Me.lblTurnPoint.Text = Func.Deg(turnPointer.Temp, True, False, 0, False) & "  " & Func.ConvertToTime(turnPointer.Time)
        End If
        ' The graph is loaded: the curve options may now show and hide their series.
        GraphLoaded = True
    End Sub


    Private Sub cmdUpdate_Click(sender As Object, e As EventArgs) Handles cmdUpdate.Click
        ' Passes False, -7 and an empty string to UpdateLocalProfile.
        Call UpdateLocalProfile(False, -7, "")
    End Sub

    Private Sub cmdLoadProfile_Click(sender As System.Object, e As System.EventArgs) Handles cmdLoadProfile.Click
        ' Loads through LoadLocalProfile with the same -7 argument used by the update button.
        Call LoadLocalProfile(-7)
    End Sub


End Class
