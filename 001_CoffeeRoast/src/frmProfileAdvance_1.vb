' Rewrites points of a roast profile's gas and fan series, and in one mode a third series, using
' temperature-band rules, then saves the result. ApplyRules walks each point of the temperature
' series in Graph. Wherever a rule's band contains that temperature, it writes the rule's values
' into the point at the same index in GraphP. The rules come from ten fixed checkbox rows, or from
' the rows of lstRules when frmMain.proSweet is set. Save_Click applies the rules before calling
' SavetoProfile, so the saved profile carries the rewritten points.
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class frmProfileAdvance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each rule counts how many times the temperature has passed through its band, and only starts
    ''' writing once that count reaches the rule's instance value. For example, with band 200..210
    ''' and instance 1, temperatures 195, 205, 215, 205 leave the first visit untouched. Leaving the
    ''' band raises the count to 1, so the point at the second 205 gets the rule's gas and fan
    ''' values.
    ''' </summary>
    Private Sub ApplyRules()
        ' Completed-pass counters, one per fixed rule, starting at 0.
        Dim p1Progress, p2Progress, p3Progress, p4Progress, p5Progress, p6Progress, p7Progress, p8Progress, p9Progress, p10Progress As Integer
        ' These flags record whether the previous point was inside the band, so a pass is counted
        ' only on the step from inside to outside.
        Dim p1RuleSeries As Boolean = False
        Dim p2RuleSeries As Boolean = False
        Dim p3RuleSeries As Boolean = False
        Dim p4RuleSeries As Boolean = False
        Dim p5RuleSeries As Boolean = False
        Dim p6RuleSeries As Boolean = False
        Dim p7RuleSeries As Boolean = False
        Dim p8RuleSeries As Boolean = False
        Dim p9RuleSeries As Boolean = False
        Dim p10RuleSeries As Boolean = False
        ' ResetGraph and FillGraph run before the loop, so the points read from Graph and written
        ' to GraphP are the ones those calls leave behind.
        ResetGraph()
        FillGraph()

        If Not frmMain.proSweet Then
            For j = 0 To Graph.Series(graphCol).Points.Count - 1
                ' YValues holds Doubles, and assigning one to an Integer rounds it, so 209.6
                ' becomes 210 and falls inside a band ending at 210.
                Dim tTemp As Integer = Graph.Series(graphCol).Points(j).YValues(0)

                ' Rules are tested from 1 to 10 at every point, so where checked bands overlap,
                ' the highest-numbered rule's values are the ones left on that point.
                If chk1.Checked Then
                    ' Both band limits are inclusive.
                    If tTemp >= min1.Value And tTemp <= max1.Value Then
                        p1RuleSeries = True
                        ' An instance value of 0 applies the rule from the very first visit to the
                        ' band.
                        If p1Progress >= inst1.Value Then
                            GraphP.Series(gasTempCol).Points(j).YValues(0) = gas1.Value
                            GraphP.Series(fanSpeedCol).Points(j).YValues(0) = fan1.Value
                        End If
                    Else
                        ' If the series ends while still inside the band, that last visit is never
                        ' counted, which matters only to later points and there are none.
                        If p1RuleSeries Then
                            p1RuleSeries = False
                            p1Progress += 1
                        End If
                    End If
                End If

                If chk2.Checked Then
                    If tTemp >= min2.Value And tTemp <= max2.Value Then
                        p2RuleSeries = True
                        If p2Progress >= inst2.Value Then
                            GraphP.Series(gasTempCol).Points(j).YValues(0) = gas2.Value
                            GraphP.Series(fanSpeedCol).Points(j).YValues(0) = fan2.Value
                        End If
                    Else
                        If p2RuleSeries Then
                            p2RuleSeries = False
                            p2Progress += 1
                        End If
                    End If
                End If

                If chk3.Checked Then
                    If tTemp >= min3.Value And tTemp <= max3.Value Then
                        p3RuleSeries = True
                        If p3Progress >= inst3.Value Then
                            GraphP.Series(gasTempCol).Points(j).YValues(0) = gas3.Value
                            GraphP.Series(fanSpeedCol).Points(j).YValues(0) = fan3.Value
                        End If
                    Else
                        If p3RuleSeries Then
                            p3RuleSeries = False
                            p3Progress += 1
                        End If
                    End If
                End If

                If chk4.Checked Then
                    If tTemp >= min4.Value And tTemp <= max4.Value Then
                        p4RuleSeries = True
                        If p4Progress >= inst4.Value Then
                            GraphP.Series(gasTempCol).Points(j).YValues(0) = gas4.Value
                            GraphP.Series(fanSpeedCol).Points(j).YValues(0) = fan4.Value
                        End If
                    Else
                        If p4RuleSeries Then
                            p4RuleSeries = False
                            p4Progress += 1
                        End If
                    End If
                End If

                If chk5.Checked Then
                    If tTemp >= min5.Value And tTemp <= max5.Value Then
                        p5RuleSeries = True
                        If p5Progress >= inst5.Value Then
                            GraphP.Series(gasTempCol).Points(j).YValues(0) = gas5.Value
                            GraphP.Series(fanSpeedCol).Points(j).YValues(0) = fan5.Value
                        End If
                    Else
                        If p5RuleSeries Then
                            p5RuleSeries = False
                            p5Progress += 1
                        End If
                    End If
                End If

                If chk6.Checked Then
                    If tTemp >= min6.Value And tTemp <= max6.Value Then
                        p6RuleSeries = True
                        If p6Progress >= inst6.Value Then
                            GraphP.Series(gasTempCol).Points(j).YValues(0) = gas6.Value
                            GraphP.Series(fanSpeedCol).Points(j).YValues(0) = fan6.Value
                        End If
                    Else
                        If p6RuleSeries Then
                            p6RuleSeries = False
                            p6Progress += 1
                        End If
                    End If
                End If

                If chk7.Checked Then
                    If tTemp >= min7.Value And tTemp <= max7.Value Then
                        p7RuleSeries = True
                        If p7Progress >= inst7.Value Then
                            GraphP.Series(gasTempCol).Points(j).YValues(0) = gas7.Value
                            GraphP.Series(fanSpeedCol).Points(j).YValues(0) = fan7.Value
                        End If
                    Else
                        If p7RuleSeries Then
                            p7RuleSeries = False
                            p7Progress += 1
                        End If
                    End If
                End If

                If chk8.Checked Then
                    If tTemp >= min8.Value And tTemp <= max8.Value Then
                        p8RuleSeries = True
                        If p8Progress >= inst8.Value Then
                            GraphP.Series(gasTempCol).Points(j).YValues(0) = gas8.Value
                            GraphP.Series(fanSpeedCol).Points(j).YValues(0) = fan8.Value
                        End If
                    Else
                        If p8RuleSeries Then
                            p8RuleSeries = False
                            p8Progress += 1
                        End If
                    End If
                End If

                If chk9.Checked Then
                    If tTemp >= min9.Value And tTemp <= max9.Value Then
                        p9RuleSeries = True
                        If p9Progress >= inst9.Value Then
                            GraphP.Series(gasTempCol).Points(j).YValues(0) = gas9.Value
                            GraphP.Series(fanSpeedCol).Points(j).YValues(0) = fan9.Value
                        End If
                    Else
                        If p9RuleSeries Then
                            p9RuleSeries = False
                            p9Progress += 1
                        End If
                    End If
                End If

                ' Rule 10 follows the same pattern as the other nine and is checked last, so it
                ' wins any overlap.
                If chk10.Checked Then
                    If tTemp >= min10.Value And tTemp <= max10.Value Then
                        p10RuleSeries = True
                        If p10Progress >= inst10.Value Then
                            GraphP.Series(gasTempCol).Points(j).YValues(0) = gas10.Value
                            GraphP.Series(fanSpeedCol).Points(j).YValues(0) = fan10.Value
                        End If
                    Else
                        If p10RuleSeries Then
                            p10RuleSeries = False
                            p10Progress += 1
                        End If
                    End If
                End If
            Next
        Else
            ' The arrays hold one counter and one inside-band flag per list row, playing the roles
            ' of the pXProgress and pXRuleSeries variables. With no rows the upper bound is -1,
            ' the arrays are empty, and the inner loop never runs.
            Dim tProgress(lstRules.Items.Count - 1) As Integer
            Dim rProgress(lstRules.Items.Count - 1) As Boolean
            For j = 0 To Graph.Series(graphCol).Points.Count - 1
                Dim tTemp As Integer = Graph.Series(graphCol).Points(j).YValues(0)
                For i = 0 To lstRules.Items.Count - 1
                    ' SubItems 1 and 2 hold the band limits as text, and the last two characters
                    ' are cut off before CInt. For example, "200" followed by a two-character
                    ' suffix gives 200. Text shorter than two characters makes Substring throw,
                    ' and text that is not numeric after trimming makes CInt throw.
                    If tTemp >= CInt(lstRules.Items(i).SubItems(1).Text.Substring(0, lstRules.Items(i).SubItems(1).Text.Length - 2)) And tTemp <= CInt(lstRules.Items(i).SubItems(2).Text.Substring(0, lstRules.Items(i).SubItems(2).Text.Length - 2)) Then
                        rProgress(i) = True
                        ' SubItems 6 is the row's instance value, meaning how many completed
                        ' passes through the band to skip before writing.
                        If tProgress(i) >= CInt(lstRules.Items(i).SubItems(6).Text) Then
                            ' Each write is skipped when its series has no points. SubItems 3, 4
                            ' and 5 have "%" removed before conversion, so "75%" becomes 75.
                            If GraphP.Series(gasTempCol).Points.Count > 0 Then GraphP.Series(gasTempCol).Points(j).YValues(0) = CInt(Replace(lstRules.Items(i).SubItems(3).Text, "%", ""))
                            If GraphP.Series(fanSpeedCol).Points.Count > 0 Then GraphP.Series(fanSpeedCol).Points(j).YValues(0) = CInt(Replace(lstRules.Items(i).SubItems(4).Text, "%", ""))
                            If GraphP.Series(attr1Col).Points.Count > 0 Then GraphP.Series(attr1Col).Points(j).YValues(0) = CInt(Replace(lstRules.Items(i).SubItems(5).Text, "%", ""))
                        End If
                    Else
                        If rProgress(i) Then
                            rProgress(i) = False
                            tProgress(i) += 1
                        End If
                    End If
                Next
            Next
        End If
        ' Invalidate asks the Graph control to repaint after the rules have run.
        Graph.Invalidate()

    End Sub
    ''' <summary>
    ''' Hides the form first, then applies the rules, then saves. Without ApplyRules before
    ''' SavetoProfile, the profile would be saved without the rule values.
    ''' </summary>
    Private Sub Save_Click(sender As Object, e As EventArgs) Handles cmdSavetoProfile.Click
        Hide()
        ApplyRules()
        ' The temperature unit is taken from frmMain at the moment of saving.
        SavetoProfile(frmMain.tempUnit)
    End Sub


    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        ' frmProfiles is re-enabled before this form closes, so it accepts input again once this
        ' form is gone.
        frmProfiles.Enabled = True
        Close()
    End Sub

End Class
