' Lets the user work with roast profiles. On load it sets the temperature labels and limits from
' the main form's unit, loads profile names, resets the graph and shows or hides features by
' frmMain.proSweet. On closing with ProfileXfer set and no advanced-profile update running, it
' asks for confirmation and can cancel. Every close that goes ahead re-enables the main form, sets
' it to Waiting, disposes Profdata and re-enables the starter.
Imports System.IO.Ports
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.Reporting.WinForms

Partial Public Class frmProfiles
    Inherits System.Windows.Forms.Form

#Region "Global Variables & Declarations"

    Private verified As Boolean
#End Region

#Region "Form Events"
    Private Sub frmProfiles_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        verified = True
    End Sub

    Private Sub frmProfiles_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' When ProfileXfer is False, the form closes without any prompt.
        If Not ProfileXfer Then
            ProfileXfer = False
        Else
            ' During an advanced-profile update the prompt is skipped and the flag is cleared, so
            ' a later close prompts again.
            If Not UpdatingAdvancedprofiles Then
                Dim i = MsgBox("Closing this dialog will remove the current Roasters Profile(s) and may make CRM useless." + vbCrLf +
    "Do you wish to proceed?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, "Warning!")
                If i = MsgBoxResult.No Then
                    ' Cancelling keeps the form open and skips the restore steps below.
                    e.Cancel = True
                    Exit Sub
                End If
            Else
                UpdatingAdvancedprofiles = False
            End If
        End If

        ' These steps run on every close that is not cancelled and hand control back to the main
        ' form.
        frmMain.Enabled = True
        frmMain.Currstate = frmMain.ChipProp.Waiting
        Profdata.Dispose()
        frmMain.fstarter().Enabled = True
    End Sub
#End Region


#Region "Form Load Process"

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        LoadEvent()
    End Sub

    Public Sub LoadEvent()
        ' Sets form Appearance to current personal prefs...	
        If frmMain.tempUnit = 1 Then
            lblTU1.Text = " °F"
            lblTU2.Text = " °F"
            numDumpTemp.Maximum = CDec(Func.Deg(230, False, False, 0, False))
            numDumpTemp.Minimum = CDec(Func.Deg(35, False, False, 0, False))
            txtLoadTemp.Maximum = CDec(Func.Deg(230, False, False, 0, False))
            txtLoadTemp.Minimum = CDec(Func.Deg(35, False, False, 0, False))
        End If
        ' These fixed limits override the ones above. Unit 1's values are unit 0's in °F, so 230
        ' becomes 446 and 40 becomes 104. Unit 2 leaves the limits unchanged.
        Select Case frmMain.tempUnit
            Case 0
                numDumpTemp.Maximum = 230
                numDumpTemp.Minimum = 40
                txtLoadTemp.Maximum = 230
                txtLoadTemp.Minimum = 35
            Case 1
                numDumpTemp.Maximum = 446
                numDumpTemp.Minimum = 104
                txtLoadTemp.Maximum = 446
                txtLoadTemp.Minimum = 95
            Case 2
        End Select
        Func.TempUnit = frmMain.tempUnit
        ' The folder is relative to the executable, as StartupPath\Profiles\, and is set before
        ' LoadProfileNames runs.
        ProfileData.ProfilesFolder = Application.StartupPath & "\Profiles\"
        LoadProfileNames()
        ResetGraph(True)
        ' All buttons start disabled. Only Load Profile comes back on, plus Roaster Profiles when
        ' a device was found.
        EnableButtons(False)
        cmdLoadProfile.Enabled = True
        If frmMain.FoundDevice Then cmdRoasterProfiles.Enabled = True
        ' When proSweet is False, the lock icons show and RPM is disabled.
        LockComparer.Visible = Not frmMain.proSweet
        lockNotes.Visible = Not frmMain.proSweet
        lockNotes1.Visible = Not frmMain.proSweet
        lockTpoint.Visible = Not frmMain.proSweet
        lockCupping.Visible = Not frmMain.proSweet
        lockZoom.Visible = Not frmMain.proSweet
        lockDspeed.Visible = Not frmMain.proSweet
        lockDspeed1.Visible = Not frmMain.proSweet
        radRPM.Enabled = frmMain.proSweet
    End Sub

#End Region

End Class
