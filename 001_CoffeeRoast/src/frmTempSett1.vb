' Edits the list of temperature rules that drive frmMain's roast control, one ListView row per
' rule: an enabled mark, a from and to temperature with a unit suffix, gas, fan and drum-speed
' percentages, and an instance count. Add and Edit open a modal frmAddEditRule, read its results
' back, and refuse a range that overlaps another enabled row before writing the row text. Update
' copies the list into frmMain's settings, and optionally into the running profile, and then calls
' frmMain.SetupTempControl. Rule values are kept only as row text and are parsed back by removing
' the known suffixes.
Imports CDat.CDataTypes
Imports CDat.CTempSettings

Public Class frmTempSett1
    Public AppS As New CSet.CSettings
    ''' <summary>
    ''' Closing is turned into hiding unless this is True, so the form instance and its rule list
    ''' stay alive between uses.
    ''' </summary>
    Public CloseRequest As Boolean = False
    Private Func As New CDat.CFunctions
    Private Const strProfileAdjustTitle As String = "Profile rules"
    Private Const strProfileAdjustWarning As String = "These rules belong to the running profile. Save them to the profile too?"

    Private Sub cmdUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        ' When proftempControl is set and the user answers No, neither the profile nor the
        ' settings are changed.
        If frmMain.proftempControl = True Then
            If MsgBox(strProfileAdjustWarning, MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, strProfileAdjustTitle) = MsgBoxResult.Yes Then
                SavetoProfile()
                SetNewSettings()
            End If
        Else
            SetNewSettings()
        End If
        ' 1 or 0, as frmMain's roast code compares it with 1 (CInt of True would give -1).
        frmMain.TempControl = If(chkEnableTemp.Checked, 1, 0)
     
    End Sub

    Private Sub SetNewSettings()
        ' The rules have to be in AppS before UpdateSettings runs, and both must happen before
        ' SetupTempControl, so that frmMain rebuilds its control from the new values.
        frmMain.AppS.ListviewToRules(lstRules, frmMain.tempUnit)
        If chkEnableTemp.Checked = True Then
            frmMain.AppS.TempControl = 1
        Else
            frmMain.AppS.TempControl = 0
            ' With temperature control off, the window is hidden at once, but the delay and the
            ' settings are still saved below.
            Me.Hide()
        End If

        frmMain.AppS.TempDelay = numDelay.Value
        frmMain.AppS.UpdateSettings()
            Application.DoEvents()
            frmMain.SetupTempControl()
            If Not chkEnableTemp.Checked Then
                frmMain.UpdateRuleWindow(-1)
            End If

        
    End Sub

    Public Sub SavetoProfile()
        Try
            ' The folder is set before LoadLocalProfile, so the profile is read from the Profiles
            ' subfolder of the application's start path.
            frmProfiles.ProfileData.ProfilesFolder = Application.StartupPath + "\Profiles\"
            ' Get the latest version of the profile
            frmProfiles.LoadLocalProfile(frmMain.AdvRoastProfNum)
            Application.DoEvents()
            ' The rules are passed through their string form and back before being stored on
            ' frmProfiles.
            frmProfiles.ProfRules = frmProfiles.Func.StringToRules(frmProfiles.Func.RulesToString(frmProfiles.Func.ListviewToRules(lstRules, frmMain.tempUnit)))
            ' Update the global rules in frmMain
            frmMain.Rules = frmProfiles.Func.ListviewToRules(lstRules, frmMain.tempUnit)
            frmMain.SetupTempControl()
            ' Any exception from this sequence is caught and shown below. cmdUpdate then still
            ' calls SetNewSettings, so the settings can change even when saving the profile
            ' failed.
            frmProfiles.UpdateLocalProfile(True, frmMain.AdvRoastProfNum, "")
            Application.DoEvents()
            frmProfiles.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
          End Sub
  
    Private Sub frmAdvSett_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If CloseRequest = False Then
            ' Cancelling and hiding keeps the form reusable; only a caller that sets CloseRequest
            ' first can really close it.
            e.Cancel = True
            Me.Hide()
        End If
    End Sub
  ''' <summary>
  ''' Returns True when the new range FTemp..TempTemp collides with an existing range ltemp..luTemp.
  ''' Example: new 150–200 against existing 180–220 gives True, because 200 lies strictly between
  ''' 180 and 220. Ranges that only touch, such as new 200–250 against 150–200, pass every test and
  ''' give False.
  ''' </summary>
  Private Function checkRuleOverlap(FTemp As Integer, TempTemp As Integer, _
    ltemp As Integer, luTemp As Integer, _
    Condition As String) As Boolean
        ' Condition is the first column text of the existing row, which is empty for a disabled
        ' rule, so disabled rows never block a range.
        If Condition = "" Then
            Return False

        End If
        If FTemp > ltemp And FTemp < luTemp Then
            Return True
        ElseIf TempTemp > ltemp And TempTemp < luTemp Then
            Return True
        ElseIf FTemp < ltemp And TempTemp > ltemp Then
            Return True
        ElseIf FTemp = ltemp And TempTemp = luTemp Then
            Return True
        ElseIf FTemp = ltemp And TempTemp > luTemp Then
            Return True
        ElseIf FTemp = ltemp And TempTemp < luTemp Then
            Return True
        End If
        Return False
    End Function
    Private Sub cmdAddRule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddRule.Click
        ' TopMost is dropped while the dialog is open and is restored from chkOnTop on every exit
        ' path below.
        Me.TopMost = False

        Dim frmNewRule As New frmAddEditRule
        Dim nEnabled As Integer, nFromTemp As Integer, nToTemp As Integer, nGas As Integer, nFan As Integer, nDrumSpeed As Integer, nInstances As Integer, nOk As Boolean = False

        frmNewRule.IsEdit = False
        frmNewRule.Text = "Add new rule"

        With frmNewRule

            .ShowDialog()

            nEnabled = .isEnabled
            nFromTemp = .FromTemp
            nToTemp = .ToTemp
            nGas = .Gas
            nFan = .Fan
            nDrumSpeed = .DrumSpeed
            nInstances = .Instances
            nOk = .IsOk
        End With

        Dim lTemp As Integer, luTemp As Integer
        Dim Condition As String = ""

        ' IsOk is False when the dialog was dismissed without confirming, and then nothing is
        ' added.
        If Not nOk Then
            frmNewRule.Dispose()
            Me.TopMost = chkOnTop.Checked
            Exit Sub
        End If

        ' Test if rule exists with a Condition
        For i = 0 To lstRules.Items.Count - 1
            Condition = lstRules.Items(i).Text
            ' The last two characters, the unit suffix added when the row was written, are
            ' stripped, and the rest is converted implicitly to Integer. A row whose text is
            ' shorter or not numeric would throw here.
            lTemp = lstRules.Items(i).SubItems(1).Text.Substring(0, lstRules.Items(i).SubItems(1).Text.Length - 2)
            luTemp = lstRules.Items(i).SubItems(2).Text.Substring(0, lstRules.Items(i).SubItems(2).Text.Length - 2)

            If checkRuleOverlap(nFromTemp, nToTemp, lTemp, luTemp, Condition) Then
                MsgBox("The rule range overlaps with the existing temperature range of " & lTemp & Func.Deg(0, True, True, 2, False) & " and " & luTemp & Func.Deg(0, True, True, 2, False), _
                       MsgBoxStyle.Exclamation, "Add rule")
                frmNewRule.Dispose()
                Me.TopMost = chkOnTop.Checked
                Exit Sub
            End If
        Next

        ' ********************************************************************************************

        If nOk Then
            Dim sEnabled As String = ""
            ' Only an enabled value of exactly 1 writes the check mark; any other value leaves the
            ' first column empty, so the row counts as disabled.
            If nEnabled = 1 Then sEnabled = "✔"

            Dim x1 As ListViewItem
            x1 = lstRules.Items.Add(sEnabled)
            x1.Text = sEnabled
            ' Temperatures get the same suffix from Deg that the parsing code strips, and the
            ' percentages end in one character, "%". These formats must match the Substring
            ' lengths used when rows are read back.
            x1.SubItems.Add(CStr(nFromTemp) & frmMain.Func.Deg(0, True, True, 2, False))
            x1.SubItems.Add(CStr(nToTemp) & frmMain.Func.Deg(0, True, True, 2, False))
            x1.SubItems.Add(CStr(nGas) & "%")
            x1.SubItems.Add(CStr(nFan) & "%")
            x1.SubItems.Add(CStr(nDrumSpeed) & "%")
            x1.SubItems.Add(CStr(nInstances))
        End If

        frmNewRule.Dispose()
        Me.TopMost = chkOnTop.Checked
    End Sub

    Private Sub cmdEditRule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditRule.Click
        Me.TopMost = False

        If lstRules.SelectedItems.Count = 0 Then
            MsgBox("No items in the list are selected.", MsgBoxStyle.Exclamation, "Edit rule")
            Me.TopMost = chkOnTop.Checked
            Exit Sub
        End If

        Dim frmNewRule As New frmAddEditRule
        ' Any non-empty first column counts as enabled. Each number is recovered by removing its
        ' suffix: two characters for temperatures, one for the percentages, none for instances.
        Dim nEnabled As Integer = IIf(lstRules.SelectedItems(0).Text <> "", 1, 0), _
            nFromTemp As Integer = CInt(lstRules.SelectedItems(0).SubItems(1).Text.Substring(0, lstRules.SelectedItems(0).SubItems(1).Text.Length - 2)), _
            nToTemp As Integer = CInt(lstRules.SelectedItems(0).SubItems(2).Text.Substring(0, lstRules.SelectedItems(0).SubItems(2).Text.Length - 2)), _
            nGas As Integer = CInt(lstRules.SelectedItems(0).SubItems(3).Text.Substring(0, lstRules.SelectedItems(0).SubItems(3).Text.Length - 1)), _
            nFan As Integer = CInt(lstRules.SelectedItems(0).SubItems(4).Text.Substring(0, lstRules.SelectedItems(0).SubItems(4).Text.Length - 1)), _
            nDrumSpeed As Integer = CInt(lstRules.SelectedItems(0).SubItems(5).Text.Substring(0, lstRules.SelectedItems(0).SubItems(5).Text.Length - 1)), _
            nInstances As Integer = CInt(lstRules.SelectedItems(0).SubItems(6).Text)
        Dim bOk As Boolean

        With frmNewRule
            .IsEdit = True
            .Text = "Edit rule"

            If nEnabled = 1 Then
                .chkEnabled.IsOn = True
            Else
                .chkEnabled.IsOn = False
            End If
            .tbRangeMin.Value = nFromTemp
            .tbRangeMax.Value = nToTemp
            .tbGas.Value = nGas
            .tbFan.Value = nFan
            .tbDSpeed.Value = nDrumSpeed
            .tbInstances.Value = nInstances

            .ShowDialog()
            nEnabled = .isEnabled
            If nEnabled = 0 Then
                .chkEnabled.IsOn = True
            End If
            nFromTemp = .FromTemp
            nToTemp = .ToTemp
            nGas = .Gas
            nFan = .Fan
            nDrumSpeed = .DrumSpeed
            nInstances = .Instances
            bOk = .IsOk
        End With

        If bOk Then
            Dim lTemp As Integer, luTemp As Integer
            Dim Condition As String = ""

            For i = 0 To lstRules.Items.Count - 1
                ' The selected row is skipped, so an edited rule is never compared with its own
                ' old range.
                If i <> lstRules.SelectedItems(0).Index Then
                    Condition = lstRules.Items(i).Text
                    lTemp = lstRules.Items(i).SubItems(1).Text.Substring(0, lstRules.Items(i).SubItems(1).Text.Length - 2)
                    luTemp = lstRules.Items(i).SubItems(2).Text.Substring(0, lstRules.Items(i).SubItems(2).Text.Length - 2)

                    If checkRuleOverlap(nFromTemp, nToTemp, lTemp, luTemp, Condition) Then
                        MsgBox("The rule range overlaps with the existing temperature range of " & lTemp & Func.Deg(0, True, True, 2, False) & " and " & luTemp & Func.Deg(0, True, True, 2, False), _
                               MsgBoxStyle.Exclamation, "Add rule")
                        frmNewRule.Dispose()
                        Me.TopMost = chkOnTop.Checked
                        Exit Sub
                    End If
                End If
            Next

            ' ********************************************************************************************

            Dim sEnabled As String = ""
            If nEnabled = 1 Then sEnabled = "✔"

            With lstRules.SelectedItems(0)
                .Text = sEnabled
                .SubItems(1).Text = CStr(nFromTemp) & frmMain.Func.Deg(0, True, True, 2, False)
                .SubItems(2).Text = CStr(nToTemp) & frmMain.Func.Deg(0, True, True, 2, False)
                .SubItems(3).Text = CStr(nGas) & "%"
                .SubItems(4).Text = CStr(nFan) & "%"
                .SubItems(5).Text = CStr(nDrumSpeed) & "%"
                .SubItems(6).Text = CStr(nInstances)
            End With
        End If

        frmNewRule.Dispose()
        Me.TopMost = chkOnTop.Checked
    End Sub

    Private Sub cmdRemoveRule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveRule.Click
        If lstRules.SelectedItems.Count > 0 Then
            ' Only the first selected row is removed, even when several are selected.
            lstRules.SelectedItems(0).Remove()
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        If CloseRequest = True Then
            ' This mirrors FormClosing: the form is really closed only when CloseRequest is set,
            ' and is otherwise just hidden.
            Me.Close()
        Else
            Me.Hide()
        End If
    End Sub

    Private Sub chkOnTop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOnTop.CheckedChanged
        Me.TopMost = chkOnTop.Checked
    End Sub
End Class
