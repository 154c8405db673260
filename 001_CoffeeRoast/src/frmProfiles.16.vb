' Handles option toggles, upgrade prompts and mouse events for the profile form's two charts,
' Graph and GraphP. The option handlers read Profdata, Comparedata and the stored note strings to
' add or clear chart series points, and each first checks frmMain.proSweet. While note adding is
' on, a placeholder point sits at x = -1 on both charts, and the zoom and time-adjust boxes stay
' disabled until the mode ends and the note data is written back. LaunchCuppingWindow fills
' frmCuppingProfile's list from CuppingData before showing that window.
Imports System.Data.OleDb
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.VisualBasic
Imports Microsoft.Reporting

Partial Public Class frmProfiles
    Inherits System.Windows.Forms.Form

#Region "Events"


    Private Sub opDSpeed_CheckedChanged(sender As Object, e As System.EventArgs) Handles opDSpeed.CheckedChanged
        ' Any statement that throws, such as CDbl on non-numeric text or a missing table or
        ' series, is skipped and the loop carries on with the next statement.
        On Error Resume Next
        ' The box is forced off only when proSweet is False and isPhantom is True. Setting Checked
        ' to False raises this handler again, which stops at this same test.
        If Not frmMain.proSweet And frmMain.isPhantom Then
            opDSpeed.Checked = False
            Exit Sub
        End If
        ' Nothing is plotted or cleared while GraphLoaded is False.
        If GraphLoaded = False Then Exit Sub
        If opDSpeed.Checked = True Then

            ' Rows are paired by position: X comes from column 0 and Y from column 16 of the same
            ' row index i, and the loop count comes from the X table. For example, row 3 plots (X
            ' of row 3, Y of row 3).
            For i = 0 To Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count - 1
                Dim X = Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows(i).Item(0).ToString
                Dim Y = Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(16).ToString
                GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(39802)).Points.AddXY(CDbl(X), CDbl(Y))
            Next
            ' Comparedata is plotted the same way, into a second series, so both profiles can be
            ' shown together.
            For i = 0 To Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count - 1
                Dim X = Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows(i).Item(0).ToString
                Dim Y = Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(16).ToString
                GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(39756)).Points.AddXY(CDbl(X), CDbl(Y))
            Next
        Else
            ' Unchecking empties both series, and checking rebuilds them from the tables. Points
            ' are therefore added only after the series were cleared, never on top of old ones.
            GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(39802)).Points.Clear()
            GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(39756)).Points.Clear()
        End If

    End Sub


    Private Sub LockComparer_Click(sender As Object, e As System.EventArgs) Handles LockComparer.Click
        ' Style 68 is Yes/No buttons with an information icon. Process.Start runs only when Yes is
        ' chosen.
        If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(25792), 68, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(68384)) = vbYes Then Process.Start(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(934))
    End Sub


    Private Sub chkAddNote_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkAddNote.CheckedChanged
        ' Changes made while the form is hidden, for example while it is being set up, are
        ' ignored.
        If Me.Visible = False Then Exit Sub
        ' The reset to False raises this handler again and exits here, so the Else branch and its
        ' RemoveAt calls are not reached.
        If Not frmMain.proSweet Then chkAddNote.Checked = False : Exit Sub
        If chkAddNote.Checked = True Then
            opNotes.Enabled = False
            Graph.Cursor = Cursors.IBeam
            ' Adds one point at x = -1, at the top of the Y axis, to each chart. The Else branch
            ' removes index 0 of the same series, so checking and unchecking must alternate.
            ' Unchecking with an empty series would throw, because no error handler is set here.
            Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18206)).Points.AddXY(-1, Graph.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum)
            GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18206)).Points.AddXY(-1, GraphP.ChartAreas(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)).AxisY.Maximum)
            ' Time adjust and zoom stay disabled for as long as note adding is on.
            chkAdjustTime.Enabled = False
            chkZoom.Enabled = False
        Else
            opNotes.Enabled = True
            ' Saves the collected note data into column 0 of row 30 of the table, so that table
            ' must have at least 31 rows.
            Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(43961)).Rows(30).Item(0) = Getnotedata()
            Graph.Cursor = Cursors.Default
            Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18206)).Points.RemoveAt(0)
            GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18206)).Points.RemoveAt(0)
            chkAdjustTime.Enabled = True
            chkZoom.Enabled = True
        End If
    End Sub


    Private Sub opNotes_CheckedChanged(sender As Object, e As System.EventArgs) Handles opNotes.CheckedChanged
        If Me.Visible = False Then Exit Sub
        If Not frmMain.proSweet Then
            ' Only the prompt is shown; the box keeps its new state.
            If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(25792), 68, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(51984)) = vbYes Then Process.Start(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(934))
            Exit Sub
        End If
        If opNotes.Checked Then
            chkAddNote.Enabled = True
            ' Draws both note strings on both charts. NoteStr is passed with False and Notestr1
            ' with True.
            loadNotesFromString(Me.NoteStr, Graph, GraphP, False, -1)
            loadNotesFromString(Me.Notestr1, Graph, GraphP, True, -1)
        Else
            chkAddNote.Enabled = False
            ' Clears the two note series on each chart. The placeholder series used by chkAddNote
            ' is left as it is.
            Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.Clear()
            Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18080)).Points.Clear()
            GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.Clear()
            GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18080)).Points.Clear()

        End If
    End Sub


    ''' <summary>
    ''' One handler serves both lockNotes and lockNotes1.
    ''' </summary>
    Private Sub lockNotes_Click(sender As Object, e As System.EventArgs) Handles lockNotes.Click, lockNotes1.Click
        If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(25792), 68, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(27880)) = vbYes Then Process.Start(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(934))
    End Sub


    Private Sub lockCupping_Click(sender As Object, e As System.EventArgs) Handles lockCupping.Click
        If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(25792), 68, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(68436)) = vbYes Then Process.Start(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(934))
    End Sub


    Private Sub lockTpoint_Click(sender As Object, e As System.EventArgs) Handles lockTpoint.Click
        If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(25792), 68, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(68464)) = vbYes Then Process.Start(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(934))
    End Sub

    Private Sub lockZoom_Click(sender As Object, e As System.EventArgs) Handles lockZoom.Click
        If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(25792), 68, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(61620)) = vbYes Then Process.Start(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(934))
    End Sub

    ''' <summary>
    ''' One handler serves both dspeed lock controls.
    ''' </summary>
    Private Sub lockdspeed_Click(sender As Object, e As System.EventArgs) Handles lockDspeed1.Click, lockDspeed.Click
        If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(25792), 68, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(68512)) = vbYes Then Process.Start(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(934))
    End Sub


    Private Sub cmdCupping_Click(sender As Object, e As System.EventArgs) Handles cmdCupping.Click
        ' Opens the window with the defaults: not new, no graph data, ProfNo 0.
        LaunchCuppingWindow(False, "", 0)
    End Sub

    Public Sub LaunchCuppingWindow(Optional ByVal IsNew As Boolean = False, Optional ByVal GraphData As String = "", Optional ByVal ProfNo As Integer = 0)
        ' Without frmMain.LabSweet the user only gets the Yes/No prompt and the window is not
        ' opened.
        If Not frmMain.LabSweet Then
            If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(25792), 68, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(68534)) = vbYes Then Process.Start(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(934))
            Exit Sub
        End If

        Dim NewItm As ListViewItem

        Dim i As Integer
        ' ProfNo is set from CurrProfile. SetUpNew then receives the ProfNo parameter on its own.
        frmCuppingProfile.ProfNo = Me.CurrProfile
        frmCuppingProfile.LstProfiles.Items.Clear()
        For i = 0 To Me.CuppingData.Rows.Count - 1
            ' The first column is the 1-based row number. Columns 0 to 12 become subitems, and
            ' column 13 is kept in Tag, not shown.
            NewItm = frmCuppingProfile.LstProfiles.Items.Add(i + 1)
            NewItm.SubItems.Add(Me.CuppingData.Rows(i)(0))
            NewItm.SubItems.Add(Me.CuppingData.Rows(i)(1))
            NewItm.SubItems.Add(Me.CuppingData.Rows(i)(2))
            NewItm.SubItems.Add(Me.CuppingData.Rows(i)(3))
            NewItm.SubItems.Add(Me.CuppingData.Rows(i)(4))
            NewItm.SubItems.Add(Me.CuppingData.Rows(i)(5))
            NewItm.SubItems.Add(Me.CuppingData.Rows(i)(6))
            NewItm.SubItems.Add(Me.CuppingData.Rows(i)(7))
            NewItm.SubItems.Add(Me.CuppingData.Rows(i)(8))
            NewItm.SubItems.Add(Me.CuppingData.Rows(i)(9))
            NewItm.SubItems.Add(Me.CuppingData.Rows(i)(10))
            NewItm.SubItems.Add(Me.CuppingData.Rows(i)(11))
            NewItm.SubItems.Add(Me.CuppingData.Rows(i)(12))
            NewItm.Tag = Me.CuppingData.Rows(i).Item(13)
        Next
        ' The slot label is the row count followed by a fixed text.
        frmCuppingProfile.lblSlotsUsed.Text = Me.CuppingData.Rows.Count & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19304)
        If IsNew = True Then
            ' The cap is checked after the list is filled. With 25 rows the warning shows and the
            ' window is not opened; with 24, SetUpNew runs and the window opens.
            If Me.CuppingData.Rows.Count >= 25 Then MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(68554), vbExclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(68950)) : Exit Sub
            frmCuppingProfile.SetUpNew(GraphData, ProfNo)
        End If
        frmCuppingProfile.Show()
    End Sub

    ''' <summary>
    ''' Style 36 is Yes/No buttons with a question icon. The comparer opens modally.
    ''' </summary>
    Private Sub lblComparer_Click(sender As System.Object, e As System.EventArgs)
        If frmMain.proSweet Then
            frmProfileComparer.ShowDialog()
        Else
            If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(69016), 36, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(65974)) = vbYes Then Process.Start(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(934))
        End If
    End Sub

    Private Sub Graph_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Graph.MouseMove
        ' Mouse moves on either chart go to ChartMouseClick, with the chart that raised the event.
        ChartMouseClick(CType(sender, Chart), e)
    End Sub

    Private Sub Graph_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Graph.MouseUp
        ' Mouse-up on either chart goes to GraphP_MouseDoubleClick, so that routine receives Graph
        ' as well as GraphP.
        GraphP_MouseDoubleClick(CType(sender, Chart), e)
    End Sub

    Private Sub GraphP_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles GraphP.MouseMove
        ChartMouseClick(CType(sender, Chart), e)
    End Sub

    Private Sub GraphP_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles GraphP.MouseUp
        GraphP_MouseDoubleClick(CType(sender, Chart), e)
    End Sub


#End Region

End Class
