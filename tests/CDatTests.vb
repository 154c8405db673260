Imports CDat

Public Class CDatTests
    <Fact>
    Public Sub DegShowsAndReadsTemperaturesInTheUnitInForce()
        ' Deg reads TempUnit as shared state, so the test sets it first and puts Celsius back at
        ' its end for the tests that follow.
        CFunctions.TempUnit = Temp.Celsius
        Assert.Equal("200°C", CFunctions.Deg(200, True, False, 0, False))
        Assert.Equal(200.0, CFunctions.Deg(200))
        CFunctions.TempUnit = Temp.farenheit
        ' 200°C in Fahrenheit is 200 × 9/5 + 32 = 392.
        Assert.Equal("392°F", CFunctions.Deg(200, True, False, 0, False))
        ' When the third argument is True, only the unit sign is expected.
        Assert.Equal("°F", CFunctions.Deg(0, True, True, 2, False))
        ' When the last argument is True, 392 is read as Fahrenheit, and (392 − 32) × 5/9 = 200.
        Assert.Equal(200.0, CFunctions.Deg(392, False, False, 0, True))
        Assert.Equal(100.0, CFunctions.fahrenheitToCelcius(212, 2))
        CFunctions.TempUnit = Temp.Celsius
    End Sub

    <Fact>
    Public Sub TimesAndSlotLettersGoBothWays()
        ' 605 seconds is 10 minutes and 5 seconds.
        Assert.Equal("10:05", CFunctions.ConvertToTime(605))
        ' TimeToInt takes an hours field in front, and 00:10:05 must give back 605.
        Assert.Equal(605, CFunctions.TimeToInt("00:" & CFunctions.ConvertToTime(605)))
        Assert.Equal("C", CFunctions.IntToLetter(3))
        Assert.Equal(3, CFunctions.LetterToInt(CFunctions.IntToLetter(3)))
        Assert.Equal("0045", CFunctions.PadInteger(45))
        Assert.Equal(-12, CFunctions.CleanInt("-12" & vbCr))
    End Sub

    <Fact>
    Public Sub RulesComeBackFromTheirTextAndFromTheListView()
        ' The two rules differ in every field and one is disabled, so any dropped or swapped field
        ' fails the round trips.
        Dim Rules As New List(Of CFunctions.Rule) From {
            New CFunctions.Rule With {.isEnabled = 1, .FromTemp = 150, .ToTemp = 201, .Gas = 60, .Fan = 30, .DrumSpeed = 55, .Instances = 2},
            New CFunctions.Rule With {.isEnabled = 0, .FromTemp = 201, .ToTemp = 230, .Gas = 40, .Fan = 50, .DrumSpeed = 60, .Instances = 1}}
        Dim Fields = Function(l As List(Of CFunctions.Rule)) l.Select(Function(r) String.Join(",", r.isEnabled, r.FromTemp, r.ToTemp, r.Gas, r.Fan, r.DrumSpeed, r.Instances)).ToList()

        Assert.Equal(Fields(Rules), Fields(CFunctions.StringToRules(CFunctions.RulesToString(Rules))))
        Assert.Empty(CFunctions.StringToRules(""))

        ' The list view shows Fahrenheit and is read back into Celsius.
        Dim lv As New ListView
        lv.Items.AddRange(CFunctions.RulesToListviewItems(Rules, Temp.farenheit).ToArray)
        ' A ToTemp of 201°C is 393.8°F and shows as 394°F, yet reading it back must still give
        ' 201.
        Assert.Equal("394°F", lv.Items(0).SubItems(2).Text)
        Assert.Equal(Fields(Rules), Fields(CFunctions.ListviewToRules(lv, Temp.farenheit)))
    End Sub

    <Fact>
    Public Sub SmoothingKeepsAFlatColumnFlatAndEvensASpike()
        Dim t As New DataTable
        For c As Integer = 0 To 11
            t.Columns.Add(CStr(c), GetType(Double))
        Next
        For i As Integer = 0 To 9
            t.Rows.Add(0, 0, 0, 0, 0, 0, 0, 0, 7.0, If(i = 5, 10.0, 0.0), 0, 0)
        Next
        Dim s = CFunctions.SmoothDTAsDT(t, 2, False)
        Assert.All(s.Rows.Cast(Of DataRow), Sub(r) Assert.Equal(7.0, CDbl(r(8))))
        ' The spike of 10 is expected to come out as 2.0, a fifth of it, while the flat column
        ' keeps 7.0 in every row.
        Assert.Equal(2.0, CDbl(s.Rows(5)(9)))
        ' The input table keeps its spike, so smoothing changes only the table it returns.
        Assert.Equal(10.0, CDbl(t.Rows(5)(9)))
    End Sub
End Class
