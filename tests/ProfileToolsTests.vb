Imports Coffee_Roast
Imports Tests.ProfileJobsTests

''' <summary>The comparer, filter, cupping and graph jobs of the profiles window, on profiles saved as a finished roast saves them.</summary>
<Collection("Forms")>
Public Class ProfileToolsTests
    Implements IDisposable

    Private ReadOnly Main As frmMain = Coffee_Roast.My.MyProject.Forms.frmMain

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Uses the same clean-up as ProfileJobsTests, so saved slots and extra windows never carry
        ' over between tests.
        CloseProfileWindows()
    End Sub

    ''' <summary>Runs the step on the first shown window of type T (a modal one waits in its own loop), keeping what it throws.</summary>
    Friend Shared Function WhenShown(Of T As Form)(doStep As Action(Of T), failures As List(Of Exception)) As Timer
        ' The timer polls every 100 ms on the UI thread. It keeps ticking inside a modal window's
        ' own message loop, so the step runs while ShowDialog blocks the caller.
        Dim tick As New Timer With {.Interval = 100}
        AddHandler tick.Tick, Sub()
                                  Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                  If f Is Nothing Then Return
                                  ' Stopped before the step runs, so the step runs once even if it
                                  ' pumps messages itself.
                                  tick.Stop()
                                  Try
                                      doStep(f)
                                  Catch ex As Exception
                                      ' The failure is kept for the test to assert on. The window
                                      ' is closed so the blocked ShowDialog returns instead of
                                      ' hanging the test.
                                      failures.Add(ex)
                                      f.Close()
                                  End Try
                              End Sub
        tick.Start()
        ' Returned so that the caller's Using disposes it, which also stops it if the window never
        ' appeared.
        Return tick
    End Function

    ''' <summary>Opens the profile window as cmdProfiles does and saves two roasts in slots 2 and 3.</summary>
    Private Function OpenWithTwoRoasts() As frmProfiles
        Click(Main, "cmdProfiles_Click")
        Dim p = Coffee_Roast.My.MyProject.Forms.frmProfiles
        ' Batch sizes 2 and 3 let the amount filter tell the two roasts apart. Without marks, 40
        ' and 50 seconds give 41 and 51 points.
        SaveRoast(p, 2, "Kenya", 40, False, 2)
        SaveRoast(p, 3, "Peru", 50, False, 3)
        Return p
    End Function

    <Fact>
    Public Sub CompareAddsProfilesTogglesRemovesAndClears()
        Dim p = OpenWithTwoRoasts()
        Main.proSweet = True
        Dim failures As New List(Of Exception)
        Dim mixed As New List(Of String), points As Integer, hidden As Double, gasHidden As Double, afterRemove As Integer, afterClear As Integer
        Dim messages As List(Of String) = Nothing
        ' Both timers are armed before the click. Each one handles the first visible window of its
        ' own type, so the steps run in whatever order the windows appear.
        Using pick = WhenShown(Of frmProfFilter)(Sub(f)
                                                    For Each item As ListViewItem In f.LstProfiles.Items : item.Selected = True : Next
                                                    f.cmdLoadProfile.PerformClick()
                                                End Sub, failures)
            Using work = WhenShown(Of frmProfileComparer)(Sub(c)
                                                             Click(c, "cmdAddRule_Click")
                                                             mixed.AddRange(c.GraphMixed.Series.Select(Function(s) s.Name))
                                                             points = c.GraphBean.Series("Kenya").Points.Count
                                                             c.opBean.Checked = False
                                                             ' With the bean option off, the Peru series keeps
                                                             ' its points, but their value becomes -1000, which
                                                             ' is asserted below.
                                                             hidden = c.GraphMixed.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19364) & "Peru").Points(10).YValues(0)
                                                             c.opGas.Checked = False
                                                             gasHidden = c.GraphMixedP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19472) & "Peru").Points(10).YValues(0)
                                                             Using d As New Dialogs("OK")
                                                                 ' This remove runs before any list item is selected
                                                                 ' and raises one box, answered OK.
                                                                 Click(c, "cmdRemove_Click")
                                                                 messages = d.Messages
                                                             End Using
                                                             c.LstProfiles.Items(0).Selected = True
                                                             Click(c, "cmdRemove_Click")
                                                             afterRemove = c.LstProfiles.Items.Count
                                                             Click(c, "cmdClear_Click")
                                                             ' List items plus chart series minus one is 0 only
                                                             ' when the list is empty and a single series
                                                             ' remains.
                                                             afterClear = c.LstProfiles.Items.Count + c.GraphBean.Series.Count - 1
                                                             c.Close()
                                                         End Sub, failures)
                ' The click blocks until the comparer closes at the end of its step. The Using
                ' blocks then dispose both timers.
                Click(p, "cmdProfCompare_Click")
            End Using
        End Using
        Assert.Empty(failures)
        Assert.Contains(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19364) & "Kenya", mixed)
        Assert.Contains(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(19572) & "Peru", mixed)
        Assert.Equal(41, points)
        ' Hidden points read -1000 on both mixed graphs.
        Assert.Equal(-1000.0, hidden)
        Assert.Equal(-1000.0, gasHidden)
        Assert.Equal(1, messages.Count)
        Assert.Equal(1, afterRemove)
        Assert.Equal(0, afterClear)
    End Sub

    <Fact>
    Public Sub FilterListsByNameAmountAndDateClearsAndLoadsTheChosenProfile()
        Dim p = OpenWithTwoRoasts()
        Dim failures As New List(Of Exception)
        Dim byAmount As String = "", cleared As Integer, byName As Integer, byDate As Integer
        Using work = WhenShown(Of frmProfFilter)(Sub(f)
                                                    f.cmbFilter.SelectedIndex = 1
                                                    ' Filter 1 with both bounds at 3 keeps only batch
                                                    ' size 3, so only Peru is listed.
                                                    f.numVal1.Value = 3 : f.numVal2.Value = 3
                                                    Click(f, "cmdGO_Click")
                                                    byAmount = String.Join(",", f.LstProfiles.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(2).Text))
                                                    f.cmbFilter.SelectedIndex = 6
                                                    ' Filter 6 with a window of now ± 5 minutes matches
                                                    ' both roasts saved moments earlier.
                                                    f.DTfrom.Value = Now.AddMinutes(-5) : f.DTto.Value = Now.AddMinutes(5)
                                                    Click(f, "cmdGO_Click")
                                                    byDate = f.LstProfiles.Items.Count
                                                    Click(f, "cmdClear_Click")
                                                    cleared = f.LstProfiles.Items.Count
                                                    f.cmbFilter.SelectedIndex = 0
                                                    ' "KEN" finds Kenya, so byName is 1.
                                                    f.txtFilter.Text = "KEN"
                                                    Click(f, "cmdGO_Click")
                                                    byName = f.LstProfiles.Items.Count
                                                    f.LstProfiles.Items(0).Selected = True
                                                    ' Loading from the filter fills the profile window
                                                    ' with Kenya; this is asserted once the modal loop
                                                    ' has returned.
                                                    Click(f, "cmdLoadProfile_Click")
                                                End Sub, failures)
            Click(p, "cmdFilter_Click")
        End Using
        Assert.Empty(failures)
        Assert.Equal("Peru", byAmount)
        Assert.Equal(2, byDate)
        Assert.Equal(2, cleared)
        Assert.Equal(1, byName)
        Assert.Equal("Kenya", p.txtProfName.Text)
        Assert.Equal(41, p.Graph.Series(RoasterTests.H(381)).Points.Count)
    End Sub

    <Fact>
    Public Sub CupScoresNotesAndColourAreEnteredViewedClearedAndUpdated()
        Dim p = OpenWithTwoRoasts()
        ' Index 1 is slot 2, the Kenya roast.
        p.cmbProfiles.SelectedIndex = 1
        Click(p, "cmdLoadProfile_Click")
        Click(p, "cmdCupProperties_Click")
        Dim c = Coffee_Roast.My.MyProject.Forms.frmCupProfile
        c.tb1.Value = 7
        c.txtNotes.Text = "fruity"
        Dim png As String
        ' A 4×4 PNG encoded as Base64 becomes the image line of the colour data.
        Using img As New Bitmap(4, 4), ms As New MemoryStream()
            img.Save(ms, Imaging.ImageFormat.Png)
            png = Convert.ToBase64String(ms.ToArray())
        End Using
        ' Three lines: values separated by "|" starting with 58, then the numbers 1 to 24, then
        ' the image. The first value becomes the Agtron label.
        c.LoadColorData("58|57|56|2" & vbNewLine & String.Join("|", Enumerable.Range(1, 24)) & vbNewLine & png)
        Assert.Equal("58", c.lblAgtron.Text)
        Using d As New Dialogs("OK")
            ' Viewing the image raises one box, answered OK. The image window then holds the
            ' decoded picture.
            Click(c, "cmdViewRoastImage_Click")
        End Using
        Assert.NotNull(Coffee_Roast.My.MyProject.Forms.frmRoastImage.PBRoast.Image)
        Using d As New Dialogs("Yes")
            ' Yes confirms the clear, and the Agtron label goes back to "___".
            Click(c, "cmdClear_Click")
        End Using
        Assert.Equal("___", c.lblAgtron.Text)
        ' Update copies tb1's 7 into Acidity and the notes into CupNotes on the profile window.
        Click(c, "cmdUpdate_Click")
        Assert.Equal(7, p.CupDetails.Acidity)
        Assert.Equal("fruity", p.CupDetails.CupNotes)
    End Sub

    <Fact>
    Public Sub CuppingSessionIsSavedPlottedDeletedAndKeptWithTheProfile()
        Dim p = OpenWithTwoRoasts()
        p.cmbProfiles.SelectedIndex = 1
        Click(p, "cmdLoadProfile_Click")
        Main.LabSweet = True
        Try
            ' LabSweet is set only around the launch and reset in Finally, so a failure cannot
            ' leave it on.
            p.LaunchCuppingWindow(True, "", 2)
        Finally
            Main.LabSweet = False
        End Try
        Dim c = Coffee_Roast.My.MyProject.Forms.frmCuppingProfile
        Click(c, "cmdUpdate_Click")
        ' Update adds a session, and checking it plots the session's series, for example "BT #1".
        c.LstProfiles.Items(0).Checked = True
        Assert.Contains("BT #1", c.GraphMixed.Series.Select(Function(x) x.Name))
        ' Each session's series sits in its chart's area, so it is drawn.
        Assert.Same(c.GraphMixedP.ChartAreas(0), c.GraphMixedP.ChartAreas(c.GraphMixedP.Series("Gas #1").ChartArea))
        Click(c, "cmdSaveandClose_Click")
        ' Save and close leaves exactly one session row on the profile.
        Assert.Equal(1, p.CuppingData.Rows.Count)
        Main.LabSweet = True
        p.LaunchCuppingWindow()
        Main.LabSweet = False
        c = Coffee_Roast.My.MyProject.Forms.frmCuppingProfile
        c.LstProfiles.Items(0).Checked = True
        Using d As New Dialogs("Yes")
            ' Yes confirms the delete, which empties the session list.
            Click(c, "cmdDelete_Click")
        End Using
        Assert.Equal(0, c.LstProfiles.Items.Count)
    End Sub

    <Fact>
    Public Sub NotesTurningPointAndZoomWorkOnTheLoadedProfile()
        Dim p = OpenWithTwoRoasts()
        Main.proSweet = True
        p.cmbProfiles.SelectedIndex = 1
        Click(p, "cmdLoadProfile_Click")
        ' The turning point reads 100, the first column's value at second 0, the lowest in this
        ' rising roast.
        Assert.StartsWith("100", p.lblTurnPoint.Text)
        ' Row 30 of table 4 gets a note text framed by line breaks with the fields 0.25, empty and
        ' Yellow. After a save and reload it shows as one point whose tooltip is Yellow.
        p.Profdata.Tables(4).Rows(30)(0) = vbCrLf & "0.25,,Yellow" & vbCrLf
        p.UpdateLocalProfile(True)
        Click(p, "cmdLoadProfile_Click")
        Assert.Equal("Yellow", p.Graph.Series(RoasterTests.H(18192)).Points.Single().ToolTip)
        Assert.Equal(41, p.Graph.Series(RoasterTests.H(381)).Points.Count)
        p.chkZoom.Checked = True
        ' Zoom on makes the x axis zoomable and disables Add Note; zoom off turns the zoom back
        ' off.
        Assert.True(p.Graph.ChartAreas(0).AxisX.ScaleView.Zoomable)
        Assert.False(p.chkAddNote.Enabled)
        p.chkZoom.Checked = False
        Assert.False(p.Graph.ChartAreas(0).AxisX.ScaleView.Zoomable)
        ' With Adjust Times ticked, a double-click on the lower graph asks to cut the profile there.
        p.chkAdjustTime.Checked = True
        Using d As New Dialogs("No")
            ' A left double-click at pixel (5, 5). Answering No leaves the profile uncut.
            RoasterTests.Raise(p.GraphP, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
            Assert.Contains("will be deleted", d.Messages.Single)
        End Using
    End Sub

    <Fact>
    Public Sub FullScreenGraphTogglesSeriesScalesAndSetsSensitivity()
        Dim p = OpenWithTwoRoasts()
        p.cmbProfiles.SelectedIndex = 1
        Click(p, "cmdLoadProfile_Click")
        ' Starts the graph window from the stored sensitivity. The value is set to 0 again after
        ' the run.
        Main.RoRSensitivity = Main.AppS.RoRSensitivity
        Dim failures As New List(Of Exception)
        Dim drum As Integer, cleared As Integer, top As Double, bottom As Double
        Using work = WhenShown(Of frmGraph)(Sub(g)
                                                ' The boxes work once the window manager has activated the window.
                                                RoasterTests.Until(Function() g.FormReady, 10)
                                                g.chkDrum.Checked = True
                                                ' Ticking Drum fills DrumDelta with the 41 points,
                                                ' and unticking empties it.
                                                drum = g.graphBCPM.Series("DrumDelta").Points.Count
                                                g.chkDrum.Checked = False
                                                cleared = g.graphBCPM.Series("DrumDelta").Points.Count
                                                g.tbRoRYPlus.Value = 40
                                                g.tbRoRyNeg.Value = 30
                                                ' With the plus bar at 40 and the minus bar at 30,
                                                ' the axis spans 40 to -30.
                                                top = g.graphBCPM.ChartAreas(0).AxisY.Maximum
                                                bottom = g.graphBCPM.ChartAreas(0).AxisY.Minimum
                                                g.tbSensitivity.Value = 3
                                                ' MouseUp is invoked directly because setting Value
                                                ' alone does not raise it. It carries the
                                                ' sensitivity of 3 to the main window.
                                                g.GetType().GetMethod("tbSensitivity_MouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {Nothing, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
                                                ' Closing ends the graph window's modal loop, so the
                                                ' cmdFS click returns.
                                                g.cmdClose.PerformClick()
                                            End Sub, failures)
            Click(p, "cmdFS_Click")
        End Using
        ' Its Close gives the profiles window back.
        Assert.True(p.Enabled)
        ' Read and then reset before the assertions, so a failed assertion does not leave the
        ' value set.
        Dim sensitivity = Main.RoRSensitivity
        Main.RoRSensitivity = 0
        Assert.Empty(failures)
        Assert.Equal(41, drum)
        Assert.Equal(0, cleared)
        Assert.Equal({40.0, -30.0}, {top, bottom})
        Assert.Equal(3, sensitivity)
    End Sub
End Class
