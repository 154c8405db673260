' Part of the advanced-profile form that redraws two charts, Graph and GraphP, from the rows of
' ProfData, and that manages ten numbered step rows, each with a check box, a panel and min, max,
' gas, fan and inst inputs. FillGraph first calls ResetGraph, which empties and recolours the
' series and sets default axes through ChangeGraphMinTime and ChangeGraphMinY. It then adds one
' point per row and finally copies the axis maxima from frmProfiles.Graph. Ticking a step row
' colours its panel, lets an IsInRange call decide whether the row stays ticked, and locks the
' row's inputs while it is ticked. The two five-argument overlap tests share the same interval
' rules and differ only in what gates them.
Partial Public Class frmProfileAdvance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reports whether the span St..En overlaps the row span StRow..EnRow, but only when TimeCheck
    ''' is ticked; an unticked box returns False before any comparison. Overlap is strict at the
    ''' row's edges: St=10, En=12 against 3..10 fails every test and returns False, as does St=1,
    ''' En=3, which only touches the start.
    ''' </summary>
    Private Function IsInRange(ByVal St As Integer, ByVal En As Integer, ByVal StRow As Integer, ByVal EnRow As Integer, ByVal TimeCheck As CheckBox) As Boolean
        If TimeCheck.Checked = False Then
            Return False
        End If

        ' Start lies strictly inside the row, e.g. St=5 against 3..10.
        If St > StRow And St < EnRow Then Return True
        If En > StRow And En < EnRow Then Return True
        ' Span begins before the row and ends after its start, which also covers a span enclosing
        ' the whole row, e.g. 2..12 against 3..10.
        If St < StRow And En > StRow Then Return True

        ' These three equality tests together accept any span that starts exactly at StRow,
        ' whatever its end.
        If St = StRow And En = EnRow Then Return True
        If St = StRow And En > EnRow Then Return True
        If St = StRow And En < EnRow Then Return True

        Return False
    End Function

    ''' <summary>
    ''' Same overlap rules as IsInRange, gated on Text instead of a check box. VB string comparison
    ''' treats Nothing as equal to an empty string, so a Nothing Text also returns False.
    ''' </summary>
    Private Function IsInRangeText(ByVal St As Integer, ByVal En As Integer, ByVal StRow As Integer, ByVal EnRow As Integer, ByVal Text As String) As Boolean
        If Text = "" Then
            Return False
        End If

        If St > StRow And St < EnRow Then Return True
        If En > StRow And En < EnRow Then Return True
        If St < StRow And En > StRow Then Return True

        If St = StRow And En = EnRow Then Return True
        If St = StRow And En > EnRow Then Return True
        If St = StRow And En < EnRow Then Return True

        Return False
    End Function

    ''' <summary>
    ''' Rebuilds both charts from ProfData. Row r of the first table supplies the X value (column 0)
    ''' and row r of the second table the Y values, so the second table must have at least as many
    ''' rows as the first or Rows(r) throws. Every cell goes through CDbl, so an empty or
    ''' non-numeric cell throws and leaves the series holding only the rows already added.
    ''' </summary>
    Public Sub FillGraph()
        ' Must come first: it clears every series so repeated calls do not stack points, and its
        ' axis settings are then partly overwritten after the loop.
        ResetGraph()
        For r As Integer = 0 To ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count - 1
            Dim Timer As String = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows(r).Item(0).ToString
            Dim BT As String = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(r).Item(0).ToString
            Dim GasT As String = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(r).Item(1).ToString
            Dim HT As String = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(r).Item(2).ToString
            Dim FanT As String = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(r).Item(3).ToString
            Dim ET As String = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(r).Item(5).ToString
            Dim HumidT As String = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(r).Item(4).ToString
            Dim ROR As String = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(r).Item(16).ToString
            Dim Temp1 As String = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(r).Item(6).ToString
            Dim Temp2 As String = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(r).Item(7).ToString

            ' Column 4 feeds GasE and Du, column 5 FanE and FT, column 16 ET and DT, and column 0
            ' BT. GasE, FanE and ET receive the value passed through frmProfiles.Func.Deg, while
            ' Du and FT get the raw number.
            GraphP.Series("GasE").Points.AddXY(CDbl(Timer), frmProfiles.Func.Deg(CDbl(HumidT), False, False, 2, False))
            GraphP.Series("FanE").Points.AddXY(CDbl(Timer), frmProfiles.Func.Deg(CDbl(ET), False, False, 2, False))
            GraphP.Series("ET").Points.AddXY(CDbl(Timer), frmProfiles.Func.Deg(CDbl(ROR), False, False, 2, False))
            Graph.Series("BT").Points.AddXY(CDbl(Timer), frmProfiles.Func.Deg(CDbl(BT), False, False, 2, False))
            GraphP.Series("Du").Points.AddXY(CDbl(Timer), CDbl(HumidT))
            GraphP.Series("FT").Points.AddXY(CDbl(Timer), CDbl(ET))

            ' DT is filled only when frmMain.proSweet is set; otherwise it stays empty after
            ' ResetGraph cleared it.
            If frmMain.proSweet = True Then

                GraphP.Series("DT").Points.AddXY(CDbl(Timer), frmProfiles.Func.Deg(CDbl(ROR), False, False, 2, False))

            End If

            ' Any positive marker value is raised to the final Y maximum, so the marker draws as
            ' a full-height bar; zero stays at zero. The maximum is read from frmProfiles, whose
            ' value is copied to this axis after the loop, so bar height follows that final scale.
            If Temp1 > 0 Then
                Temp1 = frmProfiles.Graph.ChartAreas(0).AxisY.Maximum
            End If

            If Temp2 > 0 Then
                Temp2 = frmProfiles.Graph.ChartAreas(0).AxisY.Maximum
            End If

            ' The same marker values go to both charts, so S1 and S2 line up on Graph and GraphP.
            Graph.Series("S1").Points.AddXY(CDbl(Timer), CDbl(Temp1))
            Graph.Series("S2").Points.AddXY(CDbl(Timer), CDbl(Temp2))

            GraphP.Series("S1").Points.AddXY(CDbl(Timer), CDbl(Temp1))
            GraphP.Series("S2").Points.AddXY(CDbl(Timer), CDbl(Temp2))



        Next

        ' Only Graph takes frmProfiles' maxima. GraphP keeps the X maximum that ChangeGraphMinTime
        ' gave it during ResetGraph, and its Y axis is not touched here.
        Graph.ChartAreas(0).AxisY.Maximum = frmProfiles.Graph.ChartAreas(0).AxisY.Maximum
        Graph.ChartAreas(0).AxisX.Maximum = frmProfiles.Graph.ChartAreas(0).AxisX.Maximum
    End Sub
    ''' <summary>
    ''' Sets the series colours with alpha 100 of 255, so overlapping series show through each
    ''' other. It then empties all series, including S3, S4 and DT, and reapplies the default axis
    ''' ranges from frmMain.
    ''' </summary>
    Public Sub ResetGraph()
        Dim AC As Integer = 100
        Graph.Series("BTh").Color = Color.FromArgb(AC, 106, 52, 45)

        GraphP.Series("GasE").Color = Color.FromArgb(AC, 236, 156, 68)
        GraphP.Series("FanE").Color = Color.FromArgb(AC, 142, 197, 247)
        GraphP.Series("ET").Color = Color.FromArgb(AC, Color.Gray)
        Graph.Series("BTh").Points.Clear()
        GraphP.Series("GasE").Points.Clear()
        GraphP.Series("FanE").Points.Clear()
        GraphP.Series("ET").Points.Clear()
        Graph.Series("S3").Points.Clear()
        Graph.Series("S4").Points.Clear()
        Graph.Series("BT").Points.Clear()
        GraphP.Series("Du").Points.Clear()
        GraphP.Series("FT").Points.Clear()
        GraphP.Series("DT").Points.Clear()
        Graph.Series("S1").Points.Clear()
        Graph.Series("S2").Points.Clear()
        GraphP.Series("S1").Points.Clear()
        GraphP.Series("S2").Points.Clear()

        Graph.Series("S1").Color = Color.FromArgb(AC, 128, 128, 255)
        Graph.Series("S2").Color = Color.FromArgb(AC, 244, 163, 44)
        GraphP.Series("S1").Color = Color.FromArgb(AC, 128, 128, 255)
        GraphP.Series("S2").Color = Color.FromArgb(AC, 244, 163, 44)

        ' Called after the clears, so both point counts are zero and, for any positive MinGraph,
        ' the X maximum is simply that value.
        ChangeGraphMinTime(frmMain.MinGraph)
        ChangeGraphMinY(frmMain.MinGraphY)
    End Sub

    ''' <summary>
    ''' Sets the X maximum on both charts to Duration, unless BT or BTh already holds at least
    ''' Duration*60 points. In that case it uses the larger point count divided by 60, rounded up.
    ''' Example: Duration 10 with 750 BT points gives 750 &lt; 600 false, so the axis becomes
    ''' Ceiling(750/60) = 13. A Duration of 0 or less also takes the else branch and gets the
    ''' point-count value.
    ''' </summary>
    Public Sub ChangeGraphMinTime(ByVal Duration As Integer)

        If Graph.Series("BT").Points.Count < (Duration * 60) And Graph.Series("BTh").Points.Count < (Duration * 60) Then
            Graph.ChartAreas(0).AxisX.Maximum = CDbl(Duration)
            GraphP.ChartAreas(0).AxisX.Maximum = CDbl(Duration)
        Else
            Dim FtMax As Integer
            Dim BtMax As Integer
            FtMax = CInt(Math.Ceiling(Graph.Series("BT").Points.Count / 60))
            BtMax = CInt(Math.Ceiling(Graph.Series("BTh").Points.Count / 60))
            If FtMax < BtMax Then FtMax = BtMax

            Graph.ChartAreas(0).AxisX.Maximum = CDbl(FtMax)
            GraphP.ChartAreas(0).AxisX.Maximum = CDbl(FtMax)
            Duration = FtMax
        End If
    End Sub

    ''' <summary>
    ''' Chooses the Y scale by frmMain.tempUnit. Unit 0 starts at 0 with ticks every 50 and plain
    ''' labels. Unit 1 starts at 32 with ticks every 90, labels suffixed with frmMain.tempLabel, and
    ''' a maximum of Yvalue passed through func.Deg and rounded by CInt. Any other unit value leaves
    ''' both axes unchanged.
    ''' </summary>
    Public Sub ChangeGraphMinY(ByVal Yvalue As Integer)
        ' CAMBIA ESCALA VERTICAL DEL GRAFICO MINIMA
        Select Case frmMain.tempUnit
            Case 0
                Graph.ChartAreas(0).AxisY.Minimum = 0
                Graph.ChartAreas(0).AxisY.Maximum = CDbl(Yvalue)
                Graph.ChartAreas(0).AxisY.LabelStyle.Format = "{0}"
                Graph.ChartAreas(0).AxisY.Interval = 50

                ' The graphBCPM chart on frmGraph gets the matching label format, so both forms
                ' label Y the same way.
                frmGraph.graphBCPM.ChartAreas(0).AxisY.LabelStyle.Format = "{0}"
            Case 1
                Graph.ChartAreas(0).AxisY.Minimum = 32
                Graph.ChartAreas(0).AxisY.Maximum = CInt(func.Deg(CDbl(Yvalue), False, False, 0, False))
                Graph.ChartAreas(0).AxisY.LabelStyle.Format = "{0}" + frmMain.tempLabel
                Graph.ChartAreas(0).AxisY.Interval = 90
                frmGraph.graphBCPM.ChartAreas(0).AxisY.LabelStyle.Format = "{0}" + frmMain.tempLabel
        End Select

    End Sub

    ''' <summary>
    ''' A grey panel means the step is off and green means on. When ticked, the box is reset to the
    ''' result of IsInRange for step 1 and its min and max. A False result unticks it, which raises
    ''' CheckedChanged again and reruns this handler through the unticked branch, greying the panel.
    ''' </summary>
    Private Sub chk1_CheckedChanged(sender As Object, e As EventArgs) Handles chk1.CheckedChanged
        If chk1.Checked = False Then
            P1.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P1.BackColor = Color.FromArgb(128, 255, 128)
            chk1.Checked = IsInRange(1, CInt(min1.Value), CInt(max1.Value))

        End If

        ' Placed after the If so it reflects the final state: a ticked step locks its min, max,
        ' gas, fan and inst inputs, and unticking unlocks them.
        min1.Enabled = Not chk1.Checked
        max1.Enabled = Not chk1.Checked
        gas1.Enabled = Not chk1.Checked
        fan1.Enabled = Not chk1.Checked
        inst1.Enabled = Not chk1.Checked
    End Sub

    ''' <summary>
    ''' Same pattern as chk1, applied to step 2 and its controls.
    ''' </summary>
    Private Sub chk2_CheckedChanged(sender As Object, e As EventArgs) Handles chk2.CheckedChanged
        If chk2.Checked = False Then
            P2.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P2.BackColor = Color.FromArgb(128, 255, 128)
            chk2.Checked = IsInRange(2, CInt(min2.Value), CInt(max2.Value))

        End If

        min2.Enabled = Not chk2.Checked
        max2.Enabled = Not chk2.Checked
        gas2.Enabled = Not chk2.Checked
        fan2.Enabled = Not chk2.Checked
        inst2.Enabled = Not chk2.Checked
    End Sub

    Private Sub chk3_CheckedChanged(sender As Object, e As EventArgs) Handles chk3.CheckedChanged

        If chk3.Checked = False Then
            P3.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P3.BackColor = Color.FromArgb(128, 255, 128)
            chk3.Checked = IsInRange(3, CInt(min3.Value), CInt(max3.Value))

        End If

        min3.Enabled = Not chk3.Checked
        max3.Enabled = Not chk3.Checked
        gas3.Enabled = Not chk3.Checked
        fan3.Enabled = Not chk3.Checked
        inst3.Enabled = Not chk3.Checked
    End Sub

    Private Sub chk4_CheckedChanged(sender As Object, e As EventArgs) Handles chk4.CheckedChanged
        If chk4.Checked = False Then
            P4.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P4.BackColor = Color.FromArgb(128, 255, 128)
            chk4.Checked = IsInRange(4, CInt(min4.Value), CInt(max4.Value))

        End If

        min4.Enabled = Not chk4.Checked
        max4.Enabled = Not chk4.Checked
        gas4.Enabled = Not chk4.Checked
        fan4.Enabled = Not chk4.Checked
        inst4.Enabled = Not chk4.Checked
    End Sub

    Private Sub chk5_CheckedChanged(sender As Object, e As EventArgs) Handles chk5.CheckedChanged
        If chk5.Checked = False Then
            P5.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P5.BackColor = Color.FromArgb(128, 255, 128)
            chk5.Checked = IsInRange(5, CInt(min5.Value), CInt(max5.Value))

        End If

        min5.Enabled = Not chk5.Checked
        max5.Enabled = Not chk5.Checked
        gas5.Enabled = Not chk5.Checked
        fan5.Enabled = Not chk5.Checked
        inst5.Enabled = Not chk5.Checked
    End Sub

    Private Sub chk6_CheckedChanged(sender As Object, e As EventArgs) Handles chk6.CheckedChanged
        If chk6.Checked = False Then
            P6.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P6.BackColor = Color.FromArgb(128, 255, 128)
            chk6.Checked = IsInRange(6, CInt(min6.Value), CInt(max6.Value))

        End If

        min6.Enabled = Not chk6.Checked
        max6.Enabled = Not chk6.Checked
        gas6.Enabled = Not chk6.Checked
        fan6.Enabled = Not chk6.Checked
        inst6.Enabled = Not chk6.Checked
    End Sub

    Private Sub chk7_CheckedChanged(sender As Object, e As EventArgs) Handles chk7.CheckedChanged
        If chk7.Checked = False Then
            P7.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P7.BackColor = Color.FromArgb(128, 255, 128)
            chk7.Checked = IsInRange(7, CInt(min7.Value), CInt(max7.Value))

        End If

        min7.Enabled = Not chk7.Checked
        max7.Enabled = Not chk7.Checked
        gas7.Enabled = Not chk7.Checked
        fan7.Enabled = Not chk7.Checked
        inst7.Enabled = Not chk7.Checked
    End Sub

    Private Sub chk8_CheckedChanged(sender As Object, e As EventArgs) Handles chk8.CheckedChanged
        If chk8.Checked = False Then
            P8.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P8.BackColor = Color.FromArgb(128, 255, 128)
            chk8.Checked = IsInRange(8, CInt(min8.Value), CInt(max8.Value))

        End If

        min8.Enabled = Not chk8.Checked
        max8.Enabled = Not chk8.Checked
        gas8.Enabled = Not chk8.Checked
        fan8.Enabled = Not chk8.Checked
        inst8.Enabled = Not chk8.Checked
    End Sub

    Private Sub chk9_CheckedChanged(sender As Object, e As EventArgs) Handles chk9.CheckedChanged
        If chk9.Checked = False Then
            P9.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P9.BackColor = Color.FromArgb(128, 255, 128)
            chk9.Checked = IsInRange(9, CInt(min9.Value), CInt(max9.Value))

        End If

        min9.Enabled = Not chk9.Checked
        max9.Enabled = Not chk9.Checked
        gas9.Enabled = Not chk9.Checked
        fan9.Enabled = Not chk9.Checked
        inst9.Enabled = Not chk9.Checked
    End Sub

    Private Sub chk10_CheckedChanged(sender As Object, e As EventArgs) Handles chk10.CheckedChanged
        If chk10.Checked = False Then
            P10.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P10.BackColor = Color.FromArgb(128, 255, 128)
            ' Each handler hard-codes its own step number, here 10, together with its own
            ' controls, so a new row needs its own handler with the matching number.
            chk10.Checked = IsInRange(10, CInt(min10.Value), CInt(max10.Value))

        End If

        min10.Enabled = Not chk10.Checked
        max10.Enabled = Not chk10.Checked
        gas10.Enabled = Not chk10.Checked
        fan10.Enabled = Not chk10.Checked
        inst10.Enabled = Not chk10.Checked
    End Sub

    ''' <summary>
    ''' Holds no logic of its own; whatever is applied comes from ApplyRules at the moment of the
    ''' click.
    ''' </summary>
    Private Sub cmdApply_Click(sender As Object, e As EventArgs) Handles cmdApply.Click
        ApplyRules()
    End Sub


End Class
