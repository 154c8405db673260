' Lets the user edit ten temperature stages and a master switch and delay, using the settings
' object the main window holds. Each stage has a from and to temperature, gas and fan levels, and
' an on/off box. On load, UpdatetempVals sets the spin box ranges for the unit first, and only
' then are the saved values filled in. Closing can be turned into a hide, so the same instance
' survives to be shown again.
Imports CSet
Partial Public Class frmTempSett
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hiding instead of closing keeps this instance and every control value alive between
    ''' showings.
    ''' </summary>
    Private Sub frmTempSett_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If keepOpen Then
            e.Cancel = True
            Me.Hide()
        Else
            e.Cancel = False
        End If
    End Sub

    Private Sub frmTempSett_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The main window's settings, which Settings saves too and the roast's rules are read from.
        AppS = frmMain.AppS
        ' This must run before the Value assignments below, because a NumericUpDown throws on a
        ' value outside Minimum to Maximum. Its default range of 0 to 100 would reject a stored
        ' 200.
        UpdatetempVals()
        IsLoaded = True
        ' The saved stages, switch and delay, as UpdateSettings writes them; each enabled stage
        ' passes the range check that enabled it.
        Dim Stages As List(Of CDat.CFunctions.Rule) = AppS.TempRules(0)
        ' Stage n uses list index n - 1 and the controls named with suffix n, searched through
        ' nested containers. The list needs ten entries and each control must exist, or the
        ' indexing throws.
        For n As Integer = 1 To 10
            CType(Controls.Find("min" & n, True)(0), NumericUpDown).Value = Stages(n - 1).FromTemp
            CType(Controls.Find("max" & n, True)(0), NumericUpDown).Value = Stages(n - 1).ToTemp
            CType(Controls.Find("gas" & n, True)(0), NumericUpDown).Value = Stages(n - 1).Gas
            CType(Controls.Find("fan" & n, True)(0), NumericUpDown).Value = Stages(n - 1).Fan
            ' Only an isEnabled of exactly 1 ticks the box; any other value leaves it clear.
            CType(Controls.Find("chk" & n, True)(0), CheckBox).Checked = (Stages(n - 1).isEnabled = 1)
        Next
        ' The same rule applies to the master switch, which is on only for 1.
        chkEnableTemp.Checked = (AppS.TempControl = 1)
        ' Nothing here widens numDelay's range, so the stored delay must already fit it.
        numDelay.Value = AppS.TempDelay
    End Sub

    Public Sub UpdatetempVals()
        ' Any failing assignment below is skipped and the next one runs.
        On Error Resume Next
        Dim tempSymbol As String = ""
        ' The Fahrenheit bounds match the Celsius ones: 400 × 9/5 + 32 = 752, and 1 °C = 33.8 °F,
        ' rounded up to 34. Stored values are not converted, and NumericUpDown clamps its Value
        ' into a changed range.
        Select Case frmMain.tempUnit
            Case cbTempUnit.CelsiusUnit
                tempSymbol = "ºC"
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
            Case cbTempUnit.FahrenheitUnit
                tempSymbol = "ºF"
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
            ' Kelvin changes only the symbol, so the boxes keep whatever ranges they already had.
            Case cbTempUnit.KelvinUnit
                tempSymbol = "ºK"

        End Select
        ' This runs for every unit, so switching units relabels all ten enable boxes.
        chk1.Text = tempSymbol
        chk2.Text = tempSymbol
        chk3.Text = tempSymbol
        chk4.Text = tempSymbol
        chk5.Text = tempSymbol
        chk6.Text = tempSymbol
        chk7.Text = tempSymbol
        chk8.Text = tempSymbol
        chk9.Text = tempSymbol
        chk10.Text = tempSymbol

    End Sub


End Class
