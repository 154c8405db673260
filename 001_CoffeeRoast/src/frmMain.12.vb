' Runs the roaster's start/stop button and the clear-profile link on the main form. The caption of
' cmdStart works as a three-state switch: the idle caption starts a roast (auto profile, home-brew
' dialog, or plain manual), the running caption stops it, and the third caption, set only after an
' end-roast choice of 1, ends a follow-on phase. Each branch sends commands through ConfigTimeOut
' and SendData, updates the shared Currstate and Roasting flags, and sets the caption that selects
' the branch for the next press. lblClearProf_Click resets the load temperature and gas, fan and
' drum values to the stored application settings, but only while no preheat or roast is running.
Imports System.Threading

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both cool-down flags are cleared when the third-caption branch of StartButton is confirmed.
    ''' </summary>
    Dim CoolDownActive As Boolean
    ''' <summary>
    ''' Zeroed, together with RoastTicks, each time a roast is started.
    ''' </summary>
    Dim RoastSeconds As Integer
    Dim CoolDownPending As Boolean
    Dim RoastTicks As Integer

    ''' <summary>
    ''' Holds the home-brew dialog's load value as text; the start branch compares it with
    ''' ProfLoadTemp and turns off UseProfLoadTemp when they differ.
    ''' </summary>
    Dim HomeLoadTemp As String


    ''' <summary>
    ''' PromptSaveToroaster is read only on the stop path for the ManualRoast state when isPhantom
    ''' is set and Homebrew is not: True shows the end-roast dialog, False skips it and takes the
    ''' stop-and-kill route as if Choice were 0.
    ''' </summary>
    Public Sub StartButton(Optional PromptSaveToroaster As Boolean = True)

        Dim IsStopping As Boolean = False

        ' The caption decides the action. Idle caption starts a roast and ends by setting the
        ' running caption; the running caption stops and sets either the idle caption or the third
        ' caption; the third caption always returns to the idle caption.
        If cmdStart.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40160) Then

            cmd1stCrack.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40138)
            cmd2ndCrack.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40090)

            lblDevTimeCrack1.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1916)
            lblDevTimeCrack2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1916)
            lblDevTimeRoast1.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1916)
            lblDevTimeRoast2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1916)

            ' Counters, both graph series and the crack flags are reset before any start path
            ' runs, so they are already cleared even if the user later cancels.
            RoastSeconds = 0
            RoastTicks = 0
            Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(17482)).Points.Clear()
            GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(17482)).Points.Clear()
            HasCracked1 = False
            HasCracked2 = False


            ' A nonzero CurrAutoProf takes precedence over Homebrew; the padded profile number is
            ' spliced between two fixed strings to form the auto-run command.
            If CurrAutoProf <> 0 Then
                AutoTomanual = False
                Currstate = ChipProp.StartingAutoRun
                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40838) & Func.PadInteger(CurrAutoProf) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                SendData(CommandSent)
            ElseIf Homebrew = True Then
                Dim x As New frmHomeBrew

                ' The dialog opens on the profile's load temperature when UseProfLoadTemp is set,
                ' otherwise on the current one.
                If UseProfLoadTemp = False Then
                    x.numLoadTemp.Value = CurrLoadTemp
                Else
                    x.numLoadTemp.Value = ProfLoadTemp
                End If
                UpdateLoadTemp()

                ' An exception while filling or showing the dialog is only reported; execution
                ' continues and reads whatever the dialog returned.
                Try

                    x.tbGas.Value = DefGas
                    x.tbFan.Value = DefFan
                    x.tbDSP.Value = DefDSpeed
                    x.lblGasFlow.Text = DefGas & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1338)
                    x.lblFanFlow.Text = DefFan & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1338)
                    x.lblDSP.Text = DefDSpeed & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1338)
                    x.ShowDialog()


                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                ' A HomeLoad of -1 leaves before any setting is changed.
                If x.HomeLoad = -1 Then Exit Sub
                Me.HomeLoadTemp = x.HomeLoad

                If Me.HomeLoadTemp <> ProfLoadTemp Then UseProfLoadTemp = False

                ' The gas, fan and drum values from the dialog are stored and saved before the
                ' load range check below, so they stay saved even when that check rejects the
                ' load.
                DefGas = x.HomeGas
                DefFan = x.HomeFan
                DefDSpeed = x.HomeDSP

                ' A negative drum speed falls back to DefDSpeedStatic, the same fallback
                ' lblClearProf_Click applies.
                If DefDSpeed < 0 Then
                    DefDSpeed = DefDSpeedStatic
                End If


                AppS.GasValue = DefGas
                AppS.FanValue = DefFan
                AppS.DrumSpeedValue = DefDSpeed
                DefaultGasFan()
                AppS.UpdateSettings()

                ' Accepted load range is 35 to 270 inclusive: 34 or 271 ends the method with a
                ' warning and no roast command, while 35 and 270 continue.
                If x.HomeLoad > 270 Or x.HomeLoad < 35 Then
                    MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46886), MsgBoxStyle.Exclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46994))
                    Exit Sub
                End If

                ' When the chip is not at its main menu, the same command the stop paths use is
                ' sent first, followed by a 500 ms pause before the start command.
                If ChipState <> ChipProp.MainMenu Then
                    SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21552))
                    Thread.Sleep(500)
                End If

                ' The current load temperature is overwritten and saved only when the profile
                ' value is not in use; CInt rounds a fractional HomeLoad to the nearest integer.
                If UseProfLoadTemp = False Then
                    CurrLoadTemp = CInt(x.HomeLoad)
                    cmdLoadTemp.Text = Func.Deg(CurrLoadTemp, True, False, 0, False)
                    AppS.LoadTemp = CurrLoadTemp
                    AppS.UpdateSettings()
                    SetupTempControl()
                End If

                Currstate = ChipProp.StartingManualRoast
                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42554))
                SendData(CommandSent)
                Thread.Sleep(500)
                ' The dialog is disposed only on this path; the early exits above leave before
                ' reaching it.
                x.Dispose()

            Else
                If ChipState <> ChipProp.MainMenu Then
                    SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21552))
                    Thread.Sleep(500)
                End If

                ' NexuX is the load temperature shown in the confirmation: the profile value when
                ' UseProfLoadTemp is set, else CurrLoadTemp.
                Dim NexuX As Integer
                If UseProfLoadTemp Then
                    NexuX = ProfLoadTemp
                Else
                    NexuX = CurrLoadTemp
                End If

                If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(47056) & Func.Deg(NexuX, True, False, 2, False), MsgBoxStyle.YesNo + MsgBoxStyle.Question, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(24654)) = MsgBoxResult.Yes Then
                    Currstate = ChipProp.StartingManualRoast
                    ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42554))
                    SendData(CommandSent)
                    ' PauseR is set only on this plain manual start and is cleared at the entry of
                    ' the stop branch.
                    PauseR = True
                Else
                    ' Declining jumps past PrepareRoast, the caption change and the AutoTomanual
                    ' check, so the form stays idle.
                    GoTo exitg
                End If
            End If

            ' All three start paths that get this far share this setup, which also locks the
            ' navigation buttons for the whole roast.
            PrepareRoast()
            ResetGraph(False, False)
            cmdStart.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41350)


            cmdProfiles.Enabled = False
            cmdSettings.Enabled = False

            cmdMyAcount.Enabled = False
            EnableRoastFunc(False)

            ' EnableRoastFunc(False) also disables Start and 1st crack, so both are enabled again
            ' to allow stopping and marking the crack.
            cmdStart.Enabled = True
            cmd1stCrack.Enabled = True
            lblStatus2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(47278)
            Me.Refresh()
        ElseIf cmdStart.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(41350) Then
            ' PauseR is cleared before the stop confirmation, so it stays cleared even if the stop
            ' is then declined.
            PauseR = False

            frmTempSett.Close()
            frmTempProf.Close()
            frmTempSett1.Close()
            lblViewRules.Visible = False
            lblLoadbeansNow.Visible = False

            If Not isPhantom Then
                ' The confirmation is asked only when isPhantom is off; a No leaves the caption
                ' unchanged, so the roast keeps running.
                If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(47322), MsgBoxStyle.YesNo + MsgBoxStyle.Question, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(47434)) = MsgBoxResult.No Then GoTo exitg
            End If
            ' The dump temperature is the bean temperature at the stop, before the beans cool.
            CurrDumpTemp = Func.Deg(LastBeanTemp)

            DefaultGasFan()
            cmd1stCrack.Enabled = False
            cmd2ndCrack.Enabled = False
            cmd1stCrack.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40138)
            cmd2ndCrack.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40090)

            ' The stop action depends on Currstate: manual roast, auto run, hybrid, either
            ' preheat, or any other state.
            If Currstate = ChipProp.ManualRoast Then

                SetupTempControl()

                If Homebrew = False And isPhantom Then

                    Dim T As New frmEndRoast
                    If PromptSaveToroaster Then
                        T.ShowDialog()
                        ' A Choice of 0 from the dialog leaves at once, skipping the common tail,
                        ' so the running caption remains; a Choice forced to 0 without the dialog
                        ' falls through to the kill branch instead.
                        If T.Choice = 0 Then
                            Exit Sub
                        End If
                    Else
                        T.Choice = 0
                    End If
                    ' Here a stopping choice confirms the stop, so the dump temperature is read again.
                    CurrDumpTemp = Func.Deg(LastBeanTemp)


                    ' Choice 1 sends its own stop command and sets IsStopping, which routes the
                    ' tail to the third caption with navigation kept disabled.
                    If T.Choice = 1 Then
                        Currstate = ChipProp.Waiting

                        ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(47458))
                        SendData(CommandSent)
                        Roasting = False
                        If Not isPhantom Then
                            CurrDumpTemp = Func.Deg(LastBeanTemp)
                            cmdProfiles.Enabled = True
                            cmdEditProfile.Enabled = True
                            cmdMyAcount.Enabled = True
                        Else
                            IsStopping = True

                        End If

                    Else
                        cmdEditProfile.Enabled = True
                        Currstate = ChipProp.Waiting
                        Roasting = False
                        ' KillRoast is set on this branch and the plain manual branch but not on
                        ' the home-brew branch.
                        KillRoast = True
                        ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21552))
                        SendData(CommandSent)
                    End If

                    ' The profile is identified to the user by Func.IntToLetter(CurrProfile);
                    ' saving happens only on Yes.
                    If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(47466) & Func.IntToLetter(CurrProfile) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(47638), MsgBoxStyle.YesNo + MsgBoxStyle.Question, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40036)) _
                    = MsgBoxResult.Yes Then
                        SaveProfileSettings()
                    End If

                ElseIf Homebrew Then
                    cmdEditProfile.Enabled = True
                    Currstate = ChipProp.Waiting
                    Roasting = False
                    ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21552))
                    SendData(CommandSent)
                Else

                    cmdEditProfile.Enabled = True
                    Currstate = ChipProp.Waiting
                    Roasting = False
                    KillRoast = True
                    ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21552))
                    SendData(CommandSent)
                    If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(47646) & Func.IntToLetter(CurrProfile) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(47638), MsgBoxStyle.YesNo + MsgBoxStyle.Question, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40036)) = MsgBoxResult.Yes Then
                        SaveProfileSettings()
                    End If
                End If
            ElseIf Currstate = ChipProp.AutoRun Then

                Currstate = ChipProp.Waiting
                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21552))
                SendData(CommandSent)


                ' Answering Yes clears CurrAutoProf, so the next start press skips the auto-run
                ' path and takes the home-brew or manual path.
                If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(47824), MsgBoxStyle.YesNo + MsgBoxStyle.Question, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(48034)) = MsgBoxResult.Yes Then


                    CurrAutoProf = 0
                    Currstate = ChipProp.Waiting
                    UseDef = False
                    proftempControl = False
                    SetupTempControl()
                End If
            ElseIf Currstate = ChipProp.HybridMode Then
                ' Hybrid mode is stopped unconditionally after an information message; roast
                ' functions are disabled except Start and profile editing.
                MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(48064) & Func.IntToLetter(CurrProfile) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(48136), MsgBoxStyle.Information, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(48244))
                Roasting = False
                Currstate = ChipProp.Waiting
                EnableRoastFunc(False)
                cmdStart.Enabled = True
                cmdEditProfile.Enabled = True
                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21552))
                SendData(CommandSent)
            ElseIf Currstate = ChipProp.AutoPreHeat Or Currstate = ChipProp.ManualPreHeat Then
                Currstate = ChipProp.Waiting
                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21552))
                SendData(CommandSent)
            Else
                EnableRoastFunc(False)
                cmdStart.Enabled = True
                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21552))
                SendData(CommandSent)
            End If

            Roasting = False
            ' IsStopping is true only after end-roast Choice 1; both outcomes re-enable tmrRoast
            ' but only the normal one re-enables navigation and restores the idle caption.
            If IsStopping = False Then
                Currstate = ChipProp.Waiting
                lblStatus2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(48288)
                cmdProfiles.Enabled = True
                cmdSettings.Enabled = True

                cmdMyAcount.Enabled = True
                cmdStart.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40160)
                tmrRoast.Enabled = True
            Else
                Currstate = ChipProp.Waiting
                lblStatus2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(48320)
                cmdProfiles.Enabled = False
                cmdSettings.Enabled = False

                cmdMyAcount.Enabled = False
                cmdStart.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1790)
                tmrRoast.Enabled = True
            End If

        ElseIf cmdStart.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1790) Then
            ' Yes clears the cool-down flags, sets ForceStop and sends a final command; No
            ' restores the idle caption and buttons without sending anything.
            If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(48392), MsgBoxStyle.YesNo + MsgBoxStyle.Question, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(48694)) = MsgBoxResult.Yes Then
                CoolDownActive = False
                CoolDownPending = False
                cmdSettings.Enabled = True
                cmdProfiles.Enabled = True

                cmdMyAcount.Enabled = True
                Currstate = ChipProp.Waiting
                lblStatus2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(48752)
                ForceStop = True


                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(48788))
                SendData(CommandSent)
                cmdProfiles.Enabled = True
                cmdSettings.Enabled = True

                cmdMyAcount.Enabled = True
                cmdStart.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40160)
                tmrRoast.Enabled = True
            Else
                cmdStart.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40160)
                cmdProfiles.Enabled = True
                cmdSettings.Enabled = True

                cmdMyAcount.Enabled = True
            End If
        End If

        ' Runs after every branch that reaches the end, but not after an Exit Sub or a jump to
        ' exitg.
        If AutoTomanual Then
            cmdEditProfile.Enabled = False
        End If

exitg:


    End Sub
    Private Sub lblClearProf_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblClearProf.Click
        ' On Error Resume Next makes a failing step be skipped and the next one run, so a partial
        ' reset can go unreported.
        On Error Resume Next
        ' The reset is refused while the chip reports either preheat, a manual roast or an auto
        ' run; in any other state Currstate is forced to Waiting.
        If ChipState <> ChipProp.AutoPreHeat And ChipState <> ChipProp.ManualPreHeat And ChipState <> ChipProp.ManualRoast And ChipState <> ChipProp.AutoRun Then
            Currstate = ChipProp.Waiting
            UseProfLoadTemp = False
            proftempControl = False


            ' Settings are reloaded first so the gas, fan and drum defaults come from the stored
            ' values rather than the last dialog.
            AppS.Refresh()
            DefGas = AppS.GasValue
            DefFan = AppS.FanValue
            DefDSpeed = AppS.DrumSpeedValue

            If DefDSpeed < 0 Then
                DefDSpeed = DefDSpeedStatic
            End If

            UpdateLoadTemp()
            proflmgr(False)
            ProfCompare.Clear()
            ' AdvRoastProfNum of -1 and an emptied ProfCompare leave no profile selected before
            ' the temperature control is rebuilt.
            AdvRoastProfNum = -1
            SetupTempControl()

        Else
            MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(48796), MsgBoxStyle.Exclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(48950))
        End If
    End Sub
End Class
