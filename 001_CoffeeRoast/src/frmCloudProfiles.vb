''' <summary>
''' Lists the profiles the current user has stored on a remote service, filters that list, copies
''' one profile over a chosen local profile, uploads a local profile, and deletes a remote one.
''' Every remote call goes through a new frmMain.Validation object and passes frmMain.Userval and
''' frmMain.Passval. Loading the form, Refresh, Clear, and the end of each upload or delete all run
''' StartProcess. StartProcess fetches the whole list into the ProfState table, and SyncStore then
''' rebuilds the ListView from that table. Filter decides which rows appear, based on cmbFilter and
''' whichever input panel cmbFilter_SelectedIndexChanged has made visible.
''' </summary>
Public Class frmCloudProfiles

    ''' <summary>
    ''' Holds the most recently fetched list and is replaced only by GetProfileData. SyncStore and
    ''' Filter read its columns by position, so the column order must match the indexes used there.
    ''' </summary>
    Dim ProfState As DataTable
    ''' <summary>
    ''' While True, SyncStore shows every row whatever Filter returns; Load and Clear set it back to
    ''' True.
    ''' </summary>
    Dim NewCheck As Boolean = True

    Private Sub frmCloudProfiles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows the window before the synchronous fetch in StartProcess, so the form is visible
        ' while that call blocks.
        Me.Show()
        ' Changing the index raises cmbFilter_SelectedIndexChanged, and index 0 shows the name
        ' filter panel.
        cmbFilter.SelectedIndex = 0
        ' The three filter panels share one location, so only their Visible flags decide which one
        ' the user sees.
        pnlValues.Location = pnlProfname.Location
        pnlDate.Location = pnlProfname.Location
        NewCheck = True
        StartProcess()
    End Sub

    Private Sub StartProcess()

        ' Processes pending window messages before the blocking fetch starts.
        System.Windows.Forms.Application.DoEvents()
        lblStatus.Text = "Retrieving Profile List"
        GetProfileData()

        lblStatus.Text = ""
    End Sub

    Private Sub GetProfileData()
        Try

            Dim valid As New frmMain.Validation

            ' Passing -1 requests the whole list; cmdSaveLocal passes a row's Tag instead to fetch
            ' a single profile.
            ProfState = valid.RP(frmMain.Userval, frmMain.Passval, -1)
            lblProfCount.Text = ProfState.Rows.Count.ToString + " Profiles"
            ' The list is rebuilt only after a successful fetch; if the fetch throws, the ListView
            ' keeps its previous items.
            SyncStore()
        Catch ex As Exception
            ' Timeouts are recognised only by the exact exception message, and the message "Error"
            ' is treated as a timeout too.
            If ex.Message = "Error" Or ex.Message = "The operation has timed out" Then
                MsgBox("Your request timed out. Please try again.", MsgBoxStyle.Exclamation, "Time Out")
            Else
                MsgBox("An error has occurred:" + ex.Message, MsgBoxStyle.Exclamation, "Time Out")
            End If
        End Try
    End Sub

    Private Sub SyncStore()
        LstProfiles.Items.Clear()

        Dim i As Integer = 0

        While (i <= ProfState.Rows.Count - 1)
            ' VB's Or does not short-circuit, so Filter runs for every row even when NewCheck is
            ' True; Filter catches its own exceptions, so it cannot throw here.
            If Filter(ProfState.Rows(i)) Or NewCheck Then

                ' Column 5 becomes the row text, and column 0 goes into Tag, which the save and
                ' delete handlers send back as the profile id. Columns 6 and 7 pass through
                ' frmMain.Func.Deg with fixed arguments before display.
                With LstProfiles.Items.Add(ProfState.Rows(i).Item(5))
                    .Tag = ProfState.Rows(i).Item(0)
                    .SubItems.Add(ProfState.Rows(i).Item(1))
                    .SubItems.Add(ProfState.Rows(i).Item(2))
                    .SubItems.Add(ProfState.Rows(i).Item(4))
                    .SubItems.Add(frmMain.Func.Deg(ProfState.Rows(i).Item(6), True, False, 0, False))
                    .SubItems.Add(frmMain.Func.Deg(ProfState.Rows(i).Item(7), True, False, 0, False))
                    .SubItems.Add(ProfState.Rows(i).Item(8))
                End With
            End If

            i += 1
        End While
    End Sub

    Private Sub cmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefresh.Click

        StartProcess()

    End Sub

    Private Sub cmdSaveLocal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveLocal.Click

        Dim QS As New frmProfileQuickSelect
        QS.lblWarning.Visible = True
        QS.ShowDialog()
        ' ProfID is read after the modal dialog returns but before Dispose releases the dialog.
        Dim nArg As Integer = QS.ProfID
        QS.Dispose()

        ' Declining the confirmation returns before any remote call is made.
        If MsgBox("This will overwrite your chosen local profile. Are you sure you wish to continue?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Over-write") <> MsgBoxResult.Yes Then

            Exit Sub

        Else
            lblStatus.Text = "Opening Profile"

            Try
                Dim d As New DataTable
                Dim valid As New frmMain.Validation

                d = valid.RP(frmMain.Userval, frmMain.Passval, LstProfiles.SelectedItems(0).Tag)
                ' Only the first cell of the first returned row is decrypted; an empty result
                ' leaves the local profile untouched.
                Dim t As String = valid.Decrypt(d.Rows(0).Item(0), "CNG2Bw84AOkjfys6#C1")

                If t <> "" Then
                    frmProfiles.ProfileData.WriteOverProfile(nArg, t)
                End If
                lblStatus.Text = "Profile Opened"
                MsgBox("The profile has been Opened.", MsgBoxStyle.Information, "Profile Opened")

            Catch ex As Exception
                MsgBox("An error has occurred. Error Code: " + ex.Message, MsgBoxStyle.Exclamation, "Connection Error")
            End Try
        End If
    End Sub

    Private Sub cmdUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpload.Click

        ' Stays -1 when the dialog reports no choice. Only an empty string from GetProfileName
        ' leads to the "None chosen" message.
        Dim nArg As Integer = -1

        Dim QS As New frmProfileQuickSelect
        QS.HideEmpties = True
        QS.ShowDialog()
        If Not QS.ProfID = -1 Then nArg = QS.ProfID
        QS.Dispose()


        lblStatus.Text = "Getting Profile Info"
        Dim s As String = frmProfiles.ProfileData.GetProfileName(nArg, True, False)
        If s <> "" Then
            ' The fields are "~"-separated and read by position 0 to 6, so at least seven are
            ' needed.
            Dim v() As String = Split(s, "~")
            ' Positions: 0 name, 1 bean id, 2 bean type, 3 weight, 4 time, 5 roast date, 6 second
            ' bean type.
            Dim ProfName As String = v(0)
            Dim BeanID As String = v(1)

            Dim BeanType As String = v(2)
            Dim BeanWeight As String
            Dim ProfTime As String = v(4)
            Dim RoastDate As String = v(5)
            BeanWeight = v(3)
            Dim BeanType2 As String = v(6)
            Dim ProfileData As String = frmProfiles.ProfileData.GetProfileData(nArg)
            Try
                Dim s2 As String = ""
                Dim i As New frmMain.Validation

                ' The argument order differs from the split order. v(6) goes third as BeanType2
                ' and v(2) goes eighth as BeanType, so these two must not be swapped when editing
                ' either side.
                s2 = i.WP(frmMain.Userval, frmMain.Passval, ProfName, BeanID, BeanType2, ProfTime, BeanWeight, BeanType, RoastDate, ProfileData)

                ' WP answers with a status string; any value not listed here is ignored without a
                ' message.
                Select Case s2
                    Case "Error"
                        MsgBox("A connection error has occurred. Please try again.", MsgBoxStyle.Exclamation, "Connection Error")
                    Case "Success"
                        MsgBox("Uploaded Successfully", MsgBoxStyle.Information, "Success")
                    Case "NameExists"
                        MsgBox("You already have a profile with this name. Please change the profile name and try again." & Chr(13) & "Only unique profile names can be used.", MsgBoxStyle.Exclamation, "Name Exists")
                    Case Else
                End Select
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            MsgBox("You have not chosen a profile to send", MsgBoxStyle.Exclamation, "None chosen")

        End If

        lblStatus.Text = ""

        ' The list is refetched after every upload attempt, whether it succeeded or failed.
        StartProcess()

    End Sub


    Private Sub cmdGO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGO.Click

        MsgBox("Not currently implemented", MsgBoxStyle.OkOnly, Nothing)

    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click

        ' Guards the SelectedItems(0) read below.
        If LstProfiles.SelectedItems.Count = 0 Then
            MsgBox("You have not selected a profile to remove", MsgBoxStyle.Exclamation, "No Profile Selected")
            Exit Sub
        End If

        Try
            Dim RM As String = ""
            Dim i As New frmMain.Validation

            ' Sends the selected row's Tag, which SyncStore copied from column 0 of the fetched
            ' table.
            RM = i.DP(frmMain.Userval, frmMain.Passval, LstProfiles.SelectedItems(0).Tag)

            Select Case RM
                Case "Error"
                    MsgBox("A connection error has occurred. Please try again.", MsgBoxStyle.Exclamation, "Connection Error")
                Case "Success"
                    MsgBox("The profile has been removed.", MsgBoxStyle.Information, "Success")
                Case "NameExists"
                    MsgBox("You already have a profile with this name. Please change the profile name and try again." & Chr(13) & "Only unique profile names can be used.", MsgBoxStyle.Exclamation, "Name Exists")
                Case Else
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        StartProcess()

    End Sub

    ''' <summary>
    ''' Returns True when the row matches the current filter choice. Any value that fails to convert
    ''' to String, Integer or Date falls into the empty Catch, so that row counts as a non-match
    ''' instead of stopping the rebuild.
    ''' </summary>
    Private Function Filter(ByVal f As Data.DataRow) As Boolean

        Try
            Dim ProfName As String = f.Item(1)
            Dim BeanName As String = f.Item(2)
            Dim RoastDate As String = f.Item(6)
            Dim ProfFCs As String = f.Item(4)
            Dim ProfTemp As String = f.Item(5)
            Dim ProfSCs As String = f.Item(7)
            Dim SendDate As String = f.Item(8)

            Select Case cmbFilter.SelectedIndex
                Case 0
                    ' The comparison ignores case, and an empty filter text matches every name
                    ' because Contains("") is True. For example, "Kenya Light" matches "light".
                    If LCase(ProfName).Contains(LCase(txtFilter.Text)) Then Return True
                Case 1
                    Dim i As Integer = CInt(ProfTemp)
                    ' Both ends are inclusive: with a range of 3 to 5, the values 3, 4 and 5 all
                    ' pass.
                    If i >= numVal1.Value And i <= numVal2.Value Then Return True
                Case 2
                    Dim i As Integer = CInt(ProfFCs)
                    If i >= numVal1.Value And i <= numVal2.Value Then Return True
                Case 3
                    ' Only the text before the first colon is converted, so "12:Kenya" gives 12.
                    Dim i As Integer = CInt(Split(BeanName, ":")(0))
                    If i >= numVal1.Value And i <= numVal2.Value Then Return True
                Case 4
                    Dim i As Integer = CInt(RoastDate)
                    If i >= numVal1.Value And i <= numVal2.Value Then Return True
                Case 5
                    Dim i As Integer = CInt(ProfSCs)
                    If i >= numVal1.Value And i <= numVal2.Value Then Return True
                Case 6
                    Dim D As Date = Date.Parse(SendDate)
                    ' Both ends are exclusive, so a send date equal to DTfrom or DTto is rejected.
                    If D > DTfrom.Value And D < DTto.Value Then Return True
                Case Else
            End Select

        Catch ex As Exception

        End Try

        Return False
    End Function

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click

        txtFilter.Text = ""
        ' Together with the cleared text, this makes the reload list every row.
        NewCheck = True
        StartProcess()

    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmbFilter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFilter.SelectedIndexChanged

        ' Sets the label text, the visible panel and the upper bounds of numVal1 and numVal2 for
        ' each filter choice. Lowering a NumericUpDown's Maximum below its current Value pulls
        ' that Value down to the new Maximum.
        Select Case cmbFilter.SelectedIndex

            Case 0
                txtFilter.Text = ""
                pnlProfname.Visible = True
                pnlDate.Visible = False
                pnlValues.Visible = False
            Case 1
                lblValue.Text = "Profile Temperature between"
                lblValuetypeFrom.Text = ""
                lblValuetypeTo.Text = ""
                pnlProfname.Visible = False
                pnlDate.Visible = False
                pnlValues.Visible = True
                numVal1.Maximum = 10
                numVal2.Maximum = 10
            Case 2
                lblValue.Text = "Profile Value between"
                lblValuetypeFrom.Text = "°C seconds"
                lblValuetypeTo.Text = "°C seconds"
                pnlProfname.Visible = False
                pnlDate.Visible = False
                pnlValues.Visible = True
                numVal1.Maximum = 20
                numVal2.Maximum = 20
            Case 3
                lblValue.Text = "Profile Time (Dev) between"
                lblValuetypeFrom.Text = "min(s)"
                lblValuetypeTo.Text = "min(s)"
                pnlProfname.Visible = False
                pnlDate.Visible = False
                pnlValues.Visible = True
                numVal1.Maximum = 30
                numVal2.Maximum = 30
            Case 4
                lblValue.Text = "Profile Temp Mode is between"
                lblValuetypeFrom.Text = frmMain.Func.Deg(0, True, True, 2, False)
                lblValuetypeTo.Text = frmMain.Func.Deg(0, True, True, 2, False)
                pnlProfname.Visible = False
                pnlDate.Visible = False
                pnlValues.Visible = True

                ' The maxima depend on frmMain.tempUnit; any value other than 0, 1 or 2 leaves the
                ' previous maximum in place.
                Select Case frmMain.tempUnit
                    Case 0
                        numVal1.Maximum = 400
                        numVal2.Maximum = 400
                    Case 1
                        numVal1.Maximum = 752
                        numVal2.Maximum = 752
                    Case 2
                        numVal1.Maximum = 673
                        numVal2.Maximum = 673

                End Select

            Case 5
                lblValue.Text = "Uploaded 30s is between"
                lblValuetypeFrom.Text = frmMain.Func.Deg(0, True, True, 2, False)
                lblValuetypeTo.Text = frmMain.Func.Deg(0, True, True, 2, False)
                pnlProfname.Visible = False
                pnlDate.Visible = False
                pnlValues.Visible = True
                ' The switch below overrides these values for tempUnit 0, 1 and 2, so 400 remains
                ' only when tempUnit is some other value.
                numVal1.Maximum = 400
                numVal2.Maximum = 400
                Select Case frmMain.tempUnit
                    Case 0
                        numVal1.Maximum = 400
                        numVal2.Maximum = 400
                    Case 1
                        numVal1.Maximum = 752
                        numVal2.Maximum = 752
                    Case 2
                        numVal1.Maximum = 673
                        numVal2.Maximum = 673

                End Select
            ' Only the date panel is shown; lblValue and the unit labels keep the text set by the
            ' previous choice.
            Case 6
                pnlProfname.Visible = False
                pnlDate.Visible = True
                pnlValues.Visible = False

        End Select

    End Sub

End Class
