' Handles the profile-comparison form's checkboxes that show or hide groups of series on the two
' mixed charts, the zoom toggle for those charts, and mouse movement over all of its charts. A
' series is hidden by setting each point's Y value to -1000. It is shown again by copying back the
' number kept in that point's Tag, so the Tag must already hold the real Y value when the series
' is built. opFlue and opRoR act on GraphMixed, while opGas, opFan and opDSpeed act on
' GraphMixedP. Each checkbox only touches series whose name begins with its own prefix. Mouse
' moves from every chart are passed to GraphPlotMouseMove.
#Region "Import"
Imports CoffeeData
Imports System.Windows.Forms.DataVisualization.Charting
#End Region

Partial Public Class frmProfileComparer
    Inherits System.Windows.Forms.Form

#Region "Form Event Handlers"
    ''' <summary>
    ''' Checking the box restores every matching point from its Tag through CDbl. A Tag of Nothing
    ''' comes back as 0, and a Tag holding text that is not a number throws. Unchecking never writes
    ''' to Tag, so toggling any number of times loses no data.
    ''' </summary>
    Private Sub opFlue_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opFlue.CheckedChanged
        If opFlue.Checked Then
            For k = 0 To GraphMixed.Series.Count - 1
                ' Series names start with the prefix DefineSeriesForMixedChart gives them, so one
                ' checkbox covers the matching series of every profile being compared. If a name
                ' drops that prefix, its series stops toggling.
                If GraphMixed.Series(k).Name.StartsWith(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19436)) Then
                    For pp = 0 To GraphMixed.Series(k).Points.Count - 1
                        ' For example, a point whose Tag holds 212.5 and whose Y is currently
                        ' -1000 is drawn at 212.5 again after this line.
                        GraphMixed.Series(k).Points(pp).YValues(0) = CDbl(GraphMixed.Series(k).Points(pp).Tag)
                    Next
                End If
            Next
        Else
            For k = 0 To GraphMixed.Series.Count - 1
                If GraphMixed.Series(k).Name.StartsWith(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19436)) Then
                    For pp = 0 To GraphMixed.Series(k).Points.Count - 1
                        ' The points are moved rather than removed, so the point count and X
                        ' values stay fixed and the restore loop walks the same indexes. The
                        ' points still show if the Y axis range reaches down to -1000.
                        GraphMixed.Series(k).Points(pp).YValues(0) = -1000
                    Next
                End If
            Next
        End If
        ' YValues is an array edited in place, which gives the chart no notice of the change, so
        ' this Invalidate is what makes the new values appear.
        GraphMixed.Invalidate()
    End Sub

    ''' <summary>
    ''' Same show/hide scheme as opFlue, but on GraphMixedP with its own name prefix.
    ''' </summary>
    Private Sub opGas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opGas.CheckedChanged
        If opGas.Checked Then
            For k = 0 To GraphMixedP.Series.Count - 1
                If GraphMixedP.Series(k).Name.StartsWith(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19472)) Then
                    For pp = 0 To GraphMixedP.Series(k).Points.Count - 1
                        GraphMixedP.Series(k).Points(pp).YValues(0) = CDbl(GraphMixedP.Series(k).Points(pp).Tag)
                    Next
                End If
            Next
        Else
            For k = 0 To GraphMixedP.Series.Count - 1
                If GraphMixedP.Series(k).Name.StartsWith(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19472)) Then
                    For pp = 0 To GraphMixedP.Series(k).Points.Count - 1
                        GraphMixedP.Series(k).Points(pp).YValues(0) = -1000
                    Next
                End If
            Next
        End If
        ' Repaints GraphMixedP, because the in-place YValues edits trigger no redraw.
        GraphMixedP.Invalidate()
    End Sub

    ''' <summary>
    ''' Same scheme as opGas on GraphMixedP. The two boxes stay independent only while neither
    ''' prefix is the start of the other, since StartsWith would then match both groups.
    ''' </summary>
    Private Sub opFan_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opFan.CheckedChanged
        If opFan.Checked Then
            For k = 0 To GraphMixedP.Series.Count - 1
                If GraphMixedP.Series(k).Name.StartsWith(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19504)) Then
                    For pp = 0 To GraphMixedP.Series(k).Points.Count - 1
                        GraphMixedP.Series(k).Points(pp).YValues(0) = CDbl(GraphMixedP.Series(k).Points(pp).Tag)
                    Next
                End If
            Next
        Else
            For k = 0 To GraphMixedP.Series.Count - 1
                If GraphMixedP.Series(k).Name.StartsWith(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19504)) Then
                    For pp = 0 To GraphMixedP.Series(k).Points.Count - 1
                        GraphMixedP.Series(k).Points(pp).YValues(0) = -1000
                    Next
                End If
            Next
        End If
        GraphMixedP.Invalidate()
    End Sub

    ''' <summary>
    ''' Same scheme as the other GraphMixedP toggles, limited to series carrying this box's prefix.
    ''' </summary>
    Private Sub opDSpeed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opDSpeed.CheckedChanged
        If opDSpeed.Checked Then
            For k = 0 To GraphMixedP.Series.Count - 1
                If GraphMixedP.Series(k).Name.StartsWith(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19536)) Then
                    For pp = 0 To GraphMixedP.Series(k).Points.Count - 1
                        GraphMixedP.Series(k).Points(pp).YValues(0) = CDbl(GraphMixedP.Series(k).Points(pp).Tag)
                    Next
                End If
            Next
        Else
            For k = 0 To GraphMixedP.Series.Count - 1
                If GraphMixedP.Series(k).Name.StartsWith(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19536)) Then
                    For pp = 0 To GraphMixedP.Series(k).Points.Count - 1
                        GraphMixedP.Series(k).Points(pp).YValues(0) = -1000
                    Next
                End If
            Next
        End If
        GraphMixedP.Invalidate()
    End Sub

    ''' <summary>
    ''' Shares GraphMixed with opFlue. Each box edits only its own prefixed series, so the two do
    ''' not disturb each other unless one prefix begins with the other.
    ''' </summary>
    Private Sub opRoR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opRoR.CheckedChanged
        If opRoR.Checked Then
            For k = 0 To GraphMixed.Series.Count - 1
                ' Rate-of-rise series are found by the prefix of MySeriesMixedRor.
                If GraphMixed.Series(k).Name.StartsWith(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19572)) Then
                    For pp = 0 To GraphMixed.Series(k).Points.Count - 1
                        GraphMixed.Series(k).Points(pp).YValues(0) = CDbl(GraphMixed.Series(k).Points(pp).Tag)
                    Next
                End If
            Next
        Else
            For k = 0 To GraphMixed.Series.Count - 1
                If GraphMixed.Series(k).Name.StartsWith(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19572)) Then
                    For pp = 0 To GraphMixed.Series(k).Points.Count - 1
                        GraphMixed.Series(k).Points(pp).YValues(0) = -1000
                    Next
                End If
            Next
        End If
        GraphMixed.Invalidate()
    End Sub

    ''' <summary>
    ''' One checkbox switches drag-to-zoom on both mixed charts at once, so the two charts are
    ''' always in the same zoom mode.
    ''' </summary>
    Private Sub chkZoomMixed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkZoomMixed.CheckedChanged
        If chkZoomMixed.Checked Then
            ' Selection on both cursors lets the user drag a rectangle, and Zoomable on the axes
            ' lets that selection become a zoomed view.
            GraphMixed.ChartAreas(0).CursorX.IsUserSelectionEnabled = True
            GraphMixed.ChartAreas(0).CursorY.IsUserSelectionEnabled = True
            GraphMixed.ChartAreas(0).AxisX.ScaleView.Zoomable = True
            GraphMixed.ChartAreas(0).AxisY.ScaleView.Zoomable = True
            GraphMixed.ChartAreas(0).AxisY2.ScaleView.Zoomable = True
            GraphMixed.ChartAreas(0).CursorX.AutoScroll = True
            GraphMixed.ChartAreas(0).CursorY.AutoScroll = True

            GraphMixedP.ChartAreas(0).CursorX.IsUserSelectionEnabled = True
            GraphMixedP.ChartAreas(0).CursorY.IsUserSelectionEnabled = True
            GraphMixedP.ChartAreas(0).AxisX.ScaleView.Zoomable = True
            GraphMixedP.ChartAreas(0).AxisY.ScaleView.Zoomable = True
            GraphMixedP.ChartAreas(0).AxisY2.ScaleView.Zoomable = True
            GraphMixedP.ChartAreas(0).CursorX.AutoScroll = True
            GraphMixedP.ChartAreas(0).CursorY.AutoScroll = True
        Else
            GraphMixed.ChartAreas(0).CursorX.IsUserSelectionEnabled = False
            GraphMixed.ChartAreas(0).CursorY.IsUserSelectionEnabled = False
            GraphMixed.ChartAreas(0).AxisX.ScaleView.Zoomable = False
            GraphMixed.ChartAreas(0).AxisY.ScaleView.Zoomable = False
            GraphMixed.ChartAreas(0).AxisY2.ScaleView.Zoomable = False
            GraphMixed.ChartAreas(0).CursorX.AutoScroll = False
            GraphMixed.ChartAreas(0).CursorY.AutoScroll = False
            ' ZoomReset(0) pops every saved zoom level, so unticking returns X and Y to their full
            ' range however many times the user zoomed in.
            GraphMixed.ChartAreas(0).AxisX.ScaleView.ZoomReset(0)
            GraphMixed.ChartAreas(0).AxisY.ScaleView.ZoomReset(0)

            ' The same teardown for GraphMixedP, keeping it in step with GraphMixed.
            GraphMixedP.ChartAreas(0).CursorX.IsUserSelectionEnabled = False
            GraphMixedP.ChartAreas(0).CursorY.IsUserSelectionEnabled = False
            GraphMixedP.ChartAreas(0).AxisX.ScaleView.Zoomable = False
            GraphMixedP.ChartAreas(0).AxisY.ScaleView.Zoomable = False
            GraphMixedP.ChartAreas(0).AxisY2.ScaleView.Zoomable = False
            GraphMixedP.ChartAreas(0).CursorX.AutoScroll = False
            GraphMixedP.ChartAreas(0).CursorY.AutoScroll = False
            GraphMixedP.ChartAreas(0).AxisX.ScaleView.ZoomReset(0)
            GraphMixedP.ChartAreas(0).AxisY.ScaleView.ZoomReset(0)
        End If
    End Sub
#End Region

#Region "Graph Event Handlers"
#End Region

    Private Sub GraphDrum_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GraphDrum.Click

    End Sub

    ''' <summary>
    ''' One handler serves nine charts. DirectCast needs the sender to be a Chart and throws
    ''' InvalidCastException otherwise, so any control added to this Handles list must be a Chart.
    ''' </summary>
    Private Sub GraphBean_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GraphBean.MouseMove, GraphExhaust.MouseMove, GraphFlue.MouseMove, GraphGas.MouseMove, GraphFan.MouseMove, GraphDrum.MouseMove, GraphRoR.MouseMove, GraphMixed.MouseMove, GraphMixedP.MouseMove
        GraphPlotMouseMove(DirectCast(sender, Chart), e)
    End Sub

End Class
