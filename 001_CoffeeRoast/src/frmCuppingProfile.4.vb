' Loads a saved cupping profile from the list into the sidebar controls and redraws its roast
' graphs, and writes sidebar edits back into the list. Viewing copies the selected row's fourteen
' columns into the controls, clears the plotted series through ResetGraph, then rebuilds the
' points from the row's Tag string. ResetGraph recolours and clears series, then reapplies the
' axis ranges that the three Change helpers read from frmMain's settings. The update handler
' either appends a new row carrying TempGraphString as its Tag or overwrites the row numbered in
' txtNo.
Imports CDat.CFunctions
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class frmCuppingProfile
	Inherits System.Windows.Forms.Form

	''

	Private Sub cmdViewSelected_Click(sender As System.Object, e As System.EventArgs) Handles cmdViewSelected.Click
		' Only the first selected item is ever shown, so a multi-selection displays just one
		' profile.
		If LstProfiles.SelectedItems.Count = 0 Then
			MsgBox("Select a profile to view.", MsgBoxStyle.Exclamation, "Error")
		Else
			'setup sidebar items
			chkEdit.Enabled = True
			Dim TempItem As ListViewItem
			TempItem = LstProfiles.SelectedItems(0)
			txtNo.Text = TempItem.Text
			' Sub-item indexes must match the order the update handler writes them in; CInt, CDbl
			' and Date.Parse throw if a cell holds text that does not parse.
			numBlend.Value = CInt(TempItem.SubItems(1).Text)
			numSize.Value = CInt(TempItem.SubItems(2).Text)
			cmbCountry.Text = TempItem.SubItems(3).Text
			txtEstate.Text = TempItem.SubItems(4).Text
			txtVariety.Text = TempItem.SubItems(5).Text
			' The harvest date is stored as DTHarvested.Text and read back with Date.Parse, so the
			' round trip relies on the current culture's date format.
			DTHarvested.Value = Date.Parse(TempItem.SubItems(6).Text)
			txtCertificates.Text = TempItem.SubItems(7).Text
			txtProcess.Text = TempItem.SubItems(8).Text
			numScreenSize.Value = CDbl(TempItem.SubItems(9).Text)
			numMoisture.Value = CInt(TempItem.SubItems(10).Text)
			txtDensity.Text = TempItem.SubItems(11).Text
			numBroker.Value = CInt(TempItem.SubItems(12).Text)
			numRoaster.Value = CInt(TempItem.SubItems(13).Text)

			' False selects the branch that clears the BT, ET, MT, RoR and BCPM Temp, ES/EVT, HT
			' and RoR series filled below, so points are not appended to a previously viewed
			' profile.
			ResetGraph(False)
			'load graph

			Dim sTflorCounts As String
			Dim sES As String
			Dim FC1 As String
			Dim FC2 As String
			Dim FC3 As String
			Dim FC4 As String
			Dim FC5 As String
			Dim FC6 As String
			Dim FC7 As String
			Dim SC1 As String
			Dim SC2 As String
			Dim SC3 As String
			Dim SC4 As String
			' The Tag holds records separated by "_*X*_", each with fields separated by "_*Y*_".
			' The loop stops at Count - 2 to skip the piece after the trailing separator:
			' "a_*X*_b_*X*_" splits into three parts and only Ctr 0 and 1 are read. Each record
			' needs at least 18 fields or the indexing below throws.
			Dim TextSplit() As String = Split(TempItem.Tag, "_*X*_")
			For Ctr As Integer = 0 To TextSplit.Count - 2
				Dim TSplit() As String = Split(TextSplit(Ctr), "_*Y*_")
				Dim sTime As String = TSplit(0)
				Dim srT1 As String = TSplit(1)
				Dim srT2 As String = TSplit(2)
				Dim srT3 As String = TSplit(3)
				Dim srRoR As String = TSplit(4)
				sES = TSplit(5)
				FC1 = TSplit(6)
				FC2 = TSplit(7)
				FC3 = TSplit(8)
				FC4 = TSplit(9)
				FC5 = TSplit(10)
				FC6 = TSplit(11)
				FC7 = TSplit(12)
				SC1 = TSplit(13)
				SC2 = TSplit(14)
				SC3 = TSplit(15)
				SC4 = TSplit(16)
				sTflorCounts = TSplit(17)
				With Graph
					' Each record adds one point per series at X equal to its time field, so the
					' point count grows by one per record.
					.Series("BT").Points.AddXY(CDbl(sTime), Func.Deg(CDbl(srT1), False, False, 2, False))
					.Series("ET").Points.AddXY(CDbl(sTime), Func.Deg(CDbl(srT2), False, False, 2, False))
					.Series("MT").Points.AddXY(CDbl(sTime), Func.Deg(CDbl(srT3), False, False, 2, False))
					.Series("RoR").Points.AddXY(CDbl(sTime), Func.Deg(CDbl(srRoR), False, False, 2, False))
					' graphBCPM is outside the With block, so it is named explicitly; it plots
					' fields 13 to 16, while Graph plots fields 1 to 4.
					graphBCPM.Series("Temp").Points.AddXY(CDbl(sTime), Func.Deg(CDbl(SC1), False, False, 2, False))
					graphBCPM.Series("ES/EVT").Points.AddXY(CDbl(sTime), Func.Deg(CDbl(SC2), False, False, 2, False))
					graphBCPM.Series("HT").Points.AddXY(CDbl(sTime), Func.Deg(CDbl(SC3), False, False, 2, False))
					graphBCPM.Series("RoR").Points.AddXY(CDbl(sTime), Func.Deg(CDbl(SC4), False, False, 2, False))
				End With
			Next
			' The X axis is recomputed after loading because ChangeGraphMinTime sizes it from the
			' BT and ET point counts.
			ChangeGraphMinTime(frmMain.MinGraph)
			TempItem = Nothing

		End If
	End Sub

	''
	'''<summary>Reset the profile graph.</summary>
	Public Sub ResetGraph(ByVal CompareVals As Boolean)
		Dim GraphLineThickness As Integer
		' Used as the alpha channel of each series colour, not as a width: 150 of 255, with BE and
		' CHE at 100 so they draw fainter.
		GraphLineThickness = 150
		With Graph
			.Series("BF").Color = Color.FromArgb(GraphLineThickness, 128, 128, 255)
			.Series("CHG").Color = Color.FromArgb(GraphLineThickness, 244, 163, 44)
			.Series("ET").Color = Color.FromArgb(GraphLineThickness, 106, 52, 45)
			.Series("MT").Color = Color.FromArgb(GraphLineThickness, 28, 136, 208)
			.Series("TF").Color = Color.FromArgb(GraphLineThickness, Color.Red)
			.Series("SF").Color = Color.FromArgb(GraphLineThickness, Color.Green)
			.Series("BE").Color = Color.FromArgb(GraphLineThickness - 50, 128, 128, 255)
			.Series("CHE").Color = Color.FromArgb(GraphLineThickness - 50, 244, 163, 44)
			.Series("PC").Color = Color.FromArgb(GraphLineThickness, 155, 146, 132)
			.Series("FCs").Color = Color.FromArgb(GraphLineThickness, Color.Maroon)
			.Series("RoR").Color = Color.FromArgb(GraphLineThickness, 192, 192, 0)
		End With
		' True clears the comparison series set and False the live series set; ET, MT, RoR and PC
		' are cleared in both.
		If CompareVals = True Then
			Graph.Series("ET").Points.Clear()
			Graph.Series("MT").Points.Clear()
			Graph.Series("TF").Points.Clear()
			Graph.Series("SF").Points.Clear()
			Graph.Series("BE").Points.Clear()
			Graph.Series("CHE").Points.Clear()
			Graph.Series("PC").Points.Clear()
			Graph.Series("RoR").Points.Clear()
			Graph.Series("FCs").Points.Clear()
			graphBCPM.Series("ES").Points.Clear()
			graphBCPM.Series("HT").Points.Clear()
			graphBCPM.Series("BE").Points.Clear()
			graphBCPM.Series("CHE").Points.Clear()
			graphBCPM.Series("ETR").Points.Clear()
			graphBCPM.Series("MTR").Points.Clear()
			graphBCPM.Series("ETBP").Points.Clear()
			graphBCPM.Series("MTBP").Points.Clear()
		Else
			Graph.Series("BT").Points.Clear()
			Graph.Series("ET").Points.Clear()
			Graph.Series("MT").Points.Clear()
			Graph.Series("RoR").Points.Clear()
			Graph.Series("RoRMA").Points.Clear()
			Graph.Series("BF").Points.Clear()
			Graph.Series("CHG").Points.Clear()
			Graph.Series("PC").Points.Clear()
			Graph.Series("FC1").Points.Clear()
			graphBCPM.Series("ES/EVT").Points.Clear()
			graphBCPM.Series("Temp").Points.Clear()
			graphBCPM.Series("HT").Points.Clear()
			graphBCPM.Series("RoR").Points.Clear()
			graphBCPM.Series("FCs/ETBP").Points.Clear()
			graphBCPM.Series("ES").Points.Clear()
			graphBCPM.Series("ETR").Points.Clear()
			graphBCPM.Series("MTR").Points.Clear()
		End If
		' Processes pending window messages so the charts can repaint their cleared state before
		' the axes are reset.
		Application.DoEvents()

		ChangeGraphMinTime(frmMain.MinGraph)
		ChangeGraphMinY(frmMain.MinGraphY)
		ChangeRoRY(frmMain.RoRGraphMinPos, frmMain.RoRGraphMinNeg)
	End Sub
	Public Sub ChangeGraphMinTime(ByVal Duration As Integer)
		' Point counts are treated as seconds against Duration in minutes. With Duration 15 the
		' limit is 900; if BT has 1000 points the maximum becomes Ceiling(1000 / 60) = 17. Only
		' when both BT and ET are under the limit is Duration used; otherwise the larger of the
		' two rounded-up minute counts is used.
		If Graph.Series("BT").Points.Count < (Duration * 60) And Graph.Series("ET").Points.Count < (Duration * 60) Then
			Graph.ChartAreas("0").AxisX.Maximum = Duration
			graphBCPM.ChartAreas("0").AxisX.Maximum = Duration
		Else
			Dim MinVal As Integer
			Dim MinVal2 As Integer
			MinVal = Math.Ceiling(Graph.Series("BT").Points.Count / 60)
			MinVal2 = Math.Ceiling(Graph.Series("ET").Points.Count / 60)
			If MinVal < MinVal2 Then MinVal = MinVal2
			Graph.ChartAreas("0").AxisX.Maximum = MinVal
			graphBCPM.ChartAreas("0").AxisX.Maximum = MinVal
			Duration = MinVal
		End If
	End Sub
	Public Sub ChangeRoRY(ByVal Posval As Integer, ByVal Negval As Integer)

		' Equals -Negval, so callers pass the negative bound as a positive magnitude: Negval 20
		' gives a minimum of -20.
		Dim NegVal_POS As Integer = Negval - (Negval * 2)

		With frmMain
			' Both unit branches compute the bounds the same way and differ only in label format
			' and interval (10 for Celsius, 9 for Fahrenheit); any other unit value leaves the
			' axes unchanged.
			Select Case .tempUnit
				Case CDat.Temp.Celsius
					With Graph
						' Graph draws rate of rise on its secondary Y axis, while graphBCPM uses
						' its primary Y axis.
						.ChartAreas("0").AxisY2.Minimum = Func.Deg(NegVal_POS, False, False, 0, False)
						.ChartAreas("0").AxisY2.Maximum = Func.Deg(Posval, False, False, 0, False)
						.ChartAreas("0").AxisY2.LabelStyle.Format = "##0"
						.ChartAreas("0").AxisY2.Interval = 10
					End With
					With graphBCPM
						.ChartAreas("0").AxisY.Minimum = Func.Deg(NegVal_POS, False, False, 0, False)
						.ChartAreas("0").AxisY.Maximum = Func.Deg(Posval, False, False, 0, False)
						.ChartAreas("0").AxisY.LabelStyle.Format = "##0"
						.ChartAreas("0").AxisY.Interval = 10
					End With
				Case CDat.Temp.farenheit
					With Graph
						.ChartAreas("0").AxisY2.Minimum = Func.Deg(NegVal_POS, False, False, 0, False)
						.ChartAreas("0").AxisY2.Maximum = Func.Deg(Posval, False, False, 0, False)
						.ChartAreas("0").AxisY2.LabelStyle.Format = "#,##0"
						.ChartAreas("0").AxisY2.Interval = 9
					End With
					With graphBCPM
						.ChartAreas("0").AxisY.Minimum = Func.Deg(NegVal_POS, False, False, 0, False)
						.ChartAreas("0").AxisY.Maximum = Func.Deg(Posval, False, False, 0, False)
						.ChartAreas("0").AxisY.LabelStyle.Format = "#,##0"
						.ChartAreas("0").AxisY.Interval = 9
					End With
			End Select
		End With

	End Sub

	Public Sub ChangeGraphMinY(ByVal Yvalue As Integer)
		With frmMain
			Select Case .tempUnit
				Case CDat.Temp.Celsius
					' Celsius spans 0 to Yvalue in steps of 50; Fahrenheit starts at 32, passes
					' Yvalue through Func.Deg for the maximum and steps by 90.
					Graph.ChartAreas("0").AxisY.Minimum = 0
					Graph.ChartAreas("0").AxisY.Maximum = Yvalue
					Graph.ChartAreas("0").AxisY.LabelStyle.Format = "##0"
					Graph.ChartAreas("0").AxisY.Interval = 50

					' This sets the label format on frmGraph's graphBCPM, not on this form's own
					' graphBCPM.
					frmGraph.graphBCPM.ChartAreas("0").AxisY.LabelStyle.Format = "##0"
				Case CDat.Temp.farenheit
					Graph.ChartAreas("0").AxisY.Minimum = 32
					Graph.ChartAreas("0").AxisY.Maximum = CInt(Func.Deg(Yvalue, False, False, 0, False))
					Graph.ChartAreas("0").AxisY.LabelStyle.Format = "#,##0"
					Graph.ChartAreas("0").AxisY.Interval = 90
					frmGraph.graphBCPM.ChartAreas("0").AxisY.LabelStyle.Format = "#,##0"
			End Select
		End With
	End Sub

	Private Sub cmdUpdate_Click(sender As System.Object, e As System.EventArgs) Handles cmdUpdate.Click
		' A new row is numbered Count + 1, and the update branch finds rows by txtNo - 1, so both
		' assume the rows are numbered 1 to n in list order.
		If IsNew = True Then
			Dim TempItem As ListViewItem
			TempItem = LstProfiles.Items.Add(CStr(LstProfiles.Items.Count + 1))
			TempItem.SubItems.Add(numBlend.Value.ToString)
			TempItem.SubItems.Add(numSize.Value.ToString)
			TempItem.SubItems.Add(cmbCountry.Text)
			TempItem.SubItems.Add(txtEstate.Text)
			TempItem.SubItems.Add(txtVariety.Text)
			TempItem.SubItems.Add(DTHarvested.Text)
			TempItem.SubItems.Add(txtCertificates.Text)
			TempItem.SubItems.Add(txtProcess.Text)
			TempItem.SubItems.Add(numScreenSize.Value.ToString)
			TempItem.SubItems.Add(numMoisture.Value.ToString)
			TempItem.SubItems.Add(txtDensity.Text)
			TempItem.SubItems.Add(numBroker.Value.ToString)
			TempItem.SubItems.Add(numRoaster.Value.ToString)
			' Attaches the recorded graph string in the format the view handler parses, then
			' clears it so the next new profile does not reuse it.
			TempItem.Tag = TempGraphString
			IsNew = False
			TempGraphString = ""

			' Re-enables the list side and the profile actions once a new profile has been stored.
			SC1.Panel1.Enabled = True
			TCMain.TabPages(1).Enabled = True
			chkEdit.Checked = False
			cmdUpdate.Text = "Update Profile"
			cmdExportChecked.Enabled = True
			cmdExportSelected.Enabled = True
			cmdViewSelected.Enabled = True
			cmdDelete.Enabled = True
			cmdSaveandClose.Enabled = True
		Else
			Dim TempItem As ListViewItem
			' CInt throws if txtNo is empty or not a number; the Tag is left untouched, so the
			' stored graph data is kept.
			TempItem = LstProfiles.Items.Item(CInt(txtNo.Text) - 1)
			TempItem.SubItems.Item(1).Text = numBlend.Value.ToString
			TempItem.SubItems.Item(2).Text = numSize.Value.ToString
			TempItem.SubItems.Item(3).Text = cmbCountry.Text
			TempItem.SubItems.Item(4).Text = txtEstate.Text
			TempItem.SubItems.Item(5).Text = txtVariety.Text
			TempItem.SubItems.Item(6).Text = DTHarvested.Text
			TempItem.SubItems.Item(7).Text = txtCertificates.Text
			TempItem.SubItems.Item(8).Text = txtProcess.Text
			TempItem.SubItems.Item(9).Text = numScreenSize.Value.ToString
			TempItem.SubItems.Item(10).Text = numMoisture.Value.ToString
			TempItem.SubItems.Item(11).Text = txtDensity.Text
			TempItem.SubItems.Item(12).Text = numBroker.Value.ToString
			TempItem.SubItems.Item(13).Text = numRoaster.Value.ToString
		End If
		' Edit mode is switched off after both the add and the update paths.
		chkEdit.Checked = False

	End Sub
End Class
