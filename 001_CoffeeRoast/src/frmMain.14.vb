' Runs up to ten bean-temperature rules on each call. Each rule has an enable flag (UseN), a
' half-open range [MinN, MaxN) and gas and fan targets (GasN, FanN), and pushes its targets to the
' roaster either as a command string through SendData or, when Homebrew is True, by setting the
' tbGas and tbFan sliders. Without a profile, every matching rule acts at once after a start delay
' of Itr against TempDelay; with a profile, a rule acts only after the reading has entered its
' range IgnoreN times. Both paths share RuleChangeInt, so PlayNotice sounds only on a change of
' rule, and both finish through UpdateRuleWindow.
Imports CDat.CFunctions
Partial Public Class frmMain
    Inherits Form


    ''' <summary>
    ''' Produces no return value; all results are side effects on lblTempcontrol, lblStopRules, the
    ''' sliders, commands passed to SendData and form fields. Because RuleChangeInt, binstN, cinstN,
    ''' AutoFanval and DoFanAftergas live outside the method, each call builds on the state the
    ''' previous call left, so the method is meant to be called over and over as readings arrive.
    ''' </summary>
    Private Sub ProcessTempRules()
        'Temp Control
        'Check to see if we are running a profile.
        If proftempControl = False Then
            'No Profile
            'Check to see if we are roasting and have temp control on
            If TempControl = 0 Or Currstate <> ChipProp.ManualRoast Then
                'If Not then get out
                lblTempcontrol.Text = ""
                ' This branch is taken when TempControl is 0 or the state is anything other than
                ' ChipProp.ManualRoast. Only the two labels change. RuleChangeInt keeps its last
                ' value, so if the same rule is the first one hit after control resumes,
                ' PlayNotice does not sound again.
                lblStopRules.Visible = False
                Exit Sub
            Else
                ' Start gate: rules run only once Itr has reached TempDelay. For example, with
                ' TempDelay 30 a call at Itr 29 goes to the waiting branch and shows a countdown
                ' of 1, and the call at Itr 30 evaluates the rules.
                If TempDelay <= Itr Then

                    ' Both Roasting and ControlReady must be True. If either is False, the label
                    ' shows the fixed text from chvnEBfCZS(15696), the same text used when paused,
                    ' and RunningRule is cleared, with no rule evaluated and no slider or command
                    ' touched.
                    If Roasting = False Or ControlReady = False Then
                        lblTempcontrol.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15696)
                        RunningRule = False
                        Exit Sub
                    End If

                    'Roasting so run temp rules
                    Dim tmp As Integer = BeanTempval
                    ' tmp takes one reading of BeanTempval, so all ten rules below compare against
                    ' the same value in this pass. strTmpRule is the common prefix of two texts,
                    ' each followed by " : ", and each matching rule appends its own text and
                    ' range to it.
                    Dim strTmpRule = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(782) & " : " & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(9) & " : "
                    Dim modified As Boolean = False
                    ' The pause check sits before any label or rule work, so a paused pass leaves
                    ' RuleChangeInt, the sliders and AutoFanval exactly as they were.
                    If PauseTemp = True Then
                        lblTempcontrol.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15696)
                        RunningRule = False
                        Exit Sub
                    End If


                    ' The stop-rules label is shown only on passes that actually reach rule
                    ' evaluation; the delay, pause and not-roasting exits all hide it or leave it
                    ' alone.
                    lblStopRules.Visible = True

                    lblTempcontrol.Text = ""
                    modified = False

                    ' This text holds only until a matching rule overwrites the label; if no rule
                    ' matches, the label is blanked after the rules and this text does not remain.
                    lblTempcontrol.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15664)
                    'Rule 1
                    If Use1 = 1 Then
                        ' The range is half-open: Min1 counts and Max1 does not. With Min1 150 and
                        ' Max1 180, readings 150 and 179 match but 180 does not, so a next rule
                        ' starting at 180 takes over with neither a gap nor an overlap. A rule
                        ' whose Min is not below its Max never matches.
                        If tmp >= Min1 And tmp < Max1 Then
                            ' RuleChangeInt remembers the last rule entered across calls, so the
                            ' notice sounds once on entry and not on every pass. For example, with
                            ' RuleChangeInt 0 the first pass in range plays the notice and sets 1,
                            ' and later passes still in range stay quiet.
                            If RuleChangeInt <> 1 Then
                                PlayNotice()
                                RuleChangeInt = 1
                            End If
                            ' The label shows the prefix, this rule's own text from
                            ' chvnEBfCZS(9743), then Min1 and Max1, each passed through Deg with
                            ' True and 2 and joined by the separator text chvnEBfCZS(23602).
                            lblTempcontrol.Text = strTmpRule & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(9743) & Deg(Min1.ToString, True, , 2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23602) & Deg(Max1.ToString, True, , 2)
                            modified = True


                            ' AutoFanval and DoFanAftergas are set on every pass in which the rule
                            ' matches, even when the sliders already hold the targets and no
                            ' command goes out below.
                            AutoFanval = Fan1
                            DoFanAftergas = True
                            ' A command goes out only while a slider differs from the rule's
                            ' targets, so a rule that has been reached sends nothing on later
                            ' passes. For example, tbGas 5 equal to Gas1 5 but tbFan 3 against
                            ' Fan1 4 still sends, because a fan mismatch alone triggers it.
                            If tbGas.Value <> Gas1 Or tbFan.Value <> Fan1 Then
                                AutoFanval = Fan1
                                DoFanAftergas = True
                                If Homebrew = False Then
                                    ' Only the gas target, PadInteger(Gas1) between two fixed
                                    ' texts, goes into the command; the fan target is left in
                                    ' AutoFanval with DoFanAftergas raised. Rule 1 hands the
                                    ' string to ConfigTimeOut and then sends CommandSent, so what
                                    ' goes out depends on what ConfigTimeOut leaves in
                                    ' CommandSent. Rules 2 to 10 pass their string straight to
                                    ' SendData.
                                    ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(11288) & PadInteger(Gas1) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                    SendData(CommandSent)
                                Else
                                    ' With Homebrew set, no command is built and both sliders are
                                    ' set directly, so on the next pass the comparison above finds
                                    ' them equal and nothing repeats.
                                    tbGas.Value = Gas1
                                    tbFan.Value = Fan1
                                End If

                            End If

                        End If
                    End If
                    'Rule 2
                    If Use2 = 1 Then
                        ' Each rule is tested on its own, not as an else-if chain. If rule 2's
                        ' range overlaps rule 1's, both act in the same pass and rule 2's text and
                        ' number are what remain. RuleChangeInt then swaps between 1 and 2 on each
                        ' pass, so PlayNotice sounds twice per pass.
                        If tmp >= Min2 And tmp < Max2 Then
                            If RuleChangeInt <> 2 Then
                                PlayNotice()
                                RuleChangeInt = 2
                            End If
                            ' Same layout as rule 1's label, with rule 2's own text taken from
                            ' chvnEBfCZS(9938).
                            lblTempcontrol.Text = strTmpRule & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(9938) & Deg(Min2.ToString, True, , 2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23602) & Deg(Max2.ToString, True, , 2)
                            modified = True

                            AutoFanval = Fan2
                            DoFanAftergas = True
                            ' Rule 2's command carries Gas2 only, like rule 1's; the fan target
                            ' again travels through AutoFanval and DoFanAftergas.
                            If tbGas.Value <> Gas2 Or tbFan.Value <> Fan2 Then
                                AutoFanval = Fan2
                                DoFanAftergas = True
                                If Homebrew = False Then
                                    ' The built string is sent directly here, without going
                                    ' through ConfigTimeOut and CommandSent.
                                    SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(11288) & PadInteger(Gas2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                Else
                                    tbGas.Value = Gas2
                                    tbFan.Value = Fan2
                                End If

                            End If

                        End If
                    End If
                    'Rule 3
                    If Use3 = 1 Then
                        ' Rule 3 uses the same half-open test. With Min3 180 and Max3 200, a
                        ' reading of 199 matches and 200 falls through to whichever rule starts at
                        ' 200.
                        If tmp >= Min3 And tmp < Max3 Then
                            ' Entering rule 3 from rule 2, RuleChangeInt moves from 2 to 3 and the
                            ' notice sounds once.
                            If RuleChangeInt <> 3 Then
                                PlayNotice()
                                RuleChangeInt = 3
                            End If
                            lblTempcontrol.Text = strTmpRule & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(9948) & Deg(Min3.ToString, True, , 2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23602) & Deg(Max3.ToString, True, , 2)
                            modified = True

                            AutoFanval = Fan3
                            DoFanAftergas = True
                            ' A mismatch in either slider triggers a send. When Homebrew is False
                            ' the sliders are not changed here, so the send repeats on each pass
                            ' until both sliders read Gas3 and Fan3.
                            If tbGas.Value <> Gas3 Or tbFan.Value <> Fan3 Then
                                AutoFanval = Fan3
                                DoFanAftergas = True
                                If Homebrew = False Then
                                    SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(11288) & PadInteger(Gas3) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                Else
                                    tbGas.Value = Gas3
                                    tbFan.Value = Fan3
                                End If

                            End If


                        End If
                    End If
                    'Rule 4
                    If Use4 = 1 Then
                        ' Rule 4 is evaluated after rules 1 to 3, so in any overlap its label and
                        ' number replace theirs for the rest of the pass.
                        If tmp >= Min4 And tmp < Max4 Then
                            If RuleChangeInt <> 4 Then
                                PlayNotice()
                                RuleChangeInt = 4
                            End If
                            lblTempcontrol.Text = strTmpRule & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(9958) & Deg(Min4.ToString, True, , 2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23602) & Deg(Max4.ToString, True, , 2)
                            modified = True
                            AutoFanval = Fan4
                            DoFanAftergas = True
                            ' Commands from earlier matching rules in this pass have already gone
                            ' out before this comparison runs, so overlapping rules can each send
                            ' in one pass.
                            If tbGas.Value <> Gas4 Or tbFan.Value <> Fan4 Then
                                AutoFanval = Fan4
                                DoFanAftergas = True
                                If Homebrew = False Then
                                    SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(11288) & PadInteger(Gas4) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                Else
                                    tbGas.Value = Gas4
                                    tbFan.Value = Fan4
                                End If

                            End If


                        End If
                    End If
                    'Rule 5
                    If Use5 = 1 Then
                        ' Rule 5 follows the same pattern; it acts only when Use5 is exactly 1, so
                        ' any other value disables it.
                        If tmp >= Min5 And tmp < Max5 Then
                            If RuleChangeInt <> 5 Then
                                PlayNotice()
                                RuleChangeInt = 5
                            End If
                            lblTempcontrol.Text = strTmpRule & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(9968) & Deg(Min5.ToString, True, , 2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23602) & Deg(Max5.ToString, True, , 2)
                            modified = True
                            AutoFanval = Fan5
                            DoFanAftergas = True
                            ' Gas5 is the value sent; Fan5 reaches the roaster only through
                            ' AutoFanval and DoFanAftergas, or through tbFan when Homebrew is set.
                            If tbGas.Value <> Gas5 Or tbFan.Value <> Fan5 Then
                                AutoFanval = Fan5
                                DoFanAftergas = True
                                If Homebrew = False Then
                                    SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(11288) & PadInteger(Gas5) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                Else
                                    tbGas.Value = Gas5
                                    tbFan.Value = Fan5
                                End If

                            End If


                        End If
                    End If
                    'Rule 6
                    If Use6 = 1 Then
                        ' Rule 6 follows the same pattern; readings equal to Max6 fall outside it.
                        If tmp >= Min6 And tmp < Max6 Then
                            If RuleChangeInt <> 6 Then
                                PlayNotice()
                                RuleChangeInt = 6
                            End If
                            lblTempcontrol.Text = strTmpRule & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(9978) & Deg(Min6.ToString, True, , 2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23602) & Deg(Max6.ToString, True, , 2)
                            modified = True
                            AutoFanval = Fan6
                            DoFanAftergas = True
                            ' The comparison uses Or with plain integer values, so both sides are
                            ' always evaluated.
                            If tbGas.Value <> Gas6 Or tbFan.Value <> Fan6 Then
                                AutoFanval = Fan6
                                DoFanAftergas = True
                                If Homebrew = False Then
                                    SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(11288) & PadInteger(Gas6) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                Else
                                    tbGas.Value = Gas6
                                    tbFan.Value = Fan6
                                End If

                            End If


                        End If
                    End If
                    'Rule 7
                    If Use7 = 1 Then
                        ' Rule 7 follows the same pattern, with its label text from
                        ' chvnEBfCZS(9988).
                        If tmp >= Min7 And tmp < Max7 Then
                            If RuleChangeInt <> 7 Then
                                PlayNotice()
                                RuleChangeInt = 7
                            End If
                            lblTempcontrol.Text = strTmpRule & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(9988) & Deg(Min7.ToString, True, , 2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23602) & Deg(Max7.ToString, True, , 2)
                            modified = True
                            AutoFanval = Fan7
                            DoFanAftergas = True
                            ' Once both sliders equal Gas7 and Fan7, later passes in this range
                            ' only refresh the label and the fan fields.
                            If tbGas.Value <> Gas7 Or tbFan.Value <> Fan7 Then
                                AutoFanval = Fan7
                                DoFanAftergas = True
                                If Homebrew = False Then
                                    SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(11288) & PadInteger(Gas7) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                Else
                                    tbGas.Value = Gas7
                                    tbFan.Value = Fan7
                                End If

                            End If


                        End If
                    End If
                    'Rule 8
                    If Use8 = 1 Then
                        ' Rule 8 follows the same pattern and builds its label from
                        ' chvnEBfCZS(9743).
                        If tmp >= Min8 And tmp < Max8 Then
                            If RuleChangeInt <> 8 Then
                                PlayNotice()
                                RuleChangeInt = 8
                            End If
                            lblTempcontrol.Text = strTmpRule & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(9743) & Deg(Min8.ToString, True, , 2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23602) & Deg(Max8.ToString, True, , 2)
                            modified = True
                            AutoFanval = Fan8
                            DoFanAftergas = True
                            ' As in rules 2 to 10, the gas command is passed straight to SendData.
                            If tbGas.Value <> Gas8 Or tbFan.Value <> Fan8 Then
                                AutoFanval = Fan8
                                DoFanAftergas = True
                                If Homebrew = False Then
                                    SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(11288) & PadInteger(Gas8) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                Else
                                    tbGas.Value = Gas8
                                    tbFan.Value = Fan8
                                End If

                            End If

                        End If
                    End If
                    'Rule 9
                    If Use9 = 1 Then
                        ' Rule 9 follows the same pattern, with its label text from
                        ' chvnEBfCZS(9998).
                        If tmp >= Min9 And tmp < Max9 Then
                            If RuleChangeInt <> 9 Then
                                PlayNotice()
                                RuleChangeInt = 9
                            End If
                            lblTempcontrol.Text = strTmpRule & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(9998) & Deg(Min9.ToString, True, , 2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23602) & Deg(Max9.ToString, True, , 2)
                            modified = True
                            AutoFanval = Fan9
                            DoFanAftergas = True
                            ' A Homebrew change made here is seen by rule 10's comparison later in
                            ' the same pass, because the slider values are read fresh each time.
                            If tbGas.Value <> Gas9 Or tbFan.Value <> Fan9 Then
                                AutoFanval = Fan9
                                DoFanAftergas = True
                                If Homebrew = False Then
                                    SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(11288) & PadInteger(Gas9) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                Else
                                    tbGas.Value = Gas9
                                    tbFan.Value = Fan9
                                End If

                            End If


                        End If
                    End If
                    'Rule 10
                    If Use10 = 1 Then
                        ' Rule 10 is tested last, so whenever it matches, its text ends up in the
                        ' label and 10 is what UpdateRuleWindow receives.
                        If tmp >= Min10 And tmp < Max10 Then
                            If RuleChangeInt <> 10 Then
                                PlayNotice()
                                RuleChangeInt = 10
                            End If
                            lblTempcontrol.Text = strTmpRule & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(9999) & Deg(Min10.ToString, True, , 2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23602) & Deg(Max10.ToString, True, , 2)
                            modified = True
                            AutoFanval = Fan10
                            DoFanAftergas = True
                            ' Same send-on-difference test as the other rules, using Gas10 and
                            ' Fan10.
                            If tbGas.Value <> Gas10 Or tbFan.Value <> Fan10 Then
                                AutoFanval = Fan10
                                DoFanAftergas = True
                                If Homebrew = False Then
                                    SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(11288) & PadInteger(Gas10) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                Else
                                    tbGas.Value = Gas10
                                    tbFan.Value = Fan10
                                End If

                            End If

                        End If
                    End If
                    ' modified tells whether any enabled rule matched this pass. With no match,
                    ' the label is blanked and UpdateRuleWindow gets -1. Otherwise it gets
                    ' RuleChangeInt, the last rule matched. RuleChangeInt itself is not reset on a
                    ' no-match pass.
                    If modified = False Then
                        lblTempcontrol.Text = ""
                        UpdateRuleWindow(-1)
                    Else
                        UpdateRuleWindow(RuleChangeInt)
                    End If

                Else
                    'Wait for temperture control to stabilise
                    lblTempcontrol.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4790) & " " & CStr(TempDelay - Itr)
                    ' While waiting, the stop label is hidden and RunningRule cleared, and no
                    ' rule, counter or slider is touched.
                    lblStopRules.Visible = False
                    RunningRule = False
                End If
            End If
        Else
            'Process with profile running
            Static laste As Integer = 0

            ' This exit needs both conditions: Roasting is False and the state is not
            ' ChipProp.ManualRoast. In ManualRoast the profile rules run even when Roasting is
            ' False. No TempDelay wait applies on this path.
            If Roasting = False And Currstate <> ChipProp.ManualRoast Then
                lblStopRules.Visible = False
                lblTempcontrol.Text = ""
                Exit Sub
            End If
            ' Pausing skips every rule, so no range entry is counted. The binstN flags keep their
            ' values, so staying in a range across a pause does not count as a new entry.
            If PauseTemp = True Then
                lblTempcontrol.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15696)
                RunningRule = False
                Exit Sub
            End If

            ' This text is replaced by an empty string before any rule runs, so the label ends up
            ' blank unless a rule writes to it or the closing no-match text is applied.
            lblTempcontrol.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(5282)
            ' The same prefix as the path without a profile, except that it ends in a single space
            ' rather than " : ".
            Dim strTmpRule = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(782) & " : " & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(9) & " "
            Dim modified As Boolean = False
            ' e takes one reading of BeanTempval, so all ten profile rules test the same value.
            Dim e As Integer = BeanTempval
            lblStopRules.Visible = True

            lblTempcontrol.Text = ""

            modified = False

            'Rule 1
            If Use1 = 1 Then
                ' Same half-open range test as the path without a profile: Min1 is included and
                ' Max1 is excluded.
                If e >= Min1 And e < Max1 Then
                    ' The notice is handled before the ignore count is checked, so it sounds on
                    ' the first pass of an entry even when that entry is still being ignored.
                    If RuleChangeInt <> 1 Then
                        PlayNotice()
                        RuleChangeInt = 1
                    End If
                    ' binst1 marks that the reading is inside the range. cinst1 rises only on the
                    ' pass where binst1 goes from False to True, so staying in range counts once.
                    ' For readings 150, 160, 190, 155 against [150,180), the count becomes 1 at
                    ' 150, stays 1 at 160, resets its flag at 190 and becomes 2 at 155.
                    If binst1 = False Then
                        binst1 = True
                        cinst1 = cinst1 + 1
                    End If
                    ' The rule acts only once the entry count reaches Ignore1. With Ignore1 3, the
                    ' first two entries show the counter text and the third and later entries act.
                    ' With Ignore1 0 or 1 it acts on the first entry. Nothing in this method
                    ' resets cinst1, so counts keep growing across calls.
                    If cinst1 >= Ignore1 Then
                        modified = True
                        lblTempcontrol.Text = strTmpRule & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(9743) & Deg(Min1.ToString, True, , 2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23602) & Deg(Max1.ToString, True, , 2)

                        ' Gas is handled before fan. When Homebrew is False, the gas command is
                        ' sent and control jumps to RulesDone, ending the pass: the fan step and
                        ' rules 2 to 10 are skipped, including their entry counting and flag
                        ' resets. The fan step runs on a later pass, once tbGas.Value equals Gas1.
                        If tbGas.Value <> Gas1 Then
                            AutoFanval = Fan1
                            DoFanAftergas = True
                            If Homebrew = False Then
                                SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(11288) & PadInteger(Gas1) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                GoTo RulesDone
                            Else
                                ' Homebrew sets both sliders, so the fan comparison just below
                                ' finds tbFan equal to Fan1 and does nothing more.
                                tbGas.Value = Gas1
                                tbFan.Value = Fan1
                            End If

                        End If
                        ' The fan command has its own prefix, chvnEBfCZS(4000), around
                        ' PadInteger(Fan1). It goes through ConfigTimeOut and then CommandSent.
                        ' There is no jump here, so later rules still run and may send in the same
                        ' pass.
                        If tbFan.Value <> Fan1 Then
                            AutoFanval = Fan1
                            DoFanAftergas = True
                            If Homebrew = False Then
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4000) & PadInteger(Fan1) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                SendData(CommandSent)
                            Else
                                tbGas.Value = Gas1
                                tbFan.Value = Fan1
                            End If

                        End If
                    Else
                        ' An ignored entry still sets modified, so UpdateRuleWindow receives this
                        ' rule's number. The label shows chvnEBfCZS(15704), the current count, a
                        ' separator and Ignore1, for example 1 and 3 on the first of three
                        ' required entries.
                        modified = True
                        lblTempcontrol.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15704) & CStr(cinst1) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23576) & CStr(Ignore1)

                    End If

                Else
                    ' The in-range flag is cleared only while Use1 is 1. If the rule is disabled
                    ' while the reading is inside the range, binst1 stays True, and re-enabling it
                    ' there does not add an entry.
                    binst1 = False
                End If
            End If
            'Rule 2
            If Use2 = 1 Then
                ' Rule 2 keeps its own flag and count, binst2 and cinst2, so entries into rule 1's
                ' range never count toward Ignore2.
                If e >= Min2 And e < Max2 Then
                    If RuleChangeInt <> 2 Then
                        PlayNotice()
                        RuleChangeInt = 2
                    End If
                    If binst2 = False Then
                        binst2 = True
                        cinst2 = cinst2 + 1
                    End If
                    ' With Ignore2 2, the first entry into [Min2, Max2) is only reported and the
                    ' second entry acts.
                    If cinst2 >= Ignore2 Then
                        modified = True
                        lblTempcontrol.Text = strTmpRule & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(9938) & Deg(Min2.ToString, True, , 2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23602) & Deg(Max2.ToString, True, , 2)

                        ' A gas mismatch here jumps past rules 3 to 10 for this pass, so no entry
                        ' into their ranges is counted on this pass.
                        If tbGas.Value <> Gas2 Then
                            AutoFanval = Fan2
                            DoFanAftergas = True
                            If Homebrew = False Then
                                SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(11288) & PadInteger(Gas2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                GoTo RulesDone
                            Else
                                tbGas.Value = Gas2
                                tbFan.Value = Fan2
                            End If

                        End If
                        ' The fan step only runs once tbGas already equals Gas2, or after Homebrew
                        ' has set both sliders.
                        If tbFan.Value <> Fan2 Then
                            AutoFanval = Fan2
                            DoFanAftergas = True
                            If Homebrew = False Then
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4000) & PadInteger(Fan2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                SendData(CommandSent)
                            Else
                                tbGas.Value = Gas2
                                tbFan.Value = Fan2
                            End If

                        End If
                    Else
                        modified = True
                        ' The counting text for rule 2 starts with chvnEBfCZS(15768); the count
                        ' and Ignore2 follow as for rule 1.
                        lblTempcontrol.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15768) & CStr(cinst2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23576) & CStr(Ignore2)

                    End If

                Else
                    ' Leaving the range re-arms rule 2, so the next entry adds one to cinst2.
                    binst2 = False
                End If
            End If
            'Rule 3
            If Use3 = 1 Then
                ' Rule 3 uses the same enter, count, then act sequence as rules 1 and 2.
                If e >= Min3 And e < Max3 Then
                    If RuleChangeInt <> 3 Then
                        PlayNotice()
                        RuleChangeInt = 3
                    End If
                    If binst3 = False Then
                        binst3 = True
                        cinst3 = cinst3 + 1
                    End If
                    ' The check uses greater-or-equal, so a count already past Ignore3 still acts
                    ' on every later entry.
                    If cinst3 >= Ignore3 Then
                        modified = True
                        lblTempcontrol.Text = strTmpRule & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(9948) & Deg(Min3.ToString, True, , 2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23602) & Deg(Max3.ToString, True, , 2)

                        ' The gas step runs first; a send here ends the pass at RulesDone.
                        If tbGas.Value <> Gas3 Then
                            AutoFanval = Fan3
                            DoFanAftergas = True
                            If Homebrew = False Then
                                SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(11288) & PadInteger(Gas3) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                GoTo RulesDone
                            Else
                                tbGas.Value = Gas3
                                tbFan.Value = Fan3
                            End If

                        End If
                        ' The fan command for rule 3 carries Fan3 through ConfigTimeOut and
                        ' CommandSent.
                        If tbFan.Value <> Fan3 Then
                            AutoFanval = Fan3
                            DoFanAftergas = True
                            If Homebrew = False Then
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4000) & PadInteger(Fan3) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                SendData(CommandSent)
                            Else
                                tbGas.Value = Gas3
                                tbFan.Value = Fan3
                            End If

                        End If
                    Else
                        modified = True
                        ' The counting text for rule 3 starts with chvnEBfCZS(15772).
                        lblTempcontrol.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15772) & CStr(cinst3) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23576) & CStr(Ignore3)

                    End If

                Else
                    binst3 = False
                End If
            End If
            'Rule 4
            If Use4 = 1 Then
                ' Rule 4 uses the same pattern; because rules are tested in order, a gas send from
                ' rules 1 to 3 earlier in this pass keeps rule 4 from being reached at all.
                If e >= Min4 And e < Max4 Then
                    If RuleChangeInt <> 4 Then
                        PlayNotice()
                        RuleChangeInt = 4
                    End If
                    ' One count per entry: ten passes spent inside [Min4, Max4) add exactly one to
                    ' cinst4.
                    If binst4 = False Then
                        binst4 = True
                        cinst4 = cinst4 + 1
                    End If
                    If cinst4 >= Ignore4 Then

                        modified = True
                        lblTempcontrol.Text = strTmpRule & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(9958) & Deg(Min4.ToString, True, , 2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23602) & Deg(Max4.ToString, True, , 2)

                        ' If tbGas.Value differs from Gas4, the pass ends after this send, whether
                        ' or not the fan also differs.
                        If tbGas.Value <> Gas4 Then
                            AutoFanval = Fan4
                            DoFanAftergas = True
                            If Homebrew = False Then
                                SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(11288) & PadInteger(Gas4) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                GoTo RulesDone
                            Else
                                tbGas.Value = Gas4
                                tbFan.Value = Fan4
                            End If

                        End If
                        If tbFan.Value <> Fan4 Then
                            AutoFanval = Fan4
                            DoFanAftergas = True
                            If Homebrew = False Then
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4000) & PadInteger(Fan4) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                SendData(CommandSent)
                            Else
                                tbGas.Value = Gas4
                                tbFan.Value = Fan4
                            End If

                        End If
                    Else
                        modified = True
                        ' The counting text for rule 4 starts with chvnEBfCZS(15780).
                        lblTempcontrol.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15780) & CStr(cinst4) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23576) & CStr(Ignore4)

                    End If

                Else
                    ' Re-arms rule 4 for its next entry.
                    binst4 = False
                End If
            End If
            'Rule 5
            If Use5 = 1 Then
                ' Rule 5 uses the same pattern.
                If e >= Min5 And e < Max5 Then
                    If RuleChangeInt <> 5 Then
                        PlayNotice()
                        RuleChangeInt = 5
                    End If
                    If binst5 = False Then
                        binst5 = True
                        cinst5 = cinst5 + 1
                    End If
                    ' With Ignore5 0, the first entry already meets the check because cinst5 has
                    ' become at least 1.
                    If cinst5 >= Ignore5 Then

                        modified = True
                        lblTempcontrol.Text = strTmpRule & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(9968) & Deg(Min5.ToString, True, , 2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23602) & Deg(Max5.ToString, True, , 2)

                        ' Gas5 is compared first; a mismatch sends and ends the pass.
                        If tbGas.Value <> Gas5 Then
                            AutoFanval = Fan5
                            DoFanAftergas = True
                            If Homebrew = False Then
                                SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(11288) & PadInteger(Gas5) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                GoTo RulesDone
                            Else
                                tbGas.Value = Gas5
                                tbFan.Value = Fan5
                            End If

                        End If
                        ' Fan5 goes out through ConfigTimeOut and CommandSent only once gas
                        ' already matches.
                        If tbFan.Value <> Fan5 Then
                            AutoFanval = Fan5
                            DoFanAftergas = True
                            If Homebrew = False Then
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4000) & PadInteger(Fan5) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                SendData(CommandSent)
                            Else
                                tbGas.Value = Gas5
                                tbFan.Value = Fan5
                            End If

                        End If
                    Else
                        modified = True
                        ' The counting text for rule 5 starts with chvnEBfCZS(15788).
                        lblTempcontrol.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15788) & CStr(cinst5) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23576) & CStr(Ignore5)

                    End If

                Else
                    binst5 = False
                End If
            End If
            'Rule 6
            If Use6 = 1 Then
                ' Rule 6 uses the same pattern.
                If e >= Min6 And e < Max6 Then
                    If RuleChangeInt <> 6 Then
                        PlayNotice()
                        RuleChangeInt = 6
                    End If
                    If binst6 = False Then
                        binst6 = True
                        cinst6 = cinst6 + 1
                    End If
                    ' Below Ignore6, the rule only reports its count and leaves the sliders alone.
                    If cinst6 >= Ignore6 Then
                        modified = True
                        lblTempcontrol.Text = strTmpRule & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(9978) & Deg(Min6.ToString, True, , 2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23602) & Deg(Max6.ToString, True, , 2)

                        ' A gas send for rule 6 skips rules 7 to 10 for this pass.
                        If tbGas.Value <> Gas6 Then
                            AutoFanval = Fan6
                            DoFanAftergas = True
                            If Homebrew = False Then
                                SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(11288) & PadInteger(Gas6) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                GoTo RulesDone
                            Else
                                tbGas.Value = Gas6
                                tbFan.Value = Fan6
                            End If

                        End If
                        If tbFan.Value <> Fan6 Then
                            AutoFanval = Fan6
                            DoFanAftergas = True
                            If Homebrew = False Then
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4000) & PadInteger(Fan6) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                SendData(CommandSent)
                            Else
                                tbGas.Value = Gas6
                                tbFan.Value = Fan6
                            End If

                        End If
                    Else
                        modified = True
                        ' The counting text for rule 6 starts with chvnEBfCZS(15796).
                        lblTempcontrol.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15796) & CStr(cinst6) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23576) & CStr(Ignore6)

                    End If

                Else
                    binst6 = False
                End If
            End If
            'Rule 7
            If Use7 = 1 Then
                ' Rule 7 uses the same pattern.
                If e >= Min7 And e < Max7 Then
                    If RuleChangeInt <> 7 Then
                        PlayNotice()
                        RuleChangeInt = 7
                    End If
                    If binst7 = False Then
                        binst7 = True
                        cinst7 = cinst7 + 1
                    End If
                    ' Counting and acting rely on cinst7 and Ignore7 only; the time spent in the
                    ' range plays no part.
                    If cinst7 >= Ignore7 Then
                        modified = True
                        lblTempcontrol.Text = strTmpRule & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(9988) & Deg(Min7.ToString, True, , 2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23602) & Deg(Max7.ToString, True, , 2)

                        ' Gas first, with a jump to RulesDone after a non-Homebrew send.
                        If tbGas.Value <> Gas7 Then
                            AutoFanval = Fan7
                            DoFanAftergas = True
                            If Homebrew = False Then
                                SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(11288) & PadInteger(Gas7) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                GoTo RulesDone
                            Else
                                tbGas.Value = Gas7
                                tbFan.Value = Fan7
                            End If

                        End If
                        If tbFan.Value <> Fan7 Then
                            AutoFanval = Fan7
                            DoFanAftergas = True
                            If Homebrew = False Then
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4000) & PadInteger(Fan7) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                SendData(CommandSent)
                            Else
                                tbGas.Value = Gas7
                                tbFan.Value = Fan7
                            End If

                        End If
                    Else
                        modified = True
                        ' The counting text for rule 7 starts with chvnEBfCZS(15812).
                        lblTempcontrol.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15812) & CStr(cinst7) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23576) & CStr(Ignore7)

                    End If

                Else
                    binst7 = False
                End If
            End If
            'Rule 8
            If Use8 = 1 Then
                ' Rule 8 uses the same pattern.
                If e >= Min8 And e < Max8 Then
                    If RuleChangeInt <> 8 Then
                        PlayNotice()
                        RuleChangeInt = 8

                    End If
                    If binst8 = False Then
                        binst8 = True
                        cinst8 = cinst8 + 1
                    End If
                    If cinst8 >= Ignore8 Then
                        modified = True
                        ' On this path, rule 8's label text comes from chvnEBfCZS(15824).
                        lblTempcontrol.Text = strTmpRule & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15824) & Deg(Min8.ToString, True, , 2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23602) & Deg(Max8.ToString, True, , 2)

                        ' A gas send here skips rules 9 and 10 for this pass.
                        If tbGas.Value <> Gas8 Then
                            AutoFanval = Fan8
                            DoFanAftergas = True
                            If Homebrew = False Then
                                SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(11288) & PadInteger(Gas8) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                GoTo RulesDone
                            Else
                                tbGas.Value = Gas8
                                tbFan.Value = Fan8
                            End If

                        End If
                        If tbFan.Value <> Fan8 Then
                            AutoFanval = Fan8
                            DoFanAftergas = True
                            If Homebrew = False Then
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4000) & PadInteger(Fan8) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                SendData(CommandSent)
                            Else
                                tbGas.Value = Gas8
                                tbFan.Value = Fan8
                            End If

                        End If
                    Else
                        modified = True
                        ' The counting text for rule 8 starts with chvnEBfCZS(15838).
                        lblTempcontrol.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15838) & CStr(cinst8) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23576) & CStr(Ignore8)

                    End If

                Else
                    binst8 = False
                End If
            End If
            'Rule 9
            If Use9 = 1 Then
                ' Rule 9 uses the same pattern.
                If e >= Min9 And e < Max9 Then
                    If RuleChangeInt <> 9 Then
                        PlayNotice()
                        RuleChangeInt = 9
                    End If
                    If binst9 = False Then
                        binst9 = True
                        cinst9 = cinst9 + 1
                    End If
                    If cinst9 >= Ignore9 Then
                        modified = True
                        lblTempcontrol.Text = strTmpRule & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(9998) & Deg(Min9.ToString, True, , 2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23602) & Deg(Max9.ToString, True, , 2)

                        ' A gas send here skips only rule 10 for this pass.
                        If tbGas.Value <> Gas9 Then
                            AutoFanval = Fan9
                            DoFanAftergas = True
                            If Homebrew = False Then
                                SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(11288) & PadInteger(Gas9) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                GoTo RulesDone
                            Else
                                tbGas.Value = Gas9
                                tbFan.Value = Fan9
                            End If

                        End If
                        If tbFan.Value <> Fan9 Then
                            AutoFanval = Fan9
                            DoFanAftergas = True
                            If Homebrew = False Then
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4000) & PadInteger(Fan9) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                SendData(CommandSent)
                            Else
                                tbGas.Value = Gas9
                                tbFan.Value = Fan9
                            End If

                        End If
                    Else
                        modified = True
                        ' The counting text for rule 9 starts with chvnEBfCZS(15854).
                        lblTempcontrol.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15854) & CStr(cinst9) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23576) & CStr(Ignore9)

                    End If

                Else
                    binst9 = False
                End If
            End If
            'Rule 10
            If Use10 = 1 Then
                ' Rule 10 is the last rule, so a gas send here jumps to a label that comes next
                ' anyway.
                If e >= Min10 And e < Max10 Then
                    If RuleChangeInt <> 10 Then
                        PlayNotice()
                        RuleChangeInt = 10
                    End If
                    If binst10 = False Then
                        binst10 = True
                        cinst10 = cinst10 + 1
                    End If
                    ' Once cinst10 reaches Ignore10, every later entry acts, since nothing here
                    ' lowers the count.
                    If cinst10 >= Ignore10 Then
                        modified = True
                        lblTempcontrol.Text = strTmpRule & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(9999) & Deg(Min10.ToString, True, , 2) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23602) & Deg(Max10.ToString, True, , 2)

                        If tbGas.Value <> Gas10 Then
                            AutoFanval = Fan10
                            DoFanAftergas = True
                            If Homebrew = False Then
                                SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(11288) & PadInteger(Gas10) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                GoTo RulesDone
                            Else
                                tbGas.Value = Gas10
                                tbFan.Value = Fan10
                            End If

                        End If
                        ' After the gas step and a fan send, control falls through to RulesDone.
                        If tbFan.Value <> Fan10 Then
                            AutoFanval = Fan10
                            DoFanAftergas = True
                            If Homebrew = False Then
                                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4000) & PadInteger(Fan10) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
                                SendData(CommandSent)
                            Else
                                tbGas.Value = Gas10
                                tbFan.Value = Fan10
                            End If

                        End If
                    Else
                        modified = True
                        ' The counting text for rule 10 starts with chvnEBfCZS(15870).
                        lblTempcontrol.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15870) & CStr(cinst10) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(23576) & CStr(Ignore10)

                    End If

                Else
                    binst10 = False
                End If
            End If

' This label is reached either by falling through after rule 10 or by the jump after a gas send;
' in both cases the window update below runs.
RulesDone:
            If modified = False Then
                ' Unlike the path without a profile, a pass with no match sets the label to the
                ' text from chvnEBfCZS(15912) rather than blanking it, then tells the window -1.
                lblTempcontrol.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(15912)
                UpdateRuleWindow(-1)
            Else
                ' Gives the window the number of the last rule entered this pass, which is also
                ' the rule whose notice logic ran last.
                UpdateRuleWindow(RuleChangeInt)
            End If
            modified = False

        End If
    End Sub

End Class
