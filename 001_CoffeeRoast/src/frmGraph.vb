' Displays roast temperature curves for bean, drum, exhaust and flue on the graphBCPM chart,
' either live from frmMain's running roast or from the data sets held by frmProfiles when that
' form is visible. Temperature readings enter through AddtoGraph, which plots each channel into
' its Temp series or its Compare series. Outside profile view it also keeps per-channel running
' sums and reading lists so it can show a mode and an average. Checkbox handlers rebuild
' rate-of-rise and compare curves from data table columns 8–11, shifted by 4 when frmMain.useDelta
' is set, and FormReady holds those handlers back until the form has been activated. The
' sensitivity slider stores a smoothing level in frmMain and redraws profile curves through
' cmdUpdateGraph.
Imports System.Windows.Forms.DataVisualization.Charting
Imports CDat

Public Class frmGraph

    '--- Form has completed initialisation ---
    Public FormReady As Boolean = False

    '--- Components for moving average data sets ---
    Private SumDrum As Double
    ''' <summary>
    ''' Running totals of raw readings per channel, added to in AddtoGraph outside profile view and
    ''' divided by the row count of a frmMain.GraphData table to give the shown average.
    ''' ResetLabels, ClearResults and ResetAvgModeValues zero them.
    ''' </summary>
    Private SumBean As Double
    Private SumExht As Double
    Private SumFlue As Double
    ''' <summary>
    ''' Every raw reading per channel outside profile view, handed whole to Func.CalcMode on each
    ''' new reading. Only ClearResults and ResetAvgModeValues empty them; ResetLabels leaves them as
    ''' they are.
    ''' </summary>
    Private ListDrum As New List(Of Double)
    Private ListBean As New List(Of Double)
    Private ListExht As New List(Of Double)
    Private ListFlue As New List(Of Double)

    '--- Flag to indicate that processes during a roast are different from when they are performed on a roast data set/profile ---
    Public isProfile As Boolean = False

    '--- Instance of cfunctions to do calculations and commonly used methods ---
    Public Func As New CFunctions

#Region " Form Closing/Initialisation "

    ''' <summary>
    ''' Activated fires after Load, so FormReady turns True only once the form is on screen, and the
    ''' checkbox handlers ignore changes made before that.
    ''' </summary>
    Private Sub frmGraph_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        '--- InitGraphBCPM is completed and form can be updated ---
        FormReady = True
    End Sub

    ''' <summary>
    ''' When frmProfiles is not visible the close is cancelled and the form is only hidden, so the
    ''' same instance, with its series and running totals, is reused on the next Show. With
    ''' frmProfiles visible the close goes ahead.
    ''' </summary>
    Private Sub frmGraph_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        '--- Hide graph ---
        If Not frmProfiles.Visible Then
            e.Cancel = True
            Hide()
            ' Dropping FormReady makes the checkbox handlers ignore changes until the form is
            ' activated again.
            FormReady = False
        End If
    End Sub

    ''' <summary>
    ''' In profile view the compare labels and compare checkboxes are made visible (Hide False with
    ''' only the third flag set), and the sensitivity slider takes frmMain's value. The form is then
    ''' shown before the existing curves are smoothed and the bean trend is built.
    ''' </summary>
    Private Sub frmGraph_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '--- Initialise Charts ---
        If frmProfiles.Visible Then
            HideShowAverages(False, False, True)
            HideShowCheckboxes(False, False, True)
            tbSensitivity.Value = frmMain.RoRSensitivity
            Show()
            Func.SmoothGraph(graphBCPM, frmMain.RoRSensitivity, "")
            Func.TrendGraphFromGraph(Me.graphBCPM, "BeanTemp", "BeanTrend", 15)
        End If
        ChangeGraphColours(100)

        ' Func.TempUnit is assigned after the profile-view calls above, so those calls run with
        ' whatever unit Func held before this point.
        Func.TempUnit = frmMain.tempUnit

    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        '--- Hide graph ---
        Hide()
    End Sub

#End Region

#Region " Graph Control "

    ''' <summary>
    ''' Each compare series takes the colour of its matching live series, with alpha replaced by
    ''' AlphaVal. With the default of 100, the bean, drum and exhaust compares are drawn at 100 of
    ''' 255 and flue at 150. Color.FromArgb rejects an alpha outside 0–255, so AlphaVal must lie
    ''' between 0 and 205 because flue adds 50.
    ''' </summary>
    Public Sub ChangeGraphColours(Optional AlphaVal As Integer = 100)
        '--- Set the compare curves to a transparent version of the current curve colours ---
        graphBCPM.Series("BeanCompare").Color = Color.FromArgb(AlphaVal, graphBCPM.Series("BeanTemp").Color)
        graphBCPM.Series("DrumCompare").Color = Color.FromArgb(AlphaVal, graphBCPM.Series("DrumTemp").Color)
        graphBCPM.Series("ExhtCompare").Color = Color.FromArgb(AlphaVal, graphBCPM.Series("ExhtTemp").Color)
        graphBCPM.Series("FlueCompare").Color = Color.FromArgb(AlphaVal + 50, graphBCPM.Series("FlueTemp").Color)
    End Sub

    ''' <summary>
    ''' Scaleval is the X position of the new point; Firstval and Secondval are not read here. A
    ''' reading equal to -1000 is skipped for its channel: it gets no label, no point and no change
    ''' to the totals. Func.Deg is called with its second argument True for label text and False for
    ''' the plotted number.
    ''' </summary>
    Public Sub AddtoGraph(Scaleval As Double, Bean As Double, Drum As Double, Flue As Double, Exht As Double, _
                          Firstval As Integer, Secondval As Integer, _
                          Optional Compare As Boolean = False)
        '--- Add values to the graph at passed time ---
        Dim avgData As Double
        ' avgData is declared once for all four channels. When a channel's sum is zero, its label
        ' shows whatever avgData already held in this call, which is 0 for the first channel
        ' processed.
        Dim calcMode As Double

        ' With Compare False each channel updates its current-value label, adds a point to its
        ' Temp series when its checkbox is ticked, and outside profile view updates its mode and
        ' average. With Compare True only the checkbox and the -1000 test decide whether a point
        ' goes into the Compare series.
        If Not Compare Then
            '--- Add to main data set
            If Bean <> -1000 Then
                lblCurrBean.Text = vbTab & Func.Deg(Bean, True, False, 2, False)
                If chkBean.Checked Then graphBCPM.Series("BeanTemp").Points.AddXY(Scaleval, Func.Deg(Bean, False, False, 2, False))
                ' Totals and lists are kept only for a live roast; in profile view the points are
                ' plotted but the mode/average labels are left alone.
                If Not frmProfiles.Visible Then
                    '--- Update average and calculate current mode ---
                    SumBean += Bean
                    ListBean.Add(Bean)
                    ' CalcMode is handed the full list of bean readings so far, after the new one
                    ' has been appended.
                    calcMode = Func.CalcMode(ListBean)
                    '--- Calculate average ---
                    If SumBean <> 0 Then avgData = SumBean / frmMain.GraphData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count
                    ' The average divides the running sum by the row count of a frmMain.GraphData
                    ' table; for example, readings 200 and 210 with 2 rows give 410 / 2 = 205. The
                    ' label reads "mode / average".
                    lblBeanCurrent.Text = vbTab & Func.Deg(calcMode, True, False, 2, False) & " / " & Func.Deg(avgData, True, False, 2, False)
                End If
            End If

            ' Drum, exhaust and flue follow the same steps as bean, each with its own sum, list,
            ' labels and checkbox.
            If Drum <> -1000 Then
                lblCurrDrum.Text = vbTab & Func.Deg(Drum, True, False, 2, False)
                If chkDrum.Checked Then graphBCPM.Series("DrumTemp").Points.AddXY(Scaleval, Func.Deg(Drum, False, False, 2, False))
                If Not frmProfiles.Visible Then
                    '--- Update average and calculate current mode ---
                    SumDrum += Drum
                    ListDrum.Add(Drum)
                    calcMode = Func.CalcMode(ListDrum)
                    '--- Calculate average ---
                    If SumDrum <> 0 Then avgData = SumDrum / frmMain.GraphData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count
                    lblDrumCurrent.Text = vbTab & Func.Deg(calcMode, True, False, 2, False) & " / " & Func.Deg(avgData, True, False, 2, False)
                End If
            End If

            If Exht <> -1000 Then
                lblCurrExht.Text = vbTab & Func.Deg(Exht, True, False, 2, False)
                If chkExht.Checked Then graphBCPM.Series("ExhtTemp").Points.AddXY(Scaleval, Func.Deg(Exht, False, False, 2, False))
                If Not frmProfiles.Visible Then
                    '--- Update average and calculate current mode ---
                    SumExht += Exht
                    ListExht.Add(Exht)
                    calcMode = Func.CalcMode(ListExht)
                    '--- Calculate average ---
                    If SumExht <> 0 Then avgData = SumExht / frmMain.GraphData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count
                    lblExhtCurrent.Text = vbTab & Func.Deg(calcMode, True, False, 2, False) & " / " & Func.Deg(avgData, True, False, 2, False)
                End If
            End If

            If Flue <> -1000 Then
                lblCurrFlue.Text = vbTab & Func.Deg(Flue, True, False, 2, False)
                If chkFlue.Checked Then graphBCPM.Series("FlueTemp").Points.AddXY(Scaleval, Func.Deg(Flue, False, False, 2, False))
                If Not frmProfiles.Visible Then
                    '--- Update average and calculate current mode ---
                    SumFlue += Flue
                    ListFlue.Add(Flue)
                    calcMode = Func.CalcMode(ListFlue)
                    '--- Calculate average ---
                    If SumFlue <> 0 Then avgData = SumFlue / frmMain.GraphData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count
                    lblFlueCurrent.Text = vbTab & Func.Deg(calcMode, True, False, 2, False) & " / " & Func.Deg(avgData, True, False, 2, False)
                End If
            End If

        Else
            '--- Add to compare data set
            If Bean <> -1000 AndAlso chkBean.Checked Then graphBCPM.Series("BeanCompare").Points.AddXY(Scaleval, Func.Deg(Bean, False, False, 2, False))
            If Drum <> -1000 AndAlso chkDrum.Checked Then graphBCPM.Series("DrumCompare").Points.AddXY(Scaleval, Func.Deg(Drum, False, False, 2, False))
            If Exht <> -1000 AndAlso chkExht.Checked Then graphBCPM.Series("ExhtCompare").Points.AddXY(Scaleval, Func.Deg(Exht, False, False, 2, False))
            If Flue <> -1000 AndAlso chkFlue.Checked Then graphBCPM.Series("FlueCompare").Points.AddXY(Scaleval, Func.Deg(Flue, False, False, 2, False))
        End If

    End Sub

    ''' <summary>
    ''' Puts "---" into the eight value labels and zeroes the four sums. ListDrum and the other
    ''' lists keep their readings, so the next mode still includes old values unless
    ''' ResetAvgModeValues or ClearResults is also called. With ClearCompare True the four compare
    ''' labels read "Null".
    ''' </summary>
    Public Sub ResetLabels(Optional ClearCompare As Boolean = False)
        '--- Reset all the data labels ---
        lblDrumCurrent.Text = "---"
        lblBeanCurrent.Text = "---"
        lblExhtCurrent.Text = "---"
        lblFlueCurrent.Text = "---"
        SumDrum = 0
        SumBean = 0
        SumExht = 0
        SumFlue = 0
        lblCurrBean.Text = "---"
        lblCurrDrum.Text = "---"
        lblCurrExht.Text = "---"
        lblCurrFlue.Text = "---"

        If ClearCompare Then
            lblDrumCompare.Text = "Null"
            lblBeanCompare.Text = "Null"
            lblExhtCompare.Text = "Null"
            lblFlueCompare.Text = "Null"
        End If
    End Sub

    ''' <summary>
    ''' Visibility is set to Not Hide for whichever label groups are selected: CurrentValues picks
    ''' the mode/average labels and ClearCompare picks the compare labels. For example, (False,
    ''' False, True) shows only the compare labels and leaves the others untouched.
    ''' </summary>
    Public Sub HideShowAverages(Hide As Boolean, CurrentValues As Boolean, Optional ClearCompare As Boolean = False)

        If CurrentValues Then
            lblDrumCurrent.Visible = Not Hide
            lblBeanCurrent.Visible = Not Hide
            lblExhtCurrent.Visible = Not Hide
            lblFlueCurrent.Visible = Not Hide
        End If
        If ClearCompare Then
            lblDrumCompare.Visible = Not Hide
            lblBeanCompare.Visible = Not Hide
            lblExhtCompare.Visible = Not Hide
            lblFlueCompare.Visible = Not Hide
        End If
    End Sub

    ''' <summary>
    ''' These are the per-reading labels set at the top of each channel block in AddtoGraph.
    ''' </summary>
    Public Sub HideShowCurrentData(ByVal Hide As Boolean)
        '--- Hide/Show current data on the round plot points ---
        lblCurrDrum.Visible = Not Hide
        lblCurrBean.Visible = Not Hide
        lblCurrExht.Visible = Not Hide
        lblCurrFlue.Visible = Not Hide
    End Sub

    ''' <summary>
    ''' Uses the same pattern as HideShowAverages, for the live checkboxes that gate the Temp and
    ''' Delta series and for chkDrum1 and its siblings, which drive CheckedChangedCompareGraph.
    ''' </summary>
    Public Sub HideShowCheckboxes(Hide As Boolean, CurrentValues As Boolean, Optional Compare As Boolean = False)

        If CurrentValues Then
            chkDrum.Visible = Not Hide
            chkBean.Visible = Not Hide
            chkExht.Visible = Not Hide
            chkFlue.Visible = Not Hide
        End If
        If Compare Then
            chkDrum1.Visible = Not Hide
            chkBean1.Visible = Not Hide
            chkExht1.Visible = Not Hide
            chkFlue1.Visible = Not Hide
        End If

    End Sub

    ''' <summary>
    ''' Empties all four reading lists and zeroes the sums, swallowing any exception. The end state
    ''' matches ResetAvgModeValues, which has no handler.
    ''' </summary>
    Public Sub ClearResults()
        '--- Clear all calculation data ---
        Try
            ListDrum.Clear()
            ListBean.Clear()
            ListExht.Clear()
            ListFlue.Clear()

            SumDrum = 0
            SumBean = 0
            SumExht = 0
            SumFlue = 0

        Catch

        End Try
    End Sub

    Public Sub ResetAvgModeValues()
        '--- Reset the averages/modes ---
        SumBean = 0
        ListBean.Clear()
        SumDrum = 0
        ListDrum.Clear()
        SumExht = 0
        ListExht.Clear()
        SumFlue = 0
        ListFlue.Clear()
    End Sub

    ''' <summary>
    ''' On Error Resume Next lets the handler carry on past a failing hit test or point lookup. A
    ''' series whose name is not listed leaves curve empty, so the label keeps its previous text.
    ''' When the pointer is off any data point, the label is cleared.
    ''' </summary>
    Private Sub graphBCPM_MouseMove(sender As Object, e As MouseEventArgs) Handles graphBCPM.MouseMove
        '--- Find current mouse/hit position on graph and determine which curve is under it ---
        Dim hit As HitTestResult
        Dim curve As String = ""

        On Error Resume Next
        hit = graphBCPM.HitTest(e.X, e.Y)

        If hit.ChartElementType = ChartElementType.DataPoint Then
            ' Deg is given 0 with its third flag set, and the resulting string is appended after
            ' the Y value.
            Dim DegC As String = Func.Deg(0, True, True, 2, False)
            Select Case hit.Series.Name
                Case "BeanTemp" : curve = "Bean (Temp)"
                Case "BeanCompare" : curve = "Compare (Bean)"
                Case "BeanTrend" : curve = "Bean (Trend)"
                Case "BeanDry" : curve = "Bean (Temp Dry)"
                Case "DrumTemp" : curve = "Drum (Temp)"
                Case "DrumCompare" : curve = "Compare (Drum)"
                Case "DrumRoR" : curve = "Drum (RoR)"
                Case "BeanRoR" : curve = "Bean (RoR)"
                Case "ExhtTemp" : curve = "Exht (Temp)"
                Case "ExhtCompare" : curve = "Compare (Exht)"
                Case "ExhtRoR" : curve = "Exht (RoR)"
                Case "ExhtDry" : curve = "Exht (Temp Dry)"
                Case "FlueTemp" : curve = "Flue (Temp)"
                Case "FlueCompare" : curve = "Compare (Flue)"
                Case "FlueDry" : curve = "Flue (Temp Dry)"
                Case "BeanCompareDelta" : curve = "Compare (Delta)"
            End Select

            If curve <> "" Then
                ' The X value is multiplied by 60 before ConvertToTime, so a point at X = 2.5 is
                ' passed as 150. The Y value is shown unformatted.
                lblCurrentPlotPoint.Text = curve & "  Time: " & _
                    Func.ConvertToTime(hit.Series.Points(hit.PointIndex).XValue * 60) & " : " & hit.Series.Points(hit.PointIndex).YValues(0) & DegC
            End If
        Else
            lblCurrentPlotPoint.Text = ""
        End If

    End Sub

#End Region

#Region " Control Sliders "

    ''' <summary>
    ''' Snaps the slider to whole steps by integer division. With unit 0 a value of 37 becomes 37 \
    ''' 10 * 10 = 30, with unit 1 it becomes 37 \ 12 * 12 = 36, and unit 2 leaves it unchanged. When
    ''' the snap alters Value, ValueChanged fires and moves the axis.
    ''' </summary>
    Private Sub tbRoRYPlus_Scroll(sender As Object, e As EventArgs) Handles tbRoRYPlus.Scroll
        On Error Resume Next
        Select Case frmMain.AppS.TempUnit
            Case 0 : tbRoRYPlus.Value = (tbRoRYPlus.Value \ 10) * 10
            Case 1 : tbRoRYPlus.Value = (tbRoRYPlus.Value \ 12) * 12
            Case 2 '--- Do Nothing ---
        End Select

        lblRoRYPlus.Text = "+" & Func.Deg(tbRoRYPlus.Value, True, False, 0, False)
    End Sub

    ''' <summary>
    ''' Sets the top of the ChartArea1 Y axis from the slider after converting it through Func.Deg.
    ''' Only units 0 and 1 touch the axis: unit 0 uses an interval of 10 and unit 1 an interval of
    ''' 9, each with its own label format. This handler reads frmMain.tempUnit, while the Scroll
    ''' snapping reads frmMain.AppS.TempUnit.
    ''' </summary>
    Private Sub tbRoRYPlus_ValueChanged(sender As Object, e As EventArgs) Handles tbRoRYPlus.ValueChanged
        '--- Change the max Y-Axis value with this slider ---
        Dim tmpVal As Integer

        lblRoRYPlus.Text = "+" & Func.Deg(tbRoRYPlus.Value, True, False, 0, False)
        tmpVal = tbRoRYPlus.Value

        Select Case frmMain.tempUnit
            Case 0 '--- C ---
                graphBCPM.ChartAreas("ChartArea1").AxisY.Maximum = CDbl(Func.Deg(tmpVal, False, False, 0, False))
                graphBCPM.ChartAreas("ChartArea1").AxisY.LabelStyle.Format = "F0"
                graphBCPM.ChartAreas("ChartArea1").AxisY.Interval = 10
            Case 1 '--- F ---
                graphBCPM.ChartAreas("ChartArea1").AxisY.Maximum = CDbl(Func.Deg(tmpVal, False, False, 0, False))
                graphBCPM.ChartAreas("ChartArea1").AxisY.LabelStyle.Format = "N0"
                graphBCPM.ChartAreas("ChartArea1").AxisY.Interval = 9
            Case 2 '--- Do Nothing ---
        End Select

        graphBCPM.Invalidate()
    End Sub

    ''' <summary>
    ''' Snaps the slider the same way as tbRoRYPlus_Scroll. tmpVal = v - 2v is the negated slider
    ''' value, so 30 gives -30.
    ''' </summary>
    Private Sub tbRoRyNeg_Scroll(sender As Object, e As EventArgs) Handles tbRoRyNeg.Scroll
        Dim tmpVal As Integer

        On Error Resume Next
        Select Case frmMain.AppS.TempUnit
            Case 0 : tbRoRyNeg.Value = (tbRoRyNeg.Value \ 10) * 10
            Case 1 : tbRoRyNeg.Value = (tbRoRyNeg.Value \ 12) * 12
            Case 2 '--- Do Nothing ---
        End Select

        tmpVal = tbRoRyNeg.Value - (tbRoRyNeg.Value * 2)
        lblRoRYNeg.Text = "-" & Func.Deg(tmpVal, True, False, 0, False)
    End Sub

    ''' <summary>
    ''' Mirrors tbRoRYPlus_ValueChanged for the bottom of the Y axis. The negated slider value, run
    ''' through Func.Deg, becomes AxisY.Minimum, so a slider at 30 places the minimum at the
    ''' converted value of -30.
    ''' </summary>
    Private Sub tbRoRyNeg_ValueChanged(sender As Object, e As EventArgs) Handles tbRoRyNeg.ValueChanged
        Dim tmpVal As Integer

        lblRoRYNeg.Text = "-" & Func.Deg(tbRoRyNeg.Value, True, False, 0, False)
        tmpVal = tbRoRyNeg.Value - (tbRoRyNeg.Value * 2)

        Select Case frmMain.tempUnit
            Case 0 '--- C ---
                graphBCPM.ChartAreas("ChartArea1").AxisY.Minimum = CDbl(Func.Deg(tmpVal, False, False, 0, False))
                graphBCPM.ChartAreas("ChartArea1").AxisY.LabelStyle.Format = "F0"
                graphBCPM.ChartAreas("ChartArea1").AxisY.Interval = 10
            Case 1 '--- F ---
                graphBCPM.ChartAreas("ChartArea1").AxisY.Minimum = CDbl(Func.Deg(tmpVal, False, False, 0, False))
                graphBCPM.ChartAreas("ChartArea1").AxisY.LabelStyle.Format = "N0"
                graphBCPM.ChartAreas("ChartArea1").AxisY.Interval = 9
            Case 2 '--- Do Nothing ---
        End Select

        graphBCPM.Invalidate()
    End Sub

    ''' <summary>
    ''' Rebuilds or clears the rate-of-rise curves for one channel. The sender's name picks the
    ''' series prefix and the source column: bean 8, drum 9, exhaust 10, flue 11, each 4 higher when
    ''' frmMain.useDelta is set, so exhaust with useDelta reads column 14. The FormReady check comes
    ''' after this choice and stops any replot before activation. Errors from a missing series or
    ''' row are skipped.
    ''' </summary>
    Private Sub chkOptions1_CheckChanged(sender As Object, e As EventArgs) Handles chkFlue.CheckedChanged, chkExht.CheckedChanged, chkBean.CheckedChanged, chkDrum.CheckedChanged
        '--- Plot delta curves on graph ---
        On Error Resume Next
        Dim tmp As String = ""
        Dim drRoR As Integer

        '--- Process for current changed value (set RoR column) ---
        Select Case sender.Name
            Case "chkBean" : tmp = "Bean" : drRoR = 8
            Case "chkDrum" : tmp = "Drum" : drRoR = 9
            Case "chkExht" : tmp = "Exht" : drRoR = 10
            Case "chkFlue" : tmp = "Flue" : drRoR = 11
        End Select
        If frmMain.useDelta Then drRoR += 4

        Dim chk As CheckBox = sender

        If Not FormReady Then Return

        ' Ticking appends points to the prefix's Delta and CompareDelta series without clearing
        ' them first; unticking clears both.
        If chk.Checked Then
            '--- Replot the graph...rebind to db/dt set ---
            If frmProfiles.Visible Then
                With frmProfiles
                    If .Profdata.Tables.Count > 0 Then
                        For ij = 0 To .Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count - 1
                            Dim vexp = .Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows(ij)(0).ToString
                            Dim value = .Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(ij)(drRoR).ToString
                            graphBCPM.Series(tmp & "Delta").Points.AddXY(CDbl(vexp), Func.Deg(CDbl(value), False, False, 2, False))
                        Next
                        Func.SmoothGraph(graphBCPM, frmMain.RoRSensitivity, tmp & "Delta")
                    End If
                    If .Comparedata.Tables.Count > 0 Then
                        For ij = 0 To .Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count - 1
                            Dim vexp = .Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows(ij)(0).ToString
                            Dim value = .Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(ij)(drRoR).ToString
                            graphBCPM.Series(tmp & "CompareDelta").Points.AddXY(CDbl(vexp), Func.Deg(CDbl(value), False, False, 2, False))
                        Next
                        Func.SmoothGraph(graphBCPM, frmMain.RoRSensitivity, tmp & "CompareDelta")
                    End If
                End With

                '--- Smooth the curves ---
                Func.SmoothGraph(graphBCPM, frmMain.RoRSensitivity, tmp & "Delta")
            Else
                '--- For each row in the graphdata (current roast) ---
                With frmMain
                    ' For a live roast, X comes from the ProfileData table of frmMain.GraphData
                    ' and Y from the same row of DBDTProfileData.
                    For ij = 0 To .GraphData.Tables("ProfileData").Rows.Count - 1
                        Dim vexp = .GraphData.Tables("ProfileData").Rows(ij)(0).ToString
                        Dim value = .GraphData.Tables("DBDTProfileData").Rows(ij)(drRoR).ToString
                        graphBCPM.Series(tmp & "Delta").Points.AddXY(CDbl(vexp), Func.Deg(CDbl(value), False, False, 2, False))
                    Next

                    '--- Plot the compare RoR (since compare is always in db/dt format) ---
                    For ij = 0 To .ProfCompare.Rows.Count - 1
                        Dim vexp = .ProfCompare.Rows(ij)(0).ToString
                        ' This reads one column further right than the live data, so bean uses
                        ' column 9, or 13 with useDelta.
                        Dim value = .ProfCompare.Rows(ij)(drRoR + 1).ToString
                        graphBCPM.Series(tmp & "CompareDelta").Points.AddXY(CDbl(vexp), Func.Deg(CDbl(value), False, False, 2, False))
                    Next

                    '--- Smooth the curves ---
                    Func.SmoothGraph(graphBCPM, frmMain.RoRSensitivity, tmp & "CompareDelta")
                End With
            End If

        Else
            '--- Clean the data ---
            graphBCPM.Series(tmp & "Delta").Points.Clear()
            graphBCPM.Series(tmp & "CompareDelta").Points.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Handles a tick or untick on a compare checkbox and does nothing until FormReady is True. The
    ''' column choice matches chkOptions1_CheckChanged: 8–11, plus 4 with useDelta.
    ''' Func.TrendGraphFromDataSet plots Profdata into the prefix's Compare series and Comparedata
    ''' into its Compare2 series; unticking clears both.
    ''' </summary>
    Private Sub CheckedChangedCompareGraph(sender As Object, e As EventArgs) Handles chkFlue1.CheckedChanged, chkExht1.CheckedChanged, chkBean1.CheckedChanged, chkDrum1.CheckedChanged
        '--- Plot the Compare data set on the graph ---
        Dim drDT As Integer

        On Error Resume Next
        Dim chk As CheckBox = sender
        Dim tmp As String = ""

        '--- Process for current changed value ---
        Select Case chk.Name
            Case "chkBean1" : tmp = "Bean" : drDT = 8
            Case "chkDrum1" : tmp = "Drum" : drDT = 9
            Case "chkExht1" : tmp = "Exht" : drDT = 10
            Case "chkFlue1" : tmp = "Flue" : drDT = 11
        End Select
        If frmMain.useDelta Then drDT += 4

        '--- Changed currentform to data points only at start ---
        If FormReady Then

            If chk.Checked Then
                '--- Replot the graph...rebind to db/dt set ---
                Func.TrendGraphFromDataSet(frmProfiles.Profdata, Me.graphBCPM, "ProfileData", "Express", 0, drDT, tmp & "Compare", 10, True, frmMain.RoRSensitivity, frmMain.useDelta, 0)
                Func.TrendGraphFromDataSet(frmProfiles.Comparedata, Me.graphBCPM, "ProfileData", "Express", 0, drDT, tmp & "Compare2", 10, True, frmMain.RoRSensitivity, frmMain.useDelta, 0)
            Else
                '--- Clean the data ---
                graphBCPM.Series(tmp & "Compare").Points.Clear()
                graphBCPM.Series(tmp & "Compare2").Points.Clear()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The slider value is stored in frmMain only on mouse release, and the profile curves are then
    ''' redrawn. Dragging only updates the label, through the Scroll handler.
    ''' </summary>
    Private Sub tbSensitivity_MouseUp(sender As Object, e As MouseEventArgs) Handles tbSensitivity.MouseUp
        '--- Change the displayed smoothed data and update the graphs with the same value ---
        frmMain.RoRSensitivity = tbSensitivity.Value
        cmdUpdateGraph()
    End Sub

    Private Sub tbSensitivity_Scroll(sender As Object, e As EventArgs) Handles tbSensitivity.Scroll
        lblSensitivity.Text = tbSensitivity.Value
    End Sub

    ''' <summary>
    ''' Redraws profile-view curves at the current smoothing level and does nothing for a live
    ''' roast. Spline series without "Compare" in their names are cleared first, while compare
    ''' series keep their points. Each table is smoothed by Func.SmoothDTAsDT and fed row by row
    ''' into AddtoGraph, which applies the checkbox gates and skips the totals because frmProfiles
    ''' is visible.
    ''' </summary>
    Private Sub cmdUpdateGraph()
        Dim avg As Double, mode As Double, delta As Double, deltaCompare As Double, expressCompare As Double
        Dim prevExpress As Integer = 0

        If frmProfiles.Visible Then
            '--- Process for data onscreen...so it needs to be redrawn to screen ---

            '--- Assign datatables with data (express and db/dt for main and compare sets) ---
            Dim dtDataSet As New DataTable
            Dim dtCompareSet As New DataTable

            '--- Clear smoothed data series ---
            If frmMain.useDelta Then prevExpress = 4
            For ii = 0 To graphBCPM.Series.Count - 1
                If graphBCPM.Series(ii).ChartType = SeriesChartType.Spline And Not graphBCPM.Series(ii).Name.Contains("Compare") Then
                    graphBCPM.Series(ii).Points.Clear()
                End If
            Next

            '--- Process the main data set ---
            If frmProfiles.Profdata.Tables.Count > 0 Then

                dtDataSet = Func.SmoothDTAsDT(frmProfiles.Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)), frmMain.RoRSensitivity, frmMain.useDelta)

                For ij = 0 To dtDataSet.Rows.Count - 1
                    ' X comes from column 0 of the unsmoothed table, at the same row index as the
                    ' smoothed row.
                    expressCompare = CDbl(frmProfiles.Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows(ij)(0).ToString)
                    delta = CDbl(dtDataSet.Rows(ij)(8 + prevExpress))
                    mode = CDbl(dtDataSet.Rows(ij)(9 + prevExpress))
                    avg = CDbl(dtDataSet.Rows(ij)(10 + prevExpress))
                    deltaCompare = CDbl(dtDataSet.Rows(ij)(11 + prevExpress))
                    ' Columns map to AddtoGraph's parameters as 8 to Bean, 9 to Drum, 10 to Exht
                    ' and 11 to Flue, each plus prevExpress; these are the same channel columns
                    ' the checkbox handlers use. Firstval and Secondval are passed as 0.
                    AddtoGraph(expressCompare, delta, mode, deltaCompare, avg, 0, 0, False)
                Next

            End If

            '--- Process the compare data set if exists ---
            If frmProfiles.Comparedata.Tables.Count > 0 Then
                dtCompareSet = Func.SmoothDTAsDT(frmProfiles.Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)), frmMain.RoRSensitivity, frmMain.useDelta)

                For ij = 0 To dtCompareSet.Rows.Count - 1
                    expressCompare = CDbl(frmProfiles.Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows(ij)(0).ToString)
                    delta = CDbl(dtCompareSet.Rows(ij)(8 + prevExpress))
                    mode = CDbl(dtCompareSet.Rows(ij)(9 + prevExpress))
                    avg = CDbl(dtCompareSet.Rows(ij)(10 + prevExpress))
                    deltaCompare = CDbl(dtCompareSet.Rows(ij)(11 + prevExpress))
                    ' Uses the same column mapping, but with Compare True, so points go only to
                    ' the Compare series and no labels change.
                    AddtoGraph(expressCompare, delta, mode, deltaCompare, avg, 0, 0, True)
                Next

            End If

            '--- Destroy datatables ---
            dtDataSet.Dispose()
            dtCompareSet.Dispose()

        End If
    End Sub

    Private Sub graphBCPM_Click(sender As Object, e As EventArgs) Handles graphBCPM.Click

    End Sub

#End Region

End Class
