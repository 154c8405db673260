' A settings window for ten heating rows, each with a checkbox, min, max, gas and fan inputs and a
' coloured panel. Ticking a row turns its panel green, asks IsInRange about that row's limits, and
' locks the row's inputs while the tick holds. The update button copies all ten rows, the enable
' flag and the delay into AppS, saves them with AppS.UpdateSettings, and then has frmMain reload
' its rules from AppS. Close only hides the form, so its control values persist until it is shown
' again.
Partial Public Class frmTempSett
    Inherits System.Windows.Forms.Form

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' Hide rather than Close keeps this instance and every row's inputs, so reopening shows
        ' the last values entered.
        Me.Hide()
    End Sub

    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        UpdateSettings()
    End Sub

    Private Sub UpdateSettings()

        ' Each call passes one RoastUnits slot with its row's tick and its min, max, gas and fan
        ' values; row n of the form always maps to HeatingN.
        AppS.TempControls(CSet.CSettings.RoastUnits.Heating1, chk1.Checked, min1.Value, max1.Value, gas1.Value, fan1.Value)
        AppS.TempControls(CSet.CSettings.RoastUnits.Heating2, chk2.Checked, min2.Value, max2.Value, gas2.Value, fan2.Value)
        AppS.TempControls(CSet.CSettings.RoastUnits.Heating3, chk3.Checked, min3.Value, max3.Value, gas3.Value, fan3.Value)
        AppS.TempControls(CSet.CSettings.RoastUnits.Heating4, chk4.Checked, min4.Value, max4.Value, gas4.Value, fan4.Value)
        AppS.TempControls(CSet.CSettings.RoastUnits.Heating5, chk5.Checked, min5.Value, max5.Value, gas5.Value, fan5.Value)
        AppS.TempControls(CSet.CSettings.RoastUnits.Heating6, chk6.Checked, min6.Value, max6.Value, gas6.Value, fan6.Value)
        AppS.TempControls(CSet.CSettings.RoastUnits.Heating7, chk7.Checked, min7.Value, max7.Value, gas7.Value, fan7.Value)
        AppS.TempControls(CSet.CSettings.RoastUnits.Heating8, chk8.Checked, min8.Value, max8.Value, gas8.Value, fan8.Value)
        AppS.TempControls(CSet.CSettings.RoastUnits.Heating9, chk9.Checked, min9.Value, max9.Value, gas9.Value, fan9.Value)
        AppS.TempControls(CSet.CSettings.RoastUnits.Heating10, chk10.Checked, min10.Value, max10.Value, gas10.Value, fan10.Value)

        ' AppS stores the master switch as the integer 1 or 0 rather than as a Boolean.
        If chkEnableTemp.Checked = True Then
            AppS.TempControl = 1
        Else
            AppS.TempControl = 0
        End If

        AppS.TempDelay = numDelay.Value

        ' This runs only after every field above is set on AppS, so the save includes this form's
        ' latest values.
        AppS.UpdateSettings()
        ' Lets queued window messages run before frmMain reloads from AppS.
        Application.DoEvents()

        ' frmMain reads its settings back from AppS, so this call must follow the AppS update;
        ' calling it earlier would load the old values.
        frmMain.LoadTempSettings(AppS)
        If chkEnableTemp.Checked = False Then
            'clear applied rules
            frmMain.UpdateRuleWindow(-1)
        End If

    End Sub

#Region "Checkbox Changed"


    ''' <summary>
    ''' When row 1 is ticked, IsInRange may veto it: a False result sets Checked to False, which
    ''' raises this handler again inside itself. That nested pass greys the panel and re-enables the
    ''' inputs. The outer pass then also sees Checked as False and re-enables them, so a vetoed tick
    ''' leaves the row grey and editable. A True result leaves Checked unchanged, so no second event
    ''' fires.
    ''' </summary>
    Private Sub chk1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk1.CheckedChanged
        If chk1.Checked = False Then
            P1.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Else
            P1.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
            chk1.Checked = IsInRange(1, min1.Value, max1.Value)
        End If
        ' Inputs are locked while the row is ticked, so min, max, gas and fan cannot change under
        ' a row that has already been accepted.
        min1.Enabled = Not chk1.Checked
        max1.Enabled = Not chk1.Checked
        gas1.Enabled = Not chk1.Checked
        fan1.Enabled = Not chk1.Checked

    End Sub
    ''' <summary>
    ''' Same pattern as row 1, but for row 2: panel P2 and inputs min2 through fan2, with 2 passed
    ''' to IsInRange.
    ''' </summary>
    Private Sub chk2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk2.CheckedChanged
        If chk2.Checked = False Then
            P2.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Else
            P2.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
            chk2.Checked = IsInRange(2, min2.Value, max2.Value)
        End If
        min2.Enabled = Not chk2.Checked
        max2.Enabled = Not chk2.Checked
        gas2.Enabled = Not chk2.Checked
        fan2.Enabled = Not chk2.Checked

    End Sub

    ''' <summary>
    ''' Row 3 follows the same tick, check and lock cycle, passing 3 to IsInRange.
    ''' </summary>
    Private Sub chk3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk3.CheckedChanged
        If chk3.Checked = False Then
            P3.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Else
            P3.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
            chk3.Checked = IsInRange(3, min3.Value, max3.Value)
        End If
        min3.Enabled = Not chk3.Checked
        max3.Enabled = Not chk3.Checked
        gas3.Enabled = Not chk3.Checked
        fan3.Enabled = Not chk3.Checked

    End Sub

    ''' <summary>
    ''' Row 4 follows the same cycle; a refused tick re-enters this handler once and leaves P4 grey.
    ''' </summary>
    Private Sub chk4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk4.CheckedChanged
        If chk4.Checked = False Then
            P4.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Else
            P4.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
            chk4.Checked = IsInRange(4, min4.Value, max4.Value)
        End If
        min4.Enabled = Not chk4.Checked
        max4.Enabled = Not chk4.Checked
        gas4.Enabled = Not chk4.Checked
        fan4.Enabled = Not chk4.Checked

    End Sub

    ''' <summary>
    ''' Row 5 follows the same cycle, passing 5 to IsInRange.
    ''' </summary>
    Private Sub chk5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk5.CheckedChanged
        If chk5.Checked = False Then
            P5.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Else
            P5.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
            chk5.Checked = IsInRange(5, min5.Value, max5.Value)
        End If
        min5.Enabled = Not chk5.Checked
        max5.Enabled = Not chk5.Checked
        gas5.Enabled = Not chk5.Checked
        fan5.Enabled = Not chk5.Checked

    End Sub

    ''' <summary>
    ''' Row 6 follows the same cycle, passing 6 to IsInRange.
    ''' </summary>
    Private Sub chk6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk6.CheckedChanged
        If chk6.Checked = False Then
            P6.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Else
            P6.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
            chk6.Checked = IsInRange(6, min6.Value, max6.Value)
        End If
        min6.Enabled = Not chk6.Checked
        max6.Enabled = Not chk6.Checked
        gas6.Enabled = Not chk6.Checked
        fan6.Enabled = Not chk6.Checked

    End Sub

    ''' <summary>
    ''' Row 7 follows the same cycle, passing 7 to IsInRange.
    ''' </summary>
    Private Sub chk7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk7.CheckedChanged
        If chk7.Checked = False Then
            P7.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Else
            P7.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
            chk7.Checked = IsInRange(7, min7.Value, max7.Value)
        End If
        min7.Enabled = Not chk7.Checked
        max7.Enabled = Not chk7.Checked
        gas7.Enabled = Not chk7.Checked
        fan7.Enabled = Not chk7.Checked

    End Sub

    ''' <summary>
    ''' Row 8 follows the same cycle, passing 8 to IsInRange.
    ''' </summary>
    Private Sub chk8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk8.CheckedChanged
        If chk8.Checked = False Then
            P8.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Else
            P8.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
            chk8.Checked = IsInRange(8, min8.Value, max8.Value)
        End If
        min8.Enabled = Not chk8.Checked
        max8.Enabled = Not chk8.Checked
        gas8.Enabled = Not chk8.Checked
        fan8.Enabled = Not chk8.Checked

    End Sub

    ''' <summary>
    ''' Row 9 follows the same cycle, passing 9 to IsInRange.
    ''' </summary>
    Private Sub chk9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk9.CheckedChanged
        If chk9.Checked = False Then
            P9.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Else
            P9.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
            chk9.Checked = IsInRange(9, min9.Value, max9.Value)
        End If
        min9.Enabled = Not chk9.Checked
        max9.Enabled = Not chk9.Checked
        gas9.Enabled = Not chk9.Checked
        fan9.Enabled = Not chk9.Checked

    End Sub

    ''' <summary>
    ''' Row 10 follows the same cycle, passing 10 to IsInRange; its values reach AppS only when the
    ''' update button runs UpdateSettings.
    ''' </summary>
    Private Sub chk10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk10.CheckedChanged
        If chk10.Checked = False Then
            P10.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Else
            P10.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
            chk10.Checked = IsInRange(10, min10.Value, max10.Value)
        End If
        min10.Enabled = Not chk10.Checked
        max10.Enabled = Not chk10.Checked
        gas10.Enabled = Not chk10.Checked
        fan10.Enabled = Not chk10.Checked

    End Sub
#End Region

    Private Sub chkEnableTemp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnableTemp.CheckedChanged
    End Sub
End Class
