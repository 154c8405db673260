' Settings window: on Load it fills its controls from frmMain.AppS, Apply writes them back through
' ApplySettings before closing, and Close discards the edits. Either way, FormClosed re-enables
' frmMain. Two buttons run their actions only after a Yes in a message box, and the trackbar
' handlers keep their labels in step with the values.
Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form


    Private Sub lockSlidersorPickers_Click(sender As Object, e As EventArgs) Handles lockSlidersorPickers.Click
        ' The process is started only when the user answers Yes; any other answer does nothing.
        If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(25792), vbYesNo + vbInformation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(43718)) = MsgBoxResult.Yes Then
            Dim tempProcess As Process
            tempProcess = Process.Start(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(934))
        End If

    End Sub

    Private Sub cmdResetRoaster_Click(sender As Object, e As EventArgs) Handles cmdResetRoaster.Click
        If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(79206), vbYesNo + vbCritical, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(79628)) = vbYes Then
            ' With no device found, a confirmed reset sends nothing; ConfigTimeOut is called
            ' before SendData sends frmMain.CommandSent.
            If frmMain.FoundDevice Then
                frmMain.ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(79670))
                frmMain.SendData(frmMain.CommandSent)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Shows the saved settings: the values come from frmMain's CSettings, which ApplySettings
    ''' writes back. The stage range checks start only after the values are in place.
    ''' </summary>
    Private Sub frmSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AppS = frmMain.AppS
        tbDrum.Value = AppS.MaxDrumTemp
        tbBean.Value = AppS.MaxBeanTemp
        tbExht.Value = AppS.MaxExhtTemp
        tbFlue.Value = AppS.MaxFlueTemp
        ' Setting a TrackBar Value above its Maximum throws, so the saved load temperature is
        ' clamped: 300 with a maximum of 250 shows 250.
        tbLoadTemp.Value = Math.Min(AppS.LoadTemp, tbLoadTemp.Maximum)
        ChkGasFanControl.Checked = AppS.UseGasFanControl
        tbGas.Value = AppS.GasValue
        tbFan.Value = AppS.FanValue
        tbDrSp.Value = AppS.DrumSpeedValue
        tbGraphMin.Value = AppS.GraphMinTime
        tbRoRGraph.Value = AppS.RoRSensitivity
        tbGraphY.Value = AppS.GraphY
        tbRoRYPlus.Value = AppS.GraphRoRYPos
        tbRoRyNeg.Value = AppS.GraphRoRYNeg
        ' A UseDelta of 1 selects Delta; any other value selects CPM.
        opDelta.Checked = (AppS.UseDelta = 1)
        opCPM.Checked = Not opDelta.Checked
        cmbTempUnit.SelectedIndex = AppS.TemperatureUnit
        cmbDataPort.Items.AddRange(System.IO.Ports.SerialPort.GetPortNames())
        cmbDataPort.Text = AppS.DataPort
        cmbBaudrate.Text = My.Settings.Baudrate
        cmbSliderOrNumpicker.SelectedIndex = AppS.SlidersOrNumber
        chkEnableTemp.Checked = (AppS.TempControl = 1)
        numDelay.Value = AppS.TempDelay
        lstDesc.Items.Clear()
        ' Only the first ten comma-separated entries are listed; an empty CupProperties still
        ' yields one empty entry.
        For Each Desc As String In AppS.CupProperties.Split(","c)
            If lstDesc.Items.Count < 10 Then lstDesc.Items.Add(Desc)
        Next
        SetTempFormat(AppS.TemperatureUnit)
        Settings_Profiles = True
        ' Each stage's tick as saved; a ticked stage passes the range check that ticked it.
        Dim Stages As List(Of CDat.CFunctions.Rule) = AppS.TempRules(0)
        For n As Integer = 1 To 10
            ' Finds chk1 to chk10 anywhere in the nested controls; chk3 takes Stages(2), so
            ' TempRules(0) needs at least ten rules.
            CType(Controls.Find("chk" & n, True)(0), CheckBox).Checked = (Stages(n - 1).isEnabled = 1)
        Next
    End Sub

    Private Sub cmdApply_Click(sender As Object, e As EventArgs) Handles cmdApply.Click
        ' Saves first; Close then raises FormClosed, which re-enables frmMain.
        ApplySettings()
        Me.Close()
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        ' Closes without calling ApplySettings, so the edits are dropped.
        Me.Close()
    End Sub

    ''' <summary>frmMain is disabled while this window is open (cmdSettings_Click).</summary>
    Private Sub frmSettings_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        frmMain.Enabled = True
    End Sub

    Private Sub tbBean_Scroll(sender As Object, e As EventArgs) Handles tbBean.Scroll, tbBean.ValueChanged
        ' Because ValueChanged is handled too, the values set in Load also fill the label, not
        ' only user scrolling.
        lblBean.Text = Func.Deg(tbBean.Value, True, False, 0, False)
    End Sub

    Private Sub tbLoadTemp_Scroll(sender As Object, e As EventArgs) Handles tbLoadTemp.Scroll, tbLoadTemp.ValueChanged
        lblLoadTemp.Text = Func.Deg(tbLoadTemp.Value, True, False, 0, False)
    End Sub

End Class
