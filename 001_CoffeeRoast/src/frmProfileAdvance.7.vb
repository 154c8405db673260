' Loads a saved roast profile from ProfData into frmMain's charts and frmGraph, then shows summary
' figures for it. LoadProfile reads each row once. It plots every sample against the X value from
' column 0 of the first table. It also gathers four readings per row into running sums and lists,
' and frmMain.useDelta decides which columns those readings come from. After the loop it smooths
' the plots, turns the sums into means and the lists into modes for the comparison labels, and can
' mark a turn point. Last, it rebuilds frmMain.Rules from lstRules.
Partial Public Class frmProfileAdvance
    Inherits System.Windows.Forms.Form

    Private Sub LoadProfile()
        ' Each V holds a cell as text. The column order is not straight through: V6 reads column 5
        ' and V7 reads column 4.
        Dim V1, V2, V3, V4, V5, V6, V7, V8, V9, V10, V11, V12, V13, V14, V15, V16, V17, V18 As String
        Dim DryBean, DryDrum, DryExht, DryFlue As Double
        Dim DryFlueList, DryDrumList, DryExhtList, DryBeanList As List(Of Double)
        Dim DryModeFlue, DryModeDrum, DryModeExht, DryModeBean As Double

        DryFlueList = New List(Of Double)
        DryDrumList = New List(Of Double)
        DryExhtList = New List(Of Double)
        DryBeanList = New List(Of Double)

        DryBean = 0
        DryFlue = 0
        DryDrum = 0
        DryExht = 0

        frmMain.ResetGraph(True, False)
        ' The loop count comes from the first table, but every other cell is read from the second
        ' table. The second table therefore needs at least as many rows as the first, or Rows(x)
        ' throws.
        For x As Integer = 0 To ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count - 1
            V1 = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows(x)(0).ToString
            V2 = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(x)(0).ToString
            V3 = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(x)(1).ToString
            V4 = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(x)(2).ToString
            V5 = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(x)(3).ToString
            V6 = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(x)(5).ToString
            V7 = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(x)(4).ToString
            V8 = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(x)(6).ToString
            V9 = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(x)(7).ToString
            V10 = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(x)(8).ToString
            V11 = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(x)(9).ToString
            V12 = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(x)(10).ToString
            V13 = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(x)(11).ToString
            V14 = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(x)(12).ToString
            ' Columns 12–16 may be empty, and an empty cell becomes "0" so CDbl below does not
            ' fail on "". Columns 0–11 have no such guard.
            If V14 = "" Then V14 = 0
            V15 = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(x)(13).ToString
            If V15 = "" Then V15 = 0
            V16 = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(x)(14).ToString
            If V16 = "" Then V16 = 0
            V17 = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(x)(15).ToString
            If V17 = "" Then V17 = 0
            V18 = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(x)(16).ToString
            If V18 = "" Then V18 = 0
            ' Burner1 and BurnerAct both plot V6 (column 5), while DrumP plots V7 (column 4).
            frmMain.Graph.Series("Bean Temp").Points.AddXY(CDbl(V1), CDbl(V2))
            frmMain.Graph.Series("Drum Temp").Points.AddXY(CDbl(V1), CDbl(V3))
            frmMain.Graph.Series("Exhaust Temp").Points.AddXY(CDbl(V1), CDbl(V4))
            frmMain.Graph.Series("ExTemp1").Points.AddXY(CDbl(V1), CDbl(V5))
            frmMain.GraphP.Series("DrumP").Points.AddXY(CDbl(V1), CDbl(V7))
            frmMain.GraphP.Series("Burner1").Points.AddXY(CDbl(V1), CDbl(V6))
            frmMain.GraphP.Series("BurnerAct").Points.AddXY(CDbl(V1), CDbl(V6))
            frmMain.Graph.Series("O2").Points.AddXY(CDbl(V1), CDbl(V8))
            frmMain.Graph.Series("CO2").Points.AddXY(CDbl(V1), CDbl(V9))

            ' useDelta chooses the column set for ET Temp, the sums and frmGraph: V14–V17 (columns
            ' 12–15) when true, V10–V13 (columns 9–12) otherwise. For example, with useDelta true
            ' and V14 = "3.5", ET Temp gets the point (V1, 3.5) and DryBean grows by 3.5.
            If frmMain.useDelta Then
                frmMain.Graph.Series("ET Temp").Points.AddXY(CDbl(V1), CDbl(V14))
            Else
                frmMain.Graph.Series("ET Temp").Points.AddXY(CDbl(V1), CDbl(V10))
            End If
            If frmMain.useDelta = False Then
                DryBean = DryBean + CDbl(V10)
                DryBeanList.Add(CDbl(V10))
                DryDrum = DryDrum + CDbl(V11)
                DryDrumList.Add(CDbl(V11))
                DryExht = DryExht + CDbl(V12)
                DryExhtList.Add(CDbl(V12))
                DryFlue = DryFlue + CDbl(V13)
                DryFlueList.Add(CDbl(V13))
            Else
                DryBean = DryBean + CDbl(V14)
                DryBeanList.Add(CDbl(V14))
                DryDrum = DryDrum + CDbl(V15)
                DryDrumList.Add(CDbl(V15))
                DryExht = DryExht + CDbl(V16)
                DryExhtList.Add(CDbl(V16))
                DryFlue = DryFlue + CDbl(V17)
                DryFlueList.Add(CDbl(V17))
            End If


            If frmMain.useDelta Then
                ' In both branches the flue value comes before the exhaust value. V8 and V9 go
                ' through CInt, so "2.5" becomes 2 under banker's rounding.
                frmGraph.AddtoGraph(CDbl(V1), CDbl(V14), CDbl(V15), CDbl(V17), CDbl(V16), CInt(V8), CInt(V9), True)
            Else
                frmGraph.AddtoGraph(CDbl(V1), CDbl(V10), CDbl(V11), CDbl(V13), CDbl(V12), CInt(V8), CInt(V9), True)
            End If

            ' The X maximum is compared after multiplying by 60, and it grows by at most 1 per
            ' row. With a maximum of 10 the limit is 600; once 602 points exist (601 > 600), the
            ' maximum becomes 11.
            If frmMain.Graph.Series("Bean Temp").Points.Count - 1 > frmMain.Graph.ChartAreas("ChartArea1").AxisX.Maximum * 60 Then
                frmMain.Graph.ChartAreas("ChartArea1").AxisX.Maximum += 1
            End If

            ' Each series raises the Y maximum by only 50 per check. With a maximum of 250 and a
            ' bean value of 320, this check lifts it to 300. That is still below 320 unless a
            ' later check or row raises it again.
            If frmMain.Graph.Series("Bean Temp").Points(frmMain.Graph.Series("Bean Temp").Points.Count - 1).YValues(0) > frmMain.Graph.ChartAreas("ChartArea1").AxisY.Maximum Then
                frmMain.Graph.ChartAreas("ChartArea1").AxisY.Maximum += 50
            End If
            If frmMain.Graph.Series("Drum Temp").Points(frmMain.Graph.Series("Drum Temp").Points.Count - 1).YValues(0) > frmMain.Graph.ChartAreas("ChartArea1").AxisY.Maximum Then
                frmMain.Graph.ChartAreas("ChartArea1").AxisY.Maximum += 50
            End If
            If frmMain.Graph.Series("Exhaust Temp").Points(frmMain.Graph.Series("Exhaust Temp").Points.Count - 1).YValues(0) > frmMain.Graph.ChartAreas("ChartArea1").AxisY.Maximum Then
                frmMain.Graph.ChartAreas("ChartArea1").AxisY.Maximum += 50
            End If
            If frmMain.Graph.Series("ExTemp1").Points(frmMain.Graph.Series("ExTemp1").Points.Count - 1).YValues(0) > frmMain.Graph.ChartAreas("ChartArea1").AxisY.Maximum Then
                frmMain.Graph.ChartAreas("ChartArea1").AxisY.Maximum += 50
            End If
        Next
        ' Stores a reference to the second table itself, not to a filtered set of its rows.
        frmMain.ProfCompare = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890))
        ' Smoothing runs only after every point is in place, using the same RoRSensitivity for
        ' both graphs.
        func.SmoothGraph(frmGraph.graphBCPM, frmMain.RoRSensitivity, "")
        func.SmoothGraph(frmMain.Graph, frmMain.RoRSensitivity, "ET Temp")
        ' z equals the number of loop passes. If there are no rows, the Double divisions below
        ' give NaN rather than throwing.
        Dim z As Integer = ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count

        ' The mean is the sum divided by z, so sums of 33 over 3 rows give 11. The labels show the
        ' mode first and this mean in parentheses.
        DryBean = DryBean / z
        DryModeBean = func.CalcMode(DryBeanList)
        DryDrum = DryDrum / z
        DryModeDrum = func.CalcMode(DryDrumList)
        DryExht = DryExht / z
        DryModeExht = func.CalcMode(DryExhtList)
        DryFlue = DryFlue / z
        DryModeFlue = func.CalcMode(DryFlueList)

        ' Both figures are rounded to one decimal before func.Deg. Only the fourth argument
        ' differs: 2 for the mode and 1 for the mean.
        frmGraph.lblBeanCompare.Text = "Bean: " & func.Deg(System.Math.Round(DryModeBean, 1), True, False, 2, False) & "(" & func.Deg(System.Math.Round(DryBean, 1), True, False, 1, False) & ")"
        frmGraph.lblDrumCompare.Text = "Drum: " & func.Deg(System.Math.Round(DryModeDrum, 1), True, False, 2, False) & "(" & func.Deg(System.Math.Round(DryDrum, 1), True, False, 1, False) & ")"
        frmGraph.lblExhtCompare.Text = "Exhaust: " & func.Deg(System.Math.Round(DryModeExht, 1), True, False, 2, False) & "(" & func.Deg(System.Math.Round(DryExht, 1), True, False, 1, False) & ")"
        frmGraph.lblFlueCompare.Text = "Flue: " & func.Deg(System.Math.Round(DryModeFlue, 1), True, False, 2, False) & "(" & func.Deg(System.Math.Round(DryFlue, 1), True, False, 1, False) & ")"
        frmGraph.HideShowAverages(False, False, True)
        frmGraph.HideShowCurrentData(False)

        If frmMain.proSweet = True Then

            ' The new instance is replaced right away by the FindTurnPoint result.
            Dim TP As New CDat.CFunctions.TPointer


            TP = func.FindTurnPoint(frmMain.Graph, frmMain.GraphP, True, False)

            frmMain.lblTurnPoint.Text = func.Deg(TP.Temp, True, False, 0, False) & " " & func.ConvertToTime(TP.Time)
            ' Reads row 30 of a table named by a resource string, so that table needs at least 31
            ' rows. The notes go onto both main graphs.
            frmProfiles.loadNotesFromString(ProfData.Tables(My.Resources.str43961).Rows(30)(0).ToString, frmMain.Graph, frmMain.GraphP, True, -1)

        End If
        ' The rules are parsed using frmMain.tempUnit as it stands now, so the unit must be set
        ' before this method runs.
        Dim r As New List(Of CDat.CFunctions.Rule)
        r = func.ListviewToRules(lstRules, frmMain.tempUnit)
        frmMain.Rules = r

    End Sub


End Class
