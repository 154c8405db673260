' Reads replies from a roaster chip over a serial port and sends override commands to it from the
' form's buttons. Incoming chunks are joined until a CRLF arrives. On the first complete reply the
' device is identified and connected; after that each complete line is echoed to frmDisp and
' sorted by its leading code. Each set button first calls ConfigTimeOut, which stores the command
' in CommandSent and arms tmrCmdTimeout, then sends CommandSent, so that order must hold.
' SetChipMode keeps ChipState and SubMenu current for the alert text, and EnableControl keeps this
' form's controls in step with frmBigView.
Imports System.Web.Services
Imports System.IO.Ports
Imports ZylSoft.Serial

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Used as a stack by btnResendCommand_Click: the last item is resent and then removed.
    ''' </summary>
    Dim sendQue As List(Of String)
    Dim nstransfer As Boolean
    Public ChipState As ChipProp
    Public SubMenu As Integer
    ''' <summary>
    ''' recvSerialString, timeoutCounter and doOnce are reset together by ConfigTimeOut each time a
    ''' command is armed.
    ''' </summary>
    Dim recvSerialString As Boolean

    Dim timeoutCounter As Integer
    Dim doOnce As Boolean

    Private Sub SerialPort1_DataReceived(sender As Object, e As ZylSoft.Serial.DataEventArgs)

        ' Static locals keep their values between events, so serRec carries the unterminated tail
        ' of earlier chunks into the next one.
        Static serRec As String = ""
        Static tmstr As String = ""
        tmstr = serRec & ZylSoft.Serial.SerialPort.AsciiByteArrayToString(e.Buffer)
        If tmstr = "" Then Exit Sub
        ' A reply can arrive split, e.g. "523:PRO" then ",a,b" plus CRLF; the first part is held
        ' until the terminator shows up.
        If Not tmstr.Contains(vbCrLf) Then
            'Buffer Not Full - Wait till next dataReceived event
            serRec = tmstr
            Exit Sub
        End If

        ' Identification runs only while FoundDevice is false, and the first complete reply must
        ' start with "523:PRO," or "523:HBR,". Because the whole buffer is split on commas,
        ' "523:PRO,a,b" plus CRLF gives devstr(2) = "b" followed by the CRLF and any text after
        ' it.
        If Not FoundDevice Then
            'Ok a command response was received from Roaster
            If tmstr.StartsWith("523:PRO,") Then
                Dim devstr As String() = Split(tmstr, ",", -1, CompareMethod.Binary)
                ConnectPort(True, devstr(1), devstr(2), False, False)
                Homebrew = False
                RoasterType = 1 ' Sweet PRO
                AppS.RoasterType = 1
                AppS.UpdateSettings()

            ElseIf tmstr.StartsWith("523:HBR,") Then
                Dim devstr2 As String() = Split(tmstr, ",", -1, CompareMethod.Binary)
                Homebrew = True
                ConnectPort(True, devstr2(1), devstr2(2), False, True)
                RoasterType = 2 ' Homebrew
                AppS.RoasterType = 2
                AppS.UpdateSettings()
            Else
                'We need to cancel processing of this command
                ConnectPort(False, "", "", True, False)
                ' Clears the buffer so an unrecognised reply is not joined onto the next chunk.
                serRec = ""
                Exit Sub
            End If
        End If

        ' The last element is the text after the final CRLF, or empty if the chunk ended on one.
        ' For example, "800,1" CRLF "801" gives {"800,1","801"}: the loop handles only index 0 and
        ' "801" waits in serRec.
        Dim cmds() As String = Split(tmstr, vbCrLf, -1, CompareMethod.Binary)
        serRec = cmds(cmds.Count - 1)

        If cmds.Count <> 0 Then
            For w As Integer = 0 To cmds.Count - 2
                If ShowFrmDisp Then frmDisp.Addtext(False, cmds(w))

                ' The reply code is the field before the first comma.
                Dim res As String = Split(cmds(w), ",", -1, CompareMethod.Binary)(0)
                ' Codes 514, 800 and 801 are recognised but trigger no action; any other code is
                ' ignored.
                Select Case res
                    Case "514"
                        'Upon connection Roaster will always respond with this command
                    Case "800"
                        'Chip responded to Command Received status is OK
                    Case "801"
                        'Chip responded to Command Received status is Error
                End Select
            Next w
        End If
    End Sub

    Private Sub ShowBluetoothGuidance(command As String, reply As String)
        ' The message reports ChipState and SubMenu as last set by SetChipMode.
        If ShowAlerts Then MsgBox(command & " return a " & reply & " reply, while the chip is in mode ' " & ChipState.ToString() & " ' and at sub-menu item " & SubMenu.ToString, MsgBoxStyle.Exclamation, "Attention")
        Exit Sub
    End Sub


    Public Sub ConfigTimeOut(CommandtoSend As String)
        CommandSent = CommandtoSend
        timeoutCounter = 0
        doOnce = False
        recvSerialString = False
        tmrCmdTimeout.Enabled = True
        Exit Sub
    End Sub

    Private Sub cmdSetGas_Click(sender As System.Object, e As System.EventArgs) Handles cmdSetGas.Click

        If proSweet Then
            If FoundDevice Then
                ' Sends only when proSweet and FoundDevice are both true. If proSweet is true but
                ' no device is found, the click does nothing. Without proSweet, the user is
                ' offered the chip's web page instead.
                Me.ConfigTimeOut("*,PRO,SG," & Func.PadInteger(numGas.Value) & vbCrLf)
                SendData(CommandSent)
                Exit Sub
            End If
        Else
            If MsgBox("Override requires ROKZ PRO chip connected Continue?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Attention") = vbYes Then
                Process.Start("http://www.roaster-chip.example/pro-chip/")
            End If
        End If

    End Sub

    Private Sub lockGasNum_Click(sender As System.Object, e As System.EventArgs) Handles lockGasNum.Click
        If MsgBox("Override requires ROKZ PRO chip connected Continue?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Attention") = vbYes Then
            Process.Start("http://www.roaster-chip.example/pro-chip/")
        End If
    End Sub

    Private Sub lockFanNum_Click(sender As System.Object, e As System.EventArgs) Handles lockFanNum.Click
        If MsgBox("Override requires ROKZ PRO chip connected Continue?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Attention") = vbYes Then
            Process.Start("http://www.roaster-chip.example/pro-chip/")
        End If
    End Sub

    Private Sub lockDspeedNum_Click(sender As System.Object, e As System.EventArgs) Handles lockDspeedNum.Click
        If MsgBox("Override requires ROKZ PRO chip connected Continue?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Attention") = vbYes Then
            Process.Start("http://www.roaster-chip.example/pro-chip/")
        End If
    End Sub
    Private Sub cmdSetfan_Click(sender As System.Object, e As System.EventArgs) Handles cmdSetfan.Click

        If proSweet Then
            If FoundDevice Then
                Me.ConfigTimeOut("*,PRO,SF," & Func.PadInteger(numFan.Value) & vbCrLf)
                SendData(CommandSent)
                Exit Sub
            End If
        Else
            If MsgBox("Override requires ROKZ PRO chip connected Continue?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Attention") = vbYes Then
                Process.Start("http://www.roaster-chip.example/pro-chip/")
            End If
        End If

    End Sub

    Private Sub cmdSetDspeed_Click(sender As System.Object, e As System.EventArgs) Handles cmdSetDspeed.Click
        If proSweet Then
            If FoundDevice Then
                ' Drum speed also requires isPhantom; otherwise only a note is shown.
                If isPhantom Then
                    Me.ConfigTimeOut("*,PRO,SD," & Func.PadInteger(numDSpeed.Value) & vbCrLf)
                    SendData(CommandSent)
                Else
                    MsgBox("Setting drum speed is only possible with a Phantom Roaster connected.", MsgBoxStyle.Exclamation, "Note")
                End If

                Exit Sub
            End If
        Else
            If MsgBox("Override requires ROKZ PRO chip connected Continue?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Attention") = vbYes Then
                Process.Start("http://www.roaster-chip.example/pro-chip/")
            End If
        End If
    End Sub

    Private Sub numGas_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numGas.ValueChanged

    End Sub

    Private Sub btnRefresh_Click(sender As System.Object, e As System.EventArgs)
        tbGas.Enabled = True
        tbFan.Enabled = True
        tbDrumSpeed.Enabled = True
        cmdReset.Enabled = False
        nstransfer = False
    End Sub

    Private Sub btnRefresh_Click_1(sender As System.Object, e As System.EventArgs)

    End Sub
    Private Sub btnResendCommand_Click(sender As System.Object, e As System.EventArgs)
        ' Count is tested as a Boolean, so any non-zero count resends the most recently added
        ' command.
        If sendQue.Count Then
            SendData(sendQue.Item(sendQue.Count - 1))
            sendQue.RemoveAt(sendQue.Count - 1)
        End If
        Exit Sub
    End Sub

    Private Sub Label8_Click(sender As System.Object, e As System.EventArgs) Handles Label8.Click
        Dim val1 As New Coffee_Roast.frmMain.Validation
        ' Runs Validation.STI on a fixed HBR identification string and shows the result.
        MsgBox(val1.STI("523:HBR,1.1.004", "Debug", "0"))
        Exit Sub
    End Sub

    Public Sub EnableControl(ByVal HasControl As Boolean)
        tbGas.Enabled = HasControl
        tbFan.Enabled = HasControl
        pnlSetGas.Enabled = HasControl
        pnlSetFan.Enabled = HasControl
        pnlSetDspeed.Enabled = HasControl

        ' Drum speed follows HasControl only with proSweet; otherwise it stays disabled even when
        ' control is granted.
        If proSweet Then
            tbDrumSpeed.Enabled = HasControl
        Else
            tbDrumSpeed.Enabled = False
        End If

        CanControl = HasControl
        frmBigView.tbGas.Enabled = HasControl
        frmBigView.tbFan.Enabled = HasControl
        ' Copies this form's drum speed state, so frmBigView inherits the proSweet rule applied
        ' above.
        frmBigView.tbDrumSpeed.Enabled = tbDrumSpeed.Enabled
        Exit Sub
    End Sub

    ''' <summary>
    ''' Codes not listed, such as 4 or 6, leave ChipState unchanged while SubMenu is still updated.
    ''' </summary>
    Private Sub SetChipMode(mode As Double, subItem As Double)
        Select Case mode
            Case 0
                ChipState = ChipProp.MainMenu
            Case 1
                ChipState = ChipProp.SetupMode
            Case 2
                ChipState = ChipProp.ManualRoast
            Case 3
                ChipState = ChipProp.SaveRoastMenu
            Case 5
                ChipState = ChipProp.AutoRun
            Case 7
                ChipState = ChipProp.AutoPreHeat
            Case 8
                ChipState = ChipProp.ManualPreHeat
            Case 9
                ChipState = ChipProp.OptionsMenu
            Case 10
                ChipState = ChipProp.ProfileMode
            Case 11
                ChipState = ChipProp.CoolingDestoning
        End Select
        ' CInt rounds to the nearest integer and sends halves to the even one, so 2.5 becomes 2.
        SubMenu = CInt(subItem)
        If frmMenuPointer.Visible Then
            frmMenuPointer.AddMenu(mode, SubMenu)
        End If
    End Sub

    ''' <summary>
    ''' Treats the fields after the first as repeating triplets whose first member is a key and
    ''' second a value. For "X,5,42,z,7,9,w" and key 7, i=1 reads 5, then i=4 matches, so
    ''' CleanInt("9") is returned.
    ''' </summary>
    Private Function GetParamValue(key As Integer, data As String) As Object
        Dim parts As String() = Split(data, ",", -1, CompareMethod.Binary)
        Dim i As Integer = 1
        Try
            ' Bounding i by Count-1 keeps parts(i + 1) inside the array.
            While i < parts.Count - 1
                If Func.CleanInt(parts(i)) = key Then
                    Return Func.CleanInt(parts(i + 1))
                End If
                i += 3
            End While
            ' A missing key and a conversion failure both return 0, so callers cannot tell either
            ' apart from a real value of 0.
            Return 0
        Catch ex As Exception
            Return 0
        End Try
    End Function
End Class
