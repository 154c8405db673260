' Sets the allowed range of ten paired minimum and maximum inputs, and the caption of ten check
' boxes, to match the temperature unit chosen on the main form. The unit code is read from
' frmMain.tempUnit each time the method runs, so it should be called after that value changes. No
' other state is kept between calls.
Imports System.Data.SqlClient
Partial Public Class frmProfileAdvance
    Inherits System.Windows.Forms.Form

#Region " parameters "
    Sub UpdatetempVals()
        'update temp values when unit change
        On Error Resume Next
        ' If the unit code is not 0, 1 or 2, this stays empty and all ten captions are cleared.
        Dim tempUni As String = ""
        'unit "C":0  "F":1 "K":2
        'Temp
        Select Case My.Forms.frmMain.tempUnit
            ' Celsius: both inputs of every pair accept 0 through 400.
            Case 0
                tempUni = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(52704)
                min1.Minimum = 0
                min2.Minimum = 0
                min3.Minimum = 0
                min4.Minimum = 0
                min5.Minimum = 0
                min6.Minimum = 0
                min7.Minimum = 0
                min8.Minimum = 0
                min9.Minimum = 0
                min10.Minimum = 0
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
                ' The max inputs get the same range as the min inputs, so a pair's values are not
                ' checked against each other here.
                max1.Minimum = 0
                max2.Minimum = 0
                max3.Minimum = 0
                max4.Minimum = 0
                max5.Minimum = 0
                max6.Minimum = 0
                max7.Minimum = 0
                max8.Minimum = 0
                max9.Minimum = 0
                max10.Minimum = 0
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
            ' Fahrenheit: the bounds are the Celsius ones converted, 0*9/5+32 = 32 and 400*9/5+32
            ' = 752.
            Case 1
                tempUni = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(55826)
                min1.Minimum = 32
                min2.Minimum = 32
                min3.Minimum = 32
                min4.Minimum = 32
                min5.Minimum = 32
                min6.Minimum = 32
                min7.Minimum = 32
                min8.Minimum = 32
                min9.Minimum = 32
                min10.Minimum = 32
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
                max1.Minimum = 32
                max2.Minimum = 32
                max3.Minimum = 32
                max4.Minimum = 32
                max5.Minimum = 32
                max6.Minimum = 32
                max7.Minimum = 32
                max8.Minimum = 32
                max9.Minimum = 32
                max10.Minimum = 32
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
        
            ' For this unit only the caption changes, and the ranges keep whatever values they
            ' held before the call.
            Case 2
                tempUni = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(55850)
        End Select
        ' Every check box shows the same unit text.
        chk1.Text = tempUni
        chk2.Text = tempUni
        chk3.Text = tempUni
        chk4.Text = tempUni
        chk5.Text = tempUni
        chk6.Text = tempUni
        chk7.Text = tempUni
        chk8.Text = tempUni
        chk9.Text = tempUni
        chk10.Text = tempUni
    End Sub


#End Region


End Class
