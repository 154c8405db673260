Imports CProf.Profiler
Imports CDat.CFunctions
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class frmProfiles
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' ProfNumber -7 means "use the combo selection": only that path checks the selection, skips
    ''' profiles not stored locally and catches load errors. Any other number loads that slot
    ''' directly.
    ''' </summary>
    Sub LoadLocalProfile(Optional ByVal ProfNumber As Integer = -7)
        'Loads a profile that exists locally
        If ProfNumber = -7 Then
            If cmbProfiles.SelectedIndex < 0 Then
                MsgBox(My.Resources.str55006, MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            cmdUpdate.Enabled = True 'We can update local profiles

            ' An item beginning with str55007 marks a slot with no local save. Only the device
            ' download stays enabled, and the method stops before reading any rows.
            If cmbProfiles.Text.StartsWith(My.Resources.str55007) Then
                CurrProfile = cmbProfiles.SelectedIndex + 1
                cmdAutoRun.Enabled = False     'Manually selected profile, none loaded. start button edit not available
                cmdExport.Enabled = False   'Cannot export a profile that does not exist locally
                cmdUpdate.Enabled = False   'Cannot update a profile that has not been saved locally
                pnlEdit.Visible = False
                cmdAdvancedEdit.Visible = False
                cmdUploadProfile.Enabled = False  'Can't upload a profile without roast data
                If Not frmMain.Homebrew Then
                    MsgBox(My.Resources.str55008, MsgBoxStyle.Information, My.Resources.str55009)
                Else
                    MsgBox(My.Resources.str55010, MsgBoxStyle.Information, My.Resources.str55009)
                End If
                ResetGraph(False)

                cmdDLDevice.Enabled = True  'We can now download this to the device if one is attached

                Exit Sub
            End If


            lblStatus1.Text = My.Resources.str55011 'Please wait...
            ' Refresh so the wait text is painted before the load blocks the UI thread.
            Me.Refresh()
            ResetGraph(False)

            Try
                If ProfNumber = -7 Then
                    Profdata = ProfileData.LoadProfile(cmbProfiles.SelectedIndex + 1)
                Else
                    Profdata = ProfileData.LoadProfile(ProfNumber)
                    CurrProfile = ProfNumber

                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, My.Resources.str55012) ' "Advisory From Profile Browser"
                lblStatus1.Text = ""
                Exit Sub
            End Try
        Else
            Profdata = ProfileData.LoadProfile(ProfNumber)
        End If

        ' Rows are read by position in column 0. Rows 0-7 are the header fields, 8-18 cupping,
        ' 19-28 the ten advanced slots, 29 Agtron, 30 notes and 31 rules. Reordering the saved
        ' rows breaks every read below.
        txtProfName.Text = Profdata.Tables(My.Resources.str43961).Rows(0).Item(0).ToString   'Profile Name
        ' A batch size that is not numeric throws here, outside any Try.
        txtBatchSize.Value = CDbl(Profdata.Tables(My.Resources.str43961).Rows(1).Item(0).ToString)   'Batch Size
        lblProfTime.Text = Profdata.Tables(My.Resources.str43961).Rows(2).Item(0).ToString   'Profile Time

        ' A load temperature that fails to convert is ignored and the control keeps its previous
        ' value.
        Try
            txtLoadTemp.Value = Func.Deg(CInt(Profdata.Tables(My.Resources.str43961).Rows(3).Item(0).ToString), False, False, 0, False)   'Load Temp
        Catch
        End Try

        ' Only the part before the first str44000 separator is used as the dump temperature.
        Dim Temp As String() = Split(Profdata.Tables(My.Resources.str43961).Rows(4).Item(0).ToString, My.Resources.str44000)    'Dump temp
        Try
            numDumpTemp.Value = Func.Deg(Temp(0), False, False, 0, False)
        Catch
        End Try

        lblAmbientTemp.Text = Profdata.Tables(My.Resources.str43961).Rows(5).Item(0).ToString   'Ambient    
        lblHumidity.Text = Profdata.Tables(My.Resources.str43961).Rows(6).Item(0).ToString   'Humidity
        lblModified.Text = Profdata.Tables(My.Resources.str43961).Rows(7).Item(0).ToString   'Modified on

        'And now load the cupping
        If CrackStart(1, True, False) <> My.Resources.str55013 And frmMain.proSweet Then
            lbl1stCrackStart.Text = CrackStart(1, True, False)
        Else
            lbl1stCrackStart.Text = My.Resources.str55000
        End If

        'labels
        CupDetails.Acidity = Profdata.Tables(My.Resources.str43961).Rows(8).Item(0).ToString   'acidity
        CupDetails.AfterTaste = Profdata.Tables(My.Resources.str43961).Rows(9).Item(0).ToString
        CupDetails.Aroma = Profdata.Tables(My.Resources.str43961).Rows(10).Item(0).ToString
        CupDetails.Balance = Profdata.Tables(My.Resources.str43961).Rows(11).Item(0).ToString
        CupDetails.Body = Profdata.Tables(My.Resources.str43961).Rows(12).Item(0).ToString
        CupDetails.CleanCup = Profdata.Tables(My.Resources.str43961).Rows(13).Item(0).ToString
        CupDetails.Fragrance = Profdata.Tables(My.Resources.str43961).Rows(14).Item(0).ToString
        CupDetails.Head = Profdata.Tables(My.Resources.str43961).Rows(15).Item(0).ToString
        CupDetails.Sweetness = Profdata.Tables(My.Resources.str43961).Rows(16).Item(0).ToString
        CupDetails.Flavour = Profdata.Tables(My.Resources.str43961).Rows(17).Item(0).ToString
        CupDetails.CupNotes = Profdata.Tables(My.Resources.str43961).Rows(18).Item(0).ToString  'Notes

        ' Each of rows 19-28 holds six fields split by str46806, in the order Use, Min, Max, Gas,
        ' Fan, Ignore. A row with fewer than six fields throws an IndexOutOfRangeException that
        ' nothing here catches.
        Dim AdvEdtStr As String() = Split(Profdata.Tables(My.Resources.str43961).Rows(19).Item(0).ToString, My.Resources.str46806)
        AdvancedEdit.Use1 = AdvEdtStr(0)   'Use
        AdvancedEdit.Min1 = AdvEdtStr(1)   'Min
        AdvancedEdit.Max1 = AdvEdtStr(2)   'Max
        AdvancedEdit.Gas1 = AdvEdtStr(3)   'Gas
        AdvancedEdit.Fan1 = AdvEdtStr(4)   'Fan
        AdvancedEdit.Ignore1 = AdvEdtStr(5)   'Ignore

        AdvEdtStr = Split(Profdata.Tables(My.Resources.str43961).Rows(20).Item(0).ToString, My.Resources.str46806)
        AdvancedEdit.Use2 = AdvEdtStr(0)   'Use
        AdvancedEdit.Min2 = AdvEdtStr(1)   'Min
        AdvancedEdit.Max2 = AdvEdtStr(2)   'Max
        AdvancedEdit.Gas2 = AdvEdtStr(3)   'Gas
        AdvancedEdit.Fan2 = AdvEdtStr(4)   'Fan
        AdvancedEdit.Ignore2 = AdvEdtStr(5)   'Ignore

        AdvEdtStr = Split(Profdata.Tables(My.Resources.str43961).Rows(21).Item(0).ToString, My.Resources.str46806)
        AdvancedEdit.Use3 = AdvEdtStr(0)   'Use
        AdvancedEdit.Min3 = AdvEdtStr(1)   'Min
        AdvancedEdit.Max3 = AdvEdtStr(2)   'Max
        AdvancedEdit.Gas3 = AdvEdtStr(3)   'Gas
        AdvancedEdit.Fan3 = AdvEdtStr(4)   'Fan
        AdvancedEdit.Ignore3 = AdvEdtStr(5)   'Ignore

        AdvEdtStr = Split(Profdata.Tables(My.Resources.str43961).Rows(22).Item(0).ToString, My.Resources.str46806)
        AdvancedEdit.Use4 = AdvEdtStr(0)   'Use
        AdvancedEdit.Min4 = AdvEdtStr(1)   'Min
        AdvancedEdit.Max4 = AdvEdtStr(2)   'Max
        AdvancedEdit.Gas4 = AdvEdtStr(3)   'Gas
        AdvancedEdit.Fan4 = AdvEdtStr(4)   'Fan
        AdvancedEdit.Ignore4 = AdvEdtStr(5)   'Ignore

        AdvEdtStr = Split(Profdata.Tables(My.Resources.str43961).Rows(23).Item(0).ToString, My.Resources.str46806)
        AdvancedEdit.Use5 = AdvEdtStr(0)   'Use
        AdvancedEdit.Min5 = AdvEdtStr(1)   'Min
        AdvancedEdit.Max5 = AdvEdtStr(2)   'Max
        AdvancedEdit.Gas5 = AdvEdtStr(3)   'Gas
        AdvancedEdit.Fan5 = AdvEdtStr(4)   'Fan
        AdvancedEdit.Ignore5 = AdvEdtStr(5)   'Ignore

        AdvEdtStr = Split(Profdata.Tables(My.Resources.str43961).Rows(24).Item(0).ToString, My.Resources.str46806)
        AdvancedEdit.Use6 = AdvEdtStr(0)   'Use
        AdvancedEdit.Min6 = AdvEdtStr(1)   'Min
        AdvancedEdit.Max6 = AdvEdtStr(2)   'Max
        AdvancedEdit.Gas6 = AdvEdtStr(3)   'Gas
        AdvancedEdit.Fan6 = AdvEdtStr(4)   'Fan
        AdvancedEdit.Ignore6 = AdvEdtStr(5)   'Ignore


        AdvEdtStr = Split(Profdata.Tables(My.Resources.str43961).Rows(25).Item(0).ToString, My.Resources.str46806)
        AdvancedEdit.Use7 = AdvEdtStr(0)   'Use
        AdvancedEdit.Min7 = AdvEdtStr(1)   'Min
        AdvancedEdit.Max7 = AdvEdtStr(2)   'Max
        AdvancedEdit.Gas7 = AdvEdtStr(3)   'Gas
        AdvancedEdit.Fan7 = AdvEdtStr(4)   'Fan
        AdvancedEdit.Ignore7 = AdvEdtStr(5)   'Ignore
        AdvEdtStr = Split(Profdata.Tables(My.Resources.str43961).Rows(26).Item(0).ToString, My.Resources.str46806)
        AdvancedEdit.Use8 = AdvEdtStr(0)   'Use
        AdvancedEdit.Min8 = AdvEdtStr(1)   'Min
        AdvancedEdit.Max8 = AdvEdtStr(2)   'Max
        AdvancedEdit.Gas8 = AdvEdtStr(3)   'Gas
        AdvancedEdit.Fan8 = AdvEdtStr(4)   'Fan
        AdvancedEdit.Ignore8 = AdvEdtStr(5)   'Ignore


        AdvEdtStr = Split(Profdata.Tables(My.Resources.str43961).Rows(27).Item(0).ToString, My.Resources.str46806)
        AdvancedEdit.Use9 = AdvEdtStr(0)   'Use
        AdvancedEdit.Min9 = AdvEdtStr(1)   'Min
        AdvancedEdit.Max9 = AdvEdtStr(2)   'Max
        AdvancedEdit.Gas9 = AdvEdtStr(3)   'Gas
        AdvancedEdit.Fan9 = AdvEdtStr(4)   'Fan
        AdvancedEdit.Ignore9 = AdvEdtStr(5)   'Ignore


        AdvEdtStr = Split(Profdata.Tables(My.Resources.str43961).Rows(28).Item(0).ToString, My.Resources.str46806)
        AdvancedEdit.Use10 = AdvEdtStr(0)   'Use
        AdvancedEdit.Min10 = AdvEdtStr(1)   'Min
        AdvancedEdit.Max10 = AdvEdtStr(2)   'Max
        AdvancedEdit.Gas10 = AdvEdtStr(3)   'Gas
        AdvancedEdit.Fan10 = AdvEdtStr(4)   'Fan
        AdvancedEdit.Ignore10 = AdvEdtStr(5)   'Ignore

        AdvEdtStr = Split(Profdata.Tables(My.Resources.str43961).Rows(28).Item(0).ToString, My.Resources.str46842)
        AgtronData = Profdata.Tables(My.Resources.str43961).Rows(29).Item(0).ToString  'Agtron results

        'Finally, add in any notes recorded
        If frmMain.proSweet Then
            ' The notes row is optional, so a save with only 30 rows loads without notes.
            If Profdata.Tables(My.Resources.str43961).Rows.Count >= 31 Then
                NoteStr = Profdata.Tables(My.Resources.str43961).Rows(30).Item(0).ToString  'Notes from a locally saved profile
                loadNotesFromString(NoteStr, Graph, GraphP)
            End If
        End If

        'And finally, load any rules assigned to this profile
        If Profdata.Tables(My.Resources.str43961).Rows.Count >= 32 Then
            ProfRules = Func.StringToRules(Profdata.Tables(My.Resources.str43961).Rows(31).Item(0).ToString)
        Else
            lblStatus1.Text = My.Resources.str55014
            UpdateLocalProfile(True, ProfNumber, "")
            LoadLocalProfile(ProfNumber)
            Exit Sub
        End If


        ' Notes are placed before the curves are loaded.
        LoadGraph() 'Add RoR, temps et al

        ' Slots are shown 1-based, so combo index 0 reads as slot 1.
        CurrProfile = If(ProfNumber = -7, cmbProfiles.SelectedIndex + 1, ProfNumber) 'save the current profile so we can restore it if need be      
        lblStatus1.Text = My.Resources.str55015 & CurrProfile & My.Resources.str55016


        If Not frmMain.FoundDevice Then
            cmdAutoRun.Enabled = False   'Manually selected profile, none loaded. start button edit does nothing for now
        End If

        'If a device is connected, let's get as much of the advanced editing functionality working as possible at this end
        ' This may not provide full compatibility, but its got most of what you need in terms of most setting within the PID.
        If frmMain.FoundDevice And Not frmMain.Homebrew Then  'We are connected to an Aillio Bullet
            cmdAdvancedEdit.Visible = True
            cmdCupProperties.Visible = True
            pnlEdit.Visible = True
            cmdUploadProfile.Enabled = True
            cmdDLDevice.Enabled = True
            cmdAutoRun.Enabled = True
            cmdExport.Enabled = True
            cmdDeleteLocal.Enabled = True 'Deleting locally is not the same as deleting from the Aillio
            cmdRoasterProfiles.Enabled = True
            cmdDeleteLocal.Enabled = True 'Deleting locally allows to 'empty' that slot on the Aillio
        Else
            cmdAdvancedEdit.Visible = True
            cmdCupProperties.Visible = True
            pnlEdit.Visible = True
            cmdExport.Enabled = True

            If frmMain.FoundDevice Then cmdAutoRun.Enabled = True
        End If


        ' Every path that reaches this point enables local delete and the chart options.
        cmdDeleteLocal.Enabled = True 'Deleting locally allows to 'empty' that slot
        chkAddNote.Enabled = True
        chkAdjustTime.Enabled = True
        chkZoom.Checked = False
        chkZoom.Enabled = True

        Graph.Invalidate()

        GraphP.Invalidate()

        ' These tables are read from ProfileData after LoadProfile has run.
        CuppingData = ProfileData.CuppingDT
        ProfileCupData = ProfileData.ProSweetBlendDT

        ExtraDataStr = ProfileData.ExtraCupData

    End Sub

    Sub LoadCupping()
    End Sub


    ' ******************************************************************************
    '
    ' Routine:  loadNotesFromString()
    '
    ' Description: Reads the notes from the passed-in string and adds events to the
    '              input chart. 
    '
    ' Parameters: NoteString - Comma-separate value string of of notes which contains a
    '                          floating-point time in fractional minutes followed by a
    '                          corresponding note.
    '             ToGraph - Which graph the notes are added to
    '             ToGraphPcent - For ProSweet (same graph,same xaxis but different
    '                            y hand side axes.
    '             CompareNotes - if true the notes from a comparison roast are added instead
    '
    ' Returns: Nothing
    '
    Sub loadNotesFromString(ByVal NoteString As String, ByVal ToGraph As Chart, ByVal ToGraphPcent As Chart, Optional ByVal CompareNotes As Boolean = False, Optional ByVal MaxX As Double = -1)
        ' NoteString lines look like "2.5,,First~ light": time in minutes, then text. "~" stands
        ' for a comma, so that line's label reads "First, light".
        Dim i As Integer  'counters

        'Cleanup any existing note points
        If Not CompareNotes Then
            ' Series 18192 holds this roast's notes and 18080 the comparison notes, so each kind
            ' only clears its own.
            ToGraph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.Clear()
            ToGraphPcent.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.Clear()
        Else
            ToGraph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18080)).Points.Clear()
            ToGraphPcent.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18080)).Points.Clear()
        End If

        'Now add any new ones from the passed-in string.
        Dim lines As String() = Split(NoteString, vbCrLf)

        'Step through the string, maybe - line by line. 
        For i = 1 To lines.Count - 2
            Dim Line As String() = Split(lines(i), ",,") 'Split at each line at ,,
            ' MaxX is in seconds and note times are in minutes, so MaxX 600 keeps notes up to
            ' 10.0. MaxX -1 means no limit.
            If Line(0) <= MaxX / 60 Or MaxX = -1 Then   'Only show notes we actually have room for

                Dim DP As New DataPoint
                DP.XValue = Line(0)
                ' Marks sit at the current top of Graph's Y axis, so they follow whatever maximum
                ' is set before this call.
                DP.YValues(0) = Graph.ChartAreas(0).AxisY.Maximum
                DP.Label = Replace(Line(1), "~", ",")
                DP.ToolTip = Replace(Line(1), "~", ",")
                If Not CompareNotes Then
                    ToGraph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.Add(DP)
                    ' The same DataPoint object is added to both charts.
                    ToGraphPcent.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)).Points.Add(DP)
                Else
                    ToGraph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18080)).Points.Add(DP)
                    ToGraphPcent.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18080)).Points.Add(DP)
                End If

            End If
        Next i

        ' Graph and GraphP are redrawn whichever charts were passed in.
        Graph.Invalidate()
        GraphP.Invalidate()

    End Sub


End Class
