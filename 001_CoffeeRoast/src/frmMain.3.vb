' Declares the main window's controls, timers, serial port and downloader, and asks the user to
' confirm before the window closes. A Yes answer stops the roast timer, hides the roast prompts,
' hands port teardown to ConnectPort and marks the connection state as not connected; a No answer
' cancels the close.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents SerialPort1 As ZylSoft.Serial.SerialPort
    Friend WithEvents cmdBigView As System.Windows.Forms.Panel
    Friend WithEvents tmrSystem As System.Windows.Forms.Timer
    Friend WithEvents lockRoR As System.Windows.Forms.PictureBox
    Friend WithEvents lockTP As System.Windows.Forms.PictureBox
    Friend WithEvents lockbigview As System.Windows.Forms.PictureBox
    Friend WithEvents lockDspeed As System.Windows.Forms.PictureBox
    Friend WithEvents cmdEstop As CButton.CButton
    Friend WithEvents cmdCoolerEvac As CButton.CButton
    Friend WithEvents cmdActuatorDoors As CButton.CButton
    Friend WithEvents GraphP As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents lock1st As System.Windows.Forms.PictureBox
    Friend WithEvents pnlSetFan As System.Windows.Forms.Panel
    Friend WithEvents cmdSetfan As CButton.CButton
    Friend WithEvents numFan As System.Windows.Forms.NumericUpDown
    Friend WithEvents pnlSetGas As System.Windows.Forms.Panel
    Friend WithEvents cmdSetGas As CButton.CButton
    Friend WithEvents numGas As System.Windows.Forms.NumericUpDown
    Friend WithEvents pnlSetDspeed As System.Windows.Forms.Panel
    Friend WithEvents cmdSetDspeed As CButton.CButton
    Friend WithEvents numDSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents lockFanNum As System.Windows.Forms.PictureBox
    Friend WithEvents lockGasNum As System.Windows.Forms.PictureBox
    Friend WithEvents lockDspeedNum As System.Windows.Forms.PictureBox
    Friend WithEvents tmrSliders As System.Windows.Forms.Timer
    Friend WithEvents tmrCommandStack As System.Windows.Forms.Timer
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Private WithEvents HTTP As pelvifen.http_downloader

    ''' <summary>
    ''' Shared connection state of the form, reset to NotConnected when a close is confirmed.
    ''' </summary>
    Public Currstate As ChipProp

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' With On Error Resume Next, a failing step is skipped and the later steps still run, so
        ' the state and button text are reset even if the teardown raises.
        On Error Resume Next
        If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40232), vbQuestion + vbYesNo, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40336)) = vbYes Then
            lblLoadbeansNow.Visible = False
            ' Turning the roast timer off before the port teardown keeps it from ticking again
            ' while the window is closing.
            tmrRoast.Enabled = False
            lblStopRules.Visible = False
            ' The result of ConnectPort is not checked here.
            Call ConnectPort(False, "", "", True, False)
            Currstate = ChipProp.NotConnected
            cmdConnect.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(37038)
        Else
            ' Cancelling leaves the form open with its timers, port and state unchanged.
            e.Cancel = True
        End If
    End Sub
End Class
