' Works out development-time percentages for crack and roast markers, answers the toolbar buttons,
' turns the roast's Details table into tab-separated text, copies the running roast into the
' profile editor window, and applies temperature limits and defaults, sending them on to the
' device when one was found. The development-time methods share PointSaveCount as their divisor
' and write both a public field and a label. Both editor loaders close and reopen frmProfiles,
' fill its controls from this form's labels and values, and then redraw its graph and notes last.
Imports System.Threading
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.DataVisualization.Charting
Imports CDat
Imports CProf

Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Divisor for every development-time percentage, so those figures only mean something once it
    ''' is above zero.
    ''' </summary>
    Private PointSaveCount As Integer
    ''' <summary>
    ''' May hold one value or two joined by " / "; the editor loaders keep only the first part.
    ''' </summary>
    Public CurrDumpTemp As String
    Public MaxBean As Integer
    Public MaxDrum As Integer
    Public MaxExht As Integer
    Public MaxFlue As Integer
    Public DevTimeCrack1 As Double
    Public DevTimeCrack2 As Double
    Public DevTimeRoast1 As Double
    Public DevTimeRoast2 As Double

    ''' <summary>
    ''' CrackUsed 1 selects the first crack and any other value selects the second. For example,
    ''' CrackCount1 = 120 and PointSaveCount = 600 give 0.2 * 100 = 20, so the label shows "20.00%,
    ''' " followed by ConvertToTime(120).
    ''' </summary>
    Public Sub DoDevTimeEndCrack(ByVal CrackUsed As Integer)
        If CrackUsed = 1 Then
            Dim devtime As Double = Val(CrackCount1 / PointSaveCount) * 100
            DevTimeCrack1 = Math.Round(devtime, 2)
            lblDevTimeCrack1.Text = FormatNumber(DevTimeCrack1, 2, , , TriState.False) & "%, " & Func.ConvertToTime(CrackCount1)
        Else
            Dim devtime As Double = Val(CrackCount2 / PointSaveCount) * 100
            DevTimeCrack2 = Math.Round(devtime, 2)
            lblDevTimeCrack2.Text = FormatNumber(DevTimeCrack2, 2, , , TriState.False) & "%, " & Func.ConvertToTime(CrackCount2)
        End If
    End Sub

    ''' <summary>
    ''' Same calculation as DoDevTimeEndCrack, using the roast counters and labels, again with 1
    ''' selecting the first and any other value the second.
    ''' </summary>
    Public Sub DoDevTimeEndRoast(ByVal CrackUsed As Integer)
        If CrackUsed = 1 Then
            Dim devtime As Double = Val(CrackCountRoast1 / PointSaveCount) * 100
            DevTimeRoast1 = Math.Round(devtime, 2)
            lblDevTimeRoast1.Text = FormatNumber(DevTimeRoast1, 2, , , TriState.False) & "%, " & Func.ConvertToTime(CrackCountRoast1)
        Else
            Dim devtime As Double = Val(CrackCountRoast2 / PointSaveCount) * 100
            DevTimeRoast2 = Math.Round(devtime, 2)
            lblDevTimeRoast2.Text = FormatNumber(DevTimeRoast2, 2, , , TriState.False) & "%, " & Func.ConvertToTime(CrackCountRoast2)
        End If
    End Sub

    Private Sub cmdSettings_Click(sender As Object, e As EventArgs) Handles cmdSettings.Click
        ' Show does not block, so the main form stays disabled after this handler returns, until
        ' something re-enables it.
        Me.Enabled = False
        frmSettings.Show()
    End Sub

    Private Sub cmdAbout_Click(sender As Object, e As EventArgs) Handles cmdAbout.Click
        ' ShowDialog blocks this handler until the About window closes.
        frmAbout.ShowDialog()
    End Sub

    Private Sub cmdHelp_Click(sender As Object, e As EventArgs) Handles cmdHelp.Click
        frmHelp.ShowDialog()
    End Sub

    'A new downloader drops the queued items; WithEvents moves the handlers to it.
    Private Sub ResetUpdateClient()
        UpdateClient = New pelvifen.http_downloader
    End Sub

    Private Sub cmdProfiles_Click(sender As Object, e As EventArgs) Handles cmdProfiles.Click
        ' Refuses while a roast is running, before the main form is disabled or tmrRoast is
        ' touched.
        If Roasting = True Then
            MsgBox("Cannot go into the profile browser if a roast is currently in progress.  Please stop the roast on the main form first.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If
        Me.Enabled = False
        ' tmrRoast is stopped while the profile window is open.
        tmrRoast.Enabled = False
        frmProfiles.Show()
    End Sub
    Private Sub cmdEditProfile_Click(sender As Object, e As EventArgs) Handles cmdEditProfile.Click
        LoadProfileToEditor()
    End Sub

    ''' <summary>
    ''' Writes each Details row as columns 0 to 16 separated by tabs, ending with a newline. An
    ''' empty table returns "". A table with fewer than 17 columns fails on the first row.
    ''' </summary>
    Public Function RoastDataToCupStr() As String
        Dim RoastDataStr As String = ""
        For x As Integer = 0 To GraphData.Tables("Details").Rows.Count - 1
            Dim row As DataRow = GraphData.Tables("Details").Rows(x)
            RoastDataStr = RoastDataStr + row.Item(0).ToString + vbTab
            RoastDataStr = RoastDataStr + row.Item(1).ToString + vbTab
            RoastDataStr = RoastDataStr + row.Item(2).ToString + vbTab
            RoastDataStr = RoastDataStr + row.Item(3).ToString + vbTab
            RoastDataStr = RoastDataStr + row.Item(4).ToString + vbTab
            RoastDataStr = RoastDataStr + row.Item(5).ToString + vbTab
            RoastDataStr = RoastDataStr + row.Item(6).ToString + vbTab
            RoastDataStr = RoastDataStr + row.Item(7).ToString + vbTab
            RoastDataStr = RoastDataStr + row.Item(8).ToString + vbTab
            RoastDataStr = RoastDataStr + row.Item(9).ToString + vbTab
            RoastDataStr = RoastDataStr + row.Item(10).ToString + vbTab
            RoastDataStr = RoastDataStr + row.Item(11).ToString + vbTab
            RoastDataStr = RoastDataStr + row.Item(12).ToString + vbTab
            RoastDataStr = RoastDataStr + row.Item(13).ToString + vbTab
            RoastDataStr = RoastDataStr + row.Item(14).ToString + vbTab
            RoastDataStr = RoastDataStr + row.Item(15).ToString + vbTab
            RoastDataStr = RoastDataStr + row.Item(16).ToString + System.Environment.NewLine
        Next
        Return RoastDataStr
    End Function

    Private Sub LoadProfileToEditor()
        ' Any failing step is skipped and the remaining steps still run, so the editor can open
        ' only partly filled.
        On Error Resume Next
        Me.Enabled = False
        tmrRoast.Enabled = False
        ' Closing and reopening gives a fresh editor window, and DoEvents lets it handle its
        ' messages before its controls are set.
        frmProfiles.Close()
        Application.DoEvents()
        frmProfiles.Show()
        Application.DoEvents()
        frmProfiles.CurrProfile = CurrProfile
        ' Profile numbers start at 1 while combo box indexes start at 0, so profile 1 is index 0.
        frmProfiles.cmbProfiles.SelectedIndex = CurrProfile - 1
        ' When the selected entry starts with that resource text, the name box is left blank.
        ' Otherwise it takes the main form's profile name.
        If frmProfiles.cmbProfiles.Text.StartsWith(My.Resources.str55007) Then
            frmProfiles.txtProfName.Text = ""
        Else
            frmProfiles.txtProfName.Text = lblProfName.Text
        End If

        frmProfiles.EnableButtons(False)
        frmProfiles.cmdUpdate.Enabled = True
        frmProfiles.cmdExport.Enabled = False
        frmProfiles.Profdata = Me.GraphData
        ' The roast's notes go with its data, so that the profile saves them.
        GraphData.Tables(My.Resources.str43961).Rows(30)(0) = Func.NotestoString(Me.Graph, False)
        frmProfiles.lblAmbientTemp.Text = lblAmbient.Text
        frmProfiles.lblHumidity.Text = lblHumidity.Text
        ' A load temperature taken from the profile wins over the current setting.
        If UseProfLoadTemp = True Then
            frmProfiles.txtLoadTemp.Value = ProfLoadTemp
        Else
            frmProfiles.txtLoadTemp.Value = CInt(CurrLoadTemp.ToString)
        End If
        ' "420 / 215" becomes 420. A part that CInt cannot convert raises an error that On Error
        ' Resume Next skips, which leaves numDumpTemp unchanged.
        If CurrDumpTemp.Contains(" / ") = True Then
            Dim Temps() As String
            Temps = Split(CurrDumpTemp, " / ")
            frmProfiles.numDumpTemp.Value = CInt(Temps(0))
        Else
            frmProfiles.numDumpTemp.Value = CInt(CurrDumpTemp)
        End If
        frmProfiles.lblProfTime.Text = lblTimer.Text
        cmdEditProfile.Enabled = False
        frmProfiles.Show()
        Application.DoEvents()
        ' The graph is reset and loaded before the notes are drawn, so the notes land on the new
        ' graph.
        frmProfiles.ResetGraph(False)
        frmProfiles.LoadGraph()
        frmProfiles.loadNotesFromString(Func.NotestoString(Me.Graph, False), frmProfiles.Graph, frmProfiles.GraphP, False, -1)
    End Sub
    ''' <summary>
    ''' Follows the same steps as LoadProfileToEditor but calls LoadLocalProfile(-7) after the index
    ''' is chosen. It only ever clears the name box, never copies lblProfName into it, and leaves
    ''' cmdExport as it is.
    ''' </summary>
    Private Sub LoadLocalProfToEditor()
        On Error Resume Next
        Me.Enabled = False
        tmrRoast.Enabled = False

        frmProfiles.Close()
        Application.DoEvents()
        frmProfiles.Show()
        Application.DoEvents()
        frmProfiles.CurrProfile = CurrProfile
        frmProfiles.cmbProfiles.SelectedIndex = CurrProfile - 1
        ' Runs after CurrProfile and SelectedIndex are set, so it sees the chosen profile.
        frmProfiles.LoadLocalProfile(-7)

        If frmProfiles.cmbProfiles.Text.StartsWith(My.Resources.str55007) Then
            frmProfiles.txtProfName.Text = ""
        End If
        frmProfiles.EnableButtons(False)
        frmProfiles.cmdUpdate.Enabled = True
        frmProfiles.Profdata = Me.GraphData
        ' The roast's notes go with its data, so that the profile saves them.
        GraphData.Tables(My.Resources.str43961).Rows(30)(0) = Func.NotestoString(Me.Graph, False)
        frmProfiles.lblAmbientTemp.Text = lblAmbient.Text
        frmProfiles.lblHumidity.Text = lblHumidity.Text
        If UseProfLoadTemp = True Then
            frmProfiles.txtLoadTemp.Value = ProfLoadTemp
        Else
            frmProfiles.txtLoadTemp.Value = CInt(CurrLoadTemp.ToString)
        End If
        If CurrDumpTemp.Contains(" / ") = True Then
            Dim Temps() As String
            Temps = Split(CurrDumpTemp, " / ")
            frmProfiles.numDumpTemp.Value = CInt(Temps(0))
        Else
            frmProfiles.numDumpTemp.Value = CInt(CurrDumpTemp)
        End If
        frmProfiles.lblProfTime.Text = lblTimer.Text
        cmdEditProfile.Enabled = False
        frmProfiles.Show()
        Application.DoEvents()
        frmProfiles.ResetGraph(False)
        frmProfiles.LoadGraph()
        frmProfiles.loadNotesFromString(Func.NotestoString(Me.Graph, False), frmProfiles.Graph, frmProfiles.GraphP, False, -1)
    End Sub

    ''' <summary>
    ''' Stores the temperature limits and the gas, fan and drum defaults, then pushes the settings
    ''' to the device if one was found.
    ''' </summary>
    Public Sub SetTemps(ByVal MaxBeanTemp As Integer, ByVal MaxDrumTemp As Integer, ByVal MaxExhtTemp As Integer, ByVal MaxFlueTemp As Integer, ByVal MaxLoadTemp As Integer, ByVal DefUse As Boolean, ByVal Gasdef As Integer, ByVal Fandef As Integer, ByVal DefDrumSpeed As Integer)
        MaxBean = MaxBeanTemp
        MaxDrum = MaxDrumTemp
        MaxExht = MaxExhtTemp
        MaxFlue = MaxFlueTemp
        UseDef = DefUse
        DefGas = Gasdef
        DefFan = Fandef
        DefDSpeed = DefDrumSpeed
        ' A negative drum speed means no default was given. For example, -1 is replaced by
        ' DefDSpeedStatic.
        If DefDSpeed < 0 Then
            'Set the drum speed to the static level
            DefDSpeed = DefDSpeedStatic
        End If
        ' The load temperature is kept as text and converted back to a number to format the button
        ' caption.
        CurrLoadTemp = CStr(MaxLoadTemp)
        cmdLoadTemp.Text = Func.Deg(CDbl(CurrLoadTemp), True, False, 0, False)
        ' The flag is raised before the send, so it is set even when no device is present.
        ApplyTemps = True
        If FoundDevice = True Then
            ' Both calls run only when FoundDevice is True. ConfigTimeOut comes first, then
            ' CommandSent is sent.
            ConfigTimeOut("S")
            SendData(CommandSent)
            ' Pauses the calling thread, which is the UI thread when this is called from a form,
            ' for half a second after the send.
            Threading.Thread.Sleep(500)
        End If
    End Sub

    Private Sub cmdStart_Click(sender As Object, e As EventArgs) Handles cmdStart.Click
        ' Passes True into StartButton, which does the start work.
        StartButton(True)
    End Sub

End Class
