' Copies the ten advanced roast segments on this form, along with the profile details held by
' frmProfiles, into the main form's fields, and then starts automatic temperature control there.
' The Run button handler clears earlier control state and loads each segment's flag and limits. It
' then resets per-segment flags and counters, fills the main-form labels, seeds defaults from the
' first graph points and saves settings. It can optionally write the profile back before closing
' both profile forms. Control is switched on only after every value has been placed.
Partial Public Class frmProfileAdvance
    Inherits Form

    Private Sub cmdRunProfile_Click(ByVal e As System.Object, ByVal o As System.EventArgs) Handles cmdRunProfile.Click
        ' Any statement that throws is skipped and the handler carries on. An empty graph series
        ' leaves the old frmMain value in place and still starts control.
        On Error Resume Next
        ' Runs before anything is written to the main form, so every value set below is still in
        ' place after it.
        frmMain.ClearTempControl()

        ' Each checkbox becomes a 1 or 0 flag for its segment: checked gives 1, unchecked gives 0.
        If chk1.Checked = True Then frmMain.Use1 = 1 Else frmMain.Use1 = 0
        If chk2.Checked = True Then frmMain.Use2 = 1 Else frmMain.Use2 = 0
        If chk3.Checked = True Then frmMain.Use3 = 1 Else frmMain.Use3 = 0
        If chk4.Checked = True Then frmMain.Use4 = 1 Else frmMain.Use4 = 0
        If chk5.Checked = True Then frmMain.Use5 = 1 Else frmMain.Use5 = 0
        If chk6.Checked = True Then frmMain.Use6 = 1 Else frmMain.Use6 = 0
        If chk7.Checked = True Then frmMain.Use7 = 1 Else frmMain.Use7 = 0
        If chk8.Checked = True Then frmMain.Use8 = 1 Else frmMain.Use8 = 0
        If chk9.Checked = True Then frmMain.Use9 = 1 Else frmMain.Use9 = 0
        If chk10.Checked = True Then frmMain.Use10 = 1 Else frmMain.Use10 = 0

        ' Each segment copies five numeric boxes, and the inst box feeds the Ignore field.
        frmMain.Min1 = min1.Value
        frmMain.Max1 = max1.Value
        frmMain.Gas1 = gas1.Value
        frmMain.Fan1 = fan1.Value
        frmMain.Ignore1 = inst1.Value

        frmMain.Min2 = min2.Value
        frmMain.Max2 = max2.Value
        frmMain.Gas2 = gas2.Value
        frmMain.Fan2 = fan2.Value
        frmMain.Ignore2 = inst2.Value

        frmMain.Min3 = min3.Value
        frmMain.Max3 = max3.Value
        frmMain.Gas3 = gas3.Value
        frmMain.Fan3 = fan3.Value
        frmMain.Ignore3 = inst3.Value

        frmMain.Min4 = min4.Value
        frmMain.Max4 = max4.Value
        frmMain.Gas4 = gas4.Value
        frmMain.Fan4 = fan4.Value
        frmMain.Ignore4 = inst4.Value

        frmMain.Min5 = min5.Value
        frmMain.Max5 = max5.Value
        frmMain.Gas5 = gas5.Value
        frmMain.Fan5 = fan5.Value
        frmMain.Ignore5 = inst5.Value

        frmMain.Min6 = min6.Value
        frmMain.Max6 = max6.Value
        frmMain.Gas6 = gas6.Value
        frmMain.Fan6 = fan6.Value
        frmMain.Ignore6 = inst6.Value

        frmMain.Min7 = min7.Value
        frmMain.Max7 = max7.Value
        frmMain.Gas7 = gas7.Value
        frmMain.Fan7 = fan7.Value
        frmMain.Ignore7 = inst7.Value

        frmMain.Min8 = min8.Value
        frmMain.Max8 = max8.Value
        frmMain.Gas8 = gas8.Value
        frmMain.Fan8 = fan8.Value
        frmMain.Ignore8 = inst8.Value

        frmMain.Min9 = min9.Value
        frmMain.Max9 = max9.Value
        frmMain.Gas9 = gas9.Value
        frmMain.Fan9 = fan9.Value
        frmMain.Ignore9 = inst9.Value

        frmMain.Min10 = min10.Value
        frmMain.Max10 = max10.Value
        frmMain.Gas10 = gas10.Value
        frmMain.Fan10 = fan10.Value
        frmMain.Ignore10 = inst10.Value

        ' The run is tied to whichever profile frmProfiles currently has selected.
        frmMain.AdvRoastProfNum = frmProfiles.CurrProfile

        ' The binst flags and cinst counters are reset for all ten segments, so the new run starts
        ' with no flag set and every count at zero.
        frmMain.binst1 = False
        frmMain.binst2 = False
        frmMain.binst3 = False
        frmMain.binst4 = False
        frmMain.binst5 = False
        frmMain.binst6 = False
        frmMain.binst7 = False
        frmMain.binst8 = False
        frmMain.binst9 = False
        frmMain.binst10 = False

        frmMain.cinst1 = 0
        frmMain.cinst2 = 0
        frmMain.cinst3 = 0
        frmMain.cinst4 = 0
        frmMain.cinst5 = 0
        frmMain.cinst6 = 0
        frmMain.cinst7 = 0
        frmMain.cinst8 = 0
        frmMain.cinst9 = 0
        frmMain.cinst10 = 0

        frmMain.lblProfName.Text = frmProfiles.txtProfName.Text
        ' The batch size is shown with " kg" appended, so 1.5 becomes "1.5 kg".
        frmMain.lblBatchSize.Text = frmProfiles.txtBatchSize.Value.ToString & " kg"
        frmMain.lblProfTime.Text = frmProfiles.lblProfTime.Text

        ' Display labels use one form of the Deg call, while the stored targets below use another
        ' and are rounded with CInt.
        frmMain.lblLoadTemp.Text = func.Deg(CDbl(frmProfiles.txtLoadTemp.Value), True, False, 2, False)
        frmMain.lblDumpTemp.Text = func.Deg(CDbl(frmProfiles.numDumpTemp.Value.ToString), True, False, 2, False)
        frmMain.cmdDumpTemp.Text = func.Deg(CDbl(frmProfiles.numDumpTemp.Value.ToString), True, False, 2, False)

        ' The main form holds Celsius, so the entries are converted from the shown unit. CInt rounds
        ' half to even, so a dump temperature of 212.5 gives 212 and 213.5 gives 214.
        frmMain.TargetDumpTemp = CInt(func.Deg(CDbl(frmProfiles.numDumpTemp.Value.ToString), False, False, 2, True))
        ' The same dump temperature is stored both as the target and as the profile value.
        frmMain.ProfDumpTemp = CInt(func.Deg(CDbl(frmProfiles.numDumpTemp.Value.ToString), False, False, 2, True))
        frmMain.lblRoRMode.Text = func.Deg(frmProfiles.BRoRMode, True, False, 2, False)
        frmMain.lblDevTComp1.Text = frmProfiles.lblDevCrack1.Text
        frmMain.lblDevTComp2.Text = frmProfiles.lblDevCrack2.Text

        ' The first crack label is filled only when proSweet is True; otherwise it keeps its old
        ' text.
        If frmMain.proSweet = True Then
            frmMain.lblFirstCrack.Text = frmProfiles.CrackStart(1, True, False)
        End If
        frmMain.FindDynamicTurnPoint(True, False)

        ' Value gives the number the box holds, also while its text is being edited.
        frmMain.ProfLoadTemp = CInt(func.Deg(CDbl(frmProfiles.txtLoadTemp.Value), False, False, 2, True))
        ' The flag is set before UpdateLoadTemp, so the update works with the profile load
        ' temperature just stored.
        frmMain.UseProfLoadTemp = True
        frmMain.UpdateLoadTemp()
        frmMain.CurrAutoProf = 0
        ' Defaults come from the first point of each series, rounded by CInt, so a Y value of 47.5
        ' gives 48.
        frmMain.DefGas = CInt(GraphP.Series(gasTempCol).Points(0).YValues(0))
        frmMain.DefFan = CInt(GraphP.Series(fanSpeedCol).Points(0).YValues(0))
        frmMain.DefDSpeed = CInt(GraphP.Series(attr1Col).Points(0).YValues(0))
        frmMain.UseDef = True
        ' Settings are saved before the question, so they are kept whether or not the user answers
        ' Yes.
        frmMain.SaveProfileSettings()
        Dim result As MsgBoxResult = MsgBox("Save to the Profile?", _
        MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Save Profile")

        If result = MsgBoxResult.Yes Then
            ' The main form's temperature unit is passed along so the profile is written in that
            ' unit.
            SavetoProfile(frmMain.tempUnit)
        End If

        ' Lets pending window messages run after the message box closes and before control starts.
        Application.DoEvents()

        ' Control setup happens before TempControl is set to 1 and StartButton is called, so the
        ' run starts only once setup is done.
        frmMain.proftempControl = True
        frmMain.SetupTempControl()
        frmMain.lblTempcontrol.Text = vbNullString
        ' frmProfiles is enabled again before it closes, and the main form is enabled before
        ' control starts.
        frmProfiles.Enabled = True
        frmProfiles.Close()
        frmMain.Enabled = True
        frmMain.TempControl = 1
        frmMain.StartButton(True)
        ' This form closes last, after the main form has taken over.
        Me.Close()

    End Sub

End Class
