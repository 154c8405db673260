' Compares roast curves from saved cupping sessions and writes the session list back to the
' profile form. Each row of LstProfiles is one session: its Text is the session number and its Tag
' holds the raw roast log. Checking or unchecking a row rebuilds both charts through UpateGraph,
' which runs ClearCharts and then PlotPoints for each checked row; PlotPoints calls bAddSeries
' first so that the named series exist. A channel is hidden by setting each point's Y value to
' -1000 while the real reading stays in the point's Tag, so the option handlers can show or hide a
' channel in place without parsing the log again.
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class frmCuppingProfile
    Inherits Form


    ''' <summary>
    ''' Rebuilds the cupping table from the list and passes it to frmProfiles, so whatever the list
    ''' holds when this runs (after deletes, for example) is what gets stored.
    ''' </summary>
    Private Sub cmdSaveandClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveandClose.Click
        Dim newDT As New DataTable
        With newDT
            .Columns.Add("Angle")
            .Columns.Add("Color")
            .Columns.Add("Flavor")
            .Columns.Add("Fragrance")
            .Columns.Add("Clean")
            .Columns.Add("Balance")
            .Columns.Add("Mouthfeel")
            .Columns.Add("Taste")
            .Columns.Add("Acidity")
            .Columns.Add("Aftertaste")
            .Columns.Add("Fruit")
            .Columns.Add("Spice")
            .Columns.Add("Nutty")
            .Columns.Add("Herb")
        End With
        ' SubItems 1 to 13 fill the first thirteen columns in order and the row's Tag goes into
        ' the fourteenth, "Herb". A row with fewer than 14 subitems makes this throw.
        With LstProfiles
            For iX = 0 To .Items.Count - 1
                With .Items(iX)
                    newDT.Rows.Add(New Object() {.SubItems(1).Text, .SubItems(2).Text, .SubItems(3).Text, .SubItems(4).Text, .SubItems(5).Text, .SubItems(6).Text, .SubItems(7).Text, .SubItems(8).Text, .SubItems(9).Text, .SubItems(10).Text, .SubItems(11).Text, .SubItems(12).Text, .SubItems(13).Text, .Tag})
                End With
            Next
        End With
        ' CuppingData is assigned before UpdateLocalProfile runs, so it is already in place during
        ' that call. ProfNo and the name text box pick the profile to update.
        frmProfiles.CuppingData = newDT
        frmProfiles.UpdateLocalProfile(True, ProfNo, frmProfiles.txtProfName.Text)
        Me.Close()
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click

        ' Nothing is removed unless the user answers Yes.
        Dim deleteResp As MsgBoxResult = MsgBox("Are you sure you want to Delete the selected Cupping Sessions?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Cuppings")
        If deleteResp = MsgBoxResult.Yes Then
            For Each item As ListViewItem In LstProfiles.Items
                If item.Checked Then item.Remove()
            Next
            ' Renumbers the remaining rows as 1..n. For example, deleting session 2 of 3 turns the
            ' old session 3 into 2. PlotPoints builds its series names from this number.
            For iX = 0 To LstProfiles.Items.Count - 1
                LstProfiles.Items(iX).Text = iX + 1
            Next
            lblSlotsUsed.Text = LstProfiles.Items.Count.ToString + " Sessions"
            ' The removed sessions' series are still in the charts until this rebuild runs.
            UpateGraph()
        End If
    End Sub

    ''' <summary>
    ''' Adds one session's eight series to the charts, all named "&lt;channel&gt; #&lt;session&gt;".
    ''' BT, ET, IT, FT and RoR go on GraphMixed, and Gas, Fan and DSp go on GraphMixedP. PlotPoints
    ''' and the option handlers find each series by that exact name or prefix, so the names must
    ''' stay in step with theirs.
    ''' </summary>
    Private Sub bAddSeries(ByVal seriesNumber As String)
        Dim p As Series
        p = GraphMixed.Series.Add("BT #" & seriesNumber)
        p.ChartArea = "AreaAll"
        p.Tag = seriesNumber
        p.ChartType = SeriesChartType.Spline
        p.LegendText = "BT #" & seriesNumber
        p.IsVisibleInLegend = True

        p = GraphMixed.Series.Add("ET #" & seriesNumber)
        p.ChartArea = "AreaAll"
        p.Tag = seriesNumber
        p.ChartType = SeriesChartType.Spline
        p.LegendText = "ET #" & seriesNumber
        p.IsVisibleInLegend = True

        p = GraphMixed.Series.Add("IT #" & seriesNumber)
        p.ChartArea = "AreaAll"
        p.Tag = seriesNumber
        p.ChartType = SeriesChartType.Spline
        p.LegendText = "IT #" & seriesNumber
        p.IsVisibleInLegend = True

        p = GraphMixed.Series.Add("FT #" & seriesNumber)
        p.ChartArea = "AreaAll"
        p.Tag = seriesNumber
        p.ChartType = SeriesChartType.Spline
        p.LegendText = "FT #" & seriesNumber
        p.IsVisibleInLegend = True

        p = GraphMixedP.Series.Add("Gas #" & seriesNumber)
        p.ChartArea = "AreaAll"
        p.Tag = seriesNumber
        p.ChartType = SeriesChartType.Spline
        p.LegendText = "Gas #" & seriesNumber
        p.IsVisibleInLegend = True

        p = GraphMixedP.Series.Add("Fan #" & seriesNumber)
        p.ChartArea = "AreaAll"
        p.Tag = seriesNumber
        p.ChartType = SeriesChartType.Spline
        p.LegendText = "Fan #" & seriesNumber
        p.IsVisibleInLegend = True

        p = GraphMixedP.Series.Add("DSp #" & seriesNumber)
        p.ChartArea = "AreaAll"
        p.Tag = seriesNumber
        p.ChartType = SeriesChartType.Spline
        p.LegendText = "DSp #" & seriesNumber
        p.IsVisibleInLegend = True

        ' RoR is the only series on the secondary Y axis, so its scale is kept apart from the
        ' temperatures on the same chart.
        p = GraphMixed.Series.Add("RoR #" & seriesNumber)
        p.ChartArea = "AreaAll"
        p.Tag = seriesNumber
        p.ChartType = SeriesChartType.Spline
        p.LegendText = "RoR #" & seriesNumber
        p.YAxisType = AxisType.Secondary
        p.IsVisibleInLegend = True

    End Sub

    Private Sub LstProfiles_ItemChecked(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles LstProfiles.ItemChecked
        UpateGraph()
    End Sub

    ''' <summary>
    ''' Rebuilds both charts from scratch and plots every checked row.
    ''' </summary>
    Private Sub UpateGraph()
        lblLoading.Visible = True
        ClearCharts()
        For Each item As ListViewItem In LstProfiles.Items
            ' The row's Text must parse as an integer.
            If item.Checked Then PlotPoints(CInt(item.Text), CStr(item.Tag))
        Next
        lblLoading.Visible = False
    End Sub

    ''' <summary>
    ''' Empties both charts and then adds a hidden "BLANK" series holding the single point (-1, -1),
    ''' so each chart still has one series with a point even when no session is checked.
    ''' </summary>
    Private Sub ClearCharts()
        GraphMixed.Series.Clear()
        GraphMixed.Series.Add("BLANK")
        GraphMixed.Series("BLANK").Points.AddXY(-1, -1)
        GraphMixed.Series("BLANK").IsVisibleInLegend = False

        GraphMixedP.Series.Clear()
        GraphMixedP.Series.Add("BLANK")
        GraphMixedP.Series("BLANK").Points.AddXY(-1, -1)
        GraphMixedP.Series("BLANK").IsVisibleInLegend = False

    End Sub

    ''' <summary>
    ''' Parses one session's log and adds a point to each of its eight series for every sample.
    ''' </summary>
    Private Sub PlotPoints(ByVal Session As Integer, ByVal Data As String)
        bAddSeries(CStr(Session))
        Dim rows() As String
        Dim dataFields() As String
        Dim time As String
        Dim et As String
        Dim bt As String
        Dim it As String
        Dim ft As String
        Dim et2 As String
        Dim ft2 As String
        Dim fan As String
        Dim gas As String
        Dim ror As String
        Dim btd As String
        Dim etd As String
        Dim itd As String
        Dim dtd As String
        Dim fand As String
        Dim dspeedd As String
        Dim comment As String
        Dim dspeed As String

        ' The loop stops at Count - 2, which skips the last piece after the final separator. For
        ' example, "a<#ROW#>b<#ROW#>" splits into "a", "b" and "", and only indexes 0 and 1 are
        ' plotted.
        rows = Split(Data, "<#ROW#>")
        For iX = 0 To rows.Count - 2
            ' Split with no delimiter splits on spaces. Each row needs at least 18 fields, from
            ' time at index 0 to dspeed at index 17, or the index lookup throws.
            dataFields = Split(rows(iX))
            time = dataFields(0)
            et = dataFields(1)
            bt = dataFields(2)
            it = dataFields(3)
            ft = dataFields(4)
            et2 = dataFields(5)
            ft2 = dataFields(6)
            fan = dataFields(7)
            gas = dataFields(8)
            ror = dataFields(9)
            btd = dataFields(10)
            etd = dataFields(11)
            itd = dataFields(12)
            dtd = dataFields(13)
            fand = dataFields(14)
            dspeedd = dataFields(15)
            comment = dataFields(16)
            dspeed = dataFields(17)

            ' Each point follows the same pattern: X is the time field, the converted reading goes
            ' into Tag, and Y becomes that reading only when the channel's option is checked.
            ' Otherwise Y stays at -1000.
            Dim pp As New DataPoint 'BT
            pp.XValue = time
            pp.YValues(0) = -1000
            pp.Tag = frmMain.Func.Deg(bt, False, False, 2, False)
            If opDrum.Checked Then pp.YValues(0) = pp.Tag
            GraphMixed.Series("BT #" & Session).Points.Add(pp)

            Dim pp1 As New DataPoint 'ET
            pp1.XValue = time
            pp1.YValues(0) = -1000
            pp1.Tag = frmMain.Func.Deg(et, False, False, 2, False)
            If opBean.Checked Then pp1.YValues(0) = pp1.Tag
            GraphMixed.Series("ET #" & Session).Points.Add(pp1)

            Dim pp2 As New DataPoint 'IT
            pp2.XValue = time
            pp2.YValues(0) = -1000
            pp2.Tag = frmMain.Func.Deg(it, False, False, 2, False)
            If opExht.Checked Then pp2.YValues(0) = pp2.Tag
            GraphMixed.Series("IT #" & Session).Points.Add(pp2)

            Dim pp3 As New DataPoint 'FT
            pp3.XValue = time
            pp3.YValues(0) = -1000
            pp3.Tag = frmMain.Func.Deg(ft, False, False, 2, False)
            If opFlue.Checked Then pp3.YValues(0) = pp3.Tag
            GraphMixed.Series("FT #" & Session).Points.Add(pp3)

            Dim pp6 As New DataPoint 'Gas
            pp6.XValue = time
            pp6.YValues(0) = -1000
            ' Gas is converted with CDbl, while every other channel goes through frmMain.Func.Deg.
            pp6.Tag = CDbl(gas)
            If opGas.Checked = True Then pp6.YValues(0) = pp6.Tag
            GraphMixedP.Series("Gas #" & Session).Points.Add(pp6)

            Dim pp7 As New DataPoint 'Fan
            pp7.XValue = time
            pp7.YValues(0) = -1000
            pp7.Tag = frmMain.Func.Deg(fan, False, False, 2, False)
            If opFan.Checked = True Then pp7.YValues(0) = pp7.Tag
            GraphMixedP.Series("Fan #" & Session).Points.Add(pp7)

            Dim pp8 As New DataPoint 'DSp
            pp8.XValue = time
            pp8.YValues(0) = -1000
            pp8.Tag = frmMain.Func.Deg(dspeed, False, False, 2, False)
            If opDSpeed.Checked = True Then pp8.YValues(0) = pp8.Tag
            GraphMixedP.Series("DSp #" & Session).Points.Add(pp8)

            Dim pp4 As New DataPoint 'RoR
            pp4.XValue = time
            pp4.YValues(0) = -1000
            ' frmMain.useDelta decides whether the RoR series shows the dtd field or the ror
            ' field.
            If frmMain.useDelta Then
                pp4.Tag = frmMain.Func.Deg(dtd, False, False, 2, False)
            Else
                pp4.Tag = frmMain.Func.Deg(ror, False, False, 2, False)
            End If
            If opRoR.Checked Then pp4.YValues(0) = pp4.Tag
            GraphMixed.Series("RoR #" & Session).Points.Add(pp4)

        Next

        ' The legend shows only the channels that are selected at the moment, matching which
        ' series got real Y values above.
        GraphMixed.Series("BT #" & Session).IsVisibleInLegend = opDrum.Checked
        GraphMixed.Series("ET #" & Session).IsVisibleInLegend = opBean.Checked
        GraphMixed.Series("IT #" & Session).IsVisibleInLegend = opExht.Checked
        GraphMixed.Series("FT #" & Session).IsVisibleInLegend = opFlue.Checked
        GraphMixedP.Series("Gas #" & Session).IsVisibleInLegend = opGas.Checked
        GraphMixedP.Series("Fan #" & Session).IsVisibleInLegend = opFan.Checked
        GraphMixedP.Series("DSp #" & Session).IsVisibleInLegend = opDSpeed.Checked
        GraphMixed.Series("RoR #" & Session).IsVisibleInLegend = opRoR.Checked

        lblLoading.Visible = False
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows or hides every session's "ET #" series. Showing copies each point's Tag back into Y,
    ''' and hiding sets Y to -1000, so the data is never parsed again here.
    ''' </summary>
    Private Sub opBean_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opBean.CheckedChanged
        If opBean.Checked Then 'ET
            For iX = 0 To GraphMixed.Series.Count - 1
                If GraphMixed.Series(iX).Name.StartsWith("ET #") Then
                    For jX = 0 To GraphMixed.Series(iX).Points.Count - 1
                        GraphMixed.Series(iX).Points(jX).YValues(0) = GraphMixed.Series(iX).Points(jX).Tag
                    Next
                    GraphMixed.Series(iX).IsVisibleInLegend = True
                End If
            Next
        Else
            For iX = 0 To GraphMixed.Series.Count - 1
                If GraphMixed.Series(iX).Name.StartsWith("ET #") Then
                    For jX = 0 To GraphMixed.Series(iX).Points.Count - 1
                        GraphMixed.Series(iX).Points(jX).YValues(0) = -1000
                    Next
                    GraphMixed.Series(iX).IsVisibleInLegend = False
                End If
            Next
        End If
        ' Makes the chart repaint with the changed point values.
        GraphMixed.Invalidate()
    End Sub

    ''' <summary>
    ''' Does the same as opBean_CheckedChanged, but for the "BT #" series.
    ''' </summary>
    Private Sub opDrum_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opDrum.CheckedChanged
        If opDrum.Checked Then 'BT
            For iX = 0 To GraphMixed.Series.Count - 1
                If GraphMixed.Series(iX).Name.StartsWith("BT #") Then
                    For jX = 0 To GraphMixed.Series(iX).Points.Count - 1
                        GraphMixed.Series(iX).Points(jX).YValues(0) = GraphMixed.Series(iX).Points(jX).Tag
                    Next
                    GraphMixed.Series(iX).IsVisibleInLegend = True
                End If
            Next
        Else
            For iX = 0 To GraphMixed.Series.Count - 1
                If GraphMixed.Series(iX).Name.StartsWith("BT #") Then
                    For jX = 0 To GraphMixed.Series(iX).Points.Count - 1
                        GraphMixed.Series(iX).Points(jX).YValues(0) = -1000
                    Next
                    GraphMixed.Series(iX).IsVisibleInLegend = False
                End If
            Next
        End If
        GraphMixed.Invalidate()
    End Sub

End Class
