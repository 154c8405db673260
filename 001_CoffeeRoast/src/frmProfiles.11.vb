' Loads a saved roast profile from the Profdata DataSet onto the main form's two charts and the
' compare graph, so that it can be compared with a roast. Time values come from table "3", and
' readings come from the row with the same index in table "4". The useDelta flag picks which four
' columns feed both the compare graph and the mode and average labels. After plotting, the code
' smooths the curves, fills the summary labels, finds the turn point in proSweet mode, loads the
' profile notes and hands the profile rules to frmMain before SetupTempControl runs.
Imports System.Net.Sockets
Imports CDat.CFunctions
Imports System.Math
Imports CSet.SerializeObject
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Web

Partial Public Class frmProfiles
    Inherits System.Windows.Forms.Form

#Region "Public Variables"

#End Region

#Region "Re-Class Routines"

    ''' <summary>
    ''' Profdata and ProfRules must already hold the profile. Plotted cells are parsed with CDbl or
    ''' CInt, so a non-numeric cell throws a conversion error and stops the load with the charts
    ''' partly filled.
    ''' </summary>
    Private Sub CompareProfiles()
        ' These lists hold the bean, drum, exhaust and flue figures, in that order, that
        ' Func.CalcMode summarises. Which columns they come from depends on useDelta.
        Dim BT As List(Of Double) = New List(Of Double)
        Dim DT As List(Of Double) = New List(Of Double)
        Dim EX As List(Of Double) = New List(Of Double)
        Dim FT As List(Of Double) = New List(Of Double)

        frmMain.ResetGraph(True, False)

        ' Running sums, which are divided by ProfCount after the loop to give the averages.
        Dim BTAvg As Double = 0.0
        Dim DTAvg As Double = 0.0
        Dim ExAvg As Double = 0.0
        Dim FTAvg As Double = 0.0

        Dim BTMode As Double
        Dim DTMode As Double
        Dim ExMode As Double
        Dim FTMode As Double

        Dim xVal As String
        Dim BT_Val As String
        Dim DT_Val As String
        Dim BPM_SV As String
        Dim BPM_PV As String
        Dim BPM_Power As String
        Dim EXT_Val As String
        Dim FT_Val As String
        Dim EVENT1 As String
        Dim EVENT2 As String
        Dim Profbpm_sv As String
        Dim Profbpm_pv As String
        Dim Profbpm_power As String
        ' Also the divisor for the averages. With zero rows, the Double division 0/0 gives NaN,
        ' and NaN is what the labels show.
        Dim ProfCount = Profdata.Tables("3").Rows.Count

        ' The same row index is used for tables "3" and "4". If table "4" has fewer rows, the
        ' DataRowCollection indexer throws IndexOutOfRangeException.
        For lRow As Integer = 0 To Profdata.Tables("3").Rows.Count - 1
            xVal = Profdata.Tables("3").Rows(lRow).Item(0).ToString       'Time
            BT_Val = Profdata.Tables("4").Rows(lRow).Item(0).ToString    'Bean Temp
            DT_Val = Profdata.Tables("4").Rows(lRow).Item(1).ToString    'Drum Temp
            BPM_SV = Profdata.Tables("4").Rows(lRow).Item(2).ToString    'PID SV
            BPM_PV = Profdata.Tables("4").Rows(lRow).Item(3).ToString    'PID PV
            ' Power is read from column 5 and exhaust from column 4, so the column order does not
            ' follow the order of these variables.
            BPM_Power = Profdata.Tables("4").Rows(lRow).Item(5).ToString
            EXT_Val = Profdata.Tables("4").Rows(lRow).Item(4).ToString   'Exhaust Temp
            FT_Val = Profdata.Tables("4").Rows(lRow).Item(6).ToString
            EVENT1 = Profdata.Tables("4").Rows(lRow).Item(7).ToString
            EVENT2 = Profdata.Tables("4").Rows(lRow).Item(8).ToString
            Profbpm_sv = Profdata.Tables("4").Rows(lRow).Item(9).ToString
            Profbpm_pv = Profdata.Tables("4").Rows(lRow).Item(10).ToString
            Profbpm_power = Profdata.Tables("4").Rows(lRow).Item(11).ToString
            Dim ProfDeltaBT = Profdata.Tables("4").Rows(lRow).Item(12).ToString  'Profile Delta BT
            ' An empty delta cell falls back to CPMDefVal, so CDbl and the sums below get a
            ' number. The profile flue value at column 16 falls back to 0 instead.
            If ProfDeltaBT = "" Then ProfDeltaBT = CPMDefVal
            Dim ProfDeltaDT = Profdata.Tables("4").Rows(lRow).Item(13).ToString  'Profile Delta DT
            If ProfDeltaDT = "" Then ProfDeltaDT = CPMDefVal
            Dim ProfDeltaET = Profdata.Tables("4").Rows(lRow).Item(14).ToString  'Profile Delta ET
            If ProfDeltaET = "" Then ProfDeltaET = CPMDefVal
            Dim ProfDeltaFT = Profdata.Tables("4").Rows(lRow).Item(15).ToString  'Profile Delta FT
            If ProfDeltaFT = "" Then ProfDeltaFT = CPMDefVal
            Dim ProfFT = Profdata.Tables("4").Rows(lRow).Item(16).ToString  'Profile FT OT2
            If ProfFT = "" Then ProfFT = 0

            frmMain.Graph.Series("0").Points.AddXY(CDbl(xVal), CDbl(BT_Val))
            frmMain.Graph.Series("1").Points.AddXY(CDbl(xVal), CDbl(DT_Val))
            frmMain.Graph.Series("2").Points.AddXY(CDbl(xVal), CDbl(BPM_SV))
            frmMain.Graph.Series("3").Points.AddXY(CDbl(xVal), CDbl(BPM_PV))

            frmMain.GraphP.Series("0").Points.AddXY(CDbl(xVal), CDbl(EXT_Val))
            frmMain.GraphP.Series("1").Points.AddXY(CDbl(xVal), CDbl(BPM_Power))

            ' When proSweet is off and isPhantom is on, series "25" is plotted at -1 rather than
            ' at the profile flue value.
            If Not frmMain.proSweet And frmMain.isPhantom Then
                frmMain.GraphP.Series("25").Points.AddXY(CDbl(xVal), -1)
            Else
                frmMain.GraphP.Series("25").Points.AddXY(CDbl(xVal), CDbl(ProfFT))
            End If


            ' Flue temperature and EVENT1 are plotted the same way on both charts.
            frmMain.Graph.Series("8").Points.AddXY(CDbl(xVal), CDbl(FT_Val))
            frmMain.Graph.Series("9").Points.AddXY(CDbl(xVal), CDbl(EVENT1))

            frmMain.GraphP.Series("8").Points.AddXY(CDbl(xVal), CDbl(FT_Val))
            frmMain.GraphP.Series("9").Points.AddXY(CDbl(xVal), CDbl(EVENT1))

            ' Series "16" is filled only in proSweet mode, and the later smoothing call refers to
            ' it by name.
            If frmMain.proSweet Then
                If frmMain.useDelta Then
                    frmMain.Graph.Series("16").Points.AddXY(CDbl(xVal), CDbl(ProfDeltaBT))
                Else
                    frmMain.Graph.Series("16").Points.AddXY(CDbl(xVal), CDbl(EVENT2))
                End If
            End If

            ' The String cells are added to Double sums and lists by implicit conversion. The
            ' EVENT2 and Profbpm columns have no empty-cell default, unlike the delta columns.
            If frmMain.useDelta = False Then
                BTAvg = BTAvg + EVENT2
                BT.Add(EVENT2)

                DTAvg = DTAvg + Profbpm_sv
                DT.Add(Profbpm_sv)

                ExAvg = ExAvg + Profbpm_pv
                EX.Add(Profbpm_pv)

                FTAvg = FTAvg + Profbpm_power
                FT.Add(Profbpm_power)
            Else
                BTAvg = BTAvg + ProfDeltaBT
                BT.Add(ProfDeltaBT)

                DTAvg = DTAvg + ProfDeltaDT
                DT.Add(ProfDeltaDT)

                ExAvg = ExAvg + ProfDeltaET
                EX.Add(ProfDeltaET)

                FTAvg = FTAvg + ProfDeltaFT
                FT.Add(ProfDeltaFT)
            End If

            If frmMain.useDelta = True Then
                ' Uses the same useDelta choice as the sums above, so the compare graph and the
                ' labels describe the same data. CInt rounds FT_Val and EVENT1 to the nearest
                ' integer.
                frmGraph.AddtoGraph(xVal, ProfDeltaBT, ProfDeltaDT, ProfDeltaFT, ProfDeltaET, CInt(FT_Val), CInt(EVENT1), True)
            Else
                frmGraph.AddtoGraph(xVal, EVENT2, Profbpm_sv, Profbpm_power, Profbpm_pv, CInt(FT_Val), CInt(EVENT1), True)
            End If

            ' The X maximum is scaled by 60 against the point count. For example, with Maximum =
            ' 10 the axis grows to 11 once series "0" holds 602 points, and GraphP is kept at the
            ' same width.
            If frmMain.Graph.Series("0").Points.Count - 1 > frmMain.Graph.ChartAreas("0").AxisX.Maximum * 60 Then
                frmMain.Graph.ChartAreas("0").AxisX.Maximum = frmMain.Graph.ChartAreas("0").AxisX.Maximum + 1
                frmMain.GraphP.ChartAreas("0").AxisX.Maximum = frmMain.Graph.ChartAreas("0").AxisX.Maximum
            End If


            ' Each of the four checks can raise the Y maximum by one step of 50 for each row,
            ' based on the newest point of series "0" to "3".
            If frmMain.Graph.Series("0").Points(frmMain.Graph.Series("0").Points.Count - 1).YValues(0) > frmMain.Graph.ChartAreas("0").AxisY.Maximum Then
                frmMain.Graph.ChartAreas("0").AxisY.Maximum = frmMain.Graph.ChartAreas("0").AxisY.Maximum + 50
            End If

            If frmMain.Graph.Series("1").Points(frmMain.Graph.Series("1").Points.Count - 1).YValues(0) > frmMain.Graph.ChartAreas("0").AxisY.Maximum Then
                frmMain.Graph.ChartAreas("0").AxisY.Maximum = frmMain.Graph.ChartAreas("0").AxisY.Maximum + 50
            End If

            If frmMain.Graph.Series("2").Points(frmMain.Graph.Series("2").Points.Count - 1).YValues(0) > frmMain.Graph.ChartAreas("0").AxisY.Maximum Then
                frmMain.Graph.ChartAreas("0").AxisY.Maximum = frmMain.Graph.ChartAreas("0").AxisY.Maximum + 50
            End If

            If frmMain.Graph.Series("3").Points(frmMain.Graph.Series("3").Points.Count - 1).YValues(0) > frmMain.Graph.ChartAreas("0").AxisY.Maximum Then
                frmMain.Graph.ChartAreas("0").AxisY.Maximum = frmMain.Graph.ChartAreas("0").AxisY.Maximum + 50
            End If


        Next

        ' Table "6" is passed to frmMain as ProfCompare once plotting is done.
        frmMain.ProfCompare = Profdata.Tables("6")

        ' Smoothing runs only after every point has been added. The compare graph is smoothed with
        ' an empty series name, and the main graph with series "16".
        Func.SmoothGraph(frmGraph.graphBCPM, frmMain.RoRSensitivity, "")
        Func.SmoothGraph(frmMain.Graph, frmMain.RoRSensitivity, "16")

        ' The average is the sum divided by the row count. For example, 10, 12 and 14 give 36 / 3
        ' = 12.
        BTAvg = BTAvg / ProfCount
        BTMode = Func.CalcMode(BT)

        DTAvg = DTAvg / ProfCount
        DTMode = Func.CalcMode(DT)

        ExAvg = ExAvg / ProfCount
        ExMode = Func.CalcMode(EX)

        FTAvg = FTAvg / ProfCount
        FTMode = Func.CalcMode(FT)

        ' Each label shows the mode and then the average, each rounded to one decimal before
        ' Func.Deg formats it.
        frmGraph.lblBeanCompare.Text = "Bean: " & Func.Deg(Round(BTMode, 1), True, False, 2, False) & ", " & Func.Deg(Round(BTAvg, 1), True, False, 1, False)
        frmGraph.lblDrumCompare.Text = "Drum: " & Func.Deg(Round(DTMode, 1), True, False, 2, False) & ", " & Func.Deg(Round(DTAvg, 1), True, False, 1, False)
        frmGraph.lblExhtCompare.Text = "Exhaust: " & Func.Deg(Round(ExMode, 1), True, False, 2, False) & ", " & Func.Deg(Round(ExAvg, 1), True, False, 1, False)
        frmGraph.lblFlueCompare.Text = "Flue: " & Func.Deg(Round(FTMode, 1), True, False, 2, False) & ", " & Func.Deg(Round(FTAvg, 1), True, False, 1, False)

        frmGraph.HideShowAverages(False, False, True)
        frmGraph.HideShowCurrentData(False)

        ' In proSweet mode, the turn point is found from the series just plotted on both charts.
        If frmMain.proSweet Then
            Dim TPoint As New TPointer
            TPoint = Func.FindTurnPoint(frmMain.Graph, frmMain.GraphP, True, False)
            frmMain.lblTurnPoint.Text = Func.Deg(TPoint.Temp, True, False, 0, False) & " @ " & Func.ConvertToTime(TPoint.Time)
        End If

        ' Notes come from a fixed cell, row 30 of table "25", so that table needs at least 31
        ' rows.
        loadNotesFromString(Profdata.Tables("25").Rows(30).Item(0).ToString, frmMain.Graph, frmMain.GraphP, True, -1)

        ' After this assignment, frmMain.Rules and ProfRules refer to the same List object, so a
        ' change made through either name is seen by both.
        Dim tempRules As New List(Of Rule)
        tempRules = ProfRules
        frmMain.Rules = tempRules

        ' Runs last, so it sees the Rules that were just assigned.
        frmMain.SetupTempControl()

    End Sub

#End Region

End Class
