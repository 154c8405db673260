Imports Coffee_Roast

''' <summary>The profile jobs, tried on profiles saved as a finished roast saves them.</summary>
<Collection("Forms")>
Public Class ProfileJobsTests
    Implements IDisposable

    ''' <summary>
    ''' Every test drives the single default instance of the main window and opens the profile
    ''' windows from it.
    ''' </summary>
    Private ReadOnly Main As frmMain = Coffee_Roast.My.MyProject.Forms.frmMain

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs after each test, so the next test starts with no extra windows and no saved
        ' profiles.
        CloseProfileWindows()
    End Sub

    ''' <summary>Closes every window but the main one, drops the profile windows' default instances and the saved profiles.</summary>
    Friend Shared Sub CloseProfileWindows()
        Dim Main As frmMain = Coffee_Roast.My.MyProject.Forms.frmMain
        Dim Folder As String = Path.Combine(Application.StartupPath, "Profiles")
        ' Cleared here so that a test which sets proSweet does not pass it on to the next test.
        Main.proSweet = False
        ' ToList takes a copy first, because disposing a form removes it from
        ' Application.OpenForms while the loop is still running.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f IsNot Main Then f.Dispose()
        Next
        ' Setting a My.Forms default instance to Nothing makes the next access create a fresh
        ' window instead of returning the disposed one.
        Coffee_Roast.My.MyProject.Forms.frmProfiles = Nothing
        Coffee_Roast.My.MyProject.Forms.frmProfileComparer = Nothing
        Coffee_Roast.My.MyProject.Forms.frmProfFilter = Nothing
        ' Deleting the Profiles folder under the startup path removes every saved slot, so each
        ' test begins with empty slots.
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        ' Re-enabled in case a window closed above had left the main window disabled.
        Main.Enabled = True
    End Sub

    ''' <summary>Runs a control's click handler as a click on the shown window would.</summary>
    Friend Shared Sub Click(f As Form, handler As String)
        ' The handler is found by name among private instance methods and called with a Nothing
        ' sender and empty arguments, so a handler that reads its sender sees Nothing.
        f.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {Nothing, EventArgs.Empty})
    End Sub

    ''' <summary>Opens the profile window as cmdProfiles does.</summary>
    Private Function OpenProfiles() As frmProfiles
        Click(Main, "cmdProfiles_Click")
        ' The click handler shows the default instance, and this line returns that same instance.
        Return Coffee_Roast.My.MyProject.Forms.frmProfiles
    End Function

    ''' <summary>Saves a roast in slot 2 and loads it as a pick in the list and a click on load do.</summary>
    Private Function OpenLoaded() As frmProfiles
        Dim p = OpenProfiles()
        ' Slot 2 is used. The empty slot 1 is list item 0, so this roast becomes item 1.
        SaveRoast(p, 2, "Kenya", 40)
        ' The name box is changed first, so finding "Kenya" in it after the load proves that the
        ' load filled it.
        p.txtProfName.Text = "x"
        p.cmbProfiles.SelectedIndex = 1
        Click(p, "cmdLoadProfile_Click")
        Return p
    End Function

    ''' <summary>Saves a roast of the given length into the slot as the end of a roast does.</summary>
    Friend Shared Sub SaveRoast(p As frmProfiles, slot As Integer, name As String, seconds As Integer, Optional marks As Boolean = True, Optional batch As Decimal = 250)
        Dim Main As frmMain = Coffee_Roast.My.MyProject.Forms.frmMain
        ' Starts from empty graph data so that rows from an earlier roast do not leak into this
        ' one.
        Main.ResetGraphData()
        ' The loop runs from 0 to seconds inclusive, so a 40-second roast gives 41 rows, the point
        ' count the tests expect.
        For s = 0 To seconds
            ' Table 0 holds the time in minutes, so second 30 is stored as 0.5.
            Main.GraphData.Tables(0).Rows.Add(s / 60)
            Dim bt = 100 + s
            ' For s = 10 the row starts 110, 130, 150, 170, 50, 40. With marks on, the two mark
            ' columns hold 1 for seconds 20–24 and 30–34 and hold 0 otherwise. Every remaining
            ' column is fixed.
            Main.GraphData.Tables(1).Rows.Add(bt, bt + 20, bt + 40, bt + 60, 50, 40, If(marks And s >= 20 And s < 25, 1, 0), If(marks And s >= 30 And s < 35, 1, 0), 1, 1, 1, 1, 1, 1, 1, 1, 60)
        Next
        ' The graph data is handed over before the boxes are filled. UpdateLocalProfile below
        ' stores the data together with those box values.
        p.Profdata = Main.GraphData
        p.txtProfName.Text = name
        p.txtBatchSize.Value = batch
        p.txtLoadTemp.Value = 180
        p.numDumpTemp.Value = 210
        ' The label is built as "00:" followed by the seconds, so 40 gives "00:40" and 374 gives
        ' "00:374".
        p.lblProfTime.Text = "00:" & seconds
        p.lblAmbientTemp.Text = "21"
        p.lblHumidity.Text = "40"
        ' Writes the profile into the given slot. LoadProfileNames then refreshes the list, so the
        ' new entry can be selected by index.
        p.UpdateLocalProfile(True, slot)
        p.LoadProfileNames()
    End Sub

    <Fact>
    Public Sub ProfileIsSavedListedLoadedWithItsGraphAndDeleted()
        Dim p = OpenLoaded()
        ' Item 0 is the never-used slot 1. Its entry shows the resource text str55007.
        Assert.Equal(Coffee_Roast.My.Resources.str55007, p.cmbProfiles.Items(0))
        Assert.Equal("Kenya", p.txtProfName.Text)
        Assert.Equal(250D, p.txtBatchSize.Value)
        Assert.Equal("21", p.lblAmbientTemp.Text)
        Assert.NotEqual("", p.lblModified.Text)
        ' Both the upper and the lower graph are drawn from the 41 saved rows.
        Assert.Equal(41, p.Graph.Series(RoasterTests.H(381)).Points.Count)
        Assert.Equal(41, p.GraphP.Series(RoasterTests.H(819)).Points.Count)
        Assert.True(p.cmdDeleteLocal.Enabled)
        Click(p, "cmdDeleteLocal_Click")
        ' After the delete, item 1 (slot 2) shows the same entry as the empty slot.
        Assert.Equal(Coffee_Roast.My.Resources.str55007, p.cmbProfiles.Items(1))
    End Sub

    <Fact>
    Public Sub EmptySlotLoadsAsEmpty()
        Dim p = OpenProfiles()
        p.cmbProfiles.SelectedIndex = 0
        ' The empty slot raises a message box, answered OK. Single proves that exactly one box
        ' appeared.
        Using d As New Dialogs("OK")
            Click(p, "cmdLoadProfile_Click")
            Assert.Single(d.Messages)
        End Using
        ' The empty slot becomes current, but update and export stay disabled.
        Assert.Equal(1, p.CurrProfile)
        Assert.False(p.cmdUpdate.Enabled)
        Assert.False(p.cmdExport.Enabled)
    End Sub

    <Fact>
    Public Sub CurveOptionsHideAndShowTheirCurves()
        Dim p = OpenLoaded()
        ' Each option is paired with the chart holding its series. Unchecking empties the series,
        ' and rechecking redraws all 41 points.
        For Each c In {New With {.Box = p.opBean, .Chart = p.Graph, .Id = 381}, New With {.Box = p.opDrum, .Chart = p.Graph, .Id = 385}, New With {.Box = p.opGas, .Chart = p.GraphP, .Id = 819}}
            c.Box.Checked = False
            Assert.Equal(0, c.Chart.Series(RoasterTests.H(c.Id)).Points.Count)
            c.Box.Checked = True
            Assert.Equal(41, c.Chart.Series(RoasterTests.H(c.Id)).Points.Count)
        Next
    End Sub

    <Fact>
    Public Sub ProfileNameLosesItsCapitalMsAndIsSaved()
        Dim p = OpenProfiles()
        SaveRoast(p, 2, "Ethiopia Mokka", 40)
        ' Setting the name strips each capital M, so "Ethiopia Mokka" is stored as "Ethiopia
        ' okka", followed in the slot by semicolon-separated fields.
        Assert.Equal("Ethiopia okka", p.txtProfName.Text)
        Assert.StartsWith("Ethiopia okka;;;", p.ProfileData.GetProfileName(2, False, False))
        ' An empty name stays empty; nothing refills it.
        p.txtProfName.Text = ""
        Assert.Equal("", p.txtProfName.Text)
    End Sub

    <Fact>
    Public Sub ProfileWithoutCrackMarksLoads()
        Dim p = OpenProfiles()
        ' With marks off, both mark columns are 0 in every row. The profile still loads, and the
        ' deviation label shows 0%.
        SaveRoast(p, 2, "Plain", 40, False)
        p.cmbProfiles.SelectedIndex = 1
        Click(p, "cmdLoadProfile_Click")
        Assert.Equal("Plain", p.txtProfName.Text)
        Assert.Equal("0%", p.lblDevCrack1.Text)
    End Sub

    <Fact>
    Public Sub UpdateValuesSavesTheProfile()
        Dim p = OpenLoaded()
        Using d As New Dialogs("OK")
            Click(p, "cmdUpdateVals_Click")
            ' DoEvents runs the pending messages, so a box raised after the handler returns is
            ' answered before the count is read.
            Application.DoEvents()
            Assert.Equal(1, d.Messages.Count)
        End Using
    End Sub

    <Fact>
    Public Sub AdvancedEditAndExportOpenOnTheLoadedProfile()
        Dim p = OpenLoaded()
        ' proSweet stays set for the rest of this test; CloseProfileWindows clears it afterwards.
        Main.proSweet = True
        Click(p, "cmdAdvancedEdit_Click")
        Assert.True(Coffee_Roast.My.MyProject.Forms.frmProfileAdvance.Visible)
        Click(p, "cmdExport_Click")
        ' The export window is looked up by name among the open forms rather than through a
        ' default instance.
        Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(f) f.Name = "frmExport")
    End Sub

    <Fact>
    Public Sub AdvancedEditPhasesAreCheckedAppliedAndSavedToTheProfile()
        Dim p = OpenLoaded()
        Click(p, "cmdAdvancedEdit_Click")
        Dim a = Coffee_Roast.My.MyProject.Forms.frmProfileAdvance
        a.min1.Value = 100 : a.max1.Value = 120 : a.gas1.Value = 77
        a.chk1.Checked = True
        a.min2.Value = 110 : a.max2.Value = 130
        Using d As New Dialogs("OK")
            ' Phase 2 spans 110 to 130 and overlaps phase 1's 100 to 120. Ticking it raises one
            ' message, and the tick is undone.
            a.chk2.Checked = True
            Assert.Equal(1, d.Messages.Count)
        End Using
        Assert.False(a.chk2.Checked)
        Click(a, "Save_Click")
        ' Saving writes phase 1's use flag into the profile and redraws the gas curve. Point 5
        ' (second 5) now carries the phase's 77 instead of the saved 50.
        Assert.Equal(1, p.AdvancedEdit.Use1)
        Assert.Equal(77.0, p.GraphP.Series(RoasterTests.H(819)).Points(5).YValues(0))
        ' Run hands the roaster the load temperature that the box holds while its text is being
        ' edited, in Celsius when Fahrenheit is shown.
        Dim unit = Main.tempUnit
        ' A setting of 1 in both places makes the program work in Fahrenheit. The original unit is
        ' restored in the Finally below.
        CDat.CFunctions.TempUnit = 1 : Main.tempUnit = 1
        ' 212 °F is 100 °C, the value asserted after the run.
        p.txtLoadTemp.Value = 212
        p.txtLoadTemp.Text = ""
        ' Zeroed first, so the final assertion proves that the run set it.
        Main.ProfLoadTemp = 0
        Try
            ' No answers the box that the run raises.
            Using New Dialogs("No")
                Click(a, "cmdRunProfile_Click")
            End Using
        Finally
            ' Restoring in Finally means a failed click cannot leave later tests working in
            ' Fahrenheit.
            CDat.CFunctions.TempUnit = unit : Main.tempUnit = unit
        End Try
        Assert.Equal(100, Main.ProfLoadTemp)
    End Sub

    <Fact>
    Public Sub AdvancedEditRulesAreAddedCheckedForOverlapEditedRemovedAndSaved()
        Dim p = OpenLoaded()
        Main.proSweet = True
        Click(p, "cmdAdvancedEdit_Click")
        Dim a = Coffee_Roast.My.MyProject.Forms.frmProfileAdvance
        ' An answer of "form.button" clicks that button on that form. A plain "OK" answers a
        ' message box.
        Dim ok = "frmAddEditRule.cmdOK"
        ' Answers are used in order: add, add, the overlap notice, add, edit. The second add
        ' repeats the first rule, so it overlaps, only one box appears and the rule is not added,
        ' which is why one remove empties the list.
        Using d As New Dialogs(ok, ok, "OK", ok, ok)
            Click(a, "cmdAddRule_Click")
            Click(a, "cmdAddRule_Click")
            Assert.Equal(1, d.Messages.Count)
            a.lstRules.Items(0).Selected = True
            Click(a, "cmdRemoveRule_Click")
            Assert.Equal(0, a.lstRules.Items.Count)
            Click(a, "cmdAddRule_Click")
            a.lstRules.Items(0).Selected = True
            Click(a, "cmdEditRule_Click")
        End Using
        Click(a, "Save_Click")
        ' Saving copies the single remaining rule into the profile.
        Assert.Equal(1, p.ProfRules.Count)
    End Sub

    <Fact>
    Public Sub ExportReportShowsTheProfilesValues()
        Dim p = OpenLoaded()
        Main.proSweet = True
        ' The blend as the cup window leaves it: component 7's third field.
        p.ProfileCupData.Rows(6)(3) = "Kenya AA"
        Click(p, "cmdExport_Click")
        Dim exp = Application.OpenForms.Cast(Of Form)().OfType(Of frmExport)().Single()
        ' The report is built when the window manager activates the window.
        RoasterTests.Until(Function() exp.RPV.Rows.Count > 0, 10)
        ' Every cell becomes a string, so the roast's name can be looked for anywhere in the row.
        Dim cells = exp.RPV.Rows(0).Cells.Cast(Of DataGridViewCell)().Select(Function(c) Convert.ToString(c.Value)).ToList()
        Assert.Contains("Kenya", cells)
        Assert.Equal("Kenya AA", exp.RPV.Rows(0).Cells("CTY7").Value)
    End Sub

    <Fact>
    Public Sub VisualEditOfGasChangesTheSavedGasSteps()
        Dim p = OpenLoaded()
        p.radGas.Checked = True
        ' In gas mode with visual edit on, a left-button drag over the lower graph edits gas.
        p.chVisualEdit.Checked = True
        ' A drag on the lower graph at 35 s sets the gas around it to the height under the mouse.
        Dim px = Enumerable.Range(0, p.GraphP.Width).First(Function(x) p.GraphP.ChartAreas(0).AxisX.PixelPositionToValue(x) >= 35 / 60)
        ' The value at pixel row 20, rounded, is the gas the drag should set. It must differ from
        ' the saved 50 for the test to prove anything.
        Dim gas = Math.Round(p.GraphP.ChartAreas(0).AxisY.PixelPositionToValue(20), 0)
        RoasterTests.Raise(p.GraphP, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, px, 20, 0))
        Using d As New Dialogs("OK")
            Click(p, "cmdUpdateVals_Click")
        End Using
        ' Saved and reloaded, so the assertions read the stored values and not what the graph
        ' still shows.
        p.UpdateLocalProfile(True)
        Click(p, "cmdLoadProfile_Click")
        Assert.NotEqual(50.0, gas)
        ' Point 36, at second 36, lies next to the 35 s drag and takes the new gas. Point 0, far
        ' away, keeps 50.
        Assert.Equal(gas, p.GraphP.Series(RoasterTests.H(819)).Points(36).YValues(0))
        Assert.Equal(50.0, p.GraphP.Series(RoasterTests.H(819)).Points(0).YValues(0))
    End Sub

    ' The hover label names the lower graph's gas, fan and drum-speed points, without a unit.
    <Fact>
    Public Sub HoverLabelNamesGasFanAndDrumSpeedPoints()
        Dim p = OpenLoaded()
        Dim area = p.GraphP.ChartAreas(0)
        ' Each lower-graph series is paired with the prefix its hover label must start with.
        For Each sensor In {New With {.Id = 819, .Name = "Gas 1:"}, New With {.Id = 821, .Name = "Air Probe:"}, New With {.Id = 39802, .Name = "RPM:"}}
            Dim pt = p.GraphP.Series(RoasterTests.H(sensor.Id)).Points(10)
            ' First pixel column at or past the point's time, and first pixel row from the top at
            ' or below its value. The y axis grows upward, so this lands the mouse on the point.
            Dim px = Enumerable.Range(0, p.GraphP.Width).First(Function(x) area.AxisX.PixelPositionToValue(x) >= pt.XValue)
            Dim py = Enumerable.Range(0, p.GraphP.Height).First(Function(y) area.AxisY.PixelPositionToValue(y) <= pt.YValues(0))
            RoasterTests.Raise(p.GraphP, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, px, py, 0))
            ' Point 10 is second 10, shown as 00:10, followed by the raw value.
            Assert.Equal(sensor.Name & " at 00:10 = " & pt.YValues(0), p.lblCurrentPlotPoint.Text)
        Next
    End Sub

    <Fact>
    Public Sub AdjustTimesCutsTheProfileAndItIsSavedThatLong()
        Dim p = OpenProfiles()
        ' 374 seconds gives 375 rows, long enough for a cut at five minutes to shorten the
        ' profile.
        SaveRoast(p, 2, "Kenya", 374)
        p.cmbProfiles.SelectedIndex = 1
        Click(p, "cmdLoadProfile_Click")
        p.chkAdjustTime.Checked = True
        ' 5 on the minutes axis is the 5:00 mark, 300 s.
        Dim px = Enumerable.Range(0, p.GraphP.Width).First(Function(x) p.GraphP.ChartAreas(0).AxisX.PixelPositionToValue(x) >= 5)
        RoasterTests.Raise(p.GraphP, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, px, 10, 0))
        Using d As New Dialogs("Yes")
            ' With Adjust Times ticked, the double-click asks whether to cut there, and Yes
            ' accepts.
            RoasterTests.Raise(p.GraphP, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, px, 10, 0))
        End Using
        p.UpdateLocalProfile(True)
        Click(p, "cmdLoadProfile_Click")
        Dim bean = p.Graph.Series(RoasterTests.H(381)).Points
        ' The cut lands near 300 s: the time reads 05:0x, and the bean series has 300 to 310
        ' points.
        Assert.Matches("^05:0\d$", p.lblProfTime.Text)
        Assert.InRange(bean.Count, 300, 310)
        ' Points run one per second from 0, so the count is the last second plus one; a last x of
        ' 5.0 minutes gives 301.
        Assert.Equal(CInt(bean.Last().XValue * 60) + 1, bean.Count)
        ' The gas series is cut to the same length as the bean series.
        Assert.Equal(bean.Count, p.GraphP.Series(RoasterTests.H(819)).Points.Count)
    End Sub

    <Fact>
    Public Sub CupDataSavedWithABlendShowsInTheExportAndReopens()
        Dim p = OpenLoaded()
        Main.proSweet = True
        Click(p, "cmdCupProperties_Click")
        Dim c = Coffee_Roast.My.MyProject.Forms.frmCupProfile
        c.numEndWeight.Value = 210 : c.numColor.Value = 58 : c.numCupScore.Value = 85
        c.txtNotes.Text = "fruity" & vbCrLf & "finish: long"
        ' Row 0 of the blend grid gets the component name Yirga in column 1 and 0.7 in column 2.
        CType(c.DG1.DataSource, DataTable).Rows(0)(1) = "Yirga"
        CType(c.DG1.DataSource, DataTable).Rows(0)(2) = "0.7"
        ' Update hands the cup data to the profile window. UpdateLocalProfile then saves it, and
        ' the load reads it back.
        Click(c, "cmdUpdate_Click")
        p.UpdateLocalProfile(True)
        Click(p, "cmdLoadProfile_Click")
        Click(p, "cmdExport_Click")
        Dim exp = Application.OpenForms.Cast(Of Form)().OfType(Of frmExport)().Single()
        RoasterTests.Until(Function() exp.RPV.Rows.Count > 0, 10)
        Dim row = exp.RPV.Rows(0)
        ' Colour comes through as "58 Colour"; the weight, score and blend come through as plain
        ' text.
        Assert.Equal({"210", "58 Colour", "85", "Yirga"}, {"EndWeight", "AgtronColour", "BlendCupScore", "Blend1"}.Select(Function(n) Convert.ToString(row.Cells(n).Value)))
        exp.Close()
        ' Reopening the cup window after the save shows the stored values, including the two-line
        ' notes.
        Click(p, "cmdCupProperties_Click")
        c = Coffee_Roast.My.MyProject.Forms.frmCupProfile
        Assert.Equal({210D, 58D, 85D}, {c.numEndWeight.Value, c.numColor.Value, c.numCupScore.Value})
        Assert.Equal("fruity" & vbCrLf & "finish: long", c.txtNotes.Text)
    End Sub

    <Fact>
    Public Sub CompareShowsTheLockNoticeWithoutTheLicence()
        Dim p = OpenProfiles()
        Using d As New Dialogs("No")
            ' proSweet is False here, so the compare click shows one notice, answered No, and the
            ' comparer stays hidden.
            Click(p, "cmdProfCompare_Click")
            Assert.Equal(1, d.Messages.Count)
        End Using
        Assert.False(Coffee_Roast.My.MyProject.Forms.frmProfileComparer.Visible)
    End Sub
End Class
