Imports System.Data.OleDb
Imports Coffee_Roast.clsTProElements
Imports CS

Partial Public Class frmTempProf
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks a candidate range for phase Chkval against its own order and against the other nine
    ''' phases. It returns False at the first problem, after the user has closed a warning. MsgBox
    ''' is modal, so the caller gets the result only once the warning is dismissed. Because the
    ''' other phases' controls are read here, WinForms requires this to run on the thread that
    ''' created the form.
    ''' </summary>
    Function IsInRange(Chkval As Integer, Minval As Integer, Maxval As Integer) As Boolean
        ' Equal bounds are rejected as well as inverted ones, so 180 to 180 fails while 180 to 181
        ' passes. This test runs before any overlap test, so the overlap checks never see a range
        ' whose Minval is at or above Maxval.
        If Minval >= Maxval Then
            ' Minval 200 with Maxval 190 ends here, and so does 190 with 190.
            ' MsgBoxStyle.Exclamation sets no button flag, so the box offers OK only and nothing
            ' is lost by discarding its return value. The title key passed last is the same one
            ' used by every warning in this method.
            MsgBox(modLanguages.ResourceMngr.GetString("MindMaxError"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
            ' Returning before the Select Case means no phase control is read and
            ' IsRangeOverlapping is never called for a range in the wrong order, so an order error
            ' can never be followed by a second, overlap warning.
            Return False
        End If
        ' The same prefix goes in front of every overlap message. It is fetched once, after the
        ' order test, so an order error never needs it.
        Dim prefStr As String = modLanguages.ResourceMngr.GetString("ExistingPhase")
        ' Chkval only selects which phase's controls are left out of the comparison. The candidate
        ' bounds come from Minval and Maxval, never from that phase's own min and max controls. A
        ' Chkval outside 1 to 10 matches no case, so only the order test applies and True is
        ' returned.
        Select Case Chkval
            ' Each case tests the remaining phases in ascending order and stops at the first
            ' overlap. If several phases overlap, only the lowest-numbered one is reported. Adding
            ' a phase means adding a case here and one more test inside every existing case.
            Case = 1
                ' The other phase's bounds are read from its controls at call time, so the
                ' candidate is compared with whatever is currently on screen. Where a Value
                ' carries a fraction, Convert.ToInt32 rounds to the nearest integer, with halves
                ' going to the even side: 199.5 becomes 200 and 200.5 also becomes 200. Any use of
                ' the phase's checkbox is left to IsRangeOverlapping; this method does not read it
                ' itself.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min2.Value), Convert.ToInt32(max2.Value), chk2) Then
                    ' The warning is the shared prefix followed by a per-phase text. It is shown
                    ' here before returning, so a False result has already been explained to the
                    ' user.
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSecondPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    ' Returning at once ends the whole method: for a phase 1 candidate that
                    ' overlaps both phase 2 and phase 6, only the phase 2 text is shown and the
                    ' controls of phases 3 to 10 are never read.
                    Return False
                End If
                ' Each test converts the other phase's two Values afresh. A Value too large for
                ' Integer makes Convert.ToInt32 throw OverflowException, which this method does
                ' not catch; since every earlier test returns on an overlap, such a throw can only
                ' surface after all earlier phases were cleared.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min3.Value), Convert.ToInt32(max3.Value), chk3) Then
                    ' The per-phase key is picked by the other phase alone: the phase 3 test uses
                    ' "FirsttoThirdPhase" in every case that tests phase 3, whatever Chkval is, so
                    ' the text for a clash with phase 3 is the same whichever phase is being
                    ' checked.
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoThirdPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Every call passes the candidate first, then the other phase's min and max, then
                ' its checkbox, and each phase's min, max and checkbox share one index; keeping
                ' that pairing is what makes each test compare the candidate with exactly one
                ' other phase.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min4.Value), Convert.ToInt32(max4.Value), chk4) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoFouthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Trace: candidate 100 to 120 against phase 5 showing 115 to 140. The candidate
                ' reaches this call only if phases 2, 3 and 4 were all cleared, and the result
                ' then rests wholly on what IsRangeOverlapping answers for 100, 120, 115, 140 and
                ' chk5.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min5.Value), Convert.ToInt32(max5.Value), chk5) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoFifthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Both Values of phase 6 are converted before IsRangeOverlapping runs, so a Value
                ' of 150.5 enters the comparison as 150, not as the number the control holds.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min6.Value), Convert.ToInt32(max6.Value), chk6) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSixthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Phase 7 is the sixth comparison in case 1; inserting a test between existing
                ' ones changes which phase is reported when more than one overlaps, because the
                ' first reported overlap wins.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min7.Value), Convert.ToInt32(max7.Value), chk7) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSeventhPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Convert.ToInt32 is applied to each bound on its own, so a phase holding 180.5 to
                ' 181.5 enters the comparison as 180 to 182.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min8.Value), Convert.ToInt32(max8.Value), chk8) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoEigthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' The phase 9 key is used as it stands, and it is the same key in every case that
                ' tests phase 9.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min9.Value), Convert.ToInt32(max9.Value), chk9) Then
                    ' The prefix is joined in front at display time, so a change to the
                    ' "ExistingPhase" text alters every overlap message in all ten cases at once.
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoNineteenthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Phase 10 is the last comparison in case 1; if it passes, control leaves the
                ' Select Case and reaches the final Return True.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min10.Value), Convert.ToInt32(max10.Value), chk10) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoTenthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If

            ' Phase 2 leaves out its own index and tests phase 1, then phases 3 to 10.
            Case = 2
                ' The tests keep ascending order, so a phase 2 candidate 160 to 190 that clashes
                ' with both phase 1 and phase 3 gets only the phase 1 warning.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min1.Value), Convert.ToInt32(max1.Value), chk1) Then
                    ' "SecondtoFirstPhase" is the key every case uses for a clash with phase 1, so
                    ' cases 3 to 10 show this same text when phase 1 is the one overlapping.
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("SecondtoFirstPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Because phase 2's own controls are skipped, a candidate that differs from what
                ' those controls show cannot be flagged as clashing with itself.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min3.Value), Convert.ToInt32(max3.Value), chk3) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoThirdPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Trace with Chkval 2: Minval 210, Maxval 230, phase 4 showing 225 to 250; the
                ' spans share 225 to 230, and what IsRangeOverlapping returns for that pair
                ' decides whether this warning appears.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min4.Value), Convert.ToInt32(max4.Value), chk4) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoFouthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Each test calls GetString for its own key only when its If succeeds, so at most
                ' one per-phase string is fetched per call.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min5.Value), Convert.ToInt32(max5.Value), chk5) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoFifthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min6.Value), Convert.ToInt32(max6.Value), chk6) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSixthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min7.Value), Convert.ToInt32(max7.Value), chk7) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSeventhPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' The eighth test; reaching it means every earlier IsRangeOverlapping call in this
                ' case returned False.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min8.Value), Convert.ToInt32(max8.Value), chk8) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoEigthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min9.Value), Convert.ToInt32(max9.Value), chk9) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoNineteenthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Clearing phase 10 ends case 2 and leads to Return True; a VB Select Case does
                ' not fall through into the next case.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min10.Value), Convert.ToInt32(max10.Value), chk10) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoTenthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If

            ' Phase 3 leaves out its own index and tests phases 1 and 2, then 4 to 10.
            Case = 3
                ' A phase 3 candidate 120 to 140 beside phase 1 at 100 to 125 and phase 2 at 130
                ' to 160 overlaps both spans; phase 1 is tested first, so only its warning can
                ' appear.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min1.Value), Convert.ToInt32(max1.Value), chk1) Then
                    ' The key here is the phase 1 key, the same text shown when a phase 2
                    ' candidate clashes with phase 1.
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("SecondtoFirstPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Phase 2's test comes after phase 1's, so it is reached only when the candidate
                ' was cleared against phase 1.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min2.Value), Convert.ToInt32(max2.Value), chk2) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSecondPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min4.Value), Convert.ToInt32(max4.Value), chk4) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoFouthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Phase 5 is read only after phases 1, 2 and 4 have passed, so with Chkval 3 and a
                ' clash on phase 4, phase 5's controls are left untouched.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min5.Value), Convert.ToInt32(max5.Value), chk5) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoFifthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min6.Value), Convert.ToInt32(max6.Value), chk6) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSixthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Each test passes the candidate unchanged; Minval and Maxval are never adjusted
                ' between tests, so all nine comparisons use the same pair.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min7.Value), Convert.ToInt32(max7.Value), chk7) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSeventhPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min8.Value), Convert.ToInt32(max8.Value), chk8) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoEigthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min9.Value), Convert.ToInt32(max9.Value), chk9) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoNineteenthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Last test for Chkval 3; after it the Select Case ends and True is returned.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min10.Value), Convert.ToInt32(max10.Value), chk10) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoTenthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If

            ' Phase 4 leaves out its own index and tests phases 1 to 3, then 5 to 10.
            Case = 4
                ' With Chkval 4 the candidate meets phase 1 first; for candidate 90 to 110 and
                ' phase 1 at 80 to 95, this first call settles the result if IsRangeOverlapping
                ' reports the shared 90 to 95.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min1.Value), Convert.ToInt32(max1.Value), chk1) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("SecondtoFirstPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min2.Value), Convert.ToInt32(max2.Value), chk2) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSecondPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' A clash between phases 3 and 4 is tested here when phase 4 is checked, and in
                ' case 3's phase 4 test when phase 3 is checked, but the two report different
                ' keys, "FirsttoThirdPhase" here and "FirsttoFouthPhase" there.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min3.Value), Convert.ToInt32(max3.Value), chk3) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoThirdPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Phase 5 is the first index above the candidate's own tested in this case;
                ' skipping phase 4 is the only gap in the ascending order.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min5.Value), Convert.ToInt32(max5.Value), chk5) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoFifthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min6.Value), Convert.ToInt32(max6.Value), chk6) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSixthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min7.Value), Convert.ToInt32(max7.Value), chk7) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSeventhPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min8.Value), Convert.ToInt32(max8.Value), chk8) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoEigthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min9.Value), Convert.ToInt32(max9.Value), chk9) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoNineteenthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' A call that reaches this last test and passes has made nine IsRangeOverlapping
                ' calls and converted eighteen Values; that count is the same in every case.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min10.Value), Convert.ToInt32(max10.Value), chk10) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoTenthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If

            ' Phase 5 leaves out its own index and tests phases 1 to 4, then 6 to 10.
            Case = 5
                ' Each If stands alone rather than as ElseIf, but the Return inside each makes
                ' them act as one chain: a clash on phase 1 means none of phases 2 to 10 are ever
                ' converted.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min1.Value), Convert.ToInt32(max1.Value), chk1) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("SecondtoFirstPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min2.Value), Convert.ToInt32(max2.Value), chk2) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSecondPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Phase 3's check comes third for a phase 5 candidate; a True result from here on
                ' still needs six more phases cleared.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min3.Value), Convert.ToInt32(max3.Value), chk3) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoThirdPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min4.Value), Convert.ToInt32(max4.Value), chk4) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoFouthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Trace: candidate 250 to 270 with phase 6 at 240 to 260; this call gets 250, 270,
                ' 240, 260 and chk6, in that order, and the candidate's pair always comes first.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min6.Value), Convert.ToInt32(max6.Value), chk6) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSixthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min7.Value), Convert.ToInt32(max7.Value), chk7) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSeventhPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' If the candidate overlaps phase 8 only, each of the first six tests in this case
                ' returns False and this is where the method stops with a warning.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min8.Value), Convert.ToInt32(max8.Value), chk8) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoEigthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min9.Value), Convert.ToInt32(max9.Value), chk9) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoNineteenthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' When every phase is cleared this method shows no message of its own, so a True
                ' result is silent and the caller cannot tell how many phases were compared.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min10.Value), Convert.ToInt32(max10.Value), chk10) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoTenthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If

            ' Phase 6 leaves out its own index and tests phases 1 to 5, then 7 to 10.
            Case = 6
                ' Phase 6's candidate goes through the same nine-step sequence with only the
                ' skipped index differing, so a change to one phase's test must be made in each of
                ' the nine cases that test that phase.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min1.Value), Convert.ToInt32(max1.Value), chk1) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("SecondtoFirstPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min2.Value), Convert.ToInt32(max2.Value), chk2) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSecondPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' With Chkval 6, a candidate 50 to 70 beside phase 3 showing 65 to 90 gives this
                ' call 50, 70, 65, 90 and chk3.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min3.Value), Convert.ToInt32(max3.Value), chk3) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoThirdPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min4.Value), Convert.ToInt32(max4.Value), chk4) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoFouthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Phase 5 is the last of the lower phases; a candidate 300 to 320 clashing with
                ' phase 5 at 310 to 330 and phase 9 at 315 to 340 reports phase 5, the lower
                ' index.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min5.Value), Convert.ToInt32(max5.Value), chk5) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoFifthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min7.Value), Convert.ToInt32(max7.Value), chk7) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSeventhPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Phase 8 is the second test above the candidate, and its key is the one every
                ' case uses for that phase.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min8.Value), Convert.ToInt32(max8.Value), chk8) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoEigthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min9.Value), Convert.ToInt32(max9.Value), chk9) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoNineteenthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' The last of nine tests for a phase 6 candidate; when it passes, the method
                ' returns True without showing a warning.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min10.Value), Convert.ToInt32(max10.Value), chk10) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoTenthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If

            ' Phase 7 leaves out its own index and tests phases 1 to 6, then 8 to 10.
            Case = 7
                ' Trace: Chkval 7 with Minval 400, Maxval 420 and phase 1 at 380 to 410; this
                ' first call receives 400, 420, 380, 410 and chk1, and if it reports an overlap
                ' the user sees the "SecondtoFirstPhase" text.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min1.Value), Convert.ToInt32(max1.Value), chk1) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("SecondtoFirstPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min2.Value), Convert.ToInt32(max2.Value), chk2) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSecondPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' The phase 3 text appears for a phase 7 candidate just as for any other, since
                ' the key follows the phase being compared, not Chkval.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min3.Value), Convert.ToInt32(max3.Value), chk3) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoThirdPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min4.Value), Convert.ToInt32(max4.Value), chk4) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoFouthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min5.Value), Convert.ToInt32(max5.Value), chk5) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoFifthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Phase 6 is compared as its controls stand now, whatever they held at any earlier
                ' call, so a range accepted before can still cause a rejection here.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min6.Value), Convert.ToInt32(max6.Value), chk6) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSixthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Phase 8 is the first index above 7; phases 8, 9 and 10 remain after the lower
                ' six have passed.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min8.Value), Convert.ToInt32(max8.Value), chk8) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoEigthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min9.Value), Convert.ToInt32(max9.Value), chk9) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoNineteenthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Phase 10 closes case 7; passing it leaves the Select Case for the final Return
                ' True.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min10.Value), Convert.ToInt32(max10.Value), chk10) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoTenthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If

            ' Phase 8 leaves out its own index and tests phases 1 to 7, then 9 and 10.
            Case = 8
                ' VB evaluates the arguments left to right, so min1 is converted before max1; if
                ' both were too large for Integer, the OverflowException comes from min1.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min1.Value), Convert.ToInt32(max1.Value), chk1) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("SecondtoFirstPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min2.Value), Convert.ToInt32(max2.Value), chk2) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSecondPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Phase 3 is the third lower phase for a phase 8 candidate; a clash here means
                ' phases 4 to 10 are never converted.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min3.Value), Convert.ToInt32(max3.Value), chk3) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoThirdPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min4.Value), Convert.ToInt32(max4.Value), chk4) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoFouthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min5.Value), Convert.ToInt32(max5.Value), chk5) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoFifthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min6.Value), Convert.ToInt32(max6.Value), chk6) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSixthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min7.Value), Convert.ToInt32(max7.Value), chk7) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSeventhPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' A clash between phases 8 and 9 shows the phase 9 key here, and the phase 8 key,
                ' "FirsttoEigthPhase", when phase 9 is the one checked.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min9.Value), Convert.ToInt32(max9.Value), chk9) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoNineteenthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Once phase 10 clears, no further test exists for Chkval 8, and control leaves
                ' the Select Case.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min10.Value), Convert.ToInt32(max10.Value), chk10) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoTenthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If

            ' Phase 9 leaves out its own index and tests phases 1 to 8, then 10.
            Case = 9
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min1.Value), Convert.ToInt32(max1.Value), chk1) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("SecondtoFirstPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min2.Value), Convert.ToInt32(max2.Value), chk2) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSecondPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' A candidate 600 to 650 checked as phase 9 against phase 3 at 640 to 700 passes
                ' 600, 650, 640, 700 and chk3 here.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min3.Value), Convert.ToInt32(max3.Value), chk3) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoThirdPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min4.Value), Convert.ToInt32(max4.Value), chk4) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoFouthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Phase 5 lies in the middle of the lower run; phases 6, 7 and 8 follow before the
                ' single test above.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min5.Value), Convert.ToInt32(max5.Value), chk5) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoFifthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min6.Value), Convert.ToInt32(max6.Value), chk6) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSixthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min7.Value), Convert.ToInt32(max7.Value), chk7) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSeventhPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Phase 8 closes the lower phases; a phase 9 candidate that clears all eight then
                ' has only phase 10 to pass.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min8.Value), Convert.ToInt32(max8.Value), chk8) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoEigthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Phase 10 is the only phase above the candidate here; passing it leaves the
                ' Select Case for Return True.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min10.Value), Convert.ToInt32(max10.Value), chk10) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoTenthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If

            ' Phase 10 is the last, so it tests phases 1 to 9 and has no later phase to check.
            Case = 10
                ' Trace: a phase 10 candidate 500 to 520 against phase 1 at 100 to 150 lies wholly
                ' above it, and whether the check moves on to phase 2 rests on what
                ' IsRangeOverlapping answers for 500, 520, 100, 150 and chk1.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min1.Value), Convert.ToInt32(max1.Value), chk1) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("SecondtoFirstPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min2.Value), Convert.ToInt32(max2.Value), chk2) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSecondPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Phase 3 is third of nine; every test in this case compares the phase 10
                ' candidate with a lower index only.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min3.Value), Convert.ToInt32(max3.Value), chk3) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoThirdPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min4.Value), Convert.ToInt32(max4.Value), chk4) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoFouthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min5.Value), Convert.ToInt32(max5.Value), chk5) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoFifthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Reached after five lower phases have passed; a clash here means phases 7, 8 and
                ' 9 are never converted.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min6.Value), Convert.ToInt32(max6.Value), chk6) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSixthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min7.Value), Convert.ToInt32(max7.Value), chk7) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoSeventhPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min8.Value), Convert.ToInt32(max8.Value), chk8) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoEigthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    Return False
                End If
                ' Phase 9 is the last test in the whole Select Case; a candidate cleared here has
                ' nothing else compared.
                If IsRangeOverlapping(Minval, Maxval, Convert.ToInt32(min9.Value), Convert.ToInt32(max9.Value), chk9) Then
                    MsgBox(prefStr & modLanguages.ResourceMngr.GetString("FirsttoNineteenthPhase"), MsgBoxStyle.Exclamation, modLanguages.ResourceMngr.GetString("InnentemperaturEingabeFehler"))
                    ' This is the final False exit; after End Select only the True return remains.
                    Return False
                End If
        End Select

        ' Reached only when Minval is below Maxval and no tested phase was reported as
        ' overlapping. This method itself writes to no control, so a True result leaves storing
        ' the range to the caller.
        Return True
    End Function

End Class
