Imports System.Diagnostics
Imports System.Net
Imports System.Net.Sockets
Imports Coffee_Roast

''' <summary>Starts the web service stand-in on a free port of this machine and points WEBSERVICE_URL at it; kills it at the end.</summary>
Public Class WebServiceFixture
    Implements IDisposable

    ''' <summary>
    ''' The shell process, not the service itself; the service is its background child.
    ''' </summary>
    Public ReadOnly Service As Process
    ''' <summary>
    ''' Filled from the output-reading thread and emptied by the test thread, hence every access is
    ''' under SyncLock.
    ''' </summary>
    Public ReadOnly Calls As New List(Of String)
    ''' <summary>
    ''' A new GUID gives each run its own profile store, deleted in Dispose.
    ''' </summary>
    Private ReadOnly Store As String = Path.Combine(Path.GetTempPath(), "cloudprofiles-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        ' Port 0 lets the system choose a free port; the listener is stopped so the service can
        ' bind it.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        ' A shell holds the service and kills it once this process's end of its input closes, however the tests end.
        Service = Process.Start(New ProcessStartInfo("sh", "-c 'mono ""$0"" $1 ""$2"" & read x; kill $!' """ & Path.Combine(Application.StartupPath, "WebService.exe") & """ " & port & " """ & Store & """") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardInput = True})
        ' The service says it listens, then names each method it answers, one a line.
        AddHandler Service.OutputDataReceived, Sub(s, e)
                                                   SyncLock Calls
                                                       Calls.Add(e.Data)
                                                   End SyncLock
                                               End Sub
        Service.BeginOutputReadLine()
        ' Called consumes the line, so it is no longer in Calls when later checks run.
        Assert.True(Called("Listening on http://127.0.0.1:" & port & "/"))
        ' The program is expected to take its service address from this variable.
        Environment.SetEnvironmentVariable("WEBSERVICE_URL", "http://127.0.0.1:" & port & "/LicenseValidator.asmx")
    End Sub

    Public Function Called(method As String) As Boolean
        ' Polls up to 250 × 20 ms, about 5 seconds; Remove takes one matching line, so each check
        ' needs a line of its own.
        For i = 1 To 250
            SyncLock Calls
                If Calls.Remove(method) Then Return True
            End SyncLock
            Threading.Thread.Sleep(20)
        Next
        Return False
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing input ends the shell's read, so the shell kills the service and exits;
        ' WaitForExit waits for that before the store is removed.
        Service.StandardInput.Close()
        Service.WaitForExit()
        If Directory.Exists(Store) Then Directory.Delete(Store, True)
    End Sub
End Class

''' <summary>Account, licence and cloud-profile jobs against the web service stand-in, which refuses every sign-in.</summary>
<Collection("Forms")>
Public Class WebServiceTests
    Implements IDisposable, IClassFixture(Of WebServiceFixture)

    Private ReadOnly Web As WebServiceFixture
    Private ReadOnly Main As frmMain = Coffee_Roast.My.MyProject.Forms.frmMain
    Private ReadOnly CredFile As String = Path.Combine(Application.StartupPath, "Lve3SnsN.p2e")
    Private ReadOnly Profiles As String = Path.Combine(Application.StartupPath, "Profiles")

    Public Sub New(web As WebServiceFixture)
        Me.Web = web
        ' The fixture outlives the tests in this class, so lines left by earlier tests are
        ' cleared; otherwise they could satisfy Called.
        SyncLock web.Calls
            web.Calls.Clear()
        End SyncLock
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' A PickSlot call with answers may have left Dialogs open.
        If Answers IsNot Nothing Then Answers.Dispose()
        ' The list is copied first because disposing forms changes Application.OpenForms.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f IsNot Main Then f.Dispose()
        Next
        Main.Userval = Nothing
        Main.Passval = Nothing
        Main.proSweet = False
        Coffee_Roast.My.Settings.autosignin = False
        Coffee_Roast.My.Settings.userval = ""
        Coffee_Roast.My.Settings.passval = ""
        Coffee_Roast.My.MyProject.Forms.frmProfiles = Nothing
        File.Delete(CredFile)
        File.Delete(Path.Combine(Application.StartupPath, "lasttime.dat"))
        If Directory.Exists(Profiles) Then Directory.Delete(Profiles, True)
    End Sub

    <Fact>
    Public Sub SignInIsRefusedAndFeaturesStayOff()
        Dim f As New frmSignin
        f.Show()
        ' OK answers the empty-fields message, OK the refusal, and the third answer cancels the
        ' features notice.
        Using d As New Dialogs("OK", "OK", "frmFeaturesAlert.cmdCancel")
            f.cmdSignin.PerformClick()
            f.txtUsername.Text = "ana@roast.example"
            f.txtPassword.Text = "secret"
            f.chkAutoSignin.Checked = True
            f.cmdSignin.PerformClick()
            Assert.Equal({"Please enter both a user name and a password.", "Sign in failed. Please check your user name and password and try again."}, d.Messages)
            Assert.True(Web.Called("ValidateCredentials"))
            Assert.Null(Main.Userval)
            Assert.False(Main.proSweet)
            Assert.False(Coffee_Roast.My.Settings.autosignin)
            ' FileInfo.Length throws when the file is missing, so this also requires the file to
            ' exist, though empty.
            Assert.Equal(0L, New FileInfo(CredFile).Length)
            ' Cancel tells of the licensed features.
            Dim alerted = False
            AddHandler Coffee_Roast.My.MyProject.Forms.frmFeaturesAlert.VisibleChanged, Sub() alerted = True
            f.cmdCancel.PerformClick()
            Assert.True(alerted)
        End Using
    End Sub

    <Fact>
    Public Sub AutoSignInAtStartIsRefusedAndLocksShow()
        Coffee_Roast.My.Settings.autosignin = True
        Coffee_Roast.My.Settings.userval = "ana@roast.example"
        Coffee_Roast.My.Settings.passval = "secret"
        Dim m = New frmMain
        ' Boxes raised during the load are answered, so Show returns.
        Using New Dialogs()
            m.Show()
        End Using
        Assert.True(Web.Called("ValidateCredentials"))
        Assert.Null(m.Userval)
        Assert.False(m.proSweet)
        Assert.True(m.lockRoR.Visible And m.lockbigview.Visible)
        m.Dispose()
    End Sub

    <Fact>
    Public Sub NewUserAndRegisterOpenTheirPages()
        Dim f As New frmSignin
        f.Show()
        ' "No" declines the registration page, and Register's password-reset window is cancelled.
        Using d As New Dialogs("No", "frmPWReset.cmdCancel")
            f.cmdNewUser.PerformClick()
            f.cmdRegister.PerformClick()
            Assert.Equal({"Would you like to open the registration page?"}, d.Messages)
        End Using
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub PasswordResetWithCodeIsRefused()
        Dim f As New frmPWReset
        f.Show()
        Using d As New Dialogs()
            f.cmdRequestcode.PerformClick()
            f.txtEmail.Text = "ana@roast.example"
            f.cmdRequestcode.PerformClick()
            Assert.True(Web.Called("RequestPasswordReset"))
            f.txtResetCode.Text = "1234"
            f.txtPassword.Text = "new"
            f.txtConfirm.Text = "other"
            f.cmdReset.PerformClick()
            f.txtConfirm.Text = "new"
            f.cmdReset.PerformClick()
            Assert.True(Web.Called("ResetPasswordWithCode"))
            ' One message per press, in order: empty address, unknown address, mismatched
            ' confirmation, refused reset; both buttons are enabled again afterwards.
            Assert.Equal({"Please enter your e-mail address to continue.", "No email address found." & vbNewLine & "Please register before you request password reset.", "Password does not match", "Your password could not be reset. Please check your details and try again."}, d.Messages)
            Assert.True(f.cmdRequestcode.Enabled)
            Assert.True(f.cmdReset.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ChangePasswordIsRefused()
        Main.Userval = "ana@roast.example"
        Main.Passval = "secret"
        Dim f As New frmChangePW
        f.Show()
        Using d As New Dialogs()
            f.txtOldPW.Text = "secret"
            f.txtNewPW.Text = "new"
            f.txtConfirm.Text = "new"
            f.cmdReset.PerformClick()
            Assert.True(Web.Called("ChangePassword"))
            Assert.Equal({"舊密碼輸入錯誤"}, d.Messages)
        End Using
        ' The refusal must leave the stored password unchanged.
        Assert.Equal("secret", Main.Passval)
    End Sub

    <Fact>
    Public Sub SupportRefusesAWrongPassword()
        Dim f As New frmPWSupport
        f.Show()
        Using d As New Dialogs()
            f.txtPassword.Text = "guess"
            f.cmdOK.PerformClick()
            Assert.Equal({"The password entered is incorrect. Please retry or enter cancel."}, d.Messages)
        End Using
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub MyAccountListsNoSubscriptionAndLoadsDetails()
        ' Nobody signed in: the sign-in dialog comes twice, and both are cancelled.
        Dim f As New frmCRAProfile
        ' Nobody is signed in, so loading the account window asks twice; both cancels give no
        ' message box.
        Using d As New Dialogs("frmSignin.cmdCancel", "frmSignin.cmdCancel")
            f.Show()
            Assert.Empty(d.Messages)
        End Using
        Assert.Equal(0, f.lstSubscriptions.Items.Count)
        f.cmdUpdateDetails.PerformClick()
        Assert.True(Web.Called("LoadMyProfile"))
        Assert.Equal("", f.txtFullName.Text)
        Assert.False(Main.proSweet)
    End Sub

    <Fact>
    Public Sub MyAccountSignedInButRefusedCloses()
        Main.Userval = "ana@roast.example"
        Main.Passval = "secret"
        Dim f As New frmCRAProfile
        Using d As New Dialogs("frmSignin.cmdCancel")
            f.Show()
            Assert.Equal({"The available modules and subscriptions could not be loaded. Please try again later."}, d.Messages)
        End Using
        Assert.True(f.IsDisposed)
        Assert.False(Main.proSweet)
    End Sub

    ''' <summary>
    ''' Set from PickSlot's timer and read by the test; Dispose cleans it up if a test leaves it
    ''' open.
    ''' </summary>
    Private Answers As Dialogs

    ''' <summary>Picks the slot in each profile quick-select window, as a user would; with answers, only once, and then answers the boxes that follow.</summary>
    Private Function PickSlot(slot As Integer, ParamArray thenAnswers As String()) As Timer
        ' Without answers it picks the slot in every quick-select window that appears; with
        ' answers it stops after the first pick so later windows are left alone.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim qs = Application.OpenForms.OfType(Of frmProfileQuickSelect)().FirstOrDefault()
                               If qs Is Nothing OrElse Not qs.Visible Then Return
                               ' Items are matched by slot number in Tag rather than by position.
                               qs.lstProfiles.Items.Cast(Of ListViewItem)().First(Function(i) CInt(i.Tag) = slot).Selected = True
                               If thenAnswers.Length > 0 Then t.Stop() : Answers = New Dialogs(thenAnswers)
                               qs.cmdOK.PerformClick()
                           End Sub
        t.Start()
        Return t
    End Function

    ''' <summary>A local profile in the slot, with the details its lists read.</summary>
    Private Sub LocalProfile(slot As Integer, name As String)
        Dim ds As New DataSet("ProfileSet")
        ' The fourth and fifth rows, 180 and 210, come back below as the cloud row's temperature
        ' and from STI.
        Dim details = ds.Tables.Add(Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(43961))
        details.Columns.Add("Value")
        For Each v In {name, "250", "12:00", "180", "210", "", "", "2024-05-01"}
            details.Rows.Add(v)
        Next
        Dim w As New StringWriter
        ' The schema is written so the profile text carries its table layout into
        ' WriteOverProfile.
        ds.WriteXml(w, XmlWriteMode.WriteSchema)
        Coffee_Roast.My.MyProject.Forms.frmProfiles.ProfileData.WriteOverProfile(slot, w.ToString)
    End Sub

    <Fact>
    Public Sub CloudProfilesUploadListOpenAndDelete()
        Main.Userval = "cloud@roast.example"
        Main.Passval = "secret"
        LocalProfile(3, "Kenya AA")
        Dim f As New frmCloudProfiles
        ' Slot 3 is picked for both uploads: the first succeeds, the second is refused for its
        ' duplicate name.
        Using d As New Dialogs(), t = PickSlot(3)
            f.Show()
            Assert.Equal("0 Profiles", f.lblProfCount.Text)
            f.cmdUpload.PerformClick()
            f.cmdUpload.PerformClick()
            Assert.Equal({"Uploaded Successfully", "You already have a profile with this name. Please change the profile name and try again." & Chr(13) & "Only unique profile names can be used."}, d.Messages)
        End Using
        Assert.Equal("1 Profiles", f.lblProfCount.Text)
        Dim row = f.LstProfiles.Items(0)
        Assert.Equal("Kenya AA", row.SubItems(1).Text)
        Assert.Equal(Main.Func.Deg(180, True), row.SubItems(4).Text)
        ' The filter panels follow the choice.
        f.cmbFilter.SelectedIndex = 6
        Assert.True(f.pnlDate.Visible And Not f.pnlProfname.Visible)
        ' STI gives the load and dump temperatures of the last upload.
        Assert.Equal("180" & vbTab & "210", New frmMain.Validation().STI(Main.Userval, Main.Passval, Nothing))

        ' Opened locally into slot 4: the same profile text.
        row.Selected = True
        ' Picks slot 4, then Yes confirms the overwrite and OK accepts the "opened" notice.
        Using t = PickSlot(4, "Yes", "OK")
            f.cmdSaveLocal.PerformClick()
            Assert.Equal({"This will overwrite your chosen local profile. Are you sure you wish to continue?", "The profile has been Opened."}, Answers.Messages)
            Answers.Dispose()
        End Using
        Dim data = Coffee_Roast.My.MyProject.Forms.frmProfiles.ProfileData
        ' Opening the cloud copy into slot 4 must give the same profile text as slot 3.
        Assert.Equal(data.GetProfileData(3), data.GetProfileData(4))

        Using d As New Dialogs()
            ' The listed row is still selected, so Delete removes it.
            f.cmdDelete.PerformClick()
            Assert.Equal({"The profile has been removed."}, d.Messages)
        End Using
        f.cmdRefresh.PerformClick()
        Assert.Equal("0 Profiles", f.lblProfCount.Text)
        Assert.Equal(0, f.LstProfiles.Items.Count)
    End Sub

    <Fact>
    Public Sub LicenceTimerLeavesFeaturesOff()
        Dim timeFile = Path.Combine(Application.StartupPath, "lasttime.dat")
        Main.proSweet = True
        Main.Timer2.Interval = 50
        Main.Timer2.Start()
        ' Up to 100 × 10 ms with DoEvents, so Timer2's ticks run on this thread; the loop exits
        ' early once the file exists and the features are off.
        For i = 1 To 100
            Application.DoEvents()
            Threading.Thread.Sleep(10)
            If File.Exists(timeFile) AndAlso Not Main.proSweet Then Exit For
        Next
        Main.Timer2.Stop()
        Assert.True(File.Exists(timeFile))
        Assert.False(Main.proSweet)
    End Sub

    <Fact>
    Public Sub TimeCheckCatchesAClockSetBack()
        Dim v As New frmMain.Validation
        Dim timeFile = Path.Combine(Application.StartupPath, "lasttime.dat")
        File.Delete(timeFile)
        ' With no file the first check reports True and leaves a file, so the next call against it
        ' reports False.
        Assert.True(v.HasTimeBeenHacked(timeFile))
        Assert.False(v.HasTimeBeenHacked(timeFile))
        ' A stored time one day ahead of now makes the current clock look set back, so the check
        ' reports True.
        File.WriteAllText(timeFile, v.Encrypt("LASTTIME=" & Date.UtcNow.AddDays(1).ToString("u"), "BDBF90B62F0E61"))
        Assert.True(v.HasTimeBeenHacked(timeFile))
    End Sub
End Class
