' Resets and rescales the roast charts on this form and the matching chart on frmRoR, plus a label
' format on frmGraph. ResetGraph is the entry point: it recolours the series of Graph and GraphP,
' clears one of two sets of series depending on its flag, then calls the three axis methods with
' limits read from frmMain. ChangeGraphMinTime sizes the X axis from a requested duration or from
' the point counts left on the chart. ChangeGraphMinY and ChangeRoRY choose Y-axis limits, label
' formats and intervals by frmMain.tempUnit. Every series and chart area is addressed through
' CDat.RoastLog, so each chart must already contain all of them.
Partial Public Class frmProfiles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CompareVals chooses what is wiped: True clears RoR, RoRB, RoR_S and the *_VAL_C series on
    ''' frmRoR, while False clears BP, BT, RoastReg, the *_L series and the *_VAL series. Colours
    ''' are reapplied in both cases.
    ''' </summary>
    Public Sub ResetGraph(ByVal CompareVals As Boolean)
        Dim TransVal As Integer

        ' An alpha of 150 out of 255 keeps the recoloured series partly transparent, so
        ' overlapping curves stay visible. FC_E and SC_E use 150 - 50 = 100, which makes them
        ' fainter still.
        TransVal = 150

        Graph.Series(CDat.RoastLog.RoastReg).Color = (Color.FromArgb(TransVal, 128, 128, 255))
        Graph.Series(CDat.RoastLog.BT).Color = (Color.FromArgb(TransVal, 244, 163, 44))

        ' GraphP gets the same RoastReg and BT colours as Graph, so each curve looks the same on
        ' both charts.
        GraphP.Series(CDat.RoastLog.RoastReg).Color = (Color.FromArgb(TransVal, 128, 128, 255))
        GraphP.Series(CDat.RoastLog.BT).Color = (Color.FromArgb(TransVal, 244, 163, 44))

        Graph.Series(CDat.RoastLog.RoR).Color = (Color.FromArgb(TransVal, 106, 52, 45))
        Graph.Series(CDat.RoastLog.RoRB).Color = (Color.FromArgb(TransVal, 28, 136, 208))
        Graph.Series(CDat.RoastLog.RoR_S).Color = ((Color.FromArgb(TransVal, Color.Red)))
        Graph.Series(CDat.RoastLog.RoR_SB).Color = (Color.FromArgb(TransVal, Color.Green))

        GraphP.Series(CDat.RoastLog.RoR_P).Color = (Color.FromArgb(TransVal, 236, 156, 68))
        GraphP.Series(CDat.RoastLog.RoR_ZP).Color = (Color.FromArgb(TransVal, 142, 197, 247))
        GraphP.Series(CDat.RoastLog.RoR_Z).Color = (Color.FromArgb(TransVal, Color.Gray))

        Graph.Series(CDat.RoastLog.FC_E).Color = (Color.FromArgb(TransVal - 50, 128, 128, 255))
        Graph.Series(CDat.RoastLog.SC_E).Color = (Color.FromArgb(TransVal - 50, 244, 163, 44))

        GraphP.Series(CDat.RoastLog.FC_E).Color = (Color.FromArgb(TransVal - 50, 128, 128, 255))
        GraphP.Series(CDat.RoastLog.SC_E).Color = (Color.FromArgb(TransVal - 50, 244, 163, 44))

        Graph.Series(CDat.RoastLog.BTD).Color = (Color.FromArgb(TransVal, 155, 146, 132))
        Graph.Series(CDat.RoastLog.AH).Color = (Color.FromArgb(TransVal, Color.Maroon))
        GraphP.Series(CDat.RoastLog.AH).Color = (Color.FromArgb(TransVal, Color.Maroon))

        Graph.Series(CDat.RoastLog.BH).Color = (Color.FromArgb(TransVal, 192, 192, 0))
        GraphP.Series(CDat.RoastLog.BH).Color = (Color.FromArgb(TransVal, 192, 192, 0))

        If CompareVals = True Then
            Graph.Series(CDat.RoastLog.RoR).Points.Clear()
            Graph.Series(CDat.RoastLog.RoRB).Points.Clear()
            Graph.Series(CDat.RoastLog.RoR_S).Points.Clear()
            Graph.Series(CDat.RoastLog.RoR_SB).Points.Clear()

            GraphP.Series(CDat.RoastLog.RoR_P).Points.Clear()
            GraphP.Series(CDat.RoastLog.RoR_ZP).Points.Clear()
            GraphP.Series(CDat.RoastLog.RoR_Z).Points.Clear()

            Graph.Series(CDat.RoastLog.FC_E).Points.Clear()
            Graph.Series(CDat.RoastLog.SC_E).Points.Clear()
            GraphP.Series(CDat.RoastLog.FC_E).Points.Clear()
            GraphP.Series(CDat.RoastLog.SC_E).Points.Clear()

            Graph.Series(CDat.RoastLog.BTD).Points.Clear()
            Graph.Series(CDat.RoastLog.BH).Points.Clear()
            GraphP.Series(CDat.RoastLog.BH).Points.Clear()

            Graph.Series(CDat.RoastLog.AH).Points.Clear()
            GraphP.Series(CDat.RoastLog.AH).Points.Clear()

            ' frmRoR.graphBCPM holds its own *_VAL_C series, and they are cleared together with
            ' the ones on this form.
            frmRoR.graphBCPM.Series(CDat.RoastLog.TI_VAL_C).Points.Clear()
            frmRoR.graphBCPM.Series(CDat.RoastLog.IntenseControl_VAL_C).Points.Clear()
            frmRoR.graphBCPM.Series(CDat.RoastLog.PV_VAL_C).Points.Clear()
            frmRoR.graphBCPM.Series(CDat.RoastLog.SV_VAL_C).Points.Clear()
            frmRoR.graphBCPM.Series(CDat.RoastLog.RoR_VAL_C).Points.Clear()

            frmRoR.graphBCPM.Series(CDat.RoastLog.SpeedZP_VAL_C).Points.Clear()
            frmRoR.graphBCPM.Series(CDat.RoastLog.SpeedP_VAL_C).Points.Clear()

            frmRoR.graphBCPM.Series(CDat.RoastLog.RoRQ_VAL_C).Points.Clear()
        Else


            ' This branch leaves RoR in place but clears BP. Afterwards only RoR's remaining
            ' points can push ChangeGraphMinTime past the requested duration. The other branch
            ' does the reverse.
            Graph.Series(CDat.RoastLog.BP).Points.Clear()
            Graph.Series(CDat.RoastLog.TI).Points.Clear()
            Graph.Series(CDat.RoastLog.AIV).Points.Clear()

            Graph.Series(CDat.RoastLog.RoRQ).Points.Clear()

            GraphP.Series(CDat.RoastLog.RoR_P_L).Points.Clear()
            GraphP.Series(CDat.RoastLog.RoR_ZP_L).Points.Clear()
            GraphP.Series(CDat.RoastLog.RoR_Z_L).Points.Clear()

            Graph.Series(CDat.RoastLog.BT_E).Points.Clear()
            Graph.Series(CDat.RoastLog.RoastReg).Points.Clear()
            Graph.Series(CDat.RoastLog.BT).Points.Clear()

            GraphP.Series(CDat.RoastLog.RoastReg).Points.Clear()
            GraphP.Series(CDat.RoastLog.BT).Points.Clear()

            Graph.Series(CDat.RoastLog.FC_L).Points.Clear()

            GraphP.Series(CDat.RoastLog.FC_L).Points.Clear()

            Graph.Series(CDat.RoastLog.BTD_L).Points.Clear()

            GraphP.Series(CDat.RoastLog.BTD_L).Points.Clear()

            frmRoR.graphBCPM.Series(CDat.RoastLog.TI_VAL).Points.Clear()
            frmRoR.graphBCPM.Series(CDat.RoastLog.IntenseControl_VAL).Points.Clear()
            frmRoR.graphBCPM.Series(CDat.RoastLog.PV_VAL).Points.Clear()
            frmRoR.graphBCPM.Series(CDat.RoastLog.SV_VAL).Points.Clear()
            frmRoR.graphBCPM.Series(CDat.RoastLog.RoR_VAL).Points.Clear()

            frmRoR.graphBCPM.Series(CDat.RoastLog.SpeedZP_VAL).Points.Clear()
            frmRoR.graphBCPM.Series(CDat.RoastLog.SpeedP_VAL).Points.Clear()

            frmRoR.graphBCPM.Series(CDat.RoastLog.RoRQ_VAL).Points.Clear()
        End If
        ' DoEvents runs pending window messages, including repaints of the cleared charts, before
        ' the axes are rescaled.
        System.Windows.Forms.Application.DoEvents()

        ' Axis limits are applied last because ChangeGraphMinTime reads the point counts left
        ' after the clearing above.
        Me.ChangeGraphMinTime(frmMain.MinGraph)
        Me.ChangeGraphMinY(frmMain.MinGraphY)
        Me.ChangeRoRY(frmMain.RoRGraphMinPos, frmMain.RoRGraphMinNeg)

    End Sub

    ''' <summary>
    ''' The code counts 60 points as one X-axis unit. If both BP and RoR hold fewer than Duration*60
    ''' points, all three charts get Duration as their X maximum. Otherwise the maximum grows to fit
    ''' the longer series, rounded up to a whole unit.
    ''' </summary>
    Public Sub ChangeGraphMinTime(ByVal Duration As Integer)
        Try
            If Graph.Series(CDat.RoastLog.BP).Points.Count < (Duration * 60) And Graph.Series(CDat.RoastLog.RoR).Points.Count < (Duration * 60) Then
                Graph.ChartAreas(CDat.RoastLog.Graph).AxisX.Maximum = Duration
                GraphP.ChartAreas(CDat.RoastLog.Graph).AxisX.Maximum = Duration
                frmRoR.graphBCPM.ChartAreas("ChartArea1").AxisX.Maximum = Duration
            Else
                Dim TotalD As Integer
                Dim ETotalD As Integer
                ' Example: Duration 15 gives a 900-point limit. BP with 1000 points fails the
                ' test, so TotalD = Ceiling(1000/60) = 17. If RoR has 700 points, ETotalD =
                ' Ceiling(700/60) = 12, and the larger value, 17, is used.
                TotalD = Math.Ceiling(Graph.Series(CDat.RoastLog.BP).Points.Count / 60)
                ETotalD = Math.Ceiling(Graph.Series(CDat.RoastLog.RoR).Points.Count / 60)
                If TotalD < ETotalD Then TotalD = ETotalD
                Graph.ChartAreas(CDat.RoastLog.Graph).AxisX.Maximum = TotalD
                GraphP.ChartAreas(CDat.RoastLog.Graph).AxisX.Maximum = TotalD
                frmRoR.graphBCPM.ChartAreas("ChartArea1").AxisX.Maximum = TotalD
                Duration = TotalD
            End If
        Catch ex As Exception
            ' Any exception, such as a missing series or chart area, is shown in a message box
            ' instead of propagating. Axis settings made before the failing statement stay in
            ' place.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only Graph's primary Y axis gets limits and an interval. With tempUnit 0 it runs from 0 to
    ''' Yvalue, with whole-number labels every 50. With 1 or 2 it starts at 32, its top is Yvalue
    ''' passed through Func.Deg, and it has one-decimal labels every 90. Any other tempUnit changes
    ''' nothing. On frmGraph.graphBCPM only the label format follows the unit.
    ''' </summary>
    Public Sub ChangeGraphMinY(ByVal Yvalue As Integer)
        Dim ConvType As Integer
        ConvType = frmMain.tempUnit

        Select Case ConvType
            Case 0
                Graph.ChartAreas(CDat.RoastLog.Graph).AxisY.Minimum = 0
                Graph.ChartAreas(CDat.RoastLog.Graph).AxisY.Maximum = Yvalue
                Graph.ChartAreas(CDat.RoastLog.Graph).AxisY.LabelStyle.Format = "d"
                Graph.ChartAreas(CDat.RoastLog.Graph).AxisY.Interval = 50
                frmGraph.graphBCPM.ChartAreas("ChartArea1").AxisY.LabelStyle.Format = "d"
            Case 1, 2
                Graph.ChartAreas(CDat.RoastLog.Graph).AxisY.Minimum = 32
                ' CInt rounds the converted value to a whole number before it becomes the axis
                ' maximum.
                Graph.ChartAreas(CDat.RoastLog.Graph).AxisY.Maximum = CInt(Func.Deg(Yvalue, False, False, 0, False))
                Graph.ChartAreas(CDat.RoastLog.Graph).AxisY.LabelStyle.Format = "F1"
                Graph.ChartAreas(CDat.RoastLog.Graph).AxisY.Interval = 90
                frmGraph.graphBCPM.ChartAreas("ChartArea1").AxisY.LabelStyle.Format = "F1"
        End Select
    End Sub

    ''' <summary>
    ''' Graph's AxisY2 and the primary Y axis of frmRoR.graphBCPM receive identical limits. Negval
    ''' is taken as a magnitude and turned into the lower bound.
    ''' </summary>
    Public Sub ChangeRoRY(ByVal Posval As Integer, ByVal Negval As Integer)
        Dim ConvType As Integer
        ConvType = frmMain.tempUnit
        Dim SetVal As Integer

        ' Negval - Negval*2 equals -Negval. For example, Negval 20 gives SetVal -20, so the axis
        ' runs from the converted -20 up to the converted Posval.
        SetVal = Negval - (Negval * 2)

        ' Both unit cases convert the limits with identical Func.Deg arguments. They differ only
        ' in label format (whole numbers or one decimal) and tick interval (10 or 9). Other
        ' tempUnit values leave both axes unchanged.
        Select Case ConvType
            Case 0
                Graph.ChartAreas(CDat.RoastLog.Graph).AxisY2.Minimum = Func.Deg(SetVal, False, False, 0, False)
                Graph.ChartAreas(CDat.RoastLog.Graph).AxisY2.Maximum = Func.Deg(Posval, False, False, 0, False)
                Graph.ChartAreas(CDat.RoastLog.Graph).AxisY2.LabelStyle.Format = "d"
                Graph.ChartAreas(CDat.RoastLog.Graph).AxisY2.Interval = 10
                frmRoR.graphBCPM.ChartAreas("ChartArea1").AxisY.Minimum = Func.Deg(SetVal, False, False, 0, False)
                frmRoR.graphBCPM.ChartAreas("ChartArea1").AxisY.Maximum = Func.Deg(Posval, False, False, 0, False)
                frmRoR.graphBCPM.ChartAreas("ChartArea1").AxisY.LabelStyle.Format = "d"
                frmRoR.graphBCPM.ChartAreas("ChartArea1").AxisY.Interval = 10
            Case 1, 2
                Graph.ChartAreas(CDat.RoastLog.Graph).AxisY2.Minimum = Func.Deg(SetVal, False, False, 0, False)
                Graph.ChartAreas(CDat.RoastLog.Graph).AxisY2.Maximum = Func.Deg(Posval, False, False, 0, False)
                Graph.ChartAreas(CDat.RoastLog.Graph).AxisY2.LabelStyle.Format = "F1"
                Graph.ChartAreas(CDat.RoastLog.Graph).AxisY2.Interval = 9
                frmRoR.graphBCPM.ChartAreas("ChartArea1").AxisY.Minimum = Func.Deg(SetVal, False, False, 0, False)
                frmRoR.graphBCPM.ChartAreas("ChartArea1").AxisY.Maximum = Func.Deg(Posval, False, False, 0, False)
                frmRoR.graphBCPM.ChartAreas("ChartArea1").AxisY.LabelStyle.Format = "F1"
                frmRoR.graphBCPM.ChartAreas("ChartArea1").AxisY.Interval = 9
        End Select
    End Sub

End Class
