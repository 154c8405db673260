' Manages the rule list on the advanced profile form. A scroll bar swaps between two rule panels,
' and add, edit and remove buttons maintain the rows of lstRules. Add and edit both open a
' frmAddEditRule dialog and read its values back after ShowDialog returns. The edit handler then
' checks the new temperature range against the other rows with IsInRangeText before writing the
' row. Each row keeps its values only as display text: column 0 holds the enabled marker, and
' columns 1 to 6 hold from, to, gas, fan, drum speed and instances, so editing parses them back
' out of that text. A locked-feature prompt can open a registration page in the browser.
Imports CDat

Partial Public Class frmProfileAdvance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The scroll value picks which rule panel is visible. Values 0 to 9 show PRules1 and 10 and
    ''' above show PRules2, so exactly one panel is shown at a time.
    ''' </summary>
    Private Sub SBRules_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles SBRules.Scroll
        If SBRules.Value > 9 Then
            PRules2.Visible = True
            PRules1.Visible = False
        Else
            PRules2.Visible = False
            PRules1.Visible = True
        End If
    End Sub

    Private Sub cmdAddRule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddRule.Click
        Dim f As New frmAddEditRule()
        Dim isEn As Integer
        Dim fromTemp As Integer, toTemp As Integer, gas As Integer, fan As Integer, drspeed As Integer, inst As Integer
        Dim isOK As Boolean = False

        f.IsEdit = False
        f.Text = modLanguages.ResourceMngr.GetString("tAddNewRule")

        ' ShowDialog blocks until the dialog closes, so the properties read afterwards hold what
        ' the user entered. IsOk tells whether those values should be used.
        With f
            .ShowDialog()

            isEn = .isEnabled
            fromTemp = .FromTemp
            toTemp = .ToTemp
            gas = .Gas
            fan = .Fan
            drspeed = .DrumSpeed
            inst = .Instances
            isOK = .IsOk
        End With

        Dim fromT As Integer, toT As Integer
        Dim en As String = ""

        ' Each existing row's temperatures are recovered from their display text. If IsInRangeText
        ' reports True for any row, a message names that row's range and the method returns
        ' without adding.
        For i As Integer = 0 To lstRules.Items.Count - 1
            en = lstRules.Items(i).Text
            ' Drops the last two characters, the suffix appended by Func.Deg when the row was
            ' written, and converts the rest to Integer. For example, 200 followed by a
            ' two-character suffix yields 200.
            fromT = lstRules.Items(i).SubItems(1).Text.Substring(0, lstRules.Items(i).SubItems(1).Text.Length - 2)
            toT = lstRules.Items(i).SubItems(2).Text.Substring(0, lstRules.Items(i).SubItems(2).Text.Length - 2)

            If IsInRangeText(fromTemp, toTemp, fromT, toT, en) = True Then
                MsgBox(modLanguages.ResourceMngr.GetString("tFromTemp") & fromT & func.Deg(0, True, True, 2, False) & modLanguages.ResourceMngr.GetString("tToTemp2") & toT & func.Deg(0, True, True, 2, False), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("tProfilesRangeError"))
                Exit Sub
            End If
        Next

        If isOK = True Then
            Dim isEnabled As String = ""
            ' An enabled rule is marked with the localized yes word. A disabled one keeps an empty
            ' first column, which is what the edit handler later tests.
            If isEn = 1 Then
                isEnabled = modLanguages.ResourceMngr.GetString("tWordYes")
            End If

            ' Columns must be added in this order, because the edit handler reads them back by
            ' index 1 to 6.
            With lstRules.Items.Add(isEnabled)
                .Text = isEnabled
                .SubItems.Add(fromTemp & frmMain.Func.Deg(0, True, True, 2, False))
                .SubItems.Add(toTemp & frmMain.Func.Deg(0, True, True, 2, False))
                .SubItems.Add(gas & " " & modLanguages.ResourceMngr.GetString("tPercent"))
                .SubItems.Add(fan & " " & modLanguages.ResourceMngr.GetString("tPercent"))
                .SubItems.Add(drspeed & " " & modLanguages.ResourceMngr.GetString("tPercent"))
                .SubItems.Add(inst)
            End With
        End If

        ' The dialog is disposed only after its values have been copied into local variables.
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Only the first selected row is removed; with nothing selected the click does nothing.
    ''' </summary>
    Private Sub cmdRemoveRule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveRule.Click
        If lstRules.SelectedItems.Count > 0 Then
            lstRules.SelectedItems(0).Remove()
        End If
    End Sub

    Private Sub cmdEditRule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditRule.Click
        If lstRules.SelectedItems.Count = 0 Then
            MsgBox(modLanguages.ResourceMngr.GetString("tSelectRuleToEdit"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("tWarning"))
            Exit Sub
        End If

        Dim f As New frmAddEditRule()

        Dim isen As Integer
        ' Any non-empty first column counts as enabled.
        If lstRules.SelectedItems(0).Text <> "" Then
            isen = 1
        End If

        Dim ft As Integer = lstRules.SelectedItems(0).SubItems(1).Text.Substring(0, lstRules.SelectedItems(0).SubItems(1).Text.Length - 2)
        Dim tt As Integer = lstRules.SelectedItems(0).SubItems(2).Text.Substring(0, lstRules.SelectedItems(0).SubItems(2).Text.Length - 2)
        ' The percent columns were written as value, space and localized percent text. Only the
        ' last character is dropped before the Integer conversion, so "50 %" becomes "50 ", which
        ' converts to 50.
        Dim g As Integer = lstRules.SelectedItems(0).SubItems(3).Text.Substring(0, lstRules.SelectedItems(0).SubItems(3).Text.Length - 1)
        Dim fn As Integer = lstRules.SelectedItems(0).SubItems(4).Text.Substring(0, lstRules.SelectedItems(0).SubItems(4).Text.Length - 1)
        Dim ds As Integer = lstRules.SelectedItems(0).SubItems(5).Text.Substring(0, lstRules.SelectedItems(0).SubItems(5).Text.Length - 1)
        Dim ins As Integer = lstRules.SelectedItems(0).SubItems(6).Text

        Dim isen2 As Integer
        Dim isOK As Boolean
        With f
            .IsEdit = True
            .Text = modLanguages.ResourceMngr.GetString("tEditRule")
            ' The dialog's controls are preloaded with the selected row's values so the user edits
            ' them rather than re-entering them.
            If isen = 1 Then
                .chkEnabled.IsOn = True
            Else
                .chkEnabled.IsOn = False
            End If

            .tbRangeMin.Value = ft
            .tbRangeMax.Value = tt
            .tbGas.Value = g
            .tbFan.Value = fn
            .tbDSpeed.Value = ds
            .tbInstances.Value = ins

            .ShowDialog()
            isen2 = .isEnabled
            ft = .FromTemp
            tt = .ToTemp
            g = .Gas
            fn = .Fan
            ds = .DrumSpeed
            ins = .Instances

            isOK = .IsOk
        End With

        If isOK = True Then
            Dim fromT As Integer, toT As Integer
            Dim en As String = ""
            For i As Integer = 0 To lstRules.Items.Count - 1
                ' The selected row is skipped so a rule is not reported as clashing with its own
                ' old range.
                If i <> lstRules.SelectedItems(0).Index Then
                    en = lstRules.Items(i).Text
                    fromT = lstRules.Items(i).SubItems(1).Text.Substring(0, lstRules.Items(i).SubItems(1).Text.Length - 2)
                    toT = lstRules.Items(i).SubItems(2).Text.Substring(0, lstRules.Items(i).SubItems(2).Text.Length - 2)
                    If IsInRangeText(ft, tt, fromT, toT, en) = True Then
                        MsgBox(modLanguages.ResourceMngr.GetString("tFromTemp") & fromT & func.Deg(0, True, True, 2, False) & modLanguages.ResourceMngr.GetString("tToTemp2") & toT & func.Deg(0, True, True, 2, False), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("tProfilesRangeError"))
                        Exit Sub
                    End If
                End If
            Next

            Dim enabledText As String = ""
            If isen2 = 1 Then
                enabledText = modLanguages.ResourceMngr.GetString("tWordYes")
            End If

            ' The selected row is updated in place with the same column formats the add handler
            ' uses, which keeps the text parseable for later edits.
            With lstRules.SelectedItems(0)
                .Text = enabledText
                .SubItems(1).Text = ft & frmMain.Func.Deg(0, True, True, 2, False)
                .SubItems(2).Text = tt & frmMain.Func.Deg(0, True, True, 2, False)
                .SubItems(3).Text = g & " " & modLanguages.ResourceMngr.GetString("tPercent")
                .SubItems(4).Text = fn & " " & modLanguages.ResourceMngr.GetString("tPercent")
                .SubItems(5).Text = ds & " " & modLanguages.ResourceMngr.GetString("tPercent")
                .SubItems(6).Text = ins
            End With
        End If

        f.Dispose()
    End Sub

    Private Sub LockMultiRule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockMultiRule.Click
        ' Answering Yes opens the registration page in the default browser through Process.Start;
        ' No does nothing.
        If MsgBox(modLanguages.ResourceMngr.GetString("tUnlockProfAdvInfo"), MsgBoxStyle.Information + MsgBoxStyle.YesNo, modLanguages.ResourceMngr.GetString("tInformation")) = MsgBoxResult.Yes Then
            Process.Start("http://www.vendor.example/registration")
        End If
    End Sub

End Class
