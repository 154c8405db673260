' Runs the main form's start-up: it reads settings from AppS into fields, sets up and connects the
' serial port, and rotates update files when a new update exists. It then signs the user in and
' loads the text file that the rotation produced. The proSweet flag decides which controls stay
' locked and whether trackbars or number panels show. SendData is the one path that writes
' commands to the port. While KillRoast is set, SendData sends "S0" in place of whatever it was
' given.
Imports System.Threading
Imports System.Runtime
Imports System.Math
Imports System.IO
Imports System.Threading.Thread

Imports CSet
Imports CDat
Imports CProf
Imports CSTrackBar
Imports ZylSoft.Serial


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private LtextPart0 As String
    Private LtextPart1 As String
    Public Userval As String
    Public Passval As String
    Private LtextValue3 As Double
    Private LtextValue4 As Double
    Private LtextValue5 As Double
    Public DataPort As String
    Public CurrLoadTemp As String
    Public AbMaxBean As Integer
    Public AbMaxDrum As Integer
    Public AbMaxExht As Integer
    Public AbMaxFlue As Integer
    Private DataLogFile As String
    Public MinGraph As Integer
    Public MinGraphY As Integer
    Public RoRGraphMinPos As Integer
    Public RoRGraphMinNeg As Integer
    Public RoRSensitivity As Integer
    Public UseDef As Boolean
    Public DefGas As Integer
    Public DefFan As Integer
    Public DefDSpeed As Integer

    Private Sub loadSettingsForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' With errors ignored, any failing step is skipped and the rest of start-up still runs.
        On Error Resume Next
        SerialPort1.UnlockKey = "YOUR_ZYLSERIALPORT_UNLOCK_KEY"
        ' This runs before every AppS read below, so those values come from Settings.ini in the
        ' start-up folder.
        AppS.SettingsFile = Application.StartupPath & "\Settings.ini"
        CurrLoadTemp = AppS.LoadTemp
        cmdLoadTemp.Text = Func.Deg(CurrLoadTemp, True, False, 0, False)
        RoasterType = AppS.RoasterType

        If AppS.UseGasFanControl Then UseDef = True Else UseDef = False
        DefGas = AppS.GasValue
        DefFan = AppS.FanValue
        ' A negative stored drum speed falls back to DefDSpeedStatic.
        DefDSpeed = AppS.DrumSpeedValue : If DefDSpeed < 0 Then DefDSpeed = DefDSpeedStatic
        RoRSensitivity = AppS.RoRSensitivity
        MinGraph = AppS.GraphMinTime
        MinGraphY = AppS.GraphY
        RoRGraphMinPos = AppS.GraphRoRYPos
        RoRGraphMinNeg = AppS.GraphRoRYNeg

        ' In this single-line If, both statements after Then run only when UseDelta is exactly 1.
        ' For any other value, useDelta and the label keep what they had.
        If AppS.UseDelta = 1 Then useDelta = True : lblCPMDelta.Text = "Delta"

        tempUnit = AppS.TemperatureUnit
        SetAllTempValues(AppS.TemperatureUnit)
        cmdLoadTemp.Text = Func.Deg(CurrLoadTemp, True, False, 0, False)
        cmdCoolingCycle.Text = "Cooling Cycle"
        cmdDestoning.Text = "Destoning Cycle"
        Comport = AppS.DataPort
        Baudrate = My.Settings.Baudrate
        ' The baud rate from My.Settings applies only while ConnectPort runs. Just after that, the
        ' port is set to 2400 baud, 8 data bits, 1 stop bit and a 2000 ms write timeout.
        SerialPort1.BaudRate = Baudrate
        DataLogFile = System.Windows.Forms.Application.StartupPath & "\Data\.dat"
        ResetGraphData()
        Currstate = ChipProp.NotConnected
        Me.ConnectPort(False, , , True)
        SerialPort1.BaudRate = "2400"
        SerialPort1.StopBits = SerialStopBits.Stop1
        SerialPort1.DataWidth = SerialDataWidth.Data8
        SerialPort1.WriteTotalTimeoutConstant = 2000
        If ShowFrmDisp Then frmDisp.Show()


        AbMaxBean = AppS.MaxBeanTemp
        AbMaxDrum = AppS.MaxDrumTemp
        AbMaxExht = AppS.MaxExhtTemp
        AbMaxFlue = AppS.MaxFlueTemp
        Func.TempUnit = AppS.TemperatureUnit
        Me.Show()
        ResetGraph(True, False)

        ' A new updatenew.exe starts the rotation: updateold.exe goes to updateold0.bak and
        ' updatenew.exe goes to updatenew.bak. When a .bak already exists, File.Replace overwrites
        ' it and keeps the previous one in Updates\filebackup0.bak or filebackup1.bak. The update
        ' notes are then shown.
        If File.Exists(Application.StartupPath & "\updatenew.exe") Then

            If File.Exists(Application.StartupPath & "\updateold.exe") Then
                If File.Exists(Application.StartupPath & "\updateold0.bak") Then
                    System.IO.File.Replace(Application.StartupPath & "\updateold.exe", Application.StartupPath & "\updateold0.bak", Application.StartupPath & "\Updates\filebackup0.bak")
                Else
                    System.IO.File.Move(Application.StartupPath & "\updateold.exe", Application.StartupPath & "\updateold0.bak")
                End If
                System.IO.File.Delete(Application.StartupPath & "\updateold.exe")
            End If

            If File.Exists(Application.StartupPath & "\updatenew.exe") Then
                If File.Exists(Application.StartupPath & "\updatenew.bak") Then
                    System.IO.File.Replace(Application.StartupPath & "\updatenew.exe", Application.StartupPath & "\updatenew.bak", Application.StartupPath & "\Updates\filebackup1.bak")
                Else
                    System.IO.File.Move(Application.StartupPath & "\updatenew.exe", Application.StartupPath & "\updatenew.bak")
                End If
                System.IO.File.Delete(Application.StartupPath & "\updatenew.exe")
            End If

            frmUpdateNotes.ShowDialog()
        End If

        cmdDumpTemp.Text = Func.Deg(TargetDumpTemp, True, False, 0, False)
        Me.Show()
        ' DoEvents handles queued window messages so the form is drawn before the sign-in step.
        Application.DoEvents()
        ' And evaluates both sides. Auto sign-in needs the flag set and a stored user name. If
        ' LoadModules fails, Userval and Passval stay unset.
        If My.Settings.autosignin And My.Settings.userval <> "" Then
            If LoadModules(My.Settings.userval, My.Settings.passval, False) Then


                Userval = My.Settings.userval
                Passval = My.Settings.passval
            End If
        Else
            Call frmSignin.ShowDialog()
            ' Under Mono a dialog that ends by hiding itself (frmSignin's register button) leaves
            ' its owner disabled.
            Me.Enabled = True
        End If


        Me.Show()
        Application.DoEvents()
        LoadTempSettings(AppS)

        ' This reads updatenew.bak, the file left by the rotation above.
        ReadLtext(System.Windows.Forms.Application.StartupPath & "\updatenew.bak")

        HideShowFeatures(proSweet)

        'load slider or number input mode
        DoSlidersOrPickers()


    End Sub

    ''' <summary>
    ''' Passing True hides all eight lock overlays, and False shows them.
    ''' </summary>
    Public Sub HideShowFeatures(ByVal Show As Boolean)
        lockbigview.Visible = Not Show
        lockRoR.Visible = Not Show
        lockTP.Visible = Not Show
        lockDspeed.Visible = Not Show
        lock1st.Visible = Not Show
        lockGasNum.Visible = Not Show
        lockFanNum.Visible = Not Show
        lockDspeedNum.Visible = Not Show
    End Sub

    ''' <summary>
    ''' With proSweet, a SlidersOrNumber of 0 shows the trackbars; any other value shows the number
    ''' panels instead. Without proSweet, only the panels are hidden and the trackbars keep their
    ''' current visibility.
    ''' </summary>
    Public Sub DoSlidersOrPickers()
        If proSweet Then
            If AppS.SlidersOrNumber = 0 Then
                tbGas.Visible = True
                tbFan.Visible = True
                tbDrumSpeed.Visible = True
                pnlSetGas.Visible = False
                pnlSetFan.Visible = False
                pnlSetDspeed.Visible = False

            Else
                tbGas.Visible = False
                tbFan.Visible = False
                tbDrumSpeed.Visible = False
                pnlSetGas.Visible = True
                pnlSetFan.Visible = True
                pnlSetDspeed.Visible = True

            End If
        Else
            pnlSetGas.Visible = False
            pnlSetFan.Visible = False
            pnlSetDspeed.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Fields are split on "|". For example, "a|b|c|1.5|2|3" gives "a", "b", 1.5, 2 and 3, and part
    ''' 2 is not read. If the file is missing, Split("") yields one empty part, so LtextPart0
    ''' becomes "" and the other assignments fail and are skipped.
    ''' </summary>
    Private Function ReadLtext(ByVal FileName As String) As Integer
        On Error Resume Next
        Dim Reader As New System.IO.StreamReader(FileName)
        Dim Txt As String = ""
        Txt = Reader.ReadToEnd()
        Reader.Close()
        Reader.Dispose()
        Dim Parts() As String = Split(Txt, "|")
        LtextPart0 = Parts(0)
        LtextPart1 = Parts(1)
        LtextValue3 = CDbl(Parts(3))
        LtextValue4 = CDbl(Parts(4))
        LtextValue5 = CDbl(Parts(5))
    End Function

    Public Sub SendData(ByVal CommandVal As String)
        Try

            ' An empty command sends nothing, even while KillRoast is set.
            If CommandVal = "" Then Exit Sub
            If KillRoast Then CommandVal = "S0"
            Dim Rom As Integer
            Randomize()
            ' Int(Rnd()*50) is 0 to 49, so each poll waits 50 to 99 ms.
            Rom = Int(Rnd() * 50) + 50
            ' Loops until the port reports no send in progress, so an earlier command goes out
            ' whole before this one.
            While SerialPort1.IsSending
                System.Threading.Thread.Sleep(Rom)
            End While

            SerialPort1.SendAsciiString(CommandVal)
            If ShowFrmDisp Then frmDisp.Addtext(True, CommandVal)
        Catch ex As Exception
            ' Any failure while sending is handed to ConnectPort, with False as its first
            ' argument.
            Me.ConnectPort(False, "", "", False, False)
        End Try
    End Sub
    ''' <summary>
    ''' This only acts while KillRoast is set. SendData then replaces CommandSent with "S0", so "S0"
    ''' is what goes out after ConfigTimeOut.
    ''' </summary>
    Private Sub ReSendData()
        If KillRoast = True Then
            ConfigTimeOut("S0")
            SendData(CommandSent)
        End If
    End Sub
End Class
