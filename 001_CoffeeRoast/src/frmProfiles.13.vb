' Shows a roast profile's readings on two charts and lets the user edit it, from crack timings and
' note markers to gas, fan and drum speed values, and send it to or fetch it from the roaster.
' CrackStart and CrackEnd both scan the flag columns of the readings table, with times taken from
' table 1. CrackEnd also records each crack's bounds in the form's seconds fields. The
' double-click handler drives three separate edits on the charts: cutting the profile at a chosen
' time, adding or changing a note, and copying the visual gas and fan values back into Profdata.
' Device transfers set ProfileXfer and frmMain's state before any data is sent.
Imports System.Windows.Forms.DataVisualization.Charting

Partial Class frmProfiles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Start and end of each crack in seconds, written only by CrackEnd as it scans, so they hold
    ''' whatever the last CrackEnd call for that crack number found.
    ''' </summary>
    Private Crack1StartSeconds As Integer
    Private Crack1EndSeconds As Integer
    Private Crack2StartSeconds As Integer
    Private Crack2EndSeconds As Integer
    ''' <summary>
    ''' The table of readings: bean temperature first, the crack flags in columns 6 and 7.
    ''' </summary>
    Private ReadOnly ProfTable As String = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)

    Public Function CrackStart(ByVal CrackNo As Integer, Optional ByVal RetStr As Boolean = True, Optional ByVal CompareGraph As Boolean = False) As String
        Dim p As Integer
        ' Crack 1 maps to flag column 6 and crack 2 to column 7; any other CrackNo leaves p at 0,
        ' so column 0 is tested instead.
        If CrackNo = 1 Then p = 6
        If CrackNo = 2 Then p = 7

        Dim ProfileCallTime As String
        Dim TimeInSeconds As String
        Dim NewProfdata As DataSet = Profdata
        ' With CompareGraph set, the comparison profile is scanned instead of the current one.
        If CompareGraph = True Then
            NewProfdata = Comparedata
        End If

        ' Stops at the first row whose flag is above zero. The string result is column 0 of that
        ' row passed through Func.Deg, then a tab, then the row's time from table 1 scaled by 60
        ' and formatted.
        For i As Integer = 0 To NewProfdata.Tables(ProfTable).Rows.Count - 1
            If CInt(NewProfdata.Tables(ProfTable).Rows(i)(p)) > 0 Then
                ProfileCallTime = Func.ConvertToTime((NewProfdata.Tables(1).Rows(i)(0) * 60))
                TimeInSeconds = Func.Deg(NewProfdata.Tables(ProfTable).Rows(i)(0), True, False, 0, False)
                If RetStr = True Then
                    CrackStart = TimeInSeconds & vbTab & ProfileCallTime
                Else
                    ' The numeric result is one less than the matching row index, so a flag first
                    ' set at row 12 returns "11".
                    CrackStart = i - 1
                End If
                Exit Function
            End If
        Next
        NewProfdata.Dispose()

        ' When no row is flagged, the result is an empty string in a restricted window and "N/A"
        ' otherwise.
        If IsRestrictedWindow = True Then
            CrackStart = ""
        Else
            CrackStart = "N/A"
        End If
    End Function

    Public Function CrackEnd(ByVal CrackNo As Integer, Optional ByVal RetStr As Boolean = True, Optional ByVal CompareGraph As Boolean = False) As String
        Dim p As Integer
        If CrackNo = 1 Then p = 6
        If CrackNo = 2 Then p = 7
        ' The crack starts at the first flagged row and ends at the first unflagged row after it.
        ' For flags 0,0,1,1,0 the start is row 2 and the end is row 4.
        Dim FoundCrackStart As Boolean = False
        Dim ProfileCallTime As String
        Dim TimeReturn As String

        Dim NewProfdata As DataSet = Profdata
        If CompareGraph = True Then
            NewProfdata = Comparedata
        End If

        For i As Integer = 0 To NewProfdata.Tables(ProfTable).Rows.Count - 1
            If CInt(NewProfdata.Tables(ProfTable).Rows(i)(p)) > 0 Then
                If FoundCrackStart = False Then
                    FoundCrackStart = True
                    If CrackNo = 1 Then
                        ' Table 1 column 0 times 60 is stored as the start in seconds. Only the
                        ' first flagged row sets it.
                        Crack1StartSeconds = NewProfdata.Tables(1).Rows(i)(0) * 60
                    End If
                    If CrackNo = 2 Then
                        Crack2StartSeconds = NewProfdata.Tables(1).Rows(i)(0) * 60
                    End If
                End If
            Else
                If FoundCrackStart = True Then
                    If CrackNo = 1 Then
                        Crack1EndSeconds = NewProfdata.Tables(1).Rows(i)(0) * 60
                    End If
                    If CrackNo = 2 Then
                        Crack2EndSeconds = NewProfdata.Tables(1).Rows(i)(0) * 60
                    End If
                    ProfileCallTime = Func.ConvertToTime(NewProfdata.Tables(1).Rows(i)(0) * 60)
                    TimeReturn = Func.Deg(NewProfdata.Tables(ProfTable).Rows(i)(0), True, False, 0, False)
                    If RetStr = True Then
                        CrackEnd = TimeReturn & vbTab & ProfileCallTime
                    Else
                        ' Unlike CrackStart, the end index is returned as it stands, not minus
                        ' one.
                        CrackEnd = i.ToString
                    End If
                    Exit Function
                End If
            End If
        Next

        ' No flagged row at all gives "" when a string is asked for and "N/A" for the index form.
        If FoundCrackStart = False Then
            If RetStr = True Then
                CrackEnd = ""
            Else
                CrackEnd = "N/A"
            End If
        Else
            ' The flags ran to the last row, so that row is the crack end. The index form returns
            ' the row count, one past the last index, so 50 rows returns "50".
            If CrackNo = 1 Then
                Crack1EndSeconds = NewProfdata.Tables(1).Rows(NewProfdata.Tables(1).Rows.Count - 1)(0) * 60
            End If
            If CrackNo = 2 Then
                Crack2EndSeconds = NewProfdata.Tables(1).Rows(NewProfdata.Tables(1).Rows.Count - 1)(0) * 60
            End If
            Dim size As Integer = NewProfdata.Tables(ProfTable).Rows.Count
            ProfileCallTime = Func.ConvertToTime(NewProfdata.Tables(1).Rows(NewProfdata.Tables(1).Rows.Count - 1)(0) * 60)
            TimeReturn = Func.Deg(NewProfdata.Tables(ProfTable).Rows(NewProfdata.Tables(1).Rows.Count - 1)(0), True, False, 0, False)
            If RetStr = True Then
                CrackEnd = TimeReturn & vbTab & ProfileCallTime
            Else
                CrackEnd = size.ToString
            End If
        End If
    End Function


    Private Sub chVisualEdit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chVisualEdit.CheckedChanged
        ' Visual editing locks the gas, fan and drum-speed options and enables the copy-back
        ' button. Unchecking re-enables gas and fan. Drum speed comes back only if the model test
        ' passes; otherwise radRPM is disabled and opDSpeed stays off.
        If chVisualEdit.Checked = True Then
            opGas.Enabled = False
            opFan.Enabled = False
            opDSpeed.Enabled = False
            cmdUpdateVals.Enabled = True
        Else
            opGas.Enabled = True
            opFan.Enabled = True
            cmdUpdateVals.Enabled = False
            If frmMain.proSweet = False And frmMain.isPhantom = True Then
                radRPM.Enabled = False
            Else
                opDSpeed.Enabled = True
            End If
        End If
    End Sub

    Private Sub cmdUpdateVals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateVals.Click, Button4.Click
        ' Copies each chart point's Y value into the same row index of the readings table: column
        ' 5 from the fan series, 4 from the gas series, and 16 from the drum-speed series on
        ' proSweet models. Every selected series needs at least as many points as table 1 has
        ' rows.
        For i As Integer = 0 To Profdata.Tables(1).Rows.Count - 1
            If opFan.Checked = True Then
                Profdata.Tables(ProfTable).Rows(i)(5) = GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(821)).Points(i).YValues(0)

            End If
            If opGas.Checked = True Then
                Profdata.Tables(ProfTable).Rows(i)(4) = GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(819)).Points(i).YValues(0)

            End If
            If frmMain.proSweet = True Then
                If opDSpeed.Checked = True Then
                    Profdata.Tables(ProfTable).Rows(i)(16) = GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(39802)).Points(i).YValues(0)
                End If
            End If
        Next
        MsgBox("Profile Updated", MsgBoxStyle.Information, "Saving Profile")
    End Sub

    Private Sub cmdDLDevice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDLDevice.Click
        If frmMain.FoundDevice = False Then
            MsgBox("Device not connected", MsgBoxStyle.Exclamation, "Device not connected")
            Exit Sub
        End If
        ' Marks a transfer in progress and disables the profile buttons before the read request
        ' goes out.
        Me.ProfileXfer = True
        EnableButtons(False)
        MsgBox("Profile will be transferred to Roaster now" & vbNewLine & "ON" & vbNewLine & "MODE D" & vbNewLine & "Then Press Transfer On LCD to begin the Download Process", MsgBoxStyle.Exclamation, "Uploading comand")

        lblStatus1.Text = "Reading Profile From Device"

        ' frmMain's state and current profile are set, and the timeout is configured for "PPRDF",
        ' before the command itself is sent.
        frmMain.Currstate = frmMain.ChipProp.ReadingProfile
        frmMain.CurrProfile = CurrProfile
        frmMain.ConfigTimeOut("PPRDF")
        frmMain.SendData("PPRDF")
    End Sub

    Public Sub EnableButtons(ByVal ButtState As Boolean)
        Me.cmdLoadProfile.Enabled = ButtState
        Me.cmdUpdate.Enabled = ButtState
        Me.cmdUploadProfile.Enabled = ButtState
        Me.cmdDLDevice.Enabled = ButtState
        Me.cmdExport.Enabled = ButtState
        Me.cmdAutoRun.Enabled = ButtState
        Me.cmdRoasterProfiles.Enabled = ButtState
        Me.cmdDeleteLocal.Enabled = ButtState
    End Sub

    Private Sub cmdCloud_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCloud.Click
        ' The cloud dialog is modal and is disposed before the profile names are reloaded.
        Dim frmCloud As New frmCloudProfiles
        frmCloud.ShowDialog()
        frmCloud.Dispose()
        LoadProfileNames()
    End Sub

    Private Sub cmdRoasterProfiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRoasterProfiles.Click
        ' Disables this whole form, then shows the roaster profiles form without waiting for it.
        Me.Enabled = False
        frmRoasterProfiles.Show()
    End Sub

    Private Sub Graph_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Graph.Click
    End Sub

    Private Sub cmdUploadProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUploadProfile.Click
        UpdateRoasterProfile()
    End Sub

    Public Sub UpdateRoasterProfile()
        ' Nothing is written unless frmMain reports a connected device.
        If frmMain.FoundDevice = False Then
            MsgBox("Device not connected", MsgBoxStyle.Exclamation, "Device not connected")
            Exit Sub
        End If
        Me.ProfileXfer = True
        lblStatus1.Text = "Saving Updated Profile to the Roaster"
        Dim LoadTemp As Integer = 0
        ' The roaster takes the load temperature in Celsius. Fahrenheit and the third unit
        ' (Celsius + 273 in these forms) are converted.
        Select Case frmMain.tempUnit
            Case CDat.Temp.Celsius
                LoadTemp = txtLoadTemp.Value
            Case CDat.Temp.farenheit
                LoadTemp = CInt(Func.fahrenheitToCelcius(txtLoadTemp.Value, 0))
            Case CDat.Temp.reaumo
                LoadTemp = CInt(txtLoadTemp.Value - 273)
        End Select

        ' Both writers receive the same data. The profile time label is prefixed with "00:" before
        ' TimeToInt, so "12:30" becomes "00:12:30".
        If frmMain.isPhantom Then
            frmMain.ProfileWriteNEW(Profdata, CurrProfile, LoadTemp, (Func.TimeToInt("00:" & lblProfTime.Text)))
        Else
            frmMain.ProfileWrite(Profdata, CurrProfile, LoadTemp, (Func.TimeToInt("00:" & lblProfTime.Text)))
        End If
    End Sub

#Region "Mouse Events"
    Private Sub GraphP_MouseDoubleClick(ByVal sender As Chart, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GraphP.MouseDoubleClick
        BufTimeEdit = -30
        ' A double-click with Adjust Time checked cuts the profile at TmAdjust. A TmAdjust of -1
        ' means no cut point was chosen, and the handler returns before the note and visual edits.
        If chkAdjustTime.Checked = True Then
            If TmAdjust = -1 Then
                Exit Sub
            Else
                chkAdjustTime.Checked = False
                If MsgBox("All Graph Datapoints before " & lblProfTime.Text & vbNewLine & " will be deleted. Proceed?" & vbNewLine & " Cuttoff is " & Func.ConvertToTime(TmAdjust), MsgBoxStyle.Question Or MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, "Shorten Profile") = MsgBoxResult.Yes Then

                    Dim LastPos As Integer = Profdata.Tables(1).Rows.Count - 1
                    ' TmAdjust is in seconds and is divided by 60 to match the chart's X values.
                    ' The distance from that index to the last row gives the number of rows to
                    ' delete.
                    Dim CurrdatPos As Integer = GetIndexForPoint(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(381), TmAdjust / 60, Graph)
                    Dim Total As Integer = Math.Abs(LastPos - CurrdatPos)
                    ' Deletes rows from the last one backward in tables 0 and the readings table
                    ' together. For LastPos 99 and CurrdatPos 60, Total is 39, so rows 99 down to
                    ' 61 go.
                    For i As Integer = 0 To Total - 1
                        Profdata.Tables(0).Rows(LastPos - i).Delete()
                        Profdata.Tables(ProfTable).Rows(LastPos - i).Delete()
                    Next
                    lblProfTime.Text = Func.ConvertToTime(TmAdjust)
                    ' The chart is reset and given a chance to process pending messages before
                    ' reloading. The notes are then reloaded with TmAdjust as the cutoff, and
                    ' NoteStr is rebuilt from what the chart now holds.
                    ResetGraph(False)
                    Application.DoEvents()
                    LoadGraph()
                    loadNotesFromString(NoteStr, Graph, GraphP, False, TmAdjust)
                    NoteStr = Getnotedata()
                End If
                ' Development times are recalculated even when the user declined the cut.
                DoDevTimesEndCrack(False)
                DoDevTimesEndRoast(False)
                Graph.Invalidate()
                GraphP.Invalidate()
            End If
        Else
            chkAdjustTime.Checked = False
        End If

        If chkAddNote.Checked = True Then
            Dim IsSelectionMade As Integer
            ' Looks for an existing note within 15 seconds of NoteTime. A hit opens that note for
            ' editing, and a miss creates a new note.
            IsSelectionMade = FoundSelectedPoint(NoteTime, "Note", 15)
            If IsSelectionMade <> -1 Then
                Dim CC As New frmRoastNotes
                With CC
                    .lblTime.Text = Func.ConvertToTime(Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points(IsSelectionMade).XValue * 60)
                    .Text = "Edit Note"
                    .txtNote.Text = Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points(IsSelectionMade).ToolTip
                    .cmdOK.Text = "Change Note Text"
                    .cmdRemove.Visible = True
                    .ShowDialog()
                    If .IsOK = True Then
                        If .Isremove = True Then
                            ' Removing at the same index from both charts assumes their note
                            ' series hold the notes in the same order.
                            Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.RemoveAt(IsSelectionMade)
                            GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.RemoveAt(IsSelectionMade)
                        Else
                            If opNotes.Checked = True Then
                                Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points(IsSelectionMade).Label = .Notedata
                            End If
                            Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points(IsSelectionMade).ToolTip = .Notedata
                            GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points(IsSelectionMade).ToolTip = .Notedata
                            Graph.Invalidate()
                            GraphP.Invalidate()
                        End If
                    End If
                End With
                CC.Dispose()
            Else
                Dim DD As New frmRoastNotes
                With DD
                    .lblTime.Text = Func.ConvertToTime(NoteTime)
                    .Text = "Notes"
                    .cmdOK.Text = "Notes"
                    .cmdRemove.Visible = False
                    .ShowDialog()
                    If .IsOK = True Then
                        ' A new note sits at the top of the Y axis, at its time in minutes. The
                        ' same DataPoint object is added to both charts.
                        Dim DP As New DataPoint
                        DP.XValue = (NoteTime / 60)
                        DP.YValues(0) = Graph.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum
                        If opNotes.Checked = True Then
                            DP.Label = .Notedata
                        End If
                        DP.ToolTip = .Notedata
                        Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.Add(DP)
                        GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.Add(DP)
                    End If

                End With
                DD.Dispose()
            End If

            ' After any note change, the serialised notes are stored in row 30, column 0 of table
            ' 4 so they travel with Profdata.
            NoteStr = Getnotedata()
            Profdata.Tables(4).Rows(30)(0) = NoteStr
            Graph.Invalidate()
            GraphP.Invalidate()
        End If


        If chVisualEdit.Checked = True Then
            ' In visual edit mode, Profdata is replaced by what UpdateGasFan returns from the
            ' edited GraphP chart.
            Profdata = Func.UpdateGasFan(GraphP, Profdata)
        End If
    End Sub

    ''' <summary>
    ''' Returns the index of the first note whose X value, converted to seconds, lies within vn
    ''' seconds of si. A note at 5.5 minutes (330 s) matches si = 340 with vn = 15, since 10 &lt;
    ''' 15.
    ''' </summary>
    Private Function FoundSelectedPoint(ByVal si As Integer, ByVal SeriesName As String, ByVal vn As Integer) As Integer
        'Returns -1 if not valid.
        Dim t As Double = 0
        ' With no notes on the chart, the result is -1 straight away.
        If Not Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.Count < 1 Then

            For i As Integer = 0 To Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.Count - 1
                t = (Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points(i)).XValue * 60
                If Math.Abs(t - si) < vn Or Math.Abs(si - t) < vn Then
                    Return i

                End If
            Next
        End If
        Return -1
    End Function
    Private Function Getnotedata() As String
        ' The format is a line break and then "x,,text" and a line break for each note, as
        ' loadNotesFromString reads it, with the x value in minutes and line breaks turned into "~".
        ' For example, a note "Yellow" at 5.5 gives "<CRLF>5.5,,Yellow<CRLF>". An error returns
        ' what was built so far.
        Dim RetStr As String = vbCrLf
        Try
            For Each chartdata As DataPoint In Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points
                RetStr &= chartdata.XValue & ",," & Replace(chartdata.ToolTip, vbCrLf, "~") & vbCrLf
            Next
        Catch ex As Exception
        End Try
        Return RetStr
    End Function

#End Region


End Class
