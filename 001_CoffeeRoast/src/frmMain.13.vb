' Applies temperature-range heating rules on each tick of tmrTempControl during a manual roast.
' Rules are checked in list order, and the first enabled rule whose range holds the bean
' temperature ends the scan. Once that rule's entry count reaches its Instances value, any gas,
' fan or drum-speed setting that differs from it is changed. On a non-homebrew roaster the change
' goes out as a "!3" serial command; on homebrew the three trackbars are set directly. The *11
' fields hold the rule being examined, while cinst11 and binst11 carry entry counting from one
' tick to the next.
Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' AutoFanval and AutoDspeedval store the fan and drum speed the active rule wants, set
    ''' together with DoFanAftergas or DoDspeedAfterFan whenever a gas, fan or drum change is made.
    ''' </summary>
    Public AutoFanval, AutoDspeedval As Integer
    Public TempControl, TempDelay As Integer
    ''' <summary>
    ''' Use11 through DSpeed11 are overwritten for each rule on each tick; cinst11 is never reset in
    ''' this handler, so it counts range entries across all rules.
    ''' </summary>
    Public Use11, Min11, Max11, Gas11, Fan11, Ignore11, cinst11, DSpeed11 As Integer
    Public binst11 As Boolean

    Private Sub RuleControl_Tick() Handles tmrTempControl.Tick
        On Error Resume Next
        ' Rules are inactive unless temp control is on, the chip is in manual roast and at least
        ' one rule exists; the status labels are cleared so no stale rule text remains.
        If (TempControl = 0 Or Currstate <> ChipProp.ManualRoast Or Rules.Count = 0) Then
            lblTempcontrol.Text = ""
            lblStopRules.Visible = False
            Exit Sub
        End If
        ' Rules stay idle until Itr reaches TempDelay. The label shows the difference, for
        ' example 30 - 12 shows 18.
        If (TempDelay > Itr) Then
            lblTempcontrol.Text = "Delay on Temp Control for " & TempDelay - Itr
            lblStopRules.Visible = False
            RunningRule = False
            Exit Sub
        ElseIf Not Roasting Or Not ControlReady Then
            lblTempcontrol.Text = "Roast To Heat Rules "
            RunningRule = False
            Exit Sub
        ElseIf PauseTemp Then
            lblTempcontrol.Text = "Roast To Heat Rules "
            RunningRule = False
            Exit Sub
        Else
            lblStopRules.Visible = True
            lblTempcontrol.Text = ""
            lblTempcontrol.Text = "Active Heating Rule #"
            Dim lTemp As Integer = BeanTempval
            Dim RN As String = "Active Heating Rule #"
            Dim Ran As Boolean = False
            Dim wasInRange As Boolean = binst11
            For T = 0 To Rules.Count - 1
                lTemp = BeanTempval
                RN = "Active Heating Rule #"
                Ran = False

                Use11 = Rules.Item(T).isEnabled
                Min11 = Rules.Item(T).FromTemp
                Max11 = Rules(T).ToTemp
                Gas11 = Rules(T).Gas
                Fan11 = Rules(T).Fan
                DSpeed11 = Rules(T).DrumSpeed
                Ignore11 = Rules(T).Instances
                If Use11 = 1 Then
                    ' Ranges are half-open: Min 180 and Max 200 match 180 through 199, so a
                    ' temperature of 200 falls to a later rule.
                    If lTemp >= Min11 And lTemp < Max11 Then
                        ' RuleChangeInt keeps the index of the last matching rule, so the notice
                        ' sound plays only when a different rule takes over.
                        If RuleChangeInt <> T Then
                            PlayNotice()
                            RuleChangeInt = T
                        End If
                        ' binst11 is shared by all rules and is cleared whenever an enabled rule
                        ' is out of range, so the entry is judged by its value at the start of the
                        ' tick (wasInRange). cinst11 rises once per entry into a range, not once
                        ' per tick.
                        If wasInRange = False Then
                            cinst11 = cinst11 + 1
                        End If
                        binst11 = True
                        ' Example: with cinst11 at 0 and Instances 2, the first entry shows
                        ' "Waiting for 1 of 2", and the next entry into any range applies the
                        ' rule.
                        If cinst11 >= Ignore11 Then
                            Ran = True
                            lblTempcontrol.Text = RN & (T + 1) & " ,Instance " & Func.Deg(CDbl(Min11.ToString()), True, False, 2, False) & " of " & Func.Deg(CDbl(Max11.ToString()), True, False, 2, False)

                            'changes go here
                            If tbGas.Value <> Gas11 Then
                                AutoFanval = Fan11
                                DoFanAftergas = True
                                If Homebrew = False Then
                                    ConfigTimeOut("!3G" & Func.PadInteger(Gas11) & vbCr)
                                    SendData(CommandSent)
                                    Exit For
                                Else
                                    tbGas.Value = Gas11
                                    tbFan.Value = Fan11
                                    tbDrumSpeed.Value = DSpeed11
                                End If

                            End If
                            If tbFan.Value <> Fan11 Then
                                AutoFanval = Fan11
                                DoFanAftergas = True
                                If Homebrew = False Then
                                    ConfigTimeOut("!3H" & Func.PadInteger(Fan11) & vbCr)
                                    SendData(CommandSent)
                                Else
                                    tbGas.Value = Gas11
                                    tbFan.Value = Fan11
                                    tbDrumSpeed.Value = DSpeed11
                                End If
                            End If
                            If tbDrumSpeed.Value <> DSpeed11 Then
                                AutoDspeedval = DSpeed11
                                DoDspeedAfterFan = True
                                ' The drum-speed command is sent only to a non-homebrew Phantom;
                                ' every other case sets the trackbars directly.
                                If Homebrew = False And isPhantom = True Then
                                    ConfigTimeOut("!3Y" & Func.PadInteger(DSpeed11) & vbCr)
                                    SendData(CommandSent)
                                    Exit For
                                Else
                                    tbGas.Value = Gas11
                                    tbFan.Value = Fan11
                                    tbDrumSpeed.Value = DSpeed11
                                End If
                            End If
                            Exit For
                        Else
                            Ran = True
                            lblTempcontrol.Text = "Active Heating Rule #" & (T + 1) & " Waiting for " & cinst11 & " of " & Ignore11
                            Exit For
                        End If
                    Else
                        binst11 = False
                    End If
                End If
            Next
            ' Ran stays False when no enabled rule matched, so the rule window is given -1 instead
            ' of a rule index.
            If Ran = False Then
                lblTempcontrol.Text = "Searching for Temp Range..."
                UpdateRuleWindow(-1)
            Else
                UpdateRuleWindow(RuleChangeInt)
            End If
            Ran = False
        End If


    End Sub
End Class
