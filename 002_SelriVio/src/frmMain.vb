Imports System.IO

Public Class frmMain

    ''' <summary>
    ''' FirmwareFile, FirmwareURL and PrevFirmVercode come from the first three carriage-return
    ''' lines of the bootloader's .ini file. DefFirmwareURL starts as FirmwareFile and is switched
    ''' to FirmwareURL if the first fetch fails, so it holds the base URL that later downloads use.
    ''' </summary>
    Dim FirmwareFile As String
    Dim FirmwareURL As String
    Dim DefFirmwareURL As String
    Dim PrevFirmVercode As Double
    Dim LastFirmVercode As Double
    Dim BootLoader As String

    WithEvents HTTP As New pelvifen.http_downloader
    Dim Downloaded As Object = True
    Dim Downloads As New List(Of String)
    Public FoundDevice As Boolean = False
    Public OpenPortList As New List(Of String)
    Private Delegate Sub SerialDataReceivedHandler( _
      ByVal sender As Object, ByVal e As  _
  System.IO.Ports.SerialDataReceivedEventArgs)
    Public EULAOK As Boolean = False
    Public Homeval As Boolean = False

    Private _
    Sub frmMain_Load(ByVal e As System.Object, ByVal o As System.EventArgs) Handles MyBase.Shown
        Show()
        BootLoader = Application.StartupPath & "\FlexUpd.exe"
        Application.DoEvents()
        If IsEULA(BootLoader) = 1 Then

            frmEULA.ShowDialog()
            If EULAOK Then
                SaveEULATrue(BootLoader)
                MsgBox("After allowing FlexUpd through your firewall, please restart CloudUp to check for updates.",
                        MsgBoxStyle.Information, "Setup")

                CheckVer()
                CheckFirmware()
            Else
                Close()
                Application.Exit()
            End If
        Else
            CheckFirmware()

        End If
    End Sub

    Private _
    Sub CheckFirmware()
        ' If the .ini file is missing or short, execution still reaches StartDriveSearch. Any
        ' field that failed keeps its earlier value, so PrevFirmVercode stays 0 if its line does
        ' not parse.
        On Error Resume Next
        Dim rndreader As StreamReader
        rndreader = New StreamReader(BootLoader & ".ini")
        Dim strFileContents As String = ""
        strFileContents = rndreader.ReadToEnd()
        rndreader.Dispose()

        Dim arraylol As String()
        ' The file is split on CR only. Index 0 is the primary base URL, index 1 the fallback base
        ' and index 2 the installed version number.
        arraylol = Split(strFileContents, Chr(13))

        FirmwareFile = arraylol(0)
        FirmwareURL = arraylol(1)
        PrevFirmVercode = CDbl(arraylol(2))
        DefFirmwareURL = FirmwareFile
        StartDriveSearch()
    End Sub

    ''' <summary>
    ''' Fetches temp.ini from the primary base and falls back to FirmwareURL once. If both fail, it
    ''' shows an error and leaves tmrSplash to launch the bootloader and close. tmrTimeout runs
    ''' meanwhile as an overall deadline.
    ''' </summary>
    Private _
    Sub StartDriveSearch()
        tmrTimeout.Enabled = True
        HTTP.DownloadURLitems.Add(DefFirmwareURL & "temp.ini")
        If Not HTTP.Download() Then

            DefFirmwareURL = FirmwareURL
            lblResponse.Text = "Connection Error 1404.. retrying"
            HTTP.DownloadURLitems.Clear()
            HTTP.DownloadURLitems.Add(DefFirmwareURL & "temp.ini")

            If Not HTTP.Download() Then
                tmrTimeout.Enabled = False

                lblResponse.Text = "Connection Error 1404.. Try again later!"
                tmrSplash.Enabled = True
                Exit Sub
            End If
        End If
        HTTP.DownloadURLitems.Clear()
        Dim strr As New StreamReader(Application.StartupPath & "\temp.ini")


        Dim arrayline As String()
        ' temp.ini is split on '*'. Field 0 is the latest version, field 1 is skipped, and fields
        ' 2 onward are file names relative to DefFirmwareURL. For example, "3.2*x*a.bin*b.bin"
        ' gives LastFirmVercode 3.2 and queues a.bin and b.bin.
        arrayline = Split(strr.ReadToEnd(), "*")
        strr.Close()
        strr.Dispose()
        LastFirmVercode = CDbl(arrayline(0))
        Application.DoEvents()
        ' Deleting temp.ini means a later run cannot read a stale copy if its own download fails.
        If File.Exists(Application.StartupPath & "\temp.ini") Then
            File.Delete(Application.StartupPath & "\temp.ini")
        End If
        ' This is an exact Double comparison, so any difference, including an older server
        ' version, leads to the update offer.
        If LastFirmVercode = PrevFirmVercode Then
            lblResponse.Text = "Already UptoDate!"
            cmdCancel.Visible = False
        Else

            For I = 2 To arrayline.Count - 1

                Downloads.Add(arrayline(I).ToString)
            Next
            ' The timeout is stopped before the prompt so that the time the user takes to answer
            ' does not count as a connection timeout.
            tmrTimeout.Enabled = False

            If MsgBox("Your Firmware is outdated; Would you like to update now ?", _
                       MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Fw Updater") = _
               MsgBoxResult.Yes Then
                cmdCancel.Visible = False

                PB.Visible = True
                lblResponse.Text = "Downloading Firmware.. please wait."
                Downloader_DL()
                lblResponse.Text = "Update Completed! restarting please wait!."
            Else
                lblResponse.Text = "Update Process Cancelled!"
            End If
        End If

        ' Every path through this method ends by arming tmrSplash, whose tick hands control to the
        ' bootloader.
        tmrSplash.Enabled = True
    End Sub

    ''' <summary>
    ''' Binds the progress bar, queues each listed file under the base URL that answered, and runs a
    ''' single Download call for the whole batch.
    ''' </summary>
    Private _
    Sub Downloader_DL()

        'put the data from our file list into the pelvifen_http_downloader_Items 
        'which tells class 'HTTP' which files are to be downloaded

        HTTP.ProgressBar = PB
        For i = 0 To Downloads.Count - 1
            HTTP.DownloadURLitems.Add(DefFirmwareURL & Downloads(i))

        Next

        If HTTP.Download = True Then
            lblResponse.Text = "Downloading Complete!"
        Else
            lblResponse.Text = "Downloading Failed! Retry Later"
        End If

        ' DownloadURLitems persists between Download calls, so it is cleared to keep later batches
        ' from repeating these files.
        HTTP.DownloadURLitems.Clear()

    End Sub

    ''' <summary>
    ''' Sets the status prefix and arms tmrSplash, so the next tick launches the bootloader and
    ''' closes the form.
    ''' </summary>
    Private Sub HTTP_EachFileDownloaded( _
                ByVal item As  _
                pelvifen.http_downloaderItem, _
                ByVal status As String)

        If Downloaded = True Then
            lblResponse.Text = "Downloaded - "
        Else
            lblResponse.Text = "Connection Error - "
        End If
        tmrSplash.Enabled = True

    End Sub

    ''' <summary>
    ''' Several paths enable this timer, and each one ends here: the bootloader starts and then this
    ''' form closes.
    ''' </summary>
    Private Sub tmrSplash_Tick(sender As Object, e As EventArgs) _
            Handles tmrSplash.Tick

        Process.Start(BootLoader)
        Application.DoEvents()
        Close()

    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) _
            Handles cmdCancel.Click
        ' Errors are ignored here so that a cancel always reaches the step that arms tmrSplash.
        On Error Resume Next
        lblResponse.Text = "Connection Cancelled!"

        HTTP.Cancel()
        tmrSplash.Enabled = True
    End Sub

    ''' <summary>
    ''' Enabled when the search starts. If it ticks before being disabled, it takes the same exit
    ''' path as a failed connection.
    ''' </summary>
    Private Sub tmrTimeout_Tick(sender As Object, e As EventArgs) _
            Handles tmrTimeout.Tick

        lblResponse.Text = "Connection Error 1404.. Try again later!"
        tmrTimeout.Enabled = False
        tmrSplash.Enabled = True
    End Sub

    ''' <summary>
    ''' Starts the installer and blocks until it exits. If the process cannot start, a message is
    ''' shown and the caller continues.
    ''' </summary>
    Public Sub InstallDriver(ProcessPath As String)
        Try

            Dim Process = New Process()
            With Process.StartInfo
                .FileName = ProcessPath
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            Process.Start()
            Process.WaitForExit()
            Process.Close()
        Catch
            MessageBox.Show("Error - Unable to install driver properly: " & ProcessPath, "Status")
        End Try
    End Sub

    ''' <summary>
    ''' Picks the amd64 or i386 dpinst.exe from the startup folder, according to IsX64.
    ''' </summary>
    Public Sub CheckVer()
        If IsX64() Then
            'install 64bit drivers
            InstallDriver(Application.StartupPath & "\amd64\dpinst.exe")
        Else

            'install 32bit drivers
            InstallDriver(Application.StartupPath & "\i386\dpinst.exe")
        End If
    End Sub

    Public Function IsX64() As Boolean
        ' IntPtr.Size is 8 only in a 64-bit process, so a 32-bit process running on 64-bit Windows
        ' picks the i386 installer.
        If IntPtr.Size = 8 Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Function IsEULA(FilePath As String) As Integer
        Try
            Dim rndreader As StreamReader
            rndreader = New StreamReader(FilePath)
            Dim arraylol As String()
            arraylol = Split(rndreader.ReadToEnd(), Chr(13))
            Dim EULAValue As Integer = CInt(arraylol(19))
            rndreader.Dispose()
            Return EULAValue
        Catch
            Return 0
        End Try
    End Function

    Private Sub SaveEULATrue(FilePath As String)
        Dim rndreader As StreamReader
        rndreader = New StreamReader(FilePath)
        Dim strFileContents As String = ""
        strFileContents = rndreader.ReadToEnd()

        Try
            Dim arraylol As String()
            arraylol = Split(strFileContents, Chr(13))
            Dim IsEULA = CInt(arraylol(19))
            strFileContents = ""
            rndreader.Dispose()

            Dim rndwriter As  _
            New StreamWriter(FilePath, False)


            For I As Integer = 0 To 18
                rndwriter.WriteLine(arraylol(I))
            Next

            rndwriter.WriteLine("0")
            rndwriter.WriteLine(arraylol(20))
            Application.DoEvents()
            rndwriter.Dispose()
        Catch
            rndreader.Dispose()
        End Try
    End Sub

    Private Sub SaveEULAFalse(FilePath As String, ValX As Integer)
        Dim rndreader As StreamReader
        rndreader = New StreamReader(FilePath)
        Dim strFileContents As String = ""
        strFileContents = rndreader.ReadToEnd()

        Try
            Dim arraylol As String()
            arraylol = Split(strFileContents, Chr(13))
            Dim IsEULA = CInt(arraylol(19))
            strFileContents = ""
            rndreader.Dispose()

            Dim rndwriter As  _
            New StreamWriter(FilePath, False)


            For I As Integer = 0 To 23
                rndwriter.WriteLine(arraylol(I))
            Next

            rndwriter.WriteLine(ValX.ToString)

            For I As Integer = 25 To arraylol.Count - 1
                rndwriter.WriteLine(arraylol(I))
            Next
            Application.DoEvents()
            rndwriter.Dispose()
        Catch
            rndreader.Dispose()
        End Try
    End Sub
    Private Function IsAuto() As Integer
        If File.Exists(Application.StartupPath) = False Then
            Return 0
        Else
            Dim rndreader As StreamReader
            rndreader = New StreamReader(Application.StartupPath)
            Dim strFileContents As String = ""
            strFileContents = rndreader.ReadToEnd()

            Try
                Dim AutoValue As Integer = CInt(Split(strFileContents, Chr(13))(24))
                strFileContents = ""
                rndreader.Dispose()
                Return AutoValue
            Catch
                rndreader.Dispose()
                Return 0
            End Try
        End If
    End Function

End Class
