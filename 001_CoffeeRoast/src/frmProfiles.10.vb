' Loads the selected roast profile from this dialog into the main form, then closes the dialog.
' When frmMain.Homebrew is False, a frmRunProfile dialog chooses the run type. A result of 1
' starts an auto run, and any other non-zero result copies the AdvancedEdit step settings into
' frmMain for a custom advanced run. When Homebrew is True, the user confirms the load, and the
' labels, load temperature and default gas, fan and speed values are copied directly. Every path
' that loads a profile ends by storing the note data in frmMain and closing the form.
Imports CDat.CFunctions
Partial Public Class frmProfiles
    Inherits System.Windows.Forms.Form

    Private Sub cmdAutoRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAutoRun.Click
        ' A failing statement is skipped and the next one runs. For example, if Profdata has no
        ' rows, ynum keeps its default 0 and is then replaced by DefDSpeedStatic.
        On Error Resume Next

        ' A CurrProfile of 0 means no profile is chosen, so the handler returns before anything on
        ' frmMain changes.
        If CurrProfile = 0 Then
            MsgBox("Please Select A Profile To Load", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If frmMain.Homebrew = False Then
            Dim lm As New frmRunProfile
            lm.ShowDialog()
            ' ResID is read before Dispose because the dialog object is released afterwards. A
            ' result of 0 means nothing was chosen, so nothing is copied.
            Dim k As Integer = lm.ResID
            lm.Dispose()
            If k = 0 Then Exit Sub


            frmMain.lblProfName.Text = txtProfName.Text
            frmMain.lblBatchSize.Text = txtBatchSize.Value.ToString & " g"
            frmMain.lblProfTime.Text = lblProfTime.Text
            frmMain.lblRoRMode.Text = Deg(BRoRMode)

            ' The first-crack label changes only when frmMain.proSweet is True. A "Not Set" result
            ' from CrackStart is shown as "Not Used".
            If Not CrackStart(1, True, False) = "Not Set" Then
                If frmMain.proSweet = True Then frmMain.lblFirstCrack.Text = CrackStart(1, True, False)
            Else
                If frmMain.proSweet = True Then frmMain.lblFirstCrack.Text = "Not Used"
            End If
            frmMain.lblDevTComp1.Text = lblDevCrack1.Text
            frmMain.lblDevTComp2.Text = lblDevCrack2.Text
            frmMain.lblDevTR1.Text = lblDevRoast1.Text
            frmMain.lblDevTR2.Text = lblDevRoast2.Text
            'Deviation
            AdvRoastRoR()

            ' frmMain keeps these temperatures in one scale. With tempUnit 0 the entered values
            ' are used as they are. Otherwise each is converted by fahrenheitToCelcius and rounded
            ' by CInt, so 400 becomes 204.44 and then 204.
            If frmMain.tempUnit = 0 Then
                frmMain.ProfLoadTemp = txtLoadTemp.Value
                frmMain.TargetDumpTemp = numDumpTemp.Value
                frmMain.ProfDumpTemp = numDumpTemp.Value
            Else
                frmMain.ProfLoadTemp = CInt(fahrenheitToCelcius(txtLoadTemp.Value, 2))
                frmMain.TargetDumpTemp = CInt(fahrenheitToCelcius(numDumpTemp.Value, 2))
                frmMain.ProfDumpTemp = CInt(fahrenheitToCelcius(numDumpTemp.Value, 2))
            End If

            ' These labels are built from the stored values, so they show the converted figures.
            frmMain.lblLoadTemp.Text = Deg(frmMain.ProfLoadTemp, True, False, 0)
            frmMain.lblDumpTemp.Text = Deg(frmMain.TargetDumpTemp, True, False, 0)
            frmMain.cmdDumpTemp.Text = Deg(frmMain.TargetDumpTemp, True, False, 0)
            ' A result of 1 is an auto run. frmMain records the profile number and the combo index
            ' plus one, and its state moves to StartingAutoRun.
            If k = 1 Then
                frmMain.UseProfLoadTemp = True
                frmMain.UpdateLoadTemp()
                frmMain.lblProfSelected.Text = "Auto Profile " & IntToLetter(CurrProfile) & " Selected"
                frmMain.CurrAutoProf = CurrProfile
                frmMain.CurrProfile = cmbProfiles.SelectedIndex + 1
                frmMain.Currstate = frmMain.ChipProp.StartingAutoRun
            Else
                ' Any other non-zero result is a custom run. The Use, Min, Max, Gas, Fan and
                ' Ignore values for all ten steps are copied from AdvancedEdit.
                frmMain.Use1 = AdvancedEdit.Use1
                frmMain.Use2 = AdvancedEdit.Use2
                frmMain.Use3 = AdvancedEdit.Use3
                frmMain.Use4 = AdvancedEdit.Use4
                frmMain.Use5 = AdvancedEdit.Use5
                frmMain.Use6 = AdvancedEdit.Use6
                frmMain.Use7 = AdvancedEdit.Use7
                frmMain.Use8 = AdvancedEdit.Use8
                frmMain.Use9 = AdvancedEdit.Use9
                frmMain.Use10 = AdvancedEdit.Use10
                frmMain.Min1 = AdvancedEdit.Min1
                frmMain.Max1 = AdvancedEdit.Max1
                frmMain.Gas1 = AdvancedEdit.Gas1
                frmMain.Fan1 = AdvancedEdit.Fan1
                frmMain.Ignore1 = AdvancedEdit.Ignore1
                frmMain.Min2 = AdvancedEdit.Min2
                frmMain.Max2 = AdvancedEdit.Max2
                frmMain.Gas2 = AdvancedEdit.Gas2
                frmMain.Fan2 = AdvancedEdit.Fan2
                frmMain.Ignore2 = AdvancedEdit.Ignore2
                frmMain.Min3 = AdvancedEdit.Min3
                frmMain.Max3 = AdvancedEdit.Max3
                frmMain.Gas3 = AdvancedEdit.Gas3
                frmMain.Fan3 = AdvancedEdit.Fan3
                frmMain.Ignore3 = AdvancedEdit.Ignore3
                frmMain.Min4 = AdvancedEdit.Min4
                frmMain.Max4 = AdvancedEdit.Max4
                frmMain.Gas4 = AdvancedEdit.Gas4
                frmMain.Fan4 = AdvancedEdit.Fan4
                frmMain.Ignore4 = AdvancedEdit.Ignore4
                frmMain.Min5 = AdvancedEdit.Min5
                frmMain.Max5 = AdvancedEdit.Max5
                frmMain.Gas5 = AdvancedEdit.Gas5
                frmMain.Fan5 = AdvancedEdit.Fan5
                frmMain.Ignore5 = AdvancedEdit.Ignore5
                frmMain.Min6 = AdvancedEdit.Min6
                frmMain.Max6 = AdvancedEdit.Max6
                frmMain.Gas6 = AdvancedEdit.Gas6
                frmMain.Fan6 = AdvancedEdit.Fan6
                frmMain.Ignore6 = AdvancedEdit.Ignore6
                frmMain.Min7 = AdvancedEdit.Min7
                frmMain.Max7 = AdvancedEdit.Max7
                frmMain.Gas7 = AdvancedEdit.Gas7
                frmMain.Fan7 = AdvancedEdit.Fan7
                frmMain.Ignore7 = AdvancedEdit.Ignore7
                frmMain.Min8 = AdvancedEdit.Min8
                frmMain.Max8 = AdvancedEdit.Max8
                frmMain.Gas8 = AdvancedEdit.Gas8
                frmMain.Fan8 = AdvancedEdit.Fan8
                frmMain.Ignore8 = AdvancedEdit.Ignore8
                frmMain.Min9 = AdvancedEdit.Min9
                frmMain.Max9 = AdvancedEdit.Max9
                frmMain.Gas9 = AdvancedEdit.Gas9
                frmMain.Fan9 = AdvancedEdit.Fan9
                frmMain.Ignore9 = AdvancedEdit.Ignore9
                frmMain.Min10 = AdvancedEdit.Min10
                frmMain.Max10 = AdvancedEdit.Max10
                frmMain.Gas10 = AdvancedEdit.Gas10
                frmMain.Fan10 = AdvancedEdit.Fan10
                frmMain.Ignore10 = AdvancedEdit.Ignore10
                ' The per-step binst flags and cinst counters are reset for all ten steps, so
                ' nothing carries over from an earlier run.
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
                frmMain.lblProfSelected.Text = "Custom Advanced Profile " & IntToLetter(CurrProfile) & " Selected"
                frmMain.UseProfLoadTemp = True
                ' Zeroing CurrAutoProf and CurrProfile while AdvRoastProfNum holds the profile
                ' number marks this as an advanced run rather than an auto profile.
                frmMain.CurrAutoProf = 0
                frmMain.CurrProfile = 0
                frmMain.AdvRoastProfNum = CurrProfile
                frmMain.proftempControl = True
                ' The profile rules are passed on only when frmMain.isPhantom is True.
                If frmMain.isPhantom = True Then
                    frmMain.Rules = ProfRules
                End If
                ' SetupTempControl runs after the step values, proftempControl and Rules are set,
                ' so it works from the new profile.
                frmMain.SetupTempControl()
                frmMain.UpdateLoadTemp()

                ' The default gas and fan levels come from the Y value of the first point in two
                ' GraphP series, converted with CInt.
                frmMain.DefGas = CInt(GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(819)).Points(0).YValues(0))
                frmMain.DefFan = CInt(GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(821)).Points(0).YValues(0))

                ' The default speed is read from column 16 of the first profile row. A value of 0
                ' or below falls back to DefDSpeedStatic, so 0 becomes that static default.
                Dim ynum As Integer = CType(Profdata.Tables(0).Rows(0).Item(16).ToString, Integer)
                If ynum <= 0 Then ynum = frmMain.DefDSpeedStatic
                frmMain.DefDSpeed = ynum

                If frmMain.DefDSpeed < 0 Then frmMain.DefDSpeed = frmMain.DefDSpeedStatic
                frmMain.UseDef = True
            End If
        Else
            ' The prompt appears only during the two preheat states, a manual roast or an auto
            ' run. Answering Yes sends "DD" after ConfigTimeOut("DD"). Answering No still goes on
            ' to the next prompt.
            If frmMain.Currstate = frmMain.ChipProp.AutoPreHeat Or frmMain.Currstate = frmMain.ChipProp.ManualPreHeat Or frmMain.Currstate = frmMain.ChipProp.ManualRoast Or frmMain.Currstate = frmMain.ChipProp.AutoRun Then

                Dim rtrrO As MsgBoxResult = MsgBox("Roasting Session in Progress, Load New Profile?", MsgBoxStyle.Exclamation Or _
                                                   MsgBoxStyle.YesNo, "Warning!")
                If rtrrO = MsgBoxResult.Yes Then
                    frmMain.ConfigTimeOut("DD")
                    frmMain.SendData("DD")

                End If
            End If



            ' Answering No here leaves frmMain untouched and keeps this dialog open.
            Dim sRes As MsgBoxResult = MsgBox("You Can No Longer Preheat, Enter Data Manually." & vbCrLf & vbCrLf & ". Do you wish to continue loading this profile?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Continue Loading?")

            If sRes = MsgBoxResult.No Then
                Exit Sub
            End If

            frmMain.lblProfName.Text = txtProfName.Text
            frmMain.lblBatchSize.Text = txtBatchSize.Value.ToString & " g"
            frmMain.lblProfTime.Text = lblProfTime.Text
            ' In this path the load label is formatted by Deg with 2 decimal places. The dump
            ' label shows the raw numeric value without Deg formatting.
            frmMain.lblLoadTemp.Text = Deg(CDbl(txtLoadTemp.Text), True, , 2)
            frmMain.lblDumpTemp.Text = numDumpTemp.Value.ToString
            frmMain.lblRoRMode.Text = Deg(BRoRMode)
            If frmMain.proSweet = True Then frmMain.lblFirstCrack.Text = CrackStart(1, True, False)

            frmMain.lblDevTComp1.Text = lblDevCrack1.Text
            frmMain.lblDevTComp2.Text = lblDevCrack2.Text
            frmMain.lblDevTR1.Text = lblDevRoast1.Text
            frmMain.lblDevTR2.Text = lblDevRoast2.Text


            ' This uses the same rule as the other path: the value is used as entered for tempUnit
            ' 0 and converted from Fahrenheit otherwise.
            frmMain.ProfLoadTemp = If(frmMain.tempUnit = 0, CInt(txtLoadTemp.Text), CInt(fahrenheitToCelcius(txtLoadTemp.Value, 2)))
            frmMain.UseProfLoadTemp = True


            frmMain.UpdateLoadTemp()


            ' As in the custom run, the defaults come from the first point of the two GraphP
            ' series.
            frmMain.DefGas = CInt(GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(819)).Points(0).YValues(0))
            frmMain.DefFan = CInt(GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(821)).Points(0).YValues(0))

            frmMain.cmdDumpTemp.Text = Deg(numDumpTemp.Value, True, False, 0)

            ' This applies the same fallback as before: a non-positive speed in column 16 becomes
            ' DefDSpeedStatic.
            Dim ynum2 As Integer = CType(Profdata.Tables(0).Rows(0).Item(16).ToString, Integer)
            If ynum2 <= 0 Then ynum2 = frmMain.DefDSpeedStatic
            frmMain.DefDSpeed = ynum2

            If frmMain.DefDSpeed <= 0 Then frmMain.DefDSpeed = frmMain.DefDSpeedStatic

            frmMain.UseDef = True

            ' The deviation times are refreshed after the labels above were copied, so the copied
            ' labels show the values from before this call.
            AdvRoastRoR()

            ' Only Yes reaches this point, because No exits earlier, so the selected-profile label
            ' is always set here.
            If sRes = MsgBoxResult.Yes Then



                frmMain.lblProfSelected.Text = "Auto Profile " & IntToLetter(CurrProfile) & " Selected"
                If frmMain.Homebrew = False Then

                    frmMain.CurrAutoProf = CurrProfile
                    frmMain.CurrProfile = cmbProfiles.SelectedIndex + 1
                    frmMain.Currstate = frmMain.ChipProp.StartingAutoRun

                End If
            End If
        End If

        ' The notes are copied before Close, while this form's data is still available.
        frmMain.NoteStr1 = Getnotedata()

        Me.Close()

    End Sub

    'Deviation: works out the loaded profile's crack and roast deviation times.
    Private Sub AdvRoastRoR()
        ' End-of-crack deviation is computed first, then end-of-roast deviation, both called with
        ' False.
        DoDevTimesEndCrack(False)
        DoDevTimesEndRoast(False)
    End Sub
End Class
