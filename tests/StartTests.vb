Imports Coffee_Roast

''' <summary>The program's start (sign-in cancelled as a new user would), frmMain's buttons and the information windows.</summary>
<Collection("Forms")>
Public Class StartTests
    Implements IDisposable

    Private ReadOnly Main As frmMain = Coffee_Roast.My.MyProject.Forms.frmMain
    ''' <summary>
    ''' Collects exceptions that reach Application.ThreadException from UI handlers, since they do
    ''' not propagate to the test.
    ''' </summary>
    Private ReadOnly Thrown As New List(Of Exception)
    ' The status line as the start left it.
    Private Shared StartStatus As String

    Public Sub New()
        ' Added for each test instance and removed in Dispose, so Thrown sees only exceptions from
        ' its own test.
        AddHandler Application.ThreadException, AddressOf OnThreadException
        If Not Main.Visible Then
            ' The start: frmMain's load shows the sign-in, which a new user cancels, then the features notice.
            Assert.Equal({"frmSignin", "frmFeaturesAlert"}, Start(Main, "cmdCancel", "cmdCancel"))
            StartStatus = Main.lblStatus1.Text & "|" & Main.lblStatus2.Text
        End If
        ' A previous test may have left Main disabled, for instance by opening the settings
        ' window.
        Main.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows a main window, clicking in each modal window its load opens the next of the buttons
    ''' named; gives the windows' names. Each click is posted, so the timer stays free for the
    ''' window that the click opens.
    ''' </summary>
    Private Shared Function Start(m As frmMain, ParamArray buttons As String()) As List(Of String)
        Dim clicked As New List(Of Form)
        ' m.Show blocks inside the first modal window's loop, and that loop still dispatches this
        ' timer's ticks, so the timer is what answers the windows.
        Using t As New System.Windows.Forms.Timer With {.Interval = 150}
            AddHandler t.Tick, Sub()
                                   ' The most recent visible modal form is the one waiting; a form
                                   ' already answered is skipped while its close is pending.
                                   Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso x.Visible)
                                   If f Is Nothing OrElse clicked.Contains(f) OrElse clicked.Count = buttons.Length Then Return
                                   ' clicked.Count picks the button, so the nth modal window gets
                                   ' the nth name; Find searches nested controls and takes the
                                   ' first match.
                                   f.BeginInvoke(New MethodInvoker(AddressOf CType(f.Controls.Find(buttons(clicked.Count), True)(0), Button).PerformClick))
                                   clicked.Add(f)
                               End Sub
            t.Start()
            m.Show()
        End Using
        Return clicked.Select(Function(x) x.Name).ToList()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        RemoveHandler Application.ThreadException, AddressOf OnThreadException
    End Sub

    Private Sub OnThreadException(sender As Object, e As Threading.ThreadExceptionEventArgs)
        Thrown.Add(e.Exception)
    End Sub

    ''' <summary>Runs a click and gives the names of the forms it opened; modal ones are closed from a timer, the others after.</summary>
    Private Function FormsOpenedBy(click As Action) As List(Of String)
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim seen As New List(Of String)
        ' Modal windows are closed from the timer because the click does not return while one is
        ' open; non-modal ones are found afterwards against the snapshot in before.
        Using t As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                                       seen.Add(f.Name)
                                       f.Close()
                                   Next
                               End Sub
            t.Start()
            click()
            For Each f In Application.OpenForms.Cast(Of Form)().Except(before).ToList()
                seen.Add(f.Name)
                f.Close()
            Next
            ' Processes pending messages so the closes complete before the timer is disposed.
            Application.DoEvents()
        End Using
        ' Windows such as settings disable Main when opened; re-enabling keeps the next click in
        ' the loop working.
        Main.Enabled = True
        Return seen
    End Function

    <Fact>
    Public Sub StartShowsMainWithItsControlsAfterSignInIsCancelled()
        Assert.True(Main.Visible)
        Assert.Empty(Thrown)
        Assert.Null(Main.Userval)
        ' Not connected, and no roaster searched for before Connect.
        Assert.Equal("Roaster not connected|", StartStatus)
        ' The load ran to its end: without a licence the locks show.
        Assert.False(Main.proSweet)
        Assert.True(Main.lockRoR.Visible)
        ' The button text must match the program's own Func.Deg formatting of CurrLoadTemp.
        Assert.Equal(Main.Func.Deg(Main.CurrLoadTemp, True, False, 0, False), Main.cmdLoadTemp.Text)
        Assert.True(Main.Graph.Series.Count > 0)
    End Sub

    <Fact>
    Public Sub RegisterFromTheStartSignInLeavesTheMainWindowUsable()
        ' A separate frmMain is used so the shared one is not loaded again; Register leads to
        ' frmPWReset, which is cancelled.
        Dim m As New frmMain
        Assert.Equal({"frmSignin", "frmPWReset"}, Start(m, "cmdRegister", "cmdCancel"))
        Assert.True(m.Enabled)
        m.Dispose()
    End Sub

    <Fact>
    Public Sub EachButtonOpensItsForm()
        ' Two pairs of buttons share a target: profiles and edit profile both open frmProfiles,
        ' and load and dump both open frmSetTemp.
        Dim buttons As New Dictionary(Of Button, String) From {
            {Main.cmdSettings, "frmSettings"}, {Main.cmdProfiles, "frmProfiles"}, {Main.cmdEditProfile, "frmProfiles"},
            {Main.cmdAbout, "frmAbout"}, {Main.cmdHelp, "frmHelp"}, {Main.cmdMyAcount, "frmCRAProfile"},
            {Main.cmdFS, "frmGraph"}, {Main.cmdLoadTemp, "frmSetTemp"}, {Main.cmdDumpTemp, "frmSetTemp"}}
        For Each b In buttons
            ' Contains rather than Equal, since a click may open more than one form.
            Assert.Contains(b.Value, FormsOpenedBy(AddressOf b.Key.PerformClick))
        Next
        ' The big view needs the licence; a test may set it itself.
        Main.proSweet = True
        Try
            ' Raising OnClick runs the handlers directly, whereas PerformClick does nothing on a
            ' button that cannot be selected.
            Assert.Contains("frmBigView", FormsOpenedBy(Sub() RoasterTests.Raise(Main.cmdBigView, "OnClick", EventArgs.Empty)))
        Finally
            Main.proSweet = False
        End Try
        Assert.Empty(Thrown)
    End Sub

    <Fact>
    Public Sub HelpOpensTheLocalManualElseAsksForTheAddress()
        ' With the file present, no message box may appear; without it, the "No" answers the offer
        ' to look online.
        Dim pdf = Application.StartupPath & "\server.pdf"
        Dim f As New frmHelp
        f.Show()
        File.WriteAllText(pdf, "manual")
        Try
            Using d As New Dialogs("No")
                f.cmdCSManual.PerformClick()
                Application.DoEvents()
                Assert.Empty(d.Messages)
            End Using
        Finally
            File.Delete(pdf)
        End Try
        Using d As New Dialogs("No")
            f.cmdCSManual.PerformClick()
            ' The two lines are joined by Chr(13) alone, with no line feed.
            Assert.Equal("I could not find the Manual." & Chr(13) & "Do you wish to go online and look for it?", d.Messages.Single())
        End Using
        f.cmdClose.PerformClick()
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersionAndCloses()
        Dim f As New frmAbout
        f.Show()
        Assert.Equal("Version 3.00", f.lblProductVer.Text)
        f.cmdAbout.PerformClick()
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub UpdateNotesShowTheNotesAndUncheckedAreDeleted()
        Dim notes = Application.StartupPath & "\Coffee Roast Release Notes.rtf"
        File.WriteAllText(notes, "{\rtf1 New in this version}")
        Dim f As New frmUpdateNotes
        f.Show()
        Assert.Contains("New in this version", f.rtbNotes.Text)
        ' Unchecking chkShow and then closing must delete the notes file.
        f.chkShow.Checked = False
        f.cmdClose.PerformClick()
        Assert.False(File.Exists(notes))
        ' The start after a first update shows the notes and keeps the update's file as updatenew.bak.
        File.WriteAllText(notes, "{\rtf1 New in this version}")
        ' The presence of updatenew.exe is what makes the start show the notes first; its content
        ' must end up in updatenew.bak.
        File.WriteAllText(Path.Combine(Application.StartupPath, "updatenew.exe"), "update")
        Dim m As New frmMain
        Assert.Equal({"frmUpdateNotes", "frmSignin", "frmFeaturesAlert"}, Start(m, "cmdClose", "cmdCancel", "cmdCancel"))
        m.Dispose()
        Dim kept = Path.Combine(Application.StartupPath, "updatenew.bak")
        Assert.Equal("update", File.ReadAllText(kept))
        File.Delete(kept)
        File.Delete(notes)
    End Sub

    <Fact>
    Public Sub MenuPointerLogsClearsAndStaysOnTop()
        Dim f = Coffee_Roast.My.MyProject.Forms.frmMenuPointer
        f.Show()
        f.cmdLog.PerformClick()
        ' Repeating 3, 2 adds no log line; entries go newest-first, and lblMenu shows the first
        ' number of the latest call.
        f.AddMenu(3, 2)
        f.AddMenu(3, 2)
        f.AddMenu(4, 1)
        Assert.Equal("4, 1" & vbCrLf & "3, 2" & vbCrLf, f.txtLog.Text)
        Assert.Equal("4", f.lblMenu.Text)
        f.cmdClear.PerformClick()
        Assert.Equal("", f.txtLog.Text)
        f.chkOnTop.Checked = True
        Assert.True(f.TopMost)
        f.CButton2.PerformClick()
    End Sub

    <Fact>
    Public Sub DevDisplayOpensTheDataLogWithClearAndOnTop()
        Dim f As New frmDevDisplay
        f.Show()
        f.CButton1.PerformClick()
        Dim disp = Coffee_Roast.My.MyProject.Forms.frmDisp
        Assert.True(Main.ShowFrmDisp)
        Assert.True(disp.Visible)
        ' True is logged as TX and False as RX, each new line above the older ones.
        disp.Addtext(True, "VER")
        disp.Addtext(False, "OK")
        Assert.Equal("RX: OK" & vbNewLine & "TX: VER" & vbNewLine, disp.txtData.Text)
        disp.ToolStripButton2.PerformClick()
        Assert.Equal("", disp.txtData.Text)
        disp.tsOnTop.PerformClick()
        Assert.True(disp.TopMost)
        f.cmdMenuPointer.PerformClick()
        Assert.True(Coffee_Roast.My.MyProject.Forms.frmMenuPointer.Visible)
        Coffee_Roast.My.MyProject.Forms.frmMenuPointer.Close()
        Main.ShowFrmDisp = False
        ' Closing the data window asks a question, answered Yes.
        Using New Dialogs("Yes")
            disp.Close()
        End Using
        f.cmdAbout.PerformClick()
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub RoasterStateClosesOnOK()
        Dim f As New frmRoasterState
        f.Show()
        f.cmdOK.PerformClick()
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub ProfileQuickSelectListsTheSlotsAndGivesTheChosenOne()
        Dim p = Coffee_Roast.My.MyProject.Forms.frmProfiles.ProfileData
        Dim Data As New DataSet
        ' Each table is named by RoasterTests.H and given one column before the profile is stored
        ' in slot 2.
        Data.Tables.Add(RoasterTests.H(33290)).Columns.Add("Time")
        Data.Tables.Add(RoasterTests.H(33890)).Columns.Add("Bean Temp")
        p.UpdateProfile(2, "Kenya", 250, "12:00", 180, 210, "21", "40", Nothing, Nothing, Data, "55", 0, "", 0, New DataTable, New DataTable, "")
        ' Finally deletes slot 2 even when an assertion fails, so other tests see it empty.
        Try
            Dim f As New frmProfileQuickSelect
            f.Show()
            ' Only slot 2 holds a profile, so its neighbours in slots 1 and 3 show as empty.
            Assert.Equal({"EMPTY SLOT", "Kenya", "EMPTY SLOT"}, f.lstProfiles.Items.Cast(Of ListViewItem)().Take(3).Select(Function(i) i.Text))
            Using d As New Dialogs()
                f.cmdOK.PerformClick()
                Assert.Equal("Select a roast-profile to switch to, or click Cancel to return to the main window.", d.Messages.Single())
            End Using
            f.lstProfiles.Items(1).Selected = True
            ' Items(1) is slot 2, so ProfID must be 2.
            f.cmdOK.PerformClick()
            Assert.Equal(2, f.ProfID)
        Finally
            p.DeleteProfile(2)
        End Try
    End Sub
End Class
