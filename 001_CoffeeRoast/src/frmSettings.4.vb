' Manages the settings dialog's rule table and the labels beside its sliders. The trackbars snap
' their values to fixed steps and show them as percent, minute or degree text, while SetTempFormat
' resets the bounds of the ten min/max rule fields for the chosen temperature unit and reloads
' their values from AppS. Rules are added and edited through a modal frmAddEditRule dialog and
' stored in lstRules as text cells. The same text is parsed back to integers for editing and for
' the overlap check, so the cell format and the parsing must stay in step. Only locked rows take
' part in the overlap check.
#Region " Imports "

Imports System.Windows.Forms.DataVisualization.Charting
Imports CSet
Imports CDat

#End Region

Partial Public Class frmSettings
	Inherits System.Windows.Forms.Form

#Region " Declarations "

	Dim Func As CFunctions

#End Region

#Region " Private Functions "

	''' <summary>
	''' Returns False straight away when the checkbox is unchecked, so an unchecked range never
	''' conflicts. Otherwise the rules match those of the string overload below.
	''' </summary>
	Private Function IsOverlap(ByVal e1 As Integer, ByVal e2 As Integer, ByVal s1 As Integer, ByVal s2 As Integer, ByVal chk As CheckBox) As Boolean
		If chk.Checked = False Then Return False
		If (e1 > s1 And e1 < s2) Then Return True
		If (e2 > s1 And e2 < s2) Then Return True
		If (e1 < s1 And e2 > s1) Then Return True
		If (e1 = s1 And e2 = s2) Then Return True
		If (e1 = s1 And e2 > s2) Then Return True
		If (e1 = s1 And e2 < s2) Then Return True
		Return False
	End Function

	''' <summary>
	''' Check whether two ranges overlap each other
	''' </summary>
	''' <param name="FromTemp">Start of new Range</param>
	''' <param name="ToTemp">End of new Range</param>
	''' <param name="Start">Start of existing range</param>
	''' <param name="End">End of existing range</param>
	''' <param name="Freq">Lock text of existing range; empty if the range is not locked</param>
	Private Function IsOverlap(ByVal FromTemp As Integer, ByVal ToTemp As Integer, ByVal Start As Integer, ByVal [End] As Integer, ByVal Freq As String) As Boolean
		' An existing row with empty lock text is never treated as a conflict, so only locked
		' rules block a new range. Example with existing 150–250: new 100–200 overlaps because 200
		' lies strictly inside. New 100–300 overlaps because it starts below 150 and ends above
		' it. New 250–300 and new 100–150 do not overlap, because shared end points alone are
		' allowed.
		If Freq = "" Then Return False
		' Strict comparisons mean a start equal to the existing end (e.g. 250 against 150–250)
		' falls through every test and returns False.
		If (FromTemp > Start And FromTemp < [End]) Then Return True
		If (ToTemp > Start And ToTemp < [End]) Then Return True
		If (FromTemp < Start And ToTemp > Start) Then Return True
		If (FromTemp = Start And ToTemp = [End]) Then Return True
		If (FromTemp = Start And ToTemp > [End]) Then Return True
		If (FromTemp = Start And ToTemp < [End]) Then Return True
		Return False
	End Function

#End Region

	''' <summary>
	''' Handles both Scroll and ValueChanged, so the label follows both dragging and values set in
	''' code.
	''' </summary>
	Private Sub tbFan_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFan.ValueChanged, tbFan.Scroll
		lblFan.Text = tbFan.Value & "%"
	End Sub

	Private Sub tbGas_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbGas.ValueChanged, tbGas.Scroll
		lblGas.Text = tbGas.Value & "%"
	End Sub

	Private Sub SBRules_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles SBRules.Scroll
		' Values above 9 show the second rule panel in place of the first; 9 and below show the
		' first.
		If SBRules.Value > 9 Then
			PRules2.Visible = True
			PRules1.Visible = False
		Else
			PRules2.Visible = False
			PRules1.Visible = True
		End If
	End Sub

	Private Sub tbGraphMin_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbGraphMin.Scroll
		' Errors are suppressed, so if the snapped value falls outside the trackbar's
		' Minimum..Maximum and the assignment throws, the label is still refreshed.
		On Error Resume Next
		' Integer division snaps down to a multiple of 5, e.g. 23 \ 5 = 4, times 5 = 20. Assigning
		' Value also raises ValueChanged, which sets the same label.
		tbGraphMin.Value = (tbGraphMin.Value \ 5) * 5
		lblGraphMin.Text = tbGraphMin.Value & " minutes"
	End Sub

	Private Sub tbGraphMin_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbGraphMin.ValueChanged
		lblGraphMin.Text = tbGraphMin.Value & " minutes"
	End Sub

	Private Sub tbRoRGraph_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbRoRGraph.Scroll
		' The suffix depends on the value: 1 gives "1 minute", and 0 or 5 give "0 minutes" or "5
		' minutes".
		lblRoRGraph.Text = tbRoRGraph.Value & RoR_MinutesText(tbRoRGraph.Value)
	End Sub

	Private Sub tbRoRGraph_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbRoRGraph.ValueChanged
		lblRoRGraph.Text = tbRoRGraph.Value & RoR_MinutesText(tbRoRGraph.Value)
	End Sub

	Private Function RoR_MinutesText(ByVal y As Integer) As String
		' Only a value of 1 gets the singular " minute". Every other integer gets " minutes", so
		' the final branch is never reached.
		If y <= 0 Then
			Return " minutes"
		ElseIf y = 1 Then
			Return " minute"
		ElseIf y >= 2 Then
			Return " minutes"
		Else
			Return ""
		End If
	End Function

	Private Sub tbGraphY_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbGraphY.Scroll
		' Snaps down to a multiple of 50 (137 becomes 100) before the label is formatted through
		' Func.Deg.
		tbGraphY.Value = (tbGraphY.Value \ 50) * 50
		lblGraphY.Text = Func.Deg(tbGraphY.Value, True, False, 0, False)
	End Sub

	Private Sub tbGraphY_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbGraphY.ValueChanged
		lblGraphY.Text = Func.Deg(tbGraphY.Value, True, False, 0, False)
	End Sub

	Private Sub tbRoRYPlus_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbRoRYPlus.Scroll
		' Snaps down to a multiple of 10 (47 becomes 40). The label gets an explicit "+" because
		' the trackbar value itself carries no sign.
		tbRoRYPlus.Value = (tbRoRYPlus.Value \ 10) * 10
		lblRoRYPlus.Text = "+" & Func.Deg(tbRoRYPlus.Value, True, False, 0, False)
	End Sub

	Private Sub tbRoRYPlus_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbRoRYPlus.ValueChanged
		lblRoRYPlus.Text = "+" & Func.Deg(tbRoRYPlus.Value, True, False, 0, False)
	End Sub

	Private Sub tbRoRyNeg_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbRoRyNeg.Scroll
		' Same 10-step snap as the positive bound; the label gets a "-" prefix instead.
		tbRoRyNeg.Value = (tbRoRyNeg.Value \ 10) * 10
		lblRoRYNeg.Text = "-" & Func.Deg(tbRoRyNeg.Value, True, False, 0, False)
	End Sub

	Private Sub tbRoRyNeg_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbRoRyNeg.ValueChanged
		lblRoRYNeg.Text = "-" & Func.Deg(tbRoRyNeg.Value, True, False, 0, False)
	End Sub

	Private Sub cmbTempUnit_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTempUnit.SelectedIndexChanged

	End Sub

	''' <summary>
	''' Set the ranges and values of the rule input fields according to the selected Temperature unit
	''' </summary>
	''' <param name="tu">Temperature unit: 0 = Celsius, 1 = Fahrenheit, 2 = Kelvin</param>
	Private Sub SetTempFormat(ByVal tu As Integer)
		' Every failing statement is skipped and the next one runs. For example, a stored setting
		' that converts to a value outside a field's new bounds leaves that field at its old value
		' instead of stopping the whole reload.
		On Error Resume Next
		' The three slider labels are rebuilt from their current values so that they show the
		' Func.Deg formatting current at this call.
		lblRoRYPlus.Text = "+" & Func.Deg(tbRoRYPlus.Value, True, False, 0, False)
		lblRoRYNeg.Text = "-" & Func.Deg(tbRoRyNeg.Value, True, False, 0, False)
		lblGraphY.Text = Func.Deg(tbGraphY.Value, True, False, 0, False)
		Dim Format = ""
		' Any tu other than 0, 1 or 2 leaves Format empty and the field bounds unchanged, but the
		' values below are still reloaded.
		Select Case tu
			Case Is = 0 'Degree Celsius
				Format = "°C"
				' The bounds must be set before the values further down, because a NumericUpDown
				' rejects a Value outside Minimum..Maximum. In this unit the range is 1 to 400.
				min1.Minimum = New Decimal(1)
				min2.Minimum = New Decimal(1)
				min3.Minimum = New Decimal(1)
				min4.Minimum = New Decimal(1)
				min5.Minimum = New Decimal(1)
				min6.Minimum = New Decimal(1)
				min7.Minimum = New Decimal(1)
				min8.Minimum = New Decimal(1)
				min9.Minimum = New Decimal(1)
				min10.Minimum = New Decimal(1)
				min1.Maximum = New Decimal(400)
				min2.Maximum = New Decimal(400)
				min3.Maximum = New Decimal(400)
				min4.Maximum = New Decimal(400)
				min5.Maximum = New Decimal(400)
				min6.Maximum = New Decimal(400)
				min7.Maximum = New Decimal(400)
				min8.Maximum = New Decimal(400)
				min9.Maximum = New Decimal(400)
				min10.Maximum = New Decimal(400)
				max1.Minimum = New Decimal(1)
				max2.Minimum = New Decimal(1)
				max3.Minimum = New Decimal(1)
				max4.Minimum = New Decimal(1)
				max5.Minimum = New Decimal(1)
				max6.Minimum = New Decimal(1)
				max7.Minimum = New Decimal(1)
				max8.Minimum = New Decimal(1)
				max9.Minimum = New Decimal(1)
				max10.Minimum = New Decimal(1)
				max1.Maximum = New Decimal(400)
				max2.Maximum = New Decimal(400)
				max3.Maximum = New Decimal(400)
				max4.Maximum = New Decimal(400)
				max5.Maximum = New Decimal(400)
				max6.Maximum = New Decimal(400)
				max7.Maximum = New Decimal(400)
				max8.Maximum = New Decimal(400)
				max9.Maximum = New Decimal(400)
				max10.Maximum = New Decimal(400)

			Case Is = 1 'Degree Fahrenheit
				Format = "°F"
				' 34 and 752 are 1 °C and 400 °C in Fahrenheit (33.8 rounded up, and 400 × 9/5 +
				' 32), so all three units allow the same physical range.
				min1.Minimum = New Decimal(34)
				min2.Minimum = New Decimal(34)
				min3.Minimum = New Decimal(34)
				min4.Minimum = New Decimal(34)
				min5.Minimum = New Decimal(34)
				min6.Minimum = New Decimal(34)
				min7.Minimum = New Decimal(34)
				min8.Minimum = New Decimal(34)
				min9.Minimum = New Decimal(34)
				min10.Minimum = New Decimal(34)
				min1.Maximum = New Decimal(752)
				min2.Maximum = New Decimal(752)
				min3.Maximum = New Decimal(752)
				min4.Maximum = New Decimal(752)
				min5.Maximum = New Decimal(752)
				min6.Maximum = New Decimal(752)
				min7.Maximum = New Decimal(752)
				min8.Maximum = New Decimal(752)
				min9.Maximum = New Decimal(752)
				min10.Maximum = New Decimal(752)
				max1.Minimum = New Decimal(34)
				max2.Minimum = New Decimal(34)
				max3.Minimum = New Decimal(34)
				max4.Minimum = New Decimal(34)
				max5.Minimum = New Decimal(34)
				max6.Minimum = New Decimal(34)
				max7.Minimum = New Decimal(34)
				max8.Minimum = New Decimal(34)
				max9.Minimum = New Decimal(34)
				max10.Minimum = New Decimal(34)
				max1.Maximum = New Decimal(752)
				max2.Maximum = New Decimal(752)
				max3.Maximum = New Decimal(752)
				max4.Maximum = New Decimal(752)
				max5.Maximum = New Decimal(752)
				max6.Maximum = New Decimal(752)
				max7.Maximum = New Decimal(752)
				max8.Maximum = New Decimal(752)
				max9.Maximum = New Decimal(752)
				max10.Maximum = New Decimal(752)

			Case Is = 2 'Kelvin
				' 274 and 673 are 1 °C and 400 °C in this unit, Celsius + 273.
				Format = "°K"
				min1.Minimum = New Decimal(274)
				min2.Minimum = New Decimal(274)
				min3.Minimum = New Decimal(274)
				min4.Minimum = New Decimal(274)
				min5.Minimum = New Decimal(274)
				min6.Minimum = New Decimal(274)
				min7.Minimum = New Decimal(274)
				min8.Minimum = New Decimal(274)
				min9.Minimum = New Decimal(274)
				min10.Minimum = New Decimal(274)
				min1.Maximum = New Decimal(673)
				min2.Maximum = New Decimal(673)
				min3.Maximum = New Decimal(673)
				min4.Maximum = New Decimal(673)
				min5.Maximum = New Decimal(673)
				min6.Maximum = New Decimal(673)
				min7.Maximum = New Decimal(673)
				min8.Maximum = New Decimal(673)
				min9.Maximum = New Decimal(673)
				min10.Maximum = New Decimal(673)
				max1.Minimum = New Decimal(274)
				max2.Minimum = New Decimal(274)
				max3.Minimum = New Decimal(274)
				max4.Minimum = New Decimal(274)
				max5.Minimum = New Decimal(274)
				max6.Minimum = New Decimal(274)
				max7.Minimum = New Decimal(274)
				max8.Minimum = New Decimal(274)
				max9.Minimum = New Decimal(274)
				max10.Minimum = New Decimal(274)
				max1.Maximum = New Decimal(673)
				max2.Maximum = New Decimal(673)
				max3.Maximum = New Decimal(673)
				max4.Maximum = New Decimal(673)
				max5.Maximum = New Decimal(673)
				max6.Maximum = New Decimal(673)
				max7.Maximum = New Decimal(673)
				max8.Maximum = New Decimal(673)
				max9.Maximum = New Decimal(673)
				max10.Maximum = New Decimal(673)

		End Select
		' Each of the ten rows gets the unit text on its checkbox and its min/max values converted
		' from AppS through Func.Deg. Gas and fan are percentages, so they are copied without
		' conversion.
		chk1.Text = Format
		min1.Value = Func.Deg(AppS.Min1, False, False, 0, False)
		max1.Value = Func.Deg(AppS.Max1, False, False, 0, False)
		gas1.Value = AppS.Gas1
		fan1.Value = AppS.Fan1
		chk2.Text = Format
		min2.Value = Func.Deg(AppS.Min2, False, False, 0, False)
		max2.Value = Func.Deg(AppS.Max2, False, False, 0, False)
		gas2.Value = AppS.Gas2
		fan2.Value = AppS.Fan2
		chk3.Text = Format
		min3.Value = Func.Deg(AppS.Min3, False, False, 0, False)
		max3.Value = Func.Deg(AppS.Max3, False, False, 0, False)
		gas3.Value = AppS.Gas3
		fan3.Value = AppS.Fan3
		chk4.Text = Format
		min4.Value = Func.Deg(AppS.Min4, False, False, 0, False)
		max4.Value = Func.Deg(AppS.Max4, False, False, 0, False)
		gas4.Value = AppS.Gas4
		fan4.Value = AppS.Fan4
		chk5.Text = Format
		min5.Value = Func.Deg(AppS.Min5, False, False, 0, False)
		max5.Value = Func.Deg(AppS.Max5, False, False, 0, False)
		gas5.Value = AppS.Gas5
		fan5.Value = AppS.Fan5
		chk6.Text = Format
		min6.Value = Func.Deg(AppS.Min6, False, False, 0, False)
		max6.Value = Func.Deg(AppS.Max6, False, False, 0, False)
		gas6.Value = AppS.Gas6
		fan6.Value = AppS.Fan6
		chk7.Text = Format
		min7.Value = Func.Deg(AppS.Min7, False, False, 0, False)
		max7.Value = Func.Deg(AppS.Max7, False, False, 0, False)
		gas7.Value = AppS.Gas7
		fan7.Value = AppS.Fan7
		chk8.Text = Format
		min8.Value = Func.Deg(AppS.Min8, False, False, 0, False)
		max8.Value = Func.Deg(AppS.Max8, False, False, 0, False)
		gas8.Value = AppS.Gas8
		fan8.Value = AppS.Fan8
		chk9.Text = Format
		min9.Value = Func.Deg(AppS.Min9, False, False, 0, False)
		max9.Value = Func.Deg(AppS.Max9, False, False, 0, False)
		gas9.Value = AppS.Gas9
		fan9.Value = AppS.Fan9
		chk10.Text = Format
		min10.Value = Func.Deg(AppS.Min10, False, False, 0, False)
		max10.Value = Func.Deg(AppS.Max10, False, False, 0, False)
		gas10.Value = AppS.Gas10
		fan10.Value = AppS.Fan10
	End Sub

	Private Sub tbDrSp_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDrSp.ValueChanged, tbDrSp.Scroll
		lblDrSp.Text = tbDrSp.Value & "%"
	End Sub

#Region " Rule Table "

	Private Sub cmdAddRule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddRule.Click

		' The dialog's results are read only after the modal ShowDialog returns. IsOk tells
		' whether the user confirmed, and every later step depends on it.
		Dim frm As New frmAddEditRule
		Dim enbl As Integer
		Dim fromtemp As Integer
		Dim totemp As Integer
		Dim gas As Integer
		Dim fan As Integer
		Dim dspeed As Integer
		Dim instances As Integer
		Dim IsOk As Boolean = False

		frm.IsEdit = False
		frm.Text = "Rule"
		With frm
			.ShowDialog()
			enbl = .isEnabled
			fromtemp = .FromTemp
			totemp = .ToTemp
			gas = .Gas
			fan = .Fan
			dspeed = .DrumSpeed
			instances = .Instances
			IsOk = .IsOk
		End With

		Dim x2, x3 As Integer
		Dim xFreq As String = ""
		' Row layout: column 0 is the lock text ("locked" or empty), 1 and 2 the from/to
		' temperature with a unit suffix, 3 to 5 gas, fan and drum speed with "%", and 6 the
		' instance count.
		For x As Integer = 0 To lstRules.Items.Count - 1
			xFreq = lstRules.Items(x).Text
			' The last two characters, the unit suffix appended when the row was written, are
			' dropped and the rest is converted to Integer implicitly, e.g. "180°C" becomes 180. A
			' suffix of any other length would break this conversion.
			x2 = lstRules.Items(x).SubItems(1).Text.Substring(0, lstRules.Items(x).SubItems(1).Text.Length - 2)
			x3 = lstRules.Items(x).SubItems(2).Text.Substring(0, lstRules.Items(x).SubItems(2).Text.Length - 2)
			' Before the first conflict the dialog is disposed and the method returns, so nothing
			' is added. A cancelled dialog skips the check entirely.
			If IsOk AndAlso IsOverlap(fromtemp, totemp, x2, x3, xFreq) Then
				MsgBox("Rule already exists from " & x2 & Func.Deg(0, True, True, 2, False) & " to " & x3 & Func.Deg(0, True, True, 2, False), MsgBoxStyle.Exclamation, "Add Rule")
				frm.Dispose()
				Exit Sub
			End If
		Next

		If IsOk Then
			Dim sfreq As String = ""
			If enbl = 1 Then
				sfreq = "locked"
			End If
			' Items.Add already sets the item text. Sub-items must be added in column order,
			' because the edit and overlap code read them by index.
			Dim lvi As ListViewItem = lstRules.Items.Add(sfreq)
			lvi.Text = sfreq
			lvi.SubItems.Add(fromtemp & frmMain.Func.Deg(0, True, True, 2, False))
			lvi.SubItems.Add(totemp & frmMain.Func.Deg(0, True, True, 2, False))
			lvi.SubItems.Add(gas & "%")
			lvi.SubItems.Add(fan & "%")
			lvi.SubItems.Add(dspeed & "%")
			lvi.SubItems.Add(CStr(instances))
		End If

		frm.Dispose()

	End Sub

	Private Sub cmdRemoveRule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveRule.Click
		If lstRules.SelectedItems.Count > 0 Then
			' Removes only the first selected row, even if several are selected.
			lstRules.SelectedItems(0).Remove()
		End If
	End Sub

	Private Sub cmdEditRule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditRule.Click

		If lstRules.SelectedItems.Count = 0 Then
			MsgBox("No rule selected", MsgBoxStyle.Exclamation, "Error")
			Exit Sub
		End If


		Dim frm As New frmAddEditRule
		Dim enbl As Integer
		' Any non-empty lock text counts as locked; the column holds either "locked" or an empty
		' string.
		If lstRules.SelectedItems(0).Text <> "" Then
			enbl = 1
		End If
		' The temperatures lose their two-character unit suffix, gas, fan and speed lose their
		' one-character "%" (413–415), and the instance count is converted as it stands. Each
		' conversion fails if a cell does not follow the layout written by cmdAddRule_Click.
		Dim fromtemp As Integer = lstRules.SelectedItems(0).SubItems(1).Text.Substring(0, lstRules.SelectedItems(0).SubItems(1).Text.Length - 2)
		Dim totemp As Integer = lstRules.SelectedItems(0).SubItems(2).Text.Substring(0, lstRules.SelectedItems(0).SubItems(2).Text.Length - 2)
		Dim gas As Integer = lstRules.SelectedItems(0).SubItems(3).Text.Substring(0, lstRules.SelectedItems(0).SubItems(3).Text.Length - 1)
		Dim fan As Integer = lstRules.SelectedItems(0).SubItems(4).Text.Substring(0, lstRules.SelectedItems(0).SubItems(4).Text.Length - 1)
		Dim dspeed As Integer = lstRules.SelectedItems(0).SubItems(5).Text.Substring(0, lstRules.SelectedItems(0).SubItems(5).Text.Length - 1)
		Dim instances As Integer = lstRules.SelectedItems(0).SubItems(6).Text
		Dim IsOk As Boolean

		With frm
			.IsEdit = True
			.Text = "Rule - Edit"
			If enbl = 1 Then
				.chkEnabled.IsOn = True
			Else
				.chkEnabled.IsOn = False
			End If
			' The dialog's controls are prefilled with the row's current values before it is
			' shown, so an unchanged confirmation writes the same values back.
			.tbRangeMin.Value = fromtemp
			.tbRangeMax.Value = totemp
			.tbGas.Value = gas
			.tbFan.Value = fan
			.tbDSpeed.Value = dspeed
			.tbInstances.Value = instances

			.ShowDialog()
			enbl = .isEnabled
			If enbl = 0 Then .chkEnabled.IsOn = True
			fromtemp = .FromTemp
			totemp = .ToTemp
			gas = .Gas
			fan = .Fan
			dspeed = .DrumSpeed
			instances = .Instances
			IsOk = .IsOk
		End With

		' When the dialog is cancelled the row is left as it was and only the dialog is disposed.
		If IsOk Then
			Dim x2, x3 As Integer
			Dim xFreq As String = ""
			For x As Integer = 0 To lstRules.Items.Count - 1
				' The row being edited is skipped, so keeping or shrinking its own range is not
				' reported as a conflict with itself.
				If Not x = lstRules.SelectedItems(0).Index Then
					xFreq = lstRules.Items(x).Text
					x2 = lstRules.Items(x).SubItems(1).Text.Substring(0, lstRules.Items(x).SubItems(1).Text.Length - 2)
					x3 = lstRules.Items(x).SubItems(2).Text.Substring(0, lstRules.Items(x).SubItems(2).Text.Length - 2)
					If IsOverlap(fromtemp, totemp, x2, x3, xFreq) Then
						MsgBox("Rule already exists from " & x2 & Func.Deg(0, True, True, 2, False) & " to " & x3 & Func.Deg(0, True, True, 2, False), MsgBoxStyle.Exclamation, "Add Rule")
						frm.Dispose()
						Exit Sub
					End If
				End If
			Next

			Dim sfreq As String = ""
			If enbl = 1 Then
				sfreq = "locked"
			End If
			' The selected row is updated in place, so it keeps its position in the list. Cells
			' are written in the same formats that cmdAddRule_Click uses, so they can be parsed
			' again later.
			Dim lvi As ListViewItem = lstRules.SelectedItems(0)
			lvi.Text = sfreq
			lvi.SubItems(1).Text = fromtemp & frmMain.Func.Deg(0, True, True, 2, False)
			lvi.SubItems(2).Text = totemp & frmMain.Func.Deg(0, True, True, 2, False)
			lvi.SubItems(3).Text = gas & "%"
			lvi.SubItems(4).Text = fan & "%"
			lvi.SubItems(5).Text = dspeed & "%"
			lvi.SubItems(6).Text = CStr(instances)
		End If

		frm.Dispose()

	End Sub

#End Region

#Region " Multi-Rule License "

	Private Sub lblMultiRule_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMultiRule.Click
		' Opens the order page in the default browser only after the user answers Yes.
		' LockMultiRule_Click below does exactly the same.
		If MsgBox("This will open your webbrowser and bring you to the vendor-shop.example website from where you can buy the license.", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Buy License?") = MsgBoxResult.Yes Then
			Process.Start("http://www.vendor-shop.example/order")
		End If
	End Sub

	Private Sub LockMultiRule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockMultiRule.Click
		If MsgBox("This will open your webbrowser and bring you to the vendor-shop.example website from where you can buy the license.", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Buy License?") = MsgBoxResult.Yes Then
			Process.Start("http://www.vendor-shop.example/order")
		End If
	End Sub

#End Region

End Class
