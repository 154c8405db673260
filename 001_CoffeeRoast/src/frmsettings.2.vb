' Settings dialog that copies its controls into the AppS settings object and onto frmMain, then
' saves them; it also keeps its own controls consistent while the user edits. ApplySettings is the
' single commit path: it writes every AppS value first, calls AppS.UpdateSettings, and only then
' pushes the new graph, unit, port and baud values into frmMain. The track-bar handlers refresh
' their labels and keep the load temperature below the drum temperature. The cup-description list
' is edited in place through txtEdit, with commas stripped, because the ten entries are later
' joined into one comma-separated string. Each of the ten temperature rows is locked by its
' checkbox only when IsInRange accepts its min/max pair.
Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index of the lstDesc entry that txtEdit is editing; it starts at 0, so cmdEdit writes to the
    ''' first entry until the list is clicked.
    ''' </summary>
    Private selectedItem As Integer

    Private Sub ApplySettings()

        ApplyUpdates = True

        ' The same five track-bar values go both to AppS and to frmMain, so the dialog and the
        ' main form start from identical maxima.
        AppS.SetMaxTemps(tbBean.Value, tbDrum.Value, tbExht.Value, tbFlue.Value, tbLoadTemp.Value)
        frmMain.SetTemps(tbBean.Value, tbDrum.Value, tbExht.Value, tbFlue.Value, tbLoadTemp.Value, ChkGasFanControl.Checked, tbGas.Value, tbFan.Value, tbDrSp.Value)


        ' The ten description entries are joined with a comma after each one, so ten items give
        ' ten commas, including a trailing one.
        Dim NewDesc As String = String.Empty
        Try
            For i = 0 To 9
                NewDesc &= (lstDesc.Items.Item(i).ToString & ",")
            Next
        Catch
            NewDesc = "2,2,2,2,3,3,3,3,3,5"
        End Try

        AppS.CupProperties = NewDesc

        ' With proSweet False the ten fixed rows are stored; otherwise the rules are read from the
        ' lstRules listview, both into AppS and into frmMain.SettingsRules.
        If frmMain.proSweet = False Then
            ' tempUnit 0 means the row values are stored as entered; any other unit has min and
            ' max converted from Fahrenheit first, while gas and fan are never converted.
            If frmMain.tempUnit = 0 Then
                AppS.TempControls(CSet.CSettings.RoastUnits.One, chk1.Checked, Convert.ToInt32(min1.Value), Convert.ToInt32(max1.Value), Convert.ToInt32(gas1.Value), Convert.ToInt32(fan1.Value))
                AppS.TempControls(CSet.CSettings.RoastUnits.Two, chk2.Checked, Convert.ToInt32(min2.Value), Convert.ToInt32(max2.Value), Convert.ToInt32(gas2.Value), Convert.ToInt32(fan2.Value))
                AppS.TempControls(CSet.CSettings.RoastUnits.Three, chk3.Checked, Convert.ToInt32(min3.Value), Convert.ToInt32(max3.Value), Convert.ToInt32(gas3.Value), Convert.ToInt32(fan3.Value))
                AppS.TempControls(CSet.CSettings.RoastUnits.Four, chk4.Checked, Convert.ToInt32(min4.Value), Convert.ToInt32(max4.Value), Convert.ToInt32(gas4.Value), Convert.ToInt32(fan4.Value))
                AppS.TempControls(CSet.CSettings.RoastUnits.Five, chk5.Checked, Convert.ToInt32(min5.Value), Convert.ToInt32(max5.Value), Convert.ToInt32(gas5.Value), Convert.ToInt32(fan5.Value))
                AppS.TempControls(CSet.CSettings.RoastUnits.Six, chk6.Checked, Convert.ToInt32(min6.Value), Convert.ToInt32(max6.Value), Convert.ToInt32(gas6.Value), Convert.ToInt32(fan6.Value))
                AppS.TempControls(CSet.CSettings.RoastUnits.Seven, chk7.Checked, Convert.ToInt32(min7.Value), Convert.ToInt32(max7.Value), Convert.ToInt32(gas7.Value), Convert.ToInt32(fan7.Value))
                AppS.TempControls(CSet.CSettings.RoastUnits.Eight, chk8.Checked, Convert.ToInt32(min8.Value), Convert.ToInt32(max8.Value), Convert.ToInt32(gas8.Value), Convert.ToInt32(fan8.Value))
                AppS.TempControls(CSet.CSettings.RoastUnits.Nine, chk9.Checked, Convert.ToInt32(min9.Value), Convert.ToInt32(max9.Value), Convert.ToInt32(gas9.Value), Convert.ToInt32(fan9.Value))
                AppS.TempControls(CSet.CSettings.RoastUnits.Ten, chk10.Checked, Convert.ToInt32(min10.Value), Convert.ToInt32(max10.Value), Convert.ToInt32(gas10.Value), Convert.ToInt32(fan10.Value))
            Else
                ' The converted Double is rounded by CInt to the nearest integer, with ties going
                ' to the even value; for example, a conversion result of 204.44 is stored as 204.
                AppS.TempControls(CSet.CSettings.RoastUnits.One, chk1.Checked, CInt(Func.fahrenheitToCelcius(Convert.ToDouble(min1.Value), 2)), CInt(Func.fahrenheitToCelcius(Convert.ToDouble(max1.Value), 2)), Convert.ToInt32(gas1.Value), Convert.ToInt32(fan1.Value))
                AppS.TempControls(CSet.CSettings.RoastUnits.Two, chk2.Checked, CInt(Func.fahrenheitToCelcius(Convert.ToDouble(min2.Value), 2)), CInt(Func.fahrenheitToCelcius(Convert.ToDouble(max2.Value), 2)), Convert.ToInt32(gas2.Value), Convert.ToInt32(fan2.Value))
                AppS.TempControls(CSet.CSettings.RoastUnits.Three, chk3.Checked, CInt(Func.fahrenheitToCelcius(Convert.ToDouble(min3.Value), 2)), CInt(Func.fahrenheitToCelcius(Convert.ToDouble(max3.Value), 2)), Convert.ToInt32(gas3.Value), Convert.ToInt32(fan3.Value))
                AppS.TempControls(CSet.CSettings.RoastUnits.Four, chk4.Checked, CInt(Func.fahrenheitToCelcius(Convert.ToDouble(min4.Value), 2)), CInt(Func.fahrenheitToCelcius(Convert.ToDouble(max4.Value), 2)), Convert.ToInt32(gas4.Value), Convert.ToInt32(fan4.Value))
                AppS.TempControls(CSet.CSettings.RoastUnits.Five, chk5.Checked, CInt(Func.fahrenheitToCelcius(Convert.ToDouble(min5.Value), 2)), CInt(Func.fahrenheitToCelcius(Convert.ToDouble(max5.Value), 2)), Convert.ToInt32(gas5.Value), Convert.ToInt32(fan5.Value))
                AppS.TempControls(CSet.CSettings.RoastUnits.Six, chk6.Checked, CInt(Func.fahrenheitToCelcius(Convert.ToDouble(min6.Value), 2)), CInt(Func.fahrenheitToCelcius(Convert.ToDouble(max6.Value), 2)), Convert.ToInt32(gas6.Value), Convert.ToInt32(fan6.Value))
                AppS.TempControls(CSet.CSettings.RoastUnits.Seven, chk7.Checked, CInt(Func.fahrenheitToCelcius(Convert.ToDouble(min7.Value), 2)), CInt(Func.fahrenheitToCelcius(Convert.ToDouble(max7.Value), 2)), Convert.ToInt32(gas7.Value), Convert.ToInt32(fan7.Value))
                AppS.TempControls(CSet.CSettings.RoastUnits.Eight, chk8.Checked, CInt(Func.fahrenheitToCelcius(Convert.ToDouble(min8.Value), 2)), CInt(Func.fahrenheitToCelcius(Convert.ToDouble(max8.Value), 2)), Convert.ToInt32(gas8.Value), Convert.ToInt32(fan8.Value))
                AppS.TempControls(CSet.CSettings.RoastUnits.Nine, chk9.Checked, CInt(Func.fahrenheitToCelcius(Convert.ToDouble(min9.Value), 2)), CInt(Func.fahrenheitToCelcius(Convert.ToDouble(max9.Value), 2)), Convert.ToInt32(gas9.Value), Convert.ToInt32(fan9.Value))
                AppS.TempControls(CSet.CSettings.RoastUnits.Ten, chk10.Checked, CInt(Func.fahrenheitToCelcius(Convert.ToDouble(min10.Value), 2)), CInt(Func.fahrenheitToCelcius(Convert.ToDouble(max10.Value), 2)), Convert.ToInt32(gas10.Value), Convert.ToInt32(fan10.Value))
            End If
        Else
            ' Both calls receive frmMain.tempUnit, which still holds the unit the dialog was
            ' opened with; the combo's new unit is only copied to frmMain further down.
            AppS.ListviewToRules(lstRules, frmMain.tempUnit)
            frmMain.SettingsRules = Func.ListviewToRules(lstRules, frmMain.tempUnit)

        End If

        AppS.FirstRun = 1
        ' AppS stores these switches as 0 or 1 rather than Boolean.
        If chkEnableTemp.Checked = True Then
            AppS.TempControl = 1
        Else
            AppS.TempControl = 0
        End If

        AppS.TempDelay = Convert.ToInt32(numDelay.Value)

        ' The checkbox is turned into 0 or 1 and back with CBool, so 1 arrives as True and 0 as
        ' False.
        Dim GasFanControlInt = 0
        If ChkGasFanControl.Checked Then
            GasFanControlInt = 1
        End If
        AppS.SetGasFanControl(CBool(GasFanControlInt), tbGas.Value, tbFan.Value, tbDrSp.Value)
        AppS.GraphMinTime = tbGraphMin.Value
        AppS.RoRSensitivity = tbRoRGraph.Value
        AppS.GraphY = tbGraphY.Value
        AppS.GraphRoRYPos = tbRoRYPlus.Value
        AppS.GraphRoRYNeg = tbRoRyNeg.Value
        ' Only the non-delta branch touches frmGraph, showing its sensitivity bar and hiding its
        ' label; the delta branch leaves frmGraph as it was.
        If opDelta.Checked Then
            frmMain.lblCPMDelta.Text = "Activity"
            frmMain.useDelta = True
            AppS.UseDelta = 1
        Else
            frmMain.lblCPMDelta.Text = "Sensitivity"
            frmMain.useDelta = False
            frmGraph.tbSensitivity.Visible = True
            frmGraph.lblSens.Visible = False
            AppS.UseDelta = 0
        End If

        AppS.TemperatureUnit = cmbTempUnit.SelectedIndex

        AppS.DataPort = cmbDataPort.Text
        AppS.SlidersOrNumber = cmbSliderOrNumpicker.SelectedIndex
        ' PauseR is raised before the settings are written, and DoEvents then lets pending window
        ' messages run before frmMain is reconfigured from the saved values.
        frmMain.PauseR = True
        AppS.UpdateSettings()
        Application.DoEvents()

        ' The profile-driven load temperature and temperature control are switched off on every
        ' apply.
        frmMain.UseProfLoadTemp = False
        frmMain.proftempControl = False
        frmMain.MinGraph = tbGraphMin.Value
        frmMain.ChangeGraphMinTime(tbGraphMin.Value)
        frmMain.RoRSensitivity = tbRoRGraph.Value
        frmMain.RoRGraphMinPos = tbRoRYPlus.Value
        frmMain.RoRGraphMinNeg = tbRoRyNeg.Value

        frmMain.MinGraphY = tbGraphY.Value
        frmMain.ChangeGraphMinY(frmMain.MinGraphY)
        frmMain.ChangeRoRY(tbRoRYPlus.Value, tbRoRyNeg.Value)

        ' LoadTempSettings reads from AppS, so it must come after UpdateSettings and after the
        ' TempControls calls above.
        frmMain.LoadTempSettings(AppS)

        ' This is where frmMain adopts the newly chosen unit; SetAllTempValues and the button
        ' labels below are computed with it.
        frmMain.tempUnit = cmbTempUnit.SelectedIndex

        frmMain.Comport = cmbDataPort.Text


        frmMain.SetAllTempValues(cmbTempUnit.SelectedIndex)


        frmMain.cmdDumpTemp.Text = frmMain.Func.Deg(frmMain.TargetDumpTemp, True, False, 0, False)
        frmMain.cmdLoadTemp.Text = frmMain.Func.Deg(frmMain.CurrLoadTemp, True, False, 0, False)
        frmMain.DoSlidersOrPickers()

        ' The baud text is saved to My.Settings before it is parsed, and CInt throws on text that
        ' is not a number, so by then everything above has already been applied.
        My.Settings.Baudrate = cmbBaudrate.Text
        My.Settings.Save()

        frmMain.SerialPort.BaudRate = CInt(cmbBaudrate.Text)
    End Sub

    ''' <summary>
    ''' Left-pads to at least four digits with zeros: 7 gives "0007", while 12345 stays "12345".
    ''' </summary>
    Public Function PadInteger(ByVal intVal As Integer) As String
        Return intVal.ToString.PadLeft(4, "0"c)
    End Function

    ''' <summary>
    ''' Refresh forces the "Defaults" label to paint before SetAlltoDefault runs, because the label
    ''' is reset to "Settings" as soon as that call returns.
    ''' </summary>
    Private Sub RestoreToDefaults_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDefaults.Click
        'setup defaults
        lblSettings.Text = "Defaults"
        Me.Refresh()
        AppS.SetAlltoDefault()
        lblSettings.Text = "Settings"
    End Sub

    ''' <summary>
    ''' Scroll and ValueChanged run the same update; ValueChanged also fires when code sets the
    ''' value, so the label stays correct either way.
    ''' </summary>
    Private Sub ExhtTrackBox_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbExht.Scroll
        lblExht.Text = Func.Deg(tbExht.Value, True, False, 0, False)
    End Sub

    Private Sub ExhtTrackBox_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbExht.ValueChanged
        lblExht.Text = Func.Deg(tbExht.Value, True, False, 0, False)
    End Sub

    Private Sub FlueTrackBox_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFlue.Scroll
        lblFlue.Text = Func.Deg(tbFlue.Value, True, False, 0, False)
    End Sub

    Private Sub FlueTrackBox_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFlue.ValueChanged
        lblFlue.Text = Func.Deg(tbFlue.Value, True, False, 0, False)
    End Sub
    ''' <summary>
    ''' The load temperature is kept at least 5 below the drum temperature: with drum 200 and load
    ''' 198, load becomes 195 and its maximum becomes 195. The value is lowered before the maximum,
    ''' so it never sits above the new maximum. In this Scroll version, any exception from these
    ''' assignments is swallowed after the label has already been updated.
    ''' </summary>
    Private Sub DrumTrackBox_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDrum.Scroll
        Try
            lblDrum.Text = Func.Deg(tbDrum.Value, True, False, 2, False)
            If tbLoadTemp.Value > tbDrum.Value - 5 Then tbLoadTemp.Value = tbDrum.Value - 5
            tbLoadTemp.Maximum = tbDrum.Value - 5
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same clamp as the Scroll handler, but without the Try, so any exception here reaches the
    ''' caller.
    ''' </summary>
    Private Sub DrumTrackBox_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDrum.ValueChanged
        lblDrum.Text = Func.Deg(tbDrum.Value, True, False, 2, False)
        If tbLoadTemp.Value > tbDrum.Value - 5 Then tbLoadTemp.Value = tbDrum.Value - 5
        tbLoadTemp.Maximum = tbDrum.Value - 5
    End Sub

    ''' <summary>
    ''' Selects the whole clicked entry in txtEdit so that typing replaces it. A click on empty
    ''' space leaves SelectedItem as Nothing, and ToString then throws; the Catch restores the
    ''' previous selection instead.
    ''' </summary>
    Private Sub ListBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstDesc.Click
        Try
            txtEdit.Text = lstDesc.SelectedItem.ToString
            selectedItem = lstDesc.SelectedIndex
            txtEdit.Select(0, txtEdit.TextLength)
            txtEdit.Focus()
        Catch
            lstDesc.SelectedIndex = selectedItem
            txtEdit.Select(0, txtEdit.TextLength)
            txtEdit.Focus()
        End Try
    End Sub

    ''' <summary>
    ''' Writes the edited text back over the remembered entry; a negative index is skipped.
    ''' </summary>
    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        If selectedItem >= 0 Then
            lstDesc.Items.Item(selectedItem) = txtEdit.Text
        End If
    End Sub


    ''' <summary>
    ''' Commas are stripped because ApplySettings uses them to separate the entries. Assigning Text
    ''' here raises TextChanged again, but the second pass finds no comma and sets the same text.
    ''' </summary>
    Private Sub txtEdit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEdit.TextChanged
        Dim oldString As String = txtEdit.Text
        Dim charRemoved As String
        Dim charCount As Integer = txtEdit.SelectionStart
        Dim remCount As Integer
        For n = 0 To txtEdit.Text.Length - 1
            charRemoved = txtEdit.Text.Substring(n, 1)
            If charRemoved = "," Then
                oldString = oldString.Replace(charRemoved, String.Empty)
                ' remCount is 1 whenever at least one comma was found, whatever the count, so the
                ' caret moves back by exactly one position.
                remCount = 1
            End If
        Next
        txtEdit.Text = oldString
        txtEdit.Select(charCount - remCount, 0)

    End Sub

    ''' <summary>
    ''' Each assignment raises that row's own CheckedChanged handler whenever the state changes, so
    ''' every row is range-checked and may refuse the check.
    ''' </summary>
    Private Sub chkAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAll.CheckedChanged
        chk1.Checked = chkAll.Checked
        chk2.Checked = chkAll.Checked
        chk3.Checked = chkAll.Checked
        chk4.Checked = chkAll.Checked
        chk5.Checked = chkAll.Checked
        chk6.Checked = chkAll.Checked
        chk7.Checked = chkAll.Checked
        chk8.Checked = chkAll.Checked
        chk9.Checked = chkAll.Checked
        chk10.Checked = chkAll.Checked
    End Sub

    ''' <summary>
    ''' Checking a row colours its panel green and then asks IsInRange about row 1's min and max. If
    ''' that returns False, setting Checked to False re-enters this handler, which greys the panel;
    ''' the outer call then finishes with the inputs enabled. The row's four inputs are disabled
    ''' only while it stays checked.
    ''' </summary>
    Private Sub chk1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk1.CheckedChanged
        If chk1.Checked = False Then
            P1.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P1.BackColor = Color.FromArgb(128, 255, 128)
            chk1.Checked = IsInRange(1, Convert.ToInt32(min1.Value), Convert.ToInt32(max1.Value))
        End If
        min1.Enabled = Not chk1.Checked
        max1.Enabled = Not chk1.Checked
        gas1.Enabled = Not chk1.Checked
        fan1.Enabled = Not chk1.Checked
    End Sub

    ''' <summary>
    ''' Same pattern as row 1, for row 2.
    ''' </summary>
    Private Sub chk2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk2.CheckedChanged
        If chk2.Checked = False Then
            P2.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P2.BackColor = Color.FromArgb(128, 255, 128)
            chk2.Checked = IsInRange(2, Convert.ToInt32(min2.Value), Convert.ToInt32(max2.Value))
        End If
        min2.Enabled = Not chk2.Checked
        max2.Enabled = Not chk2.Checked
        gas2.Enabled = Not chk2.Checked
        fan2.Enabled = Not chk2.Checked
    End Sub

    ''' <summary>
    ''' Same pattern as row 1, for row 3.
    ''' </summary>
    Private Sub chk3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk3.CheckedChanged
        If chk3.Checked = False Then
            P3.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P3.BackColor = Color.FromArgb(128, 255, 128)
            chk3.Checked = IsInRange(3, Convert.ToInt32(min3.Value), Convert.ToInt32(max3.Value))
        End If
        min3.Enabled = Not chk3.Checked
        max3.Enabled = Not chk3.Checked
        gas3.Enabled = Not chk3.Checked
        fan3.Enabled = Not chk3.Checked
    End Sub

    ''' <summary>
    ''' Same pattern as row 1, for row 4.
    ''' </summary>
    Private Sub chk4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk4.CheckedChanged
        If chk4.Checked = False Then
            P4.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P4.BackColor = Color.FromArgb(128, 255, 128)
            chk4.Checked = IsInRange(4, Convert.ToInt32(min4.Value), Convert.ToInt32(max4.Value))
        End If
        min4.Enabled = Not chk4.Checked
        max4.Enabled = Not chk4.Checked
        gas4.Enabled = Not chk4.Checked
        fan4.Enabled = Not chk4.Checked
    End Sub

    ''' <summary>
    ''' Same pattern as row 1, for row 5.
    ''' </summary>
    Private Sub chk5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk5.CheckedChanged
        If chk5.Checked = False Then
            P5.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P5.BackColor = Color.FromArgb(128, 255, 128)
            chk5.Checked = IsInRange(5, Convert.ToInt32(min5.Value), Convert.ToInt32(max5.Value))
        End If
        min5.Enabled = Not chk5.Checked
        max5.Enabled = Not chk5.Checked
        gas5.Enabled = Not chk5.Checked
        fan5.Enabled = Not chk5.Checked
    End Sub
    ''' <summary>
    ''' Same pattern as row 1, for row 6.
    ''' </summary>
    Private Sub chk6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk6.CheckedChanged
        If chk6.Checked = False Then
            P6.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P6.BackColor = Color.FromArgb(128, 255, 128)
            chk6.Checked = IsInRange(6, Convert.ToInt32(min6.Value), Convert.ToInt32(max6.Value))
        End If
        min6.Enabled = Not chk6.Checked
        max6.Enabled = Not chk6.Checked
        gas6.Enabled = Not chk6.Checked
        fan6.Enabled = Not chk6.Checked
    End Sub

    ''' <summary>
    ''' Same pattern as row 1, for row 7.
    ''' </summary>
    Private Sub chk7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk7.CheckedChanged
        If chk7.Checked = False Then
            P7.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P7.BackColor = Color.FromArgb(128, 255, 128)
            chk7.Checked = IsInRange(7, Convert.ToInt32(min7.Value), Convert.ToInt32(max7.Value))
        End If
        min7.Enabled = Not chk7.Checked
        max7.Enabled = Not chk7.Checked
        gas7.Enabled = Not chk7.Checked
        fan7.Enabled = Not chk7.Checked
    End Sub
    ''' <summary>
    ''' Same pattern as row 1, for row 8.
    ''' </summary>
    Private Sub chk8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk8.CheckedChanged
        If chk8.Checked = False Then
            P8.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P8.BackColor = Color.FromArgb(128, 255, 128)
            chk8.Checked = IsInRange(8, Convert.ToInt32(min8.Value), Convert.ToInt32(max8.Value))
        End If
        min8.Enabled = Not chk8.Checked
        max8.Enabled = Not chk8.Checked
        gas8.Enabled = Not chk8.Checked
        fan8.Enabled = Not chk8.Checked
    End Sub

    ''' <summary>
    ''' Same pattern as row 1, for row 9.
    ''' </summary>
    Private Sub chk9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk9.CheckedChanged
        If chk9.Checked = False Then
            P9.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P9.BackColor = Color.FromArgb(128, 255, 128)
            chk9.Checked = IsInRange(9, Convert.ToInt32(min9.Value), Convert.ToInt32(max9.Value))
        End If
        min9.Enabled = Not chk9.Checked
        max9.Enabled = Not chk9.Checked
        gas9.Enabled = Not chk9.Checked
        fan9.Enabled = Not chk9.Checked
    End Sub

    ''' <summary>
    ''' Same pattern as row 1, for row 10, the last row that ApplySettings reads.
    ''' </summary>
    Private Sub chk10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk10.CheckedChanged

        If chk10.Checked = False Then
            P10.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P10.BackColor = Color.FromArgb(128, 255, 128)
            chk10.Checked = IsInRange(10, Convert.ToInt32(min10.Value), Convert.ToInt32(max10.Value))
        End If
        min10.Enabled = Not chk10.Checked
        max10.Enabled = Not chk10.Checked
        gas10.Enabled = Not chk10.Checked
        fan10.Enabled = Not chk10.Checked
    End Sub


End Class
