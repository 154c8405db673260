''' <summary>
''' Lists the profiles stored on the connected roaster and lets the user refresh, delete or download
''' one, working through state shared with frmMain and frmProfiles. Refresh sends a request through
''' frmMain.SendData, and the reply text is passed to LoadList, which rebuilds the list view. Delete
''' and download turn the selected row's letter back into a profile number with Func.LetterToInt and
''' send a command carrying it. Download also sets the read state, the current profile on both forms
''' and a timeout before sending, then closes this form. Each device action first checks
''' frmMain.FoundDevice.
''' </summary>
Public Class frmRoasterProfiles


    ''' <summary>
    ''' Shared helper for number cleaning, time and temperature formatting, and letter/number
    ''' conversion.
    ''' </summary>
    Public Func As New CDat.CFunctions
    Private Sub cmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefresh.Click
        If frmMain.FoundDevice = False Then
            MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(66922), MsgBoxStyle.Exclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(67070))
            Exit Sub
        Else
            frmMain.SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(42448))
        End If
    End Sub

    Public Sub LoadList(ByVal Commval As String)
        ' Field 0 of the reply is skipped; the fields after it are read as records of three:
        ' profile number, time and temperature.
        Dim strArray As String() = Split(Commval, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(30106))
        Dim cntr As Integer
        Dim cnt As Integer
        cntr = 1
        LstProfiles.Items.Clear()
        ' With 8 fields, records start at 1 and 4; cntr then becomes 7, which fails 7 < 7, so
        ' field 7 is not read.
        While cntr < strArray.Count - 1
            cnt = 0

            ' The profile number is 1-based and indexes frmProfiles.cmbProfiles. The last piece of
            ' that entry's text, minus its final character, is the allocated time compared below.
            Dim tSplit() As String = Split(frmProfiles.cmbProfiles.Items(Func.CleanInt(strArray(cntr)) - 1).ToString, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(63116))
            Dim AllocTime As String = tSplit(tSplit.Count - 1).Substring(0, tSplit(tSplit.Count - 1).Length - 1)

            Dim PrctTime As String = Func.ConvertToTime(Func.CleanInt(strArray(cntr + 1)))

            Dim tTemp As String = Func.CleanInt(strArray(cntr + 2)).ToString

            ' Image index 1 marks a row whose combo entry starts with the given prefix or whose
            ' device time differs from the allocated time; other rows keep index 0.
            If frmProfiles.cmbProfiles.Items(Func.CleanInt(strArray(cntr)) - 1).ToString.StartsWith(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46868)) Or PrctTime <> AllocTime Then
                cnt = 1

            End If


            ' Row text is the profile number shown as a letter, so delete and download must
            ' convert it back with LetterToInt.
            LstProfiles.Items.Add(Func.IntToLetter(Func.CleanInt(strArray(cntr))), cnt)
            LstProfiles.Items(LstProfiles.Items.Count - 1).SubItems.Add(Func.ConvertToTime(Func.CleanInt(strArray(cntr + 1))))
            LstProfiles.Items(LstProfiles.Items.Count - 1).SubItems.Add(Func.Deg(tTemp, True))
            cntr += 3
        End While
    End Sub
    Private Sub frmRoasterProfiles_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If frmProfiles.Visible = True Then frmProfiles.Enabled = True
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Try
            If frmMain.FoundDevice = False Then
                MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(66922), MsgBoxStyle.Exclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(67070))
                Exit Sub
            ElseIf LstProfiles.SelectedIndices.Count = 0 Then
                Exit Sub
            End If
            Dim yn As New MsgBoxResult
            yn = MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(71154), MsgBoxStyle.Question + MsgBoxStyle.YesNo, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(71294))
            If yn = vbYes Then
                ' These flags are set before the delete command is sent: a profile time of 0 deletes.
                frmMain.EditProfTime = True
                frmMain.Editval = 0
                frmMain.SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40856) & Func.PadInteger(Func.LetterToInt(LstProfiles.SelectedItems(0).Text)) & Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(3994))
            End If
        Catch ex As Exception
            ' Clears the edit flag raised above so it does not stay set after a failed send.
            frmMain.EditProfTime = False
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDownload.Click
        If frmMain.FoundDevice = False Then
            MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(66922), MsgBoxStyle.Exclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(67070))
            Exit Sub
        ElseIf LstProfiles.SelectedIndices.Count = 0 Then
            Exit Sub
        End If
        ' Marks a transfer in progress and disables frmProfiles' buttons before the read starts.
        frmProfiles.ProfileXfer = True
        frmProfiles.EnableButtons(False)
        MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(67100), MsgBoxStyle.Exclamation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(67378))
        frmProfiles.lblStatus1.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(67410)
        frmMain.Currstate = frmMain.ChipProp.ReadingProfile
        frmProfiles.CurrProfile = Func.LetterToInt(LstProfiles.SelectedItems(0).Text)
        ' The combo is 0-based, so letter A gives profile 1 and index 0.
        frmProfiles.cmbProfiles.SelectedIndex = frmProfiles.CurrProfile - 1
        frmMain.CurrProfile = frmProfiles.CurrProfile
        ' The timeout is set up for the same command string just before that command is sent.
        frmMain.ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21552))
        frmMain.SendData(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(21552))
        Me.Close()
    End Sub


    Private Sub frmRoasterProfiles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
