' Lets the user score a cup on ten trackbars, shown as a ten-point chart with a running total, and
' shows roast colour readings imported from a text file. Each trackbar handler writes its value
' into the matching chart point and re-totals. LoadGraph needs an empty series, and ClearGraph
' empties it again when the form closes. LoadColorData parses the colour text into labels, a
' 24-bin chart and an optional image, and keeps the parsed text in AgtronData. Update1 copies
' scores, notes, colour text, grid data and extra numbers onto frmProfiles, then closes the form.
Imports System.IO

Public Class frmCupProfile
    ''' <summary>
    ''' Replaced by frmMain.AppS in GenNames, so this new instance serves only until the form loads.
    ''' </summary>
    Dim set1 As New CSet.CSettings
    ''' <summary>
    ''' Colour text as LoadColorData stores it, with line breaks turned into ":". ResetValues
    ''' empties it, and Update1 passes it on to frmProfiles.
    ''' </summary>
    Public AgtronData As String = ""
    ''' <summary>
    ''' This form owns the bitmap. LoadColorData disposes the previous one whenever it replaces or
    ''' clears it.
    ''' </summary>
    Public Imgval As Bitmap
    ''' <summary>
    ''' Divisor for the loss figures in numEndWeight_ValueChanged. A zero here makes those figures
    ''' fail silently.
    ''' </summary>
    Public BatchSize As Double = 1.0

    ''' <summary>
    ''' Trackbar n drives chart point n-1, so these handlers need the ten points that LoadGraph
    ''' adds. Without them, Points(i) fails.
    ''' </summary>
    Private Sub tb1_Scroll(sender As Object, e As EventArgs) Handles tb1.Scroll
        lbl1.Text = tb1.Value.ToString()
        CupGraph.Series("Series1").Points(0).YValues(0) = tb1.Value
        DoCupTotal()
        ' Writing into the YValues array does not tell the chart anything changed, so the repaint
        ' is requested explicitly.
        CupGraph.Invalidate()
    End Sub

    Private Sub tb2_Scroll(sender As Object, e As EventArgs) Handles tb2.Scroll
        lbl2.Text = tb2.Value.ToString()
        CupGraph.Series("Series1").Points(1).YValues(0) = tb2.Value
        DoCupTotal()
        CupGraph.Invalidate()
    End Sub

    Private Sub tb3_Scroll(sender As Object, e As EventArgs) Handles tb3.Scroll
        lbl3.Text = tb3.Value
        CupGraph.Series("Series1").Points(2).YValues(0) = tb3.Value
        DoCupTotal()
        CupGraph.Invalidate()
    End Sub

    Private Sub tb4_Scroll(sender As Object, e As EventArgs) Handles tb4.Scroll
        lbl4.Text = tb4.Value.ToString()
        CupGraph.Series("Series1").Points(3).YValues(0) = tb4.Value
        DoCupTotal()
        CupGraph.Invalidate()
    End Sub
    Private Sub tb5_Scroll(sender As Object, e As EventArgs) Handles tb5.Scroll
        lbl5.Text = tb5.Value.ToString()
        CupGraph.Series("Series1").Points(4).YValues(0) = tb5.Value
        DoCupTotal()
        CupGraph.Invalidate()
    End Sub

    Private Sub tb6_Scroll(sender As Object, e As EventArgs) Handles tb6.Scroll
        lbl6.Text = tb6.Value.ToString()
        CupGraph.Series("Series1").Points(5).YValues(0) = tb6.Value
        DoCupTotal()
        CupGraph.Invalidate()
    End Sub

    Private Sub tb7_Scroll(sender As Object, e As EventArgs) Handles tb7.Scroll
        lbl7.Text = tb7.Value.ToString()
        CupGraph.Series("Series1").Points(6).YValues(0) = tb7.Value
        DoCupTotal()
        CupGraph.Invalidate()
    End Sub

    Private Sub tb8_Scroll(sender As Object, e As EventArgs) Handles tb8.Scroll
        lbl8.Text = tb8.Value.ToString()
        CupGraph.Series("Series1").Points(7).YValues(0) = tb8.Value
        DoCupTotal()
        CupGraph.Invalidate()
    End Sub

    Private Sub tb9_Scroll(sender As Object, e As EventArgs) Handles tb9.Scroll
        lbl9.Text = tb9.Value.ToString()
        CupGraph.Series("Series1").Points(8).YValues(0) = tb9.Value
        DoCupTotal()
        CupGraph.Invalidate()
    End Sub

    Private Sub tb10_Scroll(sender As Object, e As EventArgs) Handles tb10.Scroll
        lbl10.Text = tb10.Value.ToString()
        CupGraph.Series("Series1").Points(9).YValues(0) = tb10.Value
        DoCupTotal()
        CupGraph.Invalidate()
    End Sub

    ''' <summary>
    ''' Sums the ten chart points, not the trackbars, so the chart and the title always agree. For
    ''' example, ten scores of 8 give "Total Score: 80".
    ''' </summary>
    Public Sub DoCupTotal()
        Dim Ttotal As Integer = 0
        Dim Cnt1 As Integer = 0
        For Cnt1 = 0 To 9
            Ttotal += CupGraph.Series("Series1").Points(Cnt1).YValues(0)
        Next Cnt1
        CupGraph.Titles("Title1").Text = "Total Score: " & Ttotal.ToString
    End Sub

    ''' <summary>
    ''' Appends ten points, labelled from the desc labels, and then fills them by index. It assumes
    ''' the series starts empty: any points left over would take indices 0-9 and push the new ones
    ''' past the end. Labels are only correct if GenNames has already run.
    ''' </summary>
    Public Sub LoadGraph()
        CupGraph.Series("Series1").Points.Add(New Double(0) {}).Label = Replace(desc1.Text, ":", "")
        CupGraph.Series("Series1").Points.Add(New Double(0) {}).Label = Replace(desc2.Text, ":", "")
        CupGraph.Series("Series1").Points.Add(New Double(0) {}).Label = Replace(desc3.Text, ":", "")
        CupGraph.Series("Series1").Points.Add(New Double(0) {}).Label = Replace(desc4.Text, ":", "")
        CupGraph.Series("Series1").Points.Add(New Double(0) {}).Label = Replace(desc5.Text, ":", "")
        CupGraph.Series("Series1").Points.Add(New Double(0) {}).Label = Replace(desc6.Text, ":", "")
        CupGraph.Series("Series1").Points.Add(New Double(0) {}).Label = Replace(desc7.Text, ":", "")
        CupGraph.Series("Series1").Points.Add(New Double(0) {}).Label = Replace(desc8.Text, ":", "")
        CupGraph.Series("Series1").Points.Add(New Double(0) {}).Label = Replace(desc9.Text, ":", "")
        CupGraph.Series("Series1").Points.Add(New Double(0) {}).Label = Replace(desc10.Text, ":", "")

        CupGraph.Series("Series1").Points(0).YValues(0) = tb1.Value
        CupGraph.Series("Series1").Points(1).YValues(0) = tb2.Value
        CupGraph.Series("Series1").Points(2).YValues(0) = tb3.Value
        CupGraph.Series("Series1").Points(3).YValues(0) = tb4.Value
        CupGraph.Series("Series1").Points(4).YValues(0) = tb5.Value
        CupGraph.Series("Series1").Points(5).YValues(0) = tb6.Value
        CupGraph.Series("Series1").Points(6).YValues(0) = tb7.Value
        CupGraph.Series("Series1").Points(7).YValues(0) = tb8.Value
        CupGraph.Series("Series1").Points(8).YValues(0) = tb9.Value
        CupGraph.Series("Series1").Points(9).YValues(0) = tb10.Value
        DoCupTotal()
    End Sub
    Public Sub ClearGraph()
        ' Leaves the series empty so that a later LoadGraph starts from index 0 again.
        CupGraph.Series("Series1").Points.Clear()
    End Sub
    Private Sub cmdUpdate_Click(sender As Object, e As EventArgs) Handles cmdUpdate.Click
        Update1()
    End Sub
    ''' <summary>
    ''' Writes each trackbar into its CupDetails field and then closes the form. Both update buttons
    ''' route through here, so both save the same way.
    ''' </summary>
    Private Sub Update1()
        frmProfiles.CupDetails.Acidity = tb1.Value
        frmProfiles.CupDetails.AfterTaste = tb2.Value
        frmProfiles.CupDetails.CleanCup = tb3.Value
        frmProfiles.CupDetails.Head = tb4.Value
        frmProfiles.CupDetails.Fragrance = tb5.Value
        frmProfiles.CupDetails.Sweetness = tb6.Value
        frmProfiles.CupDetails.Aroma = tb7.Value
        frmProfiles.CupDetails.Balance = tb8.Value
        frmProfiles.CupDetails.Body = tb9.Value
        frmProfiles.CupDetails.Flavour = tb10.Value
        ' Line breaks become ChrW(21) so the notes fit on one line.
        frmProfiles.CupDetails.CupNotes = Replace(txtNotes.Text, vbCrLf, ChrW(21))
        frmProfiles.AgtronData = AgtronData
        ' Hands over the grid's DataSource object itself, not a copy made here.
        frmProfiles.ProfileCupData = DG1.DataSource

        ' Fixed order of end weight, loss %, loss kg, colour and cup score, joined by ChrW(21). Numbers
        ' use the current culture's decimal separator.
        frmProfiles.ExtraDataStr = numEndWeight.Value.ToString & ChrW(21) & numLossPcent.Value.ToString & ChrW(21) & numLossKg.Value.ToString & ChrW(21) & numColor.Value.ToString & ChrW(21) & numCupScore.Value.ToString
        Me.Close()
    End Sub

    Private Sub frmCupProfile_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Re-enables frmProfiles only while it is still showing.
        If frmProfiles.Visible = True Then frmProfiles.Enabled = True
        ClearGraph()
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub frmCupProfile_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GenNames()
        Application.DoEvents()
        ' The proSweet flag decides whether the blend-origins panel is usable. When the flag is
        ' off, the lock icon and its label are shown.
        If frmMain.proSweet = True Then
            lockBlendOrigins.Visible = False
            lblBlendOrigins.Visible = False
            PnlBlendOrigins.Enabled = True
        Else
            lockBlendOrigins.Visible = True
            lblBlendOrigins.Visible = True
            PnlBlendOrigins.Enabled = False
        End If
    End Sub
    Public Sub GenNames()
        ' The names that Settings saves in the main window's settings.
        set1 = frmMain.AppS
        FillNames1(set1.CupProperties)
    End Sub
    ''' <summary>
    ''' Needs at least ten ","-separated names. On a shorter list the first missing index ends the
    ''' Try, and the remaining labels keep their designer text.
    ''' </summary>
    Private Sub FillNames1(Data As String)
        Try
            Dim Str() As String = Split(Data, ",")
            desc1.Text = Replace(Str(0), ":", "")
            desc2.Text = Replace(Str(1), ":", "")
            desc3.Text = Replace(Str(2), ":", "")
            desc4.Text = Replace(Str(3), ":", "")
            desc5.Text = Replace(Str(4), ":", "")
            desc6.Text = Replace(Str(5), ":", "")
            desc7.Text = Replace(Str(6), ":", "")
            desc8.Text = Replace(Str(7), ":", "")
            desc9.Text = Replace(Str(8), ":", "")
            desc10.Text = Replace(Str(9), ":", "")
        Catch
        End Try
    End Sub

    Private Sub cmdClose2_Click(sender As Object, e As EventArgs) Handles cmdClose2.Click
        Me.Close()
    End Sub

    Private Sub cmdUpdate2_Click(sender As Object, e As EventArgs) Handles cmdUpdate2.Click
        Update1()
    End Sub

    Private Sub cmdClear_Click(sender As Object, e As EventArgs) Handles cmdClear.Click
        If MsgBox("Are you sure you want to clear the data", vbYesNo + vbQuestion, "Clear") = vbYes Then
            ResetValues()
        End If
    End Sub
    Public Sub ResetValues()
        lblResult.Text = "____"
        lblAgtron.Text = "___"
        lblAvg.Text = "___"
        lblMode.Text = "___"
        lblSD.Text = "___"
        cmdViewRoastImage.Visible = False
        AgtronData = ""
        ' Zeroes all 24 bins, the same count LoadColorData fills. Imgval itself is left as it is.
        For cnt As Integer = 0 To 23
            Me.ColorGraph.Series("Series1").Points(cnt).YValues(0) = 0
        Next

    End Sub

    Private Sub cmdImport_Click(sender As Object, e As EventArgs) Handles cmdImport.Click
        Try
            ' A cancelled dialog leaves the current data untouched. An error from reading or
            ' parsing lands in the Catch below.
            If OpFile.ShowDialog() <> DialogResult.OK Then Exit Sub
            If OpFile.FileName = ("") = False Then
                Dim objStreamReader As StreamReader = New StreamReader(OpFile.FileName)
                Dim DString As String = objStreamReader.ReadToEnd()
                objStreamReader.Dispose()
                LoadColorData(DString)
            End If

        Catch
            MsgBox("There was an issue Loading the File" & vbNewLine & "Roast data should be in the format of Cup&Agtron&Graph as inserted in the Clipboard", MsgBoxStyle.Exclamation, "Import Error")
        End Try
    End Sub
    Public Sub LoadColorData(DString As String)
        Dim Cnt As Integer
        ' Empty input clears the display instead of parsing.
        If DString = "" Then ResetValues() : Exit Sub
        ' Line breaks become ":" and the text is then split on ":". Part 0 holds up to 5 "|"
        ' fields, of which Agtron, average, mode and SD are read. Part 1 holds the 24 bin values,
        ' and part 2 is optional base64 image data.
        Dim NewStr As String = Replace(DString, vbNewLine, ":")
        Dim ocol() As String = Split(NewStr, ":")
        Dim Col1() As String = Split(ocol(0), "|", 5)
        Dim Col2() As String = Split(ocol(1), "|", 24)
        If ocol(2) <> "" Then
            Dim oldImg As Bitmap = Imgval
            ' The image is copied into a new Bitmap so it no longer depends on the stream that
            ' decoded it. The old bitmap is disposed only after the new one exists.
            Using srcImg As Bitmap = ByteArrayToImage(ocol(2))
                Imgval = New Bitmap(srcImg)
            End Using
            If oldImg IsNot Nothing Then oldImg.Dispose()
            cmdViewRoastImage.Visible = True
        Else
            If Imgval IsNot Nothing Then Imgval.Dispose()
            Imgval = Nothing
            cmdViewRoastImage.Visible = False
        End If
        ' If parsing fails partway, labels set up to that point keep their new values, while
        ' AgtronData below still holds the earlier text.
        lblResult.Text = GetAgtronResult(Col1(0))
        lblAgtron.Text = Math.Round(CDbl(Col1(0)), 2)
        lblAvg.Text = Math.Round(CDbl(Col1(1)), 2)
        lblMode.Text = Math.Round(CDbl(Col1(2)), 2)
        lblSD.Text = Math.Round(CDbl(Col1(3)), 2)

        ' Each bin string is converted to Integer as it is read. The Y axis is set to the largest
        ' bin plus 10, so bins peaking at 42 give a maximum of 52.
        Dim MaxVal As Integer = Integer.MinValue
        For Each i As Integer In Col2
            MaxVal = Math.Max(MaxVal, i)
        Next
        Me.ColorGraph.ChartAreas("ChartArea2").AxisY.Maximum = MaxVal + 10

        ' Needs at least 24 "|" fields, or Col2(Cnt) goes out of range.
        For Cnt = 0 To 23
            Me.ColorGraph.Series("Series1").Points(Cnt).YValues(0) = Col2(Cnt)
        Next
        ' Set last, so only a fully parsed import replaces the stored text.
        AgtronData = NewStr
    End Sub
    Private Function ByteArrayToImage(ByVal data As Object) As Bitmap
        Try

            ' The data must be base64. Bad text or bad image bytes throw, and the error is
            ' rethrown below carrying only its message.
            Dim shotData As New MemoryStream(Convert.FromBase64String(data))
            ByteArrayToImage = New Bitmap(shotData)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Bands are tested from high to low, each with an inclusive lower bound, so the first match
    ''' wins. For example, 85.3 falls in 83–87 and gives "Heavy Cinnamon". Exactly 23 matches the
    ''' 23–27 band before the "&lt;= 23" test.
    ''' </summary>
    Public Function GetAgtronResult(ByVal AgVal As Double) As String

        Dim AgResult As String = ""
        If AgVal >= 97 Then
            AgResult = "Gourmet"
        ElseIf AgVal >= 93 And AgVal < 97 Then
            AgResult = "Exceptional"
        ElseIf AgVal >= 90 And AgVal < 93 Then
            AgResult = "Exceptional"
        ElseIf AgVal >= 87 And AgVal < 90 Then
            AgResult = "Cinnamon"
        ElseIf AgVal >= 83 And AgVal < 87 Then
            AgResult = "Heavy Cinnamon"
        ElseIf AgVal >= 80 And AgVal < 83 Then
            AgResult = "Excellent"
        ElseIf AgVal >= 77 And AgVal < 80 Then
            AgResult = "Carbon City"
        ElseIf AgVal >= 73 And AgVal < 77 Then
            AgResult = "Very Good"
        ElseIf AgVal >= 70 And AgVal < 73 Then
            AgResult = "Light French"
        ElseIf AgVal >= 67 And AgVal < 70 Then
            AgResult = "" & ChrW(189) & ""
        ElseIf AgVal >= 63 And AgVal < 67 Then
            AgResult = "Gourmet/Good"
        ElseIf AgVal >= 60 And AgVal < 63 Then
            AgResult = "" & ChrW(8531) & ""
        ElseIf AgVal >= 57 And AgVal < 60 Then
            AgResult = "Full French++"
        ElseIf AgVal >= 53 And AgVal < 57 Then
            AgResult = "Light Italian"
        ElseIf AgVal >= 50 And AgVal < 53 Then
            AgResult = "Italian"
        ElseIf AgVal >= 47 And AgVal < 50 Then
            AgResult = "Below Average"
        ElseIf AgVal >= 43 And AgVal < 47 Then
            AgResult = "Under Average"
        ElseIf AgVal >= 40 And AgVal < 43 Then
            AgResult = "Poor"
        ElseIf AgVal >= 47 And AgVal < 50 Then
            AgResult = "Below Average"
        ElseIf AgVal >= 43 And AgVal < 47 Then
            AgResult = "Under Average"
        ElseIf AgVal >= 40 And AgVal < 43 Then
            AgResult = "Poor"
        ElseIf AgVal >= 37 And AgVal < 40 Then
            AgResult = "Light Roma"
        ElseIf AgVal >= 33 And AgVal < 37 Then
            AgResult = "Roma"
        ElseIf AgVal >= 30 And AgVal < 33 Then
            AgResult = "Roma+"
        ElseIf AgVal >= 27 And AgVal < 30 Then
            AgResult = "Full Roma"
        ElseIf AgVal >= 23 And AgVal < 27 Then
            AgResult = "Full Roma+"
        ElseIf AgVal <= 23 Then
            AgResult = "Full Roma++"
        Else
            ' Reached only when every comparison fails, for example on NaN.
            AgResult = "Under Investigation"
        End If

        Return AgResult

    End Function

    Private Sub cmdViewRoastImage_Click(sender As Object, e As EventArgs) Handles cmdViewRoastImage.Click
        ' The roast image form shows this form's bitmap itself, not a copy.
        frmRoastImage.PBRoast.Image = Imgval
        frmRoastImage.ShowDialog()
    End Sub
    Private Sub numEndWeight_ValueChanged(sender As Object, e As EventArgs) Handles numEndWeight.ValueChanged
        Try
            ' Loss % = 100 − end ÷ batch × 100, and loss kg = batch − end. With a batch of 1.0 and
            ' an end weight of 0.85, that gives 15 and 0.15. A value outside a control's range, or
            ' one caused by a zero batch, is silently dropped by the empty Catch.
            numLossPcent.Value = 100 - ((Convert.ToDouble(numEndWeight.Value) / BatchSize) * 100)
            numLossKg.Value = BatchSize - (Convert.ToDouble(numEndWeight.Value))
        Catch
        End Try
    End Sub
End Class
