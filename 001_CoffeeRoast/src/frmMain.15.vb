' Drives the roaster's temperature-rule windows and a few device commands from the main form.
' UpdateRuleWindow and SetTempWindow pick one of three rule windows the same way: frmTempSett1's
' list when proSweet is set, otherwise frmTempProf when proftempControl is set, else frmTempSett.
' SetTempWindow fills the chosen window from the shared rule fields, and UpdateRuleWindow later
' colours its rows. Each device command is passed to ConfigTimeOut and then sent with
' SendData(CommandSent), and the tmrCmdTimeout handler keeps resending CommandSent while it is
' non-empty, up to a retry limit. The cooling and destoning buttons edit a time in a frmSetTemp
' dialog and then send an O or P command chosen by ChipState.
Imports CDat.CFunctions
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Security.Permissions
Imports Microsoft.Win32
Imports System.Net.Mail
Imports System.Threading
Imports System.Collections.Generic
Imports System.Runtime.CompilerServices
Imports System.Drawing
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports System.IO.Ports

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Background mode makes the call return at once, so the change sound plays while the caller
    ''' carries on.
    ''' </summary>
    Sub PlayNotice()
        My.Computer.Audio.Play(My.Resources.change, AudioPlayMode.Background)
    End Sub


    ''' <summary>
    ''' Colours the ten rules of the active rule window: enabled rules green (128,255,128), disabled
    ''' ones grey (224,224,224), and the rule numbered CurrRule red (255,128,128), which overrides
    ''' its enabled colour. The default -1 matches no rule, so a call with no argument only
    ''' refreshes the enabled and disabled colours.
    ''' </summary>
    Sub UpdateRuleWindow(Optional ByVal CurrRule As Integer = -1)

        ' Color the current rule red, set the rest to normal
        If Not proSweet Then
            If Not proftempControl Then
                With frmTempSett
                    ' Each panel P1..P10 follows its own check box chk1..chk10, and all ten are
                    ' repainted on every call, so a rule that was red earlier goes back to green
                    ' or grey here.
                    If .chk1.Checked Then
                        .P1.BackColor = Color.FromArgb(128, 255, 128)
                    Else
                        .P1.BackColor = Color.FromArgb(224, 224, 224)
                    End If
                    If .chk2.Checked Then
                        .P2.BackColor = Color.FromArgb(128, 255, 128)
                    Else
                        .P2.BackColor = Color.FromArgb(224, 224, 224)
                    End If
                    If .chk3.Checked Then
                        .P3.BackColor = Color.FromArgb(128, 255, 128)
                    Else
                        .P3.BackColor = Color.FromArgb(224, 224, 224)
                    End If
                    If .chk4.Checked Then
                        .P4.BackColor = Color.FromArgb(128, 255, 128)
                    Else
                        .P4.BackColor = Color.FromArgb(224, 224, 224)
                    End If
                    If .chk5.Checked Then
                        .P5.BackColor = Color.FromArgb(128, 255, 128)
                    Else
                        .P5.BackColor = Color.FromArgb(224, 224, 224)
                    End If
                    If .chk6.Checked Then
                        .P6.BackColor = Color.FromArgb(128, 255, 128)
                    Else
                        .P6.BackColor = Color.FromArgb(224, 224, 224)
                    End If
                    If .chk7.Checked Then
                        .P7.BackColor = Color.FromArgb(128, 255, 128)
                    Else
                        .P7.BackColor = Color.FromArgb(224, 224, 224)
                    End If
                    If .chk8.Checked Then
                        .P8.BackColor = Color.FromArgb(128, 255, 128)
                    Else
                        .P8.BackColor = Color.FromArgb(224, 224, 224)
                    End If
                    If .chk9.Checked Then
                        .P9.BackColor = Color.FromArgb(128, 255, 128)
                    Else
                        .P9.BackColor = Color.FromArgb(224, 224, 224)
                    End If
                    If .chk10.Checked Then
                        .P10.BackColor = Color.FromArgb(128, 255, 128)
                    Else
                        .P10.BackColor = Color.FromArgb(224, 224, 224)
                    End If

                    ' Values 1 to 10 select a panel; any other value, including the default -1 or
                    ' 0, leaves every panel in its green or grey colour.
                    Select Case CurrRule
                        Case 1
                            .P1.BackColor = Color.FromArgb(255, 128, 128)

                        Case 2
                            .P2.BackColor = Color.FromArgb(255, 128, 128)

                        Case 3
                            .P3.BackColor = Color.FromArgb(255, 128, 128)

                        Case 4
                            .P4.BackColor = Color.FromArgb(255, 128, 128)

                        Case 5
                            .P5.BackColor = Color.FromArgb(255, 128, 128)

                        Case 6
                            .P6.BackColor = Color.FromArgb(255, 128, 128)

                        Case 7
                            .P7.BackColor = Color.FromArgb(255, 128, 128)

                        Case 8
                            .P8.BackColor = Color.FromArgb(255, 128, 128)

                        Case 9
                            .P9.BackColor = Color.FromArgb(255, 128, 128)

                        Case 10
                            .P10.BackColor = Color.FromArgb(255, 128, 128)

                    End Select
                End With

            Else
                ' Same colouring for the profile rule window, which has the same P1..P10 panels
                ' and chk1..chk10 boxes.
                With frmTempProf
                    If .chk1.Checked Then
                        .P1.BackColor = Color.FromArgb(128, 255, 128)
                    Else
                        .P1.BackColor = Color.FromArgb(224, 224, 224)
                    End If
                    If .chk2.Checked Then
                        .P2.BackColor = Color.FromArgb(128, 255, 128)
                    Else
                        .P2.BackColor = Color.FromArgb(224, 224, 224)
                    End If
                    If .chk3.Checked Then
                        .P3.BackColor = Color.FromArgb(128, 255, 128)
                    Else
                        .P3.BackColor = Color.FromArgb(224, 224, 224)
                    End If
                    If .chk4.Checked Then
                        .P4.BackColor = Color.FromArgb(128, 255, 128)
                    Else
                        .P4.BackColor = Color.FromArgb(224, 224, 224)
                    End If
                    If .chk5.Checked Then
                        .P5.BackColor = Color.FromArgb(128, 255, 128)
                    Else
                        .P5.BackColor = Color.FromArgb(224, 224, 224)
                    End If
                    If .chk6.Checked Then
                        .P6.BackColor = Color.FromArgb(128, 255, 128)
                    Else
                        .P6.BackColor = Color.FromArgb(224, 224, 224)
                    End If
                    If .chk7.Checked Then
                        .P7.BackColor = Color.FromArgb(128, 255, 128)
                    Else
                        .P7.BackColor = Color.FromArgb(224, 224, 224)
                    End If
                    If .chk8.Checked Then
                        .P8.BackColor = Color.FromArgb(128, 255, 128)
                    Else
                        .P8.BackColor = Color.FromArgb(224, 224, 224)
                    End If
                    If .chk9.Checked Then
                        .P9.BackColor = Color.FromArgb(128, 255, 128)
                    Else
                        .P9.BackColor = Color.FromArgb(224, 224, 224)
                    End If
                    If .chk10.Checked Then
                        .P10.BackColor = Color.FromArgb(128, 255, 128)
                    Else
                        .P10.BackColor = Color.FromArgb(224, 224, 224)
                    End If

                    Select Case CurrRule
                        Case 1
                            .P1.BackColor = Color.FromArgb(255, 128, 128)

                        Case 2
                            .P2.BackColor = Color.FromArgb(255, 128, 128)

                        Case 3
                            .P3.BackColor = Color.FromArgb(255, 128, 128)

                        Case 4
                            .P4.BackColor = Color.FromArgb(255, 128, 128)

                        Case 5
                            .P5.BackColor = Color.FromArgb(255, 128, 128)

                        Case 6
                            .P6.BackColor = Color.FromArgb(255, 128, 128)

                        Case 7
                            .P7.BackColor = Color.FromArgb(255, 128, 128)

                        Case 8
                            .P8.BackColor = Color.FromArgb(255, 128, 128)

                        Case 9
                            .P9.BackColor = Color.FromArgb(255, 128, 128)

                        Case 10
                            .P10.BackColor = Color.FromArgb(255, 128, 128)

                    End Select
                End With
            End If
        Else
            With frmTempSett1
                ' In the list view CurrRule is compared with the zero-based item index, so 0 marks
                ' the first row here, while the panel windows above start at 1. Every other row is
                ' reset to white, with no separate colour for disabled rules. Example: CurrRule 2
                ' with five rows turns the third row red and the other four white.
                For a As Integer = 0 To .lstRules.Items.Count - 1
                    If a = CurrRule Then
                        .lstRules.Items(a).BackColor = Color.FromArgb(255, 128, 128)
                    Else
                        .lstRules.Items(a).BackColor = Color.White
                    End If
                Next
            End With
        End If
    End Sub

    ''' <summary>
    ''' Pressed-state colour for the clear-profile label; the MouseUp handler restores
    ''' CornflowerBlue.
    ''' </summary>
    Private Sub lblClearProf_MouseDown(sender As Object, e As MouseEventArgs) Handles lblClearProf.MouseDown
        lblClearProf.ForeColor = Color.LightCoral
    End Sub

    Private Sub lblClearProf_MouseUp(sender As Object, e As MouseEventArgs) Handles lblClearProf.MouseUp
        lblClearProf.ForeColor = Color.CornflowerBlue
    End Sub

    ''' <summary>
    ''' The label's text doubles as the pause state. "Pause rules" means the rules are running, so a
    ''' click sets PauseTemp and flips the text; any other text resumes the rules. Changing either
    ''' string here breaks the toggle.
    ''' </summary>
    Private Sub lblStopRules_Click(sender As Object, e As EventArgs) Handles lblStopRules.Click
        If lblStopRules.Text = "Pause rules" Then
            PauseTemp = True
            lblStopRules.Text = "Resume rules"
        Else
            PauseTemp = False
            lblStopRules.Text = "Pause rules"
        End If
    End Sub

    ''' <summary>
    ''' Red while pressed; MouseUp sets pure blue again.
    ''' </summary>
    Private Sub lblStopRules_MouseDown(sender As Object, e As MouseEventArgs) Handles lblStopRules.MouseDown
        lblStopRules.ForeColor = Color.Red
    End Sub

    Private Sub lblStopRules_MouseUp(sender As Object, e As MouseEventArgs) Handles lblStopRules.MouseUp
        lblStopRules.ForeColor = Color.FromArgb(0, 0, 255)
    End Sub

    ''' <summary>
    ''' Brings gas, fan and drum speed back to their defaults, except while Currstate is AutoRun.
    ''' For non-homebrew units with UseDef, it sends at most one command per call. It checks gas,
    ''' then fan, then drum speed, and returns after the first one that differs. For homebrew units
    ''' it sets the track bars directly.
    ''' </summary>
    Sub DefaultGasFan()
        ' set gas and fan to defaults

        If Currstate <> ChipProp.AutoRun Then
            ' only change defaults if using defaults
            If UseDef And Homebrew = False Then
                ' Both values are set before any command goes out, so they are set on every pass
                ' through this branch, even when nothing differs from the defaults.
                AutoFanval = DefFan
                DoFanAftergas = True

                If tbGas.Value <> DefGas Then

                    ' The command is a letter, the padded default and trailing zeros; fan (F) and
                    ' drum speed (S) below use the same form. Exit Sub leaves the later settings
                    ' untouched on this call.
                    ConfigTimeOut("G" & PadInteger(DefGas) & "000000")
                    SendData(CommandSent)

                    Exit Sub
                End If

                If tbFan.Value <> DefFan Then
                    ' Set only when a fan command is actually sent, unlike DoFanAftergas above.
                    DoDspeedAfterFan = True
                    ConfigTimeOut("F" & PadInteger(DefFan) & "000000")
                    SendData(CommandSent)
                    Exit Sub
                End If

                ' Drum speed has its own default only when isPhantom is set. Otherwise, once gas
                ' and fan already match, D00000000 is sent every time this point is reached.
                ' Example: with isPhantom True and gas, fan and drum speed all at default, nothing
                ' is sent at all.
                If isPhantom = True Then
                    If tbDrumSpeed.Value <> DefDSpeed Then
                        ConfigTimeOut("S" & PadInteger(DefDSpeed) & "000000")
                        SendData(CommandSent)
                        Exit Sub
                    End If
                Else
                    ConfigTimeOut("D00000000")
                    SendData(CommandSent)
                End If
            End If

            ' This block and the one above never both run, since one needs Homebrew False and the
            ' other Homebrew True. Here the track bars are written directly, and D00000000 is sent
            ' only while Roasting is False.
            If Homebrew = True And UseDef = True Then
                tbGas.Value = DefGas
                tbFan.Value = DefFan
                tbDrumSpeed.Value = DefDSpeed
                If Roasting = False Then
                    ConfigTimeOut("D00000000")
                    SendData(CommandSent)
                End If
            End If
        End If
    End Sub

    Private Sub SerialPort_PinChanged(sender As Object, e As SerialPinChangedEventArgs)

    End Sub

    ''' <summary>
    ''' Handles tmrCmdTimeout. CommandSent holds the pending command, and an empty string means
    ''' nothing awaits acknowledgement, so the timer turns itself off and resets the retry state.
    ''' </summary>
    Private Sub tmrSerialSend_Tick(sender As Object, e As EventArgs) Handles tmrCmdTimeout.Tick
        ' Resend the command until ACK is received
        If CommandSent = "" Then
            tmrCmdTimeout.Enabled = False
            numSerialRTCount = 0
            RetryOK = False
        Else
            ' When RetryOK is False the tick only sets it, so the first resend waits one extra
            ' interval. With RetryOK starting False and numRetryCount 2: tick 1 sets RetryOK,
            ' ticks 2 to 4 resend while the count goes 0→1→2→3, and tick 5 finds 3 > 2 and gives
            ' up. That gives numRetryCount + 1 resends.
            If RetryOK Then
                If numSerialRTCount <= numRetryCount Then
                    SendData(CommandSent)
                    numSerialRTCount += 1

                Else

                    ' Giving up clears CommandSent and PauseR, so a command that never gets its
                    ' ACK is dropped rather than resent without end.
                    tmrCmdTimeout.Enabled = False
                    numSerialRTCount = 0
                    CommandSent = ""

                    PauseR = False
                End If
            Else
                RetryOK = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the stored rule settings into the active rule window. On Error Resume Next skips any
    ''' assignment that throws, leaving that control unchanged while the remaining assignments still
    ''' run.
    ''' </summary>
    Sub SetTempWindow()
        On Error Resume Next
        If proSweet = False Then
            If Not proftempControl Then
                With frmTempSett
                    ' Only TempControl = 1 enables temperature control; any other value leaves the
                    ' box unchecked. The Use1..Use10 flags below follow the same rule.
                    If TempControl = 1 Then
                        .chkEnableTemp.Checked = True
                    Else
                        .chkEnableTemp.Checked = False
                    End If
                    .numDelay.Value = TempDelay
                    .min1.Value = Min1
                    .max1.Value = Max1
                    .gas1.Value = Gas1
                    .fan1.Value = Fan1
                    .min2.Value = Min2
                    .max2.Value = Max2
                    .gas2.Value = Gas2
                    .fan2.Value = Fan2
                    .min3.Value = Min3
                    .max3.Value = Max3
                    .gas3.Value = Gas3
                    .fan3.Value = Fan3
                    .min4.Value = Min4
                    .max4.Value = Max4
                    .gas4.Value = Gas4
                    .fan4.Value = Fan4
                    .min5.Value = Min5
                    .max5.Value = Max5
                    .gas5.Value = Gas5
                    .fan5.Value = Fan5
                    .min6.Value = Min6
                    .max6.Value = Max6
                    .gas6.Value = Gas6
                    .fan6.Value = Fan6
                    .min7.Value = Min7
                    .max7.Value = Max7
                    .gas7.Value = Gas7
                    .fan7.Value = Fan7
                    .min8.Value = Min8
                    .max8.Value = Max8
                    .gas8.Value = Gas8
                    .fan8.Value = Fan8
                    .min9.Value = Min9
                    .max9.Value = Max9
                    .gas9.Value = Gas9
                    .fan9.Value = Fan9
                    .min10.Value = Min10
                    .max10.Value = Max10
                    .gas10.Value = Gas10
                    .fan10.Value = Fan10
                    ' IsLoaded is set after the rule values but before the check boxes, so it is
                    ' already True when the check boxes change.
                    .IsLoaded = True
                    If Use1 = 1 Then
                        .chk1.Checked = True
                    Else
                        .chk1.Checked = False
                    End If
                    If Use2 = 1 Then
                        .chk2.Checked = True
                    Else
                        .chk2.Checked = False
                    End If
                    If Use3 = 1 Then
                        .chk3.Checked = True
                    Else
                        .chk3.Checked = False
                    End If
                    If Use4 = 1 Then
                        .chk4.Checked = True
                    Else
                        .chk4.Checked = False
                    End If
                    If Use5 = 1 Then
                        .chk5.Checked = True
                    Else
                        .chk5.Checked = False
                    End If
                    If Use6 = 1 Then
                        .chk6.Checked = True
                    Else
                        .chk6.Checked = False
                    End If
                    If Use7 = 1 Then
                        .chk7.Checked = True
                    Else
                        .chk7.Checked = False
                    End If
                    If Use8 = 1 Then
                        .chk8.Checked = True
                    Else
                        .chk8.Checked = False
                    End If
                    If Use9 = 1 Then
                        .chk9.Checked = True
                    Else
                        .chk9.Checked = False
                    End If
                    If Use10 = 1 Then
                        .chk10.Checked = True
                    Else
                        .chk10.Checked = False
                    End If
                End With
            Else
                ' The profile window takes the same min, max, gas and fan values, plus an inst
                ' value per rule from Ignore1..Ignore10, and has no delay setting.
                With frmTempProf
                    If TempControl = 1 Then
                        .chkEnableTemp.Checked = True
                    Else
                        .chkEnableTemp.Checked = False
                    End If
                    .min1.Value = Min1
                    .max1.Value = Max1
                    .gas1.Value = Gas1
                    .fan1.Value = Fan1
                    .inst1.Value = Ignore1
                    .min2.Value = Min2
                    .max2.Value = Max2
                    .gas2.Value = Gas2
                    .fan2.Value = Fan2
                    .inst2.Value = Ignore2
                    .min3.Value = Min3
                    .max3.Value = Max3
                    .gas3.Value = Gas3
                    .fan3.Value = Fan3
                    .inst3.Value = Ignore3
                    .min4.Value = Min4
                    .max4.Value = Max4
                    .gas4.Value = Gas4
                    .fan4.Value = Fan4
                    .inst4.Value = Ignore4
                    .min5.Value = Min5
                    .max5.Value = Max5
                    .gas5.Value = Gas5
                    .fan5.Value = Fan5
                    .inst5.Value = Ignore5
                    .min6.Value = Min6
                    .max6.Value = Max6
                    .gas6.Value = Gas6
                    .fan6.Value = Fan6
                    .inst6.Value = Ignore6
                    .min7.Value = Min7
                    .max7.Value = Max7
                    .gas7.Value = Gas7
                    .fan7.Value = Fan7
                    .inst7.Value = Ignore7
                    .min8.Value = Min8
                    .max8.Value = Max8
                    .gas8.Value = Gas8
                    .fan8.Value = Fan8
                    .inst8.Value = Ignore8
                    .min9.Value = Min9
                    .max9.Value = Max9
                    .gas9.Value = Gas9
                    .fan9.Value = Fan9
                    .inst9.Value = Ignore9
                    .min10.Value = Min10
                    .max10.Value = Max10
                    .gas10.Value = Gas10
                    .fan10.Value = Fan10
                    .inst10.Value = Ignore10
                    .IsLoaded = True
                    If Use1 = 1 Then
                        .chk1.Checked = True
                    Else
                        .chk1.Checked = False
                    End If
                    If Use2 = 1 Then
                        .chk2.Checked = True
                    Else
                        .chk2.Checked = False
                    End If
                    If Use3 = 1 Then
                        .chk3.Checked = True
                    Else
                        .chk3.Checked = False
                    End If
                    If Use4 = 1 Then
                        .chk4.Checked = True
                    Else
                        .chk4.Checked = False
                    End If
                    If Use5 = 1 Then
                        .chk5.Checked = True
                    Else
                        .chk5.Checked = False
                    End If
                    If Use6 = 1 Then
                        .chk6.Checked = True
                    Else
                        .chk6.Checked = False
                    End If
                    If Use7 = 1 Then
                        .chk7.Checked = True
                    Else
                        .chk7.Checked = False
                    End If
                    If Use8 = 1 Then
                        .chk8.Checked = True
                    Else
                        .chk8.Checked = False
                    End If
                    If Use9 = 1 Then
                        .chk9.Checked = True
                    Else
                        .chk9.Checked = False
                    End If
                    If Use10 = 1 Then
                        .chk10.Checked = True
                    Else
                        .chk10.Checked = False
                    End If
                End With
            End If
        Else
            ' Try to copy old setting to new setting since they are very similar
            frmTempSett1.lstRules.Items.Clear()
            Dim ListOfListViewItems As List(Of ListViewItem)
            ' In manual mode Rules is replaced by SettingsRules before conversion, and the enable
            ' flag and delay come from AppS. In profile mode the current Rules are converted as
            ' they are. In both modes RulesToListviewItems receives tempUnit, and the rows go into
            ' a list cleared just above, so repeated calls do not duplicate rows.
            If Not proftempControl Then
                Rules = SettingsRules

                ListOfListViewItems = RulesToListviewItems(Rules, tempUnit)

                ' Any AppS.TempControl other than 0 checks the box, which is the opposite test to
                ' the TempControl = 1 check used for the older windows.
                If AppS.TempControl = 0 Then
                    frmTempSett1.chkEnableTemp.Checked = False
                Else
                    frmTempSett1.chkEnableTemp.Checked = True
                End If
                frmTempSett1.numDelay.Value = AppS.TempDelay

            Else
                ListOfListViewItems = RulesToListviewItems(Rules, tempUnit)
            End If

            For Each lvItem As ListViewItem In ListOfListViewItems
                frmTempSett1.lstRules.Items.Add(lvItem)
            Next lvItem

        End If

    End Sub

    ''' <summary>
    ''' Picks the window from the same two flags. frmTempSett1 serves both manual and profile modes,
    ''' and only its title tells them apart.
    ''' </summary>
    Private Sub lblViewRules_Click(sender As Object, e As EventArgs) Handles lblViewRules.Click
        If Not proftempControl Then
            If proSweet Then
                frmTempSett1.Text = "Manual Temperature Control Settings"
                frmTempSett1.Show()
            Else
                frmTempSett.Show()
            End If
        Else
            If proSweet Then
                frmTempSett1.Text = "Profile Temperature Control Settings"
                frmTempSett1.Show()
            Else
                frmTempProf.Show()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lets the user set a cooling time in a modal frmSetTemp dialog limited to 60–600, then sends
    ''' an O command for non-homebrew units. The dialog starts from ProfCoolTime when
    ''' UseProfLoadTemp is set, otherwise from CurrCoolTime, and its second value starts from Mix1.
    ''' </summary>
    Private Sub cmdCoolingCycle_Click(sender As Object, e As EventArgs) Handles cmdCoolingCycle.Click
        Dim tfrmSetTemp As New frmSetTemp
        With tfrmSetTemp
            .tbDumpTemp.MinValue = 60
            .tbDumpTemp.MaxValue = 600

            .ShowExtended(True)
            If Not UseProfLoadTemp Then
                .tbDumpTemp.Value = CurrCoolTime
            Else
                .tbDumpTemp.Value = ProfCoolTime
            End If

            ' change function to cooling time
            .CoolTime = True

            ' The time label is filled from the starting value once, before the dialog is shown.
            .lblDumpTemp.Text = ConvertToTime(.tbDumpTemp.Value)
            .lblTempType.Text = "Cooling Time"
            .lblNote.Text = "Cooling Settings are for Homebrew Only"
            .Text = "Cooling Time"

            ' lock sets on profile load Lock setting tbdumptemp 
            If LockCoolTime Then
                ' With LockCoolTime set, the time slider and its two labels are disabled, so the
                ' value shown cannot be edited.
                CType(.tbDumpTemp, Control).Enabled = False
                .lblDumpTemp.Enabled = False
                .lblTempType.Enabled = False
            End If
            .tb2ndVal.Value = Mix1
            .ShowDialog()
        End With
        ' The dialog is disposed once ShowDialog returns. The command below reads the shared
        ' CurrCoolTime, ProfCoolTime and Mix1 fields rather than the dialog, so it carries
        ' whatever those hold at that point.
        tfrmSetTemp.Dispose()

        ' change action based on if in sampling mode or not
        If Homebrew = False Then
            ' In ManualRoast, OptionsMenu or ManualPreHeat the command carries the cooling time,
            ' profile or current according to UseProfLoadTemp. In any other state it carries Mix1,
            ' except during CoolingDestoning, when nothing is sent. Homebrew units send nothing in
            ' any state.
            If ChipState = ChipProp.ManualRoast Or ChipState = ChipProp.OptionsMenu Or ChipState = ChipProp.ManualPreHeat Then
                If UseProfLoadTemp = False Then
                    ConfigTimeOut("O" & PadInteger(CurrCoolTime) & "000")
                    SendData(CommandSent)
                Else
                    ConfigTimeOut("O" & PadInteger(ProfCoolTime) & "000")
                    SendData(CommandSent)
                End If
            Else
                If ChipState <> ChipProp.CoolingDestoning Then
                    ConfigTimeOut("O" & PadInteger(Mix1) & "000")
                    SendData(CommandSent)
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same dialog flow for the destoning time. It starts from ProfDestoneTime or CurrDestoneTime,
    ''' takes its second value from Mix2 and is locked by LockDestoneTime. The P command goes out
    ''' only when FoundDevice is set and the unit is not homebrew.
    ''' </summary>
    Private Sub cmdDestoning_Click(sender As Object, e As EventArgs) Handles cmdDestoning.Click
        Dim tfrmSetTemp As New frmSetTemp
        With tfrmSetTemp

            .tbDumpTemp.MinValue = 60
            .tbDumpTemp.MaxValue = 600

            .ShowExtended(True)
            If Not UseProfLoadTemp Then
                .tbDumpTemp.Value = CurrDestoneTime
            Else
                .tbDumpTemp.Value = ProfDestoneTime
            End If
            ' lock sets on profile load Lock setting tbdumptemp 
            If LockDestoneTime Then
                CType(.tbDumpTemp, Control).Enabled = False
                .lblDumpTemp.Enabled = False
                .lblTempType.Enabled = False
            End If
            .tb2ndVal.Value = Mix2
            ' change function to destoning
            .DestonTime = True

            ' As in the cooling dialog, the label shows the starting value converted once before
            ' ShowDialog.
            .lblDumpTemp.Text = ConvertToTime(.tbDumpTemp.Value)
            .lblTempType.Text = "Preheat Destoning Time"
            .lblNote.Text = "Preheat Settings are for Homebrew Only"
            .Text = "Destoning Time"
            .ShowDialog()
        End With
        tfrmSetTemp.Dispose()

        ' change action based on if in manual roast or not
        If FoundDevice Then
            If Homebrew = False Then
                ' Only ManualRoast and ManualPreHeat send the destoning time. Every other state
                ' sends Mix2, and no state is skipped the way CoolingDestoning is for cooling.
                If ChipState = ChipProp.ManualRoast Or ChipState = ChipProp.ManualPreHeat Then
                    If UseProfLoadTemp = False Then
                        ConfigTimeOut("P" & PadInteger(CurrDestoneTime) & "000")
                        SendData(CommandSent)
                    Else
                        ConfigTimeOut("P" & PadInteger(ProfDestoneTime) & "000")
                        SendData(CommandSent)
                    End If
                Else
                    ConfigTimeOut("P" & PadInteger(Mix2) & "000")
                    SendData(CommandSent)
                End If
            End If
        End If
    End Sub

End Class
