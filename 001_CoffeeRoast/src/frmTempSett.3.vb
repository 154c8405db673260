Partial Public Class frmTempSett
    Inherits System.Windows.Forms.Form

#Region "Input k value"
    ''' <summary>
    ''' Checks the range typed for set Chkval (1 to 10) against the other nine sets and returns True
    ''' only if it is accepted. It shows at most one message box per call: the first rule broken
    ''' stops the checks.
    ''' </summary>
    Public Function IsInRange(ByVal Chkval As Integer, _
                                     ByVal Minval As Integer, ByVal Maxval As Integer) As Boolean
        ' While IsLoaded is False this returns False with no message, even for a valid range.
        ' Callers cannot tell that case apart from a rejected range by the return value alone.
        If IsLoaded = False Then Return False
        ' Equal bounds are rejected as well as reversed ones. For example, Minval = 200 and Maxval
        ' = 200 fails here. This check runs before the overlap checks, so IsRangeOverlapping is
        ' only ever called with Minval < Maxval for the new range.
        If Minval >= Maxval Then
            ' MsgBox is modal, so this call waits until the user closes the box, and only then
            ' does the function return False. The title "Invalid Information" marks this rule,
            ' while every overlap message below uses "Overlapping Range", so the two kinds of
            ' rejection can be told apart on screen.
            MsgBox("Maximum value of the range should be greater that minimum value", _
                      MsgBoxStyle.Exclamation, "Invalid Information")
            ' Leaving here means no overlap check runs for a reversed range. For example, Minval =
            ' 250 and Maxval = 150 produce only this message, even if that span also sits inside
            ' another set. The user learns of any clash only after fixing the order.
            Return False
        End If

        ' The number of the clashing set is appended to this text, so the message ends in "Set 3",
        ' "Set 10" and so on. Keep the trailing space.
        Dim o As String = "Range must not be overlapped with Set "

        ' There is no Case Else. A Chkval outside 1 to 10 skips every overlap check and falls
        ' through to Return True, so only the min/max rule applies to it.
        Select Case Chkval

            ' Every case follows the same pattern. The other sets are tried in ascending order,
            ' each passed as its min, max and chk control, and the set being edited is left out so
            ' it is never compared with its own controls. Only the lowest-numbered clash is
            ' reported. For example, if set 5 gets 180 to 220 and both set 3 (170 to 190) and set
            ' 8 (210 to 230) clash, the message names Set 3 only. The user sees set 8 on the next
            ' try. When a set is added, every case needs a new block, and a new case is needed as
            ' well.
            Case 1 'Validate Set 1
                ' Convert.ToInt32 raises an exception if a control value does not fit in an
                ' Integer. That exception leaves this function instead of showing a message.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min2.Value), Convert.ToInt32(max2.Value), chk2) Then
                    ' The text shown reads "Range must not be overlapped with Set 2". Minval and
                    ' Maxval come in as arguments rather than from set 1's own controls, so the
                    ' values checked are whatever the caller passes, which need not match what set
                    ' 1's controls hold at this moment.
                    MsgBox(o & "2", MsgBoxStyle.Exclamation, "Overlapping Range")
                    ' Returning at once means sets 3 to 10 are not read at all after a clash with
                    ' set 2. A value in their controls that Convert.ToInt32 cannot handle
                    ' therefore raises nothing on this path, and only shows up once set 2 no
                    ' longer clashes.
                    Return False
                End If
                ' Each call reads min3 and max3 again at the moment it runs, so the comparison
                ' uses what the controls hold now, including any change made to set 3 since the
                ' form was shown.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min3.Value), Convert.ToInt32(max3.Value), chk3) Then
                    MsgBox(o & "3", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                ' The argument order is the same in every call: the new range first (Minval,
                ' Maxval), then the other set's min and max, then that set's chk control. Any rule
                ' tied to the chk control is applied inside IsRangeOverlapping and not in this
                ' Select Case.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min4.Value), Convert.ToInt32(max4.Value), chk4) Then
                    MsgBox(o & "4", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                ' If a control's Value is a Decimal or Double, Convert.ToInt32 rounds rather than
                ' truncates, with halves going to the even neighbour. For example, 180.5 becomes
                ' 180 and 181.5 becomes 182, and that whole number is what gets compared.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min5.Value), Convert.ToInt32(max5.Value), chk5) Then
                    MsgBox(o & "5", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min6.Value), Convert.ToInt32(max6.Value), chk6) Then
                    MsgBox(o & "6", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min7.Value), Convert.ToInt32(max7.Value), chk7) Then
                    MsgBox(o & "7", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min8.Value), Convert.ToInt32(max8.Value), chk8) Then
                    MsgBox(o & "8", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min9.Value), Convert.ToInt32(max9.Value), chk9) Then
                    MsgBox(o & "9", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min10.Value), Convert.ToInt32(max10.Value), chk10) Then
                    ' The set number is joined as text, so this message ends in the two digits
                    ' "10". This is the last box case 1 can show, and reaching it means the checks
                    ' for sets 2 to 9 all passed first.
                    MsgBox(o & "10", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
            ' Set 2 is left out of these checks, so this case starts with set 1 and skips from 1
            ' to 3.
            Case 2 'Validate Set 2
                ' For set 2, set 1 is tried first. If this returns True, the user sees a message
                ' naming Set 1 and sets 3 to 10 are skipped. A set 2 range that clashes with both
                ' set 1 and set 4 therefore reports only set 1 on the first try.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min1.Value), Convert.ToInt32(max1.Value), chk1) Then
                    MsgBox(o & "1", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min3.Value), Convert.ToInt32(max3.Value), chk3) Then
                    MsgBox(o & "3", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min4.Value), Convert.ToInt32(max4.Value), chk4) Then
                    MsgBox(o & "4", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min5.Value), Convert.ToInt32(max5.Value), chk5) Then
                    MsgBox(o & "5", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min6.Value), Convert.ToInt32(max6.Value), chk6) Then
                    MsgBox(o & "6", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min7.Value), Convert.ToInt32(max7.Value), chk7) Then
                    MsgBox(o & "7", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min8.Value), Convert.ToInt32(max8.Value), chk8) Then
                    MsgBox(o & "8", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min9.Value), Convert.ToInt32(max9.Value), chk9) Then
                    MsgBox(o & "9", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min10.Value), Convert.ToInt32(max10.Value), chk10) Then
                    MsgBox(o & "10", MsgBoxStyle.Exclamation, "Overlapping Range")
                    ' Rejecting here for set 2 means sets 1 and 3 to 9 were all read and passed.
                    ' When this block is skipped, case 2 is finished and the function returns
                    ' True.
                    Return False
                End If
            ' Set 3 is left out of these checks, so the sequence jumps from set 2 to set 4.
            Case 3 'Validate Set 3
                ' Here is one path for set 3. If set 1's call returns False and set 2's returns
                ' True, two pairs of controls are converted and the message names Set 2. The
                ' remaining seven sets are never read.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min1.Value), Convert.ToInt32(max1.Value), chk1) Then
                    MsgBox(o & "1", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min2.Value), Convert.ToInt32(max2.Value), chk2) Then
                    MsgBox(o & "2", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min4.Value), Convert.ToInt32(max4.Value), chk4) Then
                    MsgBox(o & "4", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min5.Value), Convert.ToInt32(max5.Value), chk5) Then
                    MsgBox(o & "5", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min6.Value), Convert.ToInt32(max6.Value), chk6) Then
                    MsgBox(o & "6", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min7.Value), Convert.ToInt32(max7.Value), chk7) Then
                    MsgBox(o & "7", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min8.Value), Convert.ToInt32(max8.Value), chk8) Then
                    MsgBox(o & "8", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min9.Value), Convert.ToInt32(max9.Value), chk9) Then
                    MsgBox(o & "9", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                ' This is the last check for set 3. Visual Basic does not fall through from one
                ' Case into the next, so when this returns False control goes straight past End
                ' Select to Return True.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min10.Value), Convert.ToInt32(max10.Value), chk10) Then
                    MsgBox(o & "10", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
            ' Set 4 is left out of these checks, so the sequence jumps from set 3 to set 5.
            Case 4 'Validate Set 4
                ' Case 4 repeats the blocks of case 3 with the positions of sets 3 and 4 swapped
                ' in the sequence. When a block is copied, the digit in the message must match the
                ' controls in the call. Nothing ties o & "1" to min1, max1 and chk1 except the
                ' lines written here.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min1.Value), Convert.ToInt32(max1.Value), chk1) Then
                    MsgBox(o & "1", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min2.Value), Convert.ToInt32(max2.Value), chk2) Then
                    MsgBox(o & "2", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min3.Value), Convert.ToInt32(max3.Value), chk3) Then
                    MsgBox(o & "3", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min5.Value), Convert.ToInt32(max5.Value), chk5) Then
                    MsgBox(o & "5", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min6.Value), Convert.ToInt32(max6.Value), chk6) Then
                    MsgBox(o & "6", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min7.Value), Convert.ToInt32(max7.Value), chk7) Then
                    MsgBox(o & "7", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min8.Value), Convert.ToInt32(max8.Value), chk8) Then
                    MsgBox(o & "8", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min9.Value), Convert.ToInt32(max9.Value), chk9) Then
                    MsgBox(o & "9", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min10.Value), Convert.ToInt32(max10.Value), chk10) Then
                    MsgBox(o & "10", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
            ' Set 5 is left out of these checks, so the sequence jumps from set 4 to set 6.
            Case 5 'Validate Set 5
                ' For set 5, the four lower sets are tried before the five higher ones. A clash
                ' with a lower-numbered set is therefore reported ahead of one with a
                ' higher-numbered set, whatever the size of either overlap.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min1.Value), Convert.ToInt32(max1.Value), chk1) Then
                    MsgBox(o & "1", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min2.Value), Convert.ToInt32(max2.Value), chk2) Then
                    MsgBox(o & "2", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min3.Value), Convert.ToInt32(max3.Value), chk3) Then
                    MsgBox(o & "3", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min4.Value), Convert.ToInt32(max4.Value), chk4) Then
                    MsgBox(o & "4", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                ' This is the first set above the one being edited in this case. From this block
                ' up to set 10 the order matches the other cases again.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min6.Value), Convert.ToInt32(max6.Value), chk6) Then
                    MsgBox(o & "6", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min7.Value), Convert.ToInt32(max7.Value), chk7) Then
                    MsgBox(o & "7", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min8.Value), Convert.ToInt32(max8.Value), chk8) Then
                    MsgBox(o & "8", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min9.Value), Convert.ToInt32(max9.Value), chk9) Then
                    MsgBox(o & "9", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min10.Value), Convert.ToInt32(max10.Value), chk10) Then
                    MsgBox(o & "10", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
            ' Set 6 is left out of these checks, so the sequence jumps from set 5 to set 7.
            Case 6 'Validate Set 6
                ' Chkval only decides which set is left out and which case's message numbers
                ' apply. Minval and Maxval are compared in the same ascending order in every case,
                ' against the same controls.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min1.Value), Convert.ToInt32(max1.Value), chk1) Then
                    MsgBox(o & "1", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min2.Value), Convert.ToInt32(max2.Value), chk2) Then
                    MsgBox(o & "2", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min3.Value), Convert.ToInt32(max3.Value), chk3) Then
                    MsgBox(o & "3", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min4.Value), Convert.ToInt32(max4.Value), chk4) Then
                    MsgBox(o & "4", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min5.Value), Convert.ToInt32(max5.Value), chk5) Then
                    MsgBox(o & "5", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                ' Set 7 follows set 5 in this case, and min6, max6 and chk6 appear in no call
                ' under Case 6.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min7.Value), Convert.ToInt32(max7.Value), chk7) Then
                    MsgBox(o & "7", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min8.Value), Convert.ToInt32(max8.Value), chk8) Then
                    MsgBox(o & "8", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min9.Value), Convert.ToInt32(max9.Value), chk9) Then
                    MsgBox(o & "9", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                ' Take Chkval = 6 with a range that clashes only with set 10. That range passes
                ' eight checks first, reading sets 1 to 5 and 7 to 9, before this last block shows
                ' the message for Set 10 and returns False.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min10.Value), Convert.ToInt32(max10.Value), chk10) Then
                    MsgBox(o & "10", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If

            ' Set 7 is left out of these checks, so the sequence jumps from set 6 to set 8.
            Case 7 'Validate Set 7
                ' When set 7 is being edited, the typed range is compared with set 1 before any
                ' other set, even if set 8 or 9 holds the values closest to it.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min1.Value), Convert.ToInt32(max1.Value), chk1) Then
                    MsgBox(o & "1", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If

                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min2.Value), Convert.ToInt32(max2.Value), chk2) Then
                    MsgBox(o & "2", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min3.Value), Convert.ToInt32(max3.Value), chk3) Then
                    MsgBox(o & "3", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min4.Value), Convert.ToInt32(max4.Value), chk4) Then
                    MsgBox(o & "4", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min5.Value), Convert.ToInt32(max5.Value), chk5) Then
                    MsgBox(o & "5", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min6.Value), Convert.ToInt32(max6.Value), chk6) Then
                    MsgBox(o & "6", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                ' Only this call and the two below compare set 7 with higher-numbered sets. An
                ' overlap reported for set 8, 9 or 10 therefore means sets 1 to 6 all passed.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min8.Value), Convert.ToInt32(max8.Value), chk8) Then
                    MsgBox(o & "8", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min9.Value), Convert.ToInt32(max9.Value), chk9) Then
                    MsgBox(o & "9", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min10.Value), Convert.ToInt32(max10.Value), chk10) Then
                    MsgBox(o & "10", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
            ' Set 8 is left out of these checks, so the sequence jumps from set 7 to set 9.
            Case 8 'Validate Set 8
                ' A Chkval of 8 with Minval = 300 and Maxval = 300 never gets here, because the
                ' equal-bounds check has already shown its message and returned False.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min1.Value), Convert.ToInt32(max1.Value), chk1) Then
                    MsgBox(o & "1", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min2.Value), Convert.ToInt32(max2.Value), chk2) Then
                    MsgBox(o & "2", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min3.Value), Convert.ToInt32(max3.Value), chk3) Then
                    MsgBox(o & "3", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min4.Value), Convert.ToInt32(max4.Value), chk4) Then
                    MsgBox(o & "4", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min5.Value), Convert.ToInt32(max5.Value), chk5) Then
                    MsgBox(o & "5", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min6.Value), Convert.ToInt32(max6.Value), chk6) Then
                    MsgBox(o & "6", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min7.Value), Convert.ToInt32(max7.Value), chk7) Then
                    MsgBox(o & "7", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                ' Set 9 follows set 7 directly, and set 8's controls are read by no call in this
                ' case.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min9.Value), Convert.ToInt32(max9.Value), chk9) Then
                    MsgBox(o & "9", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min10.Value), Convert.ToInt32(max10.Value), chk10) Then
                    MsgBox(o & "10", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
            ' Set 9 is left out of these checks, so the sequence jumps from set 8 to set 10.
            Case 9 'Validate Set 9
                ' For set 9, only set 10 lies above it, so eight of the nine checks in this case
                ' compare against lower-numbered sets.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min1.Value), Convert.ToInt32(max1.Value), chk1) Then
                    MsgBox(o & "1", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min2.Value), Convert.ToInt32(max2.Value), chk2) Then
                    MsgBox(o & "2", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min3.Value), Convert.ToInt32(max3.Value), chk3) Then
                    MsgBox(o & "3", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min4.Value), Convert.ToInt32(max4.Value), chk4) Then
                    MsgBox(o & "4", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min5.Value), Convert.ToInt32(max5.Value), chk5) Then
                    MsgBox(o & "5", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min6.Value), Convert.ToInt32(max6.Value), chk6) Then
                    MsgBox(o & "6", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min7.Value), Convert.ToInt32(max7.Value), chk7) Then
                    MsgBox(o & "7", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min8.Value), Convert.ToInt32(max8.Value), chk8) Then
                    MsgBox(o & "8", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                ' This is the only check of set 9 against a higher set. When it returns False the
                ' case is done and the function returns True.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min10.Value), Convert.ToInt32(max10.Value), chk10) Then
                    MsgBox(o & "10", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
            ' Set 10 is left out of these checks, so this case ends with set 9 and has one block
            ' fewer after it.
            Case 10 'Validate Set 10
                ' Set 10 has no higher neighbour, so all nine checks here look downward, running
                ' from set 1 to set 9 in order.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min1.Value), Convert.ToInt32(max1.Value), chk1) Then
                    MsgBox(o & "1", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min2.Value), Convert.ToInt32(max2.Value), chk2) Then
                    MsgBox(o & "2", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min3.Value), Convert.ToInt32(max3.Value), chk3) Then
                    MsgBox(o & "3", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min4.Value), Convert.ToInt32(max4.Value), chk4) Then
                    MsgBox(o & "4", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min5.Value), Convert.ToInt32(max5.Value), chk5) Then
                    MsgBox(o & "5", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min6.Value), Convert.ToInt32(max6.Value), chk6) Then
                    MsgBox(o & "6", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min7.Value), Convert.ToInt32(max7.Value), chk7) Then
                    MsgBox(o & "7", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min8.Value), Convert.ToInt32(max8.Value), chk8) Then
                    MsgBox(o & "8", MsgBoxStyle.Exclamation, "Overlapping Range")
                    Return False
                End If
                ' This is the final check in the whole Select Case. A range for set 10 that passes
                ' it, and passed the eight checks above, is accepted.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min9.Value), Convert.ToInt32(max9.Value), chk9) Then
                    MsgBox(o & "9", MsgBoxStyle.Exclamation, "Overlapping Range")
                    ' Returning here rejects a set 10 range whose only clash, among sets 1 to 9,
                    ' is with set 9. The message box has already been closed by the time False
                    ' comes back.
                    Return False
                End If

        End Select
        ' This is reached only when Minval < Maxval and none of the other sets checked for Chkval
        ' gave an overlap, or when Chkval is outside 1 to 10.
        Return True
    End Function
#End Region

End Class
