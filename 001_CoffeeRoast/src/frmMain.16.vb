' Handles the main form's roast controls that send device commands (dump and load temperature,
' drum speed, emergency stop). It also loads and periodically re-checks the licence flags that
' gate premium features, and draws turn-point and note markers on the two charts, Graph and
' GraphP. Each device command is built as a string that starts with a four-letter code and ends
' with "@". That string is passed to ConfigTimeOut, and then SendData(CommandSent) is called.
' LoadModules sets proSweet, LabSweet and InventorySweet, which the drum speed, turn point and big
' view code read before acting. Notes are kept as one string in NoteStr and NoteStr1, written by
' Func.NotestoString and parsed back by loadNotesFromString.
Imports System.IO, System.Data.OleDb, System.Text, System.Threading
Imports CDat.CFunctions, System.Drawing.Printing
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Path of lasttime.dat beside the executable; tmr2nd_Tick passes it to
    ''' Validation.HasTimeBeenHacked on every tick.
    ''' </summary>
    Private sOtFnuw0go As String = Application.StartupPath & "\lasttime.dat"

    'Sweet Arxs

    Private Sub cmdDumpTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDumpTemp.Click
        ' Any exception in this handler is ignored and execution resumes at the next statement, so
        ' a failing step neither stops the dialog nor reaches the caller.
        On Error Resume Next
        Dim NewDumpTemp As New frmSetTemp
        NewDumpTemp.tbDumpTemp.Value = TargetDumpTemp
        NewDumpTemp.lblDumpTemp.Text = Func.Deg(NewDumpTemp.tbDumpTemp.Value, True, False, 2, False)

        NewDumpTemp.ShowDialog()
        ' On cancel the dialog is disposed and nothing is stored or sent.
        If NewDumpTemp.IsCancelled = True Then
            NewDumpTemp.Dispose()
            Exit Sub

        Else
            Dim tmp As Integer
            ' The value is read before Dispose because the trackbar belongs to the dialog being
            ' released.
            tmp = NewDumpTemp.tbDumpTemp.Value
            NewDumpTemp.Dispose()

            ' Without a connected device the chosen value is dropped rather than kept in
            ' TargetDumpTemp or ProfDumpTemp.
            If FoundDevice = True Then
                ' UseProfLoadTemp picks which variable receives the value, but both branches send
                ' the same PTMA command with the padded integer and the "@" terminator.
                If UseProfLoadTemp = False Then
                    TargetDumpTemp = tmp
                    Call ConfigTimeOut("PTMA" & Func.PadInteger(TargetDumpTemp) & "@")
                    SendData(CommandSent)
                Else
                    ProfDumpTemp = tmp
                    Call ConfigTimeOut("PTMA" & Func.PadInteger(ProfDumpTemp) & "@")
                    SendData(CommandSent)
                End If

            End If
        End If


    End Sub

    ''' <summary>
    ''' Copies the unit to the Func helper of this form and of five other forms so that all of them
    ''' format temperatures alike; call it whenever the unit changes. TUnit is untyped and is passed
    ''' through unchanged.
    ''' </summary>
    Public Sub SetAllTempValues(ByVal TUnit)
        Func.TempUnit = TUnit
        frmProfiles.Func.TempUnit = TUnit
        frmProfileAdvance.func.TempUnit = TUnit
        frmGraph.Func.TempUnit = TUnit
        frmRoasterProfiles.Func.TempUnit = TUnit
        frmProfFilter.Func.TempUnit = TUnit

    End Sub
    ''' <summary>
    ''' Succeeds only when Validation.LoadCredentials accepts the user and password against
    ''' Lve3SnsN.p2e in the startup folder; OfflineOnly is forwarded as is. On success the stored
    ''' user, password and three feature flags are copied from the Validation object. On a False
    ''' result or any exception all five are reset to empty or False, so a failed load never leaves
    ''' flags from an earlier call.
    ''' </summary>
    Public Function LoadModules(ByVal User As String, ByVal Pass As String, Optional ByVal OfflineOnly As Boolean = False) As Boolean
        Try
            Dim ValidateSerial As Validation
            ValidateSerial = New Validation()
            ValidateSerial.User = User
            ValidateSerial.Pass = Pass
            If ValidateSerial.LoadCredentials(User, Pass, Application.StartupPath & "\Lve3SnsN.p2e", OfflineOnly) Then
                m27FVBpslj = ValidateSerial.User
                ysMF4SItvB = ValidateSerial.Pass
                proSweet = ValidateSerial.proSweet
                LabSweet = ValidateSerial.LabSweet
                InventorySweet = ValidateSerial.InventorySweet
                Return True
            Else
                m27FVBpslj = ""
                ysMF4SItvB = ""
                proSweet = False
                LabSweet = False
                InventorySweet = False
                Return False
            End If
        Catch
            m27FVBpslj = ""
            ysMF4SItvB = ""
            proSweet = False
            LabSweet = False
            InventorySweet = False
            Return False
        End Try

    End Function

    ''' <summary>
    ''' proSweet is read after the modal dialog returns, so any change made while it was open
    ''' decides which features are shown.
    ''' </summary>
    Private Sub cmdMyAcount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMyAcount.Click
        frmCRAProfile.ShowDialog()
        If proSweet = True Then
            Call HideShowFeatures(True)
        Else
            Call HideShowFeatures(False)
        End If
        Call HideShowDrumSpeed()

    End Sub

    ''' <summary>
    ''' Runs only during a roast. Checking the option plots RunData column 16 against ProfileData
    ''' column 0 by shared row index, and ProfCompare column 17 against its column 0. Any error,
    ''' such as RunData having fewer rows, is skipped by On Error Resume Next. Points are appended
    ''' without clearing first.
    ''' </summary>
    Private Sub opDSpeed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opDSpeed.CheckedChanged
        On Error Resume Next
        If Roasting = False Then Exit Sub


        If opDSpeed.Checked = True Then
            For i As Integer = 0 To GraphData.Tables("ProfileData").Rows.Count - 1
                Dim Xval As String = GraphData.Tables("ProfileData").Rows(i).Item(0).ToString
                Dim yval As String = GraphData.Tables("RunData").Rows(i).Item(16).ToString
                GraphP.Series("DrumS").Points.AddXY(Xval, yval)
            Next
            For i As Integer = 0 To ProfCompare.Rows.Count - 1
                Dim Xval As String = ProfCompare.Rows(i).Item(0).ToString
                Dim yval As String = ProfCompare.Rows(i).Item(17).ToString
                GraphP.Series("CompareDrumS").Points.AddXY(Xval, yval)
            Next
        Else
            GraphP.Series("DrumS").Points.Clear()
            GraphP.Series("CompareDrumS").Points.Clear()
        End If

    End Sub

    ''' <summary>
    ''' Without proSweet the trackbar is disabled on its first scroll or value change; with it the
    ''' label shows the value as a percentage.
    ''' </summary>
    Private Sub tbDrumSpeed_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbDrumSpeed.Scroll, tbDrumSpeed.ValueChanged
        If proSweet = True Then
            lblRPM.Text = tbDrumSpeed.Value & "%"
        Else
            tbDrumSpeed.Enabled = False
        End If

    End Sub

    Private Sub tbDrumSpeed_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbDrumSpeed.MouseDown
        ' DrumEdit marks a drag in progress; tbDrumSpeed_MouseUp clears it only on the isPhantom
        ' path.
        DrumEdit = True
    End Sub

    ''' <summary>
    ''' Finds the lowest Y value in Graph's RoR series (or CompareRoR) and marks its X on both
    ''' charts. TurnPointVal starts at 1000 as a "not found" value and is an Integer, so each Y is
    ''' rounded when stored. Strict less-than keeps the first of equal minima. Example: points (0.5,
    ''' 20), (1.5, -3.4), (2, 5) give TurnPointVal -3 and TPIndex 1.5. An empty series, or one whose
    ''' values never drop below 1000, shows "----" and adds no marker.
    ''' </summary>
    Public Sub FindDynamicTurnPoint(Optional ByVal CompareVals As Boolean = False, Optional ByVal IsRoasting As Boolean = False)

        If proSweet = False Then Exit Sub
        Dim seriesIndex As Integer
        Dim TurnPointVal As Integer = 1000
        Dim TPIndex As Double = 0
        Dim RoRSer As String = "RoR"
        Dim TPSer As String = "TP"
        If CompareVals = True Then
            RoRSer = "CompareRoR"
            TPSer = "CompareTP"
        End If

        ' Old markers are cleared on both charts first, so repeated calls leave at most one
        ' turn-point marker per series.
        Graph.Series(TPSer).Points.Clear()
        GraphP.Series(TPSer).Points.Clear()
        ' An exception during the scan ends it silently, keeping the minimum found so far.
        Try
            For seriesIndex = 0 To Graph.Series(RoRSer).Points.Count - 1
                If Graph.Series(RoRSer).Points.Item(seriesIndex).YValues(0) < TurnPointVal Then
                    TurnPointVal = Graph.Series(RoRSer).Points.Item(seriesIndex).YValues(0)
                    TPIndex = Graph.Series(RoRSer).Points(seriesIndex).XValue
                End If
            Next seriesIndex
        Catch

        End Try

        ' The X value is multiplied by 60 before ConvertToTime, so a TPIndex of 1.5 becomes 90.
        Dim TurnPoint = Func.ConvertToTime(TPIndex * 60)

        If TurnPointVal <> 1000 Then
            lblTurnPoint.Text = TurnPoint

            ' The marker's Y is the top of the chart area's Y axis, and its X is set after Add to
            ' the turn-point position.
            Dim PointAdd = Graph.Series(TPSer).Points.Add(Graph.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum)
            PointAdd.XValue = TPIndex
            If CompareVals = False Then
                PointAdd.ToolTip = "Actual Turn Point = " & TurnPoint
            Else
                PointAdd.ToolTip = "Compare To Turn Point = " & TurnPoint
            End If
            Dim PointAddP = GraphP.Series(TPSer).Points.Add(GraphP.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum)
            PointAddP.XValue = TPIndex
            If CompareVals = False Then
                PointAddP.ToolTip = "Actual Turn Point = " & TurnPoint
            Else
                PointAddP.ToolTip = "Compare To Turn Point = " & TurnPoint
            End If
        Else
            lblTurnPoint.Text = "----"
        End If


    End Sub


    ''' <summary>
    ''' Opens the temperature dialog in load-temp mode, capped at AbMaxDrum and seeded from
    ''' CurrLoadTemp or ProfLoadTemp. The dialog's result is not read here, so the value sent
    ''' afterwards is whatever those variables hold once it closes, even after a cancel.
    ''' </summary>
    Private Sub cmdLoadTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLoadTemp.Click
        Dim NewDumpTemp As New frmSetTemp
        NewDumpTemp.tbDumpTemp.MaxValue = AbMaxDrum

        If UseProfLoadTemp = False Then
            NewDumpTemp.tbDumpTemp.Value = CType(CurrLoadTemp, Integer)
        Else
            NewDumpTemp.tbDumpTemp.Value = ProfLoadTemp
        End If
        NewDumpTemp.Loadtemp = True
        NewDumpTemp.lblDumpTemp.Text = Func.Deg(NewDumpTemp.tbDumpTemp.Value, True, False, 0, False)
        NewDumpTemp.lblTempType.Text = "Load Temp:"
        NewDumpTemp.lblNote.Text = "Target Bean Temp"
        NewDumpTemp.Text = "Set Load Temp"
        NewDumpTemp.ShowDialog()

        NewDumpTemp.Dispose()

        ' The load temperature is sent only during auto or manual preheat; rWXF93aR3n is set
        ' before the command goes out.
        If ChipState = ChipProp.AutoPreHeat Or ChipState = ChipProp.ManualPreHeat Then
            rWXF93aR3n = True
            If UseProfLoadTemp = False Then
                ConfigTimeOut("PLDT" & Func.PadInteger(CDbl(CurrLoadTemp)) & "@")
                SendData(CommandSent)
            Else
                ConfigTimeOut("PLDT" & Func.PadInteger(ProfLoadTemp) & "@")
                SendData(CommandSent)
            End If


        End If

    End Sub

    Private Sub chkNotes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Note adding works only during a manual roast; in any other state the box unchecks itself.
    ''' Checking adds a placeholder point at X = -1 at the top of the Y axis on both charts.
    ''' Unchecking saves Graph's notes into NoteStr and then removes the point at index 0 of that
    ''' series on both charts, which relies on the placeholder still being first.
    ''' </summary>
    Private Sub chkAddNote_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAddNote.CheckedChanged

        If ChipState = ChipProp.ManualRoast Then
            If chkAddNote.Checked = True Then

                Graph.Cursor = Cursors.IBeam

                Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18206)).Points.AddXY(-1, Graph.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum)
                GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18206)).Points.AddXY(-1, GraphP.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum)

            Else

                NoteStr = Func.NotestoString(Graph, False)
                Graph.Cursor = Cursors.Default
                Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18206)).Points.RemoveAt(0)
                GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18206)).Points.RemoveAt(0)

            End If
        Else
            chkAddNote.Checked = False

        End If

    End Sub

    ''' <summary>
    ''' Showing notes reloads NoteStr into the actual-notes series and NoteStr1 into the compare
    ''' series. Hiding them clears both series on both charts and blocks new notes.
    ''' </summary>
    Private Sub opNotes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opNotes.CheckedChanged
        If opNotes.Checked = True Then
            chkAddNote.Enabled = True
            loadNotesFromString(NoteStr, Graph, GraphP, False)
            loadNotesFromString(NoteStr1, Graph, GraphP, True)
        Else
            chkAddNote.Enabled = False
            Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.Clear()
            Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18080)).Points.Clear()
            GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.Clear()
            GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18080)).Points.Clear()
        End If


    End Sub

    ''' <summary>
    ''' Parses a "~"-separated note string. The first and last pieces are skipped, so the string
    ''' must start and end with "~". Each entry between them holds an X value and text separated by
    ''' "|". Example: "~1.5|First crack~3|Drop~" splits into "", "1.5|First crack", "3|Drop", "" and
    ''' adds points at X 1.5 and 3. The target series is cleared first, and nothing happens when
    ''' ToGraph has no name.
    ''' </summary>
    Public Sub loadNotesFromString(ByVal NoteString As String, ByVal ToGraph As System.Windows.Forms.DataVisualization.Charting.Chart, ByVal ToGraphPcent As System.Windows.Forms.DataVisualization.Charting.Chart, Optional ByVal CompareNotes As Boolean = False)
        If ToGraph.Name <> "" Then

            If CompareNotes = False Then
                ToGraph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.Clear()
                ToGraphPcent.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.Clear()
            Else
                ToGraph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18080)).Points.Clear()
                ToGraphPcent.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18080)).Points.Clear()
            End If

            Dim StrArr As String() = Split(NoteString, "~", , CompareMethod.Binary)
            For i As Integer = 1 To StrArr.Count - 2
                Dim StrArr1 As String()
                StrArr1 = Split(StrArr(i), "|", , CompareMethod.Binary)
                Dim Point As New System.Windows.Forms.DataVisualization.Charting.DataPoint
                Point.XValue = CDbl(StrArr1(0))
                ' The Y value comes from the form's Graph field rather than ToGraph, so every note
                ' sits at Graph's axis maximum.
                Point.YValues(0) = Graph.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum
                ' A visible label is set only while notes are shown; the tooltip is always set.
                ' "Â" in the text is shown as ">>".
                If opNotes.Checked = True Then
                    Point.Label = Replace(StrArr1(1), "Â", ">>")
                End If
                Point.ToolTip = Replace(StrArr1(1), "Â", ">>")
                If CompareNotes = False Then
                    ToGraph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.Add(Point)
                    ToGraphPcent.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.Add(Point)
                Else
                    ToGraph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18080)).Points.Add(Point)
                    ToGraphPcent.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18080)).Points.Add(Point)
                End If
            Next
        End If

    End Sub


    ''' <summary>
    ''' During auto preheat or auto run, the user must confirm switching to manual. Yes sends PRSE0
    ''' and waits 500 ms before any drum command; No leaves without sending the new speed. The DRPM
    ''' command is sent only when isPhantom is set.
    ''' </summary>
    Private Sub tbDrumSpeed_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbDrumSpeed.MouseUp
        If Currstate = ChipProp.AutoPreHeat Or Currstate = ChipProp.AutoRun Then
            If MsgBox("Drum speed changed - Setting to manual", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Manual Adjustment") = MsgBoxResult.Yes Then
                AutoTomanual = True
                CurrProfile = CurrAutoProf
                ConfigTimeOut("PRSE0@")
                SendData(CommandSent)
                Thread.Sleep(500)
            Else
                Exit Sub
            End If
        End If

        If isPhantom Then
            Call ConfigTimeOut("DRPM" & Func.PadInteger(tbDrumSpeed.Value) & "@")
            SendData(CommandSent)
            DrumEdit = False
        End If

    End Sub

    ''' <summary>
    ''' Without proSweet the big view stays closed and the user is offered the shop page in the
    ''' default browser.
    ''' </summary>
    Private Sub cmdBigView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBigView.Click
        If proSweet = True Then
            frmBigView.Show()
        Else
            If MsgBox("Sweet ARXS Gui Required- Go to www.shop.example for pricing?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Sweet ARXS Gui") = MsgBoxResult.Yes Then
                Process.Start("https://store.example/private/")
            End If
        End If

    End Sub

    ''' <summary>
    ''' The MouseDown and MouseUp handlers toggle the border to give the image button a pressed
    ''' look.
    ''' </summary>
    Private Sub cmdBigView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmdBigView.MouseDown
        cmdBigView.BorderStyle = BorderStyle.Fixed3D
    End Sub

    Private Sub cmdBigView_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmdBigView.MouseUp
        cmdBigView.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' On each tick, if HasTimeBeenHacked reports True for lasttime.dat, the three feature flags
    ''' are cleared and the credential file is deleted. A failed delete is retried once, and a
    ''' second failure is ignored. LoadModules then reloads offline on every tick anyway, so the
    ''' flags finally shown come from its result.
    ''' </summary>
    Private Sub tmr2nd_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Dim ProSweetT As New Validation
        If ProSweetT.HasTimeBeenHacked(sOtFnuw0go) = True Then
            proSweet = False
            InventorySweet = False
            LabSweet = False
            Try
                Application.DoEvents()
                System.IO.File.Delete(Application.StartupPath & "\Lve3SnsN.p2e")

            Catch ex As Exception
                Try
                    System.IO.File.Delete(Application.StartupPath & "\Lve3SnsN.p2e")
                Catch
                End Try


            End Try
        End If
        LoadModules("", "", True)
        HideShowFeatures(proSweet)
    End Sub

    ''' <summary>
    ''' This and the other lock handlers show the same purchase prompt and open the shop page only
    ''' on Yes.
    ''' </summary>
    Private Sub lockRoR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lockRoR.Click
        If MsgBox("Sweet ARXS Gui Required- Go to www.shop.example for pricing?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Sweet ARXS Gui") = MsgBoxResult.Yes Then
            Process.Start("https://store.example/private/")
        End If

    End Sub

    Private Sub lockTP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lockTP.Click
        If MsgBox("Sweet ARXS Gui Required- Go to www.shop.example for pricing?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Sweet ARXS Gui") = MsgBoxResult.Yes Then
            Process.Start("https://store.example/private/")
        End If

    End Sub

    Private Sub lockbigview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lockbigview.Click
        If MsgBox("Sweet ARXS Gui Required- Go to www.shop.example for pricing?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Sweet ARXS Gui") = MsgBoxResult.Yes Then
            Process.Start("https://store.example/private/")
        End If

    End Sub

    Private Sub lock1st_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lock1st.Click
        If MsgBox("Sweet ARXS Gui Required- Go to www.shop.example for pricing?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Sweet ARXS Gui") = MsgBoxResult.Yes Then
            Process.Start("https://store.example/private/")
        End If

    End Sub

    ''' <summary>
    ''' With a device connected, sends PTST and then shows the E-stop dialog modally at a fixed
    ''' size; otherwise does nothing.
    ''' </summary>
    Private Sub cmdEstop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEstop.Click

        If FoundDevice Then
            ConfigTimeOut("PTST@")
            SendData(CommandSent)

            frmEStop.Size = New Point(391, 481)
            frmEStop.cmdStart.Text = "E-Stop Profile"
            frmEStop.ShowDialog()


        End If

    End Sub

    Private Sub lockDspeed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lockDspeed.Click
        If MsgBox("Sweet ARXS Gui Required- Go to www.shop.example for pricing?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Sweet ARXS Gui") = MsgBoxResult.Yes Then
            Process.Start("https://store.example/private/")
        End If

    End Sub


End Class
