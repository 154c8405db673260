Imports System.Threading
Imports Coffee_Roast

' A socat pseudo-terminal pair: the program's port names one end (its DataPort, frmMain.Comport),
' the roaster stand-in (stubs/Roaster) or the test itself plays the device on the other.
Public Class RoasterTests
    Private ReadOnly Main As frmMain = Coffee_Roast.My.MyProject.Forms.frmMain
    Private Stand As Process

    Friend Shared Function H(ByVal id As Integer) As String
        Return Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(id)
    End Function

    Private Shared Function Start(ByVal file As String, ByVal args As String) As Process
        Return Process.Start(New ProcessStartInfo(file, args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
    End Function

    Friend Shared Sub Until(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 20)
        Dim t As Stopwatch = Stopwatch.StartNew
        Do Until done() OrElse t.Elapsed.TotalSeconds > seconds
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Assert.True(done())
    End Sub

    ' Raises a control's event as a click or drag on the (unshown) main form would.
    Friend Shared Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ' Opens the pair, starts the stand-in on it unless the test plays the device, points the
    ' program at the other end and clicks Connect; the action runs, then everything is closed.
    Friend Sub WithPort(ByVal roaster As Boolean, ByVal action As Action(Of String), Optional ByVal model As String = "roaster 3.010")
        Dim dir As String = Path.Combine(Path.GetTempPath(), "roastertest" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(dir)
        Dim app As String = Path.Combine(dir, "app"), dev As String = Path.Combine(dir, "dev")
        Dim socat As Process = Start("socat", "PTY,link=" & app & ",raw,echo=0 PTY,link=" & dev & ",raw,echo=0")
        Try
            Until(Function() File.Exists(app) AndAlso File.Exists(dev), 5)
            ' Without the stand-in, cat holds the device end open and takes what the program sends.
            Stand = If(roaster, Start("mono", Path.GetFullPath("../../../../stubs/Roaster/bin/Debug/net48/Roaster.exe") & " " & dev & " " & model), Start("cat", dev))
            Dim unused As IntPtr = Main.Handle
            Main.Comport = app
            ' The button reads Connect once the form has loaded (frmMain's Load).
            Main.cmdConnect.Text = "Connect"
            Thread.Sleep(500)
            Main.ConnectButton(True)
            action(dev)
        Finally
            If Main.cmdConnect.Text = "Cancel" Then Main.ConnectButton(True)
            ' A command still waiting for its answer would retry on the closed port.
            Main.tmrCmdTimeout.Enabled = False
            ' The licence re-check that a found roaster starts would turn a later test's features off.
            Main.Timer2.Enabled = False
            Main.OpenPortList.Clear()
            Main.proSweet = False
            If Stand IsNot Nothing AndAlso Not Stand.HasExited Then Stand.Kill() : Stand.WaitForExit()
            Stand = Nothing
            socat.Kill()
            socat.WaitForExit()
            Directory.Delete(dir, True)
        End Try
    End Sub

    ' Jobs 1 and 2: the roaster is identified, its readings reach the labels, Cancel disconnects.
    <Fact>
    Public Sub ConnectIdentifiesAndShowsReadings()
        WithPort(True, Sub(dev)
                           Until(Function() Main.FoundDevice)
                           Assert.Contains("3.010", Main.lblStatus1.Text)
                           Until(Function() Main.lblBeanTemp.Text <> "" AndAlso Main.lblAmbient.Text <> "")
                           Main.ConnectButton(True)
                           Assert.False(Main.FoundDevice)
                           Assert.Equal("Connect", Main.cmdConnect.Text)
                       End Sub)
    End Sub

    ' Job 7: a profile saved in slot 1 and loaded in the profile window goes to the roaster by
    ' Send Roasting Profile as slot, time, load temperature and its lines; saved to slot 2 and
    ' sent from the save, it goes to slot 2.
    <Fact>
    Public Sub ProfileWrittenToRoasterReadsBack()
        WithPort(True, Sub(dev)
                           Until(Function() Main.FoundDevice)
                           ProfileJobsTests.Click(Main, "cmdProfiles_Click")
                           Dim p As frmProfiles = Coffee_Roast.My.MyProject.Forms.frmProfiles
                           Try
                               ProfileJobsTests.SaveRoast(p, 1, "Kenya", 1)
                               p.cmbProfiles.SelectedIndex = 0
                               ProfileJobsTests.Click(p, "cmdLoadProfile_Click")
                               ProfileJobsTests.Click(p, "cmdUploadProfile_Click")
                               Until(Function() Main.Currstate = frmMain.ChipProp.Waiting, 30)
                               ' Saved to slot 2 and sent from the save, it goes to slot 2, not the loaded slot 1.
                               p.cmbProfiles.SelectedIndex = 1
                               p.txtProfName.Text = "Brazil"
                               Using New Dialogs("OK", "Yes")
                                   p.cmdUpdate.PerformClick()
                               End Using
                               Until(Function() Main.Currstate = frmMain.ChipProp.Waiting, 30)
                           Finally
                               ProfileJobsTests.CloseProfileWindows()
                           End Try
                           ' The stand-in logs each command it takes: slot, time, load temperature, the lines.
                           Main.ConnectButton(True)
                           Stand.Kill() : Stand.WaitForExit()
                           Dim log As String = Stand.StandardOutput.ReadToEnd
                           Assert.Contains("<- " & H(40856) & "0001", log)
                           Assert.Contains("<- " & H(40856) & "0002", log)
                           Assert.Contains("<- " & H(40874) & H(30106) & "0050" & H(30106) & "0040", log)
                           ' Two rows, two line commands each time.
                           Assert.Equal(4, Split(log, "<- " & H(40874)).Length - 1)
                       End Sub)
    End Sub

    ' The telemetry parser keeps the last value when a probe jumps by 300 or more, and a short
    ' line repeats the last complete one. The test plays the roaster.
    <Fact>
    Public Sub TelemetryDropsJumpsAndShortLines()
        WithPort(False, Sub(dev)
                            Using w As New FileStream(dev, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
                                Dim send = Sub(line As String)
                                               Dim b As Byte() = Text.Encoding.ASCII.GetBytes(line & H(3994))
                                               w.Write(b, 0, b.Length) : w.Flush()
                                           End Sub
                                Dim reading = Function(bean As Integer) As String
                                                  Dim f As New List(Of String) From {H(31960), "20", "40", "150", bean.ToString, "100", "100"}
                                                  Do While f.Count < 28 : f.Add("0") : Loop
                                                  Return String.Join(H(30106), f)
                                              End Function
                                Dim raw = Sub(part As String)
                                              Dim b As Byte() = Text.Encoding.ASCII.GetBytes(part)
                                              w.Write(b, 0, b.Length) : w.Flush()
                                          End Sub
                                Thread.Sleep(300)
                                Dim settle = Sub()
                                                 Thread.Sleep(200)
                                                 Application.DoEvents()
                                             End Sub
                                ' Before the roaster is known, a reply that is not its name drops what
                                ' came before it.
                                raw("x") : settle()
                                send("80000000") : settle()
                                send(H(40714) & H(30106) & "HW3.010" & H(30106) & "1.0")
                                Until(Function() Main.FoundDevice)
                                ' A line cut between two reads is taken once, when it is whole.
                                Main.ShowFrmDisp = True
                                Dim disp As frmDisp = Coffee_Roast.My.MyProject.Forms.frmDisp
                                raw("X12" & H(3994) & "X3") : settle()
                                send("4")
                                Until(Function() disp.txtData.Lines.Contains("RX: X34"))
                                Assert.DoesNotContain("RX: X3", disp.txtData.Lines)
                                Main.ShowFrmDisp = False
                                disp.Dispose()
                                send(reading(100))
                                Until(Function() Main.lblBeanTemp.Text = CDat.CFunctions.Deg(100, True, False, 0, False).ToString)
                                send(reading(450))
                                send(H(31960) & H(30106) & "20" & H(30106) & "40")
                                send(reading(180))
                                Until(Function() Main.lblBeanTemp.Text = CDat.CFunctions.Deg(180, True, False, 0, False).ToString)
                                Main.lblBeanTemp.Text = ""
                                send(reading(500))
                                send(H(31960) & H(30106) & "20")
                                Until(Function() Main.lblBeanTemp.Text <> "")
                                Thread.Sleep(300)
                                Application.DoEvents()
                                Assert.Equal(CDat.CFunctions.Deg(180, True, False, 0, False).ToString, Main.lblBeanTemp.Text)
                            End Using
                        End Sub)
    End Sub

    ' Job 3: gas and fan from the number pickers and the gas slider reach the roaster, whose
    ' readings then move the sliders; without the pro features the set button only shows its lock.
    <Fact>
    Public Sub ManualControlReachesRoaster()
        WithPort(True, Sub(dev)
                           Until(Function() Main.FoundDevice)
                           ' The licence re-check would take the pro features away again.
                           Main.Timer2.Enabled = False
                           Main.proSweet = False
                           Using d As New Dialogs("No")
                               Raise(Main.lockGasNum, "OnClick", EventArgs.Empty)
                               Assert.Contains("Override", d.Messages.Single)
                           End Using
                           Main.proSweet = True
                           Main.numGas.Value = 60 : Raise(Main.cmdSetGas, "OnClick", EventArgs.Empty)
                           Until(Function() Main.tbGas.Value = 60)
                           Main.numFan.Value = 70 : Raise(Main.cmdSetfan, "OnClick", EventArgs.Empty)
                           Until(Function() Main.tbFan.Value = 70)
                           Dim e As New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)
                           Raise(Main.tbGas, "OnMouseDown", e)
                           Main.tbGas.Value = 20
                           Raise(Main.tbGas, "OnMouseUp", e)
                           ' Two readings later the slider still shows what the roaster took.
                           Dim t As Stopwatch = Stopwatch.StartNew
                           Do While t.ElapsedMilliseconds < 2500 : Application.DoEvents() : Thread.Sleep(20) : Loop
                           Assert.Equal(20, Main.tbGas.Value)
                           Assert.Equal(70, Main.tbFan.Value)
                           ' The roaster acknowledged each picker command, so each went out once.
                           Main.ConnectButton(True)
                           Stand.Kill() : Stand.WaitForExit()
                           Dim log As String = Stand.StandardOutput.ReadToEnd
                           Assert.Equal(1, Split(log, "*,PRO,SG,0060").Length - 1)
                           Assert.Equal(1, Split(log, "*,PRO,SF,0070").Length - 1)
                       End Sub)
    End Sub

    ' Waits for the roaster, its upgrade prompt declined, and for its menu; the licence re-check
    ' is stopped and the manual controls unlocked as the licence unlocks them.
    Private Sub ConnectedAtMenu()
        Using New Dialogs("No")
            Until(Function() Main.FoundDevice)
        End Using
        Until(Function() Main.ChipState = frmMain.ChipProp.MainMenu)
        Main.Timer2.Enabled = False
        Main.proSweet = True
    End Sub

    ' Job 4: a manual roast: the load temperature set in frmSetTemp, start confirmed, the drum
    ' preheated with gas, the beans in and the roast timer running, both cracks marked with their
    ' development times, two notes placed, then the roast ended from frmEndRoast and saved as a new
    ' profile with its dump temperature and notes, which come back when it is loaded.
    <Fact>
    Public Sub ManualRoastFromLoadToStop()
        WithPort(True, Sub(dev)
                           ConnectedAtMenu()
                           Dim setTemp As New Windows.Forms.Timer With {.Interval = 200}
                           AddHandler setTemp.Tick, Sub()
                                                        Dim f = Application.OpenForms.OfType(Of frmSetTemp).FirstOrDefault
                                                        If f Is Nothing OrElse Not f.Visible Then Return
                                                        setTemp.Stop()
                                                        f.tbDumpTemp.Value = 40
                                                        f.cmdStart.PerformClick()
                                                    End Sub
                           setTemp.Start()
                           Raise(Main.cmdLoadTemp, "OnClick", EventArgs.Empty)
                           setTemp.Dispose()
                           Assert.Equal("40", CStr(Main.CurrLoadTemp))
                           Using d As New Dialogs("Yes")
                               Main.StartButton(True)
                               Assert.Single(d.Messages)
                           End Using
                           Until(Function() Main.Currstate = frmMain.ChipProp.ManualPreHeat)
                           Main.numGas.Value = 80 : Raise(Main.cmdSetGas, "OnClick", EventArgs.Empty)
                           Until(Function() Main.Currstate = frmMain.ChipProp.ManualRoast AndAlso Main.Roasting, 40)
                           Until(Function() Main.lblTimer.Text.EndsWith("03"), 30)
                           ' The roast's samples, a second apart, go a sixtieth of a minute further along the graph each.
                           Dim beans = Main.Graph.Series("Burner2").Points
                           Assert.Equal(1 / 60, beans(beans.Count - 1).XValue - beans(beans.Count - 2).XValue, 6)
                           ' Each crack button marks on its first press and un-marks on the second.
                           Raise(Main.cmd1stCrack, "OnClick", EventArgs.Empty)
                           Assert.Equal("Un-Press!", Main.cmd1stCrack.Text)
                           Until(Function() Main.lblDevTimeCrack1.Text.Contains(":"), 10)
                           Raise(Main.cmd1stCrack, "OnClick", EventArgs.Empty)
                           Assert.Equal(H(40138), Main.cmd1stCrack.Text)
                           Raise(Main.cmd2ndCrack, "OnClick", EventArgs.Empty)
                           Assert.Equal("Un-Press!", Main.cmd2ndCrack.Text)
                           Until(Function() Main.lblDevTimeCrack2.Text.Contains(":"), 10)
                           Raise(Main.cmd2ndCrack, "OnClick", EventArgs.Empty)
                           Assert.Equal(H(40090), Main.cmd2ndCrack.Text)
                           ' Add Note: a click on the graph opens the notes window; each note goes on both graphs,
                           ' at the time under the mouse.
                           Main.chkAddNote.Checked = True
                           Dim minutes As Double
                           For Each px As Integer In {Main.Graph.Width \ 5, Main.Graph.Width \ 2}
                               minutes = Main.Graph.ChartAreas(0).AxisX.PixelPositionToValue(px)
                               Raise(Main.Graph, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, px, 10, 0))
                               Using New Dialogs("frmRoastNotes.cmdOK")
                                   Raise(Main.Graph, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, px, 10, 0))
                               End Using
                           Next
                           Main.chkAddNote.Checked = False
                           Assert.True(minutes > 0)
                           Assert.Equal(CInt(Math.Round(minutes, 6) * 60) / 60, Main.Graph.Series(H(18192)).Points.Last().XValue, 6)
                           Assert.Equal(2, Main.GraphP.Series(H(18192)).Points.Count)
                           ' The development times are shares of the roast's samples so far.
                           Assert.Matches("^\d+\.\d\d%, ", Main.lblDevTimeRoast1.Text)
                           ' The beans' reading at the stop; the end-of-roast window is answered once they read otherwise.
                           Dim atStop As String = Main.lblBeanTemp.Text, atChoice As String = "", answers As Dialogs = Nothing
                           Dim later As New Windows.Forms.Timer With {.Interval = 100}
                           AddHandler later.Tick, Sub()
                                                      Dim f = Application.OpenForms.OfType(Of frmEndRoast).FirstOrDefault
                                                      If f Is Nothing OrElse Main.lblBeanTemp.Text = atStop Then Return
                                                      later.Stop()
                                                      answers = New Dialogs("Yes", "frmSaveProfile.cmdNewProfile")
                                                      atChoice = Main.lblBeanTemp.Text
                                                      f.cmdCRS.PerformClick()
                                                  End Sub
                           later.Start()
                           Main.StartButton(True)
                           later.Dispose() : answers.Dispose()
                           Assert.Single(answers.Messages)
                           Until(Function() Main.cmdStart.Text = H(40160))
                           ' The new profile opens in the editor with the roast's time; named, it is saved.
                           Dim editor As frmProfiles = Coffee_Roast.My.MyProject.Forms.frmProfiles
                           Dim saved As String = Path.Combine(Application.StartupPath, "Profiles", "Profile1.xml")
                           Try
                               Assert.True(editor.Visible)
                               Assert.Equal(Main.lblTimer.Text, editor.lblProfTime.Text)
                               ' The dump temperature is the bean temperature at the stopping choice.
                               Assert.Equal(Val(atChoice), CDbl(editor.numDumpTemp.Value))
                               editor.cmbProfiles.SelectedIndex = 0
                               editor.txtProfName.Text = "Roast one"
                               Using New Dialogs("OK")
                                   editor.cmdUpdate.PerformClick()
                               End Using
                               Assert.StartsWith("Roast one;;;", editor.ProfileData.GetProfileName(1, False, False))
                               ' The roast's notes are saved with it and come back when it is loaded.
                               Dim notes As String = CDat.CFunctions.NotestoString(Main.Graph, False)
                               ProfileJobsTests.Click(editor, "cmdLoadProfile_Click")
                               Assert.Equal(notes, CDat.CFunctions.NotestoString(editor.Graph, False))
                           Finally
                               editor.Close()
                               ' The editor keeps the edit button locked while it holds the roast.
                               Main.Enabled = True : Main.cmdEditProfile.Enabled = True
                               File.Delete(saved)
                           End Try
                       End Sub, "roaster 4.010")
    End Sub

    ' Clicks a button whose window T opens modally; a timer answers it once it shows and ready holds.
    Private Shared Sub ClickWith(Of T As Form)(ByVal button As Control, ByVal answer As Action(Of T), Optional ByVal ready As Func(Of Boolean) = Nothing)
        Dim tick As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler tick.Tick, Sub()
                                  Dim f = Application.OpenForms.OfType(Of T).FirstOrDefault
                                  If f Is Nothing OrElse Not f.Visible OrElse (ready IsNot Nothing AndAlso Not ready()) Then Return
                                  tick.Stop()
                                  answer(f)
                              End Sub
        tick.Start()
        Raise(button, "OnClick", EventArgs.Empty)
        tick.Dispose()
    End Sub

    ' Job 5 on the bigger model: cooling and destoning times set from their dialogs come back in
    ' the readings onto the buttons, the cooler evac reports its end, and the E-stop locks the
    ' controls until a door is opened and closed and the roaster restarted; the cooling tray clear.
    <Fact>
    Public Sub CoolingDestoningEvacAndEStop()
        WithPort(True, Sub(dev)
                           Using d As New Dialogs("No")
                               Until(Function() Main.FoundDevice)
                               Assert.Contains("upgrading", d.Messages.Single)
                           End Using
                           Assert.True(Main.isPhantom)
                           ' The dialogs send what they set once the readings have shown the roaster's menu.
                           Until(Function() Main.ChipState = frmMain.ChipProp.MainMenu)
                           ClickWith(Of frmSetTemp)(Main.cmdCoolingCycle, Sub(f)
                                                                               f.tbDumpTemp.Value = 300 : f.tb2ndVal.Value = 30
                                                                               f.cmdStart.PerformClick()
                                                                           End Sub)
                           Until(Function() Main.cmdCoolingCycle.Text = H(40934) & CDat.CFunctions.ConvertToTime(30))
                           ' Outside a manual roast or preheat the destoning sends the second value.
                           ClickWith(Of frmSetTemp)(Main.cmdDestoning, Sub(f)
                                                                            f.tbDumpTemp.Value = 180 : f.tb2ndVal.Value = 40
                                                                            f.cmdStart.PerformClick()
                                                                        End Sub)
                           Until(Function() Main.cmdDestoning.Text = H(40968) & CDat.CFunctions.ConvertToTime(40))
                           Using d As New Dialogs("OK")
                               Raise(Main.cmdCoolerEvac, "OnClick", EventArgs.Empty)
                               Assert.False(Main.cmdCoolerEvac.Enabled)
                               Until(Function() Main.cmdCoolerEvac.Enabled)
                               Assert.Single(d.Messages)
                           End Using
                           Until(Function() Main.ControlReady)
                           ' The door is opened and closed and the roaster restarted once the lock shows.
                           ClickWith(Of frmEStop)(Main.cmdEstop, Sub(f)
                                                                     f.cmdOpen1.PerformClick() : f.cmdClose1.PerformClick()
                                                                     f.cmdStart.PerformClick()
                                                                 End Sub, Function() Not Main.ControlReady)
                           Until(Function() Main.ControlReady)
                           Using d As New Dialogs("Yes")
                               Raise(Coffee_Roast.My.MyProject.Forms.frmEStop.cmdClearCoolingTray, "OnClick", EventArgs.Empty)
                               Assert.Single(d.Messages)
                           End Using
                           ' The stand-in logs the clear command it was last sent before it is stopped.
                           Thread.Sleep(1000)
                           Main.ConnectButton(True)
                           Stand.Kill() : Stand.WaitForExit()
                           Dim log As String = Stand.StandardOutput.ReadToEnd
                           For Each c In {"O0030000", H(40820) & "0030", "P0040000", H(40832) & "0040", "27960", "PTST@", "L12000", "L13000", "L10000", "L32000"}
                               Assert.Contains(c, log)
                           Next
                           ' Acknowledged, the E-stop and each door command went out once.
                           Assert.Equal(1, Split(log, "PTST@").Length - 1)
                           Assert.Equal(1, Split(log, "L12000").Length - 1)
                       End Sub, "roaster 4.010")
    End Sub

    ' Job 5 on the bigger model: a roast ended from frmEndRoast, and one stopped by the E-stop, each
    ' go to the cooling tray; the cooling counts down, destoning runs, the buttons show their set
    ' times again and a new roast starts; the end of roast, the E-stop and the cool-down's end each
    ' go out once.
    <Fact>
    Public Sub CoolingEndsAfterAnEndOfRoastAndAfterTheEStop()
        WithPort(True, Sub(dev)
                           ConnectedAtMenu()
                           Main.CurrLoadTemp = 40
                           ' Short cooling and destoning times, sent as the cooling and destoning dialogs send theirs.
                           Main.ConfigTimeOut("O0005000") : Main.SendData(Main.CommandSent)
                           Main.ConfigTimeOut("P0003000") : Main.SendData(Main.CommandSent)
                           Dim cooled = Sub()
                                            Until(Function() Main.cmdDestoning.Text.StartsWith(H(41094)), 30)
                                            Until(Function() Main.ChipState = frmMain.ChipProp.MainMenu AndAlso Main.cmdCoolingCycle.Text = H(40934) & CDat.CFunctions.ConvertToTime(5) AndAlso Main.cmdDestoning.Text = H(40968) & CDat.CFunctions.ConvertToTime(3), 20)
                                        End Sub
                           Dim roast = Sub()
                                           Using New Dialogs("Yes")
                                               Main.StartButton(True)
                                           End Using
                                           Until(Function() Main.Currstate = frmMain.ChipProp.ManualPreHeat, 30)
                                           Main.numGas.Value = 80 : Raise(Main.cmdSetGas, "OnClick", EventArgs.Empty)
                                           Until(Function() Main.Currstate = frmMain.ChipProp.ManualRoast AndAlso Main.Roasting, 60)
                                       End Sub
                           roast()
                           Using New Dialogs("frmEndRoast.cmdBCD", "No")
                               Main.StartButton(True)
                           End Using
                           cooled()
                           ' The cool-down shown on the start button is ended there.
                           Using New Dialogs("Yes")
                               Main.StartButton(True)
                           End Using
                           Until(Function() Main.cmdStart.Text = H(40160))
                           roast()
                           ' The door opened and closed and the roaster restarted, then the save prompt answered.
                           Using New Dialogs("frmEStop.cmdOpen1", "frmEStop.cmdClose1", "frmEStop.cmdStart", "No")
                               Raise(Main.cmdEstop, "OnClick", EventArgs.Empty)
                               cooled()
                           End Using
                           Assert.Equal(H(40160), Main.cmdStart.Text)
                           Main.ConnectButton(True)
                           Stand.Kill() : Stand.WaitForExit()
                           Dim log As String = Stand.StandardOutput.ReadToEnd
                           For Each c In {H(47458), H(48788), H(21624), H(21552), "PTST@"}
                               Assert.True(Split(log, "<- " & c).Length = 2, c)
                           Next
                       End Sub, "roaster 4.010")
    End Sub

    ' Job 6: a stage saved in Settings (enabled, no delay) is the rule that, during a manual roast,
    ' sets gas and fan on the roaster once the beans are in its range. The View Rules link opens
    ' the rules window without the licence on the saved stages, and a stage changed there drives
    ' the same roast; Stop Rules pauses the rules and resumes them; after the roast the profile clears.
    <Fact>
    Public Sub TemperatureRuleDrivesGasAndFan()
        WithPort(True, Sub(dev)
                           Until(Function() Main.FoundDevice)
                           Main.Timer2.Enabled = False
                           Main.CurrLoadTemp = "40"
                           Main.AppS.SettingsFile = Path.Combine(Application.StartupPath, "Settings.ini")
                           Main.AppS.TempControls(CSet.CSettings.RoastUnits.Heating1, True, 34, 400, 55, 65)
                           Main.AppS.TempControl = 1 : Main.AppS.TempDelay = 1
                           Main.AppS.UpdateSettings()
                           Main.LoadTempSettings(Main.AppS)
                           ' The gas button of the preheat below is a licensed feature.
                           Main.proSweet = True
                           Using d As New Dialogs("Yes")
                               Main.StartButton(True)
                           End Using
                           Until(Function() Main.Currstate = frmMain.ChipProp.ManualPreHeat)
                           Main.numGas.Value = 80 : Raise(Main.cmdSetGas, "OnClick", EventArgs.Empty)
                           Until(Function() Main.Currstate = frmMain.ChipProp.ManualRoast AndAlso Main.Roasting, 40)
                           Until(Function() Main.tbGas.Value = 55 AndAlso Main.tbFan.Value = 65, 20)
                           Dim click = Sub(item As ToolStripItem) GetType(ToolStripItem).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(item, {EventArgs.Empty})
                           Main.proSweet = False
                           Until(Function() Main.lblViewRules.Available)
                           click(Main.lblViewRules)
                           Dim rules As frmTempSett = Coffee_Roast.My.MyProject.Forms.frmTempSett
                           Try
                               Assert.True(rules.Visible)
                               Assert.True(rules.chk1.Checked AndAlso rules.chkEnableTemp.Checked)
                               Assert.Equal(55D, rules.gas1.Value)
                               rules.chk1.Checked = False
                               rules.gas1.Value = 45 : rules.fan1.Value = 70
                               rules.chk1.Checked = True
                               rules.cmdUpdate.PerformClick()
                           Finally
                               rules.Dispose()
                           End Try
                           Until(Function() Main.tbGas.Value = 45 AndAlso Main.tbFan.Value = 70, 20)
                           click(Main.lblStopRules)
                           Assert.True(Main.PauseTemp)
                           Until(Function() Main.lblTempcontrol.Text = "Roast To Heat Rules ")
                           click(Main.lblStopRules)
                           Assert.False(Main.PauseTemp)
                           Main.proSweet = True
                           Using d As New Dialogs("Yes", "Yes", "frmSaveProfile.cmdCancel")
                               Main.StartButton(True)
                           End Using
                           ' Declining the save leaves the main window usable.
                           Assert.True(Main.Enabled)
                           Until(Function() Main.ChipState = frmMain.ChipProp.MainMenu)
                           Main.AdvRoastProfNum = 3
                           Raise(Main.lblClearProf, "OnClick", EventArgs.Empty)
                           Assert.Equal(-1, Main.AdvRoastProfNum)
                           Main.PauseTemp = False
                           Main.AppS.TempControl = 0
                           Main.LoadTempSettings(Main.AppS)
                           Main.ClearTempControl()
                           File.Delete(Main.AppS.SettingsFile)
                       End Sub)
    End Sub

    ' A rule that waits for its third entry into range counts an entry once, also when an earlier
    ' enabled rule is out of range on every tick.
    <Fact>
    Public Sub RuleWaitsForItsEntriesBehindAnOutOfRangeRule()
        Main.Rules.Add(New CDat.CFunctions.Rule With {.isEnabled = 1, .FromTemp = 300, .ToTemp = 350, .Gas = 50, .Fan = 50, .DrumSpeed = 50, .Instances = 1})
        Main.Rules.Add(New CDat.CFunctions.Rule With {.isEnabled = 1, .FromTemp = 34, .ToTemp = 300, .Gas = 60, .Fan = 40, .DrumSpeed = 50, .Instances = 3})
        Main.TempControl = 1 : Main.Currstate = frmMain.ChipProp.ManualRoast
        Main.Roasting = True : Main.ControlReady = True : Main.BeanTempval = 100
        Try
            For n As Integer = 1 To 3
                GetType(frmMain).GetMethod("RuleControl_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Main, Nothing)
            Next
            Assert.Equal("Active Heating Rule #2 Waiting for 1 of 3", Main.lblTempcontrol.Text)
        Finally
            Main.Rules.Clear() : Main.TempControl = 0 : Main.Currstate = frmMain.ChipProp.NotConnected
            Main.Roasting = False : Main.ControlReady = False : Main.BeanTempval = 0
            Main.cinst11 = 0 : Main.binst11 = False : Main.RuleChangeInt = 0
            Coffee_Roast.My.MyProject.Forms.frmTempSett = Nothing
        End Try
    End Sub
End Class
