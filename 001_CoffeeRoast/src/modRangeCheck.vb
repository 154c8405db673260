''' <summary>
''' The one overlap test of the settings, temperature-set and profile-phase forms: each form's
''' range check asks it whether a new band clashes with one of its other stages.
''' </summary>
Public Module modRangeCheck

    ''' <summary>
    ''' Returns True when the band min..max overlaps the band fMin..fMax, and always False while chk
    ''' is unchecked. Bounds are compared strictly, so bands that only touch do not count. For
    ''' example, 100..150 against 120..200 is True because 150 lies inside, but 50..120 against
    ''' 120..200 is False.
    ''' </summary>
    Public Function IsRangeOverlapping(ByVal min As Integer, ByVal max As Integer, ByVal fMin As Integer, ByVal fMax As Integer, ByVal chk As CheckBox) As Boolean
        If chk.Checked = False Then
            Return False
        End If

        If min > fMin And min < fMax Then
            Return True
        ElseIf max > fMin And max < fMax Then
            Return True
        ElseIf min < fMin And max > fMin Then
            Return True
        ElseIf min = fMin And max = fMax Then
            Return True
        ElseIf min = fMin And max > fMax Then
            Return True
        ElseIf min = fMin And max < fMax Then
            Return True
        End If

        Return False
    End Function

End Module
