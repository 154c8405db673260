' Loads a saved profile into the compare series of the temperature chart (Graph), the power chart
' (GraphP) and frmRoR, and clears or deletes profiles. LoadCompare reads the profile's DataSet:
' table 0 holds sample times, table 1 the readings for each sample and table 4 the details. As it
' plots, it collects rate-of-rise or delta values, then stores their rounded average and mode in
' the *Comp fields. ClearCompare empties the same state, and the KeepCompareProfile flag decides
' whether CompareProfile survives so that a later LoadCompare can reload it. The delete handler
' removes a local profile and can also rename that slot on a connected device.
Partial Public Class frmProfiles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only read here, by LoadCompare and ClearCompare.
    ''' </summary>
    Private KeepCompareProfile As Boolean

    Public Sub LoadCompare()
        ' When KeepCompareProfile is set, the combo box is ignored and CompareProfile is reloaded as it
        ' stands. Otherwise the combo index is mapped through CompareSlots to a profile id.
        If KeepCompareProfile = True Then
            Comparedata = ProfileData.LoadProfile(CompareProfile)
        Else
            ' With nothing selected, the method leaves before touching Comparedata, so
            ' CompareProfile and the charts stay as they were.
            If cmbCompare.SelectedIndex < 0 Then MsgBox(modLanguages.ResourceMngr.GetString("msg_ProfileToCompare"), vbExclamation) : Exit Sub
            Dim profileId As Integer = CompareSlots.Item(cmbCompare.SelectedIndex)
            Comparedata = ProfileData.LoadProfile(profileId)
            CompareProfile = profileId
        End If
        ResetGraph(True)
        ' The notes sit in row 30 of table 4, the details. If there are fewer than 31 rows, Notestr1 keeps its
        ' previous value.
        If Comparedata.Tables(4).Rows.Count >= 31 Then
            Notestr1 = (Comparedata.Tables(4).Rows(30))(0).ToString()
        End If

        Dim beanRoRList As New List(Of Double)
        Dim drumRoRList As New List(Of Double)
        Dim exhaustRoRList As New List(Of Double)
        Dim flueRoRList As New List(Of Double)
        Dim beanRoRSum As Double
        Dim drumRoRSum As Double
        Dim exhaustRoRSum As Double
        Dim flueRoRSum As Double
        Dim timeStr As String, beanTemp As String, drumTemp As String, exhaustTemp As String, flueTemp As String
        Dim mark1 As String, mark2 As String, fanStr As String, gasStr As String, drumDelta As String
        Dim beanRoR As String, drumRoR As String, exhaustRoR As String, flueRoR As String, beanDelta As String
        Dim drumSpeed As String
        ' One point is plotted per row of table 0, and the row with the same index in table 1
        ' supplies its readings, so table 1 needs at least as many rows. Columns of table 1: 0–3
        ' are the bean, drum, exhaust and flue temperatures, 4 is gas, 5 is fan, 6–7 are the
        ' marks, 8–11 are RoR, 12–15 are deltas and 16 is drum speed.
        For rowIndex As Integer = 0 To Comparedata.Tables(0).Rows.Count - 1
            timeStr = Comparedata.Tables(0)(rowIndex)(0).ToString
            beanTemp = Comparedata.Tables(1)(rowIndex)(0).ToString
            drumTemp = Comparedata.Tables(1)(rowIndex)(1).ToString
            exhaustTemp = Comparedata.Tables(1)(rowIndex)(2).ToString
            flueTemp = Comparedata.Tables(1)(rowIndex)(3).ToString
            fanStr = Comparedata.Tables(1)(rowIndex)(5).ToString
            gasStr = Comparedata.Tables(1)(rowIndex)(4).ToString
            drumSpeed = Comparedata.Tables(1)(rowIndex)(16).ToString
            mark1 = Comparedata.Tables(1)(rowIndex)(6).ToString
            mark2 = Comparedata.Tables(1)(rowIndex)(7).ToString
            beanRoR = Comparedata.Tables(1)(rowIndex)(8).ToString

            drumRoR = Comparedata.Tables(1)(rowIndex)(9).ToString
            exhaustRoR = Comparedata.Tables(1)(rowIndex)(10).ToString
            flueRoR = Comparedata.Tables(1)(rowIndex)(11).ToString
            beanDelta = Comparedata.Tables(1)(rowIndex)(12).ToString
            drumDelta = Comparedata.Tables(1)(rowIndex)(13).ToString
            Dim exhaustDelta As String = Comparedata.Tables(1)(rowIndex)(14).ToString
            Dim flueDelta As String = Comparedata.Tables(1)(rowIndex)(15).ToString


            ' The check boxes gate only the temperature and power series; the mark series and
            ' series 14 below are filled on every row.
            If opBean.Checked = True Then
                Graph.Series(0).Points.AddXY(CDbl(timeStr), CDbl(beanTemp))
            End If

            If opDrum.Checked = True Then
                Graph.Series(1).Points.AddXY(CDbl(timeStr), CDbl(drumTemp))
            End If


            If opExht.Checked = True Then
                Graph.Series(2).Points.AddXY(CDbl(timeStr), CDbl(exhaustTemp))
            End If

            If opFlue.Checked = True Then
                Graph.Series(3).Points.AddXY(CDbl(timeStr), CDbl(flueTemp))
            End If
            If opGas.Checked = True Then
                ' Only the gas series rounds its x value, to 4 decimal places; the others use the
                ' raw time.
                GraphP.Series(7).Points.AddXY(Math.Round(CDbl(timeStr), 4), CDbl(gasStr))
            End If
            If opFan.Checked = True Then
                GraphP.Series(6).Points.AddXY(CDbl(timeStr), CDbl(fanStr))
            End If

            If opDSpeed.Checked = True Then
                ' Without proSweet the drum speed series still gets one point per row, with the
                ' value 0.
                If frmMain.proSweet = True Then
                    GraphP.Series(8).Points.AddXY(CDbl(timeStr), CDbl(drumSpeed))
                Else
                    GraphP.Series(8).Points.AddXY(CDbl(timeStr), CDbl(0))
                End If

            End If

            Graph.Series(4).Points.AddXY(CDbl(timeStr), CDbl(mark1))
            Graph.Series(5).Points.AddXY(CDbl(timeStr), CDbl(mark2))

            GraphP.Series(4).Points.AddXY(CDbl(timeStr), CDbl(mark1))
            GraphP.Series(5).Points.AddXY(CDbl(timeStr), CDbl(mark2))

            ' useDelta picks the delta columns (12–15) over the RoR columns (8–11) for frmRoR and
            ' series 14. AddtoGraph takes flue before exhaust.
            If frmMain.useDelta = True Then
                frmRoR.AddtoGraph(CDbl(timeStr), CDbl(beanDelta), CDbl(drumDelta), CDbl(flueDelta), CDbl(exhaustDelta), CInt(mark1), CInt(mark2), True)
                Graph.Series(14).Points.AddXY(CDbl(timeStr), CDbl(beanDelta))
            Else
                frmRoR.AddtoGraph(CDbl(timeStr), CDbl(beanRoR), CDbl(drumRoR), CDbl(flueRoR), CDbl(exhaustRoR), CInt(mark1), CInt(mark2), True)
                Graph.Series(14).Points.AddXY(CDbl(timeStr), CDbl(beanRoR))

            End If
            ' The statistics follow the same useDelta choice, so the averages and modes describe
            ' whatever was plotted.
            If frmMain.useDelta = False Then
                beanRoRSum = beanRoRSum + CDbl(beanRoR)
                beanRoRList.Add(CDbl(beanRoR))
                drumRoRSum = drumRoRSum + CDbl(drumRoR)
                drumRoRList.Add(CDbl(drumRoR))
                exhaustRoRSum = exhaustRoRSum + CDbl(exhaustRoR)
                exhaustRoRList.Add(CDbl(exhaustRoR))
                flueRoRSum = flueRoRSum + CDbl(flueRoR)
                flueRoRList.Add(CDbl(flueRoR))
            Else
                beanRoRSum = beanRoRSum + CDbl(beanDelta)
                beanRoRList.Add(CDbl(beanDelta))
                drumRoRSum = drumRoRSum + CDbl(drumDelta)
                drumRoRList.Add(CDbl(drumDelta))
                exhaustRoRSum = exhaustRoRSum + CDbl(exhaustDelta)
                exhaustRoRList.Add(CDbl(exhaustDelta))
                flueRoRSum = flueRoRSum + CDbl(flueDelta)
                flueRoRList.Add(CDbl(flueDelta))

            End If
            ' The axis grows by one 50-degree step per row, not in one jump: with a maximum of 250
            ' and a bean reading of 320, it reaches 300 on this row and 350 on the next row that
            ' is still above.
            If CDbl(beanTemp) > Graph.ChartAreas(1).AxisY.Maximum Then
                Graph.ChartAreas(1).AxisY.Maximum += 50
            End If
            ' The x axis is compared against points × 60. With a maximum of 15, the series needs
            ' 901 points to push it to 16. It counts Graph.Series(0), which is filled only while
            ' opBean is checked. The power chart and the RoR chart follow the same maximum.
            If Graph.Series(0).Points.Count - 1 >= (Graph.ChartAreas(1).AxisX.Maximum * 60) Then
                Graph.ChartAreas(1).AxisX.Maximum += 1
                GraphP.ChartAreas(1).AxisX.Maximum = Graph.ChartAreas(1).AxisX.Maximum
                frmRoR.graphBCPM.ChartAreas(1).AxisX.Maximum = Graph.ChartAreas(1).AxisX.Maximum
            End If
        Next
        If frmMain.useDelta = True Then
            ' Column 12 (bean delta) or 8 (bean RoR) is passed to match the useDelta choice made
            ' in the loop.
            Func.TrendGraphFromDataSet(Comparedata, Graph, 0, 1, 0, 12, 14, 10, False, frmMain.RoRSensitivity, True, 0)
        Else
            Func.TrendGraphFromDataSet(Comparedata, Graph, 0, 1, 0, 8, 14, 10, False, frmMain.RoRSensitivity, False, 0)
        End If
        ' The sums cover every row, but the divisor is the row count minus one: 601 rows are
        ' summed and divided by 600.
        Dim sampleCount As Integer = Comparedata.Tables(0).Rows.Count - 1

        BRoRAvgComp = Math.Round(beanRoRSum / sampleCount, 1)
        BRoRModeComp = Math.Round(Func.CalcMode(beanRoRList), 1)
        DRoRAvgComp = Math.Round(drumRoRSum / sampleCount, 1)
        DRoRModeComp = Math.Round(Func.CalcMode(drumRoRList), 1)
        ERoRAvgComp = Math.Round(exhaustRoRSum / sampleCount, 1)
        ERoRModeComp = Math.Round(Func.CalcMode(exhaustRoRList), 1)
        FRoRAvgComp = Math.Round(flueRoRSum / sampleCount, 1)
        FRoRModeComp = Math.Round(Func.CalcMode(flueRoRList), 1)


        ' These run after the loop, so the charts they are given already hold all the compare
        ' points.
        DoDevTimesEndCrack(True)
        DoDevTimesEndRoast(True)
        Func.FindTurnPoint(Graph, GraphP, True, False)
        loadNotesFromString(Notestr1, Graph, GraphP, True, -1)
    End Sub

    Private Sub cmdClearCompare_Click(e As Object, o As EventArgs) Handles cmdClearCompare.Click
        ClearCompare()
    End Sub

    Public Sub ClearCompare()
        ' Clears the rows of the DataSet's tables while keeping their structure.
        Comparedata.Clear()
        ' CompareProfile is kept when KeepCompareProfile is set, because LoadCompare reloads it from
        ' there.
        If KeepCompareProfile = False Then CompareProfile = 0
        Notestr1 = ""
        ResetGraph(True)
        ' The development-time labels go back to their resource captions.
        lblDevTimeC1.Text = modLanguages.ResourceMngr.GetString("msg_Crack")
        lblDevTimeC2.Text = modLanguages.ResourceMngr.GetString("msg_Turn")

    End Sub

    Private Sub cmdCompare_Click(e As Object, o As EventArgs) Handles cmdCompare.Click
        LoadCompare()
    End Sub

    Private Sub cmdDeleteLocal_Click(e As Object, o As EventArgs) Handles cmdDeleteLocal.Click


        ' The combo index is zero-based and the profile numbers are one-based: index 0 deletes
        ' profile 1. The padded form of that number is kept for the device update below.
        Dim rnum As String = Func.PadInteger(cmbProfiles.SelectedIndex + 1)
        ProfileData.DeleteProfile(cmbProfiles.SelectedIndex + 1)
        LoadProfileNames()
        ResetGraph(False)
        ' The device row is touched only when a device was found, it is not Homebrew and the user
        ' answers Yes.
        If frmMain.FoundDevice = True And frmMain.Homebrew = False Then

            If MsgBox(modLanguages.ResourceMngr.GetString("msg_RoasteryDeleteProfile"), MsgBoxStyle.Question + MsgBoxStyle.YesNo, modLanguages.ResourceMngr.GetString("msg_DeleteProfile")) = MsgBoxResult.Yes Then
                frmMain.EditProfTime = True
                frmMain.Editval = 42562
                ' The column name comes from the lbl_profname resource string, and the slot's name
                ' is set to 'None' for the padded row id.
                frmMain.SendData("UPDATE NamesTable SET " & modLanguages.ResourceMngr.GetString("lbl_profname") & "='None' WHERE rowid='" & rnum & "' ")
            End If
        End If

    End Sub



End Class
