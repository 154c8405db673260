' Builds the export of a roast profile and computes the percentages for first- and second-crack
' development on the profile form. cmdExport_Click captures the main graph, the rate-of-rise graph
' and a hidden cup-profile form as bitmaps, clearing the comparison profile around some of the
' captures. It then fills an frmExport with those images, the form's text and the shared roast
' values, and shows it. DoDevTimesEndCrack and DoDevTimesEndRoast read crack row positions for the
' loaded profile and the comparison profile, turn spans into percentages of each profile's row
' count, and update the labels. They also store the Dev* values, Diff values and report strings
' that cmdExport_Click later copies, so those values are only as current as the last call to these
' methods.
Imports System.Data.OleDb
Imports CProf.Profiler
Imports System.Drawing.Imaging
Partial Public Class frmProfiles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row positions that cmdExport_Click subtracts to build the first- and second-crack durations;
    ''' a difference of zero or less leaves the export's duration unset.
    ''' </summary>
    Dim FirstStart As Integer
    Dim FirstEnd As Integer
    Dim SecondStart As Integer
    Dim SecondEnd As Integer
    ''' <summary>
    ''' Set True only while cmdExport_Click is capturing graph images, and reset to False once the
    ''' captures are done.
    ''' </summary>
    Dim loadedhistory As Boolean

    ''' <summary>
    ''' Gathers images and values in a fixed order and hands them to a new frmExport. Every bitmap
    ''' is taken before the comparison profile is restored and before the temporary cup form is
    ''' disposed.
    ''' </summary>
    Private Sub cmdExport_Click(ByVal e As System.Object, ByVal o As System.EventArgs) Handles cmdExport.Click
        ' With no profile loaded, the method stops here and nothing is captured or created.
        If CurrProfile = 0 Then MsgBox("No Profile Loaded", MsgBoxStyle.Exclamation, "No profile loaded") : Exit Sub
        ' The prompt appears only when frmMain.proSweet is False. A Yes answer opens a web page
        ' through Process.Start, and the export goes on whatever the answer.
        If frmMain.proSweet = False Then If MsgBox("This function will export the Main Graph and Cup Profile for the current roast as PNG images" & vbNewLine & "Additionally, a file will be exported with most of the current roast data on it in HTML and CSV format." & vbNewLine & "Would you like to save these to a folder you choose?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Export Profile Data") = vbYes Then Process.Start("http://www.roastsoft.example/coffee/export-instructions.php")


        Dim bm As New Bitmap(GraphP.Width, GraphP.Height)
        GraphP.DrawToBitmap(bm, New Rectangle(0, 0, GraphP.Width, GraphP.Height))
        loadedhistory = True
        ' The comparison profile is cleared before SCMain is drawn to a bitmap and reloaded
        ' straight after, so BMPG is taken without it loaded.
        If CompareProfile > 0 Then ClearCompare()
        Dim BMPG As New Bitmap(SCMain.Width, SCMain.Height)
        SCMain.DrawToBitmap(BMPG, New Rectangle(0, 0, SCMain.Width, SCMain.Height))


        If CompareProfile > 0 Then LoadCompare()


        Dim ibcpm As New Bitmap(frmRoR.graphBCPM.Width, frmRoR.graphBCPM.Height)
        frmRoR.graphBCPM.DrawToBitmap(ibcpm, New Rectangle(0, 0, frmRoR.graphBCPM.Width, frmRoR.graphBCPM.Height))

        Dim newWidth As Integer = SCMain.Width
        Dim newHeight As Integer = SCMain.Height

        ' This cup-profile form is never shown. It is filled from CupDetails only so its graphs
        ' and labels can be rendered and read, and it is disposed after its values are copied into
        ' the export.
        Dim temp As New frmCupProfile
        temp.GenNames()
        temp.tb1.Value = CupDetails.Acidity
        temp.tb2.Value = CupDetails.AfterTaste
        temp.tb7.Value = CupDetails.Aroma
        temp.tb8.Value = CupDetails.Balance
        temp.tb9.Value = CupDetails.Body
        temp.tb3.Value = CupDetails.CleanCup
        temp.tb5.Value = CupDetails.Fragrance
        temp.tb4.Value = CupDetails.Head
        temp.tb6.Value = CupDetails.Sweetness

        temp.tb10.Value = CupDetails.Flavour
        temp.txtNotes.Text = Replace(CupDetails.CupNotes, ChrW(21), ChrW(137))
        temp.LoadGraph()
        ' ClearCompare runs here unconditionally. DoEvents then lets pending window messages, such
        ' as repaints after LoadGraph, be processed before the cup and colour graphs are drawn to
        ' bitmaps.
        ClearCompare()
        Application.DoEvents()
        Dim bm1 As New Bitmap(temp.CupGraph.Width, temp.CupGraph.Height)
        temp.CupGraph.DrawToBitmap(bm1, New Rectangle(0, 0, temp.CupGraph.Width, temp.CupGraph.Height))
        Dim bm2 As New Bitmap(temp.ColorGraph.Width, temp.ColorGraph.Height)
        temp.ColorGraph.DrawToBitmap(bm2, New Rectangle(0, 0, temp.ColorGraph.Width, temp.ColorGraph.Height))
        ' The colour graph image is turned 90 degrees clockwise after capture, so bm2's width and
        ' height are swapped relative to temp.ColorGraph.
        bm2.RotateFlip(RotateFlipType.Rotate90FlipNone)
        If CompareProfile > 0 Then LoadCompare()
        loadedhistory = False

        Dim exp As New frmExport

        With exp
            ' SelectedIndex is zero-based, so the exported profile number starts at 1.
            .ProfNum = cmbProfiles.SelectedIndex + 1
            .ProfName = txtProfName.Text
            .ProfTime = lblProfTime.Text
            .BatchSize = txtBatchSize.Value & " grams"

            ' CDbl throws if txtLoadTemp holds text that is not a number. Temperatures and
            ' rate-of-rise values all go through Func.Deg with the same arguments.
            .LoadTemp = Func.Deg(CDbl(txtLoadTemp.Text), True, False, 2, False)
            .DumpTemp = Func.Deg(numDumpTemp.Value, True, False, 2, False)
            .Ambient = lblAmbientTemp.Text
            .Humidity = lblHumidity.Text
            .CupNotes = CupDetails.CupNotes.Replace(ChrW(21), " "c)
            .ImGraph = BMPG
            .ImCup = bm1
            .imBCPM = ibcpm
            .RoRAvg = Func.Deg(BRoRAvg, True, False, 2, False)
            .RoRMode = Func.Deg(BRoRMode, True, False, 2, False)

            ' CrackStart and CrackEnd are called here with a second argument of True. The
            ' DoDevTimes methods pass False and feed the result through Val.
            .FirstStart = CrackStart(1, True, False)
            .FirstEnd = CrackEnd(1, True, False)
            .DevT1 = DevC1Report
            .DevT2 = DevC2Report
            .ImAG = bm2
            .ImRoast = temp.Imgval
            .AGResult = temp.lblAgtron.Text
            .AGName = temp.lblResult.Text
            .AGAvg = temp.lblAvg.Text
            .AGMode = temp.lblMode.Text
            .AGSD = temp.lblSD.Text
            .DevTC1 = DevCC1
            .DevTC2 = DevCC2
            .DevTCR1 = DevRC1
            .DevTCR2 = DevRC2
            .DevTR1 = DevR1Report
            .DevTR2 = DevR2Report
            .DevDiff1 = DevCDiff1
            .DevDiff2 = DevCDiff2
            .DevDiffR1 = DevRDiff1
            .DevDiffR2 = DevRDiff2
            .RoRAvg1 = Func.Deg(BRoRAvgComp, True, False, 2, False)
            .RoRMode1 = Func.Deg(BRoRModeComp, True, False, 2, False)
            .TurnPoint = lblTurnPoint.Text
            .Modified = lblModified.Text

            .DevTime1CrackDuration = DevTime1CrackDuration
            .DevTime2CrackDuration = DevTime2CrackDuration
            ' ExtraDataStr is a ChrW(21)-separated record. When it is not empty it must hold at
            ' least five fields, in this order: end weight, loss percent, loss weight, colour and
            ' cup score. Fewer fields make the indexing throw.
            If Not ExtraDataStr = "" Then
                Dim spl() As String = Split(ExtraDataStr, ChrW(21))
                .EndWeight = spl(0)
                .LossPCent = spl(1) & " %"
                .LossWeight = spl(2) & " grams"
                .AgtronColor = spl(3) & " Colour"
                .RoastCupScore = spl(4)
            End If
            .RCD = ProfileCupData.Copy
        End With

        temp.Dispose()
        ' The crack duration is set only for a positive span; for zero or a negative span the
        ' export keeps whatever FirstDiff it already had.
        If (FirstEnd - FirstStart) > 0 Then
            exp.FirstDiff = Func.ConvertToTime(FirstEnd - FirstStart)
        End If
        exp.SecondStart = CrackStart(2, True, False)
        exp.SecondEnd = CrackEnd(2, True, False)
        If (SecondEnd - SecondStart) > 0 Then
            exp.SecondDiff = Func.ConvertToTime(SecondEnd - SecondStart)
        End If
        exp.Show()

    End Sub

    ''' <summary>
    ''' Expresses each crack's duration as a percentage of the profile's row count. Example: 600
    ''' rows with first crack at rows 400 to 460 gives DevTime 59 and DevC1 = Round(59/600*100, 2) =
    ''' 9.83.
    ''' </summary>
    Public Sub DoDevTimesEndCrack(Optional CompareGraph As Boolean = False)
        Dim tmpFirstStart As Integer
        Dim tmpFirstEnd As Integer
        Dim tmpSecondStart As Integer
        Dim tmpSecondEnd As Integer
        Dim tmpFirstStartC As Integer
        Dim tmpFirstEndC As Integer
        Dim tmpSecondStartC As Integer
        Dim tmpSecondEndC As Integer
        Dim DevTime As Integer
        Dim numRows As Int32
        ' numRows stays 0 when Profdata has no tables, and the crack positions below are then left
        ' at 0.
        If Not Profdata.Tables.Count = 0 Then numRows = Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count '2010.11.9
        Dim numRowsC As Int32
        If Not Comparedata.Tables.Count = 0 Then numRowsC = Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count
        ' Val turns the text returned by CrackStart and CrackEnd into a number; text with no
        ' leading number gives 0.
        If Not numRows = 0 Then tmpFirstStart = Val(CrackStart(1, False, False)) : tmpFirstEnd = Val(CrackEnd(1, False, False)) : tmpSecondStart = Val(CrackStart(2, False, False)) : tmpSecondEnd = Val(CrackEnd(2, False, False))
        If Not numRowsC = 0 Then tmpFirstStartC = Val(CrackStart(1, False, True)) : tmpFirstEndC = Val(CrackEnd(1, False, True)) : tmpSecondStartC = Val(CrackStart(2, False, True)) : tmpSecondEndC = Val(CrackEnd(2, False, True))


        ' The span excludes both end rows: rows 400 to 460 count as 59 rows.
        DevTime = tmpFirstEnd - tmpFirstStart - 1
        Dim DevTime2 As Integer = tmpSecondEnd - tmpSecondStart - 1

        Dim d1 As Integer = DevTime
        Dim d2 As Integer = DevTime2

        Try
            ' The duration string is left empty for a non-positive span or when the conversion
            ' throws.
            If IsNumeric(DevTime) And DevTime > 0 Then : DevTime1CrackDuration = Func.ConvertToTime(DevTime) : Else : DevTime1CrackDuration = "" : End If
        Catch
            DevTime1CrackDuration = ""
        End Try
        Try
            If IsNumeric(DevTime2) And DevTime2 > 0 Then : DevTime2CrackDuration = Func.ConvertToTime(DevTime2) : Else : DevTime2CrackDuration = "" : End If
        Catch
            DevTime2CrackDuration = ""
        End Try

        DevC1 = Math.Round(CDbl(Val(DevTime / numRows)) * 100, 2)

        DevC2 = Math.Round(CDbl(Val(DevTime2 / numRows)) * 100, 2)

        ' The same span arithmetic is applied to the comparison profile's crack rows and its own
        ' row count.
        DevTime = tmpFirstEndC - tmpFirstStartC - 1
        DevTime2 = tmpSecondEndC - tmpSecondStartC - 1
        DevCC1 = Math.Round(CDbl(Val(DevTime / numRowsC)) * 100, 2)
        DevCC2 = Math.Round(CDbl(Val(DevTime2 / numRowsC)) * 100, 2)
        ' Percentages for both profiles are always computed. CompareGraph only chooses whether the
        ' current-profile labels and report strings or the comparison labels are updated; the
        ' other set is left unchanged.
        If CompareGraph = False Then
            ' A percentage is shown only when it is strictly between 0 and 100; otherwise the
            ' labels show n/a and the report string is cleared.
            If DevC1 > 0 Then
                If DevC1 < 100 Then
                    lblDevTime1.Text = "Deviation: +" & DevC1 & "%"
                    lblDevCrack1.Text = DevC1 & "%" & vbTab & Func.ConvertToTime(d1)
                    DevC1Report = DevC1 & "%"
                Else
                    lblDevTime1.Text = "Deviation: n/a"
                    lblDevCrack1.Text = "0%"
                    DevC1Report = ""
                End If
            Else
                lblDevTime1.Text = "Deviation: n/a"
                lblDevCrack1.Text = "0%"
                DevC1Report = ""
            End If
        Else
            If DevCC1 > 0 Then
                If DevCC1 < 100 Then
                    lblDevTimeC1.Text = "Deviation: +" & DevCC1 & "%"
                Else
                    lblDevTimeC1.Text = "No deviations found"
                End If
            Else
                lblDevTimeC1.Text = "No deviations found"
            End If
        End If
        ' The difference is shown only if it is under 100 and differs from both inputs. When one
        ' side is 0 the difference equals the other side, so it is suppressed. For example, DevC1
        ' = 9.83 with DevCC1 = 0 gives "No deviations found" and DevCDiff1 = 0.
        Dim DiffCrack1 = Math.Round(Math.Abs(DevC1 - DevCC1), 2)
        If DiffCrack1 < 100 And Not DiffCrack1 = DevC1 And Not DiffCrack1 = DevCC1 Then
            lblDevTDiff1.Text = "Crack Duration Difference: " & Math.Abs(DiffCrack1) & "%"
            DevCDiff1 = DiffCrack1
        Else
            lblDevTDiff1.Text = "No deviations found"
            DevCDiff1 = 0
        End If

        ' The second crack follows the same branches as the first, writing the second-crack labels
        ' and DevC2Report.
        If CompareGraph = False Then
            If DevC2 > 0 Then
                If DevC2 < 100 Then
                    lblDevTime2.Text = "Deviation: +" & DevC2 & "%"
                    lblDevCrack2.Text = DevC2 & "%" & vbTab & Func.ConvertToTime(d2)
                    DevC2Report = DevC2 & "%"
                Else
                    lblDevTime2.Text = "Deviation: n/a"
                    lblDevCrack2.Text = "0%"
                    DevC2Report = ""
                End If
            Else
                lblDevTime2.Text = "Deviation: n/a"
                lblDevCrack2.Text = "0%"
                DevC2Report = ""
            End If
        Else
            If DevCC2 > 0 Then
                DevTime2 = (tmpSecondEnd - tmpSecondStart)
                If DevCC2 < 100 Then
                    lblDevTimeC2.Text = "Deviation: +" & DevCC2 & "%"
                Else
                    lblDevTimeC2.Text = "Insufficient profile data to perform this operation"
                End If
            Else
                lblDevTimeC2.Text = "Insufficient profile data to perform this operation"
            End If
        End If
        Dim DiffCrack2 = Math.Round(Math.Abs(DevC2 - DevCC2), 2)
        If DiffCrack2 < 100 And Not DiffCrack2 = DevC2 And Not DiffCrack2 = DevCC2 Then
            lblDevTDiff2.Text = "Crack Duration Difference: " & Math.Abs(DiffCrack2) & "%"
            DevCDiff2 = DiffCrack2
        Else
            lblDevTDiff2.Text = "No deviations found"
            DevCDiff2 = 0
        End If
    End Sub
    ''' <summary>
    ''' Measures from each crack's start to the last row and gives the result as a percentage of the
    ''' row count. Crack end positions are not read. Example: 600 rows with first crack starting at
    ''' row 400 gives DevTime 199 and DevR1 = Round(199/600*100, 2) = 33.17.
    ''' </summary>
    Public Sub DoDevTimesEndRoast(Optional CompareGraph As Boolean = False)
        Dim tmpFirstStart As Integer
        Dim tmpSecondStart As Integer
        Dim tmpSecondEnd As Integer
        Dim tmpFirstStartC As Integer
        Dim tmpSecondStartC As Integer
        Dim DevTime As Integer
        Dim numRows As Int32
        If Not Profdata.Tables.Count = 0 Then numRows = Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count
        Dim numRowsC As Int32
        If Not Comparedata.Tables.Count = 0 Then numRowsC = Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count '2010.11.9
        If Not numRows = 0 Then tmpFirstStart = Val(CrackStart(1, False, False)) : tmpSecondStart = Val(CrackStart(2, False, False))
        If Not numRowsC = 0 Then tmpFirstStartC = Val(CrackStart(1, False, True)) : tmpSecondStartC = Val(CrackStart(2, False, True))


        ' The span runs from the row after the crack start to the row before the row count; with
        ' no rows, every span becomes negative and is reported as n/a.
        DevTime = numRows - tmpFirstStart - 1
        Dim DevTime2 As Integer = numRows - tmpSecondStart - 1

        Dim d1 As Integer = DevTime
        Dim d2 As Integer = DevTime2

        Try
            If IsNumeric(DevTime) And DevTime > 0 Then : DevTime1RoastDuration = Func.ConvertToTime(DevTime) : Else : DevTime1RoastDuration = "" : End If
        Catch
            DevTime1RoastDuration = ""
        End Try
        Try
            If IsNumeric(DevTime2) And DevTime2 > 0 Then : DevTime2RoastDuration = Func.ConvertToTime(DevTime2) : Else : DevTime2RoastDuration = "" : End If
        Catch
            DevTime2RoastDuration = ""
        End Try


        DevR1 = Math.Round(CDbl(Val(DevTime / numRows)) * 100, 2)
        DevR2 = Math.Round(CDbl(Val(DevTime2 / numRows)) * 100, 2)
        ' The comparison spans use the comparison profile's own row count, so profiles of
        ' different lengths are compared as fractions of their own roast.
        DevTime = numRowsC - tmpFirstStartC - 1
        DevTime2 = (numRowsC - tmpSecondStartC - 1)


        DevRC1 = Math.Round(CDbl(Val(DevTime / numRowsC)) * 100, 2)
        DevRC2 = Math.Round(CDbl(Val(DevTime2 / numRowsC)) * 100, 2)


        ' As in the crack method, CompareGraph selects which label set changes, and report strings
        ' are written only for the current profile.
        If CompareGraph = False Then
            If DevR1 > 0 Then
                If DevR1 < 100 Then
                    lblDevCRoast1.Text = "Deviation: +" & DevR1 & "%"
                    lblDevRoast1.Text = DevR1 & "%" & vbTab & Func.ConvertToTime(d1)
                    DevR1Report = DevR1 & "%"
                Else
                    lblDevCRoast1.Text = "Deviation: n/a"
                    lblDevRoast1.Text = "0%"
                    DevR1Report = ""
                End If
            Else
                lblDevCRoast1.Text = "Deviation: n/a"
                lblDevRoast1.Text = "0%"
                DevR1Report = ""
            End If
        Else
            If DevRC1 > 0 Then
                If DevRC1 < 100 Then
                    lblDevCRoastComp1.Text = "Deviation: +" & DevRC1 & "%"
                Else
                    lblDevCRoastComp1.Text = "No deviations found"
                End If
            Else
                lblDevCRoastComp1.Text = "No deviations found"
            End If
        End If
        Dim DiffRoast1 = Math.Round(Math.Abs(DevR1 - DevRC1), 2)
        ' This difference test is not the same as the one used for cracks. The difference plus
        ' each input must stay under 100. Example: DevR1 = 33.17 and DevRC1 = 28.5 give 4.67, with
        ' sums 37.84 and 33.17, so it is shown.
        If DiffRoast1 < 100 And DiffRoast1 + DevR1 < 100 And DiffRoast1 + DevRC1 < 100 Then
            lblDevTDiffRoast1.Text = "Roast Duration Difference: " & Math.Abs(DiffRoast1) & "%"
            DevRDiff1 = DiffRoast1
        Else
            lblDevTDiffRoast1.Text = "No deviations found"
            DevRDiff1 = 0
        End If
        ' The second crack takes the same branches as the first, writing the second-crack roast
        ' labels and DevR2Report.
        If CompareGraph = False Then
            If DevR2 > 0 Then
                If DevR2 < 100 Then
                    lblDevCRoast2.Text = "Deviation: +" & DevR2 & "%"
                    lblDevRoast2.Text = DevR2 & "%" & vbTab & Func.ConvertToTime(d2)
                    DevR2Report = DevR2 & "%"
                Else
                    lblDevCRoast2.Text = "Deviation: n/a"
                    lblDevRoast2.Text = "0%"
                    DevR2Report = ""
                End If
            Else
                lblDevCRoast2.Text = "Deviation: n/a"
                lblDevRoast2.Text = "0%"
                DevR2Report = ""
            End If

        Else
            If DevRC2 > 0 Then
                DevTime2 = (tmpSecondEnd - tmpSecondStart)
                If DevRC2 < 100 Then
                    lblDevCRoastComp2.Text = "Deviation: +" & DevRC2 & "%"
                Else
                    lblDevCRoastComp2.Text = "Insufficient profile data to perform this operation"
                End If
            Else
                lblDevCRoastComp2.Text = "Insufficient profile data to perform this operation"
            End If

        End If
        Dim DiffRoast2 = Math.Round(Math.Abs(DevR2 - DevRC2), 2)
        If DiffRoast2 < 100 And DiffRoast2 + DevR2 < 100 And DiffRoast2 + DevRC2 < 100 Then
            lblDevTDiffRoast2.Text = "Roast Duration Difference: " & Math.Abs(DiffRoast2) & "%"
            DevRDiff2 = DiffRoast2
        Else
            lblDevTDiffRoast2.Text = "No deviations found"
            DevRDiff2 = 0
        End If
    End Sub
End Class
