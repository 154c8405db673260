' Saves the profile being edited on the form and switches recorded curves on and off on the two
' charts. UpdateLocalProfile first validates the name and data unless messages are suppressed. It
' then converts the load and dump temperatures for storage and writes everything through
' ProfileData.UpdateProfile. Finally it rebuilds the profile list while keeping the selection and
' may offer to send the profile to a connected roaster. Six CheckedChanged handlers share one
' pattern: a ticked box plots one column of Profdata and the same column of Comparedata as two
' series, and a cleared box empties both series. None of them act until GraphLoaded is true.
Imports CProf
Imports CDat
Imports CSet
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class frmProfiles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set outside this file; while it is False every checkbox handler below returns at once, so
    ''' ticking boxes before the charts are ready plots nothing.
    ''' </summary>
    Dim GraphLoaded As Boolean

#Region " Profile Data Handling "
    ''' <summary>The output the visual edit works on, saved with the profile: 0 gas, 1 fan, 2 drum speed.</summary>
    Private Function getSelectedOutputType() As Integer
        ' radFan is tested before radRPM, so fan wins if both report Checked; with neither checked
        ' the result falls through to 0.
        If radFan.Checked Then Return 1
        If radRPM.Checked Then Return 2
        Return 0
    End Function

    ' ****************************************************
    ' Profile Data Handling
    ' ****************************************************
    Public Sub UpdateLocalProfile(Optional ByVal SupressMsgs As Boolean = False, Optional ByVal ProfNumber As Integer = -7, Optional ByVal Profname As String = "")
        'Load values from the form into memory
        Dim LoadTemp As Integer
        ' Both temperatures are whole numbers; CInt rounds half to even, so a dial value of 180.5
        ' is stored as 180 and 180.6 as 181.
        Dim DumpTemp As Integer

        ' All three checks run only when messages are shown; a silent save skips them, so it can
        ' write an empty name or a profile with no data rows.
        If SupressMsgs = False Then
            If txtProfName.Text = "" Then
                MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1059), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(104))
                ' Re-enables the update button so the user can correct the name and try again.
                cmdUpdate.Enabled = True
                Exit Sub
            End If
            If txtProfName.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(50) Then
                MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1060), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(104))
                Exit Sub
            End If
            ' An empty data table is still saved if the user answers Yes; any other answer
            ' abandons the save before anything is written.
            If Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count = 0 Then
                If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1061), MsgBoxStyle.Question + MsgBoxStyle.YesNo, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16)) <> MsgBoxResult.Yes Then Exit Sub
            End If
        End If

        ' Unit 0 stores the entered values as they are, and unit 1 passes them through
        ' Func.fahrenheitToCelcius before rounding, so with unit 1 the stored figures are not the
        ' ones on screen.
        Select Case frmMain.tempUnit
            Case 0
                LoadTemp = CInt(txtLoadTemp.Value)
                DumpTemp = CInt(numDumpTemp.Value)
            Case 1
                LoadTemp = CInt(Func.fahrenheitToCelcius(CDbl(txtLoadTemp.Value), 0))
                DumpTemp = CInt(Func.fahrenheitToCelcius(CDbl(numDumpTemp.Value), 0))
            Case 2
        End Select
        Dim rules As String
        ' The rule set is flattened to one string here because UpdateProfile takes it in that form
        ' alongside the other fields.
        rules = Func.RulesToString(ProfRules)
        'Save
        If ProfNumber = -7 Then
            ' The default ProfNumber of -7 means "the profile picked in the list"; profile numbers
            ' are one-based, so list index 3 saves to profile 4.
            ProfileData.UpdateProfile(cmbProfiles.SelectedIndex + 1, txtProfName.Text, txtBatchSize.Value, lblProfTime.Text, LoadTemp, DumpTemp, lblAmbientTemp.Text, lblHumidity.Text, CupDetails, AdvancedEdit, Profdata, AgtronData, getSelectedOutputType, rules, frmMain.tempUnit, CuppingData, ProfileCupData, ExtraDataStr)
        Else
            ' An explicit ProfNumber lets a caller save to a slot other than the one selected in
            ' the list, for example during a silent save.
            ProfileData.UpdateProfile(ProfNumber, txtProfName.Text, txtBatchSize.Value, lblProfTime.Text, LoadTemp, DumpTemp, lblAmbientTemp.Text, lblHumidity.Text, CupDetails, AdvancedEdit, Profdata, AgtronData, getSelectedOutputType, rules, frmMain.tempUnit, CuppingData, ProfileCupData, ExtraDataStr)
        End If

        ' The confirmation appears only after UpdateProfile has returned, so it is shown only if
        ' the write did not throw.
        If SupressMsgs = False Then MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1062), MsgBoxStyle.OkOnly + MsgBoxStyle.Information, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1063))
        ' The index is captured before LoadProfileNames rebuilds the list and written back
        ' afterwards, so the same entry stays selected after the reload.
        Dim Selected As Integer = cmbProfiles.SelectedIndex
        'Reload ComboBox
        LoadProfileNames()

        cmbProfiles.SelectedIndex = Selected
        ' A saved profile can now be loaded and exported, so both buttons are enabled whatever
        ' state they were in before.
        cmdLoadProfile.Enabled = True
        cmdExport.Enabled = True
        ' Roaster actions are offered only when a device was found and it is not a Homebrew setup;
        ' otherwise the roaster buttons are left as they were.
        If frmMain.FoundDevice And frmMain.Homebrew = False Then
            ' Only list positions 0 to 26 can be sent, which gives roaster slots 1 to 27; a
            ' profile at position 27 or later is saved but not offered.
            If Selected <= 26 Then
                ' 32 + 4 is a question icon with Yes and No buttons; with messages suppressed the
                ' profile is never sent from here. It goes to the slot it was saved to.
                If SupressMsgs = False Then If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1064), 32 + 4, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(1065)) = vbYes Then CurrProfile = Selected + 1 : UpdateRoasterProfile()
            End If
            ' These two buttons are enabled even when the profile was not sent or lies beyond slot
            ' 27.
            cmdRoasterProfiles.Enabled = True
            cmdAutoRun.Enabled = True
        End If
    End Sub

#End Region

#Region " Checks and radiobuttons"
    Private Sub Checks(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opBean.CheckedChanged
        ' With On Error Resume Next a failing statement, such as a bad number in CDbl or a missing
        ' series, is skipped and the loop carries on with the next statement.
        On Error Resume Next
        ' Returning here leaves the series untouched, so a box ticked before the charts load shows
        ' nothing until it is toggled again.
        If Not GraphLoaded Then Exit Sub
        If opBean.Checked Then
            ' X values come from column 0 of one table and Y values from column 0 of another,
            ' paired by row index, so both tables need at least as many rows as the first one has.
            For i As Integer = 0 To Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count - 1
                Dim RecX As String = Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows(i).Item(0).ToString()
                Dim RecY As String = Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(0).ToString()
                ' With unit 0 the stored value is plotted directly; any other unit routes it
                ' through Func.Deg first.
                If frmMain.tempUnit = 0 Then
                    Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(381)).Points.AddXY(CDbl(RecX), CDbl(RecY))
                Else
                    Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(381)).Points.AddXY(CDbl(RecX), Func.Deg(CDbl(RecY), False, False, 2, False))
                End If
            Next
            ' The comparison profile goes through the same steps into its own series, so both
            ' curves are drawn on the same chart.
            For i As Integer = 0 To Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count - 1
                Dim RecX As String = Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows(i).Item(0).ToString()
                Dim RecY As String = Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(0).ToString()
                If frmMain.tempUnit = 0 Then
                    Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(383)).Points.AddXY(CDbl(RecX), CDbl(RecY))
                Else
                    Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(383)).Points.AddXY(CDbl(RecX), Func.Deg(CDbl(RecY), False, False, 2, False))
                End If
            Next
        Else
            ' Unticking clears both the profile and the comparison series; ticking again re-reads
            ' the tables and adds the points.
            Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(381)).Points.Clear()
            Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(383)).Points.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as the opBean handler, with the Y values taken from column 1.
    ''' </summary>
    Private Sub Checksdrum(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opDrum.CheckedChanged
        On Error Resume Next
        If Not GraphLoaded Then Exit Sub
        If opDrum.Checked Then
            For i As Integer = 0 To Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count - 1
                Dim RecX As String = Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows(i).Item(0).ToString()
                Dim RecY As String = Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(1).ToString()

                If frmMain.tempUnit = 0 Then
                    Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(385)).Points.AddXY(CDbl(RecX), CDbl(RecY))
                Else
                    Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(385)).Points.AddXY(CDbl(RecX), Func.Deg(CDbl(RecY), False, False, 2, False))
                End If


            Next
            For i As Integer = 0 To Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count - 1
                Dim RecX As String = Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows(i).Item(0).ToString()
                Dim RecY As String = Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(1).ToString()
                If frmMain.tempUnit = 0 Then
                    Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(387)).Points.AddXY(CDbl(RecX), CDbl(RecY))
                Else
                    Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(387)).Points.AddXY(CDbl(RecX), Func.Deg(CDbl(RecY), False, False, 2, False))
                End If
            Next
        Else
            Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(385)).Points.Clear()
            Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(387)).Points.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Same pattern again, with the Y values taken from column 2 and drawn into their own pair of
    ''' series.
    ''' </summary>
    Private Sub Checksexht(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opExht.CheckedChanged
        On Error Resume Next
        If Not GraphLoaded Then Exit Sub
        If opExht.Checked Then
            For i As Integer = 0 To Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count - 1
                Dim RecX As String = Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows(i).Item(0).ToString()
                Dim RecY As String = Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(2).ToString()
                If frmMain.tempUnit = 0 Then
                    Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(386)).Points.AddXY(CDbl(RecX), CDbl(RecY))
                Else
                    Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(386)).Points.AddXY(CDbl(RecX), Func.Deg(CDbl(RecY), False, False, 2, False))
                End If
            Next
            For i As Integer = 0 To Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count - 1

                Dim RecX As String = Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows(i).Item(0).ToString()
                Dim RecY As String = Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(2).ToString()
                If frmMain.tempUnit = 0 Then
                    Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(388)).Points.AddXY(CDbl(RecX), CDbl(RecY))
                Else
                    Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(388)).Points.AddXY(CDbl(RecX), Func.Deg(CDbl(RecY), False, False, 2, False))
                End If
            Next
        Else
            Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(386)).Points.Clear()
            Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(388)).Points.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Same pattern again, with the Y values taken from column 3.
    ''' </summary>
    Private Sub Checksflue(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opFlue.CheckedChanged
        On Error Resume Next
        If Not GraphLoaded Then Exit Sub
        If opFlue.Checked Then
            For i As Integer = 0 To Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count - 1
                Dim RecX As String = Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows(i).Item(0).ToString()
                Dim RecY As String = Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(3).ToString()
                If frmMain.tempUnit = 0 Then
                    Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(382)).Points.AddXY(CDbl(RecX), CDbl(RecY))
                Else
                    Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(382)).Points.AddXY(CDbl(RecX), Func.Deg(CDbl(RecY), False, False, 2, False))
                End If
            Next
            For i As Integer = 0 To Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count - 1
                Dim RecX As String = Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows(i).Item(0).ToString()
                Dim RecY As String = Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(3).ToString()
                If frmMain.tempUnit = 0 Then
                    Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(384)).Points.AddXY(CDbl(RecX), CDbl(RecY))
                Else
                    Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(384)).Points.AddXY(CDbl(RecX), Func.Deg(CDbl(RecY), False, False, 2, False))
                End If
            Next
        Else
            Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(382)).Points.Clear()
            Graph.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(384)).Points.Clear()
        End If

    End Sub
    ''' <summary>
    ''' Columns 4 and 5 are drawn on GraphP rather than Graph and skip Func.Deg, so they are plotted
    ''' as stored whatever temperature unit is set.
    ''' </summary>
    Private Sub Checksgas(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opGas.CheckedChanged
        On Error Resume Next
        If Not GraphLoaded Then Exit Sub
        If opGas.Checked Then
            For i As Integer = 0 To Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count - 1
                Dim RecX As String = Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows(i).Item(0).ToString()
                Dim RecY As String = Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(4).ToString()
                GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(819)).Points.AddXY(CDbl(RecX), CDbl(RecY))
            Next
            For i As Integer = 0 To Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count - 1
                Dim RecX As String = Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows(i).Item(0).ToString()
                Dim RecY As String = Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(4).ToString()
                GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(785)).Points.AddXY(CDbl(RecX), CDbl(RecY))
            Next
        Else
            GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(819)).Points.Clear()
            GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(785)).Points.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Same as the opGas handler, but reads column 5 and fills a different pair of GraphP series.
    ''' </summary>
    Private Sub ChecksFan(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opFan.CheckedChanged
        On Error Resume Next
        If Not GraphLoaded Then Exit Sub
        If opFan.Checked Then
            For i As Integer = 0 To Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count - 1
                Dim RecX As String = Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows(i).Item(0).ToString()
                Dim RecY As String = Profdata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(5).ToString()
                GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(821)).Points.AddXY(CDbl(RecX), CDbl(RecY))
            Next
            For i As Integer = 0 To Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows.Count - 1

                Dim RecX As String = Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)).Rows(i).Item(0).ToString()
                Dim RecY As String = Comparedata.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(i).Item(5).ToString()
                GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(787)).Points.AddXY(CDbl(RecX), CDbl(RecY))
            Next
        Else
            GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(821)).Points.Clear()
            GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(787)).Points.Clear()
        End If
    End Sub
#End Region
End Class
