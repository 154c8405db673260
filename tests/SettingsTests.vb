Imports Coffee_Roast

''' <summary>The settings window, its rules and the temperature-control sets, driven as a user would.</summary>
<Collection("Forms")>
Public Class SettingsTests
    Implements IDisposable

    ''' <summary>
    ''' Every test in the "Forms" collection acts on this one default frmMain instance, so state
    ''' left by an earlier test, such as tempUnit or Rules, carries into later ones.
    ''' </summary>
    Private ReadOnly Main As frmMain = Coffee_Roast.My.MyProject.Forms.frmMain
    ''' <summary>
    ''' The constructor deletes this file before each test, so whatever Saved reads was written by
    ''' the current test alone.
    ''' </summary>
    Private ReadOnly IniFile As String = Path.Combine(Application.StartupPath, "Settings.ini")

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this runs before every test: the ini is
    ''' removed and AppS is pointed at the now-missing file.
    ''' </summary>
    Public Sub New()
        File.Delete(IniFile)
        ' As frmMain's load does before anything reads or writes a setting.
        Main.AppS.SettingsFile = IniFile
    End Sub

    ''' <summary>
    ''' Setting the My.Forms default to Nothing drops the settings window, so the next OpenSettings
    ''' gets a newly created one instead of the instance this test edited.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Coffee_Roast.My.MyProject.Forms.frmSettings = Nothing
    End Sub

    ''' <summary>Opens the settings window as cmdSettings does.</summary>
    Private Function OpenSettings() As frmSettings
        ' Main is disabled first, as the real command does, so the later Assert.True(Main.Enabled)
        ' checks show that Apply and Close give the main window back.
        Main.Enabled = False
        Dim f = Coffee_Roast.My.MyProject.Forms.frmSettings
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' A separate CSettings pointed at the same file, so each assertion reads through an object
    ''' that took no part in the Apply.
    ''' </summary>
    Private Function Saved() As CSet.CSettings
        Dim s As New CSet.CSettings
        s.SettingsFile = IniFile
        Return s
    End Function

    <Fact>
    Public Sub PortAndBaudRateAreSavedAndUsed()
        Dim f = OpenSettings()
        ' The port list holds the machine's serial ports.
        f.cmbDataPort.SelectedIndex = f.cmbDataPort.Items.Count - 1
        Dim port = f.cmbDataPort.Text
        f.cmbBaudrate.Text = "56000"
        ' One Apply is expected to write the ini, push port and baud rate to Main and My.Settings,
        ' hide the window and re-enable Main; the asserts below check each of these.
        f.cmdApply.PerformClick()
        Assert.NotEqual("", port)
        Assert.Equal(port, Saved().DataPort)
        Assert.Equal(port, Main.Comport)
        Assert.Equal(56000, CInt(Main.SerialPort.BaudRate))
        Assert.Equal("56000", Coffee_Roast.My.Settings.Baudrate)
        Assert.False(f.Visible)
        Assert.True(Main.Enabled)
    End Sub

    <Fact>
    Public Sub TemperatureUnitFollowsTheChoice()
        Dim f = OpenSettings()
        ' Fahrenheit is stored as 1, both in the file and in Main.tempUnit, and the
        ' load-temperature button takes the °F suffix.
        f.cmbTempUnit.SelectedItem = "Fahrenheit"
        f.cmdApply.PerformClick()
        Assert.Equal(1, Saved().TemperatureUnit)
        Assert.Equal(1, Main.tempUnit)
        Assert.EndsWith("°F", Main.cmdLoadTemp.Text)
        ' The reopened window must read the unit back and show Fahrenheit again.
        Assert.Equal("Fahrenheit", OpenSettings().cmbTempUnit.Text)
        ' The temperature sets take a Fahrenheit setpoint above 400.
        Dim t As New frmTempSett
        t.Show()
        ' NumericUpDown throws when Value exceeds Maximum, so this line completing shows the set's
        ' range reaches 500 under Fahrenheit.
        t.max1.Value = 500
        ' The tests clear keepOpen before every Close of a temperature-set window.
        t.keepOpen = False
        t.Close()
    End Sub

    <Fact>
    Public Sub GraphRangesAreSaved()
        Dim f = OpenSettings()
        f.tbGraphMin.Value = 20
        f.tbGraphY.Value = 300
        f.tbRoRYPlus.Value = 30
        f.tbRoRyNeg.Value = 10
        f.tbRoRGraph.Value = 3
        f.cmdApply.PerformClick()
        Dim s = Saved()
        ' The five values are compared in order: minimum time, Y range, positive and negative RoR
        ' range, then RoR sensitivity.
        Assert.Equal({20, 300, 30, 10, 3}, {s.GraphMinTime, s.GraphY, s.GraphRoRYPos, s.GraphRoRYNeg, s.RoRSensitivity})
        ' Of these values, only MinGraph and MinGraphY are checked on Main after the Apply.
        Assert.Equal(20, Main.MinGraph)
        Assert.Equal(300, Main.MinGraphY)
    End Sub

    <Fact>
    Public Sub DefaultGasFanAndDrumSpeedAreSaved()
        Dim f = OpenSettings()
        f.ChkGasFanControl.Checked = True
        f.tbGas.Value = 70
        f.tbFan.Value = 40
        f.tbDrSp.Value = 55
        ' The gas label follows the trackbar at once, before any Apply: 70 gives "70%".
        Assert.Equal("70%", f.lblGas.Text)
        f.cmdApply.PerformClick()
        Dim s = Saved()
        Assert.True(s.UseGasFanControl)
        Assert.Equal({70, 40, 55}, {s.GasValue, s.FanValue, s.DrumSpeedValue})
    End Sub

    <Fact>
    Public Sub MaxTemperaturesAndTheLoadTemperatureBelowTheDrum()
        Dim f = OpenSettings()
        ' The order matters: load 195 is accepted under drum 200, then lowering the drum to 190
        ' drags the load to 190 − 5 = 185.
        f.tbDrum.Value = 200
        f.tbExht.Value = 210
        f.tbFlue.Value = 220
        f.tbBean.Value = 230
        f.tbLoadTemp.Value = 195
        f.tbDrum.Value = 190
        ' The load temperature stays 5 degrees below the drum maximum.
        Assert.Equal(185, f.tbLoadTemp.Value)
        ' The labels follow their trackbars with a unit suffix, and the dragged load value shows
        ' as well.
        Assert.Equal("230°C", f.lblBean.Text)
        Assert.Equal("185°C", f.lblLoadTemp.Text)
        f.cmdApply.PerformClick()
        Dim s = Saved()
        Assert.Equal({190, 210, 220, 230, 185}, {s.MaxDrumTemp, s.MaxExhtTemp, s.MaxFlueTemp, s.MaxBeanTemp, s.LoadTemp})
    End Sub

    ' Stages ticked in the rules window stay ticked, and run, after Settings is opened and saved.
    <Fact>
    Public Sub StageTicksAreKeptOverASave()
        ' Stage One covers 160..200 and stage Two 200..240, meeting at 200; stage three is left
        ' off, and UpdateSettings writes both so the settings window loads them.
        Main.AppS.TempControls(CSet.CSettings.RoastUnits.One, True, 160, 200, 60, 40)
        Main.AppS.TempControls(CSet.CSettings.RoastUnits.Two, True, 200, 240, 40, 60)
        Main.AppS.UpdateSettings()
        Dim f = OpenSettings()
        ' And is used rather than AndAlso, so all three checks are evaluated; the result is the
        ' same.
        Assert.True(f.chk1.Checked And f.chk2.Checked And Not f.chk3.Checked)
        f.cmdApply.PerformClick()
        ' isEnabled is held as 1 or 0, so the ticks must survive both in the saved first-unit
        ' rules and in Main.Rules.
        Assert.Equal({1, 1, 0}, Saved().TempRules(0).Take(3).Select(Function(r) r.isEnabled))
        Assert.Equal({1, 1, 0}, Main.Rules.Take(3).Select(Function(r) r.isEnabled))
    End Sub

    <Fact>
    Public Sub SlidersOrPickersIsSaved()
        Dim f = OpenSettings()
        ' The chosen index is stored as is: index 1 is saved as 1.
        f.cmbSliderOrNumpicker.SelectedIndex = 1
        f.cmdApply.PerformClick()
        Assert.Equal(1, Saved().SlidersOrNumber)
    End Sub

    ' The cup property names, edited and saved, label the cup window's sliders, each at its place.
    <Fact>
    Public Sub DescriptionIsEditedAndSavedAndLabelsItsCupSlider()
        Dim f = OpenSettings()
        f.TabControl1.SelectedTab = f.tabCupProp
        ' List indexes are zero-based while the cup controls are numbered from 1, so index 2
        ' labels desc3 and index 9 labels desc10.
        For Each edit In {New With {.Index = 2, .Name = "Body"}, New With {.Index = 9, .Name = "Finish"}}
            f.lstDesc.SelectedIndex = edit.Index
            ' A click on the list takes the chosen label into the edit box.
            RoasterTests.Raise(f.lstDesc, "OnClick", EventArgs.Empty)
            Assert.Equal(f.lstDesc.Items(edit.Index), f.txtEdit.Text)
            f.txtEdit.Text = edit.Name
            f.cmdEdit.PerformClick()
        Next
        Assert.Equal("Body", f.lstDesc.Items(2))
        ' Item 0 is left unedited and must land on desc1 unchanged.
        Dim first As String = CStr(f.lstDesc.Items(0))
        f.cmdApply.PerformClick()
        Assert.Equal("Body", OpenSettings().lstDesc.Items(2))
        Dim cup = Coffee_Roast.My.MyProject.Forms.frmCupProfile
        cup.Show()
        Assert.Equal({first, "Body", "Finish"}, {cup.desc1.Text, cup.desc3.Text, cup.desc10.Text})
        ' The cup window is disposed and its default reset, so later tests create a new one.
        cup.Dispose()
        Coffee_Roast.My.MyProject.Forms.frmCupProfile = Nothing
    End Sub

    <Fact>
    Public Sub CloseSavesNothing()
        Dim f = OpenSettings()
        f.tbGas.Value = 12
        f.cmdClose.PerformClick()
        ' The constructor deleted the ini and Close writes nothing, so the file must still be
        ' absent.
        Assert.False(File.Exists(IniFile))
        Assert.True(Main.Enabled)
    End Sub

    <Fact>
    Public Sub RestoreDefaultsWritesTheDefaults()
        ' 300 is set beforehand so that reading 400 afterwards proves the defaults overwrote it.
        Main.AppS.GraphY = 300
        Dim f = OpenSettings()
        f.cmdDefaults.PerformClick()
        Assert.Equal(400, Saved().GraphY)
        Assert.Equal("Settings", f.lblSettings.Text)
        f.Close()
    End Sub
    <Fact>
    Public Sub RulesAreAddedEditedAndRemoved()
        Dim f = OpenSettings()
        f.TabControl1.SelectedTab = f.tabRoasting
        ' Answers are used in order, either a message-box reply or a form-qualified button. Edit
        ' with nothing selected gives a message (OK). Add opens the rule dialog (cmdOK). Add again
        ' opens the dialog (cmdOK), and its clash gives a message (OK). Edit on the selected row
        ' opens the dialog (cmdOK). Only message boxes are recorded, hence two messages.
        Dim answers As New Dialogs("OK", "frmAddEditRule.cmdOK", "frmAddEditRule.cmdOK", "OK", "frmAddEditRule.cmdOK")
        Using answers
            f.cmdEditRule.PerformClick()
            f.cmdAddRule.PerformClick()
            Assert.Equal(1, f.lstRules.Items.Count)
            ' Accepting the dialog unchanged gives a locked rule from 150°C to 151°C.
            Assert.Equal({"locked", "150°C", "151°C"}, {f.lstRules.Items(0).Text, f.lstRules.Items(0).SubItems(1).Text, f.lstRules.Items(0).SubItems(2).Text})
            ' The same range again clashes with the locked rule.
            f.cmdAddRule.PerformClick()
            Assert.Equal(1, f.lstRules.Items.Count)
            f.lstRules.Items(0).Selected = True
            f.cmdEditRule.PerformClick()
        End Using
        Assert.Equal({"No rule selected", "Rule already exists from 150°C to 151°C"}, answers.Messages.ToArray)
        Assert.Equal(1, f.lstRules.Items.Count)
        ' The row selected for the edit is still selected, so Remove takes it.
        f.cmdRemoveRule.PerformClick()
        Assert.Equal(0, f.lstRules.Items.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub EditedRuleKeepsItsRange()
        Dim f = OpenSettings()
        f.TabControl1.SelectedTab = f.tabRoasting
        ' The callbacks run when the dialog is shown rather than in the test's own code, so their
        ' exceptions are collected here and checked with Assert.Empty.
        Dim failures As New List(Of Exception)
        Using ProfileToolsTests.WhenShown(Of frmAddEditRule)(Sub(r)
                                                                 r.lblMinval.Value = 90 : r.lblMaxval.Value = 220
                                                                 r.cmdOK.PerformClick()
                                                             End Sub, failures)
            f.cmdAddRule.PerformClick()
        End Using
        f.lstRules.Items(0).Selected = True
        ' Only the power changes.
        Using ProfileToolsTests.WhenShown(Of frmAddEditRule)(Sub(r)
                                                                 r.tbGas.Value = 70
                                                                 r.cmdOK.PerformClick()
                                                             End Sub, failures)
            f.cmdEditRule.PerformClick()
        End Using
        Assert.Empty(failures)
        Assert.Equal({"90°C", "220°C", "70%"}, {f.lstRules.Items(0).SubItems(1).Text, f.lstRules.Items(0).SubItems(2).Text, f.lstRules.Items(0).SubItems(3).Text})
        f.Close()
    End Sub

    ''' <summary>
    ''' Ticks stage 2 of a form whose stage 1 holds 100..150 and is on, with stage 2 set to min..max;
    ''' gives "kept" or the messages shown. n holds min1, max1, min2, max2; c holds chk1, chk2.
    ''' </summary>
    Private Function TickSecondStage(n As NumericUpDown(), c As CheckBox(), min As Integer, max As Integer) As String
        ' Stage 1 is set and ticked first, so stage 2's check has a range to compare with; each
        ' call resets these values, so calls do not depend on one another.
        n(0).Value = 100 : n(1).Value = 150
        c(0).Checked = True
        n(2).Value = min : n(3).Value = max
        Dim answers As New Dialogs()
        Using answers
            ' Ticking stage 2 is what runs the range check; a refused tick is expected to leave
            ' the box unchecked.
            c(1).Checked = True
        End Using
        Dim kept = c(1).Checked
        ' Stage 2 is unticked again so the next call starts with it off.
        c(1).Checked = False
        Return If(kept, "kept", String.Join("|", answers.Messages))
    End Function

    <Fact>
    Public Sub SettingsStageRangeCheck()
        Dim f = OpenSettings()
        ' Against stage 1 at 100..150: 150..200 only touches at 150 and is kept, 120..200 overlaps
        ' it, and 200..200 fails because min is not below max.
        Assert.Equal("kept", TickSecondStage({f.min1, f.max1, f.min2, f.max2}, {f.chk1, f.chk2}, 150, 200))
        Assert.Equal("The value range overlaps with Temp 1 range.", TickSecondStage({f.min1, f.max1, f.min2, f.max2}, {f.chk1, f.chk2}, 120, 200))
        Assert.Equal("Min Value musst be smaler then Max Value.", TickSecondStage({f.min1, f.max1, f.min2, f.max2}, {f.chk1, f.chk2}, 200, 200))
        f.Close()
    End Sub

    <Fact>
    Public Sub TemperatureSetOverlapCheck()
        Dim f = Coffee_Roast.My.MyProject.Forms.frmTempSett
        f.Show()
        ' As frmMain fills the sets before it shows them.
        f.IsLoaded = True
        Assert.Equal("kept", TickSecondStage({f.min1, f.max1, f.min2, f.max2}, {f.chk1, f.chk2}, 150, 200))
        ' Against 100..150: 150..200 is kept, 100..120 lies inside set 1, and the reversed
        ' 200..120 yields only the min/max message.
        Assert.Equal("Range must not be overlapped with Set 1", TickSecondStage({f.min1, f.max1, f.min2, f.max2}, {f.chk1, f.chk2}, 100, 120))
        Assert.Equal("Maximum value of the range should be greater that minimum value", TickSecondStage({f.min1, f.max1, f.min2, f.max2}, {f.chk1, f.chk2}, 200, 120))
        f.keepOpen = False
        f.Close()
    End Sub

    <Fact>
    Public Sub ProfilePhaseOverlapCheck()
        Dim f = Coffee_Roast.My.MyProject.Forms.frmTempProf
        f.Show()
        ' Expectations are read from the resource manager, so they match whatever language it is
        ' set to.
        Dim text = Function(key As String) modLanguages.ResourceMngr.GetString(key)
        Assert.Equal("kept", TickSecondStage({f.min1, f.max1, f.min2, f.max2}, {f.chk1, f.chk2}, 150, 200))
        ' Without a "|", the expected text is one message made of two joined resource strings:
        ' 90..160 overlaps stage 1 at 100..150.
        Assert.Equal(text("ExistingPhase") & text("SecondtoFirstPhase"), TickSecondStage({f.min1, f.max1, f.min2, f.max2}, {f.chk1, f.chk2}, 90, 160))
        Assert.Equal(text("MindMaxError"), TickSecondStage({f.min1, f.max1, f.min2, f.max2}, {f.chk1, f.chk2}, 160, 150))
        f.keepOpen = False
        f.Close()
    End Sub

    <Fact>
    Public Sub TemperatureControlSetIsSaved()
        Dim f = Coffee_Roast.My.MyProject.Forms.frmTempSett1
        f.Show()
        ' Ticking the enable box saves TempControl as 1, and the delay is stored as given, 45.
        f.chkEnableTemp.Checked = True
        f.numDelay.Value = 45
        f.cmdUpdate.PerformClick()
        Dim s = Saved()
        Assert.Equal(1, s.TempControl)
        Assert.Equal(45, s.TempDelay)
        ' CloseRequest is set before Close, as keepOpen is for the other temperature windows.
        f.CloseRequest = True
        f.Close()
    End Sub
End Class
