' Handles each chunk of text the roaster sends over SerialPort1, moved onto the UI thread, and
' turns it into screen updates and further commands. Chunks are collected until a terminator
' arrives. The buffer is then split into complete lines, and each line is split into fields whose
' first field is a tag. Data-line tags refresh temperatures, sliders, status labels and the graph,
' and move Currstate forward according to the ChipState value read here. Every other tag is the
' reply to an earlier command, and many replies start the next step of a chain by calling
' ConfigTimeOut with the next command and then SendData(CommandSent). The chains depend on shared
' form state: Currstate, Roasting, CommandSent and one-shot flags such as ApplyTemps,
' DefaultGasFanSC, DoFanAftergas, DoDspeedAfterFan and ForceStop, which this handler reads and
' clears as a chain advances.
Imports CDat.CFunctions
Imports System.Media
Imports ZylSoft.Serial
Imports System.Net.Mail
Imports System.Threading
Imports System.Drawing.Printing

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "     --   Serial Event Receive     --   "

    ''' <summary>
    ''' Runs once for each chunk SerialPort1 delivers. A chunk may hold part of a line, one line or
    ''' several lines, so all parsing works from the carried-over buffer kept below.
    ''' </summary>
    Private Sub Device_Received(ByVal sender As System.Object, ByVal e As ZylSoft.Serial.DataEventArgs) Handles SerialPort1.Received
        ' With On Error Resume Next, a statement that throws is skipped and execution goes on with
        ' the next one. Examples are CDbl on a non-numeric field or an index past the end of a
        ' short field array. One bad field therefore does not stop the rest of the line from being
        ' applied.
        On Error Resume Next

        ' The receive event can arrive on a non-UI thread. Me.Invoke re-enters this same method on
        ' the form's thread, so every control update and every use of the Static buffers in the
        ' Else branch happens on that thread.
        If Me.InvokeRequired Then
            Me.Invoke(New DataReceivedCallback(AddressOf Device_Received), New Object() {sender, e})
        Else

            ' Static locals keep their values between calls on this form instance. ProcessedStr
            ' holds the unterminated tail of earlier chunks, and rcvdStr is the working buffer
            ' built from that tail plus the new chunk.
            Static ProcessedStr As String = ""
            Static rcvdStr As String = ""

            ' This is the largest jump, in the units the device sends, that a new temperature
            ' reading may make from the last accepted reading and still be accepted. It is used by
            ' the four sensor filters further down.
            Dim CurrTempDifference As Integer = 300

            ' The new chunk is appended to the held-over tail, so a line split across chunks is
            ' whole again before the code looks for the terminator.
            rcvdStr = ProcessedStr & SerialPort.AsciiByteArrayToString(e.Buffer())

            ' An empty chunk with nothing held over does nothing, and ProcessedStr keeps its empty
            ' value.
            If rcvdStr = "" Then Exit Sub


            ' Without a terminator there is no complete line yet, so the whole buffer goes back
            ' into ProcessedStr to wait for more. For example, "12" followed later by "34<t>" is
            ' handled once, as "1234<t>".
            If Not rcvdStr.Contains(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994)) Then
                ProcessedStr = rcvdStr
                Exit Sub
            End If

            ' Until the roaster is identified, the buffer must begin with one of two 8-character
            ' identification prefixes. Any other text triggers an info request, and the buffer,
            ' with any text held over from earlier chunks, is dropped.
            If Not FoundDevice Then

                ' The first identification prefix marks roaster type 1. The buffer is split on the
                ' field separator, and fields 1 and 2 go to ConnectPort. Only the last ConnectPort
                ' argument differs from the Homebrew branch.
                If rcvdStr.Substring(0, 8) = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40714) Then

                    Dim RS As String() = Split(rcvdStr, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(30106))

                    ConnectPort(True, RS(1), RS(2), False, False)

                    ' The detected type is written both to the form fields and to AppS, and
                    ' AppS.UpdateSettings is called after each assignment.
                    Homebrew = False
                    RoasterType = 1
                    AppS.RoasterType = 1
                    AppS.UpdateSettings()

                ElseIf rcvdStr.Substring(0, 8) = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40734) Then

                    ' The second prefix marks the Homebrew variant, type 2. Homebrew later makes
                    ' this handler take gas, fan and drum speed from the sliders instead of from
                    ' the device fields.
                    Dim RS As String() = Split(rcvdStr, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(30106))

                    Homebrew = True

                    ConnectPort(True, RS(1), RS(2), False, True)
                    RoasterType = 2
                    AppS.RoasterType = 2
                    AppS.UpdateSettings()

                Else

                    'Send command for Info
                    SendData("VER")
                    ProcessedStr = ""
                    Exit Sub
                End If


            End If

            ' After identification, the same buffer that carried the identification line falls
            ' through to here, so any lines in it are parsed as well.
            Dim RcvdString As String() = Split(rcvdStr, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
            ' The last element is whatever follows the final terminator, and it is empty when the
            ' buffer ended exactly on one. It is kept in ProcessedStr so that a line cut across
            ' two serial chunks is joined back together on the next call. For example,
            ' "L1<t>L2<t>L3", where <t> is the terminator, splits into three elements and L3 is
            ' carried over. Stopping at Count - 2 leaves it unparsed until it is complete.
            ProcessedStr = RcvdString(RcvdString.Count - 1)
            If RcvdString.Count = 0 Then
                Exit Sub
            End If

            ' Each complete line is split on the field separator and dispatched on its tag at
            ' index 0. All field numbers in these comments are zero-based indexes into that split.
            For RcvdData As Integer = 0 To RcvdString.Count - 2

                ' When the diagnostic window is enabled, each complete line is echoed to it before
                ' it is parsed, including reply lines as well as data lines.
                If ShowFrmDisp Then frmDisp.Addtext(False, RcvdString(RcvdData))


                Dim SplitString As String() = Split(RcvdString(RcvdData), Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(30106))

                ' While no data request is outstanding, any complete line clears NoDataFlag,
                ' whatever its tag.
                If Not AwaitingData Then
                    NoDataFlag = False
                End If

                Select Case SplitString(0)

                    ' These three tags share the data-line handling. Each one clears AwaitingData,
                    ' and then its fields feed the readouts, sliders, roast state machine and
                    ' graph in that order.
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(31960), Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(31966), Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(31972)
                        AwaitingData = False

                        ' A short line has fewer than 37 fields when isPhantom is set, or fewer
                        ' than 25 otherwise. It is replaced by LastDataLine so that the fixed
                        ' index reads below see a full set of fields, and a full line is saved for
                        ' the next short one. For example, a 20-field line on the other path is
                        ' parsed as the last line that had at least 25 fields.
                        If isPhantom Then 'Just make sure we got all the data
                            If SplitString.Count < 37 Then
                                SplitString = Split(LastDataLine, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(30106))
                            Else
                                LastDataLine = RcvdString(RcvdData)
                            End If
                        Else 'Non Phantom
                            If SplitString.Count < 25 Then
                                SplitString = Split(LastDataLine, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(30106))
                            Else
                                LastDataLine = RcvdString(RcvdData)
                            End If

                        End If

                        ' Fields 28 to 36 exist only on the longer line. Field 28 is the
                        ' drum-speed value Cn, used later for tbDrumSpeed. Fields 29 to 32 give
                        ' CX, TM, Tz and BV, and field 36 gives Ck.
                        If isPhantom Then
                            Cn = CInt(CleanInt(SplitString(28)))
                            CX = CleanInt(SplitString(29))
                            TM = CleanInt(SplitString(30))
                            Tz = CleanInt(SplitString(31))
                            BV = CleanInt(SplitString(32))
                            Ck = CInt(CleanInt(SplitString(36)))

                            ' TM and BV are copied into both the current and the profile cooling
                            ' and destoning times, so on this model both pairs follow every data
                            ' line.
                            CurrCoolTime = CInt(TM)
                            ProfCoolTime = CInt(TM)
                            CurrDestoneTime = CInt(BV)
                            ProfDestoneTime = CInt(BV)

                            ' Ck decides how the cooling and destoning buttons are drawn. 0, 1 and
                            ' 255 draw both buttons in the neutral colour with their set times TM
                            ' and BV. 2 turns the cooling button green with CX. 3 draws both
                            ' buttons neutral and adds a status message. 4 turns the destoning
                            ' button green with Tz. Any other value leaves both buttons and
                            ' lblStatus2 as they were.
                            Select Case Ck 'Cooling Dump State
                                Case 0, 1, 255 'Writing

                                    cmdCoolingCycle.ThemeColor = Color.FromArgb(118, 129, 201)
                                    cmdCoolingCycle.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40934) & ConvertToTime(TM)

                                    cmdDestoning.ThemeColor = Color.FromArgb(118, 129, 201)
                                    cmdDestoning.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40968) & ConvertToTime(BV)
                                    lblStatus2.Text = ""

                                Case 2 'BeanDump
                                    cmdCoolingCycle.ThemeColor = Color.LawnGreen
                                    cmdCoolingCycle.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40934) & ConvertToTime(CX)
                                    lblStatus2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40994)

                                Case 3 'Dumping beans
                                    cmdCoolingCycle.ThemeColor = Color.FromArgb(118, 129, 201)
                                    cmdCoolingCycle.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40934) & ConvertToTime(TM)

                                    cmdDestoning.ThemeColor = Color.FromArgb(118, 129, 201)
                                    cmdDestoning.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40968) & ConvertToTime(BV)

                                    lblStatus2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41046)

                                Case 4 'Destoning
                                    cmdDestoning.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41094) & ConvertToTime(Tz)
                                    cmdDestoning.ThemeColor = Color.LawnGreen
                                    lblStatus2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41132)
                            End Select

                            ' Fields 33 to 35 go to Dp, Ep and Dk. Dk is the value shown below as
                            ' the dump temperature.
                            Dp = CleanInt(SplitString(33))
                            Ep = CleanInt(SplitString(34))
                            Dk = CleanInt(SplitString(35))


                        Else
                            ' The shorter line carries no drum speed, so Cn mirrors the slider.
                            ' The slider update further down then writes the same value back.
                            Cn = tbDrumSpeed.Value
                        End If

                        ' The dump temperature is taken from the device only while ChipState is
                        ' ManualRoast, AutoRun or HybridMode. In every other state, TargetDumpTemp
                        ' and cmdDumpTemp keep their last values.
                        If isPhantom Then
                            If ChipState = ChipProp.ManualRoast Or ChipState = ChipProp.AutoRun Or ChipState = ChipProp.HybridMode Then
                                TargetDumpTemp = CInt(Dk)
                                cmdDumpTemp.Text = Deg(Dk, True, False, 0, False)
                            End If
                        End If

                        ' Every data line sets ProcessData and disables cmdHotAir, before any of
                        ' the state handling below can leave the loop early.
                        ProcessData = True
                        cmdHotAir.Enabled = False

                        'RX DATA
                        lblAmbient.Text = Deg(CInt(SplitString(1)), True, False, 2, False)
                        ' Humidity in field 2 passes through CInt, which rounds, so 45.6 is shown
                        ' as 46.
                        lblHumidity.Text = CInt(SplitString(2)).ToString & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1338)

                        ' Spike filter for drum temperature in field 3. A value of zero or less is
                        ' ignored. While LastDrumTemp is zero, the first positive reading is
                        ' always taken. After that, a reading is taken only if it is within
                        ' CurrTempDifference of the last accepted one. With LastDrumTemp at 200, a
                        ' reading of 450 (a jump of 250) is kept, while 550 (a jump of 350) is
                        ' dropped and 200 stays.
                        If CDbl(SplitString(3)) > 0 Then
                            If LastDrumTemp = 0 Then
                                LastDrumTemp = CDbl(SplitString(3))
                            Else
                                If Math.Abs(CDbl(SplitString(3)) - LastDrumTemp) < CurrTempDifference Then
                                    LastDrumTemp = CDbl(SplitString(3))
                                End If
                            End If
                            ' DrumTempval is refreshed whenever the field is positive, even when
                            ' the filter kept the old reading.
                            DrumTempval = CInt(LastDrumTemp)
                        End If

                        ' Bean temperature in field 4 uses the same filter, and BeanTempval is
                        ' refreshed the same way.
                        If CDbl(SplitString(4)) > 0 Then
                            If LastBeanTemp = 0 Then
                                LastBeanTemp = CDbl(SplitString(4))
                            Else
                                If Math.Abs(CDbl(SplitString(4)) - LastBeanTemp) < CurrTempDifference Then
                                    LastBeanTemp = CDbl(SplitString(4))
                                End If
                            End If
                            BeanTempval = CInt(LastBeanTemp)
                        End If

                        ' Exhaust in field 5 is tested against -1 rather than 0, so a reading of
                        ' zero passes. While LastExhtTemp is zero, any reading, including zero, is
                        ' taken as a fresh start.
                        If CDbl(SplitString(5)) > -1 Then
                            If LastExhtTemp = 0 Then
                                LastExhtTemp = CDbl(SplitString(5))
                            Else
                                If Math.Abs(CDbl(SplitString(5)) - LastExhtTemp) < CurrTempDifference Then
                                    LastExhtTemp = CDbl(SplitString(5))
                                End If
                            End If

                        End If

                        ' Flue in field 6 is filtered the same way as drum and bean. It has no
                        ' integer copy here.
                        If CDbl(SplitString(6)) > 0 Then
                            If Lastflue = 0 Then
                                Lastflue = CDbl(SplitString(6))
                            Else
                                If Math.Abs(CDbl(SplitString(6)) - Lastflue) < CurrTempDifference Then
                                    Lastflue = CDbl(SplitString(6))
                                End If
                            End If
                        End If

                        ' Fields 7 to 10 are the change values for drum, bean, exhaust and flue,
                        ' in that order. This matches the Min labels they are shown in further
                        ' down.
                        dChange = CleanInt(SplitString(7))
                        cChange = CleanInt(SplitString(8))
                        eChange = CleanInt(SplitString(9))
                        FChange = CleanInt(SplitString(10))

                        If SplitString.Count >= 23 Then
                            ' Fields 24 to 27 are the alternative delta values. They replace
                            ' fields 7 to 10 on screen when useDelta and SupportsDelta are both
                            ' set.
                            dDeltaC = CleanInt(SplitString(24))
                            cDeltaC = CleanInt(SplitString(25))
                            eDeltaC = CleanInt(SplitString(26))
                            FDeltaC = CleanInt(SplitString(27))
                        End If

                        ' A negative gas or fan field is ignored, so GasAmount or FanSpeed keeps
                        ' its previous value.
                        If CleanInt(SplitString(21)) >= 0 Then
                            GasAmount = CleanInt(SplitString(21))
                        End If

                        If CleanInt(SplitString(22)) >= 0 Then
                            FanSpeed = CleanInt(SplitString(22))
                        End If

                        ' Field 17 is stored as the current profile number, and fields 19 and 20
                        ' are passed to LV.
                        CurrProfile = CInt(CleanInt(SplitString(17)))

                        LV(CleanInt(SplitString(19)), CleanInt(SplitString(20)))

                        ' The ChipState switch runs only while Currstate is not Waiting. Currstate
                        ' is the state this handler tracks and sets. ChipState is only read in
                        ' this file, and it chooses the branch.
                        If Currstate <> ChipProp.Waiting Then
                            Select Case ChipState
                                ' No action is taken for the profile transfer states. Their
                                ' progress is driven by the reply tags further down.
                                Case ChipProp.ProfileMode, ChipProp.ReadingProfile, ChipProp.WritingProfile, ChipProp.BeginProfileWrite

                                ' When ChipState is MainMenu and Currstate is still a roast or
                                ' preheat state, the roast is treated as finished. Currstate goes
                                ' back to Waiting, Roasting is cleared, and the start, profile,
                                ' settings and account buttons are enabled again.
                                Case ChipProp.MainMenu
                                    KillRoast = False
                                    If Currstate = ChipProp.AutoRun Or Currstate = ChipProp.ManualRoast Or
                                            Currstate = ChipProp.ManualPreHeat Or Currstate = ChipProp.AutoPreHeat Then

                                        Currstate = ChipProp.Waiting
                                        If ChipState = ChipProp.CoolingDestoning Then
                                            lblStatus2.Text = ""
                                        End If
                                        Me.Refresh()
                                        Roasting = False
                                        cmdStart.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40160)
                                        HotButtonpic(False)
                                        cmdStart.Enabled = True
                                        cmdProfiles.Enabled = True
                                        cmdSettings.Enabled = True
                                        cmdMyAcount.Enabled = True
                                    Else
                                        ' Otherwise, CheckInFan, which the OptionsMenu branch
                                        ' sets, sends the chvnEBfCZS(41188) command once and is
                                        ' then cleared.
                                        If CheckInFan Then
                                            CheckInFan = False
                                            ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41188))
                                            SendData(CommandSent)
                                        End If
                                    End If


                                ' Both preheat states show their status text, set Currstate to
                                ' match ChipState, and hand off to RXAutoPreheatData.
                                Case ChipProp.AutoPreHeat
                                    lblStatus2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41196)
                                    Currstate = ChipProp.AutoPreHeat

                                    RXAutoPreheatData()

                                Case ChipProp.ManualPreHeat
                                    lblStatus2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41276)
                                    Currstate = ChipProp.ManualPreHeat

                                    RXAutoPreheatData()

                                Case ChipProp.ManualRoast
                                    ' Before roasting starts, the load-beans label is shown only
                                    ' while the start button already shows the chvnEBfCZS(41350)
                                    ' caption. Application.DoEvents lets the label paint before
                                    ' the rest of the line is processed.
                                    If Not Roasting Then 'Make sure we're done initializing before we set done on the button
                                        If cmdStart.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41350) Then
                                            lblLoadbeansNow.Visible = True
                                            Application.DoEvents()
                                            If TempControl = 1 Or proftempControl Then
                                                lblViewRules.Visible = True
                                            End If
                                        Else
                                            lblLoadbeansNow.Visible = False
                                        End If
                                        cmd1stCrack.Enabled = True
                                    Else
                                        ' Once roasting, temperature rules run on tmrTempControl
                                        ' unless PauseTemp is set. In that case the timer is
                                        ' stopped and lblStopRules is shown. Currstate is then set
                                        ' to ManualRoast.
                                        lblLoadbeansNow.Visible = False
                                        If TempControl = 1 Or proftempControl Then
                                            lblViewRules.Visible = True
                                            If Not PauseTemp Then
                                                tmrTempControl.Enabled = True
                                            Else
                                                lblStopRules.Visible = True
                                                tmrTempControl.Enabled = False
                                            End If
                                        Else
                                            lblViewRules.Visible = False
                                        End If
                                        Currstate = ChipProp.ManualRoast
                                    End If

                                    ' Currstate AutoRun while ChipState reports ManualRoast means
                                    ' the device left its automatic run. Unless AutoTomanual is
                                    ' set, the user chooses. Yes continues as HybridMode, with
                                    ' temperature rules and the first-crack button. No returns to
                                    ' Waiting and sends the chvnEBfCZS(21552) command.
                                    If Currstate = ChipProp.AutoRun Then
                                        If Not AutoTomanual Then

                                            Dim Result As MsgBoxResult = MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41362), MsgBoxStyle.Question + MsgBoxStyle.YesNo, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41616))

                                            If Result = MsgBoxResult.Yes Then
                                                Currstate = ChipProp.HybridMode
                                                If TempControl = 1 Then
                                                    If Not PauseTemp Then
                                                        tmrTempControl.Enabled = True
                                                    Else
                                                        lblStopRules.Visible = True
                                                    End If
                                                End If
                                                lblStatus2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41668)
                                                cmd1stCrack.Enabled = True
                                            Else
                                                Currstate = ChipProp.Waiting
                                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21552))
                                                SendData(CommandSent)
                                                ' Continue For skips the rest of this line, so its
                                                ' readouts, slider updates and graph point are not
                                                ' applied.
                                                Continue For
                                            End If
                                        Else
                                            lblStatus2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41732)
                                        End If
                                    End If


                                ' In AutoRun, before roasting, the start button is set to the
                                ' chvnEBfCZS(41350) caption and enabled. Once roasting,
                                ' DefaultGasFan is called on every data line that arrives in this
                                ' state.
                                Case ChipProp.AutoRun
                                    lblStatus2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41782) & IntToLetter(CurrAutoProf) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41804)
                                    If Not Roasting Then 'Make sure we're done initializing before we set done on the button
                                        If cmdStart.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41350) Then
                                            lblLoadbeansNow.Visible = True
                                        Else
                                            lblLoadbeansNow.Visible = False
                                        End If
                                        cmdStart.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41350)
                                        HotButtonpic(False)
                                        cmdStart.Enabled = True
                                        cmd1stCrack.Enabled = True
                                    Else
                                        lblLoadbeansNow.Visible = False
                                        DefaultGasFan()
                                    End If


                                ' Sets the flag that the MainMenu branch uses up on a later line.
                                Case ChipProp.OptionsMenu
                                    CheckInFan = True

                                Case ChipProp.CoolingDestoning

                                    ' The start button is reset unless the app has only just
                                    ' connected. The menus are enabled again, and the
                                    ' temperature-rule windows and their timer are shut off for
                                    ' cooling and destoning.
                                    If Currstate <> ChipProp.JustConnected Then
                                        StartButton(False)
                                    End If
                                    cmdSettings.Enabled = True
                                    cmdProfiles.Enabled = True
                                    cmdMyAcount.Enabled = True
                                    lblViewRules.Visible = False

                                    frmTempSett.Visible = False
                                    frmTempProf.Visible = False
                                    tmrTempControl.Enabled = False


                                    ' When Tz equals BV, the status shows TM and CX. Otherwise it
                                    ' shows BV and Tz, each formatted with ConvertToTime.
                                    If Tz = BV Then
                                        lblStatus2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41862) & ConvertToTime(TM) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33850) & ConvertToTime(CX)
                                    Else
                                        lblStatus2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41928) & ConvertToTime(BV) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33850) & ConvertToTime(Tz)
                                    End If
                            End Select

                        End If

                        ' A value above zero in field 15 is taken to mean the device is roasting,
                        ' since the matching Else is marked NOT ROASTING. The value itself is
                        ' stored in CDAFv2 further down.
                        If CleanInt(SplitString(15)) > 0 Then
                            ' On the first such line, Roasting is still False, and Currstate picks
                            ' the transition. AutoPreHeat moves to AutoRun. ManualPreHeat starts
                            ' the roast and applies default gas and fan after 500 ms. ManualRoast
                            ' only sets Roasting.
                            If Not Roasting Then
                                Select Case Currstate
                                    Case ChipProp.AutoPreHeat
                                        Currstate = ChipProp.AutoRun
                                        Roasting = True

                                        lblStatus2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41992)

                                    Case ChipProp.ManualPreHeat
                                        lblLoadbeansNow.Visible = False
                                        lblStatus2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41732)
                                        Roasting = True
                                        Thread.Sleep(500)
                                        DefaultGasFan()

                                    ' The app has just connected to a device that reports roasting
                                    ' or preheating, and the user chooses. Yes clears Roasting,
                                    ' sets Waiting and sends the chvnEBfCZS(21552) command. No
                                    ' locks the menus, takes ChipState as Currstate and keeps
                                    ' field 15 in DoingTempSpeed.
                                    Case ChipProp.JustConnected

                                        If ChipState = ChipProp.AutoRun Or ChipState = ChipProp.ManualRoast Or
                                            ChipState = ChipProp.ManualPreHeat Or ChipState = ChipProp.AutoPreHeat Then

                                            lblLoadbeansNow.Visible = False
                                            Dim Result As MsgBoxResult = MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42048), MsgBoxStyle.Question + MsgBoxStyle.YesNo, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42248))

                                            If Result = MsgBoxResult.Yes Then
                                                Roasting = False
                                                lblStatus2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42286)
                                                Currstate = ChipProp.Waiting
                                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21552))
                                                SendData(CommandSent)
                                            Else

                                                cmdProfiles.Enabled = False
                                                cmdSettings.Enabled = False
                                                cmdMyAcount.Enabled = False
                                                HotButtonpic(False)
                                                cmdStart.Enabled = True
                                                cmd1stCrack.Enabled = True

                                                DoingTempSpeed = CInt(CleanInt(SplitString(15)))

                                                Currstate = ChipState
                                                cmdStart.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41350)
                                            End If
                                        End If


                                    Case ChipProp.ManualRoast
                                        Roasting = True
                                End Select
                            Else
                                ' While roasting, the timer label shows CDAFv2. At this point it
                                ' still holds field 15 from the previous data line, because it is
                                ' refreshed only further down, so the display trails by one line.
                                If Currstate = ChipProp.AutoRun Or Currstate = ChipProp.ManualRoast Then
                                    lblTimer.Text = ConvertToTime(CDAFv2)
                                End If
                            End If

                        Else 'NOT ROASTING
                            ' For Homebrew with no roast running, every data line where ChipState
                            ' is not MainMenu and the start button shows the chvnEBfCZS(40160)
                            ' caption sends the chvnEBfCZS(21552) command again.
                            If Homebrew Then
                                If Not Roasting Then
                                    If ChipState <> ChipProp.MainMenu And cmdStart.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40160) Then
                                        ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21552))
                                        SendData(CommandSent)
                                    End If
                                End If

                            End If
                        End If

                        ' The readouts show the filtered Last values, not the raw fields, so a
                        ' rejected spike never reaches the screen. frmBigView mirrors the same
                        ' four labels.
                        lblBeanTemp.Text = Deg(LastBeanTemp, True, False, 0, False)
                        lblDrumTemp.Text = Deg(LastDrumTemp, True, False, 0, False)
                        lblExhaustTemp.Text = Deg(LastExhtTemp, True, False, 0, False)
                        lblFlueTemp.Text = Deg(Lastflue, True, False, 0, False)

                        frmBigView.lblBeanTemp.Text = Deg(LastBeanTemp, True, False, 0, False)
                        frmBigView.lblDrumTemp.Text = Deg(LastDrumTemp, True, False, 0, False)
                        frmBigView.lblExhaustTemp.Text = Deg(LastExhtTemp, True, False, 0, False)
                        frmBigView.lblFlueTemp.Text = Deg(Lastflue, True, False, 0, False)

                        ' The per-minute labels on both forms show fields 24 to 27 when both delta
                        ' flags are set, and fields 7 to 10 otherwise.
                        If useDelta And SupportsDelta Then

                            lblDrumMin.Text = Deg(dDeltaC, True, False, 2, False)
                            lblBeanMin.Text = Deg(cDeltaC, True, False, 2, False)
                            lblExhtMin.Text = Deg(eDeltaC, True, False, 2, False)
                            lblFlueMin.Text = Deg(FDeltaC, True, False, 2, False)

                            frmBigView.lblDrumMin.Text = Deg(dDeltaC, True, False, 2, False)
                            frmBigView.lblBeanMin.Text = Deg(cDeltaC, True, False, 2, False)
                            frmBigView.lblExhtMin.Text = Deg(eDeltaC, True, False, 2, False)
                            frmBigView.lblFlueMin.Text = Deg(FDeltaC, True, False, 2, False)

                        Else

                            lblDrumMin.Text = Deg(dChange, True, False, 2, False)
                            lblBeanMin.Text = Deg(cChange, True, False, 2, False)
                            lblExhtMin.Text = Deg(eChange, True, False, 2, False)
                            lblFlueMin.Text = Deg(FChange, True, False, 2, False)

                            frmBigView.lblDrumMin.Text = Deg(dChange, True, False, 2, False)
                            frmBigView.lblBeanMin.Text = Deg(cChange, True, False, 2, False)
                            frmBigView.lblExhtMin.Text = Deg(eChange, True, False, 2, False)
                            frmBigView.lblFlueMin.Text = Deg(FChange, True, False, 2, False)

                        End If


                        ' Each slider is overwritten from the device only while its Edit flag is
                        ' clear and the model is not Homebrew. While the flag is set, the slider
                        ' keeps its own value.
                        If Not GasEdit Then
                            If Not Homebrew Then

                                tbGas.Value = CInt(GasAmount)
                                frmBigView.tbGas.Value = CInt(GasAmount)

                            End If
                        End If

                        If Not FanEdit Then
                            If Not Homebrew Then
                                tbFan.Value = CInt(FanSpeed)
                                frmBigView.tbFan.Value = CInt(FanSpeed)
                            End If
                        End If


                        If Not DrumEdit Then
                            If Not Homebrew Then
                                tbDrumSpeed.Value = CInt(Cn)
                                frmBigView.tbDrumSpeed.Value = CInt(Cn)
                            End If
                        End If

                        ' A zero in field 23 unlocks the controls and sets ControlReady. Any other
                        ' value is shown in lblControl with image 1, and the controls stay locked.
                        If CleanInt(SplitString(23)) = 0 Then
                            lblControl.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42340)
                            EnableControl(True) 'Remove ContLock
                            ControlReady = True
                        Else
                            lblControl.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42374) & CleanInt(SplitString(23)) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42412)
                            lblControl.Image = Me.ImageList1.Images(1)
                            EnableControl(False)
                            ControlReady = False
                        End If

                        ' This is stored after the state logic above, so the timer display on the
                        ' next data line uses this value.
                        CDAFv2 = CInt(CleanInt(SplitString(15)))

                        ' For Homebrew, the gas and fan values that are graphed come from the
                        ' sliders instead of from fields 21 and 22.
                        If Homebrew Then
                            GasAmount = tbGas.Value
                            FanSpeed = tbFan.Value
                        End If

                        ' Each data line that reaches here adds one graph point. It holds the
                        ' filtered temperatures, fan, gas, the four change values, the four delta
                        ' values and drum speed, and the seventh argument is always 0.
                        AddtoGraphData(CInt(LastBeanTemp), CInt(LastDrumTemp), CInt(LastExhtTemp), CInt(Lastflue), CInt(FanSpeed), CInt(GasAmount), 0, CInt(cChange), CInt(dChange), CInt(eChange), CInt(FChange), cDeltaC, dDeltaC, eDeltaC, FDeltaC, CInt(Cn))


                    ' Reply with the absolute maxima. Fields 1 to 4 become the bean, drum, exhaust
                    ' and flue limits.
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40754) 'Get Max temp range
                        CommandSent = ""

                        AbMaxBean = CInt(CleanInt(SplitString(1)))
                        AbMaxDrum = CInt(CleanInt(SplitString(2)))
                        AbMaxExht = CInt(CleanInt(SplitString(3)))
                        AbMaxFlue = CInt(CleanInt(SplitString(4)))

                    ' ResendCode is set on every reply with this tag, before any branch is chosen.
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40760)
                        CommandSent = ""
                        ResendCode = True

                        ' With ApplyTemps set, the limit chain begins by sending MaxBean. Each
                        ' echo below then sends the next value after 500 ms: drum, exhaust, flue,
                        ' and finally the load temperature CurrLoadTemp. The flag is cleared
                        ' first, so the chain starts only once.
                        If ApplyTemps Then 'Apply user settings back to chip

                            ApplyTemps = False
                            ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40766) & PadInteger(MaxBean) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                            SendData(CommandSent)
                            Exit Select
                        End If

                        ' When starting a manual roast, field 1 becomes the current profile. The
                        ' load temperature follows, either CurrLoadTemp or the profile's
                        ' ProfLoadTemp, depending on UseProfLoadTemp.
                        If Currstate = ChipProp.StartingManualRoast Then
                            CurrProfile = CInt(CleanInt(SplitString(1)))
                            If Not UseProfLoadTemp Then
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40790) & PadInteger(CurrLoadTemp) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                SendData(CommandSent)
                            Else
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40790) & PadInteger(ProfLoadTemp) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                SendData(CommandSent)
                            End If

                        End If
                        ' DoingGFD is one-shot: it runs DefaultGasFan once and is cleared. It can
                        ' fire on the same reply as the load-temperature send above.
                        If DoingGFD Then
                            DoingGFD = False
                            DefaultGasFan()
                            Exit Select
                        End If

                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40766)
                        ' This is the echo of the MaxBean command. The UI thread is blocked for
                        ' 500 ms before the drum limit is sent.
                        Thread.Sleep(500)
                        CommandSent = ""
                        ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40772) & PadInteger(MaxDrum) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                        SendData(CommandSent)

                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40772)
                        ' This is the echo of the MaxDrum command. After 500 ms, the exhaust limit
                        ' is sent next.
                        Thread.Sleep(500)
                        CommandSent = ""
                        ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40778) & PadInteger(MaxExht) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                        SendData(CommandSent)

                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40778)
                        ' This is the echo of the MaxExht command. After 500 ms, the flue limit is
                        ' sent next.
                        Thread.Sleep(500)
                        CommandSent = ""
                        ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40784) & PadInteger(MaxFlue) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                        SendData(CommandSent)

                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40784)
                        ' This is the echo of the MaxFlue command. The chain ends by sending
                        ' CurrLoadTemp with the same command used when a manual roast starts.
                        Thread.Sleep(500)
                        CommandSent = ""
                        ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40790) & PadInteger(CurrLoadTemp) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                        SendData(CommandSent)

                    ' This is the echo of the load-temperature command, and it sets ResendCode.
                    ' With isPhantom, a starting manual roast goes on to send the dump temperature
                    ' TargetDumpTemp. A starting auto run sends the chvnEBfCZS(42432) command
                    ' after 1.5 s.
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40790)
                        CommandSent = ""
                        ResendCode = True
                        If isPhantom Then
                            If Currstate = ChipProp.StartingManualRoast Then
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40796) & PadInteger(TargetDumpTemp) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                SendData(CommandSent)
                            ElseIf Currstate = ChipProp.StartingAutoRun Then
                                Thread.Sleep(1500)
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42432))
                                SendData(CommandSent)
                            End If
                        Else
                            ' Without isPhantom, a starting manual roast or manual preheat does
                            ' one of three things. With UseDef it applies default gas and fan and
                            ' sets DefaultGasFanSC, so the gas and fan replies carry on the chain.
                            ' With FoundCurrent it clears that flag and sends nothing. Otherwise
                            ' it sends the chvnEBfCZS(42440) command. All other states, except a
                            ' starting auto run, only clear PauseR.
                            If Currstate = ChipProp.StartingManualRoast Or Currstate = ChipProp.ManualPreHeat Then
                                If UseDef Then
                                    DefaultGasFanSC = True
                                    DefaultGasFan()
                                    Exit Select
                                ElseIf FoundCurrent Then
                                    FoundCurrent = False
                                Else
                                    ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42440))
                                    SendData(CommandSent)
                                    Exit Select
                                End If
                            ElseIf Currstate = ChipProp.StartingAutoRun Then
                                Thread.Sleep(1500)
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42432))
                                SendData(CommandSent)
                            Else
                                PauseR = False
                            End If
                        End If

                    ' This is the echo of the dump-temperature command. It pauses 377 ms and sets
                    ' ResendCode.
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40796)
                        Thread.Sleep(377)
                        CommandSent = ""
                        ResendCode = True

                        If Currstate = ChipProp.StartingManualRoast Or Currstate = ChipProp.ManualPreHeat Then

                            If UseDef Then 'Set default gas if this variable set
                                DefaultGasFanSC = True
                                DefaultGasFan()

                                Thread.Sleep(500)

                            ElseIf FoundCurrent Then 'Clear and ignore current vals
                                FoundCurrent = False
                            End If

                            ' When DefaultGasFanSC is set, either by UseDef just above or earlier,
                            ' the gas command with DefGas is sent, and the gas, fan and drum
                            ' replies take over. Otherwise the chvnEBfCZS(42440) command is sent
                            ' straight away.
                            If Not DefaultGasFanSC Then
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42440))
                                SendData(CommandSent)
                                Exit Select
                            Else
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3988) & PadInteger(DefGas) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                SendData(CommandSent)
                                Exit Select
                            End If


                        ElseIf Currstate = ChipProp.StartingAutoRun Then
                            Thread.Sleep(1500)
                            ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42432))
                            SendData(CommandSent)
                            Exit Select
                        End If

                        ' Only states other than the starting and preheat states reach here. The
                        ' chvnEBfCZS(42440) command is sent when the start button shows the
                        ' chvnEBfCZS(41350) caption and ChipState is not ManualRoast.
                        If cmdStart.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41350) And Not ChipState = ChipProp.ManualRoast Then
                            ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42440))
                            SendData(CommandSent)
                        End If

                    ' Profile header reply. During a profile read, ParseProfileHeader stores the
                    ' header value, and the body for CurrProfile is requested. The request uses
                    ' the chvnEBfCZS(40892) command with isPhantom and chvnEBfCZS(40886)
                    ' otherwise. Their replies go to RxProfileNEW and RxProfile.
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40802)
                        CommandSent = ""

                        If Currstate = ChipProp.ReadingProfile Then
                            ProfileHeaderVal = CInt(ParseProfileHeader(CurrProfile, RcvdString(RcvdData)))

                            If isPhantom Then
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40892) & PadInteger(CurrProfile) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                SendData(CommandSent)
                            Else
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40886) & PadInteger(CurrProfile) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                SendData(CommandSent)
                            End If
                            Exit Select

                        ElseIf frmRoasterProfiles.Visible Then
                            frmRoasterProfiles.LoadList(RcvdString(RcvdData))
                            Exit Select
                        End If

                    ' This reply always resets KillRoast, the load-beans label and the
                    ' start-button caption, and then acts on Currstate. A profile read continues
                    ' with chvnEBfCZS(42448) after 100 ms. A pending write moves to WritingProfile
                    ' and sends the profile number ProfileWriteNum.
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40808)
                        CommandSent = ""
                        KillRoast = False
                        lblLoadbeansNow.Visible = False
                        cmdStart.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40160)

                        Select Case Currstate
                            Case ChipProp.ReadingProfile
                                Thread.Sleep(100)

                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42448))
                                SendData(CommandSent)
                            Case ChipProp.BeginProfileWrite
                                Currstate = ChipProp.WritingProfile

                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40856) & PadInteger(ProfileWriteNum) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                SendData(CommandSent)
                            Case ChipProp.Waiting
                                lblStatus2.Text = ""
                            ' HybridMode does the same as the roast states below. It also enables
                            ' cmdEditProfile again when a roast was running, and it applies
                            ' default gas and fan.
                            Case ChipProp.HybridMode

                                cmdSettings.Enabled = True
                                cmdProfiles.Enabled = True
                                cmdMyAcount.Enabled = True
                                lblStatus2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42456)

                                If Roasting Then
                                    Roasting = False

                                    HotButtonpic(False)
                                    cmdStart.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40160)
                                    cmdStart.Enabled = True
                                    cmdEditProfile.Enabled = True

                                End If

                                DefaultGasFan()

                            Case Else

                                cmdSettings.Enabled = True
                                cmdProfiles.Enabled = True
                                cmdMyAcount.Enabled = True
                                lblStatus2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42456)

                                If Roasting Then
                                    Roasting = False

                                    HotButtonpic(False)
                                    cmdStart.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40160)
                                    cmdStart.Enabled = True

                                End If

                        End Select

                        ' This is one-shot: a pending iUnderOverCalibration sends
                        ' chvnEBfCZS(42504) once, whatever Currstate was.
                        If iUnderOverCalibration Then
                            iUnderOverCalibration = False
                            ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42504))
                            SendData(CommandSent)
                        End If

                    ' Fan reply. It enables cmdSetfan again and sets RetryFan to -1.
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4000)
                        CommandSent = ""
                        cmdSetfan.Enabled = True
                        RetryFan = -1

                        ' In the default chain without isPhantom, the chain ends here: the flag is
                        ' cleared and chvnEBfCZS(42440) is sent. With isPhantom, the drum speed
                        ' DefDSpeed is sent next, and both UseProfLoadTemp branches send that same
                        ' command. For example, with isPhantom the gas reply sends AutoFanval,
                        ' this reply sends DefDSpeed, and the drum reply clears the flag and sends
                        ' chvnEBfCZS(42440).
                        If DefaultGasFanSC Then
                            If Not isPhantom Then
                                DefaultGasFanSC = False
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42440))
                                SendData(CommandSent)
                                Exit Select
                            End If

                            If UseProfLoadTemp Then
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4006) & PadInteger(DefDSpeed) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                SendData(CommandSent)
                                Exit Select
                            End If

                            ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4006) & PadInteger(DefDSpeed) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                            SendData(CommandSent)
                            Exit Select
                        End If

                        If Not isPhantom And Not Homebrew Then
                            ' Outside the default chain, on a model that is neither isPhantom nor
                            ' Homebrew, this fan reply sends chvnEBfCZS(42554) when the start
                            ' button shows chvnEBfCZS(41350) and the status shows
                            ' chvnEBfCZS(42512).
                            If cmdStart.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41350) And lblStatus2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42512) Then
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42554))
                                SendData(CommandSent)
                            End If
                        End If

                    ' Each of these two replies sends its paired value, Mix1 or Mix2. The echoes
                    ' of those commands only clear CommandSent.
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40814)

                        ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40820) & PadInteger(Mix1) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                        SendData(CommandSent)

                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40820)
                        CommandSent = ""

                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40826)

                        ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40832) & PadInteger(Mix2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                        SendData(CommandSent)

                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40832)
                        CommandSent = ""

                    ' Drum-speed reply. It closes the default gas, fan and drum chain by clearing
                    ' DefaultGasFanSC and sending chvnEBfCZS(42440).
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4006)
                        CommandSent = ""

                        If DefaultGasFanSC Then
                            DefaultGasFanSC = False
                            ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42440))
                            SendData(CommandSent)
                        End If

                    ' After a 400 ms pause, a starting auto run continues by sending the profile
                    ' load temperature ProfLoadTemp.
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40838)
                        CommandSent = ""

                        Thread.Sleep(400)

                        If Currstate = ChipProp.StartingAutoRun Then
                            ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40790) & PadInteger(ProfLoadTemp) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                            SendData(CommandSent)
                        End If


                    ' After a 1.5 s pause, Currstate becomes AutoPreHeat, the profile, settings
                    ' and account buttons are locked, and PauseR is released.
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40844)
                        Thread.Sleep(1500)


                        CommandSent = ""
                        Currstate = ChipProp.AutoPreHeat

                        cmdProfiles.Enabled = False
                        cmdSettings.Enabled = False
                        cmdMyAcount.Enabled = False
                        PauseR = False


                    ' Manual preheat is acknowledged. PauseR and XferTimeoutCount are reset,
                    ' Currstate becomes ManualPreHeat, and the roast log and graph are cleared.
                    ' The menus and the crack and edit buttons are locked, and the hot button
                    ' picture is turned on.
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40850)

                        PauseR = False
                        CommandSent = ""

                        XferTimeoutCount = 0

                        cmdSettings.Enabled = False
                        cmdProfiles.Enabled = False
                        cmdMyAcount.Enabled = False
                        Currstate = ChipProp.ManualPreHeat


                        ClearRoastLog()

                        ResetGraph(False, False)
                        HotButtonpic(True)

                        cmd1stCrack.Enabled = False
                        cmd2ndCrack.Enabled = False
                        cmdEditProfile.Enabled = False


                    ' First reply of a profile write or edit. A full write sends the time
                    ' ProfWriteTime next. A time edit sends Editval with that same command, and
                    ' any other edit sends Editval with chvnEBfCZS(40868). XferTimeoutCount is
                    ' reset at each step of the transfer.
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40856)
                        CommandSent = ""

                        XferTimeoutCount = 0

                        If Currstate = ChipProp.WritingProfile Then
                            ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40862) & PadInteger(ProfWriteTime) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                            SendData(CommandSent)
                            Exit Select
                        ElseIf EditProfTime Then
                            ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40862) & PadInteger(Editval) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                            SendData(CommandSent)
                            Exit Select
                        Else
                            ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40868) & PadInteger(Editval) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                            SendData(CommandSent)
                            Exit Select

                        End If

                    ' Second step. A full write sends ProfLoadTemp after 400 ms. A time edit with
                    ' Editval at 0 sets a status message and reloads the list through
                    ' chvnEBfCZS(42448), but only when frmRoasterProfiles is showing. Every other
                    ' case ends here.
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40862)
                        CommandSent = ""

                        XferTimeoutCount = 0

                        Thread.Sleep(400)
                        If Currstate = ChipProp.WritingProfile Then
                            ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40868) & PadInteger(ProfLoadTemp) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                            SendData(CommandSent)
                            Exit Select
                        ElseIf EditProfTime And Editval = 0 Then
                            If frmRoasterProfiles.Visible Then
                                Editval = 0
                                frmRoasterProfiles.lblStatus.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42574)

                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42448))
                                SendData(CommandSent)
                                Exit Select
                            Else
                                Exit Select
                            End If


                        Else
                            Exit Select
                        End If

                    ' Last header step of a write, used only when not roasting. The line-by-line
                    ' transfer is handed to tmrWriteProfileNEW with isPhantom, or to
                    ' tmrWriteProfile otherwise.
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40868)
                        CommandSent = ""

                        XferTimeoutCount = 0

                        If Currstate = ChipProp.WritingProfile And Not Roasting Then
                            If isPhantom Then
                                tmrWriteProfileNEW.Enabled = True
                            Else
                                tmrWriteProfile.Enabled = True
                            End If
                        Else
                            Exit Select
                        End If

                    ' The replies to the two per-line profile commands restart the matching timer
                    ' during a write, and each one resets WritePuA50 to 0.
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40874)
                        CommandSent = ""

                        If Currstate = ChipProp.WritingProfile Then
                            tmrWriteProfile.Enabled = True
                        End If
                        WritePuA50 = 0

                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40880)
                        CommandSent = ""

                        If Currstate = ChipProp.WritingProfile Then
                            tmrWriteProfileNEW.Enabled = True
                        End If
                        WritePuA50 = 0


                    ' Profile body replies are passed whole to the parser for the matching model.
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40886)
                        CommandSent = ""
                        RxProfile(RcvdString(RcvdData))

                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40892)
                        CommandSent = ""
                        RxProfileNEW(RcvdString(RcvdData))

                    ' Gas reply. It enables cmdSetGas again and sets RetryGas to -1.
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3988)
                        cmdSetGas.Enabled = True
                        RetryGas = -1

                        CommandSent = ""

                        If Not Homebrew Then
                            ' Outside Homebrew, DoFanAftergas chains a fan command after the gas
                            ' one. It is sent whenever proftempControl is set, and otherwise only
                            ' when the fan slider differs from AutoFanval. The flag is then
                            ' cleared. Without isPhantom, DoDspeedAfterFan is set, so the fan
                            ' acknowledgement handled under the chvnEBfCZS(40928) tag can send the
                            ' drum speed.
                            If DoFanAftergas Then
                                If proftempControl Then 'If Profile rules use the rule for PRE and AUTO temp wahile loading

                                    ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4000) & PadInteger(AutoFanval) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                    SendData(CommandSent)

                                ElseIf tbFan.Value <> AutoFanval Then

                                    ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4000) & PadInteger(AutoFanval) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                    SendData(CommandSent)
                                    Application.DoEvents()

                                End If
                                DoFanAftergas = False
                                If Not isPhantom Then DoDspeedAfterFan = True
                            End If
                        End If


                        ' In the default chain, the fan value AutoFanval follows the gas reply
                        ' with no further condition.
                        If DefaultGasFanSC Then
                            ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4000) & PadInteger(AutoFanval) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                            SendData(CommandSent)
                            Exit Select

                        ElseIf Not isPhantom And Not Homebrew Then

                            ' Otherwise, on a model that is neither isPhantom nor Homebrew, the
                            ' fan value is sent when the start button shows chvnEBfCZS(41350) and
                            ' the status shows chvnEBfCZS(42636).
                            If cmdStart.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41350) And lblStatus2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42636) Then
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4000) & PadInteger(AutoFanval) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                SendData(CommandSent)
                                Exit Select
                            End If
                        End If

                    ' With ForceStop set, this reply sends chvnEBfCZS(21624). ForceStop stays set
                    ' until the chvnEBfCZS(40916) reply below sends chvnEBfCZS(21552) and clears
                    ' it.
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40898)
                        CommandSent = ""
                        If ForceStop Then
                            ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21624))
                            SendData(CommandSent)
                        End If

                    ' These two tags only clear CommandSent.
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40904)
                        CommandSent = ""

                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40910)
                        CommandSent = ""

                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40916)
                        CommandSent = ""

                        If ForceStop Then
                            ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21552))
                            SendData(CommandSent)

                        End If
                        ' ForceStop is cleared on every reply with this tag, whether or not
                        ' anything was sent.
                        ForceStop = False

                    ' Enables cmdCoolerEvac again and shows a warning. MsgBox holds this handler
                    ' until the box is closed, so any later lines in the same buffer wait.
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40922)
                        CommandSent = ""

                        cmdCoolerEvac.Enabled = True
                        MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42678), MsgBoxStyle.Exclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(43128))

                    ' This reply's field 1 names one of the other command tags. The output buffer
                    ' is cleared and PauseR is released. Each branch then closes, unwinds or
                    ' advances the command named in field 1.
                    Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40928)
                        SerialPort1.ClearOutputBuffer()
                        PauseR = False
                        Select Case SplitString(1)

                            Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40832)
                                CommandSent = ""

                            Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40922)
                                CommandSent = ""
                                cmdCoolerEvac.Enabled = True

                            ' Field 1 naming one of the data-line tags only clears AwaitingData,
                            ' so the next data request is not held back.
                            Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(31960), Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(31966), Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(31972)
                                AwaitingData = False

                            ' For any of the four limit tags, chvnEBfCZS(21552) is sent instead of
                            ' the next limit, so the limit chain stops at that step.
                            Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40766)
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21552))
                                SendData(CommandSent)

                            Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40772)
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21552))
                                SendData(CommandSent)

                            Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40778)
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21552))
                                SendData(CommandSent)

                            Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40784)
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21552))
                                SendData(CommandSent)

                            Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40796)
                                CommandSent = ""

                            ' For this tag, the user is warned, the menus are unlocked,
                            ' chvnEBfCZS(21552) is sent and Currstate returns to Waiting.
                            Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40838)
                                MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(43168), MsgBoxStyle.Exclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(43358))
                                cmdProfiles.Enabled = True
                                cmdSettings.Enabled = True
                                cmdMyAcount.Enabled = True
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21552))
                                SendData(CommandSent)
                                Currstate = ChipProp.Waiting

                            ' A profile read that ends this way returns Currstate to Waiting and
                            ' sets the status and buttons on frmProfiles. PB is hidden only when
                            ' that form is showing.
                            Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40886)
                                If frmProfiles.Visible Then
                                    frmProfiles.PB.Visible = False
                                End If

                                frmProfiles.lblStatus1.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(43396)
                                Currstate = ChipProp.Waiting
                                frmProfiles.EnableButtons(True)
                                frmProfiles.ProfileXfer = False

                            Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40874), Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40880)

                                ' WritePuA50 counts profile lines. Until it equals ProfLineCount,
                                ' each reply increments it, decrements ProfLinesLeft and restarts
                                ' the timer for the next line. When they are equal, the write
                                ' ends, the profile form is reset and chvnEBfCZS(21552) is sent.
                                ' Within this handler, with ProfLineCount 3 and a start of 0,
                                ' three replies advance it to 3 and the fourth ends the write.
                                If WritePuA50 = ProfLineCount Then
                                    Currstate = ChipProp.Waiting
                                    If frmProfiles.Visible Then
                                        frmProfiles.PB.Visible = False
                                    End If
                                    frmProfiles.lblStatus1.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(43506)
                                    Currstate = ChipProp.Waiting
                                    frmProfiles.EnableButtons(True)
                                    frmProfiles.ProfileXfer = False
                                    ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21552))
                                    SendData(CommandSent)
                                    Exit Select
                                Else
                                    WritePuA50 += 1
                                    ProfLinesLeft -= 1
                                    If isPhantom Then
                                        tmrWriteProfileNEW.Enabled = True
                                    Else
                                        tmrWriteProfile.Enabled = True
                                    End If

                                End If


                            ' A write that stops at its time step is ended and the profile form is
                            ' reset. Outside a write, nothing happens.
                            Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40862)

                                If Currstate = ChipProp.WritingProfile Then
                                    If frmProfiles.Visible Then
                                        frmProfiles.PB.Visible = False
                                    End If
                                    Currstate = ChipProp.Waiting
                                    frmProfiles.lblStatus1.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(43506)
                                    Currstate = ChipProp.Waiting
                                    frmProfiles.EnableButtons(True)
                                    frmProfiles.ProfileXfer = False
                                    Exit Select
                                Else
                                    Exit Select
                                End If


                            ' The same ending is applied when a write stops at its
                            ' load-temperature step.
                            Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40868)

                                If Currstate = ChipProp.WritingProfile Then
                                    If frmProfiles.Visible Then
                                        frmProfiles.PB.Visible = False
                                    End If
                                    Currstate = ChipProp.Waiting
                                    frmProfiles.lblStatus1.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(43506)
                                    Currstate = ChipProp.Waiting
                                    frmProfiles.EnableButtons(True)
                                    frmProfiles.ProfileXfer = False
                                    Exit Select
                                Else
                                    Exit Select
                                End If

                            ' The gas acknowledgement enables the gas button again and clears
                            ' CommandSent only when no fan command is chained after it. Otherwise
                            ' everything is left as it is.
                            Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3988)  'SETGAS ACK

                                If Not DoFanAftergas Then
                                    cmdSetGas.Enabled = True
                                    RetryGas = -1

                                    CommandSent = ""
                                    Exit Select
                                Else
                                    Exit Select
                                End If


                            ' The fan acknowledgement continues the DoFanAftergas chain with drum
                            ' speed when DoDspeedAfterFan is set, except on Homebrew without
                            ' isPhantom. With proftempControl and a nonzero AutoDspeedval, that
                            ' value is sent. Otherwise DefDSpeed is sent when the slider differs
                            ' from AutoDspeedval. The flag is cleared first, so this fires only
                            ' once.
                            Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4000) 'SETFAN ACK
                                CommandSent = ""
                                cmdSetfan.Enabled = True
                                RetryFan = -1

                                If Not Homebrew Or isPhantom Then
                                    If DoDspeedAfterFan Then
                                        DoDspeedAfterFan = False

                                        If proftempControl And AutoDspeedval <> 0 Then
                                            ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4006) & PadInteger(AutoDspeedval) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                            SendData(CommandSent)
                                            Exit Select

                                        ElseIf tbDrumSpeed.Value <> AutoDspeedval Then

                                            ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4006) & PadInteger(DefDSpeed) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                            SendData(CommandSent)
                                            Application.DoEvents()
                                            Exit Select
                                        End If
                                    Else
                                        Exit Select
                                    End If
                                Else
                                    Exit Select
                                End If


                            Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40820), Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40814)
                                CommandSent = ""

                            Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40826)
                                CommandSent = ""

                            ' The drum-speed acknowledgement clears CommandSent only when
                            ' isPhantom is set.
                            Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4006)
                                If isPhantom Then
                                    CommandSent = ""
                                End If

                            ' No action is taken for the profile header tag.
                            Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40802)

                            ' The manual preheat acknowledgement sends chvnEBfCZS(42554) during a
                            ' starting manual roast. In any other state it only clears
                            ' CommandSent.
                            Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40850)
                                If Currstate = ChipProp.StartingManualRoast Then
                                    ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42554))
                                    SendData(CommandSent)
                                Else
                                    CommandSent = ""
                                End If

                            Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40904)
                                CommandSent = ""

                            Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40910), Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40916)
                                CommandSent = ""

                        End Select

                End Select

            Next

        End If
    End Sub

#End Region

End Class
