' Edits ten numbered roast stages, each with min, max, gas, fan and ignore values and a checkbox,
' and saves them into the advanced roast profile. SavetoProfile loads the profile chosen by
' frmMain.AdvRoastProfNum into the default frmProfiles instance and copies every stage's values
' into its AdvancedEdit. It copies the same values into matching fields on frmMain, turns each
' checkbox into a 1/0 Use flag, then writes the profile back and closes frmProfiles. Each checkbox
' handler asks IsInRange whether its stage's min/max pair is accepted, keeps the box ticked only
' if it is, and locks that stage's inputs while it is ticked.
Partial Public Class frmTempProf
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads and writes the same profile slot, frmMain.AdvRoastProfNum, so the save goes back to
    ''' the profile that was loaded. Order matters: folder, load, field copies, Use flags, update,
    ''' close. Stage values are assigned after the load call, so anything that call puts into
    ''' AdvancedEdit is replaced by what the form currently shows.
    ''' </summary>
    Public Sub SavetoProfile()
        '--- SAVE SETTINGS TO PROFILE ----
        My.Forms.frmProfiles.ProfileData.ProfilesFolder = Application.StartupPath & "\Profiles\"
        My.Forms.frmProfiles.LoadLocalProfile(My.Forms.frmMain.AdvRoastProfNum)
        ' Runs queued window messages before the copy starts. Any event handler of this form can
        ' also run here, while the save is half done.
        Application.DoEvents()
        ' If a control's Value is a Decimal, Convert.ToInt32 rounds half to even, so 2.5 becomes 2
        ' and 3.5 becomes 4. A value outside the Int32 range throws OverflowException and stops
        ' the save before anything is written.
        With My.Forms.frmProfiles.AdvancedEdit
            .Min1 = Convert.ToInt32(min1.Value)
            .Max1 = Convert.ToInt32(max1.Value)
            .Gas1 = Convert.ToInt32(gas1.Value)
            .Fan1 = Convert.ToInt32(fan1.Value)
            ' Each stage's Ignore field is fed from the instN control with the same number, not
            ' from a control named after Ignore.
            .Ignore1 = Convert.ToInt32(inst1.Value)

            .Min2 = Convert.ToInt32(min2.Value)
            .Max2 = Convert.ToInt32(max2.Value)
            .Gas2 = Convert.ToInt32(gas2.Value)
            .Fan2 = Convert.ToInt32(fan2.Value)
            .Ignore2 = Convert.ToInt32(inst2.Value)

            .Min3 = Convert.ToInt32(min3.Value)
            .Max3 = Convert.ToInt32(max3.Value)
            .Gas3 = Convert.ToInt32(gas3.Value)
            .Fan3 = Convert.ToInt32(fan3.Value)
            .Ignore3 = Convert.ToInt32(inst3.Value)

            .Min4 = Convert.ToInt32(min4.Value)
            .Max4 = Convert.ToInt32(max4.Value)
            .Gas4 = Convert.ToInt32(gas4.Value)
            .Fan4 = Convert.ToInt32(fan4.Value)
            .Ignore4 = Convert.ToInt32(inst4.Value)

            .Min5 = Convert.ToInt32(min5.Value)
            .Max5 = Convert.ToInt32(max5.Value)
            .Gas5 = Convert.ToInt32(gas5.Value)
            .Fan5 = Convert.ToInt32(fan5.Value)
            .Ignore5 = Convert.ToInt32(inst5.Value)

            .Min6 = Convert.ToInt32(min6.Value)
            .Max6 = Convert.ToInt32(max6.Value)
            .Gas6 = Convert.ToInt32(gas6.Value)
            .Fan6 = Convert.ToInt32(fan6.Value)
            .Ignore6 = Convert.ToInt32(inst6.Value)

            .Min7 = Convert.ToInt32(min7.Value)
            .Max7 = Convert.ToInt32(max7.Value)
            .Gas7 = Convert.ToInt32(gas7.Value)
            .Fan7 = Convert.ToInt32(fan7.Value)
            .Ignore7 = Convert.ToInt32(inst7.Value)

            .Min8 = Convert.ToInt32(min8.Value)
            .Max8 = Convert.ToInt32(max8.Value)
            .Gas8 = Convert.ToInt32(gas8.Value)
            .Fan8 = Convert.ToInt32(fan8.Value)
            .Ignore8 = Convert.ToInt32(inst8.Value)

            .Min9 = Convert.ToInt32(min9.Value)
            .Max9 = Convert.ToInt32(max9.Value)
            .Gas9 = Convert.ToInt32(gas9.Value)
            .Fan9 = Convert.ToInt32(fan9.Value)
            .Ignore9 = Convert.ToInt32(inst9.Value)

            .Min10 = Convert.ToInt32(min10.Value)
            .Max10 = Convert.ToInt32(max10.Value)
            .Gas10 = Convert.ToInt32(gas10.Value)
            .Fan10 = Convert.ToInt32(fan10.Value)
            ' Stages 1 through 10 map one to one onto fields and controls with the same number. A
            ' new stage needs a matching block here, in the frmMain copy below, and in the Use
            ' flags.
            .Ignore10 = Convert.ToInt32(inst10.Value)
        End With

        ' frmMain gets the same stage values directly, so it does not need to reload the profile.
        ' Only AdvancedEdit receives the Use flags set below.
        With My.Forms.frmMain
            .Min1 = Convert.ToInt32(min1.Value)
            .Max1 = Convert.ToInt32(max1.Value)
            .Gas1 = Convert.ToInt32(gas1.Value)
            .Fan1 = Convert.ToInt32(fan1.Value)
            .Ignore1 = Convert.ToInt32(inst1.Value)

            .Min2 = Convert.ToInt32(min2.Value)
            .Max2 = Convert.ToInt32(max2.Value)
            .Gas2 = Convert.ToInt32(gas2.Value)
            .Fan2 = Convert.ToInt32(fan2.Value)
            .Ignore2 = Convert.ToInt32(inst2.Value)

            .Min3 = Convert.ToInt32(min3.Value)
            .Max3 = Convert.ToInt32(max3.Value)
            .Gas3 = Convert.ToInt32(gas3.Value)
            .Fan3 = Convert.ToInt32(fan3.Value)
            .Ignore3 = Convert.ToInt32(inst3.Value)

            .Min4 = Convert.ToInt32(min4.Value)
            .Max4 = Convert.ToInt32(max4.Value)
            .Gas4 = Convert.ToInt32(gas4.Value)
            .Fan4 = Convert.ToInt32(fan4.Value)
            .Ignore4 = Convert.ToInt32(inst4.Value)

            .Min5 = Convert.ToInt32(min5.Value)
            .Max5 = Convert.ToInt32(max5.Value)
            .Gas5 = Convert.ToInt32(gas5.Value)
            .Fan5 = Convert.ToInt32(fan5.Value)
            .Ignore5 = Convert.ToInt32(inst5.Value)

            .Min6 = Convert.ToInt32(min6.Value)
            .Max6 = Convert.ToInt32(max6.Value)
            .Gas6 = Convert.ToInt32(gas6.Value)
            .Fan6 = Convert.ToInt32(fan6.Value)
            .Ignore6 = Convert.ToInt32(inst6.Value)

            .Min7 = Convert.ToInt32(min7.Value)
            .Max7 = Convert.ToInt32(max7.Value)
            .Gas7 = Convert.ToInt32(gas7.Value)
            .Fan7 = Convert.ToInt32(fan7.Value)
            .Ignore7 = Convert.ToInt32(inst7.Value)

            .Min8 = Convert.ToInt32(min8.Value)
            .Max8 = Convert.ToInt32(max8.Value)
            .Gas8 = Convert.ToInt32(gas8.Value)
            .Fan8 = Convert.ToInt32(fan8.Value)
            .Ignore8 = Convert.ToInt32(inst8.Value)

            .Min9 = Convert.ToInt32(min9.Value)
            .Max9 = Convert.ToInt32(max9.Value)
            .Gas9 = Convert.ToInt32(gas9.Value)
            .Fan9 = Convert.ToInt32(fan9.Value)
            .Ignore9 = Convert.ToInt32(inst9.Value)

            .Min10 = Convert.ToInt32(min10.Value)
            .Max10 = Convert.ToInt32(max10.Value)
            .Gas10 = Convert.ToInt32(gas10.Value)
            .Fan10 = Convert.ToInt32(fan10.Value)
            .Ignore10 = Convert.ToInt32(inst10.Value)
        End With

        ' Use flags are stored as integers, 1 for ticked and 0 for not. A box that IsInRange
        ' rejected has already been unticked, so it is saved as 0.
        If chk1.Checked Then
            My.Forms.frmProfiles.AdvancedEdit.Use1 = 1
        Else
            My.Forms.frmProfiles.AdvancedEdit.Use1 = 0
        End If
        If chk2.Checked Then
            My.Forms.frmProfiles.AdvancedEdit.Use2 = 1
        Else
            My.Forms.frmProfiles.AdvancedEdit.Use2 = 0
        End If
        If chk3.Checked Then
            My.Forms.frmProfiles.AdvancedEdit.Use3 = 1
        Else
            My.Forms.frmProfiles.AdvancedEdit.Use3 = 0
        End If
        If chk4.Checked Then
            My.Forms.frmProfiles.AdvancedEdit.Use4 = 1
        Else
            My.Forms.frmProfiles.AdvancedEdit.Use4 = 0
        End If
        If chk5.Checked Then
            My.Forms.frmProfiles.AdvancedEdit.Use5 = 1
        Else
            My.Forms.frmProfiles.AdvancedEdit.Use5 = 0
        End If
        If chk6.Checked Then
            My.Forms.frmProfiles.AdvancedEdit.Use6 = 1
        Else
            My.Forms.frmProfiles.AdvancedEdit.Use6 = 0
        End If
        If chk7.Checked Then
            My.Forms.frmProfiles.AdvancedEdit.Use7 = 1
        Else
            My.Forms.frmProfiles.AdvancedEdit.Use7 = 0
        End If
        If chk8.Checked Then
            My.Forms.frmProfiles.AdvancedEdit.Use8 = 1
        Else
            My.Forms.frmProfiles.AdvancedEdit.Use8 = 0
        End If
        If chk9.Checked Then
            My.Forms.frmProfiles.AdvancedEdit.Use9 = 1
        Else
            My.Forms.frmProfiles.AdvancedEdit.Use9 = 0
        End If
        If chk10.Checked Then
            My.Forms.frmProfiles.AdvancedEdit.Use10 = 1
        Else
            My.Forms.frmProfiles.AdvancedEdit.Use10 = 0
        End If

        ' Called only after every stage field and Use flag is set, so the write includes all of
        ' them. It targets the same profile number used for the load.
        My.Forms.frmProfiles.UpdateLocalProfile(True, My.Forms.frmMain.AdvRoastProfNum, "")
        ' Lets pending messages run before frmProfiles is closed.
        Application.DoEvents()
        ' Each call to SavetoProfile loads the profile again before editing, so nothing depends on
        ' frmProfiles staying open between saves.
        My.Forms.frmProfiles.Close()
    End Sub

    ''' <summary>
    ''' Hides instead of closing, so the form instance and the values in its controls are still
    ''' there when it is shown again.
    ''' </summary>
    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Ticking paints the panel green, then writes IsInRange's result back into Checked. If
    ''' IsInRange returns False, setting Checked to False raises this handler again: the nested call
    ''' paints gray and enables the inputs, and the outer call then re-enables them as well. The
    ''' result is a gray, editable stage. If it returns True, Checked does not change, so no nested
    ''' event is raised and the inputs are locked.
    ''' </summary>
    Private Sub chk1_CheckedChanged(sender As Object, e As EventArgs) Handles chk1.CheckedChanged
        If Not chk1.Checked Then
            ' Gray (224,224,224) marks a stage that is not in use and can be edited.
            P1.BackColor = Color.FromArgb(224, 224, 224)
        Else
            ' Green (128,255,128) is painted before the range check. A rejected stage is repainted
            ' gray by the nested call.
            P1.BackColor = Color.FromArgb(128, 255, 128)
            chk1.Checked = IsInRange(1, Convert.ToInt32(min1.Value), Convert.ToInt32(max1.Value))
        End If
        ' These lines read Checked after IsInRange may have reset it, so they lock the inputs only
        ' for an accepted stage. While a stage is ticked, its validated min and max cannot be
        ' changed.
        min1.Enabled = Not chk1.Checked
        max1.Enabled = Not chk1.Checked
        gas1.Enabled = Not chk1.Checked
        fan1.Enabled = Not chk1.Checked
        inst1.Enabled = Not chk1.Checked
    End Sub

    ''' <summary>
    ''' Stage 2 follows the same tick, validate and lock sequence, passing 2 and its own min/max to
    ''' IsInRange.
    ''' </summary>
    Private Sub chk2_CheckedChanged(sender As Object, e As EventArgs) Handles chk2.CheckedChanged
        If Not chk2.Checked Then
            P2.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P2.BackColor = Color.FromArgb(128, 255, 128)
            chk2.Checked = IsInRange(2, Convert.ToInt32(min2.Value), Convert.ToInt32(max2.Value))
        End If
        min2.Enabled = Not chk2.Checked
        max2.Enabled = Not chk2.Checked
        gas2.Enabled = Not chk2.Checked
        fan2.Enabled = Not chk2.Checked
        inst2.Enabled = Not chk2.Checked
    End Sub

    ''' <summary>
    ''' Stage 3 uses the same sequence, with stage number 3.
    ''' </summary>
    Private Sub chk3_CheckedChanged(sender As Object, e As EventArgs) Handles chk3.CheckedChanged
        If Not chk3.Checked Then
            P3.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P3.BackColor = Color.FromArgb(128, 255, 128)
            chk3.Checked = IsInRange(3, Convert.ToInt32(min3.Value), Convert.ToInt32(max3.Value))
        End If
        min3.Enabled = Not chk3.Checked
        max3.Enabled = Not chk3.Checked
        gas3.Enabled = Not chk3.Checked
        fan3.Enabled = Not chk3.Checked
        inst3.Enabled = Not chk3.Checked
    End Sub

    ''' <summary>
    ''' Stage 4 uses the same sequence, with stage number 4.
    ''' </summary>
    Private Sub chk4_CheckedChanged(sender As Object, e As EventArgs) Handles chk4.CheckedChanged
        If Not chk4.Checked Then
            P4.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P4.BackColor = Color.FromArgb(128, 255, 128)
            chk4.Checked = IsInRange(4, Convert.ToInt32(min4.Value), Convert.ToInt32(max4.Value))
        End If
        min4.Enabled = Not chk4.Checked
        max4.Enabled = Not chk4.Checked
        gas4.Enabled = Not chk4.Checked
        fan4.Enabled = Not chk4.Checked
        inst4.Enabled = Not chk4.Checked
    End Sub

    ''' <summary>
    ''' Stage 5 uses the same sequence, with stage number 5.
    ''' </summary>
    Private Sub chk5_CheckedChanged(sender As Object, e As EventArgs) Handles chk5.CheckedChanged
        If Not chk5.Checked Then
            P5.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P5.BackColor = Color.FromArgb(128, 255, 128)
            chk5.Checked = IsInRange(5, Convert.ToInt32(min5.Value), Convert.ToInt32(max5.Value))
        End If
        min5.Enabled = Not chk5.Checked
        max5.Enabled = Not chk5.Checked
        gas5.Enabled = Not chk5.Checked
        fan5.Enabled = Not chk5.Checked
        inst5.Enabled = Not chk5.Checked
    End Sub

    ''' <summary>
    ''' Stage 6 uses the same sequence, with stage number 6.
    ''' </summary>
    Private Sub chk6_CheckedChanged(sender As Object, e As EventArgs) Handles chk6.CheckedChanged
        If Not chk6.Checked Then
            P6.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P6.BackColor = Color.FromArgb(128, 255, 128)
            chk6.Checked = IsInRange(6, Convert.ToInt32(min6.Value), Convert.ToInt32(max6.Value))
        End If
        min6.Enabled = Not chk6.Checked
        max6.Enabled = Not chk6.Checked
        gas6.Enabled = Not chk6.Checked
        fan6.Enabled = Not chk6.Checked
        inst6.Enabled = Not chk6.Checked
    End Sub

    ''' <summary>
    ''' Stage 7 uses the same sequence, with stage number 7.
    ''' </summary>
    Private Sub chk7_CheckedChanged(sender As Object, e As EventArgs) Handles chk7.CheckedChanged
        If Not chk7.Checked Then
            P7.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P7.BackColor = Color.FromArgb(128, 255, 128)
            chk7.Checked = IsInRange(7, Convert.ToInt32(min7.Value), Convert.ToInt32(max7.Value))
        End If
        min7.Enabled = Not chk7.Checked
        max7.Enabled = Not chk7.Checked
        gas7.Enabled = Not chk7.Checked
        fan7.Enabled = Not chk7.Checked
        inst7.Enabled = Not chk7.Checked
    End Sub

    ''' <summary>
    ''' Stage 8 uses the same sequence, with stage number 8.
    ''' </summary>
    Private Sub chk8_CheckedChanged(sender As Object, e As EventArgs) Handles chk8.CheckedChanged
        If Not chk8.Checked Then
            P8.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P8.BackColor = Color.FromArgb(128, 255, 128)
            chk8.Checked = IsInRange(8, Convert.ToInt32(min8.Value), Convert.ToInt32(max8.Value))
        End If
        min8.Enabled = Not chk8.Checked
        max8.Enabled = Not chk8.Checked
        gas8.Enabled = Not chk8.Checked
        fan8.Enabled = Not chk8.Checked
        inst8.Enabled = Not chk8.Checked
    End Sub

    ''' <summary>
    ''' Stage 9 uses the same sequence, with stage number 9.
    ''' </summary>
    Private Sub chk9_CheckedChanged(sender As Object, e As EventArgs) Handles chk9.CheckedChanged
        If Not chk9.Checked Then
            P9.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P9.BackColor = Color.FromArgb(128, 255, 128)
            chk9.Checked = IsInRange(9, Convert.ToInt32(min9.Value), Convert.ToInt32(max9.Value))
        End If
        min9.Enabled = Not chk9.Checked
        max9.Enabled = Not chk9.Checked
        gas9.Enabled = Not chk9.Checked
        fan9.Enabled = Not chk9.Checked
        inst9.Enabled = Not chk9.Checked
    End Sub

    ''' <summary>
    ''' Stage 10, the last one, uses the same sequence. Its panel is P10 and its inputs are min10
    ''' through inst10.
    ''' </summary>
    Private Sub chk10_CheckedChanged(sender As Object, e As EventArgs) Handles chk10.CheckedChanged
        If Not chk10.Checked Then
            P10.BackColor = Color.FromArgb(224, 224, 224)
        Else
            P10.BackColor = Color.FromArgb(128, 255, 128)
            ' A rejected range raises this handler again with Checked False, which leaves stage 10
            ' gray and editable. Untick a stage before editing its range, then tick it again to
            ' re-validate.
            chk10.Checked = IsInRange(10, Convert.ToInt32(min10.Value), Convert.ToInt32(max10.Value))
        End If
        min10.Enabled = Not chk10.Checked
        max10.Enabled = Not chk10.Checked
        gas10.Enabled = Not chk10.Checked
        fan10.Enabled = Not chk10.Checked
        inst10.Enabled = Not chk10.Checked
    End Sub

End Class
