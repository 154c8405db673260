' Handles the profile comparison charts. It fills per-chart readout labels while the mouse is over
' a data point, removes one profile's series from every chart, resets all charts and the profile
' list, and turns zoom on or off for the drum chart. The charts share one key with the LstProfiles
' list: the text of each row's third subitem. The eight single-purpose charts use that key as the
' series name. The two mixed charts hold it in the series Tag, so one profile can own several
' series there.
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class frmProfileComparer

    ''' <summary>
    ''' Hit-tests the cursor against the chart that raised the event. Over a data point, it writes
    ''' "series, time - value unit" into the label that belongs to that chart. Anywhere else, it
    ''' blanks the labels.
    ''' </summary>
    Private Sub GraphPlotMouseMove(ByVal sender As Chart, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim crt As HitTestResult = sender.HitTest(e.X, e.Y)
        Dim cpoints As String
        If crt.ChartElementType = ChartElementType.DataPoint Then
            ' Default suffix appended after the Y value for the temperature-style charts. The Gas,
            ' Fan, DrumSpeed and MixedP cases overwrite it with " %".
            Dim strTime As String = frmMain.Func.Deg(0, True, True, 2, False)
            ' Every opening parenthesis is stripped from the series name before "): " is appended,
            ' so a series named "Kenya" yields "Kenya): ".
            cpoints = Replace(crt.Series.Name, "(", "") + "): "
            Select Case sender.Name
                Case "GraphDrum"
                    If cpoints <> "" Then
                        ' The point's X value is multiplied by 60 before conversion, so an X of
                        ' 2.5 is passed to ConvertToTime as 150.
                        lblCurrPlotDrum.Text = cpoints + " " + frmMain.Func.ConvertToTime(crt.Object.XValue * 60) + " - " + crt.Object.YValues(0).ToString + strTime
                    Else
                        lblCurrPlotDrum.Text = ""
                    End If
                Case "GraphBean"
                    If cpoints <> "" Then
                        lblCurrPlotBean.Text = cpoints + " " + frmMain.Func.ConvertToTime(crt.Object.XValue * 60) + " - " + crt.Object.YValues(0).ToString + strTime
                    Else
                        lblCurrPlotBean.Text = ""
                    End If
                Case "GraphExhaust"
                    If cpoints <> "" Then
                        lblCurrPlotExht.Text = cpoints + " " + frmMain.Func.ConvertToTime(crt.Object.XValue * 60) + " - " + crt.Object.YValues(0).ToString + strTime
                    Else
                        lblCurrPlotExht.Text = ""
                    End If
                Case "GraphFlue"
                    If cpoints <> "" Then
                        lblCurrPlotFlue.Text = cpoints + " " + frmMain.Func.ConvertToTime(crt.Object.XValue * 60) + " - " + crt.Object.YValues(0).ToString + strTime
                    Else
                        lblCurrPlotFlue.Text = ""
                    End If
                Case "GraphGas"
                    If cpoints <> "" Then
                        strTime = " %"
                        lblCurrPlotGas.Text = cpoints + " " + frmMain.Func.ConvertToTime(crt.Object.XValue * 60) + " - " + crt.Object.YValues(0).ToString + strTime
                    Else
                        lblCurrPlotGas.Text = ""
                    End If
                Case "GraphFan"
                    If cpoints <> "" Then
                        strTime = " %"
                        lblCurrPlotFan.Text = cpoints + " " + frmMain.Func.ConvertToTime(crt.Object.XValue * 60) + " - " + crt.Object.YValues(0).ToString + strTime
                    Else
                        lblCurrPlotFan.Text = ""
                    End If
                Case "GraphDrumSpeed"
                    If cpoints <> "" Then
                        strTime = " %"
                        lblCurrPlotDrumSpeed.Text = cpoints + " " + frmMain.Func.ConvertToTime(crt.Object.XValue * 60) + " - " + crt.Object.YValues(0).ToString + strTime
                    Else
                        lblCurrPlotDrumSpeed.Text = ""
                    End If
                Case "GraphRoR"
                    If cpoints <> "" Then
                        lblCurrPlotRoR.Text = cpoints + " " + frmMain.Func.ConvertToTime(crt.Object.XValue * 60) + " - " + crt.Object.YValues(0).ToString + strTime
                    Else
                        lblCurrPlotRoR.Text = ""
                    End If
                Case "GraphMixed"
                    If cpoints <> "" Then
                        lblCurrPlotMixed.Text = cpoints + " " + frmMain.Func.ConvertToTime(crt.Object.XValue * 60) + " - " + crt.Object.YValues(0).ToString + strTime
                    Else
                        lblCurrPlotMixed.Text = ""
                    End If
                ' GraphMixed and GraphMixedP write to the same label, lblCurrPlotMixed, so the
                ' last chart hovered wins.
                Case "GraphMixedP"
                    If cpoints <> "" Then
                        strTime = " %"
                        lblCurrPlotMixed.Text = cpoints + " " + frmMain.Func.ConvertToTime(crt.Object.XValue * 60) + " - " + crt.Object.YValues(0).ToString + strTime
                    Else
                        lblCurrPlotMixed.Text = ""
                    End If
            End Select
        Else
            ' Every readout label is blanked, not only the sender's. Moving off a point on any
            ' chart therefore clears the readouts of all charts.
            lblCurrPlotDrum.Text = ""
            lblCurrPlotBean.Text = ""
            lblCurrPlotExht.Text = ""
            lblCurrPlotFlue.Text = ""
            lblCurrPlotGas.Text = ""
            lblCurrPlotFan.Text = ""
            lblCurrPlotDrumSpeed.Text = ""
            lblCurrPlotRoR.Text = ""
            lblCurrPlotMixed.Text = ""
        End If
    End Sub
    'Comparer tab Buttons
    Private Sub cmdRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRemove.Click
        Dim X As Integer

        ' An empty list gives nothing to remove, so the handler returns without a message.
        If LstProfiles.Items.Count = 0 Then
            Exit Sub
        End If
        ' Only the first selected row is used below. With no selection, the user is warned
        ' instead.
        If LstProfiles.SelectedItems.Count = 0 Then
            MsgBox(strNoSelectProf, MsgBoxStyle.Exclamation, strAppnameVersion)
            Exit Sub
        End If
        ' The mixed charts can hold several series with the same Tag, so every match is removed.
        ' After RemoveAt the following series shifts into index X, and X -= 1 cancels the
        ' increment so that index is checked again. Example: with series A, B, B, C and key B,
        ' removal at index 1 moves the second B to index 1, and it is then removed on the next
        ' pass.
        X = 0
        While X <= GraphMixed.Series.Count - 1
            If GraphMixed.Series(X).Tag = LstProfiles.SelectedItems.Item(0).SubItems(2).Text Then
                GraphMixed.Series.RemoveAt(X)
                X -= 1
            End If
            X += 1
        End While
        X = 0
        While X <= GraphMixedP.Series.Count - 1
            If GraphMixedP.Series(X).Tag = LstProfiles.SelectedItems.Item(0).SubItems(2).Text Then
                GraphMixedP.Series.RemoveAt(X)
                X -= 1
            End If
            X += 1
        End While
        ' These eight charts look the series up by name through the collection indexer. Their
        ' series must therefore be named exactly with the profile key.
        GraphDrum.Series.Remove(GraphDrum.Series(LstProfiles.SelectedItems.Item(0).SubItems(2).Text))
        GraphBean.Series.Remove(GraphBean.Series(LstProfiles.SelectedItems.Item(0).SubItems(2).Text))
        GraphExhaust.Series.Remove(GraphExhaust.Series(LstProfiles.SelectedItems.Item(0).SubItems(2).Text))
        GraphFlue.Series.Remove(GraphFlue.Series(LstProfiles.SelectedItems.Item(0).SubItems(2).Text))
        GraphGas.Series.Remove(GraphGas.Series(LstProfiles.SelectedItems.Item(0).SubItems(2).Text))
        GraphFan.Series.Remove(GraphFan.Series(LstProfiles.SelectedItems.Item(0).SubItems(2).Text))
        GraphDrumSpeed.Series.Remove(GraphDrumSpeed.Series(LstProfiles.SelectedItems.Item(0).SubItems(2).Text))
        GraphRoR.Series.Remove(GraphRoR.Series(LstProfiles.SelectedItems.Item(0).SubItems(2).Text))
        ' The list row is removed last because every line above reads the key from it.
        LstProfiles.SelectedItems.Item(0).Remove()
    End Sub

    ''' <summary>
    ''' Clears all ten charts. Each one is left with a single series called "Minimum" holding one
    ''' point at (-1, -1), rather than an empty series collection. The profile list is then emptied
    ''' to match.
    ''' </summary>
    Private Sub cmdClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        GraphDrum.Series.Clear()
        GraphDrum.Series.Add("Minimum")
        GraphDrum.Series.Item("Minimum").Points.AddXY(-1, -1)

        GraphBean.Series.Clear()
        GraphBean.Series.Add("Minimum")
        GraphBean.Series.Item("Minimum").Points.AddXY(-1, -1)

        GraphExhaust.Series.Clear()
        GraphExhaust.Series.Add("Minimum")
        GraphExhaust.Series.Item("Minimum").Points.AddXY(-1, -1)

        GraphFlue.Series.Clear()
        GraphFlue.Series.Add("Minimum")
        GraphFlue.Series.Item("Minimum").Points.AddXY(-1, -1)

        GraphGas.Series.Clear()
        GraphGas.Series.Add("Minimum")
        GraphGas.Series.Item("Minimum").Points.AddXY(-1, -1)

        GraphFan.Series.Clear()
        GraphFan.Series.Add("Minimum")
        GraphFan.Series.Item("Minimum").Points.AddXY(-1, -1)

        GraphDrumSpeed.Series.Clear()
        GraphDrumSpeed.Series.Add("Minimum")
        GraphDrumSpeed.Series.Item("Minimum").Points.AddXY(-1, -1)

        GraphRoR.Series.Clear()
        GraphRoR.Series.Add("Minimum")
        GraphRoR.Series.Item("Minimum").Points.AddXY(-1, -1)

        GraphMixed.Series.Clear()
        GraphMixed.Series.Add("Minimum")
        GraphMixed.Series.Item("Minimum").Points.AddXY(-1, -1)

        GraphMixedP.Series.Clear()
        GraphMixedP.Series.Add("Minimum")
        GraphMixedP.Series.Item("Minimum").Points.AddXY(-1, -1)

        LstProfiles.Items.Clear()
    End Sub

    Private Sub chkZoomDrum_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkZoomDrum.CheckedChanged
        ' When checked, rubber-band selection is enabled on both cursors, and zooming is enabled
        ' on the X, Y and secondary Y axes. Auto-scroll lets the cursor selection move the view.
        If chkZoomDrum.Checked = True Then
            GraphDrum.ChartAreas(0).CursorX.IsUserSelectionEnabled = True
            GraphDrum.ChartAreas(0).CursorY.IsUserSelectionEnabled = True
            GraphDrum.ChartAreas(0).AxisX.ScaleView.Zoomable = True
            GraphDrum.ChartAreas(0).AxisY.ScaleView.Zoomable = True
            GraphDrum.ChartAreas(0).AxisY2.ScaleView.Zoomable = True
            GraphDrum.ChartAreas(0).CursorX.AutoScroll = True
            GraphDrum.ChartAreas(0).CursorY.AutoScroll = True
        Else
            ' When unchecked, the same settings are turned off.
            GraphDrum.ChartAreas(0).CursorX.IsUserSelectionEnabled = False
            GraphDrum.ChartAreas(0).CursorY.IsUserSelectionEnabled = False
            GraphDrum.ChartAreas(0).AxisX.ScaleView.Zoomable = False
            GraphDrum.ChartAreas(0).AxisY.ScaleView.Zoomable = False
            GraphDrum.ChartAreas(0).AxisY2.ScaleView.Zoomable = False
            GraphDrum.ChartAreas(0).CursorX.AutoScroll = False
            GraphDrum.ChartAreas(0).CursorY.AutoScroll = False
            ' ZoomReset(0) undoes every saved zoom level on X and Y, returning the drum chart to
            ' its full view.
            GraphDrum.ChartAreas(0).AxisX.ScaleView.ZoomReset(0)
            GraphDrum.ChartAreas(0).AxisY.ScaleView.ZoomReset(0)

        End If
    End Sub

End Class
