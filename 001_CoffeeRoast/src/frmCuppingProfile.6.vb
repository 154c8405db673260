' Six option handlers show or hide groups of series on two charts without removing them: opExht,
' opFlue and opRoR act on GraphMixed, while opGas, opFan and opDSpeed act on GraphMixedP. Each
' handler picks every series whose name starts with a prefix from AnEZfEN2mkjrwJAjOf.chvnEBfCZS.
' It then either restores each point's Y value from its Tag or overwrites it with -1000, and sets
' the series' legend entry to match. Showing a series again works only if each point's Tag holds
' its real Y value, because hiding keeps no other copy.
Imports System.Windows.Forms.DataVisualization.Charting
Imports Coffee_Roast.Mv0Poq5Fhbi4s1BCxj

Partial Public Class frmCuppingProfile
    Inherits System.Windows.Forms.Form

    Private Sub opExht_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opExht.CheckedChanged
        If opExht.Checked = True Then
            For i As Integer = 0 To GraphMixed.Series.Count - 1
                ' Matching is by name prefix, so every series whose name begins with this prefix
                ' toggles together, and a chart with no match is left unchanged apart from the
                ' repaint.
                If GraphMixed.Series(i).Name.StartsWith(AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19628)) Then
                    For j As Integer = 0 To GraphMixed.Series(i).Points.Count - 1
                        ' CDbl turns a Tag of 215.3, stored as a number or a numeric string, back
                        ' into Y = 215.3. A missing Tag gives 0, and a non-numeric Tag throws
                        ' InvalidCastException, which leaves the later points of this series
                        ' unrestored.
                        GraphMixed.Series(i).Points(j).YValues(0) = CDbl(GraphMixed.Series(i).Points(j).Tag)
                    Next
                    ' The legend entry follows the checkbox, so a hidden series leaves no legend
                    ' line.
                    GraphMixed.Series(i).IsVisibleInLegend = True
                End If
            Next
        Else
            For i As Integer = 0 To GraphMixed.Series.Count - 1
                If GraphMixed.Series(i).Name.StartsWith(AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19628)) Then
                    For j As Integer = 0 To GraphMixed.Series(i).Points.Count - 1
                        ' Only YValues(0) is overwritten; the Tag and the X value are untouched. A
                        ' point tagged 215.3 therefore drops to -1000 here and returns to 215.3
                        ' when the box is checked again.
                        GraphMixed.Series(i).Points(j).YValues(0) = -1000
                    Next
                    GraphMixed.Series(i).IsVisibleInLegend = False
                End If
            Next
        End If
        ' Invalidate asks the chart to repaint, so the edited point values and legend entries show
        ' at once.
        GraphMixed.Invalidate()
    End Sub
    ''' <summary>
    ''' This handler uses the same show and hide steps on GraphMixed, for series matching prefix
    ''' index 19640.
    ''' </summary>
    Private Sub opFlue_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opFlue.CheckedChanged
        If opFlue.Checked = True Then
            For i As Integer = 0 To GraphMixed.Series.Count - 1
                If GraphMixed.Series(i).Name.StartsWith(AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19640)) Then
                    For j As Integer = 0 To GraphMixed.Series(i).Points.Count - 1
                        GraphMixed.Series(i).Points(j).YValues(0) = CDbl(GraphMixed.Series(i).Points(j).Tag)
                    Next
                    GraphMixed.Series(i).IsVisibleInLegend = True
                End If
            Next
        Else
            For i As Integer = 0 To GraphMixed.Series.Count - 1
                If GraphMixed.Series(i).Name.StartsWith(AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19640)) Then
                    For j As Integer = 0 To GraphMixed.Series(i).Points.Count - 1
                        GraphMixed.Series(i).Points(j).YValues(0) = -1000
                    Next
                    GraphMixed.Series(i).IsVisibleInLegend = False
                End If
            Next
        End If
        GraphMixed.Invalidate()
    End Sub
    ''' <summary>
    ''' This handler works on GraphMixedP, so its prefix (index 19652) is searched only among that
    ''' chart's series. A series with the same name on GraphMixed is not affected.
    ''' </summary>
    Private Sub opGas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opGas.CheckedChanged
        If opGas.Checked = True Then
            For i As Integer = 0 To GraphMixedP.Series.Count - 1
                If GraphMixedP.Series(i).Name.StartsWith(AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19652)) Then
                    For j As Integer = 0 To GraphMixedP.Series(i).Points.Count - 1
                        GraphMixedP.Series(i).Points(j).YValues(0) = CDbl(GraphMixedP.Series(i).Points(j).Tag)
                    Next
                    GraphMixedP.Series(i).IsVisibleInLegend = True
                End If
            Next
        Else
            ' Hiding pushes every point of the matched series to -1000, whatever its stored value,
            ' so all of them move together.
            For i As Integer = 0 To GraphMixedP.Series.Count - 1
                If GraphMixedP.Series(i).Name.StartsWith(AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19652)) Then
                    For j As Integer = 0 To GraphMixedP.Series(i).Points.Count - 1
                        GraphMixedP.Series(i).Points(j).YValues(0) = -1000
                    Next
                    GraphMixedP.Series(i).IsVisibleInLegend = False
                End If
            Next
        End If
        GraphMixedP.Invalidate()
    End Sub
    ''' <summary>
    ''' The fan option follows the same pattern on GraphMixedP, for series matching prefix index
    ''' 19662.
    ''' </summary>
    Private Sub opFan_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opFan.CheckedChanged
        If opFan.Checked = True Then
            For i As Integer = 0 To GraphMixedP.Series.Count - 1
                If GraphMixedP.Series(i).Name.StartsWith(AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19662)) Then
                    For j As Integer = 0 To GraphMixedP.Series(i).Points.Count - 1
                        GraphMixedP.Series(i).Points(j).YValues(0) = CDbl(GraphMixedP.Series(i).Points(j).Tag)
                    Next
                    GraphMixedP.Series(i).IsVisibleInLegend = True
                End If
            Next
        Else
            For i As Integer = 0 To GraphMixedP.Series.Count - 1
                If GraphMixedP.Series(i).Name.StartsWith(AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19662)) Then
                    For j As Integer = 0 To GraphMixedP.Series(i).Points.Count - 1
                        GraphMixedP.Series(i).Points(j).YValues(0) = -1000
                    Next
                    GraphMixedP.Series(i).IsVisibleInLegend = False
                End If
            Next
        End If

        GraphMixedP.Invalidate()
    End Sub
    ''' <summary>
    ''' This handler targets GraphMixedP series with prefix index 19672.
    ''' </summary>
    Private Sub opDSpeed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opDSpeed.CheckedChanged
        If opDSpeed.Checked = True Then
            For i As Integer = 0 To GraphMixedP.Series.Count - 1
                If GraphMixedP.Series(i).Name.StartsWith(AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19672)) Then
                    For j As Integer = 0 To GraphMixedP.Series(i).Points.Count - 1
                        GraphMixedP.Series(i).Points(j).YValues(0) = CDbl(GraphMixedP.Series(i).Points(j).Tag)
                        ' The legend flag is also set once per point inside the loop. The
                        ' assignment after the loop gives the same final state, and it alone takes
                        ' effect when the series has no points.
                        GraphMixedP.Series(i).IsVisibleInLegend = True
                    Next
                    GraphMixedP.Series(i).IsVisibleInLegend = True
                End If
            Next
        Else
            For i As Integer = 0 To GraphMixedP.Series.Count - 1
                If GraphMixedP.Series(i).Name.StartsWith(AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19672)) Then
                    For j As Integer = 0 To GraphMixedP.Series(i).Points.Count - 1
                        GraphMixedP.Series(i).Points(j).YValues(0) = -1000
                        GraphMixedP.Series(i).IsVisibleInLegend = False
                    Next
                    GraphMixedP.Series(i).IsVisibleInLegend = False
                End If
            Next

        End If
        GraphMixedP.Invalidate()
    End Sub
    ''' <summary>
    ''' The RoR option acts on GraphMixed, not GraphMixedP, for series matching prefix index 19682.
    ''' </summary>
    Private Sub opRoR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opRoR.CheckedChanged
        If opRoR.Checked = True Then
            For i As Integer = 0 To GraphMixed.Series.Count - 1
                If GraphMixed.Series(i).Name.StartsWith(AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19682)) Then
                    For j As Integer = 0 To GraphMixed.Series(i).Points.Count - 1
                        GraphMixed.Series(i).Points(j).YValues(0) = CDbl(GraphMixed.Series(i).Points(j).Tag)
                    Next
                    GraphMixed.Series(i).IsVisibleInLegend = True
                End If
            Next
        Else
            ' Unchecking walks the series in the same order as checking, so a series that matches
            ' both times moves between its tagged values and -1000.
            For i As Integer = 0 To GraphMixed.Series.Count - 1
                If GraphMixed.Series(i).Name.StartsWith(AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19682)) Then
                    For j As Integer = 0 To GraphMixed.Series(i).Points.Count - 1
                        GraphMixed.Series(i).Points(j).YValues(0) = -1000
                    Next
                    GraphMixed.Series(i).IsVisibleInLegend = False
                End If
            Next
        End If
        GraphMixed.Invalidate()
    End Sub
    Private Sub chkEditChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
