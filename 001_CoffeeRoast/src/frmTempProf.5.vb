' Keeps the temperature-profile form's ten min/max controls and ten checkbox captions in line with
' the unit selected in frmMain.tempUnit, and tests whether a span overlaps a range. A change in
' the unit combo box calls UpdatetempVals, which sets the bounds on all min and max controls and
' puts one shared caption on every checkbox. IsInRange is a standalone test that only answers for
' a checked row.
Partial Public Class frmTempProf
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An unchecked box always gives False. Otherwise an open overlap counts, but touching
    ''' endpoints do not: start 5, end 10 against 10..20 fails every test and returns False, while
    ''' start 5, end 15 passes the third test.
    ''' </summary>
    Private Function IsInRange(ByVal startVal As Integer, ByVal endVal As Integer, ByVal rangeStart As Integer, ByVal rangeEnd As Integer, ByVal chk As CheckBox) As Boolean
        If chk.Checked = False Then Return False
        If startVal > rangeStart And startVal < rangeEnd Then Return True
        If endVal > rangeStart And endVal < rangeEnd Then Return True
        ' Covers a span that starts before the range and runs into or past it.
        If startVal < rangeStart And endVal > rangeStart Then Return True
        ' When the starts are equal, every end value passes across these three tests.
        If startVal = rangeStart And endVal = rangeEnd Then Return True
        If startVal = rangeStart And endVal > rangeEnd Then Return True
        If startVal = rangeStart And endVal < rangeEnd Then Return True
        Return False
    End Function

    Private Sub cmbUnit_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdatetempVals()
    End Sub

    ''' <summary>
    ''' Public so the unit can be reapplied from outside the combo box handler.
    ''' </summary>
    Public Sub UpdatetempVals()
        ' A failing assignment is skipped and the rest still run, so the captions are set even if
        ' a bound cannot be.
        On Error Resume Next
        Dim ctmp As String = ""
        Select Case frmMain.tempUnit
            ' Each min and max control gets the same bounds, so both ends of a row accept the same
            ' values.
            Case 0
                ctmp = ChrW(8451)
                min1.Minimum = 1
                min2.Minimum = 1
                min3.Minimum = 1
                min4.Minimum = 1
                min5.Minimum = 1
                min6.Minimum = 1
                min7.Minimum = 1
                min8.Minimum = 1
                min9.Minimum = 1
                min10.Minimum = 1
                min1.Maximum = 400
                min2.Maximum = 400
                min3.Maximum = 400
                min4.Maximum = 400
                min5.Maximum = 400
                min6.Maximum = 400
                min7.Maximum = 400
                min8.Maximum = 400
                min9.Maximum = 400
                min10.Maximum = 400
                max1.Minimum = 1
                max2.Minimum = 1
                max3.Minimum = 1
                max4.Minimum = 1
                max5.Minimum = 1
                max6.Minimum = 1
                max7.Minimum = 1
                max8.Minimum = 1
                max9.Minimum = 1
                max10.Minimum = 1
                max1.Maximum = 400
                max2.Maximum = 400
                max3.Maximum = 400
                max4.Maximum = 400
                max5.Maximum = 400
                max6.Maximum = 400
                max7.Maximum = 400
                max8.Maximum = 400
                max9.Maximum = 400
                max10.Maximum = 400
            Case 1
                ctmp = ChrW(8457) & ChrW(176)
                min1.Minimum = 34
                min2.Minimum = 34
                min3.Minimum = 34
                min4.Minimum = 34
                min5.Minimum = 34
                min6.Minimum = 34
                min7.Minimum = 34
                min8.Minimum = 34
                min9.Minimum = 34
                min10.Minimum = 34

                min1.Maximum = 752
                min2.Maximum = 752
                min3.Maximum = 752
                min4.Maximum = 752
                min5.Maximum = 752
                min6.Maximum = 752
                min7.Maximum = 752
                min8.Maximum = 752
                min9.Maximum = 752
                min10.Maximum = 752

                max1.Minimum = 34
                max2.Minimum = 34
                max3.Minimum = 34
                max4.Minimum = 34
                max5.Minimum = 34
                max6.Minimum = 34
                max7.Minimum = 34
                max8.Minimum = 34
                max9.Minimum = 34
                max10.Minimum = 34

                max1.Maximum = 752
                max2.Maximum = 752
                max3.Maximum = 752
                max4.Maximum = 752
                max5.Maximum = 752
                max6.Maximum = 752
                max7.Maximum = 752
                max8.Maximum = 752
                max9.Maximum = 752
                max10.Maximum = 752
            ' Only the caption changes here; the bounds keep whatever the last temperature unit
            ' set.
            Case 2
                ctmp = "Sec"
        End Select
        ' For a tempUnit value outside 0 to 2, ctmp stays empty and every checkbox caption is
        ' cleared.
        chk1.Text = ctmp
        chk2.Text = ctmp
        chk3.Text = ctmp
        chk4.Text = ctmp
        chk5.Text = ctmp
        chk6.Text = ctmp
        chk7.Text = ctmp
        chk8.Text = ctmp
        chk9.Text = ctmp
        chk10.Text = ctmp

    End Sub

End Class
