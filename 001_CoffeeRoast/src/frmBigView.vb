''' <summary>
''' Mirrors the roaster's gas, fan and drum-speed sliders in a large window and sends changes to the
''' main form's link. Each slider works in three steps. While it moves, its label shows the value as
''' a percentage. Mouse down raises the matching edit flag on frmMain. Mouse up first asks to leave
''' automatic mode if a profile or preheat is running. Unless Homebrew is set, it then sends a GAS,
''' FAN or DSPEED command with the padded value and clears the flag.
''' </summary>
Public Class frmBigView

    Private Sub chkOnTop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOnTop.CheckedChanged
        ' Lets the user keep this large view above other windows while roasting.
        Me.TopMost = chkOnTop.Checked
    End Sub
    Private Sub cmdDumpTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDumpTemp.Click
        Me.Close()
    End Sub


    Private Sub tbGas_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbGas.Scroll, tbGas.ValueChanged
        ' Both Scroll and ValueChanged are handled, so the label follows the thumb while dragging
        ' as well as on keyboard or code changes.
        lblgasFlow.Text = tbGas.Value & "%"

    End Sub
    Private Sub tbFan_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFan.Scroll, tbFan.ValueChanged
        lblFanFlow.Text = tbFan.Value & "%"

    End Sub

    Private Sub tbDrumSpeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDrumSpeed.Scroll, tbDrumSpeed.ValueChanged
        ' The drum speed is shown as a percentage of the slider value, not as a measured RPM.
        lblRPM.Text = tbDrumSpeed.Value & "%"
    End Sub


    Private Sub tbGas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbGas.MouseDown
        ' The edit flag is set before the drag starts and cleared in MouseUp only after the
        ' command is sent.
        frmMain.GasEdit = True
    End Sub

    Private Sub tbGas_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbGas.MouseUp
        'check if autoprofile running or auto preheat then change to manual and send command
        If frmMain.Currstate = frmMain.ChipProp.AutoPreHeat Or frmMain.Currstate = frmMain.ChipProp.AutoRun Then
            ' The check uses Or, not OrElse, so both state comparisons are always evaluated.
            If MsgBox("Edit Settings will stop the current Automatic Roast Profile." & vbNewLine & "Proceed?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Change Gas while Auto Running") = vbYes Then
                'restore correct autorunprofile to manual profile
                frmMain.AutoTomanual = True
                ' Copies the running automatic profile into the current profile so manual control
                ' carries on from the same settings.
                frmMain.CurrProfile = frmMain.CurrAutoProf

                ' CURR is sent at once, before the new gas value, so leaving automatic mode comes
                ' first.
                frmMain.ConfigTimeOut("CURR" & vbNullChar)
                frmMain.SendData(frmMain.CommandSent)
            Else
                'get out of here
                GoTo ExitSub
            End If
        End If
        ' With Homebrew set, no command is sent and GasEdit is left as it is.
        If Not frmMain.Homebrew Then
            ' For example, a slider value of 40 is sent as GAS, then PadInteger(40), then a null
            ' terminator.
            frmMain.ConfigTimeOut("GAS" & frmMain.Func.PadInteger(tbGas.Value) & vbNullChar)

            'speed up response
            frmMain.SendData(frmMain.CommandSent)
            frmMain.GasEdit = False
        End If
' Declining the prompt jumps here, so neither CURR nor the gas command is sent.
ExitSub:
    End Sub

    Private Sub tbFan_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbFan.MouseDown
        frmMain.FanEdit = True

    End Sub

    Private Sub tbFan_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbFan.MouseUp
        'check if autoprofile running or auto preheat then change to manual and send command
        If frmMain.Currstate = frmMain.ChipProp.AutoPreHeat Or frmMain.Currstate = frmMain.ChipProp.AutoRun Then
            ' The prompt title says Gas even though this handler changes the fan.
            If MsgBox("Edit Settings will stop the current Automatic Roast Profile." & vbNewLine & "Proceed?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Change Gas while Auto Running") = vbYes Then
                'restore correct autorunprofile to manual profile
                frmMain.AutoTomanual = True
                frmMain.CurrProfile = frmMain.CurrAutoProf

                frmMain.ConfigTimeOut("CURR" & vbNullChar)
                frmMain.SendData(frmMain.CommandSent)
            Else
                'get out of here
                GoTo ExitSub
            End If
        End If


        If Not frmMain.Homebrew Then
            ' Same flow as the gas slider, but with the FAN prefix.
            frmMain.ConfigTimeOut("FAN" & frmMain.Func.PadInteger(tbFan.Value) & vbNullChar)

            'speed up response
            frmMain.SendData(frmMain.CommandSent)
            frmMain.FanEdit = False
        End If

ExitSub:
    End Sub

    Private Sub tbDrumSpeed_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbDrumSpeed.MouseDown
        frmMain.DrumEdit = True
    End Sub

    Private Sub tbDrumSpeed_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbDrumSpeed.MouseUp
        'check if autoprofile running or auto preheat then change to manual and send command
        If frmMain.Currstate = frmMain.ChipProp.AutoPreHeat Or frmMain.Currstate = frmMain.ChipProp.AutoRun Then
            ' Same confirmation as the gas and fan sliders, with the same Gas title.
            If MsgBox("Edit Settings will stop the current Automatic Roast Profile." & vbNewLine & "Proceed?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Change Gas while Auto Running") = vbYes Then
                'restore correct autorunprofile to manual profile
                frmMain.AutoTomanual = True
                frmMain.CurrProfile = frmMain.CurrAutoProf

                frmMain.ConfigTimeOut("CURR" & vbNullChar)
                frmMain.SendData(frmMain.CommandSent)
            Else
                'get out of here
                GoTo ExitSub
            End If
        End If

        If Not frmMain.Homebrew Then
            ' The DSPEED command carries the raw slider value in padded form.
            frmMain.ConfigTimeOut("DSPEED" & frmMain.Func.PadInteger(tbDrumSpeed.Value) & vbNullChar)

            'speed up response
            frmMain.SendData(frmMain.CommandSent)
            frmMain.DrumEdit = False
        End If

ExitSub:
    End Sub

    ''' <summary>
    ''' The load handler is empty, so the labels show nothing until a slider first raises an event.
    ''' </summary>
    Private Sub frmBigView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub
End Class
