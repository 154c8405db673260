' Validates a minimum/maximum pair entered for one of ten numbered channels on the settings form
' before it is accepted. IsInRange lets everything through while Settings_Profiles is False.
' Otherwise it rejects a pair whose lower bound is not strictly below its upper bound. It then
' hands the pair to IsRangeOverlapping once for each other channel, together with that channel's
' minN and maxN control values and its chkN check box. The first test that fails shows a modal
' exclamation box and makes the function return False, and True is returned when nothing fails.
' The form's controls are the shared state, so the same arguments can give a different result
' after the user edits another channel.
Partial Public Class frmSettings
   Inherits Form

   ''' <summary>
   ''' Chkval is the 1-based number of the channel whose candidate bounds are Minval and Maxval, and
   ''' it only decides which channel is left out of the overlap tests. True means the range may be
   ''' kept. A Chkval outside 1 to 10 still gets the bound order test but then matches no case, so
   ''' it returns True without any overlap test.
   ''' </summary>
   Public Function IsInRange(ByVal Chkval As Integer, _
                    ByVal Minval As Integer, _
                    ByVal Maxval As Integer) As Boolean

      ' With Settings_Profiles False no range or overlap check runs and no message appears. The
      ' range is accepted and True is returned.
      If Settings_Profiles = False Then
         ' The bounds are never looked at on this path, so even a reversed pair such as 80 and 20
         ' is accepted.
         Return True
      ElseIf Minval >= Maxval Then
         ' Equal bounds are rejected too, so 50..50 fails here and a range must span at least one
         ' unit. This test comes before the overlap checks, so IsRangeOverlapping is only ever called with
         ' Minval strictly below Maxval.
         MsgBox("Min Value musst be smaler then Max Value.", MsgBoxStyle.Exclamation, "Range Error")

         ' MsgBox is modal, so False reaches the caller only after the user has closed the box.
         ' The button result is discarded.
         Return False
      Else
         ' The overlap messages are built as ErrMsg1, a channel label with surrounding spaces, and
         ' ErrMsg2. For example, ErrMsg1 & " Timer 3 " & ErrMsg2 gives "The value range overlaps
         ' with Timer 3 range."
         Dim ErrMsg1 As String = "The value range overlaps with"
         Const ErrMsg2 As String = "range."
         ' Every overlap message shares this title. The bound order failure above uses its own
         ' "Range Error" title, so the two kinds of rejection look different to the user.
         Const ErrMsgTitle As String = "Range Overlap"
         ' Each case runs an ElseIf chain over the other nine channels in ascending order and
         ' leaves out the channel whose number equals Chkval. As a result, the candidate range is
         ' never compared against that channel's own controls.
         Select Case Chkval
            ' The chain stops at the first test that returns True. Later channels' controls are
            ' then not read or converted, so a later value too large for Integer does not raise
            ' OverflowException on that call.
            Case 1 ' Checks Timer 
               ' Each test passes the other channel's bounds together with its check box, so the
               ' result can depend on that channel's check box state. A True result from IsRangeOverlapping
               ' counts as an overlap. CInt turns the control values into Integer. A fractional
               ' value is rounded to the nearest whole number with halves going to even, so 2.5
               ' becomes 2 and 3.5 becomes 4. A value outside the Integer range throws
               ' OverflowException.
               If IsRangeOverlapping(Minval, Maxval, CInt(min2.Value), CInt(max2.Value), chk2) Then
                  ' In these messages, channels 1 and 2 carry the label "Temp" and channels 3 to
                  ' 10 carry "Timer". This first test of case 1 is for channel 2.
                  MsgBox(ErrMsg1 & " Temp 2 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  ' Returning at once means one call reports at most one overlap. If several
                  ' channels overlap, the user sees them one at a time on successive attempts.
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min3.Value), CInt(max3.Value), chk3) Then
                  MsgBox(ErrMsg1 & " Timer 3 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min4.Value), CInt(max4.Value), chk4) Then
                  MsgBox(ErrMsg1 & " Timer 4 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min5.Value), CInt(max5.Value), chk5) Then
                  MsgBox(ErrMsg1 & " Timer 5 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min6.Value), CInt(max6.Value), chk6) Then
                  MsgBox(ErrMsg1 & " Timer 6 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min7.Value), CInt(max7.Value), chk7) Then
                  MsgBox(ErrMsg1 & " Timer 7 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min8.Value), CInt(max8.Value), chk8) Then
                  MsgBox(ErrMsg1 & " Timer 8 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min9.Value), CInt(max9.Value), chk9) Then
                  MsgBox(ErrMsg1 & " Timer 9 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min10.Value), CInt(max10.Value), chk10) Then
                  MsgBox(ErrMsg1 & " Timer 10 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  ' When this last test of case 1 is False, the Select ends and execution drops to
                  ' the final Return True.
                  Return False
               End If
            ' Channel 2's range is compared first with channel 1 and then with channels 3 to 10,
            ' skipping only channel 2.
            Case 2 ' TEmp 1 Check
               If IsRangeOverlapping(Minval, Maxval, CInt(min1.Value), CInt(max1.Value), chk1) Then
                  ' Channel 1 is the only one reported as "Temp 1". It appears first in every case
                  ' except case 1.
                  MsgBox(ErrMsg1 & " Temp 1 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min3.Value), CInt(max3.Value), chk3) Then
                  MsgBox(ErrMsg1 & " Timer 3 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min4.Value), CInt(max4.Value), chk4) Then
                  MsgBox(ErrMsg1 & " Timer 4 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min5.Value), CInt(max5.Value), chk5) Then
                  MsgBox(ErrMsg1 & " Timer 5 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min6.Value), CInt(max6.Value), chk6) Then
                  MsgBox(ErrMsg1 & " Timer 6 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min7.Value), CInt(max7.Value), chk7) Then
                  MsgBox(ErrMsg1 & " Timer 7 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min8.Value), CInt(max8.Value), chk8) Then
                  MsgBox(ErrMsg1 & " Timer 8 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min9.Value), CInt(max9.Value), chk9) Then
                  MsgBox(ErrMsg1 & " Timer 9 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min10.Value), CInt(max10.Value), chk10) Then
                  MsgBox(ErrMsg1 & " Timer 10 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               End If
            ' Channel 3's range still starts with channels 1 and 2. It then jumps from 2 to 4,
            ' which leaves out channel 3's own min3, max3 and chk3.
            Case 3 ' Temp 2 Cheks
               If IsRangeOverlapping(Minval, Maxval, CInt(min1.Value), CInt(max1.Value), chk1) Then
                  MsgBox(ErrMsg1 & " Temp 1 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min2.Value), CInt(max2.Value), chk2) Then
                  ' This "Temp 2" message belongs to the channel 2 test, so the label follows the
                  ' channel being compared against, not Chkval.
                  MsgBox(ErrMsg1 & " Temp 2 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min4.Value), CInt(max4.Value), chk4) Then
                  MsgBox(ErrMsg1 & " Timer 4 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min5.Value), CInt(max5.Value), chk5) Then
                  MsgBox(ErrMsg1 & " Timer 5 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min6.Value), CInt(max6.Value), chk6) Then
                  MsgBox(ErrMsg1 & " Timer 6 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min7.Value), CInt(max7.Value), chk7) Then
                  MsgBox(ErrMsg1 & " Timer 7 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min8.Value), CInt(max8.Value), chk8) Then
                  MsgBox(ErrMsg1 & " Timer 8 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min9.Value), CInt(max9.Value), chk9) Then
                  MsgBox(ErrMsg1 & " Timer 9 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min10.Value), CInt(max10.Value), chk10) Then
                  MsgBox(ErrMsg1 & " Timer 10 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               End If
            ' Worked example: Chkval 4 with Minval 10 and Maxval 20 passes the bound test because
            ' 10 < 20. Suppose channel 1's test is False and channel 2's is True. The user then
            ' sees "The value range overlaps with Temp 2 range." and gets False, and channels 3
            ' and 5 to 10 are never examined.
            Case 4
               If IsRangeOverlapping(Minval, Maxval, CInt(min1.Value), CInt(max1.Value), chk1) Then
                  MsgBox(ErrMsg1 & " Temp 1 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min2.Value), CInt(max2.Value), chk2) Then
                  MsgBox(ErrMsg1 & " Temp 2 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min3.Value), CInt(max3.Value), chk3) Then
                  MsgBox(ErrMsg1 & " Timer 3 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min5.Value), CInt(max5.Value), chk5) Then
                  MsgBox(ErrMsg1 & " Timer 5 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min6.Value), CInt(max6.Value), chk6) Then
                  MsgBox(ErrMsg1 & " Timer 6 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min7.Value), CInt(max7.Value), chk7) Then
                  MsgBox(ErrMsg1 & " Timer 7 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min8.Value), CInt(max8.Value), chk8) Then
                  MsgBox(ErrMsg1 & " Timer 8 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min9.Value), CInt(max9.Value), chk9) Then
                  MsgBox(ErrMsg1 & " Timer 9 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min10.Value), CInt(max10.Value), chk10) Then
                  MsgBox(ErrMsg1 & " Timer 10 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               End If
            ' Case 5 tests channels 1 to 4 and then 6 to 10. An overlap with channel 1 is
            ' therefore reported before one with channel 6, even if both exist.
            Case 5
               If IsRangeOverlapping(Minval, Maxval, CInt(min1.Value), CInt(max1.Value), chk1) Then
                  MsgBox(ErrMsg1 & " Temp 1 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min2.Value), CInt(max2.Value), chk2) Then
                  MsgBox(ErrMsg1 & " Temp 2 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min3.Value), CInt(max3.Value), chk3) Then
                  MsgBox(ErrMsg1 & " Timer 3 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min4.Value), CInt(max4.Value), chk4) Then
                  MsgBox(ErrMsg1 & " Timer 4 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min6.Value), CInt(max6.Value), chk6) Then
                  MsgBox(ErrMsg1 & " Timer 6 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min7.Value), CInt(max7.Value), chk7) Then
                  MsgBox(ErrMsg1 & " Timer 7 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min8.Value), CInt(max8.Value), chk8) Then
                  MsgBox(ErrMsg1 & " Timer 8 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min9.Value), CInt(max9.Value), chk9) Then
                  MsgBox(ErrMsg1 & " Timer 9 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min10.Value), CInt(max10.Value), chk10) Then
                  MsgBox(ErrMsg1 & " Timer 10 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               End If
            ' Case 6 follows the same order and leaves out channel 6. The earlier a channel's
            ' number, the sooner its overlap is found and reported.
            Case 6
               If IsRangeOverlapping(Minval, Maxval, CInt(min1.Value), CInt(max1.Value), chk1) Then
                  MsgBox(ErrMsg1 & " Temp 1 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min2.Value), CInt(max2.Value), chk2) Then
                  MsgBox(ErrMsg1 & " Temp 2 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min3.Value), CInt(max3.Value), chk3) Then
                  MsgBox(ErrMsg1 & " Timer 3 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min4.Value), CInt(max4.Value), chk4) Then
                  MsgBox(ErrMsg1 & " Timer 4 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min5.Value), CInt(max5.Value), chk5) Then
                  MsgBox(ErrMsg1 & " Timer 5 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min7.Value), CInt(max7.Value), chk7) Then
                  MsgBox(ErrMsg1 & " Timer 7 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min8.Value), CInt(max8.Value), chk8) Then
                  MsgBox(ErrMsg1 & " Timer 8 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min9.Value), CInt(max9.Value), chk9) Then
                  MsgBox(ErrMsg1 & " Timer 9 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min10.Value), CInt(max10.Value), chk10) Then
                  MsgBox(ErrMsg1 & " Timer 10 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               End If
            ' Case 7 compares against channels 1 to 6 and then 8 to 10. If every one of those nine
            ' tests is False, execution leaves the Select and True is returned.
            Case 7
               If IsRangeOverlapping(Minval, Maxval, CInt(min1.Value), CInt(max1.Value), chk1) Then
                  MsgBox(ErrMsg1 & " Temp 1 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min2.Value), CInt(max2.Value), chk2) Then
                  MsgBox(ErrMsg1 & " Temp 2 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min3.Value), CInt(max3.Value), chk3) Then
                  MsgBox(ErrMsg1 & " Timer 3 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min4.Value), CInt(max4.Value), chk4) Then
                  MsgBox(ErrMsg1 & " Timer 4 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min5.Value), CInt(max5.Value), chk5) Then
                  MsgBox(ErrMsg1 & " Timer 5 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min6.Value), CInt(max6.Value), chk6) Then
                  MsgBox(ErrMsg1 & " Timer 6 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min8.Value), CInt(max8.Value), chk8) Then
                  MsgBox(ErrMsg1 & " Timer 8 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min9.Value), CInt(max9.Value), chk9) Then
                  MsgBox(ErrMsg1 & " Timer 9 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min10.Value), CInt(max10.Value), chk10) Then
                  MsgBox(ErrMsg1 & " Timer 10 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               End If
            ' Case 8 leaves out channel 8. Like the other cases, each test reads the current
            ' control values again, so edits made while the form is open are picked up on the next
            ' call.
            Case 8
               If IsRangeOverlapping(Minval, Maxval, CInt(min1.Value), CInt(max1.Value), chk1) Then
                  MsgBox(ErrMsg1 & " Temp 1 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min2.Value), CInt(max2.Value), chk2) Then
                  MsgBox(ErrMsg1 & " Temp 2 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min3.Value), CInt(max3.Value), chk3) Then
                  MsgBox(ErrMsg1 & " Timer 3 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min4.Value), CInt(max4.Value), chk4) Then
                  MsgBox(ErrMsg1 & " Timer 4 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min5.Value), CInt(max5.Value), chk5) Then
                  MsgBox(ErrMsg1 & " Timer 5 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min6.Value), CInt(max6.Value), chk6) Then
                  MsgBox(ErrMsg1 & " Timer 6 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min7.Value), CInt(max7.Value), chk7) Then
                  MsgBox(ErrMsg1 & " Timer 7 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min9.Value), CInt(max9.Value), chk9) Then
                  MsgBox(ErrMsg1 & " Timer 9 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min10.Value), CInt(max10.Value), chk10) Then
                  MsgBox(ErrMsg1 & " Timer 10 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               End If
            ' Case 9 tests channels 1 to 8 and then finishes with channel 10, leaving out channel
            ' 9.
            Case 9
               If IsRangeOverlapping(Minval, Maxval, CInt(min1.Value), CInt(max1.Value), chk1) Then
                  MsgBox(ErrMsg1 & " Temp 1 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min2.Value), CInt(max2.Value), chk2) Then
                  MsgBox(ErrMsg1 & " Temp 2 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min3.Value), CInt(max3.Value), chk3) Then
                  MsgBox(ErrMsg1 & " Timer 3 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min4.Value), CInt(max4.Value), chk4) Then
                  MsgBox(ErrMsg1 & " Timer 4 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min5.Value), CInt(max5.Value), chk5) Then
                  MsgBox(ErrMsg1 & " Timer 5 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min6.Value), CInt(max6.Value), chk6) Then
                  MsgBox(ErrMsg1 & " Timer 6 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min7.Value), CInt(max7.Value), chk7) Then
                  MsgBox(ErrMsg1 & " Timer 7 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min8.Value), CInt(max8.Value), chk8) Then
                  MsgBox(ErrMsg1 & " Timer 8 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min10.Value), CInt(max10.Value), chk10) Then
                  MsgBox(ErrMsg1 & " Timer 10 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               End If
            ' Case 10 tests channels 1 to 9 in order. No case refers to any channel beyond 10.
            Case 10
               ' As in every case, the candidate bounds are tested first against channel 1's
               ' minimum, maximum and check box.
               If IsRangeOverlapping(Minval, Maxval, CInt(min1.Value), CInt(max1.Value), chk1) Then
                  MsgBox(ErrMsg1 & " Temp 1 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min2.Value), CInt(max2.Value), chk2) Then
                  MsgBox(ErrMsg1 & " Temp 2 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min3.Value), CInt(max3.Value), chk3) Then
                  MsgBox(ErrMsg1 & " Timer 3 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min4.Value), CInt(max4.Value), chk4) Then
                  MsgBox(ErrMsg1 & " Timer 4 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min5.Value), CInt(max5.Value), chk5) Then
                  MsgBox(ErrMsg1 & " Timer 5 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min6.Value), CInt(max6.Value), chk6) Then
                  MsgBox(ErrMsg1 & " Timer 6 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min7.Value), CInt(max7.Value), chk7) Then
                  MsgBox(ErrMsg1 & " Timer 7 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min8.Value), CInt(max8.Value), chk8) Then
                  MsgBox(ErrMsg1 & " Timer 8 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  Return False
               ElseIf IsRangeOverlapping(Minval, Maxval, CInt(min9.Value), CInt(max9.Value), chk9) Then
                  ' This is the last test of the whole function. Because channel 10 is the one
                  ' left out here, channel 9 closes the chain.
                  MsgBox(ErrMsg1 & " Timer 9 " & ErrMsg2, MsgBoxStyle.Exclamation, ErrMsgTitle)
                  ' When this test is False too, the Select ends and the function returns True.
                  Return False
               End If
         End Select
         ' Reached when no IsRangeOverlapping test returned True for any other channel, or when Chkval
         ' matched no case.
         Return True
      End If

   End Function

End Class
