' Event handlers for the profile comparison form that switch chart interaction on and off and show
' or hide groups of plotted series. Each zoom check box drives one chart. Checking it turns on
' mouse range selection, zooming on the X, Y and secondary Y axes, and cursor auto-scroll in
' ChartAreas(0). Unchecking turns these off and returns X and Y to their unzoomed view. The
' visibility handlers all work on GraphMixed: each point's first Y value is either copied back
' from the point's Tag or set to -1000, and every handler assumes ChartAreas(0) exists on its
' chart.
Imports System.Windows.Forms.DataVisualization.Charting
Imports CAxis = System.Windows.Forms.DataVisualization.Charting.Axis
Imports System.Xml.Serialization
Imports CRoaster.CProfile
Imports CRoaster.Utils
Imports CRoaster.CProfile.CSerializeable

Partial Public Class frmProfileComparer
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The seven zoom handlers in this file differ only in the check box they read and the chart
    ''' they change, so a change to one usually belongs in all seven.
    ''' </summary>
    Private Sub chkZoomBean_CheckedChanged(sender As Object, e As EventArgs) Handles chkZoomBean.CheckedChanged
        If chkZoomBean.Checked Then
            ' With user selection on for both cursors, a mouse drag marks a range on each axis,
            ' and the zoomable scale views below zoom to that range; neither setting zooms
            ' anything without the other.
            GraphBean.ChartAreas(0).CursorX.IsUserSelectionEnabled = True
            GraphBean.ChartAreas(0).CursorY.IsUserSelectionEnabled = True

            ' AxisY2 is made zoomable too, so series plotted against the secondary axis follow the
            ' selected range instead of keeping their full scale.
            GraphBean.ChartAreas(0).AxisX.ScaleView.Zoomable = True
            GraphBean.ChartAreas(0).AxisY.ScaleView.Zoomable = True
            GraphBean.ChartAreas(0).AxisY2.ScaleView.Zoomable = True

            ' Auto-scroll lets the view scroll when the cursor is moved past the edge of the
            ' zoomed chart area.
            GraphBean.ChartAreas(0).CursorX.AutoScroll = True
            GraphBean.ChartAreas(0).CursorY.AutoScroll = True
        Else
            ' Unchecking reverses every setting made above, so mouse drags no longer select or
            ' zoom.
            GraphBean.ChartAreas(0).CursorX.IsUserSelectionEnabled = False
            GraphBean.ChartAreas(0).CursorY.IsUserSelectionEnabled = False

            GraphBean.ChartAreas(0).AxisX.ScaleView.Zoomable = False
            GraphBean.ChartAreas(0).AxisY.ScaleView.Zoomable = False
            GraphBean.ChartAreas(0).AxisY2.ScaleView.Zoomable = False

            GraphBean.ChartAreas(0).CursorX.AutoScroll = False
            GraphBean.ChartAreas(0).CursorY.AutoScroll = False

            ' ZoomReset(0) discards every saved zoom level at once rather than stepping back one
            ' view, so after three nested zooms X and Y still return straight to full range.
            GraphBean.ChartAreas(0).AxisX.ScaleView.ZoomReset(0)
            GraphBean.ChartAreas(0).AxisY.ScaleView.ZoomReset(0)
        End If

    End Sub

    ''' <summary>
    ''' Exhaust chart version of the bean zoom handler, with the same settings and the same reset on
    ''' uncheck.
    ''' </summary>
    Private Sub chkZoomExht_CheckedChanged(sender As Object, e As EventArgs) Handles chkZoomExht.CheckedChanged
        If chkZoomExht.Checked Then
            GraphExhaust.ChartAreas(0).CursorX.IsUserSelectionEnabled = True
            GraphExhaust.ChartAreas(0).CursorY.IsUserSelectionEnabled = True

            GraphExhaust.ChartAreas(0).AxisX.ScaleView.Zoomable = True
            GraphExhaust.ChartAreas(0).AxisY.ScaleView.Zoomable = True
            GraphExhaust.ChartAreas(0).AxisY2.ScaleView.Zoomable = True

            GraphExhaust.ChartAreas(0).CursorX.AutoScroll = True
            GraphExhaust.ChartAreas(0).CursorY.AutoScroll = True
        Else
            GraphExhaust.ChartAreas(0).CursorX.IsUserSelectionEnabled = False
            GraphExhaust.ChartAreas(0).CursorY.IsUserSelectionEnabled = False

            GraphExhaust.ChartAreas(0).AxisX.ScaleView.Zoomable = False
            GraphExhaust.ChartAreas(0).AxisY.ScaleView.Zoomable = False
            GraphExhaust.ChartAreas(0).AxisY2.ScaleView.Zoomable = False

            GraphExhaust.ChartAreas(0).CursorX.AutoScroll = False
            GraphExhaust.ChartAreas(0).CursorY.AutoScroll = False

            GraphExhaust.ChartAreas(0).AxisX.ScaleView.ZoomReset(0)
            GraphExhaust.ChartAreas(0).AxisY.ScaleView.ZoomReset(0)
        End If

    End Sub

    ''' <summary>
    ''' Flue chart version of the bean zoom handler.
    ''' </summary>
    Private Sub chkZoomFlue_CheckedChanged(sender As Object, e As EventArgs) Handles chkZoomFlue.CheckedChanged
        If chkZoomFlue.Checked Then
            GraphFlue.ChartAreas(0).CursorX.IsUserSelectionEnabled = True
            GraphFlue.ChartAreas(0).CursorY.IsUserSelectionEnabled = True

            GraphFlue.ChartAreas(0).AxisX.ScaleView.Zoomable = True
            GraphFlue.ChartAreas(0).AxisY.ScaleView.Zoomable = True
            GraphFlue.ChartAreas(0).AxisY2.ScaleView.Zoomable = True

            GraphFlue.ChartAreas(0).CursorX.AutoScroll = True
            GraphFlue.ChartAreas(0).CursorY.AutoScroll = True
        Else
            GraphFlue.ChartAreas(0).CursorX.IsUserSelectionEnabled = False
            GraphFlue.ChartAreas(0).CursorY.IsUserSelectionEnabled = False

            GraphFlue.ChartAreas(0).AxisX.ScaleView.Zoomable = False
            GraphFlue.ChartAreas(0).AxisY.ScaleView.Zoomable = False
            GraphFlue.ChartAreas(0).AxisY2.ScaleView.Zoomable = False

            GraphFlue.ChartAreas(0).CursorX.AutoScroll = False
            GraphFlue.ChartAreas(0).CursorY.AutoScroll = False

            GraphFlue.ChartAreas(0).AxisX.ScaleView.ZoomReset(0)
            GraphFlue.ChartAreas(0).AxisY.ScaleView.ZoomReset(0)
        End If

    End Sub

    ''' <summary>
    ''' Gas chart version of the bean zoom handler.
    ''' </summary>
    Private Sub chkZoomGas_CheckedChanged(sender As Object, e As EventArgs) Handles chkZoomGas.CheckedChanged
        If chkZoomGas.Checked Then
            GraphGas.ChartAreas(0).CursorX.IsUserSelectionEnabled = True
            GraphGas.ChartAreas(0).CursorY.IsUserSelectionEnabled = True

            GraphGas.ChartAreas(0).AxisX.ScaleView.Zoomable = True
            GraphGas.ChartAreas(0).AxisY.ScaleView.Zoomable = True
            GraphGas.ChartAreas(0).AxisY2.ScaleView.Zoomable = True

            GraphGas.ChartAreas(0).CursorX.AutoScroll = True
            GraphGas.ChartAreas(0).CursorY.AutoScroll = True
        Else
            GraphGas.ChartAreas(0).CursorX.IsUserSelectionEnabled = False
            GraphGas.ChartAreas(0).CursorY.IsUserSelectionEnabled = False

            GraphGas.ChartAreas(0).AxisX.ScaleView.Zoomable = False
            GraphGas.ChartAreas(0).AxisY.ScaleView.Zoomable = False
            GraphGas.ChartAreas(0).AxisY2.ScaleView.Zoomable = False

            GraphGas.ChartAreas(0).CursorX.AutoScroll = False
            GraphGas.ChartAreas(0).CursorY.AutoScroll = False

            GraphGas.ChartAreas(0).AxisX.ScaleView.ZoomReset(0)
            GraphGas.ChartAreas(0).AxisY.ScaleView.ZoomReset(0)
        End If

    End Sub

    ''' <summary>
    ''' Fan chart version of the bean zoom handler.
    ''' </summary>
    Private Sub chkZoomFan_CheckedChanged(sender As Object, e As EventArgs) Handles chkZoomFan.CheckedChanged
        If chkZoomFan.Checked Then
            GraphFan.ChartAreas(0).CursorX.IsUserSelectionEnabled = True
            GraphFan.ChartAreas(0).CursorY.IsUserSelectionEnabled = True

            GraphFan.ChartAreas(0).AxisX.ScaleView.Zoomable = True
            GraphFan.ChartAreas(0).AxisY.ScaleView.Zoomable = True
            GraphFan.ChartAreas(0).AxisY2.ScaleView.Zoomable = True

            GraphFan.ChartAreas(0).CursorX.AutoScroll = True
            GraphFan.ChartAreas(0).CursorY.AutoScroll = True
        Else
            GraphFan.ChartAreas(0).CursorX.IsUserSelectionEnabled = False
            GraphFan.ChartAreas(0).CursorY.IsUserSelectionEnabled = False

            GraphFan.ChartAreas(0).AxisX.ScaleView.Zoomable = False
            GraphFan.ChartAreas(0).AxisY.ScaleView.Zoomable = False
            GraphFan.ChartAreas(0).AxisY2.ScaleView.Zoomable = False

            GraphFan.ChartAreas(0).CursorX.AutoScroll = False
            GraphFan.ChartAreas(0).CursorY.AutoScroll = False

            GraphFan.ChartAreas(0).AxisX.ScaleView.ZoomReset(0)
            GraphFan.ChartAreas(0).AxisY.ScaleView.ZoomReset(0)
        End If

    End Sub

    ''' <summary>
    ''' Drum speed chart version of the bean zoom handler.
    ''' </summary>
    Private Sub chkZoomDrumSpeed_CheckedChanged(sender As Object, e As EventArgs) Handles chkZoomDrumSpeed.CheckedChanged
        If chkZoomDrumSpeed.Checked Then
            GraphDrumSpeed.ChartAreas(0).CursorX.IsUserSelectionEnabled = True
            GraphDrumSpeed.ChartAreas(0).CursorY.IsUserSelectionEnabled = True

            GraphDrumSpeed.ChartAreas(0).AxisX.ScaleView.Zoomable = True
            GraphDrumSpeed.ChartAreas(0).AxisY.ScaleView.Zoomable = True
            GraphDrumSpeed.ChartAreas(0).AxisY2.ScaleView.Zoomable = True

            GraphDrumSpeed.ChartAreas(0).CursorX.AutoScroll = True
            GraphDrumSpeed.ChartAreas(0).CursorY.AutoScroll = True
        Else
            GraphDrumSpeed.ChartAreas(0).CursorX.IsUserSelectionEnabled = False
            GraphDrumSpeed.ChartAreas(0).CursorY.IsUserSelectionEnabled = False

            GraphDrumSpeed.ChartAreas(0).AxisX.ScaleView.Zoomable = False
            GraphDrumSpeed.ChartAreas(0).AxisY.ScaleView.Zoomable = False
            GraphDrumSpeed.ChartAreas(0).AxisY2.ScaleView.Zoomable = False

            GraphDrumSpeed.ChartAreas(0).CursorX.AutoScroll = False
            GraphDrumSpeed.ChartAreas(0).CursorY.AutoScroll = False

            GraphDrumSpeed.ChartAreas(0).AxisX.ScaleView.ZoomReset(0)
            GraphDrumSpeed.ChartAreas(0).AxisY.ScaleView.ZoomReset(0)
        End If

    End Sub

    ''' <summary>
    ''' RoR chart version of the bean zoom handler.
    ''' </summary>
    Private Sub chkZoomRoR_CheckedChanged(sender As Object, e As EventArgs) Handles chkZoomRoR.CheckedChanged
        If chkZoomRoR.Checked Then
            GraphRoR.ChartAreas(0).CursorX.IsUserSelectionEnabled = True
            GraphRoR.ChartAreas(0).CursorY.IsUserSelectionEnabled = True

            GraphRoR.ChartAreas(0).AxisX.ScaleView.Zoomable = True
            GraphRoR.ChartAreas(0).AxisY.ScaleView.Zoomable = True
            GraphRoR.ChartAreas(0).AxisY2.ScaleView.Zoomable = True

            GraphRoR.ChartAreas(0).CursorX.AutoScroll = True
            GraphRoR.ChartAreas(0).CursorY.AutoScroll = True
        Else
            GraphRoR.ChartAreas(0).CursorX.IsUserSelectionEnabled = False
            GraphRoR.ChartAreas(0).CursorY.IsUserSelectionEnabled = False

            GraphRoR.ChartAreas(0).AxisX.ScaleView.Zoomable = False
            GraphRoR.ChartAreas(0).AxisY.ScaleView.Zoomable = False
            GraphRoR.ChartAreas(0).AxisY2.ScaleView.Zoomable = False

            GraphRoR.ChartAreas(0).CursorX.AutoScroll = False
            GraphRoR.ChartAreas(0).CursorY.AutoScroll = False

            GraphRoR.ChartAreas(0).AxisX.ScaleView.ZoomReset(0)
            GraphRoR.ChartAreas(0).AxisY.ScaleView.ZoomReset(0)
        End If

    End Sub

    ''' <summary>
    ''' This handler runs when opBean becomes checked and also when it becomes unchecked, so both
    ''' branches are needed. It affects every series in GraphMixed whose name starts with Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19364).
    ''' The series stay in the chart; only their Y values change.
    ''' </summary>
    Private Sub rbBeanVisible_CheckedChanged(sender As Object, e As EventArgs) Handles opBean.CheckedChanged
        If opBean.Checked Then
            ' The loop runs 0 To Count - 1, so a chart with no series, or a series with no points,
            ' just skips its body.
            For i = 0 To GraphMixed.Series.Count - 1
                ' StartsWith here compares case-sensitively and accepts any suffix, so every
                ' series whose name begins with this prefix is handled as one group, and a name
                ' that differs only in letter case is left alone.
                If GraphMixed.Series(i).Name.StartsWith(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19364)) Then
                    For p = 0 To GraphMixed.Series(i).Points.Count - 1
                        ' Only the first Y value is written, and Tag is never changed here, so the
                        ' round trip loses nothing. A point tagged 212.5 reads -1000 while hidden
                        ' and 212.5 again after rechecking. CDbl throws if a Tag holds text that
                        ' is not a number, and gives 0 for a Tag of Nothing.
                        GraphMixed.Series(i).Points(p).YValues(0) = CDbl(GraphMixed.Series(i).Points(p).Tag)
                    Next
                End If
            Next
        Else
            For i = 0 To GraphMixed.Series.Count - 1
                If GraphMixed.Series(i).Name.StartsWith(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19364)) Then
                    For p = 0 To GraphMixed.Series(i).Points.Count - 1
                        ' The point stays in the series, so the point count and X positions do not
                        ' change. The point only drops out of view while -1000 lies outside the Y
                        ' axis range.
                        GraphMixed.Series(i).Points(p).YValues(0) = -1000
                    Next
                End If
            Next
        End If
        ' Assigning into the YValues array changes an element in place without going through a
        ' property setter, so the chart gets no notice of the change. Invalidate forces the
        ' repaint that shows the new values.
        GraphMixed.Invalidate()
    End Sub

    ''' <summary>
    ''' Same show/hide rule as the bean handler, for series whose name starts with Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19328). Tag
    ''' holds the value to restore, and -1000 hides the point.
    ''' </summary>
    Private Sub rbDrumVisible_CheckedChanged(sender As Object, e As EventArgs) Handles opDrum.CheckedChanged
        If opDrum.Checked Then
            For i = 0 To GraphMixed.Series.Count - 1
                ' Each visibility handler filters only by its own prefix. If one prefix began
                ' another, a series would belong to both groups, and whichever option changed last
                ' would decide its values.
                If GraphMixed.Series(i).Name.StartsWith(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19328)) Then
                    For p = 0 To GraphMixed.Series(i).Points.Count - 1
                        ' Values are restored from Tag rather than from a copy kept by this form,
                        ' so any code that rewrites a point's Tag changes what reappears here.
                        GraphMixed.Series(i).Points(p).YValues(0) = CDbl(GraphMixed.Series(i).Points(p).Tag)
                    Next
                End If
            Next
        Else
            For i = 0 To GraphMixed.Series.Count - 1
                If GraphMixed.Series(i).Name.StartsWith(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19328)) Then
                    For p = 0 To GraphMixed.Series(i).Points.Count - 1
                        ' Hiding overwrites the plotted value but not Tag, which is why the
                        ' checked branch can rebuild it.
                        GraphMixed.Series(i).Points(p).YValues(0) = -1000
                    Next
                End If
            Next
        End If
        ' The repaint is needed for the same reason as in the bean handler; without it the chart
        ' keeps drawing the old values until something else redraws it.
        GraphMixed.Invalidate()
    End Sub


    ''' <summary>
    ''' Same show/hide rule as the bean handler, for series whose name starts with Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19400). Tag
    ''' holds the value to restore, and -1000 hides the point.
    ''' </summary>
    Private Sub rbExhtVisible_CheckedChanged(sender As Object, e As EventArgs) Handles opExht.CheckedChanged
        ' The visibility handlers act independently. Turning one option off hides only its own
        ' group, and other groups keep whatever values their own option last wrote.
        If opExht.Checked Then
            For i = 0 To GraphMixed.Series.Count - 1
                If GraphMixed.Series(i).Name.StartsWith(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19400)) Then
                    For p = 0 To GraphMixed.Series(i).Points.Count - 1
                        ' Rechecking copies every point's value back from Tag, even for points
                        ' that were never hidden.
                        GraphMixed.Series(i).Points(p).YValues(0) = CDbl(GraphMixed.Series(i).Points(p).Tag)
                    Next
                End If
            Next
        Else
            For i = 0 To GraphMixed.Series.Count - 1
                If GraphMixed.Series(i).Name.StartsWith(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19400)) Then
                    For p = 0 To GraphMixed.Series(i).Points.Count - 1
                        ' Hidden exhaust points still count toward the series, so anything that
                        ' reads Points.Count or X values sees them unchanged.
                        GraphMixed.Series(i).Points(p).YValues(0) = -1000
                    Next
                End If
            Next
        End If
        ' Repaint after the in-place array writes, as in the other two visibility handlers.
        GraphMixed.Invalidate()
    End Sub

End Class
