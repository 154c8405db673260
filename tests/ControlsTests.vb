Imports CSTrackBar

Public Class ControlsTests
    <Fact>
    Public Sub TrackBarKeepsValueInRangeAndRaisesValueChangedOnChange()
        ' With limits 35 to 230, the starting Value sits at the minimum, and any assignment
        ' outside the limits is clamped rather than rejected.
        Dim tb As New gTrackBar With {.MaxValue = 230, .MinValue = 35}
        Dim changes As Integer = 0
        AddHandler tb.ValueChanged, Sub(s, e) changes += 1
        Assert.Equal(35, tb.Value)
        tb.Value = 500
        Assert.Equal(230, tb.Value)
        tb.Value = 230
        ' Assigning 230 again, the value already held, raises nothing. The three counted changes
        ' are 500 clamped to 230, MaxValue pulling Value down to 100, and -5 clamped up to 35.
        Assert.Equal(1, changes)
        tb.MaxValue = 100
        Assert.Equal(100, tb.Value)
        tb.Value = -5
        Assert.Equal(35, tb.Value)
        Assert.Equal(3, changes)
    End Sub
End Class
