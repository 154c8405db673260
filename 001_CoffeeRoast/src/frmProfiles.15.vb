' Handles several of the profile window's buttons and checkboxes. It copies the current profile's
' ten advanced-edit segments and its rules into the advanced editor, passes rate-of-rise summary
' figures to the RoR dialog, and opens the filter and comparer dialogs. The graph's time-adjust,
' zoom and note modes are kept apart because each checkbox disables the others while it is on.
' Zoom and profile comparison work only when frmMain.proSweet is true; otherwise the user gets a
' message offering to open a purchase link. Shared state comes from frmMain (tempUnit, AppS
' settings) and from this form's fields such as Profdata, AdvancedEdit and CurrProfile.
Imports CDat
Imports CProf.Profiler

Partial Public Class frmProfiles
    Inherits Form

    Private Sub cmdAdvancedEdit_Click(sender As Object, e As EventArgs) Handles cmdAdvancedEdit.Click
        ' With On Error Resume Next, a failing assignment is skipped and the following lines still
        ' run, so the editor can open partly filled.
        On Error Resume Next
        Me.Enabled = False
        frmProfileAdvance.TempUnit = frmMain.tempUnit
        frmProfileAdvance.Text = "Edit " & Func.IntToLetter(CurrProfile) & " Profile"
        ' The editor is shown non-modally before its controls are filled, so the code below writes
        ' into the already open default instance.
        frmProfileAdvance.Show()
        frmProfileAdvance.lblProfAmbients.Text = "Amb: " & lblAmbientTemp.Text & ", " & lblHumidity.Text & ""
        frmProfileAdvance.ProfData = Profdata
        frmProfileAdvance.FillGraph()

        ' Each of the ten segments maps to five controls: min and max pass through Func.Deg, while
        ' the Gas, Fan and Ignore values are copied unchanged into the gas, fan and inst controls.
        frmProfileAdvance.min1.Value = Func.Deg(AdvancedEdit.Min1)
        frmProfileAdvance.max1.Value = Func.Deg(AdvancedEdit.Max1)
        frmProfileAdvance.gas1.Value = AdvancedEdit.Gas1
        frmProfileAdvance.fan1.Value = AdvancedEdit.Fan1
        frmProfileAdvance.inst1.Value = AdvancedEdit.Ignore1
        frmProfileAdvance.min2.Value = Func.Deg(AdvancedEdit.Min2)
        frmProfileAdvance.max2.Value = Func.Deg(AdvancedEdit.Max2)
        frmProfileAdvance.gas2.Value = AdvancedEdit.Gas2
        frmProfileAdvance.fan2.Value = AdvancedEdit.Fan2
        frmProfileAdvance.inst2.Value = AdvancedEdit.Ignore2
        frmProfileAdvance.min3.Value = Func.Deg(AdvancedEdit.Min3)
        frmProfileAdvance.max3.Value = Func.Deg(AdvancedEdit.Max3)
        frmProfileAdvance.gas3.Value = AdvancedEdit.Gas3
        frmProfileAdvance.fan3.Value = AdvancedEdit.Fan3
        frmProfileAdvance.inst3.Value = AdvancedEdit.Ignore3
        frmProfileAdvance.min4.Value = Func.Deg(AdvancedEdit.Min4)
        frmProfileAdvance.max4.Value = Func.Deg(AdvancedEdit.Max4)
        frmProfileAdvance.gas4.Value = AdvancedEdit.Gas4
        frmProfileAdvance.fan4.Value = AdvancedEdit.Fan4
        frmProfileAdvance.inst4.Value = AdvancedEdit.Ignore4
        frmProfileAdvance.min5.Value = Func.Deg(AdvancedEdit.Min5)
        frmProfileAdvance.max5.Value = Func.Deg(AdvancedEdit.Max5)
        frmProfileAdvance.gas5.Value = AdvancedEdit.Gas5
        frmProfileAdvance.fan5.Value = AdvancedEdit.Fan5
        frmProfileAdvance.inst5.Value = AdvancedEdit.Ignore5
        frmProfileAdvance.min6.Value = Func.Deg(AdvancedEdit.Min6)
        frmProfileAdvance.max6.Value = Func.Deg(AdvancedEdit.Max6)
        frmProfileAdvance.gas6.Value = AdvancedEdit.Gas6
        frmProfileAdvance.fan6.Value = AdvancedEdit.Fan6
        frmProfileAdvance.inst6.Value = AdvancedEdit.Ignore6
        frmProfileAdvance.min7.Value = Func.Deg(AdvancedEdit.Min7)
        frmProfileAdvance.max7.Value = Func.Deg(AdvancedEdit.Max7)
        frmProfileAdvance.gas7.Value = AdvancedEdit.Gas7
        frmProfileAdvance.fan7.Value = AdvancedEdit.Fan7
        frmProfileAdvance.inst7.Value = AdvancedEdit.Ignore7
        frmProfileAdvance.min8.Value = Func.Deg(AdvancedEdit.Min8)
        frmProfileAdvance.max8.Value = Func.Deg(AdvancedEdit.Max8)
        frmProfileAdvance.gas8.Value = AdvancedEdit.Gas8
        frmProfileAdvance.fan8.Value = AdvancedEdit.Fan8
        frmProfileAdvance.inst8.Value = AdvancedEdit.Ignore8
        frmProfileAdvance.min9.Value = Func.Deg(AdvancedEdit.Min9)
        frmProfileAdvance.max9.Value = Func.Deg(AdvancedEdit.Max9)
        frmProfileAdvance.gas9.Value = AdvancedEdit.Gas9
        frmProfileAdvance.fan9.Value = AdvancedEdit.Fan9
        frmProfileAdvance.inst9.Value = AdvancedEdit.Ignore9
        frmProfileAdvance.min10.Value = Func.Deg(AdvancedEdit.Min10)
        frmProfileAdvance.max10.Value = Func.Deg(AdvancedEdit.Max10)
        frmProfileAdvance.gas10.Value = AdvancedEdit.Gas10
        frmProfileAdvance.fan10.Value = AdvancedEdit.Fan10
        frmProfileAdvance.inst10.Value = AdvancedEdit.Ignore10

        ' add rules
        If frmMain.proSweet Then
            ' Rules are listed only for pro users; they are converted with the current temperature
            ' unit and appended after any items already in lstRules.
            Dim TempList As List(Of ListViewItem)
            TempList = Func.RulesToListviewItems(ProfRules, frmMain.tempUnit)
            For c As Integer = 0 To TempList.Count - 1
                frmProfileAdvance.lstRules.Items.Add(TempList(c))
            Next
        End If
        ' DoEvents lets pending window messages run; then ProfData is assigned again and the graph
        ' is filled a second time from the same Profdata.
        Application.DoEvents()
        frmProfileAdvance.ProfData = Profdata
        frmProfileAdvance.FillGraph()
        ' Only a Use value of exactly 1 ticks a box; any other value leaves the checkbox as it
        ' was, so Use3 = 0 or 2 leaves chk3 untouched.
        If AdvancedEdit.Use1 = 1 Then frmProfileAdvance.chk1.Checked = True
        If AdvancedEdit.Use2 = 1 Then frmProfileAdvance.chk2.Checked = True
        If AdvancedEdit.Use3 = 1 Then frmProfileAdvance.chk3.Checked = True
        If AdvancedEdit.Use4 = 1 Then frmProfileAdvance.chk4.Checked = True
        If AdvancedEdit.Use5 = 1 Then frmProfileAdvance.chk5.Checked = True
        If AdvancedEdit.Use6 = 1 Then frmProfileAdvance.chk6.Checked = True
        If AdvancedEdit.Use7 = 1 Then frmProfileAdvance.chk7.Checked = True
        If AdvancedEdit.Use8 = 1 Then frmProfileAdvance.chk8.Checked = True
        If AdvancedEdit.Use9 = 1 Then frmProfileAdvance.chk9.Checked = True
        If AdvancedEdit.Use10 = 1 Then frmProfileAdvance.chk10.Checked = True
        ' FormReady is set last, after all segment controls and checkboxes hold their values.
        frmProfileAdvance.FormReady = 1
    End Sub

    Private Sub txtProfName_TextChanged(sender As Object, e As EventArgs) Handles txtProfName.TextChanged
        ' Removes every uppercase "M", so "MyMix" becomes "yix"; lowercase "m" stays. The text is set
        ' only when that changes it: setting it raises this event again (under Mono on every set).
        Dim Stripped As String = Replace(txtProfName.Text, "M", "")
        If Stripped <> txtProfName.Text Then txtProfName.Text = Stripped
    End Sub

    Private Sub chkAdjustTime_CheckedChanged(sender As Object, e As EventArgs) Handles chkAdjustTime.CheckedChanged
        ' Time adjust turns the graph cursor into an I-beam and disables the note and zoom modes
        ' so only one graph mode is active; unchecking restores both.
        If chkAdjustTime.Checked Then
            Graph.Cursor = Cursors.IBeam
            chkAddNote.Enabled = False
            chkZoom.Enabled = False
        Else
            Graph.Cursor = Cursors.Default
            chkAddNote.Enabled = True
            chkZoom.Enabled = True
        End If
    End Sub

    Private Sub cmdFS_Click(sender As Object, e As EventArgs) Handles cmdFS.Click
        ' Fills the RoR dialog from this form's mode and average fields for the bean, drum,
        ' exhaust and flue curves before it opens modally.
        With frmRoR
            .Func.TempUnit = frmMain.tempUnit
            .lblBeanCurrent.Text = "Mode: " & Func.Deg(BRoRMode, True, , 1) & ", Avg:" & Func.Deg(BRoRAvg, True, , 2)
            .lblDrumCurrent.Text = "Mode: " & Func.Deg(DRoRMode, True, , 1) & ", Avg:" & Func.Deg(DRoRAvg, True, , 2)
            .lblExhtCurrent.Text = "Mode: " & Func.Deg(ERoRMode, True, , 1) & ", Avg:" & Func.Deg(ERoRAvg, True, , 2)
            .lblFlueCurrent.Text = "Mode: " & Func.Deg(FRoRMode, True, , 1) & ", Avg:" & Func.Deg(FRoRAvg, True, , 2)
            ' Compare labels are written only when a compare profile is loaded; otherwise they
            ' keep whatever text they already had.
            If CompareProfile Then
                .lblBeanCompare.Text = "Compare Mode: " & Func.Deg(BRoRModeComp, True, , 1) & ", Avg:" & Func.Deg(BRoRAvgComp, True, , 2)
                .lblDrumCompare.Text = "Compare Mode: " & Func.Deg(DRoRModeComp, True, , 1) & ", Avg:" & Func.Deg(DRoRAvgComp, True, , 2)
                .lblExhtCompare.Text = "Compare Mode: " & Func.Deg(ERoRModeComp, True, , 1) & ", Avg:" & Func.Deg(ERoRAvgComp, True, , 2)
                .lblFlueCompare.Text = "Compare Mode: " & Func.Deg(FRoRModeComp, True, , 1) & ", Avg:" & Func.Deg(FRoRAvgComp, True, , 2)
            End If
            ' The Y-axis range and sensitivity come from the frmMain.AppS settings; the
            ' sensitivity label shows the same number as the trackbar.
            .tbRoRyNeg.Value = frmMain.AppS.GraphRoRYNeg
            .tbRoRYPlus.Value = frmMain.AppS.GraphRoRYPos
            .HideShowCurrentData(True)
            .lblSensitivity.Visible = True
            .lblSens.Visible = True
            .tbSensitivity.Visible = True
            .tbSensitivity.Value = frmMain.AppS.RoRSensitivity
            .lblSensitivity.Text = frmMain.AppS.RoRSensitivity
            ' The RoR chart's X maximum is copied from this graph so both charts span the same
            ' time range.
            .graphBCPM.ChartAreas(0).AxisX.Maximum = Graph.ChartAreas(0).AxisX.Maximum
            .ShowDialog()
        End With
        ' Under Mono a dialog that ends by hiding itself (frmRoR's Close) leaves its owner disabled.
        Me.Enabled = True
    End Sub

    Private Sub cmdFilter_Click(sender As Object, e As EventArgs) Handles cmdFilter.Click
        ' Both filter buttons open the same dialog; only the Compare flag set before ShowDialog
        ' differs.
        frmProfFilter.Compare = False
        frmProfFilter.ShowDialog()
    End Sub

    Private Sub cmdCompareFilter_Click(sender As Object, e As EventArgs) Handles cmdCompareFilter.Click
        frmProfFilter.Compare = True
        frmProfFilter.ShowDialog()
    End Sub

    Private Sub chkZoom_CheckedChanged(sender As Object, e As EventArgs) Handles chkZoom.CheckedChanged
        ' enable or disable zoom on the graph
        If frmMain.proSweet Then
            ' Zoom turns on range selection, zooming on X, Y and Y2, and cursor autoscroll, and it
            ' disables the note and time-adjust modes.
            If chkZoom.Checked Then
                chkAddNote.Enabled = False
                chkAdjustTime.Enabled = False
                chkAddNote.Enabled = False
                Graph.ChartAreas(0).CursorX.IsUserSelectionEnabled = True
                Graph.ChartAreas(0).CursorY.IsUserSelectionEnabled = True
                Graph.ChartAreas(0).AxisX.ScaleView.Zoomable = True
                Graph.ChartAreas(0).AxisY.ScaleView.Zoomable = True
                Graph.ChartAreas(0).AxisY2.ScaleView.Zoomable = True
                Graph.ChartAreas(0).CursorX.AutoScroll = True
                Graph.ChartAreas(0).CursorY.AutoScroll = True
            Else
                chkAddNote.Enabled = True
                chkAdjustTime.Enabled = True
                Graph.ChartAreas(0).CursorX.IsUserSelectionEnabled = False
                Graph.ChartAreas(0).CursorY.IsUserSelectionEnabled = False
                Graph.ChartAreas(0).AxisX.ScaleView.Zoomable = False
                Graph.ChartAreas(0).AxisY.ScaleView.Zoomable = False
                Graph.ChartAreas(0).AxisY2.ScaleView.Zoomable = False
                Graph.ChartAreas(0).CursorX.AutoScroll = False
                Graph.ChartAreas(0).CursorY.AutoScroll = False
                ' ZoomReset(0) undoes every stored zoom step, returning X and Y to the full view.
                Graph.ChartAreas(0).AxisX.ScaleView.ZoomReset(0)
                Graph.ChartAreas(0).AxisY.ScaleView.ZoomReset(0)
            End If
        Else
            If chkZoom.Checked Then
                If MsgBox(My.Resources.TxtZoom, MsgBoxStyle.Information + MsgBoxStyle.YesNo, My.Resources.TxtImportantInfo) = MsgBoxResult.Yes Then
                    System.Diagnostics.Process.Start(My.Resources.TxtPurchaseLink)
                End If
                ' Resetting the box raises this event again with Checked False, which does nothing
                ' on this branch, so a non-pro user can never leave zoom on.
                chkZoom.Checked = False
            End If
        End If
    End Sub

    Private Sub cmdProfCompare_Click(sender As Object, e As EventArgs) Handles cmdProfCompare.Click
        ' Pro users get the comparer as a modal dialog; others see the zoom message under the
        ' profile-edit title, and answering Yes opens the TxtPurchaseLink resource through
        ' Process.Start.
        If frmMain.proSweet Then
            frmProfileComparer.ShowDialog()
        Else
            If MsgBox(My.Resources.TxtZoom, MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Resources.TxtProfEdit) = MsgBoxResult.Yes Then
                System.Diagnostics.Process.Start(My.Resources.TxtPurchaseLink)
            End If
        End If
    End Sub

End Class
