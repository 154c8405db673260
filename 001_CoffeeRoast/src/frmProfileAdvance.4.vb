Imports System.Data.SqlClient
Imports System.Math
Imports System.IO.Ports
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class frmProfileAdvance
    Inherits Form


    ''' <summary>
    ''' Validates the bounds given for range row Chkval (1 to 10), first against each other and then
    ''' against the other nine rows. Minval and Maxval are passed in rather than read from that
    ''' row's own controls, so a caller can check values before they are stored in the row. Every
    ''' rejection shows a modal message box before returning False, so a call blocks until the user
    ''' dismisses it; it cannot serve as a silent test. At most one message appears per call,
    ''' because each failing check returns at once.
    ''' </summary>
    Function IsInRange(ByVal Chkval As Integer, Minval As Integer, Maxval As Integer) As Boolean
        ' Equal bounds are rejected as well as reversed ones, so 200 and 200 fail here just like
        ' 210 and 200. This runs before the row comparisons, so a row with bad bounds is never
        ' compared with the others and the user sees only this warning.
        If Minval >= Maxval Then
            ' Text 265 and title 266 belong to this warning alone, so it reads differently from
            ' the row conflict warnings, which all share title 269. With vbExclamation as the only
            ' style flag, the box shows a single OK button, so the MsgBox result carries no choice
            ' and is discarded.
            MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(265), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(266))
            ' Returning here means no other row's controls are read at all. A caller that assigns
            ' the result to a check box, as chk_CheckedChanged does, unchecks it at this point.
            Return False
        End If
        ' This text is fetched once and put in front of every row-specific message below. The
        ' bounds warning above does not use it.
        Dim strcaption As String = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(267)
        ' Chkval picks the row under test, and that row is left out of its own case so it is never
        ' compared with itself. A Chkval outside 1 to 10 matches no case and reaches Return True
        ' after only the bounds check. An eleventh row would need a new case here and a check for
        ' that row in every existing case.
        Select Case Chkval
            ' Checks run in ascending row order, skipping the row under test, and the first hit
            ' ends the call. When several rows conflict, the warning names the lowest-numbered
            ' one.
            Case 1
                ' Five arguments select the other IsInRange overload, not this one, so there is no
                ' recursion. The candidate bounds come first, followed by the other row's current
                ' values and its chk control. A True result rejects the candidate.
                If IsInRange(Minval, Maxval, min2.Value, max2.Value, chk2) Then
                    ' The message index follows the row being named, not the row under test. Row 1
                    ' uses 278, row 2 uses 268, and rows 3 to 10 use 270 to 277. A given row uses
                    ' the same index in every case, and all these warnings share 269 as the title.
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(268), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    ' Leaving at the first conflict means rows 3 to 10 are not examined in this
                    ' call. A second conflict, say with row 6, only shows up after the user
                    ' changes the bounds and tries again.
                    Return False
                End If
                ' chk3 is passed on but never read in this method, so any effect row 3's checked
                ' state has on the outcome is decided inside the five-argument overload. The
                ' bounds of row 3 are read from min3 and max3 at the moment of the call, so they
                ' are its current on-screen values.
                If IsInRange(Minval, Maxval, min3.Value, max3.Value, chk3) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(270), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                ' Rows 4 to 10 follow the same three-line pattern. If rows are added or
                ' renumbered, the control suffix, the message index and the position in the
                ' sequence have to be kept in step by hand, because nothing in the code ties them
                ' together.
                If IsInRange(Minval, Maxval, min4.Value, max4.Value, chk4) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(271), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                ' Worked example: row 1 is tested with Minval 180 and Maxval 200, row 5 conflicts
                ' and rows 2 to 4 do not. The three overload calls above return False and this one
                ' returns True, so the user sees the caption text joined with message 272.
                If IsInRange(Minval, Maxval, min5.Value, max5.Value, chk5) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(272), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                ' Each check reads two NumericUpDown values and passes one check box reference.
                ' When nothing conflicts, case 1 makes all nine overload calls before it falls out
                ' of the Select.
                If IsInRange(Minval, Maxval, min6.Value, max6.Value, chk6) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(273), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min7.Value, max7.Value, chk7) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(274), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min8.Value, max8.Value, chk8) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(275), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min9.Value, max9.Value, chk9) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(276), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                ' Row 10 is the last row case 1 looks at. If this call returns False, the Select
                ' ends and the function reaches Return True with the candidate accepted.
                If IsInRange(Minval, Maxval, min10.Value, max10.Value, chk10) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(277), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
            ' Each remaining case repeats the case 1 pattern with its own row left out. For
            ' example, case 2 checks rows 1 and 3 to 10.
            Case 2
                ' Case 2 begins with row 1 because the order follows row numbers. Its message
                ' index, 278, is therefore the first one this case can show, and the drop from 278
                ' back to 270 in the next check is expected.
                If IsInRange(Minval, Maxval, min1.Value, max1.Value, chk1) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(278), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                ' The code goes straight from row 1 to row 3, so a candidate for row 2 is never
                ' judged against row 2's own current bounds. Because of this, the row's existing
                ' bounds cannot block a change to that same row.
                If IsInRange(Minval, Maxval, min3.Value, max3.Value, chk3) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(270), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min4.Value, max4.Value, chk4) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(271), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min5.Value, max5.Value, chk5) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(272), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min6.Value, max6.Value, chk6) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(273), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min7.Value, max7.Value, chk7) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(274), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min8.Value, max8.Value, chk8) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(275), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min9.Value, max9.Value, chk9) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(276), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min10.Value, max10.Value, chk10) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(277), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
            ' Case 3 checks rows 1 and 2, then jumps to row 4. If both row 2 and row 8 conflict
            ' with the candidate, only the row 2 message, index 268, appears.
            Case 3
                ' This is the same row 1 check that opens cases 2 to 10, with the same message
                ' 278. A change to how row 1 is tested has to be repeated in all nine of them.
                If IsInRange(Minval, Maxval, min1.Value, max1.Value, chk1) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(278), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min2.Value, max2.Value, chk2) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(268), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min4.Value, max4.Value, chk4) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(271), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min5.Value, max5.Value, chk5) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(272), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min6.Value, max6.Value, chk6) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(273), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min7.Value, max7.Value, chk7) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(274), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min8.Value, max8.Value, chk8) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(275), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min9.Value, max9.Value, chk9) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(276), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min10.Value, max10.Value, chk10) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(277), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
            ' Case 4 skips row 4 between the row 3 and row 5 checks below. Like every other case,
            ' it makes at most nine overload calls.
            Case 4
                If IsInRange(Minval, Maxval, min1.Value, max1.Value, chk1) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(278), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min2.Value, max2.Value, chk2) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(268), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min3.Value, max3.Value, chk3) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(270), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min5.Value, max5.Value, chk5) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(272), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min6.Value, max6.Value, chk6) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(273), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min7.Value, max7.Value, chk7) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(274), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min8.Value, max8.Value, chk8) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(275), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min9.Value, max9.Value, chk9) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(276), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min10.Value, max10.Value, chk10) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(277), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
            ' Here the gap falls between row 4 and row 6. A candidate with Minval 150 and Maxval
            ' 170 that clears rows 1 to 4 but conflicts with row 6 produces message 273, and rows
            ' 7 to 10 are then not read.
            Case 5
                If IsInRange(Minval, Maxval, min1.Value, max1.Value, chk1) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(278), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min2.Value, max2.Value, chk2) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(268), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min3.Value, max3.Value, chk3) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(270), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min4.Value, max4.Value, chk4) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(271), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min6.Value, max6.Value, chk6) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(273), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min7.Value, max7.Value, chk7) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(274), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min8.Value, max8.Value, chk8) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(275), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min9.Value, max9.Value, chk9) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(276), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min10.Value, max10.Value, chk10) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(277), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
            ' Row 6 is left out between the row 5 and row 7 checks. Message indices still follow
            ' the named row, so within this case the sequence jumps from 272 to 274.
            Case 6
                If IsInRange(Minval, Maxval, min1.Value, max1.Value, chk1) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(278), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min2.Value, max2.Value, chk2) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(268), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min3.Value, max3.Value, chk3) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(270), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min4.Value, max4.Value, chk4) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(271), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min5.Value, max5.Value, chk5) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(272), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min7.Value, max7.Value, chk7) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(274), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min8.Value, max8.Value, chk8) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(275), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min9.Value, max9.Value, chk9) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(276), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min10.Value, max10.Value, chk10) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(277), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
            ' Case 7 omits row 7, so index 274 never appears in it. Its checks run through rows 1
            ' to 6 and then rows 8 to 10.
            Case 7
                If IsInRange(Minval, Maxval, min1.Value, max1.Value, chk1) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(278), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min2.Value, max2.Value, chk2) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(268), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min3.Value, max3.Value, chk3) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(270), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min4.Value, max4.Value, chk4) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(271), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min5.Value, max5.Value, chk5) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(272), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min6.Value, max6.Value, chk6) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(273), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min8.Value, max8.Value, chk8) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(275), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min9.Value, max9.Value, chk9) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(276), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min10.Value, max10.Value, chk10) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(277), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
            ' Case 8 leaves out row 8, so index 275 cannot be shown from this case. The row 7
            ' check is followed directly by the row 9 check.
            Case 8
                If IsInRange(Minval, Maxval, min1.Value, max1.Value, chk1) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(278), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min2.Value, max2.Value, chk2) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(268), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min3.Value, max3.Value, chk3) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(270), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min4.Value, max4.Value, chk4) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(271), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min5.Value, max5.Value, chk5) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(272), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min6.Value, max6.Value, chk6) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(273), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min7.Value, max7.Value, chk7) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(274), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min9.Value, max9.Value, chk9) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(276), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min10.Value, max10.Value, chk10) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(277), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
            ' Case 9 goes from row 8 straight to row 10, so the last message it can show is index
            ' 277.
            Case 9
                If IsInRange(Minval, Maxval, min1.Value, max1.Value, chk1) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(278), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min2.Value, max2.Value, chk2) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(268), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min3.Value, max3.Value, chk3) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(270), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min4.Value, max4.Value, chk4) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(271), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min5.Value, max5.Value, chk5) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(272), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min6.Value, max6.Value, chk6) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(273), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min7.Value, max7.Value, chk7) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(274), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min8.Value, max8.Value, chk8) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(275), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                ' This is the final check for case 9. A False result here ends the Select with the
                ' candidate accepted.
                If IsInRange(Minval, Maxval, min10.Value, max10.Value, chk10) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(277), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
            ' Case 10 has no row after its own, so its nine checks cover rows 1 to 9 and index 277
            ' never appears in it.
            Case 10
                If IsInRange(Minval, Maxval, min1.Value, max1.Value, chk1) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(278), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min2.Value, max2.Value, chk2) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(268), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min3.Value, max3.Value, chk3) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(270), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min4.Value, max4.Value, chk4) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(271), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min5.Value, max5.Value, chk5) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(272), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min6.Value, max6.Value, chk6) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(273), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min7.Value, max7.Value, chk7) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(274), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                If IsInRange(Minval, Maxval, min8.Value, max8.Value, chk8) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(275), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
                ' Row 9 is the last check in the whole Select. No case examines more than nine
                ' rows, and no case reads its own row's controls.
                If IsInRange(Minval, Maxval, min9.Value, max9.Value, chk9) Then
                    MsgBox(strcaption & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(276), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(269))
                    Return False
                End If
        End Select
        ' This is reached only when the bounds are ordered and no other row reported a hit, or
        ' when Chkval is outside 1 to 10.
        Return True
    End Function

    ''' <summary>
    ''' Checking a phase keeps it checked only while IsInRange accepts its bounds against the other
    ''' checked phases, as frmTempProf does.
    ''' </summary>
    Private Sub chk_CheckedChanged(sender As Object, e As EventArgs) Handles chk1.CheckedChanged, chk2.CheckedChanged, chk3.CheckedChanged, chk4.CheckedChanged, chk5.CheckedChanged, chk6.CheckedChanged, chk7.CheckedChanged, chk8.CheckedChanged, chk9.CheckedChanged, chk10.CheckedChanged
        ' The row number is taken from the sender's name after its first three characters, so chk7
        ' gives 7 and chk10 gives 10. A check box wired to this handler under a name not of that
        ' form makes CInt throw. Controls.Find with True also searches nested containers and
        ' matches whole names, so a search for min1 does not pick up min10. Taking item 0 throws
        ' when no control of that name exists.
        Dim chk = CType(sender, CheckBox), n As Integer = CInt(chk.Name.Substring(3))
        ' Only a change to checked triggers validation, so unchecking always succeeds without a
        ' message. When IsInRange returns False, assigning False raises CheckedChanged again, but
        ' that second pass sees Checked as False and does nothing, so there is no loop. When it
        ' returns True, assigning True to a box that is already checked changes nothing, so no
        ' further event is raised. CInt rounds the Decimal values half to even, so 200.5 becomes
        ' 200 and 201.5 becomes 202 before the comparison. Code that sets Checked to True, for
        ' example while filling the form, runs the same check and can show the same message boxes.
        If chk.Checked Then chk.Checked = IsInRange(n, CInt(CType(Controls.Find("min" & n, True)(0), NumericUpDown).Value), CInt(CType(Controls.Find("max" & n, True)(0), NumericUpDown).Value))
    End Sub
End Class
