' Drives the main roasting form's exchange with the roaster and its two charts. Slider releases
' become gas and fan commands through a ConfigTimeOut then SendData(CommandSent) pair. A roast
' timer sends one follow-up command after a reset has been flagged, and the profile-write timer
' sends one profile row per tick. Moving the mouse over Graph or GraphP reads the pointer in axis
' units, moves a note marker in note mode and describes the hovered data point, and a mouse
' release on Graph then opens the notes dialog using the time MouseMove left in tpoint. Chart X
' values are minutes, turned into seconds by multiplying by 60.
Imports System.Threading
Imports System.IO.Ports
Imports CDat.CFunctions
Imports CTH = CDat.CTempHumidity
Imports System.Windows.Forms.DataVisualization.Charting
Imports CSet
Imports ZylSerialPort
Imports Microsoft.ReportViewer.WinForms
Imports Logging

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Counter that StartStopTimer sets back to zero together with the timer label.
    ''' </summary>
    Private StateTime As Integer
    ''' <summary>
    ''' One-shot flag read by tmrRoasting_Tick, which clears it, enables cmdReset and, unless
    ''' paused, sends one command.
    ''' </summary>
    Private NeedToReset As Boolean
    ''' <summary>
    ''' Note time in whole seconds, written by Graph_MouseMove while chkAddNote is checked and read
    ''' by Graph_MouseUp, so a move must come before the release.
    ''' </summary>
    Private tpoint As Integer
    ''' <summary>
    ''' Text form of all notes on Graph, rebuilt by Func.NotestoString after each note dialog.
    ''' </summary>
    Public NoteStr As String

    ''' <summary>
    ''' Does nothing until FoundDevice is true and NeedToReset is set; the flag is cleared before
    ''' anything is sent, so one request yields at most one command.
    ''' </summary>
    Private Sub tmrRoasting_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrRoast.Tick
        Static sixhundred = False
        If FoundDevice Then

            sixhundred = False
            If NeedToReset Then
                NeedToReset = False

                cmdReset.Enabled = True
                ' While PauseR is set the flag is still consumed and no command goes out.
                If Not Me.PauseR Then
                    ' isPhantom is checked before SupportsDelta, giving three command variants in
                    ' that order of priority.
                    If isPhantom Then
                        SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46224))
                    Else
                        If Not SupportsDelta Then
                            SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46232))
                        Else
                            SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46240))
                        End If
                    End If

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Makes the sensitivity trackbar and its label visible before showing frmGraph, so they appear
    ''' whenever the graph is opened from here.
    ''' </summary>
    Private Sub cmdFS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFS.Click
        frmGraph.tbSensitivity.Visible = True
        frmGraph.lblSens.Visible = True
        frmGraph.Show()

    End Sub

    ''' <summary>
    ''' Marks a drag in progress; the release handler clears it only after a command has been sent.
    ''' </summary>
    Private Sub tbGas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbGas.MouseDown
        GasEdit = True
    End Sub

    ''' <summary>
    ''' During automatic preheat or run, the user must confirm leaving automatic mode before the gas
    ''' value is sent; answering No skips everything, including the gas command.
    ''' </summary>
    Private Sub tbGas_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbGas.MouseUp
        If Currstate = ChipProp.AutoPreHeat Or Currstate = ChipProp.AutoRun Then
            If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3570), MsgBoxStyle.YesNo + MsgBoxStyle.Question, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3944)) = MsgBoxResult.Yes Then
                ' Yes switches to manual: the automatic profile becomes CurrProfile and a fixed
                ' command is sent before the gas command.
                AutoTomanual = True

                CurrProfile = CurrAutoProf
                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3980))
                SendData(CommandSent)

                ' Blocks the UI thread for 500 ms, spacing the mode-change command from the gas
                ' command that follows.
                Thread.Sleep(500)
            Else
                GoTo JumpOut
            End If

        End If
        ' With Homebrew set no gas command is sent and GasEdit stays true.
        If Not Homebrew Then


            ' Only the gas handler clears these two follow-up flags; the fan handler leaves them
            ' unchanged.
            DoFanAftergas = False
            DoDspeedAfterFan = False
            ' Command is a fixed prefix, the slider value through PadInteger and a fixed
            ' terminator shared with the fan and profile commands.
            ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3988) & Func.PadInteger(tbGas.Value) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))

            SendData(CommandSent)
            GasEdit = False
        End If
JumpOut:
    End Sub

    Private Sub tbGas_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbGas.Scroll

        ' Keeps the label current while dragging; ValueChanged does the same for changes made in
        ' code.
        lblGasFlow.Text = tbGas.Value & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1338)

    End Sub

    Private Sub tbFan_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbFan.MouseDown
        FanEdit = True
    End Sub

    ''' <summary>
    ''' Same confirmation and manual switch as the gas handler, then sends the fan value with its
    ''' own prefix.
    ''' </summary>
    Private Sub tbFan_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbFan.MouseUp
        If Currstate = ChipProp.AutoPreHeat Or Currstate = ChipProp.AutoRun Then
            If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3570), MsgBoxStyle.YesNo + MsgBoxStyle.Question, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3944)) = MsgBoxResult.Yes Then
                AutoTomanual = True

                CurrProfile = CurrAutoProf
                ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3980))
                SendData(CommandSent)

                Thread.Sleep(500)
            Else
                GoTo JumpOut

            End If
        End If
        ' With Homebrew set nothing is sent and FanEdit stays true.
        If Not Homebrew Then

            ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(4000) & Func.PadInteger(tbFan.Value) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))

            SendData(CommandSent)
            FanEdit = False
        End If
JumpOut:
    End Sub

    Private Sub tbFan_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbFan.Scroll

        lblFanFlow.Text = tbFan.Value & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1338)


    End Sub
    ''' <summary>
    ''' Switches the start, crack and profile-edit buttons together.
    ''' </summary>
    Private Sub EnableRoastFunc(ByVal e As Boolean)

        cmdStart.Enabled = e
        cmd1stCrack.Enabled = e
        cmd2ndCrack.Enabled = e
        cmdEditProfile.Enabled = e


    End Sub



    ''' <summary>
    ''' Clears StateTime, the timer label and frmGraph's averaging values; no timer is enabled or
    ''' disabled here.
    ''' </summary>
    Private Sub StartStopTimer()
        StateTime = 0
        lblTimer.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(38650)
        frmGraph.ResetAvgModeValues()

    End Sub

    ''' <summary>
    ''' Also runs for values set in code, and copies each value to the slider on frmBigView.
    ''' </summary>
    Private Sub tbGas_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbGas.ValueChanged
        lblGasFlow.Text = tbGas.Value & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1338)
        frmBigView.tbGas.Value = tbGas.Value
    End Sub

    Private Sub tbFan_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbFan.ValueChanged

        lblFanFlow.Text = tbFan.Value & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1338)
        frmBigView.tbFan.Value = tbFan.Value


    End Sub
    ''' <summary>
    ''' Serves both charts: both are converted every time, and the sender's name picks which pair of
    ''' values is used.
    ''' </summary>
    Private Sub Graph_MouseMove(ByVal sender As Chart, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Graph.MouseMove, GraphP.MouseMove
        Dim Yvalue, Xvalue As Double
        Dim message As String = ""
        Try
            Try
                ' Pointer coordinates are clamped to 0 through size minus 1 before conversion; Y
                ' is rounded to a whole number and X, in minutes, to six decimals.
                Yvalue = Math.Round(Graph.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.PixelPositionToValue(Math.Max(Math.Min(e.Y, Graph.Size.Height - 1), 0)), 0)
                Xvalue = Math.Round(Graph.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.PixelPositionToValue(Math.Max(Math.Min(e.X, Graph.Size.Width - 1), 0)), 6)
            Catch
            End Try
            Dim YvalueP, XvalueP As Double
            Try
                YvalueP = Math.Round(GraphP.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.PixelPositionToValue(Math.Max(Math.Min(e.Y, GraphP.Size.Height - 1), 0)), 0)
                XvalueP = Math.Round(GraphP.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisX.PixelPositionToValue(Math.Max(Math.Min(e.X, GraphP.Size.Width - 1), 0)), 6)
            Catch
            End Try
            Dim xval As String
            Dim yvla As String
            If sender.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16886) Then
                xval = Xvalue
                yvla = Yvalue
            Else
                xval = XvalueP
                yvla = YvalueP
            End If
            ' Y is capped at 100 before use.
            If CDbl(yvla) > 100 Then
                yvla = 100
            End If
            If chkAddNote.Checked Then

                ' Minutes to whole seconds: 2.5 becomes 150.
                tpoint = xval * 60
                ' End time of one series' last point; an empty series throws here and the outer
                ' Catch skips the marker update.
                Dim xend As Integer = Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(17916)).Points((Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(17916)).Points.Count - 1)).XValue * 60
                ' Clamps the marker to the end of the data: last point at 9.75 min is 585 s, so a
                ' pointer at 11 min (660 s) gives tpoint 585 and a marker at 9.75.
                If tpoint > xend Then
                    tpoint = xend
                    Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18206)).Points(0).XValue = xend / 60
                    GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18206)).Points(0).XValue = xend / 60
                Else
                    Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18206)).Points(0).XValue = xval
                    GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18206)).Points(0).XValue = xval
                End If

                ' Both charts are redrawn so the moved marker shows at once.
                Graph.Invalidate()
                GraphP.Invalidate()
            End If
        Catch ex As Exception
        End Try
        ' Hit testing runs outside the Try, on whichever chart raised the event.
        Dim result As HitTestResult = sender.HitTest(e.X, e.Y)


        ' Only data points change the label; elsewhere it keeps its last text.
        If result.ChartElementType = ChartElementType.DataPoint Then

            ' Default unit text from Func.Deg; several series replace it with another fixed
            ' suffix.
            Dim s As String = Func.Deg(0, True, True, 2, False)
            Select Case result.Series.Name
                Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(39818)
                    message = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46248)
                    s = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1338)
                Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(39830)
                    message = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46268)
                    s = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1338)
                Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(39802)
                    message = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46288)
                    s = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1338)
                Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(17052)
                    ' These series yield an empty message, which clears the label below.
                    message = ""
                Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(17126)
                    message = ""
                Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(17008)
                    message = ""
                Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(17030)
                    message = ""
                Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)
                    message = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46312)
                Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18080)
                    message = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46312)
                Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(39774)
                    message = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46332)
                    s = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1338)
                Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(39788)
                    message = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46368)
                    s = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1338)
                Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(39756)
                    message = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46404)
                    s = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1338)
                Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(17482)
                    message = ""
                Case Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(17110)
                    message = ""
                Case Else
                    ' Any other series is described by its own name with one substring replaced,
                    ' plus a fixed suffix.
                    message = Replace(result.Series.Name, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46444), Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46450)) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46472)

            End Select
            If message <> "" Then
                ' For these two messages (one is the note text) only the name and time are shown;
                ' otherwise the Y value and unit follow.
                If message = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46486) Or message = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46312) Then
                    lblCurrentPlotPoint.Text = message & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33842) & Func.ConvertToTime(result.Object.XValue * 60)
                Else
                    lblCurrentPlotPoint.Text = message & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33842) & Func.ConvertToTime(result.Object.XValue * 60) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33850) & result.Object.YValues(0).ToString & s
                End If

            Else
                lblCurrentPlotPoint.Text = ""
            End If

        End If
    End Sub
    Private Sub Graph_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Graph.MouseUp
        If chkAddNote.Checked Then
            ' Looks for an existing note within 15 seconds of tpoint: a note at 3.0 min (180 s)
            ' matches tpoint 190 but not 195.
            Dim indx As Integer = FindMatchingPoint(tpoint, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192), 15)
            If indx <> -1 Then
                ' Existing note: the dialog opens with its time and current text and offers
                ' removal.
                Dim ff As New frmRoastNotes
                With ff
                    .lblTime.Text = Func.ConvertToTime((Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points(indx).XValue) * 60)
                    .Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46546)
                    .txtNote.Text = Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points(indx).ToolTip
                    .cmdOK.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46568)
                    .cmdRemove.Visible = True
                    .ShowDialog()
                    If .IsOK Then
                        If .Isremove Then
                            ' Removal uses the same index in both charts, which relies on both
                            ' note series holding the same points in the same order.
                            Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.RemoveAt(indx)
                            GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.RemoveAt(indx)
                        Else
                            ' The visible label is set only when opNotes is checked; the tooltip
                            ' always holds the note.
                            If opNotes.Checked Then
                                Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points(indx).Label = .Notedata
                            End If
                            Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points(indx).ToolTip = .Notedata

                        End If
                    End If
                End With
                ff.Dispose()
            Else
                ' No nearby note: a new one is offered at tpoint.
                Dim ff As New frmRoastNotes
                With ff
                    .lblTime.Text = Func.ConvertToTime(tpoint)
                    .Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46312)
                    .cmdOK.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46312)
                    .cmdRemove.Visible = False
                    .ShowDialog()
                    If .IsOK Then
                        Dim ff1 As New DataPoint
                        ff1.XValue = tpoint / 60
                        ' The new note sits at the top of Graph's Y axis, at X = tpoint / 60
                        ' minutes.
                        ff1.YValues(0) = Graph.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum
                        If opNotes.Checked Then
                            ff1.Label = .Notedata
                        End If
                        ff1.ToolTip = .Notedata
                        ' The same DataPoint object is added to the note series of both charts.
                        Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.Add(ff1)
                        GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.Add(ff1)
                    End If
                End With
                ff.Dispose()
            End If
            ' Rebuilt after every release in note mode, whether or not the dialog was confirmed.
            NoteStr = Func.NotestoString(Graph, False)
        End If
    End Sub
    ''' <summary>
    ''' Linear scan of Graph's note series in seconds; returns the first index whose distance from
    ''' val is strictly less than offset, or -1 when none is close enough or the series is empty.
    ''' </summary>
    Private Function FindMatchingPoint(ByVal val As Integer, ByVal series As String, ByVal offset As Integer) As Integer
        Dim xval As Double = 0
        If Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.Count > 0 Then
            For i As Integer = 0 To Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.Count - 1
                xval = Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points(i).XValue * 60
                If Math.Abs(xval - val) < offset Or Math.Abs(val - xval) < offset Then
                    Return i
                End If
            Next
        End If
        Return -1
    End Function
    'Sends the next line of the profile being written (ProfileWrite); each answer starts the timer
    'again (Device_Received), and after the last line the roaster goes back to its main menu.
    Private Sub tmrWriteProfile_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrWriteProfile.Tick, tmrWriteProfileNEW.Tick
        ' The firing timer is stopped first so each tick sends a single line; the next line waits
        ' until the timer is enabled again.
        CType(sender, System.Windows.Forms.Timer).Enabled = False
        ' No lines left: hide the progress bar, return to Waiting, re-enable the profile buttons,
        ' end the transfer and send a closing command.
        If ProfLinesLeft <= 0 Then
            frmProfiles.PB.Visible = False
            frmProfiles.lblStatus1.Text = ""
            Currstate = ChipProp.Waiting
            frmProfiles.EnableButtons(True)
            frmProfiles.ProfileXfer = False
            ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21552))
            SendData(CommandSent)
            Exit Sub
        End If
        ' Rows are sent in order: with 10 lines and 10 left this is row 0; with 7 left, row 3.
        Dim Row As DataRow = ProfWriteData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(ProfLineCount - ProfLinesLeft)
        Dim Sep As String = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(30106)
        ' Val reads the leading number of each cell, so a non-numeric cell becomes 0, and CInt
        ' rounds it to an integer.
        Dim Line As String = Sep & PadInteger(CInt(Val(Row(4).ToString))) & Sep & PadInteger(CInt(Val(Row(5).ToString)))
        ' The timer that fired picks the line format; the newer one uses another prefix and adds
        ' column 16 as a third field.
        If sender Is tmrWriteProfileNEW Then
            Line = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40880) & Line & Sep & PadInteger(CInt(Val(Row(16).ToString)))
        Else
            Line = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40874) & Line
        End If
        ' Decremented before sending, so ProfLinesLeft counts lines not yet handed to SendData.
        ProfLinesLeft -= 1
        ConfigTimeOut(Line & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
        SendData(CommandSent)
    End Sub
End Class
