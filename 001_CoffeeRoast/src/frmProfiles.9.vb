' Handles mouse clicks on the two profile charts and opens the cup-properties form.
' ChartMouseClick converts a click into axis values and then acts on the form's check boxes: it
' records a time for adjustment or a note, or on a left click in visual-edit mode flattens a
' stretch of the selected GraphP series. Any other click shows the value of the data point under
' the cursor in lblCurrentPlotPoint. GetIndexForPoint maps an X value to a point index for the
' editing path. cmdCupProperties_Click copies CupDetails, AgtronData, ProfileCupData and
' ExtraDataStr into frmCupProfile, shows it and disables this form.
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class frmProfiles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index where the last visual edit was applied. A later edit is skipped when its index lies
    ''' within 30 points of this one.
    ''' </summary>
    Private BufTimeEdit As Integer
    ''' <summary>
    ''' Seconds from chart start picked while chkAdjustTime is checked; the Double is rounded on
    ''' assignment.
    ''' </summary>
    Private TmAdjust As Integer
    ''' <summary>
    ''' Seconds from chart start picked while chkAddNote is checked.
    ''' </summary>
    Private NoteTime As Integer

    Private Sub ChartMouseClick(MasterChart As Chart, e As MouseEventArgs)
        Dim ptYAxis As Double, ptXAxis As Double
        Dim Indx As Integer = 0, MaxTm As Integer
        Dim d As Integer
        Dim SensorStr As String = ""
        Try
            If MasterChart.Name = "Graph" Then
                ' Clicks on Graph read the axes of Graph, and other clicks read GraphP. Pixels
                ' are clamped into the chart so the conversion gets an in-range position. X is in
                ' minutes; Y is rounded to a whole number.
                ptYAxis = Math.Round(Graph.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.PixelPositionToValue(Math.Max(Math.Min(e.Y, Graph.Size.Height - 1), 0)), 0)
                ptXAxis = Math.Round(Graph.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.PixelPositionToValue(Math.Max(Math.Min(e.X, Graph.Size.Width - 1), 0)), 6)
                ' End time in seconds of the last point in the series named by chvnEBfCZS(381); a
                ' last XValue of 12.5 minutes gives 750. If anything in the Try fails, MaxTm and
                ' both axis values stay 0.
                MaxTm = Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(381)).Points(Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(381)).Points.Count - 1).XValue * 60
            Else
                ptYAxis = Math.Round(GraphP.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.PixelPositionToValue(Math.Max(Math.Min(e.Y, GraphP.Size.Height - 1), 0)), 0)
                ptXAxis = Math.Round(GraphP.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.PixelPositionToValue(Math.Max(Math.Min(e.X, GraphP.Size.Width - 1), 0)), 6)
                MaxTm = GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(819)).Points(GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(819)).Points.Count - 1).XValue * 60
            End If

        Catch
        End Try
        ' A click past the last point is pulled back to MaxTm. With MaxTm 750, a click at 13
        ' minutes (780 s) becomes 12.5. The label shows one second more than the value stored, so
        ' 3.5 minutes stores 210 and displays ConvertToTime(211).
        If chkAdjustTime.Checked = True Then
            'movetime
            If MaxTm < (ptXAxis * 60) Then ptXAxis = MaxTm / 60
            lblCurrentPlotPoint.Text = "Adjust Time to: " & Func.ConvertToTime((ptXAxis * 60) + 1)
            TmAdjust = (ptXAxis * 60)
        End If
        If chkAddNote.Checked = True Then
            ' Same clamp as for time adjustment, but the label and the stored value agree.
            If MaxTm < (ptXAxis * 60) Then ptXAxis = MaxTm / 60
            lblCurrentPlotPoint.Text = "Add note at: " & Func.ConvertToTime(ptXAxis * 60)
            NoteTime = (ptXAxis * 60)
        End If
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If chVisualEdit.Checked = True Then
                ' The radio buttons pick which series is edited. If none is checked, SensorStr
                ' stays empty.
                If radFan.Checked Then SensorStr = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(821)
                If radGas.Checked Then SensorStr = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(819)
                If radRPM.Checked Then SensorStr = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(39802)
                ' Up to 30 points on each side of the clicked index, 61 in all, are set to the
                ' clicked Y value.
                Dim OffSetCnt As Integer = 30
                ' The index is looked up in the clicked chart's series of this name, but the
                ' values below are written into GraphP's series.
                Indx = GetIndexForPoint(SensorStr, ptXAxis, MasterChart)
                If Math.Abs(Indx - BufTimeEdit) > OffSetCnt Then
                    BufTimeEdit = Indx
                    ' Trims the forward window at the series end. With Count 100 and Indx 80,
                    ' OffSetCnt becomes 19, so points 80 to 99 are written.
                    If Indx + OffSetCnt > GraphP.Series(SensorStr).Points.Count - 1 Then OffSetCnt = Val(GraphP.Series(SensorStr).Points.Count - 1 - Indx)
                    ' An index of 0, or -1 when no point was found, writes nothing, though
                    ' BufTimeEdit has already taken that value.
                    If Indx > 0 Then
                        For d = Indx To Indx + OffSetCnt
                            GraphP.Series(SensorStr).Points(d).YValues(0) = ptYAxis
                        Next
                        ' Raising Indx to OffSetCnt keeps the backward loop at index 0 or above.
                        ' For example, Indx 10 runs the loop from 30 down to 0.
                        If Indx < OffSetCnt Then Indx = OffSetCnt
                        For d = Indx To Indx - OffSetCnt Step -1
                            GraphP.Series(SensorStr).Points(d).YValues(0) = ptYAxis
                        Next
                    End If
                End If

                ' Forces GraphP to repaint with the changed Y values.
                GraphP.Invalidate()
            End If
        Else
            ' A non-left click reports a point only when neither time-picking mode is active.
            If chkAdjustTime.Checked = False And chkAddNote.Checked = False Then
                Dim p = MasterChart.HitTest(e.X, e.Y)
                If p.ChartElementType = DataVisualization.Charting.ChartElementType.DataPoint Then
                    ' SimbDes is the suffix added after the value. It starts as the result of
                    ' Func.Deg and is cleared for the series whose case sets it to empty.
                    Dim SimbDes As String = Func.Deg(0, True, True, 2, False)
                    Select Case p.Series.Name
                        Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(819) : SensorStr = "Gas 1:" : SimbDes = ""
                        Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(821) : SensorStr = "Air Probe:" : SimbDes = ""
                        Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(39802) : SensorStr = "RPM:" : SimbDes = ""
                        ' An empty label makes the code below clear lblCurrentPlotPoint for these
                        ' series.
                        Case "Tempc1" : SensorStr = ""
                        Case "Tempc2" : SensorStr = ""
                        Case "Tempc3" : SensorStr = ""
                        Case "Tempc4" : SensorStr = ""
                        Case "HumidTempCData" : SensorStr = ""
                        Case "Temp1" : SensorStr = ""
                        Case "SpareData" : SensorStr = "Pressure:" : SimbDes = ""
                        Case "VOCData" : SensorStr = "Spare:" : SimbDes = ""
                        Case "ExtraData" : SensorStr = "5Volt:" : SimbDes = ""
                        Case "Temp2" : SensorStr = ""
                        Case "Temp3" : SensorStr = ""
                        ' Any other series shows its name with "Temp" removed plus a colon, so
                        ' "TempX" gives "X:".
                        Case Else : SensorStr = Replace(p.Series.Name, "Temp", "") & ":"
                    End Select
                    If SensorStr <> "" Then
                        ' These two labels show only the time, without the Y value.
                        If SensorStr = "Rate of Rise°/Min:" Or SensorStr = "MphB:" Then
                            lblCurrentPlotPoint.Text = SensorStr & " at " & Func.ConvertToTime(p.Object.XValue * 60)
                        Else
                            lblCurrentPlotPoint.Text = SensorStr & " at " & Func.ConvertToTime(p.Object.XValue * 60) & " = " & p.Object.yValues(0).ToString() & SimbDes
                        End If

                    Else
                        lblCurrentPlotPoint.Text = ""
                    End If
                Else
                    lblCurrentPlotPoint.Text = ""
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Scans the named series from the start and returns the first index whose XValue is at least
    ''' pt. For X values 0, 0.5 and 1.0 with pt 0.7, it returns 2. It returns -1 when every point
    ''' lies below pt or when the lookup throws.
    ''' </summary>
    Private Function GetIndexForPoint(SensorStr As String, pt As Double, MasterChart As Chart) As Integer
        'locate index needed for point
        Try
            For i As Integer = 0 To MasterChart.Series(SensorStr).Points.Count - 1
                If MasterChart.Series(SensorStr).Points(i).XValue >= pt Then Return i
            Next
        Catch
            Return -1
        End Try
        Return -1
    End Function

    ''' <summary>
    ''' Does nothing without a current profile. Otherwise it fills and shows frmCupProfile and
    ''' leaves this form disabled when it returns.
    ''' </summary>
    Private Sub cmdCupProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCupProperties.Click
        'edit cup information
        If CurrProfile <= 0 Then Return
        My.Forms.frmCupProfile.BatchSize = txtBatchSize.Value
        ' This maximum must be set before numEndWeight.Value is assigned further down. A
        ' NumericUpDown rejects a value above its Maximum, so an end weight can never exceed the
        ' batch size.
        My.Forms.frmCupProfile.numEndWeight.Maximum = txtBatchSize.Value
        My.Forms.frmCupProfile.Show()
        Me.Enabled = False
        ' Each score goes to a slider and to the label paired with it by number.
        My.Forms.frmCupProfile.tb1.Value = CupDetails.Acidity
        My.Forms.frmCupProfile.tb2.Value = CupDetails.AfterTaste
        My.Forms.frmCupProfile.tb7.Value = CupDetails.Aroma
        My.Forms.frmCupProfile.tb8.Value = CupDetails.Balance
        My.Forms.frmCupProfile.tb9.Value = CupDetails.Body
        My.Forms.frmCupProfile.tb3.Value = CupDetails.CleanCup
        My.Forms.frmCupProfile.tb5.Value = CupDetails.Fragrance
        My.Forms.frmCupProfile.tb4.Value = CupDetails.Head
        My.Forms.frmCupProfile.tb6.Value = CupDetails.Sweetness
        My.Forms.frmCupProfile.tb10.Value = CupDetails.Flavour

        My.Forms.frmCupProfile.lbl1.Text = CupDetails.Acidity
        My.Forms.frmCupProfile.lbl2.Text = CupDetails.AfterTaste
        My.Forms.frmCupProfile.lbl7.Text = CupDetails.Aroma
        My.Forms.frmCupProfile.lbl8.Text = CupDetails.Balance
        My.Forms.frmCupProfile.lbl9.Text = CupDetails.Body
        My.Forms.frmCupProfile.lbl3.Text = CupDetails.CleanCup
        My.Forms.frmCupProfile.lbl5.Text = CupDetails.Fragrance
        My.Forms.frmCupProfile.lbl4.Text = CupDetails.Head
        My.Forms.frmCupProfile.lbl6.Text = CupDetails.Sweetness
        My.Forms.frmCupProfile.lbl10.Text = CupDetails.Flavour


        ' Notes store line breaks as ChrW(21).
        My.Forms.frmCupProfile.txtNotes.Text = Replace(CupDetails.CupNotes, ChrW(21), vbCrLf)
        ' Draws the cup form's graph, then loads the colour readings from AgtronData.
        My.Forms.frmCupProfile.LoadGraph()
        My.Forms.frmCupProfile.LoadColorData(AgtronData)

        ' After binding, the Sensor column is frozen, read-only and grey. It stays in view while
        ' scrolling, and only the other columns can be edited.
        My.Forms.frmCupProfile.DG1.DataSource = ProfileCupData
        My.Forms.frmCupProfile.DG1.Columns("Sensor").Frozen = True
        My.Forms.frmCupProfile.DG1.Columns("Sensor").ReadOnly = True
        My.Forms.frmCupProfile.DG1.Columns("Sensor").DefaultCellStyle.BackColor = Color.Silver
        ' Without extra data, the end weight, colour and cup score keep whatever values the cup
        ' form already holds. Fields 1 and 2 are not read here.
        If ExtraDataStr <> "" Then
            Dim ExtraStr() As String
            ' Fields are ChrW(21)-separated. 0 is end weight, 3 is colour and 4 is cup score, so at
            ' least five fields are needed.
            ExtraStr = Split(ExtraDataStr, ChrW(21))
            My.Forms.frmCupProfile.numEndWeight.Value = CDbl(ExtraStr(0))
            My.Forms.frmCupProfile.numColor.Value = CInt(ExtraStr(3))
            My.Forms.frmCupProfile.numCupScore.Value = CInt(ExtraStr(4))
        End If
    End Sub
End Class
