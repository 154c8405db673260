Imports System.IO
Imports System.IO.Ports
Imports System.Math
Imports ZylSoft.Serial


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Base addresses read from Upgrade.ini by CheckAppVersion; DownloadUpgrade appends the upgrade
    ''' action name to them, trying the first address and then the second.
    ''' </summary>
    Private DownloadUrl1 As String
    Private DownloadUrl2 As String
    ''' <summary>
    ''' Name from OpenPortList of the port that answered during the connect scan; CheckAppVersion
    ''' passes it as the first argument to the external upgrade tools.
    ''' </summary>
    Private RoasterPort As String
    ''' <summary>
    ''' Latest application versions for the 2.x, 3.x and 4.x roaster ranges, read from Upgrade.ini
    ''' and compared with the roaster's reported version in CheckAppVersion.
    ''' </summary>
    Private BetaAppVersion As Double
    Private AppVersion As Double
    Private PhantomAppVersion As Double
    Public CurrProfile As Integer
    Public ProfLoadTemp As Integer
    Public CurrAutoProf As Integer

    ''' <summary>
    ''' The Connect caption starts a port scan, and the Cancel caption tears down a connection or a
    ''' scan in progress; CheckAppVersion sets the caption to "Cancel" before calling here so that
    ''' it always gets the disconnect branch.
    ''' </summary>
    Public Sub ConnectButton(Optional ByVal SupressMsg As Boolean = False)
        lblStatus2.Text = ""
        Select Case cmdConnect.Text
            Case "Connect"
                'Open Port
                OpenPortList.Clear()
                CurrPort = 0

                ' "Auto" queues every serial port the system reports; otherwise only the
                ' configured port is tried.
                If Comport = "Auto" Then
                    For Each PortName As String In My.Computer.Ports.SerialPortNames
                        OpenPortList.Add(PortName)
                    Next
                Else
                    OpenPortList.Add(Comport)
                End If
                ' The caption changes before the scan starts, so pressing the button again while
                ' ports are still being tested takes the Cancel branch.
                cmdConnect.Text = "Cancel"
                ConnectPort(False)                                           'Test port
            Case "Cancel"
                Dim m As MsgBoxResult
                ' The confirmation is asked only while roasting and when not suppressed; in every
                ' other case m keeps its default value, which is not Yes, and the Roasting = False
                ' or SupressMsg test below lets the disconnect go ahead.
                If SupressMsg = False And Roasting = True Then
                    m = MsgBox("Are you sure you want disconnect from the roaster?", vbCritical + vbYesNo, "Disconnect")
                End If
                If m = MsgBoxResult.Yes Or SupressMsg = True Or Roasting = False Then
                    Roasting = False
                    cmdEstop.Visible = False
                    Me.cmdCoolerEvac.Visible = False
                    Me.cmdActuatorDoors.Visible = False
                    Me.cmdCoolingCycle.Visible = False
                    Me.cmdDestoning.Visible = False
                    Me.lblLoadbeansNow.Visible = False
                    tmrTempControl.Enabled = False
                    lblStopRules.Visible = False
                    ' ClosePort = True stops the port timer, closes the serial port and resets the
                    ' status labels, closed forms and delta support before the state becomes
                    ' NotConnected.
                    ConnectPort(False, , , True)
                    Currstate = ChipProp.NotConnected
                    cmdConnect.Text = "Connect"
                    cmdProfiles.Enabled = True
                    cmdSettings.Enabled = True
                    cmdMyAcount.Enabled = True
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Clears the selected profile and its labels and resets the graph; with ResetSetpoints it also
    ''' blanks the live temperature readouts on both this form and frmBigView and returns the
    ''' controls to their defaults.
    ''' </summary>
    Private Sub ClearProfile(ByVal ResetSetpoints As Boolean)
        'clear graph on new profile click
        CurrAutoProf = 0
        CurrProfile = 0
        lblProfSelected.Text = "No Profile Selected"
        lblProfName.Text = ""
        lblProfTime.Text = ""
        lblLoadTemp.Text = ""
        lblDumpTemp.Text = ""
        lblBatchSize.Text = ""
        lblRoRMode.Text = ""
        lblDevTimeCrack1.Text = ""
        lblDevTimeRoast1.Text = ""
        lblDevTimeCrack2.Text = ""
        lblDevTimeRoast2.Text = ""
        lblDevTComp1.Text = ""
        lblDevTComp2.Text = ""
        lblDevTR1.Text = ""
        lblDevTR2.Text = ""
        lblFirstCrack.Text = ""
        lbl1stCrack.Text = ""
        lblTurnPoint.Text = ""
        lblTurnP.Text = ""
        ' With the flag cleared, UpdateLoadTemp shows the current load temperature instead of the
        ' profile's.
        UseProfLoadTemp = False
        UpdateLoadTemp()
        lblStatus2.Text = ""
        'Graph and axis
        ResetGraph(True, False)
        'Reset all setpoints and controls
        If ResetSetpoints = True Then
            lblBeanTemp.Text = ""
            lblDrumTemp.Text = ""
            lblExhaustTemp.Text = ""
            lblFlueTemp.Text = ""
            lblBeanMin.Text = ""
            lblDrumMin.Text = ""
            lblExhtMin.Text = ""
            lblFlueMin.Text = ""
            'update big view
            With frmBigView
                .lblBeanTemp.Text = ""
                .lblDrumTemp.Text = ""
                .lblExhaustTemp.Text = ""
                .lblFlueTemp.Text = ""
                .lblBeanMin.Text = ""
                .lblDrumMin.Text = ""
                .lblExhtMin.Text = ""
                .lblFlueMin.Text = ""
            End With
            ' Defaults after a reset: gas 0, fan 30, drum speed 30, and the rules copied back from
            ' the settings rules.
            tbGas.Value = 0
            tbFan.Value = 30
            tbDrumSpeed.Value = 30
            Rules = SettingsRules
            ' The first bean-temperature point of each graph gets X = -1.
            Graph.Series("beantemp").Points(0).XValue = -1
            GraphP.Series("beantemp").Points(0).XValue = -1
            Me.cmdCoolingCycle.Text = "Air Cooling"
            Me.cmdDestoning.Text = "Destoning"
            Me.cmdCoolingCycle.ThemeColor = Color.FromArgb(118, 129, 201)
            Me.cmdDestoning.ThemeColor = Color.FromArgb(118, 129, 201)

        End If
    End Sub

    ''' <summary>
    ''' The load temperature button shows ProfLoadTemp when a profile supplies one
    ''' (UseProfLoadTemp), and CurrLoadTemp otherwise; both go through Func.Deg with the same
    ''' formatting arguments.
    ''' </summary>
    Public Sub UpdateLoadTemp()
        If UseProfLoadTemp = True Then
            cmdLoadTemp.Text = Func.Deg(ProfLoadTemp, True, False, 0, False)
        Else
            cmdLoadTemp.Text = Func.Deg(CurrLoadTemp, True, False, 0, False)
        End If
    End Sub

    ''' <summary>
    ''' Runs an external program with the given arguments and blocks the calling UI thread until it
    ''' exits, then deletes the upgrade image, ini and checksum files from the startup folder.
    ''' </summary>
    Public Sub ShellandWait(ByVal ProcessPath As String,
                            ByVal Params As String)
        Try
            'New Instance of a Process
            Dim p As New Process()
            Dim pi As New ProcessStartInfo
            pi.Arguments = Params
            pi.FileName = ProcessPath
            pi.WindowStyle = ProcessWindowStyle.Normal
            p.StartInfo = pi

            p.Start()
            ' The files are deleted only after the tool has finished with them; if starting the
            ' process fails, the Catch rethrows before any deletion, and CheckAppVersion then
            ' reports the upgrade error.
            p.WaitForExit()
            p.Close()
            'delete upgrade file
            If IO.File.Exists(Application.StartupPath & "\diag_upgrade.bin") Then
                IO.File.Delete(Application.StartupPath & "\diag_upgrade.bin")
            End If
            'delete ini file
            If IO.File.Exists(Application.StartupPath & "\diag_upgrade.ini") Then
                IO.File.Delete(Application.StartupPath & "\diag_upgrade.ini")
            End If
            'delete checksum file
            If IO.File.Exists(Application.StartupPath & "\diag_chksum.ini") Then
                IO.File.Delete(Application.StartupPath & "\diag_chksum.ini")
            End If
        Catch
            Throw
        End Try
    End Sub

#Region "Comm Port Functions"
    ''' <summary>
    ''' Closes the roaster port after discarding unsent output; it does nothing when the port is not
    ''' connected.
    ''' </summary>
    Public Sub CloseSP()
        If SerialPort1.IsConnected Then
            SerialPort1.ClearOutputBuffer()
            SerialPort1.Close()
        End If
    End Sub

    ''' <summary>
    ''' Same as CloseSP but also discards pending input, and any exception from the port is
    ''' swallowed.
    ''' </summary>
    Public Sub CSP()
        Try
            If SerialPort1.IsConnected = True Then
                SerialPort1.ClearInputBuffer()
                SerialPort1.ClearOutputBuffer()
                SerialPort1.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub

    'A port that has not answered by the next tick is left for the next one in OpenPortList.
    Private Sub tmrFindPort_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrFindPort.Tick
        ' Each tick calls ConnectPort, which closes the port now open and opens
        ' OpenPortList(CurrPort), moving the scan one port further.
        ConnectPort(False)
    End Sub

    ''' <summary>
    ''' Handles three cases: ClosePort resets everything to the disconnected state; TestPopulation
    ''' finishes setup once a roaster has answered with its version; otherwise it opens the next
    ''' port in OpenPortList and sends "VER". Any exception escaping these paths is swallowed by the
    ''' outer Try.
    ''' </summary>
    Private Sub ConnectPort(ByVal TestPopulation As Boolean, Optional ByVal HwVer As String = "", Optional ByVal FwVer As String = "", Optional ByVal ClosePort As Boolean = False, Optional ByVal ErrorClose As Boolean = False)
        Try
            If ClosePort Then
                'Connecting has to be canceled
                CurrPort = 0
                FoundDevice = False
                tmrFindPort.Enabled = False
                ' Runs whether the connection was complete or still scanning, so both end in the
                ' same disconnected state.
                CloseSP()
                cmdConnect.Text = "Connect"
                lblStatus1.Text = "Roaster not connected"
                lblStatus2.Text = ""
                lblControl.Text = ""
                lblCPMDelta.Text = "CPM"
                lblControl.Image = Nothing
                EnableControl(False)
                ShowUpgradeButton(False)
                SupportsDelta = False
                'Auto close form if opened
                If frmProfiles.Visible = True Then
                    frmProfiles.Close()
                End If
                If frmSettings.Visible = True Then
                    frmSettings.Close()
                End If
                Homebrew = False
                ResetUpdateClient()
                Exit Sub
            Else
                ' CurrPort was advanced right after the port was opened, so the port that answered
                ' is at index CurrPort - 1.
                If TestPopulation = True Then           'Test population was found so lets test the devices
                    tmrFindPort.Enabled = False
                    RoasterPort = OpenPortList(CurrPort - 1)  'Save good port number
                    ' The version is the last five characters of HwVer; for example a reply ending
                    ' in "3.010" gives 3.01, which passes the 2.082 test for non-homebrew units
                    ' and is below 4.0, so isPhantom is False.
                    lblStatus1.Text = "Communicating with Roaster on " & OpenPortList(CurrPort - 1) & ", Version" & HwVer.Substring(HwVer.Length - 5, 5)
                    ' Delta support depends on the unit type: at least 2.082 for non-homebrew
                    ' units and at least 3.005 for homebrew units. When delta is not in use, the
                    ' graph sensitivity controls are shown.
                    If CDbl(HwVer.Substring(HwVer.Length - 5, 5)) >= 2.082 And Homebrew = False Then
                        SupportsDelta = True
                        If AppS.UseDelta = 1 Then
                            Me.lblCPMDelta.Text = "Delta"
                        Else
                            Me.lblCPMDelta.Text = "CPM"
                            frmGraph.tbSensitivity.Visible = True
                            frmGraph.lblSens.Visible = True
                        End If
                    End If
                    If CDbl(HwVer.Substring(HwVer.Length - 5, 5)) >= 4.0 Then
                        isPhantom = True
                    Else
                        isPhantom = False
                    End If
                    If CDbl(HwVer.Substring(HwVer.Length - 5, 5)) >= 3.005 And Homebrew = True Then
                        SupportsDelta = True
                        If AppS.UseDelta = 1 Then
                            Me.lblCPMDelta.Text = "Delta"
                        Else
                            Me.lblCPMDelta.Text = "CPM"
                            frmGraph.tbSensitivity.Visible = True
                            frmGraph.lblSens.Visible = True
                        End If
                    End If

                    ' When CheckAppVersion returns True, the connection has already been torn down
                    ' (for an upgrade or a failed upgrade), so setup stops here before FoundDevice
                    ' is set.
                    If CheckAppVersion(HwVer.Substring(HwVer.Length - 5, 5)) = True Then
                        Exit Sub
                    End If
                    lblStatus2.Text = ""
                    FoundDevice = True
                    'hide upgrade roaster button
                    ShowUpgradeButton(False)
                    cmdStart.Enabled = True
                    Currstate = ChipProp.JustConnected
                    ' The extra machine controls are shown only for 4.x firmware.
                    If isPhantom = True Then
                        cmdEstop.Visible = True
                        Me.cmdActuatorDoors.Visible = True
                        Me.cmdCoolerEvac.Visible = True
                        Me.cmdActuatorDoors.Visible = True
                        Me.cmdDestoning.Visible = True
                        Me.cmdCoolingCycle.Visible = True
                    End If
                    ' Once connected, the rule timeout is configured, CommandSent is sent and
                    ' Timer2 is enabled, with Roasting cleared.
                    ConfigTimeOut("Rule")
                    SendData(CommandSent)
                    Timer2.Enabled = True
                    Roasting = False
                    Exit Sub
                End If
                ' Every queued port has been tried without a roaster answering, so the scan stops
                ' and the timer is disabled.
                If CurrPort >= OpenPortList.Count Then               'End of list, roaster not found
                    lblStatus1.Text = "Roaster not connected"
                    lblStatus2.Text = "Could not find a roaster"
                    cmdConnect.Text = "Connect"
                    tmrFindPort.Enabled = False
                    CloseSP()
                    CurrPort = 0
                    Exit Sub
                End If
                Try
                    lblStatus1.Text = "Found serial port, attempting to connect..."
                    lblStatus2.Text = "Testing " & OpenPortList(CurrPort)
                    CloseSP()
                    ' The timer is enabled before the port is opened, so a port that never answers
                    ' still moves the scan on at the next tick.
                    tmrFindPort.Enabled = True
                    ' For example, "COM7" gives "7"; names without the COM prefix are passed
                    ' unchanged.
                    SerialPort1.Port = If(OpenPortList(CurrPort).StartsWith("COM"), OpenPortList(CurrPort).Substring(3, OpenPortList(CurrPort).Length - 3), OpenPortList(CurrPort))
                    SerialPort1.Open()
                    ' Short pause after opening before the connection state is checked.
                    System.Threading.Thread.Sleep(100)
                    CurrPort += 1
                    If SerialPort1.IsConnected Then
                        SendData("VER")                                 'Test port
                    End If
                Catch ex As Exception
                    lblStatus1.Text = "Roaster Not Connected"
                    MsgBox("An error has occurred: " & ex.Message)
                    lblStatus2.Text = ex.Message
                    ' An exception while opening a port ends the whole scan rather than skipping
                    ' that port.
                    ConnectPort(False, , , True)                         'Close and reset connect button
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Drum speed can be changed only when proSweet is set; the lock icon and the copy of the
    ''' slider on frmBigView follow the same state.
    ''' </summary>
    Public Sub HideShowDrumSpeed()
        If proSweet = False Then
            tbDrumSpeed.Enabled = False
            lockDspeed.Visible = True
            frmBigView.tbDrumSpeed.Enabled = False
        Else
            tbDrumSpeed.Enabled = True
            frmBigView.tbDrumSpeed.Enabled = True
            lockDspeed.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the user accepted an upgrade, whether it succeeded or failed, because
    ''' in that case the connection was closed; declining, or having a current version, returns
    ''' False so connecting continues.
    ''' </summary>
    Private Function CheckAppVersion(ByVal AppVer As Double) As Boolean
        Dim Display As Boolean = False, SendStr As String, BinFile As Integer, UpgradeAction As String
        ' The upgrade server's addresses and the current application versions, one a line (CR), as
        ' the firmware updater keeps its own: address 1, address 2, beta, application, 4.x model.
        If IO.File.Exists(Application.StartupPath & "\Upgrade.ini") Then
            ' Expects at least five CR-separated lines; Val turns each version line into a Double.
            Dim Lines As String() = Split(IO.File.ReadAllText(Application.StartupPath & "\Upgrade.ini"), Chr(13))
            DownloadUrl1 = Lines(0) : DownloadUrl2 = Lines(1)
            BetaAppVersion = Val(Lines(2)) : AppVersion = Val(Lines(3)) : PhantomAppVersion = Val(Lines(4))
        End If
        ' The major version picks the upgrade: for example, AppVer 3.01 against AppVersion 3.02
        ' selects BinFile 1 and prompts. 2.x and 3.x prompt only when older than the listed
        ' version, 4.x prompts on any difference, and versions outside 2–5 never prompt.
        If AppVer >= 2.0 And AppVer < 3 Then
            SendStr = BetaAppVersion
            BinFile = 0
            UpgradeAction = "Application Upgrade Beta"
            If AppVer < BetaAppVersion Then Display = True
        ElseIf AppVer >= 3.0 And AppVer < 4.0 Then
            SendStr = AppVersion
            BinFile = 1
            UpgradeAction = "Application Upgrade"
            If AppVer < AppVersion Then Display = True
        ElseIf AppVer >= 4.0 And AppVer < 5.0 Then
            SendStr = PhantomAppVersion
            BinFile = 2
            UpgradeAction = "Mastiff Support"
            If AppVer <> PhantomAppVersion Then Display = True
        End If
        If Display = False Then
            CheckAppVersion = False
        Else
            If MsgBox("We have detected that your roaster application is version " & AppVer & ". We recommend upgrading your software to version: " & SendStr, vbYesNo + vbQuestion, "Upgrade Roaster Application") = vbYes Then
                ' The port is disconnected first, so the external tool can open RoasterPort
                ' itself.
                cmdConnect.Text = "Cancel"
                ConnectButton(False)
                Dim tx = lblStatus1.Text
                lblStatus1.Text = "Upgrading application..."
                If DownloadUpgrade(UpgradeAction) Then
                    lblStatus1.Text = "Burning Application to Roaster..."
                    ' DoEvents lets the status label repaint before the UI thread blocks in
                    ' ShellandWait.
                    System.Windows.Forms.Application.DoEvents()
                    System.Threading.Thread.Sleep(1000)
                    Try
                        ' Each BinFile value starts a different tool from the startup folder,
                        ' passing the roaster port and the quoted path of the file that was
                        ' downloaded.
                        Select Case BinFile
                            Case 0
                                ShellandWait(Application.StartupPath & "\UpgradeTool.exe", RoasterPort & " """ & Application.StartupPath & "\diag_upgrade.bin""")
                            Case 1
                                ShellandWait(Application.StartupPath & "\diag_upgrade.exe", RoasterPort & " """ & Application.StartupPath & "\diag_upgrade.ini""")
                            Case 2
                                ShellandWait(Application.StartupPath & "\diag_Ph1.exe", RoasterPort & " """ & Application.StartupPath & "\diag_upgrade.ini""")
                        End Select
                    Catch
                        MsgBox("There was an error upgrading the roaster application, please try again. To manually upgrade, please contact your distributor.", MsgBoxStyle.Critical, "Upgrade Error:")
                        ' These ConnectButton calls run while the caption already reads "Connect"
                        ' after the earlier disconnect, so setting "Cancel" again makes them go
                        ' through the disconnect branch once more.
                        cmdConnect.Text = "Cancel"
                        ConnectButton(False)
                        Return True
                    End Try

                    MsgBox("Your application has been upgraded successfully! Please re-connect to your roaster.", MsgBoxStyle.Information, "Version Complete")
                    lblStatus1.Text = tx
                    cmdConnect.Text = "Cancel"
                    ConnectButton(False)
                    System.Windows.Forms.Application.DoEvents()
                    CheckAppVersion = True
                Else
                    MsgBox("There was an error downloading the Application upgrade, please try again. To manually upgrade, please contact your distributor.", MsgBoxStyle.Critical, "Connection Error:")
                    cmdConnect.Text = "Cancel"
                    ConnectButton(False)
                    CheckAppVersion = True
                End If
            Else
                CheckAppVersion = False
            End If
        End If

    End Function

    ''' <summary>
    ''' Adds the first base address plus UpgradeAction to the update client's download list and
    ''' downloads; if that fails, clears the list and tries the second address. Returns True on the
    ''' first success, and returns False if both fail or an exception occurs.
    ''' </summary>
    Private Function DownloadUpgrade(ByVal UpgradeAction As String) As Boolean

        Try
            UpdateClient.DownloadURLitems.Add(DownloadUrl1 & UpgradeAction)
            If UpdateClient.Download = True Then
                ' The list is cleared after a success so that the next download starts with only
                ' its own address.
                UpdateClient.DownloadURLitems.Clear()
                Return True
            Else                                               'Upgrade tier 1 download failed
                UpdateClient.DownloadURLitems.Clear()
                UpdateClient.DownloadURLitems.Add(DownloadUrl2 & UpgradeAction)
                If UpdateClient.Download = True Then        'Try tier 2 download
                    UpdateClient.DownloadURLitems.Clear()
                    Return True
                Else
                    Return False                        'Upgrade tier 2 download failed
                End If
            End If
        Catch
            Return False                            'Failure
        End Try

    End Function

End Class
